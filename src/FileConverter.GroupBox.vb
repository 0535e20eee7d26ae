' Adds to the FileConverter form one field that holds a Grouper control from the CodeVendor
' controls library.
Imports System.Windows.Forms
Imports CodeVendor.Controls
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Security

Imports unoidl.com.sun.star.uno
Imports unoidl.com.sun.star.lang
Imports unoidl.com.sun.star.io
Imports unoidl.com.sun.star.beans
Imports unoidl.com.sun.star.frame
Imports unoidl.com.sun.star.task
Imports unoidl.com.sun.star.ui.dialogs
Imports unoidl.com.sun.star.util
Imports unoidl.com.sun.star.sdb
Imports unoidl.com.sun.star.sdbc
Imports unoidl.com.sun.star.awt
Imports unoidl.com.sun.star.container
Partial Public Class FileConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets this class's methods bind to the control's events with Handles clauses, and
    ''' assigning a new instance moves those handlers to it.
    ''' </summary>
    Private WithEvents GroupBoxfile As CodeVendor.Controls.Grouper

End Class
