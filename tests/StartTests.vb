Imports BullsHitConverter

''' <summary>
''' Runs the program's Main as a start does, each time in a new application domain (Main starts the
''' office connection thread, which can be started once per domain), and reports what it showed.
''' </summary>
Public Class StartTests

    Private Shared Function RunMain(ByVal trial As String, ByVal ParamArray args() As String) As String
        Dim domain As AppDomain = AppDomain.CreateDomain("start", Nothing, AppDomain.CurrentDomain.SetupInformation)
        domain.SetData("trial", trial)
        domain.SetData("args", args)
        domain.DoCallBack(AddressOf StartInDomain)
        Return CStr(domain.GetData("seen"))
    End Function

    Private Shared Sub StartInDomain()
        Dim domain As AppDomain = AppDomain.CurrentDomain
        Dim settings As BullsHitConverter.My.MySettings = BullsHitConverter.My.Settings
        settings.Language = BullsHitConverter.My.Resources.English
        settings.convertact = ""
        settings.OnTrial = domain.GetData("trial") <> "none"
        settings.TrialEnabled = settings.OnTrial
        settings.dteStart = If(domain.GetData("trial") = "expired", Now.Date.AddDays(-20), Now.Date.AddDays(-3))
        settings.dteLast = Now.Date
        settings.blnFirst = False
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Ixteto\BullsHit Converter\V2.1").DeleteValue("Value", False)
        PretendInstalled()
        Dim seen As String = ""
        Using inspector As New Timer With {.Interval = 300}
            AddHandler inspector.Tick,
                Sub()
                    For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If Not form.Visible Then Continue For
                        Dim activation As Activation = TryCast(form, Activation)
                        If activation IsNot Nothing AndAlso Not seen.Contains("start=") Then
                            seen &= "start=" & activation.btnStartTrial.Visible & " run=" & activation.btnRunTrial.Visible & " " & activation.TrialUpdateLabel.Text
                            If activation.btnRunTrial.Visible Then
                                activation.BeginInvoke(New Action(AddressOf activation.btnRunTrial.PerformClick))
                            Else
                                activation.Close()
                            End If
                        End If
                        If TypeOf form Is Converter Then
                            seen &= "|" & form.Text & "|" & String.Join("|", Descendants(form).OfType(Of TextBox).Select(Function(box) box.Text))
                            ' Closing the main window ends the process, so the start is left by an exception.
                            Throw New OperationCanceledException(seen)
                        End If
                    Next
                End Sub
            inspector.Start()
            Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
            Try
                AnswerDialogs(DialogResult.OK, Sub() StartModule.Main(CType(domain.GetData("args"), String())))
            Catch ex As OperationCanceledException
            End Try
        End Using
        domain.SetData("seen", seen)
    End Sub

    Private Shared Iterator Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandchild As Control In Descendants(child)
                Yield grandchild
            Next
        Next
    End Function

    <Fact>
    Public Sub Without_key_or_trial_the_start_offers_Start_Trial()
        Assert.StartsWith("start=True run=False", RunMain("none"))
    End Sub

    <Fact>
    Public Sub A_running_trial_offers_Run_Trial_and_an_expired_one_neither()
        Assert.StartsWith("start=False run=True", RunMain("running"))
        Assert.Equal("start=False run=False " & BullsHitConverter.My.Resources.ThanksfortrailNowitstimetoBuy, RunMain("expired"))
    End Sub

    <Fact>
    Public Sub File_and_folder_arguments_reach_their_views()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, "letter.txt")
        IO.File.WriteAllText(file, "Dear reader")
        Dim seen As String = RunMain("running", "-f", file)
        Assert.Contains("11 " & BullsHitConverter.My.Resources.daysleft & "|", seen)
        Assert.Contains(file, seen.Split("|"c))
        Assert.Contains(folder, RunMain("running", "-d", folder).Split("|"c))
    End Sub

End Class
