Imports BullsHitConverter

''' <summary>
''' The start's licence branches and its -f / -d arguments, through the program's Main.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Fixes the English stored language, the "en" installer language and the "Light Blue" theme,
    ''' so each test varies only the trial state and the arguments.
    ''' </summary>
    Private Shared Function RunMain(ByVal trial As String, ByVal ParamArray args() As String) As String()
        Return StartProgram(trial, BullsHitConverter.My.Resources.English, "en", "Light Blue", args)
    End Function

    <Fact>
    Public Sub Without_key_or_trial_the_start_offers_Start_Trial()
        Assert.Equal("start=True run=False", RunMain("none")(0))
    End Sub

    <Fact>
    Public Sub A_running_trial_offers_Run_Trial_and_an_expired_one_neither()
        Assert.Equal("start=False run=True", RunMain("running")(0))
        ' Index 0 holds the trial buttons' visibility and index 1 the activation window's label
        ' text.
        Dim expired() As String = RunMain("expired")
        Assert.Equal("start=False run=False", expired(0))
        Assert.Equal(BullsHitConverter.My.Resources.ThanksfortrailNowitstimetoBuy, expired(1))
    End Sub

    <Fact>
    Public Sub File_and_folder_arguments_reach_their_views()
        ' A GUID name gives each run its own empty folder under the temp path.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, "letter.txt")
        IO.File.WriteAllText(file, "Dear reader")
        Dim seen() As String = RunMain("running", "-f", file)
        ' With arguments, index 4 is the main window's title; a "running" trial starts three days
        ' back, and the title shows 11 days left.
        Assert.EndsWith("11 " & BullsHitConverter.My.Resources.daysleft, seen(4))
        ' The file path shows up among the main window's text box texts.
        Assert.Contains(file, seen)
        Assert.Contains(folder, RunMain("running", "-d", folder))
    End Sub

End Class
