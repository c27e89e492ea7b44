Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me.barFile10.Size = New System.Drawing.Size(184, 6)
		Me.mnuECEditor.Name = "mnuECEditor"
		Me.mnuECEditor.Size = New System.Drawing.Size(187, 22)
		Me.mnuECEditor.Text = "EC Post Editor"
		Me.barFile6.Name = "barFile6"
		Me.barFile6.Size = New System.Drawing.Size(184, 6)
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.ShortcutKeys = System.Windows.Forms.Keys.None
		Me.mnuExit.Size = New System.Drawing.Size(187, 22)
		Me.mnuExit.Text = "E&xit"
		Me.barFile7.Name = "barFile7"
		Me.barFile7.Size = New System.Drawing.Size(184, 6)
		Me.barFile7.Visible = False
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_0, CType(0, Short))
		Me._mnuFileArray_0.Name = "_mnuFileArray_0"
		Me._mnuFileArray_0.Size = New System.Drawing.Size(187, 22)
		Me._mnuFileArray_0.Text = "File"
		Me._mnuFileArray_0.Visible = False
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_1, CType(1, Short))
		Me._mnuFileArray_1.Name = "_mnuFileArray_1"
		Me._mnuFileArray_1.Size = New System.Drawing.Size(187, 22)
		Me._mnuFileArray_1.Text = "File"
		Me._mnuFileArray_1.Visible = False
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_2, CType(2, Short))
		Me._mnuFileArray_2.Name = "_mnuFileArray_2"
		Me._mnuFileArray_2.Size = New System.Drawing.Size(187, 22)
		Me._mnuFileArray_2.Text = "File"
		Me._mnuFileArray_2.Visible = False
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_3, CType(3, Short))
		Me._mnuFileArray_3.Name = "_mnuFileArray_3"
		Me._mnuFileArray_3.Size = New System.Drawing.Size(187, 22)
		Me._mnuFileArray_3.Text = "File"
		Me._mnuFileArray_3.Visible = False
		Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.mnuUndo, Me.EditBar1, Me.mnuCut, Me.mnuCopy, Me.mnuPaste})
		Me.mnuEdit.Name = "mnuEdit"
		Me.mnuEdit.Size = New System.Drawing.Size(37, 20)
		Me.mnuEdit.Text = "&Edit"
		Me.mnuUndo.Name = "mnuUndo"
		Me.mnuUndo.ShortcutKeys = CType(System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt, System.Windows.Forms.Keys)
		Me.mnuUndo.Size = New System.Drawing.Size(150, 22)
		Me.mnuUndo.Text = "&Undo"
		Me.EditBar1.Name = "EditBar1"
		Me.EditBar1.Size = New System.Drawing.Size(147, 6)
		Me.mnuCut.Name = "mnuCut"
		Me.mnuCut.ShortcutKeys = CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X, System.Windows.Forms.Keys)
		Me.mnuCut.Size = New System.Drawing.Size(150, 22)
		Me.mnuCut.Text = "Cu&t"
		Me.mnuCopy.Name = "mnuCopy"
		Me.mnuCopy.ShortcutKeys = CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C, System.Windows.Forms.Keys)
		Me.mnuCopy.Size = New System.Drawing.Size(150, 22)
		Me.mnuCopy.Text = "&Copy"
		Me.mnuPaste.Name = "mnuPaste"
		Me.mnuPaste.ShortcutKeys = CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V, System.Windows.Forms.Keys)
		Me.mnuPaste.Size = New System.Drawing.Size(150, 22)
		Me.mnuPaste.Text = "&Paste"
		Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.mnuContents, Me.mnuTurnContents, Me.mnuEDMPostReference, Me.mnuAllCommands, Me.helpBar1, Me.mnuAbout})
		Me.mnuHelp.Name = "mnuHelp"
		Me.mnuHelp.Size = New System.Drawing.Size(41, 20)
		Me.mnuHelp.Text = "&Help"
		Me.mnuContents.Name = "mnuContents"
		Me.mnuContents.Size = New System.Drawing.Size(205, 22)
		Me.mnuContents.Text = "&Milling Contents and Index"
		Me.mnuTurnContents.Name = "mnuTurnContents"
		Me.mnuTurnContents.Size = New System.Drawing.Size(205, 22)
		Me.mnuTurnContents.Text = "&Turning Contents and Index"
		Me.mnuEDMPostReference.Name = "mnuEDMPostReference"
		Me.mnuEDMPostReference.Size = New System.Drawing.Size(205, 22)
		Me.mnuEDMPostReference.Text = "EDM Post Reference"
		Me.mnuAllCommands.Name = "mnuAllCommands"
		Me.mnuAllCommands.Size = New System.Drawing.Size(205, 22)
		Me.mnuAllCommands.Text = "Complete Reference Guide"
		Me.helpBar1.Name = "helpBar1"
		Me.helpBar1.Size = New System.Drawing.Size(202, 6)
		Me.mnuAbout.Name = "mnuAbout"
		Me.mnuAbout.Size = New System.Drawing.Size(205, 22)
		Me.mnuAbout.Text = "&About Universal Post..."
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage4)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage5)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage6)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage7)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage8)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage9)
		Me.SSTab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
		Me.SSTab1.Location = New System.Drawing.Point(0, 48)
		Me.SSTab1.Name = "SSTab1"
		Me.SSTab1.SelectedIndex = 0
		Me.SSTab1.Size = New System.Drawing.Size(797, 770)
		Me.SSTab1.TabIndex = 0
		Me._SSTab1_TabPage0.Controls.Add(Me.lblMachineCode)
		Me._SSTab1_TabPage0.Controls.Add(Me.fraMachName)
		Me._SSTab1_TabPage0.Controls.Add(Me.txtMachCode)
		Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
		Me._SSTab1_TabPage0.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage0.TabIndex = 0
		Me._SSTab1_TabPage0.Text = "Machine"
		Me.lblMachineCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMachineCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMachineCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachineCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMachineCode.Location = New System.Drawing.Point(16, 163)
		Me.lblMachineCode.Name = "lblMachineCode"
		Me.lblMachineCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMachineCode.Size = New System.Drawing.Size(129, 12)
		Me.lblMachineCode.TabIndex = 236
		Me.lblMachineCode.Text = "Machine Code:"
		Me.fraMachName.BackColor = System.Drawing.SystemColors.Control
		Me.fraMachName.Controls.Add(Me.txtTraverse)
		Me.fraMachName.Controls.Add(Me.txtMillHome)
		Me.fraMachName.Controls.Add(Me.txtMachineName)
		Me.fraMachName.Controls.Add(Me.txtController)
		Me.fraMachName.Controls.Add(Me.lblTraverse)
		Me.fraMachName.Controls.Add(Me.lblMillHome)
		Me.fraMachName.Controls.Add(Me.lblControllerNAme)
		Me.fraMachName.Controls.Add(Me.lblMachineName)
		Me.fraMachName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMachName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMachName.Location = New System.Drawing.Point(16, 26)
		Me.fraMachName.Name = "fraMachName"
		Me.fraMachName.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMachName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMachName.Size = New System.Drawing.Size(385, 120)
		Me.fraMachName.TabIndex = 267
		Me.fraMachName.TabStop = False
		Me.fraMachName.Text = "Machine Name"
		Me.txtTraverse.AcceptsReturn = True
		Me.txtTraverse.BackColor = System.Drawing.SystemColors.Window
		Me.txtTraverse.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTraverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTraverse.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTraverse.Location = New System.Drawing.Point(128, 85)
		Me.txtTraverse.MaxLength = 0
		Me.txtTraverse.Name = "txtTraverse"
		Me.txtTraverse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTraverse.Size = New System.Drawing.Size(241, 20)
		Me.txtTraverse.TabIndex = 4
		Me.txtMillHome.AcceptsReturn = True
		Me.txtMillHome.BackColor = System.Drawing.SystemColors.Window
		Me.txtMillHome.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMillHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMillHome.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMillHome.Location = New System.Drawing.Point(128, 63)
		Me.txtMillHome.MaxLength = 0
		Me.txtMillHome.Name = "txtMillHome"
		Me.txtMillHome.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMillHome.Size = New System.Drawing.Size(241, 20)
		Me.txtMillHome.TabIndex = 3
		Me.txtMachineName.AcceptsReturn = True
		Me.txtMachineName.BackColor = System.Drawing.SystemColors.Window
		Me.txtMachineName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMachineName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMachineName.Location = New System.Drawing.Point(128, 19)
		Me.txtMachineName.MaxLength = 0
		Me.txtMachineName.Name = "txtMachineName"
		Me.txtMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMachineName.Size = New System.Drawing.Size(241, 20)
		Me.txtMachineName.TabIndex = 1
		Me.txtController.AcceptsReturn = True
		Me.txtController.BackColor = System.Drawing.SystemColors.Window
		Me.txtController.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtController.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtController.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtController.Location = New System.Drawing.Point(128, 41)
		Me.txtController.MaxLength = 0
		Me.txtController.Name = "txtController"
		Me.txtController.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtController.Size = New System.Drawing.Size(241, 20)
		Me.txtController.TabIndex = 2
		Me.lblTraverse.BackColor = System.Drawing.SystemColors.Control
		Me.lblTraverse.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTraverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTraverse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTraverse.Location = New System.Drawing.Point(16, 89)
		Me.lblTraverse.Name = "lblTraverse"
		Me.lblTraverse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTraverse.Size = New System.Drawing.Size(109, 12)
		Me.lblTraverse.TabIndex = 273
		Me.lblTraverse.Text = "Traverse Rate"
		Me.lblMillHome.BackColor = System.Drawing.SystemColors.Control
		Me.lblMillHome.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMillHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMillHome.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMillHome.Location = New System.Drawing.Point(16, 67)
		Me.lblMillHome.Name = "lblMillHome"
		Me.lblMillHome.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMillHome.Size = New System.Drawing.Size(109, 12)
		Me.lblMillHome.TabIndex = 272
		Me.lblMillHome.Text = "Z Home"
		Me.lblControllerNAme.BackColor = System.Drawing.SystemColors.Control
		Me.lblControllerNAme.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblControllerNAme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblControllerNAme.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblControllerNAme.Location = New System.Drawing.Point(16, 45)
		Me.lblControllerNAme.Name = "lblControllerNAme"
		Me.lblControllerNAme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblControllerNAme.Size = New System.Drawing.Size(109, 12)
		Me.lblControllerNAme.TabIndex = 271
		Me.lblControllerNAme.Text = "Controller Name"
		Me.lblMachineName.BackColor = System.Drawing.SystemColors.Control
		Me.lblMachineName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachineName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMachineName.Location = New System.Drawing.Point(16, 22)
		Me.lblMachineName.Name = "lblMachineName"
		Me.lblMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMachineName.Size = New System.Drawing.Size(109, 12)
		Me.lblMachineName.TabIndex = 270
		Me.lblMachineName.Text = "Machine Name"
		Me.txtMachCode.AcceptsReturn = True
		Me.txtMachCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMachCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMachCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMachCode.Location = New System.Drawing.Point(16, 182)
		Me.txtMachCode.MaxLength = 0
		Me.txtMachCode.Multiline = True
		Me.txtMachCode.Name = "txtMachCode"
		Me.txtMachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtMachCode.Size = New System.Drawing.Size(389, 235)
		Me.txtMachCode.TabIndex = 269
		Me.txtMachCode.TabStop = False
		Me.txtMachCode.WordWrap = False
		Me._SSTab1_TabPage1.Controls.Add(Me.fraMulti)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraFormat)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraMisc)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraArcs)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraMacros)
		Me._SSTab1_TabPage1.Controls.Add(Me.txtHeaderCode)
		Me._SSTab1_TabPage1.Controls.Add(Me.lblHeaderCode)
		Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
		Me._SSTab1_TabPage1.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage1.TabIndex = 1
		Me._SSTab1_TabPage1.Text = "Header"
		Me.fraMulti.BackColor = System.Drawing.SystemColors.Control
		Me.fraMulti.Controls.Add(Me._fraMultiType_2)
		Me.fraMulti.Controls.Add(Me._fraMultiType_1)
		Me.fraMulti.Controls.Add(Me.txtTiltTrailing)
		Me.fraMulti.Controls.Add(Me.txtRotateTrailing)
		Me.fraMulti.Controls.Add(Me.txtTilt)
		Me.fraMulti.Controls.Add(Me.txtRotation)
		Me.fraMulti.Controls.Add(Me.chkMulti)
		Me.fraMulti.Controls.Add(Me.fra5Milling)
		Me.fraMulti.Controls.Add(Me.cboMulti)
		Me.fraMulti.Controls.Add(Me.fraXMilling)
		Me.fraMulti.Controls.Add(Me.fraYMilling)
		Me.fraMulti.Controls.Add(Me.lblTiltTrailing)
		Me.fraMulti.Controls.Add(Me.lblRotateTrailing)
		Me.fraMulti.Controls.Add(Me.lblTilt)
		Me.fraMulti.Controls.Add(Me.lblRotation)
		Me.fraMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMulti.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMulti.Location = New System.Drawing.Point(348, 197)
		Me.fraMulti.Name = "fraMulti"
		Me.fraMulti.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMulti.Size = New System.Drawing.Size(345, 287)
		Me.fraMulti.TabIndex = 447
		Me.fraMulti.TabStop = False
		Me.fraMulti.Text = "Multiaxis Milling"
		Me._fraMultiType_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraMultiType_2.Controls.Add(Me._optMulti_5)
		Me._fraMultiType_2.Controls.Add(Me._optMulti_4)
		Me._fraMultiType_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMultiType_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMultiType.SetIndex(Me._fraMultiType_2, CType(2, Short))
		Me._fraMultiType_2.Location = New System.Drawing.Point(180, 137)
		Me._fraMultiType_2.Name = "_fraMultiType_2"
		Me._fraMultiType_2.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMultiType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMultiType_2.Size = New System.Drawing.Size(153, 75)
		Me._fraMultiType_2.TabIndex = 505
		Me._fraMultiType_2.TabStop = False
		Me._fraMultiType_2.Text = "Rotation Direction"
		Me._optMulti_5.BackColor = System.Drawing.SystemColors.Control
		Me._optMulti_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMulti_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMulti_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMulti.SetIndex(Me._optMulti_5, CType(5, Short))
		Me._optMulti_5.Location = New System.Drawing.Point(12, 33)
		Me._optMulti_5.Name = "_optMulti_5"
		Me._optMulti_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMulti_5.Size = New System.Drawing.Size(133, 16)
		Me._optMulti_5.TabIndex = 507
		Me._optMulti_5.TabStop = True
		Me._optMulti_5.Text = "CCW rotation positive"
		Me._optMulti_5.UseVisualStyleBackColor = False
		Me._optMulti_4.BackColor = System.Drawing.SystemColors.Control
		Me._optMulti_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMulti_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMulti_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMulti.SetIndex(Me._optMulti_4, CType(4, Short))
		Me._optMulti_4.Location = New System.Drawing.Point(12, 19)
		Me._optMulti_4.Name = "_optMulti_4"
		Me._optMulti_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMulti_4.Size = New System.Drawing.Size(133, 16)
		Me._optMulti_4.TabIndex = 506
		Me._optMulti_4.TabStop = True
		Me._optMulti_4.Text = "CW rotation positive"
		Me._optMulti_4.UseVisualStyleBackColor = False
		Me._fraMultiType_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMultiType_1.Controls.Add(Me._optMulti_3)
		Me._fraMultiType_1.Controls.Add(Me._optMulti_2)
		Me._fraMultiType_1.Controls.Add(Me._optMulti_1)
		Me._fraMultiType_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMultiType_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMultiType.SetIndex(Me._fraMultiType_1, CType(1, Short))
		Me._fraMultiType_1.Location = New System.Drawing.Point(12, 137)
		Me._fraMultiType_1.Name = "_fraMultiType_1"
		Me._fraMultiType_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMultiType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMultiType_1.Size = New System.Drawing.Size(157, 75)
		Me._fraMultiType_1.TabIndex = 501
		Me._fraMultiType_1.TabStop = False
		Me._fraMultiType_1.Text = "Multiaxis Type"
		Me._optMulti_3.BackColor = System.Drawing.SystemColors.Control
		Me._optMulti_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMulti_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMulti_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMulti.SetIndex(Me._optMulti_3, CType(3, Short))
		Me._optMulti_3.Location = New System.Drawing.Point(12, 48)
		Me._optMulti_3.Name = "_optMulti_3"
		Me._optMulti_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMulti_3.Size = New System.Drawing.Size(133, 16)
		Me._optMulti_3.TabIndex = 504
		Me._optMulti_3.TabStop = True
		Me._optMulti_3.Text = "Absolute output"
		Me._optMulti_3.UseVisualStyleBackColor = False
		Me._optMulti_2.BackColor = System.Drawing.SystemColors.Control
		Me._optMulti_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMulti_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMulti_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMulti.SetIndex(Me._optMulti_2, CType(2, Short))
		Me._optMulti_2.Location = New System.Drawing.Point(12, 33)
		Me._optMulti_2.Name = "_optMulti_2"
		Me._optMulti_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMulti_2.Size = New System.Drawing.Size(133, 16)
		Me._optMulti_2.TabIndex = 503
		Me._optMulti_2.TabStop = True
		Me._optMulti_2.Text = "Between 360 - (-360)"
		Me._optMulti_2.UseVisualStyleBackColor = False
		Me._optMulti_1.BackColor = System.Drawing.SystemColors.Control
		Me._optMulti_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMulti_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMulti_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMulti.SetIndex(Me._optMulti_1, CType(1, Short))
		Me._optMulti_1.Location = New System.Drawing.Point(12, 19)
		Me._optMulti_1.Name = "_optMulti_1"
		Me._optMulti_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMulti_1.Size = New System.Drawing.Size(133, 16)
		Me._optMulti_1.TabIndex = 502
		Me._optMulti_1.TabStop = True
		Me._optMulti_1.Text = "Incremental output"
		Me._optMulti_1.UseVisualStyleBackColor = False
		Me.txtTiltTrailing.AcceptsReturn = True
		Me.txtTiltTrailing.BackColor = System.Drawing.SystemColors.Window
		Me.txtTiltTrailing.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTiltTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTiltTrailing.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTiltTrailing.Location = New System.Drawing.Point(276, 260)
		Me.txtTiltTrailing.MaxLength = 0
		Me.txtTiltTrailing.Name = "txtTiltTrailing"
		Me.txtTiltTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTiltTrailing.Size = New System.Drawing.Size(57, 20)
		Me.txtTiltTrailing.TabIndex = 41
		Me.txtRotateTrailing.AcceptsReturn = True
		Me.txtRotateTrailing.BackColor = System.Drawing.SystemColors.Window
		Me.txtRotateTrailing.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRotateTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRotateTrailing.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRotateTrailing.Location = New System.Drawing.Point(276, 238)
		Me.txtRotateTrailing.MaxLength = 0
		Me.txtRotateTrailing.Name = "txtRotateTrailing"
		Me.txtRotateTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRotateTrailing.Size = New System.Drawing.Size(57, 20)
		Me.txtRotateTrailing.TabIndex = 40
		Me.txtTilt.AcceptsReturn = True
		Me.txtTilt.BackColor = System.Drawing.SystemColors.Window
		Me.txtTilt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTilt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTilt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTilt.Location = New System.Drawing.Point(116, 260)
		Me.txtTilt.MaxLength = 0
		Me.txtTilt.Name = "txtTilt"
		Me.txtTilt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTilt.Size = New System.Drawing.Size(57, 20)
		Me.txtTilt.TabIndex = 39
		Me.txtRotation.AcceptsReturn = True
		Me.txtRotation.BackColor = System.Drawing.SystemColors.Window
		Me.txtRotation.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRotation.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRotation.Location = New System.Drawing.Point(116, 238)
		Me.txtRotation.MaxLength = 0
		Me.txtRotation.Name = "txtRotation"
		Me.txtRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRotation.Size = New System.Drawing.Size(57, 20)
		Me.txtRotation.TabIndex = 38
		Me.chkMulti.BackColor = System.Drawing.SystemColors.Control
		Me.chkMulti.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMulti.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMulti.Location = New System.Drawing.Point(28, 26)
		Me.chkMulti.Name = "chkMulti"
		Me.chkMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkMulti.Size = New System.Drawing.Size(77, 16)
		Me.chkMulti.TabIndex = 29
		Me.chkMulti.Text = "None"
		Me.chkMulti.UseVisualStyleBackColor = False
		Me.fra5Milling.BackColor = System.Drawing.SystemColors.Control
		Me.fra5Milling.Controls.Add(Me._opt5Axis_2)
		Me.fra5Milling.Controls.Add(Me._opt5Axis_1)
		Me.fra5Milling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fra5Milling.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fra5Milling.Location = New System.Drawing.Point(12, 56)
		Me.fra5Milling.Name = "fra5Milling"
		Me.fra5Milling.Padding = New System.Windows.Forms.Padding(0)
		Me.fra5Milling.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fra5Milling.Size = New System.Drawing.Size(89, 64)
		Me.fra5Milling.TabIndex = 451
		Me.fra5Milling.TabStop = False
		Me.fra5Milling.Text = "5 Axis Milling"
		Me._opt5Axis_2.BackColor = System.Drawing.SystemColors.Control
		Me._opt5Axis_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._opt5Axis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._opt5Axis_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt5Axis.SetIndex(Me._opt5Axis_2, CType(2, Short))
		Me._opt5Axis_2.Location = New System.Drawing.Point(16, 30)
		Me._opt5Axis_2.Name = "_opt5Axis_2"
		Me._opt5Axis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._opt5Axis_2.Size = New System.Drawing.Size(65, 16)
		Me._opt5Axis_2.TabIndex = 31
		Me._opt5Axis_2.TabStop = True
		Me._opt5Axis_2.Text = "True"
		Me._opt5Axis_2.UseVisualStyleBackColor = False
		Me._opt5Axis_1.BackColor = System.Drawing.SystemColors.Control
		Me._opt5Axis_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._opt5Axis_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._opt5Axis_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt5Axis.SetIndex(Me._opt5Axis_1, CType(1, Short))
		Me._opt5Axis_1.Location = New System.Drawing.Point(16, 15)
		Me._opt5Axis_1.Name = "_opt5Axis_1"
		Me._opt5Axis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._opt5Axis_1.Size = New System.Drawing.Size(65, 16)
		Me._opt5Axis_1.TabIndex = 30
		Me._opt5Axis_1.TabStop = True
		Me._opt5Axis_1.Text = "False"
		Me._opt5Axis_1.UseVisualStyleBackColor = False
		Me.cboMulti.BackColor = System.Drawing.SystemColors.Window
		Me.cboMulti.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboMulti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboMulti.Enabled = False
		Me.cboMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboMulti.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboMulti.Location = New System.Drawing.Point(112, 22)
		Me.cboMulti.Name = "cboMulti"
		Me.cboMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboMulti.Size = New System.Drawing.Size(221, 21)
		Me.cboMulti.TabIndex = 450
		Me.cboMulti.TabStop = False
		Me.fraXMilling.BackColor = System.Drawing.SystemColors.Control
		Me.fraXMilling.Controls.Add(Me._optXAxis_1)
		Me.fraXMilling.Controls.Add(Me._optXAxis_2)
		Me.fraXMilling.Controls.Add(Me._optXAxis_3)
		Me.fraXMilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraXMilling.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraXMilling.Location = New System.Drawing.Point(112, 56)
		Me.fraXMilling.Name = "fraXMilling"
		Me.fraXMilling.Padding = New System.Windows.Forms.Padding(0)
		Me.fraXMilling.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraXMilling.Size = New System.Drawing.Size(105, 64)
		Me.fraXMilling.TabIndex = 449
		Me.fraXMilling.TabStop = False
		Me.fraXMilling.Text = "4 Axis X Milling"
		Me._optXAxis_1.BackColor = System.Drawing.SystemColors.Control
		Me._optXAxis_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optXAxis_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optXAxis_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optXAxis.SetIndex(Me._optXAxis_1, CType(1, Short))
		Me._optXAxis_1.Location = New System.Drawing.Point(16, 15)
		Me._optXAxis_1.Name = "_optXAxis_1"
		Me._optXAxis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optXAxis_1.Size = New System.Drawing.Size(81, 16)
		Me._optXAxis_1.TabIndex = 32
		Me._optXAxis_1.TabStop = True
		Me._optXAxis_1.Text = "False"
		Me._optXAxis_1.UseVisualStyleBackColor = False
		Me._optXAxis_2.BackColor = System.Drawing.SystemColors.Control
		Me._optXAxis_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optXAxis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optXAxis_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optXAxis.SetIndex(Me._optXAxis_2, CType(2, Short))
		Me._optXAxis_2.Location = New System.Drawing.Point(16, 30)
		Me._optXAxis_2.Name = "_optXAxis_2"
		Me._optXAxis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optXAxis_2.Size = New System.Drawing.Size(81, 16)
		Me._optXAxis_2.TabIndex = 33
		Me._optXAxis_2.TabStop = True
		Me._optXAxis_2.Text = "True"
		Me._optXAxis_2.UseVisualStyleBackColor = False
		Me._optXAxis_3.BackColor = System.Drawing.SystemColors.Control
		Me._optXAxis_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optXAxis_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optXAxis_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optXAxis.SetIndex(Me._optXAxis_3, CType(3, Short))
		Me._optXAxis_3.Location = New System.Drawing.Point(16, 45)
		Me._optXAxis_3.Name = "_optXAxis_3"
		Me._optXAxis_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optXAxis_3.Size = New System.Drawing.Size(81, 16)
		Me._optXAxis_3.TabIndex = 34
		Me._optXAxis_3.TabStop = True
		Me._optXAxis_3.Text = "Center"
		Me._optXAxis_3.UseVisualStyleBackColor = False
		Me.fraYMilling.BackColor = System.Drawing.SystemColors.Control
		Me.fraYMilling.Controls.Add(Me._optYAxis_1)
		Me.fraYMilling.Controls.Add(Me._optYAxis_2)
		Me.fraYMilling.Controls.Add(Me._optYAxis_3)
		Me.fraYMilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraYMilling.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraYMilling.Location = New System.Drawing.Point(228, 56)
		Me.fraYMilling.Name = "fraYMilling"
		Me.fraYMilling.Padding = New System.Windows.Forms.Padding(0)
		Me.fraYMilling.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraYMilling.Size = New System.Drawing.Size(105, 64)
		Me.fraYMilling.TabIndex = 448
		Me.fraYMilling.TabStop = False
		Me.fraYMilling.Text = "4 Axis Y Milling"
		Me._optYAxis_1.BackColor = System.Drawing.SystemColors.Control
		Me._optYAxis_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYAxis_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYAxis_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYAxis.SetIndex(Me._optYAxis_1, CType(1, Short))
		Me._optYAxis_1.Location = New System.Drawing.Point(16, 15)
		Me._optYAxis_1.Name = "_optYAxis_1"
		Me._optYAxis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYAxis_1.Size = New System.Drawing.Size(81, 16)
		Me._optYAxis_1.TabIndex = 35
		Me._optYAxis_1.TabStop = True
		Me._optYAxis_1.Text = "False"
		Me._optYAxis_1.UseVisualStyleBackColor = False
		Me._optYAxis_2.BackColor = System.Drawing.SystemColors.Control
		Me._optYAxis_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYAxis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYAxis_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYAxis.SetIndex(Me._optYAxis_2, CType(2, Short))
		Me._optYAxis_2.Location = New System.Drawing.Point(16, 30)
		Me._optYAxis_2.Name = "_optYAxis_2"
		Me._optYAxis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYAxis_2.Size = New System.Drawing.Size(81, 16)
		Me._optYAxis_2.TabIndex = 36
		Me._optYAxis_2.TabStop = True
		Me._optYAxis_2.Text = "True"
		Me._optYAxis_2.UseVisualStyleBackColor = False
		Me._optYAxis_3.BackColor = System.Drawing.SystemColors.Control
		Me._optYAxis_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optYAxis_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optYAxis_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optYAxis.SetIndex(Me._optYAxis_3, CType(3, Short))
		Me._optYAxis_3.Location = New System.Drawing.Point(16, 45)
		Me._optYAxis_3.Name = "_optYAxis_3"
		Me._optYAxis_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optYAxis_3.Size = New System.Drawing.Size(81, 16)
		Me._optYAxis_3.TabIndex = 37
		Me._optYAxis_3.TabStop = True
		Me._optYAxis_3.Text = "Center"
		Me._optYAxis_3.UseVisualStyleBackColor = False
		Me.lblTiltTrailing.BackColor = System.Drawing.SystemColors.Control
		Me.lblTiltTrailing.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTiltTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTiltTrailing.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTiltTrailing.Location = New System.Drawing.Point(188, 264)
		Me.lblTiltTrailing.Name = "lblTiltTrailing"
		Me.lblTiltTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTiltTrailing.Size = New System.Drawing.Size(85, 16)
		Me.lblTiltTrailing.TabIndex = 490
		Me.lblTiltTrailing.Text = "Trailing Label"
		Me.lblRotateTrailing.BackColor = System.Drawing.SystemColors.Control
		Me.lblRotateTrailing.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRotateTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRotateTrailing.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRotateTrailing.Location = New System.Drawing.Point(188, 241)
		Me.lblRotateTrailing.Name = "lblRotateTrailing"
		Me.lblRotateTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRotateTrailing.Size = New System.Drawing.Size(85, 16)
		Me.lblRotateTrailing.TabIndex = 489
		Me.lblRotateTrailing.Text = "Trailing Label"
		Me.lblTilt.BackColor = System.Drawing.SystemColors.Control
		Me.lblTilt.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTilt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTilt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTilt.Location = New System.Drawing.Point(12, 264)
		Me.lblTilt.Name = "lblTilt"
		Me.lblTilt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTilt.Size = New System.Drawing.Size(101, 12)
		Me.lblTilt.TabIndex = 469
		Me.lblTilt.Text = "Tilt Axis Label"
		Me.lblRotation.BackColor = System.Drawing.SystemColors.Control
		Me.lblRotation.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRotation.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRotation.Location = New System.Drawing.Point(12, 241)
		Me.lblRotation.Name = "lblRotation"
		Me.lblRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRotation.Size = New System.Drawing.Size(102, 12)
		Me.lblRotation.TabIndex = 468
		Me.lblRotation.Text = "Rotation Axis Label"
		Me.fraFormat.BackColor = System.Drawing.SystemColors.Control
		Me.fraFormat.Controls.Add(Me.fraMetric)
		Me.fraFormat.Controls.Add(Me.fraInteger)
		Me.fraFormat.Controls.Add(Me.fraGlobal)
		Me.fraFormat.Controls.Add(Me.fraNumber)
		Me.fraFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraFormat.Location = New System.Drawing.Point(12, 26)
		Me.fraFormat.Name = "fraFormat"
		Me.fraFormat.Padding = New System.Windows.Forms.Padding(0)
		Me.fraFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraFormat.Size = New System.Drawing.Size(325, 168)
		Me.fraFormat.TabIndex = 259
		Me.fraFormat.TabStop = False
		Me.fraFormat.Text = "Format"
		Me.fraMetric.BackColor = System.Drawing.SystemColors.Control
		Me.fraMetric.Controls.Add(Me._cboMetric_1)
		Me.fraMetric.Controls.Add(Me.lblShiftPlaces)
		Me.fraMetric.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMetric.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMetric.Location = New System.Drawing.Point(136, 108)
		Me.fraMetric.Name = "fraMetric"
		Me.fraMetric.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMetric.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMetric.Size = New System.Drawing.Size(177, 49)
		Me.fraMetric.TabIndex = 266
		Me.fraMetric.TabStop = False
		Me.fraMetric.Text = "Metric Place Shift"
		Me._cboMetric_1.BackColor = System.Drawing.SystemColors.Window
		Me._cboMetric_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboMetric_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboMetric_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboMetric.SetIndex(Me._cboMetric_1, CType(1, Short))
		Me._cboMetric_1.Location = New System.Drawing.Point(120, 15)
		Me._cboMetric_1.Name = "_cboMetric_1"
		Me._cboMetric_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboMetric_1.Size = New System.Drawing.Size(41, 21)
		Me._cboMetric_1.TabIndex = 13
		Me.lblShiftPlaces.BackColor = System.Drawing.SystemColors.Control
		Me.lblShiftPlaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblShiftPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblShiftPlaces.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblShiftPlaces.Location = New System.Drawing.Point(12, 19)
		Me.lblShiftPlaces.Name = "lblShiftPlaces"
		Me.lblShiftPlaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblShiftPlaces.Size = New System.Drawing.Size(101, 12)
		Me.lblShiftPlaces.TabIndex = 496
		Me.lblShiftPlaces.Text = "Shift Places"
		Me.fraInteger.BackColor = System.Drawing.SystemColors.Control
		Me.fraInteger.Controls.Add(Me._chkIntFormat_2)
		Me.fraInteger.Controls.Add(Me._chkIntFormat_1)
		Me.fraInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraInteger.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraInteger.Location = New System.Drawing.Point(12, 100)
		Me.fraInteger.Name = "fraInteger"
		Me.fraInteger.Padding = New System.Windows.Forms.Padding(0)
		Me.fraInteger.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraInteger.Size = New System.Drawing.Size(113, 57)
		Me.fraInteger.TabIndex = 265
		Me.fraInteger.TabStop = False
		Me.fraInteger.Text = "Integer Format"
		Me._chkIntFormat_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkIntFormat_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIntFormat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIntFormat_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntFormat.SetIndex(Me._chkIntFormat_2, CType(2, Short))
		Me._chkIntFormat_2.Location = New System.Drawing.Point(12, 30)
		Me._chkIntFormat_2.Name = "_chkIntFormat_2"
		Me._chkIntFormat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIntFormat_2.Size = New System.Drawing.Size(97, 16)
		Me._chkIntFormat_2.TabIndex = 9
		Me._chkIntFormat_2.Text = "Trailing Zeros"
		Me._chkIntFormat_2.UseVisualStyleBackColor = False
		Me._chkIntFormat_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkIntFormat_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIntFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIntFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntFormat.SetIndex(Me._chkIntFormat_1, CType(1, Short))
		Me._chkIntFormat_1.Location = New System.Drawing.Point(12, 15)
		Me._chkIntFormat_1.Name = "_chkIntFormat_1"
		Me._chkIntFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIntFormat_1.Size = New System.Drawing.Size(97, 16)
		Me._chkIntFormat_1.TabIndex = 8
		Me._chkIntFormat_1.Text = "Leading Zeros"
		Me._chkIntFormat_1.UseVisualStyleBackColor = False
		Me.fraGlobal.BackColor = System.Drawing.SystemColors.Control
		Me.fraGlobal.Controls.Add(Me._cboGlobal_3)
		Me.fraGlobal.Controls.Add(Me._cboGlobal_2)
		Me.fraGlobal.Controls.Add(Me._cboGlobal_1)
		Me.fraGlobal.Controls.Add(Me.lblIntLeft)
		Me.fraGlobal.Controls.Add(Me.lblRightDec)
		Me.fraGlobal.Controls.Add(Me.lblLeftDec)
		Me.fraGlobal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraGlobal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGlobal.Location = New System.Drawing.Point(136, 15)
		Me.fraGlobal.Name = "fraGlobal"
		Me.fraGlobal.Padding = New System.Windows.Forms.Padding(0)
		Me.fraGlobal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraGlobal.Size = New System.Drawing.Size(177, 86)
		Me.fraGlobal.TabIndex = 261
		Me.fraGlobal.TabStop = False
		Me.fraGlobal.Text = "Global Places"
		Me._cboGlobal_3.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(Me._cboGlobal_3, CType(3, Short))
		Me._cboGlobal_3.Location = New System.Drawing.Point(120, 56)
		Me._cboGlobal_3.Name = "_cboGlobal_3"
		Me._cboGlobal_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_3.Size = New System.Drawing.Size(41, 21)
		Me._cboGlobal_3.TabIndex = 12
		Me._cboGlobal_2.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(Me._cboGlobal_2, CType(2, Short))
		Me._cboGlobal_2.Location = New System.Drawing.Point(120, 33)
		Me._cboGlobal_2.Name = "_cboGlobal_2"
		Me._cboGlobal_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_2.Size = New System.Drawing.Size(41, 21)
		Me._cboGlobal_2.TabIndex = 11
		Me._cboGlobal_1.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(Me._cboGlobal_1, CType(1, Short))
		Me._cboGlobal_1.Location = New System.Drawing.Point(120, 11)
		Me._cboGlobal_1.Name = "_cboGlobal_1"
		Me._cboGlobal_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_1.Size = New System.Drawing.Size(41, 21)
		Me._cboGlobal_1.TabIndex = 10
		Me.lblIntLeft.BackColor = System.Drawing.SystemColors.Control
		Me.lblIntLeft.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIntLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIntLeft.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIntLeft.Location = New System.Drawing.Point(16, 59)
		Me.lblIntLeft.Name = "lblIntLeft"
		Me.lblIntLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIntLeft.Size = New System.Drawing.Size(101, 16)
		Me.lblIntLeft.TabIndex = 264
		Me.lblIntLeft.Text = "Interger Left Places"
		Me.lblRightDec.BackColor = System.Drawing.SystemColors.Control
		Me.lblRightDec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRightDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRightDec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRightDec.Location = New System.Drawing.Point(16, 37)
		Me.lblRightDec.Name = "lblRightDec"
		Me.lblRightDec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRightDec.Size = New System.Drawing.Size(101, 16)
		Me.lblRightDec.TabIndex = 263
		Me.lblRightDec.Text = "Right Places"
		Me.lblLeftDec.BackColor = System.Drawing.SystemColors.Control
		Me.lblLeftDec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLeftDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLeftDec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLeftDec.Location = New System.Drawing.Point(16, 15)
		Me.lblLeftDec.Name = "lblLeftDec"
		Me.lblLeftDec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLeftDec.Size = New System.Drawing.Size(101, 16)
		Me.lblLeftDec.TabIndex = 262
		Me.lblLeftDec.Text = "Left Places"
		Me.fraNumber.BackColor = System.Drawing.SystemColors.Control
		Me.fraNumber.Controls.Add(Me._chkNumFormat_1)
		Me.fraNumber.Controls.Add(Me._chkNumFormat_3)
		Me.fraNumber.Controls.Add(Me._chkNumFormat_2)
		Me.fraNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraNumber.Location = New System.Drawing.Point(12, 15)
		Me.fraNumber.Name = "fraNumber"
		Me.fraNumber.Padding = New System.Windows.Forms.Padding(0)
		Me.fraNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraNumber.Size = New System.Drawing.Size(113, 75)
		Me.fraNumber.TabIndex = 260
		Me.fraNumber.TabStop = False
		Me.fraNumber.Text = "Number Format"
		Me._chkNumFormat_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(Me._chkNumFormat_1, CType(1, Short))
		Me._chkNumFormat_1.Location = New System.Drawing.Point(12, 15)
		Me._chkNumFormat_1.Name = "_chkNumFormat_1"
		Me._chkNumFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_1.Size = New System.Drawing.Size(97, 16)
		Me._chkNumFormat_1.TabIndex = 5
		Me._chkNumFormat_1.Text = "Leading Zeros"
		Me._chkNumFormat_1.UseVisualStyleBackColor = False
		Me._chkNumFormat_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(Me._chkNumFormat_3, CType(3, Short))
		Me._chkNumFormat_3.Location = New System.Drawing.Point(12, 45)
		Me._chkNumFormat_3.Name = "_chkNumFormat_3"
		Me._chkNumFormat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_3.Size = New System.Drawing.Size(97, 16)
		Me._chkNumFormat_3.TabIndex = 7
		Me._chkNumFormat_3.Text = "Decimals"
		Me._chkNumFormat_3.UseVisualStyleBackColor = False
		Me._chkNumFormat_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(Me._chkNumFormat_2, CType(2, Short))
		Me._chkNumFormat_2.Location = New System.Drawing.Point(12, 30)
		Me._chkNumFormat_2.Name = "_chkNumFormat_2"
		Me._chkNumFormat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_2.Size = New System.Drawing.Size(97, 16)
		Me._chkNumFormat_2.TabIndex = 6
		Me._chkNumFormat_2.Text = "Trailing Zeros"
		Me._chkNumFormat_2.UseVisualStyleBackColor = False
		Me.fraMisc.BackColor = System.Drawing.SystemColors.Control
		Me.fraMisc.Controls.Add(Me.txtMaxLine)
		Me.fraMisc.Controls.Add(Me.chkSpaces)
		Me.fraMisc.Controls.Add(Me.chkHelical)
		Me.fraMisc.Controls.Add(Me.lblMaxLine)
		Me.fraMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMisc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMisc.Location = New System.Drawing.Point(12, 290)
		Me.fraMisc.Name = "fraMisc"
		Me.fraMisc.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMisc.Size = New System.Drawing.Size(325, 60)
		Me.fraMisc.TabIndex = 258
		Me.fraMisc.TabStop = False
		Me.fraMisc.Text = "Miscellaneous"
		Me.txtMaxLine.AcceptsReturn = True
		Me.txtMaxLine.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxLine.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxLine.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxLine.Location = New System.Drawing.Point(148, 33)
		Me.txtMaxLine.MaxLength = 0
		Me.txtMaxLine.Name = "txtMaxLine"
		Me.txtMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region 
End Class
