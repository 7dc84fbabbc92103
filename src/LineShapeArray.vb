''' <summary>
''' The control array of line shapes that the upgrade declared on Form8 (Line24). No line is
''' set in it.
''' </summary>
Public Class LineShapeArray
End Class
