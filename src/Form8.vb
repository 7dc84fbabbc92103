' Gives the form a Picture1_Cls routine that erases Picture1's drawing by clearing the Graphics
' that AutoGraphics returns.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form8
	Inherits System.Windows.Forms.Form
	Friend WithEvents Picture1 As System.Windows.Forms.PictureBox

    Public Sub Picture1_Cls()

        'Clear line/circle/text

        Dim g As System.Drawing.Graphics

        g = AutoGraphics(Me.Picture1)

        ' Color.Empty has zero alpha, so the clear fills the surface with fully transparent
        ' pixels.
        g.Clear(System.Drawing.Color.Empty)

    End Sub

End Class
