' Converts a document file to another format by driving an installed office suite through its UNO
' bridge. OOOConvert first calls OOoConnect, which checks the machine's UNO_PATH registry value,
' bootstraps a component context and keeps a Desktop in the shared componentLoader field. It then
' loads the input hidden, using load properties that OOoSetFileProperty fills only once. It stores
' the document to the output path with a filter that SetSavePropsValue picks from the two file
' extensions. Results travel as strings: "True" on success, otherwise "False" or exception text.
Partial Module UnoConversion
    ' PropertyValue array that holds values like Overwrite, FilterName for calling loadComponentFromURL
    Private propertyValue(1) As unoidl.com.sun.star.beans.PropertyValue
    Private componentLoader As unoidl.com.sun.star.frame.XComponentLoader
    Private connected As Boolean = False
    Private setPropertyValue As Boolean = False


    ''' <summary>
    ''' Extensions are lower-case with their dot, as SetSavePropsValue compares them after ToLower.
    ''' A position here indexes the filter array of the same family, so the two must be edited
    ''' together. .pdf and .html appear in several families, so as input they resolve to the first
    ''' family checked.
    ''' </summary>
    Private TextFamily() As String = {".txt", ".rtf", ".doc", ".odt", ".html", ".pdf", ".docx", ".sxw"}
    Private SpreadSheetFamily() As String = {".xls", ".pdf", ".html", ".ods", ".sxc", ".xlsx", ".csv", ".tsv"}
    Private PresentationFamily() As String = {".swf", ".pdf", ".html", ".odp", ".sxi", ".ppt", ".pptx"}
    Private DrawingFamily() As String = {".swf", ".pdf", ".odg", ".svg"}

    ' The office's export filter for each extension of the family above, in the same order.
    Private TextFilters() As String = {"Text", "Rich Text Format", "MS Word 97", "writer8", "HTML (StarWriter)", "writer_pdf_Export", "MS Word 2007 XML", "StarOffice XML (Writer)"}
    Private SpreadSheetFilters() As String = {"MS Excel 97", "calc_pdf_Export", "HTML (StarCalc)", "calc8", "StarOffice XML (Calc)", "Calc MS Excel 2007 XML", "Text - txt - csv (StarCalc)", "Text - txt - csv (StarCalc)"}
    Private PresentationFilters() As String = {"impress_flash_Export", "impress_pdf_Export", "impress_html_Export", "impress8", "StarOffice XML (Impress)", "MS PowerPoint 97", "Impress MS PowerPoint 2007 XML"}
    Private DrawingFilters() As String = {"draw_flash_Export", "draw_pdf_Export", "draw8", "draw_svg_Export"}


    ''' <summary>
    ''' Returns "True" on success, OOoConnect's result when that is not "True", or the exception
    ''' text after a dialog, so callers compare strings. OOoConnect runs on every call, so each
    ''' conversion bootstraps again.
    ''' </summary>
    Friend Function OOOConvert(ByVal filenameInput As String, ByVal filenameoutput As String)
        Dim result As String = OOoConnect()
        Try
            If result = "True" Then
                OOoSetFileProperty()
                ' Load the document and store it to disk
                Dim xComponent As unoidl.com.sun.star.lang.XComponent = componentLoader.loadComponentFromURL(PathConverter(filenameInput), "_blank", 0, propertyValue)
                Dim props(0) As unoidl.com.sun.star.beans.PropertyValue
                props = SetSavePropsValue(IO.Path.GetExtension(filenameInput), IO.Path.GetExtension(filenameoutput))
                Try
                    CType(xComponent, unoidl.com.sun.star.frame.XStorable).storeToURL(PathConverter(filenameoutput), props)
                Finally
                    ' Close the xComponent, also when the store fails
                    xComponent.dispose()
                End Try
            Else
                Return result
            End If
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show("oooconvert err:" & ex.ToString(), My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ex.ToString()
        End Try
        Return "True"
    End Function
    Private Function InitOpenOfficeEnvironment()
        ' On a mismatch with sofficedirectoryPath, OK ends the application through endApplication,
        ' and Cancel makes OOoConnect return "False".
        If Not GetUserEnvironmentVarRegKey() = sofficedirectoryPath Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.ApplicationnotinstalledproperlyTryreinstalling, My.Resources.strError, MessageBoxButtons.OKCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            If dlgMsgBox.DialogResult = Windows.Forms.DialogResult.OK Then
                Call endApplication()
            Else
                Return False
            End If
        End If
        Return True

    End Function
    Private Function PathConverter(ByVal file As String) As String
        Try
            file = file.Replace("\", "/")
            Return "file:///" & file
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString(), My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ""
        End Try
    End Function

    Function OOoConnect()
        Try
            If InitOpenOfficeEnvironment() Then
                Dim ctx As unoidl.com.sun.star.uno.XComponentContext = Nothing
                Try
                    ' A native failure here surfaces as SEHException, and its text is returned
                    ' without the dialog shown for other exceptions.
                    ctx = uno.util.Bootstrap.bootstrap()
                Catch ex As System.Runtime.InteropServices.SEHException
                    Return ex.ToString()
                End Try

                Dim mgr As unoidl.com.sun.star.lang.XMultiServiceFactory = ctx.getServiceManager()

                ' OOOConvert reads this module field right after OOoConnect returns "True".
                componentLoader = mgr.createInstance("com.sun.star.frame.Desktop")
            Else
                Return "False"
            End If
            Return "True"
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString())
            Return ex.ToString()
        End Try
    End Function
    Public Function GetUserEnvironmentVarRegKey()
        Dim unoPath As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Environment", "UNO_PATH", Nothing)
        Return unoPath
    End Function

    ''' <summary>
    ''' Fills the two load properties once: the document opens hidden and may be overwritten.
    ''' </summary>
    Private Sub OOoSetFileProperty()
        If setPropertyValue Then Exit Sub
        propertyValue(0) = New unoidl.com.sun.star.beans.PropertyValue
        propertyValue(0).Name = "Hidden"
        propertyValue(0).Value = New uno.Any(True)
        propertyValue(1) = New unoidl.com.sun.star.beans.PropertyValue
        propertyValue(1).Name = "Overwrite"
        propertyValue(1).Value = New uno.Any(True)
        setPropertyValue = True
    End Sub

    ''' <summary>
    ''' The store properties for storeToURL: the export filter of the output extension within the
    ''' input's family, and for .csv and .tsv the field separator.
    ''' </summary>
    Friend Function SetSavePropsValue(ByVal inputExtension As String, ByVal outputExtension As String) As unoidl.com.sun.star.beans.PropertyValue()
        inputExtension = inputExtension.ToLower
        outputExtension = outputExtension.ToLower
        ' Text is the default family and is kept when the input extension is in no family;
        ' otherwise the first family containing it wins, in the order text, spreadsheet,
        ' presentation, drawing.
        Dim family() As String = TextFamily
        Dim filters() As String = TextFilters
        If Array.IndexOf(TextFamily, inputExtension) = -1 Then
            If Array.IndexOf(SpreadSheetFamily, inputExtension) <> -1 Then
                family = SpreadSheetFamily
                filters = SpreadSheetFilters
            ElseIf Array.IndexOf(PresentationFamily, inputExtension) <> -1 Then
                family = PresentationFamily
                filters = PresentationFilters
            ElseIf Array.IndexOf(DrawingFamily, inputExtension) <> -1 Then
                family = DrawingFamily
                filters = DrawingFilters
            End If
        End If
        Dim props As New List(Of unoidl.com.sun.star.beans.PropertyValue)
        ' Example: .XLSX to .CSV lowers to .xlsx and .csv; .xlsx is missing from TextFamily but
        ' found in SpreadSheetFamily, where .csv sits at index 6, giving FilterName "Text - txt -
        ' csv (StarCalc)". An output extension outside the family adds no FilterName.
        Dim index As Integer = Array.IndexOf(family, outputExtension)
        If index <> -1 Then
            props.Add(New unoidl.com.sun.star.beans.PropertyValue)
            props(0).Name = "FilterName"
            props(0).Value = New uno.Any(filters(index))
        End If
        ' Is compares array references, so this holds only when the spreadsheet branch ran; the
        ' example above gets "44,34,76", and .tsv differs only in the first value.
        If family Is SpreadSheetFamily AndAlso (outputExtension = ".csv" Or outputExtension = ".tsv") Then
            props.Add(New unoidl.com.sun.star.beans.PropertyValue)
            props(props.Count - 1).Name = "FilterOptions"
            props(props.Count - 1).Value = New uno.Any(If(outputExtension = ".csv", "44", "9") & ",34,76")
        End If
        ' The array holds zero, one or two entries, with FilterName first when present.
        Return props.ToArray
    End Function

End Module
