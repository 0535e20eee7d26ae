Public NotInheritable Class BHCSplashScreen

    ''' <summary>
    ''' Replaces the designer's placeholder version text with version and build identifiers when
    ''' loading.
    ''' </summary>
    Private Sub BHCSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Make sure all controls for version and application information are correct
        Version.Text = "Version " & StringExtensions.VersionNo & " " & My.Resources.Buildid & " " & StringExtensions.Buildid
    End Sub

End Class
