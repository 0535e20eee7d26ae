Imports BullsHitConverter

Public Class CoreRulesTests

    <Fact>
    Public Sub SubStringBetween_takes_the_text_between_two_markers_or_to_the_end()
        ' The method is a String extension, so it is called here on an instance and on the next
        ' line through its module; it returns the text from after "-s " up to the next " -".
        Assert.Equal("176x144", "-s 176x144 -vcodec h263".SubStringBetween("-s ", " -"))
        ' The end ":" is looked for after the first ":", not at the same position, so the text
        ' between the first two colons, "22", comes back.
        Assert.Equal("22", StringExtensions.SubStringBetween("01:22:22.11", ":", ":"))
        ' No " -" follows "-ab ", so the result runs to the end of the string.
        Assert.Equal("128k", "-acodec mp3 -ab 128k".SubStringBetween("-ab ", " -"))
        ' Without the start marker the result is an empty string, not Nothing and not the whole
        ' input.
        Assert.Equal("", "-acodec mp3".SubStringBetween("-ab ", " -"))
    End Sub

    <Fact>
    Public Sub ReplaceSubStringBetween_replaces_a_value_and_OrConcat_adds_a_missing_one()
        ' Only the text between "-b " and "," is swapped, so 200k becomes 300k and the rest is
        ' kept.
        Assert.Equal("-b 300k,-r 25", StringExtensions.replaceSubStringBetween("-b 200k,-r 25", "300k", "-b ", ","))
        ' When the start marker is absent, the plain variant returns the input unchanged and adds
        ' nothing.
        Assert.Equal("-r 25,x", StringExtensions.replaceSubStringBetween("-r 25,x", "300k", "-b ", ","))
        Assert.Equal("-ar 22050 -ac 2,mp3", StringExtensions.replaceSubStringBetweenOrConcat("-ar 44100 -ac 2,mp3", "22050", "-ar ", " -"))
        ' The OrConcat variant adds the missing pair as " k=5" ahead of the comma, so "a,b"
        ' becomes "a k=5,b" rather than getting it at the end.
        Assert.Equal("a k=5,b", StringExtensions.replaceSubStringBetweenOrConcat("a,b", "5", "k=", " -"))
    End Sub

    <Fact>
    Public Sub Durations_and_chunks_are_split_as_the_program_reads_them()
        ' 1 h, 22 min and 22 s give 3600 + 1320 + 22 = 4942; the .11 fraction is dropped.
        Assert.Equal(4942, StringExtensions.calculateDurationInSeconds("01:22:22.11"))
        ' Text that is not a time yields 0 rather than an exception.
        Assert.Equal(0, StringExtensions.calculateDurationInSeconds("not a time"))
        ' The last chunk holds the remainder, so seven characters in threes give two full chunks
        ' and "g".
        Assert.Equal({"abc", "def", "g"}, StringExtensions.Chunk("abcdefg", 3))
        ' Splitting on "=" turns a key=value line into a two-element array.
        Assert.Equal({"video_bitrate", "245kb"}, "video_bitrate=245kb".splitSeperatedByString("="))
    End Sub

    <Fact>
    Public Sub GetSize_picks_the_unit_by_size()
        ' Expected texts are built with String.Format so the separators follow the current culture
        ' on both sides; 1000 is below 1024 and stays in bytes.
        Assert.Equal(String.Format("{0:N0} bytes", 1000), FileOperations.GetSize(1000))
        Assert.Equal(String.Format("{0:N2} KB", 2.0), FileOperations.GetSize(2048))
        ' 1,500,000 / 1,048,576 is about 1.43, so megabytes are counted in steps of 1024 squared.
        Assert.Equal(String.Format("{0:N2} MB", 1.43), FileOperations.GetSize(1500000))
        ' 2,147,483,648 needs the L suffix because it is one more than Integer.MaxValue; divided
        ' by 1024 cubed it is exactly 2 GB.
        Assert.Equal(String.Format("{0:N2} GB", 2.0), FileOperations.GetSize(2147483648L))
    End Sub

    <Fact>
    Public Sub GetFilesRecursive_goes_into_subfolders_only_when_the_setting_says_so()
        ' A GUID-named folder under the temp path keeps runs from colliding; it is removed again
        ' in the Finally block.
        Dim root As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "sub"))
        File.WriteAllText(Path.Combine(root, "a.txt"), "a")
        File.WriteAllText(Path.Combine(root, "b.png"), "b")
        File.WriteAllText(Path.Combine(root, "sub", "c.txt"), "c")
        ' My.Settings is shared by all tests, so the current value is kept here and put back in
        ' Finally.
        Dim recurse As Boolean = BullsHitConverter.My.Settings.RecurseSubDirectories
        Try
            BullsHitConverter.My.Settings.RecurseSubDirectories = False
            ' Without recursion only the top folder is read, and the *.txt pattern leaves b.png
            ' out.
            Assert.Equal({"a.txt"}, FileOperations.GetFilesRecursive(root, "*.txt").Select(Function(f) Path.GetFileName(f)))
            BullsHitConverter.My.Settings.RecurseSubDirectories = True
            ' The names are sorted before the comparison because the test does not rely on the
            ' order the files come back in.
            Assert.Equal({"a.txt", "c.txt"}, FileOperations.GetFilesRecursive(root, "*.txt").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
        Finally
            BullsHitConverter.My.Settings.RecurseSubDirectories = recurse
            Directory.Delete(root, True)
        End Try
    End Sub

    <Fact>
    Public Sub CheckKey_refuses_an_empty_a_short_and_a_wrong_key()
        Dim security As New SecurityManager
        Dim serial As String = security.GetSerial()(0)
        Assert.Equal(12, serial.Length)
        ' A second SecurityManager must give the same serial, so the serial does not change
        ' between instances.
        Assert.Equal(serial, New SecurityManager().GetSerial()(0))
        Assert.False(security.CheckKey(""))
        Assert.False(security.CheckKey(Nothing))
        Assert.False(security.CheckKey("ABCD1234"))
        ' The serial itself is not accepted as a key.
        Assert.False(security.CheckKey(serial))
    End Sub

    <Fact>
    Public Sub Trial_counts_down_fourteen_days_and_ends_after_them()
        Using activation As New Activation
            ' Started three days ago, 14 − 3 leaves 11 days, returned as text.
            activation.dteStartDate = Now.Date.AddDays(-3)
            Assert.Equal("11", activation.TrialDateLeft())
            activation.TrialEnabled = True
            ' Within the period, TrialDateCheck leaves TrialEnabled on.
            activation.TrialDateCheck()
            Assert.True(activation.TrialEnabled)
            ' Fifteen days back is past the fourteen, so the check turns the trial off and the
            ' days left become 14 − 15 = −1.
            activation.dteStartDate = Now.Date.AddDays(-15)
            activation.TrialDateCheck()
            Assert.False(activation.TrialEnabled)
            Assert.Equal("-1", activation.TrialDateLeft())
        End Using
    End Sub

    <Fact>
    Public Sub A_clock_rollback_is_warned_once_then_ends_the_trial()
        Using activation As New Activation
            ' A last start two days ahead of today is what a clock set back looks like.
            activation.dteLastStart = Now.Date.AddDays(2)
            activation.TrialEnabled = True
            activation.OnTrial = True
            ' The first check only warns: blnFirstTime is set and the trial stays on, with the
            ' dialog answered by OK.
            Dim said As List(Of String) = AnswerDialogs(DialogResult.OK, AddressOf activation.TrialDateFraudCheck)
            Assert.True(activation.blnFirstTime)
            Assert.True(activation.TrialEnabled)
            Assert.Contains(BullsHitConverter.My.Resources.AsthisisfirsttimeYouarewarned, said.Single())
            ' A second check, with the flag already set, ends the trial and shows the last-warning
            ' text.
            said = AnswerDialogs(DialogResult.OK, AddressOf activation.TrialDateFraudCheck)
            Assert.False(activation.TrialEnabled)
            Assert.Contains(BullsHitConverter.My.Resources.AndthisistheLastWarning, said.Single())
        End Using
    End Sub

    <Fact>
    Public Sub The_quit_question_opens_with_No_focused()
        Dim focused As String = ""
        Dim box As dlgMsgBox = BullsHitConverter.My.Forms.dlgMsgBox
        ' The modal call below blocks the test, so a WinForms timer ticking on the same thread
        ' inspects the box while it is shown.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       If Not box.Visible Then Return
                                       ' btnCancel holding focus counts as "No"; setting
                                       ' DialogResult on the modal form closes it and lets
                                       ' DlgMsgBox_show return.
                                       focused = If(box.btnCancel.Focused, "No", "Yes")
                                       box.DialogResult = DialogResult.Cancel
                                   End Sub
            timer.Start()
            box.DlgMsgBox_show(BullsHitConverter.My.Resources.AreyousureyouwantQuitApplication, BullsHitConverter.My.Resources.Quit, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, 1)
        End Using
        Assert.Equal("No", focused)
    End Sub

    <Fact>
    Public Sub After_a_conversion_the_chosen_action_runs()
        Dim settings As BullsHitConverter.My.MySettings = BullsHitConverter.My.Settings
        Dim after As Integer = settings.afterConversion
        Try
            settings.afterConversion = 1
            ' With action 1, a single dialog with the finished text appears.
            Assert.Equal({BullsHitConverter.My.Resources.Finishedconversionsuccessfully}, AnswerDialogs(DialogResult.OK, AddressOf FileOperations.processAfterConversion))
            ' Nothing, hibernate and standby return quietly (this machine does not suspend).
            For Each action As Integer In {0, 3, 4}
                settings.afterConversion = action
                Assert.Empty(AnswerDialogs(DialogResult.OK, AddressOf FileOperations.processAfterConversion))
            Next
        Finally
            ' The kept action is restored whatever the loop left behind.
            settings.afterConversion = after
        End Try
    End Sub

End Class
