Option Strict Off
Option Explicit On

Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' This runs on every change to the controller box, so Machine is rebuilt once per keystroke.
	''' The fixed part is always machine name, controller type and traverse rate, in that order. The
	''' optional blocks follow in the order of the checks below. With nothing checked Machine holds
	''' 41 lines (16 + 16 + 9). With all six checked it holds 145 (41 + 4 × 18 + 2 × 16).
	''' </summary>
	Private Sub txtController_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.TextChanged
		
		' Cleared first because every block below is appended. Without this, each event would
		' stack another full copy onto the previous text.
		Machine = ""
		' Each block opens with this separator line and closes with ":ATTREND", and every line
		' ends in vbCrLf. Keep both markers on any new block.
		Machine = Machine & "*-----------------------------------" & vbCrLf
        ' ATTRNAME and ATTRSHORT name the same attribute in two spellings, and no single rule
        ' links them. Here "MACHINE NAME" has a space, while the next block writes
        ' "CONTROLLER_TYPE" with an underscore against the label "Controller Type". Copy each
        ' string exactly rather than deriving one from the other.
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        ' ATTRINLEN is written as a fixed figure, and nothing here limits the text box to it. A
        ' 75-character machine name still goes whole into the ATTRDEFAULT line below.
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' Text box values go in exactly as typed, with no trimming or escaping. An empty box gives
        ' ":ATTRDEFAULT=" with nothing after it. A value holding a line break would carry into the
        ' output as extra lines.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        ' Every BEF string in this file starts with "|(|" and ends with "=", and every AFT string
        ' is "|)". Multi-word names put "|" between their words, as "|(|CAMWORKS|VERSION=" does,
        ' so a new block should keep that shape.
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        ' LEFT_PLACES and RIGHT_PLACES are 0, and UNITFLAG is NON_CONVERT, in every block that
        ' writes them. No block in either handler uses other values.
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        ' In each block that has it, ATTRUSED=1 is the line just before ATTREND. The traverse
        ' block is the one block that writes no ATTRUSED line.
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        ' TextChanged is raised after Text has taken its new value, so this reads the box as it
        ' now stands. Typing "F" then "A" gives ":ATTRDEFAULT=F" on the first rebuild and
        ' ":ATTRDEFAULT=FA" on the second, each in a fresh Machine.
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
		
		' The code box gets only the controller section here, not the whole of Machine. Its lines
		' must match those written to Machine above so the box shows what is stored.
		If FirstLoad = 0 Then
			' Setting Text to "" first is what makes the appends below replace the box's contents
			' instead of adding to them.
			txtMachCode.Text = ""
            ' When FirstLoad is anything but 0, this section is skipped and the box keeps what it
            ' last held. That may be the traverse section written by the Click handler below.
            ' Machine is rebuilt in full either way.
            txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=60" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Controller Type" & vbCrLf
            ' The controller text is read again here rather than taken from Machine. Nothing
            ' changes it in between, so both copies carry the same value within one run of the
            ' handler.
            txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
		End If
		
		' The traverse block is appended after the FirstLoad check, so it comes third in Machine
		' whatever that check decides. It is the only block with a DECIMAL value type and no
		' CODETYPE or WORD_ADDRESS lines. Its length is 10, where the other blocks use 60 or 30.
		Machine = Machine & "*-----------------------------------" & vbCrLf
        ' This block also writes no LEFT_PLACES, RIGHT_PLACES, UNITFLAG or ATTRUSED lines. That is
        ' why it is 9 lines, against 16 for each of the two blocks before it.
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        ' No numeric check is made on the value. "12.5" is written as ":ATTRDEFAULT=12.5", and any
        ' other text, or an empty box, is written just as it stands.
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
		
		' Only CheckState.Checked adds a block, so an Indeterminate check box counts as unchecked.
		' Each of the four version and library blocks is 18 lines. Unlike the fixed blocks, they
		' carry VAR and ATTRSPACES lines.
		If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			
			Machine = Machine & "*-----------------------------------" & vbCrLf
            ' The version text box is read only inside this If, so its text is not written while
            ' the box is unchecked. The whole block drops out of the next rebuild rather than
            ' appearing with an empty default.
            Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
            ' The VAR values are written exactly as they stand, some with a space and some with an
            ' underscore. They must be identical in both handlers so Machine comes out the same
            ' from either event.
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            ' In the 18-line blocks, VAR sits between the two WORD_ADDRESS lines and ATTRSPACES
            ' sits between RIGHT_PLACES and UNITFLAG. The other lines keep the order of the
            ' 16-line blocks.
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
			
		End If
		
		' Where each block lands is fixed by the order of these If blocks, not by the order the
		' boxes were ticked. With only Version Date and Library Subversion checked, Machine holds
		' 41 + 18 + 18 = 77 lines, with VERSION DATE first.
		If chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
			
			Machine = Machine & "*-----------------------------------" & vbCrLf
            ' Within these two handlers, the check states are read only when a rebuild runs.
            ' Ticking or clearing a box shows up in Machine at the next controller change or
            ' traverse click.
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
		
		' Like the two blocks above, this one reads its own text box, txtLibraryVersion, only
		' while its check box is Checked.
		If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			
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
		
		' After this check, Machine can hold at most 41 + 4 × 18 = 113 lines. The two licence
		' blocks below are the only ones that can add more.
		If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			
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
		
		' The two licence blocks read no text box, so ATTRDEFAULT is always written empty whatever
		' is on the form. They are 16 lines each, without VAR or ATTRSPACES.
		If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
			
			' Each licence block adds 16 lines. Ticking both licence boxes and nothing else gives
			' 41 + 16 + 16 = 73 lines.
			Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            ' The BEF string here says "SYSTEM" while ATTRNAME above says "SYS". They are separate
            ' literals, and neither is derived from the other.
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
		End If
		
		' This is the last optional check, so when it is Checked, Machine ends with the SYS
		' EXPIRATION DATE block.
		If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
			
			Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            ' At four words this is the longest BEF string in the file. Its words are joined by
            ' "|" just as in the shorter ones.
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            ' Whatever is checked, the last line written is ":ATTREND" followed by vbCrLf. Machine
            ' therefore always ends on a line break, and anything appended to it starts on a new
            ' line.
            Machine = Machine & ":ATTREND" & vbCrLf
		End If
		
	End Sub
	
	''' <summary>
	''' This is bound to Click, not TextChanged, so typing a new traverse rate does not by itself
	''' rebuild Machine in this handler. The value captured is whatever the box holds when it is
	''' clicked, or when the controller box next changes.
	''' </summary>
	Private Sub txtTraverse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Click
		
		' Same reset as in the controller handler. Without it, the appends below would add a
		' second copy to the existing text.
		Machine = ""
		' From here to the end of the traverse block, the three fixed blocks are line for line the
		' same as in the controller handler. A change to one copy must be made in both, or Machine
		' will differ depending on which event ran last.
		Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' Every text box is read at the moment of the click. This rebuild therefore picks up edits
        ' to the machine name made since the last controller change.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        ' In this handler the controller block goes only to Machine. The code box is given the
        ' traverse section instead, further down.
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        ' After typing "250" into the traverse box and then clicking it, this line gives
        ' ":ATTRDEFAULT=250", even though the controller box has not changed.
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
		
		' Unlike the controller handler, this always replaces the code box, here with the traverse
		' section, whatever FirstLoad holds.
		txtMachCode.Text = ""
        ' The box gets the 9-line traverse section, matching the traverse block just added to
        ' Machine. A later controller change swaps it for the controller section only while
        ' FirstLoad is 0.
        txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
		
		' The optional blocks must match the controller handler, in the same order, so Machine
		' comes out identical whichever event rebuilt it last.
		If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			
			' The code box was filled before these checks. Neither handler ever puts an optional
			' block in the box; those blocks reach Machine only.
			Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
			
		End If
		
		' As in the controller handler, a block is added only on Checked, and the order of these
		' checks sets the order of the blocks in Machine.
		If chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
			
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
		
		' The library version block here writes its VAR with an underscore, exactly like the copy
		' in the controller handler.
		If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			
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
		
		' Checking this box adds 18 lines, the same count as in the controller handler, so the
		' line totals from either event agree.
		If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			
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
		
		' Here too, the licence blocks read no text box and write ATTRDEFAULT empty, as the
		' controller handler does.
		If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
			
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
		
		' This is the last block, as in the other handler. After it, Machine ends with ":ATTREND"
		' and vbCrLf whichever event ran.
		If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
			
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
		
	End Sub
End Class
