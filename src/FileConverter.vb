' Holds the state and controls of a file conversion form, the part of the partial class that the
' designer maintains. It has source and destination path boxes with browse buttons, labels for
' file details, a progress bar with a status label, and a panel plus a set of GlassButton fields
' named after output formats and devices. Two Process fields, four BackgroundWorker fields, a
' settings form and a temporary file path are the state the form shares. The constructor must run
' InitializeComponent before any control field is used.
Imports CodeVendor.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FileConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Process is created along with the form but does nothing until its StartInfo is set and
    ''' Start is called, so both fields are usable without a Nothing check.
    ''' </summary>
    Public pdftohtmlProcess As New Process
    Public ffmpeg_process As New Process
    ''' <summary>
    ''' A single AVSettings instance is created per form, so whatever it holds stays in place
    ''' between the times it is shown, for as long as this form lives.
    ''' </summary>
    Dim frmAVSettings As New AVSettings
    ''' <summary>
    ''' This starts as an empty string rather than Nothing, so Length checks and string comparisons
    ''' on it do not throw before a file is assigned.
    ''' </summary>
    Public tmpHtmlFile As String = ""
    ''' <summary>
    ''' Set by each failure of a document conversion, so that it is not reported as converted.
    ''' </summary>
    Dim conversionFailed As Boolean

    ''' <summary>
    ''' This starts as a new GlassButton with no parent instead of Nothing, so reading its
    ''' properties before any real button is assigned does not raise a NullReferenceException.
    ''' </summary>
    Public buttonselected As New GlassButton
    ''' <summary>
    ''' This stays Nothing until it is assigned, so code must check it before iterating over it.
    ''' </summary>
    Dim avXmlNodelist As System.Xml.XmlNodeList

    ''' <summary>
    ''' InitializeComponent creates and wires every WithEvents control below, and any access to
    ''' those fields before this call returns finds Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure that MyBase.Dispose runs even if releasing the components
        ' throws.
        Try
            ' When disposing is False, the call comes from the finalizer, and managed objects such
            ' as the components container are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tooltipFileConverter As System.Windows.Forms.ToolTip
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring the workers WithEvents lets handlers bind to DoWork, ProgressChanged and
    ''' RunWorkerCompleted through Handles clauses.
    ''' </summary>
    Friend WithEvents BackGroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerDocumentConversion As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerPdftoHtml As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerImage As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblProgressBarStatus As System.Windows.Forms.Label
    Friend WithEvents progressbarConversionStatus As System.Windows.Forms.ProgressBar
    Friend WithEvents tablepanelFileDetails As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents fileName As System.Windows.Forms.Label
    Friend WithEvents lblFileTypeValue As System.Windows.Forms.Label
    Friend WithEvents lblLastModifiedValue As System.Windows.Forms.Label
    Friend WithEvents lblLastModified As System.Windows.Forms.Label
    Friend WithEvents lblFileNameValue As System.Windows.Forms.Label
    Friend WithEvents lblFileLengthValue As System.Windows.Forms.Label
    Friend WithEvents lblFileSize As System.Windows.Forms.Label
    Friend WithEvents lblFileType As System.Windows.Forms.Label
    ''' <summary>
    ''' GlassButton comes from the imported CodeVendor.Controls namespace, not from Windows Forms.
    ''' </summary>
    Friend WithEvents btnCancel As GlassButton
    Friend WithEvents lblConvertedfilepath As System.Windows.Forms.Label
    Friend WithEvents lblBrowsethefileforconversion As System.Windows.Forms.Label
    Friend WithEvents btnOutputBrowse As GlassButton
    Friend WithEvents btnInputBrowse As GlassButton
    Friend WithEvents lblConvertedOutput As System.Windows.Forms.Label
    Friend WithEvents textboxDestinationPath As System.Windows.Forms.TextBox
    Friend WithEvents lblConversionInput As System.Windows.Forms.Label
    Friend WithEvents textboxSourcePath As System.Windows.Forms.TextBox
    Friend WithEvents flowpanelFileConversions As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnPdf As GlassButton
    Friend WithEvents btnHtml As GlassButton
    Friend WithEvents btnDoc As GlassButton
    Friend WithEvents btnDocx As GlassButton
    Friend WithEvents btnTxt As GlassButton
    Friend WithEvents btnRtf As GlassButton
    Friend WithEvents btnOdt As GlassButton
    Friend WithEvents btnSxw As GlassButton
    Friend WithEvents btnOds As GlassButton
    Friend WithEvents btnXls As GlassButton
    Friend WithEvents btnXlsx As GlassButton
    Friend WithEvents btnCsv As GlassButton
    Friend WithEvents btnTsv As GlassButton
    Friend WithEvents btnWma As GlassButton
    Friend WithEvents btnWmv As GlassButton
    Friend WithEvents btnMp4 As GlassButton
    Friend WithEvents btn3gp As GlassButton
    Friend WithEvents btnOgg As GlassButton
    Friend WithEvents btnQuickTime As GlassButton
    Friend WithEvents btnDv As GlassButton
    Friend WithEvents btnAndroid As GlassButton
    Friend WithEvents btnDvd As GlassButton
    Friend WithEvents btnBlackberry As GlassButton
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
    Friend WithEvents btnMkv As GlassButton
    Friend WithEvents btnSwfAV As GlassButton
End Class
