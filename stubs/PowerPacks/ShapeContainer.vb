' Stand-in for Microsoft.VisualBasic.PowerPacks.ShapeContainer: the control that paints its
' shapes and passes mouse moves on to the shape under the pointer.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            DoubleBuffered = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            For Each s In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub

        ''' <summary>The last-drawn shape under the pointer gets the move.</summary>
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            For i = Shapes.Count - 1 To 0 Step -1
                If Shapes(i).HitTest(e.Location) Then
                    Shapes(i).OnMouseMove(e)
                    Exit For
                End If
            Next
        End Sub
    End Class

End Namespace
