''' <summary>
''' A modal dialog that collects a start time from hour, minute and second boxes plus a duration,
''' and returns them to the caller through the public fields once OK is pressed. Callers pass the
''' file's total length to AVsettingsAdvanced_Preload, which stores it and shows the dialog. The
''' Load handler then resets the boxes and applies the theme. On OK the start time is joined,
''' checked against the stored total, and copied to Starttime and duration, while key-press filters
''' and Leave handlers keep the boxes numeric and carry overflowing seconds and minutes.
''' </summary>
Public Class AVsettingsAdvanced

#Region " Public Variables "

    ''' <summary>
    ''' After OK this holds the three boxes joined as typed, without zero padding.
    ''' </summary>
    Public Starttime As String = "00:00:00"
    ''' <summary>
    ''' After OK this holds the duration box text, or an empty string when the box still reads
    ''' "Full".
    ''' </summary>
    Public duration As String = "Full"

    ''' <summary>
    ''' "0" means no total is known, which skips the start-time check in OK; Preload replaces it.
    ''' </summary>
    Private totalTime As String = "0"

#End Region

#Region " Private event handlers "


    ' In the Private Sub that handles the Okay Button click:
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnOk.Click
        ' Boxes 0, 5 and 30 give "0:5:30". Starttime is updated even if the check below then
        ' rejects it.
        Starttime = txtboxStartTimeHour.Text & ":" & txtboxStartTimeMinute.Text & ":" & txtboxStartTimeSeconds.Text
        If totalTime <> "0" Then
            ' Decimal.ToInt64 truncates the total, so "125.7" compares as 125. On failure the
            ' dialog stays open with no DialogResult set.
            If StringExtensions.calculateDurationInSeconds(Starttime) > Decimal.ToInt64(CDec(totalTime)) Then
                dlgMsgBox.DlgMsgBox_show(My.Resources.Starttimegreaterthantotaltime, My.Resources.strError, MessageBoxButtons.OK)
                Exit Sub
            End If
        End If
        ' An unchanged "Full" is stored as an empty string rather than as the word itself.
        If txtboxDuration.Text <> "Full" Then
            duration = txtboxDuration.Text
        Else
            duration = ""
        End If

        ' Set the dialog result to OK.
        DialogResult = DialogResult.OK

        ' Close the dialog.
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnCancel.Click
        ' Set the dialog result to Cancel.
        DialogResult = DialogResult.Cancel

        ' Close the dialog.
        Me.Close()

    End Sub


    ''' <summary>
    ''' The boxes are reset on every Load, so entries from an earlier showing are not kept.
    ''' Assigning 0 to Text becomes "0" by implicit conversion.
    ''' </summary>
    Private Sub AVsettingsAdvanced_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = AVSettings.Text & " " & My.Resources.Advanced
        Me.btnOk.Text = My.Resources.Ok
        Me.btnCancel.Text = My.Resources.Cancel
        Me.txtboxStartTimeHour.Text = 0
        Me.txtboxStartTimeMinute.Text = 0
        Me.txtboxStartTimeSeconds.Text = 0
        Me.txtboxDuration.Text = "Full"
        Me.txtboxEndtime.Text = "00:00:00"
        SetTheme()
    End Sub

    ''' <summary>
    ''' Only this entry point sets totalTime, so only this path enables the range check in OK.
    ''' fileDuration must convert to numeric text, because OK passes it to CDec. The call blocks
    ''' until the dialog closes.
    ''' </summary>
    Public Sub AVsettingsAdvanced_Preload(ByVal fileDuration As Object)
        totalTime = fileDuration
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' A theme that matches none of the four names leaves the designer colours in place. Only
    ''' BlueWheels recolours the labels, and LightGreen keeps the buttons' existing ForeColor.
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
            lblStarttime.ForeColor = Color.White
            lblDuration.ForeColor = Color.White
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

    ''' <summary>
    ''' A plain number is read as seconds and rewritten through convertsecondstoTime. Text
    ''' containing a colon is not numeric, so it is left as typed.
    ''' </summary>
    Private Sub txtboxDuration_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxDuration.Validated
        Dim secs As String = txtboxDuration.Text
        If IsNumeric(secs) Then
            txtboxDuration.Text = StringExtensions.convertsecondstoTime(secs)
        End If
    End Sub

    Private Sub txtboxStartTime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not IsNumeric(txtboxStartTimeHour.Text) Or Val(txtboxStartTimeHour.Text) < 0 Or Val(txtboxStartTimeHour.Text) > 100 Then
            txtboxStartTimeHour.SelectionStart = 0
            txtboxStartTimeHour.SelectionLength = txtboxStartTimeHour.Text.Length
            e.Cancel = True
        Else
            e.Cancel = False
        End If
    End Sub
    ''' <summary>
    ''' Both radio buttons share this handler, so exactly one of the end-time and duration boxes is
    ''' enabled at a time.
    ''' </summary>
    Private Sub radiobtnEndtime_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radiobtnEndtime.CheckedChanged, radiobtnDuration.CheckedChanged
        If radiobtnEndtime.Checked = True Then
            txtboxDuration.Enabled = False
            txtboxEndtime.Enabled = True
        Else
            txtboxEndtime.Enabled = False
            txtboxDuration.Enabled = True
        End If
    End Sub

    ' just enables numbers on textbox
    Private Sub NumericTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtboxStartTimeHour.KeyPress, txtboxStartTimeMinute.KeyPress, txtboxStartTimeSeconds.KeyPress
        ' NumbersOnly returns True for keys to reject, and setting Handled discards the key.
        e.Handled = NumbersOnly(e.KeyChar, sender)
    End Sub

    ' just enables numbers and colon on textbox
    Private Sub NumericAsWellAsColonTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtboxDuration.KeyPress
        e.Handled = NumbersOnly(e.KeyChar, sender)
        ' The colon is let through after the numeric filter has rejected it.
        If e.KeyChar = ":" Then
            e.Handled = False
        End If
    End Sub

