Imports BullsHitConverter

''' <summary>
''' Runs the program's Main in a new application domain with a stored language (or, when it is
''' empty, the installer's one), theme and a running trial, and reads the activation window it
''' shows after the culture switch, then closes that window through its quit confirmation.
''' </summary>
Public Class LanguageTests

    Private Shared Function Start(ByVal language As String, ByVal installed As String, ByVal theme As String) As String()
        Return StartProgram("running", language, installed, theme)
    End Function

    <Fact>
    Public Sub The_stored_or_installed_language_switches_the_messages()
        Dim french() As String = Start("French", "en", "Light Blue")
        Assert.Equal("Il vous reste 11 jours d'essai", french(1))
        Assert.Equal("Voulez-vous vraiment quitter l'application" & ChrW(160) & "?", french(4))
        Assert.Equal("您还有 11 天试用期", Start("Chinese", "en", "Light Blue")(1))
        Assert.Equal("Sie haben noch 11 Tage Testzeit", Start("", "de", "Light Blue")(1))
    End Sub

    <Fact>
    Public Sub A_stored_theme_still_matches_after_the_switch()
        Dim russian() As String = Start("Russian", "en", "Pink Flower")
        Assert.Equal("У вас осталось 11 дн. пробного периода", russian(1))
        Assert.Equal("DarkRed", russian(2))
    End Sub

    <Fact>
    Public Sub The_forms_own_captions_follow_the_language()
        Assert.Equal("終了", Start("Japanese", "en", "Light Blue")(3))
    End Sub

End Class
