''' <summary>
''' A themed modal message box: callers pass the text, and optionally a title, buttons, icon and
''' default button, to one of the DlgMsgBox_show overloads. Each overload fills in the label, the
''' button captions and the icon, then blocks in ShowDialog. SetTheme runs on Load and styles the
''' background and both buttons from the saved theme setting. A show call may hide Cancel or relabel
''' the buttons Yes/No, so the click and FormClosing handlers restore the OK/Cancel captions, show
''' Cancel again and focus OK. Each call on the same instance therefore starts from that state.
''' </summary>
Public Class dlgMsgBox

    Private Sub DlgMsgBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The theme is applied on Load, before the form first appears; a theme matching no branch
        ' in SetTheme keeps the designer's look.
        SetTheme()
    End Sub

    ''' <summary>
    ''' A defaultbtn of 1 focuses Cancel where it is shown; any other value focuses OK. The buttons
    ''' and icon arguments are typed Object, so the enum comparisons below are late bound.
    ''' </summary>
    Public Sub DlgMsgBox_show(content As String, title As String, msgboxButtons As Object, MessageBoxIcontype As Object, defaultbtn As Object)


        MsgContent.Text = content
        Me.Text = title
        btnOk.Text = My.Resources.Ok
        btnCancel.Text = My.Resources.Cancel

        ' With OK alone, Cancel stays hidden until a click or FormClosing shows it again; other
        ' values such as OKCancel leave both buttons visible with OK/Cancel captions.
        If msgboxButtons = MessageBoxButtons.OK Then
            btnCancel.Hide()
        End If

        ' YesNo only relabels the buttons, so choosing Yes still sets DialogResult.OK, and No
        ' behaves exactly like Cancel.
        If msgboxButtons = MessageBoxButtons.YesNo Then
            btnOk.Text = My.Resources.Yes
            btnCancel.Text = My.Resources.No
        End If

        ' MessageBoxIcon values share numbers, so Hand and Stop (16) match Error here, and
        ' Asterisk (64) matches Information; Question (32) gets the alert image, and None (0)
        ' falls through to the information image.
        If MessageBoxIcontype = MessageBoxIcon.Error Then
            imgMsgBox.BackgroundImage = My.Resources.dialog_error
        ElseIf MessageBoxIcontype = MessageBoxIcon.Exclamation Then
            imgMsgBox.BackgroundImage = My.Resources.dialog_warning
        ElseIf MessageBoxIcontype = MessageBoxIcon.Information Then
            imgMsgBox.BackgroundImage = My.Resources.dialog_information
        ElseIf MessageBoxIcontype = MessageBoxIcon.Question Then
            imgMsgBox.BackgroundImage = My.Resources.dialog_alert
        Else
            imgMsgBox.BackgroundImage = My.Resources.dialog_information

        End If

        ' The form is not shown yet, so the button is made its active control, which gets the
        ' focus when ShowDialog shows it. With OK alone, Cancel is hidden and OK stays the default.
        If defaultbtn = 1 And msgboxButtons <> MessageBoxButtons.OK Then
            Me.ActiveControl = btnCancel

        Else
            Me.ActiveControl = btnOk
        End If

        ' ShowDialog blocks until the form closes, and FormClosing has reset the buttons by the
        ' time this returns.
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Unlike the five-argument overload, this one does not set ActiveControl, so focus goes to
    ''' btnOk, where FormClosing or the designer left it.
    ''' </summary>
    Public Sub DlgMsgBox_show(content As String, title As String, msgboxButtons As Object, MessageBoxIcontype As Object)

        MsgContent.Text = content
        Me.Text = title
        btnOk.Text = My.Resources.Ok
        btnCancel.Text = My.Resources.Cancel

        If msgboxButtons = MessageBoxButtons.OK Then
            btnCancel.Hide()
        End If

        If msgboxButtons = MessageBoxButtons.YesNo Then
            btnOk.Text = My.Resources.Yes
            btnCancel.Text = My.Resources.No
        End If

        If MessageBoxIcontype = MessageBoxIcon.Error Then
            imgMsgBox.BackgroundImage = My.Resources.dialog_error
        ElseIf MessageBoxIcontype = MessageBoxIcon.Exclamation Then
            imgMsgBox.BackgroundImage = My.Resources.dialog_warning
        ElseIf MessageBoxIcontype = MessageBoxIcon.Information Then
            imgMsgBox.BackgroundImage = My.Resources.dialog_information
        ElseIf MessageBoxIcontype = MessageBoxIcon.Question Then
            imgMsgBox.BackgroundImage = My.Resources.dialog_alert
        Else
            imgMsgBox.BackgroundImage = My.Resources.dialog_information

        End If


        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' The three-argument form always shows the error image, whatever the buttons are.
    ''' </summary>
    Public Sub DlgMsgBox_show(content As String, title As String, msgboxButtons As Object)

        MsgContent.Text = content
        Me.Text = title
        btnOk.Text = My.Resources.Ok
        btnCancel.Text = My.Resources.Cancel

        If msgboxButtons = MessageBoxButtons.OK Then
            btnCancel.Hide()
        End If

        If msgboxButtons = MessageBoxButtons.YesNo Then
            btnOk.Text = My.Resources.Yes
            btnCancel.Text = My.Resources.No
        End If
        imgMsgBox.BackgroundImage = My.Resources.dialog_error


        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only OK is shown here, so the Cancel caption is left as the last reset made it.
    ''' </summary>
    Public Sub DlgMsgBox_show(content As String, title As String)

        MsgContent.Text = content
        Me.Text = title
        btnOk.Text = My.Resources.Ok
        btnCancel.Hide()

        imgMsgBox.BackgroundImage = My.Resources.dialog_error


        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' The title is not set here, so the form keeps the title from an earlier call on this
    ''' instance, or else the designer's title.
    ''' </summary>
    Public Sub DlgMsgBox_show(content As String)

        MsgContent.Text = content
        btnOk.Text = My.Resources.Ok
        btnCancel.Hide()

        imgMsgBox.BackgroundImage = My.Resources.info

        Me.ShowDialog()
    End Sub


    ''' <summary>
    ''' Each branch sets only some properties: only PinkFlower and LightBlue give the buttons a
    ''' background image, and LightGreen sets no ForeColor. Any property a branch skips keeps the
    ''' value it already had.
    ''' </summary>
    Public Sub SetTheme()

        If My.Settings.Theme = My.Resources.BlueWheels Then
            Me.BackgroundImage = My.Resources.bluewheels_dialog
            btnOk.BackColor = Color.Black
            btnOk.OuterBorderColor = Color.White
            btnOk.ForeColor = Color.White
            btnOk.GlowColor = Color.SkyBlue
            btnCancel.BackColor = Color.Black
            btnCancel.OuterBorderColor = Color.White
            btnCancel.ForeColor = Color.White
            btnCancel.GlowColor = Color.SkyBlue
            MsgContent.ForeColor = Color.White
        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            Me.BackgroundImage = My.Resources.pinkflowers_dialog
            btnOk.BackgroundImage = My.Resources.pinkflowers_button_tab
            btnOk.BackColor = Color.DarkRed
            btnOk.OuterBorderColor = Color.DarkSlateGray
            btnOk.ForeColor = Color.White
            btnOk.GlowColor = Color.White
            btnCancel.BackgroundImage = My.Resources.pinkflowers_button_tab
            btnCancel.BackColor = Color.DarkRed
            btnCancel.OuterBorderColor = Color.DarkSlateGray
            btnCancel.ForeColor = Color.White
            btnCancel.GlowColor = Color.White
        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            Me.BackgroundImage = My.Resources.lightgreen_dialog
            btnOk.BackColor = Color.MediumAquamarine
            btnOk.OuterBorderColor = Color.DarkGreen
            btnOk.GlowColor = Color.Yellow
            btnCancel.BackColor = Color.MediumAquamarine
            btnCancel.OuterBorderColor = Color.DarkGreen
            btnCancel.GlowColor = Color.Yellow
        ElseIf My.Settings.Theme = My.Resources.LightBlue Then
            Me.BackgroundImage = My.Resources.lightblue_dialog
            btnOk.BackColor = Color.White
            btnOk.OuterBorderColor = Color.Navy
            btnOk.ForeColor = Color.Black
            btnOk.BackgroundImage = My.Resources.lightblue_button_tab
            btnOk.GlowColor = Color.Cyan
            btnCancel.BackColor = Color.White
            btnCancel.OuterBorderColor = Color.Navy
            btnCancel.ForeColor = Color.Black
            btnCancel.BackgroundImage = My.Resources.lightblue_button_tab
            btnCancel.GlowColor = Color.Cyan

        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As System.EventArgs) Handles btnOk.Click
        ' DialogResult is set before Close so the caller can read OK after ShowDialog returns; the
        ' caption and visibility resets that follow are repeated in FormClosing.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        btnOk.Text = My.Resources.Ok
        btnCancel.Text = My.Resources.Cancel
        btnCancel.Show()

        Me.Close()
    End Sub

    ''' <summary>
    ''' No DialogResult is set here; the resets before Close match the ones in btnOk_Click.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As System.EventArgs) Handles btnCancel.Click


        btnOk.Text = My.Resources.Ok
        btnCancel.Text = My.Resources.Cancel
        btnCancel.Show()

        Me.Close()
    End Sub

    ''' <summary>
    ''' This runs on every close, including the title bar's close button, so the reset happens even
    ''' when neither button was clicked.
    ''' </summary>
    Private Sub dlgMsgBox_FormClosing(sender As Object, e As System.EventArgs) Handles Me.FormClosing

        btnOk.Text = My.Resources.Ok
        btnCancel.Text = My.Resources.Cancel
        btnCancel.Show()
        ' Making OK active again keeps the overloads that don't set ActiveControl from focusing
        ' Cancel left over from an earlier call with defaultbtn 1.
        Me.ActiveControl = btnOk
    End Sub

End Class
