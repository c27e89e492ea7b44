' Handlers for the traverse-rate box rebuild attribute-definition text each time the box is
' clicked or entered. The shared Machine string gets four records (machine name, controller type,
' mill Z home, traverse rate), each taking its default from the matching text box on the form. The
' txtMachCode preview box gets only the traverse-rate record. Click and Enter build identical
' text, so either route leaves the same result. Pressing the Enter key or leaving the box sends
' focus to the machine-name box.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

	'----------------------------------------------------
	'Traverse Rate
	'----------------------------------------------------
    Private Sub txtTraverse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Click
        ' Machine is class-level state shared beyond this handler. Clearing it first means
        ' repeated clicks rebuild the four records instead of appending more copies after the old
        ' ones.
        Machine = ""
        ' Every record opens with this dashed line and closes with ":ATTREND". The lines between
        ' are KEY=VALUE pairs, and each line ends in vbNewLine.
        Machine = Machine + "*-----------------------------------" & vbNewLine
        Machine = Machine + ":ATTRNAME=MACHINE NAME" & vbNewLine
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine + ":ATTRSEL=N" & vbNewLine
        Machine = Machine + ":ATTRINLEN=60" & vbNewLine
        Machine = Machine + ":ATTRSHORT=Machine Name" & vbNewLine
        ' The box's text is inserted as typed, with no trimming or checks. A machine name of "M1"
        ' gives the line ":ATTRDEFAULT=M1".
        Machine = Machine + ":ATTRDEFAULT=" & Me.txtMachineName.Text & vbNewLine
        ' Only the two CHARACTER records carry the formatting keys (CODETYPE, word addresses,
        ' place counts, unit flag, ATTRUSED). The two DECIMAL records below stop after
        ' ATTRDEFAULT.
        Machine = Machine + ":CODETYPE=FORMAT" & vbNewLine
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine + ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine + ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine + ":ATTRUSED=1" & vbNewLine
        Machine = Machine + ":ATTREND" & vbNewLine

        Machine = Machine + "*-----------------------------------" & vbNewLine
        Machine = Machine + ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine + ":ATTRSEL=N" & vbNewLine
        Machine = Machine + ":ATTRINLEN=60" & vbNewLine
        Machine = Machine + ":ATTRSHORT=Controller Type" & vbNewLine
        Machine = Machine + ":ATTRDEFAULT=" & Me.txtController.Text & vbNewLine
        Machine = Machine + ":CODETYPE=FORMAT" & vbNewLine
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine + ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine + ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine + ":ATTRUSED=1" & vbNewLine
        Machine = Machine + ":ATTREND" & vbNewLine

        Machine = Machine + "*-----------------------------------" & vbNewLine
        ' The Z-home record is DECIMAL with an input length of 3, against 60 for the character
        ' records and 10 for traverse rate.
        Machine = Machine + ":ATTRNAME=MILL Z HOME" & vbNewLine
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine + ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine + ":ATTRSEL=N" & vbNewLine
        Machine = Machine + ":ATTRINLEN=3" & vbNewLine
        Machine = Machine + ":ATTRSHORT=Z Home" & vbNewLine
        Machine = Machine + ":ATTRDEFAULT=" & Me.txtMillHome.Text & vbNewLine
        Machine = Machine + ":ATTREND" & vbNewLine

        Machine = Machine + "*-----------------------------------" & vbNewLine
        ' The traverse-rate record closes Machine and is repeated key for key in txtMachCode
        ' below. A change to its keys has to be made in both places and in the Enter handler.
        Machine = Machine + ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine + ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine + ":ATTRSEL=N" & vbNewLine
        Machine = Machine + ":ATTRINLEN=10" & vbNewLine
        Machine = Machine + ":ATTRSHORT=Traverse Rate" & vbNewLine
        Machine = Machine + ":ATTRDEFAULT=" & Me.txtTraverse.Text & vbNewLine
        Machine = Machine + ":ATTREND" & vbNewLine

        ' Each assignment to Text replaces the control's whole contents with the old text plus one
        ' line. Clearing first makes the box show only the traverse-rate record, not the records
        ' of a previously edited field.
        Me.txtMachCode.Text = ""
        Me.txtMachCode.Text = Me.txtMachCode.Text + "*-----------------------------------" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRVTYPE=DECIMAL" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRSEL=N" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRINLEN=10" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRSHORT=Traverse Rate" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRDEFAULT=" & Me.txtTraverse.Text & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTREND" & vbNewLine
    End Sub
    ''' <summary>
    ''' This is the same build as the Click handler. Tabbing into the box raises only Enter, so this
    ''' copy keeps Machine and the preview current for keyboard users. A mouse click raises Enter
    ''' and then Click, which rebuilds identical text twice.
    ''' </summary>
    Private Sub txtTraverse_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Enter
        Machine = ""
        Machine = Machine + "*-----------------------------------" & vbNewLine
        Machine = Machine + ":ATTRNAME=MACHINE NAME" & vbNewLine
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine + ":ATTRSEL=N" & vbNewLine
        Machine = Machine + ":ATTRINLEN=60" & vbNewLine
        Machine = Machine + ":ATTRSHORT=Machine Name" & vbNewLine
        Machine = Machine + ":ATTRDEFAULT=" & Me.txtMachineName.Text & vbNewLine
        Machine = Machine + ":CODETYPE=FORMAT" & vbNewLine
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine + ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine + ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine + ":ATTRUSED=1" & vbNewLine
        Machine = Machine + ":ATTREND" & vbNewLine

        Machine = Machine + "*-----------------------------------" & vbNewLine
        Machine = Machine + ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine + ":ATTRSEL=N" & vbNewLine
        Machine = Machine + ":ATTRINLEN=60" & vbNewLine
        Machine = Machine + ":ATTRSHORT=Controller Type" & vbNewLine
        Machine = Machine + ":ATTRDEFAULT=" & Me.txtController.Text & vbNewLine
        Machine = Machine + ":CODETYPE=FORMAT" & vbNewLine
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine + ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine + ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine + ":ATTRUSED=1" & vbNewLine
        Machine = Machine + ":ATTREND" & vbNewLine

        Machine = Machine + "*-----------------------------------" & vbNewLine
        Machine = Machine + ":ATTRNAME=MILL Z HOME" & vbNewLine
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine + ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine + ":ATTRSEL=N" & vbNewLine
        Machine = Machine + ":ATTRINLEN=3" & vbNewLine
        Machine = Machine + ":ATTRSHORT=Z Home" & vbNewLine
        Machine = Machine + ":ATTRDEFAULT=" & Me.txtMillHome.Text & vbNewLine
        Machine = Machine + ":ATTREND" & vbNewLine

        Machine = Machine + "*-----------------------------------" & vbNewLine
        Machine = Machine + ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine + ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine + ":ATTRSEL=N" & vbNewLine
        Machine = Machine + ":ATTRINLEN=10" & vbNewLine
        Machine = Machine + ":ATTRSHORT=Traverse Rate" & vbNewLine
        Machine = Machine + ":ATTRDEFAULT=" & Me.txtTraverse.Text & vbNewLine
        Machine = Machine + ":ATTREND" & vbNewLine

        Me.txtMachCode.Text = ""
        Me.txtMachCode.Text = Me.txtMachCode.Text + "*-----------------------------------" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRVTYPE=DECIMAL" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRSEL=N" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRINLEN=10" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRSHORT=Traverse Rate" & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTRDEFAULT=" & Me.txtTraverse.Text & vbNewLine
        Me.txtMachCode.Text = Me.txtMachCode.Text + ":ATTREND" & vbNewLine
    End Sub
    ''' <summary>
    ''' The typed character is turned into its numeric code. For example, pressing Enter gives 13
    ''' and any other key falls through the Select unchanged.
    ''' </summary>
    Private Sub txtTraverse_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTraverse.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' A carriage return (13) moves focus to the machine-name box. The key itself is not
            ' swallowed, because KeyAscii stays 13.
            Case 13
                Me.txtMachineName.Focus()
        End Select
        ' The code is written back unchanged. No branch sets KeyAscii to 0, so Handled is set only
        ' if the typed character was itself NUL, and every other key reaches the box.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Losing focus for any reason, such as Tab, a mouse click elsewhere, or the Enter-key jump
    ''' above, forces focus to the machine-name box, whatever control the user was heading for.
    ''' After the Enter-key jump, this makes a second Focus call on the same box.
    ''' </summary>
    Private Sub txtTraverse_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Leave
        Me.txtMachineName.Focus()
    End Sub
End Class
