' Part of the converter form that applies the saved visual theme and handles choosing the source
' file and the destination. SetTheme picks one of four styles by comparing My.Settings.Theme with
' resource strings, then styles the form background, the file group box, the labels and glass
' buttons inside Grouper containers, and the conversion buttons in the flow panel. Browsing for an
' input file passes its path to UpdateFileDetails, which fills the detail labels and proposes a
' destination path. It then enables and themes the output browse button and refreshes the
' conversion list from the lowercased extension. The output browse handler can replace the
' proposed destination. Each handler catches every exception and shows its full text in a message
' dialog instead of letting it propagate.
Imports System.IO
Imports CodeVendor.Controls

Partial Public Class FileConverter
    Inherits System.Windows.Forms.Form

#Region " Themes Setting "

    ''' <summary>
    ''' Sets the GUI theme
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTheme()
        ' The branches are tried in order, and any setting that matches none of BlueWheels,
        ' PinkFlower or LightGreen falls to the Else branch, which uses the light blue resources.
        If My.Settings.Theme = My.Resources.BlueWheels Then
            Me.BackgroundImage = My.Resources.bluewheels_fileconveter1
            Me.GroupBoxfile.BackColor = Color.Transparent
            Me.GroupBoxfile.CustomGroupBoxColor = Color.Black
            Me.GroupBoxfile.BorderColor = Color.White
            flowpanelFileConversions.BackgroundImage = My.Resources.bluewheels_flowpanels
            ' Every child of flowpanelFileConversions must be a GlassButton, because this loop
            ' variable casts each child to that type.
            For Each button As GlassButton In Me.flowpanelFileConversions.Controls
                button.OuterBorderColor = Color.Black
                button.InnerBorderColor = Color.Transparent
                button.BackColor = Color.Transparent
            Next
            ' Only the form's top-level controls are walked. The children of each Grouper are
            ' styled one level deep, labels first and then glass buttons, and afterwards every
            ' top-level control, including the Grouper itself, gets the theme fore color.
            For Each ctrl As Control In Me.Controls
                If TypeOf ctrl Is Grouper Then
                    For Each ctrlz As Object In ctrl.Controls
                        If TypeOf ctrlz Is Label Then
                            DirectCast(ctrlz, Label).ForeColor = Color.WhiteSmoke
                        End If
                    Next
                    For Each ctrlz As Object In ctrl.Controls
                        If TypeOf ctrlz Is GlassButton Then
                            DirectCast(ctrlz, GlassButton).BackColor = Color.Black
                            DirectCast(ctrlz, GlassButton).OuterBorderColor = Color.White
                            DirectCast(ctrlz, GlassButton).ForeColor = Color.White
                        End If
                    Next
                End If
                ctrl.ForeColor = Color.WhiteSmoke
            Next
            ' This image follows the flowpanels assignment above, so it is the background the flow
            ' panel keeps in this theme.
            Me.flowpanelFileConversions.BackgroundImage = My.Resources.blue_wheels_flowpanelFldrConversions

        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            Me.BackgroundImage = My.Resources.pinkflowers_fileconversion
            Me.lblFileNameValue.ForeColor = Color.Crimson
            Me.lblFileTypeValue.ForeColor = Color.Crimson
            Me.lblFileLengthValue.ForeColor = Color.Crimson
            Me.lblLastModifiedValue.ForeColor = Color.Crimson
            Me.GroupBoxfile.BackColor = Color.Transparent
            Me.GroupBoxfile.CustomGroupBoxColor = Color.DarkRed
            Me.GroupBoxfile.BorderColor = Color.Gray

            For Each ctrl As Control In Me.Controls
                If TypeOf ctrl Is Grouper Then
                    For Each ctrlz As Object In ctrl.Controls
                        If TypeOf ctrlz Is Label Then
                            DirectCast(ctrlz, Label).ForeColor = Color.Crimson
                        End If
                    Next
                    For Each ctrlz As Object In ctrl.Controls
                        If TypeOf ctrlz Is GlassButton Then
                            DirectCast(ctrlz, GlassButton).ForeColor = Color.Crimson
                            DirectCast(ctrlz, GlassButton).BackgroundImage = My.Resources.pinkflowers_button_tab
                            DirectCast(ctrlz, GlassButton).BackColor = Color.DarkRed
                            DirectCast(ctrlz, GlassButton).OuterBorderColor = Color.DarkSlateGray
                            ' Fore color is assigned twice for these buttons, and this later White
                            ' is the value they keep.
                            DirectCast(ctrlz, GlassButton).ForeColor = Color.White
                        End If
                    Next
                End If
                ' This runs for every top-level control, so labels that sit directly on the form
                ' also turn white, including the Crimson value labels if they are not inside a
                ' Grouper.
                ctrl.ForeColor = Color.White
            Next
            For Each button As GlassButton In Me.flowpanelFileConversions.Controls
                button.InnerBorderColor = Color.Transparent
                button.OuterBorderColor = Color.Black
                button.BackColor = Color.Transparent
            Next
        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            For Each ctrl As Control In Me.Controls
                If TypeOf ctrl Is Grouper Then
                    For Each ctrlz As Object In ctrl.Controls
                        If TypeOf ctrlz Is Label Then
                            DirectCast(ctrlz, Label).ForeColor = Color.DarkBlue
                        End If
                    Next
                    For Each ctrlz As Object In ctrl.Controls
                        If TypeOf ctrlz Is GlassButton Then
                            DirectCast(ctrlz, GlassButton).BackColor = Color.MediumAquamarine
                            DirectCast(ctrlz, GlassButton).OuterBorderColor = Color.DarkGreen
                        End If
                    Next
                End If
                ctrl.ForeColor = Color.White
            Next
            For Each button As GlassButton In Me.flowpanelFileConversions.Controls
                button.BackColor = Color.LightCyan
            Next
            Me.GroupBoxfile.CustomGroupBoxColor = Color.DarkSlateGray
            Me.BackgroundImage = My.Resources.lightgreen_forms
            Me.flowpanelFileConversions.BackgroundImage = My.Resources.lightgreen_flowpanels
        Else
            ' This default branch has no top-level ForeColor assignment like the other themes do,
            ' so controls outside Groupers keep their current fore color. GroupBoxfile is the
            ' exception and is set to white below.
            Me.BackgroundImage = My.Resources.light_blue_test4
            Me.GroupBoxfile.CustomGroupBoxColor = Color.DarkSlateGray
            Me.GroupBoxfile.BorderColor = Color.Gray

            Me.GroupBoxfile.ForeColor = Color.White
            For Each ctrl As Control In Me.Controls
                If TypeOf ctrl Is Grouper Then
                    For Each ctrlz As Object In ctrl.Controls
                        If TypeOf ctrlz Is Label Then
                            DirectCast(ctrlz, Label).ForeColor = Color.DarkBlue
                        End If
                    Next
                    For Each ctrlz As Object In ctrl.Controls
                        If TypeOf ctrlz Is GlassButton Then
                            DirectCast(ctrlz, GlassButton).BackColor = Color.White
                            DirectCast(ctrlz, GlassButton).OuterBorderColor = Color.Navy
                            DirectCast(ctrlz, GlassButton).ForeColor = Color.Black
                            DirectCast(ctrlz, GlassButton).BackgroundImage = My.Resources.lightblue_button_tab
                        End If
                    Next
                End If
            Next
            For Each button As GlassButton In Me.flowpanelFileConversions.Controls
                button.BackColor = Color.SkyBlue
            Next
            Me.flowpanelFileConversions.BackgroundImage = My.Resources.lightblue_flowpanels
        End If
    End Sub

