' Builds plain-text configuration blocks from checkbox groups on the form, and for probing it
' toggles a header flag and fills the section list. A drilling frame click rebuilds txtDrillCode,
' and a boring or reaming frame click rebuilds txtBoreCode. Each block is a separator line, an
' :OPERID line, an :OPERSUB line naming the cycle, one :OPERLIST line per checked box in a fixed
' order, then :OPEREND. A click replaces the whole box rather than appending, so each box shows
' only the block from the last frame clicked for it. The probing checkbox writes the header flag
' and gates the probing option; selecting that option repopulates lstSectionList and resets
' SectionCount.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds txtDrillCode for the spot drilling cycle. The first assignment discards whatever
    ''' block was there, and every later line appends, so the text grows in statement order. Every
    ''' line, including :OPEREND, ends with a carriage return and line feed. Example: with boxes 1
    ''' and 4 checked, the box holds six lines: the separator, :OPERID=MILL_DRILLING,
    ''' :OPERSUB=SPOT_DRILLING, :OPERLIST=abs inc, :OPERLIST=dwell and :OPEREND.
    ''' </summary>
    Private Sub fraOperSpotDrill_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraOperSpotDrill.MouseClick
        txtDrillCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=SPOT_DRILLING" & vbCr & vbLf
        ' With Option Strict Off, the CheckState value is converted to Boolean. Unchecked (0)
        ' skips the line, while Checked and Indeterminate both add it. Index 0 of each checkbox
        ' array is never read here; keywords start at index 1.
        If chkSpotDrill(1).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkSpotDrill(2).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkSpotDrill(3).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        ' Spot drilling is the only drilling cycle in this group with a dwell option. Dwell sits
        ' at index 4, which pushes the tool change boxes to indices 5 and 6.
        If chkSpotDrill(4).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=dwell" & vbCr & vbLf
        End If
        If chkSpotDrill(5).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkSpotDrill(6).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        ' The closing marker is written even when no box is checked, which gives a four-line
        ' block: the separator, :OPERID, :OPERSUB and :OPEREND.
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Uses the same block layout as spot drilling, with subtype PECKING and five option boxes.
    ''' Here index 4 is the x tool change and index 5 the y tool change, so the mapping from index
    ''' to keyword is not shared between groups.
    ''' </summary>
    Private Sub fraOperPeckDrill_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraOperPeckDrill.MouseClick
        txtDrillCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=PECKING" & vbCr & vbLf
        If chkPeckDrill(1).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkPeckDrill(2).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkPeckDrill(3).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        If chkPeckDrill(4).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkPeckDrill(5).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' High-speed pecking uses the same five options and indices as PECKING. Only the :OPERSUB
    ''' value and the chkSpeedPeck array it reads differ.
    ''' </summary>
    Private Sub fraOperSpeedPeck_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraOperSpeedPeck.MouseClick
        txtDrillCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=HIGH_SPEED_PECKING" & vbCr & vbLf
        If chkSpeedPeck(1).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkSpeedPeck(2).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkSpeedPeck(3).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        If chkSpeedPeck(4).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkSpeedPeck(5).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Tapping adds a sixth option, rigid tap, at index 6. It is emitted last, so it follows the
    ''' tool change lines in the block.
    ''' </summary>
    Private Sub fraOperTap_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraOperTap.MouseClick
        txtDrillCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=TAPPING" & vbCr & vbLf
        If chkTap(1).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkTap(2).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkTap(3).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        If chkTap(4).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkTap(5).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        If chkTap(6).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCr & vbLf
        End If
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Reverse tapping mirrors the tapping handler, with the same six indices and keyword order. It
    ''' differs only in the :OPERSUB value and in reading the chkRevTap array.
    ''' </summary>
    Private Sub _fraOperRevTap_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraOperRevTap_1.MouseClick
        txtDrillCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=REVERSE_TAPPING" & vbCr & vbLf
        If chkRevTap(1).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkRevTap(2).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkRevTap(3).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        If chkRevTap(4).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkRevTap(5).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        If chkRevTap(6).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCr & vbLf
        End If
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Variable pecking writes the same five-option block as PECKING into txtDrillCode. Clicking it
    ''' therefore replaces any spot, peck, tap or other drilling block shown there.
    ''' </summary>
    Private Sub FraOperVarPeck_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FraOperVarPeck.MouseClick
        txtDrillCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=VARIABLE_PECKING" & vbCr & vbLf
        If chkVarPeck(1).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkVarPeck(2).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkVarPeck(3).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        If chkVarPeck(4).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkVarPeck(5).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Boring-family handlers write into txtBoreCode instead of txtDrillCode, so a drilling block
    ''' and a boring block can be on screen at once. Each of these handlers still replaces the whole
    ''' of txtBoreCode. :OPERID stays MILL_DRILLING, and only :OPERSUB distinguishes the cycle.
    ''' </summary>
    Private Sub _fraOperBackBore_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraOperBackBore_1.MouseClick
        txtBoreCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BACK_BORING" & vbCr & vbLf
        If chkBackBore(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkBackBore(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkBackBore(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        ' In this group the tool change lines are read from indices 5 and 6, the same positions
        ' used by the bore dwell and ream dwell groups.
        If chkBackBore(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkBackBore(6).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Bore dwell places dwell at index 4, between coolant and the tool changes. With every box
    ''' checked, the block has six :OPERLIST lines (abs inc, plane selection, coolant, dwell, x tool
    ''' change, y tool change), ten lines in all.
    ''' </summary>
    Private Sub _fraOperBoreDwell_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraOperBoreDwell_1.MouseClick
        txtBoreCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORE_DWELL" & vbCr & vbLf
        If chkBoreDwell(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkBoreDwell(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkBoreDwell(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        If chkBoreDwell(4).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCr & vbLf
        End If
        If chkBoreDwell(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkBoreDwell(6).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Fine boring reads the same indices as back boring (1, 2, 3, 5 and 6), so its block holds at
    ''' most five :OPERLIST lines.
    ''' </summary>
    Private Sub _fraOperFineBore_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraOperFineBore_1.MouseClick
        txtBoreCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=FINE_BORING" & vbCr & vbLf
        If chkFineBore(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkFineBore(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkFineBore(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        If chkFineBore(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkFineBore(6).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Plain boring uses contiguous indices 1 to 5, with the tool changes at 4 and 5. Back boring
    ''' and fine boring read their tool changes from 5 and 6 instead.
    ''' </summary>
    Private Sub _fraOperBoring_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraOperBoring_1.MouseClick
        txtBoreCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORING" & vbCr & vbLf
        If chkBore(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkBore(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkBore(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        If chkBore(4).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkBore(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Reaming with dwell follows the bore dwell layout: dwell at index 4 and the tool changes at 5
    ''' and 6, for six optional lines in all.
    ''' </summary>
    Private Sub _fraOperReamDwell_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraOperReamDwell_1.MouseClick
        txtBoreCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING_DWELL" & vbCr & vbLf
        If chkReamDwell(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkReamDwell(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkReamDwell(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        If chkReamDwell(4).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCr & vbLf
        End If
        If chkReamDwell(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkReamDwell(6).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Reaming without dwell uses indices 1 to 5, like plain boring. Its block remains in
    ''' txtBoreCode only until another boring-family frame is clicked.
    ''' </summary>
    Private Sub _fraOperReam_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraOperReam_1.MouseClick
        txtBoreCode.Text = "*-----------------------------------" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCr & vbLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING" & vbCr & vbLf
        If chkReam(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCr & vbLf
        End If
        If chkReam(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCr & vbLf
        End If
        If chkReam(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCr & vbLf
        End If
        If chkReam(4).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCr & vbLf
        End If
        If chkReam(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCr & vbLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Runs whenever chkProbe is checked or unchecked. The header box is overwritten with a single
    ''' flag line with no trailing line break, so any other header text is lost. The cast assumes
    ''' the sender is a CheckBox, which holds while this handler is wired only to chkProbe.
    ''' </summary>
    Private Sub chkProbe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkProbe.CheckedChanged
        If CType(sender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":ALLOW_PROBING=TRUE"
            ' The probing option can be chosen only while probing is allowed. Disabling it does
            ' not change its Checked value or the section list it already filled.
            optProbing.Enabled = True
        Else
            txtHeaderCode.Text = ":ALLOW_PROBING=FALSE"
            optProbing.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the option is selected and when it is cleared. Only selection
    ''' does anything, so clearing the option leaves the probing entries in the list.
    ''' </summary>
    Private Sub optProbing_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optProbing.CheckedChanged
        If optProbing.Checked = True Then
            ' Clearing before adding means repeated selections always end with exactly these
            ' entries, instead of accumulating duplicates. SectionCount is set back to 0 at the
            ' same moment, so it starts from zero alongside the new list.
            lstSectionList.Items.Clear()
            SectionCount = 0
            ' Entries go in at fixed positions, from index 0 for this one to index 33 for Probe
            ' Error. The order of these Add calls therefore determines each entry's index.
            lstSectionList.Items.Add("Line Move Probe Mill")
            lstSectionList.Items.Add("Rapid Move Probe Mill")
            lstSectionList.Items.Add("5axis Rapid Move Probe Mill")
            lstSectionList.Items.Add("Rapid Probe From Tool Change Mill")
            lstSectionList.Items.Add("5axis Rapid Probe From Tool Change Mill")
            lstSectionList.Items.Add("Rapid Z Up Probe Mill")
            lstSectionList.Items.Add("Last Rapid Z Up Probe Mill")
            lstSectionList.Items.Add("Rapid Z Down Probe Mill")
            lstSectionList.Items.Add("First Rapid Z Down Probe Mill")
            lstSectionList.Items.Add("Feed Z Probe Mill")
            lstSectionList.Items.Add("Probe Surface X Toolpath")
            lstSectionList.Items.Add("Probe Surface Y Toolpath")
            lstSectionList.Items.Add("Probe Surface Z Toolpath")
            lstSectionList.Items.Add("Probe Web X Toolpath")
            lstSectionList.Items.Add("Probe Web Y Toolpath")
            lstSectionList.Items.Add("Probe Pocket X Toolpath")
            lstSectionList.Items.Add("Probe Pocket Y Toolpath")
            lstSectionList.Items.Add("Probe Island Pocket X Toolpath")
            lstSectionList.Items.Add("Probe Island Pocket Y Toolpath")
            lstSectionList.Items.Add("Probe Boss Toolpath")
            lstSectionList.Items.Add("Probe Bore Toolpath")
            lstSectionList.Items.Add("Probe Island Bore Toolpath")
            lstSectionList.Items.Add("Probe 3point Boss Toolpath")
            lstSectionList.Items.Add("Probe 3point Bore Toolpath")
            lstSectionList.Items.Add("Probe 3point Island Bore Toolpath")
            lstSectionList.Items.Add("Probe Angle Single Face Toolpath")
            lstSectionList.Items.Add("Probe Angle X Axis Toolpath")
            lstSectionList.Items.Add("Probe Angle Y Axis Toolpath")
            lstSectionList.Items.Add("Probe Angle 4th X Axis Toolpath")
            lstSectionList.Items.Add("Probe Angle 4th Y Axis Toolpath")
            lstSectionList.Items.Add("Probe Angle 4th X Axis Z Toolpath")
            lstSectionList.Items.Add("Probe Angle 4th Y Axis Z Toolpath")
            lstSectionList.Items.Add("Probe Three Point Plane Toolpath")
            lstSectionList.Items.Add("Probe Error")
        End If
    End Sub

End Class
