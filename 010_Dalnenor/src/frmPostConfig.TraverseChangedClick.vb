Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
''' <summary>
''' Rebuilds the whole Machine text on every change to the traverse-rate field. Machine therefore
''' reflects every field and box read here, as they stand at that moment, and not just the traverse
''' rate. The same body is repeated in txtTraverse_Click, so any change to a block must be made in
''' both handlers, or the two events will produce different text.
''' </summary>
Private Sub txtTraverse_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.TextChanged
	' Clearing first stops repeated events from stacking duplicate blocks. Without it, each
	' keystroke would append another full set of definitions.
	Machine = ""
	' Each definition is a separator line followed by key lines and closed by :ATTREND. Blocks are
	' appended in a fixed order: name, controller, Z home, traverse rate, then the optional ones.
	' Every line, including the last, ends in vbCrLf.
	Machine = Machine & "*-----------------------------------" & vbCrLf
	' Every block opens with ATTRNAME right after the separator. This handler never checks whether
	' two blocks share a name, so keep each name unique by hand.
	Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
	Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
	Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
	Machine = Machine & ":ATTRSEL=N" & vbCrLf
	Machine = Machine & ":ATTRINLEN=60" & vbCrLf
	' ATTRINLEN is a literal 60 and is not taken from the field. A 70-character machine name still
	' gives ATTRINLEN=60, followed by the full 70-character default.
	Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
    ' Field text goes in as it stands, with no trimming and no check against ATTRINLEN. An empty
    ' field gives ":ATTRDEFAULT=" with nothing after it.
    Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
    ' CODETYPE=FORMAT appears in every CHARACTER block in this file and in neither DECIMAL block.
    ' It marks the blocks that carry the word-address, places and UNITFLAG lines after it.
    Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
	' The "(" is concatenated in, so the finished line reads ":WORD_ADDRESS_BEF=|(|MACHINE=". The
	' closing ")" comes from WORD_ADDRESS_AFT on the next line.
	Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|MACHINE=" & vbCrLf
	' The AFT line is the same in every FORMAT block in this file, ":WORD_ADDRESS_AFT=|)", so only
	' the BEF label tells these blocks apart.
	Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
	' LEFT_PLACES and RIGHT_PLACES are 0 in every FORMAT block here. A change to them in one
	' handler but not the other makes Click and TextChanged give different Machine text.
	Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
	Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
	' In each FORMAT block, UNITFLAG=NON_CONVERT comes directly before ATTRUSED=1. The two DECIMAL
	' blocks below carry neither line.
	Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
	Machine = Machine & ":ATTRUSED=1" & vbCrLf
	' ATTREND closes the block, and the next separator follows at once. There is no blank line
	' between definitions anywhere in Machine.
	Machine = Machine & ":ATTREND" & vbCrLf
	Machine = Machine & "*-----------------------------------" & vbCrLf
	' In this file only this ATTRNAME joins its words with an underscore; the others, such as MILL
	' Z HOME, use spaces. The spelling is a literal in both handlers and must match in each.
	Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
	Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
	Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
	Machine = Machine & ":ATTRSEL=N" & vbCrLf
	Machine = Machine & ":ATTRINLEN=60" & vbCrLf
	Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
    ' The controller field feeds only this default line. The label on the word-address line below
    ' stays CONTROLLER= whatever is typed, and an empty field gives a bare ":ATTRDEFAULT=".
    Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
    Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
    ' This has the same shape as the machine line, with CONTROLLER= as the label piece, so the
    ' finished line reads ":WORD_ADDRESS_BEF=|(|CONTROLLER=".
    Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|CONTROLLER=" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
    Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
    Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
    Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
    Machine = Machine & ":ATTRUSED=1" & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf
	' Z home and traverse rate are DECIMAL descriptors that carry only a default. Unlike the
	' character blocks, they have no CODETYPE, word address, places or UNITFLAG lines.
	Machine = Machine & "*-----------------------------------" & vbCrLf
	Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
	Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
	' DECIMAL is only a declared type here. The handler never parses the Z home text as a number,
	' so an entry such as "abc" or "1,5" is written after ATTRDEFAULT= unchanged.
	Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
	Machine = Machine & ":ATTRSEL=N" & vbCrLf
	' Input length is 3 here, against 10 for traverse rate and 60 for name and controller. The
	' field text is not checked against it.
	Machine = Machine & ":ATTRINLEN=3" & vbCrLf
	Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
    ' With txtMillHome holding "2.5", this line reads ":ATTRDEFAULT=2.5". A four-character entry
    ' such as "12.5" is longer than ATTRINLEN=3 but is still written in full.
    Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf
	Machine = Machine & "*-----------------------------------" & vbCrLf
	' In this handler, txtTraverse.Text is read only here and in the display block below, both in
	' the same run. After each run, Machine and the display show the same rate.
	Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=10" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
    ' Typing "1200" key by key raises TextChanged four times, and each run rebuilds Machine from
    ' scratch. The default passes through "1", "12" and "120" before it settles at
    ' ":ATTRDEFAULT=1200".
    Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf

    ' The display box gets only the traverse-rate block, not the whole of Machine. It has to stay
    ' line-for-line the same as the block just added to Machine, separator included. Clearing it
    ' first keeps it from growing on each event.
    txtMachCode.Text = ""
    ' Each assignment replaces txtMachCode.Text with the old text plus one line, so the box is
    ' rewritten nine times per run. After the last one it holds exactly nine lines, each ending in
    ' CrLf.
    txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbCrLf
    ' With txtTraverse holding "1200", both this line and the matching line appended to Machine
    ' read ":ATTRDEFAULT=1200".
    txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
    ' The display is complete at this point, before any optional block is checked. In this
    ' handler, ticking an optional box changes Machine but not what txtMachCode shows.
    txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf

    ' Only CheckState.Checked adds a block, so an Indeterminate box counts as unticked. The
    ' optional blocks are independent of each other: any combination can appear, always in this
    ' order after the traverse-rate block.
    If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
        ' Each optional block opens with its own separator line, so it joins cleanly whether or
        ' not earlier optional blocks were added. With every box unticked, Machine stops at 50
        ' lines: 16 each for name and controller, and 9 each for Z home and traverse rate.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
        ' The version text is copied as typed, with no check against ATTRINLEN=30. When the box is
        ' unticked, the whole block is left out, including whatever is typed in
        ' txtCAMWorksVersion.
        Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        ' With the box ticked, this line reads ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=". Each word
        ' of the label is its own "|" piece.
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|CAMWORKS|VERSION=" & vbCrLf
        ' The optional version and library blocks carry a :VAR line and :ATTRSPACES=YES. The
        ' licence and expiry blocks below carry neither.
        Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        ' ATTRSPACES sits between RIGHT_PLACES and UNITFLAG. With VAR and ATTRSPACES, a ticked
        ' version block is 18 lines including its separator, two more than a FORMAT block without
        ' them.
        Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If

    ' This check does not depend on the version box above. Ticking only this box puts the
    ' version-date block straight after the traverse-rate block.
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
        ' The label holds only VERSION and DATE, without CAMWORKS, so the finished line reads
        ' ":WORD_ADDRESS_BEF=|(|VERSION|DATE=".
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|VERSION|DATE=" & vbCrLf
        Machine = Machine & ":VAR=VERSION DATE" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If

    ' The library blocks come after both version blocks. With all four of these boxes ticked,
    ' Machine grows by 4 × 18 = 72 lines after the traverse-rate block.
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
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|LIBRARY|VERSION=" & vbCrLf
        ' Here ATTRNAME keeps the space, LIBRARY VERSION, while the VAR value joins the same words
        ' with an underscore. The two are separate literals and do not follow each other.
        Machine = Machine & ":VAR=LIBRARY_VERSION" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If


    ' When both library boxes are ticked, this block follows the library-version block. Ticked
    ' alone, it comes straight after whichever earlier blocks were added.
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
        ' The label pieces run LIBRARY then SUBVERSION, which gives
        ' ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=".
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|LIBRARY|SUBVERSION=" & vbCrLf
        Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If

    ' The licence and expiry blocks come last and are 16 lines each, separator included. With all
    ' six boxes ticked, Machine totals 50 + 72 + 32 = 154 lines.
    If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        ' ATTRSHORT reads System License Number while ATTRNAME is the shorter SYS LICENSE. They
        ' are separate literals, so editing one leaves the other as it was.
        Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
        ' The default is always empty here, because no form field feeds the licence number.
        ' Ticking the box adds the definition with a blank default.
        Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        ' Three label pieces follow the "(": SYSTEM, LICENSE and NUMBER. They match the words of
        ' ATTRSHORT rather than ATTRNAME.
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|SYSTEM|LICENSE|NUMBER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If


    ' This block is tested last. When it is ticked, Machine ends with this block's ATTREND line
    ' and its CrLf.
    If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
        ' As with the licence block, the default is always empty, whatever the form shows.
        Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        ' Four label pieces follow the "(": SYSTEM, LICENSE, EXPIRATION and DATE, one for each
        ' word of ATTRSHORT.
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        ' Like the licence block, this one has no VAR or ATTRSPACES line, so UNITFLAG follows
        ' RIGHT_PLACES directly.
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If
	
