Imports BullsHitConverter

''' <summary>
''' Documents and PDF: conversions through the UNO bridge stand-in (LibreOffice) and pdftohtml, on
''' files each test makes, in the File and Folder views.
''' </summary>
Public Class DocumentTests

    ''' <summary>
    ''' Prepares a conversion test: afterConversion 0 and both open flags off keep a run from
    ''' showing a finished message or opening files, and these settings are not restored afterwards.
    ''' Returns a new GUID-named temp folder.
    ''' </summary>
    Private Shared Function NewFolder() As String
        PretendInstalled()
        BullsHitConverter.My.Settings.afterConversion = 0
        BullsHitConverter.My.Settings.OpenConvertedFile = False
        BullsHitConverter.My.Settings.OpenConvertedFolder = False
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Lets the office store a presentation (from flat XML) as .odp or a drawing (from SVG) as .odg.</summary>
    Private Shared Function OfficeFile(ByVal folder As String, ByVal family As String, ByVal text As String) As String
        ' Presentations start as flat ODF XML (.fodp) and drawings as SVG; both are named "in", so
        ' the office's output is "in.odp" or "in.odg".
        Dim flat As String = Path.Combine(folder, If(family = "presentation", "in.fodp", "in.svg"))
        If family = "presentation" Then
            File.WriteAllText(flat, "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbLf & "<office:document xmlns:office=""urn:oasis:names:tc:opendocument:xmlns:office:1.0"" xmlns:draw=""urn:oasis:names:tc:opendocument:xmlns:drawing:1.0"" xmlns:text=""urn:oasis:names:tc:opendocument:xmlns:text:1.0"" xmlns:svg=""urn:oasis:names:tc:opendocument:xmlns:svg-compatible:1.0"" office:version=""1.2"" office:mimetype=""application/vnd.oasis.opendocument.presentation""><office:body><office:presentation><draw:page draw:name=""p1""><draw:frame svg:x=""2cm"" svg:y=""2cm"" svg:width=""20cm"" svg:height=""3cm""><draw:text-box><text:p>" & text & "</text:p></draw:text-box></draw:frame></draw:page></office:presentation></office:body></office:document>")
        Else
            File.WriteAllText(flat, "<svg xmlns=""http://www.w3.org/2000/svg"" width=""400"" height=""100""><text x=""10"" y=""50"">" & text & "</text></svg>")
        End If
        ' soffice runs headless with its own user profile under the temp folder; the part after
        ' the colon in --convert-to names the export filter, and the output keeps the input's base
        ' name in the given outdir.
        Run("soffice", String.Format("-env:UserInstallation=file://{0} --headless --convert-to {1} --outdir ""{2}"" ""{3}""", Path.Combine(Path.GetTempPath(), "uno-profile"), If(family = "presentation", "odp:impress8", "odg:draw8"), folder, flat))
        ' The path is built, not checked, so a failed soffice run only shows up later as a missing
        ' file.
        Return Path.Combine(folder, If(family = "presentation", "in.odp", "in.odg"))
    End Function

    <Theory>
    <InlineData("text", ".pdf")>
    <InlineData("spreadsheet", ".xlsx")>
    <InlineData("presentation", ".pdf")>
    <InlineData("drawing", ".pdf")>
    Public Sub A_document_of_each_family_converts_through_OOOConvert(ByVal family As String, ByVal target As String)
        Dim folder As String = NewFolder()
        Dim source As String = Path.Combine(folder, "in.txt")
        If family = "text" Then File.WriteAllText(source, "Quarterly report" & vbLf)
        ' In a single-line If, the statements after ':' belong to the Then part, so the .csv path
        ' is set and written only for the spreadsheet family.
        If family = "spreadsheet" Then source = Path.ChangeExtension(source, ".csv") : File.WriteAllText(source, "item,count" & vbLf & "Quarterly report,3" & vbLf)
        If family = "presentation" Or family = "drawing" Then source = OfficeFile(folder, family, "Quarterly report")
        Dim output As String = Path.Combine(folder, "out" & target)
        ' OOOConvert returns the string "True" on success; any dialog it shows is answered with
        ' Cancel and recorded, and none is expected.
        Dim said As List(Of String) = AnswerDialogs(DialogResult.Cancel, Sub() Assert.Equal("True", UnoConversion.OOOConvert(source, output)))
        Assert.Empty(said)
        ' With "-", pdftotext writes the text to standard output; for .xlsx, unzip -p prints the
        ' shared-strings part, where the cell texts are stored.
        Dim text As String = If(target = ".pdf", Run("pdftotext", """" & output & """ -"), Run("unzip", "-p """ & output & """ xl/sharedStrings.xml"))
        Assert.Contains("Quarterly report", text)
    End Sub

    <Fact>
    Public Sub The_open_dialogs_supported_and_document_filters_list_each_spreadsheet_pattern()
        ' The filter string alternates descriptions and pattern lists, so indexes 1 and 3 are the
        ' pattern lists of the supported and the document filters.
        Dim filters() As String = StringExtensions.supportedFileList.Split("|"c)
        For Each patterns As String In {filters(1), filters(3)}
            ' Patterns are trimmed after splitting on ';', and each list may hold more than these
            ' three spreadsheet patterns.
            Assert.Superset(New HashSet(Of String)({"*.xls", "*.csv", "*.tsv"}), New HashSet(Of String)(patterns.Split(";"c).Select(Function(pattern) pattern.Trim())))
        Next
    End Sub

    <Fact>
    Public Sub SetSavePropsValue_takes_the_filter_of_the_output_within_the_inputs_family()
        ' Each PropertyValue is flattened to "Name=Value" so whole arrays can be compared.
        Dim filter = Function(input As String, output As String) UnoConversion.SetSavePropsValue(input, output).Select(Function(p) p.Name & "=" & CStr(p.Value.Value)).ToArray()
        ' The upper-case ".PDF" still maps to the Writer PDF filter, so the output extension is
        ' matched without regard to case.
        Assert.Equal({"FilterName=writer_pdf_Export"}, filter(".docx", ".PDF"))
        Assert.Equal({"FilterName=HTML (StarWriter)"}, filter(".html", ".html"))
        Assert.Equal({"FilterName=calc_pdf_Export"}, filter(".xlsx", ".pdf"))
        Assert.Equal({"FilterName=impress_pdf_Export"}, filter(".odp", ".pdf"))
        Assert.Equal({"FilterName=draw_pdf_Export"}, filter(".odg", ".pdf"))
        ' A spreadsheet going to .csv or .tsv uses the same text filter; only the first
        ' FilterOptions field differs between the two targets.
        Assert.Equal({"FilterName=Text - txt - csv (StarCalc)", "FilterOptions=44,34,76"}, filter(".xls", ".csv"))
        Assert.Equal({"FilterName=Text - txt - csv (StarCalc)", "FilterOptions=9,34,76"}, filter(".csv", ".tsv"))
        ' A target outside the family gets no filter, so the office picks its own.
        Assert.Empty(filter(".odp", ".odg"))
    End Sub

    <Fact>
    Public Sub A_target_the_office_cannot_write_ends_in_OOOConverts_error_message()
        Dim folder As String = NewFolder()
        Dim source As String = OfficeFile(folder, "presentation", "Quarterly report")
        Dim result As String = Nothing
        ' The office has no .swf export for this presentation, so the call must fail.
        Dim said As List(Of String) = AnswerDialogs(DialogResult.Cancel, Sub() result = UnoConversion.OOOConvert(source, Path.Combine(folder, "out.swf")))
        Assert.NotEqual("True", result)
        ' Exactly one dialog is expected, and it carries the error text, not a success message.
        Assert.StartsWith("oooconvert err:", Assert.Single(said))
        ' A failed run must leave no output file behind.
        Assert.False(File.Exists(Path.Combine(folder, "out.swf")))
    End Sub

    <Fact>
    Public Sub A_pdf_goes_to_html_with_pdftohtml_and_on_through_html_to_other_documents()
        Dim folder As String = NewFolder()
        File.WriteAllText(Path.Combine(folder, "in.txt"), "Quarterly report" & vbLf)
        ' A GUID base name keeps the html folder and the .txt file built from it unique.
        Dim pdf As String = Path.Combine(folder, Guid.NewGuid().ToString("N") & ".pdf")
        ' The PDF is made first from a text file through the office; the dialogs of that step are
        ' discarded.
        AnswerDialogs(DialogResult.Cancel, Sub() UnoConversion.OOOConvert(Path.Combine(folder, "in.txt"), pdf))
        ' selectedFile is shared state that the File view reads when shown, so it is cleared in
        ' Finally.
        StartModule.selectedFile = pdf
        Dim view As New FileConverter
        Try
            Dim said As List(Of String) = AnswerDialogs(DialogResult.Cancel,
                Sub()
                    view.Show()
                    ' The click handler is called directly; the button passed as sender decides
                    ' the target, html first and then txt from the same PDF.
                    view.fnFileDocumentConverter(view.btnHtml, EventArgs.Empty)
                    view.fnFileDocumentConverter(view.btnTxt, EventArgs.Empty)
                End Sub)
            Assert.Empty(said)
        Finally
            view.Dispose()
            StartModule.selectedFile = ""
        End Try
        Dim name As String = Path.GetFileNameWithoutExtension(pdf)
        ' The html target is a folder named after it, with pdftohtml's pages inside.
        Assert.Contains("Quarterly report", File.ReadAllText(Path.Combine(folder, name, name & "s.html")))
        Assert.Contains("Quarterly report", File.ReadAllText(Path.Combine(folder, name & ".txt")))
    End Sub

    <Fact>
    Public Sub A_missing_source_and_an_existing_target_each_get_their_message()
        Dim folder As String = NewFolder()
        Dim source As String = Path.Combine(folder, "in.txt")
        File.WriteAllText(source, "x")
        Dim view As New FileConverter
        Try
            Dim said As List(Of String) = AnswerDialogs(DialogResult.Cancel,
                Sub()
                    ' A missing source returns False and shows the valid-file message.
                    Assert.False(view.chkFromFileEntered(Path.Combine(folder, "gone.txt"), Path.Combine(folder, "gone.pdf")))
                    ' The same existing file as source and target gives the file-exists message;
                    ' the return value is not checked.
                    view.chkFromFileEntered(source, source)
                End Sub)
            ' The messages must come in call order.
            Assert.Equal({BullsHitConverter.My.Resources.Selectsavalidexistingfiletoconvert, BullsHitConverter.My.Resources.Filealreadyexists}, said)
        Finally
            view.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub A_folder_run_converts_every_file_of_the_type_subfolders_included_when_recursing()
        Dim folder As String = NewFolder()
        Directory.CreateDirectory(Path.Combine(folder, "sub"))
        File.WriteAllText(Path.Combine(folder, "top.txt"), "Top file" & vbLf)
        File.WriteAllText(Path.Combine(folder, "sub", "inner.txt"), "Inner file" & vbLf)
        ' Recursion is turned on so the file in sub is included; Finally turns it off and saves
        ' the settings again.
        BullsHitConverter.My.Settings.RecurseSubDirectories = True
        StartModule.selectedFolder = folder
        Dim view As New FolderConverter
        Try
            Dim said As List(Of String) = AnswerDialogs(DialogResult.Cancel,
                Sub()
                    view.Show()
                    ' After Show, the From type combo must read .txt, the only type in the folder.
                    Assert.Equal(".txt", view.comboboxFromFileType.Text)
                    ' The handler converts each matching file to PDF, and no dialog is expected.
                    view.FnFolderDocumentConverter(view.btnPdf, EventArgs.Empty)
                End Sub)
            Assert.Empty(said)
        Finally
            view.Dispose()
            StartModule.selectedFolder = ""
            BullsHitConverter.My.Settings.RecurseSubDirectories = False
            BullsHitConverter.My.Settings.Save()
        End Try
        ' Converted files go to the destination, which defaults to the source folder.
        Assert.Contains("Top file", Run("pdftotext", """" & Path.Combine(folder, "top.pdf") & """ -"))
        ' inner.pdf is looked for in the top folder, not in sub, so the subfolder layout is not
        ' kept at the destination.
        Assert.Contains("Inner file", Run("pdftotext", """" & Path.Combine(folder, "inner.pdf") & """ -"))
    End Sub

End Class
