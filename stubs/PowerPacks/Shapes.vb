' Stand-in for the Visual Basic Power Packs shapes (Microsoft.VisualBasic.PowerPacks.Vs):
' only what FrmDiary uses - rectangles whose borders are drawn, in their own colours, by a
' ShapeContainer control that the form places behind its other controls.

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
    End Class

    Public Class RectangleShape
        Inherits Shape
        Public Property BorderColor As Color = Color.Black
        Public Property Location As Point
        Public Property Size As Size
        Public Property Name As String
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.Generic.List(Of Shape)
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New ShapeCollection()

        Public Sub New()
            ' Paints in the parent's (ambient) colour; never takes the focus.
            SetStyle(ControlStyles.Selectable, False)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                Dim box = TryCast(item, RectangleShape)
                If box IsNot Nothing Then
                    Using pen As New Pen(box.BorderColor)
                        e.Graphics.DrawRectangle(pen, New Rectangle(box.Location, box.Size))
                    End Using
                End If
            Next
        End Sub
    End Class

End Namespace
