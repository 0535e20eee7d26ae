' Partial Windows Forms form whose fields hold the designer's controls: GlassButton buttons,
' folder text boxes with browse buttons, labels and a source file-type combo box. It also keeps
' conversion state that other code can reach, namely two Process objects, a cancel flag, a status
' string and the selected button. The constructor builds the controls, and Dispose releases them.
#Region "Imports"
Imports System.Drawing
Imports System.ComponentModel
Imports System.Runtime.InteropServices
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FolderConverter
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' Fields


    Friend WithEvents btnBlackberry As GlassButton
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents btnipod As GlassButton
    Friend WithEvents btnVcd As GlassButton
    Friend WithEvents btnLg As GlassButton
    Friend WithEvents btnPalm As GlassButton
    Friend WithEvents btnPsp As GlassButton
    Friend WithEvents btnPs3 As GlassButton
    Friend WithEvents btnZen As GlassButton
    Friend WithEvents btnRockbox As GlassButton
    Friend WithEvents btnBravia As GlassButton
    Friend WithEvents btnMobile As GlassButton
    Friend WithEvents btnNokia As GlassButton
    Friend WithEvents btnAac As GlassButton
    Friend WithEvents btnMp2 As GlassButton
    Friend WithEvents btnWav As GlassButton
    Friend WithEvents btnFlac As GlassButton
    Friend WithEvents btnVob As GlassButton
    Friend WithEvents btnRm As GlassButton
    Friend WithEvents lblSelectafiletypetoconvert As System.Windows.Forms.Label
    Friend WithEvents btnToFldrBrowse As GlassButton
    Friend WithEvents btnFrmfldBrowse As GlassButton
    Friend WithEvents lblBrowsefoldertoputconvertedfiles As System.Windows.Forms.Label
    Friend WithEvents lblBrowsethefoldertoconvertallfilesofatype As System.Windows.Forms.Label
    Friend WithEvents lblToFolder As System.Windows.Forms.Label
    Friend WithEvents textboxDestinationFolder As System.Windows.Forms.TextBox
    Friend WithEvents textboxSourceFolder As System.Windows.Forms.TextBox
    Friend WithEvents lblFromFolder As System.Windows.Forms.Label
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents comboboxFromFileType As System.Windows.Forms.ComboBox
    Friend WithEvents btnMkv As GlassButton
    Friend WithEvents btnSwfAV As GlassButton
    ''' <summary>
    ''' Dim at class level makes this field Private.
    ''' </summary>
    Dim sSrcfolder As String
    Private frmFile As FileConverter
    ''' <summary>
    ''' Starting at "" means reading it before any assignment gives an empty string rather than
    ''' Nothing.
    ''' </summary>
    Public conversionStatusLbl As String = ""
    ''' <summary>
    ''' Field initializers run before the constructor body, so both Process objects exist before
    ''' InitializeComponent and live as long as the form.
    ''' </summary>
    Public pdftohtmlProcess As System.Diagnostics.Process = New System.Diagnostics.Process()
    Public ffmpeg_process As System.Diagnostics.Process = New System.Diagnostics.Process()
    ''' <summary>
    ''' Defaults to False until set.
    ''' </summary>
    Public operationCanceled As Boolean
    ''' <summary>
    ''' Starts as a separate new instance rather than Nothing, so members can be read before a
    ''' button is chosen.
    ''' </summary>
    Public buttonselected As GlassButton = New GlassButton()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
