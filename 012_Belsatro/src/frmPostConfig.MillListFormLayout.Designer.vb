Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostConfig))
        Me.cmdG58Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG58Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG58Mill.TabIndex = 544
        Me.cmdG58Mill.TabStop = False
        Me.cmdG58Mill.Text = "G58"
        Me.cmdG58Mill.UseVisualStyleBackColor = False
        Me.cmdG57Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG57Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG57Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG57Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG57Mill.Location = New System.Drawing.Point(167, 384)
        Me.cmdG57Mill.Name = "cmdG57Mill"
        Me.cmdG57Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG57Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG57Mill.TabIndex = 543
        Me.cmdG57Mill.TabStop = False
        Me.cmdG57Mill.Text = "G57"
        Me.cmdG57Mill.UseVisualStyleBackColor = False
        Me.cmdG56Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG56Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG56Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG56Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG56Mill.Location = New System.Drawing.Point(375, 361)
        Me.cmdG56Mill.Name = "cmdG56Mill"
        Me.cmdG56Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG56Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG56Mill.TabIndex = 542
        Me.cmdG56Mill.TabStop = False
        Me.cmdG56Mill.Text = "G56"
        Me.cmdG56Mill.UseVisualStyleBackColor = False
        Me.cmdG55Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG55Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG55Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG55Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG55Mill.Location = New System.Drawing.Point(323, 361)
        Me.cmdG55Mill.Name = "cmdG55Mill"
        Me.cmdG55Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG55Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG55Mill.TabIndex = 541
        Me.cmdG55Mill.TabStop = False
        Me.cmdG55Mill.Text = "G55"
        Me.cmdG55Mill.UseVisualStyleBackColor = False
        Me.cmdG41G42Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG41G42Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG41G42Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG41G42Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG41G42Mill.Location = New System.Drawing.Point(271, 339)
        Me.cmdG41G42Mill.Name = "cmdG41G42Mill"
        Me.cmdG41G42Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG41G42Mill.Size = New System.Drawing.Size(105, 20)
        Me.cmdG41G42Mill.TabIndex = 540
        Me.cmdG41G42Mill.TabStop = False
        Me.cmdG41G42Mill.Text = "G41 or G42"
        Me.cmdG41G42Mill.UseVisualStyleBackColor = False
        Me.cmdG42Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG42Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG42Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG42Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG42Mill.Location = New System.Drawing.Point(219, 339)
        Me.cmdG42Mill.Name = "cmdG42Mill"
        Me.cmdG42Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG42Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG42Mill.TabIndex = 539
        Me.cmdG42Mill.TabStop = False
        Me.cmdG42Mill.Text = "G42"
        Me.cmdG42Mill.UseVisualStyleBackColor = False
        Me.cmdG41Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG41Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG41Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG41Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG41Mill.Location = New System.Drawing.Point(167, 339)
        Me.cmdG41Mill.Name = "cmdG41Mill"
        Me.cmdG41Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG41Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG41Mill.TabIndex = 538
        Me.cmdG41Mill.TabStop = False
        Me.cmdG41Mill.Text = "G41"
        Me.cmdG41Mill.UseVisualStyleBackColor = False
        Me.cmdG92Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG92Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG92Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG92Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG92Mill.Location = New System.Drawing.Point(271, 473)
        Me.cmdG92Mill.Name = "cmdG92Mill"
        Me.cmdG92Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG92Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG92Mill.TabIndex = 537
        Me.cmdG92Mill.TabStop = False
        Me.cmdG92Mill.Text = "G92"
        Me.cmdG92Mill.UseVisualStyleBackColor = False
        Me.cmdG91Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG91Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG91Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG91Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG91Mill.Location = New System.Drawing.Point(375, 451)
        Me.cmdG91Mill.Name = "cmdG91Mill"
        Me.cmdG91Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG91Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG91Mill.TabIndex = 536
        Me.cmdG91Mill.TabStop = False
        Me.cmdG91Mill.Text = "G91"
        Me.cmdG91Mill.UseVisualStyleBackColor = False
        Me.cmdG90Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG90Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG90Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG90Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG90Mill.Location = New System.Drawing.Point(323, 451)
        Me.cmdG90Mill.Name = "cmdG90Mill"
        Me.cmdG90Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG90Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG90Mill.TabIndex = 535
        Me.cmdG90Mill.TabStop = False
        Me.cmdG90Mill.Text = "G90"
        Me.cmdG90Mill.UseVisualStyleBackColor = False
        Me.cmdG80Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG80Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG80Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG80Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG80Mill.Location = New System.Drawing.Point(323, 406)
        Me.cmdG80Mill.Name = "cmdG80Mill"
        Me.cmdG80Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG80Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG80Mill.TabIndex = 534
        Me.cmdG80Mill.TabStop = False
        Me.cmdG80Mill.Text = "G80"
        Me.cmdG80Mill.UseVisualStyleBackColor = False
        Me.cmdG02G03Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG02G03Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG02G03Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG02G03Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG02G03Mill.Location = New System.Drawing.Point(271, 272)
        Me.cmdG02G03Mill.Name = "cmdG02G03Mill"
        Me.cmdG02G03Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG02G03Mill.Size = New System.Drawing.Size(105, 20)
        Me.cmdG02G03Mill.TabIndex = 533
        Me.cmdG02G03Mill.TabStop = False
        Me.cmdG02G03Mill.Text = "G02 or G03"
        Me.cmdG02G03Mill.UseVisualStyleBackColor = False
        Me.cmdG54Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG54Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG54Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG54Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG54Mill.Location = New System.Drawing.Point(271, 361)
        Me.cmdG54Mill.Name = "cmdG54Mill"
        Me.cmdG54Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG54Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG54Mill.TabIndex = 532
        Me.cmdG54Mill.TabStop = False
        Me.cmdG54Mill.Text = "G54"
        Me.cmdG54Mill.UseVisualStyleBackColor = False
        Me.cmdG49Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG49Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG49Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG49Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG49Mill.Location = New System.Drawing.Point(167, 361)
        Me.cmdG49Mill.Name = "cmdG49Mill"
        Me.cmdG49Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG49Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG49Mill.TabIndex = 531
        Me.cmdG49Mill.TabStop = False
        Me.cmdG49Mill.Text = "G49"
        Me.cmdG49Mill.UseVisualStyleBackColor = False
        Me.cmdG43Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG43Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG43Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG43Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG43Mill.Location = New System.Drawing.Point(375, 339)
        Me.cmdG43Mill.Name = "cmdG43Mill"
        Me.cmdG43Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG43Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG43Mill.TabIndex = 530
        Me.cmdG43Mill.TabStop = False
        Me.cmdG43Mill.Text = "G43"
        Me.cmdG43Mill.UseVisualStyleBackColor = False
        Me.cmdG40Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG40Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG40Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG40Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG40Mill.Location = New System.Drawing.Point(375, 317)
        Me.cmdG40Mill.Name = "cmdG40Mill"
        Me.cmdG40Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG40Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG40Mill.TabIndex = 529
        Me.cmdG40Mill.TabStop = False
        Me.cmdG40Mill.Text = "G40"
        Me.cmdG40Mill.UseVisualStyleBackColor = False
        Me.cmdG30Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG30Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG30Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG30Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG30Mill.Location = New System.Drawing.Point(323, 317)
        Me.cmdG30Mill.Name = "cmdG30Mill"
        Me.cmdG30Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG30Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG30Mill.TabIndex = 528
        Me.cmdG30Mill.TabStop = False
        Me.cmdG30Mill.Text = "G30"
        Me.cmdG30Mill.UseVisualStyleBackColor = False
        Me.cmdG28Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG28Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG28Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG28Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG28Mill.Location = New System.Drawing.Point(271, 317)
        Me.cmdG28Mill.Name = "cmdG28Mill"
        Me.cmdG28Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG28Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG28Mill.TabIndex = 527
        Me.cmdG28Mill.TabStop = False
        Me.cmdG28Mill.Text = "G28"
        Me.cmdG28Mill.UseVisualStyleBackColor = False
        Me.cmdG19Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG19Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG19Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG19Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG19Mill.Location = New System.Drawing.Point(271, 295)
        Me.cmdG19Mill.Name = "cmdG19Mill"
        Me.cmdG19Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG19Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG19Mill.TabIndex = 526
        Me.cmdG19Mill.TabStop = False
        Me.cmdG19Mill.Text = "G19"
        Me.cmdG19Mill.UseVisualStyleBackColor = False
        Me.cmdG18Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG18Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG18Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG18Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG18Mill.Location = New System.Drawing.Point(219, 295)
        Me.cmdG18Mill.Name = "cmdG18Mill"
        Me.cmdG18Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG18Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG18Mill.TabIndex = 525
        Me.cmdG18Mill.TabStop = False
        Me.cmdG18Mill.Text = "G18"
        Me.cmdG18Mill.UseVisualStyleBackColor = False
        Me.cmdG17Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG17Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG17Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG17Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG17Mill.Location = New System.Drawing.Point(167, 295)
        Me.cmdG17Mill.Name = "cmdG17Mill"
        Me.cmdG17Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG17Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG17Mill.TabIndex = 524
        Me.cmdG17Mill.TabStop = False
        Me.cmdG17Mill.Text = "G17"
        Me.cmdG17Mill.UseVisualStyleBackColor = False
        Me.cmdG04Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG04Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG04Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG04Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG04Mill.Location = New System.Drawing.Point(375, 272)
        Me.cmdG04Mill.Name = "cmdG04Mill"
        Me.cmdG04Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG04Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG04Mill.TabIndex = 523
        Me.cmdG04Mill.TabStop = False
        Me.cmdG04Mill.Text = "G04"
        Me.cmdG04Mill.UseVisualStyleBackColor = False
        Me.cmdG01Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG01Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG01Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG01Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG01Mill.Location = New System.Drawing.Point(219, 272)
        Me.cmdG01Mill.Name = "cmdG01Mill"
        Me.cmdG01Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG01Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG01Mill.TabIndex = 522
        Me.cmdG01Mill.TabStop = False
        Me.cmdG01Mill.Text = "G01"
        Me.cmdG01Mill.UseVisualStyleBackColor = False
        Me.cmdG00Mill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdG00Mill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdG00Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdG00Mill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdG00Mill.Location = New System.Drawing.Point(167, 272)
        Me.cmdG00Mill.Name = "cmdG00Mill"
        Me.cmdG00Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdG00Mill.Size = New System.Drawing.Size(53, 20)
        Me.cmdG00Mill.TabIndex = 521
        Me.cmdG00Mill.TabStop = False
        Me.cmdG00Mill.Text = "G00"
        Me.cmdG00Mill.UseVisualStyleBackColor = False
        Me.cmdColonProgramNumberMill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdColonProgramNumberMill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdColonProgramNumberMill.Enabled = False
        Me.cmdColonProgramNumberMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdColonProgramNumberMill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdColonProgramNumberMill.Location = New System.Drawing.Point(167, 201)
        Me.cmdColonProgramNumberMill.Name = "cmdColonProgramNumberMill"
        Me.cmdColonProgramNumberMill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdColonProgramNumberMill.Size = New System.Drawing.Size(129, 20)
        Me.cmdColonProgramNumberMill.TabIndex = 520
        Me.cmdColonProgramNumberMill.TabStop = False
        Me.cmdColonProgramNumberMill.Text = ": Program No."
        Me.cmdColonProgramNumberMill.UseVisualStyleBackColor = False
        Me.cmdSeqNumberMill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSeqNumberMill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSeqNumberMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSeqNumberMill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSeqNumberMill.Location = New System.Drawing.Point(227, 140)
        Me.cmdSeqNumberMill.Name = "cmdSeqNumberMill"
        Me.cmdSeqNumberMill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSeqNumberMill.Size = New System.Drawing.Size(69, 20)
        Me.cmdSeqNumberMill.TabIndex = 517
        Me.cmdSeqNumberMill.TabStop = False
        Me.cmdSeqNumberMill.Text = "N"
        Me.cmdSeqNumberMill.UseVisualStyleBackColor = False
        Me.cmdTemplateCommandMill.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTemplateCommandMill.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTemplateCommandMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTemplateCommandMill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTemplateCommandMill.Location = New System.Drawing.Point(167, 140)
        Me.cmdTemplateCommandMill.Name = "cmdTemplateCommandMill"
        Me.cmdTemplateCommandMill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTemplateCommandMill.Size = New System.Drawing.Size(61, 20)
        Me.cmdTemplateCommandMill.TabIndex = 515
        Me.cmdTemplateCommandMill.TabStop = False
        Me.cmdTemplateCommandMill.Text = ":T:"
        Me.cmdTemplateCommandMill.UseVisualStyleBackColor = False
        Me.cmdClearMillText.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearMillText.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearMillText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearMillText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearMillText.Location = New System.Drawing.Point(700, 15)
        Me.cmdClearMillText.Name = "cmdClearMillText"
        Me.cmdClearMillText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearMillText.Size = New System.Drawing.Size(77, 20)
        Me.cmdClearMillText.TabIndex = 501
        Me.cmdClearMillText.TabStop = False
        Me.cmdClearMillText.Text = "Clear"
        Me.cmdClearMillText.UseVisualStyleBackColor = False
        Me.txtMillSections.AcceptsReturn = True
        Me.txtMillSections.BackColor = System.Drawing.SystemColors.Window
        Me.txtMillSections.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMillSections.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMillSections.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMillSections.Location = New System.Drawing.Point(168, 38)
        Me.txtMillSections.MaxLength = 0
        Me.txtMillSections.Multiline = True
        Me.txtMillSections.Name = "txtMillSections"
        Me.txtMillSections.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMillSections.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMillSections.Size = New System.Drawing.Size(609, 90)
        Me.txtMillSections.TabIndex = 500
        Me.txtMillSections.TabStop = False
        Me.txtMillSections.WordWrap = False
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.optProbing)
        Me.GroupBox1.Controls.Add(Me.optMillDrillRapid)
        Me.GroupBox1.Controls.Add(Me.optSpindleOp)
        Me.GroupBox1.Controls.Add(Me.optMillTool)
        Me.GroupBox1.Controls.Add(Me.optMillMisc)
        Me.GroupBox1.Controls.Add(Me.optMillRapid)
        Me.GroupBox1.Controls.Add(Me.optMillFeed)
        Me.GroupBox1.Controls.Add(Me.optMillCannedDrill)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(149, 150)
        Me.GroupBox1.TabIndex = 499
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mill Sections"
        Me.optProbing.BackColor = System.Drawing.SystemColors.Control
        Me.optProbing.Cursor = System.Windows.Forms.Cursors.Default
        Me.optProbing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optProbing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optProbing.Location = New System.Drawing.Point(8, 120)
        Me.optProbing.Name = "optProbing"
        Me.optProbing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optProbing.Size = New System.Drawing.Size(133, 16)
        Me.optProbing.TabIndex = 231
        Me.optProbing.Text = "Probing"
        Me.optProbing.UseVisualStyleBackColor = False
        Me.optMillDrillRapid.AutoSize = True
        Me.optMillDrillRapid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMillDrillRapid.Location = New System.Drawing.Point(8, 89)
        Me.optMillDrillRapid.Name = "optMillDrillRapid"
        Me.optMillDrillRapid.Size = New System.Drawing.Size(108, 17)
        Me.optMillDrillRapid.TabIndex = 230
        Me.optMillDrillRapid.TabStop = True
        Me.optMillDrillRapid.Text = "Drill Rapid Moves"
        Me.optMillDrillRapid.UseVisualStyleBackColor = True
        Me.optSpindleOp.BackColor = System.Drawing.SystemColors.Control
        Me.optSpindleOp.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSpindleOp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSpindleOp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSpindleOp.Location = New System.Drawing.Point(8, 105)
        Me.optSpindleOp.Name = "optSpindleOp"
        Me.optSpindleOp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSpindleOp.Size = New System.Drawing.Size(133, 16)
        Me.optSpindleOp.TabIndex = 229
        Me.optSpindleOp.Text = "Sub Spindle Steps"
        Me.optSpindleOp.UseVisualStyleBackColor = False
        Me.optMillTool.BackColor = System.Drawing.SystemColors.Control
        Me.optMillTool.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMillTool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMillTool.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMillTool.Location = New System.Drawing.Point(8, 15)
        Me.optMillTool.Name = "optMillTool"
        Me.optMillTool.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMillTool.Size = New System.Drawing.Size(133, 16)
        Me.optMillTool.TabIndex = 221
        Me.optMillTool.TabStop = True
        Me.optMillTool.Text = "Tool"
        Me.optMillTool.UseVisualStyleBackColor = False
        Me.optMillMisc.BackColor = System.Drawing.SystemColors.Control
        Me.optMillMisc.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMillMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMillMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMillMisc.Location = New System.Drawing.Point(8, 30)
        Me.optMillMisc.Name = "optMillMisc"
        Me.optMillMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMillMisc.Size = New System.Drawing.Size(129, 16)
        Me.optMillMisc.TabIndex = 222
        Me.optMillMisc.TabStop = True
        Me.optMillMisc.Text = "Miscellaneuous"
        Me.optMillMisc.UseVisualStyleBackColor = False
        Me.optMillRapid.BackColor = System.Drawing.SystemColors.Control
        Me.optMillRapid.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMillRapid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMillRapid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMillRapid.Location = New System.Drawing.Point(8, 45)
        Me.optMillRapid.Name = "optMillRapid"
        Me.optMillRapid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMillRapid.Size = New System.Drawing.Size(133, 16)
        Me.optMillRapid.TabIndex = 223
        Me.optMillRapid.TabStop = True
        Me.optMillRapid.Text = "Rapid Moves"
        Me.optMillRapid.UseVisualStyleBackColor = False
        Me.optMillFeed.BackColor = System.Drawing.SystemColors.Control
        Me.optMillFeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMillFeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMillFeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMillFeed.Location = New System.Drawing.Point(8, 60)
        Me.optMillFeed.Name = "optMillFeed"
        Me.optMillFeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMillFeed.Size = New System.Drawing.Size(133, 16)
        Me.optMillFeed.TabIndex = 224
        Me.optMillFeed.TabStop = True
        Me.optMillFeed.Text = "Cut Moves"
        Me.optMillFeed.UseVisualStyleBackColor = False
        Me.optMillCannedDrill.BackColor = System.Drawing.SystemColors.Control
        Me.optMillCannedDrill.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMillCannedDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMillCannedDrill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMillCannedDrill.Location = New System.Drawing.Point(8, 75)
        Me.optMillCannedDrill.Name = "optMillCannedDrill"
        Me.optMillCannedDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMillCannedDrill.Size = New System.Drawing.Size(129, 16)
        Me.optMillCannedDrill.TabIndex = 225
        Me.optMillCannedDrill.TabStop = True
        Me.optMillCannedDrill.Text = "Canned Drilling"
        Me.optMillCannedDrill.UseVisualStyleBackColor = False
        Me.MillSectionList.BackColor = System.Drawing.SystemColors.Window
        Me.MillSectionList.Cursor = System.Windows.Forms.Cursors.Default
        Me.MillSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MillSectionList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MillSectionList.Location = New System.Drawing.Point(8, 198)
        Me.MillSectionList.Name = "MillSectionList"
        Me.MillSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MillSectionList.Size = New System.Drawing.Size(149, 303)
        Me.MillSectionList.TabIndex = 498
        Me.MillSectionList.TabStop = False
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 183)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(149, 12)
        Me.Label1.TabIndex = 503
        Me.Label1.Text = "Section List"
        Me.lblMillSection.BackColor = System.Drawing.SystemColors.Control
        Me.lblMillSection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMillSection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMillSection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMillSection.Location = New System.Drawing.Point(168, 16)
        Me.lblMillSection.Name = "lblMillSection"
        Me.lblMillSection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMillSection.Size = New System.Drawing.Size(428, 19)
        Me.lblMillSection.TabIndex = 502
        Me.dlgOpenOpen.Title = "File Open"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(795, 761)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.tbrToolBar)
        Me.Controls.Add(Me.MainMenu1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(1, 116)
        Me.MainMenuStrip = Me.MainMenu1
        Me.Name = "frmPostConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Post Configuration"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.tbrToolBar.ResumeLayout(False)
        Me.tbrToolBar.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.MachineTab.ResumeLayout(False)
        Me.MachineTab.PerformLayout()
        Me.fraPostLicense.ResumeLayout(False)
        Me.fraPostLicense.PerformLayout()
        Me.fraLibraryVersion.ResumeLayout(False)
        Me.fraLibraryVersion.PerformLayout()
        Me.fraCAMWorksVersion.ResumeLayout(False)
        Me.fraCAMWorksVersion.PerformLayout()
        Me.fraMachName.ResumeLayout(False)
        Me.fraMachName.PerformLayout()
        Me.HeaderTab.ResumeLayout(False)
        Me.HeaderTab.PerformLayout()
        Me.fraTurrets.ResumeLayout(False)
        Me.fraSystem.ResumeLayout(False)
        Me.fraArcs.ResumeLayout(False)
        Me.fraArcQuadrants.ResumeLayout(False)
        Me.fraArcCenter.ResumeLayout(False)
        Me.fraFormat.ResumeLayout(False)
        Me.fraMetric.ResumeLayout(False)
        Me.fraInteger.ResumeLayout(False)
        Me.fraGlobal.ResumeLayout(False)
        Me.fraNumber.ResumeLayout(False)
        Me._fraMisc_0.ResumeLayout(False)
        Me.fraMill.ResumeLayout(False)
        Me.fraMill.PerformLayout()
        Me.fraBoth.ResumeLayout(False)
        Me.fraBoth.PerformLayout()
        Me.fraTurn.ResumeLayout(False)
        Me.MiscellaneousOptions.ResumeLayout(False)
        Me.MiscellaneousOptions.PerformLayout()
        Me.fraPostMisc.ResumeLayout(False)
        Me.fraXSign.ResumeLayout(False)
        Me.fraTail.ResumeLayout(False)
        Me.fraTail.PerformLayout()
        Me.fraGCodeStyle.ResumeLayout(False)
        Me.fraConfig.ResumeLayout(False)
        Me.fraConfig.PerformLayout()
        Me.fraMultiTurret.ResumeLayout(False)
        Me.fraRadDiam.ResumeLayout(False)
        Me.fraRadDiam.PerformLayout()
        Me.fraMiscSeq.ResumeLayout(False)
        Me.fraMiscSeq.PerformLayout()
        Me.fraMiscSeqOut.ResumeLayout(False)
        Me.fraArcOutput.ResumeLayout(False)
        Me.fraArcCenters.ResumeLayout(False)
        Me.fraMaxRadius.ResumeLayout(False)
        Me.fraMaxRadius.PerformLayout()
        Me.MillMultiaxis.ResumeLayout(False)
        Me.MillMultiaxis.PerformLayout()
        Me.fraRotaryAxisDirection.ResumeLayout(False)
        Me.fraSecondRotaryDirection.ResumeLayout(False)
        Me.fraSecondRotaryDirection.PerformLayout()
        Me.fraFirstRotaryDirection.ResumeLayout(False)
        Me.fraFirstRotaryDirection.PerformLayout()
        Me.fraSpindleDirection.ResumeLayout(False)
        Me.fraSpindleDirection.PerformLayout()
        Me.fraMachineLimits.ResumeLayout(False)
        Me.fraSecondRotaryLimits.ResumeLayout(False)
        Me.fraSecondRotaryLimits.PerformLayout()
        Me.fraFirstRotaryLimits.ResumeLayout(False)
        Me.fraFirstRotaryLimits.PerformLayout()
        Me.fraBasePoints.ResumeLayout(False)
        Me.fraBasePoints.PerformLayout()
        Me.fraCoord.ResumeLayout(False)
        Me.frm5AxisType.ResumeLayout(False)
        Me.Turning.ResumeLayout(False)
        Me.Turning.PerformLayout()
        Me.fraTurning.ResumeLayout(False)
        Me.fraTurnMisc.ResumeLayout(False)
        Me.fraRough.ResumeLayout(False)
        Me.fraProfile.ResumeLayout(False)
        Me.Special.ResumeLayout(False)
        Me.Special.PerformLayout()
        Me.fraSpecial.ResumeLayout(False)
        Me.fraCutoff.ResumeLayout(False)
        Me.fraGroove.ResumeLayout(False)
        Me.fraDrill.ResumeLayout(False)
        Me.fraThread.ResumeLayout(False)
        Me.TurnOptional.ResumeLayout(False)
        Me.TurnOptional.PerformLayout()
        Me.fraOptional.ResumeLayout(False)
        Me.fraTailstock.ResumeLayout(False)
        Me.fraBarPuller.ResumeLayout(False)
        Me.Mill2D.ResumeLayout(False)
        Me.Mill2D.PerformLayout()
        Me._fra2Axis_0.ResumeLayout(False)
        Me._fra2Axis_4.ResumeLayout(False)
        Me._fra2Axis_4.PerformLayout()
        Me._fra2Axis_1.ResumeLayout(False)
        Me._fra2Axis_1.PerformLayout()
        Me._fra2Axis_3.ResumeLayout(False)
        Me._fra2Axis_3.PerformLayout()
        Me._fra2Axis_2.ResumeLayout(False)
        Me._fra2Axis_2.PerformLayout()
        Me.Mill3D.ResumeLayout(False)
        Me.Mill3D.PerformLayout()
        Me.fraSurface.ResumeLayout(False)
        Me.fraPencilCut.ResumeLayout(False)
        Me.fraPencilCut.PerformLayout()
        Me._fraMillFree_1.ResumeLayout(False)
        Me._fraMillFree_1.PerformLayout()
        Me._fraMillCurve_1.ResumeLayout(False)
        Me._fraMillCurve_1.PerformLayout()
        Me._fraMillTopo_1.ResumeLayout(False)
        Me._fraMillTopo_1.PerformLayout()
        Me._fraMillRough_1.ResumeLayout(False)
        Me._fraMillRough_1.PerformLayout()
        Me._fraMillUV_1.ResumeLayout(False)
        Me._fraMillUV_1.PerformLayout()
        Me._fraMillSlice_1.ResumeLayout(False)
        Me._fraMillSlice_1.PerformLayout()
        Me.DrillTap.ResumeLayout(False)
        Me.DrillTap.PerformLayout()
        Me.fraGunDrilling.ResumeLayout(False)
        Me.fraGunDrilling.PerformLayout()
        Me.fraGunDrillingSupport.ResumeLayout(False)
        Me.fraGunDrillingSupport.PerformLayout()
        Me.fraTapping.ResumeLayout(False)
        Me._fraOperRevTap_1.ResumeLayout(False)
        Me._fraOperRevTap_1.PerformLayout()
        Me.fraOperTap.ResumeLayout(False)
        Me.fraOperTap.PerformLayout()
        Me.fradrilling.ResumeLayout(False)
        Me.fraOperDrill.ResumeLayout(False)
        Me.fraOperDrill.PerformLayout()
        Me.fraOperSpotDrill.ResumeLayout(False)
        Me.fraOperSpotDrill.PerformLayout()
        Me.fraPecking.ResumeLayout(False)
        Me.FraOperVarPeck.ResumeLayout(False)
        Me.FraOperVarPeck.PerformLayout()
        Me.fraOperPeckDrill.ResumeLayout(False)
        Me.fraOperPeckDrill.PerformLayout()
        Me.fraOperSpeedPeck.ResumeLayout(False)
        Me.fraOperSpeedPeck.PerformLayout()
        Me.BoreReam.ResumeLayout(False)
        Me.BoreReam.PerformLayout()
        Me.fraboring.ResumeLayout(False)
        Me._fraOperBackBore_1.ResumeLayout(False)
        Me._fraOperBackBore_1.PerformLayout()
        Me._fraOperBoreDwell_1.ResumeLayout(False)
        Me._fraOperBoreDwell_1.PerformLayout()
        Me._fraOperFineBore_1.ResumeLayout(False)
        Me._fraOperFineBore_1.PerformLayout()
        Me._fraOperBoring_1.ResumeLayout(False)
        Me._fraOperBoring_1.PerformLayout()
        Me.fraReaming.ResumeLayout(False)
        Me._fraOperReam_1.ResumeLayout(False)
        Me._fraOperReam_1.PerformLayout()
        Me._fraOperReamDwell_1.ResumeLayout(False)
        Me._fraOperReamDwell_1.PerformLayout()
        Me.PostOperations.ResumeLayout(False)
        Me.PostOperations.PerformLayout()
        Me.fraPostOperations.ResumeLayout(False)
        Me.fraSubSpindleOperations.ResumeLayout(False)
        Me.fraTurnSubSpindleOperation.ResumeLayout(False)
        Me.fraTurnSubSpindleOperation.PerformLayout()
        Me.fraMillSubSpindleOperation.ResumeLayout(False)
        Me.fraMillSubSpindleOperation.PerformLayout()
        Me.fraProgramOptionalStop.ResumeLayout(False)
        Me.fraOptionalStop.ResumeLayout(False)
        Me.fraOptionalStop.PerformLayout()
        Me.fraProgramStop.ResumeLayout(False)
        Me.fraMillTurnSetupOperations.ResumeLayout(False)
        Me.fraTurnSetupOperation.ResumeLayout(False)
        Me.fraTurnSetupOperation.PerformLayout()
        Me.fraMillSetupOperation.ResumeLayout(False)
        Me.fraMillSetupOperation.PerformLayout()
        Me.AbsolutePresetSetupQuestions.ResumeLayout(False)
        Me.AbsolutePresetSetupQuestions.PerformLayout()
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
        Me.Setup.ResumeLayout(False)
        Me.Setup.PerformLayout()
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
        Me._fraSetup_17.ResumeLayout(False)
        Me._fraSetup_17.PerformLayout()
        Me.TurnSections.ResumeLayout(False)
        Me.TurnSections.PerformLayout()
        Me.fraModal.ResumeLayout(False)
        Me.fraMainSections.ResumeLayout(False)
        Me.fraMainSections.PerformLayout()
        Me.MillSections.ResumeLayout(False)
        Me.MillSections.PerformLayout()
        Me.frmModal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