End Sub
''' <summary>
''' Same build as the TextChanged handler, so clicking the field regenerates Machine and the display
''' block without any edit. Keep the two handlers identical.
''' </summary>
Private Sub txtTraverse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Click
    ' As in the TextChanged handler, clearing first keeps a click from appending a second copy of
    ' every block.
    Machine = ""
    ' Click fires on a mouse click in the field even when the text is unchanged. Machine is then
    ' rebuilt from the current state of every field and box, so a box ticked since the last edit
    ' takes effect here.
    Machine = Machine & "*-----------------------------------" & vbCrLf
    Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=60" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
    ' The name is read fresh on each run. A name typed after the last traverse event reaches
    ' Machine when this handler or the TextChanged one next runs.
    Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
    Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|MACHINE=" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
    Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
    Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
    Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
    Machine = Machine & ":ATTRUSED=1" & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf
    ' The controller block must stay line-for-line the same as in TextChanged, including the
    ' CONTROLLER_TYPE spelling.
    Machine = Machine & "*-----------------------------------" & vbCrLf
    Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=60" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
    Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
    Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|CONTROLLER=" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
    Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
    Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
    Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
    Machine = Machine & ":ATTRUSED=1" & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf
    ' Z home keeps ATTRINLEN=3 here as well. Changing it in one handler only would make that line
    ' depend on whether the user last typed or clicked.
    Machine = Machine & "*-----------------------------------" & vbCrLf
    Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=3" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
    Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf
    ' With no edit since the last TextChanged run, txtTraverse.Text is unchanged, so clicking
    ' writes the same traverse default again.
    Machine = Machine & "*-----------------------------------" & vbCrLf
    Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=10" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
    Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf


    ' Only the traverse-rate block is shown here, and it must match the one appended to Machine
    ' above.
    txtMachCode.Text = ""
    ' As in TextChanged, the nine display lines are written before the optional blocks, so the
    ' display never includes any of them.
    txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbCrLf
    ' This reads the same field as the Machine block above. With "800" typed, both lines read
    ' ":ATTRDEFAULT=800".
    txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf

    ' The six optional checks run in the same order as in TextChanged. For the same ticked boxes,
    ' clicking and typing therefore give the same block order.
    If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|CAMWORKS|VERSION=" & vbCrLf
        ' This VAR spelling, CAMWORKS VERSION with a space, must match the one in TextChanged.
        Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If

    ' Each of the six boxes is tested on its own, so all 64 combinations of optional blocks can
    ' occur, always in this fixed order.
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
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|VERSION|DATE=" & vbCrLf
        Machine = Machine & ":VAR=VERSION DATE" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If

    ' As in the other handler, the library-version block is the third optional block.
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
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|LIBRARY|VERSION=" & vbCrLf
        ' The underscore in LIBRARY_VERSION matches the TextChanged handler and must stay that way
        ' in both.
        Machine = Machine & ":VAR=LIBRARY_VERSION" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If


    ' This block comes after library version when both boxes are ticked, the same as in
    ' TextChanged.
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
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|LIBRARY|SUBVERSION=" & vbCrLf
        Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If

    ' The licence block is 16 lines with its separator. It has no VAR or ATTRSPACES line.
    If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
        ' The default stays empty here too. Nothing typed on the form reaches this line through
        ' this handler.
        Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|SYSTEM|LICENSE|NUMBER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End If


    ' This is the last optional block. When it is ticked, Machine ends with its ATTREND line and a
    ' CrLf.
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
        ' This is the same four-piece label as in TextChanged, and it must be kept identical
        ' there.
        Machine = Machine & ":WORD_ADDRESS_BEF=|" & "(" & "|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|" & ")" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        ' When the handler returns, Machine holds between 50 and 154 lines, depending on which of
        ' the six boxes are ticked.
        Machine = Machine & ":ATTREND" & vbCrLf
    End If
End Sub
End Class
