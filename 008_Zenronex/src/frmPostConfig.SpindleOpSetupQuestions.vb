' Rebuilds the attach-code preview text for the lathe spindle operation block, the lathe setup
' questions block and the program stop block, and builds a set of machine attribute records when
' the version box is cleared. Each block handler empties txtAttachCode and writes it again from
' the current check boxes, so the text depends only on the check states and the last handler to
' fire wins. Every handler in a group reads all of that group's boxes rather than only the sender,
' so any box change, a frame click or a mouse click produces the same text for that group. Both
' lathe groups and the stop block share txtAttachCode, so showing one group replaces the text of
' any other. The attribute records go into the Machine field, which is reset before they are
' appended.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

#Region "Setups - Output Commands"
#Region "START OF ATTACH CODE"

#Region "Spindle Operation Start"
    ''' <summary>
    ''' Rebuilds the spindle block from all four spindle boxes, so the result is the same whichever
    ''' box changed. Example: with work coord and coolant checked, the text is the dashed separator,
    ''' :OPERID=LATHE_SPINDLE_OP, :OPERLIST=work coord, :OPERLIST=coolant and :OPEREND, five
    ''' CRLF-terminated lines.
    ''' </summary>
    Private Sub chkSpindleOpSubWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpindleOpSubWorkCoord.CheckedChanged
        ' Clearing first makes each rebuild replace the previous block. Without it, every toggle
        ' would append another full copy of the block.
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_SPINDLE_OP" & vbCrLf

        ' The :OPERLIST lines come out in a fixed order: work coord, sub work coord, coolant,
        ' spindle code. The order in which the boxes were ticked is not recorded.
        If chkSpindleOpWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSpindleOpSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSpindleOpCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        If chkSpindleOpSpindleCode.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=spindle code" & vbCrLf
        End If

        ' :OPEREND is written even when no box is checked. That case leaves a three-line block of
        ' separator, :OPERID and :OPEREND.
        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so clearing coolant drops its line at once.
    ''' Apart from that it is the same rebuild as the other spindle handlers.
    ''' </summary>
    Private Sub chkSpindleOpCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpindleOpCoolant.CheckedChanged
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_SPINDLE_OP" & vbCrLf

        If chkSpindleOpWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSpindleOpSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSpindleOpCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        If chkSpindleOpSpindleCode.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=spindle code" & vbCrLf
        End If

        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf

    End Sub

    ''' <summary>
    ''' This is the same text as the other spindle handlers and the two spindle frame handlers. A
    ''' change to the block format has to be made in every copy, or the output will differ depending
    ''' on which control fired.
    ''' </summary>
    Private Sub chkSpindleOpSpindleCode_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpindleOpSpindleCode.CheckedChanged
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_SPINDLE_OP" & vbCrLf

        If chkSpindleOpWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSpindleOpSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSpindleOpCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        If chkSpindleOpSpindleCode.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=spindle code" & vbCrLf
        End If

        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf

    End Sub
#End Region
#Region "Setup Questions"
    ''' <summary>
    ''' Rebuilds the setup questions block under :OPERID=LATHE_OPER_SETUP from the four setup boxes.
    ''' It has an abs inc entry and no spindle code entry. Example: with only abs inc checked, the
    ''' text is the separator, the :OPERID line, :OPERLIST=abs inc and :OPEREND.
    ''' </summary>
    Private Sub chkSetupQuestionsAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupQuestionsAbsInc.CheckedChanged
        ' Resetting here means this block replaces whatever was shown last, including a spindle or
        ' program stop block.
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_OPER_SETUP" & vbCrLf

        ' Setup entries follow a fixed order: abs inc, work coord, sub work coord, coolant. The
        ' check order does not matter.
        If chkSetupQuestionsAbsInc.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If

        If chkSetupQuestionsWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSetupQuestionsSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSetupQuestionsCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        ' The closing line is added even with every setup box clear, so the block is never left
        ' open.
        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf

    End Sub

    ''' <summary>
    ''' Same rebuild as the abs inc handler. Each setup box gets its own copy, so the format must be
    ''' kept in step across all of them.
    ''' </summary>
    Private Sub chkSetupQuestionsWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupQuestionsWorkCoord.CheckedChanged
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_OPER_SETUP" & vbCrLf

        If chkSetupQuestionsAbsInc.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If

        If chkSetupQuestionsWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSetupQuestionsSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSetupQuestionsCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf

    End Sub

    ''' <summary>
    ''' Same setup rebuild. Unchecking sub work coord removes only its line and leaves the other
    ''' checked entries in place.
    ''' </summary>
    Private Sub chkSetupQuestionsSubWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupQuestionsSubWorkCoord.CheckedChanged
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_OPER_SETUP" & vbCrLf

        If chkSetupQuestionsAbsInc.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If

        If chkSetupQuestionsWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSetupQuestionsSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSetupQuestionsCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf

    End Sub

    ''' <summary>
    ''' Same setup rebuild, fired when coolant is toggled either way.
    ''' </summary>
    Private Sub chkSetupQuestionsCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupQuestionsCoolant.CheckedChanged
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_OPER_SETUP" & vbCrLf

        If chkSetupQuestionsAbsInc.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If

        If chkSetupQuestionsWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSetupQuestionsSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSetupQuestionsCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf

    End Sub
    ''' <summary>
    ''' Clicking the frame redraws the setup block without changing any box. This brings it back
    ''' into txtAttachCode after another group has replaced the text.
    ''' </summary>
    Private Sub fraSetupQuestions_Click1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraSetupQuestions.Click
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_OPER_SETUP" & vbCrLf

        If chkSetupQuestionsAbsInc.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If

        If chkSetupQuestionsWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSetupQuestionsSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSetupQuestionsCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf

    End Sub
#End Region

    ''' <summary>
    ''' The frame click shows the spindle block from the current spindle boxes, undoing whatever
    ''' another group last wrote into txtAttachCode.
    ''' </summary>
    Private Sub fraLatheSpindleOperation_Click1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraLatheSpindleOperation.Click
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_SPINDLE_OP" & vbCrLf

        If chkSpindleOpWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSpindleOpSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSpindleOpCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        If chkSpindleOpSpindleCode.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=spindle code" & vbCrLf
        End If

        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' The program stop block is built from chkOperCW entries 1 and 2 only. Entry 1 adds the tape
    ''' output line, and entry 2 sets the optional stop label. The block always closes with :OPEREND.
    ''' </summary>
    Private Sub fraProgramOptionalStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraProgramOptionalStop.Click
        ' The header uses the label Post Program Stop, with spaces, unlike the underscore
        ' identifiers of the two lathe blocks.
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=Post Program Stop" & vbCrLf

        If chkOperCW(1).Checked = True Then
            ' The label is written only when the box is checked. Nothing in this handler sets it
            ' back when the box is clear, so it keeps its last value.
            lblProStop.Text = "M00" '- Set Code
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=tape output" & vbCrLf

        End If

        ' Entry 2 changes only lblOptStop and adds no line to the block. With only entry 2
        ' checked, the text is the separator, the :OPERID line and :OPEREND.
        If chkOperCW(2).Checked = True Then
            lblOptStop.Text = "M01" '- Set Code
        End If

        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf

    End Sub
#End Region
    Private Sub fraProfile_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraProfile.MouseUp
    End Sub

    ''' <summary>
    ''' A mouse click on chkTurnOperSetup shows the setup questions block, built from the four setup
    ''' boxes. The state of chkTurnOperSetup itself does not change the text. MouseClick is raised
    ''' by the mouse, not by a keyboard toggle.
    ''' </summary>
    Private Sub chkTurnOperSetup_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles chkTurnOperSetup.MouseClick
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_OPER_SETUP" & vbCrLf

        If chkSetupQuestionsAbsInc.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If

        If chkSetupQuestionsWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSetupQuestionsSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSetupQuestionsCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Gives the same text as fraLatheSpindleOperation_Click1. Because each handler clears
    ''' txtAttachCode first, running both still leaves a single block.
    ''' </summary>
    Private Sub fraLatheSpindleOperation_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraLatheSpindleOperation.MouseClick
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_SPINDLE_OP" & vbCrLf

        If chkSpindleOpWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        If chkSpindleOpSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If

        If chkSpindleOpCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If

        If chkSpindleOpSpindleCode.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=spindle code" & vbCrLf
        End If

        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf

    End Sub

