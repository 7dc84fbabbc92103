' Filters keystrokes for Form8's text boxes in each box's KeyPress handler, which runs before the
' box inserts the typed character. Text1 lets every key through, but when Enter (code 13) is
' pressed it uppercases its whole content. Every handler from Text11 to Text66 runs the same
' numeric filter. The key's code is read into a Short and tested. On rejection the handler beeps,
' sets the code to 0, writes Chr(0) back and sets Handled so the character never appears. The
' handlers share no state and need no call order, and Option Strict Off lets Asc's Integer result
' narrow into a Short without an explicit conversion.
Option Strict Off
Option Explicit On
Partial Friend Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only Enter gets special treatment here. Letters and every other key pass into Text1
    ''' unchanged, so typed lowercase stays lowercase until Enter is pressed.
    ''' </summary>
    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            ' The whole box is rewritten, not just the last word: "ab-1x" becomes "AB-1X". The
            ' Enter keystroke itself is still passed on afterwards, because KeyAscii stays 13.
            Text1.Text = UCase(Text1.Text)
        End If
        ' Nothing in this handler changes KeyAscii, so the character written back is the one that
        ' was read.
        eventArgs.KeyChar = Chr(KeyAscii)
        ' KeyAscii is 0 here only if the incoming character was itself code 0, so Text1 never
        ' suppresses an ordinary key.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The filter below is repeated verbatim in every handler through Text66, so a change to the
    ''' accepted characters must be made in each copy to keep the boxes consistent.
    ''' </summary>
    Private Sub Text11_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text11.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' The limits are 32, 45, 57 and 47. The first range, 32 to 44, covers space through ','.
        ' Anything above 57 ('9') covers letters and all later symbols.
        ' 47 is '/', which sits between '.' (46) and '0' (48), so it must be excluded on its own.
        ' Asc gives a double-byte character, such as a full-width digit, a negative code.
        ' What passes: '-' (45), '.' (46), '0' to '9' (48 to 57), and codes 0 to 31.
        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            ' Only a rejected key makes a sound. Accepted keys, Backspace included, are silent.
            Beep()
            ' Zero is the rejection marker: the lines below turn it into a Chr(0) KeyChar and
            ' Handled = True. Without this assignment, the rejected key would be written back
            ' unchanged and inserted.
            KeyAscii = 0
        End If
        ' This runs in both cases: an accepted key keeps its own character, and a rejected one
        ' becomes Chr(0).
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Handled = True tells the TextBox not to process the character, so a rejected key
            ' adds nothing to the box's text.
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same rule as Text11. Tracing '7': code 55 is not in 32 to 44, not above 57, not 47 and not
    ''' negative, so it is written back and inserted.
    ''' </summary>
    Private Sub Text12_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text12.KeyPress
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
    ''' Tracing 'a': code 97 is above 57, so the handler beeps and swallows it. Every letter, upper
    ''' or lower case, lands above 57 this way.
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
    ''' Tracing '+': code 43 falls in the 32 to 44 range and is rejected, so only '-' can serve as a
    ''' sign.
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
    ''' Tracing Backspace: code 8 is below 32, so none of the four tests match and it passes, which
    ''' is why deleting still works in these boxes.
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
    ''' Tracing ',': code 44 is the last code of the first range and is rejected, so "1,000" cannot
    ''' be typed with a separator. '-' at 45 is the first code past that range.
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
    ''' Tracing 'e' (101) and 'E' (69): both are above 57 and rejected, so exponent forms such as
    ''' "1e3" cannot be entered.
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
    ''' Tracing space: code 32 is the first code of the rejected range, so digits cannot be
    ''' separated by spaces.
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
    ''' The test looks only at the current key, never at the box's text. How many '-' or '.' the
    ''' value holds, and where they sit, is not limited here.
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
    ''' Enter (13) is below 32 and passes this filter. Unlike Text1, this handler does nothing
    ''' further with it.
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
    ''' Tracing ':': code 58 is the first code above '9' and is rejected. '9' itself (57) passes
    ''' because the test is "&gt; 57", not "&gt;= 57".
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
    ''' Tracing '0': code 48 is neither 47 nor above 57, so the lowest digit is accepted.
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
    ''' Ctrl+C arrives as code 3, which is below 32, so the copy keystroke is not swallowed.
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
    ''' Ctrl+V arrives as code 22 and passes. The handler sees only that code, not the clipboard
    ''' text, so pasted content is not checked by this test.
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
    ''' Ctrl+X arrives as code 24, below 32, and passes like the other control codes.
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
    ''' Ctrl+Z arrives as code 26, below 32, so it reaches the box.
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
    ''' Tracing '*': code 42 lies inside 32 to 44 and is rejected with a beep.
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
    ''' Tracing '(' (40) and ')' (41): both lie inside 32 to 44, so a value cannot be wrapped in
    ''' parentheses.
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
    ''' Tracing '$': code 36 is in the rejected low range, so a currency sign cannot be typed.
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
    ''' Tracing '%': code 37 is in 32 to 44 and is rejected.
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
    ''' Tracing '.': code 46 sits above 44 and below 47, so none of the tests match and the decimal
    ''' point is accepted.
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
    ''' Tracing '-': code 45 is the lowest printable code that passes. Every printable code below it
    ''' is rejected by the first test.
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
    ''' Tracing '=': code 61 is above 57 and is rejected.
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
    ''' Tracing '@': code 64 is above 57 and is rejected.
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
    ''' Tracing 'x': code 120 is above 57, so hexadecimal prefixes such as "0x" cannot be typed.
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
    ''' A key arriving as code 127 is above 57 and is rejected like any letter.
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
    ''' Tracing '#': code 35 is in 32 to 44 and is rejected.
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
    ''' VB's And and Or evaluate both sides. All four comparisons run on every keystroke, and since
    ''' they only compare numbers, their order does not change the result.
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
    ''' Exactly twelve printable characters pass: '-' (45), '.' (46) and the digits 48 to 57.
    ''' Everything else that passes is a control code below 32.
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
    ''' Tracing '&amp;': code 38 is in the rejected low range.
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
    ''' Tracing the apostrophe: code 39 is in 32 to 44 and is rejected.
    ''' </summary>
    Private Sub Text41_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text41.KeyPress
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
    ''' Tracing the double quote: code 34 is in 32 to 44 and is rejected.
    ''' </summary>
    Private Sub Text42_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text42.KeyPress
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
    ''' Tracing '!': code 33, one above space, is rejected by the first test.
    ''' </summary>
    Private Sub Text43_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text43.KeyPress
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
    ''' Tracing ';': code 59 is above 57 and is rejected.
    ''' </summary>
    Private Sub Text44_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text44.KeyPress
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
    ''' Tracing '&lt;' (60) and '&gt;' (62): both are above 57 and are rejected.
    ''' </summary>
    Private Sub Text45_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text45.KeyPress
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
    ''' Tracing '?': code 63 is above 57 and is rejected.
    ''' </summary>
    Private Sub Text46_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text46.KeyPress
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
    ''' Tracing 'Z': code 90 is above 57 and is rejected, as is every capital letter from 65 up.
    ''' </summary>
    Private Sub Text47_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text47.KeyPress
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
    ''' Tracing '_': code 95 is above 57 and is rejected, unlike '-' at 45, which passes.
    ''' </summary>
    Private Sub Text48_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text48.KeyPress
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
    ''' Tracing '[': code 91 is above 57 and is rejected.
    ''' </summary>
    Private Sub Text49_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text49.KeyPress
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
    ''' Tracing '~': code 126 is above 57 and is rejected.
    ''' </summary>
    Private Sub Text50_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text50.KeyPress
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
    ''' A rejection only changes the keystroke. The text already in the box is never read or altered
    ''' by this handler.
    ''' </summary>
    Private Sub Text51_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text51.KeyPress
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
    ''' Tracing '5': code 53 lies between 48 and 57, so it is accepted silently.
    ''' </summary>
    Private Sub Text52_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text52.KeyPress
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
    ''' Tracing Enter again: code 13 passes here, so the box still receives Enter.
    ''' </summary>
    Private Sub Text53_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text53.KeyPress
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
    ''' Tracing '1': code 49 is accepted. A value such as "-12.5" can be typed key by key, since
    ''' each of its codes is 45, 46 or a digit.
    ''' </summary>
    Private Sub Text54_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text54.KeyPress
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
    ''' Tracing ')': code 41 is rejected, while '.' at 46 just above the range is accepted.
    ''' </summary>
    Private Sub Text55_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text55.KeyPress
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
    ''' Tracing '/': code 47 is caught only by its dedicated equality test. Removing that test would
    ''' let it through between '.' and '0'.
    ''' </summary>
    Private Sub Text56_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text56.KeyPress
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
    ''' Tracing ':' again: code 58 is rejected because it is one above the "&gt; 57" boundary.
    ''' </summary>
    Private Sub Text57_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text57.KeyPress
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
    ''' Tracing '-': code 45 is one above the range's "&lt; 45" bound, so changing that bound to 46
    ''' would reject the minus sign.
    ''' </summary>
    Private Sub Text58_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text58.KeyPress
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
    ''' Tracing Backspace again: code 8 passes, so a wrong digit can still be erased.
    ''' </summary>
    Private Sub Text59_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text59.KeyPress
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
    ''' Tracing 'A': code 65 is above 57 and is rejected with a beep.
    ''' </summary>
    Private Sub Text60_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text60.KeyPress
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
    ''' Tracing '9': code 57 equals the boundary and passes, because only codes strictly greater are
    ''' rejected.
    ''' </summary>
    Private Sub Text61_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text61.KeyPress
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
    ''' Tracing '+': code 43 is rejected here too, so only a minus sign can be typed.
    ''' </summary>
    Private Sub Text62_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text62.KeyPress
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
    ''' Tracing '.': code 46 is accepted regardless of whether the box already holds a decimal
    ''' point.
    ''' </summary>
    Private Sub Text63_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text63.KeyPress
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
    ''' Tracing ',': code 44 is rejected, so a comma cannot serve as the decimal separator in this
    ''' box.
    ''' </summary>
    Private Sub Text64_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text64.KeyPress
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
    ''' Tracing '0': code 48 is accepted, including as a leading zero, since the box's content is
    ''' never examined.
    ''' </summary>
    Private Sub Text65_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text65.KeyPress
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
    ''' This is the last copy of the numeric filter. Text1 does not use it, so the rule covers only
    ''' Text11 through Text66.
    ''' </summary>
    Private Sub Text66_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text66.KeyPress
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
