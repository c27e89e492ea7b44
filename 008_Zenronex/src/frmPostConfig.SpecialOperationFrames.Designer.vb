Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.fraCutoff.Controls.Add(_chkCutoff_6)
        Me.fraCutoff.Controls.Add(_chkCutoff_5)
        Me.fraCutoff.Controls.Add(_chkCutoff_4)
        Me.fraCutoff.Controls.Add(_chkCutoff_3)
        Me.fraCutoff.Controls.Add(_chkCutoff_1)
        Me.fraCutoff.Controls.Add(_chkCutoff_2)
        Me.fraCutoff.Controls.Add(_chkCutoff_13)
        Me.fraCutoff.Controls.Add(_chkCutoff_12)
        Me.fraCutoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCutoff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCutoff.Location = New System.Drawing.Point(742, 19)
        Me.fraCutoff.Name = "fraCutoff"
        Me.fraCutoff.Padding = New System.Windows.Forms.Padding(0)
        Me.fraCutoff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCutoff.Size = New System.Drawing.Size(230, 331)
        Me.fraCutoff.TabIndex = 435
        Me.fraCutoff.TabStop = False
        Me.fraCutoff.Text = "Cutoff"
        '
        '_chkCutoff_8
        '
        Me._chkCutoff_8.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_8, CType(8, Short))
        Me._chkCutoff_8.Location = New System.Drawing.Point(12, 152)
        Me._chkCutoff_8.Name = "_chkCutoff_8"
        Me._chkCutoff_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_8.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_8.TabIndex = 161
        Me._chkCutoff_8.Text = "Chuck Pressure"
        Me._chkCutoff_8.UseVisualStyleBackColor = False
        '
        '_chkCutoff_7
        '
        Me._chkCutoff_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_7, CType(7, Short))
        Me._chkCutoff_7.Location = New System.Drawing.Point(12, 134)
        Me._chkCutoff_7.Name = "_chkCutoff_7"
        Me._chkCutoff_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_7.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_7.TabIndex = 160
        Me._chkCutoff_7.Text = "Turret Rotation"
        Me._chkCutoff_7.UseVisualStyleBackColor = False
        '
        '_chkCutoff_15
        '
        Me._chkCutoff_15.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_15, CType(15, Short))
        Me._chkCutoff_15.Location = New System.Drawing.Point(12, 280)
        Me._chkCutoff_15.Name = "_chkCutoff_15"
        Me._chkCutoff_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_15.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_15.TabIndex = 168
        Me._chkCutoff_15.Text = "X Guage Length"
        Me._chkCutoff_15.UseVisualStyleBackColor = False
        '
        '_chkCutoff_14
        '
        Me._chkCutoff_14.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_14, CType(14, Short))
        Me._chkCutoff_14.Location = New System.Drawing.Point(12, 262)
        Me._chkCutoff_14.Name = "_chkCutoff_14"
        Me._chkCutoff_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_14.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_14.TabIndex = 167
        Me._chkCutoff_14.Text = "Z Guage Length"
        Me._chkCutoff_14.UseVisualStyleBackColor = False
        '
        '_chkCutoff_11
        '
        Me._chkCutoff_11.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_11, CType(11, Short))
        Me._chkCutoff_11.Location = New System.Drawing.Point(12, 207)
        Me._chkCutoff_11.Name = "_chkCutoff_11"
        Me._chkCutoff_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_11.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_11.TabIndex = 164
        Me._chkCutoff_11.Text = "Sub Work Coordinate"
        Me._chkCutoff_11.UseVisualStyleBackColor = False
        '
        '_chkCutoff_10
        '
        Me._chkCutoff_10.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_10, CType(10, Short))
        Me._chkCutoff_10.Location = New System.Drawing.Point(12, 189)
        Me._chkCutoff_10.Name = "_chkCutoff_10"
        Me._chkCutoff_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_10.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_10.TabIndex = 163
        Me._chkCutoff_10.Text = "Work Coordinate"
        Me._chkCutoff_10.UseVisualStyleBackColor = False
        '
        '_chkCutoff_9
        '
        Me._chkCutoff_9.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_9, CType(9, Short))
        Me._chkCutoff_9.Location = New System.Drawing.Point(12, 171)
        Me._chkCutoff_9.Name = "_chkCutoff_9"
        Me._chkCutoff_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_9.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_9.TabIndex = 162
        Me._chkCutoff_9.Text = "Parts Catcher"
        Me._chkCutoff_9.UseVisualStyleBackColor = False
        '
        '_chkCutoff_6
        '
        Me._chkCutoff_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_6, CType(6, Short))
        Me._chkCutoff_6.Location = New System.Drawing.Point(12, 116)
        Me._chkCutoff_6.Name = "_chkCutoff_6"
        Me._chkCutoff_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_6.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_6.TabIndex = 159
        Me._chkCutoff_6.Text = "Tool Offset"
        Me._chkCutoff_6.UseVisualStyleBackColor = False
        '
        '_chkCutoff_5
        '
        Me._chkCutoff_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_5, CType(5, Short))
        Me._chkCutoff_5.Location = New System.Drawing.Point(12, 98)
        Me._chkCutoff_5.Name = "_chkCutoff_5"
        Me._chkCutoff_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_5.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_5.TabIndex = 158
        Me._chkCutoff_5.Text = "Direct RPM"
        Me._chkCutoff_5.UseVisualStyleBackColor = False
        '
        '_chkCutoff_4
        '
        Me._chkCutoff_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_4, CType(4, Short))
        Me._chkCutoff_4.Location = New System.Drawing.Point(12, 80)
        Me._chkCutoff_4.Name = "_chkCutoff_4"
        Me._chkCutoff_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_4.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_4.TabIndex = 157
        Me._chkCutoff_4.Text = "Spindle Range"
        Me._chkCutoff_4.UseVisualStyleBackColor = False
        '
        '_chkCutoff_3
        '
        Me._chkCutoff_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_3, CType(3, Short))
        Me._chkCutoff_3.Location = New System.Drawing.Point(12, 62)
        Me._chkCutoff_3.Name = "_chkCutoff_3"
        Me._chkCutoff_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_3.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_3.TabIndex = 156
        Me._chkCutoff_3.Text = "Coolant"
        Me._chkCutoff_3.UseVisualStyleBackColor = False
        '
        '_chkCutoff_1
        '
        Me._chkCutoff_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_1, CType(1, Short))
        Me._chkCutoff_1.Location = New System.Drawing.Point(12, 25)
        Me._chkCutoff_1.Name = "_chkCutoff_1"
        Me._chkCutoff_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_1.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_1.TabIndex = 154
        Me._chkCutoff_1.Text = "Tool Tip or Center"
        Me._chkCutoff_1.UseVisualStyleBackColor = False
        '
        '_chkCutoff_2
        '
        Me._chkCutoff_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_2, CType(2, Short))
        Me._chkCutoff_2.Location = New System.Drawing.Point(12, 44)
        Me._chkCutoff_2.Name = "_chkCutoff_2"
        Me._chkCutoff_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_2.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_2.TabIndex = 155
        Me._chkCutoff_2.Text = "Absolute or Incremental"
        Me._chkCutoff_2.UseVisualStyleBackColor = False
        '
        '_chkCutoff_13
        '
        Me._chkCutoff_13.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_13, CType(13, Short))
        Me._chkCutoff_13.Location = New System.Drawing.Point(12, 244)
        Me._chkCutoff_13.Name = "_chkCutoff_13"
        Me._chkCutoff_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_13.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_13.TabIndex = 166
        Me._chkCutoff_13.Text = "X Tool Change Pos."
        Me._chkCutoff_13.UseVisualStyleBackColor = False
        '
        '_chkCutoff_12
        '
        Me._chkCutoff_12.BackColor = System.Drawing.SystemColors.Control
        Me._chkCutoff_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkCutoff_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkCutoff_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCutoff.SetIndex(_chkCutoff_12, CType(12, Short))
        Me._chkCutoff_12.Location = New System.Drawing.Point(12, 226)
        Me._chkCutoff_12.Name = "_chkCutoff_12"
        Me._chkCutoff_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkCutoff_12.Size = New System.Drawing.Size(210, 21)
        Me._chkCutoff_12.TabIndex = 165
        Me._chkCutoff_12.Text = "Z Tool Change Pos."
        Me._chkCutoff_12.UseVisualStyleBackColor = False
        '
        'fraGroove
        '
        Me.fraGroove.BackColor = System.Drawing.SystemColors.Control
        Me.fraGroove.Controls.Add(_chkGroove_8)
        Me.fraGroove.Controls.Add(_chkGroove_7)
        Me.fraGroove.Controls.Add(_chkGroove_15)
        Me.fraGroove.Controls.Add(_chkGroove_14)
        Me.fraGroove.Controls.Add(_chkGroove_11)
        Me.fraGroove.Controls.Add(_chkGroove_10)
        Me.fraGroove.Controls.Add(_chkGroove_9)
        Me.fraGroove.Controls.Add(_chkGroove_6)
        Me.fraGroove.Controls.Add(_chkGroove_5)
        Me.fraGroove.Controls.Add(_chkGroove_2)
        Me.fraGroove.Controls.Add(_chkGroove_1)
        Me.fraGroove.Controls.Add(_chkGroove_3)
        Me.fraGroove.Controls.Add(_chkGroove_4)
        Me.fraGroove.Controls.Add(_chkGroove_13)
        Me.fraGroove.Controls.Add(_chkGroove_12)
        Me.fraGroove.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGroove.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraGroove.Location = New System.Drawing.Point(498, 19)
        Me.fraGroove.Name = "fraGroove"
        Me.fraGroove.Padding = New System.Windows.Forms.Padding(0)
        Me.fraGroove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGroove.Size = New System.Drawing.Size(230, 331)
        Me.fraGroove.TabIndex = 434
        Me.fraGroove.TabStop = False
        Me.fraGroove.Text = "Grooving"
        '
        '_chkGroove_8
        '
        Me._chkGroove_8.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_8, CType(8, Short))
        Me._chkGroove_8.Location = New System.Drawing.Point(12, 153)
        Me._chkGroove_8.Name = "_chkGroove_8"
        Me._chkGroove_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_8.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_8.TabIndex = 146
        Me._chkGroove_8.Text = "Chuck Pressure"
        Me._chkGroove_8.UseVisualStyleBackColor = False
        '
        '_chkGroove_7
        '
        Me._chkGroove_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_7, CType(7, Short))
        Me._chkGroove_7.Location = New System.Drawing.Point(12, 135)
        Me._chkGroove_7.Name = "_chkGroove_7"
        Me._chkGroove_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_7.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_7.TabIndex = 145
        Me._chkGroove_7.Text = "Turret Rotation"
        Me._chkGroove_7.UseVisualStyleBackColor = False
        '
        '_chkGroove_15
        '
        Me._chkGroove_15.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_15, CType(15, Short))
        Me._chkGroove_15.Location = New System.Drawing.Point(12, 284)
        Me._chkGroove_15.Name = "_chkGroove_15"
        Me._chkGroove_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_15.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_15.TabIndex = 153
        Me._chkGroove_15.Text = "X Guage Length"
        Me._chkGroove_15.UseVisualStyleBackColor = False
        '
        '_chkGroove_14
        '
        Me._chkGroove_14.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_14, CType(14, Short))
        Me._chkGroove_14.Location = New System.Drawing.Point(12, 265)
        Me._chkGroove_14.Name = "_chkGroove_14"
        Me._chkGroove_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_14.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_14.TabIndex = 152
        Me._chkGroove_14.Text = "Z Guage Length"
        Me._chkGroove_14.UseVisualStyleBackColor = False
        '
        '_chkGroove_11
        '
        Me._chkGroove_11.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_11, CType(11, Short))
        Me._chkGroove_11.Location = New System.Drawing.Point(12, 208)
        Me._chkGroove_11.Name = "_chkGroove_11"
        Me._chkGroove_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_11.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_11.TabIndex = 149
        Me._chkGroove_11.Text = "Sub Work Coordinate"
        Me._chkGroove_11.UseVisualStyleBackColor = False
        '
        '_chkGroove_10
        '
        Me._chkGroove_10.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_10, CType(10, Short))
        Me._chkGroove_10.Location = New System.Drawing.Point(12, 190)
        Me._chkGroove_10.Name = "_chkGroove_10"
        Me._chkGroove_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_10.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_10.TabIndex = 148
        Me._chkGroove_10.Text = "Work Coordinate"
        Me._chkGroove_10.UseVisualStyleBackColor = False
        '
        '_chkGroove_9
        '
        Me._chkGroove_9.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_9, CType(9, Short))
        Me._chkGroove_9.Location = New System.Drawing.Point(12, 172)
        Me._chkGroove_9.Name = "_chkGroove_9"
        Me._chkGroove_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_9.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_9.TabIndex = 147
        Me._chkGroove_9.Text = "Parts Catcher"
        Me._chkGroove_9.UseVisualStyleBackColor = False
        '
        '_chkGroove_6
        '
        Me._chkGroove_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_6, CType(6, Short))
        Me._chkGroove_6.Location = New System.Drawing.Point(12, 117)
        Me._chkGroove_6.Name = "_chkGroove_6"
        Me._chkGroove_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_6.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_6.TabIndex = 144
        Me._chkGroove_6.Text = "Tool Offset"
        Me._chkGroove_6.UseVisualStyleBackColor = False
        '
        '_chkGroove_5
        '
        Me._chkGroove_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_5, CType(5, Short))
        Me._chkGroove_5.Location = New System.Drawing.Point(12, 99)
        Me._chkGroove_5.Name = "_chkGroove_5"
        Me._chkGroove_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_5.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_5.TabIndex = 143
        Me._chkGroove_5.Text = "Direct RPM"
        Me._chkGroove_5.UseVisualStyleBackColor = False
        '
        '_chkGroove_2
        '
        Me._chkGroove_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_2, CType(2, Short))
        Me._chkGroove_2.Location = New System.Drawing.Point(12, 43)
        Me._chkGroove_2.Name = "_chkGroove_2"
        Me._chkGroove_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_2.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_2.TabIndex = 140
        Me._chkGroove_2.Text = "Absolute or Incremental"
        Me._chkGroove_2.UseVisualStyleBackColor = False
        '
        '_chkGroove_1
        '
        Me._chkGroove_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_1, CType(1, Short))
        Me._chkGroove_1.Location = New System.Drawing.Point(12, 25)
        Me._chkGroove_1.Name = "_chkGroove_1"
        Me._chkGroove_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_1.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_1.TabIndex = 139
        Me._chkGroove_1.Text = "Tool Tip or Center"
        Me._chkGroove_1.UseVisualStyleBackColor = False
        '
        '_chkGroove_3
        '
        Me._chkGroove_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_3, CType(3, Short))
        Me._chkGroove_3.Location = New System.Drawing.Point(12, 62)
        Me._chkGroove_3.Name = "_chkGroove_3"
        Me._chkGroove_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_3.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_3.TabIndex = 141
        Me._chkGroove_3.Text = "Coolant"
        Me._chkGroove_3.UseVisualStyleBackColor = False
        '
        '_chkGroove_4
        '
        Me._chkGroove_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_4, CType(4, Short))
        Me._chkGroove_4.Location = New System.Drawing.Point(12, 81)
        Me._chkGroove_4.Name = "_chkGroove_4"
        Me._chkGroove_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_4.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_4.TabIndex = 142
        Me._chkGroove_4.Text = "Spindle Range"
        Me._chkGroove_4.UseVisualStyleBackColor = False
        '
        '_chkGroove_13
        '
        Me._chkGroove_13.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_13, CType(13, Short))
        Me._chkGroove_13.Location = New System.Drawing.Point(12, 247)
        Me._chkGroove_13.Name = "_chkGroove_13"
        Me._chkGroove_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_13.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_13.TabIndex = 151
        Me._chkGroove_13.Text = "X Tool Change Pos."
        Me._chkGroove_13.UseVisualStyleBackColor = False
        '
        '_chkGroove_12
        '
        Me._chkGroove_12.BackColor = System.Drawing.SystemColors.Control
        Me._chkGroove_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkGroove_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkGroove_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGroove.SetIndex(_chkGroove_12, CType(12, Short))
        Me._chkGroove_12.Location = New System.Drawing.Point(12, 227)
        Me._chkGroove_12.Name = "_chkGroove_12"
        Me._chkGroove_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkGroove_12.Size = New System.Drawing.Size(210, 21)
        Me._chkGroove_12.TabIndex = 150
        Me._chkGroove_12.Text = "Z Tool Change Pos."
        Me._chkGroove_12.UseVisualStyleBackColor = False
        '
        'fraDrill
        '
        Me.fraDrill.BackColor = System.Drawing.SystemColors.Control
        Me.fraDrill.Controls.Add(_chkDrill_9)
        Me.fraDrill.Controls.Add(_chkDrill_8)
        Me.fraDrill.Controls.Add(_chkDrill_7)
        Me.fraDrill.Controls.Add(_chkDrill_16)
        Me.fraDrill.Controls.Add(_chkDrill_15)
        Me.fraDrill.Controls.Add(_chkDrill_4)
        Me.fraDrill.Controls.Add(_chkDrill_3)
        Me.fraDrill.Controls.Add(_chkDrill_2)
        Me.fraDrill.Controls.Add(_chkDrill_14)
        Me.fraDrill.Controls.Add(_chkDrill_13)
        Me.fraDrill.Controls.Add(_chkDrill_5)
        Me.fraDrill.Controls.Add(_chkDrill_6)
        Me.fraDrill.Controls.Add(_chkDrill_1)
        Me.fraDrill.Controls.Add(_chkDrill_10)
        Me.fraDrill.Controls.Add(_chkDrill_11)
        Me.fraDrill.Controls.Add(_chkDrill_12)
        Me.fraDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDrill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDrill.Location = New System.Drawing.Point(12, 19)
        Me.fraDrill.Name = "fraDrill"
        Me.fraDrill.Padding = New System.Windows.Forms.Padding(0)
        Me.fraDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDrill.Size = New System.Drawing.Size(230, 331)
        Me.fraDrill.TabIndex = 433
        Me.fraDrill.TabStop = False
        Me.fraDrill.Text = "Drilling"
        '
        '_chkDrill_9
        '
        Me._chkDrill_9.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_9, CType(9, Short))
        Me._chkDrill_9.Location = New System.Drawing.Point(12, 171)
        Me._chkDrill_9.Name = "_chkDrill_9"
        Me._chkDrill_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_9.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_9.TabIndex = 116
        Me._chkDrill_9.Text = "Tapping Cycle"
        Me._chkDrill_9.UseVisualStyleBackColor = False
        '
        '_chkDrill_8
        '
        Me._chkDrill_8.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_8, CType(8, Short))
        Me._chkDrill_8.Location = New System.Drawing.Point(12, 153)
        Me._chkDrill_8.Name = "_chkDrill_8"
        Me._chkDrill_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_8.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_8.TabIndex = 115
        Me._chkDrill_8.Text = "Chuck Pressure"
        Me._chkDrill_8.UseVisualStyleBackColor = False
        '
        '_chkDrill_7
        '
        Me._chkDrill_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_7, CType(7, Short))
        Me._chkDrill_7.Location = New System.Drawing.Point(12, 135)
        Me._chkDrill_7.Name = "_chkDrill_7"
        Me._chkDrill_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_7.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_7.TabIndex = 114
        Me._chkDrill_7.Text = "Turret Rotation"
        Me._chkDrill_7.UseVisualStyleBackColor = False
        '
        '_chkDrill_16
        '
        Me._chkDrill_16.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_16, CType(16, Short))
        Me._chkDrill_16.Location = New System.Drawing.Point(12, 300)
        Me._chkDrill_16.Name = "_chkDrill_16"
        Me._chkDrill_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_16.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_16.TabIndex = 123
        Me._chkDrill_16.Text = "X Guage Length"
        Me._chkDrill_16.UseVisualStyleBackColor = False
        '
        '_chkDrill_15
        '
        Me._chkDrill_15.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_15, CType(15, Short))
        Me._chkDrill_15.Location = New System.Drawing.Point(12, 282)
        Me._chkDrill_15.Name = "_chkDrill_15"
        Me._chkDrill_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_15.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_15.TabIndex = 122
        Me._chkDrill_15.Text = "Z Guage Length"
        Me._chkDrill_15.UseVisualStyleBackColor = False
        '
        '_chkDrill_4
        '
        Me._chkDrill_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_4, CType(4, Short))
        Me._chkDrill_4.Location = New System.Drawing.Point(12, 79)
        Me._chkDrill_4.Name = "_chkDrill_4"
        Me._chkDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_4.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_4.TabIndex = 111
        Me._chkDrill_4.Text = "Spindle Range"
        Me._chkDrill_4.UseVisualStyleBackColor = False
        '
        '_chkDrill_3
        '
        Me._chkDrill_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_3, CType(3, Short))
        Me._chkDrill_3.Location = New System.Drawing.Point(12, 61)
        Me._chkDrill_3.Name = "_chkDrill_3"
        Me._chkDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_3.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_3.TabIndex = 110
        Me._chkDrill_3.Text = "Coolant"
        Me._chkDrill_3.UseVisualStyleBackColor = False
        '
        '_chkDrill_2
        '
        Me._chkDrill_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_2, CType(2, Short))
        Me._chkDrill_2.Location = New System.Drawing.Point(12, 43)
        Me._chkDrill_2.Name = "_chkDrill_2"
        Me._chkDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_2.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_2.TabIndex = 109
        Me._chkDrill_2.Text = "Absolute or Incremental"
        Me._chkDrill_2.UseVisualStyleBackColor = False
        '
        '_chkDrill_14
        '
        Me._chkDrill_14.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_14, CType(14, Short))
        Me._chkDrill_14.Location = New System.Drawing.Point(12, 264)
        Me._chkDrill_14.Name = "_chkDrill_14"
        Me._chkDrill_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_14.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_14.TabIndex = 121
        Me._chkDrill_14.Text = "X Tool Change Pos."
        Me._chkDrill_14.UseVisualStyleBackColor = False
        '
        '_chkDrill_13
        '
        Me._chkDrill_13.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_13, CType(13, Short))
        Me._chkDrill_13.Location = New System.Drawing.Point(12, 246)
        Me._chkDrill_13.Name = "_chkDrill_13"
        Me._chkDrill_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_13.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_13.TabIndex = 120
        Me._chkDrill_13.Text = "Z Tool Change Pos."
        Me._chkDrill_13.UseVisualStyleBackColor = False
        '
        '_chkDrill_5
        '
        Me._chkDrill_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_5, CType(5, Short))
        Me._chkDrill_5.Location = New System.Drawing.Point(12, 98)
        Me._chkDrill_5.Name = "_chkDrill_5"
        Me._chkDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_5.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_5.TabIndex = 112
        Me._chkDrill_5.Text = "Direct RPM"
        Me._chkDrill_5.UseVisualStyleBackColor = False
        '
        '_chkDrill_6
        '
        Me._chkDrill_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_6, CType(6, Short))
        Me._chkDrill_6.Location = New System.Drawing.Point(12, 117)
        Me._chkDrill_6.Name = "_chkDrill_6"
        Me._chkDrill_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_6.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_6.TabIndex = 113
        Me._chkDrill_6.Text = "Tool Offset"
        Me._chkDrill_6.UseVisualStyleBackColor = False
        '
        '_chkDrill_1
        '
        Me._chkDrill_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_1, CType(1, Short))
        Me._chkDrill_1.Location = New System.Drawing.Point(12, 25)
        Me._chkDrill_1.Name = "_chkDrill_1"
        Me._chkDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_1.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_1.TabIndex = 108
        Me._chkDrill_1.Text = "Tool Tip or Center"
        Me._chkDrill_1.UseVisualStyleBackColor = False
        '
        '_chkDrill_10
        '
        Me._chkDrill_10.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_10, CType(10, Short))
        Me._chkDrill_10.Location = New System.Drawing.Point(12, 190)
        Me._chkDrill_10.Name = "_chkDrill_10"
        Me._chkDrill_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_10.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_10.TabIndex = 117
        Me._chkDrill_10.Text = "Parts Catcher"
        Me._chkDrill_10.UseVisualStyleBackColor = False
        '
        '_chkDrill_11
        '
        Me._chkDrill_11.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_11, CType(11, Short))
        Me._chkDrill_11.Location = New System.Drawing.Point(12, 209)
        Me._chkDrill_11.Name = "_chkDrill_11"
        Me._chkDrill_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_11.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_11.TabIndex = 118
        Me._chkDrill_11.Text = "Work Coordinate"
        Me._chkDrill_11.UseVisualStyleBackColor = False
        '
        '_chkDrill_12
        '
        Me._chkDrill_12.BackColor = System.Drawing.SystemColors.Control
        Me._chkDrill_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDrill_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkDrill_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDrill.SetIndex(_chkDrill_12, CType(12, Short))
        Me._chkDrill_12.Location = New System.Drawing.Point(12, 228)
        Me._chkDrill_12.Name = "_chkDrill_12"
        Me._chkDrill_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDrill_12.Size = New System.Drawing.Size(210, 21)
        Me._chkDrill_12.TabIndex = 119
        Me._chkDrill_12.Text = "Sub Work Coordinate"
        Me._chkDrill_12.UseVisualStyleBackColor = False
        '
        'fraThread
        '
        Me.fraThread.BackColor = System.Drawing.SystemColors.Control
        Me.fraThread.Controls.Add(_chkThread_8)
        Me.fraThread.Controls.Add(_chkThread_7)
        Me.fraThread.Controls.Add(_chkThread_15)
        Me.fraThread.Controls.Add(_chkThread_14)
        Me.fraThread.Controls.Add(_chkThread_11)
        Me.fraThread.Controls.Add(_chkThread_10)
        Me.fraThread.Controls.Add(_chkThread_9)
        Me.fraThread.Controls.Add(_chkThread_6)
        Me.fraThread.Controls.Add(_chkThread_5)
        Me.fraThread.Controls.Add(_chkThread_4)
        Me.fraThread.Controls.Add(_chkThread_2)
        Me.fraThread.Controls.Add(_chkThread_1)
        Me.fraThread.Controls.Add(_chkThread_3)
        Me.fraThread.Controls.Add(_chkThread_13)
        Me.fraThread.Controls.Add(_chkThread_12)
        Me.fraThread.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraThread.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraThread.Location = New System.Drawing.Point(256, 19)
        Me.fraThread.Name = "fraThread"
        Me.fraThread.Padding = New System.Windows.Forms.Padding(0)
        Me.fraThread.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraThread.Size = New System.Drawing.Size(230, 331)
        Me.fraThread.TabIndex = 432
        Me.fraThread.TabStop = False
        Me.fraThread.Text = "Threading"
        '
        '_chkThread_8
        '
        Me._chkThread_8.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_8, CType(8, Short))
        Me._chkThread_8.Location = New System.Drawing.Point(12, 152)
        Me._chkThread_8.Name = "_chkThread_8"
        Me._chkThread_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_8.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_8.TabIndex = 131
        Me._chkThread_8.Text = "Chuck Pressure"
        Me._chkThread_8.UseVisualStyleBackColor = False
        '
        '_chkThread_7
        '
        Me._chkThread_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_7, CType(7, Short))
        Me._chkThread_7.Location = New System.Drawing.Point(12, 134)
        Me._chkThread_7.Name = "_chkThread_7"
        Me._chkThread_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_7.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_7.TabIndex = 130
        Me._chkThread_7.Text = "Turret Rotation"
        Me._chkThread_7.UseVisualStyleBackColor = False
        '
        '_chkThread_15
        '
        Me._chkThread_15.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_15, CType(15, Short))
        Me._chkThread_15.Location = New System.Drawing.Point(12, 281)
        Me._chkThread_15.Name = "_chkThread_15"
        Me._chkThread_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_15.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_15.TabIndex = 138
        Me._chkThread_15.Text = "X Guage Length"
        Me._chkThread_15.UseVisualStyleBackColor = False
        '
        '_chkThread_14
        '
        Me._chkThread_14.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_14, CType(14, Short))
        Me._chkThread_14.Location = New System.Drawing.Point(12, 262)
        Me._chkThread_14.Name = "_chkThread_14"
        Me._chkThread_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_14.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_14.TabIndex = 137
        Me._chkThread_14.Text = "Z Guage Length"
        Me._chkThread_14.UseVisualStyleBackColor = False
        '
        '_chkThread_11
        '
        Me._chkThread_11.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_11, CType(11, Short))
        Me._chkThread_11.Location = New System.Drawing.Point(12, 207)
        Me._chkThread_11.Name = "_chkThread_11"
        Me._chkThread_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_11.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_11.TabIndex = 134
        Me._chkThread_11.Text = "Sub Work Coordinate"
        Me._chkThread_11.UseVisualStyleBackColor = False
        '
        '_chkThread_10
        '
        Me._chkThread_10.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_10, CType(10, Short))
        Me._chkThread_10.Location = New System.Drawing.Point(12, 189)
        Me._chkThread_10.Name = "_chkThread_10"
        Me._chkThread_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_10.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_10.TabIndex = 133
        Me._chkThread_10.Text = "Work Coordinate"
        Me._chkThread_10.UseVisualStyleBackColor = False
        '
        '_chkThread_9
        '
        Me._chkThread_9.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_9, CType(9, Short))
        Me._chkThread_9.Location = New System.Drawing.Point(12, 171)
        Me._chkThread_9.Name = "_chkThread_9"
        Me._chkThread_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_9.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_9.TabIndex = 132
        Me._chkThread_9.Text = "Parts Catcher"
        Me._chkThread_9.UseVisualStyleBackColor = False
        '
        '_chkThread_6
        '
        Me._chkThread_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_6, CType(6, Short))
        Me._chkThread_6.Location = New System.Drawing.Point(12, 116)
        Me._chkThread_6.Name = "_chkThread_6"
        Me._chkThread_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_6.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_6.TabIndex = 129
        Me._chkThread_6.Text = "Tool Offset"
        Me._chkThread_6.UseVisualStyleBackColor = False
        '
        '_chkThread_5
        '
        Me._chkThread_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_5, CType(5, Short))
        Me._chkThread_5.Location = New System.Drawing.Point(12, 98)
        Me._chkThread_5.Name = "_chkThread_5"
        Me._chkThread_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_5.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_5.TabIndex = 128
        Me._chkThread_5.Text = "Direct RPM"
        Me._chkThread_5.UseVisualStyleBackColor = False
        '
        '_chkThread_4
        '
        Me._chkThread_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_4, CType(4, Short))
        Me._chkThread_4.Location = New System.Drawing.Point(12, 80)
        Me._chkThread_4.Name = "_chkThread_4"
        Me._chkThread_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_4.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_4.TabIndex = 127
        Me._chkThread_4.Text = "Spindle Range"
        Me._chkThread_4.UseVisualStyleBackColor = False
        '
        '_chkThread_2
        '
        Me._chkThread_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_2, CType(2, Short))
        Me._chkThread_2.Location = New System.Drawing.Point(12, 43)
        Me._chkThread_2.Name = "_chkThread_2"
        Me._chkThread_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_2.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_2.TabIndex = 125
        Me._chkThread_2.Text = "Absolute or Incremental"
        Me._chkThread_2.UseVisualStyleBackColor = False
        '
        '_chkThread_1
        '
        Me._chkThread_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_1, CType(1, Short))
        Me._chkThread_1.Location = New System.Drawing.Point(12, 25)
        Me._chkThread_1.Name = "_chkThread_1"
        Me._chkThread_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_1.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_1.TabIndex = 124
        Me._chkThread_1.Text = "Tool Tip or Center"
        Me._chkThread_1.UseVisualStyleBackColor = False
        '
        '_chkThread_3
        '
        Me._chkThread_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_3, CType(3, Short))
        Me._chkThread_3.Location = New System.Drawing.Point(12, 62)
        Me._chkThread_3.Name = "_chkThread_3"
        Me._chkThread_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_3.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_3.TabIndex = 126
        Me._chkThread_3.Text = "Coolant"
        Me._chkThread_3.UseVisualStyleBackColor = False
        '
        '_chkThread_13
        '
        Me._chkThread_13.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_13, CType(13, Short))
        Me._chkThread_13.Location = New System.Drawing.Point(12, 244)
        Me._chkThread_13.Name = "_chkThread_13"
        Me._chkThread_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_13.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_13.TabIndex = 136
        Me._chkThread_13.Text = "X Tool Change Pos."
        Me._chkThread_13.UseVisualStyleBackColor = False
        '
        '_chkThread_12
        '
        Me._chkThread_12.BackColor = System.Drawing.SystemColors.Control
        Me._chkThread_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkThread_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkThread_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkThread.SetIndex(_chkThread_12, CType(12, Short))
        Me._chkThread_12.Location = New System.Drawing.Point(12, 226)
        Me._chkThread_12.Name = "_chkThread_12"
        Me._chkThread_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkThread_12.Size = New System.Drawing.Size(210, 21)
        Me._chkThread_12.TabIndex = 135
        Me._chkThread_12.Text = "Z Tool Change Pos."
        Me._chkThread_12.UseVisualStyleBackColor = False
        '
        '_SSTab1_TabPage5
        '
        Me._SSTab1_TabPage5.Controls.Add(_cmdUnSelect_3)
        Me._SSTab1_TabPage5.Controls.Add(_cmdSelect_3)
        Me._SSTab1_TabPage5.Controls.Add(Me.txtOptionalCode)
        Me._SSTab1_TabPage5.Controls.Add(Me.fraOptional)
        Me._SSTab1_TabPage5.Controls.Add(Me.lblOptionalCode)
        Me._SSTab1_TabPage5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._SSTab1_TabPage5.Location = New System.Drawing.Point(4, 22)
    End Sub
#End Region 
End Class
