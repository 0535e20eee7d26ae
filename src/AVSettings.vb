''' <summary>
''' Lets the user pick a conversion preset for a format button, adjust its audio, video and thread
''' options, and builds the final parameter string in avconversionParameters when OK is pressed.
''' Presets are read from the XML file at presetsXmlLocation and matched to the chosen button.
''' Selecting one parses its parameter string into structAvconversionParameters and pushes those
''' values into the comboboxes. On OK or Apply the combobox values are read back and written over
''' the preset string, and OK also adds thread, start time and duration settings. Callers either
''' preload one button with AVsettings_Preload, or let Load pick btnAvi, and per-format default
''' presets are kept in My.Settings.
''' </summary>
Public Class AVSettings
    ''' <summary>
    ''' Raw preset text as returned by getAVConversionParameters, that is the parameters, a comma
    ''' and the preset's third XML child. Only btnOk_Click and btnApplyPresets_Click assign it, and
    ''' it is the base string that user values are written over.
    ''' </summary>
    Public avconversionParametersFrmListBox As String
    ''' <summary>
    ''' Final parameter string for the caller to read after the form closes. It is only rebuilt when
    ''' OK is pressed with a preset selected.
    ''' </summary>
    Public avconversionParameters As String
    ''' <summary>
    ''' Set only by AVsettings_Preload when the form is opened from FileConverter; btnAdvanced_Click
    ''' probes this path for its duration.
    ''' </summary>
    Dim inputFile As String
    ''' <summary>
    ''' Currently chosen format button. It starts as a fresh GlassButton so that the first
    ''' dehighlightButton call in btnOption_Click has a target.
    ''' </summary>
    Private btnForSubOption As New GlassButton
    ''' <summary>
    ''' Set to True by Cancel so the caller can tell the dialog was dismissed.
    ''' </summary>
    Public cancelConversion As Boolean
    ''' <summary>
    ''' One string per command-line option of a preset, filled by parseAVconversionParameters. width
    ''' and height are split out of size, and an option absent from the preset is left as whatever
    ''' SubStringBetween returns for it.
    ''' </summary>
    Public Structure structAvconversionParameters
        Public size As String
        Public aspectratio As String
        Public audiobitrate As String
        Public acodec As String
        Public vcodec As String
        Public target As String
        Public cropleft As String
        Public cropright As String
        Public croptop As String
        Public cropbottom As String
        Public padtop As String
        Public padbottom As String
        Public padleft As String
        Public padright As String
        Public videobitrate As String
        Public framerate As String
        Public partitions As String
        Public coder As String
        Public flags As String
        Public audiochannels As String
        Public samplerate As String
        Public width As String
        Public height As String
        Public threads As String
    End Structure
    ''' <summary>
    ''' Start time and duration come from the advanced dialog and are used once by btnOk_Click,
    ''' which sets them back to Nothing after adding them.
    ''' </summary>
    Dim startTime As String
    Dim duration As String
    ''' <summary>
    ''' Last parsed preset, boxed as Object. OK and Apply use it as the base for the user's values,
    ''' so they rely on a selection change having parsed the current preset first.
    ''' </summary>
    Dim structAVconversionParametersValue As Object

    Private Sub AVSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Set Theme colors
        SetTheme()
        ' Group titles and the Advanced caption are taken from resources so they follow the UI
        ' language.
        groupboxAudioSettings.GroupTitle = My.Resources.Resources.audiosettings
        groupboxVideoSettings.GroupTitle = My.Resources.Resources.videosettings
        groupboxGeneralSettings.GroupTitle = My.Resources.Resources.generalsettings
        btnAdvanced.Text = My.Resources.Resources.Advanced
        ' Must run before any default selection because setOptionsToDefault sets
        ' comboboxThreads.SelectedIndex, which needs the four items added here.
        setMultilingualThreads()
        ' AVsettings_Preload leaves exactly one button in the panel and already selects its
        ' default preset, so the btnAvi default selection only runs when the form shows its full
        ' set of buttons.
        If flowpanelAVConversion.Controls.Count <> 1 Then
            AVSettings_LoadWithSelection()
        End If
    End Sub

#Region " Set theme colors "
    ''' <summary>
    ''' Picks one of four colour schemes by comparing My.Settings.Theme with the theme names in
    ''' resources; any other value gets the light blue scheme of the final Else branch.
    ''' </summary>
    Private Sub SetTheme()
        If My.Settings.Theme = My.Resources.Resources.BlueWheels Then
            Me.BackgroundImage = My.Resources.bluewheels_avsetting
            groupboxVideoSettings.CustomGroupBoxColor = Drawing.Color.Black
            groupboxAudioSettings.CustomGroupBoxColor = Drawing.Color.Black
            groupboxGeneralSettings.CustomGroupBoxColor = Drawing.Color.Black
            groupboxGeneralSettings.ForeColor = Drawing.Color.WhiteSmoke
            groupboxVideoSettings.BorderColor = Drawing.Color.White
            groupboxAudioSettings.BorderColor = Drawing.Color.White
            groupboxGeneralSettings.BorderColor = Drawing.Color.White
            ' Each control in flowpanelAVConversion is taken as a GlassButton, so a control of any
            ' other type in that panel would make this loop throw an InvalidCastException.
            For Each AvButton As GlassButton In flowpanelAVConversion.Controls
                AvButton.InnerBorderColor = Drawing.Color.Transparent
                AvButton.BackColor = Drawing.Color.Transparent
                AvButton.OuterBorderColor = Drawing.Color.Black

            Next

            listboxSubOptions.ForeColor = Drawing.Color.Black
            groupboxVideoSettings.ForeColor = Drawing.Color.White
            groupboxAudioSettings.ForeColor = Drawing.Color.White

            For Each lblVideoSetting As Control In groupboxVideoSettings.Controls
                If TypeOf lblVideoSetting Is Label Then
                    DirectCast(lblVideoSetting, Label).ForeColor = Drawing.Color.White
                End If
            Next
            For Each lblaudioSetting As Control In groupboxAudioSettings.Controls
                If TypeOf lblaudioSetting Is Label Then
                    DirectCast(lblaudioSetting, Label).ForeColor = Drawing.Color.White
                End If
            Next
            For Each lblGeneralSetting As Control In groupboxGeneralSettings.Controls
                If TypeOf lblGeneralSetting Is Label Then
                    DirectCast(lblGeneralSetting, Label).ForeColor = Drawing.Color.White
                End If
            Next
            ' Only direct children of the form are visited here; buttons inside the panel or group
            ' boxes keep the colours set by the loops above.
            For Each CurControl As Control In Controls
                If TypeOf CurControl Is GlassButton Then
                    DirectCast(CurControl, GlassButton).BackColor = Drawing.Color.Black
                    DirectCast(CurControl, GlassButton).ForeColor = Drawing.Color.White
                    DirectCast(CurControl, GlassButton).OuterBorderColor = Drawing.Color.Black
                End If
            Next

            btnOK.BackgroundImage = My.Resources.bluewheels_ok_cancel_button
            btnCancel.BackgroundImage = My.Resources.bluewheels_ok_cancel_button
            btnApplyPresets.OuterBorderColor = Drawing.Color.White
            btnResetSettings.OuterBorderColor = Drawing.Color.White
            btnRestoreDefault.OuterBorderColor = Drawing.Color.White
            btnSetasdefault.OuterBorderColor = Drawing.Color.White
            btnApplyPresets.BackgroundImage = My.Resources.bluewheels_ok_cancel_button
            btnResetSettings.BackgroundImage = My.Resources.bluewheels_ok_cancel_button
            flowpanelAVConversion.BackgroundImage = My.Resources.blue_wheels_flowpanelFileConversions
        ElseIf My.Settings.Theme = My.Resources.Resources.PinkFlower Then
            Me.BackgroundImage = My.Resources.pinkflowers_avsettings
            listboxSubOptions.ForeColor = Drawing.Color.Crimson
            lblSystemUsage.ForeColor = Drawing.Color.Crimson

            groupboxVideoSettings.ForeColor = Drawing.Color.White
            groupboxAudioSettings.ForeColor = Drawing.Color.White
            groupboxGeneralSettings.ForeColor = Drawing.Color.White
            groupboxVideoSettings.CustomGroupBoxColor = Drawing.Color.DarkRed
            groupboxAudioSettings.CustomGroupBoxColor = Drawing.Color.DarkRed
            groupboxGeneralSettings.CustomGroupBoxColor = Drawing.Color.DarkRed
            groupboxVideoSettings.BorderColor = Drawing.Color.Gray
            groupboxAudioSettings.BorderColor = Drawing.Color.Gray
            groupboxGeneralSettings.BorderColor = Drawing.Color.Gray
            For Each AvButton As GlassButton In flowpanelAVConversion.Controls
                AvButton.InnerBorderColor = Drawing.Color.Transparent
                AvButton.BackColor = Drawing.Color.Transparent
                AvButton.OuterBorderColor = Drawing.Color.Black
            Next

            For Each lblVideoSetting As Control In groupboxVideoSettings.Controls
                If TypeOf lblVideoSetting Is Label Then
                    DirectCast(lblVideoSetting, Label).ForeColor = Drawing.Color.Crimson

                End If
            Next
            For Each lblaudioSetting As Control In groupboxAudioSettings.Controls
                If TypeOf lblaudioSetting Is Label Then
                    DirectCast(lblaudioSetting, Label).ForeColor = Drawing.Color.Crimson

                End If
            Next
            ' In this scheme every top-level GlassButton, including OK and Cancel, gets the same
            ' tab background image.
            For Each CurControl As Control In Controls
                If TypeOf CurControl Is GlassButton Then
                    DirectCast(CurControl, GlassButton).BackgroundImage = My.Resources.pinkflowers_button_tab
                    DirectCast(CurControl, GlassButton).BackColor = Drawing.Color.DarkRed
                    DirectCast(CurControl, GlassButton).OuterBorderColor = Drawing.Color.DarkSlateGray
                    DirectCast(CurControl, GlassButton).ForeColor = Drawing.Color.White
                End If
            Next
            flowpanelAVConversion.BackgroundImage = My.Resources.pinkflowers_flowpanelAVConversion
        ElseIf My.Settings.Theme = My.Resources.Resources.LightGreen Then

            groupboxVideoSettings.CustomGroupBoxColor = Drawing.Color.DarkSlateGray
            groupboxAudioSettings.CustomGroupBoxColor = Drawing.Color.DarkSlateGray
            groupboxGeneralSettings.CustomGroupBoxColor = Drawing.Color.DarkSlateGray
            For Each CurControl As Control In Controls
                If TypeOf CurControl Is GlassButton Then
                    DirectCast(CurControl, GlassButton).BackColor = Drawing.Color.MediumAquamarine
                    DirectCast(CurControl, GlassButton).OuterBorderColor = Drawing.Color.DarkGreen
                End If
            Next
            ' Runs after the top-level loop, so the format buttons in the panel end up LightCyan.
            For Each AvButton As GlassButton In flowpanelAVConversion.Controls

                AvButton.BackColor = Drawing.Color.LightCyan
            Next
            Me.BackgroundImage = My.Resources.lightgreen_forms
        Else
            groupboxVideoSettings.CustomGroupBoxColor = Drawing.Color.DarkSlateGray
            groupboxAudioSettings.CustomGroupBoxColor = Drawing.Color.DarkSlateGray
            groupboxGeneralSettings.CustomGroupBoxColor = Drawing.Color.DarkSlateGray
            groupboxVideoSettings.ForeColor = Drawing.Color.White
            groupboxAudioSettings.ForeColor = Drawing.Color.White
            groupboxGeneralSettings.ForeColor = Drawing.Color.White
            For Each CurControl As Control In Controls
                If TypeOf CurControl Is GlassButton Then
                    DirectCast(CurControl, GlassButton).ForeColor = Drawing.Color.Black
                    DirectCast(CurControl, GlassButton).BackgroundImage = My.Resources.lightblue_button_tab
                    DirectCast(CurControl, GlassButton).BackColor = Drawing.Color.White
                    DirectCast(CurControl, GlassButton).OuterBorderColor = Drawing.Color.Navy
                End If
            Next
            ' Format buttons get SkyBlue backgrounds, while the top-level buttons get the
            ' navy-bordered white look set just above.
            For Each BtnAvconversion As GlassButton In flowpanelAVConversion.Controls

                BtnAvconversion.BackColor = Drawing.Color.SkyBlue
            Next
            Me.BackgroundImage = My.Resources.light_blue_test4
        End If
    End Sub


#End Region
    ''' <summary>
    ''' The click handler fills the list; it is called directly, as a PerformClick does nothing
    ''' while the form is hidden (the User settings tab). The selection handler is then called
    ''' directly because reselecting the same item raises no SelectedIndexChanged.
    ''' </summary>
    Public Sub AVSettings_LoadWithSelection()
        ' Combos are reset before the button click so the click starts from a known state.
        setOptionsToDefault()
        ' btnAvi is stored first so the click handler's dehighlightButton acts on a real panel
        ' button and not on the placeholder.
        btnForSubOption = btnAvi
        btnOption_Click(btnForSubOption, Nothing)
        Dim subDefaultOption As String = FileConverter.getDefaultConversionSubParameters(btnForSubOption.Text)
        ' An empty stored default means no preset was ever set for this format, so the first list
        ' entry is used.
        If subDefaultOption = "" Then
            listboxSubOptions.SetSelected(0, True)
        Else
            listboxSubOptions.SelectedItem = subDefaultOption
        End If
        listboxSubOptions_SelectedIndexChanged(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' btnInput becomes the only button in the panel and is disabled so the user cannot switch
    ''' format. inFile is kept only when sender's text equals FileConverter's, which also reveals
    ''' the Advanced button that needs a file to probe.
    ''' </summary>
    Public Sub AVsettings_Preload(ByVal btnInput As Object, ByVal sender As Object, ByVal inFile As Object)
        'Clear avsettings flowpanel to only have those buttons associated to the window that has called the avsettings form. otherwise it will show all buttons.
        flowpanelAVConversion.Controls.Clear()
        groupboxGeneralSettings.Show()
        ' Comparing ToString results checks the caller's type name and caption, not object
        ' identity.
        If sender.ToString = FileConverter.ToString() Then
            inputFile = inFile
            btnAdvanced.Show()
        End If
        btnForSubOption = btnInput
        btnInput.Enabled = False
        flowpanelAVConversion.Controls.Add(btnInput)
        listboxSubOptions.Items.Clear()
        ' Fills the list before the default lookup below, because selecting a default needs the
        ' items to exist.
        getOptionsFromCategories(btnInput.Text)
        Dim subDefaultOption As String = FileConverter.getDefaultConversionSubParameters(btnForSubOption.Text)
        If subDefaultOption = "" Then
            'Set default selection in listbox.selectedindex to 0. Setting selcetedindex=0 doesn't work as in MSDN.
            listboxSubOptions.SetSelected(0, True)
        Else
            listboxSubOptions.SelectedItem = subDefaultOption
        End If

    End Sub
    ''' <summary>
    ''' Lists every preset in the XML file whose fourth or third child text equals btnOption,
    ''' ignoring case. Each match adds its first child, the preset label, in file order, and
    ''' duplicate labels are added again. The file is loaded from disk on every call.
    ''' </summary>
    Public Sub getOptionsFromCategories(ByVal btnOption As String)

        Dim xmlDoc As New Xml.XmlDocument()
        Dim xmlNode As Xml.XmlNode
        Dim xmlNodeList As Xml.XmlNodeList
        Dim btnLabel, extension, xmlPresetsNode As Object
        Try
            xmlDoc.Load(presetsXmlLocation)
            ' Selects the root Presets element; the inner loop walks each preset entry under it.
            xmlNodeList = xmlDoc.SelectNodes("/Presets")
            For Each xmlNode In xmlNodeList
                For Each xmlPresetsNode In xmlNode
                    ' Child nodes are read by position, so each preset entry must have at least
                    ' four children in this fixed order.
                    extension = xmlPresetsNode.ChildNodes.Item(3).InnerText
                    btnLabel = xmlPresetsNode.ChildNodes.Item(2).InnerText
                    If (extension.ToString.ToLower = btnOption.ToLower) Or (btnLabel.ToString.ToLower = btnOption.ToLower) Then
                        listboxSubOptions.Items.Add(xmlPresetsNode.ChildNodes.Item(0).InnerText)
                    End If
                Next
            Next
        Catch ex As Exception
            ' A missing or malformed file leaves the list with whatever was added before the error
            ' and shows the exception text.
            dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorreadingXML & ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Shared by every format button. It moves the highlight, refills the list with that format's
    ''' presets and selects its stored default preset.
    ''' </summary>
    Public Sub btnOption_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAvi.Click, btnFlv.Click, btnMkv.Click, btnMp4.Click, btnMpg.Click, btnRm.Click, btnSwfAV.Click, btnVob.Click, btnDv.Click, btnQuickTime.Click, btnFlac.Click, btnMp2.Click, btnMp3.Click, btnOgg.Click, btnWav.Click, btnWma.Click, btnWmv.Click, btnAndroid.Click, btnDvd.Click, btnLg.Click, btnPalm.Click, btnPs3.Click, btnPsp.Click, btnRockbox.Click, btnVcd.Click, btnZen.Click, btnipod.Click, btn3gp.Click, btnBravia.Click, btnMobile.Click, btnNokia.Click, btnAac.Click, btnBlackberry.Click
        FileOperations.dehighlightButton(btnForSubOption)
        ' The cast is needed because sender is typed Object; the next calls rely on it being a
        ' Button.
        btnForSubOption = DirectCast(sender, Button)
        listboxSubOptions.Items.Clear()
        FileOperations.highlightButton(btnForSubOption)
        getOptionsFromCategories(btnForSubOption.Text)
        ' Runs after the list is refilled so that combos do not keep values from the previous
        ' format's preset.
        setOptionsToDefault()
        ' With no matching presets the list is empty and SetSelected(0, True) would throw, so the
        ' default selection is skipped.
        If listboxSubOptions.Items.Count <> 0 Then
            Dim subDefaultOption As String = FileConverter.getDefaultConversionSubParameters(btnForSubOption.Text)
            If subDefaultOption = "" Then
                'Set default selection in listbox.selectedindex to 0. Setting selcetedindex=0 doesn't work as in MSDN.
                listboxSubOptions.SetSelected(0, True)
            Else
                listboxSubOptions.SelectedItem = subDefaultOption
            End If
        End If


    End Sub

    ''' <summary>
    ''' Finds the first preset whose label equals subOption and returns its second child text, a
    ''' comma and its third child text. It returns an empty string when nothing matches or the file
    ''' cannot be read. The caller splits on the first comma to separate the parameters from the
    ''' value after it.
    ''' </summary>
    Public Function getAVConversionParameters(ByVal subOption As String)
        Dim paramValue As String = ""
        Dim xmlDoc As New Xml.XmlDocument()
        Dim xmlNode As Xml.XmlNode
        Dim xmlNodeList As Xml.XmlNodeList
        Dim presetLabel, xmlPresetsNode As Object
        Try
            xmlDoc.Load(presetsXmlLocation)
            xmlNodeList = xmlDoc.SelectNodes("/Presets")
            For Each xmlNode In xmlNodeList
                For Each xmlPresetsNode In xmlNode
                    presetLabel = xmlPresetsNode.ChildNodes.Item(0).InnerText
                    If presetLabel = subOption Then
                        ' For example, second child "-vcodec x -b 800k" and third child "avi" give
                        ' "-vcodec x -b 800k,avi".
                        paramValue = xmlPresetsNode.ChildNodes.Item(1).InnerText + "," + xmlPresetsNode.ChildNodes.Item(2).InnerText
                        Return paramValue
                    End If
                Next
            Next
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorreadingXML & ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return paramValue
    End Function

    ''' <summary>
    ''' Builds avconversionParameters from the selected preset and the user's choices, then closes.
    ''' With nothing selected it only selects the first item and leaves avconversionParameters
    ''' untouched.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If listboxSubOptions.SelectedItem = Nothing Then
            If listboxSubOptions.Items.Count <> 0 Then
                listboxSubOptions.SetSelected(0, True)
            End If
        Else
            ' Reloaded from the file so that edits saved with Apply or Reset are included.
            avconversionParametersFrmListBox = getAVConversionParameters(listboxSubOptions.SelectedItem.ToString)
            'show updated avconversion parameters based on the presets and user entered values before ok button is clicked.
            updateConversionParametersWithUserEnteredValue(structAVconversionParametersValue)
            ' Index 0 gives 1 thread, 2 gives 2 and 3 gives 4. Index 1, the Normal entry, leaves
            ' any -threads value from the preset as it is.
            If comboboxThreads.SelectedIndex = 0 Then
                avconversionParameters = replaceSubStringBetweenOrConcat(avconversionParameters, "1", "-threads ", " -")
            ElseIf comboboxThreads.SelectedIndex = 2 Then
                avconversionParameters = replaceSubStringBetweenOrConcat(avconversionParameters, "2", "-threads ", " -")
            ElseIf comboboxThreads.SelectedIndex = 3 Then
                avconversionParameters = replaceSubStringBetweenOrConcat(avconversionParameters, "4", "-threads ", " -")
            End If
            ' startTime and duration are only set after the advanced dialog returned OK; clearing
            ' them afterwards keeps a later run from reusing them.
            If startTime <> Nothing Then
                avconversionParameters = replaceSubStringBetweenOrConcat(avconversionParameters, startTime, "-ss ", " -")
                startTime = Nothing
            End If
            If duration <> Nothing Then
                avconversionParameters = replaceSubStringBetweenOrConcat(avconversionParameters, duration, "-t ", " -")
                duration = Nothing
            End If
        End If
        ' Advanced and the general group are hidden so a later open through the other path starts
        ' without them, since only AVsettings_Preload shows them again.
        btnAdvanced.Hide()
        groupboxGeneralSettings.Hide()
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only set here; nothing in this class clears it.
        cancelConversion = True
        btnAdvanced.Hide()
        groupboxGeneralSettings.Hide()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reloads the combos from the chosen preset. Several methods call it directly with Nothing
    ''' arguments to force this reload. Any error, including having no selected item, is reported in
    ''' a dialog and leaves the combos partly updated.
    ''' </summary>
    Private Sub listboxSubOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxSubOptions.SelectedIndexChanged
        Try
            setOptionsToDefault()
            ' Selecting a preset never updates the field avconversionParametersFrmListBox; only
            ' btnOk_Click and btnApplyPresets_Click assign it.
            Dim presetParameters As Object = getAVConversionParameters(listboxSubOptions.SelectedItem.ToString)
            ' The value after the comma, the preset's third child, is used as the extension for
            ' the audio-only and swf checks below.
            Dim extension As String = splitSeperatedByString(presetParameters, ",")(1)
            ' Keeps only the text before the first comma, which is the parameter string to parse.
            presetParameters = presetParameters.SubString(0, presetParameters.ToString.IndexOf(","))
            structAVconversionParametersValue = parseAVconversionParameters(presetParameters)
            Dim audioOnlyTypes() As String = _
                {"mp3", "wma", "3g2", "aac", "flac", "mp2", "wav", "m4a", "ogg", ".au", ".aiff", ".ac3"}
            ' An audio-only extension such as "mp3" disables the video group; for example "avi" is
            ' not in the list, so the group stays enabled.
            If audioOnlyTypes.Contains(extension.ToLower) Then
                groupboxVideoSettings.Enabled = False
            Else
                groupboxVideoSettings.Enabled = True
            End If
            'update avsettings paramters in avsettings form based on the preset chosen in listbox.
            specificExtensionRestrictions(extension)
            updateAvSettingOptions(structAVconversionParametersValue)
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' swf presets get the swfSampleRates list and all others get SampleRates. The first entry is
    ''' then selected so the combo never stays empty after the clear.
    ''' </summary>
    Private Sub specificExtensionRestrictions(ByVal extension)
        comboboxSampleRate.Items.Clear()
        If extension.ToLower = "swf" Then
            swfConversionRestriction()
        Else
            comboboxSampleRate.Items.AddRange(SampleRates)
        End If
        comboboxSampleRate.SelectedIndex = 0

    End Sub

    Private Sub swfConversionRestriction()
        comboboxSampleRate.Items.AddRange(swfSampleRates)
    End Sub
    ''' <summary>
    ''' Stores the selected preset as this format's default under the button text in lower case,
    ''' then saves settings. A button text not in setDefaultConversionSubParameters stores nothing,
    ''' but Save still runs.
    ''' </summary>
    Private Sub btnSetasdefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetasdefault.Click
        If Not listboxSubOptions.SelectedItem = "" Then
            setDefaultConversionSubParameters(btnForSubOption.Text.ToLower, listboxSubOptions.SelectedItem)
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Reads each option by passing its flag and " -" as markers to SubStringBetween, and returns
    ''' the struct boxed as Object because no return type is declared.
    ''' </summary>
    Private Function parseAVconversionParameters(ByVal parameters As String)
        Dim structConversionParameters As New structAvconversionParameters
        structConversionParameters.size = parameters.SubStringBetween("-s ", " -")
        ' For a size such as "640x480" the split gives width "640" and height "480"; the code
        ' reads two elements, so the split must return at least two.
        Dim resolution() As String = splitSeperatedByString(structConversionParameters.size, "x")
        structConversionParameters.width = resolution(0)
        structConversionParameters.height = resolution(1)
        structConversionParameters.vcodec = parameters.SubStringBetween("-vcodec ", " -")
        structConversionParameters.acodec = parameters.SubStringBetween("-acodec ", " -")
        structConversionParameters.aspectratio = parameters.SubStringBetween("-aspect ", " -")
        structConversionParameters.cropleft = parameters.SubStringBetween("-cropleft ", " -")
        structConversionParameters.cropright = parameters.SubStringBetween("-cropright ", " -")
        structConversionParameters.croptop = parameters.SubStringBetween("-croptop ", " -")
        structConversionParameters.cropbottom = parameters.SubStringBetween("-cropbottom ", " -")
        structConversionParameters.padtop = parameters.SubStringBetween("-padtop ", " -")
        structConversionParameters.padbottom = parameters.SubStringBetween("-padbottom ", " -")
        structConversionParameters.padleft = parameters.SubStringBetween("-padleft ", " -")
        structConversionParameters.padright = parameters.SubStringBetween("-padright ", " -")
        structConversionParameters.framerate = parameters.SubStringBetween("-r ", " -")
        structConversionParameters.videobitrate = parameters.SubStringBetween("-b ", " -")
        structConversionParameters.audiobitrate = parameters.SubStringBetween("-ab ", " -")
        structConversionParameters.partitions = parameters.SubStringBetween("-partition ", " -")
        structConversionParameters.target = parameters.SubStringBetween("-target ", " -")
        structConversionParameters.coder = parameters.SubStringBetween("-coder ", " -")
        structConversionParameters.flags = parameters.SubStringBetween("-flags ", " -")
        structConversionParameters.audiochannels = parameters.SubStringBetween("-ac ", " -")
        structConversionParameters.samplerate = parameters.SubStringBetween("-ar ", " -")
        structConversionParameters.threads = parameters.SubStringBetween("-threads ", " -")
        Return structConversionParameters
    End Function
    ''' <summary>
    ''' Shows the parsed preset in the combos. The Object argument is unboxed into the struct on the
    ''' first line.
    ''' </summary>
    Private Sub updateAvSettingOptions(ByVal presetValues)
        Dim presetValuesStruct As structAvconversionParameters = presetValues
        ' A value that is not among the items leaves the selection as it is (Mono would clear it).
        If comboboxAspectRatio.Items.Contains(presetValuesStruct.aspectratio) Then comboboxAspectRatio.SelectedItem = presetValuesStruct.aspectratio
        If comboboxAudioBitrate.Items.Contains(presetValuesStruct.audiobitrate) Then comboboxAudioBitrate.SelectedItem = presetValuesStruct.audiobitrate
        ' Only "1" selects Mono; any other value, including an absent one, selects Stereo.
        If presetValuesStruct.audiochannels = "1" Then
            comboboxAudioChannels.SelectedItem = "Mono"
        Else
            comboboxAudioChannels.SelectedItem = "Stereo"
        End If
        ' Frame size is set before sample, frame and bitrate values, but they do not depend on it.
        setSizeValues(presetValuesStruct)
        If comboboxSampleRate.Items.Contains(presetValuesStruct.samplerate) Then comboboxSampleRate.SelectedItem = presetValuesStruct.samplerate
        If comboboxFrameRate.Items.Contains(presetValuesStruct.framerate) Then comboboxFrameRate.SelectedItem = presetValuesStruct.framerate
        If comboboxVideoBitrate.Items.Contains(presetValuesStruct.videobitrate) Then comboboxVideoBitrate.SelectedItem = presetValuesStruct.videobitrate

    End Sub
    'structAVconversionParametersValue is object because unless it is object, return value in function setUserEnteredConversionParameterWithPreset cannot be returned to it (i.e.type mis-match).
    Private Sub updateConversionParametersWithUserEnteredValue(ByVal presetValues)
        avconversionParameters = setUserEnteredConversionParameterWithPreset(presetValues)
    End Sub
    ''' <summary>
    ''' Copies the preset struct and overwrites its fields with the current combo and numeric
    ''' values, leaving the other fields as parsed. Mono becomes "1" and anything else "2", so
    ''' audiochannels is never "Default" afterwards.
    ''' </summary>
    Private Function getUserEnteredConversionParameters(ByVal presetValues)
        Dim structConversionParameters As structAvconversionParameters = presetValues
        structConversionParameters.aspectratio = comboboxAspectRatio.SelectedItem
        structConversionParameters.audiobitrate = comboboxAudioBitrate.SelectedItem
        If comboboxAudioChannels.SelectedItem = "Mono" Then
            structConversionParameters.audiochannels = "1"
        Else
            structConversionParameters.audiochannels = "2"
        End If
        Dim width As String = numericupdownWidth.Value.ToString
        Dim height As String = numericupdownHeight.Value.ToString
        ' Width 640 and height 480 give "640x480"; both at zero give "0x0", which the caller
        ' treats as no size set.
        structConversionParameters.size = width + "x" + height
        structConversionParameters.samplerate = comboboxSampleRate.SelectedItem
        structConversionParameters.framerate = comboboxFrameRate.SelectedItem
        structConversionParameters.videobitrate = comboboxVideoBitrate.SelectedItem
        Return structConversionParameters
    End Function
    ''' <summary>
    ''' Starts from avconversionParametersFrmListBox and, for each user value that is not "Default",
    ''' replaces or appends its option. Size is skipped only for "0x0", and -ac is always written
    ''' because audiochannels is always "1" or "2". On error the preset string is returned
    ''' unchanged.
    ''' </summary>
    Private Function setUserEnteredConversionParameterWithPreset(ByVal presetValues)
        Try
            Const defaultString As String = "Default"
            ' avconversionParametersFrmListBox must already hold the current preset, so both
            ' callers assign it just before calling here.
            Dim updatedParameters As String = avconversionParametersFrmListBox
            Dim presetConversionParameterstruct As structAvconversionParameters = getUserEnteredConversionParameters(presetValues)
            If presetConversionParameterstruct.size <> "0x0" Then
                updatedParameters = replaceSubStringBetweenOrConcat(updatedParameters, presetConversionParameterstruct.size, "-s ", " -")
            End If
            If presetConversionParameterstruct.aspectratio <> defaultString Then
                updatedParameters = replaceSubStringBetweenOrConcat(updatedParameters, presetConversionParameterstruct.aspectratio, "-aspect ", " -")
            End If
            If presetConversionParameterstruct.samplerate <> defaultString Then
                updatedParameters = replaceSubStringBetweenOrConcat(updatedParameters, presetConversionParameterstruct.samplerate, "-ar ", " -")
            End If
            If presetConversionParameterstruct.audiobitrate <> defaultString Then
                updatedParameters = replaceSubStringBetweenOrConcat(updatedParameters, presetConversionParameterstruct.audiobitrate, "-ab ", " -")

            End If
            If presetConversionParameterstruct.framerate <> defaultString Then
                updatedParameters = replaceSubStringBetweenOrConcat(updatedParameters, presetConversionParameterstruct.framerate, "-r ", " -")
            End If
            If presetConversionParameterstruct.audiochannels <> defaultString Then
                updatedParameters = replaceSubStringBetweenOrConcat(updatedParameters, presetConversionParameterstruct.audiochannels, "-ac ", " -")
            End If
            If presetConversionParameterstruct.videobitrate <> defaultString Then
                updatedParameters = replaceSubStringBetweenOrConcat(updatedParameters, presetConversionParameterstruct.videobitrate, "-b ", " -")
            End If
            Return updatedParameters
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinimplementinguserenteredchangestoPresets & ": " & ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return avconversionParametersFrmListBox
        End Try
    End Function
    ''' <summary>
    ''' Writes the user's combo values back into the selected preset's parameter node in the XML
    ''' file and stores the thread index in My.Settings.
    ''' </summary>
    Private Sub btnApplyPresets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplyPresets.Click
        ' With no preset selected there is nothing to apply the options to.
        If listboxSubOptions.SelectedItem = Nothing Then Exit Sub
        avconversionParametersFrmListBox = getAVConversionParameters(listboxSubOptions.SelectedItem.ToString)
        Dim userEnteredConversionParameters As Object = setUserEnteredConversionParameterWithPreset(structAVconversionParametersValue)
        ' Only the text before the first comma is written, so the value after the comma that
        ' getAVConversionParameters appends does not end up in the parameter node.
        Dim presetConversionParameters As Object = splitSeperatedByString(userEnteredConversionParameters, ",")(0)
        My.Settings.Threads = comboboxThreads.SelectedIndex
        writeToPresetsXML(listboxSubOptions.SelectedItem.ToString, presetConversionParameters)
    End Sub
    ''' <summary>
    ''' Replaces the second child of the first preset whose label matches and saves at once. When no
    ''' label matches, the unchanged document is still saved.
    ''' </summary>
    Private Sub writeToPresetsXML(ByVal presetLabel, ByVal paramsToBeReplaced)
        Dim xmlDoc As New Xml.XmlDocument()
        Dim xmlNode As Xml.XmlNode
        Dim xmlNodeList As Xml.XmlNodeList
        Dim presetLabelFromFile, presetRootNode As Object
        Try
            xmlDoc.Load(presetsXmlLocation)
            xmlNodeList = xmlDoc.SelectNodes("/Presets")
            For Each xmlNode In xmlNodeList
                For Each presetRootNode In xmlNode
                    presetLabelFromFile = presetRootNode.ChildNodes.Item(0).InnerText
                    If presetLabelFromFile = presetLabel Then
                        presetRootNode.ChildNodes.Item(1).InnerText = paramsToBeReplaced
                        xmlDoc.Save(presetsXmlLocation)
                        Exit Sub
                    End If
                Next
            Next
            xmlDoc.Save(presetsXmlLocation)
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinwritingtoPresets & ":" & ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then replaces the preset file with the copy at
    ''' presetsXmlOriginalLocation. The delete must succeed before the copy is tried, and each
    ''' failure shows the same error message.
    ''' </summary>
    Private Sub btnRestoreDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreDefault.Click
        Try
            dlgMsgBox.DlgMsgBox_show(My.Resources.Confirmresetall, My.Resources.resetallpresets, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            ' The result is read from dlgMsgBox's DialogResult property after the dialog closes;
            ' only OK leads to the reset.
            If dlgMsgBox.DialogResult = Windows.Forms.DialogResult.OK Then
                If FileOperations.fileDelete(StringExtensions.presetsXmlLocation) Then
                    If FileOperations.fileCopy(presetsXmlOriginalLocation, presetsXmlLocation) Then
                        ' Reparses the selected preset from the restored file so the combos show
                        ' the original values.
                        listboxSubOptions_SelectedIndexChanged(Nothing, Nothing)
                    Else

                        dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinRestoringdefault, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End If
                Else

                    dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinRestoringdefault, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End If
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorinRestoringdefault & ":" & ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Stores btnSubOptionNewValue in the My.Settings entry for the lower-case option key and
    ''' returns True, or returns False for an unknown key. Both "mov" and "quicktime" write to
    ''' QuickTime; settings are not saved here.
    ''' </summary>
    Public Function setDefaultConversionSubParameters(ByVal btnOption, ByVal btnSubOptionNewValue)
        Select Case btnOption
            Case "blackberry"
                My.Settings.Blackberry = btnSubOptionNewValue
                Return True
            Case "rockbox"
                My.Settings.Rockbox = btnSubOptionNewValue
                Return True
            Case "palm"
                My.Settings.Palm = btnSubOptionNewValue
                Return True
            Case "zen"
                My.Settings.Zen = btnSubOptionNewValue
                Return True
            Case "avi"
                My.Settings.AVI = btnSubOptionNewValue
                Return True
            Case "mobile"
                My.Settings.Mobile = btnSubOptionNewValue
                Return True
            Case "dv"
                My.Settings.DV = btnSubOptionNewValue
                Return True
            Case "nokia"
                My.Settings.Nokia = btnSubOptionNewValue
                Return True
            Case "mov"
                My.Settings.QuickTime = btnSubOptionNewValue
                Return True
            Case "bravia"
                My.Settings.Bravia = btnSubOptionNewValue
                Return True
            Case "dvd"
                My.Settings.Dvd = btnSubOptionNewValue
                Return True
            Case "ps3"
                My.Settings.Ps3 = btnSubOptionNewValue
                Return True
            Case "psp"
                My.Settings.Psp = btnSubOptionNewValue
                Return True
            Case "quicktime"
                My.Settings.QuickTime = btnSubOptionNewValue
                Return True
            Case "lg"
                My.Settings.Lg = btnSubOptionNewValue
                Return True
            Case "android"
                My.Settings.Android = btnSubOptionNewValue
                Return True
            Case "mp3"
                My.Settings.Mp3 = btnSubOptionNewValue
                Return True
            Case "mpg"
                My.Settings.Mpg = btnSubOptionNewValue
                Return True
            Case "wmv"
                My.Settings.Wmv = btnSubOptionNewValue
                Return True
            Case "wma"
                My.Settings.Wma = btnSubOptionNewValue
                Return True
            Case "3gp"
                My.Settings.threegp = btnSubOptionNewValue
                Return True
            Case "ipod"
                My.Settings.ipoditunes = btnSubOptionNewValue
                Return True
            Case "flv"
                My.Settings.flv = btnSubOptionNewValue
                Return True
            Case "mp4"
                My.Settings.mp4 = btnSubOptionNewValue
                Return True
            Case "vcd"
                My.Settings.vcd = btnSubOptionNewValue
                Return True
            Case "ogg"
                My.Settings.ogg = btnSubOptionNewValue
                Return True
            Case "vob"
                My.Settings.vob = btnSubOptionNewValue
                Return True
            Case "mkv"
                My.Settings.mkv = btnSubOptionNewValue
                Return True
            Case "rm"
                My.Settings.rm = btnSubOptionNewValue
                Return True
            Case "swf"
                My.Settings.swf = btnSubOptionNewValue
                Return True
            Case "wav"
                My.Settings.wav = btnSubOptionNewValue
                Return True
            Case "mp2"
                My.Settings.mp2 = btnSubOptionNewValue
                Return True
            Case "flac"
                My.Settings.flac = btnSubOptionNewValue
                Return True
            Case "aac"
                My.Settings.aac = btnSubOptionNewValue
                Return True


        End Select
        Return False
    End Function
    ''' <summary>
    ''' Three cases: an empty size selects Default with both dimensions 0; "qcif" or "vga" select
    ''' that name with dimensions 0; any other size is parsed into width and height.
    ''' </summary>
    Private Sub setSizeValues(ByVal presetValuesStruct As structAvconversionParameters)
        If presetValuesStruct.size = "" Then
            comboboxFrameSize.SelectedItem = "Default"
            numericupdownHeight.Value = 0
            numericupdownWidth.Value = 0
        ElseIf (presetValuesStruct.size = "qcif") Or (presetValuesStruct.size = "vga") Then
            ' Selecting the combo item fires comboboxFrameSize_SelectedIndexChanged, so the zeroes
            ' below are set after it to keep these values.
            comboboxFrameSize.SelectedItem = presetValuesStruct.size
            numericupdownHeight.Value = 0
            numericupdownWidth.Value = 0
        Else
            ' A size not among the combo items leaves the combo as it is, but width and height are
            ' still filled; for "720x576" they become 720 and 576.
            If comboboxFrameSize.Items.Contains(presetValuesStruct.size) Then comboboxFrameSize.SelectedItem = presetValuesStruct.size
            ' Decimal.Parse throws for non-numeric text, and a value outside the control's Minimum
            ' and Maximum throws too; the caller's Try reports either.
            numericupdownWidth.Value = Decimal.Parse(presetValuesStruct.width)
            numericupdownHeight.Value = Decimal.Parse(presetValuesStruct.height)
        End If
    End Sub
    ''' <summary>
    ''' Splits the chosen frame size on "x"; "320x240" sets width 320 and height 240. An entry
    ''' without both parts, such as Default, zeroes and disables the numeric fields.
    ''' </summary>
    Private Sub comboboxFrameSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboboxFrameSize.SelectedIndexChanged
        Dim resolution() As String = splitSeperatedByString(comboboxFrameSize.SelectedItem, "x")
        If resolution(0) = "" Or resolution(1) = "" Then
            numericupdownHeight.Value = 0
            numericupdownWidth.Value = 0
            ' The fields stay disabled until setOptionsToDefault enables them again.
            numericupdownHeight.Enabled = False
            numericupdownWidth.Enabled = False
        Else
            numericupdownHeight.Value = Decimal.Parse(resolution(1))
            numericupdownWidth.Value = Decimal.Parse(resolution(0))
        End If
    End Sub
    ''' <summary>
    ''' Resets every combo to "Default" and the thread choice to the saved index. The numeric fields
    ''' are enabled again because a Default frame size disables them.
    ''' </summary>
    Private Sub setOptionsToDefault()
        Const defaulttext As String = "Default"
        comboboxAspectRatio.SelectedItem = defaulttext
        comboboxAudioBitrate.SelectedItem = defaulttext
        comboboxAudioChannels.SelectedItem = defaulttext
        comboboxFrameRate.SelectedItem = defaulttext
        comboboxFrameSize.SelectedItem = defaulttext
        comboboxSampleRate.SelectedItem = defaulttext
        comboboxVideoBitrate.SelectedItem = defaulttext
        ' My.Settings.Threads must be a valid index into the four items from
        ' setMultilingualThreads.
        comboboxThreads.SelectedIndex = My.Settings.Threads
        numericupdownHeight.Enabled = True
        numericupdownWidth.Enabled = True
    End Sub
    ''' <summary>
    ''' Copies the selected preset's parameters from the original presets file into the current
    ''' file, resets the thread choice to index 1 and reloads the combos.
    ''' </summary>
    Private Sub btnResetSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetSettings.Click
        Dim originalPresetConversionParameters As String = ""
        Dim xmlDoc As New Xml.XmlDocument()
        Dim xmlNode As Xml.XmlNode
        Dim xmlNodeList As Xml.XmlNodeList
        Dim presetLabelFromFile, presetRootNode As Object
        Try
            xmlDoc.Load(presetsXmlOriginalLocation)
            xmlNodeList = xmlDoc.SelectNodes("/Presets")
            For Each xmlNode In xmlNodeList
                For Each presetRootNode In xmlNode
                    presetLabelFromFile = presetRootNode.ChildNodes.Item(0).InnerText
                    ' There is no early exit, so when several entries share the label, the last
                    ' one's parameters are used.
                    If presetLabelFromFile = listboxSubOptions.SelectedItem Then
                        originalPresetConversionParameters = presetRootNode.ChildNodes.Item(1).InnerText
                    End If
                Next
            Next
            ' If no original entry matches, the empty string is written as the preset's
            ' parameters.
            writeToPresetsXML(listboxSubOptions.SelectedItem, originalPresetConversionParameters)
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(My.Resources.ErrorreadingXML & ex.ToString)
        End Try
        ' Index 1 is the Normal entry, which btnOk_Click leaves without a -threads change.
        My.Settings.Threads = 1
        My.Settings.Save()
        listboxSubOptions_SelectedIndexChanged(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' The four localized names fill the thread combo in a fixed order; that index order is what
    ''' btnOk_Click maps to thread counts and what My.Settings.Threads stores.
    ''' </summary>
    Private Sub setMultilingualThreads()
        Dim threadNames() As String = {My.Resources.BelowNormal, My.Resources.Normal, My.Resources.AboveNormal, My.Resources.High}
        comboboxThreads.Items.Clear()
        comboboxThreads.Items.AddRange(threadNames)
        comboboxThreads.SelectedIndex = My.Settings.Threads
    End Sub
    ''' <summary>
    ''' Hover effect: the button text turns white while the pointer is over it, and ButtonMouseLeave
    ''' sets it back to black.
    ''' </summary>
    Private Sub ButtonMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAvi.MouseEnter, btnQuickTime.MouseEnter, btnOgg.MouseEnter, btnMpg.MouseEnter, btnMp4.MouseEnter, btnMp3.MouseEnter, btnMobile.MouseEnter, btnMkv.MouseEnter, btnLg.MouseEnter, btnipod.MouseEnter, btnFlv.MouseEnter, btnFlac.MouseEnter, btnDvd.MouseEnter, btnDv.MouseEnter, btnBravia.MouseEnter, btnBlackberry.MouseEnter, btnAndroid.MouseEnter, btnAac.MouseEnter, btnVcd.MouseEnter, btnVob.MouseEnter, btnWma.MouseEnter, btnWmv.MouseEnter, btnWav.MouseEnter, btnRm.MouseEnter, btnPsp.MouseEnter, btnPalm.MouseEnter, btnMp2.MouseEnter, btn3gp.MouseEnter, btnPs3.MouseEnter, btnZen.MouseEnter, btnRockbox.MouseEnter
        DirectCast(sender, GlassButton).ForeColor = Drawing.Color.White

    End Sub
    Private Sub ButtonMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAvi.MouseLeave, btnQuickTime.MouseLeave, btnOgg.MouseLeave, btnMpg.MouseLeave, btnMp4.MouseLeave, btnMp3.MouseLeave, btnMobile.MouseLeave, btnMkv.MouseLeave, btnLg.MouseLeave, btnipod.MouseLeave, btnFlv.MouseLeave, btnFlac.MouseLeave, btnDvd.MouseLeave, btnDv.MouseLeave, btnBravia.MouseLeave, btnBlackberry.MouseLeave, btnAndroid.MouseLeave, btnAac.MouseLeave, btnVcd.MouseLeave, btnVob.MouseLeave, btnWma.MouseLeave, btnWmv.MouseLeave, btnWav.MouseLeave, btnRm.MouseLeave, btnPsp.MouseLeave, btnPalm.MouseLeave, btnMp2.MouseLeave, btn3gp.MouseLeave, btnPs3.MouseLeave, btnZen.MouseLeave, btnRockbox.MouseLeave
        DirectCast(sender, GlassButton).ForeColor = Drawing.Color.Black


    End Sub
    ''' <summary>
    ''' Quotes the input path so a path with spaces reaches the executable as one argument, probes
    ''' the file's duration and opens the advanced dialog with it. Start and duration are kept only
    ''' if that dialog returns OK.
    ''' </summary>
    Private Sub btnAdvanced_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvanced.Click
        Dim quotedInputFile As String = inputFile
        ' A path already starting with a quote is left alone so it is not quoted twice.
        If quotedInputFile <> "" AndAlso Not quotedInputFile.StartsWith("""") Then
            quotedInputFile = """" & quotedInputFile & """"
        End If
        Dim fileDuration As Object = getDuration(" -i " + quotedInputFile)
        AVsettingsAdvanced.AVsettingsAdvanced_Preload(fileDuration)
        If AVsettingsAdvanced.DialogResult = Windows.Forms.DialogResult.OK Then
            startTime = AVsettingsAdvanced.Starttime
            duration = AVsettingsAdvanced.duration

        End If

    End Sub

    ''' <summary>
    ''' Runs the executable at StringExtensions.ffmpegPath with the given arguments and reads all of
    ''' its standard error output. The text between "Duration:" and the next comma, after whitespace
    ''' is removed, is converted by calculateDurationInSeconds. It returns an empty string when no
    ''' duration is found or the process fails.
    ''' </summary>
    Private Function getDuration(ByVal ffmpegArguments As String)
        Dim myProcess As New Process()
        Dim durationString As String = ""
        Try
            With myProcess.StartInfo
                .Arguments = ffmpegArguments
                .FileName = StringExtensions.ffmpegPath
                .CreateNoWindow = True
                .UseShellExecute = False
                .RedirectStandardOutput = True
                .RedirectStandardError = True
            End With
            myProcess.Start()
            ' Reading standard error to the end returns once the process closes that stream, so
            ' the whole report is present before it is searched.
            Dim stdErrorString As String = myProcess.StandardError.ReadToEnd()
            If stdErrorString.Contains("Duration:") Then
                durationString = calculateDurationInSeconds(StringExtensions.SubStringBetween(stdErrorString.NoWhiteSpace, "Duration:", ","))
            End If
            Return durationString

        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString)
            Return ""
        Finally
            ' The process object is disposed whether the probe succeeds or throws.
            myProcess.Dispose()
        End Try

    End Function
End Class
