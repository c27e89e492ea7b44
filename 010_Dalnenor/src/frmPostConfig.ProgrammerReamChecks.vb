' Event handlers on the post configuration form turn checkbox choices into blocks of text and show
' them in txtMillCode, txtSetupCode, txtBoreCode or txtAttachCode. Each handler rebuilds its block
' from scratch out of the current state of a whole group of checkboxes and their default-value
' text boxes, not only the box that fired. Operation blocks open with a dashed separator and an
' :OPERID line, add one :OPERLIST line per checked box and close with :OPEREND. The setup block
' uses :ATTR lines and pairs each checked item with the text of its default box. Blocks are
' rebuilt both when a box gets focus and when its check state changes, so the last handler to run
' decides the text; key handlers move focus along a control array, to the next checkbox, or into
' the matching text box.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	
    ''' <summary>
    ''' Runs when any box of the chkProfile array gets focus and rewrites txtMillCode from boxes 1
    ''' to 7, whichever one fired. Lines follow array order, so with boxes 2 and 5 checked the block
    ''' is the separator, ':OPERID=MILL_PROFILE', ':OPERLIST=display tool offset',
    ''' ':OPERLIST=coolant', ':OPEREND'. With none checked only the separator, OPERID and OPEREND
    ''' lines remain.
    ''' </summary>
    Private Sub chkProfile_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProfile.Enter
        Dim Index As Short = chkProfile.GetIndex(eventSender)

        ' Assigning here rather than appending discards the previous block, so repeated focus
        ' events never stack copies of the block in the text box.
        txtMillCode.Text = "*-----------------------------------" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_PROFILE" & vbNewLine
        ' With Option Strict Off the CheckState value is used as a Boolean: Unchecked (0) is
        ' False, and both Checked and Indeterminate are True, so an indeterminate box also emits
        ' its line.
        If chkProfile.Item(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=machine compensation" & vbNewLine
        If chkProfile.Item(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=display tool offset" & vbNewLine
        If chkProfile.Item(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkProfile.Item(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbNewLine
        If chkProfile.Item(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkProfile.Item(6).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkProfile.Item(7).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbNewLine
        ' The closing line is written whatever was checked, so the block is always terminated.
        txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbNewLine

    End Sub

    ''' <summary>
    ''' Enter moves focus around the chkProfile array in a ring, 1 to 2 and so on up to 8, then back
    ''' to 1; other keys are left to the checkbox.
    ''' </summary>
    Private Sub chkProfile_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkProfile.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' The modifier flags sit above the low 16 bits of KeyData, and integer division by &H10000
        ' shifts them down: Shift gives 1, Control 2, Alt 4, and Shift+Enter (&H1000D) gives 1.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = chkProfile.GetIndex(eventSender)
        If KeyCode = System.Windows.Forms.Keys.Enter Then

            ' Each test compares against the Index read before any focus change, so exactly one
            ' Focus call runs for an index from 1 to 8.
            If Index = 1 Then chkProfile.Item(2).Focus()
            If Index = 2 Then chkProfile.Item(3).Focus()
            If Index = 3 Then chkProfile.Item(4).Focus()
            If Index = 4 Then chkProfile.Item(5).Focus()
            If Index = 5 Then chkProfile.Item(6).Focus()
            If Index = 6 Then chkProfile.Item(7).Focus()
            If Index = 7 Then chkProfile.Item(8).Focus()
            If Index = 8 Then chkProfile.Item(1).Focus()

        End If
    End Sub

    ''' <summary>
    ''' Turns the programmer item on or off: the cmdCode button at index 119 is enabled only while
    ''' the box is checked, the programmer text is emptied, and the whole setup block is rebuilt
    ''' into the shared Setup string and txtSetupCode.
    ''' </summary>
    Private Sub chkProgrammer_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProgrammer.CheckStateChanged

        ' Both branches clear txtProgrammer, so right after a toggle to checked the block holds
        ' ':ATTRLIST=programmer' followed by an empty ':ATTRLISTDEF='; a name typed later reaches
        ' the block only when a handler rebuilds it.
        If chkProgrammer.CheckState Then
            cmdCode.Item(119).Enabled = True
            txtProgrammer.Text = ""
        Else
            cmdCode.Item(119).Enabled = False
            txtProgrammer.Text = ""
        End If

        ' The first assignment drops the previous block. The header is fixed: separator,
        ' ATTRNAME=setup, ATTRTYPE=LIST, ATTRSEL=N, ATTRTITLE=Setup.
        Setup = "*-----------------------------------" & vbNewLine
        Setup = Setup & ":ATTRNAME=setup" & vbNewLine
        Setup = Setup & ":ATTRTYPE=LIST" & vbNewLine
        Setup = Setup & ":ATTRSEL=N" & vbNewLine
        Setup = Setup & ":ATTRTITLE=Setup" & vbNewLine
        ' Each checked item adds a pair of lines, its :ATTRLIST name and then :ATTRLISTDEF with
        ' the text box content copied verbatim, in this fixed order. For example, with only
        ' chkSetupMat checked and txtSetupMatDefault holding STEEL, the result is the five header
        ' lines, ':ATTRLIST=material', ':ATTRLISTDEF=STEEL', then the three closing lines.
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbNewLine
        End If

        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbNewLine
        End If

        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbNewLine
        End If

        If chkSetupThick.CheckState Then
            Setup = Setup & ":ATTRLIST=thickness" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbNewLine
        End If

        ' The chkCoord box is written out as the 'chord length' item, with txtCoord as its
        ' default.
        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbNewLine
        End If

        If chkPartNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=part number" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbNewLine
        End If

        If chkPartName.CheckState Then
            Setup = Setup & ":ATTRLIST=job name" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbNewLine
        End If

        If chkCustomerName.CheckState Then
            Setup = Setup & ":ATTRLIST=company name" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbNewLine
        End If

        If chkProgrammer.CheckState Then
            Setup = Setup & ":ATTRLIST=programmer" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbNewLine
        End If

        If chkOperationNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=operation description" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbNewLine
        End If

        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbNewLine
        End If

        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbNewLine
        End If


        If chkHeadLength.CheckState Then
            Setup = Setup & ":ATTRLIST=head length" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbNewLine
        End If


        If chkMaxArcDeviation.CheckState Then
            Setup = Setup & ":ATTRLIST=max arc dev" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbNewLine
        End If

        ' The three closing lines are written whatever was checked; with no box checked the block
        ' is just the header plus these, eight lines in all.
        Setup = Setup & ":ATTRUSED=1" & vbNewLine
        Setup = Setup & ":ATTRDEFAULT=1" & vbNewLine
        Setup = Setup & ":ATTREND" & vbNewLine

        ' This assignment makes the block visible; Setup keeps the same text for any other code
        ' that reads it.
        txtSetupCode.Text = Setup

    End Sub

    ''' <summary>
    ''' This focus handler repeats the CheckStateChanged work. Merely tabbing onto the box rebuilds
    ''' txtSetupCode and keeps a programmer name already typed while the box is checked.
    ''' </summary>
    Private Sub chkProgrammer_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProgrammer.Enter

        If chkProgrammer.CheckState Then
            cmdCode.Item(119).Enabled = True
        Else
            ' Only this unchecked branch clears the name, whereas the CheckStateChanged handler
            ' clears it in both branches.
            cmdCode.Item(119).Enabled = False
            txtProgrammer.Text = ""
        End If

        ' This rebuild matches the one in chkProgrammer_CheckStateChanged,
        ' chkProName_CheckStateChanged and chkProName_Enter item for item. A new setup item has to
        ' be added to every copy, or txtSetupCode would differ depending on which of these
        ' handlers ran last.
        Setup = "*-----------------------------------" & vbNewLine
        Setup = Setup & ":ATTRNAME=setup" & vbNewLine
        Setup = Setup & ":ATTRTYPE=LIST" & vbNewLine
        Setup = Setup & ":ATTRSEL=N" & vbNewLine
        Setup = Setup & ":ATTRTITLE=Setup" & vbNewLine
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbNewLine
        End If

        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbNewLine
        End If

        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbNewLine
        End If

        If chkSetupThick.CheckState Then
            Setup = Setup & ":ATTRLIST=thickness" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbNewLine
        End If

        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbNewLine
        End If

        If chkPartNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=part number" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbNewLine
        End If

        If chkPartName.CheckState Then
            Setup = Setup & ":ATTRLIST=job name" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbNewLine
        End If

        If chkCustomerName.CheckState Then
            Setup = Setup & ":ATTRLIST=company name" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbNewLine
        End If

        If chkProgrammer.CheckState Then
            Setup = Setup & ":ATTRLIST=programmer" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbNewLine
        End If

        If chkOperationNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=operation description" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbNewLine
        End If

        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbNewLine
        End If

        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbNewLine
        End If


        If chkHeadLength.CheckState Then
            Setup = Setup & ":ATTRLIST=head length" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbNewLine
        End If


        If chkMaxArcDeviation.CheckState Then
            Setup = Setup & ":ATTRLIST=max arc dev" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbNewLine
        End If

        Setup = Setup & ":ATTRUSED=1" & vbNewLine
        Setup = Setup & ":ATTRDEFAULT=1" & vbNewLine
        Setup = Setup & ":ATTREND" & vbNewLine

        txtSetupCode.Text = Setup


    End Sub

    Private Sub chkProgrammer_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkProgrammer.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' Only the Up or Down arrow key sends focus to the text box; every other key goes to the
        ' checkbox's normal handling.
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
            txtProgrammer.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The Enter key arrives here as character code 13, which equals the value of Keys.Enter. The
    ''' comparison therefore catches Enter and sends focus to chkOperationNumber, whose item follows
    ''' programmer in the setup block.
    ''' </summary>
    Private Sub chkProgrammer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProgrammer.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            chkOperationNumber.Focus()
        End If
        ' The code is written back unchanged; only a code of zero marks the keystroke handled,
        ' which keeps the checkbox from processing it.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enables the cmdCode button at index 114 only while the box is checked, fills txtProName with
    ''' a starting value and rebuilds the setup block.
    ''' </summary>
    Private Sub chkProName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProName.CheckStateChanged
        If chkProName.CheckState Then
            cmdCode.Item(114).Enabled = True
        Else
            cmdCode.Item(114).Enabled = False
        End If
        ' Checking puts '1' in txtProName and replaces any earlier text, so a freshly checked box
        ' yields ':ATTRLIST=program id' and ':ATTRLISTDEF=1'. Unchecking empties the box and drops
        ' the pair from the block.
        If chkProName.CheckState Then
            txtProName.Text = "1"
        Else
            txtProName.Text = ""
        End If

        ' This rebuild reads the txtProName value set just above, which is why it runs after that
        ' step. It is the same rebuild as in the programmer handlers.
        Setup = "*-----------------------------------" & vbNewLine
        Setup = Setup & ":ATTRNAME=setup" & vbNewLine
        Setup = Setup & ":ATTRTYPE=LIST" & vbNewLine
        Setup = Setup & ":ATTRSEL=N" & vbNewLine
        Setup = Setup & ":ATTRTITLE=Setup" & vbNewLine
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbNewLine
        End If

        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbNewLine
        End If

        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbNewLine
        End If

        If chkSetupThick.CheckState Then
            Setup = Setup & ":ATTRLIST=thickness" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbNewLine
        End If

        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbNewLine
        End If

        If chkPartNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=part number" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbNewLine
        End If

        If chkPartName.CheckState Then
            Setup = Setup & ":ATTRLIST=job name" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbNewLine
        End If

        If chkCustomerName.CheckState Then
            Setup = Setup & ":ATTRLIST=company name" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbNewLine
        End If

        If chkProgrammer.CheckState Then
            Setup = Setup & ":ATTRLIST=programmer" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbNewLine
        End If

        If chkOperationNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=operation description" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbNewLine
        End If

        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbNewLine
        End If

        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbNewLine
        End If


        If chkHeadLength.CheckState Then
            Setup = Setup & ":ATTRLIST=head length" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbNewLine
        End If


        If chkMaxArcDeviation.CheckState Then
            Setup = Setup & ":ATTRLIST=max arc dev" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbNewLine
        End If

        Setup = Setup & ":ATTRUSED=1" & vbNewLine
        Setup = Setup & ":ATTRDEFAULT=1" & vbNewLine
        Setup = Setup & ":ATTREND" & vbNewLine

        txtSetupCode.Text = Setup
    End Sub

    ''' <summary>
    ''' Entering the box empties txtProName only when unchecked; a program id typed earlier is kept
    ''' while the box is checked.
    ''' </summary>
    Private Sub chkProName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProName.Enter
        If chkProName.CheckState Then
            cmdCode.Item(114).Enabled = True
        Else
            cmdCode.Item(114).Enabled = False
        End If
        ' The explicit comparison with Unchecked means an indeterminate box keeps its text, and
        ' the tests below also count it as checked.
        If chkProName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            txtProName.Text = ""
        End If

        ' Rebuilding on focus lets txtSetupCode pick up default text edited since the last check
        ' change, for example a program id typed into txtProName.
        Setup = "*-----------------------------------" & vbNewLine
        Setup = Setup & ":ATTRNAME=setup" & vbNewLine
        Setup = Setup & ":ATTRTYPE=LIST" & vbNewLine
        Setup = Setup & ":ATTRSEL=N" & vbNewLine
        Setup = Setup & ":ATTRTITLE=Setup" & vbNewLine
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbNewLine
        End If

        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbNewLine
        End If

        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbNewLine
        End If

        If chkSetupThick.CheckState Then
            Setup = Setup & ":ATTRLIST=thickness" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbNewLine
        End If

        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbNewLine
        End If

        If chkPartNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=part number" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbNewLine
        End If

        If chkPartName.CheckState Then
            Setup = Setup & ":ATTRLIST=job name" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbNewLine
        End If

        If chkCustomerName.CheckState Then
            Setup = Setup & ":ATTRLIST=company name" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbNewLine
        End If

        If chkProgrammer.CheckState Then
            Setup = Setup & ":ATTRLIST=programmer" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbNewLine
        End If

        If chkOperationNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=operation description" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbNewLine
        End If

        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbNewLine
        End If

        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbNewLine
        End If


        If chkHeadLength.CheckState Then
            Setup = Setup & ":ATTRLIST=head length" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbNewLine
        End If


        If chkMaxArcDeviation.CheckState Then
            Setup = Setup & ":ATTRLIST=max arc dev" & vbNewLine
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbNewLine
        End If

        Setup = Setup & ":ATTRUSED=1" & vbNewLine
        Setup = Setup & ":ATTRDEFAULT=1" & vbNewLine
        Setup = Setup & ":ATTREND" & vbNewLine

        txtSetupCode.Text = Setup
    End Sub

    ''' <summary>
    ''' Up or Down jumps into txtProName so the default can be edited; other keys are left to the
    ''' checkbox.
    ''' </summary>
    Private Sub chkProName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkProName.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
            txtProName.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Enter moves focus to chkSetupMat, the item that follows program id in the setup block order.
    ''' </summary>
    Private Sub chkProName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProName.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            chkSetupMat.Focus()
        End If
        ' As in the other key handlers, the character goes back unchanged and is marked handled
        ' only for code zero.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub chkProStop_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        If chkOperCW.Item(1).CheckState Or chkOperCW.Item(2).CheckState Then
            Attach = ""
            Attach = "*----------------------------------------------------------" & vbNewLine
            Attach = Attach & ":OPERID=Post Program Stop" & vbNewLine
            Attach = Attach & ":OPERLIST=tape output" & vbNewLine
            Attach = Attach & ":OPEREND" & vbNewLine
        Else
            Attach = ""
        End If

        txtAttachCode.Text = Attach

    End Sub

    Private Sub chkProStop_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = System.Windows.Forms.Keys.Enter Then

            chkOperCW.Item(1).Focus()

        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Rewrites txtBoreCode as a MILL_DRILLING block with OPERSUB=REAMING and one OPERLIST line per
    ''' checked box 1 to 5, in array order. For example, boxes 1 and 3 checked give the separator,
    ''' OPERID, OPERSUB, ':OPERLIST=abs inc', ':OPERLIST=coolant', ':OPEREND'.
    ''' </summary>
    Private Sub chkReam_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReam.CheckStateChanged
        Dim Index As Short = chkReam.GetIndex(eventSender)

        ' Each line reads and reassigns txtBoreCode.Text, so the text box itself holds the partly
        ' built block while it is assembled; the first assignment throws away whatever block was
        ' there.
        txtBoreCode.Text = "*-----------------------------------" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING" & vbNewLine
        If chkReam.Item(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkReam.Item(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbNewLine
        If chkReam.Item(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkReam.Item(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkReam.Item(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbNewLine


    End Sub

    ''' <summary>
    ''' The chkReamDwell handlers also write txtBoreCode, so it holds only the block of whichever
    ''' group ran last; focusing a reaming box brings the reaming block back.
    ''' </summary>
    Private Sub chkReam_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReam.Enter
        Dim Index As Short = chkReam.GetIndex(eventSender)
        txtBoreCode.Text = "*-----------------------------------" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING" & vbNewLine
        If chkReam.Item(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkReam.Item(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbNewLine
        If chkReam.Item(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkReam.Item(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkReam.Item(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbNewLine

    End Sub

    ''' <summary>
    ''' Enter steps focus through the chkReam array in a ring, 1 to 5 and then back to 1.
    ''' </summary>
    Private Sub chkReam_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkReam.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkReam.GetIndex(eventSender)

        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then
                chkReam.Item(2).Focus()
            End If

            If Index = 2 Then
                chkReam.Item(3).Focus()
            End If

            If Index = 3 Then
                chkReam.Item(4).Focus()
            End If

            If Index = 4 Then
                chkReam.Item(5).Focus()
            End If

            If Index = 5 Then
                chkReam.Item(1).Focus()
            End If
        End If

        ' The character goes back unchanged; only code zero is marked handled.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same layout as the reaming block, but with OPERSUB=REAMING_DWELL and six boxes; box 4 adds
    ''' the dwell line between coolant and the tool change lines. This replaces any reaming block in
    ''' txtBoreCode.
    ''' </summary>
    Private Sub chkReamDwell_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwell.CheckStateChanged
        Dim Index As Short = chkReamDwell.GetIndex(eventSender)

        txtBoreCode.Text = "*-----------------------------------" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING_DWELL" & vbNewLine
        If chkReamDwell.Item(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkReamDwell.Item(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbNewLine
        If chkReamDwell.Item(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkReamDwell.Item(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbNewLine
        If chkReamDwell.Item(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkReamDwell.Item(6).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbNewLine

    End Sub

    ''' <summary>
    ''' Mirrors chkReam_Enter for the dwell group, so focusing any dwell box puts its block back
    ''' into the shared txtBoreCode.
    ''' </summary>
    Private Sub chkReamDwell_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwell.Enter
        Dim Index As Short = chkReamDwell.GetIndex(eventSender)

        txtBoreCode.Text = "*-----------------------------------" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING_DWELL" & vbNewLine
        If chkReamDwell.Item(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkReamDwell.Item(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbNewLine
        If chkReamDwell.Item(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkReamDwell.Item(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbNewLine
        If chkReamDwell.Item(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkReamDwell.Item(6).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbNewLine

    End Sub

    ''' <summary>
    ''' Enter cycles focus through chkReamDwell from 1 to 6 and back to 1; a seventh index would
    ''' need its own step added.
    ''' </summary>
    Private Sub chkReamDwell_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkReamDwell.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkReamDwell.GetIndex(eventSender)

        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then
                chkReamDwell.Item(2).Focus()
            End If

            If Index = 2 Then
                chkReamDwell.Item(3).Focus()
            End If

            If Index = 3 Then
                chkReamDwell.Item(4).Focus()
            End If

            If Index = 4 Then
                chkReamDwell.Item(5).Focus()
            End If

            If Index = 5 Then
                chkReamDwell.Item(6).Focus()
            End If

            If Index = 6 Then
                chkReamDwell.Item(1).Focus()
            End If


        End If

        ' The character goes back unchanged; only code zero is marked handled.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

End Class
