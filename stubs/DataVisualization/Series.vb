' Stands in for Series, DataPoint and the annotations of
' System.Windows.Forms.DataVisualization.Charting, whose Mono implementation throws
' NotImplementedException.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class DataPoint
        Public Property YValues As Double() = {0}
    End Class

    Public Class DataPointCollection
        Inherits System.Collections.ObjectModel.Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        ''' <summary>Replaces the points with one per value, in order.</summary>
        Public Sub DataBindY(yValues As IEnumerable)
            Clear()
            For Each v In yValues
                Add(New DataPoint With {.YValues = {CDbl(v)}})
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            _series.Chart?.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _series.Chart?.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _series.Chart?.Invalidate()
        End Sub
    End Class

    ''' <summary>A line through its points, by point index, against AxisY or AxisY2.</summary>
    Public Class Series
        Inherits ChartElement
        Public Property Color As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property ChartType As SeriesChartType
        Public Property YAxisType As AxisType
        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    Public MustInherit Class Annotation
        Inherits ChartElement
        Public Property AnchorDataPoint As DataPoint
        Public Property BackColor As Color = Color.White
        ''' <summary>Size in percent of the chart; grown to fit the text.</summary>
        Public Property Width As Double
        Public Property Height As Double
        Public Property LineWidth As Integer = 1
        Public Property Text As String = ""

        Friend MustOverride Sub Draw(g As Graphics, anchor As PointF, chartSize As Size, font As Font)
    End Class

    ''' <summary>A text box above and right of its anchor point, with a line to the point.</summary>
    Public Class CalloutAnnotation
        Inherits Annotation

        Friend Overrides Sub Draw(g As Graphics, anchor As PointF, chartSize As Size, font As Font)
            Dim sz = g.MeasureString(Text, font)
            Dim w = Math.Max(CSng(Width * chartSize.Width / 100), sz.Width + 4)
            Dim h = Math.Max(CSng(Height * chartSize.Height / 100), sz.Height + 4)
            Dim box As New RectangleF(anchor.X + 10, anchor.Y - h - 10, w, h)
            Using b As New SolidBrush(BackColor), p As New Pen(Color.Black, LineWidth),
                  fmt As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                g.DrawLine(p, anchor, New PointF(box.Left, box.Bottom))
                g.FillRectangle(b, box)
                g.DrawRectangle(p, box.X, box.Y, box.Width, box.Height)
                g.DrawString(Text, font, Brushes.Black, box, fmt)
            End Using
        End Sub
    End Class

End Namespace
