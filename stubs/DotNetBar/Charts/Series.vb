' Stand-in for the chart parts of DevComponents DotNetBar (DevComponents.DotNetBar.Charts) that a
' ChartControl draws: series and their points, pie series and slices, titles, legends, axes,
' the crosshair settings, the event arguments of the dashboard's two chart
' handlers, and the chart enums. Style settings are stored only.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports DevComponents.DotNetBar.Charts.Style

Namespace DevComponents.DotNetBar.Charts

    ' A list that tells its chart when it changes.
    Public Class ChartCollection(Of T)
        Inherits Collection(Of T)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal items As T())
            For Each it As T In items
                Add(it)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ' A bar series: each point is a category (ValueX) and a value (ValueY(0)).
    Public Class ChartSeries
        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal seriesType As SeriesType)
            Me.Name = name
            Me.SeriesType = seriesType
        End Sub

        Public Property Name As String = ""
        Public Property SeriesType As SeriesType
        Public ReadOnly Property SeriesPoints As New ChartCollection(Of SeriesPoint)()
        Public Property BarWidthRatio As Integer
        Public ReadOnly Property ChartSeriesVisualStyle As New ChartSeriesVisualStyle()
        Public Property CrosshairHighlightPoints As Tbool
        Public Property EmptyValues As Object
    End Class

    Public Class SeriesPoint
        Public Sub New()
        End Sub

        Public Sub New(ByVal valueX As Object, ByVal ParamArray valueY As Object())
            Me.ValueX = valueX
            Me.ValueY = valueY
        End Sub

        Public Property ValueX As Object
        Public Property ValueY As Object()
    End Class

    Public Class PieSeries
        Private ReadOnly _other As New PieSeriesPoint()

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Property Name As String = ""
        Public ReadOnly Property SeriesPoints As New ChartCollection(Of PieSeriesPoint)()

        ' The slice that would gather the small slices; here it holds its styles only and is
        ' not drawn.
        Public Function GetOtherPieSeriesPoint() As PieSeriesPoint
            Return _other
        End Function
    End Class

    ' A slice: ValueX is its name, ValueY its value (text or number).
    Public Class PieSeriesPoint
        Public Sub New()
        End Sub

        Public Sub New(ByVal valueX As Object, ByVal valueY As Object)
            Me.ValueX = valueX
            Me.ValueY = valueY
        End Sub

        Public Property ValueX As Object
        Public Property ValueY As Object
        ' {x} is the name, {v} or {v:format} the share of the whole (0.25 for a quarter).
        Public Property LegendText As String = ""
        Public ReadOnly Property LegendItem As New ChartLegendItem()
        Public ReadOnly Property SliceVisualStyles As New VisualStyles(Of SliceVisualStyle)()
    End Class

    Public Class ChartTitle
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property XyAlignment As XyAlignment
        Public ReadOnly Property ChartTitleVisualStyle As New TextVisualStyle()
    End Class

    Public Class ChartLegend
        Public Property Visible As Boolean = True
        Public Property Alignment As Alignment
        Public Property AlignVerticalItems As Boolean
        Public Property Direction As Direction
        Public Property MaxHorizontalPct As Double
        Public Property MaxVerticalPct As Double
        Public Property Placement As Placement
        Public ReadOnly Property ChartLegendVisualStyles As New VisualStyles(Of ContainerVisualStyle)()
    End Class

    Public Class ChartLegendItem
        Public ReadOnly Property ChartLegendItemVisualStyles As New VisualStyles(Of TextVisualStyle)()
    End Class

    Public Class ChartAxis
        Public Property GridSpacing As Double
        Public Property AxisAlignment As AxisAlignment
        Public Property AxisMargins As Integer
        Public ReadOnly Property MajorGridLines As New ChartGridLines()
        Public ReadOnly Property MinorGridLines As New ChartGridLines()
        Public ReadOnly Property MajorTickmarks As New ChartTickmarks()
        Public ReadOnly Property MinorTickmarks As New ChartTickmarks()
        Public ReadOnly Property Title As New ChartTitle()

        ' Set by the last drawing: where a value of this axis lies in the control.
        Friend Property Mapper As Func(Of Object, Point)

        Public Function GetPointFromValue(ByVal value As Object) As Point
            If Mapper Is Nothing Then Return Point.Empty
            Return Mapper(value)
        End Function
    End Class

    Public Class ChartGridLines
        Public ReadOnly Property GridLinesVisualStyle As New ChartLineVisualStyle()
    End Class

    Public Class ChartTickmarks
        Public ReadOnly Property LabelVisualStyle As New TextVisualStyle()
        Public Property TickmarkCount As Integer
    End Class

    Public Class ChartCrosshair
        Public Property AxisOrientation As AxisOrientation
        Public Property CrosshairLabelMode As CrosshairLabelMode
        Public ReadOnly Property CrosshairLabelVisualStyle As New TextVisualStyle()
        Public ReadOnly Property CrosshairVisualStyle As New CrosshairVisualStyle()
        Public Property HighlightPoints As Boolean
        Public Property ShowCrosshairLabels As Boolean
        Public Property ShowValueXLabels As Boolean
        Public Property ShowValueXLine As Boolean
        Public Property ShowValueYLabels As Boolean
        Public Property ShowValueYLine As Boolean
    End Class

    Public Class CrosshairPoint
        Public Property ValueX As Object
        Public Property ValueY As Object
    End Class

    Public Class GetCrosshairLabelItemEventArgs
        Inherits EventArgs

        Public Property CrosshairPoint As CrosshairPoint
        Public Property Text As String = ""
    End Class

    Public Class PreRenderContentBackgroundEventArgs
        Inherits CancelEventArgs

        Public Property Graphics As Graphics
        Public Property ChartXy As ChartXy
        Public Property Bounds As Rectangle
    End Class

    Public Enum AxisAlignment
        Far = 1
    End Enum

    Public Enum AxisOrientation
        Y = 1
    End Enum

    Public Enum CrosshairLabelMode
        NearestSeries = 1
    End Enum

    Public Enum Direction
        LeftToRight = 1
        TopToBottom
    End Enum

    Public Enum Placement
        Inside = 1
        Outside
    End Enum

    Public Enum PointMarkerType
        Ellipse = 1
    End Enum

    ' Bar and VerticalBar draw upright bars; HorizontalBar draws bars from the left.
    Public Enum SeriesType
        Bar = 1
        HorizontalBar
        VerticalBar
    End Enum

    Public Enum XyAlignment
        Top = 1
    End Enum

End Namespace
