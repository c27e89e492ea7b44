Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostConfig))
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
		Me._optSection_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(Me._optSection_7, CType(7, Short))
		Me._optSection_7.Location = New System.Drawing.Point(8, 104)
		Me._optSection_7.Name = "_optSection_7"
		Me._optSection_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_7.Size = New System.Drawing.Size(133, 16)
		Me._optSection_7.TabIndex = 227
		Me._optSection_7.TabStop = True
		Me._optSection_7.Text = "Macros"
		Me._optSection_7.UseVisualStyleBackColor = False
		Me._optSection_8.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(Me._optSection_8, CType(8, Short))
		Me._optSection_8.Location = New System.Drawing.Point(8, 119)
		Me._optSection_8.Name = "_optSection_8"
		Me._optSection_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_8.Size = New System.Drawing.Size(133, 16)
		Me._optSection_8.TabIndex = 228
		Me._optSection_8.TabStop = True
		Me._optSection_8.Text = "Rotate"
		Me._optSection_8.UseVisualStyleBackColor = False
		Me.lstSectionList.BackColor = System.Drawing.SystemColors.Window
		Me.lstSectionList.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstSectionList.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstSectionList.Location = New System.Drawing.Point(8, 230)
		Me.lstSectionList.Name = "lstSectionList"
		Me.lstSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstSectionList.Size = New System.Drawing.Size(149, 290)
		Me.lstSectionList.TabIndex = 275
		Me.lstSectionList.TabStop = False
		Me.lblSectionList.BackColor = System.Drawing.SystemColors.Control
		Me.lblSectionList.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSectionList.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionList.Location = New System.Drawing.Point(8, 216)
		Me.lblSectionList.Name = "lblSectionList"
		Me.lblSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSectionList.Size = New System.Drawing.Size(149, 12)
		Me.lblSectionList.TabIndex = 497
		Me.lblSectionList.Text = "Section List"
		Me.lblSection.BackColor = System.Drawing.SystemColors.Control
		Me.lblSection.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSection.Location = New System.Drawing.Point(168, 33)
		Me.lblSection.Name = "lblSection"
		Me.lblSection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSection.Size = New System.Drawing.Size(497, 12)
		Me.lblSection.TabIndex = 455
		Me.dlgSaveSave.Title = "File Save"
		Me.dlgOpenOpen.Title = "File Open"
		Me.dlgDeleteOpen.Title = "Delete File"
		Me.dlgSaveAsSave.Title = "Save File As"
		Me.dlgCompileOpen.Title = "Compile File"
		Me.tmrCheckKey.Enabled = True
		Me.tmrCheckKey.Interval = 60000
		Me.tbrToolBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbrToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me.CloseSource, Me.Open, Me.Save, Me.Delete, Me.Print, Me.ToolStripSeparator1, Me.Cut, Me.Copy, Me.Paste, Me.ToolStripSeparator2, Me.Undo, Me.ToolStripSeparator3, Me.Help})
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
		Me.fraProbe.Location = New System.Drawing.Point(182, 115)
		Me.fraProbe.Margin = New System.Windows.Forms.Padding(2)
		Me.fraProbe.Name = "fraProbe"
		Me.fraProbe.Padding = New System.Windows.Forms.Padding(2)
		Me.fraProbe.Size = New System.Drawing.Size(162, 123)
		Me.fraProbe.TabIndex = 504
		Me.fraProbe.TabStop = False
		Me.fraProbe.Text = "Probe"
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
		Me.fraMulti.ResumeLayout(False)
		Me.fraMulti.PerformLayout()
		Me._fraMultiType_2.ResumeLayout(False)
		Me._fraMultiType_1.ResumeLayout(False)
		Me.fra5Milling.ResumeLayout(False)
		Me.fraXMilling.ResumeLayout(False)
		Me.fraYMilling.ResumeLayout(False)
		Me.fraFormat.ResumeLayout(False)
		Me.fraMetric.ResumeLayout(False)
		Me.fraInteger.ResumeLayout(False)
		Me.fraGlobal.ResumeLayout(False)
		Me.fraNumber.ResumeLayout(False)
		Me.fraMisc.ResumeLayout(False)
		Me.fraMisc.PerformLayout()
		Me.fraArcs.ResumeLayout(False)
		Me.fraArcQuadrants.ResumeLayout(False)
		Me.fraArcCenter.ResumeLayout(False)
		Me.fraMacros.ResumeLayout(False)
		Me.fraMacroRotate.ResumeLayout(False)
		Me.fraMacroCall.ResumeLayout(False)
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
		Me._fraSetup_6.ResumeLayout(False)
		Me._fraSetup_6.PerformLayout()
		Me._fraSetup_7.ResumeLayout(False)
		Me._fraSetup_7.PerformLayout()
		Me._fraSetup_8.ResumeLayout(False)
		Me._fraSetup_8.PerformLayout()
		Me._fraSetup_9.ResumeLayout(False)
		Me._fraSetup_9.PerformLayout()
		Me._fraSetup_10.ResumeLayout(False)
		Me._fraSetup_10.PerformLayout()
		Me._fraSetup_11.ResumeLayout(False)
		Me._fraSetup_11.PerformLayout()
		Me._fraSetup_12.ResumeLayout(False)
		Me._fraSetup_12.PerformLayout()
		Me._SSTab1_TabPage8.ResumeLayout(False)
		Me._SSTab1_TabPage8.PerformLayout()
		Me.fraProStop.ResumeLayout(False)
		Me.fraOptStop.ResumeLayout(False)
		Me.fraOptStop.PerformLayout()
		Me._SSTab1_TabPage9.ResumeLayout(False)
		Me._SSTab1_TabPage9.PerformLayout()
		Me.frmModal.ResumeLayout(False)
		Me.fraMainSections.ResumeLayout(False)
		Me.fraMainSections.PerformLayout()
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
