' Stand-in for Microsoft.VisualBasic.PowerPacks.ShapeCollection: the shapes of one ShapeContainer.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            If item.Parent IsNot Nothing Then item.Parent.Shapes.Remove(item)
            MyBase.InsertItem(index, item)
            item.SetParent(_owner)
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).SetParent(Nothing)
            MyBase.RemoveItem(index)
            _owner.Invalidate()
        End Sub
    End Class

End Namespace
