' The main window of the converter: a header of GlassButton navigation buttons above a display
' panel that holds one embedded form at a time. On load it applies the saved theme, then opens
' either folder or file conversion depending on whether selectedFolder is set, and finally hides
' the splash screen. Every header click first recolors all buttons through btnHighlight, which
' resets each one with btnDehighlight, and then swaps the content of panelDisplay. Leaving through
' the quit button or by closing the window both ask for confirmation, then save themeChanged as
' the theme and end the application.
Option Explicit On

Imports CodeVendor.Controls

Public Class Converter

    ''' <summary>
    ''' These four content forms are created once with the window and reused on every switch, so
    ''' what was entered in one is still there when the user comes back to it; only the settings
    ''' view and the browser get new instances.
    ''' </summary>
    Dim frmFile As New FileConverter
    Dim frmFolder As New FolderConverter
    Dim frmFeedback As New Feedback
    Dim frmAbout As New AboutBox


#Region "FORM LOAD,BUTTON MOUSE HOVER ACTIONS"


    Private Sub formConverter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetTheme()
        'Checking whether the user is trying to convert a file directly (ex: right click -> convert all to bullshit) 
        If selectedFolder <> Nothing Then
            ' Passing Nothing is enough because neither click handler reads its arguments; the
            ' call highlights the button and loads the sub-form just as a real click would.
            btnFolder_Click(Nothing, Nothing)
        Else
            btnFile_Click(Nothing, Nothing)
        End If
        ' The splash screen stays up until the first sub-form is already placed in the panel.
        BHCSplashScreen.Hide()
    End Sub

    ''' <summary>
    ''' The saved theme name is compared with resource strings; any value matching none of the
    ''' three, including an unset one, takes the light blue branch. Only the pink branch recolors
    ''' buttons here, and only GlassButton controls placed directly in panelHeader; btnHighlight
    ''' later recolors them again from the same setting.
    ''' </summary>
    Private Sub SetTheme()
        ''To set user selected theme after the splash screen loads
        Dim ctrl As Control
        If My.Settings.Theme = My.Resources.BlueWheels Then
            Me.panelHeader.BackgroundImage = My.Resources.bluewheels_header
            Me.tablelayoutpanelConverterFramework.BackColor = Color.Black

        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            Me.panelHeader.BackgroundImage = My.Resources.pinkflowers_header
            Me.tablelayoutpanelConverterFramework.BackColor = Color.LavenderBlush
            For Each ctrl In Me.panelHeader.Controls
                If TypeOf (ctrl) Is GlassButton Then
                    CType(ctrl, GlassButton).BackColor = Color.DarkRed
                    CType(ctrl, GlassButton).ForeColor = Color.White
                    CType(ctrl, GlassButton).GlowColor = Color.DarkRed
                End If
            Next
        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            Me.panelHeader.BackgroundImage = My.Resources.Conversion_lightgreen_header
            Me.panelHeader.BackColor = Color.MediumAquamarine
            Me.tablelayoutpanelConverterFramework.BackColor = Color.Honeydew
        Else
            '' Light Blue Is Default theme
            Me.panelHeader.BackgroundImage = My.Resources.Conversion_lightblue_header
            Me.tablelayoutpanelConverterFramework.BackColor = Color.AliceBlue
        End If
    End Sub

    ''' <summary>
    ''' Shared by all eight header buttons. Only black text is turned dark blue, so white text from
    ''' a highlighted button or a dark theme stays white; the underline comes from a new Font built
    ''' on the current one.
    ''' </summary>
    Private Sub ButtonMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFile.MouseEnter, btnFolder.MouseEnter, btnFeedback.MouseEnter, btnAboutus.MouseEnter, btnBuynow.MouseEnter, btnHelp.MouseEnter, btnQuit.MouseEnter, btnUserSettings.MouseEnter
        If CType(sender, GlassButton).ForeColor = Color.Black Then
            CType(sender, GlassButton).ForeColor = Color.DarkBlue
        End If
        CType(sender, GlassButton).Font = New Font(CType(sender, GlassButton).Font, FontStyle.Underline)
    End Sub

    ''' <summary>
    ''' Undoes the hover: white text is kept and any other color, including the dark blue set on
    ''' enter, goes back to black. FontStyle.Regular replaces the whole style, not just the
    ''' underline.
    ''' </summary>
    Private Sub ButtonMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFile.MouseLeave, btnFolder.MouseLeave, btnFeedback.MouseLeave, btnAboutus.MouseLeave, btnBuynow.MouseLeave, btnHelp.MouseLeave, btnQuit.MouseLeave, btnUserSettings.MouseLeave
        If CType(sender, GlassButton).ForeColor = Color.White Then
            CType(sender, GlassButton).ForeColor = Color.White
        Else
            CType(sender, GlassButton).ForeColor = Color.Black
        End If
        CType(sender, GlassButton).Font = New Font(CType(sender, GlassButton).Font, FontStyle.Regular)
    End Sub

#End Region

#Region "BUTTON CLICK EVENT HANDLERS"

    ''' <summary>
    ''' Each click handler follows the same two steps: highlight its own button, then load its
    ''' content into panelDisplay.
    ''' </summary>
    Private Sub btnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.Click
        btnHighlight(btnFile)
        loadFileConversion()
    End Sub

    Private Sub btnFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder.Click
        btnHighlight(btnFolder)
        loadFolderConversion()

    End Sub

    Private Sub btnFeedback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeedback.Click
        btnHighlight(btnFeedback)
        loadFeedBack()

    End Sub

    Private Sub btnAboutus_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnAboutus.Click
        btnHighlight(btnAboutus)
        loadAboutUs()

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        btnHighlight(btnHelp)
        Try
            ' Any exception from opening the help file is caught and shown as an error dialog, so
            ' a missing file never stops the application.
            Help.ShowHelp(Me, helpPath)
        Catch ex As Exception
            'No need to assign return value of msgbox.show() to a variable as messageBox is only a one button dialog
            dlgMsgBox.DlgMsgBox_show(My.Resources.Helpfilesmissing, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' When OpenBrowser is False the link is handed to the external xdg-open command; otherwise it
    ''' is shown in an embedded WebBrowser inside panelDisplay. In both cases the Activation form is
    ''' then shown with these four of its buttons hidden.
    ''' </summary>
    Public Sub btnBuynow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuynow.Click
        btnHighlight(btnBuynow)
        If My.Settings.OpenBrowser = False Then
            Process.Start("xdg-open", buynowSitelink)
        Else
            loadBuyNowBrowser()
        End If
        Activation.btnStartTrial.Hide()
        Activation.btnRunTrial.Hide()
        Activation.btnBuyNow.Hide()
        Activation.btnQuit.Hide()
        Activation.Show()
    End Sub


