' Stands in for the chart elements and their collections of
' System.Windows.Forms.DataVisualization.Charting, whose Mono implementation throws
' NotImplementedException. The Chart paints them; see Chart.vb.
Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>A named part of a chart; a change to its collection repaints the chart.</summary>
    Public MustInherit Class ChartElement
        Public Property Name As String = ""
        Friend Property Chart As Chart
    End Class

    Public Class ChartElementCollection(Of T As ChartElement)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each e In Me
                    If e.Name = name Then Return e
                Next
                Throw New ArgumentException("No chart element named '" & name & "'.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Chart = _chart
            MyBase.InsertItem(index, item)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _chart.Invalidate()
        End Sub
    End Class

    Public Class ChartNamedElementCollection(Of T As {ChartElement, New})
        Inherits ChartElementCollection(Of T)

        Friend Sub New(chart As Chart)
            MyBase.New(chart)
        End Sub

        Public Overloads Function Add(name As String) As T
            Dim e As New T With {.Name = name}
            Add(e)
            Return e
        End Function
    End Class

    Public Class Title
        Inherits ChartElement
        Public Property Text As String = ""
        Public Property Font As Font = Control.DefaultFont
        Public Property Docking As Docking = Docking.Top
    End Class

    ''' <summary>Lists every series with a line in its colour.</summary>
    Public Class Legend
        Inherits ChartElement
        Public Property Docking As Docking = Docking.Bottom
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property BorderColor As Color = Color.Black
        ' The legend has no title text to show; these keep what the caller sets.
        Public Property TitleAlignment As StringAlignment = StringAlignment.Center
        Public Property TitleFont As Font = Control.DefaultFont
    End Class

    Public Class BorderSkin
        Public Property SkinStyle As BorderSkinStyle
        Public Property BackColor As Color = Color.Gray
        Public Property BorderColor As Color = Color.Black
    End Class

    ''' <summary>The plot inside a chart area, in percent of the area; Auto leaves room for axes.</summary>
    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    Public Class ChartArea
        Inherits ChartElement
        Public Property BackColor As Color = Color.White
        Public Property BackGradientStyle As GradientStyle
        Public ReadOnly Property InnerPlotPosition As New ElementPosition
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
    End Class

    Public Class LabelStyle
        Public Property Font As Font = Control.DefaultFont
    End Class

    Public Class Grid
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class Axis
        Public Property Title As String = ""
        Public Property TitleFont As Font = Control.DefaultFont
        Public Property LineColor As Color = Color.Black
        Public Property Interval As Double
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        ' Kept as set; the drawing always uses plain axis lines, rotated vertical titles and
        ' a rounder interval when the set one would give over 20 labels.
        Public Property ArrowStyle As AxisArrowStyle
        Public Property TextOrientation As TextOrientation
        Public Property IsLabelAutoFit As Boolean = True
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property LabelAutoFitStyle As LabelAutoFitStyles

        ''' <summary>{minimum, maximum, step} covering the values and zero, on the Interval.</summary>
        Friend Function Range(values As IEnumerable(Of Double)) As Double()
            Dim lo = 0.0, hi = 0.0
            For Each v In values
                lo = Math.Min(lo, v)
                hi = Math.Max(hi, v)
            Next
            If hi = lo Then hi = lo + 1
            Dim st = Interval
            If st <= 0 OrElse (hi - lo) / st > 20 Then
                Dim raw = (hi - lo) / 5, mag = Math.Pow(10, Math.Floor(Math.Log10(raw)))
                st = {1, 2, 5, 10}.Select(Function(m) m * mag).First(Function(s) s >= raw)
            End If
            Return {Math.Floor(lo / st) * st, Math.Ceiling(hi / st) * st, st}
        End Function
    End Class

End Namespace
