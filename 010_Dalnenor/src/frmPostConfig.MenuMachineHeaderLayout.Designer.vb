Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        MainMenu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuHelp})
        MainMenu1.Location = New System.Drawing.Point(0, 0)
        MainMenu1.Name = "MainMenu1"
        MainMenu1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        MainMenu1.Size = New System.Drawing.Size(1455, 24)
        MainMenu1.TabIndex = 468
        mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDummy, Me.mnuNew, Me.mnuOpen, Me.barFile1, Me.mnuSave, Me.mnuSaveAs, Me.barFile2, Me.mnuDelete, Me.barFile3, Me.mnuCompile, Me.barFile4, Me.mnuPreferences, Me.barFile8, Me._mnuMPSEditor_1, Me._mnuMPSEditor_2, Me.barFile9, Me._mnuEDMEditor_1, Me._mnuEDMEditor_2, Me._mnuEDMEditor_3, Me.barFile10, Me.mnuECEditor, Me.barFile6, Me.mnuExit, Me.barFile7, Me._mnuFileArray_0, Me._mnuFileArray_1, Me._mnuFileArray_2, Me._mnuFileArray_3})
        mnuFile.Name = "mnuFile"
        mnuFile.Size = New System.Drawing.Size(35, 20)
        mnuFile.Text = "&File"
        mnuDummy.Enabled = False
        mnuDummy.Name = "mnuDummy"
        mnuDummy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        mnuDummy.Size = New System.Drawing.Size(187, 22)
        mnuDummy.Text = "&New"
        mnuNew.Name = "mnuNew"
        mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        mnuNew.Size = New System.Drawing.Size(187, 22)
        mnuNew.Text = "C&lose"
        mnuOpen.Name = "mnuOpen"
        mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        mnuOpen.Size = New System.Drawing.Size(187, 22)
        mnuOpen.Text = "&Open..."
        barFile1.Name = "barFile1"
        barFile1.Size = New System.Drawing.Size(184, 6)
        mnuSave.Name = "mnuSave"
        mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        mnuSave.Size = New System.Drawing.Size(187, 22)
        mnuSave.Text = "&Save Source..."
        mnuSaveAs.Name = "mnuSaveAs"
        mnuSaveAs.Size = New System.Drawing.Size(187, 22)
        mnuSaveAs.Text = "Save Source &As..."
        barFile2.Name = "barFile2"
        barFile2.Size = New System.Drawing.Size(184, 6)
        mnuDelete.Name = "mnuDelete"
        mnuDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        mnuDelete.Size = New System.Drawing.Size(187, 22)
        mnuDelete.Text = "&Delete..."
        barFile3.Name = "barFile3"
        barFile3.Size = New System.Drawing.Size(184, 6)
        mnuCompile.Name = "mnuCompile"
        mnuCompile.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        mnuCompile.Size = New System.Drawing.Size(187, 22)
        mnuCompile.Text = "&Compile Post"
        barFile4.Name = "barFile4"
        barFile4.Size = New System.Drawing.Size(184, 6)
        mnuPreferences.Name = "mnuPreferences"
        mnuPreferences.Size = New System.Drawing.Size(187, 22)
        mnuPreferences.Text = "&Preferences..."
        barFile8.Name = "barFile8"
        barFile8.Size = New System.Drawing.Size(184, 6)
        Me.mnuMPSEditor.SetIndex(Me._mnuMPSEditor_1, CType(1, Short))
        Me._mnuMPSEditor_1.Name = "_mnuMPSEditor_1"
        Me._mnuMPSEditor_1.Size = New System.Drawing.Size(187, 22)
        Me._mnuMPSEditor_1.Text = "Multaxis MPS File Editor"
        Me.mnuMPSEditor.SetIndex(Me._mnuMPSEditor_2, CType(2, Short))
        Me._mnuMPSEditor_2.Name = "_mnuMPSEditor_2"
        Me._mnuMPSEditor_2.Size = New System.Drawing.Size(187, 22)
        Me._mnuMPSEditor_2.Text = "Multaxis Simulator Help"
        barFile9.Name = "barFile9"
        barFile9.Size = New System.Drawing.Size(184, 6)
        Me.mnuEDMEditor.SetIndex(Me._mnuEDMEditor_1, CType(1, Short))
        Me._mnuEDMEditor_1.Name = "_mnuEDMEditor_1"
        Me._mnuEDMEditor_1.Size = New System.Drawing.Size(187, 22)
        Me._mnuEDMEditor_1.Text = "EDM Post Editor"
        Me.mnuEDMEditor.SetIndex(Me._mnuEDMEditor_2, CType(2, Short))
        Me._mnuEDMEditor_2.Name = "_mnuEDMEditor_2"
        Me._mnuEDMEditor_2.Size = New System.Drawing.Size(187, 22)
        Me._mnuEDMEditor_2.Text = "EDM Post Setup"
        Me.mnuEDMEditor.SetIndex(Me._mnuEDMEditor_3, CType(3, Short))
        Me._mnuEDMEditor_3.Name = "_mnuEDMEditor_3"
        Me._mnuEDMEditor_3.Size = New System.Drawing.Size(187, 22)
        Me._mnuEDMEditor_3.Text = "EDM Editor Help"
        barFile10.Name = "barFile10"
        barFile10.Size = New System.Drawing.Size(184, 6)
        mnuECEditor.Name = "mnuECEditor"
        mnuECEditor.Size = New System.Drawing.Size(187, 22)
        mnuECEditor.Text = "EC Post Editor"
        barFile6.Name = "barFile6"
        barFile6.Size = New System.Drawing.Size(184, 6)
        mnuExit.Name = "mnuExit"
        mnuExit.ShortcutKeys = System.Windows.Forms.Keys.None
        mnuExit.Size = New System.Drawing.Size(187, 22)
        mnuExit.Text = "E&xit"
        barFile7.Name = "barFile7"
        barFile7.Size = New System.Drawing.Size(184, 6)
        barFile7.Visible = False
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
        mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUndo, Me.EditBar1, Me.mnuCut, Me.mnuCopy, Me.mnuPaste})
        mnuEdit.Name = "mnuEdit"
        mnuEdit.Size = New System.Drawing.Size(37, 20)
        mnuEdit.Text = "&Edit"
        mnuUndo.Name = "mnuUndo"
        mnuUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Back), System.Windows.Forms.Keys)
        mnuUndo.Size = New System.Drawing.Size(150, 22)
        mnuUndo.Text = "&Undo"
        EditBar1.Name = "EditBar1"
        EditBar1.Size = New System.Drawing.Size(147, 6)
        mnuCut.Name = "mnuCut"
        mnuCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        mnuCut.Size = New System.Drawing.Size(150, 22)
        mnuCut.Text = "Cu&t"
        mnuCopy.Name = "mnuCopy"
        mnuCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        mnuCopy.Size = New System.Drawing.Size(150, 22)
        mnuCopy.Text = "&Copy"
        mnuPaste.Name = "mnuPaste"
        mnuPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        mnuPaste.Size = New System.Drawing.Size(150, 22)
        mnuPaste.Text = "&Paste"
        mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContents, Me.mnuTurnContents, Me.mnuEDMPostReference, Me.mnuAllCommands, Me.helpBar1, Me.mnuAbout})
        mnuHelp.Name = "mnuHelp"
        mnuHelp.Size = New System.Drawing.Size(41, 20)
        mnuHelp.Text = "&Help"
        mnuContents.Name = "mnuContents"
        mnuContents.Size = New System.Drawing.Size(205, 22)
        mnuContents.Text = "&Milling Contents and Index"
        mnuTurnContents.Name = "mnuTurnContents"
        mnuTurnContents.Size = New System.Drawing.Size(205, 22)
        mnuTurnContents.Text = "&Turning Contents and Index"
        mnuEDMPostReference.Name = "mnuEDMPostReference"
        mnuEDMPostReference.Size = New System.Drawing.Size(205, 22)
        mnuEDMPostReference.Text = "EDM Post Reference"
        mnuAllCommands.Name = "mnuAllCommands"
        mnuAllCommands.Size = New System.Drawing.Size(205, 22)
        mnuAllCommands.Text = "Complete Reference Guide"
        helpBar1.Name = "helpBar1"
        helpBar1.Size = New System.Drawing.Size(202, 6)
        mnuAbout.Name = "mnuAbout"
        mnuAbout.Size = New System.Drawing.Size(205, 22)
        mnuAbout.Text = "&About Universal Post..."
        SSTab1.Controls.Add(_SSTab1_TabPage0)
        SSTab1.Controls.Add(_SSTab1_TabPage1)
        SSTab1.Controls.Add(_SSTab1_TabPage2)
        SSTab1.Controls.Add(_SSTab1_TabPage3)
        SSTab1.Controls.Add(_SSTab1_TabPage4)
        SSTab1.Controls.Add(_SSTab1_TabPage5)
        SSTab1.Controls.Add(_SSTab1_TabPage6)
        SSTab1.Controls.Add(_SSTab1_TabPage7)
        SSTab1.Controls.Add(_SSTab1_TabPage8)
        SSTab1.Controls.Add(_SSTab1_TabPage9)
        SSTab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        SSTab1.Location = New System.Drawing.Point(0, 48)
        SSTab1.Name = "SSTab1"
        SSTab1.SelectedIndex = 0
        SSTab1.Size = New System.Drawing.Size(1650, 938)
        SSTab1.TabIndex = 0
        _SSTab1_TabPage0.Controls.Add(GroupBox1)
        _SSTab1_TabPage0.Controls.Add(lblMachineCode)
        _SSTab1_TabPage0.Controls.Add(txtMachCode)
        _SSTab1_TabPage0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        _SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        _SSTab1_TabPage0.Size = New System.Drawing.Size(1642, 912)
        _SSTab1_TabPage0.TabIndex = 0
        _SSTab1_TabPage0.Text = "Machine"
        GroupBox1.BackColor = System.Drawing.SystemColors.Control
        GroupBox1.Controls.Add(fraCAMWorksVersion)
        GroupBox1.Controls.Add(fraLibraryVersion)
        GroupBox1.Controls.Add(fraMachName)
        GroupBox1.Controls.Add(fraPostLicense)
        GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        GroupBox1.Location = New System.Drawing.Point(16, 20)
        GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        GroupBox1.Size = New System.Drawing.Size(638, 336)
        GroupBox1.TabIndex = 270
        GroupBox1.TabStop = False
        GroupBox1.Text = "Post Descriptors"
        fraCAMWorksVersion.Controls.Add(lblCAMWorksVersion)
        fraCAMWorksVersion.Controls.Add(txtCAMWorksVersion)
        fraCAMWorksVersion.Controls.Add(txtCAMWorksVersionDate)
        fraCAMWorksVersion.Controls.Add(chkCAMWorksVersionDate)
        fraCAMWorksVersion.Controls.Add(lblCAMWorksVersionDate)
        fraCAMWorksVersion.Controls.Add(chkCAMWorksVersion)
        fraCAMWorksVersion.Location = New System.Drawing.Point(13, 133)
        fraCAMWorksVersion.Margin = New System.Windows.Forms.Padding(2)
        fraCAMWorksVersion.Name = "fraCAMWorksVersion"
        fraCAMWorksVersion.Padding = New System.Windows.Forms.Padding(2)
        fraCAMWorksVersion.Size = New System.Drawing.Size(611, 59)
        fraCAMWorksVersion.TabIndex = 292
        fraCAMWorksVersion.TabStop = False
        fraCAMWorksVersion.Text = "CAMWorks Version"
        lblCAMWorksVersion.AutoSize = True
        lblCAMWorksVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCAMWorksVersion.Location = New System.Drawing.Point(23, 17)
        lblCAMWorksVersion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        lblCAMWorksVersion.Name = "lblCAMWorksVersion"
        lblCAMWorksVersion.Size = New System.Drawing.Size(99, 13)
        lblCAMWorksVersion.TabIndex = 278
        lblCAMWorksVersion.Text = "CAMWorks Version"
        txtCAMWorksVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCAMWorksVersion.Location = New System.Drawing.Point(154, 14)
        txtCAMWorksVersion.Margin = New System.Windows.Forms.Padding(2)
        txtCAMWorksVersion.Name = "txtCAMWorksVersion"
        txtCAMWorksVersion.Size = New System.Drawing.Size(451, 20)
        txtCAMWorksVersion.TabIndex = 274
        txtCAMWorksVersionDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCAMWorksVersionDate.Location = New System.Drawing.Point(154, 34)
        txtCAMWorksVersionDate.Margin = New System.Windows.Forms.Padding(2)
        txtCAMWorksVersionDate.Name = "txtCAMWorksVersionDate"
        txtCAMWorksVersionDate.Size = New System.Drawing.Size(451, 20)
        txtCAMWorksVersionDate.TabIndex = 275
        chkCAMWorksVersionDate.AutoSize = True
        chkCAMWorksVersionDate.Location = New System.Drawing.Point(10, 35)
        chkCAMWorksVersionDate.Margin = New System.Windows.Forms.Padding(2)
        chkCAMWorksVersionDate.Name = "chkCAMWorksVersionDate"
        chkCAMWorksVersionDate.Size = New System.Drawing.Size(15, 14)
        chkCAMWorksVersionDate.TabIndex = 283
        chkCAMWorksVersionDate.UseVisualStyleBackColor = True
        lblCAMWorksVersionDate.AutoSize = True
        lblCAMWorksVersionDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCAMWorksVersionDate.Location = New System.Drawing.Point(23, 35)
        lblCAMWorksVersionDate.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        lblCAMWorksVersionDate.Name = "lblCAMWorksVersionDate"
        lblCAMWorksVersionDate.Size = New System.Drawing.Size(125, 13)
        lblCAMWorksVersionDate.TabIndex = 279
        lblCAMWorksVersionDate.Text = "CAMWorks Version Date"
        chkCAMWorksVersion.AutoSize = True
        chkCAMWorksVersion.Location = New System.Drawing.Point(10, 17)
        chkCAMWorksVersion.Margin = New System.Windows.Forms.Padding(2)
        chkCAMWorksVersion.Name = "chkCAMWorksVersion"
        chkCAMWorksVersion.Size = New System.Drawing.Size(15, 14)
        chkCAMWorksVersion.TabIndex = 282
        chkCAMWorksVersion.UseVisualStyleBackColor = True
        fraLibraryVersion.Controls.Add(Label5)
        fraLibraryVersion.Controls.Add(txtLibraryVersion)
        fraLibraryVersion.Controls.Add(chkLibrarySubVersion)
        fraLibraryVersion.Controls.Add(txtLibrarySubVersion)
        fraLibraryVersion.Controls.Add(chkLibraryVersion)
        fraLibraryVersion.Controls.Add(Label6)
        fraLibraryVersion.Location = New System.Drawing.Point(12, 199)
        fraLibraryVersion.Margin = New System.Windows.Forms.Padding(2)
        fraLibraryVersion.Name = "fraLibraryVersion"
        fraLibraryVersion.Padding = New System.Windows.Forms.Padding(2)
        fraLibraryVersion.Size = New System.Drawing.Size(611, 62)
        fraLibraryVersion.TabIndex = 291
        fraLibraryVersion.TabStop = False
        fraLibraryVersion.Text = "Post Library Version"
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(23, 15)
        Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(76, 13)
        Label5.TabIndex = 280
        Label5.Text = "Library Version"
        txtLibraryVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtLibraryVersion.Location = New System.Drawing.Point(154, 14)
        txtLibraryVersion.Margin = New System.Windows.Forms.Padding(2)
        txtLibraryVersion.Name = "txtLibraryVersion"
        txtLibraryVersion.Size = New System.Drawing.Size(451, 20)
        txtLibraryVersion.TabIndex = 276
        chkLibrarySubVersion.AutoSize = True
        chkLibrarySubVersion.Location = New System.Drawing.Point(10, 36)
        chkLibrarySubVersion.Margin = New System.Windows.Forms.Padding(2)
        chkLibrarySubVersion.Name = "chkLibrarySubVersion"
        chkLibrarySubVersion.Size = New System.Drawing.Size(15, 14)
        chkLibrarySubVersion.TabIndex = 285
        chkLibrarySubVersion.UseVisualStyleBackColor = True
        txtLibrarySubVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtLibrarySubVersion.Location = New System.Drawing.Point(154, 34)
        txtLibrarySubVersion.Margin = New System.Windows.Forms.Padding(2)
        txtLibrarySubVersion.Name = "txtLibrarySubVersion"
        txtLibrarySubVersion.Size = New System.Drawing.Size(451, 20)
        txtLibrarySubVersion.TabIndex = 277
        chkLibraryVersion.AutoSize = True
        chkLibraryVersion.Location = New System.Drawing.Point(10, 16)
        chkLibraryVersion.Margin = New System.Windows.Forms.Padding(2)
        chkLibraryVersion.Name = "chkLibraryVersion"
        chkLibraryVersion.Size = New System.Drawing.Size(15, 14)
        chkLibraryVersion.TabIndex = 284
        chkLibraryVersion.UseVisualStyleBackColor = True
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(23, 37)
        Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(98, 13)
        Label6.TabIndex = 281
        Label6.Text = "Library Sub Version"
        fraMachName.BackColor = System.Drawing.SystemColors.Control
        fraMachName.Controls.Add(txtTraverse)
        fraMachName.Controls.Add(txtMillHome)
        fraMachName.Controls.Add(txtMachineName)
        fraMachName.Controls.Add(txtController)
        fraMachName.Controls.Add(lblTraverse)
        fraMachName.Controls.Add(lblMillHome)
        fraMachName.Controls.Add(lblControllerNAme)
        fraMachName.Controls.Add(lblMachineName)
        fraMachName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fraMachName.ForeColor = System.Drawing.SystemColors.ControlText
        fraMachName.Location = New System.Drawing.Point(13, 16)
        fraMachName.Name = "fraMachName"
        fraMachName.Padding = New System.Windows.Forms.Padding(0)
        fraMachName.RightToLeft = System.Windows.Forms.RightToLeft.No
        fraMachName.Size = New System.Drawing.Size(610, 112)
        fraMachName.TabIndex = 267
        fraMachName.TabStop = False
        fraMachName.Text = "Machine Info."
        txtTraverse.AcceptsReturn = True
        txtTraverse.BackColor = System.Drawing.SystemColors.Window
        txtTraverse.Cursor = System.Windows.Forms.Cursors.IBeam
        txtTraverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtTraverse.ForeColor = System.Drawing.SystemColors.WindowText
        txtTraverse.Location = New System.Drawing.Point(154, 79)
        txtTraverse.MaxLength = 0
        txtTraverse.Name = "txtTraverse"
        txtTraverse.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtTraverse.Size = New System.Drawing.Size(451, 20)
        txtTraverse.TabIndex = 4
        txtMillHome.AcceptsReturn = True
        txtMillHome.BackColor = System.Drawing.SystemColors.Window
        txtMillHome.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMillHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtMillHome.ForeColor = System.Drawing.SystemColors.WindowText
        txtMillHome.Location = New System.Drawing.Point(154, 59)
        txtMillHome.MaxLength = 0
        txtMillHome.Name = "txtMillHome"
        txtMillHome.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMillHome.Size = New System.Drawing.Size(451, 20)
        txtMillHome.TabIndex = 3
        txtMachineName.AcceptsReturn = True
        txtMachineName.BackColor = System.Drawing.SystemColors.Window
        txtMachineName.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtMachineName.ForeColor = System.Drawing.SystemColors.WindowText
        txtMachineName.Location = New System.Drawing.Point(154, 19)
        txtMachineName.MaxLength = 0
        txtMachineName.Name = "txtMachineName"
        txtMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMachineName.Size = New System.Drawing.Size(451, 20)
        txtMachineName.TabIndex = 1
        txtController.AcceptsReturn = True
        txtController.BackColor = System.Drawing.SystemColors.Window
        txtController.Cursor = System.Windows.Forms.Cursors.IBeam
        txtController.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtController.ForeColor = System.Drawing.SystemColors.WindowText
        txtController.Location = New System.Drawing.Point(154, 39)
        txtController.MaxLength = 0
        txtController.Name = "txtController"
        txtController.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtController.Size = New System.Drawing.Size(451, 20)
        txtController.TabIndex = 2
        lblTraverse.BackColor = System.Drawing.SystemColors.Control
        lblTraverse.Cursor = System.Windows.Forms.Cursors.Default
        lblTraverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTraverse.ForeColor = System.Drawing.SystemColors.ControlText
        lblTraverse.Location = New System.Drawing.Point(16, 83)
        lblTraverse.Name = "lblTraverse"
        lblTraverse.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTraverse.Size = New System.Drawing.Size(109, 12)
        lblTraverse.TabIndex = 273
        lblTraverse.Text = "Traverse Rate"
        lblMillHome.BackColor = System.Drawing.SystemColors.Control
        lblMillHome.Cursor = System.Windows.Forms.Cursors.Default
        lblMillHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblMillHome.ForeColor = System.Drawing.SystemColors.ControlText
        lblMillHome.Location = New System.Drawing.Point(16, 63)
        lblMillHome.Name = "lblMillHome"
        lblMillHome.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblMillHome.Size = New System.Drawing.Size(109, 12)
        lblMillHome.TabIndex = 272
        lblMillHome.Text = "Z Home"
        lblControllerNAme.BackColor = System.Drawing.SystemColors.Control
        lblControllerNAme.Cursor = System.Windows.Forms.Cursors.Default
        lblControllerNAme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblControllerNAme.ForeColor = System.Drawing.SystemColors.ControlText
        lblControllerNAme.Location = New System.Drawing.Point(16, 43)
        lblControllerNAme.Name = "lblControllerNAme"
        lblControllerNAme.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblControllerNAme.Size = New System.Drawing.Size(109, 12)
        lblControllerNAme.TabIndex = 271
        lblControllerNAme.Text = "Controller Name"
        lblMachineName.BackColor = System.Drawing.SystemColors.Control
        lblMachineName.Cursor = System.Windows.Forms.Cursors.Default
        lblMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblMachineName.ForeColor = System.Drawing.SystemColors.ControlText
        lblMachineName.Location = New System.Drawing.Point(16, 22)
        lblMachineName.Name = "lblMachineName"
        lblMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblMachineName.Size = New System.Drawing.Size(109, 12)
        lblMachineName.TabIndex = 270
        lblMachineName.Text = "Machine Name"
        fraPostLicense.Controls.Add(chkSysLicense)
        fraPostLicense.Controls.Add(chkLicenseExperationDate)
        fraPostLicense.Location = New System.Drawing.Point(11, 267)
        fraPostLicense.Margin = New System.Windows.Forms.Padding(2)
        fraPostLicense.Name = "fraPostLicense"
        fraPostLicense.Padding = New System.Windows.Forms.Padding(2)
        fraPostLicense.Size = New System.Drawing.Size(611, 60)
        fraPostLicense.TabIndex = 290
        fraPostLicense.TabStop = False
        fraPostLicense.Text = "Post License"
        chkSysLicense.AutoSize = True
        chkSysLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkSysLicense.Location = New System.Drawing.Point(10, 18)
        chkSysLicense.Margin = New System.Windows.Forms.Padding(2)
        chkSysLicense.Name = "chkSysLicense"
        chkSysLicense.Size = New System.Drawing.Size(238, 17)
        chkSysLicense.TabIndex = 286
        chkSysLicense.Text = "Show System License Number in CAMWorks"
        chkSysLicense.UseVisualStyleBackColor = True
        chkLicenseExperationDate.AutoSize = True
        chkLicenseExperationDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkLicenseExperationDate.Location = New System.Drawing.Point(10, 34)
        chkLicenseExperationDate.Margin = New System.Windows.Forms.Padding(2)
        chkLicenseExperationDate.Name = "chkLicenseExperationDate"
        chkLicenseExperationDate.Size = New System.Drawing.Size(237, 17)
        chkLicenseExperationDate.TabIndex = 287
        chkLicenseExperationDate.Text = "Show License Expiration Date In CAMWorks"
        chkLicenseExperationDate.UseVisualStyleBackColor = True
        lblMachineCode.BackColor = System.Drawing.SystemColors.Control
        lblMachineCode.Cursor = System.Windows.Forms.Cursors.Default
        lblMachineCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblMachineCode.ForeColor = System.Drawing.SystemColors.ControlText
        lblMachineCode.Location = New System.Drawing.Point(16, 373)
        lblMachineCode.Name = "lblMachineCode"
        lblMachineCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblMachineCode.Size = New System.Drawing.Size(378, 12)
        lblMachineCode.TabIndex = 236
        lblMachineCode.Text = "Machine Code:"
        txtMachCode.AcceptsReturn = True
        txtMachCode.BackColor = System.Drawing.SystemColors.Window
        txtMachCode.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtMachCode.ForeColor = System.Drawing.SystemColors.WindowText
        txtMachCode.Location = New System.Drawing.Point(16, 392)
        txtMachCode.MaxLength = 0
        txtMachCode.Multiline = True
        txtMachCode.Name = "txtMachCode"
        txtMachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        txtMachCode.Size = New System.Drawing.Size(638, 383)
        txtMachCode.TabIndex = 269
        txtMachCode.TabStop = False
        txtMachCode.WordWrap = False
        _SSTab1_TabPage1.Controls.Add(fraMulti)
        _SSTab1_TabPage1.Controls.Add(fraFormat)
        _SSTab1_TabPage1.Controls.Add(fraMisc)
        _SSTab1_TabPage1.Controls.Add(fraArcs)
        _SSTab1_TabPage1.Controls.Add(fraMacros)
        _SSTab1_TabPage1.Controls.Add(txtHeaderCode)
        _SSTab1_TabPage1.Controls.Add(lblHeaderCode)
        _SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        _SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        _SSTab1_TabPage1.Size = New System.Drawing.Size(1642, 912)
        _SSTab1_TabPage1.TabIndex = 1
        _SSTab1_TabPage1.Text = "Header"
        fraMulti.BackColor = System.Drawing.SystemColors.Control
        fraMulti.Controls.Add(txt5thUnlock)
        fraMulti.Controls.Add(txt5thLock)
        fraMulti.Controls.Add(lbl5thUnlock)
        fraMulti.Controls.Add(lbl5thLock)
        fraMulti.Controls.Add(txt4thUnlock)
        fraMulti.Controls.Add(lbl4thUnlock)
        fraMulti.Controls.Add(txt4thLock)
        fraMulti.Controls.Add(lbl4thLock)
        fraMulti.Controls.Add(chkReverseFeedrate)
        fraMulti.Controls.Add(chk5thLock)
        fraMulti.Controls.Add(chk4thLock)
        fraMulti.Controls.Add(cmdKinFile)
        fraMulti.Controls.Add(fra5AxisMultiaxis)
        fraMulti.Controls.Add(fra5AxisPreposition)
        fraMulti.Controls.Add(_fraMultiType_2)
        fraMulti.Controls.Add(_fraMultiType_1)
        fraMulti.Controls.Add(txtTiltTrailing)
        fraMulti.Controls.Add(txtRotateTrailing)
        fraMulti.Controls.Add(txtTilt)
        fraMulti.Controls.Add(txtRotation)
        fraMulti.Controls.Add(lblTiltTrailing)
        fraMulti.Controls.Add(lblRotateTrailing)
        fraMulti.Controls.Add(lblTilt)
        fraMulti.Controls.Add(lblRotation)
        fraMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fraMulti.ForeColor = System.Drawing.SystemColors.ControlText
        fraMulti.Location = New System.Drawing.Point(371, 239)
        fraMulti.Name = "fraMulti"
        fraMulti.Padding = New System.Windows.Forms.Padding(0)
        fraMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        fraMulti.Size = New System.Drawing.Size(431, 281)
        fraMulti.TabIndex = 447
        fraMulti.TabStop = False
        fraMulti.Text = "Preposition and Simultaneous Milling"
        txt5thUnlock.Enabled = False
        txt5thUnlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txt5thUnlock.Location = New System.Drawing.Point(335, 101)
        txt5thUnlock.Margin = New System.Windows.Forms.Padding(2)
        txt5thUnlock.Name = "txt5thUnlock"
        txt5thUnlock.Size = New System.Drawing.Size(24, 20)
        txt5thUnlock.TabIndex = 531
        txt5thUnlock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        txt5thLock.Enabled = False
        txt5thLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txt5thLock.Location = New System.Drawing.Point(263, 102)
        txt5thLock.Margin = New System.Windows.Forms.Padding(2)
        txt5thLock.Name = "txt5thLock"
        txt5thLock.Size = New System.Drawing.Size(24, 20)
        txt5thLock.TabIndex = 530
        txt5thLock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        lbl5thUnlock.AutoSize = True
        lbl5thUnlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl5thUnlock.Location = New System.Drawing.Point(292, 102)
        lbl5thUnlock.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        lbl5thUnlock.Name = "lbl5thUnlock"
        lbl5thUnlock.Size = New System.Drawing.Size(41, 13)
        lbl5thUnlock.TabIndex = 529
        lbl5thUnlock.Text = "Unlock"
        lbl5thLock.AutoSize = True
        lbl5thLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl5thLock.Location = New System.Drawing.Point(231, 102)
        lbl5thLock.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        lbl5thLock.Name = "lbl5thLock"
        lbl5thLock.Size = New System.Drawing.Size(31, 13)
        lbl5thLock.TabIndex = 528
        lbl5thLock.Text = "Lock"
        txt4thUnlock.Enabled = False
        txt4thUnlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txt4thUnlock.Location = New System.Drawing.Point(335, 82)
        txt4thUnlock.Margin = New System.Windows.Forms.Padding(2)
        txt4thUnlock.Name = "txt4thUnlock"
        txt4thUnlock.Size = New System.Drawing.Size(24, 20)
        txt4thUnlock.TabIndex = 527
        txt4thUnlock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        lbl4thUnlock.AutoSize = True
        lbl4thUnlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl4thUnlock.Location = New System.Drawing.Point(292, 84)
        lbl4thUnlock.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        lbl4thUnlock.Name = "lbl4thUnlock"
        lbl4thUnlock.Size = New System.Drawing.Size(41, 13)
        lbl4thUnlock.TabIndex = 526
        lbl4thUnlock.Text = "Unlock"
        txt4thLock.Enabled = False
        txt4thLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txt4thLock.Location = New System.Drawing.Point(263, 83)
        txt4thLock.Margin = New System.Windows.Forms.Padding(2)
        txt4thLock.Name = "txt4thLock"
        txt4thLock.Size = New System.Drawing.Size(24, 20)
        txt4thLock.TabIndex = 525
        txt4thLock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        lbl4thLock.AutoSize = True
        lbl4thLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl4thLock.Location = New System.Drawing.Point(231, 84)
        lbl4thLock.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        lbl4thLock.Name = "lbl4thLock"
        lbl4thLock.Size = New System.Drawing.Size(31, 13)
        lbl4thLock.TabIndex = 524
        lbl4thLock.Text = "Lock"
        chkReverseFeedrate.AutoSize = True
        chkReverseFeedrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkReverseFeedrate.Location = New System.Drawing.Point(15, 118)
        chkReverseFeedrate.Margin = New System.Windows.Forms.Padding(2)
        chkReverseFeedrate.Name = "chkReverseFeedrate"
        chkReverseFeedrate.Size = New System.Drawing.Size(133, 17)
        chkReverseFeedrate.TabIndex = 523
        chkReverseFeedrate.Text = "Use Reverse Feedrate"
        chkReverseFeedrate.UseVisualStyleBackColor = True
        chk5thLock.AutoSize = True
        chk5thLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chk5thLock.Location = New System.Drawing.Point(15, 101)
        chk5thLock.Margin = New System.Windows.Forms.Padding(2)
        chk5thLock.Name = "chk5thLock"
        chk5thLock.Size = New System.Drawing.Size(212, 17)
        chk5thLock.TabIndex = 522
        chk5thLock.Text = "Use 5th Axis Lock and Unlock MCodes"
        chk5thLock.UseVisualStyleBackColor = True
        chk4thLock.AutoSize = True
        chk4thLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chk4thLock.Location = New System.Drawing.Point(15, 84)
        chk4thLock.Margin = New System.Windows.Forms.Padding(2)
        chk4thLock.Name = "chk4thLock"
        chk4thLock.Size = New System.Drawing.Size(212, 17)
        chk4thLock.TabIndex = 521
        chk4thLock.Text = "Use 4th Axis Lock and Unlock MCodes"
        chk4thLock.UseVisualStyleBackColor = True
        cmdKinFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdKinFile.Location = New System.Drawing.Point(12, 138)
        cmdKinFile.Margin = New System.Windows.Forms.Padding(2)
        cmdKinFile.Name = "cmdKinFile"
        cmdKinFile.Size = New System.Drawing.Size(346, 20)
        cmdKinFile.TabIndex = 520
        cmdKinFile.Text = "KIN - (Machine Multiaxis Configuration File)"
        cmdKinFile.UseVisualStyleBackColor = True
        fra5AxisMultiaxis.Controls.Add(chk5AxisMultiaxis)
        fra5AxisMultiaxis.Controls.Add(chk4AxisMultiaxis)
        fra5AxisMultiaxis.Location = New System.Drawing.Point(190, 20)
        fra5AxisMultiaxis.Margin = New System.Windows.Forms.Padding(2)
        fra5AxisMultiaxis.Name = "fra5AxisMultiaxis"
        fra5AxisMultiaxis.Padding = New System.Windows.Forms.Padding(2)
        fra5AxisMultiaxis.Size = New System.Drawing.Size(169, 55)
        fra5AxisMultiaxis.TabIndex = 509
        fra5AxisMultiaxis.TabStop = False
        fra5AxisMultiaxis.Text = "4-5 Simultaneous"
        chk5AxisMultiaxis.AutoSize = True
        chk5AxisMultiaxis.Enabled = False
        chk5AxisMultiaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chk5AxisMultiaxis.Location = New System.Drawing.Point(9, 31)
        chk5AxisMultiaxis.Margin = New System.Windows.Forms.Padding(2)
        chk5AxisMultiaxis.Name = "chk5AxisMultiaxis"
        chk5AxisMultiaxis.Size = New System.Drawing.Size(54, 17)
        chk5AxisMultiaxis.TabIndex = 3
        chk5AxisMultiaxis.Text = "5 Axis"
        chk5AxisMultiaxis.UseVisualStyleBackColor = True
        chk4AxisMultiaxis.AutoSize = True
        chk4AxisMultiaxis.Enabled = False
        chk4AxisMultiaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chk4AxisMultiaxis.Location = New System.Drawing.Point(9, 12)
        chk4AxisMultiaxis.Margin = New System.Windows.Forms.Padding(2)
        chk4AxisMultiaxis.Name = "chk4AxisMultiaxis"
        chk4AxisMultiaxis.Size = New System.Drawing.Size(54, 17)
        chk4AxisMultiaxis.TabIndex = 2
        chk4AxisMultiaxis.Text = "4 Axis"
        chk4AxisMultiaxis.UseVisualStyleBackColor = True
        fra5AxisPreposition.Controls.Add(chk5AxisPreposition)
        fra5AxisPreposition.Controls.Add(chk4AxisPreposition)
        fra5AxisPreposition.Location = New System.Drawing.Point(12, 19)
        fra5AxisPreposition.Margin = New System.Windows.Forms.Padding(2)
        fra5AxisPreposition.Name = "fra5AxisPreposition"
        fra5AxisPreposition.Padding = New System.Windows.Forms.Padding(2)
        fra5AxisPreposition.Size = New System.Drawing.Size(151, 57)
        fra5AxisPreposition.TabIndex = 508
        fra5AxisPreposition.TabStop = False
        fra5AxisPreposition.Text = "4-5 Axis Preposition"
        chk5AxisPreposition.AutoSize = True
        chk5AxisPreposition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chk5AxisPreposition.Location = New System.Drawing.Point(10, 31)
        chk5AxisPreposition.Margin = New System.Windows.Forms.Padding(2)
        chk5AxisPreposition.Name = "chk5AxisPreposition"
        chk5AxisPreposition.Size = New System.Drawing.Size(54, 17)
        chk5AxisPreposition.TabIndex = 3
        chk5AxisPreposition.Text = "5 Axis"
        chk5AxisPreposition.UseVisualStyleBackColor = True
        chk4AxisPreposition.AutoSize = True
        chk4AxisPreposition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chk4AxisPreposition.Location = New System.Drawing.Point(10, 12)
        chk4AxisPreposition.Margin = New System.Windows.Forms.Padding(2)
        chk4AxisPreposition.Name = "chk4AxisPreposition"
        chk4AxisPreposition.Size = New System.Drawing.Size(54, 17)
        chk4AxisPreposition.TabIndex = 2
        chk4AxisPreposition.Text = "4 Axis"
        chk4AxisPreposition.UseVisualStyleBackColor = True
        _fraMultiType_2.BackColor = System.Drawing.SystemColors.Control
        _fraMultiType_2.Controls.Add(_optMulti_5)
        _fraMultiType_2.Controls.Add(_optMulti_4)
        _fraMultiType_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _fraMultiType_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMultiType.SetIndex(_fraMultiType_2, CType(2, Short))
        _fraMultiType_2.Location = New System.Drawing.Point(180, 163)
        _fraMultiType_2.Name = "_fraMultiType_2"
        _fraMultiType_2.Padding = New System.Windows.Forms.Padding(0)
        _fraMultiType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _fraMultiType_2.Size = New System.Drawing.Size(169, 67)
        _fraMultiType_2.TabIndex = 505
        _fraMultiType_2.TabStop = False
        _fraMultiType_2.Text = "Rotation Direction"
        _optMulti_5.BackColor = System.Drawing.SystemColors.Control
        _optMulti_5.Cursor = System.Windows.Forms.Cursors.Default
        _optMulti_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _optMulti_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMulti.SetIndex(_optMulti_5, CType(5, Short))
        _optMulti_5.Location = New System.Drawing.Point(12, 33)
        _optMulti_5.Name = "_optMulti_5"
        _optMulti_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _optMulti_5.Size = New System.Drawing.Size(133, 16)
        _optMulti_5.TabIndex = 510
        _optMulti_5.TabStop = True
        _optMulti_5.Text = "CCW rotation positive"
        _optMulti_5.UseVisualStyleBackColor = False
        _optMulti_4.BackColor = System.Drawing.SystemColors.Control
        _optMulti_4.Cursor = System.Windows.Forms.Cursors.Default
        _optMulti_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _optMulti_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMulti.SetIndex(_optMulti_4, CType(4, Short))
        _optMulti_4.Location = New System.Drawing.Point(12, 19)
        _optMulti_4.Name = "_optMulti_4"
        _optMulti_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _optMulti_4.Size = New System.Drawing.Size(133, 16)
        _optMulti_4.TabIndex = 509
        _optMulti_4.TabStop = True
        _optMulti_4.Text = "CW rotation positive"
        _optMulti_4.UseVisualStyleBackColor = False
        _fraMultiType_1.BackColor = System.Drawing.SystemColors.Control
        _fraMultiType_1.Controls.Add(_optMulti_3)
        _fraMultiType_1.Controls.Add(_optMulti_2)
        _fraMultiType_1.Controls.Add(_optMulti_1)
        _fraMultiType_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _fraMultiType_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMultiType.SetIndex(_fraMultiType_1, CType(1, Short))
        _fraMultiType_1.Location = New System.Drawing.Point(12, 163)
        _fraMultiType_1.Name = "_fraMultiType_1"
        _fraMultiType_1.Padding = New System.Windows.Forms.Padding(0)
        _fraMultiType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _fraMultiType_1.Size = New System.Drawing.Size(148, 67)
        _fraMultiType_1.TabIndex = 504
        _fraMultiType_1.TabStop = False
        _fraMultiType_1.Text = "Multiaxis Type"
        _optMulti_3.BackColor = System.Drawing.SystemColors.Control
        _optMulti_3.Cursor = System.Windows.Forms.Cursors.Default
        _optMulti_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _optMulti_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMulti.SetIndex(_optMulti_3, CType(3, Short))
        _optMulti_3.Location = New System.Drawing.Point(12, 48)
        _optMulti_3.Name = "_optMulti_3"
        _optMulti_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _optMulti_3.Size = New System.Drawing.Size(133, 16)
        _optMulti_3.TabIndex = 508
        _optMulti_3.TabStop = True
        _optMulti_3.Text = "Absolute"
        _optMulti_3.UseVisualStyleBackColor = False
        _optMulti_2.BackColor = System.Drawing.SystemColors.Control
        _optMulti_2.Cursor = System.Windows.Forms.Cursors.Default
        _optMulti_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _optMulti_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMulti.SetIndex(_optMulti_2, CType(2, Short))
        _optMulti_2.Location = New System.Drawing.Point(12, 33)
        _optMulti_2.Name = "_optMulti_2"
        _optMulti_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _optMulti_2.Size = New System.Drawing.Size(133, 16)
        _optMulti_2.TabIndex = 507
        _optMulti_2.TabStop = True
        _optMulti_2.Text = "Between 360 - (-360)"
        _optMulti_2.UseVisualStyleBackColor = False
        _optMulti_1.BackColor = System.Drawing.SystemColors.Control
        _optMulti_1.Cursor = System.Windows.Forms.Cursors.Default
        _optMulti_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _optMulti_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMulti.SetIndex(_optMulti_1, CType(1, Short))
        _optMulti_1.Location = New System.Drawing.Point(12, 19)
        _optMulti_1.Name = "_optMulti_1"
        _optMulti_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _optMulti_1.Size = New System.Drawing.Size(129, 16)
        _optMulti_1.TabIndex = 506
        _optMulti_1.TabStop = True
        _optMulti_1.Text = "Incremental output"
        _optMulti_1.UseVisualStyleBackColor = False
        txtTiltTrailing.AcceptsReturn = True
        txtTiltTrailing.BackColor = System.Drawing.SystemColors.Window
        txtTiltTrailing.Cursor = System.Windows.Forms.Cursors.IBeam
        txtTiltTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtTiltTrailing.ForeColor = System.Drawing.SystemColors.WindowText
        txtTiltTrailing.Location = New System.Drawing.Point(276, 255)
        txtTiltTrailing.MaxLength = 0
        txtTiltTrailing.Name = "txtTiltTrailing"
        txtTiltTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtTiltTrailing.Size = New System.Drawing.Size(57, 20)
        txtTiltTrailing.TabIndex = 42
        txtRotateTrailing.AcceptsReturn = True
        txtRotateTrailing.BackColor = System.Drawing.SystemColors.Window
        txtRotateTrailing.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRotateTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtRotateTrailing.ForeColor = System.Drawing.SystemColors.WindowText
        txtRotateTrailing.Location = New System.Drawing.Point(276, 236)
        txtRotateTrailing.MaxLength = 0
        txtRotateTrailing.Name = "txtRotateTrailing"
        txtRotateTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRotateTrailing.Size = New System.Drawing.Size(57, 20)
        txtRotateTrailing.TabIndex = 41
        txtTilt.AcceptsReturn = True
        txtTilt.BackColor = System.Drawing.SystemColors.Window
        txtTilt.Cursor = System.Windows.Forms.Cursors.IBeam
        txtTilt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtTilt.ForeColor = System.Drawing.SystemColors.WindowText
        txtTilt.Location = New System.Drawing.Point(116, 255)
        txtTilt.MaxLength = 0
        txtTilt.Name = "txtTilt"
        txtTilt.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtTilt.Size = New System.Drawing.Size(57, 20)
        txtTilt.TabIndex = 40
        txtRotation.AcceptsReturn = True
        txtRotation.BackColor = System.Drawing.SystemColors.Window
        txtRotation.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtRotation.ForeColor = System.Drawing.SystemColors.WindowText
        txtRotation.Location = New System.Drawing.Point(116, 236)
        txtRotation.MaxLength = 0
        txtRotation.Name = "txtRotation"
        txtRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRotation.Size = New System.Drawing.Size(57, 20)
        txtRotation.TabIndex = 39
        lblTiltTrailing.BackColor = System.Drawing.SystemColors.Control
        lblTiltTrailing.Cursor = System.Windows.Forms.Cursors.Default
        lblTiltTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTiltTrailing.ForeColor = System.Drawing.SystemColors.ControlText
        lblTiltTrailing.Location = New System.Drawing.Point(188, 258)
        lblTiltTrailing.Name = "lblTiltTrailing"
        lblTiltTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTiltTrailing.Size = New System.Drawing.Size(85, 12)
        lblTiltTrailing.TabIndex = 490
        lblTiltTrailing.Text = "Trailing Label"
        lblRotateTrailing.BackColor = System.Drawing.SystemColors.Control
        lblRotateTrailing.Cursor = System.Windows.Forms.Cursors.Default
        lblRotateTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblRotateTrailing.ForeColor = System.Drawing.SystemColors.ControlText
        lblRotateTrailing.Location = New System.Drawing.Point(188, 240)
        lblRotateTrailing.Name = "lblRotateTrailing"
        lblRotateTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblRotateTrailing.Size = New System.Drawing.Size(85, 12)
        lblRotateTrailing.TabIndex = 489
        lblRotateTrailing.Text = "Trailing Label"
        lblTilt.BackColor = System.Drawing.SystemColors.Control
        lblTilt.Cursor = System.Windows.Forms.Cursors.Default
        lblTilt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTilt.ForeColor = System.Drawing.SystemColors.ControlText
        lblTilt.Location = New System.Drawing.Point(12, 258)
        lblTilt.Name = "lblTilt"
        lblTilt.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTilt.Size = New System.Drawing.Size(101, 12)
        lblTilt.TabIndex = 469
        lblTilt.Text = "Tilt Axis Label"
        lblRotation.BackColor = System.Drawing.SystemColors.Control
        lblRotation.Cursor = System.Windows.Forms.Cursors.Default
        lblRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblRotation.ForeColor = System.Drawing.SystemColors.ControlText
        lblRotation.Location = New System.Drawing.Point(12, 240)
        lblRotation.Name = "lblRotation"
        lblRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblRotation.Size = New System.Drawing.Size(101, 12)
        lblRotation.TabIndex = 468
        lblRotation.Text = "Rotation Axis Label"
        fraFormat.BackColor = System.Drawing.SystemColors.Control
        fraFormat.Controls.Add(fraMetric)
        fraFormat.Controls.Add(fraInteger)
        fraFormat.Controls.Add(fraGlobal)
    End Sub
End Class
