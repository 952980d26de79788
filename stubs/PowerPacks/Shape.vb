' Stand-in for Microsoft.VisualBasic.PowerPacks.Shape: the base of every shape a ShapeContainer
' holds and paints.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Private _parent As ShapeContainer

        Public Property Name As String
        Public Property Tag As Object
        ''' <summary>Kept for the designer; the containers here are never resized.</summary>
        Public Property Anchor As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Left

        ''' <summary>The container that paints this shape. Setting it moves the shape there.</summary>
        Public Property Parent As ShapeContainer
            Get
                Return _parent
            End Get
            Set(value As ShapeContainer)
                If value Is _parent Then Return
                If _parent IsNot Nothing Then _parent.Shapes.Remove(Me)
                If value IsNot Nothing Then value.Shapes.Add(Me)
            End Set
        End Property

        ''' <summary>Set by ShapeCollection when the shape is added or removed.</summary>
        Friend Sub SetParent(value As ShapeContainer)
            _parent = value
        End Sub

        ''' <summary>Has the container paint the shape again.</summary>
        Public Sub Invalidate()
            If _parent IsNot Nothing Then _parent.Invalidate()
        End Sub

        Public Function FindForm() As Form
            If _parent Is Nothing Then Return Nothing
            Return _parent.FindForm()
        End Function

        ''' <summary>Called by the container when the pointer moves over this shape.</summary>
        Protected Friend Overridable Sub OnMouseMove(e As MouseEventArgs)
        End Sub

        Friend MustOverride Sub Draw(g As Graphics)

        ''' <summary>Whether the point (container coordinates) lies on the shape.</summary>
        Friend Overridable Function HitTest(p As Point) As Boolean
            Return False
        End Function
    End Class

End Namespace
