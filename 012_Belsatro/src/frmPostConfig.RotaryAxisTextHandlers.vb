' VALIDATES A SET OF NUMERIC TEXT BOXES ON THE POST CONFIGURATION FORM: THE SPINDLE AND TWO ROTARY
' AXIS DIRECTION COMPONENTS, A BASE POINT, AND MINIMUM AND MAXIMUM LIMITS FOR TWO AXES. ALL BUT
' THE Z SPINDLE BOX ARE CHECKED IN TWO STAGES. FIRST, A KEYUP HANDLER EMPTIES THE BOX WHEN THE KEY
' JUST RELEASED IS NOT PART OF A NUMBER. THEN A LEAVE HANDLER, RUN WHEN FOCUS MOVES AWAY, REPLACES
' ANY TEXT THAT STILL DOES NOT PARSE WITH A FIXED DEFAULT AND REWRITES THE REST TO SIX DECIMAL
' PLACES. THE KEY FILTER JUDGES ONE KEY AT A TIME, SO TEXT SUCH AS "1.2.3" OR A LONE "-" GETS PAST
' IT AND IS LEFT FOR THE LEAVE CHECK. NO STATE IS SHARED: EACH HANDLER READS AND WRITES ONLY ITS
' OWN BOX.
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Private Event Handling"
	
	''' <summary>
	''' ONLY THIS LEAVE CHECK GUARDS THE Z SPINDLE BOX, SO LETTERS TYPED HERE STAY IN PLACE UNTIL
	''' FOCUS MOVES AWAY. AT THAT POINT THE WHOLE ENTRY IS REPLACED BY 1.000000.
	''' </summary>
	Private Sub txtZSpindleDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtZSpindleDirection.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...Z_SPINDLE_DIRECTION VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtZSpindleDirection.Text)) Then
			' ISNUMERIC IS FALSE FOR AN EMPTY STRING, SO A BLANK BOX ALSO TAKES THIS DEFAULT. THE
			' DEFAULT IS ALREADY IN SIX-PLACE FORM BUT STILL PASSES THROUGH FORMATNUMBER BELOW.
			txtZSpindleDirection.Text = "1.000000"
			' REFRESH FORCES AN IMMEDIATE REPAINT OF THE BOX INSTEAD OF WAITING FOR THE NEXT PAINT
			' MESSAGE.
			txtZSpindleDirection.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtZSpindleDirection.Text <> "") Then
			' FORMATNUMBER ROUNDS TO SIX PLACES, SO "0.1234567" BECOMES "0.123457" AND "-1"
			' BECOMES "-1.000000". PARSING FOLLOWS THE CURRENT REGIONAL SETTINGS. TEXT THAT IS NOT
			' A NUMBER, SUCH AS A LONE "-" OR ".", GETS THE DEFAULT ABOVE INSTEAD.
			txtZSpindleDirection.Text = FormatNumber(txtZSpindleDirection.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' RUNS WHEN A KEY IS RELEASED, AFTER THE TYPED CHARACTER IS ALREADY IN THE BOX. IF THE KEY IS
	''' JUDGED NOT PART OF A NUMBER, IT EMPTIES THE WHOLE BOX RATHER THAN REMOVING THAT ONE
	''' CHARACTER. KEYS NAMED NOWHERE BELOW, SUCH AS BACKSPACE, DELETE, THE ARROWS AND TAB, LEAVE
	''' BOTH FLAGS AT ZERO AND CHANGE NOTHING.
	''' </summary>
	Private Sub txtXFirstRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtXFirstRotaryDirection.KeyUp
		' KEYCODE IS THE KEYS VALUE WITHOUT MODIFIER BITS, SO THE NUMBERS TESTED BELOW ARE
		' VIRTUAL-KEY CODES, NOT CHARACTER CODES. 48 TO 57 ARE THE TOP-ROW DIGITS, 96 TO 105 THE
		' KEYPAD DIGITS AND 65 TO 90 THE LETTERS.
		Dim KeyCode As Short = eventArgs.KeyCode
		' THE MODIFIER FLAGS SIT AT &H10000 (SHIFT), &H20000 (CONTROL) AND &H40000 (ALT). THIS
		' QUOTIENT IS THEREFORE 1 ONLY FOR SHIFT ALONE. SHIFT WITH CONTROL GIVES 3, AND THEN THE
		' SHIFT TESTS BELOW DO NOT FIRE.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' THE KEY IS REJECTED ONLY WHEN ALPHATEST ENDS AT 1 WHILE NUMTEST ENDS AT 0. THE TWO
		' RANGES AND THE CASE LIST NEVER SET BOTH FOR THE SAME KEY.
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		' A TOP-ROW DIGIT HELD WITH SHIFT ALONE IS RECLASSIFIED AS REJECTED, SO SHIFT+8 EMPTIES
		' THE BOX.
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		' KEYPAD DIGITS ARE ACCEPTED WHATEVER MODIFIERS ARE HELD.
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		' LETTERS ARE REJECTED EVEN WITH CONTROL HELD, SO A SHORTCUT SUCH AS CTRL+V ALSO EMPTIES
		' THE BOX WHEN ITS V KEY IS RELEASED.
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		' VB SELECT CASE DOES NOT FALL THROUGH, SO EACH ARM BELOW ONLY SETS OR LEAVES ALPHATEST
		' FOR ITS OWN KEY CODE.
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				' A MINUS IS KEPT ONLY WHILE THE BOX HOLDS AT MOST ONE CHARACTER AFTER THE MINUS
				' IS TYPED. TYPING IT INTO AN EMPTY BOX LEAVES "-", LENGTH 1, WHICH IS KEPT. "5-"
				' HAS LENGTH 2 AND IS CLEARED, AND SO IS A MINUS PUT IN FRONT OF "3", GIVING "-3".
				If (Len(txtXFirstRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				' THE MAIN-KEYBOARD MINUS FOLLOWS THE SAME LENGTH RULE AS THE KEYPAD MINUS, AND IT
				' IS REJECTED WHENEVER SHIFT ALONE IS HELD.
				If (Len(txtXFirstRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				' A PLAIN PERIOD IS ACCEPTED NO MATTER HOW MANY ARE ALREADY IN THE BOX. "1.2.3"
				' PASSES HERE AND IS REPLACED BY THE DEFAULT ON LEAVE.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			' THE KEYPAD SEPARATOR (108) AND KEYPAD DECIMAL (110) HAVE EMPTY ARMS. THEY LEAVE BOTH
			' FLAGS AT ZERO AND ARE THEREFORE ACCEPTED.
			Case 108
			Case 110
		End Select
		
		' CLEARING DOES NOT MOVE FOCUS. IF THE BOX IS STILL EMPTY WHEN FOCUS LEAVES, ITS LEAVE
		' HANDLER FILLS IN THE DEFAULT.
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtXFirstRotaryDirection.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' SAME CHECK AS THE Z SPINDLE BOX. AN EMPTIED OR UNPARSABLE X COMPONENT BECOMES 1.000000, SO
	''' WITH THE Y AND Z DEFAULTS BELOW THE FIRST ROTARY DIRECTION FALLS BACK TO 1, 0, 0.
	''' </summary>
	Private Sub txtXFirstRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtXFirstRotaryDirection.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...X_FIRST_ROTARY_DIRECTION VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtXFirstRotaryDirection.Text)) Then
			' A BOX EMPTIED BY THE KEYUP FILTER ENDS UP HERE WHEN FOCUS MOVES AWAY.
			txtXFirstRotaryDirection.Text = "1.000000"
			txtXFirstRotaryDirection.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtXFirstRotaryDirection.Text <> "") Then
			' SIX-DECIMAL ROUNDING AS IN THE SPINDLE FIELD. A LONE "-" OR "." LEFT BY THE KEY
			' FILTER GETS THE DEFAULT ABOVE INSTEAD.
			txtXFirstRotaryDirection.Text = FormatNumber(txtXFirstRotaryDirection.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' THE THIRTEEN KEYUP HANDLERS IN THIS CLASS ARE IDENTICAL APART FROM THE BOX THEY READ AND
	''' CLEAR, SO ANY CHANGE TO THE KEY RULES MUST BE COPIED TO EACH ONE.
	''' </summary>
	Private Sub txtYFirstRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtYFirstRotaryDirection.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				' WITH "0.5" IN THE BOX AND THE CARET AT THE END, PRESSING KEYPAD MINUS MAKES
				' "0.5-". THAT IS LENGTH 4, SO THE BOX IS EMPTIED.
				If (Len(txtYFirstRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtYFirstRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				' A SHIFTED PERIOD KEY IS REJECTED. ONLY SHIFT ALONE IS TESTED, SO CONTROL WITH
				' THE PERIOD KEY IS LEFT ALONE.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtYFirstRotaryDirection.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' A BLANK OR UNPARSABLE Y COMPONENT OF THE FIRST ROTARY DIRECTION FALLS BACK TO ZERO RATHER
	''' THAN ONE.
	''' </summary>
	Private Sub txtYFirstRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtYFirstRotaryDirection.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...Y_FIRST_ROTARY_DIRECTION VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtYFirstRotaryDirection.Text)) Then
			txtYFirstRotaryDirection.Text = "0.000000"
			txtYFirstRotaryDirection.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtYFirstRotaryDirection.Text <> "") Then
			' A WHOLE NUMBER GAINS SIX ZEROS, SO "0" BECOMES "0.000000".
			txtYFirstRotaryDirection.Text = FormatNumber(txtYFirstRotaryDirection.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' FOR EXAMPLE, TYPING "2A" LEAVES "2A" IN THE BOX WHEN A IS RELEASED. KEYCODE 65 SETS
	''' ALPHATEST AND NUMTEST STAYS 0, SO THE WHOLE BOX, INCLUDING THE 2, IS EMPTIED.
	''' </summary>
	Private Sub txtZFirstRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtZFirstRotaryDirection.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtZFirstRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtZFirstRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtZFirstRotaryDirection.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' THE Z COMPONENT OF THE FIRST ROTARY DIRECTION DEFAULTS TO ZERO, COMPLETING THE 1, 0, 0
	''' FALLBACK.
	''' </summary>
	Private Sub txtZFirstRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtZFirstRotaryDirection.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...Z_FIRST_ROTARY_DIRECTION VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtZFirstRotaryDirection.Text)) Then
			txtZFirstRotaryDirection.Text = "0.000000"
			txtZFirstRotaryDirection.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtZFirstRotaryDirection.Text <> "") Then
			txtZFirstRotaryDirection.Text = FormatNumber(txtZFirstRotaryDirection.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' KEY FILTER FOR THE X COMPONENT OF THE SECOND ROTARY DIRECTION. TEXT PASTED WITH THE MOUSE
	''' RAISES NO KEY EVENT, SO IT IS CHECKED ONLY BY THE LEAVE HANDLER.
	''' </summary>
	Private Sub txtXSecondRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtXSecondRotaryDirection.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			' THE KEYPAD OPERATORS *, + AND / ARE ALWAYS REJECTED, SO A FORM SUCH AS 1E+3 CANNOT
			' BE TYPED. THE E ALREADY EMPTIES THE BOX AS A LETTER.
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtXSecondRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtXSecondRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtXSecondRotaryDirection.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' DEFAULTS THE SECOND-AXIS X COMPONENT TO ZERO. TOGETHER WITH THE Y AND Z BOXES, THE SECOND
	''' ROTARY DIRECTION FALLS BACK TO 0, 1, 0.
	''' </summary>
	Private Sub txtXSecondRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtXSecondRotaryDirection.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...X_SECOND_ROTARY_DIRECTION VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtXSecondRotaryDirection.Text)) Then
			txtXSecondRotaryDirection.Text = "0.000000"
			txtXSecondRotaryDirection.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtXSecondRotaryDirection.Text <> "") Then
			txtXSecondRotaryDirection.Text = FormatNumber(txtXSecondRotaryDirection.Text, 6)
		End If
		
	End Sub
	
	Private Sub txtYSecondRotaryDirection_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtYSecondRotaryDirection.TextChanged
	End Sub
	
	''' <summary>
	''' THE MAIN-KEYBOARD COMMA (188) IS REJECTED, SO A DECIMAL COMMA CANNOT BE TYPED WITH THAT KEY
	''' EVEN WHERE REGIONAL SETTINGS USE ONE. ONLY THE PERIOD KEY AND THE KEYPAD DECIMAL KEY GET
	''' THROUGH.
	''' </summary>
	Private Sub txtYSecondRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtYSecondRotaryDirection.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtYSecondRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtYSecondRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtYSecondRotaryDirection.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' UNLIKE THE OTHER TWO SECOND-AXIS DIRECTION BOXES, A BLANK OR UNPARSABLE VALUE HERE BECOMES
	''' 1.000000.
	''' </summary>
	Private Sub txtYSecondRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtYSecondRotaryDirection.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...Y_SECOND_ROTARY_DIRECTION VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtYSecondRotaryDirection.Text)) Then
			txtYSecondRotaryDirection.Text = "1.000000"
			txtYSecondRotaryDirection.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtYSecondRotaryDirection.Text <> "") Then
			txtYSecondRotaryDirection.Text = FormatNumber(txtYSecondRotaryDirection.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' KEY FILTER FOR THE Z COMPONENT OF THE SECOND ROTARY DIRECTION. OF THE PUNCTUATION CODES 186
	''' TO 222 LISTED BELOW, ALL ARE REJECTED EXCEPT TWO: THE PERIOD KEY WITHOUT SHIFT, AND THE
	''' MINUS KEY WHILE IT IS THE ONLY CHARACTER.
	''' </summary>
	Private Sub txtZSecondRotaryDirection_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtZSecondRotaryDirection.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtZSecondRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtZSecondRotaryDirection.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtZSecondRotaryDirection.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' ZERO IS THE FALLBACK FOR THE SECOND-AXIS Z COMPONENT.
	''' </summary>
	Private Sub txtZSecondRotaryDirection_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtZSecondRotaryDirection.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...Z_SECOND_ROTARY_DIRECTION VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtZSecondRotaryDirection.Text)) Then
			txtZSecondRotaryDirection.Text = "0.000000"
			txtZSecondRotaryDirection.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtZSecondRotaryDirection.Text <> "") Then
			txtZSecondRotaryDirection.Text = FormatNumber(txtZSecondRotaryDirection.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' SAME FILTER FOR THE BASE POINT X COORDINATE. "-12.5" CAN BE TYPED KEY BY KEY: "-" HAS LENGTH
	''' 1 AND IS KEPT, THEN THE DIGITS AND THE PERIOD ARE ACCEPTED ON THEIR OWN.
	''' </summary>
	Private Sub txtBasePointX_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtBasePointX.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtBasePointX.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtBasePointX.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtBasePointX.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' ALL THREE BASE POINT COORDINATES FALL BACK TO 0.000000.
	''' </summary>
	Private Sub txtBasePointX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBasePointX.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...X_BASEPOINT VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtBasePointX.Text)) Then
			txtBasePointX.Text = "0.000000"
			txtBasePointX.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtBasePointX.Text <> "") Then
			' AN ENTRY OF "-12.5" IS REWRITTEN AS "-12.500000".
			txtBasePointX.Text = FormatNumber(txtBasePointX.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' THE FILTER RUNS ON KEY RELEASE, SO HOLDING A LETTER KEY DOWN TO AUTOREPEAT FILLS THE BOX
	''' UNTIL THE KEY IS LET GO. THE BOX IS THEN EMPTIED.
	''' </summary>
	Private Sub txtBasePointY_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtBasePointY.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtBasePointY.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtBasePointY.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtBasePointY.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' A BLANK OR UNPARSABLE Y COORDINATE BECOMES 0.000000 BEFORE THE SIX-PLACE REWRITE.
	''' </summary>
	Private Sub txtBasePointY_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBasePointY.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...Y_BASEPOINT VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtBasePointY.Text)) Then
			txtBasePointY.Text = "0.000000"
			txtBasePointY.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtBasePointY.Text <> "") Then
			txtBasePointY.Text = FormatNumber(txtBasePointY.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' MODIFIERS ARE READ AS THEY STAND WHEN THE KEY IS RELEASED. IF SHIFT IS LET GO BEFORE A
	''' SHIFTED DIGIT KEY, THE KEY IS TAKEN AS A PLAIN DIGIT, AND WHATEVER IT TYPED STAYS UNTIL
	''' LEAVE.
	''' </summary>
	Private Sub txtBasePointZ_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtBasePointZ.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtBasePointZ.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtBasePointZ.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtBasePointZ.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' A BLANK OR UNPARSABLE Z COORDINATE ALSO BECOMES 0.000000.
	''' </summary>
	Private Sub txtBasePointZ_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBasePointZ.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...Z_BASEPOINT VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtBasePointZ.Text)) Then
			txtBasePointZ.Text = "0.000000"
			txtBasePointZ.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtBasePointZ.Text <> "") Then
			txtBasePointZ.Text = FormatNumber(txtBasePointZ.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' KEY FILTER FOR THE FIRST AXIS MINIMUM, WHERE A LEADING MINUS IS THE USUAL CASE. TYPING "-90"
	''' IN ORDER PASSES. TYPING "90" AND THEN ADDING A MINUS AT THE FRONT GIVES "-90", LENGTH 3,
	''' WHICH EMPTIES THE BOX.
	''' </summary>
	Private Sub txtFirstMin_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtFirstMin.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtFirstMin.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtFirstMin.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtFirstMin.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' A BLANK OR UNPARSABLE MINIMUM BECOMES -100000. NOTHING HERE COMPARES IT WITH THE MAXIMUM
	''' BOX, SO A MINIMUM ABOVE THE MAXIMUM IS KEPT AS TYPED.
	''' </summary>
	Private Sub txtFirstMin_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFirstMin.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...FIRST_AXIS_MINIMUM VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtFirstMin.Text)) Then
			txtFirstMin.Text = "-100000.000000"
			txtFirstMin.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtFirstMin.Text <> "") Then
			' FORMATNUMBER LEAVES DIGIT GROUPING TO THE REGIONAL SETTINGS. UNDER SETTINGS THAT
			' GROUP THOUSANDS WITH A COMMA, THE DEFAULT SHOWS AS -100,000.000000.
			txtFirstMin.Text = FormatNumber(txtFirstMin.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' KEY FILTER FOR THE FIRST AXIS MAXIMUM. AN EMPTIED BOX IS NOT REFILLED HERE; THE 100000
	''' FALLBACK COMES ONLY FROM THE LEAVE HANDLER.
	''' </summary>
	Private Sub txtFirstMax_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtFirstMax.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtFirstMax.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtFirstMax.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtFirstMax.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' A BLANK OR UNPARSABLE MAXIMUM BECOMES +100000, THE MIRROR OF THE MINIMUM FALLBACK.
	''' </summary>
	Private Sub txtFirstMax_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFirstMax.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...FIRST_AXIS_MAXIMUM VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtFirstMax.Text)) Then
			txtFirstMax.Text = "100000.000000"
			txtFirstMax.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtFirstMax.Text <> "") Then
			txtFirstMax.Text = FormatNumber(txtFirstMax.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' KEY FILTER FOR THE SECOND AXIS MINIMUM. CAPS LOCK DOES NOT CHANGE THE RESULT, SINCE UPPER
	''' AND LOWER CASE LETTERS SHARE THE KEY CODES 65 TO 90.
	''' </summary>
	Private Sub txtSecondMin_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSecondMin.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtSecondMin.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtSecondMin.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtSecondMin.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' SAME -100000 FALLBACK AS THE FIRST AXIS MINIMUM, AGAIN WITH NO COMPARISON AGAINST ITS
	''' MAXIMUM.
	''' </summary>
	Private Sub txtSecondMin_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSecondMin.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...SECOND_AXIS_MINIMUM VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtSecondMin.Text)) Then
			txtSecondMin.Text = "-100000.000000"
			txtSecondMin.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtSecondMin.Text <> "") Then
			txtSecondMin.Text = FormatNumber(txtSecondMin.Text, 6)
		End If
		
	End Sub
	
	''' <summary>
	''' KEY FILTER FOR THE SECOND AXIS MAXIMUM. THE LENGTH OR PRECISION OF A TYPED VALUE IS NOT
	''' LIMITED WHILE TYPING; IT IS ONLY ROUNDED TO SIX PLACES ON LEAVE.
	''' </summary>
	Private Sub txtSecondMax_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSecondMax.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim NumTest, AlphaTest As Short
		
		NumTest = 0
		AlphaTest = 0
		
		If (KeyCode > 47 And KeyCode < 58) Then
			NumTest = 1
			If (Shift = 1) Then
				NumTest = 0
				AlphaTest = 1
			End If
		End If
		If (KeyCode > 95 And KeyCode < 106) Then
			NumTest = 1
		End If
		If (KeyCode > 64 And KeyCode < 91) Then
			AlphaTest = 1
		End If
		Select Case KeyCode
			Case 106 '*
				AlphaTest = 1
			Case 107 '+
				AlphaTest = 1
			Case 109 '-
				If (Len(txtSecondMax.Text) > 1) Then
					AlphaTest = 1
				End If
			Case 111 '/
				AlphaTest = 1
			Case 186 ';:
				AlphaTest = 1
			Case 187 '=
				AlphaTest = 1
			Case 188 ',
				AlphaTest = 1
			Case 189 '-_
				If (Len(txtSecondMax.Text) > 1) Then
					AlphaTest = 1
				End If
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					AlphaTest = 1
				End If
			Case 191 '/?
				AlphaTest = 1
			Case 192 '`~
				AlphaTest = 1
			Case 219 '[{
				AlphaTest = 1
			Case 220 ' \|
				AlphaTest = 1
			Case 221 ']}
				AlphaTest = 1
			Case 222 ' '"
				AlphaTest = 1
			Case 108
			Case 110
		End Select
		
		If (NumTest = 0) Then
			If (AlphaTest = 1) Then
				txtSecondMax.Text = ""
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' FALLS BACK TO +100000, LIKE THE FIRST AXIS MAXIMUM.
	''' </summary>
	Private Sub txtSecondMax_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSecondMax.Leave
		
		'HANDLES ERRONIOUS DATA INPUT FOR THE ...
		'...SECOND_AXIS_MAXIMUM VARIABLE (BLANK INPUT)
		
		If (Not IsNumeric(txtSecondMax.Text)) Then
			txtSecondMax.Text = "100000.000000"
			txtSecondMax.Refresh()
		End If
		
		'CONFIRMS THAT ALL VALUES ARE DOUBLE PRECISION
		
		If (txtSecondMax.Text <> "") Then
			' A VALUE SUCH AS 250.0000004 IS ROUNDED TO 250.000000 HERE.
			txtSecondMax.Text = FormatNumber(txtSecondMax.Text, 6)
		End If
		
	End Sub
#End Region
	
End Class
