Imports System.Net
Imports System.Threading
Imports BullsHitConverter

''' <summary>
''' The feedback form as a user fills it in: the checks that stop a send, and one send to the
''' feedback site stand-in (stubs/FeedbackServer), started here on 127.0.0.1 and reached as the proxy.
''' </summary>
Public Class FeedbackTests

    ''' <summary>The stand-in's data file; the stand-in starts with the first test that uses it.</summary>
    Private Shared ReadOnly SiteFile As String = StartSite()

    Private Shared Function StartSite() As String
        Dim free As New Sockets.TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Dim file As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "feedback-received.txt")
        ' A data file left from an earlier run is removed so only this run's feedback is read;
        ' File.Delete does not throw when the file is absent.
        IO.File.Delete(file)
        Dim server As New Thread(Sub() FeedbackServer.Main({port.ToString(), file})) With {.IsBackground = True}
        server.Start()
        For attempt As Integer = 1 To 50
            Try
                Using probe As New Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Sockets.SocketException
                Thread.Sleep(100)
            End Try
        Next
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", port)
        Return file
    End Function

    Private Shared Function OpenFeedback(ByVal name As String, ByVal mail As String, ByVal description As String) As Feedback
        Dim form As New Feedback
        ' The form is shown before the boxes are filled.
        form.Show()
        form.txtboxName.Text = name
        form.txtboxMailid.Text = mail
        form.txtboxFeedBackDescription.Text = description
        Return form
    End Function

    <Theory>
    <InlineData("", "ann.lee@mail.example", "The PDF button does nothing.", "EnterName")>
    <InlineData("Ann Lee", "ann.lee@@mail", "The PDF button does nothing.", "EntervalidMailid")>
    <InlineData("Ann Lee", "ann.lee@mail.example", "Too short", "EnterDescription")>
    Public Sub An_empty_name_a_bad_address_or_a_short_description_gets_its_message_and_is_not_sent(ByVal name As String, ByVal mail As String, ByVal description As String, ByVal message As String)
        Using form As Feedback = OpenFeedback(name, mail, description)
            ' Each row expects exactly the one message named by its resource key.
            Dim said As List(Of String) = AnswerDialogs(DialogResult.OK, AddressOf form.btnSend.PerformClick)
            Assert.Equal({BullsHitConverter.My.Resources.ResourceManager.GetString(message)}, said)
            ' siteLink stays empty, which the test takes as nothing having been sent.
            Assert.Equal("", form.siteLink)
        End Using
    End Sub

    <Fact>
    Public Sub A_filled_in_feedback_reaches_the_site_which_keeps_it_and_its_reply_is_shown()
        ' The description holds &, %, +, = and #, which have meaning in form-encoded data, and
        ' must reach the site file unchanged.
        Using form As Feedback = OpenFeedback("Ann Lee", "ann.lee@mail.example", "The PDF button does nothing for A&B at 50% + 1 = #2.")
            form.radiobtnReportaProblem.Checked = True
            Dim said As List(Of String) = AnswerDialogs(DialogResult.OK,
                Sub()
                    form.btnSend.PerformClick()
                    ' The reply comes on the form's own thread: wait until its box was shown and answered.
                    Dim shown As Boolean
                    Dim deadline As Date = Now.AddSeconds(30)
                    Do While Now < deadline
                        Application.DoEvents()
                        Thread.Sleep(50)
                        ' shown stays True once a box has been visible; the loop ends when no box
                        ' is visible any more, or after 30 seconds.
                        Dim showing As Boolean = Application.OpenForms.OfType(Of dlgMsgBox)().ToList().Any(Function(box) box.Visible)
                        If shown AndAlso Not showing Then Exit Do
                        shown = shown OrElse showing
                    Loop
                End Sub)
            Assert.Equal({"Thank you, Ann Lee, for your feedback on ""Report a problem"". We will answer you at ann.lee@mail.example."}, said)
            ' The site file holds tab-separated name=value fields in this order.
            Assert.Contains("name=Ann Lee" & vbTab & "mailid=ann.lee@mail.example" & vbTab & "subject=Report a problem" & vbTab & "description=The PDF button does nothing for A&B at 50% + 1 = #2.", File.ReadAllText(SiteFile))
        End Using
    End Sub

End Class
