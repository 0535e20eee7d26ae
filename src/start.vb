Public Module StartModule
    ''' <summary>
    ''' Use this one when you have to start a thread when starting your application
    ''' </summary>
    Public langCurrently As String
    Public selectedFolder As String = ""
    Public selectedFile As String = ""
    ''' <summary>
    ''' The thread object is created when the module initializes, before Main runs.
    ''' </summary>
    Public unoConnectThread As New System.Threading.Thread(AddressOf UnoConversion.OOoConnect)
    Public themeChanged As String = My.Settings.Theme
    <STAThread()> _
    Public Sub Main(ByVal args As String())
        'this routine is startup code
        BHCSplashScreen.Show()
        Application.EnableVisualStyles()
        Application.DoEvents()
        ' The UNO connection is started on its own thread before the language and licence checks
        ' so it runs while they happen. A Thread can be started only once, so unoConnectThread
        ' must not be started again elsewhere.
        unoConnectThread.Start()
        If Not args Is Nothing And Not args.Length = 0 Then

            ' "-d" selects a folder and "-f" a single file, with the path as the second argument,
            ' which must be present when either flag is given. Any other first argument is
            ' ignored.
            If args(0) = "-d" Then
                selectedFolder = args(1)
            ElseIf args(0) = "-f" Then
                selectedFile = args(1)
            End If

        End If

        ' get language from the windows registry to make the user product's language to be consistent with the installation's language
        ' if there is no language option, get the variable from windows registry.
        If My.Settings.Language = "" Then
            ' This runs only while the setting is empty and fills it from the installer, so the
            ' Select below has a value to match.
            getsetLanguageFromInno()
        End If

        'start up code
        ' setting the current language based on the user settings in the my settings
        Select Case My.Settings.Language
            ' The setting holds the localized display name from resources, not a culture code. The
            ' short codes used here and in the registry are "ch" and "jp", not ISO codes.
            Case My.Resources.Chinese
                My.Application.ChangeUICulture("zh-CHS")
                langCurrently = "ch"

            Case My.Resources.French
                My.Application.ChangeUICulture("fr-FR")
                langCurrently = "fr"

            Case My.Resources.German
                My.Application.ChangeUICulture("de-DE")
                langCurrently = "de"
            Case My.Resources.Japanese
                My.Application.ChangeUICulture("ja-JP")
                langCurrently = "jp"
            Case My.Resources.Russian
                My.Application.ChangeUICulture("ru-RU")
                langCurrently = "ru"
            Case My.Resources.Spanish
                My.Application.ChangeUICulture("es-ES")
                langCurrently = "es"

            ' English and any unmatched setting land here and leave the UI culture unchanged.
            Case Else
                langCurrently = "en"


        End Select
        ' Both forms are built up front but only one of them is ever shown.
        Dim activationForm As New Activation
        Dim converterMainForm As New Converter

        'setting the initial values to the form variables
        activationForm.OnTrial = My.Settings.OnTrial
        activationForm.TrialEnabled = My.Settings.TrialEnabled
        activationForm.blnFirstTime = My.Settings.blnFirst
        activationForm.blnSecondTime = My.Settings.blnSecond
        activationForm.dteStartDate = My.Settings.dteStart
        activationForm.dteLastStart = My.Settings.dteLast

        ' check for the activation key , if its available then it will return true 
        If checkActivation() Then
            ' applying the product key if it is available in the settings

            converterMainForm.btnBuynow.Hide()
            ' ShowDialog blocks until the form closes, and Main then returns, ending the
            ' application.
            converterMainForm.ShowDialog()
        ElseIf chkAlreadyInstalledOver() Then
            'for registry checking
            ' if the product was installed over an expired trial, it will update the trial activation screen. 
            activationForm.btnStartTrial.Hide()
            activationForm.btnRunTrial.Hide()
            activationForm.TrialUpdateLabel.Text = My.Resources.ThanksfortrailNowitstimetoBuy
            activationForm.ShowDialog()

        Else
            ' product key does not exits

            'asigning dtestart date value to today date
            ' converting days to 14 to restrict the update of the trial activation screen.
            If CInt(activationForm.TrialDateLeft()) > 14 Then
                ' The start date is reset to today and also copied to the form, because the form's
                ' field was loaded from settings before this point.
                My.Settings.dteStart = Now.Date
                activationForm.dteStartDate = My.Settings.dteStart
            End If

            'TrialEnabled 
            activationForm.TrialDateCheck()
            'Check for any clock changes
            activationForm.TrialDateFraudCheck()

            ' TrialDateCheck and TrialDateFraudCheck run first so that TrialEnabled reflects them.
            ' The three branches cover every TrialEnabled/OnTrial combination, so exactly one
            ' dialog is shown.
            If activationForm.TrialEnabled Then
                activationForm.btnStartTrial.Hide()
                activationForm.btnRunTrial.Enabled = True
                activationForm.UpdateTrialActivationScreen()

                ' if the user has completed his/her trial period time, disable the "run trial" button
                activationForm.ShowDialog()

            ElseIf activationForm.TrialEnabled = False And activationForm.OnTrial = False Then
                ' make the user to start the tiral since he has'nt used the product for trial
                activationForm.btnStartTrial.Enabled = True
                activationForm.btnRunTrial.Hide()
                activationForm.ShowDialog()

            ElseIf (activationForm.TrialEnabled = False And activationForm.OnTrial = True) Then
                ' Prevents a user who has already installed payed ver over trial
                activationForm.btnRunTrial.Hide()
                activationForm.btnStartTrial.Hide()
                activationForm.TrialUpdateLabel.Text = My.Resources.ThanksfortrailNowitstimetoBuy
                activationForm.ShowDialog()
            End If
        End If

    End Sub

    Private Function checkActivation() As Boolean
        Dim aSecurityManager As New SecurityManager

        ' loading the activation key from my settings
        checkActivation = aSecurityManager.CheckKey(My.Settings.convertact)

    End Function
    ''' <summary>
    ''' Returns True only when the installer's "Value" entry holds a date more than 14 calendar days
    ''' before today. A stored date 15 days back gives 15 and True; 14 days back gives False. A
    ''' missing key or value reads as Nothing and gives False.
    ''' </summary>
    Private Function chkAlreadyInstalledOver()
        Try
            ' read from registry
            Dim res As String = My.Computer.Registry.GetValue(StringExtensions.regLocation, "Value", Nothing)
            If Not res = Nothing Then
                ' The string is converted to a Date with the current culture's format. A value
                ' that cannot be parsed throws, is reported by the handler below, and the function
                ' returns False.
                Dim readDate As Date = res
                'determine diff
                Dim td As Long = DateDiff(DateInterval.Day, readDate.Date, Now.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If td > 14 Then
                    Return True
                End If
            End If
        Catch ex As Exception
            DlgMsgBox.DlgMsgBox_show(My.Resources.Probleminreadingregistry & ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return False
    End Function
    Private Sub getsetLanguageFromInno()
        ' If the "Language" value is missing, ToString on Nothing throws. The warning is shown,
        ' the setting stays empty, and Main falls back to English.
        Try
            ' read from registry
            Dim regValue As String = My.Computer.Registry.GetValue(StringExtensions.regLocation, "Language", Nothing).ToString.ToLower
            ' The registry value is lowercased first, so "FR" and "fr" both match.
            If regValue = "ch" Then
                ' setting the language to chinese
                My.Settings.Language = My.Resources.Chinese
                Exit Sub
            ElseIf regValue = "fr" Then
                ' setting the language to french
                My.Settings.Language = My.Resources.French
                Exit Sub
            ElseIf regValue = "de" Then
                ' setting the language to German
                My.Settings.Language = My.Resources.German
                Exit Sub
            ElseIf regValue = "jp" Then
                ' setting the language to Japanese
                My.Settings.Language = My.Resources.Japanese
                Exit Sub
            ElseIf regValue = "ru" Then
                ' setting the language to Russian
                My.Settings.Language = My.Resources.Russian
                Exit Sub
            ElseIf regValue = "es" Then
                ' setting the language to Spanish
                My.Settings.Language = My.Resources.Spanish
                Exit Sub
            Else
                ' in default setting the language to English
                My.Settings.Language = My.Resources.English
                Exit Sub
            End If

        Catch ex As Exception

            DlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End Try
    End Sub

End Module

Module StringExtensions

    ''' <summary>
    ''' The presets.xml saved in the mydocuments
    ''' </summary>
    Public presetsXmlLocation As String = FileIO.SpecialDirectories.MyDocuments & "\Ixteto\BullsHit Converter\V2.1\Presets.xml"

    ''' <summary>
    ''' The default orginal presets.xml of the bullshit converter
    ''' </summary>
    Public presetsXmlOriginalLocation As String = FileIO.SpecialDirectories.MyDocuments & "\Ixteto\BullsHit Converter\V2.1\PresetsOriginal.xml"

    ''' <summary>
    ''' The Win registry location for the product
    ''' </summary>
    Public regLocation As String = "HKEY_LOCAL_MACHINE\Software\Ixteto\BullsHit Converter\V2.1"
    ''' <summary>
    ''' identifies the build release id
    ''' </summary>
    Public Buildid As String = "1010112050"
    ''' <summary>
    ''' Identifier for Version number of the build
    ''' </summary>
    Public VersionNo As String = "2.1"
    ''' <summary>
    ''' ' Sitelinks identifier combo and options
    ''' </summary>
    Public productSitelink As String = "http://www.product.example"
    Public companySitelink As String = "http://www.company.example"
    Public buynowSitelink As String = "http://www.shareit.com/product.html?productid=YOUR_PRODUCT_ID&stylefrom=YOUR_PRODUCT_ID&backlink=http://www.product.example&currencies=USD"
    Public feedbackSitelink As String = "http://feedback.company.example/feedback.php?"

    Public helpPath As String = App_Path() & "System\BullsHit Converter Help.chm"

    ' SimpleEncode variable
    'ffmpeg path used to initialise and define in oogui.pas
    Public ffmpegPath = App_Path() & "Lib\FFmpeg\ffmpeg.exe"
    Public sofficedirectoryPath = App_Path() & "Lib\Gooffice\program"
    Public pdftohtmlPath = App_Path() & "Lib\pdftohtml\pdftohtml.exe"

    ''' <summary>
    ''' To change File types we need to change in oogui.pas in converter
    ''' text files
    ''' </summary>
    ''' <remarks></remarks>
    Public supportedfileTypes() As String = {".txt", ".doc", ".docx", ".odt", ".sxw", ".rtf", ".sxc", ".wpd", ".html", ".xlsx", _
                                             ".ods", ".xls", ".csv", ".tsv", ".odp", ".pptx", ".sxi", ".ppt", ".odg", ".pdf", _
                                             ".png", ".jpg", ".bmp", ".exr", ".raw", ".pal", ".pcx", ".psd", ".h", ".tga", _
                                             ".tif", ".tiff", ".cut", ".dcx", ".dcm", ".dds", ".fit", ".ftx", ".ftx", ".dicom", _
                                             ".fits", ".hdr", ".icns", ".ico", ".cur", ".iff", ".iwi", ".cur", ".gif", ".jpe", _
                                             ".jpeg", ".jp2", ".lbm", ".lif", ".mdl", ".pcd", ".pic", ".pgm", ".pbm", ".pnm", _
                                             ".pix", ".psp", ".pxr", ".rot", ".sgi", ".bw", ".rgb", ".rgba", ".texture", ".tif", _
                                             ".tpl", ".wal", ".vtf", ".wdp", ".hdp", ".xpm", ".mp3", ".avi", ".aiff", ".3gp", _
                                             ".flv", ".wma", ".wmv", ".mp4", ".mpg", ".m4v", ".m4a", ".dv", ".ac3", ".wav", _
                                             ".mov", ".mp2", ".3g2", ".au", ".asf", ".mpeg", ".divx", ".vob", ".dat", ".mkv"}
    ''' <summary>
    ''' Entries alternate between a description and a pattern separated by "|", so the count of "|"
    ''' segments must stay even for a file dialog's Filter.
    ''' </summary>
    Public supportedFileList As String = "Supported Files | *.txt; *.doc; *.docx; *.odt; *.sxw; *.rtf; *.sxc; *.wpd; *.html; *.xlsx; *.ods; *.xls; *.csv; *.tsv; *.odp; *.pptx; *.sxi; *.ppt; *.odg; *.pdf; *.docx; *.odt; *.pdf; *.png; *.jpg; *.bmp; *.exr;*.pal; *.pcx; *.psd; *.tga; *.tif; *.tiff; *.cut; *.dcx; *.dcm; *.dds; *.fit; *.ftx; *.ftx; *.dicom;*.fits; *.hdr; *.icns; *.ico; *.cur; *.iff; *.iwi; *.cur; *.gif; *.jpe; *.jpeg; *.jp2; *.lbm; *.lif;*.mdl; *.pcd; *.pic; *.pgm; *.pbm; *.pnm; *.pix; *.psp; *.pxr; *.rot; *.sgi; *.bw; *.rgb; *.rgba;  *.texture; *.tif; *.tpl; *.wal; *.vtf; *.wdp; *.hdp; *.xpm; *.mp3; *.avi; *.aiff; *.3gp; *.flv; *.wma;*.wmv; *.mp4; *.mpg; *.m4v; *.m4a; *.dv; *.ac3; *.wav; *.mov; *.mp2;*.au;*.asf; *.3g2; *.mpeg; *.dat;*.divx; *.vob;*.mkv;|Document files |*.pdf; *.txt; *.doc; *.docx; *.odt; *.sxw; *.rtf; *.sxc; *.wpd; *.html; *.xlsx; *.ods;*.xls; *.csv; *.tsv; *.odp; *.pptx; *.sxi; *.ppt; *.odg; *.pdf; *.docx; *.odt;|Image files | *.png; *.jpg; *.bmp; *.exr;*.pal; *.pcx; *.psd; *.tga; *.tif; *.tiff; *.cut; *.dcx; *.dcm; *.dds; *.fit; *.ftx; *.ftx; *.dicom;*.fits; *.hdr; *.icns; *.ico; *.cur; *.iff; *.iwi; *.cur; *.gif; *.jpe; *.jpeg; *.jp2; *.lbm; *.lif;*.mdl; *.pcd; *.pic; *.pgm; *.pbm; *.pnm; *.pix; *.psp; *.pxr; *.rot; *.sgi; *.bw; *.rgb; *.rgba;  *.texture; *.tif; *.tpl; *.wal; *.vtf; *.wdp; *.hdp; *.xpm;|Audio files | *.ac3; *.m4a; *.wma; *.aiff; *.3g2; *.mp2; *.wav; *.mp3; *.ogg;*.au;*.asf;|Video files | *.avi;*.3gp; *.flv;*.wmv; *.mp4; *.mpg; *.m4v;*.dv;*.mov; *.mpeg; *.dat;*.divx; *.vob;*.mkv;|All files (*.*)|*.*"

    ''' <summary>
    ''' The first entry, "Default", is not a number, so code that parses these values must handle it
    ''' separately. The rest are rates in Hz.
    ''' </summary>
    Public SampleRates() As String = {"Default", _
                                    "8000", _
                                    "11025", _
                                    "12000", _
                                    "16000", _
                                    "22050", _
                                    "24000", _
                                    "32000", _
                                    "44100", _
                                    "48000"}
    ''' <summary>
    ''' Only these three rates are offered for SWF output, plus "Default".
    ''' </summary>
    Public swfSampleRates() As String = {"Default", _
                                    "11025", _
                                    "22050", _
                                    "44100"}
    ''' <summary>
    ''' This function is used to string each and every combination
    ''' seperated by the character in stringIn
    ''' </summary>
    ''' <param name="str">The word that needs to be split</param>
    ''' <param name="chunkSize">The no. of chars required to split</param>
    ''' <returns>All possible combinations i.e Seperated words 
    ''' in string based on the chunk size</returns>
    ''' <remarks></remarks>
    Function Chunk(ByVal str As String, ByVal chunkSize As Int32) As String()
        ' Mid is 1-based, so index starts at 1. For example, "abcdefg" with chunkSize 3 gives
        ' "abc", "def", "g". An empty or Nothing string, or a chunkSize of 0, gives an empty
        ' array.
        Dim results As New List(Of String)()
        Dim index As Int32 = 1
        Do
            'If mid returns an empty string we're past the end of the string.
            Dim sub_str As String = Mid(str, index, chunkSize)
            If sub_str = String.Empty Then Exit Do
            results.Add(sub_str)
            index += chunkSize
        Loop

        'Return the array of matches.
        Return results.ToArray()
    End Function
    ''' <summary>
    ''' 'Function that removes whitespace from a string
    ''' </summary>
    ''' <param name="strText"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function NoWhiteSpace(ByVal strText As String) As String
        ' Only the space character is removed; tabs and line breaks remain.
        Return System.Text.RegularExpressions.Regex.Replace _
        (strText, " ", String.Empty, _
        System.Text.RegularExpressions.RegexOptions.IgnoreCase)
    End Function
    <System.Runtime.CompilerServices.Extension()> _
    Public Function SubStringBetween(ByVal stringIn As String, _
                                     ByVal fromChar As String, ByVal toChar As String) As String

        ' get substring in stringin between two elements
        ' eg: consider string "sad,asdasd dasd=asd asd"
        Try
            Dim fromCharPosition As Integer
            Dim toPosition As Integer
            Dim resultString As String = ""

            ' get the current chartposition from the stringin, add the length of the fromchar and assign it to from charposition
            fromCharPosition = stringIn.IndexOf(fromChar) + fromChar.Length

            ' IndexOf returns -1 when fromChar is absent, which makes the sum fromChar.Length - 1.
            ' That value marks "not found" and returns an empty string.
            If fromCharPosition = fromChar.Length - 1 Then
                Return resultString
            End If

            ' get the position of the index of "tochar"
            toPosition = stringIn.IndexOf(toChar)

            ' For example, "a=1 b" with "=" and " " gives start 2 and end 3, so the result is "1".
            ' When the first toChar lies at or before the start, as when both delimiters are ":",
            ' the search restarts after fromChar and runs to the end if toChar never appears. For
            ' "01:22:22.11" with ":" and ":" this yields "22".
            If fromCharPosition < toPosition Then
                ' adjust 
                toPosition = toPosition - fromCharPosition
                ' return the string between index of fromchar and index of tochar ( i.e) string between the character and space
                resultString = stringIn.Substring(fromCharPosition, toPosition)

            Else

                stringIn = stringIn.Substring(fromCharPosition)
                ' get the position of the index of "tochar"
                toPosition = stringIn.IndexOf(toChar)
                If toPosition = -1 Then
                    toPosition = stringIn.Length
                End If
                resultString = stringIn.Substring(0, toPosition)

            End If


            Return resultString

        Catch ex As Exception

            DlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return ""

        End Try

    End Function
    <System.Runtime.CompilerServices.Extension()> _
    Public Function splitSeperatedByString(ByVal stringIn As String, ByVal seperator As String)
        ' return the substring from the stringin from 0 to seperator position and remaining string from the seperator position
        ' input "video_bitrate=245kb"
        ' seperator  = "="
        ' output [video_bitrate, 245kb]
        Try

            ' The result always has two elements. A missing separator gives two empty strings. The
            ' skip of one character after the separator assumes a single-character separator.
            Dim postionOfSeparateChar As Integer = stringIn.IndexOf(seperator)

            Dim stringCollection As New List(Of String)

            ' if the position is -1 then return an empty collection as the result cannot be processed if the seperting char's are not in the string
            If postionOfSeparateChar = -1 Then
                stringCollection.Add("")
                stringCollection.Add("")
                Return stringCollection.ToArray
            End If
            ' anyway, add the string between 0 to index of seperator char
            stringCollection.Add(stringIn.Substring(0, postionOfSeparateChar))

            ' and the remaining string from the index of seperating char + 1 (to skip the seperator) to end of the string
            stringCollection.Add(stringIn.Substring(postionOfSeparateChar + 1))
            Return stringCollection.ToArray

        Catch ex As Exception
            DlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' On an exception the input itself is returned, not a two-element array.
            Return stringIn
        End Try

    End Function
    Public Function replaceSubStringBetween(ByVal stringIn As String, _
                                             ByVal newString As String, _
                                             ByVal fromChar As String, _
                                             ByVal toChar As String)

        ' get substring in stringin between two elements
        ' eg: consider string "sad,asdasd dasd=asd asd"
        Try
            Dim fromCharPosition As Integer
            Dim toPosition As Integer
            ' get the current chartposition from the stringin, add the length of the fromchar and assign it to from charposition
            fromCharPosition = stringIn.IndexOf(fromChar) + fromChar.Length

            ' Condition when there is no "element = value"
            Dim part1 As String
            Dim restofString As String = stringIn

            ' When fromChar is absent the input is returned unchanged. Otherwise fromChar is kept
            ' and the text after it, up to but not including toChar, is replaced.
            If fromCharPosition = fromChar.Length - 1 Then
                Return stringIn
            End If
            part1 = restofString.Substring(0, fromCharPosition)
            restofString = restofString.Substring(fromCharPosition)


            ' get the position of the index of "tochar"
            toPosition = restofString.IndexOf(toChar)
            ' adjust the problem when no element in comma is present
            If toPosition = -1 Then
                ' If toChar is absent the replacement ends at the first comma instead. If there is
                ' no comma either, Substring(-1) throws and the original string is returned.
                toChar = ","
                toPosition = restofString.IndexOf(toChar)
            End If
            Dim Part2 As String
            Part2 = restofString.Substring(toPosition)

            ' For example, "-b 200k,-r 25" with newString "300k", fromChar "-b " and toChar ","
            ' gives "-b 300k,-r 25".
            stringIn = part1 & newString & Part2
            Return stringIn

        Catch ex As Exception

            DlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return stringIn

        End Try

    End Function
    Public Function replaceSubStringBetweenOrConcat(ByVal stringIn As String, _
                                                 ByVal newString As String, _
                                                 ByVal fromChar As String, _
                                                 ByVal toChar As String)

        ' get substring in stringin between two elements
        ' eg: consider string "sad,asdasd dasd=asd asd"
        Try
            Dim fromCharPosition As Integer
            Dim toPosition As Integer
            Dim commaPosition As Integer
            ' get the current chartposition from the stringin, add the length of the fromchar and assign it to from charposition
            fromCharPosition = stringIn.IndexOf(fromChar) + fromChar.Length

            ' Condition when there is no "element = value"
            Dim part1, part2 As String
            Dim restofString As String = stringIn

            ' When fromChar is absent, " " & fromChar & newString is inserted before the first
            ' comma. For example, "a,b" with fromChar "k=" and newString "5" gives "a k=5,b". With
            ' no comma, Substring(0, -1) throws and the input is returned unchanged.
            If fromCharPosition = fromChar.Length - 1 Then
                ' Get the position of the first comma
                commaPosition = restofString.IndexOf(",")
                ' Concatinate   -vf eq = "-vf eq 
                part1 = restofString.Substring(0, commaPosition)
                part2 = restofString.Substring(commaPosition)
                restofString = part1 & " " & fromChar & newString

                stringIn = restofString & part2
                Return stringIn
            End If
            part1 = restofString.Substring(0, fromCharPosition)
            restofString = restofString.Substring(fromCharPosition)


            ' get the position of the index of "tochar"
            toPosition = restofString.IndexOf(toChar)
            ' adjust the problem when no element in comma is present
            If toPosition = -1 Then
                toChar = ","
                toPosition = restofString.IndexOf(toChar)
            End If

            part2 = restofString.Substring(toPosition)

            stringIn = part1 & newString & part2
            Return stringIn

        Catch ex As Exception

            DlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return stringIn

        End Try

    End Function

    Public Function calculateDurationInSeconds(ByVal strDuration As String)
        Try
            ' calculating the seconds from the time
            ' 01:22:22.11
            Dim strhours As String = StringExtensions.splitSeperatedByString(strDuration, ":")(0)
            ' For "01:22:22.11" this gives hours "01" and minutes "22". The seconds start after
            ' the last colon, with length 11 - (2 + 2 + 2) = 5, giving "22.11".
            Dim strMinutes As String = StringExtensions.SubStringBetween(strDuration, ":", ":")
            Dim strSeconds As String = strDuration.Substring(strDuration.LastIndexOf(":") + 1, strDuration.Length - (strhours.Length + strMinutes.Length + 2))
            Dim strMilliseconds As String = StringExtensions.splitSeperatedByString(strDuration, ".")(1)


            ' CULng rounds rather than truncates, so "22.6" counts as 23. "01:22:22.11" gives 3600
            ' + 1320 + 22 = 4942. Any malformed input throws and returns 0.
            Dim totalTimeInSeconds As Integer = CULng(strhours) * 3600 + CULng(strMinutes) * 60 + CULng(strSeconds)
            Return totalTimeInSeconds
        Catch ex As Exception

            Return 0
        End Try

    End Function
    Public Function convertsecondstoTime(ByVal strTimeinSeconds As String)
        ' The string is converted to Integer seconds. The fields are not zero-padded, so 4942
        ' gives "1:22:22". Whole days are dropped, so 90000 gives "1:0:0".
        Dim timespn As New TimeSpan(0, 0, strTimeinSeconds)
        Return (timespn.Hours.ToString & ":" & timespn.Minutes.ToString & ":" & timespn.Seconds.ToString)
    End Function

End Module
