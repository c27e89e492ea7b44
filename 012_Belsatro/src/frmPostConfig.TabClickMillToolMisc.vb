' Keeps the post configuration form's tabs and its mill section list in step with the options
' currently set on the form. Each click on TabControl first turns the clipboard and undo controls
' off. Then, depending on SelectedIndex, it does one of three things: re-enables those controls
' and shows the cmdG… buttons that match optA, optB or optC; rebuilds a text block of
' colon-prefixed KEY=VALUE lines from checkboxes and text boxes; or sets a shared question
' selector and calls an operation-question routine. The two CheckedChanged handlers refill
' MillSectionList from scratch with section names chosen by the axis option and a few checkboxes.
' Nothing is cached between calls, so every text block and list reflects the controls' state at
' the moment of the click or change.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Handles Click rather than a selection-change event, so the matching branch runs whenever the
	''' control is clicked, including a click on the tab already shown. Each SelectedIndex is tested
	''' in its own If, but only one can match. Indexes 3 and 11 have no branch, so those tabs only
	''' get the clipboard controls switched off.
	''' </summary>
	Private Sub TabControl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TabControl.Click
        ' Loop counter used only to clear the undo lists on the two editing tabs.
        Dim d As Integer

        ' Disabling comes first so that every tab except 14 and 15 ends up with all eight
        ' clipboard and undo controls off; those two editing tabs switch them back on below.
        mnuUndo.Enabled = False
        mnuCut.Enabled = False
        mnuCopy.Enabled = False
        mnuPaste.Enabled = False
        Cut.Enabled = False
        Copy.Enabled = False
        Paste.Enabled = False
        Undo.Enabled = False

        ' Mill editing tab. It resets its undo history, sets its option states and chooses its
        ' buttons again on every visit.
        If TabControl.SelectedIndex = 15 Then
            mnuUndo.Enabled = True
            mnuCut.Enabled = True
            mnuCopy.Enabled = True
            mnuPaste.Enabled = True
            Cut.Enabled = True
            Copy.Enabled = True
            Paste.Enabled = True
            Undo.Enabled = True
            ' Clears slots 1 through 20 of UndoMillList, so undo text does not carry over from an
            ' earlier visit. A slot 0, if the array has one, is left alone, and the array must
            ' reach index 20 or the loop raises IndexOutOfRangeException.
            For d = 1 To 20
                UndoMillList(d) = ""
            Next d
            ' optSpindleOp and optProbing are enabled only while chkDualSpindle and chkProbing are
            ' ticked. The state is recomputed here on each visit, not when those checkboxes
            ' change.
            optSpindleOp.Enabled = False
            If chkDualSpindle.Checked Then
                optSpindleOp.Enabled = True
            End If
            optProbing.Enabled = False
            If chkProbing.Checked Then
                optProbing.Enabled = True
            End If
            ' All seventeen mill buttons are hidden first and then shown by the option blocks
            ' below. A button therefore ends visible only if a checked option lists it; with none
            ' of optA, optB and optC checked, all seventeen stay hidden.
            cmdG92Mill.Visible = False
            cmdG50Mill.Visible = False
            cmdG20Mill.Visible = False
            cmdG21Mill.Visible = False
            cmdG20G21Mill.Visible = False
            cmdG70Mill.Visible = False
            cmdG71Mill.Visible = False
            cmdG70G71Mill.Visible = False
            cmdG94Mill.Visible = False
            cmdG95Mill.Visible = False
            cmdG94G95Mill.Visible = False
            cmdG98Mill.Visible = False
            cmdG99Mill.Visible = False
            cmdG98G99Mill.Visible = False
            cmdG90Mill.Visible = False
            cmdG91Mill.Visible = False
            cmdG90G91Mill.Visible = False
            ' With optA checked seven buttons show: G50, G20, G21, G20G21, G98, G99 and G98G99.
            ' optB and optC each show ten. The blocks only ever set Visible to True, so if more
            ' than one option were checked the visible set would be the union of their lists.
            If optA.Checked Then
                cmdG50Mill.Visible = True
                cmdG20Mill.Visible = True
                cmdG21Mill.Visible = True
                cmdG20G21Mill.Visible = True
                cmdG98Mill.Visible = True
                cmdG99Mill.Visible = True
                cmdG98G99Mill.Visible = True
            End If
            If optB.Checked Then
                cmdG92Mill.Visible = True
                cmdG20Mill.Visible = True
                cmdG21Mill.Visible = True
                cmdG20G21Mill.Visible = True
                cmdG94Mill.Visible = True
                cmdG95Mill.Visible = True
                cmdG94G95Mill.Visible = True
                cmdG90Mill.Visible = True
                cmdG91Mill.Visible = True
                cmdG90G91Mill.Visible = True
            End If
            ' optC shares G92, the G94/G95 group and the G90/G91 group with optB, but shows the
            ' G70/G71 buttons in place of G20/G21.
            If optC.Checked Then
                cmdG92Mill.Visible = True
                cmdG70Mill.Visible = True
                cmdG71Mill.Visible = True
                cmdG70G71Mill.Visible = True
                cmdG94Mill.Visible = True
                cmdG95Mill.Visible = True
                cmdG94G95Mill.Visible = True
                cmdG90Mill.Visible = True
                cmdG91Mill.Visible = True
                cmdG90G91Mill.Visible = True
            End If
        End If
        ' Turning editing tab. It follows the same pattern as the mill tab, but with UndoList and
        ' a larger button set.
        If TabControl.SelectedIndex = 14 Then
            mnuUndo.Enabled = True
            mnuCut.Enabled = True
            mnuCopy.Enabled = True
            mnuPaste.Enabled = True
            Cut.Enabled = True
            Copy.Enabled = True
            Paste.Enabled = True
            Undo.Enabled = True
            ' Same clearing of slots 1 through 20 as on the mill tab; UndoList must also reach
            ' index 20.
            For d = 1 To 20
                UndoList(d) = ""
            Next d
            ' All 45 turning buttons are hidden before the option blocks reveal their own sets. To
            ' learn which option shows a button, read the three blocks below rather than the
            ' letters at the end of its name.
            cmdG21SemiAutothreadC.Visible = False
            cmdG94G95BC.Visible = False
            cmdG20G21AB.Visible = False
            cmdG94BC.Visible = False
            cmdG92SemiAutothreadA.Visible = False
            cmdG78CannedThreadC.Visible = False
            cmdG72FinishC.Visible = False
            cmdG74FaceRoughC.Visible = False
            cmdG70G71C.Visible = False
            cmdG76DrillingC.Visible = False
            cmdG73ODRoughC.Visible = False
            cmdG71C.Visible = False
            cmdG70C.Visible = False
            cmdG33BC.Visible = False
            cmdG21AB.Visible = False
            cmdG20AB.Visible = False
            cmdG90G91BC.Visible = False
            cmdG98G99A.Visible = False
            cmdG99A.Visible = False
            cmdG98A.Visible = False
            cmdG97ABC.Visible = False
            cmdG96ABC.Visible = False
            cmdG76CannedThreadAB.Visible = False
            cmdG74DrillingAB.Visible = False
            cmdG72FaceRoughAB.Visible = False
            cmdG71ODRoughAB.Visible = False
            cmdG70FinishAB.Visible = False
            cmdG41G42ABC.Visible = False
            cmdG42ABC.Visible = False
            cmdG41ABC.Visible = False
            cmdG96G97ABC.Visible = False
            cmdG91BC.Visible = False
            cmdG90BC.Visible = False
            cmdG02G03ABC.Visible = False
            cmdG32A.Visible = False
            cmdG40ABC.Visible = False
            cmdG30ABC.Visible = False
            cmdG28ABC.Visible = False
            cmdG04ABC.Visible = False
            cmdG01ABC.Visible = False
            cmdG00ABC.Visible = False
            cmdG92PresetBC.Visible = False
            cmdG50PresetA.Visible = False
            cmdG95BC.Visible = False
            cmdG78SemiAutothreadB.Visible = False

            ' optA shows 27 of the buttons, optB 31 and optC 30. As on the mill tab, these blocks
            ' only add visibility and never hide anything.
            If optA.Checked Then
                cmdG20G21AB.Visible = True
                cmdG92SemiAutothreadA.Visible = True
                cmdG21AB.Visible = True
                cmdG20AB.Visible = True
                cmdG98G99A.Visible = True
                cmdG99A.Visible = True
                cmdG98A.Visible = True
                cmdG97ABC.Visible = True
                cmdG96ABC.Visible = True
                cmdG76CannedThreadAB.Visible = True
                cmdG74DrillingAB.Visible = True
                cmdG72FaceRoughAB.Visible = True
                cmdG71ODRoughAB.Visible = True
                cmdG70FinishAB.Visible = True
                cmdG41G42ABC.Visible = True
                cmdG42ABC.Visible = True
                cmdG41ABC.Visible = True
                cmdG96G97ABC.Visible = True
                cmdG02G03ABC.Visible = True
                cmdG32A.Visible = True
                cmdG40ABC.Visible = True
                cmdG30ABC.Visible = True
                cmdG28ABC.Visible = True
                cmdG04ABC.Visible = True
                cmdG01ABC.Visible = True
                cmdG00ABC.Visible = True
                cmdG50PresetA.Visible = True
            End If

            If optB.Checked Then
                cmdG21SemiAutothreadC.Visible = True
                cmdG94G95BC.Visible = True
                cmdG20G21AB.Visible = True
                cmdG94BC.Visible = True
                cmdG33BC.Visible = True
                cmdG21AB.Visible = True
                cmdG20AB.Visible = True
                cmdG90G91BC.Visible = True
                cmdG97ABC.Visible = True
                cmdG96ABC.Visible = True
                cmdG76CannedThreadAB.Visible = True
                cmdG74DrillingAB.Visible = True
                cmdG72FaceRoughAB.Visible = True
                cmdG71ODRoughAB.Visible = True
                cmdG70FinishAB.Visible = True
                cmdG41G42ABC.Visible = True
                cmdG42ABC.Visible = True
                cmdG41ABC.Visible = True
                cmdG96G97ABC.Visible = True
                cmdG91BC.Visible = True
                cmdG90BC.Visible = True
                cmdG02G03ABC.Visible = True
                cmdG40ABC.Visible = True
                cmdG30ABC.Visible = True
                cmdG28ABC.Visible = True
                cmdG04ABC.Visible = True
                cmdG01ABC.Visible = True
                cmdG00ABC.Visible = True
                cmdG92PresetBC.Visible = True
                cmdG95BC.Visible = True
                cmdG78SemiAutothreadB.Visible = True
            End If

            If optC.Checked Then
                cmdG78CannedThreadC.Visible = True
                cmdG72FinishC.Visible = True
                cmdG74FaceRoughC.Visible = True
                cmdG70G71C.Visible = True
                cmdG76DrillingC.Visible = True
                cmdG73ODRoughC.Visible = True
                cmdG71C.Visible = True
                cmdG70C.Visible = True
                cmdG33BC.Visible = True
                cmdG21SemiAutothreadC.Visible = True
                cmdG94G95BC.Visible = True
                cmdG94BC.Visible = True
                cmdG90G91BC.Visible = True
                cmdG97ABC.Visible = True
                cmdG96ABC.Visible = True
                cmdG41G42ABC.Visible = True
                cmdG42ABC.Visible = True
                cmdG41ABC.Visible = True
                cmdG96G97ABC.Visible = True
                cmdG91BC.Visible = True
                cmdG90BC.Visible = True
                cmdG02G03ABC.Visible = True
                cmdG40ABC.Visible = True
                cmdG30ABC.Visible = True
                cmdG28ABC.Visible = True
                cmdG04ABC.Visible = True
                cmdG01ABC.Visible = True
                cmdG00ABC.Visible = True
                cmdG92PresetBC.Visible = True
                cmdG95BC.Visible = True
            End If
        End If

        ' Rebuilds the machine descriptor block from scratch. The first assignment replaces
        ' whatever the box held, and each later line appends one colon-prefixed line ending in
        ' vbCrLf, so the box always ends with a line break.
        If TabControl.SelectedIndex = 0 Then
            'machine
            txtMachCode.Text = "*-----------------------------------" & vbCrLf

            txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=MACHINE NAME" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
            ' ATTRINLEN=60 is a fixed string. The length of txtMachineName.Text is not checked
            ' here; its text goes into the ATTRDEFAULT line exactly as typed.
            txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=60" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Machine Name" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf

            ' The text after WORD_ADDRESS_BEF and WORD_ADDRESS_AFT is written literally, pipe
            ' characters included, and nothing from the form changes it.
            txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
        End If

        ' Header tab. It produces one line whose value is TRUE or FALSE depending on
        ' chkNumLeadingFormat, and either branch replaces the box's whole content.
        If TabControl.SelectedIndex = 1 Then
            'Header
            txtHeaderCode.Text = ""
            If chkNumLeadingFormat.Checked Then
                txtHeaderCode.Text = ":LEADING=TRUE" & vbCrLf
            Else
                txtHeaderCode.Text = ":LEADING=FALSE" & vbCrLf
            End If
        End If

        ' Each sequence option assigns the box afresh instead of appending. If more than one were
        ' checked, only the last in this order would remain, and with none checked the box stays
        ' empty. For example, optSeq4Places yields the CALC_INIT_CODES section line followed by
        ' ":C: SEQ_CONFIG=1".
        If TabControl.SelectedIndex = 2 Then
            'Misc
            txtMiscCode.Text = ""
            If optSeqFloating.Checked Then
                txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
                txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=0" & vbCrLf
            End If
            If optSeq4Places.Checked Then
                txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
                txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=1" & vbCrLf
            End If
            If optSeq3Places.Checked Then
                txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
                txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=2" & vbCrLf
            End If
            ' optSeqNoSeq, optSeqToolSeq and optSeqOperationSeq all produce SEQ_CONFIG=3, so the
            ' generated text alone does not tell those three choices apart.
            If optSeqNoSeq.Checked Then
                txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
                txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=3" & vbCrLf
            End If
            If optSeqToolSeq.Checked Then
                txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
                txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=3" & vbCrLf
            End If
            If optSeqOperationSeq.Checked Then
                txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
                txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=3" & vbCrLf
            End If
        End If

        ' Clears the tab's text box, then sets TurnOperQuestions to "Profile" before calling
        ' TurnOperationQuestions. Because the field is set first, anything the routine reads from
        ' it during the call sees "Profile". Tabs 5 and 6 reuse the same routine with "Drilling"
        ' and "Barpuller".
        If TabControl.SelectedIndex = 4 Then
            'Turning
            txtTurningCode.Text = ""
            TurnOperQuestions = "Profile"
            TurnOperationQuestions()

        End If

        If TabControl.SelectedIndex = 5 Then
            'Special
            txtSpecialCode.Text = ""
            TurnOperQuestions = "Drilling"
            TurnOperationQuestions()
        End If

        If TabControl.SelectedIndex = 6 Then
            'Optional
            txtOptionalCode.Text = ""
            TurnOperQuestions = "Barpuller"
            TurnOperationQuestions()
        End If

        ' Tabs 7 and 8 follow the same set-then-call order, using MillOperQuestions and
        ' MillOperationQuestions with "Pocket" or "Slicecut".
        If TabControl.SelectedIndex = 7 Then
            'Mill normal
            txtMillCode.Text = ""
            MillOperQuestions = "Pocket"
            MillOperationQuestions()

        End If

        If TabControl.SelectedIndex = 8 Then
            'Mill 4th/5th
            txtMill3DCode.Text = ""
            MillOperQuestions = "Slicecut"
            MillOperationQuestions()
        End If

        ' Tabs 9 and 10 use the separate DrillOperQuestions field, so "Drilling" here does not
        ' touch the TurnOperQuestions value set on tab 5.
        If TabControl.SelectedIndex = 9 Then
            'Drilling
            txtDrillCode.Text = ""
            DrillOperQuestions = "Drilling"
            DrillOperationQuestions()
        End If

        If TabControl.SelectedIndex = 10 Then
            txtBoreCode.Text = ""
            DrillOperQuestions = "Backboring"
            DrillOperationQuestions()
        End If

        ' fraRear1SubSpindle follows chkDualSpindle. The sub-spindle checkboxes below are read
        ' whatever the frame's state, so a sub preset ticked earlier is still written while the
        ' frame is disabled.
        If TabControl.SelectedIndex = 12 Then
            'Absolute Preset
            If chkDualSpindle.Checked Then
                fraRear1SubSpindle.Enabled = True
            Else
                fraRear1SubSpindle.Enabled = False
            End If
            txtAbsolutePreset.Text = ""
            ' Four header lines come first. After them comes one ATTRLIST/ATTRLISTDEF pair per
            ' ticked preset, in a fixed order: rear1, front1, rear2, front2, each as main Z, main
            ' X, sub Z, sub X. Three closing lines end the block.
            txtAbsolutePreset.Text = ":ATTRNAME=setup" & vbCrLf
            txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRSEL=N" & vbCrLf
            txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRTITLE=Setup" & vbCrLf
            ' Example: with only chkRear1MainZPreset ticked and txtRear1MainZPreset holding 0, the
            ' block has nine lines. These are the four header lines, ":ATTRLIST=z preset",
            ' ":ATTRLISTDEF=0", then ATTRUSED, ATTRDEFAULT and ATTREND. With nothing ticked the
            ' block has seven lines.
            If chkRear1MainZPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=z preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
            End If
            If chkRear1MainXPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=x preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
            End If
            If chkRear1SubZPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=sub z preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
            End If
            If chkRear1SubXPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=sub x preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
            End If
            ' Front entries use the labels w and u where the rear entries use z and x. The labels
            ' are fixed strings, and each value comes straight from its paired text box without
            ' any check.
            If chkFront1MainZPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=w preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
            End If
            If chkFront1MainXPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=u preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
            End If
            If chkFront1SubZPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=sub w preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
            End If
            If chkFront1SubXPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=sub u preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
            End If
            If chkRear2MainZPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=rear2 z preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
            End If
            If chkRear2MainXPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=rear2 x preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
            End If
            If chkRear2SubZPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=rear2 sub z preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
            End If
            If chkRear2SubXPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=rear2 sub x preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
            End If
            If chkFront2MainZPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=front2 w preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
            End If
            If chkFront2MainXPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=front2 u preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
            End If
            If chkFront2SubZPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=front2 sub w preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
            End If
            If chkFront2SubXPreset.Checked Then
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLIST=front2 sub u preset" & vbCrLf
                txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
            End If
            ' ATTRUSED and ATTRDEFAULT are written as 1 whatever the number of listed presets,
            ' including none.
            txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRUSED=1" & vbCrLf
            txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtAbsolutePreset.Text = txtAbsolutePreset.Text & ":ATTREND" & vbCrLf
        End If

        ' Setup tab. It uses the same list layout as the preset block, with up to eleven optional
        ' pairs written in the order of the checks below. Both blocks use ATTRNAME=setup and
        ' ATTRTITLE=Setup.
        If TabControl.SelectedIndex = 13 Then
            'Setup
            txtSetupCode.Text = ""
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            ' Each ticked item adds two lines, and each value is copied as typed. For example,
            ' ticking only chkSetupProNum and chkRevision gives four pair lines between the header
            ' and the closing lines.
            If chkSetupProNum.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=program number" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
            End If
            If chkProName.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=program id" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
            End If
            If chkSetupMat.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=material" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
            End If
            If chkProgrammer.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=Programmer" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
            End If
            If chkOperationNumber.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=operation description" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
            End If
            If chkMaxrpm.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=maximum rpm" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
            End If
            If chkPartNumber.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=part number" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
            End If
            ' The written labels do not always repeat the control names: chkPartName writes "job
            ' name", chkCustomerName "company name" and chkOperationNumber "operation
            ' description".
            If chkPartName.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=job name" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
            End If
            If chkCustomerName.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=company name" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
            End If
            If chkDate.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=date" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
            End If
            If chkRevision.Checked Then
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=revision" & vbCrLf
                txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
            End If

            ' The closing lines are appended unconditionally, so the block is well-formed even
            ' when no item is ticked.
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking. The list is cleared first either way, so when
    ''' optMillTool becomes unchecked this handler leaves the list empty.
    ''' </summary>
    Private Sub optMillTool_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMillTool.CheckedChanged
        MillSectionList.Items.Clear()
        If optMillTool.Checked = True Then
            ' Each axis option is tested on its own. For every axis option, the Init entries come
            ' before the Sub entries, and a Baxis entry follows each group only when
            ' chkAllowBaxisOffsetRear is ticked.
            If opt2Axis.Checked = True Then
                MillSectionList.Items.Add("Init Tool Change Mill")
                ' chkAllowBaxisOffsetRear controls the Baxis entries in every axis mode, adding
                ' exactly two entries: one Init and one Sub.
                If chkAllowBaxisOffsetRear.Checked = True Then
                    MillSectionList.Items.Add("Init Tool Change Mill Baxis")
                End If
                MillSectionList.Items.Add("Sub Tool Change Mill")
                If chkAllowBaxisOffsetRear.Checked = True Then
                    MillSectionList.Items.Add("Sub Tool Change Mill Baxis")
                End If
            End If
            ' Multi-axis entries carry turret suffixes such as Rear1 and Front1, while the 2-axis
            ' names have none. Here the list has four entries, or six with the B-axis box ticked.
            If opt4Axis.Checked = True Then
                MillSectionList.Items.Add("Init Tool Change Mill Rear1")
                MillSectionList.Items.Add("Init Tool Change Mill Front1")
                If chkAllowBaxisOffsetRear.Checked = True Then
                    MillSectionList.Items.Add("Init Tool Change Mill Baxis")
                End If
                MillSectionList.Items.Add("Sub Tool Change Mill Rear1")
                MillSectionList.Items.Add("Sub Tool Change Mill Front1")
                If chkAllowBaxisOffsetRear.Checked = True Then
                    MillSectionList.Items.Add("Sub Tool Change Mill Baxis")
                End If
            End If
            ' The 6-axis order is Rear1, Rear2, Front1, giving six entries, or eight with the
            ' Baxis entries.
            If opt6Axis.Checked = True Then
                MillSectionList.Items.Add("Init Tool Change Mill Rear1")
                MillSectionList.Items.Add("Init Tool Change Mill Rear2")
                MillSectionList.Items.Add("Init Tool Change Mill Front1")
                If chkAllowBaxisOffsetRear.Checked = True Then
                    MillSectionList.Items.Add("Init Tool Change Mill Baxis")
                End If
                MillSectionList.Items.Add("Sub Tool Change Mill Rear1")
                MillSectionList.Items.Add("Sub Tool Change Mill Rear2")
                MillSectionList.Items.Add("Sub Tool Change Mill Front1")
                If chkAllowBaxisOffsetRear.Checked = True Then
                    MillSectionList.Items.Add("Sub Tool Change Mill Baxis")
                End If
            End If
            ' With opt8Axis and the B-axis box ticked the list has ten entries: four Init turrets,
            ' Init Baxis, four Sub turrets and Sub Baxis. Without the box it has eight.
            If opt8Axis.Checked = True Then
                MillSectionList.Items.Add("Init Tool Change Mill Rear1")
                MillSectionList.Items.Add("Init Tool Change Mill Rear2")
                MillSectionList.Items.Add("Init Tool Change Mill Front1")
                MillSectionList.Items.Add("Init Tool Change Mill Front2")
                If chkAllowBaxisOffsetRear.Checked = True Then
                    MillSectionList.Items.Add("Init Tool Change Mill Baxis")
                End If
                MillSectionList.Items.Add("Sub Tool Change Mill Rear1")
                MillSectionList.Items.Add("Sub Tool Change Mill Rear2")
                MillSectionList.Items.Add("Sub Tool Change Mill Front1")
                MillSectionList.Items.Add("Sub Tool Change Mill Front2")
                If chkAllowBaxisOffsetRear.Checked = True Then
                    MillSectionList.Items.Add("Sub Tool Change Mill Baxis")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same clear-then-fill pattern for the miscellaneous sections. When optMillMisc is checked,
    ''' the first two entries are always Output Error Code and Absolute Preset Mill.
    ''' </summary>
    Private Sub optMillMisc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMillMisc.CheckedChanged
        MillSectionList.Items.Clear()
        If optMillMisc.Checked = True Then
            MillSectionList.Items.Add("Output Error Code")
            MillSectionList.Items.Add("Absolute Preset Mill")
            ' cboFaceMill needs a selected item here: if SelectedItem is Nothing, the ToString
            ' call raises NullReferenceException. The polar orientation pair is added only on an
            ' exact match with "X Plus Only".
            If cboFaceMill.SelectedItem.ToString = "X Plus Only" Then
                MillSectionList.Items.Add("Output Polar Spindle Orientation")
                MillSectionList.Items.Add("Output Cancel Polar Spindle Orientation")
            End If
            ' RPM Cap is offered only while chkAllowPartMAXRPM is ticked.
            If chkAllowPartMAXRPM.Checked Then
                MillSectionList.Items.Add("RPM Cap")
            End If
            If opt2Axis.Checked = True Then
                MillSectionList.Items.Add("End Of Tape")
            End If
            If opt4Axis.Checked = True Then
                MillSectionList.Items.Add("End Of Tape Rear1")
                MillSectionList.Items.Add("End Of Tape Front1")
            End If
            ' End Of Tape entries run Rear1, Front1, Rear2, Front2, which differs from the
            ' tool-change list where Rear2 comes before Front1. Example: with opt6Axis, "X Plus
            ' Only" selected and chkAllowPartMAXRPM ticked, the list holds 2 + 2 + 1 + 3 = 8
            ' entries.
            If opt6Axis.Checked = True Then
                MillSectionList.Items.Add("End Of Tape Rear1")
                MillSectionList.Items.Add("End Of Tape Front1")
                MillSectionList.Items.Add("End Of Tape Rear2")
            End If
            If opt8Axis.Checked = True Then
                MillSectionList.Items.Add("End Of Tape Rear1")
                MillSectionList.Items.Add("End Of Tape Front1")
                MillSectionList.Items.Add("End Of Tape Rear2")
                MillSectionList.Items.Add("End Of Tape Front2")
            End If
        End If
    End Sub

End Class
