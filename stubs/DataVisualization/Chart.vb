' Stands in for System.Windows.Forms.DataVisualization.Charting.Chart, whose Mono implementation
' throws NotImplementedException. It paints its titles, legends, the first chart area with its
' line series (AxisY on the left, AxisY2 on the right, points by index along AxisX) and callouts.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
        Public ReadOnly Property Titles As ChartNamedElementCollection(Of Title)
        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Annotations As ChartElementCollection(Of Annotation)
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public Property BorderlineColor As Color = Color.Black
        Public Property BorderlineDashStyle As ChartDashStyle
        Public Property BorderlineWidth As Integer = 1

        ''' <summary>
        ''' Series with an empty Color cycle through these four by their index in Series, whereas
        ''' the real Chart takes such colours from its Palette property.
        ''' </summary>
        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.Crimson}

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            ChartAreas = New ChartNamedElementCollection(Of ChartArea)(Me)
            Series = New ChartNamedElementCollection(Of Series)(Me)
            Titles = New ChartNamedElementCollection(Of Title)(Me)
            Legends = New ChartNamedElementCollection(Of Legend)(Me)
            Annotations = New ChartElementCollection(Of Annotation)(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Renders the chart at its size and saves it; Emf is saved as Png.</summary>
        Public Sub SaveImage(imageFileName As String, format As ChartImageFormat)
            Using bmp As New Bitmap(Math.Max(Width, 1), Math.Max(Height, 1))
                Using g = Graphics.FromImage(bmp)
                    Draw(g, New Rectangle(0, 0, bmp.Width, bmp.Height))
                End Using
                Select Case format
                    Case ChartImageFormat.Jpeg : bmp.Save(imageFileName, ImageFormat.Jpeg)
                    Case ChartImageFormat.Png, ChartImageFormat.Emf : bmp.Save(imageFileName, ImageFormat.Png)
                    Case ChartImageFormat.Gif : bmp.Save(imageFileName, ImageFormat.Gif)
                    Case ChartImageFormat.Tiff : bmp.Save(imageFileName, ImageFormat.Tiff)
                    Case Else : bmp.Save(imageFileName, ImageFormat.Bmp)
                End Select
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Draw(e.Graphics, ClientRectangle)
            MyBase.OnPaint(e)
        End Sub

        Private Function SeriesColor(s As Series) As Color
            Return If(s.Color.IsEmpty, Palette(Series.IndexOf(s) Mod Palette.Length), s.Color)
        End Function

        Private Sub Draw(g As Graphics, r As Rectangle)
            g.SmoothingMode = SmoothingMode.AntiAlias
            ' An Emboss skin is painted as a flat rectangle in the skin colours with a 6-pixel
            ' inset, not the bevelled frame the real Chart draws.
            If BorderSkin.SkinStyle = BorderSkinStyle.Emboss Then
                g.Clear(BorderSkin.BackColor)
                Using p As New Pen(BorderSkin.BorderColor)
                    g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
                End Using
                r.Inflate(-6, -6)
            End If
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, r)
            End Using
            If BorderlineDashStyle = ChartDashStyle.Solid AndAlso BorderlineWidth > 0 Then
                Using p As New Pen(BorderlineColor, BorderlineWidth)
                    g.DrawRectangle(p, r.X + BorderlineWidth \ 2, r.Y + BorderlineWidth \ 2, r.Width - BorderlineWidth, r.Height - BorderlineWidth)
                End Using
            End If
            r.Inflate(-BorderlineWidth - 3, -BorderlineWidth - 3)

            For Each t In Titles
                Dim h = CInt(g.MeasureString(t.Text, t.Font, r.Width).Height) + 2
                Dim tr = If(t.Docking = Docking.Top, New Rectangle(r.X, r.Y, r.Width, h), New Rectangle(r.X, r.Bottom - h, r.Width, h))
                Using fmt As New StringFormat With {.Alignment = StringAlignment.Center}, b As New SolidBrush(ForeColor)
                    g.DrawString(t.Text, t.Font, b, tr, fmt)
                End Using
                If t.Docking = Docking.Top Then r.Y += h
                r.Height -= h
            Next

            For Each lg In Legends
                Dim h = Font.Height + 6
                DrawLegend(g, lg, If(lg.Docking = Docking.Top, New Rectangle(r.X, r.Y, r.Width, h), New Rectangle(r.X, r.Bottom - h, r.Width, h)))
                If lg.Docking = Docking.Top Then r.Y += h
                r.Height -= h
            Next

            ' Any chart area after ChartAreas(0) is ignored here, whereas the real Chart lays out
            ' and draws every area in the collection.
            If ChartAreas.Count > 0 AndAlso r.Width > 0 AndAlso r.Height > 0 Then DrawArea(g, ChartAreas(0), r)
        End Sub

        Private Sub DrawLegend(g As Graphics, lg As Legend, r As Rectangle)
            Dim widths = Series.Select(Function(s) 28 + g.MeasureString(s.Name, Font).Width).ToList()
            Dim total = widths.Sum()
            Dim x = If(lg.Alignment = StringAlignment.Near, r.X, If(lg.Alignment = StringAlignment.Far, r.Right - total, r.X + (r.Width - total) / 2))
            Using border As New Pen(lg.BorderColor)
                g.DrawRectangle(border, x - 2, r.Y + 1, total + 4, r.Height - 2)
            End Using
            Dim mid = r.Y + r.Height / 2.0F
            For i = 0 To Series.Count - 1
                Using p As New Pen(SeriesColor(Series(i)), Series(i).BorderWidth), b As New SolidBrush(ForeColor)
                    g.DrawLine(p, x + 2, mid, x + 20, mid)
                    g.DrawString(Series(i).Name, Font, b, x + 24, mid - Font.Height / 2.0F)
                End Using
                x += widths(i)
            Next
        End Sub

        Private Sub DrawArea(g As Graphics, area As ChartArea, r As Rectangle)
            Dim ip = area.InnerPlotPosition
            Dim hasY2 = Series.Any(Function(s) s.YAxisType = AxisType.Secondary)
            Dim plot = If(ip.Auto,
                RectangleF.FromLTRB(r.X + r.Width * 0.12F, r.Y + r.Height * 0.04F, r.Right - r.Width * If(hasY2, 0.12F, 0.04F), r.Bottom - r.Height * 0.14F),
                New RectangleF(r.X + r.Width * ip.X / 100, r.Y + r.Height * ip.Y / 100, r.Width * ip.Width / 100, r.Height * ip.Height / 100))
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Exit Sub

            If area.BackGradientStyle = GradientStyle.TopBottom Then
                Using b As New LinearGradientBrush(RectangleF.Inflate(plot, 0, 1), area.BackColor, Color.White, LinearGradientMode.Vertical)
                    g.FillRectangle(b, plot)
                End Using
            Else
                Using b As New SolidBrush(area.BackColor)
                    g.FillRectangle(b, plot)
                End Using
            End If

            Dim n = If(Series.Count = 0, 0, Series.Max(Function(s) s.Points.Count))
            Dim valuesOf = Function(t As AxisType) Series.Where(Function(s) s.YAxisType = t).SelectMany(Function(s) s.Points.Select(Function(p) p.YValues(0)))
            Dim xs = area.AxisX.Range({0, Math.Max(n - 1, 1)})
            Dim ys = area.AxisY.Range(valuesOf(AxisType.Primary))
            Dim y2s = area.AxisY2.Range(valuesOf(AxisType.Secondary))
            DrawAxis(g, area.AxisX, xs, plot, 0)
            DrawAxis(g, area.AxisY, ys, plot, 1)
            If hasY2 Then DrawAxis(g, area.AxisY2, y2s, plot, 2)

            Dim toPoint = Function(s As Series, i As Integer)
                              Dim a = If(s.YAxisType = AxisType.Secondary, y2s, ys)
                              Return New PointF(plot.Left + CSng((i - xs(0)) / (xs(1) - xs(0))) * plot.Width,
                                                plot.Bottom - CSng((s.Points(i).YValues(0) - a(0)) / (a(1) - a(0))) * plot.Height)
                          End Function
            Dim state = g.Save()
            g.SetClip(plot)
            For Each s In Series
                If s.Points.Count < 2 Then Continue For
                Using p As New Pen(SeriesColor(s), s.BorderWidth)
                    g.DrawLines(p, Enumerable.Range(0, s.Points.Count).Select(Function(i) toPoint(s, i)).ToArray())
                End Using
            Next
            g.Restore(state)

            For Each an In Annotations
                For Each s In Series
                    Dim i = s.Points.IndexOf(an.AnchorDataPoint)
                    If i >= 0 Then an.Draw(g, toPoint(s, i), Size, Font)
                Next
            Next
        End Sub

        ''' <summary>Grid, labels, line and title of one axis; side 0 = bottom, 1 = left, 2 = right.</summary>
        Private Sub DrawAxis(g As Graphics, ax As Axis, a As Double(), plot As RectangleF, side As Integer)
            Dim f = ax.LabelStyle.Font, labelSize As SizeF
            Using grid As New Pen(ax.MajorGrid.LineColor), line As New Pen(ax.LineColor), b As New SolidBrush(ForeColor)
                For k = 0 To CInt(Math.Round((a(1) - a(0)) / a(2)))
                    Dim v = a(0) + k * a(2), t = CSng(k * a(2) / (a(1) - a(0)))
                    Dim s = v.ToString("G6"), sz = g.MeasureString(s, f)
                    labelSize = New SizeF(Math.Max(labelSize.Width, sz.Width), Math.Max(labelSize.Height, sz.Height))
                    If side = 0 Then
                        Dim x = plot.Left + t * plot.Width
                        g.DrawLine(grid, x, plot.Top, x, plot.Bottom)
                        g.DrawString(s, f, b, x - sz.Width / 2, plot.Bottom + 2)
                    Else
                        Dim y = plot.Bottom - t * plot.Height
                        g.DrawLine(grid, plot.Left, y, plot.Right, y)
                        g.DrawString(s, f, b, If(side = 1, plot.Left - sz.Width - 2, plot.Right + 2), y - sz.Height / 2)
                    End If
                Next
                Select Case side
                    Case 0 : g.DrawLine(line, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                    Case 1 : g.DrawLine(line, plot.Left, plot.Top, plot.Left, plot.Bottom)
                    Case Else : g.DrawLine(line, plot.Right, plot.Top, plot.Right, plot.Bottom)
                End Select
                If ax.Title = "" Then Exit Sub
                Dim tsz = g.MeasureString(ax.Title, ax.TitleFont)
                If side = 0 Then
                    g.DrawString(ax.Title, ax.TitleFont, b, plot.Left + (plot.Width - tsz.Width) / 2, plot.Bottom + labelSize.Height + 2)
                Else
                    Dim state = g.Save()
                    g.TranslateTransform(If(side = 1, plot.Left - labelSize.Width - 4 - tsz.Height, plot.Right + labelSize.Width + 4),
                                         plot.Top + (plot.Height + tsz.Width) / 2)
                    g.RotateTransform(270)
                    g.DrawString(ax.Title, ax.TitleFont, b, 0, 0)
                    g.Restore(state)
                End If
            End Using
        End Sub

    End Class

End Namespace
