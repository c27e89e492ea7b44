Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostConfig))
        Me._cmdCode_124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCode_124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCode.SetIndex(Me._cmdCode_124, CType(124, Short))
        Me._cmdCode_124.Location = New System.Drawing.Point(364, 169)
        Me._cmdCode_124.Name = "_cmdCode_124"
        Me._cmdCode_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCode_124.Size = New System.Drawing.Size(65, 20)
        Me._cmdCode_124.TabIndex = 477
        Me._cmdCode_124.TabStop = False
        Me._cmdCode_124.Text = "Revision"
        Me._cmdCode_124.UseVisualStyleBackColor = False
        Me._cmdCode_124.Visible = False
        Me.dlgSaveSave.Title = "File Save"
        Me.dlgOpenOpen.Title = "File Open"
        Me.dlgDeleteOpen.Title = "Delete File"
        Me.dlgSaveAsSave.Title = "Save File As"
        Me.dlgCompileOpen.Title = "Compile File"
        Me.tmrCheckKey.Enabled = True
        Me.tmrCheckKey.Interval = 60000
        Me.tbrToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseSource, Me.Open, Me.Save, Me.Delete, Me.Print, Me.ToolStripSeparator1, Me.Cut, Me.Copy, Me.Paste, Me.ToolStripSeparator2, Me.Undo, Me.ToolStripSeparator3, Me.Help})
        Me.tbrToolBar.Location = New System.Drawing.Point(0, 24)
        Me.tbrToolBar.Name = "tbrToolBar"
        Me.tbrToolBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tbrToolBar.Size = New System.Drawing.Size(795, 25)
        Me.tbrToolBar.TabIndex = 415
        Me.tbrToolBar.Text = "ToolStrip1"
        '
        'CloseSource
        '
        Me.CloseSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseSource.Image = CType(resources.GetObject("CloseSource.Image"), System.Drawing.Image)
        Me.CloseSource.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseSource.Name = "CloseSource"
        Me.CloseSource.Size = New System.Drawing.Size(23, 22)
        Me.CloseSource.Text = "Close"
        '
        'Open
        '
        Me.Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Open.Image = CType(resources.GetObject("Open.Image"), System.Drawing.Image)
        Me.Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Open.Name = "Open"
        Me.Open.Size = New System.Drawing.Size(23, 22)
        Me.Open.Text = "Open Source"
        '
        'Save
        '
        Me.Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Save.Image = CType(resources.GetObject("Save.Image"), System.Drawing.Image)
        Me.Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(23, 22)
        Me.Save.Text = "Save Source"
        '
        'Delete
        '
        Me.Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Delete.Image = CType(resources.GetObject("Delete.Image"), System.Drawing.Image)
        Me.Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Delete.Name = "Delete"
        Me.Delete.Size = New System.Drawing.Size(23, 22)
        Me.Delete.Text = "Delete Source"
        '
        'Print
        '
        Me.Print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Print.Image = CType(resources.GetObject("Print.Image"), System.Drawing.Image)
        Me.Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(23, 22)
        Me.Print.Text = "Print"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'Cut
        '
        Me.Cut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Cut.Image = CType(resources.GetObject("Cut.Image"), System.Drawing.Image)
        Me.Cut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Cut.Name = "Cut"
        Me.Cut.Size = New System.Drawing.Size(23, 22)
        Me.Cut.Text = "Cut"
        '
        'Copy
        '
        Me.Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Copy.Image = CType(resources.GetObject("Copy.Image"), System.Drawing.Image)
        Me.Copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Copy.Name = "Copy"
        Me.Copy.Size = New System.Drawing.Size(23, 22)
        Me.Copy.Text = "Copy"
        '
        'Paste
        '
        Me.Paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Paste.Image = CType(resources.GetObject("Paste.Image"), System.Drawing.Image)
        Me.Paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Paste.Name = "Paste"
        Me.Paste.Size = New System.Drawing.Size(23, 22)
        Me.Paste.Text = "Paste"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Undo
        '
        Me.Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Undo.Image = CType(resources.GetObject("Undo.Image"), System.Drawing.Image)
        Me.Undo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Undo.Name = "Undo"
        Me.Undo.Size = New System.Drawing.Size(23, 22)
        Me.Undo.Text = "Undo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'Help
        '
        Me.Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Help.Enabled = False
        Me.Help.Image = CType(resources.GetObject("Help.Image"), System.Drawing.Image)
        Me.Help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(23, 22)
        Me.Help.Text = "Reserved for future use"
        '
        'frmPostConfig
        '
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
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 116)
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
        Me.fraArcs.ResumeLayout(False)
        Me.fraArcQuadrants.ResumeLayout(False)
        Me.fraArcCenter.ResumeLayout(False)
        Me._fraMisc_0.ResumeLayout(False)
        Me._fraMisc_0.PerformLayout()
        Me.fraSystem.ResumeLayout(False)
        Me.fraMacroCall.ResumeLayout(False)
        Me.fraFormat.ResumeLayout(False)
        Me.fraMetric.ResumeLayout(False)
        Me.fraInteger.ResumeLayout(False)
        Me.fraGlobal.ResumeLayout(False)
        Me.fraNumber.ResumeLayout(False)
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._SSTab1_TabPage2.PerformLayout()
        Me.fraArcOutput.ResumeLayout(False)
        Me.fraArcCenters.ResumeLayout(False)
        Me._fraArc_1.ResumeLayout(False)
        Me._fraArc_1.PerformLayout()
        Me.fraMiscSeq.ResumeLayout(False)
        Me.fraMiscSeq.PerformLayout()
        Me.fraMiscSeqOut.ResumeLayout(False)
        Me.fraPostMisc.ResumeLayout(False)
        Me.fraXGauge.ResumeLayout(False)
        Me.fraZGauge.ResumeLayout(False)
        Me.fraTail.ResumeLayout(False)
        Me.fraTail.PerformLayout()
        Me.fraConfig.ResumeLayout(False)
        Me.fraTools.ResumeLayout(False)
        Me.fraTools.PerformLayout()
        Me.fraRadDiam.ResumeLayout(False)
        Me._SSTab1_TabPage3.ResumeLayout(False)
        Me._SSTab1_TabPage3.PerformLayout()
        Me.fraTurning.ResumeLayout(False)
        Me.fraTurnMisc.ResumeLayout(False)
        Me.fraRough.ResumeLayout(False)
        Me.fraProfile.ResumeLayout(False)
        Me._SSTab1_TabPage4.ResumeLayout(False)
        Me._SSTab1_TabPage4.PerformLayout()
        Me.fraSpecial.ResumeLayout(False)
        Me.fraCutoff.ResumeLayout(False)
        Me.fraGroove.ResumeLayout(False)
        Me.fraDrill.ResumeLayout(False)
        Me.fraThread.ResumeLayout(False)
        Me._SSTab1_TabPage5.ResumeLayout(False)
        Me._SSTab1_TabPage5.PerformLayout()
        Me.fraOptional.ResumeLayout(False)
        Me.fraTailstock.ResumeLayout(False)
        Me.fraBarPuller.ResumeLayout(False)
        Me._SSTab1_TabPage6.ResumeLayout(False)
        Me._SSTab1_TabPage6.PerformLayout()
        Me._SSTab1_TabPage7.ResumeLayout(False)
        Me._SSTab1_TabPage7.PerformLayout()
        Me._fraSetup_5.ResumeLayout(False)
        Me._fraSetup_5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me._fraSetup_3.ResumeLayout(False)
        Me._fraSetup_3.PerformLayout()
        Me._fraSetup_1.ResumeLayout(False)
        Me._fraSetup_1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me._fraSetup_6.ResumeLayout(False)
        Me._fraSetup_6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me._fraSetup_2.ResumeLayout(False)
        Me._fraSetup_2.PerformLayout()
        Me._fraSetup_10.ResumeLayout(False)
        Me._fraSetup_10.PerformLayout()
        Me._fraSetup_11.ResumeLayout(False)
        Me._fraSetup_11.PerformLayout()
        Me._fraSetup_12.ResumeLayout(False)
        Me._fraSetup_12.PerformLayout()
        Me._fraSetup_13.ResumeLayout(False)
        Me._fraSetup_13.PerformLayout()
        Me._fraSetup_14.ResumeLayout(False)
        Me._fraSetup_14.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me._fraSetup_15.ResumeLayout(False)
        Me._fraSetup_15.PerformLayout()
        Me._fraSetup_7.ResumeLayout(False)
        Me._fraSetup_7.PerformLayout()
        Me._fraSetup_8.ResumeLayout(False)
        Me._fraSetup_8.PerformLayout()
        Me._fraSetup_9.ResumeLayout(False)
        Me._fraSetup_9.PerformLayout()
        Me._fraSetup_4.ResumeLayout(False)
        Me._fraSetup_4.PerformLayout()
        Me._fraSetup_16.ResumeLayout(False)
        Me._fraSetup_16.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me._fraSetup_17.ResumeLayout(False)
        Me._fraSetup_17.PerformLayout()
        Me._fraSetup_18.ResumeLayout(False)
        Me._fraSetup_18.PerformLayout()
        Me._fraSetup_19.ResumeLayout(False)
        Me._fraSetup_19.PerformLayout()
        Me._SSTab1_TabPage8.ResumeLayout(False)
        Me._SSTab1_TabPage8.PerformLayout()
        Me.fraOptStop.ResumeLayout(False)
        Me.fraOptStop.PerformLayout()
        Me.fraProStop.ResumeLayout(False)
        Me._SSTab1_TabPage9.ResumeLayout(False)
        Me._SSTab1_TabPage9.PerformLayout()
        Me.fraMainSections.ResumeLayout(False)
        Me.fraModal.ResumeLayout(False)
        CType(Me.cboGlobal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMetric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCutoff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDrill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGroove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIntFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNumFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOperCW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRough, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkThread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdUnSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraArc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblArcRound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStartSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optArc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optArcCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optMacroCall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optModal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optQuad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optXGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optZGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeq, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbrToolBar.ResumeLayout(False)
        Me.tbrToolBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
