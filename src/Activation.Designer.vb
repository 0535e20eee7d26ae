<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Activation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Activation))
        Me.lblBullsHitConverter = New System.Windows.Forms.Label()
        Me.lblActivationkey_desc = New System.Windows.Forms.Label()
        Me.TrialUpdateLabel = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtbox3Authorization = New System.Windows.Forms.TextBox()
        Me.txtbox2Authorization = New System.Windows.Forms.TextBox()
        Me.txtbox3Serial = New System.Windows.Forms.TextBox()
        Me.txtbox2Serial = New System.Windows.Forms.TextBox()
        Me.txtbox1Serial = New System.Windows.Forms.TextBox()
        Me.txtbox1Authorization = New System.Windows.Forms.TextBox()
        Me.btnStartTrial = New GlassButton()
        Me.btnBuyNow = New GlassButton()
        Me.btnRunTrial = New GlassButton()
        Me.btnActivate = New GlassButton()
        Me.btnQuit = New GlassButton()
        Me.groupboxActivation = New CodeVendor.Controls.Grouper()
        Me.lblClickActivate_Desc = New System.Windows.Forms.Label()
        Me.lblSerialNumber = New System.Windows.Forms.Label()
        Me.lblActivationKey = New System.Windows.Forms.Label()
        Me.groupboxActivation.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblBullsHitConverter
        '
        resources.ApplyResources(Me.lblBullsHitConverter, "lblBullsHitConverter")
        Me.lblBullsHitConverter.BackColor = System.Drawing.Color.Transparent
        Me.lblBullsHitConverter.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblBullsHitConverter.Name = "lblBullsHitConverter"
        '
        'lblActivationkey_desc
        '
        resources.ApplyResources(Me.lblActivationkey_desc, "lblActivationkey_desc")
        Me.lblActivationkey_desc.BackColor = System.Drawing.Color.Transparent
        Me.lblActivationkey_desc.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblActivationkey_desc.Name = "lblActivationkey_desc"
        '
        'TrialUpdateLabel
        '
        resources.ApplyResources(Me.TrialUpdateLabel, "TrialUpdateLabel")
        Me.TrialUpdateLabel.BackColor = System.Drawing.Color.Transparent
        Me.TrialUpdateLabel.ForeColor = System.Drawing.Color.Black
        Me.TrialUpdateLabel.Name = "TrialUpdateLabel"
        '
        'lblCopyright
        '
        resources.ApplyResources(Me.lblCopyright, "lblCopyright")
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblCopyright.Name = "lblCopyright"
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ToolTip1.ForeColor = System.Drawing.Color.White
        '
        'txtbox3Authorization
        '
        resources.ApplyResources(Me.txtbox3Authorization, "txtbox3Authorization")
        Me.txtbox3Authorization.BackColor = System.Drawing.Color.White
        Me.txtbox3Authorization.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbox3Authorization.ForeColor = System.Drawing.Color.MediumBlue
        Me.txtbox3Authorization.Name = "txtbox3Authorization"
        Me.ToolTip1.SetToolTip(Me.txtbox3Authorization, resources.GetString("txtbox3Authorization.ToolTip"))
        '
        'txtbox2Authorization
        '
        resources.ApplyResources(Me.txtbox2Authorization, "txtbox2Authorization")
        Me.txtbox2Authorization.BackColor = System.Drawing.Color.White
        Me.txtbox2Authorization.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbox2Authorization.ForeColor = System.Drawing.Color.MediumBlue
        Me.txtbox2Authorization.Name = "txtbox2Authorization"
        Me.ToolTip1.SetToolTip(Me.txtbox2Authorization, resources.GetString("txtbox2Authorization.ToolTip"))
        '
        'txtbox3Serial
        '
        resources.ApplyResources(Me.txtbox3Serial, "txtbox3Serial")
        Me.txtbox3Serial.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtbox3Serial.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbox3Serial.Name = "txtbox3Serial"
        Me.txtbox3Serial.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtbox3Serial, resources.GetString("txtbox3Serial.ToolTip"))
        '
        'txtbox2Serial
        '
        resources.ApplyResources(Me.txtbox2Serial, "txtbox2Serial")
        Me.txtbox2Serial.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtbox2Serial.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbox2Serial.Name = "txtbox2Serial"
        Me.txtbox2Serial.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtbox2Serial, resources.GetString("txtbox2Serial.ToolTip"))
        '
        'txtbox1Serial
        '
        resources.ApplyResources(Me.txtbox1Serial, "txtbox1Serial")
        Me.txtbox1Serial.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtbox1Serial.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbox1Serial.Name = "txtbox1Serial"
        Me.txtbox1Serial.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtbox1Serial, resources.GetString("txtbox1Serial.ToolTip"))
        '
        'txtbox1Authorization
        '
        resources.ApplyResources(Me.txtbox1Authorization, "txtbox1Authorization")
        Me.txtbox1Authorization.BackColor = System.Drawing.Color.White
        Me.txtbox1Authorization.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbox1Authorization.ForeColor = System.Drawing.Color.MediumBlue
        Me.txtbox1Authorization.Name = "txtbox1Authorization"
        Me.ToolTip1.SetToolTip(Me.txtbox1Authorization, resources.GetString("txtbox1Authorization.ToolTip"))
        '
        'btnStartTrial
        '
        Me.btnStartTrial.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnStartTrial, "btnStartTrial")
        Me.btnStartTrial.ForeColor = System.Drawing.Color.Black
        Me.btnStartTrial.GlowColor = System.Drawing.Color.SkyBlue
        Me.btnStartTrial.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnStartTrial.Name = "btnStartTrial"
        Me.btnStartTrial.OuterBorderColor = System.Drawing.Color.Navy
        Me.btnStartTrial.ShineColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnStartTrial, resources.GetString("btnStartTrial.ToolTip"))
        '
        'btnBuyNow
        '
        Me.btnBuyNow.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnBuyNow, "btnBuyNow")
        Me.btnBuyNow.ForeColor = System.Drawing.Color.Black
        Me.btnBuyNow.GlowColor = System.Drawing.Color.White
        Me.btnBuyNow.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnBuyNow.Name = "btnBuyNow"
        Me.btnBuyNow.OuterBorderColor = System.Drawing.Color.Navy
        Me.btnBuyNow.ShineColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnBuyNow, resources.GetString("btnBuyNow.ToolTip"))
        '
        'btnRunTrial
        '
        Me.btnRunTrial.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnRunTrial, "btnRunTrial")
        Me.btnRunTrial.ForeColor = System.Drawing.Color.Black
        Me.btnRunTrial.GlowColor = System.Drawing.Color.Yellow
        Me.btnRunTrial.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnRunTrial.Name = "btnRunTrial"
        Me.btnRunTrial.OuterBorderColor = System.Drawing.Color.Navy
        Me.btnRunTrial.ShineColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnRunTrial, resources.GetString("btnRunTrial.ToolTip"))
        '
        'btnActivate
        '
        Me.btnActivate.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnActivate, "btnActivate")
        Me.btnActivate.ForeColor = System.Drawing.Color.Black
        Me.btnActivate.GlowColor = System.Drawing.Color.White
        Me.btnActivate.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.OuterBorderColor = System.Drawing.Color.Navy
        Me.btnActivate.ShineColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnActivate, resources.GetString("btnActivate.ToolTip"))
        '
        'btnQuit
        '
        Me.btnQuit.AutoEllipsis = True
        Me.btnQuit.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnQuit, "btnQuit")
        Me.btnQuit.ForeColor = System.Drawing.Color.Black
        Me.btnQuit.GlowColor = System.Drawing.Color.Yellow
        Me.btnQuit.Image = My.Resources.Blue_exit
        Me.btnQuit.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.OuterBorderColor = System.Drawing.Color.Navy
        Me.btnQuit.ShineColor = System.Drawing.Color.Transparent
        Me.ToolTip1.SetToolTip(Me.btnQuit, resources.GetString("btnQuit.ToolTip"))
        '
        'groupboxActivation
        '
        Me.groupboxActivation.BackgroundColor = System.Drawing.Color.Transparent
        Me.groupboxActivation.BackgroundGradientColor = System.Drawing.Color.White
        Me.groupboxActivation.BackgroundGradientMode = CodeVendor.Controls.Grouper.GroupBoxGradientMode.None
        resources.ApplyResources(Me.groupboxActivation, "groupboxActivation")
        Me.groupboxActivation.BorderColor = System.Drawing.Color.Gray
        Me.groupboxActivation.BorderThickness = 1.0!
        Me.groupboxActivation.Controls.Add(Me.btnStartTrial)
        Me.groupboxActivation.Controls.Add(Me.btnBuyNow)
        Me.groupboxActivation.Controls.Add(Me.btnRunTrial)
        Me.groupboxActivation.Controls.Add(Me.btnActivate)
        Me.groupboxActivation.Controls.Add(Me.txtbox3Authorization)
        Me.groupboxActivation.Controls.Add(Me.txtbox2Authorization)
        Me.groupboxActivation.Controls.Add(Me.txtbox3Serial)
        Me.groupboxActivation.Controls.Add(Me.txtbox2Serial)
        Me.groupboxActivation.Controls.Add(Me.lblClickActivate_Desc)
        Me.groupboxActivation.Controls.Add(Me.txtbox1Serial)
        Me.groupboxActivation.Controls.Add(Me.lblSerialNumber)
        Me.groupboxActivation.Controls.Add(Me.lblActivationKey)
        Me.groupboxActivation.Controls.Add(Me.txtbox1Authorization)
        Me.groupboxActivation.CustomGroupBoxColor = System.Drawing.Color.LightSkyBlue
        Me.groupboxActivation.ForeColor = System.Drawing.Color.Black
        Me.groupboxActivation.GroupImage = Nothing
        Me.groupboxActivation.GroupTitle = "Activation"
        Me.groupboxActivation.Name = "groupboxActivation"
        Me.groupboxActivation.PaintGroupBox = True
        Me.groupboxActivation.RoundCorners = 10
        Me.groupboxActivation.ShadowColor = System.Drawing.Color.DarkGray
        Me.groupboxActivation.ShadowControl = False
        Me.groupboxActivation.ShadowThickness = 3
        '
        'lblClickActivate_Desc
        '
        resources.ApplyResources(Me.lblClickActivate_Desc, "lblClickActivate_Desc")
        Me.lblClickActivate_Desc.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblClickActivate_Desc.Name = "lblClickActivate_Desc"
        '
        'lblSerialNumber
        '
        resources.ApplyResources(Me.lblSerialNumber, "lblSerialNumber")
        Me.lblSerialNumber.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblSerialNumber.Name = "lblSerialNumber"
        '
        'lblActivationKey
        '
        resources.ApplyResources(Me.lblActivationKey, "lblActivationKey")
        Me.lblActivationKey.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblActivationKey.Name = "lblActivationKey"
        '
        'Activation
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.Controls.Add(Me.groupboxActivation)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.TrialUpdateLabel)
        Me.Controls.Add(Me.lblActivationkey_desc)
        Me.Controls.Add(Me.lblBullsHitConverter)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Activation"
        Me.groupboxActivation.ResumeLayout(False)
        Me.groupboxActivation.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBullsHitConverter As System.Windows.Forms.Label
    Friend WithEvents lblActivationkey_desc As System.Windows.Forms.Label
    Friend WithEvents TrialUpdateLabel As System.Windows.Forms.Label
    Friend WithEvents btnQuit As GlassButton
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Private WithEvents groupboxActivation As CodeVendor.Controls.Grouper
    Friend WithEvents btnStartTrial As GlassButton
    Friend WithEvents btnBuyNow As GlassButton
    Friend WithEvents btnRunTrial As GlassButton
    Friend WithEvents btnActivate As GlassButton
    Friend WithEvents txtbox3Authorization As System.Windows.Forms.TextBox
    Friend WithEvents txtbox2Authorization As System.Windows.Forms.TextBox
    Friend WithEvents txtbox3Serial As System.Windows.Forms.TextBox
    Friend WithEvents txtbox2Serial As System.Windows.Forms.TextBox
    Friend WithEvents lblClickActivate_Desc As System.Windows.Forms.Label
    Friend WithEvents txtbox1Serial As System.Windows.Forms.TextBox
    Friend WithEvents lblSerialNumber As System.Windows.Forms.Label
    Friend WithEvents lblActivationKey As System.Windows.Forms.Label
    Friend WithEvents txtbox1Authorization As System.Windows.Forms.TextBox
End Class
