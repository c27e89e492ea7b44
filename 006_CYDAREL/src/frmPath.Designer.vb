Option Strict Off
Option Explicit On
Partial Friend Class frmPath
	Inherits System.Windows.Forms.Form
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
    Public dlgRenameOpen As System.Windows.Forms.OpenFileDialog
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdRenameOK As System.Windows.Forms.Button
    Public WithEvents cmdBrowse As System.Windows.Forms.Button
    Public WithEvents txtRename As System.Windows.Forms.TextBox
    Public WithEvents lblRename2 As System.Windows.Forms.Label
    Public WithEvents lblRename As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPath))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.dlgRenameOpen = New System.Windows.Forms.OpenFileDialog
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdRenameOK = New System.Windows.Forms.Button
        Me.cmdBrowse = New System.Windows.Forms.Button
        Me.txtRename = New System.Windows.Forms.TextBox
        Me.lblRename2 = New System.Windows.Forms.Label
        Me.lblRename = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(632, 41)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(81, 23)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdRenameOK
        '
        Me.cmdRenameOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRenameOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRenameOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRenameOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRenameOK.Location = New System.Drawing.Point(632, 11)
        Me.cmdRenameOK.Name = "cmdRenameOK"
        Me.cmdRenameOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRenameOK.Size = New System.Drawing.Size(81, 23)
        Me.cmdRenameOK.TabIndex = 2
        Me.cmdRenameOK.Text = "OK"
        Me.cmdRenameOK.UseVisualStyleBackColor = False
        '
        'cmdBrowse
        '
        Me.cmdBrowse.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowse.Location = New System.Drawing.Point(672, 108)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowse.Size = New System.Drawing.Size(41, 19)
        Me.cmdBrowse.TabIndex = 1
        Me.cmdBrowse.Text = "..."
        Me.cmdBrowse.UseVisualStyleBackColor = False
        '
        'txtRename
        '
        Me.txtRename.AcceptsReturn = True
        Me.txtRename.BackColor = System.Drawing.SystemColors.Window
        Me.txtRename.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRename.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRename.Location = New System.Drawing.Point(8, 108)
        Me.txtRename.MaxLength = 0
        Me.txtRename.Name = "txtRename"
        Me.txtRename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRename.Size = New System.Drawing.Size(653, 18)
        Me.txtRename.TabIndex = 0
        '
        'lblRename2
        '
        Me.lblRename2.BackColor = System.Drawing.SystemColors.Control
        Me.lblRename2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRename2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRename2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRename2.Location = New System.Drawing.Point(8, 74)
        Me.lblRename2.Name = "lblRename2"
        Me.lblRename2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRename2.Size = New System.Drawing.Size(653, 12)
        Me.lblRename2.TabIndex = 5
        Me.lblRename2.Text = "Library or Include path not correct"
        '
        'lblRename
        '
        Me.lblRename.BackColor = System.Drawing.SystemColors.Control
        Me.lblRename.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRename.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRename.Location = New System.Drawing.Point(8, 93)
        Me.lblRename.Name = "lblRename"
        Me.lblRename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRename.Size = New System.Drawing.Size(241, 12)
        Me.lblRename.TabIndex = 4
        Me.lblRename.Text = "Enter correct path"
        '
        'frmPath
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(724, 175)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdRenameOK)
        Me.Controls.Add(Me.cmdBrowse)
        Me.Controls.Add(Me.txtRename)
        Me.Controls.Add(Me.lblRename2)
        Me.Controls.Add(Me.lblRename)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPath"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wrong Path"
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
