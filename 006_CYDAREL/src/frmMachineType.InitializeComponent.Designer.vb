Partial Class frmMachineType
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMachineType))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.barFile1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.barFile2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.barFile3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCompile = New System.Windows.Forms.ToolStripMenuItem()
        Me.barFile4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPreferences = New System.Windows.Forms.ToolStripMenuItem()
        Me.barFile8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMPSEditor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMPSHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.barFile9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEDMEditor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEDMSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEDMHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.barFile10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuECEditor = New System.Windows.Forms.ToolStripMenuItem()
        Me.barFile6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.barFile7 = New System.Windows.Forms.ToolStripSeparator()
        Me._mnuFileArray_0 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuFileArray_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuFileArray_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me._mnuFileArray_3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUndo = New System.Windows.Forms.ToolStripMenuItem()
        Me.barEdit1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContents = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTurnContents = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEDMPostReference = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllCommands = New System.Windows.Forms.ToolStripMenuItem()
        Me.barHelp1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAboutPost = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdView = New System.Windows.Forms.Button()
        Me.tmrCheckKey = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTest = New System.Windows.Forms.Timer(Me.components)
        Me.fraControllerType = New System.Windows.Forms.GroupBox()
        Me.lstControllerType = New System.Windows.Forms.ListBox()
        Me.fraMachine = New System.Windows.Forms.GroupBox()
        Me.optTypeMill = New System.Windows.Forms.RadioButton()
        Me.optTypeLathe = New System.Windows.Forms.RadioButton()
        Me.optTypeMillTurn = New System.Windows.Forms.RadioButton()
        Me.fraControllerName = New System.Windows.Forms.GroupBox()
        Me.lstController = New System.Windows.Forms.ListBox()
        Me.txtMachType = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.dlgHelpOpen = New System.Windows.Forms.OpenFileDialog()
        Me.dlgHelpSave = New System.Windows.Forms.SaveFileDialog()
        Me.dlgHelpFont = New System.Windows.Forms.FontDialog()
        Me.dlgHelpColor = New System.Windows.Forms.ColorDialog()
        Me.dlgHelpPrint = New System.Windows.Forms.PrintDialog()
        Me.cdlHelpOpen = New System.Windows.Forms.OpenFileDialog()
        Me.cdlHelpSave = New System.Windows.Forms.SaveFileDialog()
        Me.cdlHelpFont = New System.Windows.Forms.FontDialog()
        Me.cdlHelpColor = New System.Windows.Forms.ColorDialog()
        Me.cdlHelpPrint = New System.Windows.Forms.PrintDialog()
        Me.dlgCompileOpen = New System.Windows.Forms.OpenFileDialog()
        Me.dlgCompileSave = New System.Windows.Forms.SaveFileDialog()
        Me.dlgCompileFont = New System.Windows.Forms.FontDialog()
        Me.dlgCompileColor = New System.Windows.Forms.ColorDialog()
        Me.dlgCompilePrint = New System.Windows.Forms.PrintDialog()
        Me.dlgDeleteOpen = New System.Windows.Forms.OpenFileDialog()
        Me.dlgDeleteSave = New System.Windows.Forms.SaveFileDialog()
        Me.dlgDeleteFont = New System.Windows.Forms.FontDialog()
        Me.dlgDeleteColor = New System.Windows.Forms.ColorDialog()
        Me.dlgDeletePrint = New System.Windows.Forms.PrintDialog()
        Me.dlgSaveOpen = New System.Windows.Forms.OpenFileDialog()
        Me.dlgSaveSave = New System.Windows.Forms.SaveFileDialog()
        Me.dlgSaveFont = New System.Windows.Forms.FontDialog()
        Me.dlgSaveColor = New System.Windows.Forms.ColorDialog()
        Me.dlgSavePrint = New System.Windows.Forms.PrintDialog()
        Me.dlgOpenOpen = New System.Windows.Forms.OpenFileDialog()
        Me.lblMachineType = New System.Windows.Forms.Label()
        Me.mnuFileArray = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NewSource = New System.Windows.Forms.ToolStripButton()
        Me.OpenSource = New System.Windows.Forms.ToolStripButton()
        Me.DeleteSource = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItemHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Compile = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Pref = New System.Windows.Forms.ToolStripButton()
        Me.MainMenu1.SuspendLayout()
        Me.fraControllerType.SuspendLayout()
        Me.fraMachine.SuspendLayout()
        Me.fraControllerName.SuspendLayout()
        CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuHelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MainMenu1.Size = New System.Drawing.Size(1024, 25)
        Me.MainMenu1.TabIndex = 21
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuClose, Me.mnuOpen, Me.barFile1, Me.mnuSave, Me.mnuSaveAs, Me.barFile2, Me.mnuDelete, Me.barFile3, Me.mnuCompile, Me.barFile4, Me.mnuPreferences, Me.barFile8, Me.mnuMPSEditor, Me.mnuMPSHelp, Me.barFile9, Me.mnuEDMEditor, Me.mnuEDMSetup, Me.mnuEDMHelp, Me.barFile10, Me.mnuECEditor, Me.barFile6, Me.mnuExit, Me.barFile7, Me._mnuFileArray_0, Me._mnuFileArray_1, Me._mnuFileArray_2, Me._mnuFileArray_3})
        Me.mnuFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(42, 21)
        Me.mnuFile.Text = "&File"
        '
        'mnuNew
        '
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNew.Size = New System.Drawing.Size(232, 26)
        Me.mnuNew.Text = "&New"
        '
        'mnuClose
        '
        Me.mnuClose.Enabled = False
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuClose.Size = New System.Drawing.Size(232, 26)
        Me.mnuClose.Text = "C&lose"
        '
        'mnuOpen
        '
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOpen.Size = New System.Drawing.Size(232, 26)
        Me.mnuOpen.Text = "&Open"
        '
        'barFile1
        '
        Me.barFile1.Name = "barFile1"
        Me.barFile1.Size = New System.Drawing.Size(229, 6)
        '
        'mnuSave
        '
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(232, 26)
        Me.mnuSave.Text = "&Save Source"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(232, 26)
        Me.mnuSaveAs.Text = "Save Source &As"
        '
        'barFile2
        '
        Me.barFile2.Name = "barFile2"
        Me.barFile2.Size = New System.Drawing.Size(229, 6)
        '
        'mnuDelete
        '
        Me.mnuDelete.Name = "mnuDelete"
        Me.mnuDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnuDelete.Size = New System.Drawing.Size(232, 26)
        Me.mnuDelete.Text = "&Delete"
        '
        'barFile3
        '
        Me.barFile3.Name = "barFile3"
        Me.barFile3.Size = New System.Drawing.Size(229, 6)
        '
        'mnuCompile
        '
        Me.mnuCompile.Name = "mnuCompile"
        Me.mnuCompile.ShortcutKeyDisplayString = ""
        Me.mnuCompile.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuCompile.Size = New System.Drawing.Size(232, 26)
        Me.mnuCompile.Text = "&Compile Source"
        '
        'barFile4
        '
        Me.barFile4.Name = "barFile4"
        Me.barFile4.Size = New System.Drawing.Size(229, 6)
        '
        'mnuPreferences
        '
        Me.mnuPreferences.Name = "mnuPreferences"
        Me.mnuPreferences.Size = New System.Drawing.Size(232, 26)
        Me.mnuPreferences.Text = "&Preferences"
        '
        'barFile8
        '
        Me.barFile8.Name = "barFile8"
        Me.barFile8.Size = New System.Drawing.Size(229, 6)
        '
        'mnuMPSEditor
        '
        Me.mnuMPSEditor.Name = "mnuMPSEditor"
        Me.mnuMPSEditor.Size = New System.Drawing.Size(232, 26)
        Me.mnuMPSEditor.Text = "Multaxis MPS File Editor"
        '
        'mnuMPSHelp
        '
        Me.mnuMPSHelp.Name = "mnuMPSHelp"
        Me.mnuMPSHelp.Size = New System.Drawing.Size(232, 26)
        Me.mnuMPSHelp.Text = "Multaxis Simulator Help"
        '
        'barFile9
        '
        Me.barFile9.Name = "barFile9"
        Me.barFile9.Size = New System.Drawing.Size(229, 6)
        '
        'mnuEDMEditor
        '
        Me.mnuEDMEditor.Name = "mnuEDMEditor"
        Me.mnuEDMEditor.Size = New System.Drawing.Size(232, 26)
        Me.mnuEDMEditor.Text = "EDM Post Editor"
        '
        'mnuEDMSetup
        '
        Me.mnuEDMSetup.Name = "mnuEDMSetup"
        Me.mnuEDMSetup.Size = New System.Drawing.Size(232, 26)
        Me.mnuEDMSetup.Text = "EDM Post Setup"
        '
        'mnuEDMHelp
        '
        Me.mnuEDMHelp.Name = "mnuEDMHelp"
        Me.mnuEDMHelp.Size = New System.Drawing.Size(232, 26)
        Me.mnuEDMHelp.Text = "EDM Editor Help"
        '
        'barFile10
        '
        Me.barFile10.Name = "barFile10"
        Me.barFile10.Size = New System.Drawing.Size(229, 6)
        '
        'mnuECEditor
        '
        Me.mnuECEditor.Name = "mnuECEditor"
        Me.mnuECEditor.Size = New System.Drawing.Size(232, 26)
        Me.mnuECEditor.Text = "EC Post Editor"
        '
        'barFile6
        '
        Me.barFile6.Name = "barFile6"
        Me.barFile6.Size = New System.Drawing.Size(229, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.mnuExit.Size = New System.Drawing.Size(232, 26)
        Me.mnuExit.Text = "E&xit"
        '
        'barFile7
        '
        Me.barFile7.Name = "barFile7"
        Me.barFile7.Size = New System.Drawing.Size(229, 6)
        Me.barFile7.Visible = False
        '
        '_mnuFileArray_0
        '
        Me.mnuFileArray.SetIndex(Me._mnuFileArray_0, CType(0, Short))
        Me._mnuFileArray_0.Name = "_mnuFileArray_0"
        Me._mnuFileArray_0.Size = New System.Drawing.Size(232, 26)
        Me._mnuFileArray_0.Text = "File"
        Me._mnuFileArray_0.Visible = False
        '
        '_mnuFileArray_1
        '
        Me.mnuFileArray.SetIndex(Me._mnuFileArray_1, CType(1, Short))
        Me._mnuFileArray_1.Name = "_mnuFileArray_1"
        Me._mnuFileArray_1.Size = New System.Drawing.Size(232, 26)
        Me._mnuFileArray_1.Text = "File"
        Me._mnuFileArray_1.Visible = False
        '
        '_mnuFileArray_2
        '
        Me.mnuFileArray.SetIndex(Me._mnuFileArray_2, CType(2, Short))
        Me._mnuFileArray_2.Name = "_mnuFileArray_2"
        Me._mnuFileArray_2.Size = New System.Drawing.Size(232, 26)
        Me._mnuFileArray_2.Text = "File"
        Me._mnuFileArray_2.Visible = False
        '
        '_mnuFileArray_3
        '
        Me.mnuFileArray.SetIndex(Me._mnuFileArray_3, CType(3, Short))
        Me._mnuFileArray_3.Name = "_mnuFileArray_3"
        Me._mnuFileArray_3.Size = New System.Drawing.Size(232, 26)
        Me._mnuFileArray_3.Text = "File"
        Me._mnuFileArray_3.Visible = False
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUndo, Me.barEdit1, Me.mnuCut, Me.mnuCopy, Me.mnuPaste})
        Me.mnuEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(44, 21)
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuUndo
        '
        Me.mnuUndo.Name = "mnuUndo"
        Me.mnuUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Back), System.Windows.Forms.Keys)
        Me.mnuUndo.Size = New System.Drawing.Size(179, 26)
        Me.mnuUndo.Text = "&Undo"
        '
        'barEdit1
        '
        Me.barEdit1.Name = "barEdit1"
        Me.barEdit1.Size = New System.Drawing.Size(176, 6)
        '
        'mnuCut
        '
        Me.mnuCut.Name = "mnuCut"
        Me.mnuCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuCut.Size = New System.Drawing.Size(179, 26)
        Me.mnuCut.Text = "Cu&t"
        '
        'mnuCopy
        '
        Me.mnuCopy.Name = "mnuCopy"
        Me.mnuCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuCopy.Size = New System.Drawing.Size(179, 26)
        Me.mnuCopy.Text = "&Copy"
        '
        'mnuPaste
        '
        Me.mnuPaste.Name = "mnuPaste"
        Me.mnuPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuPaste.Size = New System.Drawing.Size(179, 26)
        Me.mnuPaste.Text = "&Paste"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContents, Me.mnuTurnContents, Me.mnuEDMPostReference, Me.mnuAllCommands, Me.barHelp1, Me.mnuAboutPost})
        Me.mnuHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(49, 21)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuContents
        '
        Me.mnuContents.Name = "mnuContents"
        Me.mnuContents.Size = New System.Drawing.Size(256, 26)
        Me.mnuContents.Text = "&Mill Contents and Index"
        '
        'mnuTurnContents
        '
        Me.mnuTurnContents.Name = "mnuTurnContents"
        Me.mnuTurnContents.Size = New System.Drawing.Size(256, 26)
        Me.mnuTurnContents.Text = "&Turning Contents and Index"
        '
        'mnuEDMPostReference
        '
        Me.mnuEDMPostReference.Name = "mnuEDMPostReference"
        Me.mnuEDMPostReference.Size = New System.Drawing.Size(256, 26)
        Me.mnuEDMPostReference.Text = "EDM Post Reference"
        '
        'mnuAllCommands
        '
        Me.mnuAllCommands.Name = "mnuAllCommands"
        Me.mnuAllCommands.Size = New System.Drawing.Size(256, 26)
        Me.mnuAllCommands.Text = "Complete Reference Guide"
        '
        'barHelp1
        '
        Me.barHelp1.Name = "barHelp1"
        Me.barHelp1.Size = New System.Drawing.Size(253, 6)
        '
        'mnuAboutPost
        '
        Me.mnuAboutPost.Name = "mnuAboutPost"
        Me.mnuAboutPost.Size = New System.Drawing.Size(256, 26)
        Me.mnuAboutPost.Text = "&About Universal Post"
        '
        'cmdView
        '
        Me.cmdView.BackColor = System.Drawing.SystemColors.Control
        Me.cmdView.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdView.Enabled = False
        Me.cmdView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdView.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdView.Location = New System.Drawing.Point(898, 112)
        Me.cmdView.Name = "cmdView"
        Me.cmdView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdView.Size = New System.Drawing.Size(112, 25)
        Me.cmdView.TabIndex = 19
        Me.cmdView.Text = "View Code"
        Me.cmdView.UseVisualStyleBackColor = False
        '
        'tmrCheckKey
        '
        Me.tmrCheckKey.Enabled = True
        Me.tmrCheckKey.Interval = 60000
        '
        'tmrTest
        '
        Me.tmrTest.Enabled = True
        Me.tmrTest.Interval = 500
        '
        'fraControllerType
        '
        Me.fraControllerType.BackColor = System.Drawing.SystemColors.Control
        Me.fraControllerType.Controls.Add(Me.lstControllerType)
        Me.fraControllerType.Enabled = False
        Me.fraControllerType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraControllerType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraControllerType.Location = New System.Drawing.Point(222, 72)
        Me.fraControllerType.Name = "fraControllerType"
        Me.fraControllerType.Padding = New System.Windows.Forms.Padding(0)
        Me.fraControllerType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraControllerType.Size = New System.Drawing.Size(202, 283)
        Me.fraControllerType.TabIndex = 17
        Me.fraControllerType.TabStop = False
        Me.fraControllerType.Text = "Controller Type"
        '
        'lstControllerType
        '
        Me.lstControllerType.BackColor = System.Drawing.SystemColors.Window
        Me.lstControllerType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstControllerType.Enabled = False
        Me.lstControllerType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstControllerType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstControllerType.ItemHeight = 17
        Me.lstControllerType.Location = New System.Drawing.Point(8, 32)
        Me.lstControllerType.Name = "lstControllerType"
        Me.lstControllerType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstControllerType.Size = New System.Drawing.Size(186, 225)
        Me.lstControllerType.TabIndex = 11
        '
        'fraMachine
        '
        Me.fraMachine.BackColor = System.Drawing.SystemColors.Control
        Me.fraMachine.Controls.Add(Me.optTypeMill)
        Me.fraMachine.Controls.Add(Me.optTypeLathe)
        Me.fraMachine.Controls.Add(Me.optTypeMillTurn)
        Me.fraMachine.Enabled = False
        Me.fraMachine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMachine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMachine.Location = New System.Drawing.Point(9, 72)
        Me.fraMachine.Name = "fraMachine"
        Me.fraMachine.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMachine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMachine.Size = New System.Drawing.Size(204, 283)
        Me.fraMachine.TabIndex = 16
        Me.fraMachine.TabStop = False
        Me.fraMachine.Text = "Machine Type"
        '
        'optTypeMill
        '
        Me.optTypeMill.BackColor = System.Drawing.SystemColors.Control
        Me.optTypeMill.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTypeMill.Enabled = False
        Me.optTypeMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTypeMill.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTypeMill.Location = New System.Drawing.Point(16, 22)
        Me.optTypeMill.Name = "optTypeMill"
        Me.optTypeMill.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTypeMill.Size = New System.Drawing.Size(141, 18)
        Me.optTypeMill.TabIndex = 1
        Me.optTypeMill.TabStop = True
        Me.optTypeMill.Text = "Mill"
        Me.optTypeMill.UseVisualStyleBackColor = False
        '
        'optTypeLathe
        '
        Me.optTypeLathe.BackColor = System.Drawing.SystemColors.Control
        Me.optTypeLathe.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTypeLathe.Enabled = False
        Me.optTypeLathe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTypeLathe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTypeLathe.Location = New System.Drawing.Point(16, 42)
        Me.optTypeLathe.Name = "optTypeLathe"
        Me.optTypeLathe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTypeLathe.Size = New System.Drawing.Size(137, 18)
        Me.optTypeLathe.TabIndex = 2
        Me.optTypeLathe.TabStop = True
        Me.optTypeLathe.Text = "Turning"
        Me.optTypeLathe.UseVisualStyleBackColor = False
        '
        'optTypeMillTurn
        '
        Me.optTypeMillTurn.BackColor = System.Drawing.SystemColors.Control
        Me.optTypeMillTurn.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTypeMillTurn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTypeMillTurn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTypeMillTurn.Location = New System.Drawing.Point(16, 62)
        Me.optTypeMillTurn.Name = "optTypeMillTurn"
        Me.optTypeMillTurn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTypeMillTurn.Size = New System.Drawing.Size(170, 18)
        Me.optTypeMillTurn.TabIndex = 4
        Me.optTypeMillTurn.TabStop = True
        Me.optTypeMillTurn.Text = "Mill/Turn - Live ""C"""
        Me.optTypeMillTurn.UseVisualStyleBackColor = False
        '
        'fraControllerName
        '
        Me.fraControllerName.BackColor = System.Drawing.SystemColors.Control
        Me.fraControllerName.Controls.Add(Me.lstController)
        Me.fraControllerName.Enabled = False
        Me.fraControllerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraControllerName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraControllerName.Location = New System.Drawing.Point(433, 72)
        Me.fraControllerName.Name = "fraControllerName"
        Me.fraControllerName.Padding = New System.Windows.Forms.Padding(0)
        Me.fraControllerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraControllerName.Size = New System.Drawing.Size(453, 283)
        Me.fraControllerName.TabIndex = 14
        Me.fraControllerName.TabStop = False
        Me.fraControllerName.Text = "Controller Name"
        '
        'lstController
        '
        Me.lstController.BackColor = System.Drawing.SystemColors.Window
        Me.lstController.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstController.Enabled = False
        Me.lstController.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstController.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstController.ItemHeight = 17
        Me.lstController.Location = New System.Drawing.Point(9, 33)
        Me.lstController.Name = "lstController"
        Me.lstController.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstController.Size = New System.Drawing.Size(431, 225)
        Me.lstController.TabIndex = 12
        '
        'txtMachType
        '
        Me.txtMachType.AcceptsReturn = True
        Me.txtMachType.BackColor = System.Drawing.SystemColors.Window
        Me.txtMachType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMachType.Enabled = False
        Me.txtMachType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMachType.Location = New System.Drawing.Point(12, 389)
        Me.txtMachType.MaxLength = 0
        Me.txtMachType.Multiline = True
        Me.txtMachType.Name = "txtMachType"
        Me.txtMachType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMachType.Size = New System.Drawing.Size(223, 26)
        Me.txtMachType.TabIndex = 13
        Me.txtMachType.TabStop = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Enabled = False
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(898, 79)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(112, 27)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.TabStop = False
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cdlHelpOpen
        '
        Me.cdlHelpOpen.Title = "Help"
        '
        'dlgCompileOpen
        '
        Me.dlgCompileOpen.Title = "Compile File"
        '
        'dlgDeleteOpen
        '
        Me.dlgDeleteOpen.Title = "Delete File"
        '
        'dlgSaveOpen
        '
        Me.dlgSaveOpen.Title = "Save As"
        '
        'dlgOpenOpen
        '
        Me.dlgOpenOpen.Title = "Open File"
        '
        'lblMachineType
        '
        Me.lblMachineType.BackColor = System.Drawing.SystemColors.Control
        Me.lblMachineType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMachineType.Enabled = False
        Me.lblMachineType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachineType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMachineType.Location = New System.Drawing.Point(12, 371)
        Me.lblMachineType.Name = "lblMachineType"
        Me.lblMachineType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMachineType.Size = New System.Drawing.Size(201, 15)
        Me.lblMachineType.TabIndex = 15
        Me.lblMachineType.Text = "Machine Type"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewSource, Me.OpenSource, Me.DeleteSource, Me.ToolStripSeparator1, Me.ItemHelp, Me.ToolStripSeparator2, Me.Compile, Me.ToolStripSeparator3, Me.Pref})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(1024, 27)
        Me.ToolStrip1.TabIndex = 22
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'NewSource
        '
        Me.NewSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSource.Image = CType(resources.GetObject("NewSource.Image"), System.Drawing.Image)
        Me.NewSource.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewSource.Name = "NewSource"
        Me.NewSource.Size = New System.Drawing.Size(24, 24)
        Me.NewSource.Text = "New Source"
        '
        'OpenSource
        '
        Me.OpenSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenSource.Image = CType(resources.GetObject("OpenSource.Image"), System.Drawing.Image)
        Me.OpenSource.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenSource.Name = "OpenSource"
        Me.OpenSource.Size = New System.Drawing.Size(24, 24)
        Me.OpenSource.Text = "Open Source"
        '
        'DeleteSource
        '
        Me.DeleteSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteSource.Image = CType(resources.GetObject("DeleteSource.Image"), System.Drawing.Image)
        Me.DeleteSource.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteSource.Name = "DeleteSource"
        Me.DeleteSource.Size = New System.Drawing.Size(24, 24)
        Me.DeleteSource.Text = "Delete Source"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'ItemHelp
        '
        Me.ItemHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItemHelp.Enabled = False
        Me.ItemHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemHelp.Image = CType(resources.GetObject("ItemHelp.Image"), System.Drawing.Image)
        Me.ItemHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ItemHelp.Name = "ItemHelp"
        Me.ItemHelp.Size = New System.Drawing.Size(24, 24)
        Me.ItemHelp.Text = "Reserved for future use"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'Compile
        '
        Me.Compile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Compile.Image = CType(resources.GetObject("Compile.Image"), System.Drawing.Image)
        Me.Compile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Compile.Name = "Compile"
        Me.Compile.Size = New System.Drawing.Size(24, 24)
        Me.Compile.Text = "Compile Source"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'Pref
        '
        Me.Pref.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pref.Image = CType(resources.GetObject("Pref.Image"), System.Drawing.Image)
        Me.Pref.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pref.Name = "Pref"
        Me.Pref.Size = New System.Drawing.Size(24, 24)
        Me.Pref.Text = "Preferences"
        '
        'frmMachineType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1024, 500)
        Me.ControlBox = False
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.cmdView)
        Me.Controls.Add(Me.fraControllerType)
        Me.Controls.Add(Me.fraMachine)
        Me.Controls.Add(Me.fraControllerName)
        Me.Controls.Add(Me.txtMachType)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblMachineType)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 115)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMachineType"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.fraControllerType.ResumeLayout(False)
        Me.fraMachine.ResumeLayout(False)
        Me.fraControllerName.ResumeLayout(False)
        CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
#End Region 
End Class
