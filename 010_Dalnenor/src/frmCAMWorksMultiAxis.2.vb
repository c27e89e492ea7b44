' Filters keyboard input for a set of numeric text boxes on this form and normalises their values
' when focus moves away. Each box has a KeyUp handler that runs after the keystroke has already
' changed the text. If the released key is a letter or a punctuation symbol, it wipes the whole
' box. Each box also has a Leave handler that swaps any non-numeric text for a box-specific
' default and rewrites the value with six decimal places. The two handlers share nothing but the
' box's Text property: KeyUp may leave a lone minus sign or an empty box, and the later Leave call
' turns that into a number. The VB alias supplies the Len function the filters use.
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmCAMWorksMultiAxis
	Inherits System.Windows.Forms.Form
	
	'fix invalid chars.
	Private Sub txtBasePointY_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtBasePointY.KeyUp
		' KeyCode holds the Keys value without modifier bits. Values 48 to 57 are the top-row
		' digits, 96 to 105 the keypad digits and 65 to 90 the letters A to Z.
		Dim KeyCode As Short = eventArgs.KeyCode
		' Modifier flags sit above the low 16 bits of KeyData (Shift is &H10000, Control &H20000,
		' Alt &H40000), so integer division by &H10000 gives 1 only when Shift alone is held.
		' Shift plus Ctrl gives 3, which the Shift = 1 tests below do not treat as shifted.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Two flags decide the outcome: lnum_keys marks a digit key and lchar_keys marks a key
		' that produces a non-numeric character. Both start at zero for every keystroke.
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		' A shifted top-row digit types a symbol such as ! or @, so it is moved from the digit
		' flag to the character flag.
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		' Keypad digits count as digits whatever the modifier state.
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		' Letters are rejected with or without Shift, so upper and lower case both clear the box.
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		' Each symbol key listed here sets the character flag. Keys that are not listed, such as
		' Backspace, Delete, Tab, Home or the arrows, set neither flag and leave the text alone.
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				' KeyUp fires after the minus is already in the box, so a length of 1 means the
				' minus is the only character; it is kept as the start of a negative number.
				' Example: an empty box becomes "-" (length 1, kept). A box holding "12" becomes
				' "12-" or "-12" (length 3) and is cleared, wherever the caret was.
				If VB.Len(txtBasePointY.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			' The main-keyboard minus follows the same length rule as the keypad minus. Its
			' shifted form, the underscore, is rejected even in an empty box.
			Case 189 '- _
				If VB.Len(txtBasePointY.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			' An unshifted period passes as the decimal point; only its shifted form is rejected.
			' A second period is not caught here: text such as "1.2.3" fails IsNumeric, and the
			' Leave handler replaces it.
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			' The keypad separator and keypad decimal have empty cases, so they set neither flag
			' and never clear the box.
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		' The box is wiped only for a character key that is not a digit. The whole text is
		' cleared, not just the last character, so digits typed earlier are lost as well.
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtBasePointY.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' Runs when focus moves off the box. It turns whatever KeyUp left behind, such as empty text,
	''' a lone minus or two decimal points, into a formatted number.
	''' </summary>
	Private Sub txtBasePointY_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBasePointY.Leave
		' An empty or non-numeric box gets its default when focus leaves. For the base point coordinates the
		' default is 0.
		If Not IsNumeric(txtBasePointY.Text) Then
			txtBasePointY.Text = "0.000000"
			' Refresh repaints the box at once, so the default shows before the reformat below
			' rewrites it.
			txtBasePointY.Refresh()
		End If
		' Text cannot be empty here, because an empty box fails IsNumeric and receives the
		' default, so the reformat always runs. FormatNumber rounds to six decimals using the
		' current regional settings. For example, 2.5 becomes 2.500000 and 1.23456789 becomes
		' 1.234568.
		If txtBasePointY.Text <> "" Then
			' FormatNumber converts the text to a number first; a lone "-" kept by the key filter
			' was replaced by the default above.
			txtBasePointY.Text = FormatNumber(txtBasePointY.Text, 6)
		End If
	End Sub

	'fix invalid chars.
	Private Sub txtBasePointZ_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtBasePointZ.KeyUp
		' Applies the same key filter as the Y coordinate box to the Z coordinate. The minus rule
		' measures this box's own text length, not any other box's.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				' A minus typed into an empty Z box gives length 1 and survives; any other minus
				' finds at least two characters and clears the box.
				If VB.Len(txtBasePointZ.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtBasePointZ.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtBasePointZ.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' Blank or non-numeric Z text falls back to 0, the same default as the Y coordinate, and is
	''' then rounded to six decimals.
	''' </summary>
	Private Sub txtBasePointZ_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBasePointZ.Leave
		If Not IsNumeric(txtBasePointZ.Text) Then
			txtBasePointZ.Text = "0.000000"
			txtBasePointZ.Refresh()
		End If
		If txtBasePointZ.Text <> "" Then
			txtBasePointZ.Text = FormatNumber(txtBasePointZ.Text, 6)
		End If
	End Sub

	'fix invalid chars.
	Private Sub txtFirstMax_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtFirstMax.KeyUp
		' The first upper-limit box uses the same filter. A leading minus is still accepted in an
		' empty box, so a negative limit can be typed.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				If VB.Len(txtFirstMax.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtFirstMax.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtFirstMax.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' An invalid upper limit resets to 100000. The matching minimum box resets to -100000, so a
	''' pair of invalid entries falls back to -100000 through 100000.
	''' </summary>
	Private Sub txtFirstMax_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFirstMax.Leave
		If Not IsNumeric(txtFirstMax.Text) Then
			txtFirstMax.Text = "100000.000000"
			txtFirstMax.Refresh()
		End If
		If txtFirstMax.Text <> "" Then
			' Valid input keeps its value and gains six decimals, so 250 becomes 250.000000, with
			' grouping per regional settings.
			txtFirstMax.Text = FormatNumber(txtFirstMax.Text, 6)
		End If
	End Sub

	'fix invalid chars.
	Private Sub txtFirstMin_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtFirstMin.KeyUp
		' The first lower-limit box shares the filter. From the keyboard, a negative value can
		' only begin by typing minus into an empty box, since any later minus clears the text.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				If VB.Len(txtFirstMin.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtFirstMin.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtFirstMin.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' Invalid minimum text resets to -100000. FormatNumber keeps the sign, so -250 becomes
	''' -250.000000.
	''' </summary>
	Private Sub txtFirstMin_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFirstMin.Leave
		If Not IsNumeric(txtFirstMin.Text) Then
			txtFirstMin.Text = "-100000.000000"
			txtFirstMin.Refresh()
		End If
		If txtFirstMin.Text <> "" Then
			txtFirstMin.Text = FormatNumber(txtFirstMin.Text, 6)
		End If
	End Sub

	'fix invalid chars.
	Private Sub txtSecondMax_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSecondMax.KeyUp
		' Same key filter for the second upper-limit box, with the minus rule measured on this
		' box's text.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				If VB.Len(txtSecondMax.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtSecondMax.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtSecondMax.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' Falls back to 100000 like the first upper limit, then reformats to six decimals.
	''' </summary>
	Private Sub txtSecondMax_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSecondMax.Leave
		If Not IsNumeric(txtSecondMax.Text) Then
			txtSecondMax.Text = "100000.000000"
			txtSecondMax.Refresh()
		End If
		If txtSecondMax.Text <> "" Then
			txtSecondMax.Text = FormatNumber(txtSecondMax.Text, 6)
		End If
	End Sub

	'fix invalid chars.
	Private Sub txtSecondMin_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSecondMin.KeyUp
		' Same key filter for the second lower-limit box. As with the first minimum, the minus
		' must be the first character typed into an empty box.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				If VB.Len(txtSecondMin.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtSecondMin.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtSecondMin.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' Invalid text resets to -100000, mirroring the first lower limit.
	''' </summary>
	Private Sub txtSecondMin_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSecondMin.Leave
		If Not IsNumeric(txtSecondMin.Text) Then
			txtSecondMin.Text = "-100000.000000"
			txtSecondMin.Refresh()
		End If
		If txtSecondMin.Text <> "" Then
			txtSecondMin.Text = FormatNumber(txtSecondMin.Text, 6)
		End If
	End Sub

	''' <summary>
	''' Has an empty body and no Handles clause, so no control event reaches it.
	''' </summary>
	Private Sub txtSpindleDirection_Change()
		
	End Sub
	
	''' <summary>
	''' Takes the key code and shift state as ByRef Short parameters instead of reading a
	''' KeyEventArgs, and has no Handles clause, so it runs only when called by name. Its digit,
	''' letter and symbol classification matches the other filters line for line.
	''' </summary>
	Private Sub txtSpindleDirection_KeyUp(ByRef KeyCode As Short, ByRef Shift As Short)
		
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		' The text it reads and clears belongs to this local Object, not to a control on the form.
		' Because the variable is typed Object, its Text member is looked up at run time.
		Dim txtSpindleDirection_Renamed As Object
		lnum_keys = 0
		lchar_keys = 0
		txtSpindleDirection_Renamed = ""
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				
				If VB.Len(txtSpindleDirection_Renamed.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtSpindleDirection_Renamed.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				
				txtSpindleDirection_Renamed.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' Has no Handles clause. Unlike the Leave handlers, it tests for empty text rather than
	''' IsNumeric and uses -1 as the default. It works on a local Object like the KeyUp routine
	''' above.
	''' </summary>
	Private Sub txtSpindleDirection_LostFocus()
		
		Dim txtSpindleDirection_Renamed As Object
		txtSpindleDirection_Renamed = ""
		
		If txtSpindleDirection_Renamed.Text = "" Then
			
			txtSpindleDirection_Renamed.Text = "-1.000000"
			
			txtSpindleDirection_Renamed.Refresh()
		End If
		If txtSpindleDirection_Renamed.Text <> "" Then
			
			txtSpindleDirection_Renamed.Text = FormatNumber(txtSpindleDirection_Renamed.Text, 6)
		End If
	End Sub
	
	'fix invalid chars.
	Private Sub txtXFirstRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtXFirstRotaryDirection.KeyUp
		' The direction component boxes use the same filter. A value such as -0.5 can be typed:
		' the minus goes first into the empty box, then the digits and one period pass.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				If VB.Len(txtXFirstRotaryDirection.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtXFirstRotaryDirection.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtXFirstRotaryDirection.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' An invalid X component of the first direction resets to 1. With the Y component defaulting
	''' to 0, a reset pair reads 1 and 0.
	''' </summary>
	Private Sub txtXFirstRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtXFirstRotaryDirection.Leave
		If Not IsNumeric(txtXFirstRotaryDirection.Text) Then
			txtXFirstRotaryDirection.Text = "1.000000"
			txtXFirstRotaryDirection.Refresh()
		End If
		If txtXFirstRotaryDirection.Text <> "" Then
			txtXFirstRotaryDirection.Text = FormatNumber(txtXFirstRotaryDirection.Text, 6)
		End If
	End Sub

	'fix invalid chars.
	Private Sub txtXSecondRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtXSecondRotaryDirection.KeyUp
		' Same filter for the X component of the second direction, checked against this box's own
		' text length.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				If VB.Len(txtXSecondRotaryDirection.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtXSecondRotaryDirection.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtXSecondRotaryDirection.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' An invalid X component of the second direction resets to 0, paired with a Y default of 1.
	''' </summary>
	Private Sub txtXSecondRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtXSecondRotaryDirection.Leave
		If Not IsNumeric(txtXSecondRotaryDirection.Text) Then
			txtXSecondRotaryDirection.Text = "0.000000"
			txtXSecondRotaryDirection.Refresh()
		End If
		If txtXSecondRotaryDirection.Text <> "" Then
			txtXSecondRotaryDirection.Text = FormatNumber(txtXSecondRotaryDirection.Text, 6)
		End If
	End Sub

	'fix invalid chars.
	Private Sub txtXSpindleDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtXSpindleDirection.KeyUp
		' Same filter for the X component of the spindle direction. Only a keystroke that yields a
		' letter or symbol clears the box.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				If VB.Len(txtXSpindleDirection.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtXSpindleDirection.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtXSpindleDirection.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' An invalid X spindle component resets to 0 and is then rounded to six decimals like every
	''' other box here.
	''' </summary>
	Private Sub txtXSpindleDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtXSpindleDirection.Leave
		If Not IsNumeric(txtXSpindleDirection.Text) Then
			txtXSpindleDirection.Text = "0.000000"
			txtXSpindleDirection.Refresh()
		End If
		If txtXSpindleDirection.Text <> "" Then
			txtXSpindleDirection.Text = FormatNumber(txtXSpindleDirection.Text, 6)
		End If
	End Sub

	'fix invalid chars.
	Private Sub txtYFirstRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtYFirstRotaryDirection.KeyUp
		' Same filter for the Y component of the first direction.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				If VB.Len(txtYFirstRotaryDirection.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtYFirstRotaryDirection.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtYFirstRotaryDirection.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' Resets to 0, so an invalid first direction falls back to components 1 and 0 across the X and
	''' Y boxes.
	''' </summary>
	Private Sub txtYFirstRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtYFirstRotaryDirection.Leave
		If Not IsNumeric(txtYFirstRotaryDirection.Text) Then
			txtYFirstRotaryDirection.Text = "0.000000"
			txtYFirstRotaryDirection.Refresh()
		End If
		If txtYFirstRotaryDirection.Text <> "" Then
			txtYFirstRotaryDirection.Text = FormatNumber(txtYFirstRotaryDirection.Text, 6)
		End If
	End Sub

	'fix invalid chars.
	Private Sub txtYSecondRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtYSecondRotaryDirection.KeyUp
		' Same filter for the Y component of the second direction.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				If VB.Len(txtYSecondRotaryDirection.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtYSecondRotaryDirection.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtYSecondRotaryDirection.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' Resets to 1, so an invalid second direction falls back to components 0 and 1 across the X
	''' and Y boxes.
	''' </summary>
	Private Sub txtYSecondRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtYSecondRotaryDirection.Leave
		If Not IsNumeric(txtYSecondRotaryDirection.Text) Then
			txtYSecondRotaryDirection.Text = "1.000000"
			txtYSecondRotaryDirection.Refresh()
		End If
		If txtYSecondRotaryDirection.Text <> "" Then
			txtYSecondRotaryDirection.Text = FormatNumber(txtYSecondRotaryDirection.Text, 6)
		End If
	End Sub

	'fix invalid chars.
	Private Sub txtYSpindleDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtYSpindleDirection.KeyUp
		' Same filter for the Y component of the spindle direction. It clears the box under the
		' same rules as the others: a character key that is not a digit, a shifted digit, or a
		' minus added to text already holding a character.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim lnum_keys As Short
		Dim lchar_keys As Short
		lnum_keys = 0
		lchar_keys = 0
		If KeyCode > 47 And KeyCode < 58 Then
			lnum_keys = 1
			If Shift = 1 Then
				lnum_keys = 0
				lchar_keys = 1
			End If
		End If
		If KeyCode > 95 And KeyCode < 106 Then
			lnum_keys = 1
		End If
		If KeyCode > 64 And KeyCode < 91 Then
			lchar_keys = 1
		End If
		Select Case KeyCode
			Case 106 'asterick on key pad
				lchar_keys = 1
			Case 107 'plus on keypad
				lchar_keys = 1
			Case 109 'minus
				If VB.Len(txtYSpindleDirection.Text) > 1 Then
					lchar_keys = 1
				End If
			Case 111 'forward slash
				lchar_keys = 1
			Case 186 ': ;
				lchar_keys = 1
			Case 187 '+ =
				lchar_keys = 1
			Case 188 ', <
				lchar_keys = 1
			Case 189 '- _
				If VB.Len(txtYSpindleDirection.Text) > 1 Then
					lchar_keys = 1
				End If
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 190 '. >
				If Shift = 1 Then
					lchar_keys = 1
				End If
			Case 191 '/ ?
				lchar_keys = 1
			Case 192 '` ~
				lchar_keys = 1
			Case 219 '[ {
				lchar_keys = 1
			Case 220 '\ |
				lchar_keys = 1
			Case 221 '] }
				lchar_keys = 1
			Case 222 ' ' "
				lchar_keys = 1
			Case 108
			Case 110 'numeric keypad period on VK_DECIMAL = &H6E);
		End Select
		' A digit flag of 1 always means the character flag stayed 0, since only unshifted top-row
		' digits and keypad digits set it, so this test clears the box exactly when a rejected
		' character key was released.
		If lnum_keys = 0 Then
			If lchar_keys = 1 Then
				txtYSpindleDirection.Text = ""
			End If
		End If
	End Sub
End Class
