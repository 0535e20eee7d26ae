Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' Mono writes an empty value for every setting that still holds its default; setting each one
        ''' to its own value before saving keeps the defaults that are not being changed.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property OnTrial() As Boolean
            Get
                Return CType(Me("OnTrial"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OnTrial") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property TrialEnabled() As Boolean
            Get
                Return CType(Me("TrialEnabled"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TrialEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property blnFirst() As Boolean
            Get
                Return CType(Me("blnFirst"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("blnFirst") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property blnSecond() As Boolean
            Get
                Return CType(Me("blnSecond"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("blnSecond") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property OpenBrowser() As Boolean
            Get
                Return CType(Me("OpenBrowser"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OpenBrowser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property OpenConvertedFile() As Boolean
            Get
                Return CType(Me("OpenConvertedFile"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OpenConvertedFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property OpenConvertedFolder() As Boolean
            Get
                Return CType(Me("OpenConvertedFolder"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OpenConvertedFolder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property RecurseSubDirectories() As Boolean
            Get
                Return CType(Me("RecurseSubDirectories"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RecurseSubDirectories") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property askAVConversionSettings() As Boolean
            Get
                Return CType(Me("askAVConversionSettings"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("askAVConversionSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property dteStart() As Date
            Get
                Return CType(Me("dteStart"), Date)
            End Get
            Set(ByVal value As Date)
                Me("dteStart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property dteLast() As Date
            Get
                Return CType(Me("dteLast"), Date)
            End Get
            Set(ByVal value As Date)
                Me("dteLast") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property afterConversion() As Integer
            Get
                Return CType(Me("afterConversion"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("afterConversion") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property Threads() As Integer
            Get
                Return CType(Me("Threads"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Threads") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Language() As String
            Get
                Return CType(Me("Language"), String)
            End Get
            Set(ByVal value As String)
                Me("Language") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Light Blue")> _
        Public Property Theme() As String
            Get
                Return CType(Me("Theme"), String)
            End Get
            Set(ByVal value As String)
                Me("Theme") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property convertact() As String
            Get
                Return CType(Me("convertact"), String)
            End Get
            Set(ByVal value As String)
                Me("convertact") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property tempfile() As String
            Get
                Return CType(Me("tempfile"), String)
            End Get
            Set(ByVal value As String)
                Me("tempfile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property tempfolder() As String
            Get
                Return CType(Me("tempfolder"), String)
            End Get
            Set(ByVal value As String)
                Me("tempfolder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lastOpenFolder() As String
            Get
                Return CType(Me("lastOpenFolder"), String)
            End Get
            Set(ByVal value As String)
                Me("lastOpenFolder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("AVI - MPEG-4 640x480")> _
        Public Property AVI() As String
            Get
                Return CType(Me("AVI"), String)
            End Get
            Set(ByVal value As String)
                Me("AVI") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Android - H.264 480x320")> _
        Public Property Android() As String
            Get
                Return CType(Me("Android"), String)
            End Get
            Set(ByVal value As String)
                Me("Android") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("BlackBerry - MPEG-4 480x360")> _
        Public Property Blackberry() As String
            Get
                Return CType(Me("Blackberry"), String)
            End Get
            Set(ByVal value As String)
                Me("Blackberry") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Bravia - H.264 1280x720")> _
        Public Property Bravia() As String
            Get
                Return CType(Me("Bravia"), String)
            End Get
            Set(ByVal value As String)
                Me("Bravia") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("DV - PAL 720x576")> _
        Public Property DV() As String
            Get
                Return CType(Me("DV"), String)
            End Get
            Set(ByVal value As String)
                Me("DV") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("DVD - PAL 720x576")> _
        Public Property Dvd() As String
            Get
                Return CType(Me("Dvd"), String)
            End Get
            Set(ByVal value As String)
                Me("Dvd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("LG - MPEG-4 320x240")> _
        Public Property Lg() As String
            Get
                Return CType(Me("Lg"), String)
            End Get
            Set(ByVal value As String)
                Me("Lg") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Mobile - H.263 176x144")> _
        Public Property Mobile() As String
            Get
                Return CType(Me("Mobile"), String)
            End Get
            Set(ByVal value As String)
                Me("Mobile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("MP3 - 128 kbps")> _
        Public Property Mp3() As String
            Get
                Return CType(Me("Mp3"), String)
            End Get
            Set(ByVal value As String)
                Me("Mp3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("MPG - MPEG-1 352x288")> _
        Public Property Mpg() As String
            Get
                Return CType(Me("Mpg"), String)
            End Get
            Set(ByVal value As String)
                Me("Mpg") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Nokia - MPEG-4 VGA")> _
        Public Property Nokia() As String
            Get
                Return CType(Me("Nokia"), String)
            End Get
            Set(ByVal value As String)
                Me("Nokia") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Palm - MPEG-4 480x320")> _
        Public Property Palm() As String
            Get
                Return CType(Me("Palm"), String)
            End Get
            Set(ByVal value As String)
                Me("Palm") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("PS3 - H.264 1280x720")> _
        Public Property Ps3() As String
            Get
                Return CType(Me("Ps3"), String)
            End Get
            Set(ByVal value As String)
                Me("Ps3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("PSP - H.264 480x272")> _
        Public Property Psp() As String
            Get
                Return CType(Me("Psp"), String)
            End Get
            Set(ByVal value As String)
                Me("Psp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("QuickTime - H.264 640x480")> _
        Public Property QuickTime() As String
            Get
                Return CType(Me("QuickTime"), String)
            End Get
            Set(ByVal value As String)
                Me("QuickTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Rockbox - MPEG-2 320x240")> _
        Public Property Rockbox() As String
            Get
                Return CType(Me("Rockbox"), String)
            End Get
            Set(ByVal value As String)
                Me("Rockbox") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("WMA - 128 kbps")> _
        Public Property Wma() As String
            Get
                Return CType(Me("Wma"), String)
            End Get
            Set(ByVal value As String)
                Me("Wma") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("WMV - 640x480")> _
        Public Property Wmv() As String
            Get
                Return CType(Me("Wmv"), String)
            End Get
            Set(ByVal value As String)
                Me("Wmv") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Zen - MPEG-4 320x240")> _
        Public Property Zen() As String
            Get
                Return CType(Me("Zen"), String)
            End Get
            Set(ByVal value As String)
                Me("Zen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("AAC - 128 kbps")> _
        Public Property aac() As String
            Get
                Return CType(Me("aac"), String)
            End Get
            Set(ByVal value As String)
                Me("aac") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("FLAC - lossless")> _
        Public Property flac() As String
            Get
                Return CType(Me("flac"), String)
            End Get
            Set(ByVal value As String)
                Me("flac") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("FLV - Flash video 320x240")> _
        Public Property flv() As String
            Get
                Return CType(Me("flv"), String)
            End Get
            Set(ByVal value As String)
                Me("flv") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("iPod - H.264 320x240")> _
        Public Property ipoditunes() As String
            Get
                Return CType(Me("ipoditunes"), String)
            End Get
            Set(ByVal value As String)
                Me("ipoditunes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("MKV - H.264 1280x720")> _
        Public Property mkv() As String
            Get
                Return CType(Me("mkv"), String)
            End Get
            Set(ByVal value As String)
                Me("mkv") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("MP2 - 192 kbps")> _
        Public Property mp2() As String
            Get
                Return CType(Me("mp2"), String)
            End Get
            Set(ByVal value As String)
                Me("mp2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("MP4 - H.264 640x480")> _
        Public Property mp4() As String
            Get
                Return CType(Me("mp4"), String)
            End Get
            Set(ByVal value As String)
                Me("mp4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("OGG - Vorbis audio 128 kbps")> _
        Public Property ogg() As String
            Get
                Return CType(Me("ogg"), String)
            End Get
            Set(ByVal value As String)
                Me("ogg") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("RM - RealVideo 320x240")> _
        Public Property rm() As String
            Get
                Return CType(Me("rm"), String)
            End Get
            Set(ByVal value As String)
                Me("rm") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("SWF - Flash 320x240")> _
        Public Property swf() As String
            Get
                Return CType(Me("swf"), String)
            End Get
            Set(ByVal value As String)
                Me("swf") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("3GP - H.263 176x144")> _
        Public Property threegp() As String
            Get
                Return CType(Me("threegp"), String)
            End Get
            Set(ByVal value As String)
                Me("threegp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("VCD - PAL 352x288")> _
        Public Property vcd() As String
            Get
                Return CType(Me("vcd"), String)
            End Get
            Set(ByVal value As String)
                Me("vcd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("VOB - DVD PAL 720x576")> _
        Public Property vob() As String
            Get
                Return CType(Me("vob"), String)
            End Get
            Set(ByVal value As String)
                Me("vob") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("WAV - PCM 44100 Hz")> _
        Public Property wav() As String
            Get
                Return CType(Me("wav"), String)
            End Get
            Set(ByVal value As String)
                Me("wav") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.BullsHitConverter.My.MySettings
            Get
                Return Global.BullsHitConverter.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
