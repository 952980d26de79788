' Stand-in for Microsoft.VisualBasic.PowerPacks.OvalShape: an ellipse filling its bounding box.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class OvalShape
        Inherits SimpleShape

        Friend Overrides Sub Draw(g As Graphics)
            Dim r = DrawBounds
            If BackColor.A > 0 Then
                Using b As New SolidBrush(BackColor)
                    g.FillEllipse(b, r)
                End Using
            End If
            If FillStyle = FillStyle.Solid Then
                Using b As New SolidBrush(FillColor)
                    g.FillEllipse(b, r)
                End Using
            End If
            ' Border fixed black and thin here; PowerPacks uses BorderColor and BorderWidth.
            g.DrawEllipse(Pens.Black, r)
        End Sub

        Friend Overrides Function HitTest(p As Point) As Boolean
            If Size.Width <= 0 OrElse Size.Height <= 0 Then Return False
            Dim rx = Size.Width / 2, ry = Size.Height / 2
            Dim dx = (p.X - Location.X - rx) / rx, dy = (p.Y - Location.Y - ry) / ry
            Return dx * dx + dy * dy <= 1
        End Function
    End Class

End Namespace
