' Stand-in for Microsoft.VisualBasic.PowerPacks (ShapeContainer, Shape, LineShape,
' RectangleShape), which is not to be had here: a control that draws the lines and rectangles
' that the form designers place on it.

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each Figur As Shape In Shapes
                Figur.Zeichnen(e.Graphics)
            Next
        End Sub
    End Class

    Public MustInherit Class Shape
        Public Property Name As String = ""
        Public Property BorderColor As Color = Color.Black

        Friend MustOverride Sub Zeichnen(g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Zeichnen(g As Graphics)
            ' Every shape is drawn with a one-pixel solid pen in BorderColor; the BorderWidth,
            ' BorderStyle and fill settings of the PowerPacks shapes do not exist here.
            Using Stift As New Pen(BorderColor)
                g.DrawLine(Stift, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape

        Public Property Location As Point
        Public Property Size As Size

        Friend Overrides Sub Zeichnen(g As Graphics)
            Using Stift As New Pen(BorderColor)
                g.DrawRectangle(Stift, New Rectangle(Location, Size))
            End Using
        End Sub
    End Class

End Namespace
