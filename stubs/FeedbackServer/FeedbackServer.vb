' Stand-in for the feedback site (StringExtensions.feedbackSitelink) that Feedback.SendData posts
' to, all values in the query string. The program reaches it through http_proxy, so each request
' line carries the site's full URL. It listens on 127.0.0.1 only (a TcpListener: Mono's
' HttpListener would have to listen on every address to take requests for the site's host name),
' appends each feedback to a file, one line each, and answers with a short text built from it.
' Usage: mono FeedbackServer.exe [port] [file]   (defaults 8089 and feedback.txt in the current folder)
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Module FeedbackServer

    Public ReadOnly Fields() As String = {"lang", "name", "mailid", "subject", "description", "version", "sn", "ak"}

    Public Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8089)
        Dim dataFile As String = Path.GetFullPath(If(args.Length > 1, args(1), "feedback.txt"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Feedback site stand-in on 127.0.0.1:" & port & ", storing feedback in " & dataFile)
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Answer(client.GetStream(), dataFile)
                Catch ex As Exception
                    Console.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal stream As Stream, ByVal dataFile As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        ' "POST http://feedback.company.example/feedback.php?lang=en&name=... HTTP/1.1"
        Dim request As String = reader.ReadLine()
        If request Is Nothing Then Return
        Dim target As String = request.Split(" "c)(1)
        Do While reader.ReadLine() <> ""
        Loop
        If Not target.Contains("/feedback.php?") Then
            ' Not a feedback: another request through the same proxy setting, such as the web shop,
            ' which gets no page.
            Dim notFound As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 404 Not Found" & vbCrLf & "Content-Length: 0" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(notFound, 0, notFound.Length)
            Return
        End If
        Dim query As New Dictionary(Of String, String)
        For Each pair As String In target.Substring(target.IndexOf("?") + 1).Split("&"c)
            Dim parts() As String = pair.Split(New Char() {"="c}, 2)
            query(parts(0)) = If(parts.Length > 1, Uri.UnescapeDataString(parts(1).Replace("+", " ")), "")
        Next
        Dim value = Function(field As String) If(query.ContainsKey(field), query(field), "").Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")
        File.AppendAllText(dataFile, String.Join(vbTab, Fields.Select(Function(field) field & "=" & value(field))) & vbLf)
        Dim reply As Byte() = Encoding.UTF8.GetBytes("Thank you, " & value("name") & ", for your feedback on """ & value("subject") & """. We will answer you at " & value("mailid") & ".")
        Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain; charset=utf-8" & vbCrLf & "Content-Length: " & reply.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(reply, 0, reply.Length)
    End Sub

End Module
