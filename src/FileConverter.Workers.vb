' Runs the form's background conversions and the UI around them: documents go through
' UnoConversion.OOOConvert, PDF-to-HTML through an external pdftohtml process, and images through
' a DevIL load and save, each on its own BackgroundWorker. Each DoWork reads two strings from an
' Object array in e.Argument and rethrows failures, so its RunWorkerCompleted handler reports them
' on the form's thread and then hides the cancel button, re-enables the conversion panel and
' browse button, and closes the progress display. The workers hand results back through form state
' rather than e.Result: conversionFailed, tmpHtmlFile and My.Settings.tempfile. The cancel button
' stops whichever workers are busy, killing ffmpeg_process or pdftohtmlProcess when the matching
' worker is busy. The remaining handlers map option names to stored settings and restyle buttons
' on hover or when disabled.
Imports System.IO

Partial Public Class FileConverter
    Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' The name is lowercased before matching, so "MoV" becomes "mov" and returns
   ''' My.Settings.QuickTime, the same value as "quicktime". A Nothing argument throws on ToLower.
   ''' The result is typed Object, so callers must cast it.
   ''' </summary>
   Public Function getDefaultConversionSubParameters(ByVal convertOptionSelected As String) As Object
      Select Case convertOptionSelected.ToLower
         Case "blackberry"
            Return My.Settings.Blackberry
         Case "rockbox"
            Return My.Settings.Rockbox
         Case "palm"
            Return My.Settings.Palm
         Case "zen"
            Return My.Settings.Zen
         Case "avi"
            Return My.Settings.AVI
         Case "mobile"
            Return My.Settings.Mobile
         Case "dv"
            Return My.Settings.DV
         Case "nokia"
            Return My.Settings.Nokia
         Case "mov"
            Return My.Settings.QuickTime
         Case "bravia"
            Return My.Settings.Bravia
         Case "dvd"
            Return My.Settings.Dvd
         Case "ps3"
            Return My.Settings.Ps3
         Case "psp"
            Return My.Settings.Psp
         Case "quicktime"
            Return My.Settings.QuickTime
         Case "lg"
            Return My.Settings.Lg
         Case "android"
            Return My.Settings.Android
         Case "mp3"
            Return My.Settings.Mp3
         Case "mpg"
            Return My.Settings.Mpg
         Case "wmv"
            Return My.Settings.Wmv
         Case "wma"
            Return My.Settings.Wma
         Case "3gp"
            Return My.Settings.threegp
         Case "ipod"
            Return My.Settings.ipoditunes
         Case "flv"
            Return My.Settings.flv
         Case "mp4"
            Return My.Settings.mp4
         Case "vcd"
            Return My.Settings.vcd
         Case "ogg"
            Return My.Settings.ogg
         Case "wav"
            Return My.Settings.wav
         Case "mp2"
            Return My.Settings.mp2
         Case "flac"
            Return My.Settings.flac
         Case "aac"
            Return My.Settings.aac
         Case "vob"
            Return My.Settings.vob
         Case "mkv"
            Return My.Settings.mkv
         Case "rm"
            Return My.Settings.rm
         Case "swf"
            Return My.Settings.swf
         Case Else
            ' Unknown option names give an empty String rather than a settings value.
            Return ""
      End Select

   End Function

   ''' <summary>
   ''' One handler serves every listed button, so a newly added format button needs its MouseEnter
   ''' added here. The sender is cast to GlassButton, so wiring any other control type would throw
   ''' InvalidCastException.
   ''' </summary>
   Public Sub ButtonMouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPdf.MouseEnter, btnHtml.MouseEnter, btnDoc.MouseEnter, btnDocx.MouseEnter, btnTxt.MouseEnter, btnRtf.MouseEnter, btnOdt.MouseEnter, btnSxw.MouseEnter, btnOds.MouseEnter, btnXls.MouseEnter, btnXlsx.MouseEnter, btnCsv.MouseEnter, btnTsv.MouseEnter, btnSxc.MouseEnter, btnOdp.MouseEnter, btnPpt.MouseEnter, btnPptx.MouseEnter, btnSxi.MouseEnter, btnSwf.MouseEnter, btnSvg.MouseEnter, btnOdg.MouseEnter, btnJpg.MouseEnter, btnPng.MouseEnter, btnBmp.MouseEnter, btnExr.MouseEnter, btnh.MouseEnter, btnRaw.MouseEnter, btnPbm.MouseEnter, btnTiff.MouseEnter, btnPcx.MouseEnter, btnPsd.MouseEnter, btnTga.MouseEnter, btnDds.MouseEnter, btnHdr.MouseEnter, btnJp2.MouseEnter, btnPgm.MouseEnter, btnPnm.MouseEnter, btnSgi.MouseEnter, btnBw.MouseEnter, btnRgb.MouseEnter, btnRgba.MouseEnter, btnVtf.MouseEnter, btnAvi.MouseEnter, btnMp3.MouseEnter, btnMpg.MouseEnter, btnFlv.MouseEnter, btnWma.MouseEnter, btnWmv.MouseEnter, btnMp4.MouseEnter, btn3gp.MouseEnter, btnOgg.MouseEnter, btnQuickTime.MouseEnter, btnDv.MouseEnter, btnAndroid.MouseEnter, btnDvd.MouseEnter, btnBlackberry.MouseEnter, btnipod.MouseEnter, btnVcd.MouseEnter, btnLg.MouseEnter, btnPalm.MouseEnter, btnPsp.MouseEnter, btnPs3.MouseEnter, btnZen.MouseEnter, btnRockbox.MouseEnter, btnBravia.MouseEnter, btnMobile.MouseEnter, btnNokia.MouseEnter, btnAac.MouseEnter, btnMp2.MouseEnter, btnWav.MouseEnter, btnFlac.MouseEnter, btnVob.MouseEnter, btnRm.MouseEnter, btnMkv.MouseEnter, btnSwfAV.MouseEnter
      CType(sender, GlassButton).ForeColor = Color.White
   End Sub

   ''' <summary>
   ''' This handler sets black text whatever the theme, including on a button whose text
   ''' highlightButton had made white.
   ''' </summary>
   Public Sub ButtonMouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPdf.MouseLeave, btnHtml.MouseLeave, btnDoc.MouseLeave, btnDocx.MouseLeave, btnTxt.MouseLeave, btnRtf.MouseLeave, btnOdt.MouseLeave, btnSxw.MouseLeave, btnOds.MouseLeave, btnXls.MouseLeave, btnXlsx.MouseLeave, btnCsv.MouseLeave, btnTsv.MouseLeave, btnSxc.MouseLeave, btnOdp.MouseLeave, btnPpt.MouseLeave, btnPptx.MouseLeave, btnSxi.MouseLeave, btnSwf.MouseLeave, btnSvg.MouseLeave, btnOdg.MouseLeave, btnJpg.MouseLeave, btnPng.MouseLeave, btnBmp.MouseLeave, btnExr.MouseLeave, btnh.MouseLeave, btnRaw.MouseLeave, btnPbm.MouseLeave, btnTiff.MouseLeave, btnPcx.MouseLeave, btnPsd.MouseLeave, btnTga.MouseLeave, btnDds.MouseLeave, btnHdr.MouseLeave, btnJp2.MouseLeave, btnPgm.MouseLeave, btnPnm.MouseLeave, btnSgi.MouseLeave, btnBw.MouseLeave, btnRgb.MouseLeave, btnRgba.MouseLeave, btnVtf.MouseLeave, btnAvi.MouseLeave, btnMp3.MouseLeave, btnMpg.MouseLeave, btnFlv.MouseLeave, btnWma.MouseLeave, btnWmv.MouseLeave, btnMp4.MouseLeave, btn3gp.MouseLeave, btnOgg.MouseLeave, btnQuickTime.MouseLeave, btnDv.MouseLeave, btnAndroid.MouseLeave, btnDvd.MouseLeave, btnBlackberry.MouseLeave, btnipod.MouseLeave, btnVcd.MouseLeave, btnLg.MouseLeave, btnPalm.MouseLeave, btnPsp.MouseLeave, btnPs3.MouseLeave, btnZen.MouseLeave, btnRockbox.MouseLeave, btnBravia.MouseLeave, btnMobile.MouseLeave, btnNokia.MouseLeave, btnAac.MouseLeave, btnMp2.MouseLeave, btnWav.MouseLeave, btnFlac.MouseLeave, btnVob.MouseLeave, btnRm.MouseLeave, btnMkv.MouseLeave, btnSwfAV.MouseLeave
      CType(sender, GlassButton).ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' Each worker is checked on its own. An exception at any step jumps to the dialog and skips the
   ''' checks for the workers after it.
   ''' </summary>
   Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
      Try
         '' update status bar 
         updateProgressStatus(80, My.Resources.Cancellingprocess)
         ' CancelAsync only raises CancellationPending for the worker to poll. Killing
         ' ffmpeg_process first is what ends a worker that is waiting on that process.
         If BackGroundWorker1.IsBusy() Then
            ffmpeg_process.Kill()
            BackGroundWorker1.CancelAsync()
            BackGroundWorker1.Dispose()
         End If

         ' No process is killed for this worker, so the UNO call keeps running. Because this
         ' worker's DoWork never sets e.Cancel, its completion arrives as a normal result, not as
         ' cancelled.
         If BackgroundWorkerDocumentConversion.IsBusy() Then
            BackgroundWorkerDocumentConversion.CancelAsync()
            BackgroundWorkerDocumentConversion.Dispose()
         End If

         If BackgroundWorkerPdftoHtml.IsBusy() Then
            BackgroundWorkerPdftoHtml.CancelAsync()
            BackgroundWorkerPdftoHtml.Dispose()
            pdftohtmlProcess.Kill()
         End If

         ' The image DoWork copies CancellationPending into e.Cancel after saving, so a cancel
         ' here makes the completed handler show the cancelled warning and skip opening the file.
         If BackgroundWorkerImage.IsBusy() Then
            BackgroundWorkerImage.CancelAsync()
            BackgroundWorkerImage.Dispose()
         End If
      Catch ex As Exception
         dlgMsgBox.DlgMsgBox_show(ex.ToString(), My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
      End Try


   End Sub

   ''' <summary>
   ''' Runs on a worker thread and needs an argument array with at least two elements. A non-"True"
   ''' result marks failure only through the form-level conversionFailed flag, so no error dialog
   ''' follows it.
   ''' </summary>
   Private Sub BackgroundWorkerDocumentConversion_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerDocumentConversion.DoWork
      ' Params(0) is the source path and Params(1) the destination path.
      Dim Params As Object() = e.Argument
      Dim SourceFilePath As String = Params(0)
      Dim DestinationFilePath As String = Params(1)

      ' Exceptions are raised again, so RunWorkerCompleted shows them on the form's thread.
      Try
         ' Any result other than the string "True" counts as failure. Exceptions still propagate
         ' through the rethrow below.
         If UnoConversion.OOOConvert(SourceFilePath, DestinationFilePath) <> "True" Then conversionFailed = True
      Catch ex As Exception
         Throw
      End Try
   End Sub

   ''' <summary>
   ''' The worker's percentage is ignored, so the bar is always set to 40 and only the message
   ''' changes. UserState must be non-null or ToString throws on the form's thread.
   ''' </summary>
   Private Sub BackgroundWorkerDocumentConverter_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerDocumentConversion.ProgressChanged
      updateProgressStatus(40, e.UserState.ToString().NoWhiteSpace)
   End Sub

   ''' <summary>
   ''' The after-conversion action runs only on success and before the UI is restored. With
   ''' afterConversion = 2, endApplication kills the process, so the restore lines below never run.
   ''' </summary>
   Private Sub BackgroundWorkerImageConversion_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerImage.RunWorkerCompleted
      Try
         If e.Cancelled = True Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.Conversionprocesscancelled, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
         ElseIf e.Error Is Nothing Then
            ' My.Settings.tempfile was set by BackgroundWorkerImage_DoWork, so it holds the output
            ' path.
            If My.Settings.OpenConvertedFile Then   '' open converted file 
               ' The bar is filled to its maximum before opening, so the status reads as complete
               ' while the viewer starts.
               updateProgressStatus(progressbarConversionStatus.Maximum, My.Resources.Openingconvertedfile)
               openConvertedFile(My.Settings.tempfile)
            End If
            processAfterConversion()
         Else
            dlgMsgBox.DlgMsgBox_show(My.Resources.Couldnotconvert & e.Error.ToString, My.Resources.strError, MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
         End If
      Catch ex As Exception
         dlgMsgBox.DlgMsgBox_show(ex.ToString())
      End Try

      ' These steps run after every branch, including exceptions caught above, so the form is
      ' usable again after a cancel or a failure.
      btnCancel.Hide()
      flowpanelFileConversions.Enabled = True
      btnInputBrowse.Enabled = True

      closeProgressStatus()

   End Sub

   ''' <summary>
   ''' Shared by the document and pdftohtml workers. The success branch is empty, so neither the
   ''' converted file nor tmpHtmlFile is opened here and processAfterConversion is not called.
   ''' </summary>
   Private Sub BackgroundWorkerDocumentConversion_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerDocumentConversion.RunWorkerCompleted, BackgroundWorkerPdftoHtml.RunWorkerCompleted
      ' The flag is set before any dialog, so it holds even if showing the dialog throws.
      If e.Cancelled OrElse e.Error IsNot Nothing Then conversionFailed = True
      Try
         If e.Cancelled = True Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.Conversionprocesscancelled, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
         ElseIf e.Error Is Nothing Then

         Else
            dlgMsgBox.DlgMsgBox_show(My.Resources.Couldnotconvert & e.Error.ToString, My.Resources.strError, MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
         End If
      Catch ex As Exception
         dlgMsgBox.DlgMsgBox_show(ex.ToString())
      End Try

      btnCancel.Hide()
      flowpanelFileConversions.Enabled = True
      btnInputBrowse.Enabled = True

      closeProgressStatus()
   End Sub

   ''' <summary>
   ''' The form-level pdftohtmlProcess is configured and started here; the cancel button kills that
   ''' same object. No shell and no console window are used, so pdftohtmlPath must point at the
   ''' executable itself.
   ''' </summary>
   Private Sub BackgroundWorkerPdftoHtml_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerPdftoHtml.DoWork
      ' Params(0) is the full pdftohtml argument string and Params(1) the output path, used only to
      ' derive the html file name.
      Dim Params As Object() = e.Argument
      Dim filenamearguments As String = Params(0)
      Dim DestinationFilePath As String = Params(1)

      Try
         With pdftohtmlProcess.StartInfo
            .Arguments = filenamearguments
            .FileName = pdftohtmlPath
            .CreateNoWindow = True
            .UseShellExecute = False
         End With

         ' WaitForExit blocks the worker thread until pdftohtml ends, or until the cancel button
         ' kills it. The exit code is not read, so tmpHtmlFile is set either way.
         pdftohtmlProcess.Start()
         pdftohtmlProcess.WaitForExit()

         '' pdftohtml writes its html output with an s appended to the file name
         tmpHtmlFile = Path.GetDirectoryName(DestinationFilePath) & "\" & Path.GetFileNameWithoutExtension(DestinationFilePath) & "s.html"
      Catch ex As Exception
         ' RunWorkerCompleted shows the error on the form's thread.
         Throw
      End Try

   End Sub

   ''' <summary>
   ''' Output goes to the path in Params(1), and the bitmap is released once saving succeeds.
   ''' </summary>
   Private Sub BackgroundWorkerImage_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerImage.DoWork
      '' all non-gui manipulations must be done in the dowork method 
      Dim Params As Object() = e.Argument
      Dim filepathinput As String = Params(0)
      Dim filepathoutput As String = Params(1)

      '' image file operation 
      Dim bitmap As System.Drawing.Bitmap
      ' This is set before loading, so My.Settings.tempfile names the intended output even when
      ' loading or saving then throws.
      My.Settings.tempfile = filepathoutput
      Try
         bitmap = DevIL.DevIL.LoadBitmap(filepathinput)
         DevIL.DevIL.SaveBitmap(filepathoutput, bitmap)
         bitmap.Dispose()
         ' Cancel cannot stop DevIL midway; passing it on lets the completed handler say so.
         e.Cancel = BackgroundWorkerImage.CancellationPending
      Catch ex As Exception
         ' RunWorkerCompleted shows the error on the form's thread and opens nothing.
         Throw
      End Try
   End Sub


   ''' <summary>
   ''' If the folder part of the typed path does not exist, the text is reset to the source folder
   ''' plus the source name without its extension. For example, a source of C:\in\song.wav gives
   ''' C:\in\song, whose folder exists, so a second TextChanged does not reset it again.
   ''' </summary>
   Private Sub textboxDestinationPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
      If System.IO.Directory.Exists(Path.GetDirectoryName(textboxDestinationPath.Text)) = False Then
         dlgMsgBox.DlgMsgBox_show(My.Resources.Selectvalidtofolder, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information)
         textboxDestinationPath.Text = Path.GetDirectoryName(textboxSourcePath.Text) & "\" & Path.GetFileNameWithoutExtension(textboxSourcePath.Text)
      End If

   End Sub

   Private Sub textboxSourcePath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
      ' Only a path naming an existing file goes to UpdateFileDetails. Folders and partly typed
      ' paths fall through to chkFromFileEntered.
      If System.IO.File.Exists(textboxSourcePath.Text) Then   '' if specific file specified
         UpdateFileDetails(textboxSourcePath.Text)
      Else
         chkFromFileEntered(textboxSourcePath.Text, Nothing)
      End If
   End Sub

   ''' <summary>
   ''' Enabled buttons are left unchanged, and so is every button when the theme matches none of the
   ''' four resource names. BlueWheels only darkens the border. The other three themes give the same
   ''' grey look and drop the background image.
   ''' </summary>
   Private Sub dehighlightbrowseButton(ByVal inputButton As GlassButton)
      If My.Settings.Theme = My.Resources.BlueWheels Then
         If inputButton.Enabled.Equals(False) Then
            inputButton.OuterBorderColor = Color.DarkSlateGray
         End If
      ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
         If inputButton.Enabled.Equals(False) Then
            inputButton.BackgroundImage = Nothing
            inputButton.OuterBorderColor = Color.DimGray
            inputButton.ForeColor = Color.DimGray
            inputButton.BackColor = Color.Silver
         End If
      ElseIf My.Settings.Theme = My.Resources.LightGreen Then
         If inputButton.Enabled.Equals(False) Then
            inputButton.BackgroundImage = Nothing
            inputButton.OuterBorderColor = Color.DimGray
            inputButton.ForeColor = Color.DimGray
            inputButton.BackColor = Color.Silver
         End If
      ElseIf My.Settings.Theme = My.Resources.LightBlue Then
         If inputButton.Enabled.Equals(False) Then
            inputButton.BackgroundImage = Nothing
            inputButton.OuterBorderColor = Color.DimGray
            inputButton.ForeColor = Color.DimGray
            inputButton.BackColor = Color.Silver
         End If
      End If

   End Sub
End Class
