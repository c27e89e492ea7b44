<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowse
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
	Public WithEvents dirList As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
	Public WithEvents drvList As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
    Public WithEvents CancelButton_Renamed As System.Windows.Forms.Button
	Public WithEvents OKButton As System.Windows.Forms.Button
    Public WithEvents lblDir As System.Windows.Forms.Label
    Public WithEvents lblDrive As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrowse))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.dirList = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox
        Me.drvList = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
        Me.CancelButton_Renamed = New System.Windows.Forms.Button
        Me.OKButton = New System.Windows.Forms.Button
        Me.lblDir = New System.Windows.Forms.Label
        Me.lblDrive = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'dirList
        '
        Me.dirList.BackColor = System.Drawing.SystemColors.Window
        Me.dirList.Cursor = System.Windows.Forms.Cursors.Default
        Me.dirList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dirList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dirList.FormattingEnabled = True
        Me.dirList.IntegralHeight = False
        Me.dirList.Location = New System.Drawing.Point(20, 26)
        Me.dirList.Name = "dirList"
        Me.dirList.Size = New System.Drawing.Size(553, 243)
        Me.dirList.TabIndex = 3
        '
        'drvList
        '
        Me.drvList.BackColor = System.Drawing.SystemColors.Window
        Me.drvList.Cursor = System.Windows.Forms.Cursors.Default
        Me.drvList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drvList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.drvList.FormattingEnabled = True
        Me.drvList.Location = New System.Drawing.Point(20, 308)
        Me.drvList.Name = "drvList"
        Me.drvList.Size = New System.Drawing.Size(145, 21)
        Me.drvList.TabIndex = 2
        '
        'CancelButton_Renamed
        '
        Me.CancelButton_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelButton_Renamed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelButton_Renamed.Location = New System.Drawing.Point(588, 45)
        Me.CancelButton_Renamed.Name = "CancelButton_Renamed"
        Me.CancelButton_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelButton_Renamed.Size = New System.Drawing.Size(81, 23)
        Me.CancelButton_Renamed.TabIndex = 1
        Me.CancelButton_Renamed.Text = "Cancel"
        Me.CancelButton_Renamed.UseVisualStyleBackColor = False
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.SystemColors.Control
        Me.OKButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.OKButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Location = New System.Drawing.Point(588, 15)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OKButton.Size = New System.Drawing.Size(81, 23)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'lblDir
        '
        Me.lblDir.BackColor = System.Drawing.SystemColors.Control
        Me.lblDir.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDir.Location = New System.Drawing.Point(24, 12)
        Me.lblDir.Name = "lblDir"
        Me.lblDir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDir.Size = New System.Drawing.Size(137, 12)
        Me.lblDir.TabIndex = 5
        '
        'lblDrive
        '
        Me.lblDrive.BackColor = System.Drawing.SystemColors.Control
        Me.lblDrive.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDrive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDrive.Location = New System.Drawing.Point(24, 293)
        Me.lblDrive.Name = "lblDrive"
        Me.lblDrive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDrive.Size = New System.Drawing.Size(137, 12)
        Me.lblDrive.TabIndex = 4
        Me.lblDrive.Text = "Drives:"
        '
        'frmBrowse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(683, 339)
        Me.Controls.Add(Me.dirList)
        Me.Controls.Add(Me.drvList)
        Me.Controls.Add(Me.CancelButton_Renamed)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.lblDir)
        Me.Controls.Add(Me.lblDrive)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(184, 250)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBrowse"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Browse"
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
