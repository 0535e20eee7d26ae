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

    ''' <summary>
    ''' Runs the program's Main as a start does, each time in a new application domain (Main starts
    ''' the office connection thread, which can be started once per domain), with no trial ("none"), a
    ''' "running" or an "expired" one, the stored language and theme and the installer's language.
    ''' Gives what the activation window showed (its trial buttons, its label, its Quit button's colour and caption);
    ''' with arguments, Run Trial is clicked and the main window's title and text boxes follow; last
    ''' comes what the message boxes said.
    ''' </summary>
    Public Function StartProgram(ByVal trial As String, ByVal language As String, ByVal installed As String, ByVal theme As String, ByVal ParamArray args() As String) As String()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentUICulture
        Try
            Dim domain As AppDomain = AppDomain.CreateDomain("start", Nothing, AppDomain.CurrentDomain.SetupInformation)
            domain.SetData("start", New String() {trial, language, installed, theme})
            domain.SetData("args", args)
            domain.DoCallBack(AddressOf StartInDomain)
            Return CType(domain.GetData("seen"), String())
        Finally
            Threading.Thread.CurrentThread.CurrentUICulture = culture
        End Try
    End Function

    Private Sub StartInDomain()
        Dim domain As AppDomain = AppDomain.CurrentDomain
        Dim start() As String = CType(domain.GetData("start"), String())
        Dim args() As String = CType(domain.GetData("args"), String())
        Dim settings As BullsHitConverter.My.MySettings = BullsHitConverter.My.Settings
        settings.Language = start(1)
        settings.Theme = start(3)
        settings.convertact = ""
        settings.OnTrial = start(0) <> "none"
        settings.TrialEnabled = settings.OnTrial
        settings.dteStart = If(start(0) = "expired", Now.Date.AddDays(-20), Now.Date.AddDays(-3))
        settings.dteLast = Now.Date
        settings.blnFirst = False
        ' The installer writes the registry first: Mono reads a key's values once, when it is opened.
        PretendInstalled(start(2))
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Ixteto\BullsHit Converter\V2.1").DeleteValue("Value", False)
        Dim seen As New List(Of String)
        Using inspector As New Timer With {.Interval = 300}
            AddHandler inspector.Tick,
                Sub()
                    For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If Not form.Visible Then Continue For
                        Dim activation As Activation = TryCast(form, Activation)
                        If activation IsNot Nothing AndAlso seen.Count = 0 Then
                            seen.Add("start=" & activation.btnStartTrial.Visible & " run=" & activation.btnRunTrial.Visible)
                            seen.Add(activation.TrialUpdateLabel.Text)
                            seen.Add(activation.btnQuit.BackColor.Name)
                            seen.Add(activation.btnQuit.Text)
                            If args.Length > 0 Then
                                activation.BeginInvoke(New Action(AddressOf activation.btnRunTrial.PerformClick))
                            Else
                                activation.Close()
                            End If
                        End If
                        If TypeOf form Is Converter Then
                            seen.Add(form.Text)
                            seen.AddRange(Descendants(form).OfType(Of TextBox).Select(Function(box) box.Text))
                            ' Closing the main window ends the process, so the start is left by an exception.
                            Throw New OperationCanceledException()
                        End If
                    Next
                End Sub
            inspector.Start()
            Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
            Try
                seen.AddRange(AnswerDialogs(DialogResult.OK, Sub() StartModule.Main(args)))
            Catch ex As OperationCanceledException
            End Try
        End Using
        domain.SetData("seen", seen.ToArray())
    End Sub

    Private Iterator Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandchild As Control In Descendants(child)
                Yield grandchild
            Next
        Next
    End Function

End Module
