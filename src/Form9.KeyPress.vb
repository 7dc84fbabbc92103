' Limits what can be typed into the form's numeric text boxes to digits, '-', '.' and control
' keys. Each KeyPress handler turns the key into a code with Asc and tests it against fixed
' ranges. A refused key beeps, becomes a null character and is marked Handled, and a kept key gets
' its own character back. The handlers share no state and do not read the sender, so each key is
' judged alone and the boxes can be filled in any order. Each handler is bound through a Handles
' clause, so each box must be a WithEvents field of Form9 with that name for its filter to run.
Option Strict Off
Option Explicit On
Partial Class Form9
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Keystroke filter for one numeric field. Digits, '-', '.' and control characters reach the
	''' box, and any other character beeps and is dropped. Every TextNN_KeyPress handler in this
	''' class repeats this body, so a change to the allowed set must be copied into each one to keep
	''' the fields consistent. Text107 to Text154 have no handler of their own and use this one.
	''' </summary>
	Private Sub Text80_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text80.KeyPress, _
		Text107.KeyPress, Text108.KeyPress, Text109.KeyPress, Text110.KeyPress, Text111.KeyPress, Text112.KeyPress, Text113.KeyPress, Text114.KeyPress, Text115.KeyPress, Text116.KeyPress, Text117.KeyPress, Text118.KeyPress, Text119.KeyPress, Text120.KeyPress, Text121.KeyPress, Text122.KeyPress, Text123.KeyPress, Text124.KeyPress, Text125.KeyPress, Text126.KeyPress, Text127.KeyPress, Text128.KeyPress, Text129.KeyPress, Text130.KeyPress, _
		Text131.KeyPress, Text132.KeyPress, Text133.KeyPress, Text134.KeyPress, Text135.KeyPress, Text136.KeyPress, Text137.KeyPress, Text138.KeyPress, Text139.KeyPress, Text140.KeyPress, Text141.KeyPress, Text142.KeyPress, Text143.KeyPress, Text144.KeyPress, Text145.KeyPress, Text146.KeyPress, Text147.KeyPress, Text148.KeyPress, Text149.KeyPress, Text150.KeyPress, Text151.KeyPress, Text152.KeyPress, Text153.KeyPress, Text154.KeyPress
		' Asc returns an Integer, and storing it in a Short is a narrowing conversion that
		' compiles without an explicit cast only because Option Strict is Off.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The tests reject 32-44 (space through ','), 47 ('/'), every code above 57 ('9'), which
		' includes all letters, and the negative codes Asc gives for a double-byte character such
		' as a full-width digit or kana. Only 45 '-', 46 '.', the digits 48-57 and codes under
		' 32 are kept. For example, '+' is 43 and beeps, '.' is 46 and passes, and 'A' is 65 and
		' beeps. Codes under 32 pass so that Backspace (8) still deletes and Ctrl+V (22) still
		' reaches the box. Pasted text never raises KeyPress for its characters, so it is not
		' checked here. Each key is judged alone, so the position and count of '-' and '.' are not
		' checked: "1-2..3" can be typed.
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			' The beep only signals the refusal; the key is dropped by the zeroing and the Handled
			' flag below, not by the sound.
			Beep()
			' Zero is the mark the test below reads to tell a refused key from a kept one. A key
			' that arrives with code 0 passes the range test with no beep, but it is still marked
			' Handled below.
			KeyAscii = 0
		End If
		' Every kept code is below 128, so Chr gives back the same character Asc read and a kept
		' key is unchanged. A refused key leaves here as the null character.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			' Handled is the step that tells the TextBox to skip the key. A refused key gets both
			' the null KeyChar and this flag.
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text11 uses the same filter. ',' is 44, inside 32 to 44, so a comma cannot serve as a
	''' decimal separator and only '.' marks a fraction.
	''' </summary>
	Private Sub Text11_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text11.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' And and Or here evaluate every comparison without short-circuiting. The parentheses only
		' spell out the grouping that And already takes over Or.
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text12 uses the same filter. '0' is 48 and '9' is 57, both between the = 47 test and the
	''' &gt; 57 test, so all ten digits pass.
	''' </summary>
	Private Sub Text12_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text12.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' '/' is 47. The first range test stops at 44 and would let it through, so it needs its
		' own = 47 test.
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text13 uses the same filter. ':' is 58, the first code above '9', and the &gt; 57 test
	''' refuses it.
	''' </summary>
	Private Sub Text13_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text13.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text14 uses the same filter. A space is 32, the lowest code the first range test catches, so
	''' digits cannot be grouped with spaces.
	''' </summary>
	Private Sub Text14_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text14.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text15 uses the same filter. Enter arrives as 13 and Escape as 27. Both are under 32, pass,
	''' and keep their KeyChar.
	''' </summary>
	Private Sub Text15_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text15.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text16 uses the same filter. 'e' is 101, above 57, so an exponent form such as 1e5 cannot be
	''' typed.
	''' </summary>
	Private Sub Text16_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text16.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text17 uses the same filter. Ctrl+Backspace reaches a TextBox as code 127, above 57, so it
	''' beeps and does not reach the box.
	''' </summary>
	Private Sub Text17_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text17.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text18 uses the same filter. Ctrl+C is 3 and Ctrl+X is 24, both under 32, so copy and cut
	''' keep working.
	''' </summary>
	Private Sub Text18_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text18.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text19 uses the same filter. eventSender is not read, so the outcome depends only on the key
	''' and not on which box raised the event.
	''' </summary>
	Private Sub Text19_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text19.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text20 uses the same filter. Ctrl+Z arrives as 26 and passes, so undo still reaches the box.
	''' </summary>
	Private Sub Text20_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text20.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text21 uses the same filter. '-' at 45 is the lowest printable code kept, and ',' just below
	''' it at 44 is refused.
	''' </summary>
	Private Sub Text21_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text21.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text22 uses the same filter. '#' is 35 and '%' is 37, both in 32 to 44, so both beep.
	''' </summary>
	Private Sub Text22_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text22.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text23 uses the same filter. '(' is 40 and ')' is 41, so a value written in parentheses
	''' cannot be typed.
	''' </summary>
	Private Sub Text23_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text23.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text24 uses the same filter. Every upper- and lowercase letter lies above 57, so no letter
	''' can be typed into this box.
	''' </summary>
	Private Sub Text24_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text24.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text25 uses the same filter. '$' is 36 and '*' is 42, both refused by the first range test.
	''' </summary>
	Private Sub Text25_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text25.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' The Handles clause binds this method to Text26's KeyPress event, which requires Text26 to be
	''' a WithEvents field of Form9.
	''' </summary>
	Private Sub Text26_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text26.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text27 uses the same filter. The tests see one key at a time, so the box can still end up
	''' holding nothing, a lone '-' or a lone '.'.
	''' </summary>
	Private Sub Text27_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text27.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text28 uses the same filter. ';' is 59 and '=' is 61, both above 57 and refused.
	''' </summary>
	Private Sub Text28_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text28.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text29 uses the same filter. '_' is 95, above 57, so it beeps like a letter.
	''' </summary>
	Private Sub Text29_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text29.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text30 uses the same filter. 45 and 46 are the only printable non-digit codes that pass: the
	''' first range ends at 44, and 47 is blocked by its own test.
	''' </summary>
	Private Sub Text30_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text30.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text31 uses the same filter. KeyPress fires on each auto-repeat, so holding down a refused
	''' key beeps again on every repeat.
	''' </summary>
	Private Sub Text31_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text31.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text32 uses the same filter. '\' is 92 and '|' is 124, both above 57.
	''' </summary>
	Private Sub Text32_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text32.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text33 uses the same filter. '&amp;' is 38 and the apostrophe is 39, so both are caught by
	''' the 32 to 44 range.
	''' </summary>
	Private Sub Text33_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text33.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text34 uses the same filter. '!' is 33 and the double quote is 34, next to the bottom of the
	''' refused range.
	''' </summary>
	Private Sub Text34_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text34.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text35 uses the same filter. '@' is 64, above 57, and beeps.
	''' </summary>
	Private Sub Text35_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text35.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text36 uses the same filter. '[' is 91 and ']' is 93, both refused by the &gt; 57 test.
	''' </summary>
	Private Sub Text36_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text36.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text37 uses the same filter. '{' is 123, '}' is 125 and '~' is 126, all above 57.
	''' </summary>
	Private Sub Text37_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text37.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text38 uses the same filter. '&lt;' is 60, '&gt;' is 62 and '?' is 63, so comparison signs
	''' cannot be typed.
	''' </summary>
	Private Sub Text38_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text38.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text39 uses the same filter. '^' is 94 and the backquote is 96, both above 57.
	''' </summary>
	Private Sub Text39_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text39.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text40 uses the same filter. The kept separator is always '.' at 46, whatever the current
	''' culture uses for decimals.
	''' </summary>
	Private Sub Text40_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text40.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text81 uses the same filter. A kept digit leaves with its own code, so '7' (55) reaches the
	''' box as '7'.
	''' </summary>
	Private Sub Text81_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text81.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text82 uses the same filter. Tab is 9, under 32, so a Tab that reaches KeyPress here is
	''' kept, not refused.
	''' </summary>
	Private Sub Text82_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text82.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text83 uses the same filter. Ctrl+A arrives as 1 and passes the range test.
	''' </summary>
	Private Sub Text83_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text83.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text84 uses the same filter. Ctrl+Enter arrives as 10 and passes like any other code under
	''' 32.
	''' </summary>
	Private Sub Text84_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text84.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text85 uses the same filter. Because '.' is kept anywhere, both '.5' and '5.' can be typed.
	''' </summary>
	Private Sub Text85_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text85.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text86 uses the same filter. The box's current Text is never consulted, so an empty box and
	''' a full one filter keys the same way.
	''' </summary>
	Private Sub Text86_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text86.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text87 uses the same filter. A refused key is Handled, so the box's text, caret and
	''' selection stay as they were.
	''' </summary>
	Private Sub Text87_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text87.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text88 uses the same filter. A kept digit typed over a selection replaces it as usual, while
	''' a refused key leaves the selection in place.
	''' </summary>
	Private Sub Text88_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text88.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text89 uses the same filter. The codes kept are exactly 0 to 31, 45, 46 and 48 to 57.
	''' </summary>
	Private Sub Text89_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text89.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text90 uses the same filter. 'Z' is 90 and 'z' is 122, the top of each letter block, and
	''' both are refused.
	''' </summary>
	Private Sub Text90_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text90.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text91 uses the same filter. 'a' is 97, so 'a' through 'f' are refused and hexadecimal
	''' digits cannot be typed.
	''' </summary>
	Private Sub Text91_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text91.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text92 uses the same filter. Chr(0) is the null character, which is what KeyChar holds after
	''' a refused key.
	''' </summary>
	Private Sub Text92_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text92.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text93 uses the same filter. '-' is kept after digits as well as before them, so '5-' can be
	''' typed.
	''' </summary>
	Private Sub Text93_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text93.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text94 uses the same filter. 56 ('8') sits inside the kept 48 to 57 block, and 58 (':') is
	''' the first code outside it.
	''' </summary>
	Private Sub Text94_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text94.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text95 uses the same filter. 44, 47 and 58 are the three codes that border kept ones, and
	''' each is refused.
	''' </summary>
	Private Sub Text95_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text95.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text96 uses the same filter. 31 is the highest control code kept; at 32 the first range test
	''' begins to refuse.
	''' </summary>
	Private Sub Text96_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text96.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text97 uses the same filter. A second '.' is kept like the first, so '3.1.4' can be typed.
	''' </summary>
	Private Sub Text97_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text97.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text98 uses the same filter. The Short holds every code the tests compare, from the negative
	''' double-byte codes up past 57.
	''' </summary>
	Private Sub Text98_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text98.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text99 uses the same filter. Only keys that raise KeyPress are judged; arrow and Delete keys
	''' produce no character, so they never reach the test.
	''' </summary>
	Private Sub Text99_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text99.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text100 uses the same filter. 'x' is 120 and beeps, so a '0x' prefix cannot be typed.
	''' </summary>
	Private Sub Text100_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text100.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text101 uses the same filter. 'E' is 69, above 57, so an uppercase exponent is refused as
	''' well.
	''' </summary>
	Private Sub Text101_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text101.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text102 uses the same filter. Each press is judged once, so typing '12' runs the test twice
	''' and keeps both digits.
	''' </summary>
	Private Sub Text102_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text102.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text103 uses the same filter. '%' at 37 beeps, so a percentage cannot carry its sign in the
	''' box.
	''' </summary>
	Private Sub Text103_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text103.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text104 uses the same filter. The order inside the If does not matter, because every
	''' comparison is evaluated and the results are joined with Or.
	''' </summary>
	Private Sub Text104_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text104.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text105 uses the same filter. A kept key's Handled flag is left unset, so the TextBox
	''' inserts it as usual.
	''' </summary>
	Private Sub Text105_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text105.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Text106 uses the same filter. Beep plays the system default sound and returns at once, so
	''' typing goes on while the sound plays.
	''' </summary>
	Private Sub Text106_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text106.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
			Beep()
			KeyAscii = 0
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
