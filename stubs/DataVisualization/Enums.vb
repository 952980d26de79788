' Stands in for the enums of System.Windows.Forms.DataVisualization.Charting, whose Mono
' implementation throws NotImplementedException. Only the values the GUI uses, plus a default.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum Docking
        Top
        Bottom
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Solid
    End Enum

    Public Enum BorderSkinStyle
        None
        Emboss
    End Enum

    Public Enum GradientStyle
        None
        TopBottom
    End Enum

    Public Enum AxisArrowStyle
        None
    End Enum

    Public Enum TextOrientation
        Auto
        Rotated270
    End Enum

    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum

    Public Enum LabelAutoFitStyles
        None
        DecreaseFont
    End Enum

    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    Public Enum ChartImageFormat
        Bmp
        Jpeg
        Png
        Emf
        Gif
        Tiff
    End Enum

End Namespace
