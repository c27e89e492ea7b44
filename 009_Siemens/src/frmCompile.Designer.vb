<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmCompile
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public dlgCompileFileOpen As System.Windows.Forms.OpenFileDialog
    Public WithEvents cmdDir As System.Windows.Forms.Button
    Public WithEvents _txtLicense_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtLicense_0 As System.Windows.Forms.TextBox
    Public WithEvents _chkLicense_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chkLicense_0 As System.Windows.Forms.CheckBox
    Public WithEvents lblLicense As System.Windows.Forms.Label
    Public WithEvents fraLicense As System.Windows.Forms.GroupBox
    Public WithEvents chkCWXpress As System.Windows.Forms.CheckBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public dlgRenameOpen As System.Windows.Forms.OpenFileDialog
    Public WithEvents cmdRenameBrowse As System.Windows.Forms.Button
    Public WithEvents cmdRenameCancel As System.Windows.Forms.Button
    Public WithEvents cmdRenameOK As System.Windows.Forms.Button
    Public WithEvents txtRename As System.Windows.Forms.TextBox
    Public WithEvents filList As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Public WithEvents txtFileName As System.Windows.Forms.TextBox
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents lblFiles As System.Windows.Forms.Label
    Public WithEvents lblRename2 As System.Windows.Forms.Label
    Public WithEvents lblRename As System.Windows.Forms.Label
    Public WithEvents lblCompile As System.Windows.Forms.Label
    Public WithEvents lblFile As System.Windows.Forms.Label
    Public WithEvents lblDir As System.Windows.Forms.Label
    Public WithEvents lblFolder As System.Windows.Forms.Label
    Public WithEvents chkLicense As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents txtLicense As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompile))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.dlgCompileFileOpen = New System.Windows.Forms.OpenFileDialog()
        Me.cmdDir = New System.Windows.Forms.Button()
        Me.fraLicense = New System.Windows.Forms.GroupBox()
        Me.txtCharactersLeft = New System.Windows.Forms.TextBox()
        Me.lblCharactersLeft = New System.Windows.Forms.Label()
        Me._txtLicense_1 = New System.Windows.Forms.TextBox()
        Me._txtLicense_0 = New System.Windows.Forms.TextBox()
        Me._chkLicense_1 = New System.Windows.Forms.CheckBox()
        Me._chkLicense_0 = New System.Windows.Forms.CheckBox()
        Me.lblLicense = New System.Windows.Forms.Label()
        Me.cmdRenameCancel = New System.Windows.Forms.Button()
        Me.chkCWXpress = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.dlgRenameOpen = New System.Windows.Forms.OpenFileDialog()
        Me.cmdRenameBrowse = New System.Windows.Forms.Button()
        Me.cmdRenameOK = New System.Windows.Forms.Button()
        Me.txtRename = New System.Windows.Forms.TextBox()
        Me.filList = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.txtFileName = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.lblFiles = New System.Windows.Forms.Label()
        Me.lblRename2 = New System.Windows.Forms.Label()
        Me.lblRename = New System.Windows.Forms.Label()
        Me.lblCompile = New System.Windows.Forms.Label()
        Me.lblFile = New System.Windows.Forms.Label()
        Me.lblDir = New System.Windows.Forms.Label()
        Me.lblFolder = New System.Windows.Forms.Label()
        Me.chkLicense = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.txtLicense = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.ProBar1 = New System.Windows.Forms.ProgressBar()
        Me.fraLicense.SuspendLayout()
        CType(Me.chkLicense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLicense, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdDir
        '
        Me.cmdDir.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDir.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDir.Location = New System.Drawing.Point(848, 22)
        Me.cmdDir.Name = "cmdDir"
        Me.cmdDir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDir.Size = New System.Drawing.Size(37, 23)
        Me.cmdDir.TabIndex = 22
        Me.cmdDir.Text = "...."
        Me.cmdDir.UseVisualStyleBackColor = False
        '
        'fraLicense
        '
        Me.fraLicense.BackColor = System.Drawing.SystemColors.Control
        Me.fraLicense.Controls.Add(Me.txtCharactersLeft)
        Me.fraLicense.Controls.Add(Me.lblCharactersLeft)
        Me.fraLicense.Controls.Add(Me._txtLicense_1)
        Me.fraLicense.Controls.Add(Me._txtLicense_0)
        Me.fraLicense.Controls.Add(Me._chkLicense_1)
        Me.fraLicense.Controls.Add(Me._chkLicense_0)
        Me.fraLicense.Controls.Add(Me.lblLicense)
        Me.fraLicense.Controls.Add(Me.cmdRenameCancel)
        Me.fraLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLicense.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraLicense.Location = New System.Drawing.Point(8, 208)
        Me.fraLicense.Name = "fraLicense"
        Me.fraLicense.Padding = New System.Windows.Forms.Padding(0)
        Me.fraLicense.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraLicense.Size = New System.Drawing.Size(877, 101)
        Me.fraLicense.TabIndex = 16
        Me.fraLicense.TabStop = False
        Me.fraLicense.Text = "License"
        Me.fraLicense.Visible = False
        '
        'txtCharactersLeft
        '
        Me.txtCharactersLeft.Enabled = False
        Me.txtCharactersLeft.Location = New System.Drawing.Point(828, 56)
        Me.txtCharactersLeft.Name = "txtCharactersLeft"
        Me.txtCharactersLeft.Size = New System.Drawing.Size(33, 20)
        Me.txtCharactersLeft.TabIndex = 23
        Me.txtCharactersLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCharactersLeft
        '
        Me.lblCharactersLeft.AutoSize = True
        Me.lblCharactersLeft.Location = New System.Drawing.Point(649, 59)
        Me.lblCharactersLeft.Name = "lblCharactersLeft"
        Me.lblCharactersLeft.Size = New System.Drawing.Size(165, 13)
        Me.lblCharactersLeft.TabIndex = 22
        Me.lblCharactersLeft.Text = "License ID Characters Remaining"
        '
        '_txtLicense_1
        '
        Me._txtLicense_1.AcceptsReturn = True
        Me._txtLicense_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtLicense_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtLicense_1.Enabled = False
        Me._txtLicense_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtLicense_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLicense.SetIndex(Me._txtLicense_1, CType(1, Short))
        Me._txtLicense_1.Location = New System.Drawing.Point(100, 56)
        Me._txtLicense_1.MaxLength = 0
        Me._txtLicense_1.Name = "_txtLicense_1"
        Me._txtLicense_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtLicense_1.Size = New System.Drawing.Size(141, 20)
        Me._txtLicense_1.TabIndex = 20
        '
        '_txtLicense_0
        '
        Me._txtLicense_0.AcceptsReturn = True
        Me._txtLicense_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtLicense_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtLicense_0.Enabled = False
        Me._txtLicense_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtLicense_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLicense.SetIndex(Me._txtLicense_0, CType(0, Short))
        Me._txtLicense_0.Location = New System.Drawing.Point(100, 26)
        Me._txtLicense_0.MaxLength = 0
        Me._txtLicense_0.Name = "_txtLicense_0"
        Me._txtLicense_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtLicense_0.Size = New System.Drawing.Size(761, 20)
        Me._txtLicense_0.TabIndex = 19
        Me._txtLicense_0.WordWrap = False
        '
        '_chkLicense_1
        '
        Me._chkLicense_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkLicense_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkLicense_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkLicense_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLicense.SetIndex(Me._chkLicense_1, CType(1, Short))
        Me._chkLicense_1.Location = New System.Drawing.Point(16, 56)
        Me._chkLicense_1.Name = "_chkLicense_1"
        Me._chkLicense_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkLicense_1.Size = New System.Drawing.Size(77, 16)
        Me._chkLicense_1.TabIndex = 18
        Me._chkLicense_1.Text = "  Expire on:"
        Me._chkLicense_1.UseVisualStyleBackColor = False
        '
        '_chkLicense_0
        '
        Me._chkLicense_0.BackColor = System.Drawing.SystemColors.Control
        Me._chkLicense_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkLicense_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkLicense_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLicense.SetIndex(Me._chkLicense_0, CType(0, Short))
        Me._chkLicense_0.Location = New System.Drawing.Point(16, 26)
        Me._chkLicense_0.Name = "_chkLicense_0"
        Me._chkLicense_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkLicense_0.Size = New System.Drawing.Size(77, 16)
        Me._chkLicense_0.TabIndex = 17
        Me._chkLicense_0.Text = "License ID:"
        Me._chkLicense_0.UseVisualStyleBackColor = False
        '
        'lblLicense
        '
        Me.lblLicense.BackColor = System.Drawing.SystemColors.Control
        Me.lblLicense.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicense.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLicense.Location = New System.Drawing.Point(248, 59)
        Me.lblLicense.Name = "lblLicense"
        Me.lblLicense.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLicense.Size = New System.Drawing.Size(65, 12)
        Me.lblLicense.TabIndex = 21
        Me.lblLicense.Text = "MMDDYY"
        '
        'cmdRenameCancel
        '
        Me.cmdRenameCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRenameCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRenameCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRenameCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRenameCancel.Location = New System.Drawing.Point(800, -13)
        Me.cmdRenameCancel.Name = "cmdRenameCancel"
        Me.cmdRenameCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRenameCancel.Size = New System.Drawing.Size(77, 22)
        Me.cmdRenameCancel.TabIndex = 10
        Me.cmdRenameCancel.Text = "Cancel"
        Me.cmdRenameCancel.UseVisualStyleBackColor = False
        '
        'chkCWXpress
        '
        Me.chkCWXpress.BackColor = System.Drawing.SystemColors.Control
        Me.chkCWXpress.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCWXpress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCWXpress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCWXpress.Location = New System.Drawing.Point(660, 334)
        Me.chkCWXpress.Name = "chkCWXpress"
        Me.chkCWXpress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCWXpress.Size = New System.Drawing.Size(81, 15)
        Me.chkCWXpress.TabIndex = 15
        Me.chkCWXpress.Text = "CWXpress"
        Me.chkCWXpress.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'cmdRenameBrowse
        '
        Me.cmdRenameBrowse.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRenameBrowse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRenameBrowse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRenameBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRenameBrowse.Location = New System.Drawing.Point(840, 223)
        Me.cmdRenameBrowse.Name = "cmdRenameBrowse"
        Me.cmdRenameBrowse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRenameBrowse.Size = New System.Drawing.Size(45, 19)
        Me.cmdRenameBrowse.TabIndex = 11
        Me.cmdRenameBrowse.Text = "...."
        Me.cmdRenameBrowse.UseVisualStyleBackColor = False
        '
        'cmdRenameOK
        '
        Me.cmdRenameOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRenameOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRenameOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRenameOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRenameOK.Location = New System.Drawing.Point(808, 167)
        Me.cmdRenameOK.Name = "cmdRenameOK"
        Me.cmdRenameOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRenameOK.Size = New System.Drawing.Size(77, 22)
        Me.cmdRenameOK.TabIndex = 9
        Me.cmdRenameOK.Text = "OK"
        Me.cmdRenameOK.UseVisualStyleBackColor = False
        '
        'txtRename
        '
        Me.txtRename.AcceptsReturn = True
        Me.txtRename.BackColor = System.Drawing.SystemColors.Window
        Me.txtRename.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRename.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRename.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRename.Location = New System.Drawing.Point(8, 223)
        Me.txtRename.MaxLength = 0
        Me.txtRename.Name = "txtRename"
        Me.txtRename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRename.Size = New System.Drawing.Size(821, 20)
        Me.txtRename.TabIndex = 8
        '
        'filList
        '
        Me.filList.BackColor = System.Drawing.SystemColors.Window
        Me.filList.Cursor = System.Windows.Forms.Cursors.Default
        Me.filList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.filList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.filList.FormattingEnabled = True
        Me.filList.Location = New System.Drawing.Point(104, 74)
        Me.filList.Name = "filList"
        Me.filList.Pattern = "*.src"
        Me.filList.Size = New System.Drawing.Size(781, 108)
        Me.filList.TabIndex = 3
        '
        'txtFileName
        '
        Me.txtFileName.AcceptsReturn = True
        Me.txtFileName.BackColor = System.Drawing.SystemColors.Window
        Me.txtFileName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFileName.Location = New System.Drawing.Point(104, 56)
        Me.txtFileName.MaxLength = 0
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFileName.Size = New System.Drawing.Size(781, 20)
        Me.txtFileName.TabIndex = 2
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(380, 323)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(137, 27)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "Compile"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(808, 338)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(77, 22)
        Me.cmdCancel.TabIndex = 0
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'lblFiles
        '
        Me.lblFiles.BackColor = System.Drawing.SystemColors.Control
        Me.lblFiles.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiles.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFiles.Location = New System.Drawing.Point(12, 74)
        Me.lblFiles.Name = "lblFiles"
        Me.lblFiles.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFiles.Size = New System.Drawing.Size(85, 12)
        Me.lblFiles.TabIndex = 23
        Me.lblFiles.Text = "Available Files:"
        Me.lblFiles.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRename2
        '
        Me.lblRename2.BackColor = System.Drawing.SystemColors.Control
        Me.lblRename2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRename2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRename2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRename2.Location = New System.Drawing.Point(8, 189)
        Me.lblRename2.Name = "lblRename2"
        Me.lblRename2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRename2.Size = New System.Drawing.Size(305, 12)
        Me.lblRename2.TabIndex = 13
        Me.lblRename2.Text = "Library or Include path not correct"
        '
        'lblRename
        '
        Me.lblRename.BackColor = System.Drawing.SystemColors.Control
        Me.lblRename.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRename.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRename.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRename.Location = New System.Drawing.Point(8, 208)
        Me.lblRename.Name = "lblRename"
        Me.lblRename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRename.Size = New System.Drawing.Size(165, 12)
        Me.lblRename.TabIndex = 12
        Me.lblRename.Text = "Enter correct path"
        '
        'lblCompile
        '
        Me.lblCompile.BackColor = System.Drawing.SystemColors.Control
        Me.lblCompile.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCompile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCompile.Location = New System.Drawing.Point(12, 100)
        Me.lblCompile.Name = "lblCompile"
        Me.lblCompile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCompile.Size = New System.Drawing.Size(873, 16)
        Me.lblCompile.TabIndex = 7
        Me.lblCompile.Text = "Compiling"
        Me.lblCompile.Visible = False
        '
        'lblFile
        '
        Me.lblFile.BackColor = System.Drawing.SystemColors.Control
        Me.lblFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFile.Location = New System.Drawing.Point(16, 56)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFile.Size = New System.Drawing.Size(81, 12)
        Me.lblFile.TabIndex = 6
        Me.lblFile.Text = "Selected File:"
        Me.lblFile.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDir
        '
        Me.lblDir.BackColor = System.Drawing.Color.Transparent
        Me.lblDir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDir.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDir.Location = New System.Drawing.Point(104, 26)
        Me.lblDir.Name = "lblDir"
        Me.lblDir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDir.Size = New System.Drawing.Size(733, 16)
        Me.lblDir.TabIndex = 5
        '
        'lblFolder
        '
        Me.lblFolder.BackColor = System.Drawing.SystemColors.Control
        Me.lblFolder.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFolder.Location = New System.Drawing.Point(56, 26)
        Me.lblFolder.Name = "lblFolder"
        Me.lblFolder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFolder.Size = New System.Drawing.Size(41, 12)
        Me.lblFolder.TabIndex = 4
        Me.lblFolder.Text = "Folder:"
        Me.lblFolder.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ProBar1
        '
        Me.ProBar1.Location = New System.Drawing.Point(24, 142)
        Me.ProBar1.Name = "ProBar1"
        Me.ProBar1.Size = New System.Drawing.Size(357, 22)
        Me.ProBar1.TabIndex = 24
        Me.ProBar1.Visible = False
        '
        'frmCompile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(896, 365)
        Me.Controls.Add(Me.ProBar1)
        Me.Controls.Add(Me.cmdDir)
        Me.Controls.Add(Me.fraLicense)
        Me.Controls.Add(Me.chkCWXpress)
        Me.Controls.Add(Me.cmdRenameBrowse)
        Me.Controls.Add(Me.cmdRenameOK)
        Me.Controls.Add(Me.txtRename)
        Me.Controls.Add(Me.filList)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.lblFiles)
        Me.Controls.Add(Me.lblRename2)
        Me.Controls.Add(Me.lblRename)
        Me.Controls.Add(Me.lblCompile)
        Me.Controls.Add(Me.lblFile)
        Me.Controls.Add(Me.lblDir)
        Me.Controls.Add(Me.lblFolder)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(128, 149)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCompile"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Compile Source"
        Me.fraLicense.ResumeLayout(False)
        Me.fraLicense.PerformLayout()
        CType(Me.chkLicense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLicense, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ProBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents txtCharactersLeft As System.Windows.Forms.TextBox
    Friend WithEvents lblCharactersLeft As System.Windows.Forms.Label
#End Region
End Class
