Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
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
		Me.txtAttachCode.Size = New System.Drawing.Size(477, 231)
		Me.txtAttachCode.TabIndex = 401
		Me.txtAttachCode.TabStop = False
		Me.txtAttachCode.WordWrap = False
		Me.fraOptStop.BackColor = System.Drawing.SystemColors.Control
		Me.fraOptStop.Controls.Add(_chkOperCW_2)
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
		Me.fraOptStop.Size = New System.Drawing.Size(477, 79)
		Me.fraOptStop.TabIndex = 402
		Me.fraOptStop.TabStop = False
		Me.fraOptStop.Text = "Optional Stop"
		Me._chkOperCW_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkOperCW_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkOperCW_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkOperCW_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperCW.SetIndex(_chkOperCW_2, CType(2, Short))
		Me._chkOperCW_2.Location = New System.Drawing.Point(24, 45)
		Me._chkOperCW_2.Name = "_chkOperCW_2"
		Me._chkOperCW_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkOperCW_2.Size = New System.Drawing.Size(197, 16)
		Me._chkOperCW_2.TabIndex = 513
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
		Me.txtMachineCode.TabIndex = 404
		Me.txtMachineCode.TabStop = False
		Me.cmdMachineCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMachineCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMachineCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMachineCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMachineCancel.Location = New System.Drawing.Point(-4384, 149)
		Me.cmdMachineCancel.Name = "cmdMachineCancel"
		Me.cmdMachineCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMachineCancel.Size = New System.Drawing.Size(89, 23)
		Me.cmdMachineCancel.TabIndex = 403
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
		Me.chkOptStop.TabIndex = 238
		Me.chkOptStop.Text = "Make Available in CAM"
		Me.chkOptStop.UseVisualStyleBackColor = False
		Me.lblOptionalStop.BackColor = System.Drawing.SystemColors.Control
		Me.lblOptionalStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptionalStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptionalStop.Location = New System.Drawing.Point(244, 45)
		Me.lblOptionalStop.Name = "lblOptionalStop"
		Me.lblOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptionalStop.Size = New System.Drawing.Size(105, 16)
		Me.lblOptionalStop.TabIndex = 405
		Me.lblOptionalStop.Text = "Optional Stop Code"
		Me.lblOptStop.BackColor = System.Drawing.SystemColors.Window
		Me.lblOptStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblOptStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptStop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblOptStop.Location = New System.Drawing.Point(352, 45)
		Me.lblOptStop.Name = "lblOptStop"
		Me.lblOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptStop.Size = New System.Drawing.Size(109, 16)
		Me.lblOptStop.TabIndex = 239
		Me._SSTab1_TabPage9.Controls.Add(Me.lblSection)
		Me._SSTab1_TabPage9.Controls.Add(Me.lblSectionList)
		Me._SSTab1_TabPage9.Controls.Add(Me.lstSectionList)
		Me._SSTab1_TabPage9.Controls.Add(Me.fraMainSections)
		Me._SSTab1_TabPage9.Controls.Add(Me.txtWindow)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdCodeClear)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_1)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_2)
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
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_11)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_37)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_47)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_49)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_50)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_22)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_23)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_24)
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
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_87)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_88)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_89)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_90)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_91)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_99)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_97)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_98)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_106)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_103)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_105)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_104)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_100)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_101)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_102)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_92)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_113)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_114)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_3)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_16)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_4)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_27)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_28)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_29)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_121)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_120)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_118)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_119)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_117)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_116)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_115)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_96)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_30)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_31)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_32)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_122)
		Me._SSTab1_TabPage9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.lblSection.Size = New System.Drawing.Size(521, 12)
		Me.lblSection.TabIndex = 455
		Me.lblSectionList.BackColor = System.Drawing.SystemColors.Control
		Me.lblSectionList.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSectionList.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionList.Location = New System.Drawing.Point(8, 193)
		Me.lblSectionList.Name = "lblSectionList"
		Me.lblSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSectionList.Size = New System.Drawing.Size(149, 12)
		Me.lblSectionList.TabIndex = 500
		Me.lblSectionList.Text = "Section List"
		Me.lstSectionList.BackColor = System.Drawing.SystemColors.Window
		Me.lstSectionList.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstSectionList.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstSectionList.Location = New System.Drawing.Point(8, 260)
		Me.lstSectionList.Name = "lstSectionList"
		Me.lstSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstSectionList.Size = New System.Drawing.Size(149, 251)
		Me.lstSectionList.TabIndex = 297
		Me.lstSectionList.TabStop = False
		Me.fraMainSections.BackColor = System.Drawing.SystemColors.Control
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
		Me.fraMainSections.Size = New System.Drawing.Size(149, 146)
		Me.fraMainSections.TabIndex = 298
		Me.fraMainSections.TabStop = False
		Me.fraMainSections.Text = "Sections"
		Me._optSection_6.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_6, CType(6, Short))
		Me._optSection_6.Location = New System.Drawing.Point(8, 89)
		Me._optSection_6.Name = "_optSection_6"
		Me._optSection_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_6.Size = New System.Drawing.Size(137, 16)
		Me._optSection_6.TabIndex = 245
		Me._optSection_6.TabStop = True
		Me._optSection_6.Text = "Drill Patterns"
		Me._optSection_6.UseVisualStyleBackColor = False
		Me._optSection_1.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_1, CType(1, Short))
		Me._optSection_1.Location = New System.Drawing.Point(8, 15)
		Me._optSection_1.Name = "_optSection_1"
		Me._optSection_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_1.Size = New System.Drawing.Size(133, 16)
		Me._optSection_1.TabIndex = 240
		Me._optSection_1.TabStop = True
		Me._optSection_1.Text = "Tool"
		Me._optSection_1.UseVisualStyleBackColor = False
		Me._optSection_2.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_2, CType(2, Short))
		Me._optSection_2.Location = New System.Drawing.Point(8, 30)
		Me._optSection_2.Name = "_optSection_2"
		Me._optSection_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_2.Size = New System.Drawing.Size(133, 16)
		Me._optSection_2.TabIndex = 241
		Me._optSection_2.TabStop = True
		Me._optSection_2.Text = "Miscellaneuous"
		Me._optSection_2.UseVisualStyleBackColor = False
		Me._optSection_3.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_3, CType(3, Short))
		Me._optSection_3.Location = New System.Drawing.Point(8, 45)
		Me._optSection_3.Name = "_optSection_3"
		Me._optSection_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_3.Size = New System.Drawing.Size(133, 16)
		Me._optSection_3.TabIndex = 242
		Me._optSection_3.TabStop = True
		Me._optSection_3.Text = "Rapid Moves"
		Me._optSection_3.UseVisualStyleBackColor = False
		Me._optSection_4.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_4, CType(4, Short))
		Me._optSection_4.Location = New System.Drawing.Point(8, 59)
		Me._optSection_4.Name = "_optSection_4"
		Me._optSection_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_4.Size = New System.Drawing.Size(137, 16)
		Me._optSection_4.TabIndex = 243
		Me._optSection_4.TabStop = True
		Me._optSection_4.Text = "Cut Moves"
		Me._optSection_4.UseVisualStyleBackColor = False
		Me._optSection_5.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_5, CType(5, Short))
		Me._optSection_5.Location = New System.Drawing.Point(8, 74)
		Me._optSection_5.Name = "_optSection_5"
		Me._optSection_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_5.Size = New System.Drawing.Size(133, 16)
		Me._optSection_5.TabIndex = 244
		Me._optSection_5.TabStop = True
		Me._optSection_5.Text = "Drilling"
		Me._optSection_5.UseVisualStyleBackColor = False
		Me._optSection_7.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_7, CType(7, Short))
		Me._optSection_7.Location = New System.Drawing.Point(8, 104)
		Me._optSection_7.Name = "_optSection_7"
		Me._optSection_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_7.Size = New System.Drawing.Size(133, 16)
		Me._optSection_7.TabIndex = 246
		Me._optSection_7.TabStop = True
		Me._optSection_7.Text = "Macros"
		Me._optSection_7.UseVisualStyleBackColor = False
		Me._optSection_8.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_8, CType(8, Short))
		Me._optSection_8.Location = New System.Drawing.Point(8, 119)
		Me._optSection_8.Name = "_optSection_8"
		Me._optSection_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_8.Size = New System.Drawing.Size(133, 16)
		Me._optSection_8.TabIndex = 247
		Me._optSection_8.TabStop = True
		Me._optSection_8.Text = "Rotate"
		Me._optSection_8.UseVisualStyleBackColor = False
		Me.txtWindow.AcceptsReturn = True
		Me.txtWindow.BackColor = System.Drawing.SystemColors.Window
		Me.txtWindow.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWindow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtWindow.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWindow.Location = New System.Drawing.Point(168, 48)
		Me.txtWindow.MaxLength = 0
		Me.txtWindow.Multiline = True
		Me.txtWindow.Name = "txtWindow"
		Me.txtWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWindow.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtWindow.Size = New System.Drawing.Size(609, 90)
		Me.txtWindow.TabIndex = 299
		Me.txtWindow.TabStop = False
		Me.txtWindow.WordWrap = False
		Me.cmdCodeClear.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCodeClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCodeClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCodeClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCodeClear.Location = New System.Drawing.Point(700, 21)
		Me.cmdCodeClear.Name = "cmdCodeClear"
		Me.cmdCodeClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCodeClear.Size = New System.Drawing.Size(70, 22)
		Me.cmdCodeClear.TabIndex = 300
		Me.cmdCodeClear.TabStop = False
		Me.cmdCodeClear.Text = "Clear"
		Me.cmdCodeClear.UseVisualStyleBackColor = False
		Me._cmdCode_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_1, CType(1, Short))
		Me._cmdCode_1.Location = New System.Drawing.Point(168, 149)
		Me._cmdCode_1.Name = "_cmdCode_1"
		Me._cmdCode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_1.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_1.TabIndex = 301
		Me._cmdCode_1.TabStop = False
		Me._cmdCode_1.Text = ":T:"
		Me._cmdCode_1.UseVisualStyleBackColor = False
		Me._cmdCode_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_2, CType(2, Short))
		Me._cmdCode_2.Location = New System.Drawing.Point(220, 149)
		Me._cmdCode_2.Name = "_cmdCode_2"
		Me._cmdCode_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_2.Size = New System.Drawing.Size(41, 20)
		Me._cmdCode_2.TabIndex = 303
		Me._cmdCode_2.TabStop = False
		Me._cmdCode_2.Text = "N"
		Me._cmdCode_2.UseVisualStyleBackColor = False
		Me._cmdCode_9.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_9, CType(9, Short))
		Me._cmdCode_9.Location = New System.Drawing.Point(168, 315)
		Me._cmdCode_9.Name = "_cmdCode_9"
		Me._cmdCode_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_9.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_9.TabIndex = 306
		Me._cmdCode_9.TabStop = False
		Me._cmdCode_9.Text = "G00"
		Me._cmdCode_9.UseVisualStyleBackColor = False
		Me._cmdCode_10.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_10, CType(10, Short))
		Me._cmdCode_10.Location = New System.Drawing.Point(220, 315)
		Me._cmdCode_10.Name = "_cmdCode_10"
		Me._cmdCode_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_10.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_10.TabIndex = 307
		Me._cmdCode_10.TabStop = False
		Me._cmdCode_10.Text = "G01"
		Me._cmdCode_10.UseVisualStyleBackColor = False
		Me._cmdCode_12.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_12, CType(12, Short))
		Me._cmdCode_12.Location = New System.Drawing.Point(376, 315)
		Me._cmdCode_12.Name = "_cmdCode_12"
		Me._cmdCode_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_12.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_12.TabIndex = 308
		Me._cmdCode_12.TabStop = False
		Me._cmdCode_12.Text = "G04"
		Me._cmdCode_12.UseVisualStyleBackColor = False
		Me._cmdCode_13.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_13, CType(13, Short))
		Me._cmdCode_13.Location = New System.Drawing.Point(168, 337)
		Me._cmdCode_13.Name = "_cmdCode_13"
		Me._cmdCode_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_13.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_13.TabIndex = 309
		Me._cmdCode_13.TabStop = False
		Me._cmdCode_13.Text = "G17"
		Me._cmdCode_13.UseVisualStyleBackColor = False
		Me._cmdCode_14.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_14, CType(14, Short))
		Me._cmdCode_14.Location = New System.Drawing.Point(220, 337)
		Me._cmdCode_14.Name = "_cmdCode_14"
		Me._cmdCode_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_14.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_14.TabIndex = 310
		Me._cmdCode_14.TabStop = False
		Me._cmdCode_14.Text = "G18"
		Me._cmdCode_14.UseVisualStyleBackColor = False
		Me._cmdCode_15.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_15, CType(15, Short))
		Me._cmdCode_15.Location = New System.Drawing.Point(272, 337)
		Me._cmdCode_15.Name = "_cmdCode_15"
		Me._cmdCode_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_15.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_15.TabIndex = 311
		Me._cmdCode_15.TabStop = False
		Me._cmdCode_15.Text = "G19"
		Me._cmdCode_15.UseVisualStyleBackColor = False
		Me._cmdCode_19.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_19, CType(19, Short))
		Me._cmdCode_19.Location = New System.Drawing.Point(168, 493)
		Me._cmdCode_19.Name = "_cmdCode_19"
		Me._cmdCode_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_19.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_19.TabIndex = 312
		Me._cmdCode_19.TabStop = False
		Me._cmdCode_19.UseVisualStyleBackColor = False
		Me._cmdCode_19.Visible = False
		Me._cmdCode_20.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_20, CType(20, Short))
		Me._cmdCode_20.Location = New System.Drawing.Point(300, 209)
		Me._cmdCode_20.Name = "_cmdCode_20"
		Me._cmdCode_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_20.Size = New System.Drawing.Size(129, 20)
		Me._cmdCode_20.TabIndex = 313
		Me._cmdCode_20.TabStop = False
		Me._cmdCode_20.Text = "End Subroutine"
		Me._cmdCode_20.UseVisualStyleBackColor = False
		Me._cmdCode_21.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_21, CType(21, Short))
		Me._cmdCode_21.Location = New System.Drawing.Point(324, 337)
		Me._cmdCode_21.Name = "_cmdCode_21"
		Me._cmdCode_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_21.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_21.TabIndex = 314
		Me._cmdCode_21.TabStop = False
		Me._cmdCode_21.Text = "G40"
		Me._cmdCode_21.UseVisualStyleBackColor = False
		Me._cmdCode_25.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_25, CType(25, Short))
		Me._cmdCode_25.Location = New System.Drawing.Point(260, 149)
		Me._cmdCode_25.Name = "_cmdCode_25"
		Me._cmdCode_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_25.Size = New System.Drawing.Size(45, 20)
		Me._cmdCode_25.TabIndex = 315
		Me._cmdCode_25.TabStop = False
		Me._cmdCode_25.Text = "O"
		Me._cmdCode_25.UseVisualStyleBackColor = False
		Me._cmdCode_11.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_11, CType(11, Short))
		Me._cmdCode_11.Location = New System.Drawing.Point(272, 315)
		Me._cmdCode_11.Name = "_cmdCode_11"
		Me._cmdCode_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_11.Size = New System.Drawing.Size(105, 20)
		Me._cmdCode_11.TabIndex = 316
		Me._cmdCode_11.TabStop = False
		Me._cmdCode_11.Text = "G02 or G03"
		Me._cmdCode_11.UseVisualStyleBackColor = False
		Me._cmdCode_37.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_37, CType(37, Short))
		Me._cmdCode_37.Location = New System.Drawing.Point(272, 381)
		Me._cmdCode_37.Name = "_cmdCode_37"
		Me._cmdCode_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_37.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_37.TabIndex = 317
		Me._cmdCode_37.TabStop = False
		Me._cmdCode_37.Text = "G80"
		Me._cmdCode_37.UseVisualStyleBackColor = False
		Me._cmdCode_47.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_47, CType(47, Short))
		Me._cmdCode_47.Location = New System.Drawing.Point(220, 426)
		Me._cmdCode_47.Name = "_cmdCode_47"
		Me._cmdCode_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_47.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_47.TabIndex = 318
		Me._cmdCode_47.TabStop = False
		Me._cmdCode_47.Text = "G90"
		Me._cmdCode_47.UseVisualStyleBackColor = False
		Me._cmdCode_49.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_49, CType(49, Short))
		Me._cmdCode_49.Location = New System.Drawing.Point(272, 426)
		Me._cmdCode_49.Name = "_cmdCode_49"
		Me._cmdCode_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_49.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_49.TabIndex = 319
		Me._cmdCode_49.TabStop = False
		Me._cmdCode_49.Text = "G91"
		Me._cmdCode_49.UseVisualStyleBackColor = False
		Me._cmdCode_50.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_50, CType(50, Short))
		Me._cmdCode_50.Location = New System.Drawing.Point(168, 448)
		Me._cmdCode_50.Name = "_cmdCode_50"
		Me._cmdCode_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_50.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_50.TabIndex = 320
		Me._cmdCode_50.TabStop = False
		Me._cmdCode_50.Text = "G92"
		Me._cmdCode_50.UseVisualStyleBackColor = False
		Me._cmdCode_22.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_22, CType(22, Short))
		Me._cmdCode_22.Location = New System.Drawing.Point(376, 337)
		Me._cmdCode_22.Name = "_cmdCode_22"
		Me._cmdCode_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_22.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_22.TabIndex = 321
		Me._cmdCode_22.TabStop = False
		Me._cmdCode_22.Text = "G41"
		Me._cmdCode_22.UseVisualStyleBackColor = False
		Me._cmdCode_23.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_23, CType(23, Short))
		Me._cmdCode_23.Location = New System.Drawing.Point(168, 359)
		Me._cmdCode_23.Name = "_cmdCode_23"
		Me._cmdCode_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_23.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_23.TabIndex = 322
		Me._cmdCode_23.TabStop = False
		Me._cmdCode_23.Text = "G42"
		Me._cmdCode_23.UseVisualStyleBackColor = False
		Me._cmdCode_24.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_24, CType(24, Short))
		Me._cmdCode_24.Location = New System.Drawing.Point(220, 359)
		Me._cmdCode_24.Name = "_cmdCode_24"
		Me._cmdCode_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_24.Size = New System.Drawing.Size(105, 20)
		Me._cmdCode_24.TabIndex = 323
		Me._cmdCode_24.TabStop = False
		Me._cmdCode_24.Text = "G41 or G42"
		Me._cmdCode_24.UseVisualStyleBackColor = False
		Me._cmdCode_38.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_38, CType(38, Short))
		Me._cmdCode_38.Location = New System.Drawing.Point(324, 381)
		Me._cmdCode_38.Name = "_cmdCode_38"
		Me._cmdCode_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_38.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_38.TabIndex = 324
		Me._cmdCode_38.TabStop = False
		Me._cmdCode_38.Text = "G81"
		Me._cmdCode_38.UseVisualStyleBackColor = False
		Me._cmdCode_39.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_39, CType(39, Short))
		Me._cmdCode_39.Location = New System.Drawing.Point(376, 381)
		Me._cmdCode_39.Name = "_cmdCode_39"
		Me._cmdCode_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_39.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_39.TabIndex = 325
		Me._cmdCode_39.TabStop = False
		Me._cmdCode_39.Text = "G82"
		Me._cmdCode_39.UseVisualStyleBackColor = False
		Me._cmdCode_40.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_40, CType(40, Short))
		Me._cmdCode_40.Location = New System.Drawing.Point(168, 404)
		Me._cmdCode_40.Name = "_cmdCode_40"
		Me._cmdCode_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_40.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_40.TabIndex = 326
		Me._cmdCode_40.TabStop = False
		Me._cmdCode_40.Text = "G83"
		Me._cmdCode_40.UseVisualStyleBackColor = False
		Me._cmdCode_41.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_41, CType(41, Short))
		Me._cmdCode_41.Location = New System.Drawing.Point(220, 404)
		Me._cmdCode_41.Name = "_cmdCode_41"
		Me._cmdCode_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_41.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_41.TabIndex = 327
		Me._cmdCode_41.TabStop = False
		Me._cmdCode_41.Text = "G84"
		Me._cmdCode_41.UseVisualStyleBackColor = False
		Me._cmdCode_42.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_42, CType(42, Short))
		Me._cmdCode_42.Location = New System.Drawing.Point(272, 404)
		Me._cmdCode_42.Name = "_cmdCode_42"
		Me._cmdCode_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_42.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_42.TabIndex = 328
		Me._cmdCode_42.TabStop = False
		Me._cmdCode_42.Text = "G85"
		Me._cmdCode_42.UseVisualStyleBackColor = False
		Me._cmdCode_43.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_43, CType(43, Short))
		Me._cmdCode_43.Location = New System.Drawing.Point(324, 404)
		Me._cmdCode_43.Name = "_cmdCode_43"
		Me._cmdCode_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_43.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_43.TabIndex = 329
		Me._cmdCode_43.TabStop = False
		Me._cmdCode_43.Text = "G86"
		Me._cmdCode_43.UseVisualStyleBackColor = False
		Me._cmdCode_44.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_44, CType(44, Short))
		Me._cmdCode_44.Location = New System.Drawing.Point(220, 448)
		Me._cmdCode_44.Name = "_cmdCode_44"
		Me._cmdCode_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_44.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_44.TabIndex = 330
		Me._cmdCode_44.TabStop = False
		Me._cmdCode_44.Text = "G94"
		Me._cmdCode_44.UseVisualStyleBackColor = False
		Me._cmdCode_45.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_45, CType(45, Short))
		Me._cmdCode_45.Location = New System.Drawing.Point(272, 448)
		Me._cmdCode_45.Name = "_cmdCode_45"
		Me._cmdCode_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_45.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_45.TabIndex = 331
		Me._cmdCode_45.TabStop = False
		Me._cmdCode_45.Text = "G95"
		Me._cmdCode_45.UseVisualStyleBackColor = False
		Me._cmdCode_46.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_46, CType(46, Short))
		Me._cmdCode_46.Location = New System.Drawing.Point(168, 426)
		Me._cmdCode_46.Name = "_cmdCode_46"
		Me._cmdCode_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_46.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_46.TabIndex = 332
		Me._cmdCode_46.TabStop = False
		Me._cmdCode_46.Text = "G89"
		Me._cmdCode_46.UseVisualStyleBackColor = False
		Me._cmdCode_51.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_51, CType(51, Short))
		Me._cmdCode_51.Location = New System.Drawing.Point(324, 448)
		Me._cmdCode_51.Name = "_cmdCode_51"
		Me._cmdCode_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_51.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_51.TabIndex = 333
		Me._cmdCode_51.TabStop = False
		Me._cmdCode_51.Text = "G98"
		Me._cmdCode_51.UseVisualStyleBackColor = False
		Me._cmdCode_53.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_53, CType(53, Short))
		Me._cmdCode_53.Location = New System.Drawing.Point(376, 448)
		Me._cmdCode_53.Name = "_cmdCode_53"
		Me._cmdCode_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_53.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_53.TabIndex = 334
		Me._cmdCode_53.TabStop = False
		Me._cmdCode_53.Text = "G99"
		Me._cmdCode_53.UseVisualStyleBackColor = False
		Me._cmdCode_52.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_52, CType(52, Short))
		Me._cmdCode_52.Location = New System.Drawing.Point(376, 404)
		Me._cmdCode_52.Name = "_cmdCode_52"
		Me._cmdCode_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_52.Size = New System.Drawing.Size(53, 20)
		Me._cmdCode_52.TabIndex = 335
		Me._cmdCode_52.TabStop = False
		Me._cmdCode_52.Text = "G87"
		Me._cmdCode_52.UseVisualStyleBackColor = False
		Me._cmdCode_48.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_48, CType(48, Short))
		Me._cmdCode_48.Location = New System.Drawing.Point(324, 426)
		Me._cmdCode_48.Name = "_cmdCode_48"
		Me._cmdCode_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_48.Size = New System.Drawing.Size(105, 20)
		Me._cmdCode_48.TabIndex = 336
		Me._cmdCode_48.TabStop = False
		Me._cmdCode_48.Text = "G90 or G91"
		Me._cmdCode_48.UseVisualStyleBackColor = False
		Me._cmdCode_17.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_17.ForeColor = System.Drawing.SystemColors.ControlText
	End Sub
#End Region 
End Class
