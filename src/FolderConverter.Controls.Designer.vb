Partial Class FolderConverter
    Inherits System.Windows.Forms.Form

    Friend WithEvents folderConvert As GlassButton
    Friend WithEvents ToDlgButton As GlassButton
    Friend WithEvents folDialogButton As GlassButton
    Friend WithEvents GlassButton1 As GlassButton
    Friend WithEvents InputButton As GlassButton
    Private WithEvents GroupBoxFolder As CodeVendor.Controls.Grouper
    Friend WithEvents btnPdfold As GlassButton
    Friend WithEvents BackgroundWorkerImage As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerPdftoHtml As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerDocumentConversion As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents tooltipFolderConversion As System.Windows.Forms.ToolTip
    Friend WithEvents btnCancel As GlassButton
    Friend WithEvents lblProgressBarStatus As System.Windows.Forms.Label
    Friend WithEvents progressbarConversionStatus As System.Windows.Forms.ProgressBar
    Friend WithEvents flowpanelFldrConversions As System.Windows.Forms.FlowLayoutPanel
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
    Friend WithEvents btnSxc As GlassButton
    Friend WithEvents btnOdp As GlassButton
    Friend WithEvents btnPpt As GlassButton
    Friend WithEvents btnPptx As GlassButton
    Friend WithEvents btnSxi As GlassButton
    Friend WithEvents btnSwf As GlassButton
    Friend WithEvents btnSvg As GlassButton
    Friend WithEvents btnOdg As GlassButton
    Friend WithEvents btnJpg As GlassButton
End Class
