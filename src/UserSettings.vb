' Lets the user view and change their preferences: on Load it copies stored My.Settings values
' into checkboxes and comboboxes, and when Apply is clicked it writes them back and persists them.
' Any edit to one of those controls goes through generalSetting_Changed, which enables Apply,
' while Apply_Click and the end of Load disable it again. Each of the three handlers restyles the
' Apply button for the current theme. SetTheme styles the whole form once at load. The
' themeChanged value is shared between Load, Apply_Click and themeSelectionChanged, and it holds
' the skin name that the skins combobox is compared against.
Imports cs = System.Windows.Forms
Public Class UserSettings

    ''' <summary>
    ''' Greys out Apply first, then saves every control's state, then persists. Each theme branch
    ''' below gives the button its disabled look; if My.Settings.Theme matches none of the four
    ''' resources, the button is disabled but keeps its enabled colours.
    ''' </summary>
    Private Sub Apply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply.Click

        'Buttons
        btnApply.Enabled = False

        If My.Settings.Theme = My.Resources.BlueWheels Then
            btnApply.OuterBorderColor = Color.DarkSlateGray
            btnApply.ForeColor = Color.Silver
        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            ' The PinkFlower and LightBlue enabled styles set a background image, so it is cleared
            ' here or it would still cover the grey BackColor.
            btnApply.BackgroundImage = Nothing
            btnApply.OuterBorderColor = Color.DimGray
            btnApply.ForeColor = Color.DimGray
            btnApply.BackColor = Color.Silver
        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            btnApply.OuterBorderColor = Color.DimGray
            btnApply.ForeColor = Color.DimGray
            btnApply.BackColor = Color.Silver
        ElseIf My.Settings.Theme = My.Resources.LightBlue Then
            btnApply.BackgroundImage = Nothing
            btnApply.InnerBorderColor = Color.Transparent
            btnApply.OuterBorderColor = Color.DimGray
            btnApply.ForeColor = Color.DimGray
            btnApply.BackColor = Color.Silver
        End If

        'Saves the checkboxes state
        My.Settings.OpenBrowser = checkboxOpenbrowser.CheckState
        My.Settings.OpenConvertedFile = checkboxOpenfileconversion.CheckState
        My.Settings.OpenConvertedFolder = checkboxOpenfolderafterconversion.CheckState
        My.Settings.askAVConversionSettings = checkboxAskAVSettings.CheckState
        ' SelectedIndex is stored as a plain index, so the saved value depends on the order of the
        ' combobox items; nothing selected stores -1.
        My.Settings.afterConversion = comboboxAfterConversion.SelectedIndex
        My.Settings.RecurseSubDirectories = checkboxRecurseSubDirectories.CheckState
        ' Threads holds the position in the list built by setMultilingualThreads, for example 1
        ' for the Normal entry, not a thread count.
        My.Settings.Threads = comboboxThreads.SelectedIndex

        'Combobox values
        If themeSelectionChanged() Or languageSelectionChanged() Then
            ' Updating themeChanged makes themeSelectionChanged return False for this skin from
            ' now on, so a second Apply with the same choice shows no message.
            themeChanged = comboboxSkins.SelectedItem
            My.Settings.Language = comboboxLanguage.SelectedItem
            dlgMsgBox.DlgMsgBox_show(My.Resources.applysettingsonlynexttime & " " & Application.ProductName, My.Resources.strInfo, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If

        'Saves the user settings
        My.Settings.Save()
        ' Reload re-reads the stored values right after saving, so the in-memory settings match
        ' what was persisted.
        My.Settings.Reload()

    End Sub

    ''' <summary>
    ''' Order matters here: the threads combobox must be filled before its SelectedIndex is
    ''' restored, and every control assignment below can raise generalSetting_Changed and enable
    ''' Apply, which is why Apply is disabled last.
    ''' </summary>
    Private Sub UserSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Initial theme
        SetTheme()

        'Sets the number of threads
        setMultilingualThreads()

        'Assigns
        groupboxAVpreference.GroupTitle = TabPageEXAudioVideo.Text
        groupBoxPreference.GroupTitle = My.Resources.Preferences
        groupboxAfterConversion.GroupTitle = My.Resources.AfterConversion
        groupboxFileConversionSettings.GroupTitle = My.Resources.strFileconversion
        groupboxFolderConversionSettings.GroupTitle = My.Resources.strFolderconversion
        ' Takes its text from the default AVSettings instance's label, so both forms show the same
        ' wording.
        lblSystemUsage.Text = AVSettings.lblSystemUsage.Text

        'Loads the combobox languages
        comboboxLanguage.SelectedItem = My.Settings.Language
        If comboboxLanguage.SelectedItem = "" Then
            comboboxLanguage.SelectedIndex = 0
        End If

        'Loads the combobox skins 
        comboboxSkins.SelectedItem = themeChanged

        'Loads the checkboxes state
        checkboxRecurseSubDirectories.Checked = My.Settings.RecurseSubDirectories
        checkboxOpenbrowser.Checked = My.Settings.OpenBrowser
        checkboxOpenfileconversion.Checked = My.Settings.OpenConvertedFile
        checkboxOpenfolderafterconversion.Checked = My.Settings.OpenConvertedFolder
        checkboxAskAVSettings.Checked = My.Settings.askAVConversionSettings
        ' Setting an index outside -1 to 3 throws, so the stored Threads value must fit the four
        ' entries added by setMultilingualThreads.
        comboboxThreads.SelectedIndex = My.Settings.Threads
        comboboxAfterConversion.SelectedIndex = My.Settings.afterConversion

        'AudioVideo settings tab
        Dim form As New AVSettings
        form.TopLevel = False
        form.Visible = True
        form.FormBorderStyle = cs.FormBorderStyle.None
        form.Dock = DockStyle.Fill
        form.btnOK.Hide()
        form.btnCancel.Hide()
        ' Clearing first keeps the tab holding only this new embedded form.
        TabPageEXAudioVideo.Controls.Clear()
        TabPageEXAudioVideo.Controls.Add(form)
        ' Called after the form is docked into the tab so that its selection is loaded into the
        ' controls that are already in place.
        form.AVSettings_LoadWithSelection()

        'Disable the button
        btnApply.Enabled = False
        ' Applies the same disabled styling as Apply_Click. The Enabled checks always pass because
        ' the line above has just set Enabled to False.
        If My.Settings.Theme = My.Resources.BlueWheels Then

            If btnApply.Enabled.Equals(False) Then
                btnApply.OuterBorderColor = Color.DarkSlateGray
                btnApply.ForeColor = Color.Silver
            End If

        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            If btnApply.Enabled.Equals(False) Then
                btnApply.BackgroundImage = Nothing
                btnApply.OuterBorderColor = Color.DimGray
                btnApply.ForeColor = Color.DimGray
                btnApply.BackColor = Color.Silver
            End If

        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            If btnApply.Enabled.Equals(False) Then
                btnApply.OuterBorderColor = Color.DimGray
                btnApply.ForeColor = Color.DimGray
                btnApply.BackColor = Color.Silver
            End If

        ElseIf My.Settings.Theme = My.Resources.LightBlue Then
            If btnApply.Enabled.Equals(False) Then
                btnApply.BackgroundImage = Nothing
                btnApply.InnerBorderColor = Color.Transparent
                btnApply.OuterBorderColor = Color.DimGray
                btnApply.ForeColor = Color.DimGray
                btnApply.BackColor = Color.Silver
            End If
        End If

    End Sub

    'Sets the number of threads
    Private Sub setMultilingualThreads()
        ' The order of these four names defines what each stored Threads index means, so
        ' reordering them changes how existing saved values are read.
        Dim threads() As String = {My.Resources.BelowNormal, My.Resources.Normal, My.Resources.AboveNormal, My.Resources.High}
        comboboxThreads.Items.Clear()
        comboboxThreads.Items.AddRange(threads)
    End Sub

    'Sets the theme
    Private Sub SetTheme()

        ' Styles the whole form for the saved theme. Unlike the button handlers, the final Else
        ' catches any theme other than the first three, not only LightBlue.
        If My.Settings.Theme = My.Resources.BlueWheels Then
            BackgroundImage = My.Resources.bluewheels_usersettings

            'TabControl
            TabPageEXGeneral.BackgroundImage = My.Resources.bluewheels_usersettings
            TabPageEXAudioVideo.BackgroundImage = My.Resources.bluewheels_usersettings

            'Some Groupbox controls that are not children are not reachable
            groupBoxPreference.ForeColor = Color.White
            groupboxFileConversionSettings.ForeColor = Color.White
            groupboxFolderConversionSettings.ForeColor = Color.White
            groupboxAfterConversion.ForeColor = Color.White
            groupboxAVpreference.ForeColor = Color.White
            checkboxOpenbrowser.ForeColor = Color.White
            checkboxAskAVSettings.ForeColor = Color.White
            checkboxOpenfileconversion.ForeColor = Color.White
            checkboxOpenfolderafterconversion.ForeColor = Color.White
            checkboxAskAVSettings.ForeColor = Color.White
            checkboxRecurseSubDirectories.ForeColor = Color.White
            lblSystemUsage.ForeColor = Color.White

            'Buttons
            btnApply.BackColor = Color.Black
            btnApply.OuterBorderColor = Color.White
            btnApply.ForeColor = Color.White

            'GroupBoxes
            groupBoxPreference.CustomGroupBoxColor = Color.Black
            groupboxFileConversionSettings.CustomGroupBoxColor = Color.Black
            groupboxFolderConversionSettings.CustomGroupBoxColor = Color.Black
            groupboxAfterConversion.CustomGroupBoxColor = Color.Black
            groupboxAVpreference.CustomGroupBoxColor = Color.Black
            groupBoxPreference.BorderColor = Color.White
            groupboxFileConversionSettings.BorderColor = Color.White
            groupboxFolderConversionSettings.BorderColor = Color.White
            groupboxAfterConversion.BorderColor = Color.White
            groupboxAVpreference.BorderColor = Color.White


            'Labels
            For Each thisControl As Control In groupBoxPreference.Controls
                If TypeOf thisControl Is Label Then
                    CType(thisControl, Label).ForeColor = Color.White
                End If
            Next

        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            ' PinkFlower uses a solid form colour instead of a form background image, while the
            ' tab pages still get the image.
            BackColor = Color.LavenderBlush
            TabPageEXGeneral.BackgroundImage = My.Resources.pinkflowers_usersetttings
            TabPageEXAudioVideo.BackgroundImage = My.Resources.pinkflowers_usersetttings

            'Some groupbox controls that are not children are not reachable
            groupBoxPreference.ForeColor = Color.White
            groupboxFileConversionSettings.ForeColor = Color.White
            groupboxFolderConversionSettings.ForeColor = Color.White
            groupboxAfterConversion.ForeColor = Color.White
            groupboxAVpreference.ForeColor = Color.White

            'Groupboxes
            groupBoxPreference.CustomGroupBoxColor = Color.DarkRed
            groupboxFileConversionSettings.CustomGroupBoxColor = Color.DarkRed
            groupboxFolderConversionSettings.CustomGroupBoxColor = Color.DarkRed
            groupboxAfterConversion.CustomGroupBoxColor = Color.DarkRed
            groupboxAVpreference.CustomGroupBoxColor = Color.DarkRed


            'Some Groupbox controls that are not children are not reachable
            checkboxOpenbrowser.ForeColor = Color.Crimson
            checkboxAskAVSettings.ForeColor = Color.Crimson
            checkboxOpenfileconversion.ForeColor = Color.Crimson
            checkboxOpenfolderafterconversion.ForeColor = Color.Crimson
            checkboxRecurseSubDirectories.ForeColor = Color.Crimson
            checkboxAskAVSettings.ForeColor = Color.Crimson
            lblSystemUsage.ForeColor = Color.Crimson


            'Buttons'
            btnApply.BackColor = Color.DarkRed
            btnApply.OuterBorderColor = Color.DarkSlateGray
            btnApply.ForeColor = Color.White

            'Groupboxes border color
            groupBoxPreference.BorderColor = Color.Gray
            groupboxFileConversionSettings.BorderColor = Color.Gray
            groupboxFolderConversionSettings.BorderColor = Color.Gray
            groupboxAfterConversion.BorderColor = Color.Gray
            groupboxAVpreference.BorderColor = Color.Gray


            'Labels
            For Each thisControl As Control In groupBoxPreference.Controls
                If TypeOf thisControl Is Label Then
                    CType(thisControl, Label).ForeColor = Color.Crimson
                End If
            Next

        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            ' LightGreen leaves the groupbox, checkbox and label fore colours at their designer
            ' values.
            TabPageEXGeneral.BackColor = Color.Honeydew
            BackColor = Color.Honeydew
            TabPageEXGeneral.BackgroundImage = My.Resources.lightgreen_forms
            TabPageEXAudioVideo.BackgroundImage = My.Resources.lightgreen_forms

            btnApply.BackColor = Color.MediumAquamarine
            btnApply.OuterBorderColor = Color.DarkGreen

            groupBoxPreference.CustomGroupBoxColor = Color.DarkSlateGray
            groupboxFileConversionSettings.CustomGroupBoxColor = Color.DarkSlateGray
            groupboxFolderConversionSettings.CustomGroupBoxColor = Color.DarkSlateGray
            groupboxAfterConversion.CustomGroupBoxColor = Color.DarkSlateGray
            groupboxAVpreference.CustomGroupBoxColor = Color.DarkSlateGray


        Else

            ' The button gets a background image here, and that is why the disabled styling for
            ' LightBlue clears it.
            TabPageEXGeneral.BackColor = Color.AliceBlue
            btnApply.BackColor = Color.White
            btnApply.OuterBorderColor = Color.Navy
            btnApply.BackgroundImage = My.Resources.lightblue_button_tab
            TabPageEXGeneral.BackgroundImage = My.Resources.light_blue_test4
            TabPageEXAudioVideo.BackgroundImage = My.Resources.light_blue_test4
            groupBoxPreference.CustomGroupBoxColor = Color.DarkSlateGray
            groupboxFileConversionSettings.CustomGroupBoxColor = Color.DarkSlateGray
            groupboxFolderConversionSettings.CustomGroupBoxColor = Color.DarkSlateGray
            groupboxAfterConversion.CustomGroupBoxColor = Color.DarkSlateGray
            groupboxAVpreference.CustomGroupBoxColor = Color.DarkSlateGray
            groupboxAVpreference.ForeColor = Color.White
            groupboxFileConversionSettings.ForeColor = Color.White
            groupboxFolderConversionSettings.ForeColor = Color.White
            groupboxAfterConversion.ForeColor = Color.White
            groupBoxPreference.ForeColor = Color.White
        End If

    End Sub

    'Method to check if 'comboboxLanguage.SelectedItem' has changed
    Function languageSelectionChanged()

        ' Has no As clause, so the Boolean comes back as Object. It compares the stored language
        ' with the combobox text, so the language counts as changed until Apply saves the new one.
        If Not My.Settings.Language = comboboxLanguage.SelectedItem Then
            Return True
        Else
            Return False
        End If

    End Function

    'Method to check if 'comboboxSkins.SelectedItem' has changed
    Function themeSelectionChanged()

        ' Compares against themeChanged rather than My.Settings.Theme, because Apply stores the
        ' chosen skin there.
        If Not themeChanged = comboboxSkins.SelectedItem Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' A single handler for all nine editable inputs: any change, including the ones caused by Load
    ''' restoring values, enables Apply. If the theme matches none of the four resources, the button
    ''' is enabled but not restyled.
    ''' </summary>
    Private Sub generalSetting_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    comboboxSkins.SelectedIndexChanged, _
    comboboxLanguage.SelectedIndexChanged, _
    comboboxThreads.SelectedIndexChanged, _
    comboboxAfterConversion.SelectedIndexChanged, _
    checkboxAskAVSettings.CheckedChanged, _
    checkboxOpenbrowser.CheckedChanged, _
    checkboxOpenfileconversion.CheckedChanged, _
    checkboxOpenfolderafterconversion.CheckedChanged, _
    checkboxRecurseSubDirectories.CheckedChanged

        btnApply.Enabled = True
        If My.Settings.Theme = My.Resources.BlueWheels Then
            If btnApply.Enabled.Equals(True) Then
                btnApply.OuterBorderColor = Color.White
                btnApply.ForeColor = Color.White
            End If

        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            If btnApply.Enabled.Equals(True) Then
                ' Puts back the background image that the disabled styling removed for PinkFlower.
                btnApply.BackgroundImage = My.Resources.pinkflowers_button_tab
                btnApply.OuterBorderColor = Color.DarkSlateGray
                btnApply.ForeColor = Color.White
                btnApply.BackColor = Color.DarkRed
            End If

        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            If btnApply.Enabled.Equals(True) Then
                btnApply.OuterBorderColor = Color.DarkGreen
                btnApply.ForeColor = Color.Black
                btnApply.BackColor = Color.MediumAquamarine
            End If

        ElseIf My.Settings.Theme = My.Resources.LightBlue Then
            If btnApply.Enabled.Equals(True) Then
                btnApply.BackColor = Color.White
                btnApply.ForeColor = Color.Black
                btnApply.InnerBorderColor = Color.DarkGray
                btnApply.OuterBorderColor = Color.Black
                ' Restores the LightBlue button image that the disabled styling cleared; it is set
                ' last so the colour changes above sit under it.
                btnApply.BackgroundImage = My.Resources.lightblue_button_tab
            End If
        End If

    End Sub

End Class
