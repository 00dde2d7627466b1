' Stand-in for Microsoft.VisualBasic.PowerPacks, which can't be had here: Shape, RectangleShape
' and ShapeContainer with only the members that Form1.InitializeComponent uses. The container
' draws each of its rectangles at its location and size with its dash style.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Anchor As AnchorStyles
        Public Property BorderStyle As DashStyle
        Public Property Location As Point
        Public Property Size As Size
    End Class

    Public Class RectangleShape
        Inherits Shape
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                Using p As New Pen(ForeColor)
                    p.DashStyle = s.BorderStyle
                    e.Graphics.DrawRectangle(p, New Rectangle(s.Location, s.Size))
                End Using
            Next
        End Sub
    End Class

End Namespace
