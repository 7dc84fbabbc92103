' Stand-in for the PowerPacks shapes (Shape, LineShape, RectangleShape, ShapeContainer), which
' are not on this machine: the container is a control that draws its shapes, so the forms'
' frames and rules show. Only the members the forms use.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Name As String
        Public BorderColor As Color = SystemColors.WindowText
        Public BorderWidth As Integer = 1

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Public X1, Y1, X2, Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    ' Filled with BackColor, then outlined in BorderColor. FillColor is kept, and like the
    ' original's default transparent fill style it is not painted.
    Public Class RectangleShape
        Inherits Shape
        Public Location As Point
        Public Size As Size
        Public BackColor As Color = SystemColors.Window
        Public FillColor As Color = Color.Black

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using brush As New SolidBrush(BackColor), pen As New Pen(BorderColor, BorderWidth)
                g.FillRectangle(brush, New Rectangle(Location, Size))
                g.DrawRectangle(pen, New Rectangle(Location, Size))
            End Using
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits UserControl
        Public ReadOnly Shapes As New ShapeCollection(Me)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                item.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)
        Private ReadOnly m_Owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            m_Owner = owner
        End Sub

        Public Overloads Sub AddRange(ByVal items() As Shape)
            MyBase.AddRange(items)
            m_Owner.Invalidate()
        End Sub
    End Class

End Namespace
