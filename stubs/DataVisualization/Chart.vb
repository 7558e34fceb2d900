' Stand-in for System.Windows.Forms.DataVisualization.Charting, written because Mono's
' assembly throws NotImplementedException (at Chart.BeginInit, which InitializeComponent
' calls). The Chart control keeps its areas, series, legends and titles, and draws them
' simply: titles on top, legends, then for each area its axes scaled to the points (or to
' the axis Minimum/Maximum when set) and each series as a line, dots, bars, a stacked area
' or a pie.

Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As NamedCollection(Of ChartArea)
        Public ReadOnly Property Legends As NamedCollection(Of Legend)
        Public ReadOnly Property Series As NamedCollection(Of Series)
        Public ReadOnly Property Titles As NamedCollection(Of Title)

        ' Couleurs des séries sans Color, et des parts d'un camembert, dans l'ordre.
        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen,
            Color.Firebrick, Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.SaddleBrown}

        Private mInitialising As Boolean
        Private mRedrawPending As Boolean

        Public Sub New()
            ChartAreas = New NamedCollection(Of ChartArea)(Me, Function(a) a.Name)
            Legends = New NamedCollection(Of Legend)(Me, Function(l) l.Name)
            Series = New NamedCollection(Of Charting.Series)(Me, Function(s) s.Name)
            Titles = New NamedCollection(Of Title)(Me, Function(t) t.Name)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInitialising = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInitialising = False
            Redraw()
        End Sub

        ''' <summary>Asks for one repaint, however many points are added before it happens.</summary>
        Friend Sub Redraw()
            If mInitialising OrElse mRedrawPending OrElse Not IsHandleCreated Then Return
            mRedrawPending = True
            Invalidate()
        End Sub

        ''' <summary>
        ''' A series without a Color takes its colour from this fixed list of eight, chosen by its
        ''' position among the series, whereas the library's Chart colours such series from its
        ''' default BrightPastel palette.
        ''' </summary>
        Private Function SeriesColor(s As Charting.Series) As Color
            If Not s.Color.IsEmpty Then Return s.Color
            Return Palette(Math.Max(0, Series.IndexOf(s)) Mod Palette.Length)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            mRedrawPending = False
            If mInitialising Then Return
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim zone As RectangleF = ClientRectangle
            zone.Inflate(-4, -4)

            ' Titres, les uns sous les autres en haut (un titre sans texte ne montre rien)
            For Each t In Titles
                If String.IsNullOrEmpty(t.Text) Then Continue For
                Dim f = If(t.Font, Font)
                Dim h = g.MeasureString(t.Text, f).Height
                Using sf As New StringFormat() With {.Alignment = HorizontalPart(t.Alignment)}
                    g.DrawString(t.Text, f, Brushes.Black, New RectangleF(zone.X, zone.Y, zone.Width, h), sf)
                End Using
                zone.Y += h : zone.Height -= h
            Next

            For Each lg In Legends
                If lg.Enabled Then zone = DrawLegend(g, lg, zone)
            Next

            ' Zones : placées en % du graphique, ou empilées dans la place restante
            Dim autoCount = 0
            For Each area In ChartAreas
                If area.Position.Auto Then autoCount += 1
            Next
            Dim k = 0
            For Each area In ChartAreas
                Dim r As RectangleF
                If area.Position.Auto Then
                    Dim h = zone.Height / autoCount
                    r = New RectangleF(zone.X, zone.Y + k * h, zone.Width, h)
                    k += 1
                Else
                    Dim p = area.Position
                    r = New RectangleF(Width * p.X / 100, Height * p.Y / 100, Width * p.Width / 100, Height * p.Height / 100)
                End If
                DrawArea(g, area, r)
            Next
        End Sub

        Private Shared Function HorizontalPart(a As ContentAlignment) As StringAlignment
            Select Case a
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                    Return StringAlignment.Near
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    Return StringAlignment.Far
                Case Else
                    Return StringAlignment.Center
            End Select
        End Function

        ' ---------------------------------------------------------------- Légende

        ''' <summary>Draws a legend at the top or on the right and returns the space left.</summary>
        Private Function DrawLegend(g As Graphics, lg As Legend, zone As RectangleF) As RectangleF
            ' Une ligne par série de cette légende, ou par part d'un camembert
            Dim entries As New List(Of Tuple(Of String, Color))
            For Each s In Series
                Dim target = If(s.Legend = "", Legends(0), Legends.Find(s.Legend))
                If target IsNot lg Then Continue For
                If s.ChartType = SeriesChartType.Pie Then
                    For i = 0 To s.Points.Count - 1
                        Dim text = If(s.Points(i).Label = "", CStr(i + 1), s.Points(i).Label)
                        entries.Add(Tuple.Create(text, Palette(i Mod Palette.Length)))
                    Next
                Else
                    entries.Add(Tuple.Create(If(s.LegendText = "", s.Name, s.LegendText), SeriesColor(s)))
                End If
            Next
            If entries.Count = 0 Then Return zone

            Dim lineH = g.MeasureString("Ag", Font).Height
            Dim box = lineH * 0.7F
            Dim widths As New List(Of Single)
            Dim maxW, totalW As Single
            For Each en In entries
                Dim w = box + 4 + g.MeasureString(en.Item1, Font).Width + 8
                widths.Add(w) : maxW = Math.Max(maxW, w) : totalW += w
            Next

            ' Only Top docking is drawn at the top; any other docking, including Bottom and Left,
            ' is drawn on the right, whereas the library places the legend on the side that
            ' Docking names.
            If lg.Docking = Docking.Top Then
                Dim x = zone.X + Shift(lg.Alignment, zone.Width - totalW)
                For i = 0 To entries.Count - 1
                    DrawLegendEntry(g, entries(i), x, zone.Y, widths(i), lineH, box)
                    x += widths(i)
                Next
                zone.Y += lineH + 4 : zone.Height -= lineH + 4
            Else
                Dim w = Math.Min(maxW, zone.Width * 0.5F)
                Dim y = zone.Y + Shift(lg.Alignment, zone.Height - entries.Count * lineH)
                For Each en In entries
                    DrawLegendEntry(g, en, zone.Right - w, y, w, lineH, box)
                    y += lineH
                Next
                zone.Width -= w + 4
            End If
            Return zone
        End Function

        Private Shared Function Shift(a As StringAlignment, free As Single) As Single
            If free <= 0 OrElse a = StringAlignment.Near Then Return 0
            Return If(a = StringAlignment.Center, free / 2, free)
        End Function

        Private Sub DrawLegendEntry(g As Graphics, en As Tuple(Of String, Color), x As Single, y As Single,
                                    w As Single, lineH As Single, box As Single)
            Using b As New SolidBrush(en.Item2)
                g.FillRectangle(b, x, y + (lineH - box) / 2, box, box)
            End Using
            Using sf As New StringFormat(StringFormatFlags.NoWrap) With {.Trimming = StringTrimming.EllipsisCharacter}
                g.DrawString(en.Item1, Font, Brushes.Black, New RectangleF(x + box + 4, y, w - box - 4, lineH), sf)
            End Using
        End Sub

        ' ---------------------------------------------------------------- Zone de tracé

        ''' <summary>Points of one series ready to draw: X, top and bottom (bottom is 0 unless stacked).</summary>
        Private Class SeriesData
            Public Series As Charting.Series
            Public X, Top, Bottom As Double()
        End Class

        ''' <summary>Smallest and largest values seen, then the bounds the axis will show.</summary>
        Private Class Range
            Public Min As Double = Double.PositiveInfinity
            Public Max As Double = Double.NegativeInfinity

            Public Sub Include(v As Double)
                If Double.IsNaN(v) OrElse Double.IsInfinity(v) Then Return
                Min = Math.Min(Min, v) : Max = Math.Max(Max, v)
            End Sub

            ''' <summary>The axis' own Minimum/Maximum when set, else the data widened to a round step.</summary>
            Public Sub Resolve(axis As Axis, margin As Double)
                If Min > Max Then Min = 0 : Max = 1
                Min -= margin : Max += margin
                If Min = Max Then Min -= 1 : Max += 1
                Dim stepV = NiceStep((Max - Min) / AutoSteps)
                Min = If(Double.IsNaN(axis.Minimum), Math.Floor(Min / stepV + 0.000000001) * stepV, axis.Minimum)
                Max = If(Double.IsNaN(axis.Maximum), Math.Ceiling(Max / stepV - 0.000000001) * stepV, axis.Maximum)
                If Max <= Min Then Max = Min + 1
            End Sub
        End Class

        ' Nombre approximatif de pas d'un axe dont l'intervalle est automatique.
        Private Const AutoSteps As Integer = 8

        ''' <summary>1, 2 or 5 times a power of ten, at least raw.</summary>
        Private Shared Function NiceStep(raw As Double) As Double
            If raw <= 0 OrElse Double.IsNaN(raw) OrElse Double.IsInfinity(raw) Then Return 1
            Dim mag = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            Dim n = raw / mag
            Return If(n <= 1, 1, If(n <= 2, 2, If(n <= 5, 5, 10))) * mag
        End Function

        ''' <summary>Multiples of stepV between min and max; the step is widened if it would give too many.</summary>
        Private Shared Function Ticks(r As Range, stepV As Double) As List(Of Double)
            If stepV <= 0 OrElse (r.Max - r.Min) / stepV > 50 Then stepV = NiceStep((r.Max - r.Min) / AutoSteps)
            Dim list As New List(Of Double)
            Dim i = Math.Ceiling(r.Min / stepV - 0.000000001)
            While i * stepV <= r.Max + stepV * 0.000000001
                list.Add(Math.Round(i * stepV, 10))
                i += 1
            End While
            Return list
        End Function

        Private Shared Function LabelStep(axis As Axis) As Double
            Return If(axis.LabelStyle.Interval > 0, axis.LabelStyle.Interval, axis.Interval)
        End Function

        Private Shared Function GridStep(axis As Axis) As Double
            Return If(axis.MajorGrid.Interval > 0, axis.MajorGrid.Interval, LabelStep(axis))
        End Function

        Private Sub DrawArea(g As Graphics, area As ChartArea, r As RectangleF)
            Dim first = ChartAreas.IndexOf(area) = 0
            Dim data As New List(Of SeriesData)
            Dim cumul As New Dictionary(Of String, List(Of Double))   ' sommes des séries empilées, par indice
            Dim rx As New Range(), ry As New Range(), ry2 As New Range()
            Dim hasY2 = False, hasBars = False, columns = 0
            Dim dx = Double.MaxValue                                  ' plus petit écart entre deux X de barres

            For Each s In Series
                If Not (s.ChartArea = area.Name OrElse (s.ChartArea = "" AndAlso first)) Then Continue For
                If s.ChartType = SeriesChartType.Pie Then DrawPie(g, s, r) : Return
                Dim n = s.Points.Count
                Dim d As New SeriesData With {.Series = s, .X = New Double(n - 1) {}, .Top = New Double(n - 1) {}, .Bottom = New Double(n - 1) {}}
                Dim indexed = True
                For Each p In s.Points
                    If p.XValue <> 0 Then indexed = False
                Next
                Dim stacked = s.ChartType = SeriesChartType.StackedColumn OrElse s.ChartType = SeriesChartType.StackedArea
                Dim bars = s.ChartType = SeriesChartType.Column OrElse s.ChartType = SeriesChartType.StackedColumn
                Dim key = s.ChartType.ToString() & s.YAxisType.ToString()
                If stacked AndAlso Not cumul.ContainsKey(key) Then cumul(key) = New List(Of Double)
                Dim ry_ = If(s.YAxisType = AxisType.Secondary, ry2, ry)
                For i = 0 To n - 1
                    d.X(i) = If(indexed, i + 1, s.Points(i).XValue)
                    d.Top(i) = s.Points(i).YValue
                    If stacked Then
                        Dim c = cumul(key)
                        While c.Count <= i : c.Add(0) : End While
                        d.Bottom(i) = c(i)
                        d.Top(i) += c(i)
                        c(i) = d.Top(i)
                    End If
                    rx.Include(d.X(i))
                    ry_.Include(d.Top(i))
                    If s.ChartType <> SeriesChartType.Line AndAlso s.ChartType <> SeriesChartType.Point Then ry_.Include(d.Bottom(i))
                    If bars AndAlso i > 0 AndAlso d.X(i) <> d.X(i - 1) Then dx = Math.Min(dx, Math.Abs(d.X(i) - d.X(i - 1)))
                Next
                If s.YAxisType = AxisType.Secondary Then hasY2 = True
                If bars Then hasBars = True
                If s.ChartType = SeriesChartType.Column Then columns += 1
                data.Add(d)
            Next
            If dx = Double.MaxValue Then dx = 1

            rx.Resolve(area.AxisX, If(hasBars, dx / 2, 0))
            ry.Resolve(area.AxisY, 0)
            ry2.Resolve(area.AxisY2, 0)
            Dim ticksX = Ticks(rx, LabelStep(area.AxisX))
            Dim ticksY = Ticks(ry, LabelStep(area.AxisY))
            Dim ticksY2 = Ticks(ry2, LabelStep(area.AxisY2))

            ' Marges : libellés et titres des axes autour du rectangle de tracé
            Dim fx = If(area.AxisX.LabelStyle.Font, Font), fy = If(area.AxisY.LabelStyle.Font, Font)
            Dim fy2 = If(area.AxisY2.LabelStyle.Font, Font)
            Dim lineH = g.MeasureString("0", fx).Height
            Dim plot = RectangleF.FromLTRB(
                r.Left + LabelsWidth(g, ticksY, fy) + 6 + TitleHeight(g, area.AxisY),
                r.Top + lineH / 2,
                r.Right - If(hasY2, LabelsWidth(g, ticksY2, fy2) + 6 + TitleHeight(g, area.AxisY2), 10),
                r.Bottom - lineH - 4 - TitleHeight(g, area.AxisX))
            If plot.Width < 10 OrElse plot.Height < 10 Then Return

            Dim mapX = Function(v As Double) Clamp(plot.Left + (v - rx.Min) / (rx.Max - rx.Min) * plot.Width)
            Dim mapY = Function(v As Double, ra As Range) Clamp(plot.Bottom - (v - ra.Min) / (ra.Max - ra.Min) * plot.Height)

            ' Grille
            If area.AxisX.MajorGrid.Enabled Then
                Using pen As New Pen(area.AxisX.MajorGrid.LineColor)
                    For Each v In Ticks(rx, GridStep(area.AxisX))
                        g.DrawLine(pen, mapX(v), plot.Top, mapX(v), plot.Bottom)
                    Next
                End Using
            End If
            If area.AxisY.MajorGrid.Enabled Then
                Using pen As New Pen(area.AxisY.MajorGrid.LineColor)
                    For Each v In Ticks(ry, GridStep(area.AxisY))
                        g.DrawLine(pen, plot.Left, mapY(v, ry), plot.Right, mapY(v, ry))
                    Next
                End Using
            End If

            ' Séries, limitées au rectangle de tracé
            g.SetClip(plot)
            Dim slot = 0
            For Each d In data
                Dim s = d.Series
                Dim ra = If(s.YAxisType = AxisType.Secondary, ry2, ry)
                Dim n = d.X.Length
                If n = 0 Then Continue For
                Dim tops(n - 1) As PointF
                For i = 0 To n - 1
                    tops(i) = New PointF(mapX(d.X(i)), mapY(d.Top(i), ra))
                Next
                Using pen As New Pen(SeriesColor(s), 1.5F), brush As New SolidBrush(SeriesColor(s))
                    ' Only Line, Point, StackedArea, Column and StackedColumn are drawn here, with
                    ' Pie handled earlier; series of any other chart type draw nothing, whereas
                    ' the library draws every chart type it defines.
                    Select Case s.ChartType
                        Case SeriesChartType.Line
                            If n >= 2 Then g.DrawLines(pen, tops)
                        Case SeriesChartType.Point
                            Dim m As Single = Math.Max(1, s.MarkerSize)
                            For Each p In tops
                                g.FillEllipse(brush, p.X - m / 2, p.Y - m / 2, m, m)
                            Next
                        Case SeriesChartType.StackedArea
                            Dim outline As New List(Of PointF)(tops)
                            For i = n - 1 To 0 Step -1
                                outline.Add(New PointF(tops(i).X, mapY(d.Bottom(i), ra)))
                            Next
                            g.FillPolygon(brush, outline.ToArray())
                        Case SeriesChartType.Column, SeriesChartType.StackedColumn
                            ' Barres côte à côte (Column) ou les unes sur les autres (StackedColumn)
                            Dim full = CSng(0.8 * dx / (rx.Max - rx.Min) * plot.Width)
                            Dim w = If(s.ChartType = SeriesChartType.Column, full / columns, full)
                            Dim offset = If(s.ChartType = SeriesChartType.Column, -full / 2 + slot * w, -full / 2)
                            For i = 0 To n - 1
                                Dim y0 = mapY(d.Bottom(i), ra)
                                g.FillRectangle(brush, tops(i).X + offset, Math.Min(y0, tops(i).Y), w, Math.Abs(y0 - tops(i).Y))
                            Next
                            If s.ChartType = SeriesChartType.Column Then slot += 1
                    End Select
                End Using
            Next
            g.ResetClip()

            ' Axes, libellés et titres
            g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            Using center As New StringFormat() With {.Alignment = StringAlignment.Center},
                  far As New StringFormat() With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center},
                  near As New StringFormat() With {.LineAlignment = StringAlignment.Center}
                For Each v In ticksX
                    g.DrawString(Label(v), fx, Brushes.Black, mapX(v), plot.Bottom + 2, center)
                Next
                For Each v In ticksY
                    g.DrawString(Label(v), fy, Brushes.Black, plot.Left - 3, mapY(v, ry), far)
                Next
                If hasY2 Then
                    g.DrawLine(Pens.Black, plot.Right, plot.Top, plot.Right, plot.Bottom)
                    For Each v In ticksY2
                        g.DrawString(Label(v), fy2, Brushes.Black, plot.Right + 3, mapY(v, ry2), near)
                    Next
                End If
                If area.AxisX.Title <> "" Then
                    g.DrawString(area.AxisX.Title, If(area.AxisX.TitleFont, Font), Brushes.Black,
                                 plot.Left + plot.Width / 2, plot.Bottom + lineH + 4, center)
                End If
            End Using
            Dim midY = plot.Top + plot.Height / 2
            DrawVerticalTitle(g, area.AxisY, r.Left + TitleHeight(g, area.AxisY) / 2, midY)
            If hasY2 Then DrawVerticalTitle(g, area.AxisY2, r.Right - TitleHeight(g, area.AxisY2) / 2, midY)
        End Sub

        ''' <summary>Keeps a pixel coordinate within what GDI+ accepts.</summary>
        Private Shared Function Clamp(v As Double) As Single
            Return CSng(Math.Max(-100000.0, Math.Min(100000.0, v)))
        End Function

        Private Shared Function Label(v As Double) As String
            Return v.ToString("G10", Globalization.CultureInfo.CurrentCulture)
        End Function

        Private Shared Function LabelsWidth(g As Graphics, ticks As List(Of Double), f As Font) As Single
            Dim w As Single = 0
            For Each v In ticks
                w = Math.Max(w, g.MeasureString(Label(v), f).Width)
            Next
            Return w
        End Function

        Private Function TitleHeight(g As Graphics, axis As Axis) As Single
            If axis.Title = "" Then Return 0
            Return g.MeasureString(axis.Title, If(axis.TitleFont, Font)).Height + 2
        End Function

        ''' <summary>A vertical axis' title, turned to read from bottom to top.</summary>
        Private Sub DrawVerticalTitle(g As Graphics, axis As Axis, cx As Single, cy As Single)
            If axis.Title = "" Then Return
            Dim f = If(axis.TitleFont, Font)
            Dim state = g.Save()
            g.TranslateTransform(cx, cy)
            g.RotateTransform(-90)
            Dim size = g.MeasureString(axis.Title, f)
            g.DrawString(axis.Title, f, Brushes.Black, -size.Width / 2, -size.Height / 2)
            g.Restore(state)
        End Sub

        ''' <summary>A pie of the positive Y values, one palette colour per point (named in the legend).</summary>
        Private Sub DrawPie(g As Graphics, s As Charting.Series, r As RectangleF)
            Dim total = 0.0
            For Each p In s.Points
                If p.YValue > 0 Then total += p.YValue
            Next
            If total <= 0 Then Return
            Dim d = Math.Min(r.Width, r.Height) * 0.9F
            If d < 2 Then Return
            Dim box As New RectangleF(r.X + (r.Width - d) / 2, r.Y + (r.Height - d) / 2, d, d)
            Dim angle = -90.0F
            For i = 0 To s.Points.Count - 1
                Dim y = s.Points(i).YValue
                If y <= 0 Then Continue For
                Dim sweep = CSng(360 * y / total)
                Using b As New SolidBrush(Palette(i Mod Palette.Length))
                    g.FillPie(b, box.X, box.Y, box.Width, box.Height, angle, sweep)
                End Using
                g.DrawPie(Pens.White, box.X, box.Y, box.Width, box.Height, angle, sweep)
                angle += sweep
            Next
        End Sub

    End Class

End Namespace
