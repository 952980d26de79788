' Draws a battery-charging chart through one shared instance handed out by GetChartUI. LoadChart
' must run first: it adds three line series and styles the title, legend, axes and first chart
' area. PlotChart then fills those series with voltage and current arrays from
' clsBatteryChargerCalculations. Voltage is plotted against the primary Y axis and both currents
' against the secondary axis. Both methods swallow any exception, so a failure stops the remaining
' steps without notice.
Imports System.Windows.Forms.DataVisualization.Charting
Public Class clsChartUI

    '===========================================================================
    ' PRIVATE Variable Declarations
    '===========================================================================
    Private _selectedDataPoint As DataPoint
    ''' <summary>
    ''' Used only by AddAnnotation as the index of the input-current point that the callout is
    ''' anchored to.
    ''' </summary>
    Private _intTerminationCurrent As Integer

    '===========================================================================
    ' SHARED Variable Declarations
    '===========================================================================
    Private Shared ChartUI As clsChartUI

    ''' <summary>
    ''' Being private, the constructor leaves GetChartUI as the only way to get an instance.
    ''' </summary>
    Private Sub New()
    End Sub
    '=======================================================================
    '  Name:       GetChartUI 
    '  Purpose:    Gives access to the single chart UI instance for the
    '              application.
    '=======================================================================
    Public Shared Function GetChartUI() As clsChartUI

        Try
            ' The first call creates the instance and every later call returns that same object;
            ' if creation throws, the Catch returns whatever is stored, which may be Nothing.
            If ChartUI Is Nothing Then
                ChartUI = New clsChartUI
            End If

            Return ChartUI

        Catch ex As Exception
            Return ChartUI
        End Try

    End Function

    Public Sub PlotChart(ByVal myChart As Chart, ByVal plotBatteryChargerParams As clsChargerGlobals.BatteryChargerParams)

        Dim objbatteryChargerCalculations As clsBatteryChargerCalculations
        Try
            With myChart

                ' Fewer than three series means LoadChart has not prepared the chart, so nothing
                ' is drawn and existing points stay.
                If myChart.Series.Count < 3 Then Exit Sub

                ' Removes callouts left from an earlier plot so they do not point at replaced
                ' data.
                .Annotations.Clear()

                ' A new calculation object is built for each call from the parameters passed in,
                ' so each plot reflects only those values.
                objbatteryChargerCalculations = New clsBatteryChargerCalculations(plotBatteryChargerParams)
                ' DataBindY replaces the series' points with the array values and numbers the X
                ' values by position, so the Time axis counts samples.
                .Series(0).Points.DataBindY(objbatteryChargerCalculations.ReturnDataArray("VPACK"))
                .Series(1).Points.DataBindY(objbatteryChargerCalculations.ReturnDataArray("IINGRAPH"))
                .Series(2).Points.DataBindY(objbatteryChargerCalculations.ReturnDataArray("IBATTGRAPH"))

            End With


        Catch ex As Exception
        End Try

    End Sub



    ''' <summary>
    ''' Adds series to the chart each call, so it is meant to run once per chart before any
    ''' PlotChart call.
    ''' </summary>
    Public Sub LoadChart(ByVal _chart As Chart)

        Try

            With _chart
                .Titles.Add("Main")
                .Titles(0).Font = New Drawing.Font("Verdana", 10, FontStyle.Regular)
                .Titles(0).Text = "Battery Charging Algorithm"
                .Titles(0).Docking = Docking.Top

                ' Indexes 0 to 2, used below, refer to these three series only when the chart
                ' started with none; they are renamed below.
                .Series.Add("VPACK")
                .Series.Add("IINGRAPH")
                .Series.Add("IINCALC")

                '===== BACK COLOR OF THE WHOLE CHART AREA
                .BackColor = Drawing.Color.White
                '===== BORDER COLOR 
                .BorderlineColor = Drawing.Color.FromArgb(26, 59, 105)
                '===== BORDER STYLE 
                .BorderlineDashStyle = ChartDashStyle.Solid
                '===== BORDER WIDTH
                .BorderlineWidth = 2
                '===== DRAW A SKIN
                .BorderSkin.SkinStyle = BorderSkinStyle.Emboss
                .BorderSkin.BackColor = Drawing.Color.Gray
                .BorderSkin.BorderColor = Drawing.Color.Black
                .Legends.Add("Legend")
            End With

            With _chart.Legends(0)
                .TitleAlignment = StringAlignment.Center
                .TitleFont = New Drawing.Font("Verdana", 8, FontStyle.Regular)
                .Docking = Docking.Bottom
                .Alignment = StringAlignment.Center
                .BorderColor = Drawing.Color.Transparent
            End With

            ' Assumes the chart already has a chart area, since none is added here; without one
            ' the exception ends setup at this point.
            With _chart.ChartAreas(0)

                .BackColor = Drawing.Color.FromArgb(211, 223, 240)
                .BackGradientStyle = GradientStyle.TopBottom

                .AxisX.LineColor = Drawing.Color.LightGray
                .AxisX.ArrowStyle = AxisArrowStyle.None
                ' Positions are percentages of the chart area: X 9 plus Width 70 puts the plot
                ' between 9% and 79%, and Height 93 from Y 0 leaves the bottom 7% outside the
                ' plot.
                .InnerPlotPosition.Auto = False
                .InnerPlotPosition.X = 9
                .InnerPlotPosition.Y = 0
                .InnerPlotPosition.Width = 70
                .InnerPlotPosition.Height = 93

                .AxisX.Title = "Time"
                .AxisX.TitleFont = New Drawing.Font("Verdana", 10, FontStyle.Regular)
                .AxisX.LabelStyle.Font = New Drawing.Font("Verdana", 8, FontStyle.Regular)
                ' With sample indexes as X values, an interval of 100 puts a label every 100
                ' points.
                .AxisX.Interval = 100

                .AxisY.Interval = 1
                .AxisY.LineColor = Drawing.Color.LightGray
                .AxisY.MajorGrid.LineColor = Drawing.Color.Transparent
                .AxisY.ArrowStyle = AxisArrowStyle.None
                .AxisY.Title = "Voltage (V)"
                .AxisY.TitleFont = New Drawing.Font("Verdana", 10, FontStyle.Regular)
                .AxisY.LabelStyle.Font = New Drawing.Font("Verdana", 8, FontStyle.Regular)
                .AxisY2.LineColor = Drawing.Color.LightGray
                .AxisY2.Interval = 200
                .AxisY2.MajorGrid.LineColor = Drawing.Color.Transparent

                .AxisY2.ArrowStyle = AxisArrowStyle.None
                .AxisY2.Title = "Current (mA)"
                .AxisY2.TitleFont = New Drawing.Font("Verdana", 10, FontStyle.Regular)
                .AxisY2.LabelStyle.Font = New Drawing.Font("Verdana", 8, FontStyle.Regular)
                .AxisY2.TextOrientation = TextOrientation.Rotated270
                .AxisY2.IsLabelAutoFit = True
                .AxisY2.IntervalAutoMode = DataVisualization.Charting.IntervalAutoMode.VariableCount
                .AxisY2.Interval = 400
                .AxisY2.LabelAutoFitStyle = DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont

            End With

            With _chart.Series(0)
                .Color = Drawing.Color.Red
                .BorderWidth = 2
                .Name = "Battery Voltage"
                .ChartType = SeriesChartType.Line
            End With

            With _chart.Series(1)
                .Color = Drawing.Color.Green
                .BorderWidth = 2
                .Name = "Input Current"
                .ChartType = SeriesChartType.Line
                ' Both current series use the secondary axis titled in mA, keeping them apart from
                ' the voltage scale.
                .YAxisType = AxisType.Secondary
            End With

            With _chart.Series(2)
                .Color = Drawing.Color.Blue
                .BorderWidth = 2
                .Name = "Charge Current"
                .ChartType = SeriesChartType.Line
                .YAxisType = AxisType.Secondary
            End With


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Puts a "Termination Current" callout on the input-current series; the chart must already
    ''' hold points from PlotChart.
    ''' </summary>
    Private Sub AddAnnotation(ByVal frm As frmCharger)
        Dim constantVoltageCurrentDrawLabel As New DataVisualization.Charting.CalloutAnnotation
        ' Throws if _intTerminationCurrent is not a valid index into the series' points.
        constantVoltageCurrentDrawLabel.AnchorDataPoint = frm.Chart1.Series(1).Points(_intTerminationCurrent)
        constantVoltageCurrentDrawLabel.BackColor = Color.FromArgb(255, 255, 108)
        constantVoltageCurrentDrawLabel.Height = 5
        constantVoltageCurrentDrawLabel.Width = 7
        constantVoltageCurrentDrawLabel.LineWidth = 2
        constantVoltageCurrentDrawLabel.Text = "Termination Current"
        frm.Chart1.Annotations.Add(constantVoltageCurrentDrawLabel)
    End Sub
End Class
