Option Strict Off
Option Explicit On

Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
	
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart8()
        Me.chkPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPartNumber.Size = New System.Drawing.Size(137, 16)
        Me.chkPartNumber.TabIndex = 207
        Me.chkPartNumber.Text = "Prompt For"
        Me.chkPartNumber.UseVisualStyleBackColor = False
        Me._lblSetup_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_6, CType(6, Short))
        Me._lblSetup_6.Location = New System.Drawing.Point(8, 37)
        Me._lblSetup_6.Name = "_lblSetup_6"
        Me._lblSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_6.Size = New System.Drawing.Size(133, 12)
        Me._lblSetup_6.TabIndex = 477
        Me._lblSetup_6.Text = "Default Part Number"
        Me._fraSetup_2.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_2.Controls.Add(Me.txtProName)
        Me._fraSetup_2.Controls.Add(Me.chkProName)
        Me._fraSetup_2.Controls.Add(Me._lblSetup_2)
        Me._fraSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_2, CType(2, Short))
        Me._fraSetup_2.Location = New System.Drawing.Point(12, 82)
        Me._fraSetup_2.Name = "_fraSetup_2"
        Me._fraSetup_2.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_2.Size = New System.Drawing.Size(221, 60)
        Me._fraSetup_2.TabIndex = 453
        Me._fraSetup_2.TabStop = False
        Me._fraSetup_2.Text = "Program Name"
        Me.txtProName.AcceptsReturn = True
        Me.txtProName.BackColor = System.Drawing.SystemColors.Window
        Me.txtProName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProName.Enabled = False
        Me.txtProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProName.Location = New System.Drawing.Point(140, 33)
        Me.txtProName.MaxLength = 0
        Me.txtProName.Name = "txtProName"
        Me.txtProName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProName.Size = New System.Drawing.Size(65, 20)
        Me.txtProName.TabIndex = 200
        Me.chkProName.BackColor = System.Drawing.SystemColors.Control
        Me.chkProName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProName.Location = New System.Drawing.Point(8, 15)
        Me.chkProName.Name = "chkProName"
        Me.chkProName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkProName.Size = New System.Drawing.Size(129, 16)
        Me.chkProName.TabIndex = 199
        Me.chkProName.Text = "Prompt For"
        Me.chkProName.UseVisualStyleBackColor = False
        Me._lblSetup_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_2, CType(2, Short))
        Me._lblSetup_2.Location = New System.Drawing.Point(8, 37)
        Me._lblSetup_2.Name = "_lblSetup_2"
        Me._lblSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_2.Size = New System.Drawing.Size(129, 12)
        Me._lblSetup_2.TabIndex = 454
        Me._lblSetup_2.Text = "Default Program Name"
        Me._fraSetup_5.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_5.Controls.Add(Me.txtCoord)
        Me._fraSetup_5.Controls.Add(Me.chkCoord)
        Me._fraSetup_5.Controls.Add(Me._lblSetup_5)
        Me._fraSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_5, CType(5, Short))
        Me._fraSetup_5.Location = New System.Drawing.Point(244, 82)
        Me._fraSetup_5.Name = "_fraSetup_5"
        Me._fraSetup_5.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_5.Size = New System.Drawing.Size(221, 60)
        Me._fraSetup_5.TabIndex = 445
        Me._fraSetup_5.TabStop = False
        Me._fraSetup_5.Text = "Coord Distance"
        Me.txtCoord.AcceptsReturn = True
        Me.txtCoord.BackColor = System.Drawing.SystemColors.Window
        Me.txtCoord.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoord.Enabled = False
        Me.txtCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoord.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.Location = New System.Drawing.Point(148, 33)
        Me.txtCoord.MaxLength = 0
        Me.txtCoord.Name = "txtCoord"
        Me.txtCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoord.Size = New System.Drawing.Size(65, 20)
        Me.txtCoord.TabIndex = 206
        Me.chkCoord.BackColor = System.Drawing.SystemColors.Control
        Me.chkCoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCoord.Enabled = False
        Me.chkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCoord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCoord.Location = New System.Drawing.Point(8, 15)
        Me.chkCoord.Name = "chkCoord"
        Me.chkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCoord.Size = New System.Drawing.Size(137, 16)
        Me.chkCoord.TabIndex = 205
        Me.chkCoord.Text = "Prompt For"
        Me.chkCoord.UseVisualStyleBackColor = False
        Me._lblSetup_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_5, CType(5, Short))
        Me._lblSetup_5.Location = New System.Drawing.Point(8, 37)
        Me._lblSetup_5.Name = "_lblSetup_5"
        Me._lblSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_5.Size = New System.Drawing.Size(137, 12)
        Me._lblSetup_5.TabIndex = 446
        Me._lblSetup_5.Text = "Default Coord Distance"
        Me.txtSetupCode.AcceptsReturn = True
        Me.txtSetupCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetupCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetupCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetupCode.Location = New System.Drawing.Point(9, 249)
        Me.txtSetupCode.MaxLength = 0
        Me.txtSetupCode.Multiline = True
        Me.txtSetupCode.Name = "txtSetupCode"
        Me.txtSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetupCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSetupCode.Size = New System.Drawing.Size(688, 666)
        Me.txtSetupCode.TabIndex = 411
        Me.txtSetupCode.TabStop = False
        Me.txtSetupCode.WordWrap = False
        Me._fraSetup_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_1.Controls.Add(Me.txtSetupProDefault)
        Me._fraSetup_1.Controls.Add(Me.chkSetupProNum)
        Me._fraSetup_1.Controls.Add(Me._lblSetup_1)
        Me._fraSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_1, CType(1, Short))
        Me._fraSetup_1.Location = New System.Drawing.Point(12, 11)
        Me._fraSetup_1.Name = "_fraSetup_1"
        Me._fraSetup_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_1.Size = New System.Drawing.Size(221, 60)
        Me._fraSetup_1.TabIndex = 409
        Me._fraSetup_1.TabStop = False
        Me._fraSetup_1.Text = "Program Number"
        Me.txtSetupProDefault.AcceptsReturn = True
        Me.txtSetupProDefault.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetupProDefault.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetupProDefault.Enabled = False
        Me.txtSetupProDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetupProDefault.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetupProDefault.Location = New System.Drawing.Point(143, 33)
        Me.txtSetupProDefault.MaxLength = 0
        Me.txtSetupProDefault.Name = "txtSetupProDefault"
        Me.txtSetupProDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetupProDefault.Size = New System.Drawing.Size(65, 20)
        Me.txtSetupProDefault.TabIndex = 198
        Me.chkSetupProNum.BackColor = System.Drawing.SystemColors.Control
        Me.chkSetupProNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetupProNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetupProNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSetupProNum.Location = New System.Drawing.Point(8, 11)
        Me.chkSetupProNum.Name = "chkSetupProNum"
        Me.chkSetupProNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSetupProNum.Size = New System.Drawing.Size(129, 16)
        Me.chkSetupProNum.TabIndex = 197
        Me.chkSetupProNum.Text = "Prompt For"
        Me.chkSetupProNum.UseVisualStyleBackColor = False
        Me._lblSetup_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_1, CType(1, Short))
        Me._lblSetup_1.Location = New System.Drawing.Point(8, 37)
        Me._lblSetup_1.Name = "_lblSetup_1"
        Me._lblSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_1.Size = New System.Drawing.Size(135, 12)
        Me._lblSetup_1.TabIndex = 410
        Me._lblSetup_1.Text = "Default Program Number"
        Me._fraSetup_3.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_3.Controls.Add(Me.txtSetupMatDefault)
        Me._fraSetup_3.Controls.Add(Me.chkSetupMat)
        Me._fraSetup_3.Controls.Add(Me._lblSetup_3)
        Me._fraSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_3, CType(3, Short))
        Me._fraSetup_3.Location = New System.Drawing.Point(12, 152)
        Me._fraSetup_3.Name = "_fraSetup_3"
        Me._fraSetup_3.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_3.Size = New System.Drawing.Size(221, 60)
        Me._fraSetup_3.TabIndex = 407
        Me._fraSetup_3.TabStop = False
        Me._fraSetup_3.Text = "Material Type"
        Me.txtSetupMatDefault.AcceptsReturn = True
        Me.txtSetupMatDefault.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetupMatDefault.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetupMatDefault.Enabled = False
        Me.txtSetupMatDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetupMatDefault.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetupMatDefault.Location = New System.Drawing.Point(140, 33)
        Me.txtSetupMatDefault.MaxLength = 0
        Me.txtSetupMatDefault.Name = "txtSetupMatDefault"
        Me.txtSetupMatDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetupMatDefault.Size = New System.Drawing.Size(65, 20)
        Me.txtSetupMatDefault.TabIndex = 202
        Me.chkSetupMat.BackColor = System.Drawing.SystemColors.Control
        Me.chkSetupMat.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetupMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetupMat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSetupMat.Location = New System.Drawing.Point(8, 15)
        Me.chkSetupMat.Name = "chkSetupMat"
        Me.chkSetupMat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSetupMat.Size = New System.Drawing.Size(129, 16)
        Me.chkSetupMat.TabIndex = 201
        Me.chkSetupMat.Text = "Prompt For"
        Me.chkSetupMat.UseVisualStyleBackColor = False
        Me._lblSetup_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_3, CType(3, Short))
        Me._lblSetup_3.Location = New System.Drawing.Point(12, 37)
        Me._lblSetup_3.Name = "_lblSetup_3"
        Me._lblSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_3.Size = New System.Drawing.Size(121, 16)
        Me._lblSetup_3.TabIndex = 408
        Me._lblSetup_3.Text = "Default Material type"
        Me._fraSetup_4.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_4.Controls.Add(Me.txtSetupThickDefault)
        Me._fraSetup_4.Controls.Add(Me.chkSetupThick)
        Me._fraSetup_4.Controls.Add(Me._lblSetup_4)
        Me._fraSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_4, CType(4, Short))
        Me._fraSetup_4.Location = New System.Drawing.Point(244, 11)
        Me._fraSetup_4.Name = "_fraSetup_4"
        Me._fraSetup_4.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_4.Size = New System.Drawing.Size(221, 60)
        Me._fraSetup_4.TabIndex = 405
        Me._fraSetup_4.TabStop = False
        Me._fraSetup_4.Text = "Material Thickness"
        Me.txtSetupThickDefault.AcceptsReturn = True
        Me.txtSetupThickDefault.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetupThickDefault.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetupThickDefault.Enabled = False
        Me.txtSetupThickDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetupThickDefault.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetupThickDefault.Location = New System.Drawing.Point(148, 33)
        Me.txtSetupThickDefault.MaxLength = 0
        Me.txtSetupThickDefault.Name = "txtSetupThickDefault"
        Me.txtSetupThickDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetupThickDefault.Size = New System.Drawing.Size(65, 20)
        Me.txtSetupThickDefault.TabIndex = 204
        Me.chkSetupThick.BackColor = System.Drawing.SystemColors.Control
        Me.chkSetupThick.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetupThick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetupThick.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSetupThick.Location = New System.Drawing.Point(8, 15)
        Me.chkSetupThick.Name = "chkSetupThick"
        Me.chkSetupThick.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSetupThick.Size = New System.Drawing.Size(133, 16)
        Me.chkSetupThick.TabIndex = 203
        Me.chkSetupThick.Text = "Prompt For"
        Me.chkSetupThick.UseVisualStyleBackColor = False
        Me._lblSetup_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_4, CType(4, Short))
        Me._lblSetup_4.Location = New System.Drawing.Point(8, 37)
        Me._lblSetup_4.Name = "_lblSetup_4"
        Me._lblSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_4.Size = New System.Drawing.Size(140, 16)
        Me._lblSetup_4.TabIndex = 406
        Me._lblSetup_4.Text = "Default Material Thickness"
        Me.lblSetupCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblSetupCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetupCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetupCode.Location = New System.Drawing.Point(9, 234)
        Me.lblSetupCode.Name = "lblSetupCode"
        Me.lblSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSetupCode.Size = New System.Drawing.Size(165, 16)
        Me.lblSetupCode.TabIndex = 412
        Me.lblSetupCode.Text = "Setup Code:"
        Me.lblSectionName.BackColor = System.Drawing.SystemColors.Control
        Me.lblSectionName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSectionName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSectionName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSectionName.Location = New System.Drawing.Point(168, 33)
        Me.lblSectionName.Name = "lblSectionName"
        Me.lblSectionName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSectionName.Size = New System.Drawing.Size(265, 12)
        Me.lblSectionName.TabIndex = 274
        Me._SSTab1_TabPage8.Controls.Add(Me.cmdPostOpUnselect)
        Me._SSTab1_TabPage8.Controls.Add(Me.cmdPostOpSelect)
        Me._SSTab1_TabPage8.Controls.Add(Me.fraMillOperSetup)
        Me._SSTab1_TabPage8.Controls.Add(Me.fraProgramOptionalStop)
        Me._SSTab1_TabPage8.Controls.Add(Me.lblAttachCode)
        Me._SSTab1_TabPage8.Controls.Add(Me.txtAttachCode)
        Me._SSTab1_TabPage8.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage8.Name = "_SSTab1_TabPage8"
        Me._SSTab1_TabPage8.Size = New System.Drawing.Size(1642, 912)
        Me._SSTab1_TabPage8.TabIndex = 8
        Me._SSTab1_TabPage8.Text = "Post Operations"
        Me.cmdPostOpUnselect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPostOpUnselect.Location = New System.Drawing.Point(488, 50)
        Me.cmdPostOpUnselect.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdPostOpUnselect.Name = "cmdPostOpUnselect"
        Me.cmdPostOpUnselect.Size = New System.Drawing.Size(68, 19)
        Me.cmdPostOpUnselect.TabIndex = 498
        Me.cmdPostOpUnselect.Text = "UnSelect All"
        Me.cmdPostOpUnselect.UseVisualStyleBackColor = True
        Me.cmdPostOpSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPostOpSelect.Location = New System.Drawing.Point(488, 26)
        Me.cmdPostOpSelect.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdPostOpSelect.Name = "cmdPostOpSelect"
        Me.cmdPostOpSelect.Size = New System.Drawing.Size(68, 19)
        Me.cmdPostOpSelect.TabIndex = 497
        Me.cmdPostOpSelect.Text = "Select All"
        Me.cmdPostOpSelect.UseVisualStyleBackColor = True
        Me.fraMillOperSetup.Controls.Add(Me.chkMillOperCoolant)
        Me.fraMillOperSetup.Controls.Add(Me.chkMillOperCoord)
        Me.fraMillOperSetup.Controls.Add(Me.chkMillOperAbsInc)
        Me.fraMillOperSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMillOperSetup.Location = New System.Drawing.Point(15, 20)
        Me.fraMillOperSetup.Margin = New System.Windows.Forms.Padding(2)
        Me.fraMillOperSetup.Name = "fraMillOperSetup"
        Me.fraMillOperSetup.Padding = New System.Windows.Forms.Padding(2)
        Me.fraMillOperSetup.Size = New System.Drawing.Size(162, 161)
        Me.fraMillOperSetup.TabIndex = 494
        Me.fraMillOperSetup.TabStop = False
        Me.fraMillOperSetup.Text = "Mill Setup Parameters"
        Me.chkMillOperCoolant.AutoSize = True
        Me.chkMillOperCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMillOperCoolant.Location = New System.Drawing.Point(10, 43)
        Me.chkMillOperCoolant.Margin = New System.Windows.Forms.Padding(2)
        Me.chkMillOperCoolant.Name = "chkMillOperCoolant"
        Me.chkMillOperCoolant.Size = New System.Drawing.Size(62, 17)
        Me.chkMillOperCoolant.TabIndex = 3
        Me.chkMillOperCoolant.Text = "Coolant"
        Me.chkMillOperCoolant.UseVisualStyleBackColor = True
        Me.chkMillOperCoord.AutoSize = True
        Me.chkMillOperCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMillOperCoord.Location = New System.Drawing.Point(10, 29)
        Me.chkMillOperCoord.Margin = New System.Windows.Forms.Padding(2)
        Me.chkMillOperCoord.Name = "chkMillOperCoord"
        Me.chkMillOperCoord.Size = New System.Drawing.Size(106, 17)
        Me.chkMillOperCoord.TabIndex = 1
        Me.chkMillOperCoord.Text = "Work Coordinate"
        Me.chkMillOperCoord.UseVisualStyleBackColor = True
        Me.chkMillOperAbsInc.AutoSize = True
        Me.chkMillOperAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMillOperAbsInc.Location = New System.Drawing.Point(10, 15)
        Me.chkMillOperAbsInc.Margin = New System.Windows.Forms.Padding(2)
        Me.chkMillOperAbsInc.Name = "chkMillOperAbsInc"
        Me.chkMillOperAbsInc.Size = New System.Drawing.Size(137, 17)
        Me.chkMillOperAbsInc.TabIndex = 0
        Me.chkMillOperAbsInc.Text = "Absolute or Incremental"
        Me.chkMillOperAbsInc.UseVisualStyleBackColor = True
        Me.fraProgramOptionalStop.Controls.Add(Me.fraProStop)
        Me.fraProgramOptionalStop.Controls.Add(Me.fraOptStop)
        Me.fraProgramOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProgramOptionalStop.Location = New System.Drawing.Point(236, 20)
        Me.fraProgramOptionalStop.Name = "fraProgramOptionalStop"
        Me.fraProgramOptionalStop.Size = New System.Drawing.Size(237, 161)
        Me.fraProgramOptionalStop.TabIndex = 405
        Me.fraProgramOptionalStop.TabStop = False
        Me.fraProgramOptionalStop.Text = "Program and Optional Stop"
        Me.fraProStop.BackColor = System.Drawing.SystemColors.Control
        Me.fraProStop.Controls.Add(Me._chkOperCW_1)
        Me.fraProStop.Controls.Add(Me.lblProgramStop)
        Me.fraProStop.Controls.Add(Me.lblProStop)
        Me.fraProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraProStop.Location = New System.Drawing.Point(18, 18)
        Me.fraProStop.Name = "fraProStop"
        Me.fraProStop.Padding = New System.Windows.Forms.Padding(0)
        Me.fraProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraProStop.Size = New System.Drawing.Size(209, 63)
        Me.fraProStop.TabIndex = 395
        Me.fraProStop.TabStop = False
        Me.fraProStop.Text = "Program Stop"
        Me._chkOperCW_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkOperCW_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkOperCW_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkOperCW_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOperCW.SetIndex(Me._chkOperCW_1, CType(1, Short))
        Me._chkOperCW_1.Location = New System.Drawing.Point(8, 19)
        Me._chkOperCW_1.Name = "_chkOperCW_1"
        Me._chkOperCW_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkOperCW_1.Size = New System.Drawing.Size(165, 16)
        Me._chkOperCW_1.TabIndex = 511
        Me._chkOperCW_1.Text = "Make Available in CAMWorks"
        Me._chkOperCW_1.UseVisualStyleBackColor = False
        Me.lblProgramStop.BackColor = System.Drawing.SystemColors.Control
        Me.lblProgramStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProgramStop.Location = New System.Drawing.Point(14, 38)
        Me.lblProgramStop.Name = "lblProgramStop"
        Me.lblProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProgramStop.Size = New System.Drawing.Size(105, 16)
        Me.lblProgramStop.TabIndex = 397
        Me.lblProgramStop.Text = "Program Stop Code"
        Me.lblProStop.BackColor = System.Drawing.SystemColors.Window
        Me.lblProStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProStop.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblProStop.Location = New System.Drawing.Point(118, 38)
        Me.lblProStop.Name = "lblProStop"
        Me.lblProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProStop.Size = New System.Drawing.Size(82, 15)
        Me.lblProStop.TabIndex = 396
        Me.fraOptStop.BackColor = System.Drawing.SystemColors.Control
        Me.fraOptStop.Controls.Add(Me._chkOperCW_2)
        Me.fraOptStop.Controls.Add(Me.txtMachineCode)
        Me.fraOptStop.Controls.Add(Me.cmdMachineCancel)
        Me.fraOptStop.Controls.Add(Me.lblOptionalStop)
        Me.fraOptStop.Controls.Add(Me.lblOptStop)
        Me.fraOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOptStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOptStop.Location = New System.Drawing.Point(18, 87)
        Me.fraOptStop.Name = "fraOptStop"
        Me.fraOptStop.Padding = New System.Windows.Forms.Padding(0)
        Me.fraOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOptStop.Size = New System.Drawing.Size(209, 63)
        Me.fraOptStop.TabIndex = 399
        Me.fraOptStop.TabStop = False
        Me.fraOptStop.Text = "Optional Stop"
        Me._chkOperCW_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkOperCW_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkOperCW_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkOperCW_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOperCW.SetIndex(Me._chkOperCW_2, CType(2, Short))
        Me._chkOperCW_2.Location = New System.Drawing.Point(8, 16)
        Me._chkOperCW_2.Name = "_chkOperCW_2"
        Me._chkOperCW_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkOperCW_2.Size = New System.Drawing.Size(165, 16)
        Me._chkOperCW_2.TabIndex = 512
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
        Me.txtMachineCode.TabIndex = 401
        Me.txtMachineCode.TabStop = False
        Me.cmdMachineCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMachineCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMachineCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMachineCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMachineCancel.Location = New System.Drawing.Point(-4384, 149)
        Me.cmdMachineCancel.Name = "cmdMachineCancel"
        Me.cmdMachineCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMachineCancel.Size = New System.Drawing.Size(89, 23)
        Me.cmdMachineCancel.TabIndex = 400
        Me.cmdMachineCancel.TabStop = False
        Me.cmdMachineCancel.Text = "Cancel"
        Me.cmdMachineCancel.UseVisualStyleBackColor = False
        Me.lblOptionalStop.BackColor = System.Drawing.SystemColors.Control
        Me.lblOptionalStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptionalStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOptionalStop.Location = New System.Drawing.Point(14, 35)
        Me.lblOptionalStop.Name = "lblOptionalStop"
        Me.lblOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOptionalStop.Size = New System.Drawing.Size(105, 16)
        Me.lblOptionalStop.TabIndex = 403
        Me.lblOptionalStop.Text = "Optional Stop Code"
        Me.lblOptStop.BackColor = System.Drawing.SystemColors.Window
        Me.lblOptStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOptStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptStop.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblOptStop.Location = New System.Drawing.Point(120, 35)
        Me.lblOptStop.Name = "lblOptStop"
        Me.lblOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOptStop.Size = New System.Drawing.Size(82, 15)
        Me.lblOptStop.TabIndex = 402
        Me.lblAttachCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblAttachCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttachCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAttachCode.Location = New System.Drawing.Point(12, 208)
        Me.lblAttachCode.Name = "lblAttachCode"
        Me.lblAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAttachCode.Size = New System.Drawing.Size(173, 16)
        Me.lblAttachCode.TabIndex = 404
        Me.lblAttachCode.Text = "Attribute Code:"
        Me.txtAttachCode.AcceptsReturn = True
        Me.txtAttachCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtAttachCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttachCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAttachCode.Location = New System.Drawing.Point(12, 225)
        Me.txtAttachCode.MaxLength = 0
        Me.txtAttachCode.Multiline = True
        Me.txtAttachCode.Name = "txtAttachCode"
        Me.txtAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAttachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtAttachCode.Size = New System.Drawing.Size(462, 383)
        Me.txtAttachCode.TabIndex = 398
        Me.txtAttachCode.TabStop = False
        Me.txtAttachCode.WordWrap = False
        Me._SSTab1_TabPage9.Controls.Add(Me.lblSection)
        Me._SSTab1_TabPage9.Controls.Add(Me.lblSectionList)
        Me._SSTab1_TabPage9.Controls.Add(Me.lstSectionList)
        Me._SSTab1_TabPage9.Controls.Add(Me.fraMainSections)
        Me._SSTab1_TabPage9.Controls.Add(Me.txtWindow)
        Me._SSTab1_TabPage9.Controls.Add(Me.cmdCodeClear)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_1)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_2)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_5)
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
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_26)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_27)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_11)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_37)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_47)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_49)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_50)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_22)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_23)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_24)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_28)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_29)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_30)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_31)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_32)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_33)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_34)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_35)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_36)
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
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_54)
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
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_93)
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
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_85)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_86)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_87)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_88)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_89)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_90)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_91)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_96)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_99)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_97)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_98)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_94)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_95)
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
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_115)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_116)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_117)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_119)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_118)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_120)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_121)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_122)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_123)
        Me._SSTab1_TabPage9.Controls.Add(Me._cmdCode_124)
        Me._SSTab1_TabPage9.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage9.Name = "_SSTab1_TabPage9"
        Me._SSTab1_TabPage9.Size = New System.Drawing.Size(1642, 912)
        Me._SSTab1_TabPage9.TabIndex = 9
        Me._SSTab1_TabPage9.Text = "Sections"
        Me.lblSection.BackColor = System.Drawing.SystemColors.Control
        Me.lblSection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSection.Location = New System.Drawing.Point(245, 21)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSection.Size = New System.Drawing.Size(525, 12)
        Me.lblSection.TabIndex = 455
        Me.lblSectionList.BackColor = System.Drawing.SystemColors.Control
        Me.lblSectionList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSectionList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSectionList.Location = New System.Drawing.Point(10, 356)
        Me.lblSectionList.Name = "lblSectionList"
        Me.lblSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSectionList.Size = New System.Drawing.Size(141, 12)
        Me.lblSectionList.TabIndex = 500
        Me.lblSectionList.Text = "Section List"
        Me.lstSectionList.BackColor = System.Drawing.SystemColors.Window
        Me.lstSectionList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSectionList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSectionList.Location = New System.Drawing.Point(8, 372)
        Me.lstSectionList.Name = "lstSectionList"
        Me.lstSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstSectionList.Size = New System.Drawing.Size(217, 394)
        Me.lstSectionList.TabIndex = 275
        Me.lstSectionList.TabStop = False
        Me.fraMainSections.BackColor = System.Drawing.SystemColors.Control
        Me.fraMainSections.Controls.Add(Me.optWorldCoordinates)
        Me.fraMainSections.Controls.Add(Me.optProbing)
        Me.fraMainSections.Controls.Add(Me.optCylindrical)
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
        Me.fraMainSections.Size = New System.Drawing.Size(214, 313)
        Me.fraMainSections.TabIndex = 276
        Me.fraMainSections.TabStop = False
        Me.fraMainSections.Text = "Sections"
        Me.optProbing.AutoSize = True
        Me.optProbing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optProbing.Location = New System.Drawing.Point(8, 134)
        Me.optProbing.Margin = New System.Windows.Forms.Padding(2)
        Me.optProbing.Name = "optProbing"
        Me.optProbing.Size = New System.Drawing.Size(61, 17)
        Me.optProbing.TabIndex = 232
        Me.optProbing.TabStop = True
        Me.optProbing.Text = "Probing"
        Me.optProbing.UseVisualStyleBackColor = True
        Me.optCylindrical.AutoSize = True
        Me.optCylindrical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCylindrical.Location = New System.Drawing.Point(8, 149)
        Me.optCylindrical.Margin = New System.Windows.Forms.Padding(2)
        Me.optCylindrical.Name = "optCylindrical"
        Me.optCylindrical.Size = New System.Drawing.Size(138, 17)
        Me.optCylindrical.TabIndex = 231
        Me.optCylindrical.TabStop = True
        Me.optCylindrical.Text = "OD Wrapped Cylindrical"
        Me.optCylindrical.UseVisualStyleBackColor = True
        Me._optSection_6.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_6, CType(6, Short))
        Me._optSection_6.Location = New System.Drawing.Point(8, 89)
        Me._optSection_6.Name = "_optSection_6"
        Me._optSection_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_6.Size = New System.Drawing.Size(133, 16)
        Me._optSection_6.TabIndex = 226
        Me._optSection_6.TabStop = True
        Me._optSection_6.Text = "Drill Patterns"
        Me._optSection_6.UseVisualStyleBackColor = False
        Me._optSection_1.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_1, CType(1, Short))
        Me._optSection_1.Location = New System.Drawing.Point(8, 15)
        Me._optSection_1.Name = "_optSection_1"
        Me._optSection_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_1.Size = New System.Drawing.Size(133, 16)
        Me._optSection_1.TabIndex = 221
        Me._optSection_1.TabStop = True
        Me._optSection_1.Text = "Tool"
        Me._optSection_1.UseVisualStyleBackColor = False
        Me._optSection_2.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_2, CType(2, Short))
        Me._optSection_2.Location = New System.Drawing.Point(8, 30)
        Me._optSection_2.Name = "_optSection_2"
        Me._optSection_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_2.Size = New System.Drawing.Size(129, 16)
        Me._optSection_2.TabIndex = 222
        Me._optSection_2.TabStop = True
        Me._optSection_2.Text = "Miscellaneuous"
        Me._optSection_2.UseVisualStyleBackColor = False
        Me._optSection_3.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_3, CType(3, Short))
        Me._optSection_3.Location = New System.Drawing.Point(8, 45)
        Me._optSection_3.Name = "_optSection_3"
        Me._optSection_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_3.Size = New System.Drawing.Size(133, 16)
        Me._optSection_3.TabIndex = 223
        Me._optSection_3.TabStop = True
        Me._optSection_3.Text = "Rapid Moves"
        Me._optSection_3.UseVisualStyleBackColor = False
        Me._optSection_4.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_4, CType(4, Short))
        Me._optSection_4.Location = New System.Drawing.Point(8, 59)
        Me._optSection_4.Name = "_optSection_4"
        Me._optSection_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_4.Size = New System.Drawing.Size(133, 16)
        Me._optSection_4.TabIndex = 224
        Me._optSection_4.TabStop = True
        Me._optSection_4.Text = "Cut Moves"
        Me._optSection_4.UseVisualStyleBackColor = False
        Me._optSection_5.BackColor = System.Drawing.SystemColors.Control
        Me._optSection_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSection_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSection_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSection.SetIndex(Me._optSection_5, CType(5, Short))
        Me._optSection_5.Location = New System.Drawing.Point(8, 74)
        Me._optSection_5.Name = "_optSection_5"
        Me._optSection_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSection_5.Size = New System.Drawing.Size(129, 16)
        Me._optSection_5.TabIndex = 225
        Me._optSection_5.TabStop = True
        Me._optSection_5.Text = "Drilling"
        Me._optSection_5.UseVisualStyleBackColor = False
        Me._optSection_7.BackColor = System.Drawing.SystemColors.Control
    End Sub
End Class
