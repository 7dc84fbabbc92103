Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form8
	Inherits System.Windows.Forms.Form
	Friend WithEvents Picture1 As System.Windows.Forms.PictureBox

    Public Sub Picture1_Cls()

        'Clear line/circle/text

        Dim blah3 As System.Drawing.Graphics

        blah3 = AutoGraphics(Me.Picture1)

        ' Color.Empty has every ARGB channel at zero, so every pixel becomes transparent black.
        blah3.Clear(System.Drawing.Color.Empty)

    End Sub

End Class
