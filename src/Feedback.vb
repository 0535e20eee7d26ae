' Collects feedback typed into this form, checks it, and sends it to a web address on a background
' thread. The send button handler validates the name, email and description, then stores a full
' address with the fields in its query string in siteLink. SendData then reads siteLink on a new
' thread, posts an empty form body, and shows the response text as a success or error box. Other
' handlers track the chosen subject, show how many description characters remain, and apply one of
' four themes on load.
Imports System.Globalization.CultureInfo
Imports System.Threading
Imports System.Net
Imports CodeVendor.Controls
Imports System.Text.RegularExpressions
Imports System.IO

Public Class Feedback
    ''' <summary>
    ''' Starts as a new RadioButton that sits on no form and has empty Text, so until the user picks
    ''' an option the subject falls back to the general feedback text.
    ''' </summary>
    Dim radiobtnOptionSelected As New RadioButton
    ''' <summary>
    ''' Written by btnSend_Click before the worker thread starts and read by SendData, so it must
    ''' hold the complete address, query string included, before SendData runs.
    ''' </summary>
    Public siteLink As String = ""

    ''' <summary>
    ''' All feedback data is already in siteLink's query string, so the request stream is opened and
    ''' closed with no body written.
    ''' </summary>
    Private Sub SendData()
        Dim strBuf As String = ""
        Try

            ' Create web request for given url
            Dim feedbackRequest As WebRequest = WebRequest.Create(siteLink)

            ' Http method
            feedbackRequest.Method = "POST"
            feedbackRequest.ContentType = "application/x-www-form-urlencoded"

            Dim dataStream As Stream = feedbackRequest.GetRequestStream()
            dataStream.Close()

            ' Response
            Dim feedbackResponse As WebResponse = feedbackRequest.GetResponse()
            dataStream = feedbackResponse.GetResponseStream()
            Dim sr As New StreamReader(dataStream)
            strBuf = sr.ReadToEnd()

            sr.Close()
            dataStream.Close()
            feedbackResponse.Close()

            ' A non-empty reply is shown as the success message. An empty reply gets the same
            ' connectivity error as a failure.
            If strBuf <> "" Then
                dlgMsgBox.DlgMsgBox_show(strBuf, My.Resources.FeedbackResult & "-" & My.Resources.Success, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                dlgMsgBox.DlgMsgBox_show(My.Resources.UnabletoConnectCheckyourNetworkconnectivity, My.Resources.FeedbackResult & " " & My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, DialogResult.OK)
            End If

        Catch ex As Exception
            ' Any exception, whether it comes from creating the request, connecting or reading,
            ' ends here with the connectivity error.
            dlgMsgBox.DlgMsgBox_show(My.Resources.UnabletoConnectCheckyourNetworkconnectivity, My.Resources.FeedbackResult & " " & My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, DialogResult.OK)
        End Try
    End Sub

    Private Sub RadioButtonGeneralFeedBack_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radiobtnGeneralFeedback.CheckedChanged, radiobtnReportaProblem.CheckedChanged, radiobtnSuggestaFeature.CheckedChanged, radiobtnSuggestaProduct.CheckedChanged
        ' One handler serves all four option buttons. It records whichever button raised the
        ' event, as its Text becomes the subject.
        radiobtnOptionSelected = CType(sender, RadioButton)
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click

        ' The thread is created first but only started after validation passes and siteLink is
        ' set. An early Exit Sub leaves it unstarted.
        Dim threadForSendData As New Threading.Thread(AddressOf SendData)
        FileOperations.highlightButton(btnSend)
        Dim strName As String = txtboxName.Text
        Dim strMailid As String = txtboxMailid.Text
        Dim strSubject As String = radiobtnOptionSelected.Text

        Dim strFeedBackContent As String = txtboxFeedBackDescription.Text
        Dim strActivationKey As String = My.Settings.convertact
        Dim secManager As SecurityManager = New SecurityManager
        Dim securityKeyval As Object = secManager.GetSerial()
        ' Only the first element of what GetSerial returns is sent, as the sn value.
        Dim Serialkey As String = securityKeyval(0)
        Dim validateEmail As Boolean = System.Text.RegularExpressions.Regex.IsMatch(strMailid, _
                                                                "\A(?:[a-z0-9!#$%&'*+/=?^_`{|}~-]+(?:\.[a-z0-9!#$%&'*+/=?^_`{|}~-]+)*@(?:[a-z0-9](?:[a-z0-9-]*[a-z0-9])?\.)+[a-z0-9](?:[a-z0-9-]*[a-z0-9])?)\Z", System.Text.RegularExpressions.RegexOptions.IgnoreCase)

        ' Checks run in order: name, email length, email pattern, then description. Only the first
        ' failure is reported before returning.
        If strName.Length < 2 Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.EnterName, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If strMailid.Length < 2 Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.EntervalidMailid, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If validateEmail = False Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.EntervalidMailid, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        ElseIf strFeedBackContent.Length < 10 Then
            dlgMsgBox.DlgMsgBox_show(My.Resources.EnterDescription, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If
        ' A VB string comparison with Nothing is true for "". So the empty Text of the initial
        ' unattached RadioButton selects the general feedback subject.
        If strSubject = Nothing Then
            strSubject = radiobtnGeneralFeedback.Text
        End If
        ' Each value is URL-encoded, so "&", "+", "%", "=" and "#" reach the site as typed.
        Dim urlParameter As String = "lang=" & StartModule.langCurrently & "&name=" & Uri.EscapeDataString(strName) & "&mailid=" & Uri.EscapeDataString(strMailid) & "&subject=" & Uri.EscapeDataString(strSubject) & "&description=" & Uri.EscapeDataString(strFeedBackContent) & "&version=" & StringExtensions.VersionNo & StringExtensions.Buildid & "&sn=" & Serialkey & "&ak=" & strActivationKey

        ' The query string is appended directly to feedbackSitelink, so that base address must
        ' already end where parameters can begin.
        siteLink = StringExtensions.feedbackSitelink & urlParameter
        'Create the webrequest
        Dim feedbackRequest As System.Net.WebRequest = System.Net.WebRequest.Create(siteLink)
        ' Copying the UI culture lets My.Resources strings in SendData's message boxes appear in
        ' the same language as the form.
        threadForSendData.CurrentUICulture = My.Application.UICulture
        threadForSendData.Start()
        ' Runs right after Start, so the button is dehighlighted while the send may still be in
        ' progress.
        FileOperations.dehighlightButton(btnSend)
    End Sub

    Private Sub TextBoxFeedBackDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtboxFeedBackDescription.TextChanged
        ' Counts down from 250. For example, 200 typed characters leave 50 (orange), and 230 leave
        ' 20 (red). The thresholds are checked from lowest upward.
        Dim remainingChars As Integer = 250 - txtboxFeedBackDescription.TextLength
        If remainingChars < 25 Then
            lblDescMaxLength.ForeColor = Color.Red
        ElseIf remainingChars < 75 Then
            lblDescMaxLength.ForeColor = Color.Orange
        Else
            lblDescMaxLength.ForeColor = Color.Black

        End If
        lblDescMaxLength.Text = "(" & remainingChars.ToString & " " & My.Resources.Charactersleft & ")"
    End Sub

    ''' <summary>
    ''' The saved theme name is compared with resource strings, and any unmatched name gets the
    ''' light blue look. Only the first two branches recolor controls inside the group box. The last
    ''' two style btnSend alone.
    ''' </summary>
    Private Sub SetTheme()

        'Check the Theme name currently applied to the Convert form and set the theme 
        If My.Settings.Theme = My.Resources.BlueWheels Then

            Me.BackgroundImage = My.Resources.bluewheels_feedback

            GroupBoxFeedback.ForeColor = Color.White
            GroupBoxFeedback.BackgroundColor = Color.Transparent
            GroupBoxFeedback.BorderColor = Color.White
            GroupBoxFeedback.CustomGroupBoxColor = Color.Black
            ' Only direct children of GroupBoxFeedback are visited, so controls nested inside
            ' another container keep their colors.
            For Each ctl As Control In GroupBoxFeedback.Controls
                If TypeOf ctl Is RadioButton Then CType(ctl, RadioButton).ForeColor = Color.White
                If TypeOf ctl Is Label Then CType(ctl, Label).ForeColor = Color.White
                If TypeOf ctl Is GlassButton Then CType(ctl, GlassButton).BackColor = Color.Black : CType(ctl, GlassButton).OuterBorderColor = Color.White : CType(ctl, GlassButton).ForeColor = Color.White

            Next
        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then

            Me.BackgroundImage = My.Resources.pinkflowers_feedback
            GroupBoxFeedback.BackColor = Color.Transparent
            GroupBoxFeedback.ForeColor = Color.White
            GroupBoxFeedback.BackgroundColor = Color.Transparent
            GroupBoxFeedback.CustomGroupBoxColor = Color.DarkRed
            For Each ctl As Control In GroupBoxFeedback.Controls
                If TypeOf ctl Is RadioButton Then CType(ctl, RadioButton).ForeColor = Color.Crimson
                If TypeOf ctl Is Label Then CType(ctl, Label).ForeColor = Color.Crimson
                If TypeOf ctl Is GlassButton Then CType(ctl, GlassButton).BackgroundImage = My.Resources.pinkflowers_button_tab : CType(ctl, GlassButton).BackColor = Color.DarkRed : CType(ctl, GlassButton).OuterBorderColor = Color.DarkSlateGray : CType(ctl, GlassButton).ForeColor = Color.White

            Next

        ElseIf My.Settings.Theme = My.Resources.LightGreen Then

            btnSend.BackColor = Color.MediumAquamarine
            btnSend.OuterBorderColor = Color.DarkGreen
            GroupBoxFeedback.ForeColor = Color.White
            GroupBoxFeedback.CustomGroupBoxColor = Color.DarkSlateGray
            GroupBoxFeedback.BackgroundColor = Color.Transparent

            Me.BackgroundImage = My.Resources.lightgreen_forms
        Else

            Me.BackgroundImage = My.Resources.light_blue_test4
            GroupBoxFeedback.BackgroundColor = Color.Transparent
            btnSend.BackColor = Color.White
            btnSend.BackgroundImage = My.Resources.lightblue_button_tab
            btnSend.OuterBorderColor = Color.Navy
            GroupBoxFeedback.CustomGroupBoxColor = Color.DarkSlateGray
            GroupBoxFeedback.ForeColor = Color.White

        End If

    End Sub

    Private Sub Feedback_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetTheme()
        btnSend.Enabled = True

        ' The group title reuses the Text of the Converter form's feedback button.
        GroupBoxFeedback.GroupTitle = Converter.btnFeedback.Text
    End Sub

End Class
