<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Feedback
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Feedback))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtboxFeedBackDescription = New System.Windows.Forms.TextBox
        Me.txtboxName = New System.Windows.Forms.TextBox
        Me.txtboxMailid = New System.Windows.Forms.TextBox
        Me.GroupBoxFeedback = New CodeVendor.Controls.Grouper
        Me.lblName = New System.Windows.Forms.Label
        Me.lblDescMaxLength = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.radiobtnSuggestaProduct = New System.Windows.Forms.RadioButton
        Me.lblSubject = New System.Windows.Forms.Label
        Me.radiobtnSuggestaFeature = New System.Windows.Forms.RadioButton
        Me.lblDescription = New System.Windows.Forms.Label
        Me.radiobtnReportaProblem = New System.Windows.Forms.RadioButton
        Me.radiobtnGeneralFeedback = New System.Windows.Forms.RadioButton
        Me.btnSend = New CodeVendor.Controls.GlassButton
        Me.GroupBoxFeedback.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ToolTip1.ForeColor = System.Drawing.Color.White
        '
        'txtboxFeedBackDescription
        '
        Me.txtboxFeedBackDescription.AccessibleDescription = Nothing
        Me.txtboxFeedBackDescription.AccessibleName = Nothing
        resources.ApplyResources(Me.txtboxFeedBackDescription, "txtboxFeedBackDescription")
        Me.txtboxFeedBackDescription.BackColor = System.Drawing.Color.White
        Me.txtboxFeedBackDescription.BackgroundImage = Nothing
        Me.txtboxFeedBackDescription.ForeColor = System.Drawing.Color.Black
        Me.txtboxFeedBackDescription.Name = "txtboxFeedBackDescription"
        Me.ToolTip1.SetToolTip(Me.txtboxFeedBackDescription, resources.GetString("txtboxFeedBackDescription.ToolTip"))
        '
        'txtboxName
        '
        Me.txtboxName.AccessibleDescription = Nothing
        Me.txtboxName.AccessibleName = Nothing
        resources.ApplyResources(Me.txtboxName, "txtboxName")
        Me.txtboxName.BackColor = System.Drawing.Color.White
        Me.txtboxName.BackgroundImage = Nothing
        Me.txtboxName.ForeColor = System.Drawing.Color.Black
        Me.txtboxName.Name = "txtboxName"
        Me.ToolTip1.SetToolTip(Me.txtboxName, resources.GetString("txtboxName.ToolTip"))
        '
        'txtboxMailid
        '
        Me.txtboxMailid.AccessibleDescription = Nothing
        Me.txtboxMailid.AccessibleName = Nothing
        resources.ApplyResources(Me.txtboxMailid, "txtboxMailid")
        Me.txtboxMailid.BackColor = System.Drawing.Color.White
        Me.txtboxMailid.BackgroundImage = Nothing
        Me.txtboxMailid.ForeColor = System.Drawing.Color.Black
        Me.txtboxMailid.Name = "txtboxMailid"
        Me.ToolTip1.SetToolTip(Me.txtboxMailid, resources.GetString("txtboxMailid.ToolTip"))
        '
        'GroupBoxFeedback
        '
        Me.GroupBoxFeedback.AccessibleDescription = Nothing
        Me.GroupBoxFeedback.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxFeedback, "GroupBoxFeedback")
        Me.GroupBoxFeedback.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.GroupBoxFeedback.BackgroundGradientColor = System.Drawing.Color.White
        Me.GroupBoxFeedback.BackgroundGradientMode = CodeVendor.Controls.Grouper.GroupBoxGradientMode.None
        Me.GroupBoxFeedback.BackgroundImage = Nothing
        Me.GroupBoxFeedback.BorderColor = System.Drawing.Color.Gray
        Me.GroupBoxFeedback.BorderThickness = 1.0!
        Me.GroupBoxFeedback.Controls.Add(Me.txtboxFeedBackDescription)
        Me.GroupBoxFeedback.Controls.Add(Me.txtboxName)
        Me.GroupBoxFeedback.Controls.Add(Me.txtboxMailid)
        Me.GroupBoxFeedback.Controls.Add(Me.btnSend)
        Me.GroupBoxFeedback.Controls.Add(Me.lblName)
        Me.GroupBoxFeedback.Controls.Add(Me.lblDescMaxLength)
        Me.GroupBoxFeedback.Controls.Add(Me.lblEmail)
        Me.GroupBoxFeedback.Controls.Add(Me.radiobtnSuggestaProduct)
        Me.GroupBoxFeedback.Controls.Add(Me.lblSubject)
        Me.GroupBoxFeedback.Controls.Add(Me.radiobtnSuggestaFeature)
        Me.GroupBoxFeedback.Controls.Add(Me.lblDescription)
        Me.GroupBoxFeedback.Controls.Add(Me.radiobtnReportaProblem)
        Me.GroupBoxFeedback.Controls.Add(Me.radiobtnGeneralFeedback)
        Me.GroupBoxFeedback.CustomGroupBoxColor = System.Drawing.Color.DarkSlateGray
        Me.GroupBoxFeedback.ForeColor = System.Drawing.Color.White
        Me.GroupBoxFeedback.GroupImage = Nothing
        Me.GroupBoxFeedback.GroupTitle = "Feedback"
        Me.GroupBoxFeedback.Name = "GroupBoxFeedback"
        Me.GroupBoxFeedback.PaintGroupBox = True
        Me.GroupBoxFeedback.RoundCorners = 10
        Me.GroupBoxFeedback.ShadowColor = System.Drawing.Color.DarkGray
        Me.GroupBoxFeedback.ShadowControl = False
        Me.GroupBoxFeedback.ShadowThickness = 3
        Me.ToolTip1.SetToolTip(Me.GroupBoxFeedback, resources.GetString("GroupBoxFeedback.ToolTip"))
        '
        'lblName
        '
        Me.lblName.AccessibleDescription = Nothing
        Me.lblName.AccessibleName = Nothing
        resources.ApplyResources(Me.lblName, "lblName")
        Me.lblName.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblName.Name = "lblName"
        Me.ToolTip1.SetToolTip(Me.lblName, resources.GetString("lblName.ToolTip"))
        '
        'lblDescMaxLength
        '
        Me.lblDescMaxLength.AccessibleDescription = Nothing
        Me.lblDescMaxLength.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDescMaxLength, "lblDescMaxLength")
        Me.lblDescMaxLength.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblDescMaxLength.Name = "lblDescMaxLength"
        Me.ToolTip1.SetToolTip(Me.lblDescMaxLength, resources.GetString("lblDescMaxLength.ToolTip"))
        '
        'lblEmail
        '
        Me.lblEmail.AccessibleDescription = Nothing
        Me.lblEmail.AccessibleName = Nothing
        resources.ApplyResources(Me.lblEmail, "lblEmail")
        Me.lblEmail.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblEmail.Name = "lblEmail"
        Me.ToolTip1.SetToolTip(Me.lblEmail, resources.GetString("lblEmail.ToolTip"))
        '
        'radiobtnSuggestaProduct
        '
        Me.radiobtnSuggestaProduct.AccessibleDescription = Nothing
        Me.radiobtnSuggestaProduct.AccessibleName = Nothing
        resources.ApplyResources(Me.radiobtnSuggestaProduct, "radiobtnSuggestaProduct")
        Me.radiobtnSuggestaProduct.BackgroundImage = Nothing
        Me.radiobtnSuggestaProduct.ForeColor = System.Drawing.Color.DarkBlue
        Me.radiobtnSuggestaProduct.Name = "radiobtnSuggestaProduct"
        Me.ToolTip1.SetToolTip(Me.radiobtnSuggestaProduct, resources.GetString("radiobtnSuggestaProduct.ToolTip"))
        Me.radiobtnSuggestaProduct.UseVisualStyleBackColor = True
        '
        'lblSubject
        '
        Me.lblSubject.AccessibleDescription = Nothing
        Me.lblSubject.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSubject, "lblSubject")
        Me.lblSubject.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblSubject.Name = "lblSubject"
        Me.ToolTip1.SetToolTip(Me.lblSubject, resources.GetString("lblSubject.ToolTip"))
        '
        'radiobtnSuggestaFeature
        '
        Me.radiobtnSuggestaFeature.AccessibleDescription = Nothing
        Me.radiobtnSuggestaFeature.AccessibleName = Nothing
        resources.ApplyResources(Me.radiobtnSuggestaFeature, "radiobtnSuggestaFeature")
        Me.radiobtnSuggestaFeature.BackgroundImage = Nothing
        Me.radiobtnSuggestaFeature.ForeColor = System.Drawing.Color.DarkBlue
        Me.radiobtnSuggestaFeature.Name = "radiobtnSuggestaFeature"
        Me.ToolTip1.SetToolTip(Me.radiobtnSuggestaFeature, resources.GetString("radiobtnSuggestaFeature.ToolTip"))
        Me.radiobtnSuggestaFeature.UseVisualStyleBackColor = True
        '
        'lblDescription
        '
        Me.lblDescription.AccessibleDescription = Nothing
        Me.lblDescription.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDescription, "lblDescription")
        Me.lblDescription.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblDescription.Name = "lblDescription"
        Me.ToolTip1.SetToolTip(Me.lblDescription, resources.GetString("lblDescription.ToolTip"))
        '
        'radiobtnReportaProblem
        '
        Me.radiobtnReportaProblem.AccessibleDescription = Nothing
        Me.radiobtnReportaProblem.AccessibleName = Nothing
        resources.ApplyResources(Me.radiobtnReportaProblem, "radiobtnReportaProblem")
        Me.radiobtnReportaProblem.BackgroundImage = Nothing
        Me.radiobtnReportaProblem.ForeColor = System.Drawing.Color.DarkBlue
        Me.radiobtnReportaProblem.Name = "radiobtnReportaProblem"
        Me.ToolTip1.SetToolTip(Me.radiobtnReportaProblem, resources.GetString("radiobtnReportaProblem.ToolTip"))
        Me.radiobtnReportaProblem.UseVisualStyleBackColor = True
        '
        'radiobtnGeneralFeedback
        '
        Me.radiobtnGeneralFeedback.AccessibleDescription = Nothing
        Me.radiobtnGeneralFeedback.AccessibleName = Nothing
        resources.ApplyResources(Me.radiobtnGeneralFeedback, "radiobtnGeneralFeedback")
        Me.radiobtnGeneralFeedback.BackgroundImage = Nothing
        Me.radiobtnGeneralFeedback.Checked = True
        Me.radiobtnGeneralFeedback.ForeColor = System.Drawing.Color.DarkBlue
        Me.radiobtnGeneralFeedback.Name = "radiobtnGeneralFeedback"
        Me.radiobtnGeneralFeedback.TabStop = True
        Me.ToolTip1.SetToolTip(Me.radiobtnGeneralFeedback, resources.GetString("radiobtnGeneralFeedback.ToolTip"))
        Me.radiobtnGeneralFeedback.UseVisualStyleBackColor = True
        '
        'btnSend
        '
        Me.btnSend.AccessibleDescription = Nothing
        Me.btnSend.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSend, "btnSend")
        Me.btnSend.AutoEllipsis = True
        Me.btnSend.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSend.BackgroundImage = Nothing
        Me.btnSend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSend.ForeColor = System.Drawing.Color.Black
        Me.btnSend.GlowColor = System.Drawing.Color.White
        Me.btnSend.Image = Global.BullsHitConverter.My.Resources.Resources.SendMail
        Me.btnSend.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnSend.Name = "btnSend"
        Me.btnSend.OuterBorderColor = System.Drawing.Color.Navy
        Me.ToolTip1.SetToolTip(Me.btnSend, resources.GetString("btnSend.ToolTip"))
        '
        'Feedback
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.GroupBoxFeedback)
        Me.Font = Nothing
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = Nothing
        Me.Name = "Feedback"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBoxFeedback.ResumeLayout(False)
        Me.GroupBoxFeedback.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Private WithEvents GroupBoxFeedback As CodeVendor.Controls.Grouper
    Friend WithEvents txtboxFeedBackDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtboxName As System.Windows.Forms.TextBox
    Friend WithEvents txtboxMailid As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As GlassButton
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblDescMaxLength As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents radiobtnSuggestaProduct As System.Windows.Forms.RadioButton
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents radiobtnSuggestaFeature As System.Windows.Forms.RadioButton
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents radiobtnReportaProblem As System.Windows.Forms.RadioButton
    Friend WithEvents radiobtnGeneralFeedback As System.Windows.Forms.RadioButton
End Class
