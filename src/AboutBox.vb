' Implements the About dialog. On load it applies the colour theme chosen in My.Settings.Theme,
' then fills the group titles, the serial number and the version line, and reports any error in a
' message dialog. Clicks on the product label or link open productSitelink, and a click on
' LnkIxteto opens companySitelink, each through xdg-open. The shared SendMail helper builds a
' MailMessage, attaches files from a semicolon-separated list of paths, then disposes the message,
' which releases those files.
Imports System.Windows.Forms
Imports System.Net.Mail


Public NotInheritable Class AboutBox

    ''' <summary>
    ''' Passes the URL to xdg-open, which hands it to the desktop's default handler. If xdg-open
    ''' cannot be started, Process.Start throws, and nothing in this handler catches it.
    ''' </summary>
    Private Sub LabelProductName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBullsHitConverter.Click
        System.Diagnostics.Process.Start("xdg-open", productSitelink)
    End Sub

    Private Sub Lnk99shit_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBullsHitConverter.LinkClicked
        System.Diagnostics.Process.Start("xdg-open", productSitelink)
    End Sub

    ''' <summary>
    ''' Opens the company site rather than the product site, using the same xdg-open call.
    ''' </summary>
    Private Sub LnkIxteto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkIxteto.LinkClicked
        System.Diagnostics.Process.Start("xdg-open", companySitelink)
    End Sub

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Called before the Try block, so an exception thrown while theming is not reported by the
        ' Catch below.
        SetTheme()
        Try
            ' The group titles take their text from these labels, so changing a label's text also
            ' renames its group.
            GroupBoxproduct.GroupTitle = lblProduct.Text
            GroupBoxcontact.GroupTitle = lblContactus.Text
            GroupBoxcredits.GroupTitle = lblCredits.Text

            Dim MySerialManager As New SecurityManager
            ' The code reads three pieces from the first element of GetSerial's result. If it
            ' yields fewer than three, the indexing throws and the Catch reports it. With pieces
            ' A, B and C the label shows "A - B - C", and any pieces after the third are not
            ' shown.
            Dim SplitSerialTokens() As String = Chunk(MySerialManager.GetSerial()(0), 4)
            lblSerialNumberValue.Text = SplitSerialTokens(0) & " - " & SplitSerialTokens(1) & " - " & SplitSerialTokens(2)
            lblVersionValue.Text = VersionNo & " " & My.Resources.Buildid & " " & Buildid

            ' Copies the text already shown by Activation's serial label, so the two forms display
            ' the same value.
            lblSerialNo.Text = Activation.lblSerialNumber.Text

        Catch ex As Exception
            ' Shows the full exception text, stack trace included. The form still opens, with
            ' whatever fields were filled before the failure.
            dlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try

    End Sub


    ''' <summary>
    ''' Compares the setting with resource strings for each named theme. A value that matches none
    ''' falls through to the last branch. The BlueWheels and PinkFlower branches also recolour
    ''' labels inside Grouper containers and set white borders or grey borders. The LightGreen
    ''' branch and the last branch leave BorderColor at its designer value.
    ''' </summary>
    Private Sub SetTheme()
        If My.Settings.Theme = My.Resources.BlueWheels Then
            Me.BackgroundImage = My.Resources.bluewheels_aboutbox

            GroupBoxproduct.BackgroundColor = Color.Transparent
            GroupBoxcontact.BackgroundColor = Color.Transparent
            GroupBoxcredits.BackgroundColor = Color.Transparent

            GroupBoxproduct.CustomGroupBoxColor = Color.Black
            GroupBoxcontact.CustomGroupBoxColor = Color.Black
            GroupBoxcredits.CustomGroupBoxColor = Color.Black

            GroupBoxproduct.BorderColor = Color.White
            GroupBoxcontact.BorderColor = Color.White
            GroupBoxcredits.BorderColor = Color.White

            ' Only top-level controls and the direct children of each Grouper are visited. A label
            ' nested any deeper keeps its colour.
            For Each MyCtrl As Control In Me.Controls
                If TypeOf MyCtrl Is CodeVendor.Controls.Grouper Then
                    ' LinkLabel derives from Label, so this loop also sets ForeColor on links. The
                    ' second loop then sets LinkColor, which is what colours the link text.
                    For Each MyCtrl_ As Object In MyCtrl.Controls
                        If TypeOf MyCtrl_ Is Label Then
                            CType(MyCtrl_, Windows.Forms.Label).ForeColor = Color.WhiteSmoke
                        End If
                    Next

                    For Each MyCtrl_ As Object In MyCtrl.Controls
                        If TypeOf MyCtrl_ Is LinkLabel Then
                            CType(MyCtrl_, Windows.Forms.LinkLabel).LinkColor = Color.WhiteSmoke
                        End If
                    Next
                End If
                ' Setting the parent's ForeColor after its children does not undo the child
                ' colours. A ForeColor set explicitly on a child overrides the value it would take
                ' from its parent.
                MyCtrl.ForeColor = Color.White
            Next

        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then

            Me.BackgroundImage = My.Resources.pinkflowers_aboutbox

            GroupBoxproduct.BackgroundColor = Color.Transparent
            GroupBoxcontact.BackgroundColor = Color.Transparent
            GroupBoxcredits.BackgroundColor = Color.Transparent

            GroupBoxproduct.CustomGroupBoxColor = Color.DarkRed
            GroupBoxcontact.CustomGroupBoxColor = Color.DarkRed
            GroupBoxcredits.CustomGroupBoxColor = Color.DarkRed

            GroupBoxproduct.BorderColor = Color.Gray
            GroupBoxcontact.BorderColor = Color.Gray
            GroupBoxcredits.BorderColor = Color.Gray

            For Each MyCtrl As Control In Me.Controls
                If TypeOf MyCtrl Is CodeVendor.Controls.Grouper Then
                    For Each MyCtrl_ As Object In MyCtrl.Controls
                        If TypeOf MyCtrl_ Is Label Then
                            CType(MyCtrl_, Windows.Forms.Label).ForeColor = Color.Crimson
                        End If
                    Next

                    For Each MyCtrl_ As Object In MyCtrl.Controls
                        If TypeOf MyCtrl_ Is LinkLabel Then
                            CType(MyCtrl_, Windows.Forms.LinkLabel).LinkColor = Color.MediumBlue
                        End If
                    Next
                End If
                MyCtrl.ForeColor = Color.White
            Next
        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            Me.BackgroundImage = My.Resources.lightgreen_forms

            GroupBoxproduct.CustomGroupBoxColor = Color.DarkSlateGray
            GroupBoxcontact.CustomGroupBoxColor = Color.DarkSlateGray
            GroupBoxcredits.CustomGroupBoxColor = Color.DarkSlateGray

            GroupBoxproduct.BackgroundColor = Color.Transparent
            GroupBoxcontact.BackgroundColor = Color.Transparent
            GroupBoxcredits.BackgroundColor = Color.Transparent

            GroupBoxproduct.ForeColor = Color.White
            GroupBoxcontact.ForeColor = Color.White
            GroupBoxcredits.ForeColor = Color.White

        Else
            Me.BackgroundImage = My.Resources.light_blue_test4

            GroupBoxproduct.CustomGroupBoxColor = Color.DarkSlateGray
            GroupBoxcontact.CustomGroupBoxColor = Color.DarkSlateGray
            GroupBoxcredits.CustomGroupBoxColor = Color.DarkSlateGray

            GroupBoxproduct.BackgroundColor = Color.Transparent
            GroupBoxcontact.BackgroundColor = Color.Transparent
            GroupBoxcredits.BackgroundColor = Color.Transparent

            GroupBoxproduct.ForeColor = Color.White
            GroupBoxcontact.ForeColor = Color.White
            GroupBoxcredits.ForeColor = Color.White


        End If

    End Sub


    Private Sub lblBullsHitmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SendMail(New MailAddress("sender@mail.example"), New MailAddress("recipient@mail.example"), New MailAddress("copy@mail.example"), "hello", "test mail", "", "gmail")

    End Sub

    ''' <summary>
    ''' Only the From, Subject, Body and attachment values are placed on the message.
    ''' </summary>
    Public Shared Sub SendMail(ByVal strFrom As MailAddress, ByVal strTo As MailAddress, ByVal strCC As MailAddress, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachments As String, ByVal strSMTPServer As String)
        Dim _mail As MailMessage
        Dim attach() As String
        Dim attachmentPath As String
        Try
            _mail = New MailMessage()

            With _mail
                .From = strFrom
                .Subject = strSubject
                .Body = strBody

                ' An empty string skips attachments. Nothing (null) throws here, and the Catch
                ' reports it.
                If Not strAttachments.Equals(String.Empty) Then
                    ' For example, "a.txt; b.txt" becomes "a.txt" and "b.txt" after trimming. A
                    ' trailing ";" produces an empty path, and creating an Attachment from it
                    ' throws.
                    attach = strAttachments.Split(";")
                    For Each attachmentPath In attach
                        .Attachments.Add(New Attachment(attachmentPath.Trim))
                    Next
                End If

            End With
            strSMTPServer.Equals(String.Empty)
            ' Releases the attached files.
            _mail.Dispose()

        Catch ex As Exception
            ' Shared, so it reports errors without needing an open AboutBox.
            dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub

End Class
