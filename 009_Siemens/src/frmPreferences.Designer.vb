<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPreferences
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
	Public WithEvents optEnglish As System.Windows.Forms.RadioButton
	Public WithEvents optGerman As System.Windows.Forms.RadioButton
	Public WithEvents optFrench As System.Windows.Forms.RadioButton
	Public WithEvents optItalian As System.Windows.Forms.RadioButton
	Public WithEvents optSpanish As System.Windows.Forms.RadioButton
	Public WithEvents optFinnish As System.Windows.Forms.RadioButton
	Public WithEvents optSwedish As System.Windows.Forms.RadioButton
	Public WithEvents optNorwegian As System.Windows.Forms.RadioButton
	Public WithEvents optChinese As System.Windows.Forms.RadioButton
	Public WithEvents optJapanese As System.Windows.Forms.RadioButton
	Public WithEvents optKorean As System.Windows.Forms.RadioButton
	Public WithEvents optTurkish As System.Windows.Forms.RadioButton
	Public WithEvents fraLanguage As System.Windows.Forms.GroupBox
	Public WithEvents _SSTabPreferences_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents lblEnterNew As System.Windows.Forms.Label
	Public WithEvents lblCurrentPath As System.Windows.Forms.Label
	Public WithEvents txtEnterNew As System.Windows.Forms.TextBox
	Public WithEvents cmdBrowse As System.Windows.Forms.Button
	Public WithEvents _SSTabPreferences_TabPage1 As System.Windows.Forms.TabPage
	Public WithEvents cboFont As System.Windows.Forms.ComboBox
	Public WithEvents cboFontSize As System.Windows.Forms.ComboBox
	Public WithEvents cboFontStyle As System.Windows.Forms.ComboBox
	Public WithEvents lblFont As System.Windows.Forms.Label
	Public WithEvents lblFontSize As System.Windows.Forms.Label
	Public WithEvents lblFontStyle As System.Windows.Forms.Label
	Public WithEvents fraFontchar As System.Windows.Forms.GroupBox
	Public WithEvents cboForeColor As System.Windows.Forms.ComboBox
	Public WithEvents cboBackColor As System.Windows.Forms.ComboBox
	Public WithEvents lblForeColor As System.Windows.Forms.Label
	Public WithEvents lblBackColor As System.Windows.Forms.Label
	Public WithEvents fraBackForeColor As System.Windows.Forms.GroupBox
	Public WithEvents _SSTabPreferences_TabPage3 As System.Windows.Forms.TabPage
	Public WithEvents lblMasterPath As System.Windows.Forms.Label
	Public WithEvents lblEnterMasterPath As System.Windows.Forms.Label
	Public WithEvents txtEnterNewMaster As System.Windows.Forms.TextBox
	Public WithEvents cmdBrowseMaster As System.Windows.Forms.Button
	Public WithEvents _SSTabPreferences_TabPage4 As System.Windows.Forms.TabPage
	Public WithEvents cboMPSEditor As System.Windows.Forms.ComboBox
	Public WithEvents fraMPSEditor As System.Windows.Forms.GroupBox
	Public WithEvents cboEDMEditor As System.Windows.Forms.ComboBox
	Public WithEvents fraEDMEditor As System.Windows.Forms.GroupBox
	Public WithEvents _SSTabPreferences_TabPage5 As System.Windows.Forms.TabPage
	Public WithEvents SSTabPreferences As System.Windows.Forms.TabControl
	Public WithEvents cmdApply As System.Windows.Forms.Button
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdSavePref As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreferences))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.SSTabPreferences = New System.Windows.Forms.TabControl
Me._SSTabPreferences_TabPage0 = New System.Windows.Forms.TabPage
Me.fraLanguage = New System.Windows.Forms.GroupBox
Me.optEnglish = New System.Windows.Forms.RadioButton
Me.optGerman = New System.Windows.Forms.RadioButton
Me.optFrench = New System.Windows.Forms.RadioButton
Me.optItalian = New System.Windows.Forms.RadioButton
Me.optSpanish = New System.Windows.Forms.RadioButton
Me.optFinnish = New System.Windows.Forms.RadioButton
Me.optSwedish = New System.Windows.Forms.RadioButton
Me.optNorwegian = New System.Windows.Forms.RadioButton
Me.optChinese = New System.Windows.Forms.RadioButton
Me.optJapanese = New System.Windows.Forms.RadioButton
Me.optKorean = New System.Windows.Forms.RadioButton
Me.optTurkish = New System.Windows.Forms.RadioButton
Me._SSTabPreferences_TabPage1 = New System.Windows.Forms.TabPage
Me.lblEnterNew = New System.Windows.Forms.Label
Me.lblCurrentPath = New System.Windows.Forms.Label
Me.txtEnterNew = New System.Windows.Forms.TextBox
Me.cmdBrowse = New System.Windows.Forms.Button
Me._SSTabPreferences_TabPage3 = New System.Windows.Forms.TabPage
Me.fraFontchar = New System.Windows.Forms.GroupBox
Me.cboFont = New System.Windows.Forms.ComboBox
Me.cboFontSize = New System.Windows.Forms.ComboBox
Me.cboFontStyle = New System.Windows.Forms.ComboBox
Me.lblFont = New System.Windows.Forms.Label
Me.lblFontSize = New System.Windows.Forms.Label
Me.lblFontStyle = New System.Windows.Forms.Label
Me.fraBackForeColor = New System.Windows.Forms.GroupBox
Me.cboForeColor = New System.Windows.Forms.ComboBox
Me.cboBackColor = New System.Windows.Forms.ComboBox
Me.lblForeColor = New System.Windows.Forms.Label
Me.lblBackColor = New System.Windows.Forms.Label
Me._SSTabPreferences_TabPage4 = New System.Windows.Forms.TabPage
Me.lblMasterPath = New System.Windows.Forms.Label
Me.lblEnterMasterPath = New System.Windows.Forms.Label
Me.txtEnterNewMaster = New System.Windows.Forms.TextBox
Me.cmdBrowseMaster = New System.Windows.Forms.Button
Me._SSTabPreferences_TabPage5 = New System.Windows.Forms.TabPage
Me.fraMPSEditor = New System.Windows.Forms.GroupBox
Me.cboMPSEditor = New System.Windows.Forms.ComboBox
Me.fraEDMEditor = New System.Windows.Forms.GroupBox
Me.cboEDMEditor = New System.Windows.Forms.ComboBox
Me.cmdApply = New System.Windows.Forms.Button
Me.cmdCancel = New System.Windows.Forms.Button
Me.cmdSavePref = New System.Windows.Forms.Button
Me.SSTabPreferences.SuspendLayout()
Me._SSTabPreferences_TabPage0.SuspendLayout()
Me.fraLanguage.SuspendLayout()
Me._SSTabPreferences_TabPage1.SuspendLayout()
Me._SSTabPreferences_TabPage3.SuspendLayout()
Me.fraFontchar.SuspendLayout()
Me.fraBackForeColor.SuspendLayout()
Me._SSTabPreferences_TabPage4.SuspendLayout()
Me._SSTabPreferences_TabPage5.SuspendLayout()
Me.fraMPSEditor.SuspendLayout()
Me.fraEDMEditor.SuspendLayout()
Me.SuspendLayout()
'
'SSTabPreferences
'
Me.SSTabPreferences.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
Me.SSTabPreferences.Controls.Add(Me._SSTabPreferences_TabPage0)
Me.SSTabPreferences.Controls.Add(Me._SSTabPreferences_TabPage1)
Me.SSTabPreferences.Controls.Add(Me._SSTabPreferences_TabPage3)
Me.SSTabPreferences.Controls.Add(Me._SSTabPreferences_TabPage4)
Me.SSTabPreferences.Controls.Add(Me._SSTabPreferences_TabPage5)
Me.SSTabPreferences.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SSTabPreferences.ItemSize = New System.Drawing.Size(42, 18)
Me.SSTabPreferences.Location = New System.Drawing.Point(8, 11)
Me.SSTabPreferences.Name = "SSTabPreferences"
Me.SSTabPreferences.SelectedIndex = 0
Me.SSTabPreferences.Size = New System.Drawing.Size(749, 310)
Me.SSTabPreferences.TabIndex = 3
'
'_SSTabPreferences_TabPage0
'
Me._SSTabPreferences_TabPage0.Controls.Add(Me.fraLanguage)
Me._SSTabPreferences_TabPage0.Location = New System.Drawing.Point(4, 22)
Me._SSTabPreferences_TabPage0.Name = "_SSTabPreferences_TabPage0"
Me._SSTabPreferences_TabPage0.Size = New System.Drawing.Size(741, 284)
Me._SSTabPreferences_TabPage0.TabIndex = 0
Me._SSTabPreferences_TabPage0.Text = "Language"
'
'fraLanguage
'
Me.fraLanguage.BackColor = System.Drawing.SystemColors.Control
Me.fraLanguage.Controls.Add(Me.optEnglish)
Me.fraLanguage.Controls.Add(Me.optGerman)
Me.fraLanguage.Controls.Add(Me.optFrench)
Me.fraLanguage.Controls.Add(Me.optItalian)
Me.fraLanguage.Controls.Add(Me.optSpanish)
Me.fraLanguage.Controls.Add(Me.optFinnish)
Me.fraLanguage.Controls.Add(Me.optSwedish)
Me.fraLanguage.Controls.Add(Me.optNorwegian)
Me.fraLanguage.Controls.Add(Me.optChinese)
Me.fraLanguage.Controls.Add(Me.optJapanese)
Me.fraLanguage.Controls.Add(Me.optKorean)
Me.fraLanguage.Controls.Add(Me.optTurkish)
Me.fraLanguage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.fraLanguage.ForeColor = System.Drawing.SystemColors.ControlText
Me.fraLanguage.Location = New System.Drawing.Point(148, 14)
Me.fraLanguage.Name = "fraLanguage"
Me.fraLanguage.Padding = New System.Windows.Forms.Padding(0)
Me.fraLanguage.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.fraLanguage.Size = New System.Drawing.Size(190, 258)
Me.fraLanguage.TabIndex = 4
Me.fraLanguage.TabStop = False
Me.fraLanguage.Text = "Language Selection"
'
'optEnglish
'
Me.optEnglish.BackColor = System.Drawing.SystemColors.Control
Me.optEnglish.Checked = True
Me.optEnglish.Cursor = System.Windows.Forms.Cursors.Default
Me.optEnglish.Enabled = False
Me.optEnglish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optEnglish.ForeColor = System.Drawing.SystemColors.ControlText
Me.optEnglish.Location = New System.Drawing.Point(12, 19)
Me.optEnglish.Name = "optEnglish"
Me.optEnglish.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optEnglish.Size = New System.Drawing.Size(113, 21)
Me.optEnglish.TabIndex = 16
Me.optEnglish.TabStop = True
Me.optEnglish.Text = "English"
Me.optEnglish.UseVisualStyleBackColor = False
'
'optGerman
'
Me.optGerman.BackColor = System.Drawing.SystemColors.Control
Me.optGerman.Cursor = System.Windows.Forms.Cursors.Default
Me.optGerman.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optGerman.ForeColor = System.Drawing.SystemColors.ControlText
Me.optGerman.Location = New System.Drawing.Point(12, 38)
Me.optGerman.Name = "optGerman"
Me.optGerman.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optGerman.Size = New System.Drawing.Size(113, 21)
Me.optGerman.TabIndex = 15
Me.optGerman.TabStop = True
Me.optGerman.Text = "German"
Me.optGerman.UseVisualStyleBackColor = False
Me.optGerman.Visible = False
'
'optFrench
'
Me.optFrench.BackColor = System.Drawing.SystemColors.Control
Me.optFrench.Cursor = System.Windows.Forms.Cursors.Default
Me.optFrench.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optFrench.ForeColor = System.Drawing.SystemColors.ControlText
Me.optFrench.Location = New System.Drawing.Point(12, 57)
Me.optFrench.Name = "optFrench"
Me.optFrench.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optFrench.Size = New System.Drawing.Size(113, 21)
Me.optFrench.TabIndex = 14
Me.optFrench.TabStop = True
Me.optFrench.Text = "French"
Me.optFrench.UseVisualStyleBackColor = False
Me.optFrench.Visible = False
'
'optItalian
'
Me.optItalian.BackColor = System.Drawing.SystemColors.Control
Me.optItalian.Cursor = System.Windows.Forms.Cursors.Default
Me.optItalian.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optItalian.ForeColor = System.Drawing.SystemColors.ControlText
Me.optItalian.Location = New System.Drawing.Point(12, 76)
Me.optItalian.Name = "optItalian"
Me.optItalian.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optItalian.Size = New System.Drawing.Size(113, 21)
Me.optItalian.TabIndex = 13
Me.optItalian.TabStop = True
Me.optItalian.Text = "Italian"
Me.optItalian.UseVisualStyleBackColor = False
Me.optItalian.Visible = False
'
'optSpanish
'
Me.optSpanish.BackColor = System.Drawing.SystemColors.Control
Me.optSpanish.Cursor = System.Windows.Forms.Cursors.Default
Me.optSpanish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optSpanish.ForeColor = System.Drawing.SystemColors.ControlText
Me.optSpanish.Location = New System.Drawing.Point(12, 95)
Me.optSpanish.Name = "optSpanish"
Me.optSpanish.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optSpanish.Size = New System.Drawing.Size(113, 21)
Me.optSpanish.TabIndex = 12
Me.optSpanish.TabStop = True
Me.optSpanish.Text = "Spanish"
Me.optSpanish.UseVisualStyleBackColor = False
Me.optSpanish.Visible = False
'
'optFinnish
'
Me.optFinnish.BackColor = System.Drawing.SystemColors.Control
Me.optFinnish.Cursor = System.Windows.Forms.Cursors.Default
Me.optFinnish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optFinnish.ForeColor = System.Drawing.SystemColors.ControlText
Me.optFinnish.Location = New System.Drawing.Point(12, 114)
Me.optFinnish.Name = "optFinnish"
Me.optFinnish.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optFinnish.Size = New System.Drawing.Size(113, 21)
Me.optFinnish.TabIndex = 11
Me.optFinnish.TabStop = True
Me.optFinnish.Text = "Finnish"
Me.optFinnish.UseVisualStyleBackColor = False
Me.optFinnish.Visible = False
'
'optSwedish
'
Me.optSwedish.BackColor = System.Drawing.SystemColors.Control
Me.optSwedish.Cursor = System.Windows.Forms.Cursors.Default
Me.optSwedish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optSwedish.ForeColor = System.Drawing.SystemColors.ControlText
Me.optSwedish.Location = New System.Drawing.Point(12, 133)
Me.optSwedish.Name = "optSwedish"
Me.optSwedish.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optSwedish.Size = New System.Drawing.Size(113, 21)
Me.optSwedish.TabIndex = 10
Me.optSwedish.TabStop = True
Me.optSwedish.Text = "Swedish"
Me.optSwedish.UseVisualStyleBackColor = False
Me.optSwedish.Visible = False
'
'optNorwegian
'
Me.optNorwegian.BackColor = System.Drawing.SystemColors.Control
Me.optNorwegian.Cursor = System.Windows.Forms.Cursors.Default
Me.optNorwegian.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optNorwegian.ForeColor = System.Drawing.SystemColors.ControlText
Me.optNorwegian.Location = New System.Drawing.Point(12, 152)
Me.optNorwegian.Name = "optNorwegian"
Me.optNorwegian.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optNorwegian.Size = New System.Drawing.Size(113, 21)
Me.optNorwegian.TabIndex = 9
Me.optNorwegian.TabStop = True
Me.optNorwegian.Text = "Norwegian"
Me.optNorwegian.UseVisualStyleBackColor = False
Me.optNorwegian.Visible = False
'
'optChinese
'
Me.optChinese.BackColor = System.Drawing.SystemColors.Control
Me.optChinese.Cursor = System.Windows.Forms.Cursors.Default
Me.optChinese.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optChinese.ForeColor = System.Drawing.SystemColors.ControlText
Me.optChinese.Location = New System.Drawing.Point(12, 171)
Me.optChinese.Name = "optChinese"
Me.optChinese.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optChinese.Size = New System.Drawing.Size(113, 21)
Me.optChinese.TabIndex = 8
Me.optChinese.TabStop = True
Me.optChinese.Text = "Chinese"
Me.optChinese.UseVisualStyleBackColor = False
Me.optChinese.Visible = False
'
'optJapanese
'
Me.optJapanese.BackColor = System.Drawing.SystemColors.Control
Me.optJapanese.Cursor = System.Windows.Forms.Cursors.Default
Me.optJapanese.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optJapanese.ForeColor = System.Drawing.SystemColors.ControlText
Me.optJapanese.Location = New System.Drawing.Point(12, 190)
Me.optJapanese.Name = "optJapanese"
Me.optJapanese.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optJapanese.Size = New System.Drawing.Size(113, 21)
Me.optJapanese.TabIndex = 7
Me.optJapanese.TabStop = True
Me.optJapanese.Text = "Japanese"
Me.optJapanese.UseVisualStyleBackColor = False
Me.optJapanese.Visible = False
'
'optKorean
'
Me.optKorean.BackColor = System.Drawing.SystemColors.Control
Me.optKorean.Cursor = System.Windows.Forms.Cursors.Default
Me.optKorean.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optKorean.ForeColor = System.Drawing.SystemColors.ControlText
Me.optKorean.Location = New System.Drawing.Point(12, 209)
Me.optKorean.Name = "optKorean"
Me.optKorean.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optKorean.Size = New System.Drawing.Size(113, 21)
Me.optKorean.TabIndex = 6
Me.optKorean.TabStop = True
Me.optKorean.Text = "Korean"
Me.optKorean.UseVisualStyleBackColor = False
Me.optKorean.Visible = False
'
'optTurkish
'
Me.optTurkish.BackColor = System.Drawing.SystemColors.Control
Me.optTurkish.Cursor = System.Windows.Forms.Cursors.Default
Me.optTurkish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.optTurkish.ForeColor = System.Drawing.SystemColors.ControlText
Me.optTurkish.Location = New System.Drawing.Point(12, 228)
Me.optTurkish.Name = "optTurkish"
Me.optTurkish.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.optTurkish.Size = New System.Drawing.Size(109, 21)
Me.optTurkish.TabIndex = 5
Me.optTurkish.TabStop = True
Me.optTurkish.Text = "Turkish"
Me.optTurkish.UseVisualStyleBackColor = False
Me.optTurkish.Visible = False
'
'_SSTabPreferences_TabPage1
'
Me._SSTabPreferences_TabPage1.Controls.Add(Me.lblEnterNew)
Me._SSTabPreferences_TabPage1.Controls.Add(Me.lblCurrentPath)
Me._SSTabPreferences_TabPage1.Controls.Add(Me.txtEnterNew)
Me._SSTabPreferences_TabPage1.Controls.Add(Me.cmdBrowse)
Me._SSTabPreferences_TabPage1.Location = New System.Drawing.Point(4, 22)
Me._SSTabPreferences_TabPage1.Name = "_SSTabPreferences_TabPage1"
Me._SSTabPreferences_TabPage1.Size = New System.Drawing.Size(741, 284)
Me._SSTabPreferences_TabPage1.TabIndex = 1
Me._SSTabPreferences_TabPage1.Text = "CTL Path"
'
'lblEnterNew
'
Me.lblEnterNew.BackColor = System.Drawing.SystemColors.Control
Me.lblEnterNew.Cursor = System.Windows.Forms.Cursors.Default
Me.lblEnterNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblEnterNew.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblEnterNew.Location = New System.Drawing.Point(19, 136)
Me.lblEnterNew.Name = "lblEnterNew"
Me.lblEnterNew.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblEnterNew.Size = New System.Drawing.Size(140, 21)
Me.lblEnterNew.TabIndex = 18
Me.lblEnterNew.Text = "Enter New Path"
'
'lblCurrentPath
'
Me.lblCurrentPath.BackColor = System.Drawing.SystemColors.Control
Me.lblCurrentPath.Cursor = System.Windows.Forms.Cursors.Default
Me.lblCurrentPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCurrentPath.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblCurrentPath.Location = New System.Drawing.Point(19, 108)
Me.lblCurrentPath.Name = "lblCurrentPath"
Me.lblCurrentPath.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblCurrentPath.Size = New System.Drawing.Size(654, 21)
Me.lblCurrentPath.TabIndex = 19
Me.lblCurrentPath.Text = "Current CTL Path ="
'
'txtEnterNew
'
Me.txtEnterNew.AcceptsReturn = True
Me.txtEnterNew.BackColor = System.Drawing.SystemColors.Window
Me.txtEnterNew.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtEnterNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtEnterNew.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtEnterNew.Location = New System.Drawing.Point(16, 160)
Me.txtEnterNew.MaxLength = 0
Me.txtEnterNew.Name = "txtEnterNew"
Me.txtEnterNew.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtEnterNew.Size = New System.Drawing.Size(657, 23)
Me.txtEnterNew.TabIndex = 17
'
'cmdBrowse
'
Me.cmdBrowse.BackColor = System.Drawing.SystemColors.Control
Me.cmdBrowse.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmdBrowse.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdBrowse.Location = New System.Drawing.Point(684, 160)
Me.cmdBrowse.Name = "cmdBrowse"
Me.cmdBrowse.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdBrowse.Size = New System.Drawing.Size(49, 23)
Me.cmdBrowse.TabIndex = 20
Me.cmdBrowse.Text = "..."
Me.cmdBrowse.UseVisualStyleBackColor = False
'
'_SSTabPreferences_TabPage3
'
Me._SSTabPreferences_TabPage3.Controls.Add(Me.fraFontchar)
Me._SSTabPreferences_TabPage3.Controls.Add(Me.fraBackForeColor)
Me._SSTabPreferences_TabPage3.Location = New System.Drawing.Point(4, 22)
Me._SSTabPreferences_TabPage3.Name = "_SSTabPreferences_TabPage3"
Me._SSTabPreferences_TabPage3.Size = New System.Drawing.Size(741, 284)
Me._SSTabPreferences_TabPage3.TabIndex = 3
Me._SSTabPreferences_TabPage3.Text = "Font"
'
'fraFontchar
'
Me.fraFontchar.BackColor = System.Drawing.SystemColors.Control
Me.fraFontchar.Controls.Add(Me.cboFont)
Me.fraFontchar.Controls.Add(Me.cboFontSize)
Me.fraFontchar.Controls.Add(Me.cboFontStyle)
Me.fraFontchar.Controls.Add(Me.lblFont)
Me.fraFontchar.Controls.Add(Me.lblFontSize)
Me.fraFontchar.Controls.Add(Me.lblFontStyle)
Me.fraFontchar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.fraFontchar.ForeColor = System.Drawing.SystemColors.ControlText
Me.fraFontchar.Location = New System.Drawing.Point(12, 6)
Me.fraFontchar.Name = "fraFontchar"
Me.fraFontchar.Padding = New System.Windows.Forms.Padding(0)
Me.fraFontchar.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.fraFontchar.Size = New System.Drawing.Size(437, 126)
Me.fraFontchar.TabIndex = 24
Me.fraFontchar.TabStop = False
Me.fraFontchar.Text = "Font Properties"
'
'cboFont
'
Me.cboFont.BackColor = System.Drawing.SystemColors.Window
Me.cboFont.Cursor = System.Windows.Forms.Cursors.Default
Me.cboFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
Me.cboFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cboFont.ForeColor = System.Drawing.SystemColors.WindowText
Me.cboFont.Location = New System.Drawing.Point(16, 40)
Me.cboFont.Name = "cboFont"
Me.cboFont.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cboFont.Size = New System.Drawing.Size(105, 77)
Me.cboFont.TabIndex = 27
Me.cboFont.Text = "cboFont"
'
'cboFontSize
'
Me.cboFontSize.BackColor = System.Drawing.SystemColors.Window
Me.cboFontSize.Cursor = System.Windows.Forms.Cursors.Default
Me.cboFontSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
Me.cboFontSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cboFontSize.ForeColor = System.Drawing.SystemColors.WindowText
Me.cboFontSize.Location = New System.Drawing.Point(316, 40)
Me.cboFontSize.Name = "cboFontSize"
Me.cboFontSize.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cboFontSize.Size = New System.Drawing.Size(105, 77)
Me.cboFontSize.TabIndex = 26
Me.cboFontSize.Text = "Combo1"
'
'cboFontStyle
'
Me.cboFontStyle.BackColor = System.Drawing.SystemColors.Window
Me.cboFontStyle.Cursor = System.Windows.Forms.Cursors.Default
Me.cboFontStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
Me.cboFontStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cboFontStyle.ForeColor = System.Drawing.SystemColors.WindowText
Me.cboFontStyle.Location = New System.Drawing.Point(168, 40)
Me.cboFontStyle.Name = "cboFontStyle"
Me.cboFontStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cboFontStyle.Size = New System.Drawing.Size(105, 77)
Me.cboFontStyle.TabIndex = 25
Me.cboFontStyle.Text = "Combo1"
'
'lblFont
'
Me.lblFont.BackColor = System.Drawing.SystemColors.Control
Me.lblFont.Cursor = System.Windows.Forms.Cursors.Default
Me.lblFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblFont.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblFont.Location = New System.Drawing.Point(20, 15)
Me.lblFont.Name = "lblFont"
Me.lblFont.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblFont.Size = New System.Drawing.Size(81, 22)
Me.lblFont.TabIndex = 30
Me.lblFont.Text = "Font"
'
'lblFontSize
'
Me.lblFontSize.BackColor = System.Drawing.SystemColors.Control
Me.lblFontSize.Cursor = System.Windows.Forms.Cursors.Default
Me.lblFontSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblFontSize.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblFontSize.Location = New System.Drawing.Point(320, 15)
Me.lblFontSize.Name = "lblFontSize"
Me.lblFontSize.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblFontSize.Size = New System.Drawing.Size(89, 22)
Me.lblFontSize.TabIndex = 29
Me.lblFontSize.Text = "Size"
'
'lblFontStyle
'
Me.lblFontStyle.BackColor = System.Drawing.SystemColors.Control
Me.lblFontStyle.Cursor = System.Windows.Forms.Cursors.Default
Me.lblFontStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblFontStyle.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblFontStyle.Location = New System.Drawing.Point(168, 15)
Me.lblFontStyle.Name = "lblFontStyle"
Me.lblFontStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblFontStyle.Size = New System.Drawing.Size(93, 22)
Me.lblFontStyle.TabIndex = 28
Me.lblFontStyle.Text = "Font Style"
'
'fraBackForeColor
'
Me.fraBackForeColor.BackColor = System.Drawing.SystemColors.Control
Me.fraBackForeColor.Controls.Add(Me.cboForeColor)
Me.fraBackForeColor.Controls.Add(Me.cboBackColor)
Me.fraBackForeColor.Controls.Add(Me.lblForeColor)
Me.fraBackForeColor.Controls.Add(Me.lblBackColor)
Me.fraBackForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.fraBackForeColor.ForeColor = System.Drawing.SystemColors.ControlText
Me.fraBackForeColor.Location = New System.Drawing.Point(12, 138)
Me.fraBackForeColor.Name = "fraBackForeColor"
Me.fraBackForeColor.Padding = New System.Windows.Forms.Padding(0)
Me.fraBackForeColor.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.fraBackForeColor.Size = New System.Drawing.Size(437, 124)
Me.fraBackForeColor.TabIndex = 31
Me.fraBackForeColor.TabStop = False
Me.fraBackForeColor.Text = "Standard File Colors"
'
'cboForeColor
'
Me.cboForeColor.BackColor = System.Drawing.SystemColors.Window
Me.cboForeColor.Cursor = System.Windows.Forms.Cursors.Default
Me.cboForeColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
Me.cboForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cboForeColor.ForeColor = System.Drawing.SystemColors.WindowText
Me.cboForeColor.Location = New System.Drawing.Point(168, 43)
Me.cboForeColor.Name = "cboForeColor"
Me.cboForeColor.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cboForeColor.Size = New System.Drawing.Size(105, 77)
Me.cboForeColor.TabIndex = 33
Me.cboForeColor.Text = "Combo1"
'
'cboBackColor
'
Me.cboBackColor.BackColor = System.Drawing.SystemColors.Window
Me.cboBackColor.Cursor = System.Windows.Forms.Cursors.Default
Me.cboBackColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
Me.cboBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cboBackColor.ForeColor = System.Drawing.SystemColors.WindowText
Me.cboBackColor.Location = New System.Drawing.Point(16, 43)
Me.cboBackColor.Name = "cboBackColor"
Me.cboBackColor.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cboBackColor.Size = New System.Drawing.Size(105, 77)
Me.cboBackColor.TabIndex = 32
Me.cboBackColor.Text = "Combo1"
'
'lblForeColor
'
Me.lblForeColor.BackColor = System.Drawing.SystemColors.Control
Me.lblForeColor.Cursor = System.Windows.Forms.Cursors.Default
Me.lblForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblForeColor.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblForeColor.Location = New System.Drawing.Point(168, 19)
Me.lblForeColor.Name = "lblForeColor"
Me.lblForeColor.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblForeColor.Size = New System.Drawing.Size(89, 21)
Me.lblForeColor.TabIndex = 35
Me.lblForeColor.Text = "Fore Color"
'
'lblBackColor
'
Me.lblBackColor.BackColor = System.Drawing.SystemColors.Control
Me.lblBackColor.Cursor = System.Windows.Forms.Cursors.Default
Me.lblBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblBackColor.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblBackColor.Location = New System.Drawing.Point(20, 19)
Me.lblBackColor.Name = "lblBackColor"
Me.lblBackColor.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblBackColor.Size = New System.Drawing.Size(85, 21)
Me.lblBackColor.TabIndex = 34
Me.lblBackColor.Text = "Back Color"
'
'_SSTabPreferences_TabPage4
'
Me._SSTabPreferences_TabPage4.Controls.Add(Me.lblMasterPath)
Me._SSTabPreferences_TabPage4.Controls.Add(Me.lblEnterMasterPath)
Me._SSTabPreferences_TabPage4.Controls.Add(Me.txtEnterNewMaster)
Me._SSTabPreferences_TabPage4.Controls.Add(Me.cmdBrowseMaster)
Me._SSTabPreferences_TabPage4.Location = New System.Drawing.Point(4, 22)
Me._SSTabPreferences_TabPage4.Name = "_SSTabPreferences_TabPage4"
Me._SSTabPreferences_TabPage4.Size = New System.Drawing.Size(741, 284)
Me._SSTabPreferences_TabPage4.TabIndex = 4
Me._SSTabPreferences_TabPage4.Text = "Master ATR Path"
'
'lblMasterPath
'
Me.lblMasterPath.BackColor = System.Drawing.SystemColors.Control
Me.lblMasterPath.Cursor = System.Windows.Forms.Cursors.Default
Me.lblMasterPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblMasterPath.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblMasterPath.Location = New System.Drawing.Point(16, 108)
Me.lblMasterPath.Name = "lblMasterPath"
Me.lblMasterPath.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblMasterPath.Size = New System.Drawing.Size(665, 22)
Me.lblMasterPath.TabIndex = 36
Me.lblMasterPath.Text = "Current Master ATR Path = "
'
'lblEnterMasterPath
'
Me.lblEnterMasterPath.BackColor = System.Drawing.SystemColors.Control
Me.lblEnterMasterPath.Cursor = System.Windows.Forms.Cursors.Default
Me.lblEnterMasterPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblEnterMasterPath.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblEnterMasterPath.Location = New System.Drawing.Point(16, 141)
Me.lblEnterMasterPath.Name = "lblEnterMasterPath"
Me.lblEnterMasterPath.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblEnterMasterPath.Size = New System.Drawing.Size(241, 26)
Me.lblEnterMasterPath.TabIndex = 37
Me.lblEnterMasterPath.Text = "Enter New Path"
'
'txtEnterNewMaster
'
Me.txtEnterNewMaster.AcceptsReturn = True
Me.txtEnterNewMaster.BackColor = System.Drawing.SystemColors.Window
Me.txtEnterNewMaster.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtEnterNewMaster.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtEnterNewMaster.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtEnterNewMaster.Location = New System.Drawing.Point(16, 170)
Me.txtEnterNewMaster.MaxLength = 0
Me.txtEnterNewMaster.Name = "txtEnterNewMaster"
Me.txtEnterNewMaster.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtEnterNewMaster.Size = New System.Drawing.Size(665, 23)
Me.txtEnterNewMaster.TabIndex = 38
'
'cmdBrowseMaster
'
Me.cmdBrowseMaster.BackColor = System.Drawing.SystemColors.Control
Me.cmdBrowseMaster.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdBrowseMaster.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmdBrowseMaster.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdBrowseMaster.Location = New System.Drawing.Point(688, 170)
Me.cmdBrowseMaster.Name = "cmdBrowseMaster"
Me.cmdBrowseMaster.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdBrowseMaster.Size = New System.Drawing.Size(49, 23)
Me.cmdBrowseMaster.TabIndex = 39
Me.cmdBrowseMaster.Text = "..."
Me.cmdBrowseMaster.UseVisualStyleBackColor = False
'
'_SSTabPreferences_TabPage5
'
Me._SSTabPreferences_TabPage5.Controls.Add(Me.fraMPSEditor)
Me._SSTabPreferences_TabPage5.Controls.Add(Me.fraEDMEditor)
Me._SSTabPreferences_TabPage5.Location = New System.Drawing.Point(4, 22)
Me._SSTabPreferences_TabPage5.Name = "_SSTabPreferences_TabPage5"
Me._SSTabPreferences_TabPage5.Size = New System.Drawing.Size(741, 284)
Me._SSTabPreferences_TabPage5.TabIndex = 5
Me._SSTabPreferences_TabPage5.Text = "Reserved for future use"
'
'fraMPSEditor
'
Me.fraMPSEditor.BackColor = System.Drawing.SystemColors.Control
Me.fraMPSEditor.Controls.Add(Me.cboMPSEditor)
Me.fraMPSEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.fraMPSEditor.ForeColor = System.Drawing.SystemColors.ControlText
Me.fraMPSEditor.Location = New System.Drawing.Point(100, 48)
Me.fraMPSEditor.Name = "fraMPSEditor"
Me.fraMPSEditor.Padding = New System.Windows.Forms.Padding(0)
Me.fraMPSEditor.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.fraMPSEditor.Size = New System.Drawing.Size(237, 68)
Me.fraMPSEditor.TabIndex = 40
Me.fraMPSEditor.TabStop = False
Me.fraMPSEditor.Text = "Reserved For Future Use"
Me.fraMPSEditor.Visible = False
'
'cboMPSEditor
'
Me.cboMPSEditor.BackColor = System.Drawing.SystemColors.Window
Me.cboMPSEditor.Cursor = System.Windows.Forms.Cursors.Default
Me.cboMPSEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cboMPSEditor.ForeColor = System.Drawing.SystemColors.WindowText
Me.cboMPSEditor.Location = New System.Drawing.Point(12, 26)
Me.cboMPSEditor.Name = "cboMPSEditor"
Me.cboMPSEditor.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cboMPSEditor.Size = New System.Drawing.Size(205, 25)
Me.cboMPSEditor.TabIndex = 41
'
'fraEDMEditor
'
Me.fraEDMEditor.BackColor = System.Drawing.SystemColors.Control
Me.fraEDMEditor.Controls.Add(Me.cboEDMEditor)
Me.fraEDMEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.fraEDMEditor.ForeColor = System.Drawing.SystemColors.ControlText
Me.fraEDMEditor.Location = New System.Drawing.Point(100, 126)
Me.fraEDMEditor.Name = "fraEDMEditor"
Me.fraEDMEditor.Padding = New System.Windows.Forms.Padding(0)
Me.fraEDMEditor.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.fraEDMEditor.Size = New System.Drawing.Size(237, 68)
Me.fraEDMEditor.TabIndex = 42
Me.fraEDMEditor.TabStop = False
Me.fraEDMEditor.Text = "Reserved For Future Use"
Me.fraEDMEditor.Visible = False
'
'cboEDMEditor
'
Me.cboEDMEditor.BackColor = System.Drawing.SystemColors.Window
Me.cboEDMEditor.Cursor = System.Windows.Forms.Cursors.Default
Me.cboEDMEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cboEDMEditor.ForeColor = System.Drawing.SystemColors.WindowText
Me.cboEDMEditor.Location = New System.Drawing.Point(12, 26)
Me.cboEDMEditor.Name = "cboEDMEditor"
Me.cboEDMEditor.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cboEDMEditor.Size = New System.Drawing.Size(205, 25)
Me.cboEDMEditor.TabIndex = 43
'
'cmdApply
'
Me.cmdApply.BackColor = System.Drawing.SystemColors.Control
Me.cmdApply.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmdApply.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdApply.Location = New System.Drawing.Point(308, 336)
Me.cmdApply.Name = "cmdApply"
Me.cmdApply.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdApply.Size = New System.Drawing.Size(97, 29)
Me.cmdApply.TabIndex = 2
Me.cmdApply.Text = "Apply"
Me.cmdApply.UseVisualStyleBackColor = False
'
'cmdCancel
'
Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdCancel.Location = New System.Drawing.Point(208, 336)
Me.cmdCancel.Name = "cmdCancel"
Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdCancel.Size = New System.Drawing.Size(97, 29)
Me.cmdCancel.TabIndex = 1
Me.cmdCancel.Text = "OK"
Me.cmdCancel.UseVisualStyleBackColor = False
'
'cmdSavePref
'
Me.cmdSavePref.BackColor = System.Drawing.SystemColors.Control
Me.cmdSavePref.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdSavePref.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmdSavePref.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdSavePref.Location = New System.Drawing.Point(64, 336)
Me.cmdSavePref.Name = "cmdSavePref"
Me.cmdSavePref.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdSavePref.Size = New System.Drawing.Size(141, 29)
Me.cmdSavePref.TabIndex = 0
Me.cmdSavePref.Text = "Save Preferences"
Me.cmdSavePref.UseVisualStyleBackColor = False
'
'frmPreferences
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.SystemColors.Control
Me.ClientSize = New System.Drawing.Size(768, 378)
Me.Controls.Add(Me.SSTabPreferences)
Me.Controls.Add(Me.cmdApply)
Me.Controls.Add(Me.cmdCancel)
Me.Controls.Add(Me.cmdSavePref)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.HelpButton = True
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Location = New System.Drawing.Point(113, 180)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "frmPreferences"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
Me.SSTabPreferences.ResumeLayout(False)
Me._SSTabPreferences_TabPage0.ResumeLayout(False)
Me.fraLanguage.ResumeLayout(False)
Me._SSTabPreferences_TabPage1.ResumeLayout(False)
Me._SSTabPreferences_TabPage1.PerformLayout()
Me._SSTabPreferences_TabPage3.ResumeLayout(False)
Me.fraFontchar.ResumeLayout(False)
Me.fraBackForeColor.ResumeLayout(False)
Me._SSTabPreferences_TabPage4.ResumeLayout(False)
Me._SSTabPreferences_TabPage4.PerformLayout()
Me._SSTabPreferences_TabPage5.ResumeLayout(False)
Me.fraMPSEditor.ResumeLayout(False)
Me.fraEDMEditor.ResumeLayout(False)
Me.ResumeLayout(False)

End Sub
#End Region 
End Class
