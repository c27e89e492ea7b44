Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._mnuEDMEditor_3.Text = "EDM Editor Help"
		Me.barFile10.Name = "barFile10"
		Me.barFile10.Size = New System.Drawing.Size(197, 6)
		Me.mnuECEditor.Name = "mnuECEditor"
		Me.mnuECEditor.Size = New System.Drawing.Size(200, 22)
		Me.mnuECEditor.Text = "EC Post Editor"
		Me.barFile6.Name = "barFile6"
		Me.barFile6.Size = New System.Drawing.Size(197, 6)
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.ShortcutKeys = System.Windows.Forms.Keys.None
		Me.mnuExit.Size = New System.Drawing.Size(200, 22)
		Me.mnuExit.Text = "E&xit"
		Me.barFile7.Name = "barFile7"
		Me.barFile7.Size = New System.Drawing.Size(197, 6)
		Me.barFile7.Visible = False
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_0, CType(0, Short))
		Me._mnuFileArray_0.Name = "_mnuFileArray_0"
		Me._mnuFileArray_0.Size = New System.Drawing.Size(200, 22)
		Me._mnuFileArray_0.Text = "File"
		Me._mnuFileArray_0.Visible = False
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_1, CType(1, Short))
		Me._mnuFileArray_1.Name = "_mnuFileArray_1"
		Me._mnuFileArray_1.Size = New System.Drawing.Size(200, 22)
		Me._mnuFileArray_1.Text = "File"
		Me._mnuFileArray_1.Visible = False
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_2, CType(2, Short))
		Me._mnuFileArray_2.Name = "_mnuFileArray_2"
		Me._mnuFileArray_2.Size = New System.Drawing.Size(200, 22)
		Me._mnuFileArray_2.Text = "File"
		Me._mnuFileArray_2.Visible = False
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_3, CType(3, Short))
		Me._mnuFileArray_3.Name = "_mnuFileArray_3"
		Me._mnuFileArray_3.Size = New System.Drawing.Size(200, 22)
		Me._mnuFileArray_3.Text = "File"
		Me._mnuFileArray_3.Visible = False
		Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.mnuUndo, Me.EditBar1, Me.mnuCut, Me.mnuCopy, Me.mnuPaste})
		Me.mnuEdit.Name = "mnuEdit"
		Me.mnuEdit.Size = New System.Drawing.Size(39, 20)
		Me.mnuEdit.Text = "&Edit"
		Me.mnuUndo.Name = "mnuUndo"
		Me.mnuUndo.ShortcutKeys = CType(System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Back,System.Windows.Forms.Keys)
		Me.mnuUndo.Size = New System.Drawing.Size(158, 22)
		Me.mnuUndo.Text = "&Undo"
		Me.EditBar1.Name = "EditBar1"
		Me.EditBar1.Size = New System.Drawing.Size(155, 6)
		Me.mnuCut.Name = "mnuCut"
		Me.mnuCut.ShortcutKeys = CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X,System.Windows.Forms.Keys)
		Me.mnuCut.Size = New System.Drawing.Size(158, 22)
		Me.mnuCut.Text = "Cu&t"
		Me.mnuCopy.Name = "mnuCopy"
		Me.mnuCopy.ShortcutKeys = CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C,System.Windows.Forms.Keys)
		Me.mnuCopy.Size = New System.Drawing.Size(158, 22)
		Me.mnuCopy.Text = "&Copy"
		Me.mnuPaste.Name = "mnuPaste"
		Me.mnuPaste.ShortcutKeys = CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V,System.Windows.Forms.Keys)
		Me.mnuPaste.Size = New System.Drawing.Size(158, 22)
		Me.mnuPaste.Text = "&Paste"
		Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.mnuContents, Me.mnuTurnContents, Me.mnuEDMPostReference, Me.mnuAllCommands, Me.helpBar1, Me.mnuAbout})
		Me.mnuHelp.Name = "mnuHelp"
		Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
		Me.mnuHelp.Text = "&Help"
		Me.mnuContents.Name = "mnuContents"
		Me.mnuContents.Size = New System.Drawing.Size(221, 22)
		Me.mnuContents.Text = "&Milling Contents and Index"
		Me.mnuTurnContents.Name = "mnuTurnContents"
		Me.mnuTurnContents.Size = New System.Drawing.Size(221, 22)
		Me.mnuTurnContents.Text = "&Turning Contents and Index"
		Me.mnuEDMPostReference.Name = "mnuEDMPostReference"
		Me.mnuEDMPostReference.Size = New System.Drawing.Size(221, 22)
		Me.mnuEDMPostReference.Text = "EDM Post Reference"
		Me.mnuAllCommands.Name = "mnuAllCommands"
		Me.mnuAllCommands.Size = New System.Drawing.Size(221, 22)
		Me.mnuAllCommands.Text = "Complete Reference Guide"
		Me.helpBar1.Name = "helpBar1"
		Me.helpBar1.Size = New System.Drawing.Size(218, 6)
		Me.mnuAbout.Name = "mnuAbout"
		Me.mnuAbout.Size = New System.Drawing.Size(221, 22)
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
		Me.lblMachineCode.Size = New System.Drawing.Size(229, 12)
		Me.lblMachineCode.TabIndex = 258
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
		Me.fraMachName.TabIndex = 289
		Me.fraMachName.TabStop = false
		Me.fraMachName.Text = "Machine Name"
		Me.txtTraverse.AcceptsReturn = true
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
		Me.txtMillHome.AcceptsReturn = true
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
		Me.txtMachineName.AcceptsReturn = true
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
		Me.txtController.AcceptsReturn = true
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
		Me.lblTraverse.TabIndex = 295
		Me.lblTraverse.Text = "Traverse Rate"
		Me.lblMillHome.BackColor = System.Drawing.SystemColors.Control
		Me.lblMillHome.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMillHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMillHome.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMillHome.Location = New System.Drawing.Point(16, 67)
		Me.lblMillHome.Name = "lblMillHome"
		Me.lblMillHome.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMillHome.Size = New System.Drawing.Size(109, 12)
		Me.lblMillHome.TabIndex = 294
		Me.lblMillHome.Text = "Z Home"
		Me.lblControllerNAme.BackColor = System.Drawing.SystemColors.Control
		Me.lblControllerNAme.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblControllerNAme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblControllerNAme.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblControllerNAme.Location = New System.Drawing.Point(16, 45)
		Me.lblControllerNAme.Name = "lblControllerNAme"
		Me.lblControllerNAme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblControllerNAme.Size = New System.Drawing.Size(109, 12)
		Me.lblControllerNAme.TabIndex = 293
		Me.lblControllerNAme.Text = "Controller Name"
		Me.lblMachineName.BackColor = System.Drawing.SystemColors.Control
		Me.lblMachineName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachineName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMachineName.Location = New System.Drawing.Point(16, 22)
		Me.lblMachineName.Name = "lblMachineName"
		Me.lblMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMachineName.Size = New System.Drawing.Size(109, 12)
		Me.lblMachineName.TabIndex = 292
		Me.lblMachineName.Text = "Machine Name"
		Me.txtMachCode.AcceptsReturn = true
		Me.txtMachCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMachCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMachCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMachCode.Location = New System.Drawing.Point(16, 182)
		Me.txtMachCode.MaxLength = 0
		Me.txtMachCode.Multiline = true
		Me.txtMachCode.Name = "txtMachCode"
		Me.txtMachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtMachCode.Size = New System.Drawing.Size(389, 235)
		Me.txtMachCode.TabIndex = 291
		Me.txtMachCode.TabStop = false
		Me.txtMachCode.WordWrap = false
		Me._SSTab1_TabPage1.Controls.Add(Me.lblHeaderCode)
		Me._SSTab1_TabPage1.Controls.Add(Me.txtHeaderCode)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraMacros)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraArcs)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraMisc)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraFormat)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraMulti)
		Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
		Me._SSTab1_TabPage1.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage1.TabIndex = 1
		Me._SSTab1_TabPage1.Text = "Header"
		Me.lblHeaderCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeaderCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeaderCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHeaderCode.Location = New System.Drawing.Point(16, 364)
		Me.lblHeaderCode.Name = "lblHeaderCode"
		Me.lblHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeaderCode.Size = New System.Drawing.Size(313, 16)
		Me.lblHeaderCode.TabIndex = 266
		Me.lblHeaderCode.Text = "Header  Code:"
		Me.txtHeaderCode.AcceptsReturn = true
		Me.txtHeaderCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtHeaderCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtHeaderCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHeaderCode.Location = New System.Drawing.Point(12, 379)
		Me.txtHeaderCode.MaxLength = 0
		Me.txtHeaderCode.Multiline = true
		Me.txtHeaderCode.Name = "txtHeaderCode"
		Me.txtHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHeaderCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtHeaderCode.Size = New System.Drawing.Size(325, 109)
		Me.txtHeaderCode.TabIndex = 273
		Me.txtHeaderCode.TabStop = false
		Me.txtHeaderCode.WordWrap = false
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
		Me.fraMacros.TabIndex = 274
		Me.fraMacros.TabStop = false
		Me.fraMacros.Text = "Macros"
		Me.fraMacroRotate.BackColor = System.Drawing.SystemColors.Control
		Me.fraMacroRotate.Controls.Add(Me._chkMacroRotate_3)
		Me.fraMacroRotate.Controls.Add(Me._chkMacroRotate_2)
		Me.fraMacroRotate.Controls.Add(Me._chkMacroRotate_1)
		Me.fraMacroRotate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMacroRotate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMacroRotate.Location = New System.Drawing.Point(136, 15)
		Me.fraMacroRotate.Name = "fraMacroRotate"
		Me.fraMacroRotate.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMacroRotate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMacroRotate.Size = New System.Drawing.Size(177, 64)
		Me.fraMacroRotate.TabIndex = 276
		Me.fraMacroRotate.TabStop = false
		Me.fraMacroRotate.Text = "Macro Rotate"
		Me._chkMacroRotate_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkMacroRotate_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMacroRotate_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMacroRotate_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMacroRotate.SetIndex(Me._chkMacroRotate_3, CType(3, Short))
		Me._chkMacroRotate_3.Location = New System.Drawing.Point(12, 45)
		Me._chkMacroRotate_3.Name = "_chkMacroRotate_3"
		Me._chkMacroRotate_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMacroRotate_3.Size = New System.Drawing.Size(161, 16)
		Me._chkMacroRotate_3.TabIndex = 18
		Me._chkMacroRotate_3.Text = "Rotate About Z"
		Me._chkMacroRotate_3.UseVisualStyleBackColor = false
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
		Me._chkMacroRotate_2.UseVisualStyleBackColor = false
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
		Me._chkMacroRotate_1.UseVisualStyleBackColor = false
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
		Me.fraMacroCall.TabIndex = 275
		Me.fraMacroCall.TabStop = false
		Me.fraMacroCall.Text = "Macro Calls"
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
		Me._optMacroCall_2.TabStop = true
		Me._optMacroCall_2.Text = "False"
		Me._optMacroCall_2.UseVisualStyleBackColor = false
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
		Me._optMacroCall_1.TabStop = true
		Me._optMacroCall_1.Text = "True"
		Me._optMacroCall_1.UseVisualStyleBackColor = false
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
		Me.fraArcs.TabIndex = 277
		Me.fraArcs.TabStop = false
		Me.fraArcs.Text = "Arcs"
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
		Me.fraArcQuadrants.TabIndex = 279
		Me.fraArcQuadrants.TabStop = false
		Me.fraArcQuadrants.Text = "Arc Quadrants"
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
		Me._optQuad_5.TabStop = true
		Me._optQuad_5.Text = "Simulate with Linear Moves"
		Me._optQuad_5.UseVisualStyleBackColor = false
		Me._optQuad_4.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(Me._optQuad_4, CType(4, Short))
		Me._optQuad_4.Location = New System.Drawing.Point(16, 59)
		Me._optQuad_4.Name = "_optQuad_4"
		Me._optQuad_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_4.Size = New System.Drawing.Size(165, 16)
		Me._optQuad_4.TabIndex = 27
		Me._optQuad_4.TabStop = true
		Me._optQuad_4.Text = "360 Degrees (Full)"
		Me._optQuad_4.UseVisualStyleBackColor = false
		Me._optQuad_3.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(Me._optQuad_3, CType(3, Short))
		Me._optQuad_3.Location = New System.Drawing.Point(16, 45)
		Me._optQuad_3.Name = "_optQuad_3"
		Me._optQuad_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_3.Size = New System.Drawing.Size(165, 16)
		Me._optQuad_3.TabIndex = 26
		Me._optQuad_3.TabStop = true
		Me._optQuad_3.Text = "359 Degrees Max."
		Me._optQuad_3.UseVisualStyleBackColor = false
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
		Me._optQuad_2.TabStop = true
		Me._optQuad_2.Text = "180 Degrees Max."
		Me._optQuad_2.UseVisualStyleBackColor = false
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
		Me._optQuad_1.TabStop = true
		Me._optQuad_1.Text = "90 Degrees Max. (Quadrant)"
		Me._optQuad_1.UseVisualStyleBackColor = false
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
		Me.fraArcCenter.TabIndex = 278
		Me.fraArcCenter.TabStop = false
		Me.fraArcCenter.Text = "Arc Centers"
		Me._optArc_2.BackColor = System.Drawing.SystemColors.Control
		Me._optArc_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArc_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArc.SetIndex(Me._optArc_2, CType(2, Short))
		Me._optArc_2.Location = New System.Drawing.Point(16, 30)
		Me._optArc_2.Name = "_optArc_2"
		Me._optArc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArc_2.Size = New System.Drawing.Size(99, 16)
		Me._optArc_2.TabIndex = 23
		Me._optArc_2.TabStop = true
		Me._optArc_2.Text = "Radial - X,Y,R"
		Me._optArc_2.UseVisualStyleBackColor = false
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
		Me._optArc_1.TabStop = true
		Me._optArc_1.Text = "Center - X,Y,I,J"
		Me._optArc_1.UseVisualStyleBackColor = false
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
		Me.fraMisc.TabIndex = 280
		Me.fraMisc.TabStop = false
		Me.fraMisc.Text = "Miscellaneous"
		Me.txtMaxLine.AcceptsReturn = true
		Me.txtMaxLine.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxLine.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxLine.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxLine.Location = New System.Drawing.Point(148, 33)
		Me.txtMaxLine.MaxLength = 0
		Me.txtMaxLine.Name = "txtMaxLine"
		Me.txtMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxLine.Size = New System.Drawing.Size(49, 20)
		Me.txtMaxLine.TabIndex = 21
		Me.txtMaxLine.Text = "100"
		Me.chkSpaces.BackColor = System.Drawing.SystemColors.Control
		Me.chkSpaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSpaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSpaces.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpaces.Location = New System.Drawing.Point(152, 15)
		Me.chkSpaces.Name = "chkSpaces"
		Me.chkSpaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSpaces.Size = New System.Drawing.Size(169, 16)
		Me.chkSpaces.TabIndex = 20
		Me.chkSpaces.Text = "Spaces Between Commands"
		Me.chkSpaces.UseVisualStyleBackColor = false
		Me.chkHelical.BackColor = System.Drawing.SystemColors.Control
		Me.chkHelical.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkHelical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkHelical.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkHelical.Location = New System.Drawing.Point(24, 15)
		Me.chkHelical.Name = "chkHelical"
		Me.chkHelical.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkHelical.Size = New System.Drawing.Size(121, 16)
		Me.chkHelical.TabIndex = 19
		Me.chkHelical.Text = "Helical Leadins"
		Me.chkHelical.UseVisualStyleBackColor = false
		Me.lblMaxLine.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxLine.Location = New System.Drawing.Point(20, 37)
		Me.lblMaxLine.Name = "lblMaxLine"
		Me.lblMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxLine.Size = New System.Drawing.Size(120, 12)
		Me.lblMaxLine.TabIndex = 464
		Me.lblMaxLine.Text = "Maximum Line Length"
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
		Me.fraFormat.TabIndex = 281
		Me.fraFormat.TabStop = false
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
		Me.fraMetric.TabIndex = 288
		Me.fraMetric.TabStop = false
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
		Me.lblShiftPlaces.TabIndex = 499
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
		Me.fraInteger.TabIndex = 287
		Me.fraInteger.TabStop = false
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
		Me._chkIntFormat_2.UseVisualStyleBackColor = false
		Me._chkIntFormat_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkIntFormat_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIntFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIntFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntFormat.SetIndex(Me._chkIntFormat_1, CType(1, Short))
		Me._chkIntFormat_1.Location = New System.Drawing.Point(12, 15)
		Me._chkIntFormat_1.Name = "_chkIntFormat_1"
		Me._chkIntFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIntFormat_1.Size = New System.Drawing.Size(93, 16)
		Me._chkIntFormat_1.TabIndex = 8
		Me._chkIntFormat_1.Text = "Leading Zeros"
		Me._chkIntFormat_1.UseVisualStyleBackColor = false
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
		Me.fraGlobal.TabIndex = 283
		Me.fraGlobal.TabStop = false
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
		Me.lblIntLeft.TabIndex = 286
		Me.lblIntLeft.Text = "Interger Left Places"
		Me.lblRightDec.BackColor = System.Drawing.SystemColors.Control
		Me.lblRightDec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRightDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRightDec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRightDec.Location = New System.Drawing.Point(16, 37)
		Me.lblRightDec.Name = "lblRightDec"
		Me.lblRightDec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRightDec.Size = New System.Drawing.Size(101, 16)
		Me.lblRightDec.TabIndex = 285
		Me.lblRightDec.Text = "Right Places"
		Me.lblLeftDec.BackColor = System.Drawing.SystemColors.Control
		Me.lblLeftDec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLeftDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLeftDec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLeftDec.Location = New System.Drawing.Point(16, 15)
		Me.lblLeftDec.Name = "lblLeftDec"
		Me.lblLeftDec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLeftDec.Size = New System.Drawing.Size(97, 16)
		Me.lblLeftDec.TabIndex = 284
		Me.lblLeftDec.Text = "Left Places"
		Me.fraNumber.BackColor = System.Drawing.SystemColors.Control
		Me.fraNumber.Controls.Add(Me._chkNumFormat_3)
		Me.fraNumber.Controls.Add(Me._chkNumFormat_2)
		Me.fraNumber.Controls.Add(Me._chkNumFormat_1)
		Me.fraNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraNumber.Location = New System.Drawing.Point(12, 15)
		Me.fraNumber.Name = "fraNumber"
		Me.fraNumber.Padding = New System.Windows.Forms.Padding(0)
		Me.fraNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraNumber.Size = New System.Drawing.Size(113, 75)
		Me.fraNumber.TabIndex = 282
		Me.fraNumber.TabStop = false
		Me.fraNumber.Text = "Number Format"
		Me._chkNumFormat_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(Me._chkNumFormat_3, CType(3, Short))
		Me._chkNumFormat_3.Location = New System.Drawing.Point(12, 45)
		Me._chkNumFormat_3.Name = "_chkNumFormat_3"
		Me._chkNumFormat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_3.Size = New System.Drawing.Size(93, 16)
		Me._chkNumFormat_3.TabIndex = 7
		Me._chkNumFormat_3.Text = "Decimals"
		Me._chkNumFormat_3.UseVisualStyleBackColor = false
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
		Me._chkNumFormat_2.UseVisualStyleBackColor = false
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
		Me._chkNumFormat_1.UseVisualStyleBackColor = false
		Me.fraMulti.BackColor = System.Drawing.SystemColors.Control
		Me.fraMulti.Controls.Add(Me._fraMultiType_1)
		Me.fraMulti.Controls.Add(Me._fraMultiType_2)
		Me.fraMulti.Controls.Add(Me.txtRotateTrailing)
		Me.fraMulti.Controls.Add(Me.txtTiltTrailing)
		Me.fraMulti.Controls.Add(Me.txtRotation)
		Me.fraMulti.Controls.Add(Me.txtTilt)
		Me.fraMulti.Controls.Add(Me.chkMulti)
		Me.fraMulti.Controls.Add(Me.fra5Milling)
		Me.fraMulti.Controls.Add(Me.cboMulti)
		Me.fraMulti.Controls.Add(Me.fraXMilling)
		Me.fraMulti.Controls.Add(Me.fraYMilling)
		Me.fraMulti.Controls.Add(Me.lblRotateTrailing)
		Me.fraMulti.Controls.Add(Me.lblTiltTrailing)
		Me.fraMulti.Controls.Add(Me.lblRotation)
		Me.fraMulti.Controls.Add(Me.lblTilt)
		Me.fraMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMulti.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMulti.Location = New System.Drawing.Point(348, 197)
		Me.fraMulti.Name = "fraMulti"
		Me.fraMulti.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMulti.Size = New System.Drawing.Size(345, 291)
		Me.fraMulti.TabIndex = 447
		Me.fraMulti.TabStop = false
		Me.fraMulti.Text = "Multiaxis Milling"
		Me._fraMultiType_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMultiType_1.Controls.Add(Me._optMulti_1)
		Me._fraMultiType_1.Controls.Add(Me._optMulti_2)
		Me._fraMultiType_1.Controls.Add(Me._optMulti_3)
		Me._fraMultiType_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMultiType_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMultiType.SetIndex(Me._fraMultiType_1, CType(1, Short))
		Me._fraMultiType_1.Location = New System.Drawing.Point(12, 141)
		Me._fraMultiType_1.Name = "_fraMultiType_1"
		Me._fraMultiType_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMultiType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMultiType_1.Size = New System.Drawing.Size(157, 75)
		Me._fraMultiType_1.TabIndex = 508
		Me._fraMultiType_1.TabStop = false
		Me._fraMultiType_1.Text = "Multiaxis Type"
		Me._optMulti_1.BackColor = System.Drawing.SystemColors.Control
		Me._optMulti_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMulti_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMulti_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMulti.SetIndex(Me._optMulti_1, CType(1, Short))
		Me._optMulti_1.Location = New System.Drawing.Point(12, 19)
		Me._optMulti_1.Name = "_optMulti_1"
		Me._optMulti_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMulti_1.Size = New System.Drawing.Size(133, 16)
		Me._optMulti_1.TabIndex = 511
		Me._optMulti_1.TabStop = true
		Me._optMulti_1.Text = "Incremental output"
		Me._optMulti_1.UseVisualStyleBackColor = false
		Me._optMulti_2.BackColor = System.Drawing.SystemColors.Control
		Me._optMulti_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMulti_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMulti_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMulti.SetIndex(Me._optMulti_2, CType(2, Short))
		Me._optMulti_2.Location = New System.Drawing.Point(12, 33)
		Me._optMulti_2.Name = "_optMulti_2"
		Me._optMulti_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMulti_2.Size = New System.Drawing.Size(133, 16)
		Me._optMulti_2.TabIndex = 510
		Me._optMulti_2.TabStop = true
		Me._optMulti_2.Text = "Between 360 - (-360)"
		Me._optMulti_2.UseVisualStyleBackColor = false
		Me._optMulti_3.BackColor = System.Drawing.SystemColors.Control
		Me._optMulti_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMulti_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMulti_3.ForeColor = System.Drawing.SystemColors.ControlText
	End Sub
#End Region 
End Class
