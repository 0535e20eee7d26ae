' Holds the form's background conversion handlers and the progress and button-hover helpers around
' them. Each DoWork handler unpacks an Object array of two items from e.Argument. It then converts
' on the worker thread: documents through UnoConversion.OOOConvert, PDFs by running the pdftohtml
' tool and waiting for it, and images by loading and saving through DevIL. Progress is shown
' through updateProgressStatus and hidden again by closeProgressStatus. The cancel handler signals
' every busy worker and kills the two shared process objects, pdftohtmlProcess and ffmpeg_process,
' that the workers drive.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Management
Imports System.ComponentModel
Imports System.Text.UTF8Encoding

Partial Public Class FolderConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the user setting is on, and passes the destination textbox text to
    ''' explorer.exe exactly as typed.
    ''' </summary>
    Private Sub checkAndOpenConvertedFolder()
        If My.Settings.OpenConvertedFolder = True Then
            System.Diagnostics.Process.Start("explorer.exe", textboxDestinationFolder.Text)
        End If
    End Sub


    ''' <summary>
    ''' The range is fixed at 0 to 100, so progressValue must stay inside it, or assigning
    ''' ProgressBar.Value throws ArgumentOutOfRangeException. For example, the cancel handler passes
    ''' 80 and the document worker passes 40.
    ''' </summary>
    Public Sub updateProgressStatus(ByVal progressValue As Integer, ByVal progressStatus As String)
        ' The range setup runs only while the bar is hidden. After closeProgressStatus hides it,
        ' the next call sets the range again and shows both the bar and the label.
        If progressbarConversionStatus.Visible = False Then
            progressbarConversionStatus.Minimum = 0
            progressbarConversionStatus.Maximum = 100
            progressbarConversionStatus.Visible = True
            lblProgressBarStatus.Visible = True
        End If
        progressbarConversionStatus.Value = progressValue

        lblProgressBarStatus.Text = progressStatus
        ' Update repaints the label at once, so the new text appears even if the UI thread stays
        ' busy before returning to its message loop.
        lblProgressBarStatus.Update()
        lblProgressBarStatus.Show()
    End Sub


    ''' <summary>
    ''' An exception while hiding the label or bar is shown in the message dialog rather than passed
    ''' to the caller.
    ''' </summary>
    Public Sub closeProgressStatus()
        Try
            lblProgressBarStatus.Visible = False
            progressbarConversionStatus.Visible = False
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' One handler serves every listed button. The sender is cast with CType, so only GlassButton
    ''' controls may be attached, or the cast throws InvalidCastException.
    ''' </summary>
    Private Sub ButtonMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSwfAV.MouseEnter, btnMkv.MouseEnter, btnRm.MouseEnter, btnVob.MouseEnter, btnFlac.MouseEnter, btnWav.MouseEnter, btnMp2.MouseEnter, btnAac.MouseEnter, btnNokia.MouseEnter, btnMobile.MouseEnter, _
                                                                                                btnBravia.MouseEnter, btnRockbox.MouseEnter, btnZen.MouseEnter, btnPs3.MouseEnter, btnPsp.MouseEnter, btnPalm.MouseEnter, btnLg.MouseEnter, btnVcd.MouseEnter, btnipod.MouseEnter, btnBlackberry.MouseEnter, _
                                                                                                btnDvd.MouseEnter, btnAndroid.MouseEnter, btnDv.MouseEnter, btnQuickTime.MouseEnter, btnOgg.MouseEnter, btn3gp.MouseEnter, btnMp4.MouseEnter, btnWmv.MouseEnter, btnWma.MouseEnter, btnFlv.MouseEnter, _
                                                                                                btnMpg.MouseEnter, btnMp3.MouseEnter, btnAvi.MouseEnter, btnVtf.MouseEnter, btnRgba.MouseEnter, btnRgb.MouseEnter, btnBw.MouseEnter, btnSgi.MouseEnter, btnPnm.MouseEnter, btnPgm.MouseEnter, btnJp2.MouseEnter, btnHdr.MouseEnter, btnDds.MouseEnter, btnTga.MouseEnter, _
                                                                                                btnPsd.MouseEnter, btnPcx.MouseEnter, btnTiff.MouseEnter, btnPbm.MouseEnter, btnRaw.MouseEnter, btnh.MouseEnter, btnExr.MouseEnter, btnBmp.MouseEnter, btnPng.MouseEnter, btnJpg.MouseEnter, btnSvg.MouseEnter, btnSwf.MouseEnter, btnPptx.MouseEnter, btnPpt.MouseEnter, btnOdp.MouseEnter, _
                                                                                                btnSxc.MouseEnter, btnTsv.MouseEnter, btnCsv.MouseEnter, btnXlsx.MouseEnter, btnXls.MouseEnter, btnOds.MouseEnter, btnSxw.MouseEnter, btnOdt.MouseEnter, btnRtf.MouseEnter, btnTxt.MouseEnter, btnDocx.MouseEnter, btnDoc.MouseEnter, _
                                                                                                btnHtml.MouseEnter, btnPdf.MouseEnter, btnSxi.MouseEnter, _
                                                                                                btnOdg.MouseEnter

        CType(sender, GlassButton).ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Undoes ButtonMouseEnter by restoring the black text colour when the pointer leaves.
    ''' </summary>
    Private Sub ButtonMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSwfAV.MouseLeave, btnMkv.MouseLeave, btnRm.MouseLeave, btnVob.MouseLeave, btnFlac.MouseLeave, btnWav.MouseLeave, btnMp2.MouseLeave, btnAac.MouseLeave, btnNokia.MouseLeave, btnMobile.MouseLeave, _
                                                                                                btnBravia.MouseLeave, btnRockbox.MouseLeave, btnZen.MouseLeave, btnPs3.MouseLeave, btnPsp.MouseLeave, btnPalm.MouseLeave, btnLg.MouseLeave, btnVcd.MouseLeave, btnipod.MouseLeave, btnBlackberry.MouseLeave, _
                                                                                                btnDvd.MouseLeave, btnAndroid.MouseLeave, btnDv.MouseLeave, btnQuickTime.MouseLeave, btnOgg.MouseLeave, btn3gp.MouseLeave, btnMp4.MouseLeave, btnWmv.MouseLeave, btnWma.MouseLeave, btnFlv.MouseLeave, _
                                                                                                btnMpg.MouseLeave, btnMp3.MouseLeave, btnAvi.MouseLeave, btnVtf.MouseLeave, btnRgba.MouseLeave, btnRgb.MouseLeave, btnBw.MouseLeave, btnSgi.MouseLeave, btnPnm.MouseLeave, btnPgm.MouseLeave, btnJp2.MouseLeave, btnHdr.MouseLeave, btnDds.MouseLeave, btnTga.MouseLeave, _
                                                                                                btnPsd.MouseLeave, btnPcx.MouseLeave, btnTiff.MouseLeave, btnPbm.MouseLeave, btnRaw.MouseLeave, btnh.MouseLeave, btnExr.MouseLeave, btnBmp.MouseLeave, btnPng.MouseLeave, btnJpg.MouseLeave, btnSvg.MouseLeave, btnSwf.MouseLeave, btnPptx.MouseLeave, btnPpt.MouseLeave, btnOdp.MouseLeave, _
                                                                                                btnSxc.MouseLeave, btnTsv.MouseLeave, btnCsv.MouseLeave, btnXlsx.MouseLeave, btnXls.MouseLeave, btnOds.MouseLeave, btnSxw.MouseLeave, btnOdt.MouseLeave, btnRtf.MouseLeave, btnTxt.MouseLeave, btnDocx.MouseLeave, btnDoc.MouseLeave, _
                                                                                                btnHtml.MouseLeave, btnPdf.MouseLeave, btnSxi.MouseLeave, _
                                                                                                btnOdg.MouseLeave
        CType(sender, GlassButton).ForeColor = Color.Black
    End Sub

    ' cancel btn click
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' The cancel button is hidden first so it cannot be clicked again mid-cancel. Each worker
        ' is checked on its own, so every worker that is busy gets signalled, not just the first
        ' one.
        Try
            updateProgressStatus(80, My.Resources.Cancellingprocess)
            btnCancel.Hide()
            If BackgroundWorker1.IsBusy Then
                ' CancelAsync only sets CancellationPending, so Kill is what ends the external
                ' process the worker is running.
                BackgroundWorker1.CancelAsync()
                BackgroundWorker1.Dispose()
                ffmpeg_process.Kill()
            End If
            If BackgroundWorkerDocumentConversion.IsBusy Then
                BackgroundWorkerDocumentConversion.CancelAsync()
                BackgroundWorkerDocumentConversion.Dispose()
            End If
            If BackgroundWorkerPdftoHtml.IsBusy Then
                BackgroundWorkerPdftoHtml.CancelAsync()
                BackgroundWorkerPdftoHtml.Dispose()
                ' Killing the tool makes WaitForExit in BackgroundWorkerPdftoHtml_DoWork return,
                ' which ends that worker's DoWork.
                pdftohtmlProcess.Kill()

            End If
            If BackgroundWorkerImage.IsBusy Then
                BackgroundWorkerImage.CancelAsync()
                BackgroundWorkerImage.Dispose()
            End If
        Catch ex As Exception
            ' Process.Kill throws InvalidOperationException when no process is running, and such
            ' errors land here. The remaining workers in the block are then skipped.
            dlgMsgBox.DlgMsgBox_show(ex.ToString(), My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' This line sits outside the Try, so the flag is set even when stopping a worker failed.
        operationCanceled = True
    End Sub

    'runworker asynch
    Private Sub BackgroundWorkerDocumentConversion_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerDocumentConversion.DoWork

        Dim SourceFilePath, DestinationFilePath As String
        ' e.Argument must be an Object array with the source path at index 0 and the destination
        ' at index 1.
        Dim argument As Object() = e.Argument
        ' Index 0 is the source path and index 1 the destination. The Object elements are
        ' converted to String implicitly.
        SourceFilePath = argument(0)
        DestinationFilePath = argument(1)

        ' Errors are raised again, so RunWorkerCompleted shows them on the form's thread.
        Try
            UnoConversion.OOOConvert(SourceFilePath, DestinationFilePath)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The bar stays fixed at 40 and only the text follows the reported state. UserState must not
    ''' be Nothing, or ToString throws NullReferenceException.
    ''' </summary>
    Private Sub BackgroundWorkerDocumentConverter_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerDocumentConversion.ProgressChanged
        'update progress

        updateProgressStatus(40, StringExtensions.NoWhiteSpace(e.UserState.ToString()))
    End Sub

    Private Sub BackgroundWorkerPdftoHtml_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerPdftoHtml.DoWork

        Dim filenamearguments, DestinationFilePath As String
        Dim argument As Object() = e.Argument
        ' In this worker, index 0 is the whole argument string handed to the pdftohtml tool, not a
        ' single file path.
        filenamearguments = argument(0)
        DestinationFilePath = argument(1)

        Try
            Dim processStartinfo As System.Diagnostics.ProcessStartInfo
            ' The settings go onto the StartInfo of the shared pdftohtmlProcess field, the same
            ' object the cancel handler kills. UseShellExecute must be False to start the
            ' executable directly, and CreateNoWindow keeps its console hidden.
            processStartinfo = pdftohtmlProcess.StartInfo
            processStartinfo.Arguments = filenamearguments
            processStartinfo.FileName = StringExtensions.pdftohtmlPath
            processStartinfo.CreateNoWindow = True
            processStartinfo.UseShellExecute = False
            pdftohtmlProcess.Start()

            ' This blocks the worker thread, not the form, until the tool exits or is killed.
            pdftohtmlProcess.WaitForExit()

        Catch ex As Exception
            ' RunWorkerCompleted shows the error on the form's thread.
            Throw
        End Try

    End Sub

    Private Sub BackgroundWorkerImage_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerImage.DoWork

        Dim argument As Object() = e.Argument
        Dim filepathinput As String = argument(0)
        'output file
        Dim filepathoutput As String = argument(1)

        ' The output path is saved to the tempfile setting before conversion, so it is recorded
        ' even when loading or saving fails.
        My.Settings.tempfile = filepathoutput

        Try
            Dim bitmap As Bitmap
            ' Loads the source into a Bitmap and writes it back through DevIL to the output path.
            bitmap = DevIL.DevIL.LoadBitmap(filepathinput)
            DevIL.DevIL.SaveBitmap(filepathoutput, bitmap)
            ' The bitmap's handle is released only when both DevIL calls succeed.
            bitmap.Dispose()
        Catch ex As Exception
            ' RunWorkerCompleted shows the error on the form's thread.
            Throw
        End Try
    End Sub

    Private Sub textboxDestinationFolder_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When the text is not an existing directory, a warning is shown and the destination is
        ' reset to the source folder text. Assigning Text raises TextChanged again, so the check
        ' then runs on that value.
        If Not Directory.Exists(textboxDestinationFolder.Text) Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.Selectvalidtofolder, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information)
            textboxDestinationFolder.Text = textboxSourceFolder.Text
        End If
    End Sub

    Private Sub textboxSourceFolder_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Unlike the destination, an invalid source is only warned about and left as typed. Only
        ' an existing folder reaches updateFolderDetails.
        If Not Directory.Exists(textboxSourceFolder.Text) Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.Selectvalidtofolder, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            updateFolderDetails(textboxSourceFolder.Text)
        End If
    End Sub
End Class
