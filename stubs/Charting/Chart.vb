' Stand-in for the framework's chart control, which Mono does not implement: only the members this
' program uses, drawn plainly. This file holds the control itself: drawing, saving a picture and
' exporting the points.

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' A control that draws each series as a line over its chart area, with a legend beside it.
    ''' Points may be added from any thread; the control then redraws on its own thread.
    ''' </summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Friend Shared ReadOnly DefaultChartFont As New Font(FontFamily.GenericSansSerif, 8.0F)

        ' Colours for series whose Color is left empty, taken by the series' position.
        Private Shared ReadOnly SeriesColors As Color() = {
            Color.DodgerBlue, Color.Orange, Color.LimeGreen, Color.OrangeRed, Color.Orchid, Color.Gold}

        Private _initializing As Boolean

        Public Sub New()
            ChartAreas.Owner = Me
            Legends.Owner = Me
            Series.Owner = Me
            DataManipulator = New DataManipulator(Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public ReadOnly Property ChartAreas As New ChartAreaCollection()
        Public ReadOnly Property Legends As New LegendCollection()
        Public ReadOnly Property Series As New SeriesCollection()
        Public ReadOnly Property DataManipulator As DataManipulator

        ' Kept only so the designer code can set them; not drawn.
        Public Property BackImageAlignment As ChartImageAlignmentStyle = ChartImageAlignmentStyle.TopLeft
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BorderlineColor As Color = Color.Black
        Public Property Palette As ChartColorPalette = ChartColorPalette.None

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Redraw()
        End Sub

        ''' <summary>Writes the chart as drawn on screen to a file, through a FileStream.</summary>
        Public Sub SaveImage(imageFileName As String, format As ImageFormat)
            Using bmp As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
                Using g = Graphics.FromImage(bmp)
                    Render(g, New Rectangle(0, 0, bmp.Width, bmp.Height))
                End Using
                Using fs As New IO.FileStream(imageFileName, IO.FileMode.Create)
                    bmp.Save(fs, format)
                End Using
            End Using
        End Sub

        ' Asks for a repaint; safe from any thread.
        Friend Sub Redraw()
            If _initializing OrElse Not IsHandleCreated OrElse IsDisposed Then Return
            Try
                If InvokeRequired Then
                    BeginInvoke(New MethodInvoker(AddressOf Invalidate))
                Else
                    Invalidate()
                End If
            Catch ex As InvalidOperationException
                ' The window is going away: nothing left to redraw.
            End Try
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Try
                Render(e.Graphics, ClientRectangle)
            Catch ex As Exception
                ' A drawing fault must not stop the program that owns the chart.
                Diagnostics.Trace.WriteLine("Chart " & Name & " could not be drawn: " & ex.Message)
            End Try
            MyBase.OnPaint(e)
        End Sub

        Private Sub Render(g As Graphics, bounds As Rectangle)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
            Using back As New SolidBrush(BackColor)
                g.FillRectangle(back, bounds)
            End Using
            Dim room As RectangleF = bounds
            ' Legends not docked to an existing area take room from the whole chart first.
            For Each lg As Legend In Legends
                If ChartAreas.Find(lg.DockedToChartArea) Is Nothing Then PlaceLegend(g, lg, room)
            Next
            If ChartAreas.Count = 0 Then Return
            Dim h = room.Height / ChartAreas.Count
            For i = 0 To ChartAreas.Count - 1
                Dim area = ChartAreas(i)
                Dim areaRoom As New RectangleF(room.X, room.Y + i * h, room.Width, h)
                For Each lg As Legend In Legends
                    If lg.DockedToChartArea = area.Name Then PlaceLegend(g, lg, areaRoom)
                Next
                DrawArea(g, area, areaRoom)
            Next
        End Sub

        Private Function SeriesColor(s As Series) As Color
            If Not s.Color.IsEmpty Then Return s.Color
            Return SeriesColors(Math.Max(0, Series.IndexOf(s)) Mod SeriesColors.Length)
        End Function

        Private Shared Function LegendLabel(s As Series) As String
            Return If(String.IsNullOrEmpty(s.LegendText), s.Name, s.LegendText)
        End Function

        ' Draws a legend on its side (left or right) of room and takes the space it used from room.
        Private Sub PlaceLegend(g As Graphics, lg As Legend, ByRef room As RectangleF)
            Dim items As New List(Of Series)()
            For Each s As Series In Series
                Dim legendName = If(s.Legend = "", Legends(0).Name, s.Legend)
                If legendName = lg.Name Then items.Add(s)
            Next
            If items.Count = 0 Then Return

            Dim lineHeight = lg.Font.GetHeight(g) + 2
            Const swatch As Single = 12
            Dim textWidth = 0F
            For Each s In items
                textWidth = Math.Max(textWidth, g.MeasureString(LegendLabel(s), lg.Font).Width)
            Next
            Dim w = Math.Min(swatch + textWidth + 14, room.Width / 2)
            Dim h = Math.Min(items.Count * lineHeight + 6, room.Height)
            Dim box As New RectangleF(room.X, Align(room.Y, room.Height, h, lg.Alignment), w, h)
            If lg.Docking = Docking.Left Then room.X += w Else box.X = room.Right - w
            room.Width -= w

            If lg.BackColor.A > 0 Then
                Using back As New SolidBrush(lg.BackColor)
                    g.FillRectangle(back, box)
                End Using
            End If
            Using text As New SolidBrush(lg.ForeColor)
                For i = 0 To items.Count - 1
                    Dim y = box.Y + 3 + i * lineHeight
                    Using swatchBrush As New SolidBrush(SeriesColor(items(i)))
                        g.FillRectangle(swatchBrush, box.X + 4, y + lineHeight / 2 - 3, swatch, 5)
                    End Using
                    g.DrawString(LegendLabel(items(i)), lg.Font, text, box.X + 8 + swatch, y)
                Next
            End Using
        End Sub

        Private Shared Function Align(start As Single, length As Single, size As Single, alignment As StringAlignment) As Single
            Select Case alignment
                Case StringAlignment.Center : Return start + (length - size) / 2
                Case StringAlignment.Far : Return start + length - size
                Case Else : Return start
            End Select
        End Function

        ' Draws one area in room: background, grid, axis lines, labels and its series.
        Private Sub DrawArea(g As Graphics, area As ChartArea, room As RectangleF)
            Dim plotted As New List(Of Series)()
            Dim data As New List(Of DataPoint())()
            Dim n = 0
            For Each s As Series In Series
                If If(s.ChartArea = "", ChartAreas(0).Name, s.ChartArea) = area.Name Then
                    plotted.Add(s)
                    data.Add(s.Points.Snapshot())
                    n = Math.Max(n, data(data.Count - 1).Length)
                End If
            Next

            ' Y range: the axis' own bounds where set, else the data's widened to a round step.
            Dim lo = area.AxisY.Minimum, hi = area.AxisY.Maximum
            Dim dataMin = Double.PositiveInfinity, dataMax = Double.NegativeInfinity
            For Each pts In data
                For Each p In pts
                    Dim v = FirstY(p)
                    If Not Double.IsNaN(v) Then
                        dataMin = Math.Min(dataMin, v)
                        dataMax = Math.Max(dataMax, v)
                    End If
                Next
            Next
            If dataMin > dataMax Then dataMin = 0 : dataMax = 1
            If dataMin = dataMax Then dataMin -= 1 : dataMax += 1
            Dim a = If(Double.IsNaN(lo), dataMin, lo), b = If(Double.IsNaN(hi), dataMax, hi)
            If Not b > a Then b = a + 1
            Dim stepSize = RoundStep((b - a) / 4)
            lo = If(Double.IsNaN(lo), Math.Floor(a / stepSize) * stepSize, a)
            hi = If(Double.IsNaN(hi), Math.Ceiling(b / stepSize) * stepSize, b)
            If Not hi > lo Then hi = lo + stepSize

            ' Horizontal grid lines and labels at the multiples of the step.
            Dim yFont = area.AxisY.LabelStyle.Font, xFont = area.AxisX.LabelStyle.Font
            Dim yValues As New List(Of Double)()
            Dim labelWidth = 0F
            For k = Math.Ceiling(lo / stepSize - 0.000001) To Math.Floor(hi / stepSize + 0.000001)
                yValues.Add(k * stepSize)
                labelWidth = Math.Max(labelWidth, g.MeasureString(YLabel(k * stepSize), yFont).Width)
            Next
            Dim xLabelHeight = xFont.GetHeight(g)
            Dim plot As New RectangleF(room.X + labelWidth + 4, room.Y + 6,
                                       room.Width - labelWidth - 14, room.Height - xLabelHeight - 12)
            If plot.Width < 4 OrElse plot.Height < 4 Then Return

            If area.BackColor.A > 0 Then
                Using back As New SolidBrush(area.BackColor)
                    g.FillRectangle(back, plot)
                End Using
            End If
            For i = 0 To 4
                Dim x = plot.Left + plot.Width * i / 4
                DrawGridLine(g, area.AxisX.MajorGrid, x, plot.Top, x, plot.Bottom)
            Next
            Using yText As New SolidBrush(area.AxisY.LabelStyle.ForeColor)
                For Each v In yValues
                    Dim y = CSng(plot.Bottom - (v - lo) / (hi - lo) * plot.Height)
                    DrawGridLine(g, area.AxisY.MajorGrid, plot.Left, y, plot.Right, y)
                    Dim size = g.MeasureString(YLabel(v), yFont)
                    g.DrawString(YLabel(v), yFont, yText, plot.Left - 2 - size.Width, y - size.Height / 2)
                Next
            End Using

            ' X labels: the X values of the longest series under the vertical grid lines.
            If n > 0 Then
                Dim longest = data.Find(Function(pts) pts.Length = n)
                Dim last = -1
                Using xText As New SolidBrush(area.AxisX.LabelStyle.ForeColor)
                    For i = 0 To 4
                        Dim index = CInt(Math.Round((n - 1) * i / 4))
                        If index = last Then Continue For
                        last = index
                        Dim label = Convert.ToString(longest(index).XValue, CultureInfo.InvariantCulture)
                        Dim width = g.MeasureString(label, xFont).Width
                        Dim left = Math.Max(room.Left, Math.Min(XAt(index, n, plot) - width / 2, room.Right - width))
                        g.DrawString(label, xFont, xText, left, plot.Bottom + 3)
                    Next
                End Using
            End If

            DrawAxisLine(g, area.AxisY.LineColor, plot.Left, plot.Top, plot.Left, plot.Bottom)
            DrawAxisLine(g, area.AxisX.LineColor, plot.Left, plot.Bottom, plot.Right, plot.Bottom)

            Dim state = g.Save()
            g.SetClip(plot)
            For k = 0 To plotted.Count - 1
                DrawLine(g, SeriesColor(plotted(k)), data(k), n, plot, lo, hi)
            Next
            g.Restore(state)
        End Sub

        ' The smallest of 1, 2, 2.5 and 5 times a power of ten that is at least raw.
        Private Shared Function RoundStep(raw As Double) As Double
            Dim power = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each m In {1.0, 2.0, 2.5, 5.0}
                If m * power >= raw Then Return m * power
            Next
            Return 10 * power
        End Function

        Private Shared Function YLabel(v As Double) As String
            Return v.ToString("0.###", CultureInfo.InvariantCulture)
        End Function

        ' The first Y value, or NaN where there is none or it is too large to draw.
        Private Shared Function FirstY(p As DataPoint) As Double
            If p.YValues Is Nothing OrElse p.YValues.Length = 0 Then Return Double.NaN
            Dim v = p.YValues(0)
            Return If(Math.Abs(v) > 1.0E+15, Double.NaN, v)
        End Function

        ' Points are spaced evenly by index across the plot.
        Private Shared Function XAt(index As Integer, n As Integer, plot As RectangleF) As Single
            If n <= 1 Then Return plot.Left
            Return plot.Left + plot.Width * index / (n - 1)
        End Function

        ' Draws the points as a line, broken where a value is missing; a lone point becomes a dot.
        Private Shared Sub DrawLine(g As Graphics, color As Color, pts As DataPoint(), n As Integer,
                                    plot As RectangleF, lo As Double, hi As Double)
            Dim run As New List(Of PointF)()
            Using pen As New Pen(color, 1.5F), dot As New SolidBrush(color)
                For i = 0 To pts.Length
                    Dim v = If(i < pts.Length, FirstY(pts(i)), Double.NaN)
                    If Not Double.IsNaN(v) Then
                        Dim y = plot.Bottom - (v - lo) / (hi - lo) * plot.Height
                        y = Math.Max(plot.Top - plot.Height, Math.Min(plot.Bottom + plot.Height, y))
                        run.Add(New PointF(XAt(i, n, plot), CSng(y)))
                    ElseIf run.Count = 1 Then
                        g.FillEllipse(dot, run(0).X - 1.5F, run(0).Y - 1.5F, 3, 3)
                        run.Clear()
                    ElseIf run.Count > 1 Then
                        g.DrawLines(pen, run.ToArray())
                        run.Clear()
                    End If
                Next
            End Using
        End Sub

        Private Shared Sub DrawGridLine(g As Graphics, grid As Grid, x1 As Single, y1 As Single, x2 As Single, y2 As Single)
            If Not grid.Enabled OrElse grid.LineDashStyle = ChartDashStyle.NotSet OrElse grid.LineColor.A = 0 Then Return
            Using pen As New Pen(grid.LineColor)
                Select Case grid.LineDashStyle
                    Case ChartDashStyle.Dot : pen.DashStyle = DashStyle.Dot
                    Case ChartDashStyle.Dash : pen.DashStyle = DashStyle.Dash
                End Select
                g.DrawLine(pen, x1, y1, x2, y2)
            End Using
        End Sub

        Private Shared Sub DrawAxisLine(g As Graphics, color As Color, x1 As Single, y1 As Single, x2 As Single, y2 As Single)
            If color.A = 0 Then Return
            Using pen As New Pen(color)
                g.DrawLine(pen, x1, y1, x2, y2)
            End Using
        End Sub
    End Class

    ''' <summary>Hands out a chart's points as data tables.</summary>
    Public Class DataManipulator
        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        ''' <summary>
        ''' One table per series, named after it, with columns X (the X value as given) and
        ''' Y (the first Y value, NaN where it was not a number): one row per point, in order.
        ''' </summary>
        Public Function ExportSeriesValues() As DataSet
            Dim result As New DataSet()
            For Each s As Series In _chart.Series
                Dim table = result.Tables.Add(s.Name)
                table.Columns.Add("X", GetType(Object))
                table.Columns.Add("Y", GetType(Double))
                For Each p In s.Points.Snapshot()
                    Dim y = If(p.YValues Is Nothing OrElse p.YValues.Length = 0, Double.NaN, p.YValues(0))
                    table.Rows.Add(If(p.XValue, DBNull.Value), y)
                Next
            Next
            Return result
        End Function
    End Class

End Namespace
