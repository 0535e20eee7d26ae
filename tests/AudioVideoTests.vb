Imports System.ComponentModel
Imports System.Reflection
Imports BullsHitConverter

''' <summary>
''' Audio and video: the AV settings dialog over a copy of the shipped Presets.xml, and conversions
''' through the File view's ffmpeg worker (Debian's ffmpeg, laid beside the program as the installer does).
''' </summary>
Public Class AudioVideoTests

    ''' <summary>
    ''' Points both preset paths at copies of the shipped Presets.xml in a new temporary folder, so
    ''' a test that rewrites presets changes only its own copy. The paths are shared static fields,
    ''' so each test that needs presets calls this first. The folder is returned so the test can put
    ''' its media files there.
    ''' </summary>
    Private Shared Function UsePresets() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim shipped As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Presets.xml")
        StringExtensions.presetsXmlLocation = Path.Combine(folder, "Presets.xml")
        StringExtensions.presetsXmlOriginalLocation = Path.Combine(folder, "PresetsOriginal.xml")
        File.Copy(shipped, StringExtensions.presetsXmlLocation)
        File.Copy(shipped, StringExtensions.presetsXmlOriginalLocation)
        PretendInstalled()
        Return folder
    End Function

    ''' <summary>
    ''' Walks one 3GP preset through three steps: it is parsed into the controls, rewritten on
    ''' Apply, and returned as a string by OK.
    ''' </summary>
    <Fact>
    Public Sub Dialog_parses_a_preset_and_rewrites_it_with_the_chosen_options()
        UsePresets()
        ' The test picks a thread count, so the Threads setting is read first and put back in
        ' Finally.
        Dim threads As Integer = BullsHitConverter.My.Settings.Threads
        Dim dialog As New AVSettings
        Try
            Dim said As List(Of String) = AnswerDialogs(DialogResult.OK,
                Sub()
                    dialog.Show()
                    ' Apply with an empty preset list, as for a format that has none, does nothing.
                    dialog.listboxSubOptions.Items.Clear()
                    dialog.btnApplyPresets.PerformClick()
                    ' Called directly with btn3gp as sender, as a click on that format would be,
                    ' so that listboxSubOptions holds the 3GP presets that the next line selects
                    ' from.
                    dialog.btnOption_Click(dialog.btn3gp, EventArgs.Empty)
                    dialog.listboxSubOptions.SelectedItem = "3GP - H.263 176x144"
                    ' Worked case: the preset's -s qcif, -r 15, -b 128k, -ab 32k, -ar 22050 and
                    ' its mono channel land in the combos. The width spinner stays 0 and aspect
                    ' shows Default because the preset sets neither.
                    Assert.Equal({"qcif", "0", "Default", "15", "128k", "32k", "22050", "Mono"},
                                 {dialog.comboboxFrameSize.SelectedItem, dialog.numericupdownWidth.Value.ToString(), dialog.comboboxAspectRatio.SelectedItem,
                                  dialog.comboboxFrameRate.SelectedItem, dialog.comboboxVideoBitrate.SelectedItem, dialog.comboboxAudioBitrate.SelectedItem,
                                  dialog.comboboxSampleRate.SelectedItem, dialog.comboboxAudioChannels.SelectedItem})
                    ' A value in the preset is replaced, a missing one is added, zero spinners keep the preset's size.
                    dialog.comboboxAudioBitrate.SelectedItem = "64k"
                    dialog.comboboxAudioChannels.SelectedItem = "Stereo"
                    dialog.comboboxAspectRatio.SelectedItem = "4:3"
                    ' Index 3 becomes -threads 4 in the OK result below, but it is not written
                    ' into the saved preset.
                    dialog.comboboxThreads.SelectedIndex = 3
                    dialog.btnApplyPresets.PerformClick()
                    Dim saved As New Xml.XmlDocument()
                    saved.Load(StringExtensions.presetsXmlLocation)
                    ' Traced: -ab 32k becomes -ab 64k and Stereo sets -ac 2 in place. -aspect 4:3
                    ' is appended because the preset had none, and -s qcif stays because the width
                    ' spinner is 0.
                    Assert.Equal("-vcodec h263 -s qcif -r 15 -b 128k -acodec aac -ab 64k -ar 22050 -ac 2 -aspect 4:3",
                                 saved.SelectSingleNode("/Presets/*[Label='3GP - H.263 176x144']/Parameters").InnerText)
                    dialog.btnOK.PerformClick()
                    ' OK's result is the saved parameters, then -threads with the chosen count,
                    ' then a comma and the format's extension.
                    Assert.Equal("-vcodec h263 -s qcif -r 15 -b 128k -acodec aac -ab 64k -ar 22050 -ac 2 -aspect 4:3 -threads 4,3gp",
                                 dialog.avconversionParameters)
                End Sub)
            Assert.Empty(said)
        Finally
            dialog.Dispose()
            BullsHitConverter.My.Settings.Threads = threads
        End Try
    End Sub

    ''' <summary>
    ''' Set as default writes the selected label into the wav setting, which a fresh dialog then
    ''' preselects. The old value is restored and saved in Finally, so later runs start from it.
    ''' </summary>
    <Fact>
    Public Sub Set_as_default_is_kept_and_preselected_the_next_time()
        UsePresets()
        Dim previous As String = BullsHitConverter.My.Settings.wav
        Try
            Dim said As List(Of String) = AnswerDialogs(DialogResult.OK,
                Sub()
                    Using dialog As New AVSettings
                        dialog.Show()
                        dialog.btnOption_Click(dialog.btnWav, EventArgs.Empty)
                        dialog.listboxSubOptions.SelectedItem = "WAV - PCM 22050 Hz mono"
                        dialog.btnSetasdefault.PerformClick()
                    End Using
                    Assert.Equal("WAV - PCM 22050 Hz mono", BullsHitConverter.My.Settings.wav)
                    ' A second, new dialog shows that the choice is read back from the setting
                    ' rather than kept in the first form.
                    Using dialog As New AVSettings
                        dialog.Show()
                        dialog.btnOption_Click(dialog.btnWav, EventArgs.Empty)
                        Assert.Equal("WAV - PCM 22050 Hz mono", dialog.listboxSubOptions.SelectedItem)
                    End Using
                End Sub)
            Assert.Empty(said)
        Finally
            BullsHitConverter.My.Settings.wav = previous
            BullsHitConverter.My.Settings.Save()
        End Try
    End Sub

    ''' <summary>
    ''' Traced: hour empty, minute 0 and seconds 60 give minute 1 and seconds 0 on leaving the
    ''' seconds box. The empty hour box counts as zero but is left empty.
    ''' </summary>
    <Fact>
    Public Sub Advanced_start_time_takes_an_empty_box_as_zero_and_carries_sixty_seconds()
        Using dialog As New AVsettingsAdvanced
            dialog.Show()
            dialog.txtboxStartTimeHour.Text = ""
            dialog.txtboxStartTimeMinute.Text = "0"
            dialog.txtboxStartTimeSeconds.Text = "60"
            ' The Leave handler is private, so it is invoked by reflection with the seconds box as
            ' sender.
            GetType(AVsettingsAdvanced).GetMethod("textboxSecondsMinutesLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dialog, {dialog.txtboxStartTimeSeconds, EventArgs.Empty})
            Assert.Equal({"", "1", "0"}, {dialog.txtboxStartTimeHour.Text, dialog.txtboxStartTimeMinute.Text, dialog.txtboxStartTimeSeconds.Text})
        End Using
    End Sub

    ''' <summary>
    ''' Clicks a format in the File view with "ask AV settings" off and the format's setting at its
    ''' shipped default, so the default preset is used.
    ''' </summary>
    Private Shared Function ConvertWithDefaultPreset(ByVal source As String, ByVal format As Func(Of FileConverter, Button), ByVal setting As String) As String
        Dim settings As BullsHitConverter.My.MySettings = BullsHitConverter.My.Settings
        Dim ask As Boolean = settings.askAVConversionSettings
        Dim after As Integer = settings.afterConversion
        ' The setting is looked up by name and kept for Finally. It is then replaced by the
        ' default recorded for that property, so the format's shipped default preset is the one
        ' used.
        Dim preset As String = settings(setting)
        settings(setting) = settings.Properties(setting).DefaultValue
        settings.askAVConversionSettings = False
        settings.afterConversion = 0
        Try
            Using view As New FileConverter
                view.textboxSourcePath.Text = source
                ' The converter adds the format's extension to this destination, so tone.wav gives
                ' tone.wav-out.mp3, as the tests below assert.
                view.textboxDestinationPath.Text = source & "-out"
                Dim said As List(Of String) = AnswerDialogs(DialogResult.OK,
                    Sub()
                        ' fnConvertAudioVideo is private and takes the clicked format button as
                        ' sender. The loop then pumps messages until BackGroundWorker1 is no
                        ' longer busy, so events posted to this thread are handled, and one more
                        ' DoEvents handles whatever is still queued.
                        GetType(FileConverter).GetMethod("fnConvertAudioVideo", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(view, {format(view), EventArgs.Empty})
                        While view.BackGroundWorker1.IsBusy
                            Application.DoEvents()
                        End While
                        Application.DoEvents()
                    End Sub)
                Assert.Empty(said)
                ' The converted file's path is read from the tempfile setting rather than built by
                ' the test.
                Return BullsHitConverter.My.Settings.tempfile
            End Using
        Finally
            settings.askAVConversionSettings = ask
            settings.afterConversion = after
            settings(setting) = preset
        End Try
    End Function

    <Fact>
    Public Sub Audio_converts_with_the_formats_default_preset()
        Dim folder As String = UsePresets()
        Dim wav As String = Path.Combine(folder, "tone.wav")
        ' ffmpeg's lavfi sine source writes a one-second tone, 44100 Hz mono, as the input.
        Run("ffmpeg", "-v error -f lavfi -i sine=duration=1 -y """ & wav & """")
        Dim output As String = ConvertWithDefaultPreset(wav, Function(view) view.btnMp3, "Mp3")
        Assert.Equal(wav & "-out.mp3", output)
        ' ffprobe prints one CSV line per stream; the Mp3 default preset gives one MP3 stream at
        ' 44100 Hz in two channels, though the tone is mono.
        Assert.Equal("mp3,44100,2", Run("ffprobe", "-v error -show_entries stream=codec_name,sample_rate,channels -of csv=p=0 """ & output & """"))
    End Sub

    <Fact>
    Public Sub Video_converts_with_the_formats_default_preset()
        Dim folder As String = UsePresets()
        Dim avi As String = Path.Combine(folder, "clip.avi")
        ' A one-second 320x240 test pattern with a sine tone, so the 176x144 checked below can
        ' only come from the preset.
        Run("ffmpeg", "-v error -f lavfi -i testsrc=duration=1:size=320x240 -f lavfi -i sine=duration=1 -y """ & avi & """")
        Dim output As String = ConvertWithDefaultPreset(avi, Function(view) view.btn3gp, "threegp")
        Assert.Equal(avi & "-out.3gp", output)
        ' The video stream prints h263,176,144; the audio stream has no width or height, so its
        ' line is just aac.
        Assert.Equal("h263,176,144" & vbLf & "aac", Run("ffprobe", "-v error -show_entries stream=codec_name,width,height -of csv=p=0 """ & output & """"))
    End Sub

    <Fact>
    Public Sub Progress_is_read_from_ffmpegs_duration_and_time_lines()
        Using view As New FileConverter
            view.Show()
            view.updateProgressStatus(30, "")
            Dim progress As MethodInfo = GetType(FileConverter).GetMethod("BackgroundWorker1_ProgressChanged", BindingFlags.NonPublic Or BindingFlags.Instance)
            progress.Invoke(view, {Nothing, New ProgressChangedEventArgs(0, "  Duration: 00:02:00.00, start: 0.000000, bitrate: 1411 kb/s")})
            progress.Invoke(view, {Nothing, New ProgressChangedEventArgs(0, "frame=  610 fps=0.0 q=2.0 size=     512kB time=00:00:25.40 bitrate= 165.1kbits/s speed=51x")})
            Assert.Equal(120, view.progressbarConversionStatus.Maximum)
            Assert.Equal(25, view.progressbarConversionStatus.Value)
        End Using
    End Sub

End Class
