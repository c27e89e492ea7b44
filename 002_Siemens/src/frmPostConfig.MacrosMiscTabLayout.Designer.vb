Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.txtMaxLine.Size = New System.Drawing.Size(49, 20)
        Me.txtMaxLine.TabIndex = 21
        Me.txtMaxLine.Text = "100"
        '
        'chkSpaces
        '
        Me.chkSpaces.BackColor = System.Drawing.SystemColors.Control
        Me.chkSpaces.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSpaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpaces.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSpaces.Location = New System.Drawing.Point(148, 15)
        Me.chkSpaces.Name = "chkSpaces"
        Me.chkSpaces.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSpaces.Size = New System.Drawing.Size(169, 16)
        Me.chkSpaces.TabIndex = 20
        Me.chkSpaces.Text = "Spaces Between Commands"
        Me.chkSpaces.UseVisualStyleBackColor = False
        '
        'chkHelical
        '
        Me.chkHelical.BackColor = System.Drawing.SystemColors.Control
        Me.chkHelical.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkHelical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHelical.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHelical.Location = New System.Drawing.Point(24, 15)
        Me.chkHelical.Name = "chkHelical"
        Me.chkHelical.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkHelical.Size = New System.Drawing.Size(117, 16)
        Me.chkHelical.TabIndex = 19
        Me.chkHelical.Text = "Helical Leadins"
        Me.chkHelical.UseVisualStyleBackColor = False
        '
        'lblMaxLine
        '
        Me.lblMaxLine.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaxLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxLine.Location = New System.Drawing.Point(23, 37)
        Me.lblMaxLine.Name = "lblMaxLine"
        Me.lblMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxLine.Size = New System.Drawing.Size(120, 12)
        Me.lblMaxLine.TabIndex = 464
        Me.lblMaxLine.Text = "Maximum Line Length"
        '
        'fraArcs
        '
        Me.fraArcs.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcs.Controls.Add(Me.fraArcQuadrants)
        Me.fraArcs.Controls.Add(Me.fraArcCenter)
        Me.fraArcs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcs.Location = New System.Drawing.Point(348, 26)
        Me.fraArcs.Name = "fraArcs"
        Me.fraArcs.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcs.Size = New System.Drawing.Size(345, 168)
        Me.fraArcs.TabIndex = 255
        Me.fraArcs.TabStop = False
        Me.fraArcs.Text = "Arcs"
        '
        'fraArcQuadrants
        '
        Me.fraArcQuadrants.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcQuadrants.Controls.Add(Me._optQuad_5)
        Me.fraArcQuadrants.Controls.Add(Me._optQuad_4)
        Me.fraArcQuadrants.Controls.Add(Me._optQuad_3)
        Me.fraArcQuadrants.Controls.Add(Me._optQuad_2)
        Me.fraArcQuadrants.Controls.Add(Me._optQuad_1)
        Me.fraArcQuadrants.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcQuadrants.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcQuadrants.Location = New System.Drawing.Point(144, 15)
        Me.fraArcQuadrants.Name = "fraArcQuadrants"
        Me.fraArcQuadrants.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcQuadrants.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcQuadrants.Size = New System.Drawing.Size(189, 94)
        Me.fraArcQuadrants.TabIndex = 257
        Me.fraArcQuadrants.TabStop = False
        Me.fraArcQuadrants.Text = "Arc Quadrants"
        '
        '_optQuad_5
        '
        Me._optQuad_5.BackColor = System.Drawing.SystemColors.Control
        Me._optQuad_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optQuad_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optQuad_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuad.SetIndex(Me._optQuad_5, CType(5, Short))
        Me._optQuad_5.Location = New System.Drawing.Point(16, 74)
        Me._optQuad_5.Name = "_optQuad_5"
        Me._optQuad_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optQuad_5.Size = New System.Drawing.Size(169, 16)
        Me._optQuad_5.TabIndex = 28
        Me._optQuad_5.TabStop = True
        Me._optQuad_5.Text = "Simulate with Linear Moves"
        Me._optQuad_5.UseVisualStyleBackColor = False
        '
        '_optQuad_4
        '
        Me._optQuad_4.BackColor = System.Drawing.SystemColors.Control
        Me._optQuad_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optQuad_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optQuad_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuad.SetIndex(Me._optQuad_4, CType(4, Short))
        Me._optQuad_4.Location = New System.Drawing.Point(16, 59)
        Me._optQuad_4.Name = "_optQuad_4"
        Me._optQuad_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optQuad_4.Size = New System.Drawing.Size(169, 16)
        Me._optQuad_4.TabIndex = 27
        Me._optQuad_4.TabStop = True
        Me._optQuad_4.Text = "360 Degrees (Full)"
        Me._optQuad_4.UseVisualStyleBackColor = False
        '
        '_optQuad_3
        '
        Me._optQuad_3.BackColor = System.Drawing.SystemColors.Control
        Me._optQuad_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optQuad_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optQuad_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuad.SetIndex(Me._optQuad_3, CType(3, Short))
        Me._optQuad_3.Location = New System.Drawing.Point(16, 45)
        Me._optQuad_3.Name = "_optQuad_3"
        Me._optQuad_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optQuad_3.Size = New System.Drawing.Size(169, 16)
        Me._optQuad_3.TabIndex = 26
        Me._optQuad_3.TabStop = True
        Me._optQuad_3.Text = "359 Degrees Max."
        Me._optQuad_3.UseVisualStyleBackColor = False
        '
        '_optQuad_2
        '
        Me._optQuad_2.BackColor = System.Drawing.SystemColors.Control
        Me._optQuad_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optQuad_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optQuad_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuad.SetIndex(Me._optQuad_2, CType(2, Short))
        Me._optQuad_2.Location = New System.Drawing.Point(16, 30)
        Me._optQuad_2.Name = "_optQuad_2"
        Me._optQuad_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optQuad_2.Size = New System.Drawing.Size(169, 16)
        Me._optQuad_2.TabIndex = 25
        Me._optQuad_2.TabStop = True
        Me._optQuad_2.Text = "180 Degrees Max."
        Me._optQuad_2.UseVisualStyleBackColor = False
        '
        '_optQuad_1
        '
        Me._optQuad_1.BackColor = System.Drawing.SystemColors.Control
        Me._optQuad_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optQuad_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optQuad_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuad.SetIndex(Me._optQuad_1, CType(1, Short))
        Me._optQuad_1.Location = New System.Drawing.Point(16, 15)
        Me._optQuad_1.Name = "_optQuad_1"
        Me._optQuad_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optQuad_1.Size = New System.Drawing.Size(169, 16)
        Me._optQuad_1.TabIndex = 24
        Me._optQuad_1.TabStop = True
        Me._optQuad_1.Text = "90 Degrees Max. (Quadrant)"
        Me._optQuad_1.UseVisualStyleBackColor = False
        '
        'fraArcCenter
        '
        Me.fraArcCenter.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcCenter.Controls.Add(Me._optArc_2)
        Me.fraArcCenter.Controls.Add(Me._optArc_1)
        Me.fraArcCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcCenter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcCenter.Location = New System.Drawing.Point(12, 15)
        Me.fraArcCenter.Name = "fraArcCenter"
        Me.fraArcCenter.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcCenter.Size = New System.Drawing.Size(121, 57)
        Me.fraArcCenter.TabIndex = 256
        Me.fraArcCenter.TabStop = False
        Me.fraArcCenter.Text = "Arc Centers"
        '
        '_optArc_2
        '
        Me._optArc_2.BackColor = System.Drawing.SystemColors.Control
        Me._optArc_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArc_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArc.SetIndex(Me._optArc_2, CType(2, Short))
        Me._optArc_2.Location = New System.Drawing.Point(16, 30)
        Me._optArc_2.Name = "_optArc_2"
        Me._optArc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArc_2.Size = New System.Drawing.Size(97, 16)
        Me._optArc_2.TabIndex = 23
        Me._optArc_2.TabStop = True
        Me._optArc_2.Text = "Radial - X,Y,R"
        Me._optArc_2.UseVisualStyleBackColor = False
        '
        '_optArc_1
        '
        Me._optArc_1.BackColor = System.Drawing.SystemColors.Control
        Me._optArc_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArc.SetIndex(Me._optArc_1, CType(1, Short))
        Me._optArc_1.Location = New System.Drawing.Point(16, 15)
        Me._optArc_1.Name = "_optArc_1"
        Me._optArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArc_1.Size = New System.Drawing.Size(99, 16)
        Me._optArc_1.TabIndex = 22
        Me._optArc_1.TabStop = True
        Me._optArc_1.Text = "Center - X,Y,I,J"
        Me._optArc_1.UseVisualStyleBackColor = False
        '
        'fraMacros
        '
        Me.fraMacros.BackColor = System.Drawing.SystemColors.Control
        Me.fraMacros.Controls.Add(Me.fraMacroRotate)
        Me.fraMacros.Controls.Add(Me.fraMacroCall)
        Me.fraMacros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMacros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMacros.Location = New System.Drawing.Point(12, 197)
        Me.fraMacros.Name = "fraMacros"
        Me.fraMacros.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMacros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMacros.Size = New System.Drawing.Size(325, 90)
        Me.fraMacros.TabIndex = 252
        Me.fraMacros.TabStop = False
        Me.fraMacros.Text = "Macros"
        '
        'fraMacroRotate
        '
        Me.fraMacroRotate.BackColor = System.Drawing.SystemColors.Control
        Me.fraMacroRotate.Controls.Add(Me._chkMacroRotate_1)
        Me.fraMacroRotate.Controls.Add(Me._chkMacroRotate_3)
        Me.fraMacroRotate.Controls.Add(Me._chkMacroRotate_2)
        Me.fraMacroRotate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMacroRotate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMacroRotate.Location = New System.Drawing.Point(136, 15)
        Me.fraMacroRotate.Name = "fraMacroRotate"
        Me.fraMacroRotate.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMacroRotate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMacroRotate.Size = New System.Drawing.Size(177, 64)
        Me.fraMacroRotate.TabIndex = 254
        Me.fraMacroRotate.TabStop = False
        Me.fraMacroRotate.Text = "Macro Rotate"
        '
        '_chkMacroRotate_1
        '
        Me._chkMacroRotate_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkMacroRotate_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMacroRotate_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMacroRotate_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMacroRotate.SetIndex(Me._chkMacroRotate_1, CType(1, Short))
        Me._chkMacroRotate_1.Location = New System.Drawing.Point(12, 15)
        Me._chkMacroRotate_1.Name = "_chkMacroRotate_1"
        Me._chkMacroRotate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMacroRotate_1.Size = New System.Drawing.Size(157, 16)
        Me._chkMacroRotate_1.TabIndex = 16
        Me._chkMacroRotate_1.Text = "Rotate About X"
        Me._chkMacroRotate_1.UseVisualStyleBackColor = False
        '
        '_chkMacroRotate_3
        '
        Me._chkMacroRotate_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkMacroRotate_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMacroRotate_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMacroRotate_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMacroRotate.SetIndex(Me._chkMacroRotate_3, CType(3, Short))
        Me._chkMacroRotate_3.Location = New System.Drawing.Point(12, 45)
        Me._chkMacroRotate_3.Name = "_chkMacroRotate_3"
        Me._chkMacroRotate_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMacroRotate_3.Size = New System.Drawing.Size(157, 16)
        Me._chkMacroRotate_3.TabIndex = 18
        Me._chkMacroRotate_3.Text = "Rotate About Z"
        Me._chkMacroRotate_3.UseVisualStyleBackColor = False
        '
        '_chkMacroRotate_2
        '
        Me._chkMacroRotate_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkMacroRotate_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMacroRotate_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMacroRotate_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMacroRotate.SetIndex(Me._chkMacroRotate_2, CType(2, Short))
        Me._chkMacroRotate_2.Location = New System.Drawing.Point(12, 30)
        Me._chkMacroRotate_2.Name = "_chkMacroRotate_2"
        Me._chkMacroRotate_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMacroRotate_2.Size = New System.Drawing.Size(157, 16)
        Me._chkMacroRotate_2.TabIndex = 17
        Me._chkMacroRotate_2.Text = "Rotate About Y"
        Me._chkMacroRotate_2.UseVisualStyleBackColor = False
        '
        'fraMacroCall
        '
        Me.fraMacroCall.BackColor = System.Drawing.SystemColors.Control
        Me.fraMacroCall.Controls.Add(Me._optMacroCall_2)
        Me.fraMacroCall.Controls.Add(Me._optMacroCall_1)
        Me.fraMacroCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMacroCall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMacroCall.Location = New System.Drawing.Point(12, 15)
        Me.fraMacroCall.Name = "fraMacroCall"
        Me.fraMacroCall.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMacroCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMacroCall.Size = New System.Drawing.Size(113, 57)
        Me.fraMacroCall.TabIndex = 253
        Me.fraMacroCall.TabStop = False
        Me.fraMacroCall.Text = "Macro Calls"
        '
        '_optMacroCall_2
        '
        Me._optMacroCall_2.BackColor = System.Drawing.SystemColors.Control
        Me._optMacroCall_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optMacroCall_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optMacroCall_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMacroCall.SetIndex(Me._optMacroCall_2, CType(2, Short))
        Me._optMacroCall_2.Location = New System.Drawing.Point(12, 30)
        Me._optMacroCall_2.Name = "_optMacroCall_2"
        Me._optMacroCall_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optMacroCall_2.Size = New System.Drawing.Size(93, 16)
        Me._optMacroCall_2.TabIndex = 15
        Me._optMacroCall_2.TabStop = True
        Me._optMacroCall_2.Text = "False"
        Me._optMacroCall_2.UseVisualStyleBackColor = False
        '
        '_optMacroCall_1
        '
        Me._optMacroCall_1.BackColor = System.Drawing.SystemColors.Control
        Me._optMacroCall_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optMacroCall_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optMacroCall_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMacroCall.SetIndex(Me._optMacroCall_1, CType(1, Short))
        Me._optMacroCall_1.Location = New System.Drawing.Point(12, 15)
        Me._optMacroCall_1.Name = "_optMacroCall_1"
        Me._optMacroCall_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optMacroCall_1.Size = New System.Drawing.Size(93, 16)
        Me._optMacroCall_1.TabIndex = 14
        Me._optMacroCall_1.TabStop = True
        Me._optMacroCall_1.Text = "True"
        Me._optMacroCall_1.UseVisualStyleBackColor = False
        '
        'txtHeaderCode
        '
        Me.txtHeaderCode.AcceptsReturn = True
        Me.txtHeaderCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtHeaderCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeaderCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeaderCode.Location = New System.Drawing.Point(12, 379)
        Me.txtHeaderCode.MaxLength = 0
        Me.txtHeaderCode.Multiline = True
        Me.txtHeaderCode.Name = "txtHeaderCode"
        Me.txtHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeaderCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtHeaderCode.Size = New System.Drawing.Size(325, 109)
        Me.txtHeaderCode.TabIndex = 251
        Me.txtHeaderCode.TabStop = False
        Me.txtHeaderCode.WordWrap = False
        '
        'lblHeaderCode
        '
        Me.lblHeaderCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeaderCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHeaderCode.Location = New System.Drawing.Point(16, 364)
        Me.lblHeaderCode.Name = "lblHeaderCode"
        Me.lblHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeaderCode.Size = New System.Drawing.Size(97, 16)
        Me.lblHeaderCode.TabIndex = 244
        Me.lblHeaderCode.Text = "Header  Code:"
        '
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.Controls.Add(Me.txtLibrary)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraFeedRate)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraArcOutput)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraMiscSeq)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraPostMisc)
        Me._SSTab1_TabPage2.Controls.Add(Me.txtMiscCode)
        Me._SSTab1_TabPage2.Controls.Add(Me.lblLibrary)
        Me._SSTab1_TabPage2.Controls.Add(Me.lblMiscCode)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(789, 744)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "Misc."
        '
        'txtLibrary
        '
        Me.txtLibrary.AcceptsReturn = True
        Me.txtLibrary.BackColor = System.Drawing.SystemColors.Window
        Me.txtLibrary.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLibrary.Enabled = False
        Me.txtLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLibrary.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLibrary.Location = New System.Drawing.Point(464, 485)
        Me.txtLibrary.MaxLength = 0
        Me.txtLibrary.Name = "txtLibrary"
        Me.txtLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLibrary.Size = New System.Drawing.Size(221, 20)
        Me.txtLibrary.TabIndex = 494
        Me.txtLibrary.TabStop = False
        '
        'fraFeedRate
        '
        Me.fraFeedRate.BackColor = System.Drawing.SystemColors.Control
        Me.fraFeedRate.Controls.Add(Me.optIpr)
        Me.fraFeedRate.Controls.Add(Me.optIpm)
        Me.fraFeedRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFeedRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraFeedRate.Location = New System.Drawing.Point(336, 418)
        Me.fraFeedRate.Name = "fraFeedRate"
        Me.fraFeedRate.Padding = New System.Windows.Forms.Padding(0)
        Me.fraFeedRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFeedRate.Size = New System.Drawing.Size(349, 49)
        Me.fraFeedRate.TabIndex = 467
        Me.fraFeedRate.TabStop = False
        Me.fraFeedRate.Text = "Feedrate"
        '
        'optIpr
        '
        Me.optIpr.BackColor = System.Drawing.SystemColors.Control
        Me.optIpr.Cursor = System.Windows.Forms.Cursors.Default
        Me.optIpr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIpr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optIpr.Location = New System.Drawing.Point(108, 30)
        Me.optIpr.Name = "optIpr"
        Me.optIpr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optIpr.Size = New System.Drawing.Size(189, 16)
        Me.optIpr.TabIndex = 65
        Me.optIpr.TabStop = True
        Me.optIpr.Text = "Inches Per Revolution"
        Me.optIpr.UseVisualStyleBackColor = False
        '
        'optIpm
        '
        Me.optIpm.BackColor = System.Drawing.SystemColors.Control
        Me.optIpm.Cursor = System.Windows.Forms.Cursors.Default
        Me.optIpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIpm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optIpm.Location = New System.Drawing.Point(108, 15)
        Me.optIpm.Name = "optIpm"
        Me.optIpm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optIpm.Size = New System.Drawing.Size(189, 16)
        Me.optIpm.TabIndex = 64
        Me.optIpm.TabStop = True
        Me.optIpm.Text = "Inches Per Minute"
        Me.optIpm.UseVisualStyleBackColor = False
        '
        'fraArcOutput
        '
        Me.fraArcOutput.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcOutput.Controls.Add(Me.fraArcCenters)
        Me.fraArcOutput.Controls.Add(Me._fraArc_1)
        Me.fraArcOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcOutput.Location = New System.Drawing.Point(336, 26)
        Me.fraArcOutput.Name = "fraArcOutput"
        Me.fraArcOutput.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcOutput.Size = New System.Drawing.Size(349, 209)
        Me.fraArcOutput.TabIndex = 240
        Me.fraArcOutput.TabStop = False
        Me.fraArcOutput.Text = "Arcs"
        '
        'fraArcCenters
        '
        Me.fraArcCenters.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_4)
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_1)
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_3)
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_2)
        Me.fraArcCenters.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcCenters.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcCenters.Location = New System.Drawing.Point(12, 15)
        Me.fraArcCenters.Name = "fraArcCenters"
        Me.fraArcCenters.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcCenters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcCenters.Size = New System.Drawing.Size(325, 109)
        Me.fraArcCenters.TabIndex = 243
        Me.fraArcCenters.TabStop = False
        Me.fraArcCenters.Text = "Arc Centers"
        '
        '_optArcCenter_4
        '
        Me._optArcCenter_4.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_4.Checked = True
        Me._optArcCenter_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(Me._optArcCenter_4, CType(4, Short))
        Me._optArcCenter_4.Location = New System.Drawing.Point(12, 59)
        Me._optArcCenter_4.Name = "_optArcCenter_4"
        Me._optArcCenter_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_4.Size = New System.Drawing.Size(305, 16)
        Me._optArcCenter_4.TabIndex = 54
        Me._optArcCenter_4.TabStop = True
        Me._optArcCenter_4.Text = "Incremental Distance From Center to Start"
        Me._optArcCenter_4.UseVisualStyleBackColor = False
        '
        '_optArcCenter_1
        '
        Me._optArcCenter_1.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(Me._optArcCenter_1, CType(1, Short))
        Me._optArcCenter_1.Location = New System.Drawing.Point(12, 15)
        Me._optArcCenter_1.Name = "_optArcCenter_1"
        Me._optArcCenter_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_1.Size = New System.Drawing.Size(305, 16)
        Me._optArcCenter_1.TabIndex = 51
        Me._optArcCenter_1.TabStop = True
        Me._optArcCenter_1.Text = "Absolute Center"
        Me._optArcCenter_1.UseVisualStyleBackColor = False
        '
        '_optArcCenter_3
        '
        Me._optArcCenter_3.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(Me._optArcCenter_3, CType(3, Short))
        Me._optArcCenter_3.Location = New System.Drawing.Point(12, 45)
        Me._optArcCenter_3.Name = "_optArcCenter_3"
        Me._optArcCenter_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_3.Size = New System.Drawing.Size(305, 16)
        Me._optArcCenter_3.TabIndex = 53
        Me._optArcCenter_3.TabStop = True
        Me._optArcCenter_3.Text = "Absolute or Incremental Distance From Start to Center"
        Me._optArcCenter_3.UseVisualStyleBackColor = False
        '
        '_optArcCenter_2
        '
        Me._optArcCenter_2.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(Me._optArcCenter_2, CType(2, Short))
        Me._optArcCenter_2.Location = New System.Drawing.Point(12, 30)
        Me._optArcCenter_2.Name = "_optArcCenter_2"
        Me._optArcCenter_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_2.Size = New System.Drawing.Size(305, 16)
        Me._optArcCenter_2.TabIndex = 52
        Me._optArcCenter_2.TabStop = True
        Me._optArcCenter_2.Text = "Incremental Distance From Start to Center"
        Me._optArcCenter_2.UseVisualStyleBackColor = False
        '
        '_fraArc_1
        '
        Me._fraArc_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraArc_1.Controls.Add(Me.txtArcRound)
        Me._fraArc_1.Controls.Add(Me.chkSmallArc)
        Me._fraArc_1.Controls.Add(Me._lblArcRound_1)
        Me._fraArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraArc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArc.SetIndex(Me._fraArc_1, CType(1, Short))
        Me._fraArc_1.Location = New System.Drawing.Point(12, 126)
        Me._fraArc_1.Name = "_fraArc_1"
        Me._fraArc_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraArc_1.Size = New System.Drawing.Size(325, 71)
        Me._fraArc_1.TabIndex = 241
        Me._fraArc_1.TabStop = False
        Me._fraArc_1.Text = "Arc Reselution"
        '
        'txtArcRound
        '
        Me.txtArcRound.AcceptsReturn = True
        Me.txtArcRound.BackColor = System.Drawing.SystemColors.Window
        Me.txtArcRound.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtArcRound.Enabled = False
        Me.txtArcRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArcRound.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtArcRound.Location = New System.Drawing.Point(172, 37)
        Me.txtArcRound.MaxLength = 0
        Me.txtArcRound.Name = "txtArcRound"
        Me.txtArcRound.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtArcRound.Size = New System.Drawing.Size(113, 20)
        Me.txtArcRound.TabIndex = 56
        Me.txtArcRound.Text = ".00005"
        Me.txtArcRound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkSmallArc
        '
        Me.chkSmallArc.BackColor = System.Drawing.SystemColors.Control
        Me.chkSmallArc.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSmallArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSmallArc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSmallArc.Location = New System.Drawing.Point(12, 19)
        Me.chkSmallArc.Name = "chkSmallArc"
        Me.chkSmallArc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSmallArc.Size = New System.Drawing.Size(157, 16)
        Me.chkSmallArc.TabIndex = 55
        Me.chkSmallArc.Text = "Small Arc Checking"
        Me.chkSmallArc.UseVisualStyleBackColor = False
        '
        '_lblArcRound_1
        '
        Me._lblArcRound_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblArcRound_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblArcRound_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblArcRound_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblArcRound.SetIndex(Me._lblArcRound_1, CType(1, Short))
        Me._lblArcRound_1.Location = New System.Drawing.Point(60, 41)
        Me._lblArcRound_1.Name = "_lblArcRound_1"
        Me._lblArcRound_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblArcRound_1.Size = New System.Drawing.Size(109, 16)
        Me._lblArcRound_1.TabIndex = 242
        Me._lblArcRound_1.Text = "Arc Rounding Point"
        '
        'fraMiscSeq
        '
        Me.fraMiscSeq.BackColor = System.Drawing.SystemColors.Control
        Me.fraMiscSeq.Controls.Add(Me._txtSeq_1)
        Me.fraMiscSeq.Controls.Add(Me.fraMiscSeqOut)
        Me.fraMiscSeq.Controls.Add(Me._txtSeq_3)
        Me.fraMiscSeq.Controls.Add(Me._txtSeq_2)
        Me.fraMiscSeq.Controls.Add(Me.lblMaxSeq)
        Me.fraMiscSeq.Controls.Add(Me.lblSeqInc)
        Me.fraMiscSeq.Controls.Add(Me._lblStartSeq_0)
        Me.fraMiscSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMiscSeq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMiscSeq.Location = New System.Drawing.Point(12, 26)
        Me.fraMiscSeq.Name = "fraMiscSeq"
        Me.fraMiscSeq.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMiscSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMiscSeq.Size = New System.Drawing.Size(313, 209)
        Me.fraMiscSeq.TabIndex = 234
        Me.fraMiscSeq.TabStop = False
        Me.fraMiscSeq.Text = "Sequence"
        '
        '_txtSeq_1
        '
        Me._txtSeq_1.AcceptsReturn = True
        Me._txtSeq_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtSeq_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSeq_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSeq.SetIndex(Me._txtSeq_1, CType(1, Short))
        Me._txtSeq_1.Location = New System.Drawing.Point(188, 134)
        Me._txtSeq_1.MaxLength = 0
        Me._txtSeq_1.Name = "_txtSeq_1"
        Me._txtSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSeq_1.Size = New System.Drawing.Size(113, 20)
        Me._txtSeq_1.TabIndex = 48
        Me._txtSeq_1.Text = "1"
        Me._txtSeq_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fraMiscSeqOut
        '
        Me.fraMiscSeqOut.BackColor = System.Drawing.SystemColors.Control
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_6)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_5)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_4)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_3)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_2)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_1)
        Me.fraMiscSeqOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMiscSeqOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMiscSeqOut.Location = New System.Drawing.Point(12, 15)
        Me.fraMiscSeqOut.Name = "fraMiscSeqOut"
        Me.fraMiscSeqOut.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMiscSeqOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMiscSeqOut.Size = New System.Drawing.Size(289, 109)
        Me.fraMiscSeqOut.TabIndex = 235
        Me.fraMiscSeqOut.TabStop = False
        Me.fraMiscSeqOut.Text = "Sequence Output"
        '
        '_optSeq_6
        '
        Me._optSeq_6.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_6, CType(6, Short))
        Me._optSeq_6.Location = New System.Drawing.Point(16, 89)
        Me._optSeq_6.Name = "_optSeq_6"
        Me._optSeq_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_6.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_6.TabIndex = 47
        Me._optSeq_6.TabStop = True
        Me._optSeq_6.Text = "Tool Sequence by Operation"
        Me._optSeq_6.UseVisualStyleBackColor = False
        '
        '_optSeq_5
        '
        Me._optSeq_5.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_5, CType(5, Short))
        Me._optSeq_5.Location = New System.Drawing.Point(16, 74)
        Me._optSeq_5.Name = "_optSeq_5"
        Me._optSeq_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_5.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_5.TabIndex = 46
        Me._optSeq_5.TabStop = True
        Me._optSeq_5.Text = "Tool Sequence by Tool"
        Me._optSeq_5.UseVisualStyleBackColor = False
        '
        '_optSeq_4
        '
        Me._optSeq_4.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_4, CType(4, Short))
        Me._optSeq_4.Location = New System.Drawing.Point(16, 59)
        Me._optSeq_4.Name = "_optSeq_4"
        Me._optSeq_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_4.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_4.TabIndex = 45
        Me._optSeq_4.TabStop = True
        Me._optSeq_4.Text = "No Seq. Numbers"
        Me._optSeq_4.UseVisualStyleBackColor = False
        '
        '_optSeq_3
        '
        Me._optSeq_3.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_3, CType(3, Short))
        Me._optSeq_3.Location = New System.Drawing.Point(16, 45)
        Me._optSeq_3.Name = "_optSeq_3"
        Me._optSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_3.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_3.TabIndex = 44
        Me._optSeq_3.TabStop = True
        Me._optSeq_3.Text = "Three Place Seq. Numbers - N001, N002 etc."
        Me._optSeq_3.UseVisualStyleBackColor = False
        '
        '_optSeq_2
        '
        Me._optSeq_2.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_2, CType(2, Short))
        Me._optSeq_2.Location = New System.Drawing.Point(16, 30)
        Me._optSeq_2.Name = "_optSeq_2"
        Me._optSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_2.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_2.TabIndex = 43
        Me._optSeq_2.TabStop = True
        Me._optSeq_2.Text = "Four Place Seq. Numbers - N0001, N0002 etc."
        Me._optSeq_2.UseVisualStyleBackColor = False
        '
        '_optSeq_1
        '
        Me._optSeq_1.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_1, CType(1, Short))
        Me._optSeq_1.Location = New System.Drawing.Point(16, 15)
        Me._optSeq_1.Name = "_optSeq_1"
        Me._optSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_1.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_1.TabIndex = 42
        Me._optSeq_1.TabStop = True
        Me._optSeq_1.Text = "Floating Seq. Numbers - N1, N2, etc."
        Me._optSeq_1.UseVisualStyleBackColor = False
        '
        '_txtSeq_3
        '
        Me._txtSeq_3.AcceptsReturn = True
        Me._txtSeq_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtSeq_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSeq_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSeq.SetIndex(Me._txtSeq_3, CType(3, Short))
        Me._txtSeq_3.Location = New System.Drawing.Point(188, 178)
        Me._txtSeq_3.MaxLength = 0
        Me._txtSeq_3.Name = "_txtSeq_3"
        Me._txtSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSeq_3.Size = New System.Drawing.Size(113, 20)
        Me._txtSeq_3.TabIndex = 50
        Me._txtSeq_3.Text = "9999"
        Me._txtSeq_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_txtSeq_2
        '
        Me._txtSeq_2.AcceptsReturn = True
        Me._txtSeq_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtSeq_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSeq_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSeq.SetIndex(Me._txtSeq_2, CType(2, Short))
        Me._txtSeq_2.Location = New System.Drawing.Point(188, 156)
        Me._txtSeq_2.MaxLength = 0
        Me._txtSeq_2.Name = "_txtSeq_2"
        Me._txtSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSeq_2.Size = New System.Drawing.Size(113, 20)
        Me._txtSeq_2.TabIndex = 49
        Me._txtSeq_2.Text = "1"
        Me._txtSeq_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMaxSeq
        '
        Me.lblMaxSeq.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaxSeq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaxSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxSeq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxSeq.Location = New System.Drawing.Point(48, 178)
        Me.lblMaxSeq.Name = "lblMaxSeq"
        Me.lblMaxSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxSeq.Size = New System.Drawing.Size(137, 16)
        Me.lblMaxSeq.TabIndex = 239
        Me.lblMaxSeq.Text = "Maximum Seq. Number"
        '
        'lblSeqInc
        '
        Me.lblSeqInc.BackColor = System.Drawing.SystemColors.Control
        Me.lblSeqInc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSeqInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeqInc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSeqInc.Location = New System.Drawing.Point(48, 156)
        Me.lblSeqInc.Name = "lblSeqInc"
        Me.lblSeqInc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSeqInc.Size = New System.Drawing.Size(133, 16)
        Me.lblSeqInc.TabIndex = 238
        Me.lblSeqInc.Text = "Seq. Increment"
        '
        '_lblStartSeq_0
        '
        Me._lblStartSeq_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblStartSeq_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblStartSeq_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblStartSeq_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStartSeq.SetIndex(Me._lblStartSeq_0, CType(0, Short))
        Me._lblStartSeq_0.Location = New System.Drawing.Point(48, 134)
        Me._lblStartSeq_0.Name = "_lblStartSeq_0"
        Me._lblStartSeq_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblStartSeq_0.Size = New System.Drawing.Size(137, 16)
        Me._lblStartSeq_0.TabIndex = 237
        Me._lblStartSeq_0.Text = "Starting Seq. Number"
        '
        'fraPostMisc
        '
        Me.fraPostMisc.BackColor = System.Drawing.SystemColors.Control
        Me.fraPostMisc.Controls.Add(Me.chkProbe)
        Me.fraPostMisc.Controls.Add(Me.cboMillTools)
        Me.fraPostMisc.Controls.Add(Me._chkMMisc_1)
        Me.fraPostMisc.Controls.Add(Me.chkDebug)
        Me.fraPostMisc.Controls.Add(Me._chkMMisc_3)
        Me.fraPostMisc.Controls.Add(Me._chkMMisc_2)
        Me.fraPostMisc.Controls.Add(Me._txtMMisc_1)
        Me.fraPostMisc.Controls.Add(Me._txtMMisc_2)
        Me.fraPostMisc.Controls.Add(Me.lblMillTools)
        Me.fraPostMisc.Controls.Add(Me.lblToolPreload)
        Me.fraPostMisc.Controls.Add(Me.lblCompNumber)
        Me.fraPostMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPostMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPostMisc.Location = New System.Drawing.Point(12, 241)
        Me.fraPostMisc.Name = "fraPostMisc"
        Me.fraPostMisc.Padding = New System.Windows.Forms.Padding(0)
        Me.fraPostMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPostMisc.Size = New System.Drawing.Size(673, 129)
        Me.fraPostMisc.TabIndex = 231
        Me.fraPostMisc.TabStop = False
        Me.fraPostMisc.Text = "Misccellaneous"
        '
        'chkProbe
        '
        Me.chkProbe.AutoSize = True
        Me.chkProbe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProbe.Location = New System.Drawing.Point(32, 92)
        Me.chkProbe.Margin = New System.Windows.Forms.Padding(2)
        Me.chkProbe.Name = "chkProbe"
        Me.chkProbe.Size = New System.Drawing.Size(62, 17)
        Me.chkProbe.TabIndex = 505
        Me.chkProbe.Text = "Probing"
        Me.chkProbe.UseVisualStyleBackColor = True
        '
        'cboMillTools
        '
        Me.cboMillTools.BackColor = System.Drawing.SystemColors.Window
        Me.cboMillTools.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMillTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMillTools.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboMillTools.Location = New System.Drawing.Point(518, 67)
        Me.cboMillTools.Name = "cboMillTools"
        Me.cboMillTools.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboMillTools.Size = New System.Drawing.Size(45, 21)
        Me.cboMillTools.TabIndex = 63
        Me.cboMillTools.Text = "32"
        '
        '_chkMMisc_1
        '
        Me._chkMMisc_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkMMisc_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMMisc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMMisc.SetIndex(Me._chkMMisc_1, CType(1, Short))
        Me._chkMMisc_1.Location = New System.Drawing.Point(32, 19)
        Me._chkMMisc_1.Name = "_chkMMisc_1"
        Me._chkMMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMMisc_1.Size = New System.Drawing.Size(265, 16)
        Me._chkMMisc_1.TabIndex = 57
        Me._chkMMisc_1.Text = "Using Work Coordinate in Macro Call"
        Me._chkMMisc_1.UseVisualStyleBackColor = False
        '
        'chkDebug
        '
        Me.chkDebug.BackColor = System.Drawing.SystemColors.Control
        Me.chkDebug.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDebug.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDebug.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDebug.Location = New System.Drawing.Point(32, 72)
        Me.chkDebug.Name = "chkDebug"
        Me.chkDebug.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDebug.Size = New System.Drawing.Size(265, 20)
        Me.chkDebug.TabIndex = 60
        Me.chkDebug.Text = "Output Debug"
        Me.chkDebug.UseVisualStyleBackColor = False
        '
        '_chkMMisc_3
        '
        Me._chkMMisc_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkMMisc_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMMisc_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMMisc_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMMisc.SetIndex(Me._chkMMisc_3, CType(3, Short))
        Me._chkMMisc_3.Location = New System.Drawing.Point(32, 56)
        Me._chkMMisc_3.Name = "_chkMMisc_3"
        Me._chkMMisc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMMisc_3.Size = New System.Drawing.Size(265, 16)
        Me._chkMMisc_3.TabIndex = 59
        Me._chkMMisc_3.Text = "Preload  Tool  at End of Tape"
        Me._chkMMisc_3.UseVisualStyleBackColor = False
        '
        '_chkMMisc_2
        '
        Me._chkMMisc_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkMMisc_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMMisc_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMMisc.SetIndex(Me._chkMMisc_2, CType(2, Short))
        Me._chkMMisc_2.Location = New System.Drawing.Point(32, 37)
        Me._chkMMisc_2.Name = "_chkMMisc_2"
        Me._chkMMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMMisc_2.Size = New System.Drawing.Size(265, 16)
        Me._chkMMisc_2.TabIndex = 58
        Me._chkMMisc_2.Text = "Hold Z Down Between operations with same tool"
        Me._chkMMisc_2.UseVisualStyleBackColor = False
        '
        '_txtMMisc_1
        '
        Me._txtMMisc_1.AcceptsReturn = True
        Me._txtMMisc_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMMisc_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMMisc_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMMisc.SetIndex(Me._txtMMisc_1, CType(1, Short))
        Me._txtMMisc_1.Location = New System.Drawing.Point(518, 15)
        Me._txtMMisc_1.MaxLength = 0
        Me._txtMMisc_1.Name = "_txtMMisc_1"
        Me._txtMMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMMisc_1.Size = New System.Drawing.Size(113, 20)
        Me._txtMMisc_1.TabIndex = 61
        Me._txtMMisc_1.Text = "0"
        Me._txtMMisc_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_txtMMisc_2
        '
        Me._txtMMisc_2.AcceptsReturn = True
        Me._txtMMisc_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtMMisc_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMMisc_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMMisc.SetIndex(Me._txtMMisc_2, CType(2, Short))
        Me._txtMMisc_2.Location = New System.Drawing.Point(518, 41)
        Me._txtMMisc_2.MaxLength = 0
        Me._txtMMisc_2.Name = "_txtMMisc_2"
        Me._txtMMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMMisc_2.Size = New System.Drawing.Size(113, 20)
        Me._txtMMisc_2.TabIndex = 62
        Me._txtMMisc_2.Text = "0"
        Me._txtMMisc_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMillTools
        '
        Me.lblMillTools.BackColor = System.Drawing.SystemColors.Control
        Me.lblMillTools.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMillTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMillTools.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMillTools.Location = New System.Drawing.Point(394, 71)
        Me.lblMillTools.Name = "lblMillTools"
        Me.lblMillTools.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMillTools.Size = New System.Drawing.Size(121, 12)
        Me.lblMillTools.TabIndex = 493
        Me.lblMillTools.Text = "Number of Tools"
        '
        'lblToolPreload
        '
        Me.lblToolPreload.BackColor = System.Drawing.SystemColors.Control
        Me.lblToolPreload.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToolPreload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToolPreload.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblToolPreload.Location = New System.Drawing.Point(327, 19)
        Me.lblToolPreload.Name = "lblToolPreload"
        Me.lblToolPreload.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToolPreload.Size = New System.Drawing.Size(190, 16)
        Me.lblToolPreload.TabIndex = 233
        Me.lblToolPreload.Text = "What Tool to Preload at End of Tape"
        '
        'lblCompNumber
        '
        Me.lblCompNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblCompNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCompNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCompNumber.Location = New System.Drawing.Point(333, 41)
        Me.lblCompNumber.Name = "lblCompNumber"
        Me.lblCompNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCompNumber.Size = New System.Drawing.Size(177, 16)
        Me.lblCompNumber.TabIndex = 232
        Me.lblCompNumber.Text = "Define Compensation Number"
        '
        'txtMiscCode
        '
        Me.txtMiscCode.AcceptsReturn = True
        Me.txtMiscCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtMiscCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMiscCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMiscCode.Location = New System.Drawing.Point(12, 422)
        Me.txtMiscCode.MaxLength = 0
        Me.txtMiscCode.Multiline = True
        Me.txtMiscCode.Name = "txtMiscCode"
        Me.txtMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMiscCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMiscCode.Size = New System.Drawing.Size(313, 94)
        Me.txtMiscCode.TabIndex = 229
        Me.txtMiscCode.TabStop = False
        Me.txtMiscCode.WordWrap = False
        '
        'lblLibrary
        '
        Me.lblLibrary.BackColor = System.Drawing.SystemColors.Control
        Me.lblLibrary.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLibrary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLibrary.Location = New System.Drawing.Point(364, 485)
        Me.lblLibrary.Name = "lblLibrary"
        Me.lblLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLibrary.Size = New System.Drawing.Size(85, 16)
        Me.lblLibrary.TabIndex = 495
        Me.lblLibrary.Text = "Library File "
        '
        'lblMiscCode
        '
        Me.lblMiscCode.BackColor = System.Drawing.SystemColors.Control
    End Sub
#End Region 
End Class
