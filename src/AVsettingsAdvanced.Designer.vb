<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AVsettingsAdvanced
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AVsettingsAdvanced))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtboxStartTimeHour = New System.Windows.Forms.TextBox()
        Me.lblStarttime = New System.Windows.Forms.Label()
        Me.txtboxDuration = New System.Windows.Forms.TextBox()
        Me.lblDuration = New System.Windows.Forms.Label()
        Me.txtboxEndtime = New System.Windows.Forms.TextBox()
        Me.radiobtnDuration = New System.Windows.Forms.RadioButton()
        Me.radiobtnEndtime = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtboxStartTimeSeconds = New System.Windows.Forms.TextBox()
        Me.txtboxStartTimeMinute = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnCancel = New CodeVendor.Controls.GlassButton()
        Me.btnOk = New CodeVendor.Controls.GlassButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOk, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'txtboxStartTimeHour
        '
        resources.ApplyResources(Me.txtboxStartTimeHour, "txtboxStartTimeHour")
        Me.txtboxStartTimeHour.Name = "txtboxStartTimeHour"
        Me.ToolTip1.SetToolTip(Me.txtboxStartTimeHour, resources.GetString("txtboxStartTimeHour.ToolTip"))
        '
        'lblStarttime
        '
        resources.ApplyResources(Me.lblStarttime, "lblStarttime")
        Me.lblStarttime.BackColor = System.Drawing.Color.Transparent
        Me.lblStarttime.Name = "lblStarttime"
        '
        'txtboxDuration
        '
        resources.ApplyResources(Me.txtboxDuration, "txtboxDuration")
        Me.txtboxDuration.Name = "txtboxDuration"
        Me.ToolTip1.SetToolTip(Me.txtboxDuration, resources.GetString("txtboxDuration.ToolTip"))
        '
        'lblDuration
        '
        resources.ApplyResources(Me.lblDuration, "lblDuration")
        Me.lblDuration.BackColor = System.Drawing.Color.Transparent
        Me.lblDuration.Name = "lblDuration"
        '
        'txtboxEndtime
        '
        resources.ApplyResources(Me.txtboxEndtime, "txtboxEndtime")
        Me.txtboxEndtime.Name = "txtboxEndtime"
        '
        'radiobtnDuration
        '
        resources.ApplyResources(Me.radiobtnDuration, "radiobtnDuration")
        Me.radiobtnDuration.BackColor = System.Drawing.Color.Transparent
        Me.radiobtnDuration.Name = "radiobtnDuration"
        Me.radiobtnDuration.TabStop = True
        Me.radiobtnDuration.UseVisualStyleBackColor = False
        '
        'radiobtnEndtime
        '
        resources.ApplyResources(Me.radiobtnEndtime, "radiobtnEndtime")
        Me.radiobtnEndtime.BackColor = System.Drawing.Color.Transparent
        Me.radiobtnEndtime.Name = "radiobtnEndtime"
        Me.radiobtnEndtime.TabStop = True
        Me.radiobtnEndtime.UseVisualStyleBackColor = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Name = "Label3"
        '
        'txtboxStartTimeSeconds
        '
        resources.ApplyResources(Me.txtboxStartTimeSeconds, "txtboxStartTimeSeconds")
        Me.txtboxStartTimeSeconds.Name = "txtboxStartTimeSeconds"
        Me.ToolTip1.SetToolTip(Me.txtboxStartTimeSeconds, resources.GetString("txtboxStartTimeSeconds.ToolTip"))
        '
        'txtboxStartTimeMinute
        '
        resources.ApplyResources(Me.txtboxStartTimeMinute, "txtboxStartTimeMinute")
        Me.txtboxStartTimeMinute.Name = "txtboxStartTimeMinute"
        Me.ToolTip1.SetToolTip(Me.txtboxStartTimeMinute, resources.GetString("txtboxStartTimeMinute.ToolTip"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Name = "Label5"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.OuterBorderColor = System.Drawing.Color.Black
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.btnOk, "btnOk")
        Me.btnOk.ForeColor = System.Drawing.Color.Black
        Me.btnOk.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnOk.Name = "btnOk"
        Me.btnOk.OuterBorderColor = System.Drawing.Color.Black
        '
        'AVsettingsAdvanced
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtboxStartTimeMinute)
        Me.Controls.Add(Me.txtboxStartTimeSeconds)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.radiobtnEndtime)
        Me.Controls.Add(Me.radiobtnDuration)
        Me.Controls.Add(Me.txtboxEndtime)
        Me.Controls.Add(Me.lblDuration)
        Me.Controls.Add(Me.txtboxDuration)
        Me.Controls.Add(Me.lblStarttime)
        Me.Controls.Add(Me.txtboxStartTimeHour)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AVsettingsAdvanced"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtboxStartTimeHour As System.Windows.Forms.TextBox
    Friend WithEvents lblStarttime As System.Windows.Forms.Label
    Friend WithEvents txtboxDuration As System.Windows.Forms.TextBox
    Friend WithEvents lblDuration As System.Windows.Forms.Label
    Friend WithEvents btnCancel As CodeVendor.Controls.GlassButton
    Friend WithEvents btnOk As CodeVendor.Controls.GlassButton
    Friend WithEvents txtboxEndtime As System.Windows.Forms.TextBox
    Friend WithEvents radiobtnDuration As System.Windows.Forms.RadioButton
    Friend WithEvents radiobtnEndtime As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtboxStartTimeSeconds As System.Windows.Forms.TextBox
    Friend WithEvents txtboxStartTimeMinute As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
