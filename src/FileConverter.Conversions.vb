' Runs the conversions that the form's format buttons start. Document, image and audio/video
' buttons each share one click handler. Each handler takes the source path and the destination
' stem from the text boxes, adds the clicked button's lowercased text as the extension, checks
' both with chkFromFileEntered, and then starts a BackgroundWorker. Document and PDF conversions
' block inside ConvertDocument, calling Application.DoEvents until the worker stops, while the
' image and audio/video handlers return as soon as their worker starts. The handlers share
' buttonselected, conversionFailed and My.Settings.tempfile, which carries the ffmpeg target path
' to the progress and completion handlers.
Imports System.IO
Imports CodeVendor.Controls

Partial Public Class FileConverter
    Inherits System.Windows.Forms.Form

#Region " Generic File Type Declarations "
#End Region


    ''' <summary>
    ''' Rebuilds the conversion button panel for an input extension from the list
    ''' getOptionButtonsAvailable returns. If that list turns into an empty string, the user gets an
    ''' unsupported-format message, both path boxes are cleared, output browsing is disabled and the
    ''' panel stays empty.
    ''' </summary>
    Private Sub updateConversionList(ByVal inFileType As String)
        Dim ctrl As Object
        Dim conversionAvailableList As Object
        Try
            ' The panel is cleared first so buttons left from an earlier input type are not kept
            ' alongside the new ones.
            flowpanelFileConversions.Controls.Clear()

            conversionAvailableList = getOptionButtonsAvailable(inFileType)
            If conversionAvailableList.ToString = "" Then
                dlgMsgBox.DlgMsgBox_show(My.Resources.FileTypenotsupported, My.Resources.UnsupportedFormat, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                textboxSourcePath.Clear()
                textboxDestinationPath.Clear()
                btnOutputBrowse.Enabled = False
                Exit Sub
            Else
                For Each ctrl In conversionAvailableList
                    flowpanelFileConversions.Controls.Add(ctrl)
                Next
            End If

            ' The conversion handlers disable the panel while they work, so showing it here also
            ' enables it again.
            flowpanelFileConversions.Show()
            flowpanelFileConversions.Enabled = True

        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub

#Region "File Document Format Conversion[odt,sxw,pdf,ods,sxc,xls,csv,tsv,bmp,gif,jpg,odp,sxi,ppt,pdf,rtf,svg,swf,html,doc,docx,txt]"

#Region "Document Browse and Convert Events"
    ''' <summary>
    ''' One handler serves every document button. For a button labelled "Pdf" and a destination of
    ''' "C:\out\report", the target becomes "C:\out\report.pdf". ConvertDocument runs to completion
    ''' before it returns, so the success status and processAfterConversion only happen after the
    ''' output has been written.
    ''' </summary>
    Public Sub fnFileDocumentConverter(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) _
            Handles btnSxw.Click, _
                    btnOdt.Click, _
                    btnPdf.Click, _
                    btnOds.Click, _
                    btnSxc.Click, _
                    btnXls.Click, _
                    btnCsv.Click, _
                    btnTsv.Click, _
                    btnHtml.Click, _
                    btnDoc.Click, _
                    btnDocx.Click, _
                    btnRtf.Click, _
                    btnTxt.Click, _
                    btnOdp.Click, _
                    btnPpt.Click, _
                    btnSxi.Click, _
                    btnSvg.Click, _
                    btnSwf.Click, _
                    btnOdg.Click, _
                    btnXlsx.Click, _
                    btnPptx.Click

        Try

            Dim bttn As New Button   'to handle the input and output file types
            bttn = CType(sender, Button)
            ' The earlier choice loses its highlight before the new button is highlighted and
            ' remembered, so only one button is marked at a time.
            dehighlightButton(buttonselected)
            highlightButton(bttn)
            buttonselected = bttn
            Dim toFileType As String
            toFileType = bttn.Text                          'get the output file extension
            toFileType = toFileType.ToLower

            Dim strFromFile As String
            Dim strFromFileExt As String
            Dim strToFile As String
            strFromFile = textboxSourcePath.Text            'get the input file path
            strFromFileExt = System.IO.Path.GetExtension(textboxSourcePath.Text)   'get the extension of the input file path
            strToFile = (textboxDestinationPath.Text + "." + toFileType)

            ' The full target path, with its extension, is what gets checked, so an output that
            ' already exists for this exact type is refused here.
            If chkFromFileEntered(strFromFile, strToFile) Then
                updateProgressStatus(10, My.Resources.Starting)
                highlightButton(bttn)
                flowpanelFileConversions.Enabled = False
                btnInputBrowse.Enabled = False   'disable input and output browse
                updateProgressStatus(30, My.Resources.Converting)
                ConvertDocument(toFileType)
                ' ConvertDocument resets conversionFailed at its start and sets it on each failure
                ' path, so processAfterConversion runs only for a conversion that did not fail.
                If Not conversionFailed Then
                    updateProgressStatus(100, My.Resources.ConvertedSuccessfully)
                    processAfterConversion()
                End If
            End If
            ' Runs whether or not validation passed, so the bar is hidden after a refused request
            ' too.
            closeProgressStatus()
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub
    
    ''' <summary>
    ''' Takes one of three routes. A non-PDF source goes straight through the document worker. A PDF
    ''' going to any other type goes through pdftohtml into a temp folder first, and the HTML it
    ''' produces is then fed to the document worker. A PDF going to HTML has pdftohtml write into a
    ''' new folder named after the target. Each wait loop pumps DoEvents so the form keeps
    ''' repainting and the cancel button still responds while this method blocks.
    ''' </summary>
    Private Sub ConvertDocument(ByVal ToFileType As String)
        Dim strFromFile As String = textboxSourcePath.Text
        Dim strFromFiletype As String = System.IO.Path.GetExtension(textboxSourcePath.Text)
        Dim strtempToFile As String = textboxDestinationPath.Text + "." + ToFileType
        conversionFailed = False

        Try
            ' The comparison is case-sensitive, so only a lowercase ".pdf" extension takes the
            ' pdftohtml route.
            If strFromFiletype = ".pdf" Then  'pdf to html is different
                ' The tool is checked before any controls are disabled, so a missing tool leaves
                ' the form usable.
                If Not IO.File.Exists(pdftohtmlPath) Then
                    dlgMsgBox.DlgMsgBox_show(My.Resources.Couldnotconvert + My.Resources.SetupfilesMissing, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    conversionFailed = True
                    Exit Sub
                End If
                flowpanelFileConversions.Enabled = False
                btnInputBrowse.Enabled = False
                btnCancel.Show()

                If ToFileType <> "html" Then 'save all files in the temp folder only if not converting to html
                    ' The temp folder is named after the target's file name without its extension;
                    ' "C:\out\report.docx" gives a folder called "report" under the temp path.
                    Dim tmpPath As Object = IO.Path.GetTempPath() + "\" + Path.GetFileNameWithoutExtension(strtempToFile)

                    IO.Directory.CreateDirectory(tmpPath)   'create the temp folder
                    updateProgressStatus(30, My.Resources.Starting)
                    ' Builds two quoted arguments, the source PDF and the temp folder, so paths
                    ' with spaces stay whole.
                    Dim filenamearguments As String = " """ & strFromFile & """" & " " & """" + tmpPath + """"

                    BackgroundWorkerPdftoHtml.RunWorkerAsync(New Object() {filenamearguments, tmpPath})  'run the conversion
                    While BackgroundWorkerPdftoHtml.IsBusy
                        Application.DoEvents()
                    End While  'keep checking for  conversion completion status

                    updateProgressStatus(50, My.Resources.Converting)
                    ' tmpHtmlFile is read only after the pdftohtml worker has finished; if no file
                    ' exists at that path, the PDF step counts as failed and the second conversion
                    ' is not started.
                    If IO.File.Exists(tmpHtmlFile) Then
                        BackgroundWorkerDocumentConversion.RunWorkerAsync(New Object() {tmpHtmlFile, strtempToFile})    'run the final conversion
                        While BackgroundWorkerDocumentConversion.IsBusy
                            Application.DoEvents()
                        End While   'keep checking for  conversion completion status
                    Else   'could not convert the file from pdf to html
                        dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinConversion, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        conversionFailed = True
                        Exit Sub
                    End If

                ElseIf ToFileType = "html" Then

                    ' For "C:\out\report.html" this gives the folder "C:\out\report", which is
                    ' created, and then the target "C:\out\report\report.html".
                    strtempToFile = System.IO.Path.GetDirectoryName(strtempToFile) + "\" + System.IO.Path.GetFileNameWithoutExtension(strtempToFile)
                    System.IO.Directory.CreateDirectory(strtempToFile)
                    strtempToFile = strtempToFile + "\" + System.IO.Path.GetFileNameWithoutExtension(strtempToFile) + ".html"

                    ' The second argument is the target path inside the new folder without
                    ' ".html", here "C:\out\report\report", so the tool writes into that folder.
                    Dim filenamearguments As String = " """ & strFromFile & """ " & """" & System.IO.Path.GetDirectoryName(strtempToFile) & "\" & System.IO.Path.GetFileNameWithoutExtension(strtempToFile) & """"
                    BackgroundWorkerPdftoHtml.RunWorkerAsync(New Object() {filenamearguments, strtempToFile})
                    While BackgroundWorkerPdftoHtml.IsBusy
                        Application.DoEvents()
                    End While
                End If

            Else  'for other types of file conversion 
                BackgroundWorkerDocumentConversion.RunWorkerAsync(New Object() {strFromFile, strtempToFile})  'run the conversion
                While BackgroundWorkerDocumentConversion.IsBusy
                    Application.DoEvents()
                End While   'keep checking for  conversion completion status
            End If

            ' A failure flagged while a worker ran stops here, before the success status and
            ' before the output is opened.
            If conversionFailed Then Exit Sub
            updateProgressStatus(80, My.Resources.ConvertedSuccessfully)
            If My.Settings.OpenConvertedFile Then
                updateProgressStatus(90, My.Resources.Openingconvertedfile)
                ' For PDF to HTML this opens the rewritten path inside the new folder, not the
                ' path first built from the destination box.
                openConvertedFile(strtempToFile)
            End If
        Catch ex As Exception
            ' Only this failure path brings the panel, input browse and cancel button back to
            ' their idle state.
            conversionFailed = True
            dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinConversion + ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            flowpanelFileConversions.Enabled = True
            btnInputBrowse.Enabled = True
            btnCancel.Hide()
            closeProgressStatus()
        End Try
    End Sub

#End Region

#Region "Convert pdf to html function"
    ''' <summary>
    ''' Runs pdftohtml on the calling thread, hidden, and waits for it to exit. On success it
    ''' returns the expected HTML path as a string. It returns False after showing a message when
    ''' the tool is missing or any step throws.
    ''' </summary>
    Public Function pdfToHtml(ByVal FromFile As String, ByVal ToFile As String)
        Try
            pdftohtmlProcess = New Process
            pdftohtmlProcess.StartInfo.FileName = pdftohtmlPath
            If Not IO.File.Exists(pdftohtmlProcess.StartInfo.FileName) Then
                dlgMsgBox.DlgMsgBox_show(My.Resources.Couldnotconvert + My.Resources.SetupfilesMissing, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return False
            End If
            pdftohtmlProcess.StartInfo.Arguments = " """ & FromFile & """ " & """" & System.IO.Path.GetDirectoryName(ToFile) & "\" & System.IO.Path.GetFileNameWithoutExtension(ToFile) & """"
            pdftohtmlProcess.StartInfo.CreateNoWindow = True
            pdftohtmlProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden  'suppress the dos box
            pdftohtmlProcess.Start()
            ' WaitForExit blocks until the tool finishes, so the returned path is only built once
            ' the output can exist; Close then releases the process handle.
            pdftohtmlProcess.WaitForExit()
            pdftohtmlProcess.Close()
            ' The tool's main page name is the target stem with "s.html" added, so
            ' "C:\out\report.html" gives "C:\out\reports.html".
            Return System.IO.Path.GetDirectoryName(ToFile) + "\" + System.IO.Path.GetFileNameWithoutExtension(ToFile) + "s.html"
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(My.Resources.CouldnotconvertfromPDF + ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function
#End Region

    Public Function App_Path() As String   'function to get the application path
        ' Returns the base directory that the application domain loads from.
        App_Path = AppDomain.CurrentDomain.BaseDirectory
    End Function

#End Region


#Region "Image Conversion "

#Region "Image Browse and Convert"
    ''' <summary>
    ''' Shared handler for every image button. Building and checking the target work as they do for
    ''' documents. Once the image worker starts, the method returns at once and leaves the panel and
    ''' input browse disabled.
    ''' </summary>
    Private Sub fnConvertImage(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnJpg.Click, btnPng.Click, _
        btnBmp.Click, btnExr.Click, _
        btnh.Click, btnRaw.Click, _
                btnPbm.Click, btnPcx.Click, _
                btnPsd.Click, btnTga.Click, _
                btnDds.Click, btnHdr.Click, _
                btnJp2.Click, btnPgm.Click, _
                btnPnm.Click, btnSgi.Click, _
                btnBw.Click, btnRgb.Click, _
                btnRgba.Click, btnVtf.Click, _
                btnTiff.Click

        Try
            Dim bttn As New Button
            bttn = CType(sender, Button)
            dehighlightButton(buttonselected)
            highlightButton(bttn)
            buttonselected = bttn

            Dim toFileType As String
            toFileType = bttn.Text
            toFileType = toFileType.ToLower
            
            Dim strToFile As String
            strToFile = textboxDestinationPath.Text + "." + toFileType
            Dim strFromFile As String
            strFromFile = textboxSourcePath.Text
            If chkFromFileEntered(strFromFile, strToFile) Then
                updateProgressStatus(10, My.Resources.Starting)
                flowpanelFileConversions.Enabled = False
                btnInputBrowse.Enabled = False
                updateProgressStatus(30, My.Resources.Converting)
                ' The worker gets the source and target paths as a two-element array in that
                ' order.
                BackgroundWorkerImage.RunWorkerAsync(New Object() {strFromFile, strToFile})
            End If

        Catch ex As Exception
            ' A failure before the worker starts puts the controls back to their idle state and
            ' hides the progress bar.
            dlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            flowpanelFileConversions.Enabled = True
            btnInputBrowse.Enabled = True
            btnCancel.Hide()
            closeProgressStatus()
        End Try

    End Sub

#End Region

    'devil.net image conversion function
    Public Function ConvertImage(ByVal FromFile, ByVal ToFile)
        ' Loads the source through DevIL into a Bitmap and saves it to ToFile. It returns True on
        ' success, or False after showing a message if either call throws.
        Try

            'devil.net image conversion 
            Dim imgInputBitmap As System.Drawing.Bitmap = DevIL.DevIL.LoadBitmap(FromFile)
            DevIL.DevIL.SaveBitmap(ToFile, imgInputBitmap)
            ' Frees the bitmap once it has been saved.
            imgInputBitmap.Dispose()
            Return True
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinConversion, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function


#End Region

#Region "Audio Video File Conversion [AviMp4Flv3gp,wmvMpgmovMp3,avi,ogm,ogv,ogg,mkv,m2v]"

#Region "Video File Browse and Convert"
    ''' <summary>
    ''' First checks only the source and the destination folder, because the extension is not known
    ''' yet. It then gets an "options,extension" string, either from the settings dialog or from the
    ''' defaults for the button, and checks again with the real target. The ffmpeg command line is
    ''' started on BackGroundWorker1, and the method returns without waiting.
    ''' </summary>
    Private Sub fnConvertAudioVideo(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
        Handles btnFlv.Click, _
                btnMpg.Click, btnMp4.Click, _
                btnAvi.Click, btnWmv.Click, _
                btn3gp.Click, btnMp3.Click, _
                btnOgg.Click, btnRm.Click, _
                btnVob.Click, btnWav.Click, _
                btnFlac.Click, btnAac.Click, _
                btnNokia.Click, btnMobile.Click, _
                btnipod.Click, btnAndroid.Click, _
                btnDvd.Click, btnMp2.Click, _
                btnBravia.Click, btnBlackberry.Click, _
                btnSwfAV.Click, btnMkv.Click, _
                btnWma.Click, _
                btnPalm.Click, _
                btnQuickTime.Click, _
                btnDv.Click, _
                btnLg.Click, _
                btnPsp.Click, _
                btnPs3.Click, _
                btnVcd.Click, _
                btnZen.Click, _
                btnRockbox.Click


        Dim bttn As New Button
        Dim strtempToFile As String
        Try

            bttn = CType(sender, Button)
            dehighlightButton(buttonselected)
            highlightButton(bttn)
            buttonselected = bttn
            Dim strFromFile As String
            strFromFile = textboxSourcePath.Text
            ' With an empty target the existing-file test cannot match, so the first check covers
            ' the source and the destination folder only.
            strtempToFile = ""
            If chkFromFileEntered(strFromFile, strtempToFile) Then
                updateProgressStatus(10, My.Resources.Starting)
                Dim sAVResult As String = ""
                If My.Settings.askAVConversionSettings Then

                    frmAVSettings.AVsettings_Preload(bttn, Me, strFromFile)
                    frmAVSettings.ShowDialog()
                    bttn.Enabled = True
                    ' The dialog flow rebuilds the button panel, and updateConversionList clears
                    ' and re-adds the buttons, so the chosen button is highlighted again
                    ' afterwards.
                    updateConversionList(IO.Path.GetExtension(strFromFile))
                    highlightButton(bttn)
                    If frmAVSettings.cancelConversion Then
                        ' The flag is reset so the next time the dialog opens it does not start
                        ' out cancelled.
                        frmAVSettings.cancelConversion = False 'reset the cancel flag
                        closeProgressStatus()
                        Exit Sub
                    End If
                    sAVResult = frmAVSettings.avconversionParameters
                    ' Element 0 holds the ffmpeg options and element 1 the output extension; a
                    ' result with no comma would make the index throw, and the catch below would
                    ' handle it.
                    Dim _avconversionParameters As String() = sAVResult.splitSeperatedByString(",")
                    Dim ToFileType As String = _avconversionParameters(1)
                    sAVResult = _avconversionParameters(0)
                    strtempToFile = textboxDestinationPath.Text + "." + ToFileType
                Else

                    ' When the dialog is skipped, the default options are looked up by the
                    ' button's lowercased text.
                    sAVResult = frmAVSettings.getAVConversionParameters(getDefaultConversionSubParameters(bttn.Text.ToLower))
                    Dim _avconversionParameters As String() = sAVResult.splitSeperatedByString(",")
                    Dim ToFileType As String = _avconversionParameters(1)
                    sAVResult = _avconversionParameters(0)
                    strtempToFile = textboxDestinationPath.Text + "." + ToFileType
                End If

                updateProgressStatus(30, My.Resources.Starting)

                If chkFromFileEntered(strFromFile, strtempToFile) Then
                    ' For source "C:\in\a.avi", options "-vcodec x" and target "C:\out\a.mp4",
                    ' this gives ` -i "C:\in\a.avi" -vcodec x -y "C:\out\a.mp4"`; -y lets ffmpeg
                    ' overwrite without asking, since nobody can answer a prompt on redirected
                    ' streams.
                    Dim StrFullParam = " -i " & """" + strFromFile + """" & " " & sAVResult & " -y " & """" + strtempToFile + """"

                    flowpanelFileConversions.Enabled = False
                    btnInputBrowse.Enabled = False
                    btnCancel.Show()
                    ' Saved in settings so the progress and completion handlers, which get no
                    ' target argument, can name and open the output.
                    My.Settings.tempfile = strtempToFile
                    My.Settings.Save()
                    ' Both flags must be set before RunWorkerAsync; ReportProgress throws if
                    ' progress reporting is off.
                    BackGroundWorker1.WorkerSupportsCancellation = True
                    BackGroundWorker1.WorkerReportsProgress = True
                    BackGroundWorker1.RunWorkerAsync(New Object() {StrFullParam, ffmpegPath})
                Else
                    flowpanelFileConversions.Enabled = True
                    btnInputBrowse.Enabled = True
                    btnCancel.Hide()
                    closeProgressStatus()
                End If
            End If
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            flowpanelFileConversions.Enabled = True
            btnInputBrowse.Enabled = True
            btnCancel.Hide()
            closeProgressStatus()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. It starts ffmpeg with the argument string and executable from the
    ''' array and sends each stderr line, where ffmpeg writes its progress, to ProgressChanged as
    ''' UserState with 0 percent. ProgressChanged runs on the form's thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackGroundWorker1.DoWork

        Dim parts As Object() = e.Argument
        Dim ffmpegArguments As String = parts(0)
        Dim ffmpegExe As String = parts(1)

        Try


            ' ffmpeg_process is a field, so cancelling from elsewhere can reach the running
            ' process; UseShellExecute must be False for the streams to be redirected.
            With ffmpeg_process.StartInfo
                .Arguments = ffmpegArguments
                .FileName = ffmpegExe
                .CreateNoWindow = True
                .UseShellExecute = False
                .RedirectStandardOutput = True
                .RedirectStandardError = True
            End With
            ffmpeg_process.Start() 'Start ffmpeg_process
            Dim errorReader As StreamReader = ffmpeg_process.StandardError  'Collect Progress Report Updates
            Dim outputLine As String
            ' ReadLine blocks until a line or end of stream arrives. Each pass forwards at most
            ' one line and then sleeps half a second, and the loop ends once HasExited turns true.
            While Not ffmpeg_process.HasExited  'End loop after ffmpeg_process finished
                outputLine = errorReader.ReadLine()  'Read the Progress Line
                If outputLine IsNot Nothing Then
                    BackGroundWorker1.ReportProgress(0, outputLine)
                End If
                System.Threading.Thread.Sleep(500)
            End While
            ' Cancel kills ffmpeg and sets CancellationPending; passing it on lets the completed handler say so.
            e.Cancel = BackGroundWorker1.CancellationPending
        Catch ex As Exception
            ' RunWorkerCompleted shows the error on the form's thread.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' A "Duration:" line sets the bar's Maximum to the file's length in whole seconds. Later
    ''' "size=" lines move the bar to the seconds processed so far, so a 90-second clip runs from 0
    ''' to 90.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackGroundWorker1.ProgressChanged

        Dim strStatus As String
        strStatus = e.UserState.ToString
        ' Whitespace is removed before the Duration value between "Duration:" and the next comma
        ' is taken.
        If strStatus.Contains("Duration:") Then
            'ffmpeg on start outputs a line with the file info
            'calculate the progressbar settings
            Dim strDurationinSeconds As String = calculateDurationInSeconds(SubStringBetween(NoWhiteSpace(strStatus), "Duration:", ",")) 'get the file duration indicator

            ' A zero duration falls back to a 0 to 100 range, which the size branch then treats as
            ' an unknown length.
            If strDurationinSeconds <> 0 Then        'proceed only if the file has a duration value
                progressbarConversionStatus.Maximum = CInt(strDurationinSeconds)
            Else
                progressbarConversionStatus.Maximum = 100
            End If
        End If

        If strStatus.IndexOf("size=") <> -1 Then
            ' After whitespace removal, "size= 512kB" gives "512", which is multiplied by 1024
            ' below and formatted by GetSize.
            Dim filesize As String = SubStringBetween(NoWhiteSpace(strStatus), "size=", "kB")
            Dim timeStr As String = SubStringBetween(NoWhiteSpace(strStatus), "time=", "bitrate")
            ' The time= value is read as whole seconds, as the duration is, so "time=00:00:12.34"
            ' gives 12. It must stay within 0 to Maximum for the bar to accept it.
            Dim processedvalue As Integer = calculateDurationInSeconds(timeStr)
            ' With no known length, the bar stays at the middle instead of following the time.
            If progressbarConversionStatus.Maximum = 100 Then processedvalue = 50 'the duration was not found in the file properties
            updateProgressStatus(processedvalue, My.Resources.Converting + Path.GetFileNameWithoutExtension(My.Settings.tempfile) + ". " + GetSize(CDbl(filesize) * 1024))
        End If

    End Sub

    ''' <summary>
    ''' Runs on the form's thread once DoWork ends. It shows the cancelled or error message, or
    ''' opens the output on success. The controls are put back afterwards in every case, even if
    ''' showing or opening throws.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackGroundWorker1.RunWorkerCompleted
        Try
            If e.Cancelled = True Then
                dlgMsgBox.DlgMsgBox_show(My.Resources.Conversionprocesscancelled, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf e.Error IsNot Nothing Then
                dlgMsgBox.DlgMsgBox_show(My.Resources.Couldnotconvert + e.Error.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                If My.Settings.OpenConvertedFile Then
                    ' Setting the bar to its current Maximum shows it full whatever range the
                    ' duration set.
                    updateProgressStatus(progressbarConversionStatus.Maximum, My.Resources.Openingconvertedfile)
                    openConvertedFile(My.Settings.tempfile)
                End If
            End If
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try

        btnCancel.Hide()
        flowpanelFileConversions.Enabled = True
        btnInputBrowse.Enabled = True
        closeProgressStatus()
        ' The after-conversion action (message, exit, standby, hibernate, shutdown) follows a
        ' finished conversion only.
        If Not e.Cancelled AndAlso e.Error Is Nothing Then processAfterConversion()
    End Sub


#End Region

#End Region

#Region "Conversion Helpers"
    ''' <summary>
    ''' Checks in a fixed order: an empty source, then a source that does not exist, then a target
    ''' that already exists, then a missing destination folder. Each failed check shows a message
    ''' and returns False. The folder test reads the destination text box rather than toFile.
    ''' </summary>
    Public Function chkFromFileEntered(ByVal fromFile As Object, ByVal toFile As Object) As Object
        If fromFile = "" Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.SelectaFilefirsttoconvert, My.Resources.strInfo, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False
        End If
        If Not IO.File.Exists(fromFile) Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.Selectsavalidexistingfiletoconvert, My.Resources.strInfo, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False
        End If
        ' The destination folder is only tested when the target does not exist yet, because of the
        ' ElseIf.
        If IO.File.Exists(toFile) Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.Filealreadyexists, My.Resources.strInfo, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ' Only an OK answer sends the user to pick a new output and refuses; any other result
            ' falls through to True.
            If dlgMsgBox.DialogResult = DialogResult.OK Then
                bOutputBrowse_Click(Nothing, Nothing)
                Return False
            End If
        ElseIf Not IO.Directory.Exists(IO.Path.GetDirectoryName(textboxDestinationPath.Text)) Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.Selectvalidtofolder, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' For source "C:\in\clip.avi" the destination is reset to "C:\in\clip", the source
            ' folder plus the source stem.
            textboxDestinationPath.Text = IO.Path.GetDirectoryName(textboxSourcePath.Text) + "\" + IO.Path.GetFileNameWithoutExtension(textboxSourcePath.Text)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The range is reset to 0 to 100 only when the bar becomes visible, so a Maximum set later,
    ''' such as the ffmpeg duration, lasts until the bar is hidden. A value outside the range throws
    ''' and is shown as a message.
    ''' </summary>
    Public Sub updateProgressStatus(ByVal progressValue As Integer, ByVal progressStatus As String)
        Try
            If Not progressbarConversionStatus.Visible Then
                progressbarConversionStatus.Minimum = 0
                progressbarConversionStatus.Maximum = 100
                progressbarConversionStatus.Visible = True
                lblProgressBarStatus.Visible = True
            End If
            progressbarConversionStatus.Value = progressValue
            lblProgressBarStatus.Text = progressStatus
            lblProgressBarStatus.Update()
            lblProgressBarStatus.Show()
            ' Repaints the whole form right away, since callers such as ConvertDocument keep the
            ' form's thread busy.
            Me.Refresh()
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Hiding the bar means the next updateProgressStatus call starts again from a 0 to 100 range.
    ''' </summary>
    Public Sub closeProgressStatus()
        Try
            lblProgressBarStatus.Visible = False
            progressbarConversionStatus.Visible = False
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the output with the desktop's default program through xdg-open, quoting the path. It
    ''' returns True when the file exists and the command started, and False after a message
    ''' otherwise.
    ''' </summary>
    Public Function openConvertedFile(ByVal fileToOpen As Object) As Object
        Try
            If IO.File.Exists(fileToOpen) Then
                Process.Start("xdg-open", """" & fileToOpen & """")
                Return True
            End If
            dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinConversion, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinOpeningconvertedfile, My.Resources.strInfo + " - " + My.Resources.Openingconvertedfile, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function
#End Region

End Class
