' Stand-in for Visual Basic PowerPacks' shapes (Microsoft.VisualBasic.PowerPacks), written for this
' program's calls: the condition forms draw rectangle frames with a ShapeContainer and RectangleShapes.
' The designers add the container last, so it lies behind the other controls and paints the frames
' on the form's background; it catches no clicks meant for them.

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Enabled As Boolean = True
        Public Property BackColor As Color
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property FillColor As Color
        Public MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    ''' <summary>
    ''' A rectangle frame. The designers set BackColor and FillColor but no back or fill style, which
    ''' are transparent by default, so only the border is drawn.
    ''' </summary>
    Public Class RectangleShape
        Inherits Shape
        Public Property Location As Point
        Public Property Size As Size

        Public Overrides Sub Draw(ByVal g As Graphics)
            Using pen As New Pen(BorderColor)
                g.DrawRectangle(pen, New Rectangle(Location, Size))
            End Using
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
