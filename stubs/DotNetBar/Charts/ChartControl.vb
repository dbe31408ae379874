' Stand-in for DevComponents DotNetBar's ChartControl (DevComponents.DotNetBar.Charts), on
' Control, with its ChartPanel and chart containers: a PieChart draws its series' points as pie
' slices labelled with name and value, with a legend; a ChartXy draws its series' points as bars
' (upright, or from the left for HorizontalBar) labelled with category and value, with a value
' scale. Each container draws its first title above it. Containers share the control's height.
' A ChartXy raises the control's PreRenderContentBackground before it draws its bars, and the
' bar under the pointer gets a crosshair label whose text passes through GetCrosshairLabelItem.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports DevComponents.DotNetBar.Charts.Style

Namespace DevComponents.DotNetBar.Charts

    Public Class ChartControl
        Inherits Control

        Private ReadOnly _panel As New ChartPanel()

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
            ResizeRedraw = True
            AddHandler _panel.ChartContainers.Changed, AddressOf ContainersChanged
        End Sub

        Public ReadOnly Property ChartPanel As ChartPanel
            Get
                Return _panel
            End Get
        End Property

        ''' <summary>
        ''' These styles are only stored in this stub and play no part in drawing, unlike DotNetBar,
        ''' where they give the chart's default look.
        ''' </summary>
        Public ReadOnly Property DefaultVisualStyles As New ChartControlVisualStyles()

        ''' <summary>
        ''' LicenseKey is only stored in this stub and is never checked, unlike DotNetBar, which
        ''' reads it for licensing.
        ''' </summary>
        Public Property LicenseKey As String = ""

        Public Event PreRenderContentBackground As EventHandler(Of PreRenderContentBackgroundEventArgs)
        Public Event GetCrosshairLabelItem As EventHandler(Of GetCrosshairLabelItemEventArgs)

        ' The crosshair label shown, where, and on what colour.
        Private _label As String
        Private _labelAt As Point
        Private _labelBack As Color

        Friend Sub OnPreRenderContentBackground(ByVal e As PreRenderContentBackgroundEventArgs)
            RaiseEvent PreRenderContentBackground(Me, e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            _label = Nothing
            For Each c As ChartContainer In _panel.ChartContainers
                Dim xy As ChartXy = TryCast(c, ChartXy)
                ' This stub draws only a label box for the bar under the pointer, unlike
                ' DotNetBar's crosshair, which also draws crosshair lines across the chart.
                If xy Is Nothing OrElse Not xy.ChartCrosshair.ShowCrosshairLabels Then Continue For
                Dim hit As CrosshairPoint = xy.PointAt(e.Location)
                If hit Is Nothing Then Continue For
                Dim args As New GetCrosshairLabelItemEventArgs With {.CrosshairPoint = hit, .Text = ChartContainer.NumberText(CDbl(hit.ValueY))}
                RaiseEvent GetCrosshairLabelItem(Me, args)
                _label = args.Text
                _labelAt = e.Location
                Dim back As Background = xy.ChartCrosshair.CrosshairLabelVisualStyle.Background
                _labelBack = If(back Is Nothing, Color.White, back.Color1)
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            _label = Nothing
            Invalidate()
        End Sub

        Private Sub ContainersChanged(ByVal sender As Object, ByVal e As EventArgs)
            For Each c As ChartContainer In _panel.ChartContainers
                c.Owner = Me
                RemoveHandler c.Changed, AddressOf ContainerChanged
                AddHandler c.Changed, AddressOf ContainerChanged
            Next
            Invalidate()
        End Sub

        Private Sub ContainerChanged(ByVal sender As Object, ByVal e As EventArgs)
            _label = Nothing
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim n As Integer = _panel.ChartContainers.Count
            If n = 0 Then Return
            Dim h As Integer = ClientSize.Height \ n
            For i As Integer = 0 To n - 1
                Dim r As New Rectangle(0, i * h, ClientSize.Width - 1, h - 1)
                _panel.ChartContainers(i).Render(e.Graphics, r, Font)
            Next
            If _label IsNot Nothing Then
                Dim sz As SizeF = e.Graphics.MeasureString(_label, Font)
                Dim box As New RectangleF(_labelAt.X + 12, _labelAt.Y + 12, sz.Width + 6, sz.Height + 4)
                Using b As New SolidBrush(_labelBack)
                    e.Graphics.FillRectangle(b, box)
                End Using
                e.Graphics.DrawRectangle(Pens.DimGray, box.X, box.Y, box.Width, box.Height)
                e.Graphics.DrawString(_label, Font, Brushes.Black, box.X + 3, box.Y + 2)
            End If
        End Sub
    End Class

    Public Class ChartPanel
        Public Property Name As String = ""
        Public ReadOnly Property Legend As New ChartLegend()
        Public ReadOnly Property ChartContainers As New ChartContainerCollection()
    End Class

    Public Class ChartContainerCollection
        Inherits ChartCollection(Of ChartContainer)

        ' The container of that Name, or Nothing.
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ChartContainer
            Get
                For Each c As ChartContainer In Me
                    If c.Name = name Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class ChartContainer
        Friend Event Changed As EventHandler

        Public Sub New()
            AddHandler Titles.Changed, AddressOf PartsChanged
        End Sub

        Friend Owner As ChartControl
        Public Property Name As String = ""
        Public ReadOnly Property Titles As New ChartCollection(Of ChartTitle)()
        Public ReadOnly Property Legend As New ChartLegend()
        Public ReadOnly Property ChartVisualStyle As New ContainerVisualStyle()
        Public ReadOnly Property ContainerVisualStyles As New VisualStyles(Of ContainerVisualStyle)()

        Protected Sub PartsChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed, Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.Sienna, Color.SlateGray, Color.OliveDrab, Color.HotPink, Color.DodgerBlue}

        Protected Shared Function ToNumber(ByVal v As Object) As Double
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return 0
            If TypeOf v Is Object() Then
                Dim a As Object() = DirectCast(v, Object())
                Return If(a.Length > 0, ToNumber(a(0)), 0)
            End If
            Dim d As Double
            If Double.TryParse(Convert.ToString(v, CultureInfo.CurrentCulture), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
            Return 0
        End Function

        Friend Shared Function NumberText(ByVal d As Double) As String
            Return d.ToString("#,##0.##", CultureInfo.CurrentCulture)
        End Function

        ' Draws the frame and the first title; returns the space left below the title.
        Friend Overridable Function Render(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal font As Font) As Rectangle
            g.DrawRectangle(Pens.DimGray, bounds)
            Dim inner As Rectangle = Rectangle.Inflate(bounds, -6, -6)
            If Titles.Count > 0 AndAlso Titles(0).Text <> "" Then
                Dim ts As TextVisualStyle = Titles(0).ChartTitleVisualStyle
                Dim tf As Font = If(ts.Font, New Font(font.FontFamily, font.Size * 1.5F, FontStyle.Bold))
                Dim h As Integer = CInt(g.MeasureString(Titles(0).Text, tf).Height) + 4
                Using b As New SolidBrush(If(ts.TextColor.IsEmpty, Color.Navy, ts.TextColor))
                    Using fmt As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                        g.DrawString(Titles(0).Text, tf, b, New RectangleF(inner.X, inner.Y, inner.Width, h), fmt)
                    End Using
                End Using
                inner = New Rectangle(inner.X, inner.Y + h, inner.Width, Math.Max(0, inner.Height - h))
            End If
            Return inner
        End Function
    End Class

    Public Class PieChart
        Inherits ChartContainer

        Public Sub New()
            AddHandler ChartSeries.Changed, AddressOf PartsChanged
        End Sub

        Public ReadOnly Property ChartSeries As New ChartCollection(Of PieSeries)()

        ''' <summary>
        ''' IsExploded is stored but ignored in this stub, so slices are always drawn touching,
        ''' unlike DotNetBar, where it draws the slices pulled apart from the centre.
        ''' </summary>
        Public Property IsExploded As Boolean

        Private Shared Function LegendLine(ByVal p As PieSeriesPoint, ByVal share As Double) As String
            Dim name As String = Convert.ToString(p.ValueX)
            If String.IsNullOrEmpty(p.LegendText) Then Return name & " - " & share.ToString("0.0#%")
            Dim s As String = p.LegendText.Replace("{x}", name)
            Return Regex.Replace(s, "\{v(?::([^}]*))?\}", Function(m) share.ToString(If(m.Groups(1).Success, m.Groups(1).Value, "0.0#%")))
        End Function

        Friend Overrides Function Render(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal font As Font) As Rectangle
            Dim area As Rectangle = MyBase.Render(g, bounds, font)
            If ChartSeries.Count = 0 Then Return area
            Dim points As New List(Of PieSeriesPoint)(ChartSeries(0).SeriesPoints)
            Dim total As Double = 0
            For Each p As PieSeriesPoint In points
                total += Math.Max(0, ToNumber(p.ValueY))
            Next
            If points.Count = 0 OrElse total <= 0 Then Return area

            ' Legend on the right.
            Dim legendW As Integer = 0
            If Legend.Visible Then
                For Each p As PieSeriesPoint In points
                    legendW = Math.Max(legendW, CInt(g.MeasureString(LegendLine(p, ToNumber(p.ValueY) / total), font).Width) + 22)
                Next
                legendW = Math.Min(legendW, area.Width \ 2)
                Dim ly As Integer = area.Y + 4
                For i As Integer = 0 To points.Count - 1
                    Using b As New SolidBrush(Palette(i Mod Palette.Length))
                        g.FillRectangle(b, area.Right - legendW, ly + 2, 12, 12)
                    End Using
                    g.DrawString(LegendLine(points(i), ToNumber(points(i).ValueY) / total), font, Brushes.Black, New RectangleF(area.Right - legendW + 16, ly, legendW - 16, font.Height + 2))
                    ly += font.Height + 4
                Next
            End If

            ' The pie, with room around it for the slice labels.
            Dim pieArea As New Rectangle(area.X, area.Y, area.Width - legendW, area.Height)
            Dim labelW As Integer = 0
            For Each p As PieSeriesPoint In points
                labelW = Math.Max(labelW, CInt(g.MeasureString(Convert.ToString(p.ValueX) & ": " & NumberText(ToNumber(p.ValueY)), font).Width))
            Next
            Dim d As Integer = Math.Max(10, Math.Min(pieArea.Width - 2 * (labelW + 12), pieArea.Height - 2 * (font.Height + 12)))
            Dim pie As New Rectangle(pieArea.X + (pieArea.Width - d) \ 2, pieArea.Y + (pieArea.Height - d) \ 2, d, d)
            Dim angle As Single = -90
            For i As Integer = 0 To points.Count - 1
                Dim v As Double = Math.Max(0, ToNumber(points(i).ValueY))
                Dim sweep As Single = CSng(360 * v / total)
                Using b As New SolidBrush(Palette(i Mod Palette.Length))
                    g.FillPie(b, pie, angle, sweep)
                End Using
                g.DrawPie(Pens.White, pie, angle, sweep)
                Dim mid As Double = (angle + sweep / 2) * Math.PI / 180
                Dim label As String = Convert.ToString(points(i).ValueX) & ": " & NumberText(v)
                Dim sz As SizeF = g.MeasureString(label, font)
                Dim cx As Single = CSng(pie.X + d / 2 + Math.Cos(mid) * (d / 2 + 8 + sz.Width / 2))
                Dim cy As Single = CSng(pie.Y + d / 2 + Math.Sin(mid) * (d / 2 + 6 + sz.Height / 2))
                Dim lx As Single = Math.Max(pieArea.X, Math.Min(pieArea.Right - sz.Width, cx - sz.Width / 2))
                g.DrawString(label, font, Brushes.Black, lx, cy - sz.Height / 2)
                angle += sweep
            Next
            Return area
        End Function
    End Class

    Public Class ChartXy
        Inherits ChartContainer

        Public Sub New()
            AddHandler ChartSeries.Changed, AddressOf PartsChanged
        End Sub

        Public ReadOnly Property ChartSeries As New ChartCollection(Of ChartSeries)()
        Public ReadOnly Property AxisX As New ChartAxis()
        Public ReadOnly Property AxisY As New ChartAxis()
        Public ReadOnly Property ChartCrosshair As New ChartCrosshair()
        Public ReadOnly Property ChartSeriesVisualStyle As New ChartSeriesVisualStyle()
        ''' <summary>
        ''' BarOverlayEnabled, BarShadingEnabled and MinContentSize are stored but have no effect on
        ''' drawing in this stub, unlike DotNetBar, where they change how bars overlap and are
        ''' shaded and how large the content area must be.
        ''' </summary>
        Public Property BarOverlayEnabled As Boolean
        Public Property BarShadingEnabled As Tbool
        Public Property MinContentSize As Size

        ' The bars of the last drawing, with the point each shows.
        Private ReadOnly _bars As New List(Of KeyValuePair(Of RectangleF, CrosshairPoint))

        Friend Function PointAt(ByVal pt As Point) As CrosshairPoint
            For Each bar As KeyValuePair(Of RectangleF, CrosshairPoint) In _bars
                If bar.Key.Contains(pt) Then Return bar.Value
            Next
            Return Nothing
        End Function

        ' Points from GetPointFromValue are already in the control's coordinates.
        Public Function GetLocalAdjustedPoint(ByVal pt As Point) As Point
            Return pt
        End Function

        ' A round step giving about five scale marks over range.
        Private Shared Function NiceStep(ByVal range As Double) As Double
            If range <= 0 Then Return 1
            Dim raw As Double = range / 5
            Dim mag As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each m As Double In {1, 2, 2.5, 5, 10}
                If m * mag >= raw Then Return m * mag
            Next
            Return 10 * mag
        End Function

        Private Shared Function ScaleText(ByVal v As Double, ByVal style As TextVisualStyle) As String
            If Not String.IsNullOrEmpty(style.TextFormat) Then Return v.ToString(style.TextFormat, CultureInfo.CurrentCulture)
            Return NumberText(v)
        End Function

        ''' <summary>
        ''' This stub draws every series as bars, and only the first series' SeriesType sets their
        ''' direction, unlike DotNetBar's ChartXy, which draws each series by its own type, such as
        ''' lines or points.
        ''' </summary>
        Friend Overrides Function Render(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal font As Font) As Rectangle
            Dim area As Rectangle = MyBase.Render(g, bounds, font)
            _bars.Clear()
            ' Categories in order of first appearance, and each series' value per category.
            Dim cats As New List(Of String)
            Dim values As New List(Of Dictionary(Of String, Double))
            For Each s As ChartSeries In ChartSeries
                Dim byCat As New Dictionary(Of String, Double)
                For Each p As SeriesPoint In s.SeriesPoints
                    Dim c As String = Convert.ToString(p.ValueX, CultureInfo.CurrentCulture)
                    If Not cats.Contains(c) Then cats.Add(c)
                    byCat(c) = If(byCat.ContainsKey(c), byCat(c), 0) + ToNumber(p.ValueY)
                Next
                values.Add(byCat)
            Next
            If cats.Count = 0 Then Return area
            Dim horizontal As Boolean = ChartSeries(0).SeriesType = SeriesType.HorizontalBar

            ' Series names below the chart.
            If Legend.Visible AndAlso ChartSeries.Count > 0 Then
                Dim lx As Integer = area.X
                Dim ly As Integer = area.Bottom - font.Height - 2
                For i As Integer = 0 To ChartSeries.Count - 1
                    Using b As New SolidBrush(Palette(i Mod Palette.Length))
                        g.FillRectangle(b, lx, ly + 2, 12, 12)
                    End Using
                    g.DrawString(ChartSeries(i).Name, font, Brushes.Black, lx + 16, ly)
                    lx += CInt(g.MeasureString(ChartSeries(i).Name, font).Width) + 30
                Next
                area.Height -= font.Height + 6
            End If

            Dim lo As Double = 0, hi As Double = 0
            For Each byCat As Dictionary(Of String, Double) In values
                For Each v As Double In byCat.Values
                    lo = Math.Min(lo, v)
                    hi = Math.Max(hi, v)
                Next
            Next
            Dim stepV As Double = NiceStep(hi - lo)
            lo = Math.Floor(lo / stepV) * stepV
            hi = Math.Max(lo + stepV, Math.Ceiling(hi / stepV) * stepV)
            Dim valueStyle As TextVisualStyle = If(horizontal, AxisX, AxisY).MajorTickmarks.LabelVisualStyle

            ' Room for category labels (left or below) and scale labels (below or left).
            Dim catSpace As Integer = 0
            For Each c As String In cats
                catSpace = Math.Max(catSpace, CInt(g.MeasureString(c, font).Width) + 6)
            Next
            Dim scaleSpace As Integer = CInt(Math.Max(g.MeasureString(ScaleText(lo, valueStyle), font).Width, g.MeasureString(ScaleText(hi, valueStyle), font).Width)) + 6
            Dim plot As Rectangle
            If horizontal Then
                catSpace = Math.Min(catSpace, area.Width \ 3)
                plot = New Rectangle(area.X + catSpace, area.Y + 4, Math.Max(1, area.Width - catSpace - 40), Math.Max(1, area.Height - font.Height - 8))
            Else
                plot = New Rectangle(area.X + scaleSpace, area.Y + font.Height + 4, Math.Max(1, area.Width - scaleSpace - 4), Math.Max(1, area.Height - 2 * font.Height - 10))
            End If

            Dim toPx As Func(Of Double, Single)
            If horizontal Then
                toPx = Function(v) CSng(plot.X + (v - lo) / (hi - lo) * plot.Width)
            Else
                toPx = Function(v) CSng(plot.Bottom - (v - lo) / (hi - lo) * plot.Height)
            End If
            Dim slot As Single = If(horizontal, plot.Height, plot.Width) / CSng(cats.Count)
            Dim catCenter As Func(Of Integer, Single) = Function(i) If(horizontal, plot.Y, plot.X) + (i + 0.5F) * slot
            If horizontal Then
                AxisX.Mapper = Function(v) New Point(CInt(toPx(ToNumber(v))), plot.Bottom)
                AxisY.Mapper = Function(v) New Point(plot.X, CInt(catCenter(CInt(ToNumber(v)))))
            Else
                AxisX.Mapper = Function(v) New Point(CInt(catCenter(CInt(ToNumber(v)))), plot.Bottom)
                AxisY.Mapper = Function(v) New Point(plot.X, CInt(toPx(ToNumber(v))))
            End If
            If Owner IsNot Nothing Then Owner.OnPreRenderContentBackground(New PreRenderContentBackgroundEventArgs With {.Graphics = g, .ChartXy = Me, .Bounds = area})

            ' Scale lines and labels.
            Using fmtC As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                Dim v As Double = lo
                While v <= hi + stepV / 2
                    Dim px As Single = toPx(v)
                    Dim t As String = ScaleText(v, valueStyle)
                    If horizontal Then
                        g.DrawLine(Pens.Gainsboro, px, plot.Y, px, plot.Bottom)
                        g.DrawString(t, font, Brushes.DimGray, New RectangleF(px - 60, plot.Bottom + 2, 120, font.Height + 2), fmtC)
                    Else
                        g.DrawLine(Pens.Gainsboro, plot.X, px, plot.Right, px)
                        g.DrawString(t, font, Brushes.DimGray, New RectangleF(area.X, px - font.Height / 2.0F, scaleSpace - 4, font.Height + 2), New StringFormat() With {.Alignment = StringAlignment.Far})
                    End If
                    v += stepV
                End While
                g.DrawRectangle(Pens.DarkGray, plot)

                ' Bars with category and value labels.
                Dim nSeries As Integer = ChartSeries.Count
                Dim thick As Single = slot * 0.7F / nSeries
                Dim zero As Single = toPx(0)
                For ci As Integer = 0 To cats.Count - 1
                    Dim center As Single = catCenter(ci)
                    If horizontal Then
                        g.DrawString(cats(ci), font, Brushes.Black, New RectangleF(area.X, center - font.Height / 2.0F, catSpace - 4, font.Height + 2), New StringFormat() With {.Alignment = StringAlignment.Far, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap})
                    Else
                        g.DrawString(cats(ci), font, Brushes.Black, New RectangleF(center - slot / 2, plot.Bottom + 2, slot, font.Height + 2), fmtC)
                    End If
                    For si As Integer = 0 To nSeries - 1
                        If Not values(si).ContainsKey(cats(ci)) Then Continue For
                        Dim val As Double = values(si)(cats(ci))
                        Dim p As Single = toPx(val)
                        Dim offs As Single = center - slot * 0.35F + si * thick
                        Dim r As RectangleF
                        If horizontal Then
                            r = New RectangleF(Math.Min(zero, p), offs, Math.Abs(p - zero), thick)
                        Else
                            r = New RectangleF(offs, Math.Min(zero, p), thick, Math.Abs(p - zero))
                        End If
                        Using b As New SolidBrush(Palette(si Mod Palette.Length))
                            g.FillRectangle(b, r)
                        End Using
                        _bars.Add(New KeyValuePair(Of RectangleF, CrosshairPoint)(r, New CrosshairPoint With {.ValueX = cats(ci), .ValueY = val}))
                        Dim vt As String = NumberText(val)
                        If horizontal Then
                            g.DrawString(vt, font, Brushes.Black, r.Right + 2, r.Y + (r.Height - font.Height) / 2)
                        Else
                            g.DrawString(vt, font, Brushes.Black, New RectangleF(r.X - 20, r.Y - font.Height - 2, r.Width + 40, font.Height + 2), fmtC)
                        End If
                    Next
                Next
            End Using
            Return area
        End Function
    End Class

End Namespace
