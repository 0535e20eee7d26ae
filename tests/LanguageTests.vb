Imports BullsHitConverter

''' <summary>
''' Runs the program's Main in a new application domain with a stored language (or, when it is
''' empty, the installer's one), theme and a running trial, and reads the activation window it
''' shows after the culture switch, then closes that window through its quit confirmation.
''' </summary>
Public Class LanguageTests

    Private Shared Function Start(ByVal language As String, ByVal installed As String, ByVal theme As String) As String()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentUICulture
        Try
            Dim domain As AppDomain = AppDomain.CreateDomain("language", Nothing, AppDomain.CurrentDomain.SetupInformation)
            domain.SetData("start", New String() {language, installed, theme})
            domain.DoCallBack(AddressOf StartInDomain)
            Return CStr(domain.GetData("seen")).Split("|"c)
        Finally
            Threading.Thread.CurrentThread.CurrentUICulture = culture
        End Try
    End Function

    Private Shared Sub StartInDomain()
        Dim start() As String = CType(AppDomain.CurrentDomain.GetData("start"), String())
        Dim settings As BullsHitConverter.My.MySettings = BullsHitConverter.My.Settings
        settings.Language = start(0)
        settings.Theme = start(2)
        settings.convertact = ""
        settings.OnTrial = True
        settings.TrialEnabled = True
        settings.dteStart = Now.Date.AddDays(-3)
        settings.dteLast = Now.Date
        PretendInstalled(start(1))
        Dim seen As String = Nothing
        Using inspector As New Timer With {.Interval = 300}
            AddHandler inspector.Tick,
                Sub()
                    Dim activation As Activation = Application.OpenForms.OfType(Of Activation).FirstOrDefault(Function(form) form.Visible)
                    If activation IsNot Nothing AndAlso seen Is Nothing Then
                        seen = activation.TrialUpdateLabel.Text & "|" & activation.btnQuit.BackColor.Name
                        activation.Close()
                    End If
                End Sub
            inspector.Start()
            Dim said As List(Of String) = AnswerDialogs(DialogResult.OK, Sub() StartModule.Main(New String() {}))
            AppDomain.CurrentDomain.SetData("seen", seen & "|" & String.Join("|", said))
        End Using
    End Sub

    <Fact>
    Public Sub The_stored_or_installed_language_switches_the_messages()
        Dim french() As String = Start("French", "en", "Light Blue")
        Assert.Equal("Il vous reste 11 jours d'essai", french(0))
        Assert.Equal("Voulez-vous vraiment quitter l'application" & ChrW(160) & "?", french(2))
        Assert.Equal("您还有 11 天试用期", Start("Chinese", "en", "Light Blue")(0))
        Assert.Equal("Sie haben noch 11 Tage Testzeit", Start("", "de", "Light Blue")(0))
    End Sub

    <Fact>
    Public Sub A_stored_theme_still_matches_after_the_switch()
        Dim russian() As String = Start("Russian", "en", "Pink Flower")
        Assert.Equal("У вас осталось 11 дн. пробного периода", russian(0))
        Assert.Equal("DarkRed", russian(1))
    End Sub

End Class
