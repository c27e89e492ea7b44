<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFeedsSpeedsAxialEdit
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
        Me.nudAxialPercentBuried = New System.Windows.Forms.NumericUpDown()
        Me.lblAxialPercentBuried = New System.Windows.Forms.Label()
        Me.lblFeedRatePercent = New System.Windows.Forms.Label()
        Me.nudFeedRatePercent = New System.Windows.Forms.NumericUpDown()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cbAddDefault = New System.Windows.Forms.CheckBox()
        CType(Me.nudAxialPercentBuried, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFeedRatePercent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nudAxialPercentBuried
        '
        Me.nudAxialPercentBuried.Location = New System.Drawing.Point(37, 37)
        Me.nudAxialPercentBuried.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudAxialPercentBuried.Name = "nudAxialPercentBuried"
        Me.nudAxialPercentBuried.Size = New System.Drawing.Size(75, 20)
        Me.nudAxialPercentBuried.TabIndex = 0
        '
        'lblAxialPercentBuried
        '
        Me.lblAxialPercentBuried.AutoSize = True
        Me.lblAxialPercentBuried.Location = New System.Drawing.Point(34, 20)
        Me.lblAxialPercentBuried.Name = "lblAxialPercentBuried"
        Me.lblAxialPercentBuried.Size = New System.Drawing.Size(78, 14)
        Me.lblAxialPercentBuried.TabIndex = 1
        Me.lblAxialPercentBuried.Text = "Axial % Buried"
        '
        'lblFeedRatePercent
        '
        Me.lblFeedRatePercent.AutoSize = True
        Me.lblFeedRatePercent.Location = New System.Drawing.Point(144, 20)
        Me.lblFeedRatePercent.Name = "lblFeedRatePercent"
        Me.lblFeedRatePercent.Size = New System.Drawing.Size(69, 14)
        Me.lblFeedRatePercent.TabIndex = 3
        Me.lblFeedRatePercent.Text = "Feed Rate %"
        '
        'nudFeedRatePercent
        '
        Me.nudFeedRatePercent.Location = New System.Drawing.Point(147, 37)
        Me.nudFeedRatePercent.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudFeedRatePercent.Name = "nudFeedRatePercent"
        Me.nudFeedRatePercent.Size = New System.Drawing.Size(75, 20)
        Me.nudFeedRatePercent.TabIndex = 2
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(131, 87)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(107, 23)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save and Close"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(18, 87)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(107, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cbAddDefault
        '
        Me.cbAddDefault.AutoSize = True
        Me.cbAddDefault.Checked = True
        Me.cbAddDefault.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAddDefault.Location = New System.Drawing.Point(18, 63)
        Me.cbAddDefault.Name = "cbAddDefault"
        Me.cbAddDefault.Size = New System.Drawing.Size(125, 18)
        Me.cbAddDefault.TabIndex = 7
        Me.cbAddDefault.Text = "Add a default entry?"
        Me.cbAddDefault.UseVisualStyleBackColor = True
        '
        'frmFeedsSpeedsAxialEdit
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(257, 127)
        Me.ControlBox = False
        Me.Controls.Add(Me.cbAddDefault)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblFeedRatePercent)
        Me.Controls.Add(Me.nudFeedRatePercent)
        Me.Controls.Add(Me.lblAxialPercentBuried)
        Me.Controls.Add(Me.nudAxialPercentBuried)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFeedsSpeedsAxialEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "End Mill Percentage Buried Table Add / Edit"
        CType(Me.nudAxialPercentBuried, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFeedRatePercent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents nudAxialPercentBuried As NumericUpDown
    Friend WithEvents lblAxialPercentBuried As Label
    Friend WithEvents lblFeedRatePercent As Label
    Friend WithEvents nudFeedRatePercent As NumericUpDown
    Friend WithEvents btnSave As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents cbAddDefault As CheckBox
End Class