#End Region

#Region " File selection dialog "

    ''' <summary>
    ''' User clicks the inputbutton next to the textboxSourcePath, which opens a fileselectiondialog. on OK, the system will fill in the required information..invokes the 2nd method UpdateFileDetails.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>This is the method for file dialog</remarks>
    Private Sub InputButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputBrowse.Click
        Try
            ' The Using block disposes the dialog when the selection ends, even if an exception is
            ' thrown.
            Using inputDialog As New OpenFileDialog
                ' The filter limits which file types can be picked, and the dialog title reuses
                ' the input label's text.
                inputDialog.Filter = supportedFileList
                inputDialog.Title = lblConversionInput.Text
                ' Cancelling the dialog leaves every field on the form unchanged.
                If inputDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                    UpdateFileDetails(inputDialog.FileName)
                End If
            End Using
        Catch ex As Exception
            ' ex.ToString shows the exception type, the message and the stack trace.
            dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' !Important : Updates the GUI with correct filedetails from the inputfile parameter.
    ''' </summary>
    ''' <param name="inputSelectedFile"></param>
    ''' <remarks>Fills in the information on the fileselection and generated path, and invokes the REQUIRED flowpanel updater</remarks>
    Private Sub UpdateFileDetails(ByVal inputSelectedFile As String)
        Try
            ' For C:\Data\report.docx, this shows name "report" and type "docx", and the
            ' destination becomes "C:\Data\report".
            textboxSourcePath.Text = inputSelectedFile
            lblFileNameValue.Text = Path.GetFileNameWithoutExtension(inputSelectedFile)
            ' The extension without its dot; a file with no extension gets an empty type.
            lblFileTypeValue.Text = Path.GetExtension(inputSelectedFile).TrimStart("."c)
            ' FileInfo.Length is a byte count that FileOperations.GetSize formats. If the file no
            ' longer exists, this throws and the Catch reports it, and the path, name and type set
            ' above stay updated.
            lblFileLengthValue.Text = FileOperations.GetSize(New FileInfo(inputSelectedFile).Length)
            Dim t As Date = File.GetLastWriteTime(inputSelectedFile)
            ' "m" is the month/day pattern, so with an en-US culture a file written at 14:05:09 on
            ' 5 March 2024 shows as "March 5 2024 14:05:09".
            lblLastModifiedValue.Text = t.ToString("m") & " " & t.Year.ToString & " " & t.Hour.ToString & ":" & t.Minute.ToString("00") & ":" & t.Second.ToString("00")
            ' The proposed destination is the source folder plus the base name with no extension,
            ' built with an explicit backslash separator.
            textboxDestinationPath.Text = Path.GetDirectoryName(inputSelectedFile) + "\" + Path.GetFileNameWithoutExtension(inputSelectedFile)
            ' The button is enabled just before the theme block, so each Enabled check inside it
            ' is met whenever the block runs.
            Me.btnOutputBrowse.Enabled = True

            'set button settings acc to theme
            If My.Settings.Theme = My.Resources.BlueWheels Then
                If btnOutputBrowse.Enabled.Equals(True) Then
                    Me.btnOutputBrowse.OuterBorderColor = Color.White
                End If

            ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
                If btnOutputBrowse.Enabled.Equals(True) Then
                    Me.btnOutputBrowse.BackgroundImage = My.Resources.pinkflowers_button_tab
                    Me.btnOutputBrowse.OuterBorderColor = Color.DarkSlateGray
                    Me.btnOutputBrowse.ForeColor = Color.White
                    Me.btnOutputBrowse.BackColor = Color.DarkRed
                End If

            ElseIf My.Settings.Theme = My.Resources.LightGreen Then
                If btnOutputBrowse.Enabled.Equals(True) Then
                    Me.btnOutputBrowse.OuterBorderColor = Color.DarkGreen
                    Me.btnOutputBrowse.ForeColor = Color.Black
                    Me.btnOutputBrowse.BackColor = Color.MediumAquamarine
                End If

            ElseIf My.Settings.Theme = My.Resources.LightBlue Then
                If btnOutputBrowse.Enabled.Equals(True) Then
                    Me.btnOutputBrowse.OuterBorderColor = Color.Black
                    Me.btnOutputBrowse.ForeColor = Color.Black
                    Me.btnOutputBrowse.BackColor = Color.White
                    Me.btnOutputBrowse.InnerBorderColor = Color.DarkGray
                    Me.btnOutputBrowse.BackgroundImage = My.Resources.lightblue_button_tab
                End If
            End If
            ' The extension is lowercased with its dot kept, so "report.PDF" and "report.pdf" both
            ' pass ".pdf". The type label above drops the dot. A file without an extension passes
            ' an empty string.
            updateConversionList(Path.GetExtension(inputSelectedFile).ToLower) 'updates the flowpanels with converions relevant supported file. passes filename extensions from selected filetype

        Catch ex As Exception
            ' Any failure in the steps above is reported here, and the steps completed before it
            ' keep their changes.
            dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' OutputLocation save dialog
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub bOutputBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutputBrowse.Click
        Try
            Using sfd As New SaveFileDialog
                ' The save dialog accepts any name and extension, since the extension is dropped
                ' below.
                sfd.Filter = "*.*|*.*"
                ' The suggested name is the source's base name. If the source box is empty, no
                ' name is suggested.
                sfd.FileName = Path.GetFileNameWithoutExtension(textboxSourcePath.Text)
                If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' As with the proposed destination, only the folder and base name are kept, so
                    ' choosing D:\Out\final.pdf stores D:\Out\final.
                    textboxDestinationPath.Text = Path.GetDirectoryName(sfd.FileName) + "\" + Path.GetFileNameWithoutExtension(sfd.FileName)
                End If
            End Using
        Catch ex As Exception
            ' Failures in the save dialog are reported the same way as in the input browse
            ' handler.
            dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub
#End Region

End Class
