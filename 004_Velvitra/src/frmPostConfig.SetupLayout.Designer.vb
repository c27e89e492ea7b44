Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		Me.txtZMax.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtZMax.Location = New System.Drawing.Point(152, 26)
		Me.txtZMax.MaxLength = 0
		Me.txtZMax.Name = "txtZMax"
		Me.txtZMax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtZMax.Size = New System.Drawing.Size(93, 20)
		Me.txtZMax.TabIndex = 226
		Me._chkMinMax_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkMinMax_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMinMax_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMinMax_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMinMax.SetIndex(_chkMinMax_6, CType(6, Short))
		Me._chkMinMax_6.Location = New System.Drawing.Point(8, 15)
		Me._chkMinMax_6.Name = "_chkMinMax_6"
		Me._chkMinMax_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMinMax_6.Size = New System.Drawing.Size(129, 16)
		Me._chkMinMax_6.TabIndex = 225
		Me._chkMinMax_6.Text = "Prompt For"
		Me._chkMinMax_6.UseVisualStyleBackColor = False
		Me._lblSetup_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_17, CType(17, Short))
		Me._lblSetup_17.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_17.Name = "_lblSetup_17"
		Me._lblSetup_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_17.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_17.TabIndex = 519
		Me._lblSetup_17.Text = "Default Z Maximum"
		Me._fraSetup_16.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_16.Controls.Add(txtZMin)
		Me._fraSetup_16.Controls.Add(_chkMinMax_5)
		Me._fraSetup_16.Controls.Add(_lblSetup_16)
        Me._fraSetup_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_16, CType(16, Short))
		Me._fraSetup_16.Location = New System.Drawing.Point(528, 286)
		Me._fraSetup_16.Name = "_fraSetup_16"
		Me._fraSetup_16.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_16.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_16.TabIndex = 512
		Me._fraSetup_16.TabStop = False
		Me._fraSetup_16.Text = "Z Minimum"
		Me.txtZMin.AcceptsReturn = True
		Me.txtZMin.BackColor = System.Drawing.SystemColors.Window
		Me.txtZMin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtZMin.Enabled = False
        Me.txtZMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtZMin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtZMin.Location = New System.Drawing.Point(152, 26)
		Me.txtZMin.MaxLength = 0
		Me.txtZMin.Name = "txtZMin"
		Me.txtZMin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtZMin.Size = New System.Drawing.Size(93, 20)
		Me.txtZMin.TabIndex = 224
		Me._chkMinMax_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkMinMax_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMinMax_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMinMax_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMinMax.SetIndex(_chkMinMax_5, CType(5, Short))
		Me._chkMinMax_5.Location = New System.Drawing.Point(8, 15)
		Me._chkMinMax_5.Name = "_chkMinMax_5"
		Me._chkMinMax_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMinMax_5.Size = New System.Drawing.Size(129, 16)
		Me._chkMinMax_5.TabIndex = 223
		Me._chkMinMax_5.Text = "Prompt For"
		Me._chkMinMax_5.UseVisualStyleBackColor = False
		Me._lblSetup_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_16, CType(16, Short))
		Me._lblSetup_16.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_16.Name = "_lblSetup_16"
		Me._lblSetup_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_16.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_16.TabIndex = 518
		Me._lblSetup_16.Text = "Default Z Minimum"
		Me._fraSetup_15.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_15.Controls.Add(txtYMax)
		Me._fraSetup_15.Controls.Add(_chkMinMax_4)
		Me._fraSetup_15.Controls.Add(_lblSetup_15)
        Me._fraSetup_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_15, CType(15, Short))
		Me._fraSetup_15.Location = New System.Drawing.Point(528, 234)
		Me._fraSetup_15.Name = "_fraSetup_15"
		Me._fraSetup_15.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_15.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_15.TabIndex = 511
		Me._fraSetup_15.TabStop = False
		Me._fraSetup_15.Text = "Y Maximim"
		Me.txtYMax.AcceptsReturn = True
		Me.txtYMax.BackColor = System.Drawing.SystemColors.Window
		Me.txtYMax.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtYMax.Enabled = False
        Me.txtYMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtYMax.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtYMax.Location = New System.Drawing.Point(152, 26)
		Me.txtYMax.MaxLength = 0
		Me.txtYMax.Name = "txtYMax"
		Me.txtYMax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtYMax.Size = New System.Drawing.Size(93, 20)
		Me.txtYMax.TabIndex = 222
		Me._chkMinMax_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkMinMax_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMinMax_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMinMax_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMinMax.SetIndex(_chkMinMax_4, CType(4, Short))
		Me._chkMinMax_4.Location = New System.Drawing.Point(8, 15)
		Me._chkMinMax_4.Name = "_chkMinMax_4"
		Me._chkMinMax_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMinMax_4.Size = New System.Drawing.Size(129, 16)
		Me._chkMinMax_4.TabIndex = 221
		Me._chkMinMax_4.Text = "Prompt For"
		Me._chkMinMax_4.UseVisualStyleBackColor = False
		Me._lblSetup_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_15, CType(15, Short))
		Me._lblSetup_15.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_15.Name = "_lblSetup_15"
		Me._lblSetup_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_15.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_15.TabIndex = 517
		Me._lblSetup_15.Text = "Default Y Maximum"
		Me._fraSetup_14.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_14.Controls.Add(txtYMin)
		Me._fraSetup_14.Controls.Add(_chkMinMax_3)
		Me._fraSetup_14.Controls.Add(_lblSetup_14)
        Me._fraSetup_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_14, CType(14, Short))
		Me._fraSetup_14.Location = New System.Drawing.Point(264, 234)
		Me._fraSetup_14.Name = "_fraSetup_14"
		Me._fraSetup_14.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_14.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_14.TabIndex = 510
		Me._fraSetup_14.TabStop = False
		Me._fraSetup_14.Text = "Y Minimum"
		Me.txtYMin.AcceptsReturn = True
		Me.txtYMin.BackColor = System.Drawing.SystemColors.Window
		Me.txtYMin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtYMin.Enabled = False
        Me.txtYMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtYMin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtYMin.Location = New System.Drawing.Point(152, 26)
		Me.txtYMin.MaxLength = 0
		Me.txtYMin.Name = "txtYMin"
		Me.txtYMin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtYMin.Size = New System.Drawing.Size(93, 20)
		Me.txtYMin.TabIndex = 220
		Me._chkMinMax_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkMinMax_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMinMax_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMinMax_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMinMax.SetIndex(_chkMinMax_3, CType(3, Short))
		Me._chkMinMax_3.Location = New System.Drawing.Point(8, 15)
		Me._chkMinMax_3.Name = "_chkMinMax_3"
		Me._chkMinMax_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMinMax_3.Size = New System.Drawing.Size(129, 16)
		Me._chkMinMax_3.TabIndex = 219
		Me._chkMinMax_3.Text = "Prompt For"
		Me._chkMinMax_3.UseVisualStyleBackColor = False
		Me._lblSetup_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_14, CType(14, Short))
		Me._lblSetup_14.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_14.Name = "_lblSetup_14"
		Me._lblSetup_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_14.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_14.TabIndex = 516
		Me._lblSetup_14.Text = "Default Y Minimum"
		Me._fraSetup_13.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_13.Controls.Add(txtXMax)
		Me._fraSetup_13.Controls.Add(_chkMinMax_2)
		Me._fraSetup_13.Controls.Add(_lblSetup_13)
        Me._fraSetup_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_13, CType(13, Short))
		Me._fraSetup_13.Location = New System.Drawing.Point(12, 234)
		Me._fraSetup_13.Name = "_fraSetup_13"
		Me._fraSetup_13.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_13.Size = New System.Drawing.Size(241, 49)
		Me._fraSetup_13.TabIndex = 509
		Me._fraSetup_13.TabStop = False
		Me._fraSetup_13.Text = "X Maximum"
		Me.txtXMax.AcceptsReturn = True
		Me.txtXMax.BackColor = System.Drawing.SystemColors.Window
		Me.txtXMax.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtXMax.Enabled = False
        Me.txtXMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtXMax.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtXMax.Location = New System.Drawing.Point(140, 26)
		Me.txtXMax.MaxLength = 0
		Me.txtXMax.Name = "txtXMax"
		Me.txtXMax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtXMax.Size = New System.Drawing.Size(93, 20)
		Me.txtXMax.TabIndex = 218
		Me._chkMinMax_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkMinMax_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMinMax_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMinMax_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMinMax.SetIndex(_chkMinMax_2, CType(2, Short))
		Me._chkMinMax_2.Location = New System.Drawing.Point(8, 15)
		Me._chkMinMax_2.Name = "_chkMinMax_2"
		Me._chkMinMax_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMinMax_2.Size = New System.Drawing.Size(129, 16)
		Me._chkMinMax_2.TabIndex = 217
		Me._chkMinMax_2.Text = "Prompt For"
		Me._chkMinMax_2.UseVisualStyleBackColor = False
		Me._lblSetup_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_13, CType(13, Short))
		Me._lblSetup_13.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_13.Name = "_lblSetup_13"
		Me._lblSetup_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_13.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_13.TabIndex = 515
		Me._lblSetup_13.Text = "Default X Maximum"
		Me._fraSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_12.Controls.Add(txtXMin)
		Me._fraSetup_12.Controls.Add(_chkMinMax_1)
		Me._fraSetup_12.Controls.Add(_lblSetup_12)
		Me._fraSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_12, CType(12, Short))
		Me._fraSetup_12.Location = New System.Drawing.Point(528, 182)
		Me._fraSetup_12.Name = "_fraSetup_12"
		Me._fraSetup_12.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_12.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_12.TabIndex = 508
		Me._fraSetup_12.TabStop = False
		Me._fraSetup_12.Text = "X Minimum"
		Me.txtXMin.AcceptsReturn = True
		Me.txtXMin.BackColor = System.Drawing.SystemColors.Window
		Me.txtXMin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtXMin.Enabled = False
        Me.txtXMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtXMin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtXMin.Location = New System.Drawing.Point(152, 26)
		Me.txtXMin.MaxLength = 0
		Me.txtXMin.Name = "txtXMin"
		Me.txtXMin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtXMin.Size = New System.Drawing.Size(93, 20)
		Me.txtXMin.TabIndex = 216
		Me._chkMinMax_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkMinMax_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMinMax_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMinMax_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMinMax.SetIndex(_chkMinMax_1, CType(1, Short))
		Me._chkMinMax_1.Location = New System.Drawing.Point(8, 15)
		Me._chkMinMax_1.Name = "_chkMinMax_1"
		Me._chkMinMax_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMinMax_1.Size = New System.Drawing.Size(129, 16)
		Me._chkMinMax_1.TabIndex = 215
		Me._chkMinMax_1.Text = "Prompt For"
		Me._chkMinMax_1.UseVisualStyleBackColor = False
		Me._lblSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_12, CType(12, Short))
		Me._lblSetup_12.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_12.Name = "_lblSetup_12"
		Me._lblSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_12.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_12.TabIndex = 514
		Me._lblSetup_12.Text = "Default X Minimum"
		Me._fraSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_11.Controls.Add(chkDate)
		Me._fraSetup_11.Controls.Add(txtDate)
		Me._fraSetup_11.Controls.Add(_lblSetup_11)
		Me._fraSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_11, CType(11, Short))
		Me._fraSetup_11.Location = New System.Drawing.Point(528, 130)
		Me._fraSetup_11.Name = "_fraSetup_11"
		Me._fraSetup_11.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_11.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_11.TabIndex = 486
		Me._fraSetup_11.TabStop = False
		Me._fraSetup_11.Text = "Date"
		Me.chkDate.BackColor = System.Drawing.SystemColors.Control
		Me.chkDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDate.Location = New System.Drawing.Point(8, 15)
		Me.chkDate.Name = "chkDate"
		Me.chkDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDate.Size = New System.Drawing.Size(129, 16)
		Me.chkDate.TabIndex = 213
		Me.chkDate.Text = "Prompt For"
		Me.chkDate.UseVisualStyleBackColor = False
		Me.txtDate.AcceptsReturn = True
		Me.txtDate.BackColor = System.Drawing.SystemColors.Window
		Me.txtDate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDate.Enabled = False
        Me.txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDate.Location = New System.Drawing.Point(152, 26)
		Me.txtDate.MaxLength = 0
		Me.txtDate.Name = "txtDate"
		Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDate.Size = New System.Drawing.Size(93, 20)
		Me.txtDate.TabIndex = 214
		Me._lblSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_11, CType(11, Short))
		Me._lblSetup_11.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_11.Name = "_lblSetup_11"
		Me._lblSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_11.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_11.TabIndex = 492
		Me._lblSetup_11.Text = "Default Date"
		Me._fraSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_10.Controls.Add(chkOperationNumber)
		Me._fraSetup_10.Controls.Add(txtOperationNumber)
		Me._fraSetup_10.Controls.Add(_lblSetup_10)
		Me._fraSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_10, CType(10, Short))
		Me._fraSetup_10.Location = New System.Drawing.Point(528, 78)
		Me._fraSetup_10.Name = "_fraSetup_10"
		Me._fraSetup_10.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_10.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_10.TabIndex = 485
		Me._fraSetup_10.TabStop = False
		Me._fraSetup_10.Text = "Operation Number"
		Me.chkOperationNumber.BackColor = System.Drawing.SystemColors.Control
		Me.chkOperationNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOperationNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperationNumber.Location = New System.Drawing.Point(8, 15)
		Me.chkOperationNumber.Name = "chkOperationNumber"
		Me.chkOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOperationNumber.Size = New System.Drawing.Size(129, 16)
		Me.chkOperationNumber.TabIndex = 211
		Me.chkOperationNumber.Text = "Prompt For"
		Me.chkOperationNumber.UseVisualStyleBackColor = False
		Me.txtOperationNumber.AcceptsReturn = True
		Me.txtOperationNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtOperationNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOperationNumber.Enabled = False
        Me.txtOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOperationNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOperationNumber.Location = New System.Drawing.Point(152, 26)
		Me.txtOperationNumber.MaxLength = 0
		Me.txtOperationNumber.Name = "txtOperationNumber"
		Me.txtOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOperationNumber.Size = New System.Drawing.Size(93, 20)
		Me.txtOperationNumber.TabIndex = 212
		Me._lblSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_10, CType(10, Short))
		Me._lblSetup_10.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_10.Name = "_lblSetup_10"
		Me._lblSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_10.Size = New System.Drawing.Size(140, 12)
		Me._lblSetup_10.TabIndex = 491
		Me._lblSetup_10.Text = "Default Operation Number"
		Me._fraSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_9.Controls.Add(chkProgrammer)
		Me._fraSetup_9.Controls.Add(txtProgrammer)
		Me._fraSetup_9.Controls.Add(_lblSetup_9)
		Me._fraSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_9, CType(9, Short))
		Me._fraSetup_9.Location = New System.Drawing.Point(528, 26)
		Me._fraSetup_9.Name = "_fraSetup_9"
		Me._fraSetup_9.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_9.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_9.TabIndex = 484
		Me._fraSetup_9.TabStop = False
		Me._fraSetup_9.Text = "Programmer"
		Me.chkProgrammer.BackColor = System.Drawing.SystemColors.Control
		Me.chkProgrammer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProgrammer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProgrammer.Location = New System.Drawing.Point(12, 15)
		Me.chkProgrammer.Name = "chkProgrammer"
		Me.chkProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProgrammer.Size = New System.Drawing.Size(129, 16)
		Me.chkProgrammer.TabIndex = 209
		Me.chkProgrammer.Text = "Prompt For"
		Me.chkProgrammer.UseVisualStyleBackColor = False
		Me.txtProgrammer.AcceptsReturn = True
		Me.txtProgrammer.BackColor = System.Drawing.SystemColors.Window
		Me.txtProgrammer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProgrammer.Enabled = False
        Me.txtProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProgrammer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProgrammer.Location = New System.Drawing.Point(152, 26)
		Me.txtProgrammer.MaxLength = 0
		Me.txtProgrammer.Name = "txtProgrammer"
		Me.txtProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProgrammer.Size = New System.Drawing.Size(93, 20)
		Me.txtProgrammer.TabIndex = 210
		Me._lblSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_9, CType(9, Short))
		Me._lblSetup_9.Location = New System.Drawing.Point(12, 30)
		Me._lblSetup_9.Name = "_lblSetup_9"
		Me._lblSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_9.Size = New System.Drawing.Size(141, 12)
		Me._lblSetup_9.TabIndex = 490
		Me._lblSetup_9.Text = "Default Programmer"
		Me._fraSetup_8.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_8.Controls.Add(chkCustomerName)
		Me._fraSetup_8.Controls.Add(txtCustomerName)
		Me._fraSetup_8.Controls.Add(_lblSetup_8)
		Me._fraSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_8, CType(8, Short))
		Me._fraSetup_8.Location = New System.Drawing.Point(264, 78)
		Me._fraSetup_8.Name = "_fraSetup_8"
		Me._fraSetup_8.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_8.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_8.TabIndex = 483
		Me._fraSetup_8.TabStop = False
		Me._fraSetup_8.Text = "Customer Name"
		Me.chkCustomerName.BackColor = System.Drawing.SystemColors.Control
		Me.chkCustomerName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCustomerName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCustomerName.Location = New System.Drawing.Point(8, 15)
		Me.chkCustomerName.Name = "chkCustomerName"
		Me.chkCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkCustomerName.Size = New System.Drawing.Size(129, 16)
		Me.chkCustomerName.TabIndex = 203
		Me.chkCustomerName.Text = "Prompt For"
		Me.chkCustomerName.UseVisualStyleBackColor = False
		Me.txtCustomerName.AcceptsReturn = True
		Me.txtCustomerName.BackColor = System.Drawing.SystemColors.Window
		Me.txtCustomerName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCustomerName.Enabled = False
        Me.txtCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCustomerName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCustomerName.Location = New System.Drawing.Point(152, 26)
		Me.txtCustomerName.MaxLength = 0
		Me.txtCustomerName.Name = "txtCustomerName"
		Me.txtCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCustomerName.Size = New System.Drawing.Size(93, 20)
		Me.txtCustomerName.TabIndex = 204
		Me._lblSetup_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_8, CType(8, Short))
		Me._lblSetup_8.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_8.Name = "_lblSetup_8"
		Me._lblSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_8.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_8.TabIndex = 489
		Me._lblSetup_8.Text = "Default Customer Name"
		Me._fraSetup_7.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_7.Controls.Add(txtPartName)
		Me._fraSetup_7.Controls.Add(chkPartName)
		Me._fraSetup_7.Controls.Add(_lblSetup_7)
		Me._fraSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_7, CType(7, Short))
		Me._fraSetup_7.Location = New System.Drawing.Point(264, 182)
		Me._fraSetup_7.Name = "_fraSetup_7"
		Me._fraSetup_7.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_7.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_7.TabIndex = 482
		Me._fraSetup_7.TabStop = False
		Me._fraSetup_7.Text = "Part Name"
		Me.txtPartName.AcceptsReturn = True
		Me.txtPartName.BackColor = System.Drawing.SystemColors.Window
		Me.txtPartName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPartName.Enabled = False
        Me.txtPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPartName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPartName.Location = New System.Drawing.Point(152, 26)
		Me.txtPartName.MaxLength = 0
		Me.txtPartName.Name = "txtPartName"
		Me.txtPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPartName.Size = New System.Drawing.Size(93, 20)
		Me.txtPartName.TabIndex = 208
		Me.chkPartName.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartName.Location = New System.Drawing.Point(8, 15)
		Me.chkPartName.Name = "chkPartName"
		Me.chkPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPartName.Size = New System.Drawing.Size(129, 16)
		Me.chkPartName.TabIndex = 207
		Me.chkPartName.Text = "Prompt For"
		Me.chkPartName.UseVisualStyleBackColor = False
		Me._lblSetup_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_7, CType(7, Short))
		Me._lblSetup_7.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_7.Name = "_lblSetup_7"
		Me._lblSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_7.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_7.TabIndex = 488
		Me._lblSetup_7.Text = "Default Part Name"
		Me._fraSetup_6.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_6.Controls.Add(txtPartNumber)
		Me._fraSetup_6.Controls.Add(chkPartNumber)
		Me._fraSetup_6.Controls.Add(_lblSetup_6)
		Me._fraSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_6, CType(6, Short))
		Me._fraSetup_6.Location = New System.Drawing.Point(264, 130)
		Me._fraSetup_6.Name = "_fraSetup_6"
		Me._fraSetup_6.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_6.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_6.TabIndex = 481
		Me._fraSetup_6.TabStop = False
		Me._fraSetup_6.Text = "Part Number"
		Me.txtPartNumber.AcceptsReturn = True
		Me.txtPartNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtPartNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPartNumber.Enabled = False
        Me.txtPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPartNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPartNumber.Location = New System.Drawing.Point(152, 26)
		Me.txtPartNumber.MaxLength = 0
		Me.txtPartNumber.Name = "txtPartNumber"
		Me.txtPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPartNumber.Size = New System.Drawing.Size(93, 20)
		Me.txtPartNumber.TabIndex = 206
		Me.chkPartNumber.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartNumber.Location = New System.Drawing.Point(8, 15)
		Me.chkPartNumber.Name = "chkPartNumber"
		Me.chkPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPartNumber.Size = New System.Drawing.Size(129, 16)
		Me.chkPartNumber.TabIndex = 205
		Me.chkPartNumber.Text = "Prompt For"
		Me.chkPartNumber.UseVisualStyleBackColor = False
		Me._lblSetup_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_6, CType(6, Short))
		Me._lblSetup_6.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_6.Name = "_lblSetup_6"
		Me._lblSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_6.Size = New System.Drawing.Size(133, 12)
		Me._lblSetup_6.TabIndex = 487
		Me._lblSetup_6.Text = "Default Part Number"
		Me._fraSetup_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_2.Controls.Add(txtProName)
		Me._fraSetup_2.Controls.Add(chkProName)
		Me._fraSetup_2.Controls.Add(_lblSetup_2)
		Me._fraSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_2, CType(2, Short))
		Me._fraSetup_2.Location = New System.Drawing.Point(12, 78)
		Me._fraSetup_2.Name = "_fraSetup_2"
		Me._fraSetup_2.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_2.Size = New System.Drawing.Size(241, 49)
		Me._fraSetup_2.TabIndex = 463
		Me._fraSetup_2.TabStop = False
		Me._fraSetup_2.Text = "Program Name"
		Me.txtProName.AcceptsReturn = True
		Me.txtProName.BackColor = System.Drawing.SystemColors.Window
		Me.txtProName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProName.Enabled = False
        Me.txtProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProName.Location = New System.Drawing.Point(140, 26)
		Me.txtProName.MaxLength = 0
		Me.txtProName.Name = "txtProName"
		Me.txtProName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProName.Size = New System.Drawing.Size(93, 20)
		Me.txtProName.TabIndex = 198
		Me.chkProName.BackColor = System.Drawing.SystemColors.Control
		Me.chkProName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProName.Location = New System.Drawing.Point(8, 11)
		Me.chkProName.Name = "chkProName"
		Me.chkProName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProName.Size = New System.Drawing.Size(129, 16)
		Me.chkProName.TabIndex = 197
		Me.chkProName.Text = "Prompt For"
		Me.chkProName.UseVisualStyleBackColor = False
		Me._lblSetup_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_2, CType(2, Short))
		Me._lblSetup_2.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_2.Name = "_lblSetup_2"
		Me._lblSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_2.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_2.TabIndex = 464
		Me._lblSetup_2.Text = "Default Program Name"
		Me._fraSetup_5.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_5.Controls.Add(txtCoord)
		Me._fraSetup_5.Controls.Add(chkCoord)
		Me._fraSetup_5.Controls.Add(_lblSetup_5)
        Me._fraSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_5, CType(5, Short))
		Me._fraSetup_5.Location = New System.Drawing.Point(12, 182)
		Me._fraSetup_5.Name = "_fraSetup_5"
		Me._fraSetup_5.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_5.Size = New System.Drawing.Size(241, 49)
		Me._fraSetup_5.TabIndex = 455
		Me._fraSetup_5.TabStop = False
		Me._fraSetup_5.Text = "Coord Distance"
		Me.txtCoord.AcceptsReturn = True
		Me.txtCoord.BackColor = System.Drawing.SystemColors.Window
		Me.txtCoord.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCoord.Enabled = False
        Me.txtCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCoord.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCoord.Location = New System.Drawing.Point(140, 26)
		Me.txtCoord.MaxLength = 0
		Me.txtCoord.Name = "txtCoord"
		Me.txtCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCoord.Size = New System.Drawing.Size(93, 20)
		Me.txtCoord.TabIndex = 228
		Me.chkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkCoord.Enabled = False
        Me.chkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCoord.Location = New System.Drawing.Point(8, 15)
		Me.chkCoord.Name = "chkCoord"
		Me.chkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkCoord.Size = New System.Drawing.Size(129, 16)
		Me.chkCoord.TabIndex = 227
		Me.chkCoord.Text = "Prompt For"
		Me.chkCoord.UseVisualStyleBackColor = False
		Me._lblSetup_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_5, CType(5, Short))
		Me._lblSetup_5.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_5.Name = "_lblSetup_5"
		Me._lblSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_5.Size = New System.Drawing.Size(121, 12)
		Me._lblSetup_5.TabIndex = 456
		Me._lblSetup_5.Text = "Default Coord Distance"
		Me.txtSetupCode.AcceptsReturn = True
		Me.txtSetupCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupCode.Location = New System.Drawing.Point(12, 312)
		Me.txtSetupCode.MaxLength = 0
		Me.txtSetupCode.Multiline = True
		Me.txtSetupCode.Name = "txtSetupCode"
		Me.txtSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtSetupCode.Size = New System.Drawing.Size(505, 179)
		Me.txtSetupCode.TabIndex = 421
		Me.txtSetupCode.TabStop = False
		Me.txtSetupCode.WordWrap = False
		Me._fraSetup_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_1.Controls.Add(txtSetupProDefault)
		Me._fraSetup_1.Controls.Add(chkSetupProNum)
		Me._fraSetup_1.Controls.Add(_lblSetup_1)
        Me._fraSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_1, CType(1, Short))
		Me._fraSetup_1.Location = New System.Drawing.Point(12, 26)
		Me._fraSetup_1.Name = "_fraSetup_1"
		Me._fraSetup_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_1.Size = New System.Drawing.Size(241, 49)
		Me._fraSetup_1.TabIndex = 419
		Me._fraSetup_1.TabStop = False
		Me._fraSetup_1.Text = "Program Number"
		Me.txtSetupProDefault.AcceptsReturn = True
		Me.txtSetupProDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupProDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupProDefault.Enabled = False
        Me.txtSetupProDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupProDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupProDefault.Location = New System.Drawing.Point(143, 26)
		Me.txtSetupProDefault.MaxLength = 0
		Me.txtSetupProDefault.Name = "txtSetupProDefault"
		Me.txtSetupProDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupProDefault.Size = New System.Drawing.Size(90, 20)
		Me.txtSetupProDefault.TabIndex = 196
		Me.chkSetupProNum.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupProNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetupProNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupProNum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupProNum.Location = New System.Drawing.Point(8, 11)
		Me.chkSetupProNum.Name = "chkSetupProNum"
		Me.chkSetupProNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupProNum.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupProNum.TabIndex = 195
		Me.chkSetupProNum.Text = "Prompt For"
		Me.chkSetupProNum.UseVisualStyleBackColor = False
		Me._lblSetup_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_1, CType(1, Short))
		Me._lblSetup_1.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_1.Name = "_lblSetup_1"
		Me._lblSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_1.Size = New System.Drawing.Size(135, 12)
		Me._lblSetup_1.TabIndex = 420
		Me._lblSetup_1.Text = "Default Program Number"
		Me._fraSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_3.Controls.Add(txtSetupMatDefault)
		Me._fraSetup_3.Controls.Add(chkSetupMat)
		Me._fraSetup_3.Controls.Add(_lblSetup_3)
        Me._fraSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_3, CType(3, Short))
		Me._fraSetup_3.Location = New System.Drawing.Point(12, 130)
		Me._fraSetup_3.Name = "_fraSetup_3"
		Me._fraSetup_3.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_3.Size = New System.Drawing.Size(241, 49)
		Me._fraSetup_3.TabIndex = 417
		Me._fraSetup_3.TabStop = False
		Me._fraSetup_3.Text = "Material Type"
		Me.txtSetupMatDefault.AcceptsReturn = True
		Me.txtSetupMatDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupMatDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupMatDefault.Enabled = False
        Me.txtSetupMatDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupMatDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupMatDefault.Location = New System.Drawing.Point(140, 26)
		Me.txtSetupMatDefault.MaxLength = 0
		Me.txtSetupMatDefault.Name = "txtSetupMatDefault"
		Me.txtSetupMatDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupMatDefault.Size = New System.Drawing.Size(93, 20)
		Me.txtSetupMatDefault.TabIndex = 200
		Me.chkSetupMat.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupMat.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetupMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupMat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupMat.Location = New System.Drawing.Point(8, 11)
		Me.chkSetupMat.Name = "chkSetupMat"
		Me.chkSetupMat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupMat.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupMat.TabIndex = 199
		Me.chkSetupMat.Text = "Prompt For"
		Me.chkSetupMat.UseVisualStyleBackColor = False
		Me._lblSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_3, CType(3, Short))
		Me._lblSetup_3.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_3.Name = "_lblSetup_3"
		Me._lblSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_3.Size = New System.Drawing.Size(121, 16)
		Me._lblSetup_3.TabIndex = 418
		Me._lblSetup_3.Text = "Default Material type"
		Me._fraSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_4.Controls.Add(txtSetupThickDefault)
		Me._fraSetup_4.Controls.Add(chkSetupThick)
		Me._fraSetup_4.Controls.Add(_lblSetup_4)
        Me._fraSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_4, CType(4, Short))
		Me._fraSetup_4.Location = New System.Drawing.Point(264, 26)
		Me._fraSetup_4.Name = "_fraSetup_4"
		Me._fraSetup_4.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_4.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_4.TabIndex = 415
		Me._fraSetup_4.TabStop = False
		Me._fraSetup_4.Text = "Material Thickness"
		Me.txtSetupThickDefault.AcceptsReturn = True
		Me.txtSetupThickDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupThickDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupThickDefault.Enabled = False
        Me.txtSetupThickDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupThickDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupThickDefault.Location = New System.Drawing.Point(152, 26)
		Me.txtSetupThickDefault.MaxLength = 0
		Me.txtSetupThickDefault.Name = "txtSetupThickDefault"
		Me.txtSetupThickDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupThickDefault.Size = New System.Drawing.Size(93, 20)
		Me.txtSetupThickDefault.TabIndex = 202
		Me.chkSetupThick.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupThick.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetupThick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupThick.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupThick.Location = New System.Drawing.Point(8, 11)
		Me.chkSetupThick.Name = "chkSetupThick"
		Me.chkSetupThick.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupThick.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupThick.TabIndex = 201
		Me.chkSetupThick.Text = "Prompt For"
		Me.chkSetupThick.UseVisualStyleBackColor = False
		Me._lblSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_4, CType(4, Short))
		Me._lblSetup_4.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_4.Name = "_lblSetup_4"
		Me._lblSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_4.Size = New System.Drawing.Size(140, 16)
		Me._lblSetup_4.TabIndex = 416
		Me._lblSetup_4.Text = "Default Material Thickness"
		Me._lblMachineCode_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblMachineCode_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMachineCode_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblMachineCode_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMachineCode.SetIndex(_lblMachineCode_8, CType(8, Short))
        Me._lblMachineCode_8.Location = New System.Drawing.Point(12, 297)
		Me._lblMachineCode_8.Name = "_lblMachineCode_8"
		Me._lblMachineCode_8.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region 
End Class
