' Stand-in for the third-party Dotnetrix.Controls tab controls, which no package registry serves.
' The user settings form sets only ordinary TabControl and TabPage members on them, so WinForms
' draws them as it draws its own.
Namespace Dotnetrix.Controls

    Public Class TabControlEX
        Inherits TabControl
    End Class

    Public Class TabPageEX
        Inherits TabPage
    End Class

End Namespace
