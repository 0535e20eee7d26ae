Imports BullsHitConverter

Public Module TestSupport

    ''' <summary>
    ''' Answers the program's modal message box while an action runs, and keeps what it said.
    ''' </summary>
    Public Function AnswerDialogs(ByVal answer As DialogResult, ByVal action As Action) As List(Of String)
        Dim said As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           Dim box As BullsHitConverter.dlgMsgBox = TryCast(form, BullsHitConverter.dlgMsgBox)
                                           If box IsNot Nothing AndAlso box.Visible Then
                                               said.Add(box.MsgContent.Text)
                                               box.DialogResult = answer
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return said
    End Function

    ''' <summary>
    ''' Does for the test binaries' folder what the installer does for the program's: runs the
    ''' installer stand-in for the folder as App_Path gives it and gives the office's folder to the
    ''' UNO bridge.
    ''' </summary>
    Public Sub PretendInstalled(Optional ByVal language As String = "en")
        Dim app As String = FileOperations.App_Path()
        Dim installer As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "installer.sh")
        Using install As Process = Process.Start("bash", String.Format("""{0}"" ""{1}"" {2}", installer, app, language))
            install.WaitForExit()
        End Using
        Environment.SetEnvironmentVariable("UNO_PATH", app & "Lib/Gooffice/program")
    End Sub

    ''' <summary>
    ''' Runs a program of this machine (ffmpeg, ffprobe, pdftotext, ...) and gives what it printed.
    ''' </summary>
    Public Function Run(ByVal program As String, ByVal args As String) As String
        Dim info As New ProcessStartInfo(program, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output.Trim()
        End Using
    End Function

End Module
