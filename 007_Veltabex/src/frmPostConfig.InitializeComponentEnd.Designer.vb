Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostConfig))
        _cmdCode_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_29.Size = New System.Drawing.Size(49, 20)
        _cmdCode_29.TabIndex = 470
        _cmdCode_29.Text = "M24"
        _cmdCode_29.UseVisualStyleBackColor = False
        _cmdCode_121.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_121.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_121.Enabled = False
        _cmdCode_121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_121, CType(121, Short))
        _cmdCode_121.Location = New System.Drawing.Point(372, 249)
        _cmdCode_121.Name = "_cmdCode_121"
        _cmdCode_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_121.Size = New System.Drawing.Size(57, 20)
        _cmdCode_121.TabIndex = 483
        _cmdCode_121.TabStop = False
        _cmdCode_121.Text = "Date"
        _cmdCode_121.UseVisualStyleBackColor = False
        _cmdCode_120.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_120.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_120.Enabled = False
        _cmdCode_120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_120, CType(120, Short))
        _cmdCode_120.Location = New System.Drawing.Point(272, 249)
        _cmdCode_120.Name = "_cmdCode_120"
        _cmdCode_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_120.Size = New System.Drawing.Size(101, 20)
        _cmdCode_120.TabIndex = 484
        _cmdCode_120.TabStop = False
        _cmdCode_120.Text = "Oper. Number"
        _cmdCode_120.UseVisualStyleBackColor = False
        _cmdCode_118.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_118.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_118.Enabled = False
        _cmdCode_118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_118, CType(118, Short))
        _cmdCode_118.Location = New System.Drawing.Point(168, 249)
        _cmdCode_118.Name = "_cmdCode_118"
        _cmdCode_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_118.Size = New System.Drawing.Size(105, 20)
        _cmdCode_118.TabIndex = 485
        _cmdCode_118.TabStop = False
        _cmdCode_118.Text = "Customer Name"
        _cmdCode_118.UseVisualStyleBackColor = False
        _cmdCode_119.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_119.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_119.Enabled = False
        _cmdCode_119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_119, CType(119, Short))
        _cmdCode_119.Location = New System.Drawing.Point(336, 229)
        _cmdCode_119.Name = "_cmdCode_119"
        _cmdCode_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_119.Size = New System.Drawing.Size(93, 20)
        _cmdCode_119.TabIndex = 486
        _cmdCode_119.TabStop = False
        _cmdCode_119.Text = "Programmer"
        _cmdCode_119.UseVisualStyleBackColor = False
        _cmdCode_117.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_117.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_117.Enabled = False
        _cmdCode_117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_117, CType(117, Short))
        _cmdCode_117.Location = New System.Drawing.Point(256, 229)
        _cmdCode_117.Name = "_cmdCode_117"
        _cmdCode_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_117.Size = New System.Drawing.Size(81, 20)
        _cmdCode_117.TabIndex = 487
        _cmdCode_117.TabStop = False
        _cmdCode_117.Text = "Part Name"
        _cmdCode_117.UseVisualStyleBackColor = False
        _cmdCode_116.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_116.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_116.Enabled = False
        _cmdCode_116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_116, CType(116, Short))
        _cmdCode_116.Location = New System.Drawing.Point(168, 229)
        _cmdCode_116.Name = "_cmdCode_116"
        _cmdCode_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_116.Size = New System.Drawing.Size(89, 20)
        _cmdCode_116.TabIndex = 488
        _cmdCode_116.TabStop = False
        _cmdCode_116.Text = "Part Number"
        _cmdCode_116.UseVisualStyleBackColor = False
        _cmdCode_115.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_115.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_115, CType(115, Short))
        _cmdCode_115.Location = New System.Drawing.Point(364, 149)
        _cmdCode_115.Name = "_cmdCode_115"
        _cmdCode_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_115.Size = New System.Drawing.Size(65, 20)
        _cmdCode_115.TabIndex = 489
        _cmdCode_115.TabStop = False
        _cmdCode_115.Text = "Blank"
        _cmdCode_115.UseVisualStyleBackColor = False
        _cmdCode_96.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_96.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_96, CType(96, Short))
        _cmdCode_96.Location = New System.Drawing.Point(488, 193)
        _cmdCode_96.Name = "_cmdCode_96"
        _cmdCode_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_96.Size = New System.Drawing.Size(57, 20)
        _cmdCode_96.TabIndex = 387
        _cmdCode_96.TabStop = False
        _cmdCode_96.Text = "R Clear"
        _cmdCode_96.UseVisualStyleBackColor = False
        _cmdCode_30.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_30.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_30, CType(30, Short))
        _cmdCode_30.Location = New System.Drawing.Point(632, 171)
        _cmdCode_30.Name = "_cmdCode_30"
        _cmdCode_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_30.Size = New System.Drawing.Size(25, 20)
        _cmdCode_30.TabIndex = 501
        _cmdCode_30.Text = "FX"
        _cmdCode_30.UseVisualStyleBackColor = False
        _cmdCode_31.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_31.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_31, CType(31, Short))
        _cmdCode_31.Location = New System.Drawing.Point(656, 171)
        _cmdCode_31.Name = "_cmdCode_31"
        _cmdCode_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_31.Size = New System.Drawing.Size(25, 20)
        _cmdCode_31.TabIndex = 502
        _cmdCode_31.Text = "FY"
        _cmdCode_31.UseVisualStyleBackColor = False
        _cmdCode_32.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_32.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_32, CType(32, Short))
        _cmdCode_32.Location = New System.Drawing.Point(680, 171)
        _cmdCode_32.Name = "_cmdCode_32"
        _cmdCode_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_32.Size = New System.Drawing.Size(25, 20)
        _cmdCode_32.TabIndex = 503
        _cmdCode_32.Text = "FZ"
        _cmdCode_32.UseVisualStyleBackColor = False
        _cmdCode_122.BackColor = System.Drawing.SystemColors.Control
        _cmdCode_122.Cursor = System.Windows.Forms.Cursors.Default
        _cmdCode_122.Enabled = False
        _cmdCode_122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _cmdCode_122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(_cmdCode_122, CType(122, Short))
        _cmdCode_122.Location = New System.Drawing.Point(488, 260)
        _cmdCode_122.Name = "_cmdCode_122"
        _cmdCode_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        _cmdCode_122.Size = New System.Drawing.Size(97, 20)
        _cmdCode_122.TabIndex = 518
        _cmdCode_122.Text = "Revision"
        _cmdCode_122.UseVisualStyleBackColor = False
        Me.dlgSaveSave.Title = "File Save"
        Me.dlgOpenOpen.Title = "File Open"
        Me.dlgDeleteOpen.Title = "Delete File"
        Me.dlgSaveAsSave.Title = "Save File As"
        Me.dlgCompileOpen.Title = "Compile File"
        Me.tmrCheckKey.Enabled = True
        Me.tmrCheckKey.Interval = 60000
        Me.tbrToolBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbrToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseSource, Me.Open, Me.Save, Me.Delete, Me.Print, Me.ToolStripSeparator1, Me.Cut, Me.Copy, Me.Paste, Me.ToolStripSeparator2, Me.Undo, Me.ToolStripSeparator3, Me.Help})
        Me.tbrToolBar.Location = New System.Drawing.Point(0, 24)
        Me.tbrToolBar.Name = "tbrToolBar"
        Me.tbrToolBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tbrToolBar.Size = New System.Drawing.Size(795, 25)
        Me.tbrToolBar.TabIndex = 469
        Me.tbrToolBar.Text = "ToolStrip1"
        Me.CloseSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseSource.Image = CType(resources.GetObject("CloseSource.Image"), System.Drawing.Image)
        Me.CloseSource.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseSource.Name = "CloseSource"
        Me.CloseSource.Size = New System.Drawing.Size(23, 22)
        Me.CloseSource.Text = "Close"
        Me.Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Open.Image = CType(resources.GetObject("Open.Image"), System.Drawing.Image)
        Me.Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Open.Name = "Open"
        Me.Open.Size = New System.Drawing.Size(23, 22)
        Me.Open.Text = "Open Source"
        Me.Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
        Me.Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(23, 22)
        Me.Save.Text = "Save Source"
        Me.Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Delete.Image = CType(resources.GetObject("Delete.Image"), System.Drawing.Image)
        Me.Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Delete.Name = "Delete"
        Me.Delete.Size = New System.Drawing.Size(23, 22)
        Me.Delete.Text = "Delete Source"
        Me.Print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Print.Image = CType(resources.GetObject("Print.Image"), System.Drawing.Image)
        Me.Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(23, 22)
        Me.Print.Text = "Print"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        Me.Cut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Cut.Image = CType(resources.GetObject("Cut.Image"), System.Drawing.Image)
        Me.Cut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Cut.Name = "Cut"
        Me.Cut.Size = New System.Drawing.Size(23, 22)
        Me.Cut.Text = "Cut"
        Me.Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Copy.Image = CType(resources.GetObject("Copy.Image"), System.Drawing.Image)
        Me.Copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Copy.Name = "Copy"
        Me.Copy.Size = New System.Drawing.Size(23, 22)
        Me.Copy.Text = "Copy"
        Me.Paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Paste.Image = CType(resources.GetObject("Paste.Image"), System.Drawing.Image)
        Me.Paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Paste.Name = "Paste"
        Me.Paste.Size = New System.Drawing.Size(23, 22)
        Me.Paste.Text = "Paste"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        Me.Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Undo.Image = CType(resources.GetObject("Undo.Image"), System.Drawing.Image)
        Me.Undo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Undo.Name = "Undo"
        Me.Undo.Size = New System.Drawing.Size(23, 22)
        Me.Undo.Text = "Undo"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        Me.Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Help.Enabled = False
        Me.Help.Image = CType(resources.GetObject("Help.Image"), System.Drawing.Image)
        Me.Help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(23, 22)
        Me.Help.Text = "Reserved for future use"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(795, 601)
        Me.ControlBox = False
        Me.Controls.Add(Me.tbrToolBar)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 116)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPostConfig"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Post Configuration"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me._SSTab1_TabPage0.PerformLayout()
        Me.fraMachName.ResumeLayout(False)
        Me.fraMachName.PerformLayout()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me._SSTab1_TabPage1.PerformLayout()
        Me.fraMacros.ResumeLayout(False)
        Me.fraMacroRotate.ResumeLayout(False)
        Me.fraMacroCall.ResumeLayout(False)
        Me.fraArcs.ResumeLayout(False)
        Me.fraArcQuadrants.ResumeLayout(False)
        Me.fraArcCenter.ResumeLayout(False)
        Me.fraMisc.ResumeLayout(False)
        Me.fraMisc.PerformLayout()
        Me.fraFormat.ResumeLayout(False)
        Me.fraMetric.ResumeLayout(False)
        Me.fraInteger.ResumeLayout(False)
        Me.fraGlobal.ResumeLayout(False)
        Me.fraNumber.ResumeLayout(False)
        Me.fraMulti.ResumeLayout(False)
        Me.fraMulti.PerformLayout()
        Me._fraMultiType_1.ResumeLayout(False)
        Me._fraMultiType_2.ResumeLayout(False)
        Me.fra5Milling.ResumeLayout(False)
        Me.fraXMilling.ResumeLayout(False)
        Me.fraYMilling.ResumeLayout(False)
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._SSTab1_TabPage2.PerformLayout()
        Me.fraFeedRate.ResumeLayout(False)
        Me.fraArcOutput.ResumeLayout(False)
        Me.fraArcCenters.ResumeLayout(False)
        Me._fraArc_1.ResumeLayout(False)
        Me._fraArc_1.PerformLayout()
        Me.fraMiscSeq.ResumeLayout(False)
        Me.fraMiscSeq.PerformLayout()
        Me.fraMiscSeqOut.ResumeLayout(False)
        Me.fraPostMisc.ResumeLayout(False)
        Me.fraPostMisc.PerformLayout()
        Me._SSTab1_TabPage3.ResumeLayout(False)
        Me._SSTab1_TabPage3.PerformLayout()
        Me._fra2Axis_0.ResumeLayout(False)
        Me._fra2Axis_5.ResumeLayout(False)
        Me._fra2Axis_4.ResumeLayout(False)
        Me._fra2Axis_1.ResumeLayout(False)
        Me._fra2Axis_3.ResumeLayout(False)
        Me._fra2Axis_2.ResumeLayout(False)
        Me._SSTab1_TabPage4.ResumeLayout(False)
        Me._SSTab1_TabPage4.PerformLayout()
        Me.fraSurface.ResumeLayout(False)
        Me.fraPencilCut.ResumeLayout(False)
        Me._fraMillFree_1.ResumeLayout(False)
        Me._fraMillCurve_1.ResumeLayout(False)
        Me._fraMillTopo_1.ResumeLayout(False)
        Me._fraMillRough_1.ResumeLayout(False)
        Me._fraMillUV_1.ResumeLayout(False)
        Me._fraMillSlice_1.ResumeLayout(False)
        Me._SSTab1_TabPage5.ResumeLayout(False)
        Me._SSTab1_TabPage5.PerformLayout()
        Me.fraPecking.ResumeLayout(False)
        Me.FraOperVarPeck.ResumeLayout(False)
        Me.fraOperPeckDrill.ResumeLayout(False)
        Me.fraOperSpeedPeck.ResumeLayout(False)
        Me.fradrilling.ResumeLayout(False)
        Me.fraOperDrill.ResumeLayout(False)
        Me.fraOperSpotDrill.ResumeLayout(False)
        Me.fraTapping.ResumeLayout(False)
        Me._fraOperRevTap_1.ResumeLayout(False)
        Me.fraOperTap.ResumeLayout(False)
        Me._SSTab1_TabPage6.ResumeLayout(False)
        Me._SSTab1_TabPage6.PerformLayout()
        Me.fraReaming.ResumeLayout(False)
        Me._fraOperReam_1.ResumeLayout(False)
        Me._fraOperReamDwell_1.ResumeLayout(False)
        Me.fraboring.ResumeLayout(False)
        Me._fraOperBackBore_1.ResumeLayout(False)
        Me._fraOperBoreDwell_1.ResumeLayout(False)
        Me._fraOperFineBore_1.ResumeLayout(False)
        Me._fraOperBoring_1.ResumeLayout(False)
        Me._SSTab1_TabPage7.ResumeLayout(False)
        Me._SSTab1_TabPage7.PerformLayout()
        Me._fraSetup_4.ResumeLayout(False)
        Me._fraSetup_4.PerformLayout()
        Me._fraSetup_3.ResumeLayout(False)
        Me._fraSetup_3.PerformLayout()
        Me._fraSetup_1.ResumeLayout(False)
        Me._fraSetup_1.PerformLayout()
        Me._fraSetup_5.ResumeLayout(False)
        Me._fraSetup_5.PerformLayout()
        Me._fraSetup_2.ResumeLayout(False)
        Me._fraSetup_2.PerformLayout()
        Me._fraSetup_11.ResumeLayout(False)
        Me._fraSetup_11.PerformLayout()
        Me._fraSetup_10.ResumeLayout(False)
        Me._fraSetup_10.PerformLayout()
        Me._fraSetup_9.ResumeLayout(False)
        Me._fraSetup_9.PerformLayout()
        Me._fraSetup_8.ResumeLayout(False)
        Me._fraSetup_8.PerformLayout()
        Me._fraSetup_7.ResumeLayout(False)
        Me._fraSetup_7.PerformLayout()
        Me._fraSetup_6.ResumeLayout(False)
        Me._fraSetup_6.PerformLayout()
        Me._fraSetup_12.ResumeLayout(False)
        Me._fraSetup_12.PerformLayout()
        Me._SSTab1_TabPage8.ResumeLayout(False)
        Me._SSTab1_TabPage8.PerformLayout()
        Me.fraProStop.ResumeLayout(False)
        Me.fraOptStop.ResumeLayout(False)
        Me.fraOptStop.PerformLayout()
        Me._SSTab1_TabPage9.ResumeLayout(False)
        Me._SSTab1_TabPage9.PerformLayout()
        Me.fraMainSections.ResumeLayout(False)
        Me.frmModal.ResumeLayout(False)
        CType(Me.cboGlobal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMetric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBackBore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBoreDwell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCurve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFineBore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIntFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMacro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMacroRotate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNumFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOperCW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPeckDrill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPencil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPocket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReamDwell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRevTap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRough, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSlice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpeedPeck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpotDrill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTopo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVarPeck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdUnSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra2Axis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraArc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillCurve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillRough, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillSlice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillTopo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMillUV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMultiType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperBackBore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperBoreDwell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperBoring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperFineBore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperReam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperReamDwell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOperRevTap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblArcRound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStartSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuEDMEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuMPSEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt5Axis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optArc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optArcCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optMacroCall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optModal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optMulti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optQuad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optXAxis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optYAxis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeq, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbrToolBar.ResumeLayout(False)
        Me.tbrToolBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
#End Region 
End Class
