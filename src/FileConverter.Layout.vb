Imports system.IO
Imports System.Resources
Imports System.ComponentModel
Imports cli.ure.xml.sax
Imports cli.uno.util
Imports cli.uno.beans
Imports CodeVendor.Controls

Partial Public Class FileConverter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FileConverter))
        Me.tooltipFileConverter = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblProgressBarStatus = New System.Windows.Forms.Label
        Me.progressbarConversionStatus = New System.Windows.Forms.ProgressBar
        Me.tablepanelFileDetails = New System.Windows.Forms.TableLayoutPanel
        Me.fileName = New System.Windows.Forms.Label
        Me.lblFileTypeValue = New System.Windows.Forms.Label
        Me.lblLastModifiedValue = New System.Windows.Forms.Label
        Me.lblLastModified = New System.Windows.Forms.Label
        Me.lblFileNameValue = New System.Windows.Forms.Label
        Me.lblFileLengthValue = New System.Windows.Forms.Label
        Me.lblFileSize = New System.Windows.Forms.Label
        Me.lblFileType = New System.Windows.Forms.Label
        Me.textboxDestinationPath = New System.Windows.Forms.TextBox
        Me.textboxSourcePath = New System.Windows.Forms.TextBox
        Me.btnCancel = New GlassButton
        Me.btnPdf = New GlassButton
        Me.btnHtml = New GlassButton
        Me.btnDoc = New GlassButton
        Me.btnDocx = New GlassButton
        Me.btnTxt = New GlassButton
        Me.btnRtf = New GlassButton
        Me.btnOdt = New GlassButton
        Me.btnSxw = New GlassButton
        Me.btnOds = New GlassButton
        Me.btnXls = New GlassButton
        Me.btnXlsx = New GlassButton
        Me.btnCsv = New GlassButton
        Me.btnTsv = New GlassButton
        Me.btnSxc = New GlassButton
        Me.btnOdp = New GlassButton
        Me.btnPpt = New GlassButton
        Me.btnPptx = New GlassButton
        Me.btnSxi = New GlassButton
        Me.btnSwf = New GlassButton
        Me.btnSvg = New GlassButton
        Me.btnOdg = New GlassButton
        Me.btnJpg = New GlassButton
        Me.btnPng = New GlassButton
        Me.btnBmp = New GlassButton
        Me.btnExr = New GlassButton
        Me.btnh = New GlassButton
        Me.btnRaw = New GlassButton
        Me.btnPbm = New GlassButton
        Me.btnTiff = New GlassButton
        Me.btnPcx = New GlassButton
        Me.btnPsd = New GlassButton
        Me.btnTga = New GlassButton
        Me.btnDds = New GlassButton
        Me.btnHdr = New GlassButton
        Me.btnJp2 = New GlassButton
        Me.btnPgm = New GlassButton
        Me.btnPnm = New GlassButton
        Me.btnSgi = New GlassButton
        Me.btnBw = New GlassButton
        Me.btnRgb = New GlassButton
        Me.btnRgba = New GlassButton
        Me.btnVtf = New GlassButton
        Me.btnAvi = New GlassButton
        Me.btnMp3 = New GlassButton
        Me.btnMpg = New GlassButton
        Me.btnFlv = New GlassButton
        Me.btnWma = New GlassButton
        Me.btnWmv = New GlassButton
        Me.btnMp4 = New GlassButton
        Me.btn3gp = New GlassButton
        Me.btnOgg = New GlassButton
        Me.btnQuickTime = New GlassButton
        Me.btnDv = New GlassButton
        Me.btnAndroid = New GlassButton
        Me.btnDvd = New GlassButton
        Me.btnBlackberry = New GlassButton
        Me.btnipod = New GlassButton
        Me.btnVcd = New GlassButton
        Me.btnLg = New GlassButton
        Me.btnPalm = New GlassButton
        Me.btnPsp = New GlassButton
        Me.btnPs3 = New GlassButton
        Me.btnZen = New GlassButton
        Me.btnRockbox = New GlassButton
        Me.btnBravia = New GlassButton
        Me.btnMobile = New GlassButton
        Me.btnNokia = New GlassButton
        Me.btnAac = New GlassButton
        Me.btnMp2 = New GlassButton
        Me.btnWav = New GlassButton
        Me.btnFlac = New GlassButton
        Me.btnVob = New GlassButton
        Me.btnRm = New GlassButton
        Me.btnMkv = New GlassButton
        Me.btnOutputBrowse = New GlassButton
        Me.btnInputBrowse = New GlassButton
        Me.btnSwfAV = New GlassButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBoxfile = New CodeVendor.Controls.Grouper
        Me.flowpanelFileConversions = New System.Windows.Forms.FlowLayoutPanel
        Me.lblConvertedfilepath = New System.Windows.Forms.Label
        Me.lblBrowsethefileforconversion = New System.Windows.Forms.Label
        Me.lblConvertedOutput = New System.Windows.Forms.Label
        Me.lblConversionInput = New System.Windows.Forms.Label
        Me.BackGroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.BackgroundWorkerDocumentConversion = New System.ComponentModel.BackgroundWorker
        Me.BackgroundWorkerPdftoHtml = New System.ComponentModel.BackgroundWorker
        Me.BackgroundWorkerImage = New System.ComponentModel.BackgroundWorker
        Me.tablepanelFileDetails.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBoxfile.SuspendLayout()
        Me.flowpanelFileConversions.SuspendLayout()
        Me.SuspendLayout()
        '
        'tooltipFileConverter
        '
        Me.tooltipFileConverter.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tooltipFileConverter.ForeColor = System.Drawing.Color.White
        '
        'lblProgressBarStatus
        '
        resources.ApplyResources(Me.lblProgressBarStatus, "lblProgressBarStatus")
        Me.lblProgressBarStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblProgressBarStatus.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblProgressBarStatus.Name = "lblProgressBarStatus"
        Me.tooltipFileConverter.SetToolTip(Me.lblProgressBarStatus, resources.GetString("lblProgressBarStatus.ToolTip"))
        '
        'progressbarConversionStatus
        '
        Me.progressbarConversionStatus.AccessibleRole = System.Windows.Forms.AccessibleRole.ProgressBar
        Me.progressbarConversionStatus.BackColor = System.Drawing.Color.White
        Me.progressbarConversionStatus.ForeColor = System.Drawing.SystemColors.ActiveCaption
        resources.ApplyResources(Me.progressbarConversionStatus, "progressbarConversionStatus")
        Me.progressbarConversionStatus.Name = "progressbarConversionStatus"
        Me.progressbarConversionStatus.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.tooltipFileConverter.SetToolTip(Me.progressbarConversionStatus, resources.GetString("progressbarConversionStatus.ToolTip"))
        Me.progressbarConversionStatus.UseWaitCursor = True
        '
        'tablepanelFileDetails
        '
        resources.ApplyResources(Me.tablepanelFileDetails, "tablepanelFileDetails")
        Me.tablepanelFileDetails.BackColor = System.Drawing.Color.Transparent
        Me.tablepanelFileDetails.Controls.Add(Me.fileName, 0, 0)
        Me.tablepanelFileDetails.Controls.Add(Me.lblFileTypeValue, 1, 1)
        Me.tablepanelFileDetails.Controls.Add(Me.lblLastModifiedValue, 3, 1)
        Me.tablepanelFileDetails.Controls.Add(Me.lblLastModified, 3, 0)
        Me.tablepanelFileDetails.Controls.Add(Me.lblFileNameValue, 0, 1)
        Me.tablepanelFileDetails.Controls.Add(Me.lblFileLengthValue, 2, 1)
        Me.tablepanelFileDetails.Controls.Add(Me.lblFileSize, 1, 0)
        Me.tablepanelFileDetails.Controls.Add(Me.lblFileType, 2, 0)
        Me.tablepanelFileDetails.ForeColor = System.Drawing.Color.MediumBlue
        Me.tablepanelFileDetails.MaximumSize = New System.Drawing.Size(350, 150)
        Me.tablepanelFileDetails.MinimumSize = New System.Drawing.Size(160, 75)
        Me.tablepanelFileDetails.Name = "tablepanelFileDetails"
        Me.tooltipFileConverter.SetToolTip(Me.tablepanelFileDetails, resources.GetString("tablepanelFileDetails.ToolTip"))
        '
        'fileName
        '
        resources.ApplyResources(Me.fileName, "fileName")
        Me.fileName.ForeColor = System.Drawing.Color.Black
        Me.fileName.Name = "fileName"
        '
        'lblFileTypeValue
        '
        resources.ApplyResources(Me.lblFileTypeValue, "lblFileTypeValue")
        Me.lblFileTypeValue.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblFileTypeValue.Name = "lblFileTypeValue"
        '
        'lblLastModifiedValue
        '
        resources.ApplyResources(Me.lblLastModifiedValue, "lblLastModifiedValue")
        Me.lblLastModifiedValue.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblLastModifiedValue.Name = "lblLastModifiedValue"
        '
        'lblLastModified
        '
        resources.ApplyResources(Me.lblLastModified, "lblLastModified")
        Me.lblLastModified.ForeColor = System.Drawing.Color.Black
        Me.lblLastModified.Name = "lblLastModified"
        '
        'lblFileNameValue
        '
        resources.ApplyResources(Me.lblFileNameValue, "lblFileNameValue")
        Me.lblFileNameValue.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblFileNameValue.Name = "lblFileNameValue"
        '
        'lblFileLengthValue
        '
        resources.ApplyResources(Me.lblFileLengthValue, "lblFileLengthValue")
        Me.lblFileLengthValue.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblFileLengthValue.Name = "lblFileLengthValue"
        '
        'lblFileSize
        '
        resources.ApplyResources(Me.lblFileSize, "lblFileSize")
        Me.lblFileSize.ForeColor = System.Drawing.Color.Black
        Me.lblFileSize.Name = "lblFileSize"
        '
        'lblFileType
        '
        resources.ApplyResources(Me.lblFileType, "lblFileType")
        Me.lblFileType.ForeColor = System.Drawing.Color.Black
        Me.lblFileType.Name = "lblFileType"
        '
        'textboxDestinationPath
        '
        Me.textboxDestinationPath.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.textboxDestinationPath, "textboxDestinationPath")
        Me.textboxDestinationPath.ForeColor = System.Drawing.Color.Black
        Me.textboxDestinationPath.Name = "textboxDestinationPath"
        Me.tooltipFileConverter.SetToolTip(Me.textboxDestinationPath, resources.GetString("textboxDestinationPath.ToolTip"))
        '
        'textboxSourcePath
        '
        Me.textboxSourcePath.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.textboxSourcePath, "textboxSourcePath")
        Me.textboxSourcePath.ForeColor = System.Drawing.Color.Black
        Me.textboxSourcePath.Name = "textboxSourcePath"
        Me.tooltipFileConverter.SetToolTip(Me.textboxSourcePath, resources.GetString("textboxSourcePath.ToolTip"))
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.GlowColor = System.Drawing.Color.White
        Me.btnCancel.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.OuterBorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancel.ShineColor = System.Drawing.Color.Transparent
        Me.tooltipFileConverter.SetToolTip(Me.btnCancel, resources.GetString("btnCancel.ToolTip"))
        '
        'btnPdf
        '
        Me.btnPdf.BackColor = System.Drawing.Color.LightSlateGray
        resources.ApplyResources(Me.btnPdf, "btnPdf")
        Me.btnPdf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPdf.ForeColor = System.Drawing.Color.Black
        Me.btnPdf.GlowColor = System.Drawing.Color.Crimson
        Me.btnPdf.Image = My.Resources.Resources.pdf
        Me.btnPdf.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPdf.Name = "btnPdf"
        Me.btnPdf.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPdf, resources.GetString("btnPdf.ToolTip"))
        '
        'btnHtml
        '
        Me.btnHtml.BackColor = System.Drawing.Color.LightSlateGray
        resources.ApplyResources(Me.btnHtml, "btnHtml")
        Me.btnHtml.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHtml.ForeColor = System.Drawing.Color.Black
        Me.btnHtml.GlowColor = System.Drawing.Color.Crimson
        Me.btnHtml.Image = My.Resources.Resources.html2
        Me.btnHtml.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnHtml.Name = "btnHtml"
        Me.btnHtml.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnHtml, resources.GetString("btnHtml.ToolTip"))
        '
        'btnDoc
        '
        Me.btnDoc.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnDoc, "btnDoc")
        Me.btnDoc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDoc.ForeColor = System.Drawing.Color.Black
        Me.btnDoc.GlowColor = System.Drawing.Color.Crimson
        Me.btnDoc.Image = My.Resources.Resources.doc
        Me.btnDoc.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnDoc.Name = "btnDoc"
        Me.btnDoc.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnDoc, resources.GetString("btnDoc.ToolTip"))
        '
        'btnDocx
        '
        Me.btnDocx.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnDocx, "btnDocx")
        Me.btnDocx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDocx.ForeColor = System.Drawing.Color.Black
        Me.btnDocx.GlowColor = System.Drawing.Color.Crimson
        Me.btnDocx.Image = My.Resources.Resources.docx
        Me.btnDocx.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnDocx.Name = "btnDocx"
        Me.btnDocx.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnDocx, resources.GetString("btnDocx.ToolTip"))
        '
        'btnTxt
        '
        Me.btnTxt.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnTxt, "btnTxt")
        Me.btnTxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTxt.ForeColor = System.Drawing.Color.Black
        Me.btnTxt.GlowColor = System.Drawing.Color.Crimson
        Me.btnTxt.Image = My.Resources.Resources.txt
        Me.btnTxt.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnTxt.Name = "btnTxt"
        Me.btnTxt.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnTxt, resources.GetString("btnTxt.ToolTip"))
        '
        'btnRtf
        '
        Me.btnRtf.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnRtf, "btnRtf")
        Me.btnRtf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRtf.ForeColor = System.Drawing.Color.Black
        Me.btnRtf.GlowColor = System.Drawing.Color.Crimson
        Me.btnRtf.Image = My.Resources.Resources.rtf
        Me.btnRtf.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnRtf.Name = "btnRtf"
        Me.btnRtf.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnRtf, resources.GetString("btnRtf.ToolTip"))
        '
        'btnOdt
        '
        Me.btnOdt.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnOdt, "btnOdt")
        Me.btnOdt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOdt.ForeColor = System.Drawing.Color.Black
        Me.btnOdt.GlowColor = System.Drawing.Color.Crimson
        Me.btnOdt.Image = My.Resources.Resources.odt
        Me.btnOdt.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnOdt.Name = "btnOdt"
        Me.btnOdt.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnOdt, resources.GetString("btnOdt.ToolTip"))
        '
        'btnSxw
        '
        Me.btnSxw.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnSxw, "btnSxw")
        Me.btnSxw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSxw.ForeColor = System.Drawing.Color.Black
        Me.btnSxw.GlowColor = System.Drawing.Color.Crimson
        Me.btnSxw.Image = My.Resources.Resources.sxw
        Me.btnSxw.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnSxw.Name = "btnSxw"
        Me.btnSxw.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnSxw, resources.GetString("btnSxw.ToolTip"))
        '
        'btnOds
        '
        Me.btnOds.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnOds, "btnOds")
        Me.btnOds.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOds.ForeColor = System.Drawing.Color.Black
        Me.btnOds.GlowColor = System.Drawing.Color.Crimson
        Me.btnOds.Image = My.Resources.Resources.ods
        Me.btnOds.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnOds.Name = "btnOds"
        Me.btnOds.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnOds, resources.GetString("btnOds.ToolTip"))
        '
        'btnXls
        '
        Me.btnXls.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnXls, "btnXls")
        Me.btnXls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnXls.ForeColor = System.Drawing.Color.Black
        Me.btnXls.GlowColor = System.Drawing.Color.Crimson
        Me.btnXls.Image = My.Resources.Resources.xls
        Me.btnXls.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnXls.Name = "btnXls"
        Me.btnXls.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnXls, resources.GetString("btnXls.ToolTip"))
        '
        'btnXlsx
        '
        Me.btnXlsx.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnXlsx, "btnXlsx")
        Me.btnXlsx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnXlsx.ForeColor = System.Drawing.Color.Black
        Me.btnXlsx.GlowColor = System.Drawing.Color.Crimson
        Me.btnXlsx.Image = My.Resources.Resources.xlsx
        Me.btnXlsx.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnXlsx.Name = "btnXlsx"
        Me.btnXlsx.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnXlsx, resources.GetString("btnXlsx.ToolTip"))
        '
        'btnCsv
        '
        Me.btnCsv.AutoEllipsis = True
        Me.btnCsv.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnCsv, "btnCsv")
        Me.btnCsv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCsv.ForeColor = System.Drawing.Color.Black
        Me.btnCsv.GlowColor = System.Drawing.Color.Crimson
        Me.btnCsv.Image = My.Resources.Resources.csv
        Me.btnCsv.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnCsv.Name = "btnCsv"
        Me.btnCsv.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnCsv, resources.GetString("btnCsv.ToolTip"))
        '
        'btnTsv
        '
        Me.btnTsv.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnTsv, "btnTsv")
        Me.btnTsv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTsv.ForeColor = System.Drawing.Color.Black
        Me.btnTsv.GlowColor = System.Drawing.Color.Crimson
        Me.btnTsv.Image = My.Resources.Resources.tsv
        Me.btnTsv.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnTsv.Name = "btnTsv"
        Me.btnTsv.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnTsv, resources.GetString("btnTsv.ToolTip"))
        '
        'btnSxc
        '
        Me.btnSxc.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnSxc, "btnSxc")
        Me.btnSxc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSxc.ForeColor = System.Drawing.Color.Black
        Me.btnSxc.GlowColor = System.Drawing.Color.Crimson
        Me.btnSxc.Image = My.Resources.Resources.sxc
        Me.btnSxc.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnSxc.Name = "btnSxc"
        Me.btnSxc.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnSxc, resources.GetString("btnSxc.ToolTip"))
        '
        'btnOdp
        '
        Me.btnOdp.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnOdp, "btnOdp")
        Me.btnOdp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOdp.ForeColor = System.Drawing.Color.Black
        Me.btnOdp.GlowColor = System.Drawing.Color.Crimson
        Me.btnOdp.Image = My.Resources.Resources.odp
        Me.btnOdp.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnOdp.Name = "btnOdp"
        Me.btnOdp.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnOdp, resources.GetString("btnOdp.ToolTip"))
        '
        'btnPpt
        '
        Me.btnPpt.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPpt, "btnPpt")
        Me.btnPpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPpt.ForeColor = System.Drawing.Color.Black
        Me.btnPpt.GlowColor = System.Drawing.Color.Crimson
        Me.btnPpt.Image = My.Resources.Resources.ppt
        Me.btnPpt.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPpt.Name = "btnPpt"
        Me.btnPpt.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPpt, resources.GetString("btnPpt.ToolTip"))
        '
        'btnPptx
        '
        Me.btnPptx.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPptx, "btnPptx")
        Me.btnPptx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPptx.ForeColor = System.Drawing.Color.Black
        Me.btnPptx.GlowColor = System.Drawing.Color.Crimson
        Me.btnPptx.Image = My.Resources.Resources.pptx
        Me.btnPptx.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPptx.Name = "btnPptx"
        Me.btnPptx.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPptx, resources.GetString("btnPptx.ToolTip"))
        '
        'btnSxi
        '
        Me.btnSxi.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnSxi, "btnSxi")
        Me.btnSxi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSxi.ForeColor = System.Drawing.Color.Black
        Me.btnSxi.GlowColor = System.Drawing.Color.Crimson
        Me.btnSxi.Image = My.Resources.Resources.sxi
        Me.btnSxi.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnSxi.Name = "btnSxi"
        Me.btnSxi.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnSxi, resources.GetString("btnSxi.ToolTip"))
        '
        'btnSwf
        '
        Me.btnSwf.AutoEllipsis = True
        Me.btnSwf.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnSwf, "btnSwf")
        Me.btnSwf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSwf.ForeColor = System.Drawing.Color.Black
        Me.btnSwf.GlowColor = System.Drawing.Color.Crimson
        Me.btnSwf.Image = My.Resources.Resources.swf
        Me.btnSwf.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnSwf.Name = "btnSwf"
        Me.btnSwf.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnSwf, resources.GetString("btnSwf.ToolTip"))
        '
        'btnSvg
        '
        Me.btnSvg.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnSvg, "btnSvg")
        Me.btnSvg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSvg.ForeColor = System.Drawing.Color.Black
        Me.btnSvg.GlowColor = System.Drawing.Color.Crimson
        Me.btnSvg.Image = My.Resources.Resources.svg
        Me.btnSvg.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnSvg.Name = "btnSvg"
        Me.btnSvg.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnSvg, resources.GetString("btnSvg.ToolTip"))
        '
        'btnOdg
        '
        Me.btnOdg.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnOdg, "btnOdg")
        Me.btnOdg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOdg.ForeColor = System.Drawing.Color.Black
        Me.btnOdg.GlowColor = System.Drawing.Color.Crimson
        Me.btnOdg.Image = My.Resources.Resources.odg
        Me.btnOdg.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnOdg.Name = "btnOdg"
        Me.btnOdg.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnOdg, resources.GetString("btnOdg.ToolTip"))
        '
        'btnJpg
        '
        Me.btnJpg.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnJpg, "btnJpg")
        Me.btnJpg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJpg.ForeColor = System.Drawing.Color.Black
        Me.btnJpg.GlowColor = System.Drawing.Color.Crimson
        Me.btnJpg.Image = My.Resources.Resources.jpg
        Me.btnJpg.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnJpg.Name = "btnJpg"
        Me.btnJpg.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnJpg, resources.GetString("btnJpg.ToolTip"))
        '
        'btnPng
        '
        Me.btnPng.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPng, "btnPng")
        Me.btnPng.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPng.ForeColor = System.Drawing.Color.Black
        Me.btnPng.GlowColor = System.Drawing.Color.Crimson
        Me.btnPng.Image = My.Resources.Resources.png
        Me.btnPng.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPng.Name = "btnPng"
        Me.btnPng.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPng, resources.GetString("btnPng.ToolTip"))
        '
        'btnBmp
        '
        Me.btnBmp.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnBmp, "btnBmp")
        Me.btnBmp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBmp.ForeColor = System.Drawing.Color.Black
        Me.btnBmp.GlowColor = System.Drawing.Color.Crimson
        Me.btnBmp.Image = My.Resources.Resources.bmp1
        Me.btnBmp.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnBmp.Name = "btnBmp"
        Me.btnBmp.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnBmp, resources.GetString("btnBmp.ToolTip"))
        '
        'btnExr
        '
        Me.btnExr.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnExr, "btnExr")
        Me.btnExr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExr.ForeColor = System.Drawing.Color.Black
        Me.btnExr.GlowColor = System.Drawing.Color.Crimson
        Me.btnExr.Image = My.Resources.Resources.exr
        Me.btnExr.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnExr.Name = "btnExr"
        Me.btnExr.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnExr, resources.GetString("btnExr.ToolTip"))
        '
        'btnh
        '
        Me.btnh.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnh, "btnh")
        Me.btnh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnh.ForeColor = System.Drawing.Color.Black
        Me.btnh.GlowColor = System.Drawing.Color.Crimson
        Me.btnh.Image = My.Resources.Resources.doth
        Me.btnh.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnh.Name = "btnh"
        Me.btnh.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnh, resources.GetString("btnh.ToolTip"))
        '
        'btnRaw
        '
        Me.btnRaw.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnRaw, "btnRaw")
        Me.btnRaw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRaw.ForeColor = System.Drawing.Color.Black
        Me.btnRaw.GlowColor = System.Drawing.Color.Crimson
        Me.btnRaw.Image = My.Resources.Resources.raw
        Me.btnRaw.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnRaw.Name = "btnRaw"
        Me.btnRaw.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnRaw, resources.GetString("btnRaw.ToolTip"))
        '
        'btnPbm
        '
        Me.btnPbm.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPbm, "btnPbm")
        Me.btnPbm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPbm.ForeColor = System.Drawing.Color.Black
        Me.btnPbm.GlowColor = System.Drawing.Color.Crimson
        Me.btnPbm.Image = My.Resources.Resources.pbm
        Me.btnPbm.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPbm.Name = "btnPbm"
        Me.btnPbm.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPbm, resources.GetString("btnPbm.ToolTip"))
        '
        'btnTiff
        '
        Me.btnTiff.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnTiff, "btnTiff")
        Me.btnTiff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTiff.ForeColor = System.Drawing.Color.Black
        Me.btnTiff.GlowColor = System.Drawing.Color.Crimson
        Me.btnTiff.Image = My.Resources.Resources.tiff
        Me.btnTiff.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnTiff.Name = "btnTiff"
        Me.btnTiff.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnTiff, resources.GetString("btnTiff.ToolTip"))
        '
        'btnPcx
        '
        Me.btnPcx.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPcx, "btnPcx")
        Me.btnPcx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPcx.ForeColor = System.Drawing.Color.Black
        Me.btnPcx.GlowColor = System.Drawing.Color.Crimson
        Me.btnPcx.Image = My.Resources.Resources.pcx
        Me.btnPcx.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPcx.Name = "btnPcx"
        Me.btnPcx.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPcx, resources.GetString("btnPcx.ToolTip"))
        '
        'btnPsd
        '
        Me.btnPsd.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPsd, "btnPsd")
        Me.btnPsd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPsd.ForeColor = System.Drawing.Color.Black
        Me.btnPsd.GlowColor = System.Drawing.Color.Crimson
        Me.btnPsd.Image = My.Resources.Resources.psd
        Me.btnPsd.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPsd.Name = "btnPsd"
        Me.btnPsd.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPsd, resources.GetString("btnPsd.ToolTip"))
        '
        'btnTga
        '
        Me.btnTga.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnTga, "btnTga")
        Me.btnTga.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTga.ForeColor = System.Drawing.Color.Black
        Me.btnTga.GlowColor = System.Drawing.Color.Crimson
        Me.btnTga.Image = My.Resources.Resources.tga
        Me.btnTga.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnTga.Name = "btnTga"
        Me.btnTga.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnTga, resources.GetString("btnTga.ToolTip"))
        '
        'btnDds
        '
        Me.btnDds.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnDds, "btnDds")
        Me.btnDds.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDds.ForeColor = System.Drawing.Color.Black
        Me.btnDds.GlowColor = System.Drawing.Color.Crimson
        Me.btnDds.Image = My.Resources.Resources.dds
        Me.btnDds.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnDds.Name = "btnDds"
        Me.btnDds.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnDds, resources.GetString("btnDds.ToolTip"))
        '
        'btnHdr
        '
        Me.btnHdr.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnHdr, "btnHdr")
        Me.btnHdr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHdr.ForeColor = System.Drawing.Color.Black
        Me.btnHdr.GlowColor = System.Drawing.Color.Crimson
        Me.btnHdr.Image = My.Resources.Resources.hdr
        Me.btnHdr.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnHdr.Name = "btnHdr"
        Me.btnHdr.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnHdr, resources.GetString("btnHdr.ToolTip"))
        '
        'btnJp2
        '
        Me.btnJp2.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnJp2, "btnJp2")
        Me.btnJp2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJp2.ForeColor = System.Drawing.Color.Black
        Me.btnJp2.GlowColor = System.Drawing.Color.Crimson
        Me.btnJp2.Image = My.Resources.Resources.jp2
        Me.btnJp2.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnJp2.Name = "btnJp2"
        Me.btnJp2.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnJp2, resources.GetString("btnJp2.ToolTip"))
        '
        'btnPgm
        '
        Me.btnPgm.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPgm, "btnPgm")
        Me.btnPgm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPgm.ForeColor = System.Drawing.Color.Black
        Me.btnPgm.GlowColor = System.Drawing.Color.Crimson
        Me.btnPgm.Image = My.Resources.Resources.pgm
        Me.btnPgm.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPgm.Name = "btnPgm"
        Me.btnPgm.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPgm, resources.GetString("btnPgm.ToolTip"))
        '
        'btnPnm
        '
        Me.btnPnm.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPnm, "btnPnm")
        Me.btnPnm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPnm.ForeColor = System.Drawing.Color.Black
        Me.btnPnm.GlowColor = System.Drawing.Color.Crimson
        Me.btnPnm.Image = My.Resources.Resources.pnm
        Me.btnPnm.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPnm.Name = "btnPnm"
        Me.btnPnm.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPnm, resources.GetString("btnPnm.ToolTip"))
        '
        'btnSgi
        '
        Me.btnSgi.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnSgi, "btnSgi")
        Me.btnSgi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSgi.ForeColor = System.Drawing.Color.Black
        Me.btnSgi.GlowColor = System.Drawing.Color.Crimson
        Me.btnSgi.Image = My.Resources.Resources.sgi
        Me.btnSgi.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnSgi.Name = "btnSgi"
        Me.btnSgi.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnSgi, resources.GetString("btnSgi.ToolTip"))
        '
        'btnBw
        '
        Me.btnBw.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnBw, "btnBw")
        Me.btnBw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBw.ForeColor = System.Drawing.Color.Black
        Me.btnBw.GlowColor = System.Drawing.Color.Crimson
        Me.btnBw.Image = My.Resources.Resources.bw
        Me.btnBw.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnBw.Name = "btnBw"
        Me.btnBw.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnBw, resources.GetString("btnBw.ToolTip"))
        '
        'btnRgb
        '
        Me.btnRgb.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnRgb, "btnRgb")
        Me.btnRgb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRgb.ForeColor = System.Drawing.Color.Black
        Me.btnRgb.GlowColor = System.Drawing.Color.Crimson
        Me.btnRgb.Image = My.Resources.Resources.rgb
        Me.btnRgb.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnRgb.Name = "btnRgb"
        Me.btnRgb.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnRgb, resources.GetString("btnRgb.ToolTip"))
        '
        'btnRgba
        '
        Me.btnRgba.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnRgba, "btnRgba")
        Me.btnRgba.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRgba.ForeColor = System.Drawing.Color.Black
        Me.btnRgba.GlowColor = System.Drawing.Color.Crimson
        Me.btnRgba.Image = My.Resources.Resources.rgba
        Me.btnRgba.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnRgba.Name = "btnRgba"
        Me.btnRgba.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnRgba, resources.GetString("btnRgba.ToolTip"))
        '
        'btnVtf
        '
        Me.btnVtf.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnVtf, "btnVtf")
        Me.btnVtf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVtf.ForeColor = System.Drawing.Color.Black
        Me.btnVtf.GlowColor = System.Drawing.Color.Crimson
        Me.btnVtf.Image = My.Resources.Resources.vtf
        Me.btnVtf.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnVtf.Name = "btnVtf"
        Me.btnVtf.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnVtf, resources.GetString("btnVtf.ToolTip"))
        '
        'btnAvi
        '
        Me.btnAvi.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnAvi, "btnAvi")
        Me.btnAvi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAvi.ForeColor = System.Drawing.Color.Black
        Me.btnAvi.GlowColor = System.Drawing.Color.Crimson
        Me.btnAvi.Image = My.Resources.Resources.avi
        Me.btnAvi.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnAvi.Name = "btnAvi"
        Me.btnAvi.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnAvi, resources.GetString("btnAvi.ToolTip"))
        '
        'btnMp3
        '
        Me.btnMp3.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnMp3, "btnMp3")
        Me.btnMp3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMp3.ForeColor = System.Drawing.Color.Black
        Me.btnMp3.GlowColor = System.Drawing.Color.Crimson
        Me.btnMp3.Image = My.Resources.Resources.mp3
        Me.btnMp3.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnMp3.Name = "btnMp3"
        Me.btnMp3.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnMp3, resources.GetString("btnMp3.ToolTip"))
        '
        'btnMpg
        '
        Me.btnMpg.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnMpg, "btnMpg")
        Me.btnMpg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMpg.ForeColor = System.Drawing.Color.Black
        Me.btnMpg.GlowColor = System.Drawing.Color.Crimson
        Me.btnMpg.Image = My.Resources.Resources.mpeg
        Me.btnMpg.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnMpg.Name = "btnMpg"
        Me.btnMpg.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnMpg, resources.GetString("btnMpg.ToolTip"))
        '
        'btnFlv
        '
        Me.btnFlv.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnFlv, "btnFlv")
        Me.btnFlv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFlv.ForeColor = System.Drawing.Color.Black
        Me.btnFlv.GlowColor = System.Drawing.Color.Crimson
        Me.btnFlv.Image = My.Resources.Resources.flv
        Me.btnFlv.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnFlv.Name = "btnFlv"
        Me.btnFlv.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnFlv, resources.GetString("btnFlv.ToolTip"))
        '
        'btnWma
        '
        Me.btnWma.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnWma, "btnWma")
        Me.btnWma.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWma.ForeColor = System.Drawing.Color.Black
        Me.btnWma.GlowColor = System.Drawing.Color.Crimson
        Me.btnWma.Image = My.Resources.Resources.wma
        Me.btnWma.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnWma.Name = "btnWma"
        Me.btnWma.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnWma, resources.GetString("btnWma.ToolTip"))
        '
        'btnWmv
        '
        Me.btnWmv.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnWmv, "btnWmv")
        Me.btnWmv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWmv.ForeColor = System.Drawing.Color.Black
        Me.btnWmv.GlowColor = System.Drawing.Color.Crimson
        Me.btnWmv.Image = My.Resources.Resources.wmv
        Me.btnWmv.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnWmv.Name = "btnWmv"
        Me.btnWmv.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnWmv, resources.GetString("btnWmv.ToolTip"))
        '
        'btnMp4
        '
        Me.btnMp4.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnMp4, "btnMp4")
        Me.btnMp4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMp4.ForeColor = System.Drawing.Color.Black
        Me.btnMp4.GlowColor = System.Drawing.Color.Crimson
        Me.btnMp4.Image = My.Resources.Resources.mp4
        Me.btnMp4.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnMp4.Name = "btnMp4"
        Me.btnMp4.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnMp4, resources.GetString("btnMp4.ToolTip"))
        '
        'btn3gp
        '
        Me.btn3gp.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btn3gp, "btn3gp")
        Me.btn3gp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn3gp.ForeColor = System.Drawing.Color.Black
        Me.btn3gp.GlowColor = System.Drawing.Color.Crimson
        Me.btn3gp.Image = My.Resources.Resources.threegp
        Me.btn3gp.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btn3gp.Name = "btn3gp"
        Me.btn3gp.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btn3gp, resources.GetString("btn3gp.ToolTip"))
        '
        'btnOgg
        '
        Me.btnOgg.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnOgg, "btnOgg")
        Me.btnOgg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOgg.ForeColor = System.Drawing.Color.Black
        Me.btnOgg.GlowColor = System.Drawing.Color.Crimson
        Me.btnOgg.Image = My.Resources.Resources.Ogg
        Me.btnOgg.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnOgg.Name = "btnOgg"
        Me.btnOgg.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnOgg, resources.GetString("btnOgg.ToolTip"))
        '
        'btnQuickTime
        '
        Me.btnQuickTime.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnQuickTime, "btnQuickTime")
        Me.btnQuickTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQuickTime.ForeColor = System.Drawing.Color.Black
        Me.btnQuickTime.GlowColor = System.Drawing.Color.Crimson
        Me.btnQuickTime.Image = My.Resources.Resources.quicktimemov
        Me.btnQuickTime.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnQuickTime.Name = "btnQuickTime"
        Me.btnQuickTime.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnQuickTime, resources.GetString("btnQuickTime.ToolTip"))
        '
        'btnDv
        '
        Me.btnDv.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnDv, "btnDv")
        Me.btnDv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDv.ForeColor = System.Drawing.Color.Black
        Me.btnDv.GlowColor = System.Drawing.Color.Crimson
        Me.btnDv.Image = My.Resources.Resources.dv
        Me.btnDv.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnDv.Name = "btnDv"
        Me.btnDv.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnDv, resources.GetString("btnDv.ToolTip"))
        '
        'btnAndroid
        '
        Me.btnAndroid.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnAndroid, "btnAndroid")
        Me.btnAndroid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAndroid.ForeColor = System.Drawing.Color.Black
        Me.btnAndroid.GlowColor = System.Drawing.Color.Crimson
        Me.btnAndroid.Image = My.Resources.Resources.android
        Me.btnAndroid.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnAndroid.Name = "btnAndroid"
        Me.btnAndroid.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnAndroid, resources.GetString("btnAndroid.ToolTip"))
        '
        'btnDvd
        '
        Me.btnDvd.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnDvd, "btnDvd")
        Me.btnDvd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDvd.ForeColor = System.Drawing.Color.Black
        Me.btnDvd.GlowColor = System.Drawing.Color.Crimson
        Me.btnDvd.Image = My.Resources.Resources.dvd
        Me.btnDvd.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnDvd.Name = "btnDvd"
        Me.btnDvd.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnDvd, resources.GetString("btnDvd.ToolTip"))
        '
        'btnBlackberry
        '
        Me.btnBlackberry.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnBlackberry, "btnBlackberry")
        Me.btnBlackberry.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBlackberry.ForeColor = System.Drawing.Color.Black
        Me.btnBlackberry.GlowColor = System.Drawing.Color.Crimson
        Me.btnBlackberry.Image = My.Resources.Resources.Blackberry
        Me.btnBlackberry.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnBlackberry.Name = "btnBlackberry"
        Me.btnBlackberry.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnBlackberry, resources.GetString("btnBlackberry.ToolTip"))
        '
        'btnipod
        '
        Me.btnipod.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnipod, "btnipod")
        Me.btnipod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnipod.ForeColor = System.Drawing.Color.Black
        Me.btnipod.GlowColor = System.Drawing.Color.Crimson
        Me.btnipod.Image = My.Resources.Resources.ipod
        Me.btnipod.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnipod.Name = "btnipod"
        Me.btnipod.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnipod, resources.GetString("btnipod.ToolTip"))
        '
        'btnVcd
        '
        Me.btnVcd.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnVcd, "btnVcd")
        Me.btnVcd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVcd.ForeColor = System.Drawing.Color.Black
        Me.btnVcd.GlowColor = System.Drawing.Color.Crimson
        Me.btnVcd.Image = My.Resources.Resources.vcd
        Me.btnVcd.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnVcd.Name = "btnVcd"
        Me.btnVcd.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnVcd, resources.GetString("btnVcd.ToolTip"))
        '
        'btnLg
        '
        Me.btnLg.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnLg, "btnLg")
        Me.btnLg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLg.ForeColor = System.Drawing.Color.Black
        Me.btnLg.GlowColor = System.Drawing.Color.Crimson
        Me.btnLg.Image = My.Resources.Resources.lg
        Me.btnLg.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnLg.Name = "btnLg"
        Me.btnLg.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnLg, resources.GetString("btnLg.ToolTip"))
        '
        'btnPalm
        '
        Me.btnPalm.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPalm, "btnPalm")
        Me.btnPalm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPalm.ForeColor = System.Drawing.Color.Black
        Me.btnPalm.GlowColor = System.Drawing.Color.Crimson
        Me.btnPalm.Image = My.Resources.Resources.palm
        Me.btnPalm.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPalm.Name = "btnPalm"
        Me.btnPalm.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPalm, resources.GetString("btnPalm.ToolTip"))
        '
        'btnPsp
        '
        Me.btnPsp.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPsp, "btnPsp")
        Me.btnPsp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPsp.ForeColor = System.Drawing.Color.Black
        Me.btnPsp.GlowColor = System.Drawing.Color.Crimson
        Me.btnPsp.Image = My.Resources.Resources.PSP
        Me.btnPsp.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPsp.Name = "btnPsp"
        Me.btnPsp.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPsp, resources.GetString("btnPsp.ToolTip"))
        '
        'btnPs3
        '
        Me.btnPs3.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPs3, "btnPs3")
        Me.btnPs3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPs3.ForeColor = System.Drawing.Color.Black
        Me.btnPs3.GlowColor = System.Drawing.Color.Crimson
        Me.btnPs3.Image = My.Resources.Resources.Ps3
        Me.btnPs3.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPs3.Name = "btnPs3"
        Me.btnPs3.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnPs3, resources.GetString("btnPs3.ToolTip"))
        '
        'btnZen
        '
        Me.btnZen.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnZen, "btnZen")
        Me.btnZen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnZen.ForeColor = System.Drawing.Color.Black
        Me.btnZen.GlowColor = System.Drawing.Color.Crimson
        Me.btnZen.Image = My.Resources.Resources.zen
        Me.btnZen.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnZen.Name = "btnZen"
        Me.btnZen.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnZen, resources.GetString("btnZen.ToolTip"))
        '
        'btnRockbox
        '
        Me.btnRockbox.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnRockbox, "btnRockbox")
        Me.btnRockbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRockbox.ForeColor = System.Drawing.Color.Black
        Me.btnRockbox.GlowColor = System.Drawing.Color.Crimson
        Me.btnRockbox.Image = My.Resources.Resources.rockbox
        Me.btnRockbox.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnRockbox.Name = "btnRockbox"
        Me.btnRockbox.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnRockbox, resources.GetString("btnRockbox.ToolTip"))
        '
        'btnBravia
        '
        Me.btnBravia.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnBravia, "btnBravia")
        Me.btnBravia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBravia.ForeColor = System.Drawing.Color.Black
        Me.btnBravia.GlowColor = System.Drawing.Color.Crimson
        Me.btnBravia.Image = My.Resources.Resources.bravia
        Me.btnBravia.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnBravia.Name = "btnBravia"
        Me.btnBravia.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnBravia, resources.GetString("btnBravia.ToolTip"))
        '
        'btnMobile
        '
        Me.btnMobile.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnMobile, "btnMobile")
        Me.btnMobile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMobile.ForeColor = System.Drawing.Color.Black
        Me.btnMobile.GlowColor = System.Drawing.Color.Crimson
        Me.btnMobile.Image = My.Resources.Resources.mobilephone
        Me.btnMobile.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnMobile.Name = "btnMobile"
        Me.btnMobile.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnMobile, resources.GetString("btnMobile.ToolTip"))
        '
        'btnNokia
        '
        Me.btnNokia.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnNokia, "btnNokia")
        Me.btnNokia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNokia.ForeColor = System.Drawing.Color.Black
        Me.btnNokia.GlowColor = System.Drawing.Color.Crimson
        Me.btnNokia.Image = My.Resources.Resources.Nokia
        Me.btnNokia.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnNokia.Name = "btnNokia"
        Me.btnNokia.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnNokia, resources.GetString("btnNokia.ToolTip"))
        '
        'btnAac
        '
        Me.btnAac.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnAac, "btnAac")
        Me.btnAac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAac.ForeColor = System.Drawing.Color.Black
        Me.btnAac.GlowColor = System.Drawing.Color.Crimson
        Me.btnAac.Image = My.Resources.Resources.aac
        Me.btnAac.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnAac.Name = "btnAac"
        Me.btnAac.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnAac, resources.GetString("btnAac.ToolTip"))
        '
        'btnMp2
        '
        Me.btnMp2.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnMp2, "btnMp2")
        Me.btnMp2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMp2.ForeColor = System.Drawing.Color.Black
        Me.btnMp2.GlowColor = System.Drawing.Color.Crimson
        Me.btnMp2.Image = My.Resources.Resources.mp2
        Me.btnMp2.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnMp2.Name = "btnMp2"
        Me.btnMp2.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnMp2, resources.GetString("btnMp2.ToolTip"))
        '
        'btnWav
        '
        Me.btnWav.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnWav, "btnWav")
        Me.btnWav.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWav.ForeColor = System.Drawing.Color.Black
        Me.btnWav.GlowColor = System.Drawing.Color.Crimson
        Me.btnWav.Image = My.Resources.Resources.wav
        Me.btnWav.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnWav.Name = "btnWav"
        Me.btnWav.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnWav, resources.GetString("btnWav.ToolTip"))
        '
        'btnFlac
        '
        Me.btnFlac.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnFlac, "btnFlac")
        Me.btnFlac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFlac.ForeColor = System.Drawing.Color.Black
        Me.btnFlac.GlowColor = System.Drawing.Color.Crimson
        Me.btnFlac.Image = My.Resources.Resources.flac2
        Me.btnFlac.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnFlac.Name = "btnFlac"
        Me.btnFlac.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnFlac, resources.GetString("btnFlac.ToolTip"))
        '
        'btnVob
        '
        Me.btnVob.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnVob, "btnVob")
        Me.btnVob.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVob.ForeColor = System.Drawing.Color.Black
        Me.btnVob.GlowColor = System.Drawing.Color.Crimson
        Me.btnVob.Image = My.Resources.Resources.vob
        Me.btnVob.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnVob.Name = "btnVob"
        Me.btnVob.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnVob, resources.GetString("btnVob.ToolTip"))
        '
        'btnRm
        '
        Me.btnRm.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnRm, "btnRm")
        Me.btnRm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRm.ForeColor = System.Drawing.Color.Black
        Me.btnRm.GlowColor = System.Drawing.Color.Crimson
        Me.btnRm.Image = My.Resources.Resources.rm1
        Me.btnRm.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnRm.Name = "btnRm"
        Me.btnRm.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnRm, resources.GetString("btnRm.ToolTip"))
        '
        'btnMkv
        '
        Me.btnMkv.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnMkv, "btnMkv")
        Me.btnMkv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMkv.ForeColor = System.Drawing.Color.Black
        Me.btnMkv.GlowColor = System.Drawing.Color.Crimson
        Me.btnMkv.Image = My.Resources.Resources.mkv11
        Me.btnMkv.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnMkv.Name = "btnMkv"
        Me.btnMkv.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnMkv, resources.GetString("btnMkv.ToolTip"))
        '
        'btnOutputBrowse
        '
        Me.btnOutputBrowse.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnOutputBrowse.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnOutputBrowse, "btnOutputBrowse")
        Me.btnOutputBrowse.ForeColor = System.Drawing.Color.Black
        Me.btnOutputBrowse.GlowColor = System.Drawing.Color.White
        Me.btnOutputBrowse.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnOutputBrowse.Name = "btnOutputBrowse"
        Me.btnOutputBrowse.OuterBorderColor = System.Drawing.Color.DodgerBlue
        Me.btnOutputBrowse.ShineColor = System.Drawing.Color.Transparent
        Me.tooltipFileConverter.SetToolTip(Me.btnOutputBrowse, resources.GetString("btnOutputBrowse.ToolTip"))
        '
        'btnInputBrowse
        '
        Me.btnInputBrowse.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnInputBrowse.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnInputBrowse, "btnInputBrowse")
        Me.btnInputBrowse.ForeColor = System.Drawing.Color.Black
        Me.btnInputBrowse.GlowColor = System.Drawing.Color.White
        Me.btnInputBrowse.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnInputBrowse.Name = "btnInputBrowse"
        Me.btnInputBrowse.OuterBorderColor = System.Drawing.Color.DodgerBlue
        Me.btnInputBrowse.ShineColor = System.Drawing.Color.Transparent
        Me.tooltipFileConverter.SetToolTip(Me.btnInputBrowse, resources.GetString("btnInputBrowse.ToolTip"))
        '
        'btnSwfAV
        '
        Me.btnSwfAV.AutoEllipsis = True
        Me.btnSwfAV.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnSwfAV, "btnSwfAV")
        Me.btnSwfAV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSwfAV.ForeColor = System.Drawing.Color.Black
        Me.btnSwfAV.GlowColor = System.Drawing.Color.Crimson
        Me.btnSwfAV.Image = My.Resources.Resources.swf
        Me.btnSwfAV.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnSwfAV.Name = "btnSwfAV"
        Me.btnSwfAV.OuterBorderColor = System.Drawing.Color.SlateGray
        Me.tooltipFileConverter.SetToolTip(Me.btnSwfAV, resources.GetString("btnSwfAV.ToolTip"))
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 1, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'GroupBoxfile
        '
        Me.GroupBoxfile.BackgroundColor = System.Drawing.Color.Transparent
        Me.GroupBoxfile.BackgroundGradientColor = System.Drawing.Color.White
        Me.GroupBoxfile.BackgroundGradientMode = CodeVendor.Controls.Grouper.GroupBoxGradientMode.None
        Me.GroupBoxfile.BorderColor = System.Drawing.Color.Gray
        Me.GroupBoxfile.BorderThickness = 1.0!
        Me.GroupBoxfile.Controls.Add(Me.lblProgressBarStatus)
        Me.GroupBoxfile.Controls.Add(Me.progressbarConversionStatus)
        Me.GroupBoxfile.Controls.Add(Me.tablepanelFileDetails)
        Me.GroupBoxfile.Controls.Add(Me.btnCancel)
        Me.GroupBoxfile.Controls.Add(Me.flowpanelFileConversions)
        Me.GroupBoxfile.Controls.Add(Me.lblConvertedfilepath)
        Me.GroupBoxfile.Controls.Add(Me.lblBrowsethefileforconversion)
        Me.GroupBoxfile.Controls.Add(Me.btnOutputBrowse)
        Me.GroupBoxfile.Controls.Add(Me.btnInputBrowse)
        Me.GroupBoxfile.Controls.Add(Me.lblConvertedOutput)
        Me.GroupBoxfile.Controls.Add(Me.textboxDestinationPath)
        Me.GroupBoxfile.Controls.Add(Me.lblConversionInput)
        Me.GroupBoxfile.Controls.Add(Me.textboxSourcePath)
        Me.GroupBoxfile.CustomGroupBoxColor = System.Drawing.Color.DarkSlateGray
        resources.ApplyResources(Me.GroupBoxfile, "GroupBoxfile")
        Me.GroupBoxfile.ForeColor = System.Drawing.Color.White
        Me.GroupBoxfile.GroupImage = Nothing
        Me.GroupBoxfile.GroupTitle = "File Conversion"
        Me.GroupBoxfile.Name = "GroupBoxfile"
        Me.GroupBoxfile.PaintGroupBox = True
        Me.GroupBoxfile.RoundCorners = 10
        Me.GroupBoxfile.ShadowColor = System.Drawing.Color.DarkGray
        Me.GroupBoxfile.ShadowControl = False
        Me.GroupBoxfile.ShadowThickness = 3
        '
        'flowpanelFileConversions
        '
        resources.ApplyResources(Me.flowpanelFileConversions, "flowpanelFileConversions")
        Me.flowpanelFileConversions.BackColor = System.Drawing.Color.Transparent
        Me.flowpanelFileConversions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.flowpanelFileConversions.Controls.Add(Me.btnPdf)
        Me.flowpanelFileConversions.Controls.Add(Me.btnHtml)
        Me.flowpanelFileConversions.Controls.Add(Me.btnDoc)
        Me.flowpanelFileConversions.Controls.Add(Me.btnDocx)
        Me.flowpanelFileConversions.Controls.Add(Me.btnTxt)
        Me.flowpanelFileConversions.Controls.Add(Me.btnRtf)
        Me.flowpanelFileConversions.Controls.Add(Me.btnOdt)
        Me.flowpanelFileConversions.Controls.Add(Me.btnSxw)
        Me.flowpanelFileConversions.Controls.Add(Me.btnOds)
        Me.flowpanelFileConversions.Controls.Add(Me.btnXls)
        Me.flowpanelFileConversions.Controls.Add(Me.btnXlsx)
        Me.flowpanelFileConversions.Controls.Add(Me.btnCsv)
        Me.flowpanelFileConversions.Controls.Add(Me.btnTsv)
        Me.flowpanelFileConversions.Controls.Add(Me.btnSxc)
        Me.flowpanelFileConversions.Controls.Add(Me.btnOdp)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPpt)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPptx)
        Me.flowpanelFileConversions.Controls.Add(Me.btnSxi)
        Me.flowpanelFileConversions.Controls.Add(Me.btnSwf)
        Me.flowpanelFileConversions.Controls.Add(Me.btnSvg)
        Me.flowpanelFileConversions.Controls.Add(Me.btnOdg)
        Me.flowpanelFileConversions.Controls.Add(Me.btnJpg)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPng)
        Me.flowpanelFileConversions.Controls.Add(Me.btnBmp)
        Me.flowpanelFileConversions.Controls.Add(Me.btnExr)
        Me.flowpanelFileConversions.Controls.Add(Me.btnh)
        Me.flowpanelFileConversions.Controls.Add(Me.btnRaw)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPbm)
        Me.flowpanelFileConversions.Controls.Add(Me.btnTiff)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPcx)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPsd)
        Me.flowpanelFileConversions.Controls.Add(Me.btnTga)
        Me.flowpanelFileConversions.Controls.Add(Me.btnDds)
        Me.flowpanelFileConversions.Controls.Add(Me.btnHdr)
        Me.flowpanelFileConversions.Controls.Add(Me.btnJp2)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPgm)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPnm)
        Me.flowpanelFileConversions.Controls.Add(Me.btnSgi)
        Me.flowpanelFileConversions.Controls.Add(Me.btnBw)
        Me.flowpanelFileConversions.Controls.Add(Me.btnRgb)
        Me.flowpanelFileConversions.Controls.Add(Me.btnRgba)
        Me.flowpanelFileConversions.Controls.Add(Me.btnVtf)
        Me.flowpanelFileConversions.Controls.Add(Me.btnAvi)
        Me.flowpanelFileConversions.Controls.Add(Me.btnMp3)
        Me.flowpanelFileConversions.Controls.Add(Me.btnMpg)
        Me.flowpanelFileConversions.Controls.Add(Me.btnFlv)
        Me.flowpanelFileConversions.Controls.Add(Me.btnWma)
        Me.flowpanelFileConversions.Controls.Add(Me.btnWmv)
        Me.flowpanelFileConversions.Controls.Add(Me.btnMp4)
        Me.flowpanelFileConversions.Controls.Add(Me.btn3gp)
        Me.flowpanelFileConversions.Controls.Add(Me.btnOgg)
        Me.flowpanelFileConversions.Controls.Add(Me.btnQuickTime)
        Me.flowpanelFileConversions.Controls.Add(Me.btnDv)
        Me.flowpanelFileConversions.Controls.Add(Me.btnAndroid)
        Me.flowpanelFileConversions.Controls.Add(Me.btnDvd)
        Me.flowpanelFileConversions.Controls.Add(Me.btnBlackberry)
        Me.flowpanelFileConversions.Controls.Add(Me.btnipod)
        Me.flowpanelFileConversions.Controls.Add(Me.btnVcd)
        Me.flowpanelFileConversions.Controls.Add(Me.btnLg)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPalm)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPsp)
        Me.flowpanelFileConversions.Controls.Add(Me.btnPs3)
        Me.flowpanelFileConversions.Controls.Add(Me.btnZen)
        Me.flowpanelFileConversions.Controls.Add(Me.btnRockbox)
        Me.flowpanelFileConversions.Controls.Add(Me.btnBravia)
        Me.flowpanelFileConversions.Controls.Add(Me.btnMobile)
        Me.flowpanelFileConversions.Controls.Add(Me.btnNokia)
        Me.flowpanelFileConversions.Controls.Add(Me.btnAac)
        Me.flowpanelFileConversions.Controls.Add(Me.btnMp2)
        Me.flowpanelFileConversions.Controls.Add(Me.btnWav)
        Me.flowpanelFileConversions.Controls.Add(Me.btnFlac)
        Me.flowpanelFileConversions.Controls.Add(Me.btnVob)
        Me.flowpanelFileConversions.Controls.Add(Me.btnRm)
        Me.flowpanelFileConversions.Controls.Add(Me.btnMkv)
        Me.flowpanelFileConversions.Controls.Add(Me.btnSwfAV)
        Me.flowpanelFileConversions.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.flowpanelFileConversions.Name = "flowpanelFileConversions"
        '
        'lblConvertedfilepath
        '
        resources.ApplyResources(Me.lblConvertedfilepath, "lblConvertedfilepath")
        Me.lblConvertedfilepath.BackColor = System.Drawing.Color.Transparent
        Me.lblConvertedfilepath.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblConvertedfilepath.Name = "lblConvertedfilepath"
        '
        'lblBrowsethefileforconversion
        '
        resources.ApplyResources(Me.lblBrowsethefileforconversion, "lblBrowsethefileforconversion")
        Me.lblBrowsethefileforconversion.BackColor = System.Drawing.Color.Transparent
        Me.lblBrowsethefileforconversion.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblBrowsethefileforconversion.Name = "lblBrowsethefileforconversion"
        '
        'lblConvertedOutput
        '
        resources.ApplyResources(Me.lblConvertedOutput, "lblConvertedOutput")
        Me.lblConvertedOutput.BackColor = System.Drawing.Color.Transparent
        Me.lblConvertedOutput.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblConvertedOutput.Name = "lblConvertedOutput"
        '
        'lblConversionInput
        '
        resources.ApplyResources(Me.lblConversionInput, "lblConversionInput")
        Me.lblConversionInput.BackColor = System.Drawing.Color.Transparent
        Me.lblConversionInput.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblConversionInput.Name = "lblConversionInput"
        '
        'BackgroundWorkerDocumentConversion
        '
        Me.BackgroundWorkerDocumentConversion.WorkerReportsProgress = True
        Me.BackgroundWorkerDocumentConversion.WorkerSupportsCancellation = True
        '
        'BackgroundWorkerPdftoHtml
        '
        Me.BackgroundWorkerPdftoHtml.WorkerReportsProgress = True
        Me.BackgroundWorkerPdftoHtml.WorkerSupportsCancellation = True
        '
        'BackgroundWorkerImage
        '
        Me.BackgroundWorkerImage.WorkerReportsProgress = True
        Me.BackgroundWorkerImage.WorkerSupportsCancellation = True
        '
        'FileConverter
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.Controls.Add(Me.GroupBoxfile)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FileConverter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.tablepanelFileDetails.ResumeLayout(False)
        Me.tablepanelFileDetails.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBoxfile.ResumeLayout(False)
        Me.GroupBoxfile.PerformLayout()
        Me.flowpanelFileConversions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