#End Region

#Region "Sub Forms Loading Functions"


    ''' <summary>
    ''' Turning TopLevel off is what allows a form to be added as a child control; no border and
    ''' Fill docking make it look like part of this window. Controls.Clear only removes the previous
    ''' content without disposing it, which lets the field-held form be added again later. The True
    ''' return value is never read by the callers.
    ''' </summary>
    Private Function loadFileConversion()
        frmFile.TopLevel = False
        frmFile.Visible = True
        frmFile.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmFile.Dock = Windows.Forms.DockStyle.Fill
        Me.panelDisplay.Controls.Clear()
        Me.panelDisplay.Controls.Add(frmFile)
        frmFile.Show()
        Return True
    End Function

    ''' <summary>
    ''' Same steps as loadFileConversion, applied to the folder form.
    ''' </summary>
    Private Function loadFolderConversion()
        frmFolder.TopLevel = False
        frmFolder.Visible = True
        frmFolder.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmFolder.Dock = Windows.Forms.DockStyle.Fill
        Me.panelDisplay.Controls.Clear()
        Me.panelDisplay.Controls.Add(frmFolder)
        frmFolder.Show()
        Return True
    End Function

    ''' <summary>
    ''' Same steps as loadFileConversion, applied to the feedback form.
    ''' </summary>
    Private Function loadFeedBack()
        frmFeedback.TopLevel = False
        frmFeedback.Visible = True
        frmFeedback.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmFeedback.Dock = Windows.Forms.DockStyle.Fill
        Me.panelDisplay.Controls.Clear()
        Me.panelDisplay.Controls.Add(frmFeedback)
        frmFeedback.Show()
        Return True
    End Function

    ''' <summary>
    ''' Same steps as loadFileConversion, applied to the about form.
    ''' </summary>
    Private Function loadAboutUs()
        frmAbout.TopLevel = False
        frmAbout.Visible = True
        frmAbout.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmAbout.Dock = Windows.Forms.DockStyle.Fill
        Me.panelDisplay.Controls.Clear()
        Me.panelDisplay.Controls.Add(frmAbout)
        frmAbout.Show()
        Return True
    End Function

    Private Function loadBuyNowBrowser()
        ' A new WebBrowser is built on each call and starts navigating before it is placed in the
        ' panel.
        Dim BuynowWin As New WebBrowser
        BuynowWin.Dock = DockStyle.Fill
        BuynowWin.Navigate(buynowSitelink)
        Me.panelDisplay.Controls.Clear()
        Me.panelDisplay.Controls.Add(BuynowWin)
        Return True
    End Function

#End Region

#Region "EXIT AND LOAD USER SETTINGS BUTTON FUNCTIONS"

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQuit.Click
        btnHighlight(btnQuit)
        ' The last argument 1 is passed as the default button.
        dlgMsgBox.DlgMsgBox_show(My.Resources.AreyousureyouwantQuitApplication, My.Resources.Quit, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, 1)
        ' Only an OK result leads to saving and ending; any other result leaves the application
        ' running.
        If dlgMsgBox.DialogResult = Windows.Forms.DialogResult.OK Then
            My.Settings.Theme = themeChanged
            My.Settings.Save()
            FileOperations.endApplication()
        End If
    End Sub

    ''' <summary>
    ''' Runs for every attempt to close the window. Any result other than OK sets e.Cancel, so the
    ''' window stays open and nothing is saved.
    ''' </summary>
    Private Sub ConverterForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        dlgMsgBox.DlgMsgBox_show(My.Resources.AreyousureyouwantQuitApplication, My.Resources.Quit, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, 1)
        If dlgMsgBox.DialogResult <> Windows.Forms.DialogResult.OK Then
            e.Cancel = True
            Exit Sub
        End If
        My.Settings.Theme = themeChanged
        My.Settings.Save()
        FileOperations.endApplication()
    End Sub

    Private Sub btnUsrsettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUserSettings.Click
        btnHighlight(btnUserSettings)
        ' A new UserSettings is created on every click, unlike the field-held sub-forms. Any
        ' earlier one still in the panel is disposed before Clear, because it will never be shown
        ' again.
        Dim frmUserSettings As New UserSettings

        frmUserSettings.TopLevel = False
        frmUserSettings.Visible = True
        frmUserSettings.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmUserSettings.Dock = Windows.Forms.DockStyle.Fill
        For Each previous As UserSettings In Me.panelDisplay.Controls.OfType(Of UserSettings)().ToList()
            previous.Dispose()
        Next
        Me.panelDisplay.Controls.Clear()
        Me.panelDisplay.Controls.Add(frmUserSettings)
    End Sub

#End Region

#Region "BUTTON HIGHLIGHT AND DEHIGHLIGHT FUNCTIONS"
    ''' <summary>
    ''' Function to highlight the selected button
    ''' </summary>
    ''' <param name="Inputbtn"></param>
    ''' <remarks></remarks>
    Private Sub btnHighlight(ByVal Inputbtn As GlassButton)
        ' Every header button is reset first so that only the clicked one ends up highlighted; a
        ' new header button has to be added to this list to take part.
        btnDehighlight(btnAboutus)
        btnDehighlight(btnFile)
        btnDehighlight(btnFeedback)
        btnDehighlight(btnFolder)
        btnDehighlight(btnHelp)
        btnDehighlight(btnQuit)
        btnDehighlight(btnUserSettings)
        btnDehighlight(btnBuynow)

        ' The two image themes highlight with white text on light gray and a dark gray glow, while
        ' LightGreen and the default use white on black and keep the glow set by btnDehighlight.
        ' Example: in the default theme, clicking File leaves it white on black and the other
        ' seven buttons black on white.
        If My.Settings.Theme = My.Resources.BlueWheels Then
            Inputbtn.ForeColor = Color.White
            Inputbtn.BackColor = Color.LightGray
            Inputbtn.GlowColor = Color.DarkGray
        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            Inputbtn.ForeColor = Color.White
            Inputbtn.BackColor = Color.LightGray
            Inputbtn.GlowColor = Color.DarkGray
        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            Inputbtn.ForeColor = Color.White
            Inputbtn.BackColor = Color.Black
        Else
            Inputbtn.ForeColor = Color.White
            Inputbtn.BackColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Function to unset highlighting 
    ''' </summary>
    ''' <param name="inputbtn"></param>
    ''' <remarks></remarks>
    Private Sub btnDehighlight(ByVal inputbtn As GlassButton)
        ' Any theme name matching none of the branches takes the last one, as in SetTheme.
        ' LightGreen leaves GlowColor as it was and uses a transparent background so the header
        ' image shows behind the buttons.
        If My.Settings.Theme = My.Resources.BlueWheels Then
            inputbtn.ForeColor = Color.White
            inputbtn.GlowColor = Color.White
            inputbtn.BackColor = Color.Black
            inputbtn.InnerBorderColor = Color.White
        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            inputbtn.ForeColor = Color.White
            inputbtn.GlowColor = Color.White
            inputbtn.BackColor = Color.Maroon
            inputbtn.InnerBorderColor = Color.White
        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            inputbtn.ForeColor = Color.Black
            inputbtn.BackColor = Color.Transparent
            inputbtn.InnerBorderColor = Color.White
        Else
            inputbtn.ForeColor = Color.Black
            inputbtn.BackColor = Color.White
            inputbtn.GlowColor = Color.White
            inputbtn.InnerBorderColor = Color.White
        End If

    End Sub

#End Region

End Class