#End Region

#Region " Private only functions "

    ' only allow one decimal point
    ' does validation check
    Private Function NumbersOnly(ByVal pstrChar As Char, ByVal oTextBox As Windows.Forms.TextBox) As Boolean
        ' InStr returns a position above 0 when the text already has a point, and that converts to
        ' True. With "1.5" in the box, a further "." is rejected.
        If Convert.ToString(pstrChar) = "." And InStr(oTextBox.Text, ".") Then
            Return True
        Else
            ' False, meaning accept, is returned for a first point, Backspace or a digit; every
            ' other character returns True.
            Return (Convert.ToString(pstrChar) <> "." And pstrChar <> vbBack) AndAlso CBool(IIf(IsNumeric(pstrChar), False, True))
        End If
    End Function

    ''' <summary>
    ''' An empty box or a lone decimal point counts as 0. Any fraction is dropped, e.g. 12.9 becomes
    ''' 12.
    ''' </summary>
    Private Sub textboxSecondsMinutesLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxStartTimeSeconds.Leave, txtboxStartTimeMinute.Leave
        ' An empty box or a lone decimal point counts as 0. Any fraction is dropped, e.g. 12.9
        ' becomes 12.
        Dim secs As Integer = CInt(Decimal.ToUInt64(CDec(Val(txtboxStartTimeSeconds.Text))))
        Dim mins As Integer = CInt(Decimal.ToUInt64(CDec(Val(txtboxStartTimeMinute.Text))))
        Dim hour As Integer = CInt(Decimal.ToUInt64(CDec(Val(txtboxStartTimeHour.Text))))

        ' Only one carry of 60 is made per Leave. Seconds 75 become 15 and minutes rise by 1, but
        ' 130 would become 70.
        If secs >= 60 Then
            txtboxStartTimeSeconds.Text = secs - 60
            mins += 1
            txtboxStartTimeMinute.Text = mins
        End If
        ' The minute carry uses mins after any seconds carry. With hour 99 the hour is not raised
        ' to 100. Instead minutes and seconds are set to 59, so 99:60:10 becomes 99:59:59.
        If mins >= 60 Then
            txtboxStartTimeMinute.Text = mins - 60
            If hour <> 99 Then
                txtboxStartTimeHour.Text = hour + 1
            Else
                txtboxStartTimeMinute.Text = 59
                txtboxStartTimeSeconds.Text = 59
            End If
        End If
    End Sub

#End Region

End Class
