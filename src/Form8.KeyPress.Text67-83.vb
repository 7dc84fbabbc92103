Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts control characters (codes below 32, such as backspace 8 and Enter 13), minus 45,
    ''' period 46 and digits 48 to 57. Any other key beeps and is dropped. Text68 to Text79 and
    ''' Text81 to Text83 repeat this same rule.
    ''' </summary>
    Private Sub Text67_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text67.KeyPress
        ' Each key is judged alone. Where a minus sign or period lands in the text, and how many
        ' there are, is not checked here.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Together the tests leave exactly 0-31, 45, 46 and 48-57. Plus 43 and comma 44 fall
        ' inside 32-44. Slash 47 sits between the period and the digits, so it needs its own test.
        ' Asc gives a double-byte character, such as a full-width digit, a negative code.
        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        ' An accepted key is written back unchanged. A rejected key is written back as Chr(0).
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Setting Handled to True tells Windows Forms to discard the key press, so a rejected
        ' character never reaches the box.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Form8_Load fills Text68 with the first layout value of the Y_RECIVE_TYPE key. Load sets Text
    ''' directly, which raises no KeyPress, so a value already stored in klog.ini reaches the box
    ''' without passing this filter.
    ''' </summary>
    Private Sub Text68_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text68.KeyPress
        ' Option Strict Off lets the Integer that Asc returns narrow to Short here without a cast.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Worked case: "5" is 53, which fails all four tests and is kept. "+" is 43, which lies
        ' inside 32 to 44 and is dropped. "/" is 47 and is dropped by its own test.
        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            ' The beep is the only feedback for a dropped key. It sounds once for each rejected
            ' key press, and the box text stays as it was.
            Call Beep()
            ' Zero is the rejection marker for the two steps below. A key that already arrives
            ' with code 0 passes the test above, since 0 is below 32 and not negative. The Handled
            ' check then discards it without a beep.
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Text69 receives the second layout value of Y_RECIVE_TYPE when the form loads.
    ''' </summary>
    Private Sub Text69_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text69.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Text70 receives the third layout value of Y_RECIVE_TYPE. Any further values in that key are
    ''' cut off by Load and never reach a box.
    ''' </summary>
    Private Sub Text70_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text70.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Text71 to Text73 hold the three layout values of the Y_S_RST key, in that order.
    ''' </summary>
    Private Sub Text71_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text71.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Arrow keys and Delete raise no KeyPress in Windows Forms, so they still move the caret and
    ''' delete text in these boxes regardless of this test.
    ''' </summary>
    Private Sub Text72_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text72.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each box has its own copy of the test. Changing the accepted set means editing every copy,
    ''' and Text80 keeps a different list of its own.
    ''' </summary>
    Private Sub Text73_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text73.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Text74 to Text76 hold the three layout values of the Y_POWER key.
    ''' </summary>
    Private Sub Text74_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text74.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text75_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text75.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Text77 to Text79 hold the three layout values of Y_BIKOU, the last of the Y_ keys that Load
    ''' reads before the switches and the font.
    ''' </summary>
    Private Sub Text76_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text76.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text77_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text77.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text78_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text78.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Text79 is the last box in the Text67 to Text79 run. The next handler, for Text80, uses a
    ''' different rule.
    ''' </summary>
    Private Sub Text79_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text79.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Text80 lists what it allows: digits 48-57, space 32 and backspace 8. Minus and period are
    ''' rejected here. So are control keys the other boxes accept, such as Enter 13 or Ctrl+V 22.
    ''' </summary>
    Private Sub Text80_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text80.KeyPress
        ' Text80 receives the single NO value from klog.ini, not a comma list. When that key is
        ' missing, Load leaves the box empty.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' The empty Then branch leaves accepted keys untouched. Only the Else branch beeps and
        ' zeroes the code.
        If (KeyAscii > 47 And KeyAscii < 58) Or KeyAscii = 32 Or KeyAscii = 8 Then

        Else
            ' The Else branch is the only path that beeps, so every key outside the three listed
            ' cases is reported and dropped.
            Call Beep()
            KeyAscii = 0
        End If
        ' Worked case: "7" is 55, inside 48 to 57, so it reaches here unchanged. "-" is 45, fails
        ' all three tests, and arrives here as code 0.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' As in the other handlers, a key that already arrives as code 0 fails the list and is
            ' beeped before being discarded here.
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Text81 to Text83 hold the three layout values of the Y_NO key, which Load reads after the
    ''' font list is filled.
    ''' </summary>
    Private Sub Text81_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text81.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text82_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text82.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Text83 receives the third layout value of Y_NO and is the last box Load fills before it
    ''' redraws the preview.
    ''' </summary>
    Private Sub Text83_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text83.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If (KeyAscii >= 32 And KeyAscii < 45) Or KeyAscii > 57 Or KeyAscii = 47 Or KeyAscii < 0 Then
            Call Beep()
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

End Class
