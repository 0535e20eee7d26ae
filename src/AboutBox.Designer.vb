<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox))
        Me.GroupBoxcontact = New CodeVendor.Controls.Grouper()
        Me.lblEmailid = New System.Windows.Forms.Label()
        Me.lblContactus = New System.Windows.Forms.Label()
        Me.lblBullsHitmail = New System.Windows.Forms.Label()
        Me.LnkIxteto = New System.Windows.Forms.LinkLabel()
        Me.lblProductInfoat = New System.Windows.Forms.Label()
        Me.lnkBullsHitConverter = New System.Windows.Forms.LinkLabel()
        Me.lblDevelopersInfoat = New System.Windows.Forms.Label()
        Me.GroupBoxproduct = New CodeVendor.Controls.Grouper()
        Me.lblSerialNumberValue = New System.Windows.Forms.Label()
        Me.lblSerialNo = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblBullsHitConverter = New System.Windows.Forms.Label()
        Me.lblProduct = New System.Windows.Forms.Label()
        Me.lblVersionValue = New System.Windows.Forms.Label()
        Me.lblBroovinfoServPvtLtd = New System.Windows.Forms.Label()
        Me.lblDevelopedby = New System.Windows.Forms.Label()
        Me.GroupBoxcredits = New CodeVendor.Controls.Grouper()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBoxcontact.SuspendLayout()
        Me.GroupBoxproduct.SuspendLayout()
        Me.GroupBoxcredits.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxcontact
        '
        Me.GroupBoxcontact.BackgroundColor = System.Drawing.Color.Transparent
        Me.GroupBoxcontact.BackgroundGradientColor = System.Drawing.Color.White
        Me.GroupBoxcontact.BackgroundGradientMode = CodeVendor.Controls.Grouper.GroupBoxGradientMode.None
        Me.GroupBoxcontact.BorderColor = System.Drawing.Color.Gray
        Me.GroupBoxcontact.BorderThickness = 1.0!
        Me.GroupBoxcontact.Controls.Add(Me.lblEmailid)
        Me.GroupBoxcontact.Controls.Add(Me.lblContactus)
        Me.GroupBoxcontact.Controls.Add(Me.lblBullsHitmail)
        Me.GroupBoxcontact.Controls.Add(Me.LnkIxteto)
        Me.GroupBoxcontact.Controls.Add(Me.lblProductInfoat)
        Me.GroupBoxcontact.Controls.Add(Me.lnkBullsHitConverter)
        Me.GroupBoxcontact.Controls.Add(Me.lblDevelopersInfoat)
        Me.GroupBoxcontact.CustomGroupBoxColor = System.Drawing.Color.DarkSlateGray
        resources.ApplyResources(Me.GroupBoxcontact, "GroupBoxcontact")
        Me.GroupBoxcontact.ForeColor = System.Drawing.Color.White
        Me.GroupBoxcontact.GroupImage = Nothing
        Me.GroupBoxcontact.GroupTitle = "Contact Us"
        Me.GroupBoxcontact.Name = "GroupBoxcontact"
        Me.GroupBoxcontact.PaintGroupBox = True
        Me.GroupBoxcontact.RoundCorners = 10
        Me.GroupBoxcontact.ShadowColor = System.Drawing.Color.DarkGray
        Me.GroupBoxcontact.ShadowControl = False
        Me.GroupBoxcontact.ShadowThickness = 3
        '
        'lblEmailid
        '
        resources.ApplyResources(Me.lblEmailid, "lblEmailid")
        Me.lblEmailid.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEmailid.Name = "lblEmailid"
        '
        'lblContactus
        '
        resources.ApplyResources(Me.lblContactus, "lblContactus")
        Me.lblContactus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblContactus.Name = "lblContactus"
        '
        'lblBullsHitmail
        '
        resources.ApplyResources(Me.lblBullsHitmail, "lblBullsHitmail")
        Me.lblBullsHitmail.ForeColor = System.Drawing.Color.Black
        Me.lblBullsHitmail.Name = "lblBullsHitmail"
        '
        'LnkIxteto
        '
        resources.ApplyResources(Me.LnkIxteto, "LnkIxteto")
        Me.LnkIxteto.LinkColor = System.Drawing.Color.MediumBlue
        Me.LnkIxteto.Name = "LnkIxteto"
        Me.LnkIxteto.TabStop = True
        '
        'lblProductInfoat
        '
        resources.ApplyResources(Me.lblProductInfoat, "lblProductInfoat")
        Me.lblProductInfoat.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblProductInfoat.Name = "lblProductInfoat"
        '
        'lnkBullsHitConverter
        '
        resources.ApplyResources(Me.lnkBullsHitConverter, "lnkBullsHitConverter")
        Me.lnkBullsHitConverter.LinkColor = System.Drawing.Color.MediumBlue
        Me.lnkBullsHitConverter.Name = "lnkBullsHitConverter"
        Me.lnkBullsHitConverter.TabStop = True
        '
        'lblDevelopersInfoat
        '
        resources.ApplyResources(Me.lblDevelopersInfoat, "lblDevelopersInfoat")
        Me.lblDevelopersInfoat.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDevelopersInfoat.Name = "lblDevelopersInfoat"
        '
        'GroupBoxproduct
        '
        Me.GroupBoxproduct.BackgroundColor = System.Drawing.Color.Transparent
        Me.GroupBoxproduct.BackgroundGradientColor = System.Drawing.Color.White
        Me.GroupBoxproduct.BackgroundGradientMode = CodeVendor.Controls.Grouper.GroupBoxGradientMode.None
        Me.GroupBoxproduct.BorderColor = System.Drawing.Color.Gray
        Me.GroupBoxproduct.BorderThickness = 1.0!
        Me.GroupBoxproduct.Controls.Add(Me.lblSerialNumberValue)
        Me.GroupBoxproduct.Controls.Add(Me.lblSerialNo)
        Me.GroupBoxproduct.Controls.Add(Me.lblVersion)
        Me.GroupBoxproduct.Controls.Add(Me.lblBullsHitConverter)
        Me.GroupBoxproduct.Controls.Add(Me.lblProduct)
        Me.GroupBoxproduct.Controls.Add(Me.lblVersionValue)
        Me.GroupBoxproduct.Controls.Add(Me.lblBroovinfoServPvtLtd)
        Me.GroupBoxproduct.Controls.Add(Me.lblDevelopedby)
        Me.GroupBoxproduct.CustomGroupBoxColor = System.Drawing.Color.DarkSlateGray
        resources.ApplyResources(Me.GroupBoxproduct, "GroupBoxproduct")
        Me.GroupBoxproduct.ForeColor = System.Drawing.Color.White
        Me.GroupBoxproduct.GroupImage = Nothing
        Me.GroupBoxproduct.GroupTitle = "Product"
        Me.GroupBoxproduct.Name = "GroupBoxproduct"
        Me.GroupBoxproduct.PaintGroupBox = True
        Me.GroupBoxproduct.RoundCorners = 10
        Me.GroupBoxproduct.ShadowColor = System.Drawing.Color.DarkGray
        Me.GroupBoxproduct.ShadowControl = False
        Me.GroupBoxproduct.ShadowThickness = 3
        '
        'lblSerialNumberValue
        '
        resources.ApplyResources(Me.lblSerialNumberValue, "lblSerialNumberValue")
        Me.lblSerialNumberValue.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblSerialNumberValue.Name = "lblSerialNumberValue"
        '
        'lblSerialNo
        '
        resources.ApplyResources(Me.lblSerialNo, "lblSerialNo")
        Me.lblSerialNo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblSerialNo.Name = "lblSerialNo"
        '
        'lblVersion
        '
        resources.ApplyResources(Me.lblVersion, "lblVersion")
        Me.lblVersion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblVersion.Name = "lblVersion"
        '
        'lblBullsHitConverter
        '
        resources.ApplyResources(Me.lblBullsHitConverter, "lblBullsHitConverter")
        Me.lblBullsHitConverter.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblBullsHitConverter.Name = "lblBullsHitConverter"
        '
        'lblProduct
        '
        resources.ApplyResources(Me.lblProduct, "lblProduct")
        Me.lblProduct.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblProduct.Name = "lblProduct"
        '
        'lblVersionValue
        '
        resources.ApplyResources(Me.lblVersionValue, "lblVersionValue")
        Me.lblVersionValue.ForeColor = System.Drawing.Color.Black
        Me.lblVersionValue.Name = "lblVersionValue"
        '
        'lblBroovinfoServPvtLtd
        '
        resources.ApplyResources(Me.lblBroovinfoServPvtLtd, "lblBroovinfoServPvtLtd")
        Me.lblBroovinfoServPvtLtd.ForeColor = System.Drawing.Color.Black
        Me.lblBroovinfoServPvtLtd.Name = "lblBroovinfoServPvtLtd"
        '
        'lblDevelopedby
        '
        resources.ApplyResources(Me.lblDevelopedby, "lblDevelopedby")
        Me.lblDevelopedby.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDevelopedby.Name = "lblDevelopedby"
        '
        'GroupBoxcredits
        '
        Me.GroupBoxcredits.BackgroundColor = System.Drawing.Color.Transparent
        Me.GroupBoxcredits.BackgroundGradientColor = System.Drawing.Color.White
        Me.GroupBoxcredits.BackgroundGradientMode = CodeVendor.Controls.Grouper.GroupBoxGradientMode.None
        Me.GroupBoxcredits.BorderColor = System.Drawing.Color.Gray
        Me.GroupBoxcredits.BorderThickness = 1.0!
        Me.GroupBoxcredits.Controls.Add(Me.lblCredits)
        Me.GroupBoxcredits.Controls.Add(Me.Label1)
        Me.GroupBoxcredits.Controls.Add(Me.Label9)
        Me.GroupBoxcredits.Controls.Add(Me.Label10)
        Me.GroupBoxcredits.Controls.Add(Me.Label8)
        Me.GroupBoxcredits.Controls.Add(Me.Label7)
        Me.GroupBoxcredits.CustomGroupBoxColor = System.Drawing.Color.DarkSlateGray
        resources.ApplyResources(Me.GroupBoxcredits, "GroupBoxcredits")
        Me.GroupBoxcredits.ForeColor = System.Drawing.Color.White
        Me.GroupBoxcredits.GroupImage = Nothing
        Me.GroupBoxcredits.GroupTitle = "Credits"
        Me.GroupBoxcredits.Name = "GroupBoxcredits"
        Me.GroupBoxcredits.PaintGroupBox = True
        Me.GroupBoxcredits.RoundCorners = 10
        Me.GroupBoxcredits.ShadowColor = System.Drawing.Color.DarkGray
        Me.GroupBoxcredits.ShadowControl = False
        Me.GroupBoxcredits.ShadowThickness = 3
        '
        'lblCredits
        '
        resources.ApplyResources(Me.lblCredits, "lblCredits")
        Me.lblCredits.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCredits.Name = "lblCredits"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label10.Name = "Label10"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Name = "Label7"
        '
        'AboutBox
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.Controls.Add(Me.GroupBoxcredits)
        Me.Controls.Add(Me.GroupBoxproduct)
        Me.Controls.Add(Me.GroupBoxcontact)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox"
        Me.ShowInTaskbar = False
        Me.GroupBoxcontact.ResumeLayout(False)
        Me.GroupBoxcontact.PerformLayout()
        Me.GroupBoxproduct.ResumeLayout(False)
        Me.GroupBoxproduct.PerformLayout()
        Me.GroupBoxcredits.ResumeLayout(False)
        Me.GroupBoxcredits.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents GroupBoxcontact As CodeVendor.Controls.Grouper
    Friend WithEvents lblEmailid As System.Windows.Forms.Label
    Friend WithEvents lblBullsHitmail As System.Windows.Forms.Label
    Friend WithEvents LnkIxteto As System.Windows.Forms.LinkLabel
    Friend WithEvents lblProductInfoat As System.Windows.Forms.Label
    Friend WithEvents lnkBullsHitConverter As System.Windows.Forms.LinkLabel
    Friend WithEvents lblDevelopersInfoat As System.Windows.Forms.Label
    Private WithEvents GroupBoxproduct As CodeVendor.Controls.Grouper
    Friend WithEvents lblSerialNo As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblBullsHitConverter As System.Windows.Forms.Label
    Friend WithEvents lblProduct As System.Windows.Forms.Label
    Friend WithEvents lblVersionValue As System.Windows.Forms.Label
    Friend WithEvents lblBroovinfoServPvtLtd As System.Windows.Forms.Label
    Friend WithEvents lblDevelopedby As System.Windows.Forms.Label
    Private WithEvents GroupBoxcredits As CodeVendor.Controls.Grouper
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblSerialNumberValue As System.Windows.Forms.Label
    Friend WithEvents lblContactus As System.Windows.Forms.Label
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
