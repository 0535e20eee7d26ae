<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AVSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AVSettings))
        Me.listboxSubOptions = New System.Windows.Forms.ListBox
        Me.flowpanelAVConversion = New System.Windows.Forms.FlowLayoutPanel
        Me.btnAvi = New CodeVendor.Controls.GlassButton
        Me.btnMp3 = New CodeVendor.Controls.GlassButton
        Me.btnMpg = New CodeVendor.Controls.GlassButton
        Me.btnFlv = New CodeVendor.Controls.GlassButton
        Me.btnWma = New CodeVendor.Controls.GlassButton
        Me.btnWmv = New CodeVendor.Controls.GlassButton
        Me.btnMp4 = New CodeVendor.Controls.GlassButton
        Me.btn3gp = New CodeVendor.Controls.GlassButton
        Me.btnOgg = New CodeVendor.Controls.GlassButton
        Me.btnQuickTime = New CodeVendor.Controls.GlassButton
        Me.btnDv = New CodeVendor.Controls.GlassButton
        Me.btnAndroid = New CodeVendor.Controls.GlassButton
        Me.btnDvd = New CodeVendor.Controls.GlassButton
        Me.btnBlackberry = New CodeVendor.Controls.GlassButton
        Me.btnipod = New CodeVendor.Controls.GlassButton
        Me.btnVcd = New CodeVendor.Controls.GlassButton
        Me.btnLg = New CodeVendor.Controls.GlassButton
        Me.btnPalm = New CodeVendor.Controls.GlassButton
        Me.btnPsp = New CodeVendor.Controls.GlassButton
        Me.btnPs3 = New CodeVendor.Controls.GlassButton
        Me.btnZen = New CodeVendor.Controls.GlassButton
        Me.btnRockbox = New CodeVendor.Controls.GlassButton
        Me.btnBravia = New CodeVendor.Controls.GlassButton
        Me.btnMobile = New CodeVendor.Controls.GlassButton
        Me.btnNokia = New CodeVendor.Controls.GlassButton
        Me.btnAac = New CodeVendor.Controls.GlassButton
        Me.btnMp2 = New CodeVendor.Controls.GlassButton
        Me.btnWav = New CodeVendor.Controls.GlassButton
        Me.btnFlac = New CodeVendor.Controls.GlassButton
        Me.btnVob = New CodeVendor.Controls.GlassButton
        Me.btnRm = New CodeVendor.Controls.GlassButton
        Me.btnMkv = New CodeVendor.Controls.GlassButton
        Me.btnSwfAV = New CodeVendor.Controls.GlassButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.comboboxFrameSize = New System.Windows.Forms.ComboBox
        Me.numericupdownHeight = New System.Windows.Forms.NumericUpDown
        Me.numericupdownWidth = New System.Windows.Forms.NumericUpDown
        Me.comboboxFrameRate = New System.Windows.Forms.ComboBox
        Me.comboboxAspectRatio = New System.Windows.Forms.ComboBox
        Me.comboboxVideoBitrate = New System.Windows.Forms.ComboBox
        Me.comboboxAudioBitrate = New System.Windows.Forms.ComboBox
        Me.comboboxAudioChannels = New System.Windows.Forms.ComboBox
        Me.comboboxSampleRate = New System.Windows.Forms.ComboBox
        Me.comboboxThreads = New System.Windows.Forms.ComboBox
        Me.groupboxVideoSettings = New CodeVendor.Controls.Grouper
        Me.lblHeight = New System.Windows.Forms.Label
        Me.lblWidth = New System.Windows.Forms.Label
        Me.lblFrameSize = New System.Windows.Forms.Label
        Me.lblAspectRatio = New System.Windows.Forms.Label
        Me.lblFrameRate = New System.Windows.Forms.Label
        Me.lblVideoBitrate = New System.Windows.Forms.Label
        Me.groupboxAudioSettings = New CodeVendor.Controls.Grouper
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblSamplerate = New System.Windows.Forms.Label
        Me.lblAudioChannel = New System.Windows.Forms.Label
        Me.lblAudioBitrate = New System.Windows.Forms.Label
        Me.groupboxGeneralSettings = New CodeVendor.Controls.Grouper
        Me.lblSystemUsage = New System.Windows.Forms.Label
        Me.btnAdvanced = New CodeVendor.Controls.GlassButton
        Me.btnCancel = New CodeVendor.Controls.GlassButton
        Me.btnOK = New CodeVendor.Controls.GlassButton
        Me.btnResetSettings = New CodeVendor.Controls.GlassButton
        Me.btnRestoreDefault = New CodeVendor.Controls.GlassButton
        Me.btnApplyPresets = New CodeVendor.Controls.GlassButton
        Me.btnSetasdefault = New CodeVendor.Controls.GlassButton
        Me.bgWorkerFindDuration = New System.ComponentModel.BackgroundWorker
        Me.flowpanelAVConversion.SuspendLayout()
        CType(Me.numericupdownHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericupdownWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupboxVideoSettings.SuspendLayout()
        Me.groupboxAudioSettings.SuspendLayout()
        Me.groupboxGeneralSettings.SuspendLayout()
        Me.SuspendLayout()
        '
        'listboxSubOptions
        '
        Me.listboxSubOptions.BackColor = System.Drawing.Color.White
        Me.listboxSubOptions.ForeColor = System.Drawing.Color.DarkBlue
        Me.listboxSubOptions.FormattingEnabled = True
        resources.ApplyResources(Me.listboxSubOptions, "listboxSubOptions")
        Me.listboxSubOptions.Name = "listboxSubOptions"
        Me.ToolTip1.SetToolTip(Me.listboxSubOptions, resources.GetString("listboxSubOptions.ToolTip"))
        '
        'flowpanelAVConversion
        '
        resources.ApplyResources(Me.flowpanelAVConversion, "flowpanelAVConversion")
        Me.flowpanelAVConversion.BackColor = System.Drawing.Color.Transparent
        Me.flowpanelAVConversion.Controls.Add(Me.btnAvi)
        Me.flowpanelAVConversion.Controls.Add(Me.btnMp3)
        Me.flowpanelAVConversion.Controls.Add(Me.btnMpg)
        Me.flowpanelAVConversion.Controls.Add(Me.btnFlv)
        Me.flowpanelAVConversion.Controls.Add(Me.btnWma)
        Me.flowpanelAVConversion.Controls.Add(Me.btnWmv)
        Me.flowpanelAVConversion.Controls.Add(Me.btnMp4)
        Me.flowpanelAVConversion.Controls.Add(Me.btn3gp)
        Me.flowpanelAVConversion.Controls.Add(Me.btnOgg)
        Me.flowpanelAVConversion.Controls.Add(Me.btnQuickTime)
        Me.flowpanelAVConversion.Controls.Add(Me.btnDv)
        Me.flowpanelAVConversion.Controls.Add(Me.btnAndroid)
        Me.flowpanelAVConversion.Controls.Add(Me.btnDvd)
        Me.flowpanelAVConversion.Controls.Add(Me.btnBlackberry)
        Me.flowpanelAVConversion.Controls.Add(Me.btnipod)
        Me.flowpanelAVConversion.Controls.Add(Me.btnVcd)
        Me.flowpanelAVConversion.Controls.Add(Me.btnLg)
        Me.flowpanelAVConversion.Controls.Add(Me.btnPalm)
        Me.flowpanelAVConversion.Controls.Add(Me.btnPsp)
        Me.flowpanelAVConversion.Controls.Add(Me.btnPs3)
        Me.flowpanelAVConversion.Controls.Add(Me.btnZen)
        Me.flowpanelAVConversion.Controls.Add(Me.btnRockbox)
        Me.flowpanelAVConversion.Controls.Add(Me.btnBravia)
        Me.flowpanelAVConversion.Controls.Add(Me.btnMobile)
        Me.flowpanelAVConversion.Controls.Add(Me.btnNokia)
        Me.flowpanelAVConversion.Controls.Add(Me.btnAac)
        Me.flowpanelAVConversion.Controls.Add(Me.btnMp2)
        Me.flowpanelAVConversion.Controls.Add(Me.btnWav)
        Me.flowpanelAVConversion.Controls.Add(Me.btnFlac)
        Me.flowpanelAVConversion.Controls.Add(Me.btnVob)
        Me.flowpanelAVConversion.Controls.Add(Me.btnRm)
        Me.flowpanelAVConversion.Controls.Add(Me.btnMkv)
        Me.flowpanelAVConversion.Controls.Add(Me.btnSwfAV)
        Me.flowpanelAVConversion.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.flowpanelAVConversion.Name = "flowpanelAVConversion"
        '
        'btnAvi
        '
        Me.btnAvi.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnAvi, "btnAvi")
        Me.btnAvi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAvi.ForeColor = System.Drawing.Color.Black
        Me.btnAvi.GlowColor = System.Drawing.Color.Crimson
        Me.btnAvi.Image = My.Resources.Resources.avi
        Me.btnAvi.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnAvi.Name = "btnAvi"
        Me.btnAvi.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnAvi, resources.GetString("btnAvi.ToolTip"))
        '
        'btnMp3
        '
        Me.btnMp3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnMp3, "btnMp3")
        Me.btnMp3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMp3.ForeColor = System.Drawing.Color.Black
        Me.btnMp3.GlowColor = System.Drawing.Color.Crimson
        Me.btnMp3.Image = My.Resources.Resources.mp3
        Me.btnMp3.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnMp3.Name = "btnMp3"
        Me.btnMp3.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnMp3, resources.GetString("btnMp3.ToolTip"))
        '
        'btnMpg
        '
        Me.btnMpg.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnMpg, "btnMpg")
        Me.btnMpg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMpg.ForeColor = System.Drawing.Color.Black
        Me.btnMpg.GlowColor = System.Drawing.Color.Crimson
        Me.btnMpg.Image = My.Resources.Resources.mpeg
        Me.btnMpg.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnMpg.Name = "btnMpg"
        Me.btnMpg.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnMpg, resources.GetString("btnMpg.ToolTip"))
        '
        'btnFlv
        '
        Me.btnFlv.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnFlv, "btnFlv")
        Me.btnFlv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFlv.ForeColor = System.Drawing.Color.Black
        Me.btnFlv.GlowColor = System.Drawing.Color.Crimson
        Me.btnFlv.Image = My.Resources.Resources.flv
        Me.btnFlv.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnFlv.Name = "btnFlv"
        Me.btnFlv.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnFlv, resources.GetString("btnFlv.ToolTip"))
        '
        'btnWma
        '
        Me.btnWma.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnWma, "btnWma")
        Me.btnWma.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWma.ForeColor = System.Drawing.Color.Black
        Me.btnWma.GlowColor = System.Drawing.Color.Crimson
        Me.btnWma.Image = My.Resources.Resources.wma
        Me.btnWma.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnWma.Name = "btnWma"
        Me.btnWma.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnWma, resources.GetString("btnWma.ToolTip"))
        '
        'btnWmv
        '
        Me.btnWmv.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnWmv, "btnWmv")
        Me.btnWmv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWmv.ForeColor = System.Drawing.Color.Black
        Me.btnWmv.GlowColor = System.Drawing.Color.Crimson
        Me.btnWmv.Image = My.Resources.Resources.wmv
        Me.btnWmv.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnWmv.Name = "btnWmv"
        Me.btnWmv.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnWmv, resources.GetString("btnWmv.ToolTip"))
        '
        'btnMp4
        '
        Me.btnMp4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnMp4, "btnMp4")
        Me.btnMp4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMp4.ForeColor = System.Drawing.Color.Black
        Me.btnMp4.GlowColor = System.Drawing.Color.Crimson
        Me.btnMp4.Image = My.Resources.Resources.mp4
        Me.btnMp4.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnMp4.Name = "btnMp4"
        Me.btnMp4.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnMp4, resources.GetString("btnMp4.ToolTip"))
        '
        'btn3gp
        '
        Me.btn3gp.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btn3gp, "btn3gp")
        Me.btn3gp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn3gp.ForeColor = System.Drawing.Color.Black
        Me.btn3gp.GlowColor = System.Drawing.Color.Crimson
        Me.btn3gp.Image = My.Resources.Resources.threegp
        Me.btn3gp.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btn3gp.Name = "btn3gp"
        Me.btn3gp.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btn3gp, resources.GetString("btn3gp.ToolTip"))
        '
        'btnOgg
        '
        Me.btnOgg.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnOgg, "btnOgg")
        Me.btnOgg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOgg.ForeColor = System.Drawing.Color.Black
        Me.btnOgg.GlowColor = System.Drawing.Color.Crimson
        Me.btnOgg.Image = My.Resources.Resources.Ogg
        Me.btnOgg.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnOgg.Name = "btnOgg"
        Me.btnOgg.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnOgg, resources.GetString("btnOgg.ToolTip"))
        '
        'btnQuickTime
        '
        Me.btnQuickTime.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnQuickTime, "btnQuickTime")
        Me.btnQuickTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQuickTime.ForeColor = System.Drawing.Color.Black
        Me.btnQuickTime.GlowColor = System.Drawing.Color.Crimson
        Me.btnQuickTime.Image = My.Resources.Resources.quicktimemov
        Me.btnQuickTime.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnQuickTime.Name = "btnQuickTime"
        Me.btnQuickTime.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnQuickTime, resources.GetString("btnQuickTime.ToolTip"))
        '
        'btnDv
        '
        Me.btnDv.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnDv, "btnDv")
        Me.btnDv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDv.ForeColor = System.Drawing.Color.Black
        Me.btnDv.GlowColor = System.Drawing.Color.Crimson
        Me.btnDv.Image = My.Resources.Resources.dv
        Me.btnDv.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnDv.Name = "btnDv"
        Me.btnDv.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnDv, resources.GetString("btnDv.ToolTip"))
        '
        'btnAndroid
        '
        Me.btnAndroid.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnAndroid, "btnAndroid")
        Me.btnAndroid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAndroid.ForeColor = System.Drawing.Color.Black
        Me.btnAndroid.GlowColor = System.Drawing.Color.Crimson
        Me.btnAndroid.Image = My.Resources.Resources.android
        Me.btnAndroid.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnAndroid.Name = "btnAndroid"
        Me.btnAndroid.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnAndroid, resources.GetString("btnAndroid.ToolTip"))
        '
        'btnDvd
        '
        Me.btnDvd.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnDvd, "btnDvd")
        Me.btnDvd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDvd.ForeColor = System.Drawing.Color.Black
        Me.btnDvd.GlowColor = System.Drawing.Color.Crimson
        Me.btnDvd.Image = My.Resources.Resources.dvd
        Me.btnDvd.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnDvd.Name = "btnDvd"
        Me.btnDvd.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnDvd, resources.GetString("btnDvd.ToolTip"))
        '
        'btnBlackberry
        '
        Me.btnBlackberry.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnBlackberry, "btnBlackberry")
        Me.btnBlackberry.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBlackberry.ForeColor = System.Drawing.Color.Black
        Me.btnBlackberry.GlowColor = System.Drawing.Color.Crimson
        Me.btnBlackberry.Image = My.Resources.Resources.Blackberry
        Me.btnBlackberry.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnBlackberry.Name = "btnBlackberry"
        Me.btnBlackberry.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnBlackberry, resources.GetString("btnBlackberry.ToolTip"))
        '
        'btnipod
        '
        Me.btnipod.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnipod, "btnipod")
        Me.btnipod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnipod.ForeColor = System.Drawing.Color.Black
        Me.btnipod.GlowColor = System.Drawing.Color.Crimson
        Me.btnipod.Image = My.Resources.Resources.ipod
        Me.btnipod.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnipod.Name = "btnipod"
        Me.btnipod.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnipod, resources.GetString("btnipod.ToolTip"))
        '
        'btnVcd
        '
        Me.btnVcd.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnVcd, "btnVcd")
        Me.btnVcd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVcd.ForeColor = System.Drawing.Color.Black
        Me.btnVcd.GlowColor = System.Drawing.Color.Crimson
        Me.btnVcd.Image = My.Resources.Resources.vcd
        Me.btnVcd.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnVcd.Name = "btnVcd"
        Me.btnVcd.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnVcd, resources.GetString("btnVcd.ToolTip"))
        '
        'btnLg
        '
        Me.btnLg.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnLg, "btnLg")
        Me.btnLg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLg.ForeColor = System.Drawing.Color.Black
        Me.btnLg.GlowColor = System.Drawing.Color.Crimson
        Me.btnLg.Image = My.Resources.Resources.lg
        Me.btnLg.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnLg.Name = "btnLg"
        Me.btnLg.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnLg, resources.GetString("btnLg.ToolTip"))
        '
        'btnPalm
        '
        Me.btnPalm.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnPalm, "btnPalm")
        Me.btnPalm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPalm.ForeColor = System.Drawing.Color.Black
        Me.btnPalm.GlowColor = System.Drawing.Color.Crimson
        Me.btnPalm.Image = My.Resources.Resources.palm
        Me.btnPalm.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnPalm.Name = "btnPalm"
        Me.btnPalm.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnPalm, resources.GetString("btnPalm.ToolTip"))
        '
        'btnPsp
        '
        Me.btnPsp.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnPsp, "btnPsp")
        Me.btnPsp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPsp.ForeColor = System.Drawing.Color.Black
        Me.btnPsp.GlowColor = System.Drawing.Color.Crimson
        Me.btnPsp.Image = My.Resources.Resources.PSP
        Me.btnPsp.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnPsp.Name = "btnPsp"
        Me.btnPsp.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnPsp, resources.GetString("btnPsp.ToolTip"))
        '
        'btnPs3
        '
        Me.btnPs3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnPs3, "btnPs3")
        Me.btnPs3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPs3.ForeColor = System.Drawing.Color.Black
        Me.btnPs3.GlowColor = System.Drawing.Color.Crimson
        Me.btnPs3.Image = My.Resources.Resources.Ps3
        Me.btnPs3.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnPs3.Name = "btnPs3"
        Me.btnPs3.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnPs3, resources.GetString("btnPs3.ToolTip"))
        '
        'btnZen
        '
        Me.btnZen.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnZen, "btnZen")
        Me.btnZen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnZen.ForeColor = System.Drawing.Color.Black
        Me.btnZen.GlowColor = System.Drawing.Color.Crimson
        Me.btnZen.Image = My.Resources.Resources.zen
        Me.btnZen.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnZen.Name = "btnZen"
        Me.btnZen.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnZen, resources.GetString("btnZen.ToolTip"))
        '
        'btnRockbox
        '
        Me.btnRockbox.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnRockbox, "btnRockbox")
        Me.btnRockbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRockbox.ForeColor = System.Drawing.Color.Black
        Me.btnRockbox.GlowColor = System.Drawing.Color.Crimson
        Me.btnRockbox.Image = My.Resources.Resources.rockbox
        Me.btnRockbox.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnRockbox.Name = "btnRockbox"
        Me.btnRockbox.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnRockbox, resources.GetString("btnRockbox.ToolTip"))
        '
        'btnBravia
        '
        Me.btnBravia.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnBravia, "btnBravia")
        Me.btnBravia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBravia.ForeColor = System.Drawing.Color.Black
        Me.btnBravia.GlowColor = System.Drawing.Color.Crimson
        Me.btnBravia.Image = My.Resources.Resources.bravia
        Me.btnBravia.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnBravia.Name = "btnBravia"
        Me.btnBravia.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnBravia, resources.GetString("btnBravia.ToolTip"))
        '
        'btnMobile
        '
        Me.btnMobile.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnMobile, "btnMobile")
        Me.btnMobile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMobile.ForeColor = System.Drawing.Color.Black
        Me.btnMobile.GlowColor = System.Drawing.Color.Crimson
        Me.btnMobile.Image = My.Resources.Resources.mobilephone
        Me.btnMobile.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnMobile.Name = "btnMobile"
        Me.btnMobile.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnMobile, resources.GetString("btnMobile.ToolTip"))
        '
        'btnNokia
        '
        Me.btnNokia.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnNokia, "btnNokia")
        Me.btnNokia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNokia.ForeColor = System.Drawing.Color.Black
        Me.btnNokia.GlowColor = System.Drawing.Color.Crimson
        Me.btnNokia.Image = My.Resources.Resources.Nokia
        Me.btnNokia.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnNokia.Name = "btnNokia"
        Me.btnNokia.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnNokia, resources.GetString("btnNokia.ToolTip"))
        '
        'btnAac
        '
        Me.btnAac.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnAac, "btnAac")
        Me.btnAac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAac.ForeColor = System.Drawing.Color.Black
        Me.btnAac.GlowColor = System.Drawing.Color.Crimson
        Me.btnAac.Image = My.Resources.Resources.aac
        Me.btnAac.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnAac.Name = "btnAac"
        Me.btnAac.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnAac, resources.GetString("btnAac.ToolTip"))
        '
        'btnMp2
        '
        Me.btnMp2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnMp2, "btnMp2")
        Me.btnMp2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMp2.ForeColor = System.Drawing.Color.Black
        Me.btnMp2.GlowColor = System.Drawing.Color.Crimson
        Me.btnMp2.Image = My.Resources.Resources.mp2
        Me.btnMp2.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnMp2.Name = "btnMp2"
        Me.btnMp2.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnMp2, resources.GetString("btnMp2.ToolTip"))
        '
        'btnWav
        '
        Me.btnWav.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnWav, "btnWav")
        Me.btnWav.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWav.ForeColor = System.Drawing.Color.Black
        Me.btnWav.GlowColor = System.Drawing.Color.Crimson
        Me.btnWav.Image = My.Resources.Resources.wav
        Me.btnWav.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnWav.Name = "btnWav"
        Me.btnWav.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnWav, resources.GetString("btnWav.ToolTip"))
        '
        'btnFlac
        '
        Me.btnFlac.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnFlac, "btnFlac")
        Me.btnFlac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFlac.ForeColor = System.Drawing.Color.Black
        Me.btnFlac.GlowColor = System.Drawing.Color.Crimson
        Me.btnFlac.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnFlac.Name = "btnFlac"
        Me.btnFlac.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnFlac, resources.GetString("btnFlac.ToolTip"))
        '
        'btnVob
        '
        Me.btnVob.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnVob, "btnVob")
        Me.btnVob.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVob.ForeColor = System.Drawing.Color.Black
        Me.btnVob.GlowColor = System.Drawing.Color.Crimson
        Me.btnVob.Image = My.Resources.Resources.vob
        Me.btnVob.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnVob.Name = "btnVob"
        Me.btnVob.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnVob, resources.GetString("btnVob.ToolTip"))
        '
        'btnRm
        '
        Me.btnRm.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnRm, "btnRm")
        Me.btnRm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRm.ForeColor = System.Drawing.Color.Black
        Me.btnRm.GlowColor = System.Drawing.Color.Crimson
        Me.btnRm.Image = My.Resources.Resources.rm1
        Me.btnRm.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnRm.Name = "btnRm"
        Me.btnRm.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnRm, resources.GetString("btnRm.ToolTip"))
        '
        'btnMkv
        '
        Me.btnMkv.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnMkv, "btnMkv")
        Me.btnMkv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMkv.ForeColor = System.Drawing.Color.Black
        Me.btnMkv.GlowColor = System.Drawing.Color.Crimson
        Me.btnMkv.Image = My.Resources.Resources.mkv11
        Me.btnMkv.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnMkv.Name = "btnMkv"
        Me.btnMkv.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnMkv, resources.GetString("btnMkv.ToolTip"))
        '
        'btnSwfAV
        '
        Me.btnSwfAV.AutoEllipsis = True
        Me.btnSwfAV.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnSwfAV, "btnSwfAV")
        Me.btnSwfAV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSwfAV.ForeColor = System.Drawing.Color.Black
        Me.btnSwfAV.GlowColor = System.Drawing.Color.Crimson
        Me.btnSwfAV.Image = My.Resources.Resources.swf
        Me.btnSwfAV.InnerBorderColor = System.Drawing.Color.DarkSlateGray
        Me.btnSwfAV.Name = "btnSwfAV"
        Me.btnSwfAV.OuterBorderColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnSwfAV, resources.GetString("btnSwfAV.ToolTip"))
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ToolTip1.ForeColor = System.Drawing.Color.White
        '
        'comboboxFrameSize
        '
        Me.comboboxFrameSize.BackColor = System.Drawing.Color.White
        Me.comboboxFrameSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboboxFrameSize, "comboboxFrameSize")
        Me.comboboxFrameSize.ForeColor = System.Drawing.Color.Black
        Me.comboboxFrameSize.FormattingEnabled = True
        Me.comboboxFrameSize.Items.AddRange(New Object() {resources.GetString("comboboxFrameSize.Items"), resources.GetString("comboboxFrameSize.Items1"), resources.GetString("comboboxFrameSize.Items2"), resources.GetString("comboboxFrameSize.Items3"), resources.GetString("comboboxFrameSize.Items4"), resources.GetString("comboboxFrameSize.Items5"), resources.GetString("comboboxFrameSize.Items6"), resources.GetString("comboboxFrameSize.Items7"), resources.GetString("comboboxFrameSize.Items8"), resources.GetString("comboboxFrameSize.Items9"), resources.GetString("comboboxFrameSize.Items10"), resources.GetString("comboboxFrameSize.Items11"), resources.GetString("comboboxFrameSize.Items12"), resources.GetString("comboboxFrameSize.Items13"), resources.GetString("comboboxFrameSize.Items14"), resources.GetString("comboboxFrameSize.Items15"), resources.GetString("comboboxFrameSize.Items16"), resources.GetString("comboboxFrameSize.Items17"), resources.GetString("comboboxFrameSize.Items18"), resources.GetString("comboboxFrameSize.Items19"), resources.GetString("comboboxFrameSize.Items20"), resources.GetString("comboboxFrameSize.Items21"), resources.GetString("comboboxFrameSize.Items22"), resources.GetString("comboboxFrameSize.Items23"), resources.GetString("comboboxFrameSize.Items24"), resources.GetString("comboboxFrameSize.Items25"), resources.GetString("comboboxFrameSize.Items26"), resources.GetString("comboboxFrameSize.Items27"), resources.GetString("comboboxFrameSize.Items28"), resources.GetString("comboboxFrameSize.Items29"), resources.GetString("comboboxFrameSize.Items30"), resources.GetString("comboboxFrameSize.Items31"), resources.GetString("comboboxFrameSize.Items32"), resources.GetString("comboboxFrameSize.Items33"), resources.GetString("comboboxFrameSize.Items34"), resources.GetString("comboboxFrameSize.Items35"), resources.GetString("comboboxFrameSize.Items36"), resources.GetString("comboboxFrameSize.Items37"), resources.GetString("comboboxFrameSize.Items38"), resources.GetString("comboboxFrameSize.Items39"), resources.GetString("comboboxFrameSize.Items40"), resources.GetString("comboboxFrameSize.Items41")})
        Me.comboboxFrameSize.Name = "comboboxFrameSize"
        Me.ToolTip1.SetToolTip(Me.comboboxFrameSize, resources.GetString("comboboxFrameSize.ToolTip"))
        '
        'numericupdownHeight
        '
        Me.numericupdownHeight.BackColor = System.Drawing.Color.White
        Me.numericupdownHeight.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.numericupdownHeight, "numericupdownHeight")
        Me.numericupdownHeight.Maximum = New Decimal(New Integer() {1080, 0, 0, 0})
        Me.numericupdownHeight.Name = "numericupdownHeight"
        Me.ToolTip1.SetToolTip(Me.numericupdownHeight, resources.GetString("numericupdownHeight.ToolTip"))
        '
        'numericupdownWidth
        '
        Me.numericupdownWidth.BackColor = System.Drawing.Color.White
        Me.numericupdownWidth.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.numericupdownWidth, "numericupdownWidth")
        Me.numericupdownWidth.Maximum = New Decimal(New Integer() {1920, 0, 0, 0})
        Me.numericupdownWidth.Name = "numericupdownWidth"
        Me.ToolTip1.SetToolTip(Me.numericupdownWidth, resources.GetString("numericupdownWidth.ToolTip"))
        '
        'comboboxFrameRate
        '
        Me.comboboxFrameRate.BackColor = System.Drawing.Color.White
        Me.comboboxFrameRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboboxFrameRate, "comboboxFrameRate")
        Me.comboboxFrameRate.ForeColor = System.Drawing.Color.Black
        Me.comboboxFrameRate.FormattingEnabled = True
        Me.comboboxFrameRate.Items.AddRange(New Object() {resources.GetString("comboboxFrameRate.Items"), resources.GetString("comboboxFrameRate.Items1"), resources.GetString("comboboxFrameRate.Items2"), resources.GetString("comboboxFrameRate.Items3"), resources.GetString("comboboxFrameRate.Items4"), resources.GetString("comboboxFrameRate.Items5"), resources.GetString("comboboxFrameRate.Items6"), resources.GetString("comboboxFrameRate.Items7"), resources.GetString("comboboxFrameRate.Items8"), resources.GetString("comboboxFrameRate.Items9"), resources.GetString("comboboxFrameRate.Items10"), resources.GetString("comboboxFrameRate.Items11"), resources.GetString("comboboxFrameRate.Items12"), resources.GetString("comboboxFrameRate.Items13"), resources.GetString("comboboxFrameRate.Items14"), resources.GetString("comboboxFrameRate.Items15"), resources.GetString("comboboxFrameRate.Items16"), resources.GetString("comboboxFrameRate.Items17")})
        Me.comboboxFrameRate.Name = "comboboxFrameRate"
        Me.ToolTip1.SetToolTip(Me.comboboxFrameRate, resources.GetString("comboboxFrameRate.ToolTip"))
        '
        'comboboxAspectRatio
        '
        Me.comboboxAspectRatio.BackColor = System.Drawing.Color.White
        Me.comboboxAspectRatio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboboxAspectRatio, "comboboxAspectRatio")
        Me.comboboxAspectRatio.ForeColor = System.Drawing.Color.Black
        Me.comboboxAspectRatio.FormattingEnabled = True
        Me.comboboxAspectRatio.Items.AddRange(New Object() {resources.GetString("comboboxAspectRatio.Items"), resources.GetString("comboboxAspectRatio.Items1"), resources.GetString("comboboxAspectRatio.Items2"), resources.GetString("comboboxAspectRatio.Items3"), resources.GetString("comboboxAspectRatio.Items4"), resources.GetString("comboboxAspectRatio.Items5")})
        Me.comboboxAspectRatio.Name = "comboboxAspectRatio"
        Me.ToolTip1.SetToolTip(Me.comboboxAspectRatio, resources.GetString("comboboxAspectRatio.ToolTip"))
        '
        'comboboxVideoBitrate
        '
        Me.comboboxVideoBitrate.BackColor = System.Drawing.Color.White
        Me.comboboxVideoBitrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxVideoBitrate.ForeColor = System.Drawing.Color.Black
        Me.comboboxVideoBitrate.FormattingEnabled = True
        Me.comboboxVideoBitrate.Items.AddRange(New Object() {resources.GetString("comboboxVideoBitrate.Items"), resources.GetString("comboboxVideoBitrate.Items1"), resources.GetString("comboboxVideoBitrate.Items2"), resources.GetString("comboboxVideoBitrate.Items3"), resources.GetString("comboboxVideoBitrate.Items4"), resources.GetString("comboboxVideoBitrate.Items5"), resources.GetString("comboboxVideoBitrate.Items6"), resources.GetString("comboboxVideoBitrate.Items7"), resources.GetString("comboboxVideoBitrate.Items8"), resources.GetString("comboboxVideoBitrate.Items9"), resources.GetString("comboboxVideoBitrate.Items10"), resources.GetString("comboboxVideoBitrate.Items11"), resources.GetString("comboboxVideoBitrate.Items12"), resources.GetString("comboboxVideoBitrate.Items13"), resources.GetString("comboboxVideoBitrate.Items14"), resources.GetString("comboboxVideoBitrate.Items15"), resources.GetString("comboboxVideoBitrate.Items16"), resources.GetString("comboboxVideoBitrate.Items17"), resources.GetString("comboboxVideoBitrate.Items18"), resources.GetString("comboboxVideoBitrate.Items19"), resources.GetString("comboboxVideoBitrate.Items20"), resources.GetString("comboboxVideoBitrate.Items21")})
        resources.ApplyResources(Me.comboboxVideoBitrate, "comboboxVideoBitrate")
        Me.comboboxVideoBitrate.Name = "comboboxVideoBitrate"
        Me.ToolTip1.SetToolTip(Me.comboboxVideoBitrate, resources.GetString("comboboxVideoBitrate.ToolTip"))
        '
        'comboboxAudioBitrate
        '
        Me.comboboxAudioBitrate.BackColor = System.Drawing.Color.White
        Me.comboboxAudioBitrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboboxAudioBitrate, "comboboxAudioBitrate")
        Me.comboboxAudioBitrate.ForeColor = System.Drawing.Color.Black
        Me.comboboxAudioBitrate.FormattingEnabled = True
        Me.comboboxAudioBitrate.Items.AddRange(New Object() {resources.GetString("comboboxAudioBitrate.Items"), resources.GetString("comboboxAudioBitrate.Items1"), resources.GetString("comboboxAudioBitrate.Items2"), resources.GetString("comboboxAudioBitrate.Items3"), resources.GetString("comboboxAudioBitrate.Items4"), resources.GetString("comboboxAudioBitrate.Items5"), resources.GetString("comboboxAudioBitrate.Items6"), resources.GetString("comboboxAudioBitrate.Items7"), resources.GetString("comboboxAudioBitrate.Items8"), resources.GetString("comboboxAudioBitrate.Items9"), resources.GetString("comboboxAudioBitrate.Items10")})
        Me.comboboxAudioBitrate.Name = "comboboxAudioBitrate"
        Me.ToolTip1.SetToolTip(Me.comboboxAudioBitrate, resources.GetString("comboboxAudioBitrate.ToolTip"))
        '
        'comboboxAudioChannels
        '
        Me.comboboxAudioChannels.BackColor = System.Drawing.Color.White
        Me.comboboxAudioChannels.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboboxAudioChannels, "comboboxAudioChannels")
        Me.comboboxAudioChannels.ForeColor = System.Drawing.Color.Black
        Me.comboboxAudioChannels.FormattingEnabled = True
        Me.comboboxAudioChannels.Items.AddRange(New Object() {resources.GetString("comboboxAudioChannels.Items"), resources.GetString("comboboxAudioChannels.Items1"), resources.GetString("comboboxAudioChannels.Items2")})
        Me.comboboxAudioChannels.Name = "comboboxAudioChannels"
        Me.ToolTip1.SetToolTip(Me.comboboxAudioChannels, resources.GetString("comboboxAudioChannels.ToolTip"))
        '
        'comboboxSampleRate
        '
        Me.comboboxSampleRate.BackColor = System.Drawing.Color.White
        Me.comboboxSampleRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboboxSampleRate, "comboboxSampleRate")
        Me.comboboxSampleRate.ForeColor = System.Drawing.Color.Black
        Me.comboboxSampleRate.FormattingEnabled = True
        Me.comboboxSampleRate.Items.AddRange(New Object() {resources.GetString("comboboxSampleRate.Items"), resources.GetString("comboboxSampleRate.Items1"), resources.GetString("comboboxSampleRate.Items2"), resources.GetString("comboboxSampleRate.Items3"), resources.GetString("comboboxSampleRate.Items4"), resources.GetString("comboboxSampleRate.Items5"), resources.GetString("comboboxSampleRate.Items6"), resources.GetString("comboboxSampleRate.Items7"), resources.GetString("comboboxSampleRate.Items8"), resources.GetString("comboboxSampleRate.Items9")})
        Me.comboboxSampleRate.Name = "comboboxSampleRate"
        Me.ToolTip1.SetToolTip(Me.comboboxSampleRate, resources.GetString("comboboxSampleRate.ToolTip"))
        '
        'comboboxThreads
        '
        Me.comboboxThreads.BackColor = System.Drawing.Color.Silver
        Me.comboboxThreads.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.comboboxThreads, "comboboxThreads")
        Me.comboboxThreads.ForeColor = System.Drawing.Color.Black
        Me.comboboxThreads.FormattingEnabled = True
        Me.comboboxThreads.Items.AddRange(New Object() {resources.GetString("comboboxThreads.Items"), resources.GetString("comboboxThreads.Items1"), resources.GetString("comboboxThreads.Items2"), resources.GetString("comboboxThreads.Items3")})
        Me.comboboxThreads.Name = "comboboxThreads"
        Me.ToolTip1.SetToolTip(Me.comboboxThreads, resources.GetString("comboboxThreads.ToolTip"))
        '
        'groupboxVideoSettings
        '
        Me.groupboxVideoSettings.BackgroundColor = System.Drawing.Color.Transparent
        Me.groupboxVideoSettings.BackgroundGradientColor = System.Drawing.Color.White
        Me.groupboxVideoSettings.BackgroundGradientMode = CodeVendor.Controls.Grouper.GroupBoxGradientMode.None
        Me.groupboxVideoSettings.BorderColor = System.Drawing.Color.Gray
        Me.groupboxVideoSettings.BorderThickness = 1.0!
        Me.groupboxVideoSettings.Controls.Add(Me.lblHeight)
        Me.groupboxVideoSettings.Controls.Add(Me.lblWidth)
        Me.groupboxVideoSettings.Controls.Add(Me.comboboxFrameSize)
        Me.groupboxVideoSettings.Controls.Add(Me.lblFrameSize)
        Me.groupboxVideoSettings.Controls.Add(Me.numericupdownHeight)
        Me.groupboxVideoSettings.Controls.Add(Me.numericupdownWidth)
        Me.groupboxVideoSettings.Controls.Add(Me.comboboxFrameRate)
        Me.groupboxVideoSettings.Controls.Add(Me.comboboxAspectRatio)
        Me.groupboxVideoSettings.Controls.Add(Me.comboboxVideoBitrate)
        Me.groupboxVideoSettings.Controls.Add(Me.lblAspectRatio)
        Me.groupboxVideoSettings.Controls.Add(Me.lblFrameRate)
        Me.groupboxVideoSettings.Controls.Add(Me.lblVideoBitrate)
        Me.groupboxVideoSettings.CustomGroupBoxColor = System.Drawing.Color.DarkSlateGray
        resources.ApplyResources(Me.groupboxVideoSettings, "groupboxVideoSettings")
        Me.groupboxVideoSettings.ForeColor = System.Drawing.Color.White
        Me.groupboxVideoSettings.GroupImage = Nothing
        Me.groupboxVideoSettings.GroupTitle = "Video Settings"
        Me.groupboxVideoSettings.Name = "groupboxVideoSettings"
        Me.groupboxVideoSettings.PaintGroupBox = True
        Me.groupboxVideoSettings.RoundCorners = 10
        Me.groupboxVideoSettings.ShadowColor = System.Drawing.Color.DarkGray
        Me.groupboxVideoSettings.ShadowControl = False
        Me.groupboxVideoSettings.ShadowThickness = 3
        Me.ToolTip1.SetToolTip(Me.groupboxVideoSettings, resources.GetString("groupboxVideoSettings.ToolTip"))
        '
        'lblHeight
        '
        resources.ApplyResources(Me.lblHeight, "lblHeight")
        Me.lblHeight.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblHeight.Name = "lblHeight"
        '
        'lblWidth
        '
        resources.ApplyResources(Me.lblWidth, "lblWidth")
        Me.lblWidth.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblWidth.Name = "lblWidth"
        '
        'lblFrameSize
        '
        resources.ApplyResources(Me.lblFrameSize, "lblFrameSize")
        Me.lblFrameSize.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblFrameSize.Name = "lblFrameSize"
        '
        'lblAspectRatio
        '
        Me.lblAspectRatio.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblAspectRatio, "lblAspectRatio")
        Me.lblAspectRatio.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblAspectRatio.Name = "lblAspectRatio"
        '
        'lblFrameRate
        '
        resources.ApplyResources(Me.lblFrameRate, "lblFrameRate")
        Me.lblFrameRate.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblFrameRate.Name = "lblFrameRate"
        '
        'lblVideoBitrate
        '
        resources.ApplyResources(Me.lblVideoBitrate, "lblVideoBitrate")
        Me.lblVideoBitrate.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblVideoBitrate.Name = "lblVideoBitrate"
        '
        'groupboxAudioSettings
        '
        Me.groupboxAudioSettings.BackgroundColor = System.Drawing.Color.Transparent
        Me.groupboxAudioSettings.BackgroundGradientColor = System.Drawing.Color.White
        Me.groupboxAudioSettings.BackgroundGradientMode = CodeVendor.Controls.Grouper.GroupBoxGradientMode.None
        Me.groupboxAudioSettings.BorderColor = System.Drawing.Color.Gray
        Me.groupboxAudioSettings.BorderThickness = 1.0!
        Me.groupboxAudioSettings.Controls.Add(Me.Label8)
        Me.groupboxAudioSettings.Controls.Add(Me.comboboxAudioChannels)
        Me.groupboxAudioSettings.Controls.Add(Me.comboboxSampleRate)
        Me.groupboxAudioSettings.Controls.Add(Me.lblSamplerate)
        Me.groupboxAudioSettings.Controls.Add(Me.lblAudioChannel)
        Me.groupboxAudioSettings.Controls.Add(Me.comboboxAudioBitrate)
        Me.groupboxAudioSettings.Controls.Add(Me.lblAudioBitrate)
        Me.groupboxAudioSettings.CustomGroupBoxColor = System.Drawing.Color.DarkSlateGray
        resources.ApplyResources(Me.groupboxAudioSettings, "groupboxAudioSettings")
        Me.groupboxAudioSettings.ForeColor = System.Drawing.Color.White
        Me.groupboxAudioSettings.GroupImage = Nothing
        Me.groupboxAudioSettings.GroupTitle = "Audio Settings"
        Me.groupboxAudioSettings.Name = "groupboxAudioSettings"
        Me.groupboxAudioSettings.PaintGroupBox = True
        Me.groupboxAudioSettings.RoundCorners = 10
        Me.groupboxAudioSettings.ShadowColor = System.Drawing.Color.DarkGray
        Me.groupboxAudioSettings.ShadowControl = False
        Me.groupboxAudioSettings.ShadowThickness = 3
        Me.ToolTip1.SetToolTip(Me.groupboxAudioSettings, resources.GetString("groupboxAudioSettings.ToolTip"))
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Name = "Label8"
        '
        'lblSamplerate
        '
        resources.ApplyResources(Me.lblSamplerate, "lblSamplerate")
        Me.lblSamplerate.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblSamplerate.Name = "lblSamplerate"
        '
        'lblAudioChannel
        '
        resources.ApplyResources(Me.lblAudioChannel, "lblAudioChannel")
        Me.lblAudioChannel.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblAudioChannel.Name = "lblAudioChannel"
        '
        'lblAudioBitrate
        '
        resources.ApplyResources(Me.lblAudioBitrate, "lblAudioBitrate")
        Me.lblAudioBitrate.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblAudioBitrate.Name = "lblAudioBitrate"
        '
        'groupboxGeneralSettings
        '
        Me.groupboxGeneralSettings.BackgroundColor = System.Drawing.Color.Transparent
        Me.groupboxGeneralSettings.BackgroundGradientColor = System.Drawing.Color.White
        Me.groupboxGeneralSettings.BackgroundGradientMode = CodeVendor.Controls.Grouper.GroupBoxGradientMode.None
        Me.groupboxGeneralSettings.BorderColor = System.Drawing.Color.Gray
        Me.groupboxGeneralSettings.BorderThickness = 1.0!
        Me.groupboxGeneralSettings.Controls.Add(Me.lblSystemUsage)
        Me.groupboxGeneralSettings.Controls.Add(Me.comboboxThreads)
        Me.groupboxGeneralSettings.CustomGroupBoxColor = System.Drawing.Color.DarkSlateGray
        resources.ApplyResources(Me.groupboxGeneralSettings, "groupboxGeneralSettings")
        Me.groupboxGeneralSettings.ForeColor = System.Drawing.Color.White
        Me.groupboxGeneralSettings.GroupImage = Nothing
        Me.groupboxGeneralSettings.GroupTitle = "General Settings"
        Me.groupboxGeneralSettings.Name = "groupboxGeneralSettings"
        Me.groupboxGeneralSettings.PaintGroupBox = True
        Me.groupboxGeneralSettings.RoundCorners = 10
        Me.groupboxGeneralSettings.ShadowColor = System.Drawing.Color.DarkGray
        Me.groupboxGeneralSettings.ShadowControl = False
        Me.groupboxGeneralSettings.ShadowThickness = 3
        Me.ToolTip1.SetToolTip(Me.groupboxGeneralSettings, resources.GetString("groupboxGeneralSettings.ToolTip"))
        '
        'lblSystemUsage
        '
        resources.ApplyResources(Me.lblSystemUsage, "lblSystemUsage")
        Me.lblSystemUsage.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblSystemUsage.Name = "lblSystemUsage"
        '
        'btnAdvanced
        '
        Me.btnAdvanced.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.btnAdvanced, "btnAdvanced")
        Me.btnAdvanced.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvanced.ForeColor = System.Drawing.Color.Black
        Me.btnAdvanced.GlowColor = System.Drawing.Color.Transparent
        Me.btnAdvanced.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnAdvanced.Name = "btnAdvanced"
        Me.btnAdvanced.OuterBorderColor = System.Drawing.Color.DodgerBlue
        Me.ToolTip1.SetToolTip(Me.btnAdvanced, resources.GetString("btnAdvanced.ToolTip"))
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.GlowColor = System.Drawing.Color.Transparent
        Me.btnCancel.Image = My.Resources.Resources.cancel_16x16
        Me.btnCancel.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.OuterBorderColor = System.Drawing.Color.DodgerBlue
        Me.ToolTip1.SetToolTip(Me.btnCancel, resources.GetString("btnCancel.ToolTip"))
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOK.ForeColor = System.Drawing.Color.Black
        Me.btnOK.GlowColor = System.Drawing.Color.Transparent
        Me.btnOK.Image = My.Resources.Resources.ok_16x16
        Me.btnOK.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnOK.Name = "btnOK"
        Me.btnOK.OuterBorderColor = System.Drawing.Color.DodgerBlue
        Me.ToolTip1.SetToolTip(Me.btnOK, resources.GetString("btnOK.ToolTip"))
        '
        'btnResetSettings
        '
        Me.btnResetSettings.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.btnResetSettings, "btnResetSettings")
        Me.btnResetSettings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnResetSettings.ForeColor = System.Drawing.Color.Black
        Me.btnResetSettings.GlowColor = System.Drawing.Color.Transparent
        Me.btnResetSettings.Image = My.Resources.Resources.refresh1
        Me.btnResetSettings.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnResetSettings.Name = "btnResetSettings"
        Me.btnResetSettings.OuterBorderColor = System.Drawing.Color.DodgerBlue
        Me.ToolTip1.SetToolTip(Me.btnResetSettings, resources.GetString("btnResetSettings.ToolTip"))
        '
        'btnRestoreDefault
        '
        Me.btnRestoreDefault.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.btnRestoreDefault, "btnRestoreDefault")
        Me.btnRestoreDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRestoreDefault.ForeColor = System.Drawing.Color.Black
        Me.btnRestoreDefault.GlowColor = System.Drawing.Color.Transparent
        Me.btnRestoreDefault.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnRestoreDefault.Name = "btnRestoreDefault"
        Me.btnRestoreDefault.OuterBorderColor = System.Drawing.Color.DodgerBlue
        Me.ToolTip1.SetToolTip(Me.btnRestoreDefault, resources.GetString("btnRestoreDefault.ToolTip"))
        '
        'btnApplyPresets
        '
        Me.btnApplyPresets.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.btnApplyPresets, "btnApplyPresets")
        Me.btnApplyPresets.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnApplyPresets.ForeColor = System.Drawing.Color.Black
        Me.btnApplyPresets.GlowColor = System.Drawing.Color.Transparent
        Me.btnApplyPresets.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnApplyPresets.Name = "btnApplyPresets"
        Me.btnApplyPresets.OuterBorderColor = System.Drawing.Color.DodgerBlue
        Me.ToolTip1.SetToolTip(Me.btnApplyPresets, resources.GetString("btnApplyPresets.ToolTip"))
        '
        'btnSetasdefault
        '
        Me.btnSetasdefault.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.btnSetasdefault, "btnSetasdefault")
        Me.btnSetasdefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSetasdefault.ForeColor = System.Drawing.Color.Black
        Me.btnSetasdefault.GlowColor = System.Drawing.Color.Transparent
        Me.btnSetasdefault.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnSetasdefault.Name = "btnSetasdefault"
        Me.btnSetasdefault.OuterBorderColor = System.Drawing.Color.DodgerBlue
        Me.ToolTip1.SetToolTip(Me.btnSetasdefault, resources.GetString("btnSetasdefault.ToolTip"))
        '
        'bgWorkerFindDuration
        '
        Me.bgWorkerFindDuration.WorkerReportsProgress = True
        '
        'AVSettings
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.Controls.Add(Me.btnAdvanced)
        Me.Controls.Add(Me.groupboxGeneralSettings)
        Me.Controls.Add(Me.groupboxAudioSettings)
        Me.Controls.Add(Me.groupboxVideoSettings)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.flowpanelAVConversion)
        Me.Controls.Add(Me.listboxSubOptions)
        Me.Controls.Add(Me.btnApplyPresets)
        Me.Controls.Add(Me.btnResetSettings)
        Me.Controls.Add(Me.btnRestoreDefault)
        Me.Controls.Add(Me.btnSetasdefault)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "AVSettings"
        Me.flowpanelAVConversion.ResumeLayout(False)
        CType(Me.numericupdownHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericupdownWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupboxVideoSettings.ResumeLayout(False)
        Me.groupboxVideoSettings.PerformLayout()
        Me.groupboxAudioSettings.ResumeLayout(False)
        Me.groupboxAudioSettings.PerformLayout()
        Me.groupboxGeneralSettings.ResumeLayout(False)
        Me.groupboxGeneralSettings.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents listboxSubOptions As System.Windows.Forms.ListBox
    Friend WithEvents flowpanelAVConversion As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnOK As CodeVendor.Controls.GlassButton
    Friend WithEvents btnCancel As CodeVendor.Controls.GlassButton
    Friend WithEvents btnSetasdefault As CodeVendor.Controls.GlassButton
    Friend WithEvents btnApplyPresets As CodeVendor.Controls.GlassButton
    Friend WithEvents btnRestoreDefault As CodeVendor.Controls.GlassButton
    Friend WithEvents btnResetSettings As CodeVendor.Controls.GlassButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnAvi As CodeVendor.Controls.GlassButton
    Friend WithEvents btnMp3 As CodeVendor.Controls.GlassButton
    Friend WithEvents btnMpg As CodeVendor.Controls.GlassButton
    Friend WithEvents btnFlv As CodeVendor.Controls.GlassButton
    Friend WithEvents btnWma As CodeVendor.Controls.GlassButton
    Friend WithEvents btnWmv As CodeVendor.Controls.GlassButton
    Friend WithEvents btnMp4 As CodeVendor.Controls.GlassButton
    Friend WithEvents btn3gp As CodeVendor.Controls.GlassButton
    Friend WithEvents btnOgg As CodeVendor.Controls.GlassButton
    Friend WithEvents btnQuickTime As CodeVendor.Controls.GlassButton
    Friend WithEvents btnDv As CodeVendor.Controls.GlassButton
    Friend WithEvents btnAndroid As CodeVendor.Controls.GlassButton
    Friend WithEvents btnDvd As CodeVendor.Controls.GlassButton
    Friend WithEvents btnBlackberry As CodeVendor.Controls.GlassButton
    Friend WithEvents btnipod As CodeVendor.Controls.GlassButton
    Friend WithEvents btnVcd As CodeVendor.Controls.GlassButton
    Friend WithEvents btnLg As CodeVendor.Controls.GlassButton
    Friend WithEvents btnPalm As CodeVendor.Controls.GlassButton
    Friend WithEvents btnPsp As CodeVendor.Controls.GlassButton
    Friend WithEvents btnPs3 As CodeVendor.Controls.GlassButton
    Friend WithEvents btnZen As CodeVendor.Controls.GlassButton
    Friend WithEvents btnRockbox As CodeVendor.Controls.GlassButton
    Friend WithEvents btnBravia As CodeVendor.Controls.GlassButton
    Friend WithEvents btnMobile As CodeVendor.Controls.GlassButton
    Friend WithEvents btnNokia As CodeVendor.Controls.GlassButton
    Friend WithEvents btnAac As CodeVendor.Controls.GlassButton
    Friend WithEvents btnMp2 As CodeVendor.Controls.GlassButton
    Friend WithEvents btnWav As CodeVendor.Controls.GlassButton
    Friend WithEvents btnFlac As CodeVendor.Controls.GlassButton
    Friend WithEvents btnVob As CodeVendor.Controls.GlassButton
    Friend WithEvents btnRm As CodeVendor.Controls.GlassButton
    Private WithEvents groupboxVideoSettings As CodeVendor.Controls.Grouper
    Friend WithEvents lblHeight As System.Windows.Forms.Label
    Friend WithEvents lblWidth As System.Windows.Forms.Label
    Friend WithEvents comboboxFrameSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblFrameSize As System.Windows.Forms.Label
    Friend WithEvents numericupdownHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents numericupdownWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents comboboxFrameRate As System.Windows.Forms.ComboBox
    Friend WithEvents comboboxAspectRatio As System.Windows.Forms.ComboBox
    Friend WithEvents comboboxVideoBitrate As System.Windows.Forms.ComboBox
    Friend WithEvents lblAspectRatio As System.Windows.Forms.Label
    Friend WithEvents lblFrameRate As System.Windows.Forms.Label
    Friend WithEvents lblVideoBitrate As System.Windows.Forms.Label
    Private WithEvents groupboxAudioSettings As CodeVendor.Controls.Grouper
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents comboboxAudioChannels As System.Windows.Forms.ComboBox
    Friend WithEvents comboboxSampleRate As System.Windows.Forms.ComboBox
    Friend WithEvents lblSamplerate As System.Windows.Forms.Label
    Friend WithEvents lblAudioChannel As System.Windows.Forms.Label
    Friend WithEvents comboboxAudioBitrate As System.Windows.Forms.ComboBox
    Friend WithEvents lblAudioBitrate As System.Windows.Forms.Label
    Friend WithEvents comboboxThreads As System.Windows.Forms.ComboBox
    Friend WithEvents lblSystemUsage As System.Windows.Forms.Label
    Private WithEvents groupboxGeneralSettings As CodeVendor.Controls.Grouper
    Friend WithEvents btnAdvanced As CodeVendor.Controls.GlassButton
    Friend WithEvents btnMkv As CodeVendor.Controls.GlassButton
    Friend WithEvents btnSwfAV As CodeVendor.Controls.GlassButton
    Friend WithEvents bgWorkerFindDuration As System.ComponentModel.BackgroundWorker
End Class
