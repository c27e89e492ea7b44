Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me._lblMachineCode_8.Size = New System.Drawing.Size(165, 16)
        Me._lblMachineCode_8.TabIndex = 422
        Me._lblMachineCode_8.Text = "Setup Code:"
        Me._SSTab1_TabPage8.Controls.Add(Me._lblMachineCode_9)
        Me._SSTab1_TabPage8.Controls.Add(Me.fraProStop)
        Me._SSTab1_TabPage8.Controls.Add(Me.txtAttachCode)
        Me._SSTab1_TabPage8.Controls.Add(Me.fraOptStop)
        Me._SSTab1_TabPage8.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage8.Name = "_SSTab1_TabPage8"
        Me._SSTab1_TabPage8.Size = New System.Drawing.Size(789, 744)
        Me._SSTab1_TabPage8.TabIndex = 8
        Me._SSTab1_TabPage8.Text = "Attributes"
        Me._lblMachineCode_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblMachineCode_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMachineCode_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMachineCode_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMachineCode.SetIndex(Me._lblMachineCode_9, CType(9, Short))
        Me._lblMachineCode_9.Location = New System.Drawing.Point(12, 208)
        Me._lblMachineCode_9.Name = "_lblMachineCode_9"
        Me._lblMachineCode_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMachineCode_9.Size = New System.Drawing.Size(173, 16)
        Me._lblMachineCode_9.TabIndex = 414
        Me._lblMachineCode_9.Text = "Attribute Code:"
        Me.fraProStop.BackColor = System.Drawing.SystemColors.Control
        Me.fraProStop.Controls.Add(Me._chkOperCW_1)
        Me.fraProStop.Controls.Add(Me.chkProStop)
        Me.fraProStop.Controls.Add(Me.lblProgramStop)
        Me.fraProStop.Controls.Add(Me.lblProStop)
        Me.fraProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraProStop.Location = New System.Drawing.Point(12, 26)
        Me.fraProStop.Name = "fraProStop"
        Me.fraProStop.Padding = New System.Windows.Forms.Padding(0)
        Me.fraProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraProStop.Size = New System.Drawing.Size(505, 79)
        Me.fraProStop.TabIndex = 405
        Me.fraProStop.TabStop = False
        Me.fraProStop.Text = "Program Stop"
        Me._chkOperCW_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkOperCW_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkOperCW_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkOperCW_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOperCW.SetIndex(Me._chkOperCW_1, CType(1, Short))
        Me._chkOperCW_1.Location = New System.Drawing.Point(24, 45)
        Me._chkOperCW_1.Name = "_chkOperCW_1"
        Me._chkOperCW_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkOperCW_1.Size = New System.Drawing.Size(205, 16)
        Me._chkOperCW_1.TabIndex = 533
        Me._chkOperCW_1.Text = "Make Available in CAMWorks"
        Me._chkOperCW_1.UseVisualStyleBackColor = False
        Me.chkProStop.BackColor = System.Drawing.SystemColors.Control
        Me.chkProStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProStop.Location = New System.Drawing.Point(24, 22)
        Me.chkProStop.Name = "chkProStop"
        Me.chkProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkProStop.Size = New System.Drawing.Size(217, 16)
        Me.chkProStop.TabIndex = 229
        Me.chkProStop.Text = "Make Available in CAM"
        Me.chkProStop.UseVisualStyleBackColor = False
        Me.lblProgramStop.BackColor = System.Drawing.SystemColors.Control
        Me.lblProgramStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProgramStop.Location = New System.Drawing.Point(272, 45)
        Me.lblProgramStop.Name = "lblProgramStop"
        Me.lblProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProgramStop.Size = New System.Drawing.Size(105, 16)
        Me.lblProgramStop.TabIndex = 407
        Me.lblProgramStop.Text = "Program Stop Code"
        Me.lblProStop.BackColor = System.Drawing.SystemColors.Window
        Me.lblProStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProStop.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblProStop.Location = New System.Drawing.Point(380, 45)
        Me.lblProStop.Name = "lblProStop"
        Me.lblProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProStop.Size = New System.Drawing.Size(109, 16)
        Me.lblProStop.TabIndex = 406
        Me.txtAttachCode.AcceptsReturn = True
        Me.txtAttachCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtAttachCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttachCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAttachCode.Location = New System.Drawing.Point(12, 223)
        Me.txtAttachCode.MaxLength = 0
        Me.txtAttachCode.Multiline = True
        Me.txtAttachCode.Name = "txtAttachCode"
        Me.txtAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAttachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtAttachCode.Size = New System.Drawing.Size(505, 231)
        Me.txtAttachCode.TabIndex = 408
        Me.txtAttachCode.TabStop = False
        Me.txtAttachCode.WordWrap = False
        Me.fraOptStop.BackColor = System.Drawing.SystemColors.Control
        Me.fraOptStop.Controls.Add(Me._chkOperCW_2)
        Me.fraOptStop.Controls.Add(Me.txtMachineCode)
        Me.fraOptStop.Controls.Add(Me.cmdMachineCancel)
        Me.fraOptStop.Controls.Add(Me.chkOptStop)
        Me.fraOptStop.Controls.Add(Me.lblOptionalStop)
        Me.fraOptStop.Controls.Add(Me.lblOptStop)
        Me.fraOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOptStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOptStop.Location = New System.Drawing.Point(12, 115)
        Me.fraOptStop.Name = "fraOptStop"
        Me.fraOptStop.Padding = New System.Windows.Forms.Padding(0)
        Me.fraOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOptStop.Size = New System.Drawing.Size(505, 79)
        Me.fraOptStop.TabIndex = 409
        Me.fraOptStop.TabStop = False
        Me.fraOptStop.Text = "Optional Stop"
        Me._chkOperCW_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkOperCW_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkOperCW_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkOperCW_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOperCW.SetIndex(Me._chkOperCW_2, CType(2, Short))
        Me._chkOperCW_2.Location = New System.Drawing.Point(24, 45)
        Me._chkOperCW_2.Name = "_chkOperCW_2"
        Me._chkOperCW_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkOperCW_2.Size = New System.Drawing.Size(221, 16)
        Me._chkOperCW_2.TabIndex = 534
        Me._chkOperCW_2.Text = "Make Available in CAMWorks"
        Me._chkOperCW_2.UseVisualStyleBackColor = False
        Me.txtMachineCode.AcceptsReturn = True
        Me.txtMachineCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtMachineCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMachineCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachineCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMachineCode.Location = New System.Drawing.Point(-4976, 334)
        Me.txtMachineCode.MaxLength = 0
        Me.txtMachineCode.Multiline = True
        Me.txtMachineCode.Name = "txtMachineCode"
        Me.txtMachineCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMachineCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMachineCode.Size = New System.Drawing.Size(377, 231)
        Me.txtMachineCode.TabIndex = 411
        Me.txtMachineCode.TabStop = False
        Me.cmdMachineCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMachineCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMachineCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMachineCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMachineCancel.Location = New System.Drawing.Point(-4384, 149)
        Me.cmdMachineCancel.Name = "cmdMachineCancel"
        Me.cmdMachineCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMachineCancel.Size = New System.Drawing.Size(89, 23)
        Me.cmdMachineCancel.TabIndex = 410
        Me.cmdMachineCancel.TabStop = False
        Me.cmdMachineCancel.Text = "Cancel"
        Me.cmdMachineCancel.UseVisualStyleBackColor = False
        Me.chkOptStop.BackColor = System.Drawing.SystemColors.Control
        Me.chkOptStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOptStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOptStop.Location = New System.Drawing.Point(24, 22)
        Me.chkOptStop.Name = "chkOptStop"
        Me.chkOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkOptStop.Size = New System.Drawing.Size(217, 16)
        Me.chkOptStop.TabIndex = 230
        Me.chkOptStop.Text = "Make Available in CAM"
        Me.chkOptStop.UseVisualStyleBackColor = False
        Me.lblOptionalStop.BackColor = System.Drawing.SystemColors.Control
        Me.lblOptionalStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptionalStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOptionalStop.Location = New System.Drawing.Point(272, 45)
        Me.lblOptionalStop.Name = "lblOptionalStop"
        Me.lblOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOptionalStop.Size = New System.Drawing.Size(105, 16)
        Me.lblOptionalStop.TabIndex = 413
        Me.lblOptionalStop.Text = "Optional Stop Code"
        Me.lblOptStop.BackColor = System.Drawing.SystemColors.Window
        Me.lblOptStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOptStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptStop.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOptStop.Location = New System.Drawing.Point(380, 45)
        Me.lblOptStop.Name = "lblOptStop"
        Me.lblOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOptStop.Size = New System.Drawing.Size(109, 16)
        Me.lblOptStop.TabIndex = 412
        Me._SSTab1_TabPage9.Controls.Add(Me.lblSection)
        Me._SSTab1_TabPage9.Controls.Add(Me.lblSectionList)
        Me._SSTab1_TabPage9.Controls.Add(Me.lblConversational)
        Me._SSTab1_TabPage9.Controls.Add(Me.lblISO)
        Me._SSTab1_TabPage9.Controls.Add(Me.lstSectionList)
        Me._SSTab1_TabPage9.Controls.Add(Me.fraMainSections)
        Me._SSTab1_TabPage9.Controls.Add(Me.txtWindow)
        Me._SSTab1_TabPage9.Controls.Add(Me.cmdCodeClear)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_1)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_2)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_5)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_9)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_10)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_12)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_13)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_14)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_15)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_19)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_20)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_21)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_25)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_26)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_27)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_11)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_37)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_47)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_49)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_50)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_22)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_23)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_24)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_28)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_29)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_30)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_31)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_32)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_33)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_34)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_35)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_36)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_38)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_39)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_40)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_41)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_42)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_43)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_44)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_45)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_46)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_51)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_53)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_52)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_48)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_17)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_18)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_54)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_8)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_6)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_7)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_112)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_111)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_110)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_109)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_108)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_107)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_73)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_93)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_84)
        Me._SSTab1_TabPage9.Controls.Add(Me.frmModal)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_55)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_56)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_57)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_58)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_59)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_60)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_61)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_62)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_63)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_64)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_67)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_68)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_69)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_70)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_71)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_72)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_65)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_66)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_74)
        Me._SSTab1_TabPage9.Controls.Add(Me.txtCode)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_75)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_76)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_77)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_78)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_79)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_80)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_81)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_82)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_83)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_85)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_86)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_87)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_88)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_89)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_90)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_91)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_96)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_99)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_97)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_98)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_94)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_95)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_106)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_103)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_105)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_104)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_101)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_102)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_92)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_113)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_114)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_3)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_16)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_4)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_115)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_116)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_117)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_119)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_118)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_120)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_121)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_100)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_122)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_123)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_124)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_125)
        Me._SSTab1_TabPage9.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage9.Name = "_SSTab1_TabPage9"
        Me._SSTab1_TabPage9.Size = New System.Drawing.Size(789, 744)
        Me._SSTab1_TabPage9.TabIndex = 9
        Me._SSTab1_TabPage9.Text = "Sections"
        Me.lblSection.BackColor = System.Drawing.SystemColors.Control
        Me.lblSection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSection.Location = New System.Drawing.Point(168, 33)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSection.Size = New System.Drawing.Size(497, 12)
        Me.lblSection.TabIndex = 465
        Me.lblSectionList.BackColor = System.Drawing.SystemColors.Control
        Me.lblSectionList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSectionList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSectionList.Location = New System.Drawing.Point(8, 222)
        Me.lblSectionList.Name = "lblSectionList"
        Me.lblSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSectionList.Size = New System.Drawing.Size(149, 12)
        Me.lblSectionList.TabIndex = 507
        Me.lblSectionList.Text = "Section List"
        Me.lblConversational.BackColor = System.Drawing.SystemColors.Control
        Me.lblConversational.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConversational.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConversational.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConversational.Location = New System.Drawing.Point(168, 149)
        Me.lblConversational.Name = "lblConversational"
        Me.lblConversational.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConversational.Size = New System.Drawing.Size(209, 12)
        Me.lblConversational.TabIndex = 520
        Me.lblConversational.Text = "Conversational Commands"
        Me.lblISO.BackColor = System.Drawing.SystemColors.Control
        Me.lblISO.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblISO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblISO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblISO.Location = New System.Drawing.Point(168, 308)
        Me.lblISO.Name = "lblISO"
        Me.lblISO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblISO.Size = New System.Drawing.Size(229, 12)
        Me.lblISO.TabIndex = 524
        Me.lblISO.Text = "ISO Commands"
        Me.lstSectionList.BackColor = System.Drawing.SystemColors.Window
        Me.lstSectionList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSectionList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSectionList.Location = New System.Drawing.Point(8, 237)
        Me.lstSectionList.Name = "lstSectionList"
        Me.lstSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstSectionList.Size = New System.Drawing.Size(149, 277)
        Me.lstSectionList.TabIndex = 285
        Me.lstSectionList.TabStop = False
        Me.fraMainSections.BackColor = System.Drawing.SystemColors.Control
        Me.fraMainSections.Controls.Add(Me.optProbing)
        Me.fraMainSections.Controls.Add(Me._optSection_6)
        Me.fraMainSections.Controls.Add(Me._optSection_1)
        Me.fraMainSections.Controls.Add(Me._optSection_2)
        Me.fraMainSections.Controls.Add(Me._optSection_3)
        Me.fraMainSections.Controls.Add(Me._optSection_4)
        Me.fraMainSections.Controls.Add(Me._optSection_5)
        Me.fraMainSections.Controls.Add(Me._optSection_7)
        Me.fraMainSections.Controls.Add(Me._optSection_8)
        Me.fraMainSections.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMainSections.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMainSections.Location = New System.Drawing.Point(8, 26)
        Me.fraMainSections.Name = "fraMainSections"
        Me.fraMainSections.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMainSections.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMainSections.Size = New System.Drawing.Size(149, 161)
        Me.fraMainSections.TabIndex = 286
        Me.fraMainSections.TabStop = False
        Me.fraMainSections.Text = "Sections"
        Me.optProbing.AutoSize = True
        Me.optProbing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optProbing.Location = New System.Drawing.Point(8, 133)
        Me.optProbing.Margin = New System.Windows.Forms.Padding(2)
        Me.optProbing.Name = "optProbing"
        Me.optProbing.Size = New System.Drawing.Size(61, 17)
        Me.optProbing.TabIndex = 239
        Me.optProbing.TabStop = True
        Me.optProbing.Text = "Probing"
        Me.optProbing.UseVisualStyleBackColor = True
        Me._optSection_6.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_6, CType(6, Short))
        Me._optSection_6.Location = New System.Drawing.Point(8, 89)
        Me._optSection_6.Name = "_optSection_6"
        Me._optSection_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_6.Size = New System.Drawing.Size(133, 16)
        Me._optSection_6.TabIndex = 236
        Me._optSection_6.TabStop = True
        Me._optSection_6.Text = "Drill Patterns"
        Me._optSection_6.UseVisualStyleBackColor = False
        Me._optSection_1.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_1, CType(1, Short))
        Me._optSection_1.Location = New System.Drawing.Point(8, 15)
        Me._optSection_1.Name = "_optSection_1"
        Me._optSection_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_1.Size = New System.Drawing.Size(133, 16)
        Me._optSection_1.TabIndex = 231
        Me._optSection_1.TabStop = True
        Me._optSection_1.Text = "Tool"
        Me._optSection_1.UseVisualStyleBackColor = False
        Me._optSection_2.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_2, CType(2, Short))
        Me._optSection_2.Location = New System.Drawing.Point(8, 30)
        Me._optSection_2.Name = "_optSection_2"
        Me._optSection_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_2.Size = New System.Drawing.Size(129, 16)
        Me._optSection_2.TabIndex = 232
        Me._optSection_2.TabStop = True
        Me._optSection_2.Text = "Miscellaneuous"
        Me._optSection_2.UseVisualStyleBackColor = False
        Me._optSection_3.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_3, CType(3, Short))
        Me._optSection_3.Location = New System.Drawing.Point(8, 45)
        Me._optSection_3.Name = "_optSection_3"
        Me._optSection_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_3.Size = New System.Drawing.Size(133, 16)
        Me._optSection_3.TabIndex = 233
        Me._optSection_3.TabStop = True
        Me._optSection_3.Text = "Rapid Moves"
        Me._optSection_3.UseVisualStyleBackColor = False
        Me._optSection_4.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_4, CType(4, Short))
        Me._optSection_4.Location = New System.Drawing.Point(8, 59)
        Me._optSection_4.Name = "_optSection_4"
        Me._optSection_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_4.Size = New System.Drawing.Size(133, 16)
        Me._optSection_4.TabIndex = 234
        Me._optSection_4.TabStop = True
        Me._optSection_4.Text = "Cut Moves"
        Me._optSection_4.UseVisualStyleBackColor = False
        Me._optSection_5.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_5, CType(5, Short))
        Me._optSection_5.Location = New System.Drawing.Point(8, 74)
        Me._optSection_5.Name = "_optSection_5"
        Me._optSection_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_5.Size = New System.Drawing.Size(129, 16)
        Me._optSection_5.TabIndex = 235
        Me._optSection_5.TabStop = True
        Me._optSection_5.Text = "Drilling"
        Me._optSection_5.UseVisualStyleBackColor = False
        Me._optSection_7.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_7, CType(7, Short))
        Me._optSection_7.Location = New System.Drawing.Point(8, 104)
        Me._optSection_7.Name = "_optSection_7"
        Me._optSection_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_7.Size = New System.Drawing.Size(133, 16)
        Me._optSection_7.TabIndex = 237
        Me._optSection_7.TabStop = True
        Me._optSection_7.Text = "Macros"
        Me._optSection_7.UseVisualStyleBackColor = False
        Me._optSection_8.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_8, CType(8, Short))
        Me._optSection_8.Location = New System.Drawing.Point(8, 119)
        Me._optSection_8.Name = "_optSection_8"
        Me._optSection_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_8.Size = New System.Drawing.Size(133, 16)
        Me._optSection_8.TabIndex = 238
        Me._optSection_8.TabStop = True
        Me._optSection_8.Text = "Rotate"
        Me._optSection_8.UseVisualStyleBackColor = False
        Me.txtWindow.AcceptsReturn = True
        Me.txtWindow.BackColor = System.Drawing.SystemColors.Window
        Me.txtWindow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWindow.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWindow.Location = New System.Drawing.Point(168, 48)
        Me.txtWindow.MaxLength = 0
        Me.txtWindow.Multiline = True
        Me.txtWindow.Name = "txtWindow"
        Me.txtWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWindow.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtWindow.Size = New System.Drawing.Size(609, 90)
        Me.txtWindow.TabIndex = 287
        Me.txtWindow.TabStop = False
        Me.txtWindow.WordWrap = False
        Me.cmdCodeClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCodeClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCodeClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCodeClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCodeClear.Location = New System.Drawing.Point(700, 21)
        Me.cmdCodeClear.Name = "cmdCodeClear"
        Me.cmdCodeClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCodeClear.Size = New System.Drawing.Size(70, 20)
        Me.cmdCodeClear.TabIndex = 288
        Me.cmdCodeClear.TabStop = False
        Me.cmdCodeClear.Text = "Clear"
        Me.cmdCodeClear.UseVisualStyleBackColor = False
        Me._cmdCode_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_1, CType(1, Short))
        Me._cmdCode_1.Location = New System.Drawing.Point(488, 149)
        Me._cmdCode_1.Name = "_cmdCode_1"
        Me._cmdCode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_1.Size = New System.Drawing.Size(33, 20)
        Me._cmdCode_1.TabIndex = 289
        Me._cmdCode_1.TabStop = False
        Me._cmdCode_1.Text = ":T:"
        Me._cmdCode_1.UseVisualStyleBackColor = False
        Me._cmdCode_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_2, CType(2, Short))
        Me._cmdCode_2.Location = New System.Drawing.Point(376, 327)
        Me._cmdCode_2.Name = "_cmdCode_2"
        Me._cmdCode_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_2.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_2.TabIndex = 291
        Me._cmdCode_2.TabStop = False
        Me._cmdCode_2.Text = "N"
        Me._cmdCode_2.UseVisualStyleBackColor = False
        Me._cmdCode_5.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_5.Enabled = False
        Me._cmdCode_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_5, CType(5, Short))
        Me._cmdCode_5.Location = New System.Drawing.Point(272, 327)
        Me._cmdCode_5.Name = "_cmdCode_5"
        Me._cmdCode_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_5.Size = New System.Drawing.Size(105, 20)
        Me._cmdCode_5.TabIndex = 294
        Me._cmdCode_5.TabStop = False
        Me._cmdCode_5.Text = "Program End"
        Me._cmdCode_5.UseVisualStyleBackColor = False
        Me._cmdCode_9.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_9, CType(9, Short))
        Me._cmdCode_9.Location = New System.Drawing.Point(168, 390)
        Me._cmdCode_9.Name = "_cmdCode_9"
        Me._cmdCode_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_9.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_9.TabIndex = 295
        Me._cmdCode_9.TabStop = False
        Me._cmdCode_9.Text = "G00"
        Me._cmdCode_9.UseVisualStyleBackColor = False
        Me._cmdCode_10.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_10, CType(10, Short))
        Me._cmdCode_10.Location = New System.Drawing.Point(220, 390)
        Me._cmdCode_10.Name = "_cmdCode_10"
        Me._cmdCode_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_10.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_10.TabIndex = 296
        Me._cmdCode_10.TabStop = False
        Me._cmdCode_10.Text = "G01"
        Me._cmdCode_10.UseVisualStyleBackColor = False
        Me._cmdCode_12.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_12, CType(12, Short))
        Me._cmdCode_12.Location = New System.Drawing.Point(376, 390)
        Me._cmdCode_12.Name = "_cmdCode_12"
        Me._cmdCode_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_12.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_12.TabIndex = 297
        Me._cmdCode_12.TabStop = False
        Me._cmdCode_12.Text = "G04"
        Me._cmdCode_12.UseVisualStyleBackColor = False
        Me._cmdCode_13.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_13, CType(13, Short))
        Me._cmdCode_13.Location = New System.Drawing.Point(168, 412)
        Me._cmdCode_13.Name = "_cmdCode_13"
        Me._cmdCode_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_13.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_13.TabIndex = 298
        Me._cmdCode_13.TabStop = False
        Me._cmdCode_13.Text = "G17"
        Me._cmdCode_13.UseVisualStyleBackColor = False
        Me._cmdCode_14.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_14, CType(14, Short))
        Me._cmdCode_14.Location = New System.Drawing.Point(220, 412)
        Me._cmdCode_14.Name = "_cmdCode_14"
        Me._cmdCode_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_14.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_14.TabIndex = 299
        Me._cmdCode_14.TabStop = False
        Me._cmdCode_14.Text = "G18"
        Me._cmdCode_14.UseVisualStyleBackColor = False
        Me._cmdCode_15.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_15, CType(15, Short))
        Me._cmdCode_15.Location = New System.Drawing.Point(272, 412)
        Me._cmdCode_15.Name = "_cmdCode_15"
        Me._cmdCode_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_15.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_15.TabIndex = 300
        Me._cmdCode_15.TabStop = False
        Me._cmdCode_15.Text = "G19"
        Me._cmdCode_15.UseVisualStyleBackColor = False
        Me._cmdCode_19.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_19, CType(19, Short))
        Me._cmdCode_19.Location = New System.Drawing.Point(168, 477)
        Me._cmdCode_19.Name = "_cmdCode_19"
        Me._cmdCode_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_19.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_19.TabIndex = 301
        Me._cmdCode_19.TabStop = False
        Me._cmdCode_19.Text = "G79"
        Me._cmdCode_19.UseVisualStyleBackColor = False
        Me._cmdCode_20.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_20, CType(20, Short))
        Me._cmdCode_20.Location = New System.Drawing.Point(324, 412)
        Me._cmdCode_20.Name = "_cmdCode_20"
        Me._cmdCode_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_20.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_20.TabIndex = 302
        Me._cmdCode_20.TabStop = False
        Me._cmdCode_20.Text = "G30"
        Me._cmdCode_20.UseVisualStyleBackColor = False
        Me._cmdCode_21.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_21, CType(21, Short))
        Me._cmdCode_21.Location = New System.Drawing.Point(168, 434)
        Me._cmdCode_21.Name = "_cmdCode_21"
        Me._cmdCode_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_21.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_21.TabIndex = 303
        Me._cmdCode_21.TabStop = False
        Me._cmdCode_21.Text = "G40"
        Me._cmdCode_21.UseVisualStyleBackColor = False
        Me._cmdCode_25.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_25, CType(25, Short))
        Me._cmdCode_25.Location = New System.Drawing.Point(376, 412)
        Me._cmdCode_25.Name = "_cmdCode_25"
        Me._cmdCode_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_25.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_25.TabIndex = 304
        Me._cmdCode_25.TabStop = False
        Me._cmdCode_25.Text = "G31"
        Me._cmdCode_25.UseVisualStyleBackColor = False
        Me._cmdCode_26.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_26, CType(26, Short))
        Me._cmdCode_26.Location = New System.Drawing.Point(220, 167)
        Me._cmdCode_26.Name = "_cmdCode_26"
        Me._cmdCode_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_26.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_26.TabIndex = 305
        Me._cmdCode_26.TabStop = False
        Me._cmdCode_26.Text = "NL"
        Me._cmdCode_26.UseVisualStyleBackColor = False
        Me._cmdCode_27.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_27, CType(27, Short))
        Me._cmdCode_27.Location = New System.Drawing.Point(168, 204)
        Me._cmdCode_27.Name = "_cmdCode_27"
        Me._cmdCode_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_27.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_27.TabIndex = 306
        Me._cmdCode_27.TabStop = False
        Me._cmdCode_27.Text = "MM"
        Me._cmdCode_27.UseVisualStyleBackColor = False
        Me._cmdCode_11.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_11, CType(11, Short))
        Me._cmdCode_11.Location = New System.Drawing.Point(272, 390)
        Me._cmdCode_11.Name = "_cmdCode_11"
        Me._cmdCode_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_11.Size = New System.Drawing.Size(105, 20)
        Me._cmdCode_11.TabIndex = 307
        Me._cmdCode_11.TabStop = False
        Me._cmdCode_11.Text = "G02 or G03"
        Me._cmdCode_11.UseVisualStyleBackColor = False
        Me._cmdCode_37.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_37, CType(37, Short))
        Me._cmdCode_37.Location = New System.Drawing.Point(220, 477)
        Me._cmdCode_37.Name = "_cmdCode_37"
        Me._cmdCode_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_37.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_37.TabIndex = 308
        Me._cmdCode_37.TabStop = False
        Me._cmdCode_37.Text = "G80"
        Me._cmdCode_37.UseVisualStyleBackColor = False
        Me._cmdCode_47.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_47, CType(47, Short))
        Me._cmdCode_47.Location = New System.Drawing.Point(376, 477)
        Me._cmdCode_47.Name = "_cmdCode_47"
        Me._cmdCode_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_47.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_47.TabIndex = 309
        Me._cmdCode_47.TabStop = False
        Me._cmdCode_47.Text = "G90"
        Me._cmdCode_47.UseVisualStyleBackColor = False
        Me._cmdCode_49.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_49, CType(49, Short))
        Me._cmdCode_49.Location = New System.Drawing.Point(168, 498)
        Me._cmdCode_49.Name = "_cmdCode_49"
        Me._cmdCode_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_49.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_49.TabIndex = 310
        Me._cmdCode_49.TabStop = False
        Me._cmdCode_49.Text = "G91"
        Me._cmdCode_49.UseVisualStyleBackColor = False
        Me._cmdCode_50.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_50, CType(50, Short))
        Me._cmdCode_50.Location = New System.Drawing.Point(168, 455)
        Me._cmdCode_50.Name = "_cmdCode_50"
        Me._cmdCode_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_50.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_50.TabIndex = 311
        Me._cmdCode_50.TabStop = False
        Me._cmdCode_50.Text = "G54"
        Me._cmdCode_50.UseVisualStyleBackColor = False
        Me._cmdCode_22.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_22, CType(22, Short))
        Me._cmdCode_22.Location = New System.Drawing.Point(220, 434)
        Me._cmdCode_22.Name = "_cmdCode_22"
        Me._cmdCode_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_22.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_22.TabIndex = 312
        Me._cmdCode_22.TabStop = False
        Me._cmdCode_22.Text = "G41"
        Me._cmdCode_22.UseVisualStyleBackColor = False
        Me._cmdCode_23.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_23, CType(23, Short))
        Me._cmdCode_23.Location = New System.Drawing.Point(272, 434)
        Me._cmdCode_23.Name = "_cmdCode_23"
        Me._cmdCode_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_23.Size = New System.Drawing.Size(53, 20)
        Me._cmdCode_23.TabIndex = 313
        Me._cmdCode_23.TabStop = False
        Me._cmdCode_23.Text = "G42"
        Me._cmdCode_23.UseVisualStyleBackColor = False
        Me._cmdCode_24.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCode_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCode_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_24, CType(24, Short))
        Me._cmdCode_24.Location = New System.Drawing.Point(324, 434)
    End Sub
#End Region
End Class
