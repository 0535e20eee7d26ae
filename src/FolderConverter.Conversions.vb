' Converts every file of one chosen type under a source folder, including its subfolders, into a
' target format, with separate click handlers for documents, images and audio/video. Each handler
' validates the form, highlights the clicked button, disables the selection controls, and then
' goes through the file list one file at a time: it starts a BackgroundWorker and pumps
' Application.DoEvents until that worker is no longer busy. The form's fields buttonselected and
' operationCanceled are shared across all runs, and My.Settings.tempfolder carries the current
' progress title to the FFmpeg progress handler. One RunWorkerCompleted handler reports the result
' of all four workers, and validateUserEntry gates every run.
Imports System.IO
Imports System.ComponentModel
Partial Public Class FolderConverter
    Inherits System.Windows.Forms.Form

    'fn for document conversion
    Public Sub FnFolderDocumentConverter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPdf.Click, btnHtml.Click, _
    btnDoc.Click, btnDocx.Click, btnTxt.Click, _
    btnRtf.Click, btnOdt.Click, btnSxw.Click, _
    btnOds.Click, btnXls.Click, btnXlsx.Click, btnCsv.Click, btnTsv.Click, _
    btnSxc.Click, btnOdp.Click, _
    btnPpt.Click, btnPptx.Click, btnSxi.Click, btnSwf.Click, _
    btnSvg.Click, btnOdg.Click


        ' The counter is declared outside the Try so that it stays in scope for every branch; it
        ' is the 1-based position of the file currently being converted and drives the percentage.
        Dim i As Integer

        Try

            'Validation
            If (validateUserEntry()) Then

                ' The clicked format button's Text, in lower case, becomes the target extension,
                ' so the captions of these buttons must be bare extensions such as "pdf" or
                ' "docx".
                Dim btn As New Button

                btn = sender

                ' The previous selection is un-highlighted before the new one is stored, so only
                ' one format button appears selected at a time.
                dehighlightButton(buttonselected)
                highlightButton(btn)
                buttonselected = btn

                Dim toFileType As String = btn.Text.ToLower

                ' The combobox text is used as the source extension, so ".pdf" gives the search
                ' pattern "*.pdf"; the PDF branches below match on this exact string.
                Dim searchKey = "*" & comboboxFromFileType.Text

                ' The file list is built once, before any conversion starts, so files that appear
                ' in the source folder during the run are not picked up.
                Dim filesList = GetFilesRecursive(textboxSourceFolder.Text, searchKey).ToArray

                Dim destfilesList = filesList


                Dim totalfiles As Integer
                Dim convertedfiles As Integer
                Dim tempfilewithext As String


                'Disable user selections
                btnFrmfldBrowse.Enabled = False
                ' The inputs stay disabled until the shared re-enable block after End Try runs,
                ' which happens whether the run finishes, fails or is cancelled.
                textboxDestinationFolder.Enabled = False
                comboboxFromFileType.Enabled = False
                btnToFldrBrowse.Enabled = False
                flowpanelFldrConversions.Enabled = False

                btnCancel.Show()
                ' operationCanceled is reset at the start of every run. Once it becomes True, the
                ' loop still walks through the rest of the list but skips the body for each
                ' remaining file.
                operationCanceled = False

                ' PDF input takes a special route. HTML output is written by the PDF-to-HTML
                ' worker alone, while every other target first makes an intermediate HTML file in
                ' the temp folder and then converts that file.
                If searchKey = "*.pdf" Then

                    If toFileType <> "html" Then

                        'FOR PDF FILES
                        totalfiles = (filesList.Length)

                        ' Because "/" is floating-point division in VB, the third of 12 files
                        ' reports (3 / 12) * 100 = 25 percent.
                        i = 1


                        Dim filenamearguments As String

                        Dim temploc As String



                        'Get all files
                        For Each f In filesList

                            If Not operationCanceled Then

                                'Loop each file and Move them
                                updateProgressStatus(((i / totalfiles) * 100), My.Resources.Converting & "- " & f)

                                'Extract
                                temploc = System.IO.Path.GetTempPath & Path.GetFileNameWithoutExtension(f)
                                ' Each PDF gets its own temp subfolder named after the file, so
                                ' pages extracted from different PDFs do not mix.
                                Directory.CreateDirectory(temploc)
                                ' This gives the base name for the intermediate output; for
                                ' report.pdf the base is <temp>\report\report.
                                temploc = temploc & "\" & System.IO.Path.GetFileNameWithoutExtension(temploc)

                                ' The worker argument string is the quoted source path followed by
                                ' the quoted output base, each preceded by a space.
                                filenamearguments = " """ & f & """" & " " & """" & Path.GetDirectoryName(temploc) & "\" & Path.GetFileNameWithoutExtension(temploc) & """"

                                ' The temp location is passed along with the argument string so
                                ' the worker knows the output base.
                                BackgroundWorkerPdftoHtml.RunWorkerAsync(New Object() {filenamearguments, temploc})

                                ' RunWorkerAsync throws if the worker is still busy. Spinning here
                                ' with DoEvents keeps the conversions strictly one after another,
                                ' while the form still repaints and handles the Cancel button.
                                While BackgroundWorkerPdftoHtml.IsBusy
                                    Application.DoEvents()
                                End While


                                'Addinternal name
                                destfilesList(convertedfiles) = System.IO.Path.GetDirectoryName(temploc) & "\" & System.IO.Path.GetFileNameWithoutExtension(temploc) & "s.html"

                                'handle file names etc for new file to be copied converted
                                tempfilewithext = textboxDestinationFolder.Text & "\" & Path.GetFileNameWithoutExtension(f) & "." & toFileType

                                ' The PDF-to-HTML step is expected to leave <base>s.html, for
                                ' example <temp>\report\reports.html. If that file is missing,
                                ' Exit Try skips the remaining files and the success status, then
                                ' falls through to re-enable the controls.
                                If Not File.Exists(destfilesList(convertedfiles)) Then
                                    dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinConversion, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                                    Exit Try
                                End If

                                'Call pdf function to e passed when can be a file
                                BackgroundWorkerDocumentConversion.RunWorkerAsync(New Object() {destfilesList(convertedfiles), tempfilewithext})

                                ' The second stage converts the intermediate HTML into the
                                ' destination file, named after the original PDF with the new
                                ' extension.
                                While BackgroundWorkerDocumentConversion.IsBusy
                                    Application.DoEvents()
                                End While

                                ' convertedfiles indexes destfilesList, so it is only advanced
                                ' after a file has passed through both stages.
                                convertedfiles = convertedfiles + 1
                                i = i + 1

                            End If

                        Next

                    ElseIf toFileType = "html" Then

                        'FOR PDF FILES
                        totalfiles = (filesList.Length)

                        i = 1


                        Dim tempfilex As String

                        'Get all files
                        For Each f In filesList

                            If Not operationCanceled Then

                                'Loop each file and Move them
                                updateProgressStatus(((i / totalfiles) * 100), My.Resources.Converting & i.ToString & "/" & totalfiles.ToString & "- " & f)

                                'FOR PDF to html conversion
                                tempfilex = textboxDestinationFolder.Text & "\" & Path.GetFileNameWithoutExtension(f)
                                ' For HTML output, a subfolder named after each PDF is created
                                ' inside the destination, because one PDF can produce several HTML
                                ' and image files.
                                Directory.CreateDirectory(tempfilex)
                                ' For invoice.pdf the output base is <dest>\invoice\invoice.
                                tempfilex = tempfilex & "\" & Path.GetFileNameWithoutExtension(tempfilex)

                                Dim filenamearguments = " """ & f & """" & " " & """" & Path.GetDirectoryName(tempfilex) & "\" & Path.GetFileNameWithoutExtension(tempfilex) & """"

                                BackgroundWorkerPdftoHtml.RunWorkerAsync(New Object() {filenamearguments, tempfilex})

                                ' Only the PDF-to-HTML worker runs on this path, so it is the only
                                ' one waited on.
                                While BackgroundWorkerPdftoHtml.IsBusy
                                    Application.DoEvents()
                                End While

                                i = i + 1

                            End If

                        Next

                    End If

                Else

                    totalfiles = (filesList.Length)

                    i = 1

                    Dim tempfilex As String

                    For Each f In filesList

                        If Not operationCanceled Then

                            'Loop each file and Move them
                            updateProgressStatus(((i / totalfiles) * 100), My.Resources.Converting & i.ToString & "/" & totalfiles.ToString & "- " & f)

                            ' Files from nested source folders all land flat in the destination
                            ' folder; C:\in\a\memo.doc with target "pdf" becomes <dest>\memo.pdf,
                            ' and no check is made for an existing file.
                            tempfilex = textboxDestinationFolder.Text & "\" & Path.GetFileName(Path.ChangeExtension(f, "." & toFileType))

                            BackgroundWorkerDocumentConversion.RunWorkerAsync(New Object() {f, tempfilex})

                            While BackgroundWorkerDocumentConversion.IsBusy
                                Application.DoEvents()
                            End While

                            i = i + 1

                        End If

                    Next

                End If

                ' The bar is set to 100 once the loop ends. The destination folder is opened and
                ' the after-conversion step run only when no cancel was requested.
                updateProgressStatus(100, My.Resources.ConvertedSuccessfully)

                If operationCanceled = False Then
                    checkAndOpenConvertedFolder()
                    processAfterConversion()
                End If

            End If

        Catch ex As Exception
            ' Any exception in the run, such as an unreadable folder during the recursive search,
            ' ends up here, and its full text is appended to the message.
            dlgMsgBox.DlgMsgBox_show(My.Resources.Selectavalidconversion & ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        'Enable user selections
        flowpanelFldrConversions.Enabled = True
        ' This block runs after both success and failure, so the inputs are always handed back and
        ' the Cancel button is hidden.
        btnFrmfldBrowse.Enabled = True
        textboxDestinationFolder.Enabled = True
        comboboxFromFileType.Enabled = True
        btnToFldrBrowse.Enabled = True
        btnCancel.Hide()

        'Now close the progress status
        closeProgressStatus()

    End Sub

    'FN for Image Conversion
    Private Sub fnConvertImage(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnJpg.Click, btnPng.Click, _
        btnBmp.Click, btnExr.Click, btnh.Click, btnRaw.Click, btnPbm.Click, btnTiff.Click, btnPcx.Click, btnPsd.Click, btnTga.Click, btnDds.Click, btnHdr.Click, btnJp2.Click, btnPgm.Click, btnPnm.Click, btnSgi.Click, btnBw.Click, btnRgb.Click, btnRgba.Click, btnVtf.Click

        'Validation
        If (validateUserEntry()) Then

            Dim btn As New Button

            btn = sender

            ' The image handler has no Try, so an exception raised before the worker starts leaves
            ' the inputs disabled.
            dehighlightButton(buttonselected)
            highlightButton(btn)
            buttonselected = btn

            'For FILTers
            Dim toFileType As String = btn.Text.ToLower

            Dim toFile As String = "." & toFileType

            Dim searchKey = "*" & comboboxFromFileType.Text

            Dim filesList = GetFilesRecursive(textboxSourceFolder.Text, searchKey).ToArray

            ' With an empty file list the loop body never runs, so the division by totalfiles is
            ' never reached.
            Dim totalfiles As Integer = (filesList.Length)

            Dim i As Integer = 1

            'Disable user selections
            flowpanelFldrConversions.Enabled = False
            btnFrmfldBrowse.Enabled = False
            textboxDestinationFolder.Enabled = False
            comboboxFromFileType.Enabled = False
            btnToFldrBrowse.Enabled = False
            btnCancel.Show()

            operationCanceled = False

            For Each f In filesList

                If Not operationCanceled Then

                    'Loop each file and convert them
                    updateProgressStatus(((i / totalfiles) * 100), My.Resources.Converting & i.ToString & "/" & totalfiles.ToString & "- " & f)

                    Dim outputFile = textboxDestinationFolder.Text & "\" & Path.GetFileName(Path.ChangeExtension(f, toFile))

                    If File.Exists(outputFile) Then
                        ' When the target already exists, the SameFileName resource text is put
                        ' before the extension instead of overwriting; photo.png becomes
                        ' photo<SameFileName>.png. Only one such rename is tried.
                        outputFile = Path.GetDirectoryName(outputFile) & "\" & Path.GetFileNameWithoutExtension(outputFile) & My.Resources.SameFileName & Path.GetExtension(outputFile)
                    End If

                    ' The image worker receives the source path and the output path as a
                    ' two-element object array.
                    BackgroundWorkerImage.RunWorkerAsync(New Object() {f, outputFile})

                    While BackgroundWorkerImage.IsBusy
                        Application.DoEvents()
                    End While

                    i = i + 1

                End If

            Next

            updateProgressStatus(100, My.Resources.ConvertedSuccessfully)

            ' The destination folder is opened only when all files were attempted without a
            ' cancel.
            If operationCanceled = False Then
                checkAndOpenConvertedFolder()
                processAfterConversion()
            End If

        End If

        'Enable user selections
        flowpanelFldrConversions.Enabled = True
        btnFrmfldBrowse.Enabled = True
        textboxDestinationFolder.Enabled = True
        comboboxFromFileType.Enabled = True
        btnToFldrBrowse.Enabled = True
        btnCancel.Hide()

        'Now close the progress status
        closeProgressStatus()

    End Sub

    'FN for Audio Video Conversion
    Private Sub fnConvertAudioVideo(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAvi.Click, btnMp3.Click, _
        btnMpg.Click, btnFlv.Click, btnWma.Click, btnWmv.Click, btnMp4.Click, _
        btn3gp.Click, btnOgg.Click, btnQuickTime.Click, btnDv.Click, btnAndroid.Click, _
        btnDvd.Click, btnBlackberry.Click, btnipod.Click, btnVcd.Click, btnLg.Click, _
        btnPalm.Click, btnPsp.Click, btnPs3.Click, btnZen.Click, btnRockbox.Click, _
        btnBravia.Click, btnMobile.Click, btnNokia.Click, btnAac.Click, btnMp2.Click, _
        btnWav.Click, btnFlac.Click, btnVob.Click, btnRm.Click, btnMkv.Click, btnSwfAV.Click

        Try

            ' avconversionParameters has the form "ffmpeg options,extension", and it is split at
            ' the first comma after either settings path.
            Dim avconversionParameters As String
            Dim destext As String

            'Validation
            If (validateUserEntry()) Then

                Dim btn As New Button

                btn = sender

                dehighlightButton(buttonselected)
                highlightButton(btn)
                buttonselected = btn

                avconversionParameters = ""

                Dim avsettingswindow As New AVSettings

                ' When the settings dialog is enabled, the user picks the options; otherwise the
                ' defaults for the button's lower-cased caption are used.
                If My.Settings.askAVConversionSettings = True Then

                    'Pre-load AV Settings
                    avsettingswindow.AVsettings_Preload(btn, Me, "")

                    'First the conversion
                    avsettingswindow.ShowDialog()

                    'dehighlight it back fm initial button selection
                    btn.Enabled = True

                    'update conversion list
                    updateConversionList(comboboxFromFileType.Text)

                    'now highlight back the new button
                    highlightButton(btn)

                    ' A cancel in the settings dialog clears its flag so the next click starts
                    ' fresh, and it leaves before any control has been disabled.
                    If avsettingswindow.cancelConversion Then
                        avsettingswindow.cancelConversion = False
                        Exit Sub
                    End If

                    ' The dialog's chosen entry must contain a comma. Without one, IndexOf returns
                    ' -1, Substring(0, -1) throws, and the exception is shown by the Catch below.
                    avconversionParameters = avsettingswindow.avconversionParametersFrmListBox

                    'Extract destext
                    destext = avconversionParameters.Substring(avconversionParameters.IndexOf(",") + 1)
                    ' For "-b:a 192k,mp3" the extension becomes "mp3" and the options become "-b:a
                    ' 192k".
                    avconversionParameters = avconversionParameters.Substring(0, avconversionParameters.IndexOf(","))

                Else

                    ' Defaults are looked up by the button caption, so a caption with no default
                    ' entry affects only this path and not the dialog path.
                    avconversionParameters = avsettingswindow.getAVConversionParameters(FileConverter.getDefaultConversionSubParameters(btn.Text.ToLower))

                    'Extract destext
                    destext = avconversionParameters.Substring(avconversionParameters.IndexOf(",") + 1)
                    ' The split here matches the dialog path, so both paths leave the same pair of
                    ' values.
                    avconversionParameters = avconversionParameters.Substring(0, avconversionParameters.IndexOf(","))

                End If

                Dim searchKey = "*" & comboboxFromFileType.Text

                Dim filesList = GetFilesRecursive(textboxSourceFolder.Text, searchKey).ToArray

                ' The extension comes from the parameter string, not from the button caption,
                ' because devices such as a phone or a player map to a container extension.
                Dim toFile As String = "." & destext


                Dim totalfiles As Integer = (filesList.Length)

                Dim i As Integer = 1

                Dim tempoutputname As String
                Dim tempoutputfiletitle As String
                Dim StrFullParam As String

                'Disable user selections
                flowpanelFldrConversions.Enabled = False
                btnFrmfldBrowse.Enabled = False
                textboxDestinationFolder.Enabled = False
                comboboxFromFileType.Enabled = False
                btnToFldrBrowse.Enabled = False
                btnCancel.Show()

                operationCanceled = False

                For Each f In filesList

                    If Not operationCanceled Then


                        tempoutputfiletitle = (My.Resources.Converting & i.ToString & "/" & totalfiles.ToString) & "- " & f

                        ' The title is stored in settings so the FFmpeg progress handler can
                        ' repeat it with the growing output size.
                        My.Settings.tempfolder = tempoutputfiletitle


                        'Loop each file and convert them
                        updateProgressStatus(0, tempoutputfiletitle)

                        ' The bar starts at 0 for each file because FFmpeg progress is measured in
                        ' seconds of the current file and not across the whole list.
                        tempoutputname = textboxDestinationFolder.Text & "\" & Path.GetFileName(Path.ChangeExtension(f, toFile))


                        If File.Exists(tempoutputname) Then

                            ' The existing-file rename matches the one in the image handler.
                            tempoutputname = Path.GetDirectoryName(tempoutputname) & "\" & Path.GetFileNameWithoutExtension(tempoutputname) & My.Resources.SameFileName & Path.GetExtension(tempoutputname)

                        End If

                        ' For clip.avi the command line is -i "clip.avi" <options> -y
                        ' "<dest>\clip.mp3"; -y tells FFmpeg to overwrite without asking.
                        StrFullParam = " -i " & """" & f & """" & " " & avconversionParameters & " -y " & """" & tempoutputname & """"

                        ' These flags are set before every start; progress reporting must be on,
                        ' or ReportProgress in DoWork throws.
                        BackgroundWorker1.WorkerSupportsCancellation = True
                        BackgroundWorker1.WorkerReportsProgress = True

                        ' Only the command-line string is used by DoWork; the second element is
                        ' unused.
                        BackgroundWorker1.RunWorkerAsync(New Object() {StrFullParam, Nothing})

                        While BackgroundWorker1.IsBusy
                            Application.DoEvents()
                        End While

                        i = i + 1
                    End If

                Next

                If operationCanceled = False Then
                    checkAndOpenConvertedFolder()
                    processAfterConversion()
                End If

            End If

        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        'Enable user selections
        flowpanelFldrConversions.Enabled = True
        btnFrmfldBrowse.Enabled = True
        textboxDestinationFolder.Enabled = True
        comboboxFromFileType.Enabled = True
        btnToFldrBrowse.Enabled = True
        btnCancel.Hide()

        'Now close the progress status
        closeProgressStatus()

    End Sub

    ''' <summary>
    ''' Runs FFmpeg on the worker thread and forwards its standard error, where FFmpeg writes its
    ''' duration and progress lines, to the UI through ReportProgress.
    ''' </summary>
    Private Sub BackgroundWorkerFFmpeg_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Dim outputLine As String

        Try

            ' The argument is the object array built by the audio/video handler; element 0 is the
            ' full FFmpeg command line.
            Dim workerArguments As Object() = e.Argument

            Dim ffmpegArguments As String = workerArguments(0)

            'Now start converting
            With ffmpeg_process.StartInfo
                .Arguments = ffmpegArguments
                .FileName = ffmpegPath
                .CreateNoWindow = True
                .UseShellExecute = False
                .RedirectStandardOutput = True
                .RedirectStandardError = True
            End With

            ' The form holds a single ffmpeg_process instance, which is why files are converted
            ' strictly one at a time.
            ffmpeg_process.Start()

            Dim errorReader As System.IO.StreamReader
            errorReader = ffmpeg_process.StandardError

            ' The loop polls until FFmpeg exits, reading one stderr line per pass. Lines written
            ' faster than one per half second queue up, and whatever is still buffered at exit is
            ' not read.
            Do While ffmpeg_process.HasExited = False
                outputLine = errorReader.ReadLine()
                BackgroundWorker1.ReportProgress(0, outputLine)

                ' The pause limits how often progress messages are sent to the form's thread.
                System.Threading.Thread.Sleep(500)
            Loop


        Catch ex As Exception
            ' This runs on the worker's thread: RunWorkerCompleted shows the error on the form's
            ' thread, and the conversion loop enables the user selections again when it ends.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the form's thread and turns FFmpeg stderr lines into progress-bar updates: a
    ''' Duration line sets the Maximum, and each "size=" status line moves the value and shows the
    ''' output size.
    ''' </summary>
    Private Sub BackgroundWorkerFFmpeg_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        Try

            ' The Duration line comes before any status line, so the Maximum is set before
            ' progress values arrive; a value of zero resets the Maximum to 100.
            If e.UserState.ToString.Contains("Duration:") Then

                'Extract duration
                Dim maxvalue As String = StringExtensions.calculateDurationInSeconds(StringExtensions.SubStringBetween(e.UserState.ToString.NoWhiteSpace, "Duration:", ","))

                'For pre progress
                If Not maxvalue = 0 Then
                    'Update Max value
                    progressbarConversionStatus.Maximum = maxvalue
                Else

                    'Reset value if Duration not found
                    progressbarConversionStatus.Maximum = 100
                End If

            End If

            'Find it its conversion Info
            If Not e.UserState.ToString.IndexOf("size=") = -1 Then

                'Extract size
                Dim filesize As String = StringExtensions.SubStringBetween(e.UserState.ToString.NoWhiteSpace, "size=", "kB")
                ' The value between "time=" and "bitrate" is read as whole seconds, e.g.
                ' "00:00:12.34" gives 12, and is measured against the Maximum set from the duration.
                ' filesize is in kB, so it is multiplied by 1024 to get bytes: 2048 becomes
                ' 2097152.
                Dim processedvalue As Integer = CInt(StringExtensions.calculateDurationInSeconds(StringExtensions.SubStringBetween(e.UserState.ToString.NoWhiteSpace, "time=", "bitrate")))


                ' A Maximum of exactly 100 is taken to mean that no duration was found, so the bar
                ' is held at the midpoint rather than showing seconds against a wrong scale.
                If progressbarConversionStatus.Maximum = 100 Then
                    processedvalue = 50
                End If

                'Update progress
                updateProgressStatus(processedvalue, My.Settings.tempfolder & "(" & GetSize(CDbl(filesize) * 1024) & ")")

            End If

        Catch ex As Exception
            ' A size or time text that cannot be converted, for example by CDbl, is reported here
            ' as a warning, and the conversion keeps running.
            dlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub


    ''' <summary>
    ''' Shared by all four workers and raised once per file, so a failing file shows its own error
    ''' box and the calling loop moves on to the next file.
    ''' </summary>
    Private Sub BackgroundWorkerFFmpeg_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerImage.RunWorkerCompleted, BackgroundWorkerPdftoHtml.RunWorkerCompleted, BackgroundWorkerDocumentConversion.RunWorkerCompleted, BackgroundWorker1.RunWorkerCompleted

        Try
            ' Cancellation is checked first because e.Error is not meaningful on a cancelled run.
            If e.Cancelled Then
                dlgMsgBox.DlgMsgBox_show(My.Resources.Conversionprocesscancelled, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf e.Error Is Nothing Then
                'Update progress
                updateProgressStatus(progressbarConversionStatus.Maximum, My.Resources.Finishedconversionsuccessfully)
            Else
                ' An exception thrown in any DoWork, including the one re-thrown by the FFmpeg
                ' worker, arrives here as e.Error.
                dlgMsgBox.DlgMsgBox_show(e.Error.ToString, My.Resources.ErrorinConversion, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.ErrorinConversion, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    'Validate user selection
    Private Function validateUserEntry()

        ' The checks run in order and stop at the first failure: source folder text, source folder
        ' existence, source type, then destination folder.
        If textboxSourceFolder.Text = "" Then

            dlgMsgBox.DlgMsgBox_show(My.Resources.SelectaFolderfirsttoconvert, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False

        ElseIf Not Directory.Exists(textboxSourceFolder.Text) Then

            dlgMsgBox.DlgMsgBox_show(My.Resources.SelectaFolderfirsttoconvert, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False

        ElseIf comboboxFromFileType.Text = "" Then

            dlgMsgBox.DlgMsgBox_show(My.Resources.SelectaFromFiletypetoconvert, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False

        ElseIf Not Directory.Exists(textboxDestinationFolder.Text) Then

            'TO FOLDER
            dlgMsgBox.DlgMsgBox_show(My.Resources.Selectvalidtofolder, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' An invalid destination is replaced with the source folder but the run is still
            ' refused, so the next click converts into the source folder unless the user changes
            ' it.
            textboxDestinationFolder.Text = textboxSourceFolder.Text
            Return False

        Else
            Return True

        End If
    End Function

End Class
