Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'lblMiscCode
        '
        Me.lblMiscCode.Text = "Miscellaneous Code:"
        '
        '_SSTab1_TabPage3
        '
        Me._SSTab1_TabPage3.Controls.Add(Me.lblMillOperCode)
        Me._SSTab1_TabPage3.Controls.Add(Me._fra2Axis_0)
        Me._SSTab1_TabPage3.Controls.Add(Me.txtMillCode)
        Me._SSTab1_TabPage3.Controls.Add(Me._cmdSelect_1)
        Me._SSTab1_TabPage3.Controls.Add(Me._cmdUnSelect_1)
        Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
        Me._SSTab1_TabPage3.Size = New System.Drawing.Size(789, 744)
        Me._SSTab1_TabPage3.TabIndex = 3
        Me._SSTab1_TabPage3.Text = "Mill 2D"
        '
        'lblMillOperCode
        '
        Me.lblMillOperCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblMillOperCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMillOperCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMillOperCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMillOperCode.Location = New System.Drawing.Point(12, 313)
        Me.lblMillOperCode.Name = "lblMillOperCode"
        Me.lblMillOperCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMillOperCode.Size = New System.Drawing.Size(337, 16)
        Me.lblMillOperCode.TabIndex = 272
        Me.lblMillOperCode.Text = "Mill Operations Code:"
        '
        '_fra2Axis_0
        '
        Me._fra2Axis_0.BackColor = System.Drawing.SystemColors.Control
        Me._fra2Axis_0.Controls.Add(Me._fra2Axis_5)
        Me._fra2Axis_0.Controls.Add(Me._fra2Axis_4)
        Me._fra2Axis_0.Controls.Add(Me._fra2Axis_1)
        Me._fra2Axis_0.Controls.Add(Me._fra2Axis_3)
        Me._fra2Axis_0.Controls.Add(Me._fra2Axis_2)
        Me._fra2Axis_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fra2Axis_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra2Axis.SetIndex(Me._fra2Axis_0, CType(0, Short))
        Me._fra2Axis_0.Location = New System.Drawing.Point(12, 46)
        Me._fra2Axis_0.Name = "_fra2Axis_0"
        Me._fra2Axis_0.Padding = New System.Windows.Forms.Padding(0)
        Me._fra2Axis_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fra2Axis_0.Size = New System.Drawing.Size(697, 250)
        Me._fra2Axis_0.TabIndex = 267
        Me._fra2Axis_0.TabStop = False
        Me._fra2Axis_0.Text = "2 1/2 Axis Operations"
        '
        '_fra2Axis_5
        '
        Me._fra2Axis_5.BackColor = System.Drawing.SystemColors.Control
        Me._fra2Axis_5.Controls.Add(Me._chkMacro_2)
        Me._fra2Axis_5.Controls.Add(Me._chkMacro_1)
        Me._fra2Axis_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fra2Axis_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra2Axis.SetIndex(Me._fra2Axis_5, CType(5, Short))
        Me._fra2Axis_5.Location = New System.Drawing.Point(525, 15)
        Me._fra2Axis_5.Name = "_fra2Axis_5"
        Me._fra2Axis_5.Padding = New System.Windows.Forms.Padding(0)
        Me._fra2Axis_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fra2Axis_5.Size = New System.Drawing.Size(160, 94)
        Me._fra2Axis_5.TabIndex = 498
        Me._fra2Axis_5.TabStop = False
        Me._fra2Axis_5.Text = "Macro"
        '
        '_chkMacro_2
        '
        Me._chkMacro_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkMacro_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMacro_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMacro_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMacro.SetIndex(Me._chkMacro_2, CType(2, Short))
        Me._chkMacro_2.Location = New System.Drawing.Point(12, 30)
        Me._chkMacro_2.Name = "_chkMacro_2"
        Me._chkMacro_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMacro_2.Size = New System.Drawing.Size(137, 16)
        Me._chkMacro_2.TabIndex = 89
        Me._chkMacro_2.Text = "Fixture Offset"
        Me._chkMacro_2.UseVisualStyleBackColor = False
        '
        '_chkMacro_1
        '
        Me._chkMacro_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkMacro_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMacro_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMacro_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMacro.SetIndex(Me._chkMacro_1, CType(1, Short))
        Me._chkMacro_1.Location = New System.Drawing.Point(12, 15)
        Me._chkMacro_1.Name = "_chkMacro_1"
        Me._chkMacro_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMacro_1.Size = New System.Drawing.Size(137, 16)
        Me._chkMacro_1.TabIndex = 88
        Me._chkMacro_1.Text = "Using Fixture Offset"
        Me._chkMacro_1.UseVisualStyleBackColor = False
        '
        '_fra2Axis_4
        '
        Me._fra2Axis_4.BackColor = System.Drawing.SystemColors.Control
        Me._fra2Axis_4.Controls.Add(Me._chkMisc_3)
        Me._fra2Axis_4.Controls.Add(Me._chkMisc_2)
        Me._fra2Axis_4.Controls.Add(Me._chkMisc_1)
        Me._fra2Axis_4.Controls.Add(Me._chkMisc_4)
        Me._fra2Axis_4.Controls.Add(Me._chkMisc_5)
        Me._fra2Axis_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fra2Axis_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra2Axis.SetIndex(Me._fra2Axis_4, CType(4, Short))
        Me._fra2Axis_4.Location = New System.Drawing.Point(354, 15)
        Me._fra2Axis_4.Name = "_fra2Axis_4"
        Me._fra2Axis_4.Padding = New System.Windows.Forms.Padding(0)
        Me._fra2Axis_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fra2Axis_4.Size = New System.Drawing.Size(160, 94)
        Me._fra2Axis_4.TabIndex = 497
        Me._fra2Axis_4.TabStop = False
        Me._fra2Axis_4.Text = "Miscellaneous"
        '
        '_chkMisc_3
        '
        Me._chkMisc_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkMisc_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMisc_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMisc_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMisc.SetIndex(Me._chkMisc_3, CType(3, Short))
        Me._chkMisc_3.Location = New System.Drawing.Point(12, 45)
        Me._chkMisc_3.Name = "_chkMisc_3"
        Me._chkMisc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMisc_3.Size = New System.Drawing.Size(137, 16)
        Me._chkMisc_3.TabIndex = 85
        Me._chkMisc_3.Text = "Coolant"
        Me._chkMisc_3.UseVisualStyleBackColor = False
        '
        '_chkMisc_2
        '
        Me._chkMisc_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkMisc_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMisc_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMisc.SetIndex(Me._chkMisc_2, CType(2, Short))
        Me._chkMisc_2.Location = New System.Drawing.Point(12, 30)
        Me._chkMisc_2.Name = "_chkMisc_2"
        Me._chkMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMisc_2.Size = New System.Drawing.Size(133, 16)
        Me._chkMisc_2.TabIndex = 84
        Me._chkMisc_2.Text = "Fixture Offset"
        Me._chkMisc_2.UseVisualStyleBackColor = False
        '
        '_chkMisc_1
        '
        Me._chkMisc_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkMisc_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMisc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMisc.SetIndex(Me._chkMisc_1, CType(1, Short))
        Me._chkMisc_1.Location = New System.Drawing.Point(12, 15)
        Me._chkMisc_1.Name = "_chkMisc_1"
        Me._chkMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMisc_1.Size = New System.Drawing.Size(143, 16)
        Me._chkMisc_1.TabIndex = 83
        Me._chkMisc_1.Text = "Absolute or Incremental"
        Me._chkMisc_1.UseVisualStyleBackColor = False
        '
        '_chkMisc_4
        '
        Me._chkMisc_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkMisc_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMisc_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMisc_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMisc.SetIndex(Me._chkMisc_4, CType(4, Short))
        Me._chkMisc_4.Location = New System.Drawing.Point(12, 59)
        Me._chkMisc_4.Name = "_chkMisc_4"
        Me._chkMisc_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMisc_4.Size = New System.Drawing.Size(133, 16)
        Me._chkMisc_4.TabIndex = 86
        Me._chkMisc_4.Text = "X Tool Change Pos."
        Me._chkMisc_4.UseVisualStyleBackColor = False
        '
        '_chkMisc_5
        '
        Me._chkMisc_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkMisc_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMisc_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMisc_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMisc.SetIndex(Me._chkMisc_5, CType(5, Short))
        Me._chkMisc_5.Location = New System.Drawing.Point(12, 74)
        Me._chkMisc_5.Name = "_chkMisc_5"
        Me._chkMisc_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMisc_5.Size = New System.Drawing.Size(133, 16)
        Me._chkMisc_5.TabIndex = 87
        Me._chkMisc_5.Text = "Y Tool Change Pos."
        Me._chkMisc_5.UseVisualStyleBackColor = False
        '
        '_fra2Axis_1
        '
        Me._fra2Axis_1.BackColor = System.Drawing.SystemColors.Control
        Me._fra2Axis_1.Controls.Add(Me._chkPocket_5)
        Me._fra2Axis_1.Controls.Add(Me._chkPocket_4)
        Me._fra2Axis_1.Controls.Add(Me._chkPocket_1)
        Me._fra2Axis_1.Controls.Add(Me._chkPocket_2)
        Me._fra2Axis_1.Controls.Add(Me._chkPocket_3)
        Me._fra2Axis_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fra2Axis_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra2Axis.SetIndex(Me._fra2Axis_1, CType(1, Short))
        Me._fra2Axis_1.Location = New System.Drawing.Point(12, 15)
        Me._fra2Axis_1.Name = "_fra2Axis_1"
        Me._fra2Axis_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fra2Axis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fra2Axis_1.Size = New System.Drawing.Size(160, 94)
        Me._fra2Axis_1.TabIndex = 290
        Me._fra2Axis_1.TabStop = False
        Me._fra2Axis_1.Text = "Pocket"
        '
        '_chkPocket_5
        '
        Me._chkPocket_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkPocket_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPocket_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPocket_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPocket.SetIndex(Me._chkPocket_5, CType(5, Short))
        Me._chkPocket_5.Location = New System.Drawing.Point(12, 74)
        Me._chkPocket_5.Name = "_chkPocket_5"
        Me._chkPocket_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPocket_5.Size = New System.Drawing.Size(133, 16)
        Me._chkPocket_5.TabIndex = 70
        Me._chkPocket_5.Text = "Y Tool Change Pos."
        Me._chkPocket_5.UseVisualStyleBackColor = False
        '
        '_chkPocket_4
        '
        Me._chkPocket_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkPocket_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPocket_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPocket_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPocket.SetIndex(Me._chkPocket_4, CType(4, Short))
        Me._chkPocket_4.Location = New System.Drawing.Point(12, 59)
        Me._chkPocket_4.Name = "_chkPocket_4"
        Me._chkPocket_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPocket_4.Size = New System.Drawing.Size(133, 16)
        Me._chkPocket_4.TabIndex = 69
        Me._chkPocket_4.Text = "X Tool Change Pos."
        Me._chkPocket_4.UseVisualStyleBackColor = False
        '
        '_chkPocket_1
        '
        Me._chkPocket_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkPocket_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPocket_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPocket_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPocket.SetIndex(Me._chkPocket_1, CType(1, Short))
        Me._chkPocket_1.Location = New System.Drawing.Point(12, 15)
        Me._chkPocket_1.Name = "_chkPocket_1"
        Me._chkPocket_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPocket_1.Size = New System.Drawing.Size(143, 16)
        Me._chkPocket_1.TabIndex = 66
        Me._chkPocket_1.Text = "Absolute or Incremental"
        Me._chkPocket_1.UseVisualStyleBackColor = False
        '
        '_chkPocket_2
        '
        Me._chkPocket_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkPocket_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPocket_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPocket_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPocket.SetIndex(Me._chkPocket_2, CType(2, Short))
        Me._chkPocket_2.Location = New System.Drawing.Point(12, 30)
        Me._chkPocket_2.Name = "_chkPocket_2"
        Me._chkPocket_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPocket_2.Size = New System.Drawing.Size(137, 16)
        Me._chkPocket_2.TabIndex = 67
        Me._chkPocket_2.Text = "Fixture Offset"
        Me._chkPocket_2.UseVisualStyleBackColor = False
        '
        '_chkPocket_3
        '
        Me._chkPocket_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkPocket_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPocket_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPocket_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPocket.SetIndex(Me._chkPocket_3, CType(3, Short))
        Me._chkPocket_3.Location = New System.Drawing.Point(12, 45)
        Me._chkPocket_3.Name = "_chkPocket_3"
        Me._chkPocket_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPocket_3.Size = New System.Drawing.Size(137, 16)
        Me._chkPocket_3.TabIndex = 68
        Me._chkPocket_3.Text = "Coolant"
        Me._chkPocket_3.UseVisualStyleBackColor = False
        '
        '_fra2Axis_3
        '
        Me._fra2Axis_3.BackColor = System.Drawing.SystemColors.Control
        Me._fra2Axis_3.Controls.Add(Me._chkLace_5)
        Me._fra2Axis_3.Controls.Add(Me._chkLace_4)
        Me._fra2Axis_3.Controls.Add(Me._chkLace_1)
        Me._fra2Axis_3.Controls.Add(Me._chkLace_2)
        Me._fra2Axis_3.Controls.Add(Me._chkLace_3)
        Me._fra2Axis_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fra2Axis_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra2Axis.SetIndex(Me._fra2Axis_3, CType(3, Short))
        Me._fra2Axis_3.Location = New System.Drawing.Point(183, 15)
        Me._fra2Axis_3.Name = "_fra2Axis_3"
        Me._fra2Axis_3.Padding = New System.Windows.Forms.Padding(0)
        Me._fra2Axis_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fra2Axis_3.Size = New System.Drawing.Size(160, 94)
        Me._fra2Axis_3.TabIndex = 269
        Me._fra2Axis_3.TabStop = False
        Me._fra2Axis_3.Text = "Lace"
        '
        '_chkLace_5
        '
        Me._chkLace_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkLace_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkLace_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkLace_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLace.SetIndex(Me._chkLace_5, CType(5, Short))
        Me._chkLace_5.Location = New System.Drawing.Point(12, 74)
        Me._chkLace_5.Name = "_chkLace_5"
        Me._chkLace_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkLace_5.Size = New System.Drawing.Size(133, 16)
        Me._chkLace_5.TabIndex = 82
        Me._chkLace_5.Text = "Y Tool Change Pos."
        Me._chkLace_5.UseVisualStyleBackColor = False
        '
        '_chkLace_4
        '
        Me._chkLace_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkLace_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkLace_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkLace_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLace.SetIndex(Me._chkLace_4, CType(4, Short))
        Me._chkLace_4.Location = New System.Drawing.Point(12, 59)
        Me._chkLace_4.Name = "_chkLace_4"
        Me._chkLace_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkLace_4.Size = New System.Drawing.Size(133, 16)
        Me._chkLace_4.TabIndex = 81
        Me._chkLace_4.Text = "X Tool Change Pos."
        Me._chkLace_4.UseVisualStyleBackColor = False
        '
        '_chkLace_1
        '
        Me._chkLace_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkLace_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkLace_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkLace_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLace.SetIndex(Me._chkLace_1, CType(1, Short))
        Me._chkLace_1.Location = New System.Drawing.Point(12, 15)
        Me._chkLace_1.Name = "_chkLace_1"
        Me._chkLace_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkLace_1.Size = New System.Drawing.Size(143, 16)
        Me._chkLace_1.TabIndex = 78
        Me._chkLace_1.Text = "Absolute  or Incremental"
        Me._chkLace_1.UseVisualStyleBackColor = False
        '
        '_chkLace_2
        '
        Me._chkLace_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkLace_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkLace_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkLace_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLace.SetIndex(Me._chkLace_2, CType(2, Short))
        Me._chkLace_2.Location = New System.Drawing.Point(12, 30)
        Me._chkLace_2.Name = "_chkLace_2"
        Me._chkLace_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkLace_2.Size = New System.Drawing.Size(133, 16)
        Me._chkLace_2.TabIndex = 79
        Me._chkLace_2.Text = "Fixture Offset"
        Me._chkLace_2.UseVisualStyleBackColor = False
        '
        '_chkLace_3
        '
        Me._chkLace_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkLace_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkLace_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkLace_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLace.SetIndex(Me._chkLace_3, CType(3, Short))
        Me._chkLace_3.Location = New System.Drawing.Point(12, 45)
        Me._chkLace_3.Name = "_chkLace_3"
        Me._chkLace_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkLace_3.Size = New System.Drawing.Size(133, 16)
        Me._chkLace_3.TabIndex = 80
        Me._chkLace_3.Text = "Coolant"
        Me._chkLace_3.UseVisualStyleBackColor = False
        '
        '_fra2Axis_2
        '
        Me._fra2Axis_2.BackColor = System.Drawing.SystemColors.Control
        Me._fra2Axis_2.Controls.Add(Me._chkProfile_7)
        Me._fra2Axis_2.Controls.Add(Me._chkProfile_6)
        Me._fra2Axis_2.Controls.Add(Me._chkProfile_1)
        Me._fra2Axis_2.Controls.Add(Me._chkProfile_2)
        Me._fra2Axis_2.Controls.Add(Me._chkProfile_3)
        Me._fra2Axis_2.Controls.Add(Me._chkProfile_4)
        Me._fra2Axis_2.Controls.Add(Me._chkProfile_5)
        Me._fra2Axis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fra2Axis_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra2Axis.SetIndex(Me._fra2Axis_2, CType(2, Short))
        Me._fra2Axis_2.Location = New System.Drawing.Point(12, 115)
        Me._fra2Axis_2.Name = "_fra2Axis_2"
        Me._fra2Axis_2.Padding = New System.Windows.Forms.Padding(0)
        Me._fra2Axis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fra2Axis_2.Size = New System.Drawing.Size(160, 123)
        Me._fra2Axis_2.TabIndex = 268
        Me._fra2Axis_2.TabStop = False
        Me._fra2Axis_2.Text = "Profile"
        '
        '_chkProfile_7
        '
        Me._chkProfile_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkProfile_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkProfile_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkProfile_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProfile.SetIndex(Me._chkProfile_7, CType(7, Short))
        Me._chkProfile_7.Location = New System.Drawing.Point(12, 104)
        Me._chkProfile_7.Name = "_chkProfile_7"
        Me._chkProfile_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkProfile_7.Size = New System.Drawing.Size(137, 16)
        Me._chkProfile_7.TabIndex = 77
        Me._chkProfile_7.Text = "Y Tool Change Pos."
        Me._chkProfile_7.UseVisualStyleBackColor = False
        '
        '_chkProfile_6
        '
        Me._chkProfile_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkProfile_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkProfile_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkProfile_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProfile.SetIndex(Me._chkProfile_6, CType(6, Short))
        Me._chkProfile_6.Location = New System.Drawing.Point(12, 89)
        Me._chkProfile_6.Name = "_chkProfile_6"
        Me._chkProfile_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkProfile_6.Size = New System.Drawing.Size(133, 16)
        Me._chkProfile_6.TabIndex = 76
        Me._chkProfile_6.Text = "X Tool Change Pos."
        Me._chkProfile_6.UseVisualStyleBackColor = False
        '
        '_chkProfile_1
        '
        Me._chkProfile_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkProfile_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkProfile_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkProfile_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProfile.SetIndex(Me._chkProfile_1, CType(1, Short))
        Me._chkProfile_1.Location = New System.Drawing.Point(12, 15)
        Me._chkProfile_1.Name = "_chkProfile_1"
        Me._chkProfile_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkProfile_1.Size = New System.Drawing.Size(143, 16)
        Me._chkProfile_1.TabIndex = 71
        Me._chkProfile_1.Text = "Machine Compensation"
        Me._chkProfile_1.UseVisualStyleBackColor = False
        '
        '_chkProfile_2
        '
        Me._chkProfile_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkProfile_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkProfile_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkProfile_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProfile.SetIndex(Me._chkProfile_2, CType(2, Short))
        Me._chkProfile_2.Location = New System.Drawing.Point(12, 30)
        Me._chkProfile_2.Name = "_chkProfile_2"
        Me._chkProfile_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkProfile_2.Size = New System.Drawing.Size(117, 16)
        Me._chkProfile_2.TabIndex = 72
        Me._chkProfile_2.Text = "Display Tool Offset"
        Me._chkProfile_2.UseVisualStyleBackColor = False
        '
        '_chkProfile_3
        '
        Me._chkProfile_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkProfile_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkProfile_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkProfile_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProfile.SetIndex(Me._chkProfile_3, CType(3, Short))
        Me._chkProfile_3.Location = New System.Drawing.Point(12, 45)
        Me._chkProfile_3.Name = "_chkProfile_3"
        Me._chkProfile_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkProfile_3.Size = New System.Drawing.Size(143, 16)
        Me._chkProfile_3.TabIndex = 73
        Me._chkProfile_3.Text = "Absolute or Incremental"
        Me._chkProfile_3.UseVisualStyleBackColor = False
        '
        '_chkProfile_4
        '
        Me._chkProfile_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkProfile_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkProfile_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkProfile_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProfile.SetIndex(Me._chkProfile_4, CType(4, Short))
        Me._chkProfile_4.Location = New System.Drawing.Point(12, 59)
        Me._chkProfile_4.Name = "_chkProfile_4"
        Me._chkProfile_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkProfile_4.Size = New System.Drawing.Size(105, 16)
        Me._chkProfile_4.TabIndex = 74
        Me._chkProfile_4.Text = "Fixture Offset"
        Me._chkProfile_4.UseVisualStyleBackColor = False
        '
        '_chkProfile_5
        '
        Me._chkProfile_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkProfile_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkProfile_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkProfile_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProfile.SetIndex(Me._chkProfile_5, CType(5, Short))
        Me._chkProfile_5.Location = New System.Drawing.Point(12, 74)
        Me._chkProfile_5.Name = "_chkProfile_5"
        Me._chkProfile_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkProfile_5.Size = New System.Drawing.Size(65, 16)
        Me._chkProfile_5.TabIndex = 75
        Me._chkProfile_5.Text = "Coolant"
        Me._chkProfile_5.UseVisualStyleBackColor = False
        '
        'txtMillCode
        '
        Me.txtMillCode.AcceptsReturn = True
        Me.txtMillCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtMillCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMillCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMillCode.Location = New System.Drawing.Point(12, 328)
        Me.txtMillCode.MaxLength = 0
        Me.txtMillCode.Multiline = True
        Me.txtMillCode.Name = "txtMillCode"
        Me.txtMillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMillCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMillCode.Size = New System.Drawing.Size(429, 120)
        Me.txtMillCode.TabIndex = 270
        Me.txtMillCode.TabStop = False
        Me.txtMillCode.WordWrap = False
        '
        '_cmdSelect_1
        '
        Me._cmdSelect_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSelect_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSelect_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelect.SetIndex(Me._cmdSelect_1, CType(1, Short))
        Me._cmdSelect_1.Location = New System.Drawing.Point(563, 20)
        Me._cmdSelect_1.Name = "_cmdSelect_1"
        Me._cmdSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSelect_1.Size = New System.Drawing.Size(70, 20)
        Me._cmdSelect_1.TabIndex = 456
        Me._cmdSelect_1.TabStop = False
        Me._cmdSelect_1.Text = "Select All"
        Me._cmdSelect_1.UseVisualStyleBackColor = False
        '
        '_cmdUnSelect_1
        '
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
        '
        '_SSTab1_TabPage4
        '
        Me._SSTab1_TabPage4.Controls.Add(Me._cmdUnSelect_2)
        Me._SSTab1_TabPage4.Controls.Add(Me._cmdSelect_2)
        Me._SSTab1_TabPage4.Controls.Add(Me.txtMill3DCode)
        Me._SSTab1_TabPage4.Controls.Add(Me.fraSurface)
        Me._SSTab1_TabPage4.Controls.Add(Me.lblMill3DCode)
        Me._SSTab1_TabPage4.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage4.Name = "_SSTab1_TabPage4"
        Me._SSTab1_TabPage4.Size = New System.Drawing.Size(789, 744)
        Me._SSTab1_TabPage4.TabIndex = 4
        Me._SSTab1_TabPage4.Text = "Mill 3D"
        '
        '_cmdUnSelect_2
        '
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
        '
        '_cmdSelect_2
        '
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
        '
        'txtMill3DCode
        '
        Me.txtMill3DCode.AcceptsReturn = True
        Me.txtMill3DCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtMill3DCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMill3DCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMill3DCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMill3DCode.Location = New System.Drawing.Point(16, 317)
        Me.txtMill3DCode.MaxLength = 0
        Me.txtMill3DCode.Multiline = True
        Me.txtMill3DCode.Name = "txtMill3DCode"
        Me.txtMill3DCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMill3DCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMill3DCode.Size = New System.Drawing.Size(425, 120)
        Me.txtMill3DCode.TabIndex = 442
        Me.txtMill3DCode.TabStop = False
        Me.txtMill3DCode.WordWrap = False
        '
        'fraSurface
        '
        Me.fraSurface.BackColor = System.Drawing.SystemColors.Control
        Me.fraSurface.Controls.Add(Me.fraPencilCut)
        Me.fraSurface.Controls.Add(Me._fraMillFree_1)
        Me.fraSurface.Controls.Add(Me._fraMillCurve_1)
        Me.fraSurface.Controls.Add(Me._fraMillTopo_1)
        Me.fraSurface.Controls.Add(Me._fraMillRough_1)
        Me.fraSurface.Controls.Add(Me._fraMillUV_1)
        Me.fraSurface.Controls.Add(Me._fraMillSlice_1)
        Me.fraSurface.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSurface.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSurface.Location = New System.Drawing.Point(12, 46)
        Me.fraSurface.Name = "fraSurface"
        Me.fraSurface.Padding = New System.Windows.Forms.Padding(0)
        Me.fraSurface.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSurface.Size = New System.Drawing.Size(697, 220)
        Me.fraSurface.TabIndex = 435
        Me.fraSurface.TabStop = False
        Me.fraSurface.Text = "Surface Operations"
        '
        'fraPencilCut
        '
        Me.fraPencilCut.BackColor = System.Drawing.SystemColors.Control
        Me.fraPencilCut.Controls.Add(Me._chkPencil_1)
        Me.fraPencilCut.Controls.Add(Me._chkPencil_2)
        Me.fraPencilCut.Controls.Add(Me._chkPencil_3)
        Me.fraPencilCut.Controls.Add(Me._chkPencil_4)
        Me.fraPencilCut.Controls.Add(Me._chkPencil_5)
        Me.fraPencilCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPencilCut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPencilCut.Location = New System.Drawing.Point(354, 115)
        Me.fraPencilCut.Name = "fraPencilCut"
        Me.fraPencilCut.Padding = New System.Windows.Forms.Padding(0)
        Me.fraPencilCut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPencilCut.Size = New System.Drawing.Size(160, 94)
        Me.fraPencilCut.TabIndex = 504
        Me.fraPencilCut.TabStop = False
        Me.fraPencilCut.Text = "Pencil Cut"
        '
        '_chkPencil_1
        '
        Me._chkPencil_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkPencil_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPencil_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPencil_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPencil.SetIndex(Me._chkPencil_1, CType(1, Short))
        Me._chkPencil_1.Location = New System.Drawing.Point(12, 15)
        Me._chkPencil_1.Name = "_chkPencil_1"
        Me._chkPencil_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPencil_1.Size = New System.Drawing.Size(143, 16)
        Me._chkPencil_1.TabIndex = 115
        Me._chkPencil_1.Text = "Absolute or Incremental"
        Me._chkPencil_1.UseVisualStyleBackColor = False
        '
        '_chkPencil_2
        '
        Me._chkPencil_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkPencil_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPencil_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPencil_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPencil.SetIndex(Me._chkPencil_2, CType(2, Short))
        Me._chkPencil_2.Location = New System.Drawing.Point(12, 30)
        Me._chkPencil_2.Name = "_chkPencil_2"
        Me._chkPencil_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPencil_2.Size = New System.Drawing.Size(140, 16)
        Me._chkPencil_2.TabIndex = 116
        Me._chkPencil_2.Text = "Fixture Offset"
        Me._chkPencil_2.UseVisualStyleBackColor = False
        '
        '_chkPencil_3
        '
        Me._chkPencil_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkPencil_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPencil_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPencil_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPencil.SetIndex(Me._chkPencil_3, CType(3, Short))
        Me._chkPencil_3.Location = New System.Drawing.Point(12, 45)
        Me._chkPencil_3.Name = "_chkPencil_3"
        Me._chkPencil_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPencil_3.Size = New System.Drawing.Size(140, 16)
        Me._chkPencil_3.TabIndex = 117
        Me._chkPencil_3.Text = "Coolant"
        Me._chkPencil_3.UseVisualStyleBackColor = False
        '
        '_chkPencil_4
        '
        Me._chkPencil_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkPencil_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPencil_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPencil_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPencil.SetIndex(Me._chkPencil_4, CType(4, Short))
        Me._chkPencil_4.Location = New System.Drawing.Point(12, 59)
        Me._chkPencil_4.Name = "_chkPencil_4"
        Me._chkPencil_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPencil_4.Size = New System.Drawing.Size(140, 16)
        Me._chkPencil_4.TabIndex = 118
        Me._chkPencil_4.Text = "X Tool Change Pos."
        Me._chkPencil_4.UseVisualStyleBackColor = False
        '
        '_chkPencil_5
        '
        Me._chkPencil_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkPencil_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkPencil_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkPencil_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPencil.SetIndex(Me._chkPencil_5, CType(5, Short))
        Me._chkPencil_5.Location = New System.Drawing.Point(12, 74)
        Me._chkPencil_5.Name = "_chkPencil_5"
        Me._chkPencil_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkPencil_5.Size = New System.Drawing.Size(140, 16)
        Me._chkPencil_5.TabIndex = 119
        Me._chkPencil_5.Text = "Y Tool Change Pos."
        Me._chkPencil_5.UseVisualStyleBackColor = False
        '
        '_fraMillFree_1
        '
        Me._fraMillFree_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraMillFree_1.Controls.Add(Me._chkFree_5)
        Me._fraMillFree_1.Controls.Add(Me._chkFree_4)
        Me._fraMillFree_1.Controls.Add(Me._chkFree_3)
        Me._fraMillFree_1.Controls.Add(Me._chkFree_2)
        Me._fraMillFree_1.Controls.Add(Me._chkFree_1)
        Me._fraMillFree_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraMillFree_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMillFree.SetIndex(Me._fraMillFree_1, CType(1, Short))
        Me._fraMillFree_1.Location = New System.Drawing.Point(525, 15)
        Me._fraMillFree_1.Name = "_fraMillFree_1"
        Me._fraMillFree_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraMillFree_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraMillFree_1.Size = New System.Drawing.Size(160, 94)
        Me._fraMillFree_1.TabIndex = 441
        Me._fraMillFree_1.TabStop = False
        Me._fraMillFree_1.Text = "Freeform Cut"
        '
        '_chkFree_5
        '
        Me._chkFree_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkFree_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkFree_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkFree_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFree.SetIndex(Me._chkFree_5, CType(5, Short))
        Me._chkFree_5.Location = New System.Drawing.Point(12, 74)
        Me._chkFree_5.Name = "_chkFree_5"
        Me._chkFree_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkFree_5.Size = New System.Drawing.Size(140, 16)
        Me._chkFree_5.TabIndex = 124
        Me._chkFree_5.Text = "Y Tool Change Pos."
        Me._chkFree_5.UseVisualStyleBackColor = False
        '
        '_chkFree_4
        '
        Me._chkFree_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkFree_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkFree_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkFree_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFree.SetIndex(Me._chkFree_4, CType(4, Short))
        Me._chkFree_4.Location = New System.Drawing.Point(12, 59)
        Me._chkFree_4.Name = "_chkFree_4"
        Me._chkFree_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkFree_4.Size = New System.Drawing.Size(140, 16)
        Me._chkFree_4.TabIndex = 123
        Me._chkFree_4.Text = "X Tool Change Pos."
        Me._chkFree_4.UseVisualStyleBackColor = False
        '
        '_chkFree_3
        '
        Me._chkFree_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkFree_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkFree_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkFree_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFree.SetIndex(Me._chkFree_3, CType(3, Short))
        Me._chkFree_3.Location = New System.Drawing.Point(12, 45)
        Me._chkFree_3.Name = "_chkFree_3"
        Me._chkFree_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkFree_3.Size = New System.Drawing.Size(140, 16)
        Me._chkFree_3.TabIndex = 122
        Me._chkFree_3.Text = "Coolant"
        Me._chkFree_3.UseVisualStyleBackColor = False
        '
        '_chkFree_2
        '
        Me._chkFree_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkFree_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkFree_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkFree_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFree.SetIndex(Me._chkFree_2, CType(2, Short))
        Me._chkFree_2.Location = New System.Drawing.Point(12, 30)
        Me._chkFree_2.Name = "_chkFree_2"
        Me._chkFree_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkFree_2.Size = New System.Drawing.Size(140, 16)
        Me._chkFree_2.TabIndex = 121
        Me._chkFree_2.Text = "Fixture Offset"
        Me._chkFree_2.UseVisualStyleBackColor = False
        '
        '_chkFree_1
        '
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
        '
        '_fraMillCurve_1
        '
        Me._fraMillCurve_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraMillCurve_1.Controls.Add(Me._chkCurve_5)
        Me._fraMillCurve_1.Controls.Add(Me._chkCurve_4)
        Me._fraMillCurve_1.Controls.Add(Me._chkCurve_3)
        Me._fraMillCurve_1.Controls.Add(Me._chkCurve_2)
        Me._fraMillCurve_1.Controls.Add(Me._chkCurve_1)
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
        '
        '_chkCurve_5
        '
        Me._chkCurve_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkCurve_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCurve_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCurve_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCurve.SetIndex(Me._chkCurve_5, CType(5, Short))
        Me._chkCurve_5.Location = New System.Drawing.Point(12, 74)
        Me._chkCurve_5.Name = "_chkCurve_5"
        Me._chkCurve_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCurve_5.Size = New System.Drawing.Size(140, 16)
        Me._chkCurve_5.TabIndex = 114
        Me._chkCurve_5.Text = "Y Tool Change Pos."
        Me._chkCurve_5.UseVisualStyleBackColor = False
        '
        '_chkCurve_4
        '
        Me._chkCurve_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkCurve_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCurve_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCurve_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCurve.SetIndex(Me._chkCurve_4, CType(4, Short))
        Me._chkCurve_4.Location = New System.Drawing.Point(12, 59)
        Me._chkCurve_4.Name = "_chkCurve_4"
        Me._chkCurve_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCurve_4.Size = New System.Drawing.Size(140, 16)
        Me._chkCurve_4.TabIndex = 113
        Me._chkCurve_4.Text = "X Tool Change Pos."
        Me._chkCurve_4.UseVisualStyleBackColor = False
        '
        '_chkCurve_3
        '
        Me._chkCurve_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkCurve_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCurve_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCurve_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCurve.SetIndex(Me._chkCurve_3, CType(3, Short))
        Me._chkCurve_3.Location = New System.Drawing.Point(12, 45)
        Me._chkCurve_3.Name = "_chkCurve_3"
        Me._chkCurve_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCurve_3.Size = New System.Drawing.Size(140, 16)
        Me._chkCurve_3.TabIndex = 112
        Me._chkCurve_3.Text = "Coolant"
        Me._chkCurve_3.UseVisualStyleBackColor = False
        '
        '_chkCurve_2
        '
        Me._chkCurve_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkCurve_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCurve_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCurve_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCurve.SetIndex(Me._chkCurve_2, CType(2, Short))
        Me._chkCurve_2.Location = New System.Drawing.Point(12, 30)
        Me._chkCurve_2.Name = "_chkCurve_2"
        Me._chkCurve_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCurve_2.Size = New System.Drawing.Size(140, 16)
        Me._chkCurve_2.TabIndex = 111
        Me._chkCurve_2.Text = "Fixture Offset"
        Me._chkCurve_2.UseVisualStyleBackColor = False
        '
        '_chkCurve_1
        '
        Me._chkCurve_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkCurve_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCurve_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCurve_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCurve.SetIndex(Me._chkCurve_1, CType(1, Short))
        Me._chkCurve_1.Location = New System.Drawing.Point(12, 15)
        Me._chkCurve_1.Name = "_chkCurve_1"
        Me._chkCurve_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCurve_1.Size = New System.Drawing.Size(143, 16)
        Me._chkCurve_1.TabIndex = 110
        Me._chkCurve_1.Text = "Absolute or Incremental"
        Me._chkCurve_1.UseVisualStyleBackColor = False
        '
        '_fraMillTopo_1
        '
        Me._fraMillTopo_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraMillTopo_1.Controls.Add(Me._chkTopo_5)
        Me._fraMillTopo_1.Controls.Add(Me._chkTopo_4)
        Me._fraMillTopo_1.Controls.Add(Me._chkTopo_3)
        Me._fraMillTopo_1.Controls.Add(Me._chkTopo_2)
        Me._fraMillTopo_1.Controls.Add(Me._chkTopo_1)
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
        '
        '_chkTopo_5
        '
        Me._chkTopo_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkTopo_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkTopo_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkTopo_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTopo.SetIndex(Me._chkTopo_5, CType(5, Short))
        Me._chkTopo_5.Location = New System.Drawing.Point(12, 74)
        Me._chkTopo_5.Name = "_chkTopo_5"
        Me._chkTopo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkTopo_5.Size = New System.Drawing.Size(140, 16)
        Me._chkTopo_5.TabIndex = 109
        Me._chkTopo_5.Text = "Y Tool Change Pos."
        Me._chkTopo_5.UseVisualStyleBackColor = False
        '
        '_chkTopo_4
        '
        Me._chkTopo_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkTopo_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkTopo_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkTopo_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTopo.SetIndex(Me._chkTopo_4, CType(4, Short))
        Me._chkTopo_4.Location = New System.Drawing.Point(12, 59)
        Me._chkTopo_4.Name = "_chkTopo_4"
        Me._chkTopo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkTopo_4.Size = New System.Drawing.Size(140, 16)
        Me._chkTopo_4.TabIndex = 108
        Me._chkTopo_4.Text = "X Tool Change Pos."
        Me._chkTopo_4.UseVisualStyleBackColor = False
        '
        '_chkTopo_3
        '
        Me._chkTopo_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkTopo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkTopo_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkTopo_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTopo.SetIndex(Me._chkTopo_3, CType(3, Short))
        Me._chkTopo_3.Location = New System.Drawing.Point(12, 45)
        Me._chkTopo_3.Name = "_chkTopo_3"
        Me._chkTopo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkTopo_3.Size = New System.Drawing.Size(140, 16)
        Me._chkTopo_3.TabIndex = 107
        Me._chkTopo_3.Text = "Coolant"
        Me._chkTopo_3.UseVisualStyleBackColor = False
        '
        '_chkTopo_2
        '
        Me._chkTopo_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkTopo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkTopo_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkTopo_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTopo.SetIndex(Me._chkTopo_2, CType(2, Short))
        Me._chkTopo_2.Location = New System.Drawing.Point(12, 30)
        Me._chkTopo_2.Name = "_chkTopo_2"
        Me._chkTopo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkTopo_2.Size = New System.Drawing.Size(140, 16)
        Me._chkTopo_2.TabIndex = 106
        Me._chkTopo_2.Text = "Fixture Offset"
        Me._chkTopo_2.UseVisualStyleBackColor = False
        '
        '_chkTopo_1
        '
        Me._chkTopo_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkTopo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkTopo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkTopo_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTopo.SetIndex(Me._chkTopo_1, CType(1, Short))
        Me._chkTopo_1.Location = New System.Drawing.Point(12, 15)
        Me._chkTopo_1.Name = "_chkTopo_1"
        Me._chkTopo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkTopo_1.Size = New System.Drawing.Size(143, 16)
        Me._chkTopo_1.TabIndex = 105
        Me._chkTopo_1.Text = "Absolute or Incremental"
        Me._chkTopo_1.UseVisualStyleBackColor = False
        '
        '_fraMillRough_1
        '
        Me._fraMillRough_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraMillRough_1.Controls.Add(Me._chkRough_5)
        Me._fraMillRough_1.Controls.Add(Me._chkRough_4)
        Me._fraMillRough_1.Controls.Add(Me._chkRough_3)
        Me._fraMillRough_1.Controls.Add(Me._chkRough_2)
        Me._fraMillRough_1.Controls.Add(Me._chkRough_1)
        Me._fraMillRough_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraMillRough_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMillRough.SetIndex(Me._fraMillRough_1, CType(1, Short))
        Me._fraMillRough_1.Location = New System.Drawing.Point(12, 115)
    End Sub
#End Region 
End Class
