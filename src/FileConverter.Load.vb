Partial Public Class FileConverter
    Inherits System.Windows.Forms.Form

#Region "Events"

    Private Sub FileConversion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Applies the theme before the title and button states are set.
            Call SetTheme()

            GroupBoxfile.GroupTitle = My.Resources.strFileconversion
            ' The output browse button starts disabled and is also given the dehighlighted look.
            btnOutputBrowse.Enabled = False
            Call dehighlightbrowseButton(btnOutputBrowse)

            ' In VB, comparing a String with Nothing treats Nothing as an empty string, so both a
            ' null and an empty path skip this block.
            If selectedFile <> Nothing Then
                ' If the path no longer exists, the file details are not loaded and a warning is
                ' shown instead.
                If IO.File.Exists(selectedFile) Then
                    Call UpdateFileDetails(selectedFile)
                Else
                    My.Forms.dlgMsgBox.DlgMsgBox_show(My.Resources.Selectsavalidexistingfiletoconvert, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If

        Catch ex As Exception
            ' Any exception during load is shown in full in the message dialog, so the form still
            ' opens.
            My.Forms.dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try

    End Sub

#End Region

End Class
