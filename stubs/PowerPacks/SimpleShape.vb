' Stand-in for Microsoft.VisualBasic.PowerPacks.SimpleShape: a shape with a bounding box and a fill.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class SimpleShape
        Inherits Shape

        Private _location As Point
        Private _size As New Size(75, 23)
        ''' <summary>
        ''' This stub has no BackStyle: BackColor paints whenever its alpha is above zero, where
        ''' PowerPacks paints it only with BackStyle Opaque.
        ''' </summary>
        Private _backColor As Color = Color.Empty
        Private _fillColor As Color = Color.Black
        Private _fillStyle As FillStyle = FillStyle.Transparent

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(value As Point)
                _location = value
                Invalidate()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(value As Size)
                _size = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Painted under the fill unless it is Empty or Transparent.</summary>
        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Invalidate()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                Invalidate()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return _fillStyle
            End Get
            Set(value As FillStyle)
                _fillStyle = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The box drawn in, one pixel smaller so the border stays inside Size.</summary>
        Friend ReadOnly Property DrawBounds As Rectangle
            Get
                Return New Rectangle(_location.X, _location.Y, Math.Max(_size.Width - 1, 0), Math.Max(_size.Height - 1, 0))
            End Get
        End Property

        Friend Overrides Function HitTest(p As Point) As Boolean
            Return New Rectangle(_location, _size).Contains(p)
        End Function
    End Class

End Namespace
