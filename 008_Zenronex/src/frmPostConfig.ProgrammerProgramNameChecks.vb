' Keeps a text block of setup-sheet attributes in step with checkboxes on the form, and sets
' keyboard behaviour for two of those checkboxes. The Enter and CheckStateChanged handlers first
' adjust the matching command button in cmdCode and the matching text box. They then rebuild the
' shared Setup string from scratch: a fixed header, one ATTRLIST/ATTRLISTDEF pair for each ticked
' checkbox in a fixed order, and a fixed trailer. The result is copied into txtSetupCode. Each
' rebuild reads every checkbox and text box, so the output reflects the whole form at the moment
' the handler runs, while the KeyDown and KeyPress handlers only move focus or pass keys through.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the checkbox receives focus rather than when its tick changes, so it reads
    ''' whatever CheckState holds at that moment.
    ''' </summary>
    Private Sub chkProgrammer_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProgrammer.Enter
        ' CheckState is tested as a Boolean: Unchecked (0) is False, while Checked (1) and
        ' Indeterminate (2) are both True, so an indeterminate box counts as ticked here and in
        ' every test below.
        If chkProgrammer.CheckState Then
            cmdCode(119).Enabled = True
        Else
            cmdCode(119).Enabled = False
            ' Clearing the name when unticked means a later re-tick starts from an empty box; the
            ' programmer block further down is skipped anyway while the box is unticked.
            txtProgrammer.Text = ""
        End If

        ' Setup is rebuilt from nothing on every call rather than patched, so entries for boxes
        ' that have since been unticked disappear. These five header lines are the same in every
        ' rebuild in this class.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf

        ' Each attribute adds two lines, the label after ATTRLIST= and the text box content after
        ' ATTRLISTDEF=, copied as typed with no trimming or escaping; an empty box yields a bare
        ' ":ATTRLISTDEF=" line, and text holding a line break would spill onto extra lines.
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If

        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If

        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If

        'Adds Chord Length Attribute to SETUP Sheet
        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If

        ' The order of these blocks fixes the order of entries in the output, not the order in
        ' which boxes were ticked; ticking revision before material still lists material first.
        If chkRear1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        End If

        If chkRear1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If


        If chkRear1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If

        If chkRear1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If

        ' Front...Z controls feed the w labels and Front...X controls feed the u labels, while
        ' Rear...Z and Rear...X feed z and x; keep each label paired with the same checkbox and
        ' text box as here when editing.
        If chkFront1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If


        If chkFront1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If

        'IMPLEMENTS ADDITIONAL CHECKBOXES TO SETUP ATTRIBUTES
        If chkFront1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If

        If chkFront1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If

        ' The second rear and front sets repeat the same pattern with a rear2 or front2 prefix on
        ' the label.
        If chkRear2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If

        If chkRear2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If

        If chkRear2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If

        If chkRear2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If

        If chkFront2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If

        If chkFront2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If


        If chkFront2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If

        If chkFront2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
        End If

        ' Maximum rpm and the later part, name, operation, date and revision entries follow the
        ' same two-line form.
        If chkMaxrpm.CheckState Then
            Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
        End If

        If chkPartNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If

        If chkPartName.CheckState Then
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If

        If chkCustomerName.CheckState Then
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If

        ' A ticked box with nothing typed gives ":ATTRLIST=programmer" followed by an empty
        ' default line.
        If chkProgrammer.CheckState Then
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If

        If chkOperationNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If

        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If

        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If

        ' The trailer closes the attribute block. With only chkProName ticked and txtProName
        ' holding 1, the result is the five header lines, ":ATTRLIST=program id",
        ' ":ATTRLISTDEF=1", and then these three lines, which makes ten lines in all, each ending
        ' in CR LF.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' Setup is not declared in this method, and each handler here reassigns it in full, so
        ' txtSetupCode shows the text from whichever handler ran last.
        txtSetupCode.Text = Setup
    End Sub


    ''' <summary>
    ''' Moves keyboard focus off the checkbox when Up or Down arrow is pressed.
    ''' </summary>
    Private Sub chkProgrammer_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkProgrammer.KeyDown
        ' KeyCode strips modifier bits, so Shift+Up still reads as Up and triggers the focus
        ' change.
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Dividing KeyData by &H10000 shifts the modifier flags down: Shift gives 1, Control gives
        ' 2 and Alt gives 4, added together, so Ctrl+Shift+Down gives 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' The Up and Down arrow keys move focus to the matching text box, and the
        ' checkbox keeps its state.
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then txtProgrammer.Focus()
    End Sub


    ''' <summary>
    ''' Passes each character through unchanged; only a character with code 0 is marked handled.
    ''' </summary>
    Private Sub chkProgrammer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProgrammer.KeyPress
        ' Asc gives the character code, for example 13 for Enter or 32 for Space.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Writing the same character back leaves the key press as it was.
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A zero code is marked handled so the checkbox does not process it further.
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Unlike the Enter handler below, this handler fires on every change of tick and resets
    ''' txtProName to "1" each time the box becomes ticked, overwriting anything typed there.
    ''' </summary>
    Private Sub chkProName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProName.CheckStateChanged
        ' cmdCode(114) is enabled only while this box is ticked or indeterminate.
        If chkProName.CheckState Then
            cmdCode(114).Enabled = True
        Else
            cmdCode(114).Enabled = False
        End If

        ' The text box is set before the rebuild so that the new value is the one written on the
        ' program id ATTRLISTDEF line.
        If chkProName.CheckState Then
            txtProName.Text = "1"
        Else
            txtProName.Text = ""
        End If

        ' This is the same rebuild as in chkProgrammer_Enter. Each of the three handlers in this
        ' class carries its own copy, so adding, removing or reordering an attribute means
        ' changing every copy the same way, or the output will differ depending on which handler
        ' ran last.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf

        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If

        ' When the box has just been ticked this writes ":ATTRLISTDEF=1"; when it has just been
        ' unticked, the pair is left out entirely rather than written with an empty value.
        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If

        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If

        'Adds Chord Length Attribute to SETUP Sheet
        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If

        If chkRear1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        End If

        If chkRear1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If


        If chkRear1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If

        If chkRear1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If

        If chkFront1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If


        If chkFront1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If

        'IMPLEMENTS ADDITIONAL CHECKBOXES TO SETUP ATTRIBUTES
        If chkFront1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If

        If chkFront1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If

        If chkRear2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If

        If chkRear2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If

        If chkRear2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If

        If chkRear2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If

        If chkFront2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If

        If chkFront2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If


        If chkFront2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If

        If chkFront2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
        End If

        If chkMaxrpm.CheckState Then
            Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
        End If

        If chkPartNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If

        If chkPartName.CheckState Then
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If

        If chkCustomerName.CheckState Then
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If

        If chkProgrammer.CheckState Then
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If

        If chkOperationNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If

        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If

        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If

        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' Replaces the whole text of txtSetupCode, so edits made directly in that box are lost at
        ' the next rebuild.
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' Also runs each time the checkbox gains focus. While it is ticked, tabbing or clicking into
    ''' it sets txtProName to "1" only if it is empty, so a value typed there is kept.
    ''' </summary>
    Private Sub chkProName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProName.Enter
        ' Same button rule as the CheckStateChanged handler: cmdCode(114) follows the tick.
        If chkProName.CheckState Then
            cmdCode(114).Enabled = True
        Else
            cmdCode(114).Enabled = False
        End If

        If chkProName.CheckState Then
            ' Ticked with txtProName holding 5 keeps 5; ticked and empty becomes 1; unticked
            ' becomes empty through the Else branch.
            If txtProName.Text = "" Then txtProName.Text = "1"
        Else
            txtProName.Text = ""
        End If

        ' The rebuild runs here too, so just focusing the checkbox refreshes txtSetupCode from the
        ' current state of all boxes, including text typed into any box since the last rebuild.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf

        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If

        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If

        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If

        'Adds Chord Length Attribute to SETUP Sheet
        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If

        If chkRear1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        End If

        If chkRear1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If


        If chkRear1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If

        If chkRear1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If

        If chkFront1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If


        If chkFront1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If

        'IMPLEMENTS ADDITIONAL CHECKBOXES TO SETUP ATTRIBUTES
        If chkFront1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If

        If chkFront1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If

        If chkRear2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If

        If chkRear2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If

        If chkRear2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If

        If chkRear2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If

        If chkFront2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If

        If chkFront2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If


        If chkFront2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If

        If chkFront2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
        End If

        If chkMaxrpm.CheckState Then
            Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
        End If

        If chkPartNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If

        If chkPartName.CheckState Then
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If

        If chkCustomerName.CheckState Then
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If

        If chkProgrammer.CheckState Then
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If

        If chkOperationNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If

        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If

        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If

        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        txtSetupCode.Text = Setup
    End Sub


    ''' <summary>
    ''' Mirrors chkProgrammer_KeyDown but sends focus to txtProName instead.
    ''' </summary>
    Private Sub chkProName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkProName.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Same modifier extraction as in chkProgrammer_KeyDown: Shift gives 1, Control gives 2 and
        ' Alt gives 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' The Up and Down arrow keys move focus to txtProName.
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then txtProName.Focus()
    End Sub


    ''' <summary>
    ''' Adds a Return shortcut to the same pass-through that chkProgrammer_KeyPress uses.
    ''' </summary>
    Private Sub chkProName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProName.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Keys.Return equals 13, the Enter character code, so pressing Enter on this checkbox
        ' moves focus on to chkSetupMat.
        If KeyAscii = System.Windows.Forms.Keys.Return Then chkSetupMat.Focus()
        ' The character is still written back after the focus move, so the key itself is not
        ' consumed here.
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Enter does not produce code 0, so it is not marked handled by this line.
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

End Class
