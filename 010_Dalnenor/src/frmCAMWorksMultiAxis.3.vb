' Cleans up direction entries on the multi-axis form by checking keys as they are typed and
' reformatting values when focus moves on. Each KeyUp handler sorts the released key as numeric or
' special and clears the whole box when a special key is not also numeric. The Leave handlers then
' put in a default for non-numeric text and reformat the value to six decimals, so a box left by
' focus holds a numeric string.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmCAMWorksMultiAxis
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Non-numeric text becomes 0.000000, and numeric text is reformatted, so "1.5" becomes
	''' "1.500000".
	''' </summary>
	Private Sub txtYSpindleDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtYSpindleDirection.Leave
		
		If Not IsNumeric(txtYSpindleDirection.Text) Then txtYSpindleDirection.Text = "0.000000" : txtYSpindleDirection.Refresh()
		If txtYSpindleDirection.Text <> "" Then txtYSpindleDirection.Text = FormatNumber(txtYSpindleDirection.Text, 6)
		
	End Sub
	
	Private Sub txtZFirstRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtZFirstRotaryDirection.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		' Modifier flags sit above the low 16 bits of KeyData, so dividing by &H10000 gives 1 only
		' when Shift is held alone; Shift plus Control gives 3 and is not treated as shifted.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		Dim NumericKey As Short = 0
		Dim SpecialKey As Short = 0
		Dim StringLength As Short
		
		' Top-row digits are codes 48 to 57; with Shift they type symbols, so they count as
		' special instead.
		If (KeyCode > 47 And KeyCode < 58) Then 
			NumericKey = 1
			If Shift = 1 Then
				NumericKey = 0
				SpecialKey = 1
			End If
		End If
		
		' &H5FS is 95, so codes 96 to 105 are keypad digits, which count as numeric even with
		' Shift held.
		If (KeyCode > &H5FS And KeyCode < 106) Then NumericKey = 1
		' Letter keys, codes 65 to 90, are always special and clear the box.
		If (KeyCode > 64 And KeyCode < 91) Then SpecialKey = 1
		
		Select Case KeyCode
			Case 106 '*
				SpecialKey = 1
			Case 107 '+
				SpecialKey = 1
			Case 109 '-
				' KeyUp runs after the character is in the text, so a length of 1 means the minus
				' was typed into an empty box and is kept as a sign; "12" followed by minus gives
				' length 3 and is cleared.
				StringLength = Len(txtZFirstRotaryDirection.Text)
				If StringLength > 1 Then SpecialKey = 1
			Case 111 '/
				SpecialKey = 1
			Case 186 ';
				SpecialKey = 1
			Case 187 '=
				SpecialKey = 1
			Case 188 ',
				SpecialKey = 1
			Case 189 '-
				StringLength = Len(txtZFirstRotaryDirection.Text)
				If StringLength > 1 Then SpecialKey = 1
				' Shift with this key types an underscore, so it is cleared whatever the length.
				If Shift = 1 Then SpecialKey = 1
			Case 190 '.
				' A period is kept, but Shift turns it into a symbol that clears the box.
				If Shift = 1 Then SpecialKey = 1
			Case 191 '/
				SpecialKey = 1
			Case 192 '`
				SpecialKey = 1
			Case 219 '[
				SpecialKey = 1
			Case 220 '\
				SpecialKey = 1
			Case 221 ']
				SpecialKey = 1
			Case 222 ''
				SpecialKey = 1
			' These codes, like any key not listed, leave both flags at 0, so the text is not
			' touched.
			Case 108 'TAB
			Case 110 '.
		End Select
		
		' The whole entry is cleared, not just the bad character, so the user must retype the
		' value.
		If NumericKey = 0 Then
			If SpecialKey = 1 Then txtZFirstRotaryDirection.Text = ""
		End If
		
	End Sub
	
	Private Sub txtZFirstRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtZFirstRotaryDirection.Leave
		
		' The default replaces empty or non-numeric text before formatting, so the second check
		' always sees text that FormatNumber can convert to a number.
		If Not IsNumeric(txtZFirstRotaryDirection.Text) Then txtZFirstRotaryDirection.Text = "0.000000" : txtZFirstRotaryDirection.Refresh()
		If txtZFirstRotaryDirection.Text <> "" Then txtZFirstRotaryDirection.Text = FormatNumber(txtZFirstRotaryDirection.Text, 6)
		
	End Sub
	
	''' <summary>
	''' Uses the same key rules as the Z first rotary handler, applied to the Z second rotary box.
	''' </summary>
	Private Sub txtZSecondRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtZSecondRotaryDirection.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		Dim NumericKey As Short = 0
		Dim SpecialKey As Short = 0
		Dim StringLength As Short
		
		If (KeyCode > 47 And KeyCode < 58) Then 
			NumericKey = 1
			If Shift = 1 Then
				NumericKey = 0
				SpecialKey = 1
			End If
		End If
		
		If (KeyCode > &H5FS And KeyCode < 106) Then NumericKey = 1
		If (KeyCode > 64 And KeyCode < 91) Then SpecialKey = 1
		
		Select Case KeyCode
			Case 106 '*
				SpecialKey = 1
			Case 107 '+
				SpecialKey = 1
			Case 109 '-
				StringLength = Len(txtZSecondRotaryDirection.Text)
				If StringLength > 1 Then SpecialKey = 1
			Case 111 '/
				SpecialKey = 1
			Case 186 ';
				SpecialKey = 1
			Case 187 '=
				SpecialKey = 1
			Case 188 ',
				SpecialKey = 1
			Case 189 '-
				StringLength = Len(txtZSecondRotaryDirection.Text)
				If StringLength > 1 Then SpecialKey = 1
				If Shift = 1 Then SpecialKey = 1
			Case 190 '.
				If Shift = 1 Then SpecialKey = 1
			Case 191 '/
				SpecialKey = 1
			Case 192 '`
				SpecialKey = 1
			Case 219 '[
				SpecialKey = 1
			Case 220 '\
				SpecialKey = 1
			Case 221 ']
				SpecialKey = 1
			Case 222 ''
				SpecialKey = 1
			Case 108 'TAB
			Case 110 '.
		End Select
		
		If NumericKey = 0 Then
			If SpecialKey = 1 Then txtZSecondRotaryDirection.Text = ""
		End If
		
	End Sub
	
	''' <summary>
	''' As with the first rotary, non-numeric text becomes 0.000000 before the six-decimal format.
	''' </summary>
	Private Sub txtZSecondRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtZSecondRotaryDirection.Leave
		
		If Not IsNumeric(txtZSecondRotaryDirection.Text) Then txtZSecondRotaryDirection.Text = "0.000000" : txtZSecondRotaryDirection.Refresh()
		If txtZSecondRotaryDirection.Text <> "" Then txtZSecondRotaryDirection.Text = FormatNumber(txtZSecondRotaryDirection.Text, 6)
		
	End Sub
	
	''' <summary>
	''' Uses the same key rules as the Z first rotary handler, applied to the Z spindle box.
	''' </summary>
	Private Sub txtZSpindleDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtZSpindleDirection.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		Dim NumericKey As Short = 0
		Dim SpecialKey As Short = 0
		Dim StringLength As Short
		
		If (KeyCode > 47 And KeyCode < 58) Then 
			NumericKey = 1
			If Shift = 1 Then
				NumericKey = 0
				SpecialKey = 1
			End If
		End If
		
		If (KeyCode > &H5FS And KeyCode < 106) Then NumericKey = 1
		If (KeyCode > 64 And KeyCode < 91) Then SpecialKey = 1
		
		Select Case KeyCode
			Case 106 '*
				SpecialKey = 1
			Case 107 '+
				SpecialKey = 1
			Case 109 '-
				StringLength = Len(txtZSpindleDirection.Text)
				If StringLength > 1 Then SpecialKey = 1
			Case 111 '/
				SpecialKey = 1
			Case 186 ';
				SpecialKey = 1
			Case 187 '=
				SpecialKey = 1
			Case 188 ',
				SpecialKey = 1
			Case 189 '-
				StringLength = Len(txtZSpindleDirection.Text)
				If StringLength > 1 Then SpecialKey = 1
				If Shift = 1 Then SpecialKey = 1
			Case 190 '.
				If Shift = 1 Then SpecialKey = 1
			Case 191 '/
				SpecialKey = 1
			Case 192 '`
				SpecialKey = 1
			Case 219 '[
				SpecialKey = 1
			Case 220 '\
				SpecialKey = 1
			Case 221 ']
				SpecialKey = 1
			Case 222 ''
				SpecialKey = 1
			Case 108 'TAB
			Case 110 '.
		End Select
		
		If NumericKey = 0 Then
			If SpecialKey = 1 Then txtZSpindleDirection.Text = ""
		End If
		
	End Sub
	
	Private Sub txtZSpindleDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtZSpindleDirection.Leave
		
		' Unlike the other direction boxes, this one falls back to 1.000000, not 0.000000.
		If Not IsNumeric(txtZSpindleDirection.Text) Then txtZSpindleDirection.Text = "1.000000" : txtZSpindleDirection.Refresh()
		If txtZSpindleDirection.Text <> "" Then txtZSpindleDirection.Text = FormatNumber(txtZSpindleDirection.Text, 6)
		
	End Sub
	
	Private Sub txtSecondMin_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecondMin.MouseLeave
		
	End Sub
End Class
