' Fills the captions, dialog titles and several message strings of the post-configuration form
' from a language file, chosen by the Preferences value, so one form can show any of twelve
' languages. Load_Language picks a file in the application's directory and reads it sequentially
' four times through file number 1. The first pass walks a long positional block that starts at
' the line keyed :0001:. The other three look for the short blocks keyed :0527:, :0606: and
' :0612:. Each entry's text is whatever follows its first 14 characters, and one error handler
' covers all four passes.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Writes straight into the form's controls, so it can only run once they exist. It returns
	''' nothing and reports no failure to its caller; the only trace of success or failure is which
	''' captions changed.
	''' </summary>
	Sub Load_Language()
		' Holds each line's length for the caption cut. As a Short it holds lengths up to 32767,
		' so a longer line overflows on assignment and sends control to the error handler.
		Dim RecPos As Short
		' Six-character key that opens the positional block. A line matches only when its first
		' six characters equal it exactly.
		Dim FileMarker As String
		Dim LangFile As String
		Dim TempStr As String
		' Starts empty. If Preferences matches none of the cases below it stays so, the open
		' fails, and the handler exits with every caption untouched.
		LangFile = ""
		
		'First we must determine the current language being used.
		'Then we must determine the proper path of the language files.
		'Finally we can open up the language file and get the specific
		'line of english text.
		
		FileMarker = ":0001:"
		
		
		' Maps the stored language name to a file named after it, so the .lng files must sit in
		' the application's own directory. Only these twelve exact names are recognised; any other
		' value selects no file.
		Select Case Preferences
			Case "English"
				' Each branch joins the application directory and a fixed file name with a
				' backslash; the branches differ only in the language part of the name.
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
			Case "German"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
			Case "French"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
			Case "Italian"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
			Case "Spanish"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
			Case "Finnish"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
			Case "Swedish"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
			Case "Norwegian"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
			Case "Chinese"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
			Case "Japanese"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
			Case "Korean"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
			Case "Turkish"
				LangFile = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
		End Select
		
		' This handler stays armed for the rest of the routine. An open failure, a read past end
		' of file, or a line too short to cut all jump to NoFileChosen, which closes file 1 and
		' exits, so the passes after the failing one never run.
		On Error GoTo NoFileChosen
		' File number 1 is fixed, and every pass below reuses it. Each pass must therefore close
		' it before the next FileOpen, because opening a number that is still in use raises an
		' error.
		FileOpen(1, LangFile, OpenMode.Input)
		' Jumps over the handler that sits inline below. Without this jump the success path would
		' fall into NoFileChosen, close the file just opened and leave before reading anything.
		GoTo CheckFile
' Reached only through an error, from this open or from any later read or cut. Controls already
' set by then keep their new text, and all the rest keep their old text.
NoFileChosen: 
		FileClose(1)
		Exit Sub
		
CheckFile: 
		
		'Input the Language file one line at a time.
		
		Do While Not EOF(1)
			' Lines before the marker are read and ignored. The loop stops searching once the key
			' is met, so only the first line carrying the key counts.
			TempStr = LineInput(1)
			
			' From here on the file is read by position, not by key. Each LineInput takes the next
			' line, and each control is tied to how many lines it sits after the :0001: line.
			' Adding, removing or reordering a line in any .lng file, or adding or dropping a read
			' here, shifts every caption after it. If the file ends before the block is fully
			' read, LineInput raises an error and the handler stops the routine.
			If Strings.Left(TempStr, 6) = FileMarker Then
				RecPos = Len(TempStr)
				' Every caption in this block is cut the same way: Strings.Right keeps Len - 14
				' characters, which drops the first 14. For a 20-character line RecPos is 20, and
				' 20 - 14 = 6 characters, positions 15 to 20, remain. A line of exactly 14
				' characters gives an empty caption. A shorter line makes the length negative, so
				' Strings.Right raises an ArgumentException and the handler ends the routine.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' The marker line itself supplies no text here; the ten lines after it name tab
				' pages 0 to 9 in order.
				SSTab1.TabPages(0).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				SSTab1.TabPages(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				SSTab1.TabPages(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				SSTab1.TabPages(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				SSTab1.TabPages(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				SSTab1.TabPages(5).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				SSTab1.TabPages(6).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				SSTab1.TabPages(7).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				SSTab1.TabPages(8).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				SSTab1.TabPages(9).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraFeedRate.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optIpr.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optIpm.Text = Strings.Right(TempStr, RecPos - 14)
				
				' Two reads: the first line is taken and discarded, so the entry after it is the
				' one shown. Skips like this recur through the block and keep the count of reads
				' in step with the file's layout, so removing one shifts everything below it.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' One entry feeds all four cmdUnSelect buttons, so they always share a caption.
				' The same sharing happens wherever several assignments follow a single read.
				cmdUnSelect(4).Text = Strings.Right(TempStr, RecPos - 14)
				cmdUnSelect(3).Text = Strings.Right(TempStr, RecPos - 14)
				cmdUnSelect(2).Text = Strings.Right(TempStr, RecPos - 14)
				cmdUnSelect(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' The next entry labels all four cmdSelect buttons in the same way, so changing
				' one button's text means changing the shared line.
				cmdSelect(4).Text = Strings.Right(TempStr, RecPos - 14)
				cmdSelect(3).Text = Strings.Right(TempStr, RecPos - 14)
				cmdSelect(2).Text = Strings.Right(TempStr, RecPos - 14)
				cmdSelect(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' fraSetup and lblSetup are filled in groups spread through the block, not in
				' index order: fraSetup(2) comes first, then 5, then 1, 3 and 4, then 6 to 11 and
				' 12 to 17 much later. Index 18 is filled only by the last pass.
				fraSetup(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkProName.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' The cmdCode indices follow the file's order, not numeric order (114 here, 113
				' further down, then 75, 74 and 110 to 112). Each index must match the entry the
				' file holds at this position.
				cmdCode(114).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMulti.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMulti.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fra5Milling.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' opt5Axis(2), optXAxis(2) and optYAxis(2) share this entry with optMacroCall(1).
				' The next entry pairs the index 1 controls with optMacroCall(2), so the indices
				' cross over between the two lines.
				opt5Axis(2).Text = Strings.Right(TempStr, RecPos - 14)
				optXAxis(2).Text = Strings.Right(TempStr, RecPos - 14)
				optYAxis(2).Text = Strings.Right(TempStr, RecPos - 14)
				optMacroCall(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				opt5Axis(1).Text = Strings.Right(TempStr, RecPos - 14)
				optXAxis(1).Text = Strings.Right(TempStr, RecPos - 14)
				optYAxis(1).Text = Strings.Right(TempStr, RecPos - 14)
				optMacroCall(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraXMilling.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optXAxis(3).Text = Strings.Right(TempStr, RecPos - 14)
				optYAxis(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraYMilling.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(5).Text = Strings.Right(TempStr, RecPos - 14)
				
				' A single entry supplies the caption for fourteen check boxes, chkCoord through
				' chkMinMax(6).
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkCoord.Text = Strings.Right(TempStr, RecPos - 14)
				chkPartNumber.Text = Strings.Right(TempStr, RecPos - 14)
				chkPartName.Text = Strings.Right(TempStr, RecPos - 14)
				chkCustomerName.Text = Strings.Right(TempStr, RecPos - 14)
				chkProgrammer.Text = Strings.Right(TempStr, RecPos - 14)
				chkOperationNumber.Text = Strings.Right(TempStr, RecPos - 14)
				chkDate.Text = Strings.Right(TempStr, RecPos - 14)
				chkRevision.Text = Strings.Right(TempStr, RecPos - 14)
				chkMinMax(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkMinMax(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkMinMax(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkMinMax(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkMinMax(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkMinMax(6).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(5).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(113).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSurface.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMillFree(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' Each entry of this kind labels one row across 24 check-box arrays at once. The
				' index is not the same in every array: chkProfile(7) sits with chkMisc(5), and
				' chkFineBore(6) with chkBore(5). The pairing is therefore by row, and a control's
				' index alone does not tell which row labels it.
				chkMisc(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkLace(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkProfile(7).Text = Strings.Right(TempStr, RecPos - 14)
				chkPocket(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkBore(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkFineBore(6).Text = Strings.Right(TempStr, RecPos - 14)
				chkBoreDwell(6).Text = Strings.Right(TempStr, RecPos - 14)
				chkBackBore(6).Text = Strings.Right(TempStr, RecPos - 14)
				chkReamDwell(6).Text = Strings.Right(TempStr, RecPos - 14)
				chkReam(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkTap(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkRevTap(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkSpotDrill(6).Text = Strings.Right(TempStr, RecPos - 14)
				chkDrill(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkSpeedPeck(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkPeckDrill(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkVarPeck(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkSlice(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkUV(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkRough(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkTopo(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkCurve(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkFree(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkPencil(5).Text = Strings.Right(TempStr, RecPos - 14)
				
				' Second shared row: mostly index 4, with chkProfile at 6 and the five arrays that
				' run one higher at 5.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMisc(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkLace(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkProfile(6).Text = Strings.Right(TempStr, RecPos - 14)
				chkPocket(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkBore(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkFineBore(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkBoreDwell(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkBackBore(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkReamDwell(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkReam(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkTap(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkRevTap(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkSpotDrill(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkDrill(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkSpeedPeck(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkPeckDrill(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkVarPeck(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkSlice(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkUV(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkRough(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkTopo(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkCurve(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkFree(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkPencil(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				' Third shared row, index 3 in most arrays. Here chkFineBore, chkBoreDwell,
				' chkBackBore, chkReamDwell and chkSpotDrill also use 3, unlike the two rows
				' above, while chkProfile uses 5.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMisc(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkLace(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkProfile(5).Text = Strings.Right(TempStr, RecPos - 14)
				chkPocket(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkBore(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkFineBore(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkBoreDwell(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkBackBore(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkReamDwell(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkReam(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkTap(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkRevTap(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkSpotDrill(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkDrill(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkSpeedPeck(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkPeckDrill(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkVarPeck(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkSlice(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkUV(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkRough(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkTopo(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkCurve(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkFree(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkPencil(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				' chkMacro(2) gets its own entry between the shared rows; chkMacro(1) is labelled
				' much later in the block.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMacro(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				' Shared row for index 1 (chkProfile(3)). The index 2 row is not read next: it
				' comes near the end of the block, after sixteen skipped lines.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMisc(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkLace(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkProfile(3).Text = Strings.Right(TempStr, RecPos - 14)
				chkPocket(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkBore(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkFineBore(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkBoreDwell(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkBackBore(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkReamDwell(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkReam(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkTap(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkRevTap(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkSpotDrill(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkDrill(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkSpeedPeck(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkPeckDrill(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkVarPeck(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkSlice(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkUV(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkRough(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkTopo(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkCurve(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkFree(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkPencil(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMillCurve(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMillTopo(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMillRough(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMillUV(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMillSlice(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraPecking.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				FraOperVarPeck.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperPeckDrill.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperSpeedPeck.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fradrilling.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperDrill.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperSpotDrill.Text = Strings.Right(TempStr, RecPos - 14)
				
				' One entry for three controls from different arrays, all at index 4.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkSpotDrill(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkReamDwell(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkBoreDwell(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraTapping.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperRevTap(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				' chkRevTap(6) and chkTap(6) share this entry; the shared rows above never reach
				' index 6 in these two arrays.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkRevTap(6).Text = Strings.Right(TempStr, RecPos - 14)
				chkTap(6).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperTap.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraReaming.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperReam(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperReamDwell(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraboring.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperBackBore(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				' The first of these two lines is discarded; fraOperBoreDwell(1) takes the second.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperBoreDwell(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperFineBore(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOperBoring(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				' The second setup group begins: fraSetup(1) with its check box and label, then
				' the same frame, check box and label triple for indices 3 and 4.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkSetupProNum.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkSetupMat.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkSetupThick.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraOptStop.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdMachineCancel.Text = Strings.Right(TempStr, RecPos - 14)
				
				' chkOptStop and chkProStop share one caption.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkOptStop.Text = Strings.Right(TempStr, RecPos - 14)
				chkProStop.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblOptionalStop.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraProStop.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblProgramStop.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(75).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(74).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				frmModal.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optModal(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optModal(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(110).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(111).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(112).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' cmdCode(7) and cmdCode(6) are written again near the end of this block. When the
				' block completes, those later entries are what the buttons show; the values set
				' here remain only if reading stops in between.
				cmdCode(7).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(6).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(8).Text = Strings.Right(TempStr, RecPos - 14)
				
				' One line is skipped before the clear button's caption.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCodeClear.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMainSections.Text = Strings.Right(TempStr, RecPos - 14)
				
				' optSection captions arrive in the order 6, 1, 2, 3, 4, 5, 7, 8, so the first of
				' these lines belongs to index 6.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSection(6).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSection(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSection(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				' No new read here: fraMisc, fra2Axis(4) and fraPostMisc take the same text just
				' given to optSection(2).
				fraMisc.Text = Strings.Right(TempStr, RecPos - 14)
				fra2Axis(4).Text = Strings.Right(TempStr, RecPos - 14)
				fraPostMisc.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSection(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSection(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSection(5).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSection(7).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSection(8).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMachName.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblTraverse.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMillHome.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblControllerNAme.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMachineName.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraFormat.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMetric.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraInteger.Text = Strings.Right(TempStr, RecPos - 14)
				
				' Each of these two entries labels a matching pair, chkIntFormat and chkNumFormat
				' at the same index. chkNumFormat(3) gets its own entry further down.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkIntFormat(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkNumFormat(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkIntFormat(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkNumFormat(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraGlobal.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblIntLeft.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblRightDec.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblLeftDec.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraNumber.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkNumFormat(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkSpaces.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkHelical.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMaxLine.Text = Strings.Right(TempStr, RecPos - 14)
				
				' fraArcs and fraArcOutput share this entry.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraArcs.Text = Strings.Right(TempStr, RecPos - 14)
				fraArcOutput.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraArcQuadrants.Text = Strings.Right(TempStr, RecPos - 14)
				
				' optQuad is filled from 5 down to 1, so the first of these five lines belongs to
				' index 5.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optQuad(5).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optQuad(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optQuad(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optQuad(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optQuad(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraArcCenter.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' optArc takes index 2 before index 1.
				optArc(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optArc(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMacros.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMacroRotate.Text = Strings.Right(TempStr, RecPos - 14)
				
				' chkMacroRotate is likewise filled from 3 down to 1.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMacroRotate(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMacroRotate(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMacroRotate(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMacroCall.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' fra2Axis is filled in the order 0, 1, 3, 2, and 5 after a skipped line; index 4
				' was set earlier from optSection(2)'s entry.
				fra2Axis(0).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fra2Axis(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fra2Axis(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fra2Axis(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				' These two fill chkProfile(1) and chkProfile(2), indices the shared rows never
				' touch.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkProfile(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkProfile(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				' One line is discarded before fra2Axis(5).
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fra2Axis(5).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMacro(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblLibrary.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMillTools.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraArcCenters.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' optArcCenter is filled in the order 1, 4, 3, 2.
				optArcCenter(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optArcCenter(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optArcCenter(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optArcCenter(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraArc(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkSmallArc.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblArcRound(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMiscSeq.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraMiscSeqOut.Text = Strings.Right(TempStr, RecPos - 14)
				
				' optSeq is filled from 6 down to 1.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSeq(6).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSeq(5).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSeq(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSeq(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSeq(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				optSeq(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMaxSeq.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSeqInc.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblStartSeq(0).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMMisc(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				' Two entries are discarded; the third labels lblToolPreload.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblToolPreload.Text = Strings.Right(TempStr, RecPos - 14)
				
				' After one discarded line, the next five entries become the Title of the dialog
				' components rather than any control's Text.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				dlgHelpOpen.Title = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				dlgSaveAsSave.Title = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				dlgDeleteOpen.Title = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				dlgOpenOpen.Title = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				dlgSaveSave.Title = Strings.Right(TempStr, RecPos - 14)
				
				' lblMachineCode is filled in the order 5, 6, 7, 8, 9, then 4, 3, 2, 1.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMachineCode(5).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMachineCode(6).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMachineCode(7).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMachineCode(8).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMachineCode(9).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMachineCode(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMachineCode(3).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMachineCode(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblMachineCode(1).Text = Strings.Right(TempStr, RecPos - 14)
				
				' Menu captions follow, copied as is from the file, in the order the file lists
				' them.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuFile.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuDummy.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuOpen.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuSave.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuSaveAs.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuDelete.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuCompile.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuPreferences.Text = Strings.Right(TempStr, RecPos - 14)
				
				' Two reads, each measured; only the second line reaches mnuExit, and the first is
				' passed over.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuExit.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuEdit.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuUndo.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuCut.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuCopy.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuPaste.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuHelp.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuContents.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuTurnContents.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuAbout.Text = Strings.Right(TempStr, RecPos - 14)
				
				' fraSetup(6) through fraSetup(11) each share their entry with cmdCode(116)
				' through cmdCode(121). The button reuses TempStr and RecPos without another read.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(6).Text = Strings.Right(TempStr, RecPos - 14)
				
				cmdCode(116).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(7).Text = Strings.Right(TempStr, RecPos - 14)
				
				cmdCode(117).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(8).Text = Strings.Right(TempStr, RecPos - 14)
				
				cmdCode(118).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(9).Text = Strings.Right(TempStr, RecPos - 14)
				
				cmdCode(119).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(10).Text = Strings.Right(TempStr, RecPos - 14)
				
				cmdCode(120).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(11).Text = Strings.Right(TempStr, RecPos - 14)
				
				cmdCode(121).Text = Strings.Right(TempStr, RecPos - 14)
				
				' lblSetup(6) to lblSetup(11) follow in ascending order, one entry each.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(6).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(7).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(8).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(9).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(10).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(11).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkDebug.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblRotation.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblTilt.Text = Strings.Right(TempStr, RecPos - 14)
				
				' lblTiltTrailing and lblRotateTrailing share this entry.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblTiltTrailing.Text = Strings.Right(TempStr, RecPos - 14)
				lblRotateTrailing.Text = Strings.Right(TempStr, RecPos - 14)
				
				' After one discarded line, the next eight entries go into Msg variables instead
				' of controls, so they change nothing on screen here. Their numbering follows the
				' file order 1, 2, 3, 11, 12, 13, 33, 14.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg1 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg2 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg3 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg11 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg12 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg13 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg33 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg14 = Strings.Right(TempStr, RecPos - 14)
				
				' Thirty-one lines are read and dropped here; only the thirty-second is kept, for
				' lblShiftPlaces.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblShiftPlaces.Text = Strings.Right(TempStr, RecPos - 14)
				
				' One line is dropped before Msg34.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg34 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				mnuNew.Text = Strings.Right(TempStr, RecPos - 14)
				
				' Four lines are dropped; the fifth labels lblSectionList.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSectionList.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg35 = Strings.Right(TempStr, RecPos - 14)
				
				' Three lines are dropped; the fourth labels cmdCode(106).
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(106).Text = Strings.Right(TempStr, RecPos - 14)
				
				' One line is dropped; then Msg40, Msg38 and Msg39 take three consecutive entries
				' in that order.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg40 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg38 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				Msg39 = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraPencilCut.Text = Strings.Right(TempStr, RecPos - 14)
				
				' chkOperCW(1) and chkOperCW(2) share one caption.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkOperCW(1).Text = Strings.Right(TempStr, RecPos - 14)
				chkOperCW(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				' Seventeen reads, of which only the last is kept: it is the shared row for index
				' 2 across the 24 check-box arrays, with chkProfile at 4.
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				chkMisc(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkLace(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkProfile(4).Text = Strings.Right(TempStr, RecPos - 14)
				chkPocket(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkBore(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkFineBore(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkBoreDwell(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkBackBore(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkReamDwell(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkReam(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkTap(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkRevTap(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkSpotDrill(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkDrill(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkSpeedPeck(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkPeckDrill(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkVarPeck(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkSlice(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkUV(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkRough(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkTopo(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkCurve(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkFree(2).Text = Strings.Right(TempStr, RecPos - 14)
				chkPencil(2).Text = Strings.Right(TempStr, RecPos - 14)
				
				' fraSetup(12) to fraSetup(17) and then lblSetup(12) to lblSetup(17), one entry
				' each. Unlike indices 6 to 11, these frames share no text with cmdCode buttons.
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(12).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(13).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(14).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(15).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(16).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				fraSetup(17).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(12).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(13).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(14).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(15).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(16).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblSetup(17).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblCompNumber.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblConversational.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				lblISO.Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(4).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(5).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				' Overwrites the caption given to cmdCode(6) earlier in this block; the next entry
				' does the same for cmdCode(7).
				cmdCode(6).Text = Strings.Right(TempStr, RecPos - 14)
				
				TempStr = LineInput(1)
				RecPos = Len(TempStr)
				cmdCode(7).Text = Strings.Right(TempStr, RecPos - 14)
				
				' The file is closed here when the :0001: block was found and fully read. If the
				' marker is absent, the loop ends at EOF and the file is closed after the loop,
				' so the FileOpen below can reuse number 1.
				FileClose(1)
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileMarker = ":0443:"
		
		' Re-arms the same handler for the remaining passes. A failure in any of them closes the
		' file and exits, skipping the passes after it.
		On Error GoTo NoFileChosen
		' Reopens from the start because a file opened for sequential Input cannot move back; this
		' pass looks for one key only.
		FileOpen(1, LangFile, OpenMode.Input)
		
		' Lines before the key are skipped one at a time, and reading stops at the first match, so
		' a repeated key later in the file has no effect.
		Do While Not EOF(1)
			TempStr = LineInput(1)
			
			' These passes compare against literal keys, and the caption comes from the key line
			' itself rather than from the line after it.
			If Strings.Left(TempStr, 6) = ":0527:" Then
				' Mid from position 15 keeps the same text as the Right cut above, everything
				' after the first 14 characters. A line of 14 characters or fewer yields an empty
				' caption here instead of an error.
				mnuAllCommands.Text = Mid(TempStr, 15)
				Exit Do
			End If
		Loop 
		
		' If the key is absent, the loop runs to end of file and mnuAllCommands keeps its old
		' caption. The close still runs and frees number 1 for the next pass.
		FileClose(1)
		
		' Third pass, again from the top of the file.
		FileOpen(1, LangFile, OpenMode.Input)
		
		Do While Not EOF(1)
			TempStr = LineInput(1)
			
			' Reads six consecutive entries starting at the key line: mnuMPSEditor(1) and (2),
			' mnuEDMEditor(1) to (3), then mnuECEditor.
			If Strings.Left(TempStr, 6) = ":0606:" Then
				mnuMPSEditor(1).Text = Mid(TempStr, 15)
				' If the file ends inside these six lines, LineInput raises an error and the
				' handler exits, so the :0612: pass never runs.
				TempStr = LineInput(1)
				mnuMPSEditor(2).Text = Mid(TempStr, 15)
				TempStr = LineInput(1)
				mnuEDMEditor(1).Text = Mid(TempStr, 15)
				TempStr = LineInput(1)
				mnuEDMEditor(2).Text = Mid(TempStr, 15)
				TempStr = LineInput(1)
				mnuEDMEditor(3).Text = Mid(TempStr, 15)
				TempStr = LineInput(1)
				mnuECEditor.Text = Mid(TempStr, 15)
				Exit Do
			End If
		Loop 
		
		FileClose(1)
		
		' Fourth and last pass, from the top once more.
		FileOpen(1, LangFile, OpenMode.Input)
		
		Do While Not EOF(1)
			TempStr = LineInput(1)
			
			' The key line labels fraSetup(18) and the line after it labels lblSetup(18), the only
			' setup index this pass fills.
			If Strings.Left(TempStr, 6) = ":0612:" Then
				fraSetup(18).Text = Mid(TempStr, 15)
				TempStr = LineInput(1)
				lblSetup(18).Text = Mid(TempStr, 15)
				Exit Do
			End If
		Loop 
		
		' Releases file number 1 on the normal path; on the error path NoFileChosen closes it
		' instead.
		FileClose(1)
		
	End Sub
End Class
