Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
		Me.txtMachineCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtMachineCode.Size = New System.Drawing.Size(377, 231)
		Me.txtMachineCode.TabIndex = 372
		Me.txtMachineCode.TabStop = False
		Me.cmdMachineCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMachineCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMachineCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMachineCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMachineCancel.Location = New System.Drawing.Point(-4384, 149)
		Me.cmdMachineCancel.Name = "cmdMachineCancel"
		Me.cmdMachineCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMachineCancel.Size = New System.Drawing.Size(89, 23)
		Me.cmdMachineCancel.TabIndex = 371
		Me.cmdMachineCancel.TabStop = False
		Me.cmdMachineCancel.Text = "Cancel"
		Me.cmdMachineCancel.UseVisualStyleBackColor = False
		Me.lblOptionalStop.BackColor = System.Drawing.SystemColors.Control
		Me.lblOptionalStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptionalStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptionalStop.Location = New System.Drawing.Point(42, 51)
		Me.lblOptionalStop.Name = "lblOptionalStop"
		Me.lblOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptionalStop.Size = New System.Drawing.Size(105, 16)
		Me.lblOptionalStop.TabIndex = 374
		Me.lblOptionalStop.Text = "Optional Stop Code"
		Me.lblOptStop.BackColor = System.Drawing.SystemColors.Window
		Me.lblOptStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblOptStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptStop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblOptStop.Location = New System.Drawing.Point(207, 51)
		Me.lblOptStop.Name = "lblOptStop"
		Me.lblOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptStop.Size = New System.Drawing.Size(109, 21)
		Me.lblOptStop.TabIndex = 373
		Me.txtAttachCode.AcceptsReturn = True
		Me.txtAttachCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtAttachCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAttachCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAttachCode.Location = New System.Drawing.Point(19, 295)
		Me.txtAttachCode.MaxLength = 0
		Me.txtAttachCode.Multiline = True
		Me.txtAttachCode.Name = "txtAttachCode"
		Me.txtAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAttachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtAttachCode.Size = New System.Drawing.Size(505, 231)
		Me.txtAttachCode.TabIndex = 369
		Me.txtAttachCode.TabStop = False
		Me.txtAttachCode.WordWrap = False
		Me.lblAttachCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblAttachCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAttachCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAttachCode.Location = New System.Drawing.Point(19, 270)
		Me.lblAttachCode.Name = "lblAttachCode"
		Me.lblAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAttachCode.Size = New System.Drawing.Size(173, 21)
		Me.lblAttachCode.TabIndex = 375
		Me.lblAttachCode.Text = "Operation Code:"
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdFront2SubZPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdRear2SubXPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdFront2MainXPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdFront2MainZPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdRear2SubZPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdRear2MainXPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdRear2MainZPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdFront1SubXPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdFront1SubZPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdRear1SubXPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdRear1SubZPreset)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_125)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_124)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_123)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_122)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_33)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_41)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_40)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_39)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_7)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_6)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_37)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_38)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_42)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_43)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_44)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_45)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_36)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_121)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_120)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_118)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_119)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_117)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_116)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_115)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_4)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_16)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_3)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_114)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_113)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_92)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_102)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_101)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_100)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_104)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_105)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_103)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_106)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_95)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_94)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_98)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_97)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_99)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_96)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_91)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_90)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_89)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_88)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_87)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_86)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_85)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_83)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_82)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_81)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_80)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_79)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_78)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_77)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_76)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_75)
		Me._SSTab1_TabPage9.Controls.Add(Me.txtCode)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_74)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_66)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_65)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_72)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_71)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_70)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_69)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_68)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_67)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_64)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_63)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_62)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_61)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_60)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_59)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_58)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_57)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_56)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_55)
		Me._SSTab1_TabPage9.Controls.Add(Me.fraModal)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_84)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_93)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_73)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_107)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_108)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_109)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_110)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_111)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_112)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_8)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_54)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_18)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_17)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_48)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_52)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_53)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_51)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_35)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_34)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_32)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_31)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_30)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_29)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_28)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_24)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_23)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_22)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_50)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_49)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_47)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_11)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_27)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_26)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_25)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_21)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_20)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_19)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_15)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_14)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_13)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_12)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_10)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_9)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_5)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_2)
		Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_1)
		Me._SSTab1_TabPage9.Controls.Add(Me.cmdCodeClear)
		Me._SSTab1_TabPage9.Controls.Add(Me.c)
		Me._SSTab1_TabPage9.Controls.Add(Me.fraMainSections)
		Me._SSTab1_TabPage9.Controls.Add(Me.lstSectionList)
		Me._SSTab1_TabPage9.Controls.Add(Me.lblSectionList)
		Me._SSTab1_TabPage9.Controls.Add(Me.lblSection)
		Me._SSTab1_TabPage9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._SSTab1_TabPage9.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage9.Name = "_SSTab1_TabPage9"
		Me._SSTab1_TabPage9.Size = New System.Drawing.Size(1159, 883)
		Me._SSTab1_TabPage9.TabIndex = 9
		Me._SSTab1_TabPage9.Text = "Sections"
		Me.cmdFront2SubZPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFront2SubZPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFront2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFront2SubZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFront2SubZPreset.Location = New System.Drawing.Point(343, 430)
		Me.cmdFront2SubZPreset.Name = "cmdFront2SubZPreset"
		Me.cmdFront2SubZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFront2SubZPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdFront2SubZPreset.TabIndex = 502
		Me.cmdFront2SubZPreset.TabStop = False
		Me.cmdFront2SubZPreset.Text = "Front2 Sub Z Pre"
		Me.cmdFront2SubZPreset.UseVisualStyleBackColor = False
		Me.cmdRear2SubXPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRear2SubXPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRear2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRear2SubXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRear2SubXPreset.Location = New System.Drawing.Point(217, 430)
		Me.cmdRear2SubXPreset.Name = "cmdRear2SubXPreset"
		Me.cmdRear2SubXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRear2SubXPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdRear2SubXPreset.TabIndex = 501
		Me.cmdRear2SubXPreset.TabStop = False
		Me.cmdRear2SubXPreset.Text = "Rear2 Sub X Pre"
		Me.cmdRear2SubXPreset.UseVisualStyleBackColor = False
		Me.cmdFront2MainXPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFront2MainXPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFront2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFront2MainXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFront2MainXPreset.Location = New System.Drawing.Point(343, 400)
		Me.cmdFront2MainXPreset.Name = "cmdFront2MainXPreset"
		Me.cmdFront2MainXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFront2MainXPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdFront2MainXPreset.TabIndex = 500
		Me.cmdFront2MainXPreset.TabStop = False
		Me.cmdFront2MainXPreset.Text = "Front2 X Pre"
		Me.cmdFront2MainXPreset.UseVisualStyleBackColor = False
		Me.cmdFront2MainZPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFront2MainZPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFront2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFront2MainZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFront2MainZPreset.Location = New System.Drawing.Point(217, 400)
		Me.cmdFront2MainZPreset.Name = "cmdFront2MainZPreset"
		Me.cmdFront2MainZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFront2MainZPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdFront2MainZPreset.TabIndex = 499
		Me.cmdFront2MainZPreset.TabStop = False
		Me.cmdFront2MainZPreset.Text = "Front2 Z Pre"
		Me.cmdFront2MainZPreset.UseVisualStyleBackColor = False
		Me.cmdRear2SubZPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRear2SubZPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRear2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRear2SubZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRear2SubZPreset.Location = New System.Drawing.Point(469, 400)
		Me.cmdRear2SubZPreset.Name = "cmdRear2SubZPreset"
		Me.cmdRear2SubZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRear2SubZPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdRear2SubZPreset.TabIndex = 498
		Me.cmdRear2SubZPreset.TabStop = False
		Me.cmdRear2SubZPreset.Text = "Rear2 Sub Z Pre"
		Me.cmdRear2SubZPreset.UseVisualStyleBackColor = False
		Me.cmdRear2MainXPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRear2MainXPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRear2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRear2MainXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRear2MainXPreset.Location = New System.Drawing.Point(469, 369)
		Me.cmdRear2MainXPreset.Name = "cmdRear2MainXPreset"
		Me.cmdRear2MainXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRear2MainXPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdRear2MainXPreset.TabIndex = 497
		Me.cmdRear2MainXPreset.TabStop = False
		Me.cmdRear2MainXPreset.Text = "Rear2 X Pre"
		Me.cmdRear2MainXPreset.UseVisualStyleBackColor = False
		Me.cmdRear2MainZPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRear2MainZPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRear2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRear2MainZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRear2MainZPreset.Location = New System.Drawing.Point(343, 369)
		Me.cmdRear2MainZPreset.Name = "cmdRear2MainZPreset"
		Me.cmdRear2MainZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRear2MainZPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdRear2MainZPreset.TabIndex = 496
		Me.cmdRear2MainZPreset.TabStop = False
		Me.cmdRear2MainZPreset.Text = "Rear2 Z Pre"
		Me.cmdRear2MainZPreset.UseVisualStyleBackColor = False
		Me.cmdFront1SubXPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFront1SubXPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFront1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFront1SubXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFront1SubXPreset.Location = New System.Drawing.Point(217, 369)
		Me.cmdFront1SubXPreset.Name = "cmdFront1SubXPreset"
		Me.cmdFront1SubXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFront1SubXPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdFront1SubXPreset.TabIndex = 495
		Me.cmdFront1SubXPreset.TabStop = False
		Me.cmdFront1SubXPreset.Text = "Sub U Pre"
		Me.cmdFront1SubXPreset.UseVisualStyleBackColor = False
		Me.cmdFront1SubZPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFront1SubZPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFront1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFront1SubZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFront1SubZPreset.Location = New System.Drawing.Point(469, 338)
		Me.cmdFront1SubZPreset.Name = "cmdFront1SubZPreset"
		Me.cmdFront1SubZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFront1SubZPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdFront1SubZPreset.TabIndex = 494
		Me.cmdFront1SubZPreset.TabStop = False
		Me.cmdFront1SubZPreset.Text = "Sub W Pre"
		Me.cmdFront1SubZPreset.UseVisualStyleBackColor = False
		Me.cmdRear1SubXPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRear1SubXPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRear1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRear1SubXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRear1SubXPreset.Location = New System.Drawing.Point(343, 338)
		Me.cmdRear1SubXPreset.Name = "cmdRear1SubXPreset"
		Me.cmdRear1SubXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRear1SubXPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdRear1SubXPreset.TabIndex = 493
		Me.cmdRear1SubXPreset.TabStop = False
		Me.cmdRear1SubXPreset.Text = "Sub X Pre"
		Me.cmdRear1SubXPreset.UseVisualStyleBackColor = False
		Me.cmdRear1SubZPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRear1SubZPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRear1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRear1SubZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRear1SubZPreset.Location = New System.Drawing.Point(217, 338)
		Me.cmdRear1SubZPreset.Name = "cmdRear1SubZPreset"
		Me.cmdRear1SubZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRear1SubZPreset.Size = New System.Drawing.Size(126, 30)
		Me.cmdRear1SubZPreset.TabIndex = 492
		Me.cmdRear1SubZPreset.TabStop = False
		Me.cmdRear1SubZPreset.Text = "Sub Z Pre"
		Me.cmdRear1SubZPreset.UseVisualStyleBackColor = False
		Me._cmdCode_125.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_125.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_125.Enabled = False
		Me._cmdCode_125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_125.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_125, CType(125, Short))
		Me._cmdCode_125.Location = New System.Drawing.Point(653, 434)
		Me._cmdCode_125.Name = "_cmdCode_125"
		Me._cmdCode_125.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_125.Size = New System.Drawing.Size(183, 30)
		Me._cmdCode_125.TabIndex = 491
		Me._cmdCode_125.Text = "Revision"
		Me._cmdCode_125.UseVisualStyleBackColor = False
		Me._cmdCode_124.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_124.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_124.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_124, CType(124, Short))
		Me._cmdCode_124.Location = New System.Drawing.Point(215, 767)
		Me._cmdCode_124.Name = "_cmdCode_124"
		Me._cmdCode_124.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_124.Size = New System.Drawing.Size(75, 30)
		Me._cmdCode_124.TabIndex = 471
		Me._cmdCode_124.TabStop = False
		Me._cmdCode_124.Text = "G21"
		Me._cmdCode_124.UseVisualStyleBackColor = False
		Me._cmdCode_123.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_123.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_123.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_123, CType(123, Short))
		Me._cmdCode_123.Location = New System.Drawing.Point(291, 767)
		Me._cmdCode_123.Name = "_cmdCode_123"
		Me._cmdCode_123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_123.Size = New System.Drawing.Size(75, 30)
		Me._cmdCode_123.TabIndex = 470
		Me._cmdCode_123.Text = "G78"
		Me._cmdCode_123.UseVisualStyleBackColor = False
		Me._cmdCode_122.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_122.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_122.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_122, CType(122, Short))
		Me._cmdCode_122.Location = New System.Drawing.Point(367, 830)
		Me._cmdCode_122.Name = "_cmdCode_122"
		Me._cmdCode_122.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_122.Size = New System.Drawing.Size(226, 30)
		Me._cmdCode_122.TabIndex = 469
		Me._cmdCode_122.TabStop = False
		Me._cmdCode_122.Text = "G94 or G95"
		Me._cmdCode_122.UseVisualStyleBackColor = False
		Me._cmdCode_33.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_33, CType(33, Short))
		Me._cmdCode_33.Location = New System.Drawing.Point(653, 277)
		Me._cmdCode_33.Name = "_cmdCode_33"
		Me._cmdCode_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_33.Size = New System.Drawing.Size(122, 30)
		Me._cmdCode_33.TabIndex = 468
		Me._cmdCode_33.TabStop = False
		Me._cmdCode_33.Text = "X Finish"
		Me._cmdCode_33.UseVisualStyleBackColor = False
		Me._cmdCode_41.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_41, CType(41, Short))
		Me._cmdCode_41.Location = New System.Drawing.Point(879, 215)
		Me._cmdCode_41.Name = "_cmdCode_41"
		Me._cmdCode_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_41.Size = New System.Drawing.Size(141, 30)
		Me._cmdCode_41.TabIndex = 467
		Me._cmdCode_41.TabStop = False
		Me._cmdCode_41.Text = "Thread First Cut"
		Me._cmdCode_41.UseVisualStyleBackColor = False
		Me._cmdCode_40.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_40, CType(40, Short))
		Me._cmdCode_40.Location = New System.Drawing.Point(653, 246)
		Me._cmdCode_40.Name = "_cmdCode_40"
		Me._cmdCode_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_40.Size = New System.Drawing.Size(130, 30)
		Me._cmdCode_40.TabIndex = 466
		Me._cmdCode_40.TabStop = False
		Me._cmdCode_40.Text = "Thread Height"
		Me._cmdCode_40.UseVisualStyleBackColor = False
		Me._cmdCode_39.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_39, CType(39, Short))
		Me._cmdCode_39.Location = New System.Drawing.Point(952, 184)
		Me._cmdCode_39.Name = "_cmdCode_39"
		Me._cmdCode_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_39.Size = New System.Drawing.Size(68, 30)
		Me._cmdCode_39.TabIndex = 465
		Me._cmdCode_39.TabStop = False
		Me._cmdCode_39.Text = "Taper"
		Me._cmdCode_39.UseVisualStyleBackColor = False
		Me._cmdCode_7.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_7, CType(7, Short))
		Me._cmdCode_7.Location = New System.Drawing.Point(879, 184)
		Me._cmdCode_7.Name = "_cmdCode_7"
		Me._cmdCode_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_7.Size = New System.Drawing.Size(72, 30)
		Me._cmdCode_7.TabIndex = 464
		Me._cmdCode_7.TabStop = False
		Me._cmdCode_7.Text = "Q Seq"
		Me._cmdCode_7.UseVisualStyleBackColor = False
		Me._cmdCode_6.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_6, CType(6, Short))
		Me._cmdCode_6.Location = New System.Drawing.Point(806, 184)
		Me._cmdCode_6.Name = "_cmdCode_6"
		Me._cmdCode_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_6.Size = New System.Drawing.Size(72, 30)
		Me._cmdCode_6.TabIndex = 463
		Me._cmdCode_6.TabStop = False
		Me._cmdCode_6.Text = "P Seq"
		Me._cmdCode_6.UseVisualStyleBackColor = False
		Me._cmdCode_37.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_37, CType(37, Short))
		Me._cmdCode_37.Location = New System.Drawing.Point(915, 246)
		Me._cmdCode_37.Name = "_cmdCode_37"
		Me._cmdCode_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_37.Size = New System.Drawing.Size(105, 30)
		Me._cmdCode_37.TabIndex = 462
		Me._cmdCode_37.TabStop = False
		Me._cmdCode_37.Text = "Z Finish"
		Me._cmdCode_37.UseVisualStyleBackColor = False
		Me._cmdCode_38.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_38, CType(38, Short))
		Me._cmdCode_38.Location = New System.Drawing.Point(753, 215)
		Me._cmdCode_38.Name = "_cmdCode_38"
		Me._cmdCode_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_38.Size = New System.Drawing.Size(125, 30)
		Me._cmdCode_38.TabIndex = 461
		Me._cmdCode_38.TabStop = False
		Me._cmdCode_38.Text = "Cut Amount"
		Me._cmdCode_38.UseVisualStyleBackColor = False
		Me._cmdCode_42.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_42, CType(42, Short))
		Me._cmdCode_42.Location = New System.Drawing.Point(784, 246)
		Me._cmdCode_42.Name = "_cmdCode_42"
		Me._cmdCode_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_42.Size = New System.Drawing.Size(130, 30)
		Me._cmdCode_42.TabIndex = 460
		Me._cmdCode_42.TabStop = False
		Me._cmdCode_42.Text = "Infeed Angle"
		Me._cmdCode_42.UseVisualStyleBackColor = False
		Me._cmdCode_43.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_43, CType(43, Short))
		Me._cmdCode_43.Location = New System.Drawing.Point(899, 308)
		Me._cmdCode_43.Name = "_cmdCode_43"
		Me._cmdCode_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_43.Size = New System.Drawing.Size(121, 30)
		Me._cmdCode_43.TabIndex = 459
		Me._cmdCode_43.TabStop = False
		Me._cmdCode_43.Text = "Bar X Rapid"
		Me._cmdCode_43.UseVisualStyleBackColor = False
		Me._cmdCode_44.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_44, CType(44, Short))
		Me._cmdCode_44.Location = New System.Drawing.Point(776, 308)
		Me._cmdCode_44.Name = "_cmdCode_44"
		Me._cmdCode_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_44.Size = New System.Drawing.Size(122, 30)
		Me._cmdCode_44.TabIndex = 458
		Me._cmdCode_44.TabStop = False
		Me._cmdCode_44.Text = "Bar X Depth"
		Me._cmdCode_44.UseVisualStyleBackColor = False
		Me._cmdCode_45.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_45, CType(45, Short))
		Me._cmdCode_45.Location = New System.Drawing.Point(899, 277)
		Me._cmdCode_45.Name = "_cmdCode_45"
		Me._cmdCode_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_45.Size = New System.Drawing.Size(121, 30)
		Me._cmdCode_45.TabIndex = 457
		Me._cmdCode_45.TabStop = False
		Me._cmdCode_45.Text = "Bar Z Rapid"
		Me._cmdCode_45.UseVisualStyleBackColor = False
		Me._cmdCode_36.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_36, CType(36, Short))
		Me._cmdCode_36.Location = New System.Drawing.Point(469, 430)
		Me._cmdCode_36.Name = "_cmdCode_36"
		Me._cmdCode_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_36.Size = New System.Drawing.Size(126, 30)
		Me._cmdCode_36.TabIndex = 456
		Me._cmdCode_36.TabStop = False
		Me._cmdCode_36.Text = "Front2 Sub X Pre"
		Me._cmdCode_36.UseVisualStyleBackColor = False
		Me._cmdCode_121.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_121.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_121.Enabled = False
		Me._cmdCode_121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_121.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_121, CType(121, Short))
		Me._cmdCode_121.Location = New System.Drawing.Point(490, 276)
		Me._cmdCode_121.Name = "_cmdCode_121"
		Me._cmdCode_121.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_121.Size = New System.Drawing.Size(104, 30)
		Me._cmdCode_121.TabIndex = 425
		Me._cmdCode_121.TabStop = False
		Me._cmdCode_121.Text = "Date"
		Me._cmdCode_121.UseVisualStyleBackColor = False
		Me._cmdCode_120.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_120.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_120.Enabled = False
		Me._cmdCode_120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_120.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_120, CType(120, Short))
		Me._cmdCode_120.Location = New System.Drawing.Point(353, 276)
		Me._cmdCode_120.Name = "_cmdCode_120"
		Me._cmdCode_120.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_120.Size = New System.Drawing.Size(136, 30)
		Me._cmdCode_120.TabIndex = 424
		Me._cmdCode_120.TabStop = False
		Me._cmdCode_120.Text = "Oper. Number"
		Me._cmdCode_120.UseVisualStyleBackColor = False
		Me._cmdCode_118.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_118.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_118.Enabled = False
		Me._cmdCode_118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_118.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_118, CType(118, Short))
		Me._cmdCode_118.Location = New System.Drawing.Point(216, 276)
		Me._cmdCode_118.Name = "_cmdCode_118"
		Me._cmdCode_118.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_118.Size = New System.Drawing.Size(136, 30)
		Me._cmdCode_118.TabIndex = 423
		Me._cmdCode_118.TabStop = False
		Me._cmdCode_118.Text = "Customer Name"
		Me._cmdCode_118.UseVisualStyleBackColor = False
		Me._cmdCode_119.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_119.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_119.Enabled = False
		Me._cmdCode_119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_119.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_119, CType(119, Short))
		Me._cmdCode_119.Location = New System.Drawing.Point(470, 245)
		Me._cmdCode_119.Name = "_cmdCode_119"
		Me._cmdCode_119.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_119.Size = New System.Drawing.Size(126, 30)
		Me._cmdCode_119.TabIndex = 422
		Me._cmdCode_119.TabStop = False
		Me._cmdCode_119.Text = "Programmer"
		Me._cmdCode_119.UseVisualStyleBackColor = False
		Me._cmdCode_117.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_117.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_117.Enabled = False
		Me._cmdCode_117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_117.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_117, CType(117, Short))
		Me._cmdCode_117.Location = New System.Drawing.Point(343, 245)
		Me._cmdCode_117.Name = "_cmdCode_117"
		Me._cmdCode_117.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_117.Size = New System.Drawing.Size(126, 30)
		Me._cmdCode_117.TabIndex = 421
		Me._cmdCode_117.TabStop = False
		Me._cmdCode_117.Text = "Part Name"
		Me._cmdCode_117.UseVisualStyleBackColor = False
		Me._cmdCode_116.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_116.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_116.Enabled = False
		Me._cmdCode_116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_116.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_116, CType(116, Short))
		Me._cmdCode_116.Location = New System.Drawing.Point(216, 245)
		Me._cmdCode_116.Name = "_cmdCode_116"
		Me._cmdCode_116.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_116.Size = New System.Drawing.Size(126, 30)
		Me._cmdCode_116.TabIndex = 420
		Me._cmdCode_116.TabStop = False
		Me._cmdCode_116.Text = "Part Number"
		Me._cmdCode_116.UseVisualStyleBackColor = False
		Me._cmdCode_115.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_115.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_115.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_115, CType(115, Short))
		Me._cmdCode_115.Location = New System.Drawing.Point(501, 153)
		Me._cmdCode_115.Name = "_cmdCode_115"
		Me._cmdCode_115.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_115.Size = New System.Drawing.Size(94, 30)
		Me._cmdCode_115.TabIndex = 407
		Me._cmdCode_115.TabStop = False
		Me._cmdCode_115.Text = "Blank"
		Me._cmdCode_115.UseVisualStyleBackColor = False
		Me._cmdCode_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_4.Enabled = False
		Me._cmdCode_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_4, CType(4, Short))
		Me._cmdCode_4.Location = New System.Drawing.Point(216, 183)
		Me._cmdCode_4.Name = "_cmdCode_4"
		Me._cmdCode_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_4.Size = New System.Drawing.Size(190, 30)
		Me._cmdCode_4.TabIndex = 268
		Me._cmdCode_4.TabStop = False
		Me._cmdCode_4.Text = "O Program No."
		Me._cmdCode_4.UseVisualStyleBackColor = False
		Me._cmdCode_16.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_16, CType(16, Short))
		Me._cmdCode_16.Location = New System.Drawing.Point(217, 544)
		Me._cmdCode_16.Name = "_cmdCode_16"
		Me._cmdCode_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_16.Size = New System.Drawing.Size(149, 30)
		Me._cmdCode_16.TabIndex = 267
		Me._cmdCode_16.TabStop = False
		Me._cmdCode_16.Text = "G20 or G21"
		Me._cmdCode_16.UseVisualStyleBackColor = False
		Me._cmdCode_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_3, CType(3, Short))
		Me._cmdCode_3.Location = New System.Drawing.Point(406, 153)
		Me._cmdCode_3.Name = "_cmdCode_3"
		Me._cmdCode_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_3.Size = New System.Drawing.Size(95, 30)
		Me._cmdCode_3.TabIndex = 265
		Me._cmdCode_3.TabStop = False
		Me._cmdCode_3.Text = "EOL"
		Me._cmdCode_3.UseVisualStyleBackColor = False
		Me._cmdCode_114.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_114.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_114.Enabled = False
		Me._cmdCode_114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_114.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_114, CType(114, Short))
		Me._cmdCode_114.Location = New System.Drawing.Point(406, 214)
		Me._cmdCode_114.Name = "_cmdCode_114"
		Me._cmdCode_114.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_114.Size = New System.Drawing.Size(190, 30)
		Me._cmdCode_114.TabIndex = 394
		Me._cmdCode_114.TabStop = False
		Me._cmdCode_114.Text = "Program Name"
		Me._cmdCode_114.UseVisualStyleBackColor = False
		Me._cmdCode_113.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_113.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_113.Enabled = False
		Me._cmdCode_113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_113.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_113, CType(113, Short))
		Me._cmdCode_113.Location = New System.Drawing.Point(216, 214)
		Me._cmdCode_113.Name = "_cmdCode_113"
		Me._cmdCode_113.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_113.Size = New System.Drawing.Size(190, 30)
		Me._cmdCode_113.TabIndex = 391
		Me._cmdCode_113.TabStop = False
		Me._cmdCode_113.Text = "Tool Sequence"
		Me._cmdCode_113.UseVisualStyleBackColor = False
		Me._cmdCode_92.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_92.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_92.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_92, CType(92, Short))
		Me._cmdCode_92.Location = New System.Drawing.Point(777, 153)
		Me._cmdCode_92.Name = "_cmdCode_92"
		Me._cmdCode_92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_92.Size = New System.Drawing.Size(30, 30)
		Me._cmdCode_92.TabIndex = 365
		Me._cmdCode_92.TabStop = False
		Me._cmdCode_92.Text = "R"
		Me._cmdCode_92.UseVisualStyleBackColor = False
		Me._cmdCode_102.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_102.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_102.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_102, CType(102, Short))
		Me._cmdCode_102.Location = New System.Drawing.Point(215, 830)
		Me._cmdCode_102.Name = "_cmdCode_102"
		Me._cmdCode_102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_102.Size = New System.Drawing.Size(75, 30)
		Me._cmdCode_102.TabIndex = 364
		Me._cmdCode_102.TabStop = False
		Me._cmdCode_102.Text = "G94"
		Me._cmdCode_102.UseVisualStyleBackColor = False
		Me._cmdCode_101.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_101.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_101.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_101, CType(101, Short))
		Me._cmdCode_101.Location = New System.Drawing.Point(291, 704)
		Me._cmdCode_101.Name = "_cmdCode_101"
		Me._cmdCode_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_101.Size = New System.Drawing.Size(75, 30)
		Me._cmdCode_101.TabIndex = 363
		Me._cmdCode_101.TabStop = False
		Me._cmdCode_101.Text = "G92"
		Me._cmdCode_101.UseVisualStyleBackColor = False
		Me._cmdCode_100.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_100.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_100, CType(100, Short))
		Me._cmdCode_100.Location = New System.Drawing.Point(367, 736)
		Me._cmdCode_100.Name = "_cmdCode_100"
		Me._cmdCode_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_100.Size = New System.Drawing.Size(75, 30)
		Me._cmdCode_100.TabIndex = 362
		Me._cmdCode_100.TabStop = False
		Me._cmdCode_100.Text = "G78"
		Me._cmdCode_100.UseVisualStyleBackColor = False
		Me._cmdCode_104.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_104.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_104.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_104, CType(104, Short))
		Me._cmdCode_104.Location = New System.Drawing.Point(745, 339)
		Me._cmdCode_104.Name = "_cmdCode_104"
		Me._cmdCode_104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_104.Size = New System.Drawing.Size(91, 30)
		Me._cmdCode_104.TabIndex = 361
		Me._cmdCode_104.TabStop = False
		Me._cmdCode_104.Text = "Next Tool"
		Me._cmdCode_104.UseVisualStyleBackColor = False
		Me._cmdCode_105.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_105.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_105.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_105, CType(105, Short))
		Me._cmdCode_105.Location = New System.Drawing.Point(837, 339)
		Me._cmdCode_105.Name = "_cmdCode_105"
		Me._cmdCode_105.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_105.Size = New System.Drawing.Size(91, 30)
		Me._cmdCode_105.TabIndex = 360
		Me._cmdCode_105.TabStop = False
		Me._cmdCode_105.Text = "Last Tool"
		Me._cmdCode_105.UseVisualStyleBackColor = False
		Me._cmdCode_103.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_103.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_103.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_103, CType(103, Short))
		Me._cmdCode_103.Location = New System.Drawing.Point(929, 339)
		Me._cmdCode_103.Name = "_cmdCode_103"
		Me._cmdCode_103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_103.Size = New System.Drawing.Size(91, 30)
		Me._cmdCode_103.TabIndex = 359
		Me._cmdCode_103.TabStop = False
		Me._cmdCode_103.Text = "First Tool"
		Me._cmdCode_103.UseVisualStyleBackColor = False
		Me._cmdCode_106.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_106.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_106.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_106, CType(106, Short))
		Me._cmdCode_106.Location = New System.Drawing.Point(653, 402)
		Me._cmdCode_106.Name = "_cmdCode_106"
		Me._cmdCode_106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_106.Size = New System.Drawing.Size(183, 30)
	End Sub
#End Region 
End Class
