<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtLicense As System.Windows.Forms.TextBox
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents lblBuild As System.Windows.Forms.Label
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.txtLicense = New System.Windows.Forms.TextBox
Me.cmdCancel = New System.Windows.Forms.Button
Me.lblBuild = New System.Windows.Forms.Label
Me.imgLogo = New System.Windows.Forms.PictureBox
CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'txtLicense
'
Me.txtLicense.AcceptsReturn = True
Me.txtLicense.BackColor = System.Drawing.SystemColors.Control
Me.txtLicense.BorderStyle = System.Windows.Forms.BorderStyle.None
Me.txtLicense.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtLicense.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtLicense.Location = New System.Drawing.Point(67, 6)
Me.txtLicense.Margin = New System.Windows.Forms.Padding(2)
Me.txtLicense.MaxLength = 0
Me.txtLicense.Multiline = True
Me.txtLicense.Name = "txtLicense"
Me.txtLicense.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtLicense.Size = New System.Drawing.Size(362, 120)
Me.txtLicense.TabIndex = 2
Me.txtLicense.WordWrap = False
'
'cmdCancel
'
Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdCancel.Location = New System.Drawing.Point(256, 140)
Me.cmdCancel.Margin = New System.Windows.Forms.Padding(2)
Me.cmdCancel.Name = "cmdCancel"
Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdCancel.Size = New System.Drawing.Size(56, 17)
Me.cmdCancel.TabIndex = 0
Me.cmdCancel.Text = "Cancel"
Me.cmdCancel.UseVisualStyleBackColor = False
'
'lblBuild
'
Me.lblBuild.BackColor = System.Drawing.Color.Transparent
Me.lblBuild.Cursor = System.Windows.Forms.Cursors.Default
Me.lblBuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblBuild.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblBuild.Location = New System.Drawing.Point(7, 140)
Me.lblBuild.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
Me.lblBuild.Name = "lblBuild"
Me.lblBuild.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblBuild.Size = New System.Drawing.Size(227, 14)
Me.lblBuild.TabIndex = 1
'
'imgLogo
'
Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
Me.imgLogo.Location = New System.Drawing.Point(7, 6)
Me.imgLogo.Margin = New System.Windows.Forms.Padding(2)
Me.imgLogo.Name = "imgLogo"
Me.imgLogo.Size = New System.Drawing.Size(46, 52)
Me.imgLogo.TabIndex = 3
Me.imgLogo.TabStop = False
'
'frmAbout
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.SystemColors.Control
Me.ClientSize = New System.Drawing.Size(451, 164)
Me.Controls.Add(Me.txtLicense)
Me.Controls.Add(Me.cmdCancel)
Me.Controls.Add(Me.lblBuild)
Me.Controls.Add(Me.imgLogo)
Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Location = New System.Drawing.Point(4, 131)
Me.Margin = New System.Windows.Forms.Padding(2)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "frmAbout"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
Me.Text = "About Universal Post Generator - 2nd Generation"
CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
#End Region 
End Class
