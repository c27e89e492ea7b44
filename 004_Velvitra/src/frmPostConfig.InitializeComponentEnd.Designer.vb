Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostConfig))
		Me._cmdCode_82.UseVisualStyleBackColor = False
		Me._cmdCode_83.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_83.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_83.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_83, CType(83, Short))
		Me._cmdCode_83.Location = New System.Drawing.Point(608, 293)
		Me._cmdCode_83.Name = "_cmdCode_83"
		Me._cmdCode_83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_83.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_83.TabIndex = 383
		Me._cmdCode_83.TabStop = False
		Me._cmdCode_83.Text = "J"
		Me._cmdCode_83.UseVisualStyleBackColor = False
		Me._cmdCode_85.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_85.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_85.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_85, CType(85, Short))
		Me._cmdCode_85.Location = New System.Drawing.Point(632, 293)
		Me._cmdCode_85.Name = "_cmdCode_85"
		Me._cmdCode_85.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_85.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_85.TabIndex = 384
		Me._cmdCode_85.TabStop = False
		Me._cmdCode_85.Text = "L"
		Me._cmdCode_85.UseVisualStyleBackColor = False
		Me._cmdCode_86.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_86.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_86.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_86, CType(86, Short))
		Me._cmdCode_86.Location = New System.Drawing.Point(656, 293)
		Me._cmdCode_86.Name = "_cmdCode_86"
		Me._cmdCode_86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_86.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_86.TabIndex = 385
		Me._cmdCode_86.TabStop = False
		Me._cmdCode_86.Text = "P"
		Me._cmdCode_86.UseVisualStyleBackColor = False
		Me._cmdCode_87.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_87.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_87.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_87, CType(87, Short))
		Me._cmdCode_87.Location = New System.Drawing.Point(704, 293)
		Me._cmdCode_87.Name = "_cmdCode_87"
		Me._cmdCode_87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_87.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_87.TabIndex = 386
		Me._cmdCode_87.TabStop = False
		Me._cmdCode_87.Text = "S"
		Me._cmdCode_87.UseVisualStyleBackColor = False
		Me._cmdCode_88.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_88.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_88.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_88, CType(88, Short))
		Me._cmdCode_88.Location = New System.Drawing.Point(728, 293)
		Me._cmdCode_88.Name = "_cmdCode_88"
		Me._cmdCode_88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_88.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_88.TabIndex = 387
		Me._cmdCode_88.TabStop = False
		Me._cmdCode_88.Text = "T"
		Me._cmdCode_88.UseVisualStyleBackColor = False
		Me._cmdCode_89.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_89.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_89.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_89, CType(89, Short))
		Me._cmdCode_89.Location = New System.Drawing.Point(488, 313)
		Me._cmdCode_89.Name = "_cmdCode_89"
		Me._cmdCode_89.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_89.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_89.TabIndex = 388
		Me._cmdCode_89.TabStop = False
		Me._cmdCode_89.Text = "X"
		Me._cmdCode_89.UseVisualStyleBackColor = False
		Me._cmdCode_90.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_90.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_90.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_90, CType(90, Short))
		Me._cmdCode_90.Location = New System.Drawing.Point(512, 313)
		Me._cmdCode_90.Name = "_cmdCode_90"
		Me._cmdCode_90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_90.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_90.TabIndex = 389
		Me._cmdCode_90.TabStop = False
		Me._cmdCode_90.Text = "Y"
		Me._cmdCode_90.UseVisualStyleBackColor = False
		Me._cmdCode_91.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_91.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_91.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_91, CType(91, Short))
		Me._cmdCode_91.Location = New System.Drawing.Point(536, 313)
		Me._cmdCode_91.Name = "_cmdCode_91"
		Me._cmdCode_91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_91.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_91.TabIndex = 390
		Me._cmdCode_91.TabStop = False
		Me._cmdCode_91.Text = "Z"
		Me._cmdCode_91.UseVisualStyleBackColor = False
		Me._cmdCode_96.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_96.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_96.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_96, CType(96, Short))
		Me._cmdCode_96.Location = New System.Drawing.Point(488, 251)
		Me._cmdCode_96.Name = "_cmdCode_96"
		Me._cmdCode_96.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_96.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_96.TabIndex = 391
		Me._cmdCode_96.TabStop = False
		Me._cmdCode_96.Text = "R Clear"
		Me._cmdCode_96.UseVisualStyleBackColor = False
		Me._cmdCode_99.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_99.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_99.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_99, CType(99, Short))
		Me._cmdCode_99.Location = New System.Drawing.Point(632, 251)
		Me._cmdCode_99.Name = "_cmdCode_99"
		Me._cmdCode_99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_99.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_99.TabIndex = 392
		Me._cmdCode_99.TabStop = False
		Me._cmdCode_99.Text = "Z Depth"
		Me._cmdCode_99.UseVisualStyleBackColor = False
		Me._cmdCode_97.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_97.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_97.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_97, CType(97, Short))
		Me._cmdCode_97.Location = New System.Drawing.Point(704, 251)
		Me._cmdCode_97.Name = "_cmdCode_97"
		Me._cmdCode_97.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_97.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_97.TabIndex = 393
		Me._cmdCode_97.TabStop = False
		Me._cmdCode_97.Text = "Z Rapid"
		Me._cmdCode_97.UseVisualStyleBackColor = False
		Me._cmdCode_98.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_98.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_98.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_98, CType(98, Short))
		Me._cmdCode_98.Location = New System.Drawing.Point(560, 251)
		Me._cmdCode_98.Name = "_cmdCode_98"
		Me._cmdCode_98.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_98.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_98.TabIndex = 394
		Me._cmdCode_98.TabStop = False
		Me._cmdCode_98.Text = "Z Clear"
		Me._cmdCode_98.UseVisualStyleBackColor = False
		Me._cmdCode_94.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_94.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_94.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_94, CType(94, Short))
		Me._cmdCode_94.Location = New System.Drawing.Point(704, 231)
		Me._cmdCode_94.Name = "_cmdCode_94"
		Me._cmdCode_94.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_94.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_94.TabIndex = 395
		Me._cmdCode_94.TabStop = False
		Me._cmdCode_94.Text = "Sub Peck"
		Me._cmdCode_94.UseVisualStyleBackColor = False
		Me._cmdCode_95.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_95.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_95.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_95, CType(95, Short))
		Me._cmdCode_95.Location = New System.Drawing.Point(340, 241)
		Me._cmdCode_95.Name = "_cmdCode_95"
		Me._cmdCode_95.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_95.Size = New System.Drawing.Size(89, 20)
		Me._cmdCode_95.TabIndex = 396
		Me._cmdCode_95.TabStop = False
		Me._cmdCode_95.Text = "STOP"
		Me._cmdCode_95.UseVisualStyleBackColor = False
		Me._cmdCode_106.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_106.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_106.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_106, CType(106, Short))
		Me._cmdCode_106.Location = New System.Drawing.Point(604, 149)
		Me._cmdCode_106.Name = "_cmdCode_106"
		Me._cmdCode_106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_106.Size = New System.Drawing.Size(97, 20)
		Me._cmdCode_106.TabIndex = 397
		Me._cmdCode_106.TabStop = False
		Me._cmdCode_106.Text = "Tool Comment"
		Me._cmdCode_106.UseVisualStyleBackColor = False
		Me._cmdCode_103.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_103.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_103.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_103, CType(103, Short))
		Me._cmdCode_103.Location = New System.Drawing.Point(560, 313)
		Me._cmdCode_103.Name = "_cmdCode_103"
		Me._cmdCode_103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_103.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_103.TabIndex = 398
		Me._cmdCode_103.TabStop = False
		Me._cmdCode_103.Text = "First Tool"
		Me._cmdCode_103.UseVisualStyleBackColor = False
		Me._cmdCode_105.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_105.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_105.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_105, CType(105, Short))
		Me._cmdCode_105.Location = New System.Drawing.Point(704, 313)
		Me._cmdCode_105.Name = "_cmdCode_105"
		Me._cmdCode_105.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_105.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_105.TabIndex = 399
		Me._cmdCode_105.TabStop = False
		Me._cmdCode_105.Text = "Last Tool"
		Me._cmdCode_105.UseVisualStyleBackColor = False
		Me._cmdCode_104.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_104.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_104.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_104, CType(104, Short))
		Me._cmdCode_104.Location = New System.Drawing.Point(632, 313)
		Me._cmdCode_104.Name = "_cmdCode_104"
		Me._cmdCode_104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_104.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_104.TabIndex = 400
		Me._cmdCode_104.TabStop = False
		Me._cmdCode_104.Text = "Next Tool"
		Me._cmdCode_104.UseVisualStyleBackColor = False
		Me._cmdCode_101.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_101.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_101.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_101, CType(101, Short))
		Me._cmdCode_101.Location = New System.Drawing.Point(560, 231)
		Me._cmdCode_101.Name = "_cmdCode_101"
		Me._cmdCode_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_101.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_101.TabIndex = 402
		Me._cmdCode_101.TabStop = False
		Me._cmdCode_101.Text = "Y Offset"
		Me._cmdCode_101.UseVisualStyleBackColor = False
		Me._cmdCode_102.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_102.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_102.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_102, CType(102, Short))
		Me._cmdCode_102.Location = New System.Drawing.Point(632, 231)
		Me._cmdCode_102.Name = "_cmdCode_102"
		Me._cmdCode_102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_102.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_102.TabIndex = 403
		Me._cmdCode_102.TabStop = False
		Me._cmdCode_102.Text = "Z Offset"
		Me._cmdCode_102.UseVisualStyleBackColor = False
		Me._cmdCode_92.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_92.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_92.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_92, CType(92, Short))
		Me._cmdCode_92.Location = New System.Drawing.Point(680, 293)
		Me._cmdCode_92.Name = "_cmdCode_92"
		Me._cmdCode_92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_92.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_92.TabIndex = 404
		Me._cmdCode_92.TabStop = False
		Me._cmdCode_92.Text = "R"
		Me._cmdCode_92.UseVisualStyleBackColor = False
		Me._cmdCode_113.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_113.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_113.Enabled = False
		Me._cmdCode_113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_113.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_113, CType(113, Short))
		Me._cmdCode_113.Location = New System.Drawing.Point(488, 169)
		Me._cmdCode_113.Name = "_cmdCode_113"
		Me._cmdCode_113.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_113.Size = New System.Drawing.Size(117, 20)
		Me._cmdCode_113.TabIndex = 454
		Me._cmdCode_113.TabStop = False
		Me._cmdCode_113.Text = "Tool Sequence"
		Me._cmdCode_113.UseVisualStyleBackColor = False
		Me._cmdCode_114.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_114.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_114.Enabled = False
		Me._cmdCode_114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_114.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_114, CType(114, Short))
		Me._cmdCode_114.Location = New System.Drawing.Point(604, 169)
		Me._cmdCode_114.Name = "_cmdCode_114"
		Me._cmdCode_114.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_114.Size = New System.Drawing.Size(97, 20)
		Me._cmdCode_114.TabIndex = 462
		Me._cmdCode_114.TabStop = False
		Me._cmdCode_114.Text = "Program Name"
		Me._cmdCode_114.UseVisualStyleBackColor = False
		Me._cmdCode_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_3, CType(3, Short))
		Me._cmdCode_3.Location = New System.Drawing.Point(520, 149)
		Me._cmdCode_3.Name = "_cmdCode_3"
		Me._cmdCode_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_3.Size = New System.Drawing.Size(41, 20)
		Me._cmdCode_3.TabIndex = 290
		Me._cmdCode_3.TabStop = False
		Me._cmdCode_3.Text = "EOL"
		Me._cmdCode_3.UseVisualStyleBackColor = False
		Me._cmdCode_16.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_16, CType(16, Short))
		Me._cmdCode_16.Location = New System.Drawing.Point(324, 455)
		Me._cmdCode_16.Name = "_cmdCode_16"
		Me._cmdCode_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_16.Size = New System.Drawing.Size(105, 20)
		Me._cmdCode_16.TabIndex = 292
		Me._cmdCode_16.TabStop = False
		Me._cmdCode_16.Text = "G70 or G71"
		Me._cmdCode_16.UseVisualStyleBackColor = False
		Me._cmdCode_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_4.Enabled = False
		Me._cmdCode_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_4, CType(4, Short))
		Me._cmdCode_4.Location = New System.Drawing.Point(168, 327)
		Me._cmdCode_4.Name = "_cmdCode_4"
		Me._cmdCode_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_4.Size = New System.Drawing.Size(105, 20)
		Me._cmdCode_4.TabIndex = 293
		Me._cmdCode_4.TabStop = False
		Me._cmdCode_4.Text = "Program Start"
		Me._cmdCode_4.UseVisualStyleBackColor = False
		Me._cmdCode_115.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_115.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_115.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_115, CType(115, Short))
		Me._cmdCode_115.Location = New System.Drawing.Point(560, 149)
		Me._cmdCode_115.Name = "_cmdCode_115"
		Me._cmdCode_115.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_115.Size = New System.Drawing.Size(45, 20)
		Me._cmdCode_115.TabIndex = 480
		Me._cmdCode_115.TabStop = False
		Me._cmdCode_115.Text = "Blank"
		Me._cmdCode_115.UseVisualStyleBackColor = False
		Me._cmdCode_116.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_116.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_116.Enabled = False
		Me._cmdCode_116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_116.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_116, CType(116, Short))
		Me._cmdCode_116.Location = New System.Drawing.Point(488, 190)
		Me._cmdCode_116.Name = "_cmdCode_116"
		Me._cmdCode_116.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_116.Size = New System.Drawing.Size(97, 20)
		Me._cmdCode_116.TabIndex = 493
		Me._cmdCode_116.TabStop = False
		Me._cmdCode_116.Text = "Part Number"
		Me._cmdCode_116.UseVisualStyleBackColor = False
		Me._cmdCode_117.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_117.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_117.Enabled = False
		Me._cmdCode_117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_117.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_117, CType(117, Short))
		Me._cmdCode_117.Location = New System.Drawing.Point(584, 190)
		Me._cmdCode_117.Name = "_cmdCode_117"
		Me._cmdCode_117.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_117.Size = New System.Drawing.Size(97, 20)
		Me._cmdCode_117.TabIndex = 494
		Me._cmdCode_117.TabStop = False
		Me._cmdCode_117.Text = "Part Name"
		Me._cmdCode_117.UseVisualStyleBackColor = False
		Me._cmdCode_119.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_119.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_119.Enabled = False
		Me._cmdCode_119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_119.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_119, CType(119, Short))
		Me._cmdCode_119.Location = New System.Drawing.Point(680, 190)
		Me._cmdCode_119.Name = "_cmdCode_119"
		Me._cmdCode_119.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_119.Size = New System.Drawing.Size(97, 20)
		Me._cmdCode_119.TabIndex = 495
		Me._cmdCode_119.TabStop = False
		Me._cmdCode_119.Text = "Programmer"
		Me._cmdCode_119.UseVisualStyleBackColor = False
		Me._cmdCode_118.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_118.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_118.Enabled = False
		Me._cmdCode_118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_118.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_118, CType(118, Short))
		Me._cmdCode_118.Location = New System.Drawing.Point(488, 210)
		Me._cmdCode_118.Name = "_cmdCode_118"
		Me._cmdCode_118.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_118.Size = New System.Drawing.Size(121, 20)
		Me._cmdCode_118.TabIndex = 496
		Me._cmdCode_118.TabStop = False
		Me._cmdCode_118.Text = "Customer Name"
		Me._cmdCode_118.UseVisualStyleBackColor = False
		Me._cmdCode_120.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_120.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_120.Enabled = False
		Me._cmdCode_120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_120.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_120, CType(120, Short))
		Me._cmdCode_120.Location = New System.Drawing.Point(608, 210)
		Me._cmdCode_120.Name = "_cmdCode_120"
		Me._cmdCode_120.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_120.Size = New System.Drawing.Size(113, 20)
		Me._cmdCode_120.TabIndex = 497
		Me._cmdCode_120.TabStop = False
		Me._cmdCode_120.Text = "Oper. Number"
		Me._cmdCode_120.UseVisualStyleBackColor = False
		Me._cmdCode_121.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_121.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_121.Enabled = False
		Me._cmdCode_121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_121.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_121, CType(121, Short))
		Me._cmdCode_121.Location = New System.Drawing.Point(720, 210)
		Me._cmdCode_121.Name = "_cmdCode_121"
		Me._cmdCode_121.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_121.Size = New System.Drawing.Size(57, 20)
		Me._cmdCode_121.TabIndex = 498
		Me._cmdCode_121.TabStop = False
		Me._cmdCode_121.Text = "Date"
		Me._cmdCode_121.UseVisualStyleBackColor = False
		Me._cmdCode_100.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_100.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_100, CType(100, Short))
		Me._cmdCode_100.Location = New System.Drawing.Point(488, 231)
		Me._cmdCode_100.Name = "_cmdCode_100"
		Me._cmdCode_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_100.Size = New System.Drawing.Size(73, 20)
		Me._cmdCode_100.TabIndex = 401
		Me._cmdCode_100.TabStop = False
		Me._cmdCode_100.Text = "X Offset"
		Me._cmdCode_100.UseVisualStyleBackColor = False
		Me._cmdCode_122.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_122.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_122.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_122, CType(122, Short))
		Me._cmdCode_122.Location = New System.Drawing.Point(704, 272)
		Me._cmdCode_122.Name = "_cmdCode_122"
		Me._cmdCode_122.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_122.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_122.TabIndex = 521
		Me._cmdCode_122.Text = "FX"
		Me._cmdCode_122.UseVisualStyleBackColor = False
		Me._cmdCode_123.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_123.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_123.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_123, CType(123, Short))
		Me._cmdCode_123.Location = New System.Drawing.Point(728, 272)
		Me._cmdCode_123.Name = "_cmdCode_123"
		Me._cmdCode_123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_123.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_123.TabIndex = 522
		Me._cmdCode_123.Text = "FY"
		Me._cmdCode_123.UseVisualStyleBackColor = False
		Me._cmdCode_124.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_124.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_124.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_124, CType(124, Short))
		Me._cmdCode_124.Location = New System.Drawing.Point(752, 272)
		Me._cmdCode_124.Name = "_cmdCode_124"
		Me._cmdCode_124.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_124.Size = New System.Drawing.Size(25, 20)
		Me._cmdCode_124.TabIndex = 523
		Me._cmdCode_124.Text = "FZ"
		Me._cmdCode_124.UseVisualStyleBackColor = False
		Me._cmdCode_125.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_125.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_125.Enabled = False
		Me._cmdCode_125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_125.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_125, CType(125, Short))
		Me._cmdCode_125.Location = New System.Drawing.Point(700, 169)
		Me._cmdCode_125.Name = "_cmdCode_125"
		Me._cmdCode_125.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_125.Size = New System.Drawing.Size(77, 20)
		Me._cmdCode_125.TabIndex = 539
		Me._cmdCode_125.Text = "Revision"
		Me._cmdCode_125.UseVisualStyleBackColor = False
		Me.dlgSaveSave.Title = "File Save"
		Me.dlgOpenOpen.Title = "File Open"
		Me.dlgDeleteOpen.Title = "Delete File"
		Me.dlgSaveAsSave.Title = "Save File As"
		Me.dlgCompileOpen.Title = "Compile File"
		Me.tmrCheckKey.Enabled = True
		Me.tmrCheckKey.Interval = 60000
		Me.tbrToolBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbrToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseSource, Me.Open, Me.Save, Me.Delete, Me.Print, Me.ToolStripSeparator1, Me.Cut, Me.Copy, Me.Paste, Me.ToolStripSeparator2, Me.Undo, Me.ToolStripSeparator3, Me.Help})
		Me.tbrToolBar.Location = New System.Drawing.Point(0, 24)
		Me.tbrToolBar.Name = "tbrToolBar"
		Me.tbrToolBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
		Me.tbrToolBar.Size = New System.Drawing.Size(795, 25)
		Me.tbrToolBar.TabIndex = 479
		Me.tbrToolBar.Text = "ToolStrip1"
		Me.CloseSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.CloseSource.Image = CType(resources.GetObject("CloseSource.Image"), System.Drawing.Image)
		Me.CloseSource.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.CloseSource.Name = "CloseSource"
		Me.CloseSource.Size = New System.Drawing.Size(23, 22)
		Me.CloseSource.Text = "Close"
		Me.Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.Open.Image = CType(resources.GetObject("Open.Image"), System.Drawing.Image)
		Me.Open.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.Open.Name = "Open"
		Me.Open.Size = New System.Drawing.Size(23, 22)
		Me.Open.Text = "Open Source"
		Me.Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
		Me.Save.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.Save.Name = "Save"
		Me.Save.Size = New System.Drawing.Size(23, 22)
		Me.Save.Text = "Save Source"
		Me.Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.Delete.Image = CType(resources.GetObject("Delete.Image"), System.Drawing.Image)
		Me.Delete.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.Delete.Name = "Delete"
		Me.Delete.Size = New System.Drawing.Size(23, 22)
		Me.Delete.Text = "Delete Source"
		Me.Print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.Print.Image = CType(resources.GetObject("Print.Image"), System.Drawing.Image)
		Me.Print.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.Print.Name = "Print"
		Me.Print.Size = New System.Drawing.Size(23, 22)
		Me.Print.Text = "Print"
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
		Me.Cut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.Cut.Image = CType(resources.GetObject("Cut.Image"), System.Drawing.Image)
		Me.Cut.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.Cut.Name = "Cut"
		Me.Cut.Size = New System.Drawing.Size(23, 22)
		Me.Cut.Text = "Cut"
		Me.Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.Copy.Image = CType(resources.GetObject("Copy.Image"), System.Drawing.Image)
		Me.Copy.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.Copy.Name = "Copy"
		Me.Copy.Size = New System.Drawing.Size(23, 22)
		Me.Copy.Text = "Copy"
		Me.Paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.Paste.Image = CType(resources.GetObject("Paste.Image"), System.Drawing.Image)
		Me.Paste.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.Paste.Name = "Paste"
		Me.Paste.Size = New System.Drawing.Size(23, 22)
		Me.Paste.Text = "Paste"
		Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
		Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
		Me.Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.Undo.Image = CType(resources.GetObject("Undo.Image"), System.Drawing.Image)
		Me.Undo.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.Undo.Name = "Undo"
		Me.Undo.Size = New System.Drawing.Size(23, 22)
		Me.Undo.Text = "Undo"
		Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
		Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
		Me.Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.Help.Enabled = False
		Me.Help.Image = CType(resources.GetObject("Help.Image"), System.Drawing.Image)
		Me.Help.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.Help.Name = "Help"
		Me.Help.Size = New System.Drawing.Size(23, 22)
		Me.Help.Text = "Reserved for future use"
		Me.fraProbe.Location = New System.Drawing.Point(181, 115)
		Me.fraProbe.Margin = New System.Windows.Forms.Padding(2)
		Me.fraProbe.Name = "fraProbe"
		Me.fraProbe.Padding = New System.Windows.Forms.Padding(2)
		Me.fraProbe.Size = New System.Drawing.Size(162, 123)
		Me.fraProbe.TabIndex = 503
		Me.fraProbe.TabStop = False
		Me.fraProbe.Text = "Probe"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(795, 601)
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
        Me.fraMachName.PerformLayout()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me._SSTab1_TabPage1.PerformLayout()
        Me.fraMacros.ResumeLayout(False)
        Me.fraMacroRotate.ResumeLayout(False)
        Me.fraMacroCall.ResumeLayout(False)
        Me.fraArcs.ResumeLayout(False)
        Me.fraArcQuadrants.ResumeLayout(False)
        Me.fraArcCenter.ResumeLayout(False)
        Me.fraMisc.ResumeLayout(False)
        Me.fraMisc.PerformLayout()
        Me.fraFormat.ResumeLayout(False)
        Me.fraMetric.ResumeLayout(False)
        Me.fraInteger.ResumeLayout(False)
        Me.fraGlobal.ResumeLayout(False)
        Me.fraNumber.ResumeLayout(False)
        Me.fraMulti.ResumeLayout(False)
        Me.fraMulti.PerformLayout()
        Me._fraMultiType_1.ResumeLayout(False)
        Me._fraMultiType_2.ResumeLayout(False)
        Me.fra5Milling.ResumeLayout(False)
        Me.fraXMilling.ResumeLayout(False)
        Me.fraYMilling.ResumeLayout(False)
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._SSTab1_TabPage2.PerformLayout()
        Me.fraFeedRate.ResumeLayout(False)
        Me.fraArcOutput.ResumeLayout(False)
        Me.fraArcCenters.ResumeLayout(False)
        Me._fraArc_1.ResumeLayout(False)
        Me._fraArc_1.PerformLayout()
        Me.fraMiscSeq.ResumeLayout(False)
        Me.fraMiscSeq.PerformLayout()
        Me.fraMiscSeqOut.ResumeLayout(False)
        Me.fraPostMisc.ResumeLayout(False)
        Me.fraPostMisc.PerformLayout()
        Me._SSTab1_TabPage3.ResumeLayout(False)
        Me._SSTab1_TabPage3.PerformLayout()
        Me._fra2Axis_0.ResumeLayout(False)
        Me._fra2Axis_5.ResumeLayout(False)
        Me._fra2Axis_4.ResumeLayout(False)
        Me._fra2Axis_1.ResumeLayout(False)
        Me._fra2Axis_3.ResumeLayout(False)
        Me._fra2Axis_2.ResumeLayout(False)
        Me._SSTab1_TabPage4.ResumeLayout(False)
        Me._SSTab1_TabPage4.PerformLayout()
        Me.fraSurface.ResumeLayout(False)
        Me.fraPencilCut.ResumeLayout(False)
        Me._fraMillFree_1.ResumeLayout(False)
        Me._fraMillCurve_1.ResumeLayout(False)
        Me._fraMillTopo_1.ResumeLayout(False)
        Me._fraMillRough_1.ResumeLayout(False)
        Me._fraMillUV_1.ResumeLayout(False)
        Me._fraMillSlice_1.ResumeLayout(False)
        Me._SSTab1_TabPage5.ResumeLayout(False)
        Me._SSTab1_TabPage5.PerformLayout()
        Me.fraPecking.ResumeLayout(False)
        Me.FraOperVarPeck.ResumeLayout(False)
        Me.fraOperPeckDrill.ResumeLayout(False)
        Me.fraOperSpeedPeck.ResumeLayout(False)
        Me.fradrilling.ResumeLayout(False)
        Me.fraOperDrill.ResumeLayout(False)
        Me.fraOperSpotDrill.ResumeLayout(False)
        Me.fraTapping.ResumeLayout(False)
        Me._fraOperRevTap_1.ResumeLayout(False)
        Me.fraOperTap.ResumeLayout(False)
        Me._SSTab1_TabPage6.ResumeLayout(False)
        Me._SSTab1_TabPage6.PerformLayout()
        Me.fraReaming.ResumeLayout(False)
        Me._fraOperReam_1.ResumeLayout(False)
        Me._fraOperReamDwell_1.ResumeLayout(False)
        Me.fraboring.ResumeLayout(False)
        Me._fraOperBackBore_1.ResumeLayout(False)
        Me._fraOperBoreDwell_1.ResumeLayout(False)
        Me._fraOperFineBore_1.ResumeLayout(False)
        Me._fraOperBoring_1.ResumeLayout(False)
        Me._SSTab1_TabPage7.ResumeLayout(False)
        Me._SSTab1_TabPage7.PerformLayout()
        Me._fraSetup_18.ResumeLayout(False)
        Me._fraSetup_18.PerformLayout()
        Me._fraSetup_17.ResumeLayout(False)
        Me._fraSetup_17.PerformLayout()
        Me._fraSetup_16.ResumeLayout(False)
        Me._fraSetup_16.PerformLayout()
        Me._fraSetup_15.ResumeLayout(False)
        Me._fraSetup_15.PerformLayout()
        Me._fraSetup_14.ResumeLayout(False)
        Me._fraSetup_14.PerformLayout()
        Me._fraSetup_13.ResumeLayout(False)
        Me._fraSetup_13.PerformLayout()
        Me._fraSetup_12.ResumeLayout(False)
        Me._fraSetup_12.PerformLayout()
        Me._fraSetup_11.ResumeLayout(False)
        Me._fraSetup_11.PerformLayout()
        Me._fraSetup_10.ResumeLayout(False)
        Me._fraSetup_10.PerformLayout()
        Me._fraSetup_9.ResumeLayout(False)
        Me._fraSetup_9.PerformLayout()
        Me._fraSetup_8.ResumeLayout(False)
        Me._fraSetup_8.PerformLayout()
        Me._fraSetup_7.ResumeLayout(False)
        Me._fraSetup_7.PerformLayout()
        Me._fraSetup_6.ResumeLayout(False)
        Me._fraSetup_6.PerformLayout()
        Me._fraSetup_2.ResumeLayout(False)
        Me._fraSetup_2.PerformLayout()
        Me._fraSetup_5.ResumeLayout(False)
        Me._fraSetup_5.PerformLayout()
        Me._fraSetup_1.ResumeLayout(False)
        Me._fraSetup_1.PerformLayout()
        Me._fraSetup_3.ResumeLayout(False)
        Me._fraSetup_3.PerformLayout()
        Me._fraSetup_4.ResumeLayout(False)
        Me._fraSetup_4.PerformLayout()
        Me._SSTab1_TabPage8.ResumeLayout(False)
        Me._SSTab1_TabPage8.PerformLayout()
        Me.fraProStop.ResumeLayout(False)
        Me.fraOptStop.ResumeLayout(False)
        Me.fraOptStop.PerformLayout()
        Me._SSTab1_TabPage9.ResumeLayout(False)
        Me._SSTab1_TabPage9.PerformLayout()
        Me.fraMainSections.ResumeLayout(False)
        Me.fraMainSections.PerformLayout()
        Me.frmModal.ResumeLayout(False)
        CType(Me.cboGlobal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMetric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBackBore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBoreDwell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCurve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFineBore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIntFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMacro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMacroRotate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMinMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNumFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOperCW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPeckDrill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPencil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPocket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReamDwell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRevTap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRough, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSlice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpeedPeck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpotDrill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTopo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVarPeck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdUnSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra2Axis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraArc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillCurve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillRough, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillSlice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillTopo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillUV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMultiType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperBackBore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperBoreDwell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperBoring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperFineBore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperReam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperReamDwell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperRevTap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblArcRound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMachineCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStartSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuEDMEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuMPSEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt5Axis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optArc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optArcCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optMacroCall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optModal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optMulti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optQuad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optXAxis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optYAxis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRotate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTilt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbrToolBar.ResumeLayout(False)
        Me.tbrToolBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
