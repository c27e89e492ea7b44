Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._cmdSelect_1.Size = New System.Drawing.Size(70, 20)
		Me._cmdSelect_1.TabIndex = 456
		Me._cmdSelect_1.TabStop = False
		Me._cmdSelect_1.Text = "Select All"
		Me._cmdSelect_1.UseVisualStyleBackColor = False
		Me._cmdUnSelect_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(Me._cmdUnSelect_1, CType(1, Short))
		Me._cmdUnSelect_1.Location = New System.Drawing.Point(639, 20)
		Me._cmdUnSelect_1.Name = "_cmdUnSelect_1"
		Me._cmdUnSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_1.Size = New System.Drawing.Size(70, 20)
		Me._cmdUnSelect_1.TabIndex = 457
		Me._cmdUnSelect_1.TabStop = False
		Me._cmdUnSelect_1.Text = "UnSelect"
		Me._cmdUnSelect_1.UseVisualStyleBackColor = False
		Me._SSTab1_TabPage4.Controls.Add(lblMill3DCode)
		Me._SSTab1_TabPage4.Controls.Add(fraSurface)
		Me._SSTab1_TabPage4.Controls.Add(txtMill3DCode)
		Me._SSTab1_TabPage4.Controls.Add(_cmdSelect_2)
		Me._SSTab1_TabPage4.Controls.Add(_cmdUnSelect_2)
		Me._SSTab1_TabPage4.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage4.Name = "_SSTab1_TabPage4"
		Me._SSTab1_TabPage4.Size = New System.Drawing.Size(1642, 912)
		Me._SSTab1_TabPage4.TabIndex = 4
		Me._SSTab1_TabPage4.Text = "Mill 3D"
		Me.lblMill3DCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMill3DCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMill3DCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMill3DCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMill3DCode.Location = New System.Drawing.Point(12, 351)
		Me.lblMill3DCode.Name = "lblMill3DCode"
		Me.lblMill3DCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMill3DCode.Size = New System.Drawing.Size(189, 12)
		Me.lblMill3DCode.TabIndex = 443
		Me.lblMill3DCode.Text = "Mill 3D Operation Code:"
		Me.fraSurface.BackColor = System.Drawing.SystemColors.Control
		Me.fraSurface.Controls.Add(fraPencilCut)
		Me.fraSurface.Controls.Add(_fraMillFree_1)
		Me.fraSurface.Controls.Add(_fraMillCurve_1)
		Me.fraSurface.Controls.Add(_fraMillTopo_1)
		Me.fraSurface.Controls.Add(_fraMillRough_1)
		Me.fraSurface.Controls.Add(_fraMillUV_1)
		Me.fraSurface.Controls.Add(_fraMillSlice_1)
		Me.fraSurface.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSurface.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSurface.Location = New System.Drawing.Point(12, 46)
		Me.fraSurface.Name = "fraSurface"
		Me.fraSurface.Padding = New System.Windows.Forms.Padding(0)
		Me.fraSurface.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSurface.Size = New System.Drawing.Size(708, 288)
		Me.fraSurface.TabIndex = 435
		Me.fraSurface.TabStop = False
		Me.fraSurface.Text = "Surface Operations"
		Me.fraPencilCut.BackColor = System.Drawing.SystemColors.Control
		Me.fraPencilCut.Controls.Add(_chkPencil_1)
		Me.fraPencilCut.Controls.Add(_chkPencil_2)
		Me.fraPencilCut.Controls.Add(_chkPencil_3)
		Me.fraPencilCut.Controls.Add(_chkPencil_4)
		Me.fraPencilCut.Controls.Add(_chkPencil_5)
		Me.fraPencilCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPencilCut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPencilCut.Location = New System.Drawing.Point(354, 115)
		Me.fraPencilCut.Name = "fraPencilCut"
		Me.fraPencilCut.Padding = New System.Windows.Forms.Padding(0)
		Me.fraPencilCut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraPencilCut.Size = New System.Drawing.Size(160, 94)
		Me.fraPencilCut.TabIndex = 503
		Me.fraPencilCut.TabStop = False
		Me.fraPencilCut.Text = "Pencil Cut"
		Me._chkPencil_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkPencil_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPencil_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPencil_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPencil.SetIndex(Me._chkPencil_1, CType(1, Short))
		Me._chkPencil_1.Location = New System.Drawing.Point(12, 15)
		Me._chkPencil_1.Name = "_chkPencil_1"
		Me._chkPencil_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPencil_1.Size = New System.Drawing.Size(143, 16)
		Me._chkPencil_1.TabIndex = 116
		Me._chkPencil_1.Text = "Absolute or Incremental"
		Me._chkPencil_1.UseVisualStyleBackColor = False
		Me._chkPencil_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkPencil_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPencil_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPencil_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPencil.SetIndex(Me._chkPencil_2, CType(2, Short))
		Me._chkPencil_2.Location = New System.Drawing.Point(12, 30)
		Me._chkPencil_2.Name = "_chkPencil_2"
		Me._chkPencil_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPencil_2.Size = New System.Drawing.Size(129, 16)
		Me._chkPencil_2.TabIndex = 117
		Me._chkPencil_2.Text = "Work Coordinate"
		Me._chkPencil_2.UseVisualStyleBackColor = False
		Me._chkPencil_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkPencil_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPencil_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPencil_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPencil.SetIndex(Me._chkPencil_3, CType(3, Short))
		Me._chkPencil_3.Location = New System.Drawing.Point(12, 45)
		Me._chkPencil_3.Name = "_chkPencil_3"
		Me._chkPencil_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPencil_3.Size = New System.Drawing.Size(133, 16)
		Me._chkPencil_3.TabIndex = 17
		Me._chkPencil_3.Text = "Coolant"
		Me._chkPencil_3.UseVisualStyleBackColor = False
		Me._chkPencil_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkPencil_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPencil_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPencil_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPencil.SetIndex(Me._chkPencil_4, CType(4, Short))
		Me._chkPencil_4.Location = New System.Drawing.Point(12, 59)
		Me._chkPencil_4.Name = "_chkPencil_4"
		Me._chkPencil_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPencil_4.Size = New System.Drawing.Size(129, 16)
		Me._chkPencil_4.TabIndex = 118
		Me._chkPencil_4.Text = "X Tool Change Pos."
		Me._chkPencil_4.UseVisualStyleBackColor = False
		Me._chkPencil_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkPencil_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPencil_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPencil_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPencil.SetIndex(Me._chkPencil_5, CType(5, Short))
		Me._chkPencil_5.Location = New System.Drawing.Point(12, 74)
		Me._chkPencil_5.Name = "_chkPencil_5"
		Me._chkPencil_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPencil_5.Size = New System.Drawing.Size(133, 16)
		Me._chkPencil_5.TabIndex = 119
		Me._chkPencil_5.Text = "Y Tool Change Pos."
		Me._chkPencil_5.UseVisualStyleBackColor = False
		Me._fraMillFree_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillFree_1.Controls.Add(_chkFree_5)
		Me._fraMillFree_1.Controls.Add(_chkFree_4)
		Me._fraMillFree_1.Controls.Add(_chkFree_3)
		Me._fraMillFree_1.Controls.Add(_chkFree_2)
		Me._fraMillFree_1.Controls.Add(_chkFree_1)
		Me._fraMillFree_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillFree_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillFree.SetIndex(Me._fraMillFree_1, CType(1, Short))
		Me._fraMillFree_1.Location = New System.Drawing.Point(525, 16)
		Me._fraMillFree_1.Name = "_fraMillFree_1"
		Me._fraMillFree_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillFree_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillFree_1.Size = New System.Drawing.Size(160, 94)
		Me._fraMillFree_1.TabIndex = 441
		Me._fraMillFree_1.TabStop = False
		Me._fraMillFree_1.Text = "Freeform Cut"
		Me._chkFree_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkFree_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFree_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFree_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFree.SetIndex(Me._chkFree_5, CType(5, Short))
		Me._chkFree_5.Location = New System.Drawing.Point(12, 74)
		Me._chkFree_5.Name = "_chkFree_5"
		Me._chkFree_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFree_5.Size = New System.Drawing.Size(133, 16)
		Me._chkFree_5.TabIndex = 124
		Me._chkFree_5.Text = "Y Tool Change Pos."
		Me._chkFree_5.UseVisualStyleBackColor = False
		Me._chkFree_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkFree_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFree_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFree_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFree.SetIndex(Me._chkFree_4, CType(4, Short))
		Me._chkFree_4.Location = New System.Drawing.Point(12, 59)
		Me._chkFree_4.Name = "_chkFree_4"
		Me._chkFree_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFree_4.Size = New System.Drawing.Size(129, 16)
		Me._chkFree_4.TabIndex = 123
		Me._chkFree_4.Text = "X Tool Change Pos."
		Me._chkFree_4.UseVisualStyleBackColor = False
		Me._chkFree_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkFree_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFree_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFree_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFree.SetIndex(Me._chkFree_3, CType(3, Short))
		Me._chkFree_3.Location = New System.Drawing.Point(12, 45)
		Me._chkFree_3.Name = "_chkFree_3"
		Me._chkFree_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFree_3.Size = New System.Drawing.Size(133, 16)
		Me._chkFree_3.TabIndex = 122
		Me._chkFree_3.Text = "Coolant"
		Me._chkFree_3.UseVisualStyleBackColor = False
		Me._chkFree_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkFree_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFree_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFree_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFree.SetIndex(Me._chkFree_2, CType(2, Short))
		Me._chkFree_2.Location = New System.Drawing.Point(12, 30)
		Me._chkFree_2.Name = "_chkFree_2"
		Me._chkFree_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFree_2.Size = New System.Drawing.Size(133, 16)
		Me._chkFree_2.TabIndex = 121
		Me._chkFree_2.Text = "Work Coordinate"
		Me._chkFree_2.UseVisualStyleBackColor = False
		Me._chkFree_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkFree_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFree_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFree_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFree.SetIndex(Me._chkFree_1, CType(1, Short))
		Me._chkFree_1.Location = New System.Drawing.Point(12, 15)
		Me._chkFree_1.Name = "_chkFree_1"
		Me._chkFree_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFree_1.Size = New System.Drawing.Size(143, 16)
		Me._chkFree_1.TabIndex = 120
		Me._chkFree_1.Text = "Absolute or Incremental"
		Me._chkFree_1.UseVisualStyleBackColor = False
		Me._fraMillCurve_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillCurve_1.Controls.Add(_chkCurve_5)
		Me._fraMillCurve_1.Controls.Add(_chkCurve_4)
		Me._fraMillCurve_1.Controls.Add(_chkCurve_3)
		Me._fraMillCurve_1.Controls.Add(_chkCurve_2)
		Me._fraMillCurve_1.Controls.Add(_chkCurve_1)
		Me._fraMillCurve_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillCurve_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillCurve.SetIndex(Me._fraMillCurve_1, CType(1, Short))
		Me._fraMillCurve_1.Location = New System.Drawing.Point(354, 15)
		Me._fraMillCurve_1.Name = "_fraMillCurve_1"
		Me._fraMillCurve_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillCurve_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillCurve_1.Size = New System.Drawing.Size(160, 94)
		Me._fraMillCurve_1.TabIndex = 440
		Me._fraMillCurve_1.TabStop = False
		Me._fraMillCurve_1.Text = "Curve Cut"
		Me._chkCurve_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkCurve_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCurve_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCurve_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCurve.SetIndex(Me._chkCurve_5, CType(5, Short))
		Me._chkCurve_5.Location = New System.Drawing.Point(12, 74)
		Me._chkCurve_5.Name = "_chkCurve_5"
		Me._chkCurve_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCurve_5.Size = New System.Drawing.Size(133, 16)
		Me._chkCurve_5.TabIndex = 115
		Me._chkCurve_5.Text = "Y Tool Change Pos."
		Me._chkCurve_5.UseVisualStyleBackColor = False
		Me._chkCurve_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkCurve_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCurve_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCurve_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCurve.SetIndex(Me._chkCurve_4, CType(4, Short))
		Me._chkCurve_4.Location = New System.Drawing.Point(12, 59)
		Me._chkCurve_4.Name = "_chkCurve_4"
		Me._chkCurve_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCurve_4.Size = New System.Drawing.Size(133, 16)
		Me._chkCurve_4.TabIndex = 114
		Me._chkCurve_4.Text = "X Tool Change Pos."
		Me._chkCurve_4.UseVisualStyleBackColor = False
		Me._chkCurve_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkCurve_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCurve_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCurve_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCurve.SetIndex(Me._chkCurve_3, CType(3, Short))
		Me._chkCurve_3.Location = New System.Drawing.Point(12, 45)
		Me._chkCurve_3.Name = "_chkCurve_3"
		Me._chkCurve_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCurve_3.Size = New System.Drawing.Size(133, 16)
		Me._chkCurve_3.TabIndex = 113
		Me._chkCurve_3.Text = "Coolant"
		Me._chkCurve_3.UseVisualStyleBackColor = False
		Me._chkCurve_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkCurve_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCurve_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCurve_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCurve.SetIndex(Me._chkCurve_2, CType(2, Short))
		Me._chkCurve_2.Location = New System.Drawing.Point(12, 30)
		Me._chkCurve_2.Name = "_chkCurve_2"
		Me._chkCurve_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCurve_2.Size = New System.Drawing.Size(133, 16)
		Me._chkCurve_2.TabIndex = 112
		Me._chkCurve_2.Text = "Work Coordinate"
		Me._chkCurve_2.UseVisualStyleBackColor = False
		Me._chkCurve_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkCurve_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCurve_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCurve_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCurve.SetIndex(Me._chkCurve_1, CType(1, Short))
		Me._chkCurve_1.Location = New System.Drawing.Point(12, 15)
		Me._chkCurve_1.Name = "_chkCurve_1"
		Me._chkCurve_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCurve_1.Size = New System.Drawing.Size(143, 16)
		Me._chkCurve_1.TabIndex = 111
		Me._chkCurve_1.Text = "Absolute or Incremental"
		Me._chkCurve_1.UseVisualStyleBackColor = False
		Me._fraMillTopo_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillTopo_1.Controls.Add(_chkTopo_5)
		Me._fraMillTopo_1.Controls.Add(_chkTopo_4)
		Me._fraMillTopo_1.Controls.Add(_chkTopo_3)
		Me._fraMillTopo_1.Controls.Add(_chkTopo_2)
		Me._fraMillTopo_1.Controls.Add(_chkTopo_1)
		Me._fraMillTopo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillTopo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillTopo.SetIndex(Me._fraMillTopo_1, CType(1, Short))
		Me._fraMillTopo_1.Location = New System.Drawing.Point(183, 115)
		Me._fraMillTopo_1.Name = "_fraMillTopo_1"
		Me._fraMillTopo_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillTopo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillTopo_1.Size = New System.Drawing.Size(160, 94)
		Me._fraMillTopo_1.TabIndex = 439
		Me._fraMillTopo_1.TabStop = False
		Me._fraMillTopo_1.Text = "Topographic Cut"
		Me._chkTopo_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkTopo_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTopo_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTopo_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTopo.SetIndex(Me._chkTopo_5, CType(5, Short))
		Me._chkTopo_5.Location = New System.Drawing.Point(12, 74)
		Me._chkTopo_5.Name = "_chkTopo_5"
		Me._chkTopo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTopo_5.Size = New System.Drawing.Size(133, 16)
		Me._chkTopo_5.TabIndex = 110
		Me._chkTopo_5.Text = "Y Tool Change Pos."
		Me._chkTopo_5.UseVisualStyleBackColor = False
		Me._chkTopo_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkTopo_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTopo_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTopo_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTopo.SetIndex(Me._chkTopo_4, CType(4, Short))
		Me._chkTopo_4.Location = New System.Drawing.Point(12, 59)
		Me._chkTopo_4.Name = "_chkTopo_4"
		Me._chkTopo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTopo_4.Size = New System.Drawing.Size(133, 16)
		Me._chkTopo_4.TabIndex = 109
		Me._chkTopo_4.Text = "X Tool Change Pos."
		Me._chkTopo_4.UseVisualStyleBackColor = False
		Me._chkTopo_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkTopo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTopo_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTopo_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTopo.SetIndex(Me._chkTopo_3, CType(3, Short))
		Me._chkTopo_3.Location = New System.Drawing.Point(12, 45)
		Me._chkTopo_3.Name = "_chkTopo_3"
		Me._chkTopo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTopo_3.Size = New System.Drawing.Size(133, 16)
		Me._chkTopo_3.TabIndex = 108
		Me._chkTopo_3.Text = "Coolant"
		Me._chkTopo_3.UseVisualStyleBackColor = False
		Me._chkTopo_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkTopo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTopo_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTopo_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTopo.SetIndex(Me._chkTopo_2, CType(2, Short))
		Me._chkTopo_2.Location = New System.Drawing.Point(12, 30)
		Me._chkTopo_2.Name = "_chkTopo_2"
		Me._chkTopo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTopo_2.Size = New System.Drawing.Size(133, 16)
		Me._chkTopo_2.TabIndex = 107
		Me._chkTopo_2.Text = "Work Coordinate"
		Me._chkTopo_2.UseVisualStyleBackColor = False
		Me._chkTopo_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkTopo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTopo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTopo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTopo.SetIndex(Me._chkTopo_1, CType(1, Short))
		Me._chkTopo_1.Location = New System.Drawing.Point(12, 15)
		Me._chkTopo_1.Name = "_chkTopo_1"
		Me._chkTopo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTopo_1.Size = New System.Drawing.Size(143, 16)
		Me._chkTopo_1.TabIndex = 106
		Me._chkTopo_1.Text = "Absolute or Incremental"
		Me._chkTopo_1.UseVisualStyleBackColor = False
		Me._fraMillRough_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillRough_1.Controls.Add(_chkRough_5)
		Me._fraMillRough_1.Controls.Add(_chkRough_4)
		Me._fraMillRough_1.Controls.Add(_chkRough_3)
		Me._fraMillRough_1.Controls.Add(_chkRough_2)
		Me._fraMillRough_1.Controls.Add(_chkRough_1)
		Me._fraMillRough_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillRough_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillRough.SetIndex(Me._fraMillRough_1, CType(1, Short))
		Me._fraMillRough_1.Location = New System.Drawing.Point(12, 115)
		Me._fraMillRough_1.Name = "_fraMillRough_1"
		Me._fraMillRough_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillRough_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillRough_1.Size = New System.Drawing.Size(160, 94)
		Me._fraMillRough_1.TabIndex = 438
		Me._fraMillRough_1.TabStop = False
		Me._fraMillRough_1.Text = "Rough Cut"
		Me._chkRough_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_5, CType(5, Short))
		Me._chkRough_5.Location = New System.Drawing.Point(12, 74)
		Me._chkRough_5.Name = "_chkRough_5"
		Me._chkRough_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_5.Size = New System.Drawing.Size(137, 16)
		Me._chkRough_5.TabIndex = 100
		Me._chkRough_5.Text = "Y Tool Change Pos."
		Me._chkRough_5.UseVisualStyleBackColor = False
		Me._chkRough_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_4, CType(4, Short))
		Me._chkRough_4.Location = New System.Drawing.Point(12, 59)
		Me._chkRough_4.Name = "_chkRough_4"
		Me._chkRough_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_4.Size = New System.Drawing.Size(137, 16)
		Me._chkRough_4.TabIndex = 99
		Me._chkRough_4.Text = "X Tool Change Pos."
		Me._chkRough_4.UseVisualStyleBackColor = False
		Me._chkRough_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_3, CType(3, Short))
		Me._chkRough_3.Location = New System.Drawing.Point(12, 45)
		Me._chkRough_3.Name = "_chkRough_3"
		Me._chkRough_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_3.Size = New System.Drawing.Size(133, 16)
		Me._chkRough_3.TabIndex = 98
		Me._chkRough_3.Text = "Coolant"
		Me._chkRough_3.UseVisualStyleBackColor = False
		Me._chkRough_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_2, CType(2, Short))
		Me._chkRough_2.Location = New System.Drawing.Point(12, 30)
		Me._chkRough_2.Name = "_chkRough_2"
		Me._chkRough_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_2.Size = New System.Drawing.Size(133, 16)
		Me._chkRough_2.TabIndex = 97
		Me._chkRough_2.Text = "Work Coordinate"
		Me._chkRough_2.UseVisualStyleBackColor = False
		Me._chkRough_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_1, CType(1, Short))
		Me._chkRough_1.Location = New System.Drawing.Point(12, 15)
		Me._chkRough_1.Name = "_chkRough_1"
		Me._chkRough_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_1.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_1.TabIndex = 96
		Me._chkRough_1.Text = "Absolute or Incremental"
		Me._chkRough_1.UseVisualStyleBackColor = False
		Me._fraMillUV_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillUV_1.Controls.Add(_chkUV_5)
		Me._fraMillUV_1.Controls.Add(_chkUV_4)
		Me._fraMillUV_1.Controls.Add(_chkUV_3)
		Me._fraMillUV_1.Controls.Add(_chkUV_2)
		Me._fraMillUV_1.Controls.Add(_chkUV_1)
		Me._fraMillUV_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillUV_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillUV.SetIndex(Me._fraMillUV_1, CType(1, Short))
		Me._fraMillUV_1.Location = New System.Drawing.Point(183, 15)
		Me._fraMillUV_1.Name = "_fraMillUV_1"
		Me._fraMillUV_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillUV_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillUV_1.Size = New System.Drawing.Size(160, 94)
		Me._fraMillUV_1.TabIndex = 437
		Me._fraMillUV_1.TabStop = False
		Me._fraMillUV_1.Text = "Multiaxis"
		Me._chkUV_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(Me._chkUV_5, CType(5, Short))
		Me._chkUV_5.Location = New System.Drawing.Point(12, 74)
		Me._chkUV_5.Name = "_chkUV_5"
		Me._chkUV_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_5.Size = New System.Drawing.Size(133, 16)
		Me._chkUV_5.TabIndex = 105
		Me._chkUV_5.Text = "Y Tool Change Pos."
		Me._chkUV_5.UseVisualStyleBackColor = False
		Me._chkUV_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(Me._chkUV_4, CType(4, Short))
		Me._chkUV_4.Location = New System.Drawing.Point(12, 59)
		Me._chkUV_4.Name = "_chkUV_4"
		Me._chkUV_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_4.Size = New System.Drawing.Size(133, 16)
		Me._chkUV_4.TabIndex = 104
		Me._chkUV_4.Text = "X Tool Change Pos."
		Me._chkUV_4.UseVisualStyleBackColor = False
		Me._chkUV_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(Me._chkUV_3, CType(3, Short))
		Me._chkUV_3.Location = New System.Drawing.Point(12, 45)
		Me._chkUV_3.Name = "_chkUV_3"
		Me._chkUV_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_3.Size = New System.Drawing.Size(133, 16)
		Me._chkUV_3.TabIndex = 103
		Me._chkUV_3.Text = "Coolant"
		Me._chkUV_3.UseVisualStyleBackColor = False
		Me._chkUV_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(Me._chkUV_2, CType(2, Short))
		Me._chkUV_2.Location = New System.Drawing.Point(12, 30)
		Me._chkUV_2.Name = "_chkUV_2"
		Me._chkUV_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_2.Size = New System.Drawing.Size(133, 16)
		Me._chkUV_2.TabIndex = 102
		Me._chkUV_2.Text = "Work Coordinate"
		Me._chkUV_2.UseVisualStyleBackColor = False
		Me._chkUV_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(Me._chkUV_1, CType(1, Short))
		Me._chkUV_1.Location = New System.Drawing.Point(12, 15)
		Me._chkUV_1.Name = "_chkUV_1"
		Me._chkUV_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_1.Size = New System.Drawing.Size(143, 16)
		Me._chkUV_1.TabIndex = 101
		Me._chkUV_1.Text = "Absolute or Incremental"
		Me._chkUV_1.UseVisualStyleBackColor = False
		Me._fraMillSlice_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillSlice_1.Controls.Add(_chkSlice_5)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_4)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_3)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_2)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_1)
		Me._fraMillSlice_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillSlice_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillSlice.SetIndex(Me._fraMillSlice_1, CType(1, Short))
		Me._fraMillSlice_1.Location = New System.Drawing.Point(12, 15)
		Me._fraMillSlice_1.Name = "_fraMillSlice_1"
		Me._fraMillSlice_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillSlice_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillSlice_1.Size = New System.Drawing.Size(160, 94)
		Me._fraMillSlice_1.TabIndex = 436
		Me._fraMillSlice_1.TabStop = False
		Me._fraMillSlice_1.Text = "Slice Cut"
		Me._chkSlice_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(Me._chkSlice_5, CType(5, Short))
		Me._chkSlice_5.Location = New System.Drawing.Point(12, 74)
		Me._chkSlice_5.Name = "_chkSlice_5"
		Me._chkSlice_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_5.Size = New System.Drawing.Size(133, 16)
		Me._chkSlice_5.TabIndex = 95
		Me._chkSlice_5.Text = "Y Tool Change Pos."
		Me._chkSlice_5.UseVisualStyleBackColor = False
		Me._chkSlice_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(Me._chkSlice_4, CType(4, Short))
		Me._chkSlice_4.Location = New System.Drawing.Point(12, 59)
		Me._chkSlice_4.Name = "_chkSlice_4"
		Me._chkSlice_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_4.Size = New System.Drawing.Size(129, 16)
		Me._chkSlice_4.TabIndex = 94
		Me._chkSlice_4.Text = "X Tool Change Pos."
		Me._chkSlice_4.UseVisualStyleBackColor = False
		Me._chkSlice_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(Me._chkSlice_3, CType(3, Short))
		Me._chkSlice_3.Location = New System.Drawing.Point(12, 45)
		Me._chkSlice_3.Name = "_chkSlice_3"
		Me._chkSlice_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_3.Size = New System.Drawing.Size(137, 16)
		Me._chkSlice_3.TabIndex = 93
		Me._chkSlice_3.Text = "Coolant"
		Me._chkSlice_3.UseVisualStyleBackColor = False
		Me._chkSlice_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(Me._chkSlice_2, CType(2, Short))
		Me._chkSlice_2.Location = New System.Drawing.Point(12, 30)
		Me._chkSlice_2.Name = "_chkSlice_2"
		Me._chkSlice_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_2.Size = New System.Drawing.Size(133, 16)
		Me._chkSlice_2.TabIndex = 92
		Me._chkSlice_2.Text = "Work Coordinate"
		Me._chkSlice_2.UseVisualStyleBackColor = False
		Me._chkSlice_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(Me._chkSlice_1, CType(1, Short))
		Me._chkSlice_1.Location = New System.Drawing.Point(12, 15)
		Me._chkSlice_1.Name = "_chkSlice_1"
		Me._chkSlice_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_1.Size = New System.Drawing.Size(143, 16)
		Me._chkSlice_1.TabIndex = 91
		Me._chkSlice_1.Text = "Absolute or Incremental"
		Me._chkSlice_1.UseVisualStyleBackColor = False
		Me.txtMill3DCode.AcceptsReturn = True
		Me.txtMill3DCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMill3DCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMill3DCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMill3DCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMill3DCode.Location = New System.Drawing.Point(12, 366)
		Me.txtMill3DCode.MaxLength = 0
		Me.txtMill3DCode.Multiline = True
		Me.txtMill3DCode.Name = "txtMill3DCode"
		Me.txtMill3DCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMill3DCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtMill3DCode.Size = New System.Drawing.Size(711, 383)
		Me.txtMill3DCode.TabIndex = 442
		Me.txtMill3DCode.TabStop = False
		Me.txtMill3DCode.WordWrap = False
		Me._cmdSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(Me._cmdSelect_2, CType(2, Short))
		Me._cmdSelect_2.Location = New System.Drawing.Point(563, 20)
		Me._cmdSelect_2.Name = "_cmdSelect_2"
		Me._cmdSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_2.Size = New System.Drawing.Size(70, 20)
		Me._cmdSelect_2.TabIndex = 458
		Me._cmdSelect_2.TabStop = False
		Me._cmdSelect_2.Text = "Select All"
		Me._cmdSelect_2.UseVisualStyleBackColor = False
		Me._cmdUnSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(Me._cmdUnSelect_2, CType(2, Short))
		Me._cmdUnSelect_2.Location = New System.Drawing.Point(639, 20)
		Me._cmdUnSelect_2.Name = "_cmdUnSelect_2"
		Me._cmdUnSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_2.Size = New System.Drawing.Size(70, 20)
		Me._cmdUnSelect_2.TabIndex = 461
		Me._cmdUnSelect_2.TabStop = False
		Me._cmdUnSelect_2.Text = "UnSelect"
		Me._cmdUnSelect_2.UseVisualStyleBackColor = False
		Me._SSTab1_TabPage5.Controls.Add(fraGunDrilling)
		Me._SSTab1_TabPage5.Controls.Add(lblDrillCode)
		Me._SSTab1_TabPage5.Controls.Add(fraTapping)
		Me._SSTab1_TabPage5.Controls.Add(fradrilling)
		Me._SSTab1_TabPage5.Controls.Add(txtDrillCode)
		Me._SSTab1_TabPage5.Controls.Add(fraPecking)
		Me._SSTab1_TabPage5.Controls.Add(_cmdSelect_3)
		Me._SSTab1_TabPage5.Controls.Add(_cmdUnSelect_3)
		Me._SSTab1_TabPage5.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage5.Name = "_SSTab1_TabPage5"
		Me._SSTab1_TabPage5.Size = New System.Drawing.Size(1642, 912)
		Me._SSTab1_TabPage5.TabIndex = 5
		Me._SSTab1_TabPage5.Text = "Drill, Tap"
		Me.fraGunDrilling.Controls.Add(fraGunDrillingSupport)
		Me.fraGunDrilling.Controls.Add(chkGunYToolChangePos)
		Me.fraGunDrilling.Controls.Add(chkGunXToolChangePos)
		Me.fraGunDrilling.Controls.Add(chkGunAbsInc)
		Me.fraGunDrilling.Controls.Add(chkGunWorkCoord)
		Me.fraGunDrilling.Controls.Add(chkGunCoolant)
		Me.fraGunDrilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraGunDrilling.Location = New System.Drawing.Point(11, 375)
		Me.fraGunDrilling.Margin = New System.Windows.Forms.Padding(2)
		Me.fraGunDrilling.Name = "fraGunDrilling"
		Me.fraGunDrilling.Padding = New System.Windows.Forms.Padding(2)
		Me.fraGunDrilling.Size = New System.Drawing.Size(770, 110)
		Me.fraGunDrilling.TabIndex = 464
		Me.fraGunDrilling.TabStop = False
		Me.fraGunDrilling.Text = "Gun Drilling"
		Me.fraGunDrillingSupport.Controls.Add(chkGunLongCode)
		Me.fraGunDrillingSupport.Controls.Add(chkGunCannedCycle)
		Me.fraGunDrillingSupport.Location = New System.Drawing.Point(211, 17)
		Me.fraGunDrillingSupport.Margin = New System.Windows.Forms.Padding(2)
		Me.fraGunDrillingSupport.Name = "fraGunDrillingSupport"
		Me.fraGunDrillingSupport.Padding = New System.Windows.Forms.Padding(2)
		Me.fraGunDrillingSupport.Size = New System.Drawing.Size(162, 82)
		Me.fraGunDrillingSupport.TabIndex = 167
		Me.fraGunDrillingSupport.TabStop = False
		Me.fraGunDrillingSupport.Text = "Gun Drilling Options"
		Me.chkGunLongCode.AutoSize = True
		Me.chkGunLongCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunLongCode.Location = New System.Drawing.Point(4, 17)
		Me.chkGunLongCode.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunLongCode.Name = "chkGunLongCode"
		Me.chkGunLongCode.Size = New System.Drawing.Size(134, 17)
		Me.chkGunLongCode.TabIndex = 165
		Me.chkGunLongCode.Text = "Long code Gun Drilling"
		Me.chkGunLongCode.UseVisualStyleBackColor = True
		Me.chkGunCannedCycle.AutoSize = True
		Me.chkGunCannedCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunCannedCycle.Location = New System.Drawing.Point(4, 32)
		Me.chkGunCannedCycle.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunCannedCycle.Name = "chkGunCannedCycle"
		Me.chkGunCannedCycle.Size = New System.Drawing.Size(120, 17)
		Me.chkGunCannedCycle.TabIndex = 166
		Me.chkGunCannedCycle.Text = "Canned Gun Drilling"
		Me.chkGunCannedCycle.UseVisualStyleBackColor = True
		Me.chkGunYToolChangePos.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunYToolChangePos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunYToolChangePos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunYToolChangePos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunYToolChangePos.Location = New System.Drawing.Point(8, 76)
		Me.chkGunYToolChangePos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunYToolChangePos.Name = "chkGunYToolChangePos"
		Me.chkGunYToolChangePos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunYToolChangePos.Size = New System.Drawing.Size(145, 16)
		Me.chkGunYToolChangePos.TabIndex = 163
		Me.chkGunYToolChangePos.Text = "Y Tool Change Pos."
		Me.chkGunYToolChangePos.UseVisualStyleBackColor = False
		Me.chkGunXToolChangePos.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunXToolChangePos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunXToolChangePos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunXToolChangePos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunXToolChangePos.Location = New System.Drawing.Point(8, 62)
		Me.chkGunXToolChangePos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunXToolChangePos.Name = "chkGunXToolChangePos"
		Me.chkGunXToolChangePos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunXToolChangePos.Size = New System.Drawing.Size(145, 16)
		Me.chkGunXToolChangePos.TabIndex = 162
		Me.chkGunXToolChangePos.Text = "X Tool Change Pos."
		Me.chkGunXToolChangePos.UseVisualStyleBackColor = False
		Me.chkGunAbsInc.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunAbsInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunAbsInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunAbsInc.Location = New System.Drawing.Point(8, 15)
		Me.chkGunAbsInc.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunAbsInc.Name = "chkGunAbsInc"
		Me.chkGunAbsInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunAbsInc.Size = New System.Drawing.Size(145, 16)
		Me.chkGunAbsInc.TabIndex = 159
		Me.chkGunAbsInc.Text = "Absolute or Incremental"
		Me.chkGunAbsInc.UseVisualStyleBackColor = False
		Me.chkGunWorkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunWorkCoord.Location = New System.Drawing.Point(8, 31)
		Me.chkGunWorkCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunWorkCoord.Name = "chkGunWorkCoord"
		Me.chkGunWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunWorkCoord.Size = New System.Drawing.Size(145, 16)
		Me.chkGunWorkCoord.TabIndex = 160
		Me.chkGunWorkCoord.Text = "Work Coordinate"
		Me.chkGunWorkCoord.UseVisualStyleBackColor = False
		Me.chkGunCoolant.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunCoolant.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunCoolant.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunCoolant.Location = New System.Drawing.Point(8, 47)
		Me.chkGunCoolant.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunCoolant.Name = "chkGunCoolant"
		Me.chkGunCoolant.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunCoolant.Size = New System.Drawing.Size(145, 16)
		Me.chkGunCoolant.TabIndex = 161
		Me.chkGunCoolant.Text = "Coolant"
		Me.chkGunCoolant.UseVisualStyleBackColor = False
		Me.lblDrillCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblDrillCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDrillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDrillCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDrillCode.Location = New System.Drawing.Point(12, 497)
		Me.lblDrillCode.Name = "lblDrillCode"
		Me.lblDrillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDrillCode.Size = New System.Drawing.Size(189, 12)
		Me.lblDrillCode.TabIndex = 430
		Me.lblDrillCode.Text = "Drill Operations Code:"
		Me.fraTapping.BackColor = System.Drawing.SystemColors.Control
		Me.fraTapping.Controls.Add(_fraOperRevTap_1)
		Me.fraTapping.Controls.Add(fraOperTap)
		Me.fraTapping.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTapping.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTapping.Location = New System.Drawing.Point(12, 210)
		Me.fraTapping.Name = "fraTapping"
		Me.fraTapping.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTapping.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTapping.Size = New System.Drawing.Size(362, 160)
		Me.fraTapping.TabIndex = 423
		Me.fraTapping.TabStop = False
		Me.fraTapping.Text = "Tapping"
		Me._fraOperRevTap_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_6)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_5)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_4)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_3)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_2)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_1)
		Me._fraOperRevTap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperRevTap_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperRevTap.SetIndex(Me._fraOperRevTap_1, CType(1, Short))
		Me._fraOperRevTap_1.Location = New System.Drawing.Point(183, 15)
		Me._fraOperRevTap_1.Name = "_fraOperRevTap_1"
		Me._fraOperRevTap_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperRevTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperRevTap_1.Size = New System.Drawing.Size(160, 126)
		Me._fraOperRevTap_1.TabIndex = 425
		Me._fraOperRevTap_1.TabStop = False
		Me._fraOperRevTap_1.Text = "Reverse Tap - G74"
		Me._chkRevTap_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(Me._chkRevTap_6, CType(6, Short))
		Me._chkRevTap_6.Location = New System.Drawing.Point(12, 89)
		Me._chkRevTap_6.Name = "_chkRevTap_6"
		Me._chkRevTap_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_6.Size = New System.Drawing.Size(133, 16)
		Me._chkRevTap_6.TabIndex = 147
		Me._chkRevTap_6.Text = "Rigid Tap"
		Me._chkRevTap_6.UseVisualStyleBackColor = False
		Me._chkRevTap_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(Me._chkRevTap_5, CType(5, Short))
		Me._chkRevTap_5.Location = New System.Drawing.Point(12, 74)
		Me._chkRevTap_5.Name = "_chkRevTap_5"
		Me._chkRevTap_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_5.Size = New System.Drawing.Size(129, 16)
		Me._chkRevTap_5.TabIndex = 146
		Me._chkRevTap_5.Text = "Y Tool Change Pos."
		Me._chkRevTap_5.UseVisualStyleBackColor = False
		Me._chkRevTap_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(Me._chkRevTap_4, CType(4, Short))
		Me._chkRevTap_4.Location = New System.Drawing.Point(12, 59)
		Me._chkRevTap_4.Name = "_chkRevTap_4"
		Me._chkRevTap_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_4.Size = New System.Drawing.Size(133, 16)
		Me._chkRevTap_4.TabIndex = 145
		Me._chkRevTap_4.Text = "X Tool Change Pos."
		Me._chkRevTap_4.UseVisualStyleBackColor = False
		Me._chkRevTap_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region
End Class