#Region "MACHINE ATTRIBUTES"
    'CAMWORKS VERSION
    Private Sub chkCAMWorksVersion_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCAMWorksVersion.CheckedChanged
        ' The state is read from the sender cast to CheckBox. The cast would throw
        ' InvalidCastException if this handler were wired to a control of another type.
        Dim eventSenderChecked As Boolean = CType(eventSender, Windows.Forms.CheckBox).Checked
        ' Checking only enables the version text box; no attribute text is built on this path.
        If eventSenderChecked = True Then
            txtCAMWorksVersion.Enabled = True
        End If
        ' Clearing the box empties and disables txtCAMWorksVersion, then builds the Machine
        ' records.
        If eventSenderChecked = False Then
            txtCAMWorksVersion.Text = ""
            txtCAMWorksVersion.Enabled = False

            ' Resetting Machine makes the records below replace its earlier contents instead of
            ' adding to them.
            Machine = ""

            'MACHINE NAME
            Machine = Machine & "*-----------------------------------" & vbCrLf
            ' Each record opens with the dashed separator and closes with :ATTREND. The lines in
            ' between keep the same order from one record to the next.
            Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            ' Input lengths are 60 here and for the controller record, 10 for traverse rate, and
            ' 30 for each optional record.
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
            ' The text box value is inserted exactly as typed. An empty box yields :ATTRDEFAULT=
            ' with nothing after it, and a value containing a line break would split the record
            ' across lines.
            Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf

            'CONTROLLER
            Machine = Machine & "*-----------------------------------" & vbCrLf
            ' The controller record has the same shape as the machine name record. It differs only
            ' in the name, the short label, the text box it reads and its WORD_ADDRESS_BEF text.
            Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf

            'TRAVERSE RATE
            Machine = Machine & "*-----------------------------------" & vbCrLf
            ' Traverse rate is a shorter DECIMAL record. It has no CODETYPE, WORD_ADDRESS, places,
            ' UNITFLAG or ATTRUSED lines, so :ATTRDEFAULT goes straight to :ATTREND.
            Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=10" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf

            ' txtMachCode is emptied here, while the records appended after this point go only
            ' into Machine.
            txtMachCode.Text = ""
            'Version Date

            If chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The version date record is added only when its box is checked. Unlike the three
                ' fixed records, it carries a :VAR line and :ATTRSPACES=YES.
                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=VERSION DATE" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=Version Date" & vbCrLf
                Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf
                Machine = Machine & ":VAR=VERSION DATE" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf
            End If

            'Library Version
            If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The library version record has the same layout as the version date record. Its
                ' default comes from txtLibraryVersion and it uses :VAR=LIBRARY_VERSION.
                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=Library Version" & vbCrLf
                Machine = Machine & ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
                Machine = Machine & ":VAR=LIBRARY_VERSION" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf
            End If

            'Library Sub Version
            If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The library subversion record has the same layout again, taking
                ' txtLibrarySubVersion as its default. With all optional boxes checked, the
                ' records follow in this order: version date, library version, library subversion,
                ' license, expiration date.
                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=Library Subversion" & vbCrLf
                Machine = Machine & ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbCrLf
                Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf
            End If

            'SYS LICENSE
            If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The license record writes :ATTRDEFAULT= with no value and reads no text box.
                ' Like the other two-line-shorter records, it has no :VAR or :ATTRSPACES line.
                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
                Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf
            End If

            'SYS EXPIRATION DATE

            If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The expiration date record matches the license record in shape. Its default is
                ' empty, and only its name, short label and WORD_ADDRESS_BEF text differ.
                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
                Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf
            End If

        End If
    End Sub
#End Region
#End Region
End Class
