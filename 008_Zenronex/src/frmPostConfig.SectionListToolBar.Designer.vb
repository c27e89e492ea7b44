Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostConfig))
        Me._cmdCode_24.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_24, CType(24, Short))
        Me._cmdCode_24.Location = New System.Drawing.Point(443, 640)
        Me._cmdCode_24.Name = "_cmdCode_24"
        Me._cmdCode_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_24.Size = New System.Drawing.Size(150, 30)
        Me._cmdCode_24.TabIndex = 288
        Me._cmdCode_24.TabStop = False
        Me._cmdCode_24.Text = "G41 or G42"
        Me._cmdCode_24.UseVisualStyleBackColor = False
        '
        '_cmdCode_23
        '
        Me._cmdCode_23.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_23, CType(23, Short))
        Me._cmdCode_23.Location = New System.Drawing.Point(367, 640)
        Me._cmdCode_23.Name = "_cmdCode_23"
        Me._cmdCode_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_23.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_23.TabIndex = 287
        Me._cmdCode_23.TabStop = False
        Me._cmdCode_23.Text = "G42"
        Me._cmdCode_23.UseVisualStyleBackColor = False
        '
        '_cmdCode_22
        '
        Me._cmdCode_22.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_22, CType(22, Short))
        Me._cmdCode_22.Location = New System.Drawing.Point(291, 640)
        Me._cmdCode_22.Name = "_cmdCode_22"
        Me._cmdCode_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_22.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_22.TabIndex = 286
        Me._cmdCode_22.TabStop = False
        Me._cmdCode_22.Text = "G41"
        Me._cmdCode_22.UseVisualStyleBackColor = False
        '
        '_cmdCode_50
        '
        Me._cmdCode_50.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_50, CType(50, Short))
        Me._cmdCode_50.Location = New System.Drawing.Point(443, 798)
        Me._cmdCode_50.Name = "_cmdCode_50"
        Me._cmdCode_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_50.Size = New System.Drawing.Size(151, 30)
        Me._cmdCode_50.TabIndex = 285
        Me._cmdCode_50.TabStop = False
        Me._cmdCode_50.Text = "G96 or G97"
        Me._cmdCode_50.UseVisualStyleBackColor = False
        '
        '_cmdCode_49
        '
        Me._cmdCode_49.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_49, CType(49, Short))
        Me._cmdCode_49.Location = New System.Drawing.Point(519, 736)
        Me._cmdCode_49.Name = "_cmdCode_49"
        Me._cmdCode_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_49.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_49.TabIndex = 284
        Me._cmdCode_49.TabStop = False
        Me._cmdCode_49.Text = "G91"
        Me._cmdCode_49.UseVisualStyleBackColor = False
        '
        '_cmdCode_47
        '
        Me._cmdCode_47.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_47, CType(47, Short))
        Me._cmdCode_47.Location = New System.Drawing.Point(443, 736)
        Me._cmdCode_47.Name = "_cmdCode_47"
        Me._cmdCode_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_47.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_47.TabIndex = 283
        Me._cmdCode_47.TabStop = False
        Me._cmdCode_47.Text = "G90"
        Me._cmdCode_47.UseVisualStyleBackColor = False
        '
        '_cmdCode_11
        '
        Me._cmdCode_11.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_11, CType(11, Short))
        Me._cmdCode_11.Location = New System.Drawing.Point(369, 513)
        Me._cmdCode_11.Name = "_cmdCode_11"
        Me._cmdCode_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_11.Size = New System.Drawing.Size(225, 30)
        Me._cmdCode_11.TabIndex = 282
        Me._cmdCode_11.TabStop = False
        Me._cmdCode_11.Text = "G02 or G03"
        Me._cmdCode_11.UseVisualStyleBackColor = False
        '
        '_cmdCode_27
        '
        Me._cmdCode_27.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_27, CType(27, Short))
        Me._cmdCode_27.Location = New System.Drawing.Point(519, 576)
        Me._cmdCode_27.Name = "_cmdCode_27"
        Me._cmdCode_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_27.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_27.TabIndex = 281
        Me._cmdCode_27.TabStop = False
        Me._cmdCode_27.Text = "G32"
        Me._cmdCode_27.UseVisualStyleBackColor = False
        '
        '_cmdCode_26
        '
        Me._cmdCode_26.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_26, CType(26, Short))
        Me._cmdCode_26.Location = New System.Drawing.Point(837, 434)
        Me._cmdCode_26.Name = "_cmdCode_26"
        Me._cmdCode_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_26.Size = New System.Drawing.Size(183, 30)
        Me._cmdCode_26.TabIndex = 280
        Me._cmdCode_26.TabStop = False
        Me._cmdCode_26.Text = "Maximum RPM"
        Me._cmdCode_26.UseVisualStyleBackColor = False
        '
        '_cmdCode_25
        '
        Me._cmdCode_25.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_25, CType(25, Short))
        Me._cmdCode_25.Location = New System.Drawing.Point(502, 307)
        Me._cmdCode_25.Name = "_cmdCode_25"
        Me._cmdCode_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_25.Size = New System.Drawing.Size(93, 30)
        Me._cmdCode_25.TabIndex = 279
        Me._cmdCode_25.TabStop = False
        Me._cmdCode_25.Text = "U Pre"
        Me._cmdCode_25.UseVisualStyleBackColor = False
        '
        '_cmdCode_21
        '
        Me._cmdCode_21.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_21, CType(21, Short))
        Me._cmdCode_21.Location = New System.Drawing.Point(215, 640)
        Me._cmdCode_21.Name = "_cmdCode_21"
        Me._cmdCode_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_21.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_21.TabIndex = 278
        Me._cmdCode_21.TabStop = False
        Me._cmdCode_21.Text = "G40"
        Me._cmdCode_21.UseVisualStyleBackColor = False
        '
        '_cmdCode_20
        '
        Me._cmdCode_20.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_20, CType(20, Short))
        Me._cmdCode_20.Location = New System.Drawing.Point(215, 608)
        Me._cmdCode_20.Name = "_cmdCode_20"
        Me._cmdCode_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_20.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_20.TabIndex = 277
        Me._cmdCode_20.TabStop = False
        Me._cmdCode_20.Text = "G30"
        Me._cmdCode_20.UseVisualStyleBackColor = False
        '
        '_cmdCode_19
        '
        Me._cmdCode_19.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_19, CType(19, Short))
        Me._cmdCode_19.Location = New System.Drawing.Point(519, 544)
        Me._cmdCode_19.Name = "_cmdCode_19"
        Me._cmdCode_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_19.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_19.TabIndex = 276
        Me._cmdCode_19.TabStop = False
        Me._cmdCode_19.Text = "G28"
        Me._cmdCode_19.UseVisualStyleBackColor = False
        '
        '_cmdCode_15
        '
        Me._cmdCode_15.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_15, CType(15, Short))
        Me._cmdCode_15.Location = New System.Drawing.Point(407, 307)
        Me._cmdCode_15.Name = "_cmdCode_15"
        Me._cmdCode_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_15.Size = New System.Drawing.Size(95, 30)
        Me._cmdCode_15.TabIndex = 275
        Me._cmdCode_15.TabStop = False
        Me._cmdCode_15.Text = "W Pre"
        Me._cmdCode_15.UseVisualStyleBackColor = False
        '
        '_cmdCode_14
        '
        Me._cmdCode_14.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_14, CType(14, Short))
        Me._cmdCode_14.Location = New System.Drawing.Point(312, 307)
        Me._cmdCode_14.Name = "_cmdCode_14"
        Me._cmdCode_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_14.Size = New System.Drawing.Size(95, 30)
        Me._cmdCode_14.TabIndex = 274
        Me._cmdCode_14.TabStop = False
        Me._cmdCode_14.Text = "X Pre"
        Me._cmdCode_14.UseVisualStyleBackColor = False
        '
        '_cmdCode_13
        '
        Me._cmdCode_13.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_13, CType(13, Short))
        Me._cmdCode_13.Location = New System.Drawing.Point(217, 307)
        Me._cmdCode_13.Name = "_cmdCode_13"
        Me._cmdCode_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_13.Size = New System.Drawing.Size(95, 30)
        Me._cmdCode_13.TabIndex = 273
        Me._cmdCode_13.TabStop = False
        Me._cmdCode_13.Text = "Z Pre"
        Me._cmdCode_13.UseVisualStyleBackColor = False
        '
        '_cmdCode_12
        '
        Me._cmdCode_12.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_12, CType(12, Short))
        Me._cmdCode_12.Location = New System.Drawing.Point(519, 512)
        Me._cmdCode_12.Name = "_cmdCode_12"
        Me._cmdCode_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_12.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_12.TabIndex = 272
        Me._cmdCode_12.TabStop = False
        Me._cmdCode_12.Text = "G04"
        Me._cmdCode_12.UseVisualStyleBackColor = False
        '
        '_cmdCode_10
        '
        Me._cmdCode_10.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_10, CType(10, Short))
        Me._cmdCode_10.Location = New System.Drawing.Point(293, 513)
        Me._cmdCode_10.Name = "_cmdCode_10"
        Me._cmdCode_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_10.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_10.TabIndex = 271
        Me._cmdCode_10.TabStop = False
        Me._cmdCode_10.Text = "G01"
        Me._cmdCode_10.UseVisualStyleBackColor = False
        '
        '_cmdCode_9
        '
        Me._cmdCode_9.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_9, CType(9, Short))
        Me._cmdCode_9.Location = New System.Drawing.Point(217, 513)
        Me._cmdCode_9.Name = "_cmdCode_9"
        Me._cmdCode_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_9.Size = New System.Drawing.Size(75, 30)
        Me._cmdCode_9.TabIndex = 270
        Me._cmdCode_9.TabStop = False
        Me._cmdCode_9.Text = "G00"
        Me._cmdCode_9.UseVisualStyleBackColor = False
        '
        '_cmdCode_5
        '
        Me._cmdCode_5.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_5.Enabled = False
        Me._cmdCode_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_5, CType(5, Short))
        Me._cmdCode_5.Location = New System.Drawing.Point(406, 183)
        Me._cmdCode_5.Name = "_cmdCode_5"
        Me._cmdCode_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_5.Size = New System.Drawing.Size(190, 30)
        Me._cmdCode_5.TabIndex = 269
        Me._cmdCode_5.TabStop = False
        Me._cmdCode_5.Text = ": Program No."
        Me._cmdCode_5.UseVisualStyleBackColor = False
        '
        '_cmdCode_2
        '
        Me._cmdCode_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_2, CType(2, Short))
        Me._cmdCode_2.Location = New System.Drawing.Point(311, 153)
        Me._cmdCode_2.Name = "_cmdCode_2"
        Me._cmdCode_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_2.Size = New System.Drawing.Size(95, 30)
        Me._cmdCode_2.TabIndex = 266
        Me._cmdCode_2.TabStop = False
        Me._cmdCode_2.Text = "N"
        Me._cmdCode_2.UseVisualStyleBackColor = False
        '
        '_cmdCode_1
        '
        Me._cmdCode_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_1, CType(1, Short))
        Me._cmdCode_1.Location = New System.Drawing.Point(216, 153)
        Me._cmdCode_1.Name = "_cmdCode_1"
        Me._cmdCode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_1.Size = New System.Drawing.Size(95, 30)
        Me._cmdCode_1.TabIndex = 264
        Me._cmdCode_1.TabStop = False
        Me._cmdCode_1.Text = ":T:"
        Me._cmdCode_1.UseVisualStyleBackColor = False
        '
        'cmdCodeClear
        '
        Me.cmdCodeClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCodeClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCodeClear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCodeClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCodeClear.Location = New System.Drawing.Point(931, 19)
        Me.cmdCodeClear.Name = "cmdCodeClear"
        Me.cmdCodeClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCodeClear.Size = New System.Drawing.Size(90, 25)
        Me.cmdCodeClear.TabIndex = 263
        Me.cmdCodeClear.TabStop = False
        Me.cmdCodeClear.Text = "Clear"
        Me.cmdCodeClear.UseVisualStyleBackColor = False
        '
        'c
        '
        Me.c.AcceptsReturn = True
        Me.c.BackColor = System.Drawing.SystemColors.Window
        Me.c.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.c.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c.ForeColor = System.Drawing.SystemColors.WindowText
        Me.c.Location = New System.Drawing.Point(217, 48)
        Me.c.MaxLength = 0
        Me.c.Multiline = True
        Me.c.Name = "c"
        Me.c.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.c.Size = New System.Drawing.Size(803, 90)
        Me.c.TabIndex = 211
        Me.c.TabStop = False
        Me.c.WordWrap = False
        '
        'fraMainSections
        '
        Me.fraMainSections.BackColor = System.Drawing.SystemColors.Control
        Me.fraMainSections.Controls.Add(Me.optSpindleOp)
        Me.fraMainSections.Controls.Add(Me._optSection_6)
        Me.fraMainSections.Controls.Add(Me._optSection_1)
        Me.fraMainSections.Controls.Add(Me._optSection_2)
        Me.fraMainSections.Controls.Add(Me._optSection_3)
        Me.fraMainSections.Controls.Add(Me._optSection_4)
        Me.fraMainSections.Controls.Add(Me._optSection_5)
        Me.fraMainSections.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMainSections.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMainSections.Location = New System.Drawing.Point(8, 26)
        Me.fraMainSections.Name = "fraMainSections"
        Me.fraMainSections.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMainSections.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMainSections.Size = New System.Drawing.Size(192, 186)
        Me.fraMainSections.TabIndex = 262
        Me.fraMainSections.TabStop = False
        Me.fraMainSections.Text = "Sections"
        '
        'optSpindleOp
        '
        Me.optSpindleOp.BackColor = System.Drawing.SystemColors.Control
        Me.optSpindleOp.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSpindleOp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSpindleOp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSpindleOp.Location = New System.Drawing.Point(8, 145)
        Me.optSpindleOp.Name = "optSpindleOp"
        Me.optSpindleOp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSpindleOp.Size = New System.Drawing.Size(175, 22)
        Me.optSpindleOp.TabIndex = 210
        Me.optSpindleOp.TabStop = True
        Me.optSpindleOp.Text = "Sub Spindle Ops"
        Me.optSpindleOp.UseVisualStyleBackColor = False
        '
        '_optSection_6
        '
        Me._optSection_6.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(_optSection_6, CType(6, Short))
        Me._optSection_6.Location = New System.Drawing.Point(8, 125)
        Me._optSection_6.Name = "_optSection_6"
        Me._optSection_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_6.Size = New System.Drawing.Size(175, 22)
        Me._optSection_6.TabIndex = 209
        Me._optSection_6.TabStop = True
        Me._optSection_6.Text = "Canned Cycles"
        Me._optSection_6.UseVisualStyleBackColor = False
        '
        '_optSection_1
        '
        Me._optSection_1.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_1.Checked = True
        Me._optSection_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(_optSection_1, CType(1, Short))
        Me._optSection_1.Location = New System.Drawing.Point(8, 25)
        Me._optSection_1.Name = "_optSection_1"
        Me._optSection_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_1.Size = New System.Drawing.Size(175, 22)
        Me._optSection_1.TabIndex = 204
        Me._optSection_1.TabStop = True
        Me._optSection_1.Text = "Tool"
        Me._optSection_1.UseVisualStyleBackColor = False
        '
        '_optSection_2
        '
        Me._optSection_2.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(_optSection_2, CType(2, Short))
        Me._optSection_2.Location = New System.Drawing.Point(8, 45)
        Me._optSection_2.Name = "_optSection_2"
        Me._optSection_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_2.Size = New System.Drawing.Size(175, 22)
        Me._optSection_2.TabIndex = 205
        Me._optSection_2.TabStop = True
        Me._optSection_2.Text = "Miscellaneuous"
        Me._optSection_2.UseVisualStyleBackColor = False
        '
        '_optSection_3
        '
        Me._optSection_3.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(_optSection_3, CType(3, Short))
        Me._optSection_3.Location = New System.Drawing.Point(8, 65)
        Me._optSection_3.Name = "_optSection_3"
        Me._optSection_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_3.Size = New System.Drawing.Size(175, 22)
        Me._optSection_3.TabIndex = 206
        Me._optSection_3.TabStop = True
        Me._optSection_3.Text = "Rapid Moves"
        Me._optSection_3.UseVisualStyleBackColor = False
        '
        '_optSection_4
        '
        Me._optSection_4.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(_optSection_4, CType(4, Short))
        Me._optSection_4.Location = New System.Drawing.Point(8, 85)
        Me._optSection_4.Name = "_optSection_4"
        Me._optSection_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_4.Size = New System.Drawing.Size(175, 22)
        Me._optSection_4.TabIndex = 207
        Me._optSection_4.TabStop = True
        Me._optSection_4.Text = "Turning Moves"
        Me._optSection_4.UseVisualStyleBackColor = False
        '
        '_optSection_5
        '
        Me._optSection_5.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(_optSection_5, CType(5, Short))
        Me._optSection_5.Location = New System.Drawing.Point(8, 105)
        Me._optSection_5.Name = "_optSection_5"
        Me._optSection_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_5.Size = New System.Drawing.Size(175, 22)
        Me._optSection_5.TabIndex = 208
        Me._optSection_5.TabStop = True
        Me._optSection_5.Text = "System Cycles"
        Me._optSection_5.UseVisualStyleBackColor = False
        '
        'lstSectionList
        '
        Me.lstSectionList.BackColor = System.Drawing.SystemColors.Window
        Me.lstSectionList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSectionList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSectionList.HorizontalScrollbar = True
        Me.lstSectionList.ItemHeight = 17
        Me.lstSectionList.Location = New System.Drawing.Point(8, 265)
        Me.lstSectionList.Name = "lstSectionList"
        Me.lstSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstSectionList.Size = New System.Drawing.Size(192, 599)
        Me.lstSectionList.TabIndex = 210
        Me.lstSectionList.TabStop = False
        '
        'lblSectionList
        '
        Me.lblSectionList.BackColor = System.Drawing.SystemColors.Control
        Me.lblSectionList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSectionList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSectionList.Location = New System.Drawing.Point(8, 242)
        Me.lblSectionList.Name = "lblSectionList"
        Me.lblSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSectionList.Size = New System.Drawing.Size(149, 21)
        Me.lblSectionList.TabIndex = 430
        Me.lblSectionList.Text = "Section List"
        '
        'lblSection
        '
        Me.lblSection.BackColor = System.Drawing.SystemColors.Control
        Me.lblSection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSection.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSection.Location = New System.Drawing.Point(221, 26)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSection.Size = New System.Drawing.Size(497, 19)
        Me.lblSection.TabIndex = 397
        '
        'dlgSaveSave
        '
        Me.dlgSaveSave.Title = "File Save"
        '
        'dlgOpenOpen
        '
        Me.dlgOpenOpen.Title = "File Open"
        '
        'dlgDeleteOpen
        '
        Me.dlgDeleteOpen.Title = "Delete File"
        '
        'dlgSaveAsSave
        '
        Me.dlgSaveAsSave.Title = "Save File As"
        '
        'dlgCompileOpen
        '
        Me.dlgCompileOpen.Title = "Compile File"
        '
        'tmrCheckKey
        '
        Me.tmrCheckKey.Enabled = True
        Me.tmrCheckKey.Interval = 60000
        '
        'tbrToolBar
        '
        Me.tbrToolBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbrToolBar.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.tbrToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseSource, Me.Open, Me.Save, Me.Delete, Me.Print, Me.ToolStripSeparator1, Me.Cut, Me.Copy, Me.Paste, Me.ToolStripSeparator2, Me.Undo, Me.ToolStripSeparator3, Me.Help})
        Me.tbrToolBar.Location = New System.Drawing.Point(0, 28)
        Me.tbrToolBar.Name = "tbrToolBar"
        Me.tbrToolBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tbrToolBar.Size = New System.Drawing.Size(1200, 27)
        Me.tbrToolBar.TabIndex = 409
        Me.tbrToolBar.Text = "ToolStrip1"
        '
        'CloseSource
        '
        Me.CloseSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseSource.Image = CType(resources.GetObject("CloseSource.Image"), System.Drawing.Image)
        Me.CloseSource.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseSource.Name = "CloseSource"
        Me.CloseSource.Size = New System.Drawing.Size(24, 24)
        Me.CloseSource.Text = "Close"
        '
        'Open
        '
        Me.Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Open.Image = CType(resources.GetObject("Open.Image"), System.Drawing.Image)
        Me.Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Open.Name = "Open"
        Me.Open.Size = New System.Drawing.Size(24, 24)
        Me.Open.Text = "Open Source"
        '
        'Save
        '
        Me.Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
        Me.Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(24, 24)
        Me.Save.Text = "Save Source"
        '
        'Delete
        '
        Me.Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Delete.Image = CType(resources.GetObject("Delete.Image"), System.Drawing.Image)
        Me.Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Delete.Name = "Delete"
        Me.Delete.Size = New System.Drawing.Size(24, 24)
        Me.Delete.Text = "Delete Source"
        '
        'Print
        '
        Me.Print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Print.Image = CType(resources.GetObject("Print.Image"), System.Drawing.Image)
        Me.Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(24, 24)
        Me.Print.Text = "Print"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'Cut
        '
        Me.Cut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Cut.Image = CType(resources.GetObject("Cut.Image"), System.Drawing.Image)
        Me.Cut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Cut.Name = "Cut"
        Me.Cut.Size = New System.Drawing.Size(24, 24)
        Me.Cut.Text = "Cut"
        '
        'Copy
        '
        Me.Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Copy.Image = CType(resources.GetObject("Copy.Image"), System.Drawing.Image)
        Me.Copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Copy.Name = "Copy"
        Me.Copy.Size = New System.Drawing.Size(24, 24)
        Me.Copy.Text = "Copy"
        '
        'Paste
        '
        Me.Paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Paste.Image = CType(resources.GetObject("Paste.Image"), System.Drawing.Image)
        Me.Paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Paste.Name = "Paste"
        Me.Paste.Size = New System.Drawing.Size(24, 24)
        Me.Paste.Text = "Paste"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'Undo
        '
        Me.Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Undo.Image = CType(resources.GetObject("Undo.Image"), System.Drawing.Image)
        Me.Undo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Undo.Name = "Undo"
        Me.Undo.Size = New System.Drawing.Size(24, 24)
        Me.Undo.Text = "Undo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'Help
        '
        Me.Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Help.Enabled = False
        Me.Help.Image = CType(resources.GetObject("Help.Image"), System.Drawing.Image)
        Me.Help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(24, 24)
        Me.Help.Text = "Reserved for future use"
        '
        'frmPostConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1200, 975)
        Me.ControlBox = False
        Me.Controls.Add(Me.tbrToolBar)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 116)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPostConfig"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Post Configuration"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me._SSTab1_TabPage0.PerformLayout()
        Me.fraMachName.ResumeLayout(False)
        Me.fraMachine.ResumeLayout(False)
        Me.fraMachine.PerformLayout()
        Me.fraCAMWorksVersion.ResumeLayout(False)
        Me.fraCAMWorksVersion.PerformLayout()
        Me.fraLibraryVersion.ResumeLayout(False)
        Me.fraLibraryVersion.PerformLayout()
        Me.fraPostLicense.ResumeLayout(False)
        Me.fraPostLicense.PerformLayout()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me._SSTab1_TabPage1.PerformLayout()
        Me.fraFormat.ResumeLayout(False)
        Me.fraMetric.ResumeLayout(False)
        Me.fraInteger.ResumeLayout(False)
        Me.fraGlobal.ResumeLayout(False)
        Me.fraNumber.ResumeLayout(False)
        Me._fraMisc_0.ResumeLayout(False)
        Me._fraMisc_0.PerformLayout()
        Me.fraSystem.ResumeLayout(False)
        Me.fraArcs.ResumeLayout(False)
        Me.fraArcQuadrants.ResumeLayout(False)
        Me.fraArcCenter.ResumeLayout(False)
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._SSTab1_TabPage2.PerformLayout()
        Me.fraPostMisc.ResumeLayout(False)
        Me.fraXGauge.ResumeLayout(False)
        Me.fraZGauge.ResumeLayout(False)
        Me.fraTail.ResumeLayout(False)
        Me.fraTail.PerformLayout()
        Me.fraGCodeStyle.ResumeLayout(False)
        Me.fraConfig.ResumeLayout(False)
        Me.fraRadDiam.ResumeLayout(False)
        Me.fraMiscSeq.ResumeLayout(False)
        Me.fraMiscSeq.PerformLayout()
        Me.fraMiscSeqOut.ResumeLayout(False)
        Me.fraArcOutput.ResumeLayout(False)
        Me.fraArcCenters.ResumeLayout(False)
        Me._fraArc_1.ResumeLayout(False)
        Me._fraArc_1.PerformLayout()
        Me._SSTab1_TabPage3.ResumeLayout(False)
        Me._SSTab1_TabPage3.PerformLayout()
        Me.fraTurning.ResumeLayout(False)
        Me.fraTurnMisc.ResumeLayout(False)
        Me.fraRough.ResumeLayout(False)
        Me.fraProfile.ResumeLayout(False)
        Me._SSTab1_TabPage4.ResumeLayout(False)
        Me._SSTab1_TabPage4.PerformLayout()
        Me.fraSpecial.ResumeLayout(False)
        Me.fraCutoff.ResumeLayout(False)
        Me.fraGroove.ResumeLayout(False)
        Me.fraDrill.ResumeLayout(False)
        Me.fraThread.ResumeLayout(False)
        Me._SSTab1_TabPage5.ResumeLayout(False)
        Me._SSTab1_TabPage5.PerformLayout()
        Me.fraOptional.ResumeLayout(False)
        Me.fraTailstock.ResumeLayout(False)
        Me.fraBarPuller.ResumeLayout(False)
        Me._SSTab1_TabPage6.ResumeLayout(False)
        Me.fraFront2Setup.ResumeLayout(False)
        Me.fraFront2SubSpindle.ResumeLayout(False)
        Me.fraFront2SubSpindle.PerformLayout()
        Me.fraFront2MainSpindle.ResumeLayout(False)
        Me.fraFront2MainSpindle.PerformLayout()
        Me.fraFront1Setup.ResumeLayout(False)
        Me.fraFront1SubSpindle.ResumeLayout(False)
        Me.fraFront1SubSpindle.PerformLayout()
        Me.fraFront1MainSpindle.ResumeLayout(False)
        Me.fraFront1MainSpindle.PerformLayout()
        Me.fraRear2Setup.ResumeLayout(False)
        Me.fraRear2SubSpindle.ResumeLayout(False)
        Me.fraRear2SubSpindle.PerformLayout()
        Me.fraRear2MainSpindle.ResumeLayout(False)
        Me.fraRear2MainSpindle.PerformLayout()
        Me.fraRear1Setup.ResumeLayout(False)
        Me.fraRear1SubSpindle.ResumeLayout(False)
        Me.fraRear1SubSpindle.PerformLayout()
        Me.fraRear1MainSpindle.ResumeLayout(False)
        Me.fraRear1MainSpindle.PerformLayout()
        Me._SSTab1_TabPage7.ResumeLayout(False)
        Me._SSTab1_TabPage7.PerformLayout()
        Me._fraSetup_3.ResumeLayout(False)
        Me._fraSetup_3.PerformLayout()
        Me._fraSetup_1.ResumeLayout(False)
        Me._fraSetup_1.PerformLayout()
        Me._fraSetup_2.ResumeLayout(False)
        Me._fraSetup_2.PerformLayout()
        Me._fraSetup_10.ResumeLayout(False)
        Me._fraSetup_10.PerformLayout()
        Me._fraSetup_11.ResumeLayout(False)
        Me._fraSetup_11.PerformLayout()
        Me._fraSetup_12.ResumeLayout(False)
        Me._fraSetup_12.PerformLayout()
        Me._fraSetup_13.ResumeLayout(False)
        Me._fraSetup_13.PerformLayout()
        Me._fraSetup_14.ResumeLayout(False)
        Me._fraSetup_14.PerformLayout()
        Me._fraSetup_15.ResumeLayout(False)
        Me._fraSetup_15.PerformLayout()
        Me._fraSetup_9.ResumeLayout(False)
        Me._fraSetup_9.PerformLayout()
        Me._fraSetup_4.ResumeLayout(False)
        Me._fraSetup_4.PerformLayout()
        Me._fraSetup_17.ResumeLayout(False)
        Me._fraSetup_17.PerformLayout()
        Me._SSTab1_TabPage8.ResumeLayout(False)
        Me._SSTab1_TabPage8.PerformLayout()
        Me.fraSetupQuestions.ResumeLayout(False)
        Me.fraSetupQuestions.PerformLayout()
        Me.fraLatheSpindleOperation.ResumeLayout(False)
        Me.fraLatheSpindleOperation.PerformLayout()
        Me.fraProgramOptionalStop.ResumeLayout(False)
        Me.fraProStop.ResumeLayout(False)
        Me.fraOptStop.ResumeLayout(False)
        Me.fraOptStop.PerformLayout()
        Me._SSTab1_TabPage9.ResumeLayout(False)
        Me._SSTab1_TabPage9.PerformLayout()
        Me.fraModal.ResumeLayout(False)
        Me.fraMainSections.ResumeLayout(False)
        CType(Me.cboGlobal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMetric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCutoff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGroove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIntFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNumFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOperCW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRough, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkThread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdUnSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraArc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblArcRound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStartSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optArc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optArcCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optMacroCall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optModal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optQuad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optXGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optZGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeq, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbrToolBar.ResumeLayout(False)
        Me.tbrToolBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
