Partial Class FolderConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FolderConverter))
        Me.GroupBoxFolder = New CodeVendor.Controls.Grouper()
        Me.btnCancel = New CodeVendor.Controls.GlassButton()
        Me.lblProgressBarStatus = New System.Windows.Forms.Label()
        Me.progressbarConversionStatus = New System.Windows.Forms.ProgressBar()
        Me.flowpanelFldrConversions = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnPdf = New CodeVendor.Controls.GlassButton()
        Me.btnHtml = New CodeVendor.Controls.GlassButton()
        Me.btnDoc = New CodeVendor.Controls.GlassButton()
        Me.btnDocx = New CodeVendor.Controls.GlassButton()
        Me.btnTxt = New CodeVendor.Controls.GlassButton()
        Me.btnRtf = New CodeVendor.Controls.GlassButton()
        Me.btnOdt = New CodeVendor.Controls.GlassButton()
        Me.btnSxw = New CodeVendor.Controls.GlassButton()
        Me.btnOds = New CodeVendor.Controls.GlassButton()
        Me.btnXls = New CodeVendor.Controls.GlassButton()
        Me.btnXlsx = New CodeVendor.Controls.GlassButton()
        Me.btnCsv = New CodeVendor.Controls.GlassButton()
        Me.btnTsv = New CodeVendor.Controls.GlassButton()
        Me.btnSxc = New CodeVendor.Controls.GlassButton()
        Me.btnOdp = New CodeVendor.Controls.GlassButton()
        Me.btnPpt = New CodeVendor.Controls.GlassButton()
        Me.btnPptx = New CodeVendor.Controls.GlassButton()
        Me.btnSxi = New CodeVendor.Controls.GlassButton()
        Me.btnSwf = New CodeVendor.Controls.GlassButton()
        Me.btnSvg = New CodeVendor.Controls.GlassButton()
        Me.btnOdg = New CodeVendor.Controls.GlassButton()
        Me.btnJpg = New CodeVendor.Controls.GlassButton()
        Me.btnPng = New CodeVendor.Controls.GlassButton()
        Me.btnBmp = New CodeVendor.Controls.GlassButton()
        Me.btnExr = New CodeVendor.Controls.GlassButton()
        Me.btnh = New CodeVendor.Controls.GlassButton()
        Me.btnRaw = New CodeVendor.Controls.GlassButton()
        Me.btnPbm = New CodeVendor.Controls.GlassButton()
        Me.btnTiff = New CodeVendor.Controls.GlassButton()
        Me.btnPcx = New CodeVendor.Controls.GlassButton()
        Me.btnPsd = New CodeVendor.Controls.GlassButton()
        Me.btnTga = New CodeVendor.Controls.GlassButton()
        Me.btnDds = New CodeVendor.Controls.GlassButton()
        Me.btnHdr = New CodeVendor.Controls.GlassButton()
        Me.btnJp2 = New CodeVendor.Controls.GlassButton()
        Me.btnPgm = New CodeVendor.Controls.GlassButton()
        Me.btnPnm = New CodeVendor.Controls.GlassButton()
        Me.btnSgi = New CodeVendor.Controls.GlassButton()
        Me.btnBw = New CodeVendor.Controls.GlassButton()
        Me.btnRgb = New CodeVendor.Controls.GlassButton()
        Me.btnRgba = New CodeVendor.Controls.GlassButton()
        Me.btnVtf = New CodeVendor.Controls.GlassButton()
        Me.btnAvi = New CodeVendor.Controls.GlassButton()
        Me.btnMp3 = New CodeVendor.Controls.GlassButton()
        Me.btnMpg = New CodeVendor.Controls.GlassButton()
        Me.btnFlv = New CodeVendor.Controls.GlassButton()
        Me.btnWma = New CodeVendor.Controls.GlassButton()
        Me.btnWmv = New CodeVendor.Controls.GlassButton()
        Me.btnMp4 = New CodeVendor.Controls.GlassButton()
        Me.btn3gp = New CodeVendor.Controls.GlassButton()
        Me.btnOgg = New CodeVendor.Controls.GlassButton()
        Me.btnQuickTime = New CodeVendor.Controls.GlassButton()
        Me.btnDv = New CodeVendor.Controls.GlassButton()
        Me.btnAndroid = New CodeVendor.Controls.GlassButton()
        Me.btnDvd = New CodeVendor.Controls.GlassButton()
        Me.btnBlackberry = New CodeVendor.Controls.GlassButton()
        Me.btnipod = New CodeVendor.Controls.GlassButton()
        Me.btnVcd = New CodeVendor.Controls.GlassButton()
        Me.btnLg = New CodeVendor.Controls.GlassButton()
        Me.btnPalm = New CodeVendor.Controls.GlassButton()
        Me.btnPsp = New CodeVendor.Controls.GlassButton()
        Me.btnPs3 = New CodeVendor.Controls.GlassButton()
        Me.btnZen = New CodeVendor.Controls.GlassButton()
        Me.btnRockbox = New CodeVendor.Controls.GlassButton()
        Me.btnBravia = New CodeVendor.Controls.GlassButton()
        Me.btnMobile = New CodeVendor.Controls.GlassButton()
        Me.btnNokia = New CodeVendor.Controls.GlassButton()
        Me.btnAac = New CodeVendor.Controls.GlassButton()
        Me.btnMp2 = New CodeVendor.Controls.GlassButton()
        Me.btnWav = New CodeVendor.Controls.GlassButton()
        Me.btnFlac = New CodeVendor.Controls.GlassButton()
        Me.btnVob = New CodeVendor.Controls.GlassButton()
        Me.btnRm = New CodeVendor.Controls.GlassButton()
        Me.btnMkv = New CodeVendor.Controls.GlassButton()
        Me.btnSwfAV = New CodeVendor.Controls.GlassButton()
        Me.lblSelectafiletypetoconvert = New System.Windows.Forms.Label()
        Me.btnToFldrBrowse = New CodeVendor.Controls.GlassButton()
        Me.btnFrmfldBrowse = New CodeVendor.Controls.GlassButton()
        Me.lblBrowsefoldertoputconvertedfiles = New System.Windows.Forms.Label()
        Me.lblBrowsethefoldertoconvertallfilesofatype = New System.Windows.Forms.Label()
        Me.lblToFolder = New System.Windows.Forms.Label()
        Me.textboxDestinationFolder = New System.Windows.Forms.TextBox()
        Me.textboxSourceFolder = New System.Windows.Forms.TextBox()
        Me.lblFromFolder = New System.Windows.Forms.Label()
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.comboboxFromFileType = New System.Windows.Forms.ComboBox()
        Me.BackgroundWorkerImage = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerPdftoHtml = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerDocumentConversion = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.tooltipFolderConversion = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnPdfold = New CodeVendor.Controls.GlassButton()
        Me.GroupBoxFolder.SuspendLayout()
        Me.flowpanelFldrConversions.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxFolder
        '
        Me.GroupBoxFolder.BackgroundColor = System.Drawing.Color.Transparent
        Me.GroupBoxFolder.BackgroundGradientColor = System.Drawing.Color.White
        Me.GroupBoxFolder.BackgroundGradientMode = CodeVendor.Controls.Grouper.GroupBoxGradientMode.Vertical
        Me.GroupBoxFolder.BorderColor = System.Drawing.Color.Silver
        Me.GroupBoxFolder.BorderThickness = 1.0!
        Me.GroupBoxFolder.Controls.Add(Me.btnCancel)
        Me.GroupBoxFolder.Controls.Add(Me.lblProgressBarStatus)
        Me.GroupBoxFolder.Controls.Add(Me.progressbarConversionStatus)
        Me.GroupBoxFolder.Controls.Add(Me.flowpanelFldrConversions)
        Me.GroupBoxFolder.Controls.Add(Me.lblSelectafiletypetoconvert)
        Me.GroupBoxFolder.Controls.Add(Me.btnToFldrBrowse)
        Me.GroupBoxFolder.Controls.Add(Me.btnFrmfldBrowse)
        Me.GroupBoxFolder.Controls.Add(Me.lblBrowsefoldertoputconvertedfiles)
        Me.GroupBoxFolder.Controls.Add(Me.lblBrowsethefoldertoconvertallfilesofatype)
        Me.GroupBoxFolder.Controls.Add(Me.lblToFolder)
        Me.GroupBoxFolder.Controls.Add(Me.textboxDestinationFolder)
        Me.GroupBoxFolder.Controls.Add(Me.textboxSourceFolder)
        Me.GroupBoxFolder.Controls.Add(Me.lblFromFolder)
        Me.GroupBoxFolder.Controls.Add(Me.lblFrom)
        Me.GroupBoxFolder.Controls.Add(Me.comboboxFromFileType)
        Me.GroupBoxFolder.CustomGroupBoxColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.GroupBoxFolder, "GroupBoxFolder")
        Me.GroupBoxFolder.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxFolder.GroupImage = Nothing
        Me.GroupBoxFolder.GroupTitle = "Folder Conversion"
        Me.GroupBoxFolder.Name = "GroupBoxFolder"
        Me.GroupBoxFolder.PaintGroupBox = True
        Me.GroupBoxFolder.RoundCorners = 10
        Me.GroupBoxFolder.ShadowColor = System.Drawing.Color.DarkGray
        Me.GroupBoxFolder.ShadowControl = False
        Me.GroupBoxFolder.ShadowThickness = 3
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.GlowColor = System.Drawing.Color.White
        Me.btnCancel.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.OuterBorderColor = System.Drawing.Color.Navy
        Me.btnCancel.ShineColor = System.Drawing.Color.Transparent
        '
        'lblProgressBarStatus
        '
        resources.ApplyResources(Me.lblProgressBarStatus, "lblProgressBarStatus")
        Me.lblProgressBarStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblProgressBarStatus.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblProgressBarStatus.Name = "lblProgressBarStatus"
        '
        'progressbarConversionStatus
        '
        Me.progressbarConversionStatus.BackColor = System.Drawing.Color.White
        Me.progressbarConversionStatus.ForeColor = System.Drawing.SystemColors.ActiveCaption
        resources.ApplyResources(Me.progressbarConversionStatus, "progressbarConversionStatus")
        Me.progressbarConversionStatus.Name = "progressbarConversionStatus"
        Me.progressbarConversionStatus.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'flowpanelFldrConversions
        '
        resources.ApplyResources(Me.flowpanelFldrConversions, "flowpanelFldrConversions")
        Me.flowpanelFldrConversions.BackColor = System.Drawing.Color.Transparent
        Me.flowpanelFldrConversions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPdf)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnHtml)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnDoc)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnDocx)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnTxt)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnRtf)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnOdt)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnSxw)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnOds)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnXls)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnXlsx)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnCsv)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnTsv)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnSxc)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnOdp)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPpt)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPptx)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnSxi)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnSwf)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnSvg)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnOdg)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnJpg)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPng)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnBmp)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnExr)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnh)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnRaw)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPbm)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnTiff)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPcx)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPsd)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnTga)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnDds)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnHdr)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnJp2)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPgm)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPnm)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnSgi)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnBw)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnRgb)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnRgba)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnVtf)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnAvi)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnMp3)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnMpg)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnFlv)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnWma)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnWmv)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnMp4)
        Me.flowpanelFldrConversions.Controls.Add(Me.btn3gp)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnOgg)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnQuickTime)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnDv)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnAndroid)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnDvd)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnBlackberry)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnipod)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnVcd)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnLg)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPalm)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPsp)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnPs3)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnZen)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnRockbox)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnBravia)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnMobile)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnNokia)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnAac)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnMp2)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnWav)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnFlac)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnVob)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnRm)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnMkv)
        Me.flowpanelFldrConversions.Controls.Add(Me.btnSwfAV)
        Me.flowpanelFldrConversions.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.flowpanelFldrConversions.Name = "flowpanelFldrConversions"
        '
        'btnPdf
        '
        Me.btnPdf.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnPdf, "btnPdf")
        Me.btnPdf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPdf.ForeColor = System.Drawing.Color.Black
        Me.btnPdf.GlowColor = System.Drawing.Color.Crimson
        Me.btnPdf.Image = My.Resources.Resources.pdf
        Me.btnPdf.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnPdf.Name = "btnPdf"
        Me.btnPdf.OuterBorderColor = System.Drawing.Color.SlateGray
        '
        'btnHtml
        '
        Me.btnHtml.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnHtml, "btnHtml")
        Me.btnHtml.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHtml.ForeColor = System.Drawing.Color.Black
        Me.btnHtml.GlowColor = System.Drawing.Color.Crimson
        Me.btnHtml.Image = My.Resources.Resources.html2
        Me.btnHtml.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnHtml.Name = "btnHtml"
        Me.btnHtml.OuterBorderColor = System.Drawing.Color.SlateGray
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
        '
        'btnBmp
        '
        Me.btnBmp.BackColor = System.Drawing.Color.SlateGray
        resources.ApplyResources(Me.btnBmp, "btnBmp")
        Me.btnBmp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBmp.ForeColor = System.Drawing.Color.Black
        Me.btnBmp.GlowColor = System.Drawing.Color.Crimson
        Me.btnBmp.Image = My.Resources.Resources.bmp
        Me.btnBmp.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnBmp.Name = "btnBmp"
        Me.btnBmp.OuterBorderColor = System.Drawing.Color.SlateGray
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
        Me.tooltipFolderConversion.SetToolTip(Me.btnRm, resources.GetString("btnRm.ToolTip"))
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
        Me.tooltipFolderConversion.SetToolTip(Me.btnMkv, resources.GetString("btnMkv.ToolTip"))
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
        Me.tooltipFolderConversion.SetToolTip(Me.btnSwfAV, resources.GetString("btnSwfAV.ToolTip"))
        '
        'lblSelectafiletypetoconvert
        '
        resources.ApplyResources(Me.lblSelectafiletypetoconvert, "lblSelectafiletypetoconvert")
        Me.lblSelectafiletypetoconvert.BackColor = System.Drawing.Color.Transparent
        Me.lblSelectafiletypetoconvert.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblSelectafiletypetoconvert.Name = "lblSelectafiletypetoconvert"
        '
        'btnToFldrBrowse
        '
        Me.btnToFldrBrowse.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.btnToFldrBrowse, "btnToFldrBrowse")
        Me.btnToFldrBrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToFldrBrowse.ForeColor = System.Drawing.Color.Black
        Me.btnToFldrBrowse.GlowColor = System.Drawing.Color.White
        Me.btnToFldrBrowse.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnToFldrBrowse.Name = "btnToFldrBrowse"
        Me.btnToFldrBrowse.OuterBorderColor = System.Drawing.Color.Navy
        Me.btnToFldrBrowse.ShineColor = System.Drawing.Color.Transparent
        '
        'btnFrmfldBrowse
        '
        Me.btnFrmfldBrowse.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.btnFrmfldBrowse, "btnFrmfldBrowse")
        Me.btnFrmfldBrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFrmfldBrowse.ForeColor = System.Drawing.Color.Black
        Me.btnFrmfldBrowse.GlowColor = System.Drawing.Color.White
        Me.btnFrmfldBrowse.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnFrmfldBrowse.Name = "btnFrmfldBrowse"
        Me.btnFrmfldBrowse.OuterBorderColor = System.Drawing.Color.Navy
        Me.btnFrmfldBrowse.ShineColor = System.Drawing.Color.Transparent
        '
        'lblBrowsefoldertoputconvertedfiles
        '
        resources.ApplyResources(Me.lblBrowsefoldertoputconvertedfiles, "lblBrowsefoldertoputconvertedfiles")
        Me.lblBrowsefoldertoputconvertedfiles.BackColor = System.Drawing.Color.Transparent
        Me.lblBrowsefoldertoputconvertedfiles.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblBrowsefoldertoputconvertedfiles.Name = "lblBrowsefoldertoputconvertedfiles"
        '
        'lblBrowsethefoldertoconvertallfilesofatype
        '
        resources.ApplyResources(Me.lblBrowsethefoldertoconvertallfilesofatype, "lblBrowsethefoldertoconvertallfilesofatype")
        Me.lblBrowsethefoldertoconvertallfilesofatype.BackColor = System.Drawing.Color.Transparent
        Me.lblBrowsethefoldertoconvertallfilesofatype.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblBrowsethefoldertoconvertallfilesofatype.Name = "lblBrowsethefoldertoconvertallfilesofatype"
        '
        'lblToFolder
        '
        resources.ApplyResources(Me.lblToFolder, "lblToFolder")
        Me.lblToFolder.BackColor = System.Drawing.Color.Transparent
        Me.lblToFolder.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblToFolder.Name = "lblToFolder"
        '
        'textboxDestinationFolder
        '
        Me.textboxDestinationFolder.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.textboxDestinationFolder, "textboxDestinationFolder")
        Me.textboxDestinationFolder.ForeColor = System.Drawing.Color.Black
        Me.textboxDestinationFolder.Name = "textboxDestinationFolder"
        '
        'textboxSourceFolder
        '
        Me.textboxSourceFolder.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.textboxSourceFolder, "textboxSourceFolder")
        Me.textboxSourceFolder.ForeColor = System.Drawing.Color.Black
        Me.textboxSourceFolder.Name = "textboxSourceFolder"
        Me.textboxSourceFolder.ReadOnly = True
        '
        'lblFromFolder
        '
        resources.ApplyResources(Me.lblFromFolder, "lblFromFolder")
        Me.lblFromFolder.BackColor = System.Drawing.Color.Transparent
        Me.lblFromFolder.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblFromFolder.Name = "lblFromFolder"
        '
        'lblFrom
        '
        resources.ApplyResources(Me.lblFrom, "lblFrom")
        Me.lblFrom.BackColor = System.Drawing.Color.Transparent
        Me.lblFrom.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblFrom.Name = "lblFrom"
        '
        'comboboxFromFileType
        '
        Me.comboboxFromFileType.BackColor = System.Drawing.Color.White
        Me.comboboxFromFileType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboboxFromFileType, "comboboxFromFileType")
        Me.comboboxFromFileType.ForeColor = System.Drawing.Color.Black
        Me.comboboxFromFileType.FormattingEnabled = True
        Me.comboboxFromFileType.Name = "comboboxFromFileType"
        Me.comboboxFromFileType.Sorted = True
        '
        'BackgroundWorkerImage
        '
        Me.BackgroundWorkerImage.WorkerReportsProgress = True
        Me.BackgroundWorkerImage.WorkerSupportsCancellation = True
        '
        'BackgroundWorkerPdftoHtml
        '
        Me.BackgroundWorkerPdftoHtml.WorkerReportsProgress = True
        Me.BackgroundWorkerPdftoHtml.WorkerSupportsCancellation = True
        '
        'BackgroundWorkerDocumentConversion
        '
        Me.BackgroundWorkerDocumentConversion.WorkerReportsProgress = True
        Me.BackgroundWorkerDocumentConversion.WorkerSupportsCancellation = True
        '
        'tooltipFolderConversion
        '
        Me.tooltipFolderConversion.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tooltipFolderConversion.ForeColor = System.Drawing.Color.White
        '
        'btnPdfold
        '
        Me.btnPdfold.BackColor = System.Drawing.Color.Gray
        Me.btnPdfold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPdfold.ForeColor = System.Drawing.Color.Black
        Me.btnPdfold.GlowColor = System.Drawing.Color.Black
        Me.btnPdfold.Image = My.Resources.Resources.pdf
        resources.ApplyResources(Me.btnPdfold, "btnPdfold")
        Me.btnPdfold.InnerBorderColor = System.Drawing.Color.Silver
        Me.btnPdfold.Name = "btnPdfold"
        Me.btnPdfold.OuterBorderColor = System.Drawing.Color.Transparent
        '
        'FolderConverter
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.Controls.Add(Me.GroupBoxFolder)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FolderConverter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.GroupBoxFolder.ResumeLayout(False)
        Me.GroupBoxFolder.PerformLayout()
        Me.flowpanelFldrConversions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
