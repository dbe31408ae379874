Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Charts.Style
Imports DevComponents.DotNetBar.Charts
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class frmDashboard
    Inherits Form

#Region "Chart for Class of Car"
    ''' <summary>
    ''' Styles the ChartControl2 chart and fills it with revenue across all makes.
    ''' </summary>
    Private Sub InitChartMakeAll()
        ' Fetch the designtime chart container
        Dim Chart As ChartXy
        ' The key has to match the container name set in the designer. All four Init methods on
        ' ChartControl2 restyle and refill this one container, so the last call decides what is
        ' shown.
        Chart = ChartControl2.ChartPanel.ChartContainers("ChartXy1")

        ' Change the definition of the x-axis grid lines
        Chart.AxisX.GridSpacing = 100000
        ' The format has three sections: positive;negative;zero. The negative section carries no
        ' minus sign, so -12000 is labelled "12,000", and zero prints "0" instead of an empty
        ' string.
        Chart.AxisX.MajorTickmarks.LabelVisualStyle.TextFormat = "###,###;###,###;0"
        Chart.AxisX.MinorTickmarks.TickmarkCount = 3

        ' Set an axis margin of 10% of total pixels
        Chart.AxisY.AxisMargins = 10

        ' Adjust the ChartAxis.LabelVisualStyle and ChartTickmark
        ' properties for the y-axis
        With Chart.AxisY
            .MajorTickmarks.LabelVisualStyle.TextColor = Color.Navy
            .MajorTickmarks.LabelVisualStyle.Font = New Font("Georgia", 9)
            .MinorTickmarks.TickmarkCount = 0
        End With

        ' Position the legend at the bottom center of the chart
        Chart.Legend.Alignment = Alignment.BottomCenter
        Chart.Legend.Direction = Direction.LeftToRight

        Chart.BarOverlayEnabled = True
        ' Adjust the ChartCrosshair visual styles
        Chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New Background(Color.Linen)

        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Indigo
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LineColor = Color.Indigo

        AddSeriesRevenuesMakeAll(Chart)

    End Sub

    ''' <summary>
    ''' Styles the shared ChartControl2 chart and fills it with revenue for one make and model.
    ''' </summary>
    Private Sub InitChartMakeAndModel(ByVal sMake As String, ByVal sModel As String)
        ' Fetch the designtime chart container
        Dim Chart As ChartXy
        ' Same container as InitChartMakeAll, so these settings overwrite the ones made there.
        Chart = ChartControl2.ChartPanel.ChartContainers("ChartXy1")

        ' Change the definition of the x-axis grid lines
        Chart.AxisX.GridSpacing = 100000
        Chart.AxisX.MajorTickmarks.LabelVisualStyle.TextFormat = "###,###;###,###;0"
        Chart.AxisX.MinorTickmarks.TickmarkCount = 3

        ' Set an axis margin of 10% of total pixels
        Chart.AxisY.AxisMargins = 10

        ' Adjust the ChartAxis.LabelVisualStyle and ChartTickmark
        ' properties for the y-axis
        With Chart.AxisY
            .MajorTickmarks.LabelVisualStyle.TextColor = Color.Navy
            .MajorTickmarks.LabelVisualStyle.Font = New Font("Georgia", 9)
            .MinorTickmarks.TickmarkCount = 0
        End With

        ' Position the legend at the bottom center of the chart
        Chart.Legend.Alignment = Alignment.BottomCenter
        Chart.Legend.Direction = Direction.LeftToRight

        Chart.BarOverlayEnabled = True
        ' Adjust the ChartCrosshair visual styles
        Chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New Background(Color.Linen)

        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Indigo
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LineColor = Color.Indigo

        AddSeriesRevenuesPlateMakeModel(Chart, sMake, sModel)

    End Sub

    ''' <summary>
    ''' Styles the shared ChartControl2 chart and fills it with revenue for one make.
    ''' </summary>
    Private Sub InitChartMake(ByVal sMake As String)
        ' Fetch the designtime chart container
        Dim Chart As ChartXy
        ' Same container as InitChartMakeAll, so these settings overwrite the ones made there.
        Chart = ChartControl2.ChartPanel.ChartContainers("ChartXy1")

        ' Change the definition of the x-axis grid lines
        Chart.AxisX.GridSpacing = 100000
        Chart.AxisX.MajorTickmarks.LabelVisualStyle.TextFormat = "###,###;###,###;0"
        Chart.AxisX.MinorTickmarks.TickmarkCount = 3

        ' Set an axis margin of 10% of total pixels
        Chart.AxisY.AxisMargins = 10

        ' Adjust the ChartAxis.LabelVisualStyle and ChartTickmark
        ' properties for the y-axis
        With Chart.AxisY
            .MajorTickmarks.LabelVisualStyle.TextColor = Color.Navy
            .MajorTickmarks.LabelVisualStyle.Font = New Font("Georgia", 9)
            .MinorTickmarks.TickmarkCount = 0
        End With

        ' Position the legend at the bottom center of the chart
        Chart.Legend.Alignment = Alignment.BottomCenter
        Chart.Legend.Direction = Direction.LeftToRight

        Chart.BarOverlayEnabled = True
        ' Adjust the ChartCrosshair visual styles
        Chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New Background(Color.Linen)

        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Indigo
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LineColor = Color.Indigo

        AddSeriesRevenuesMake(Chart, sMake)

    End Sub

    ''' <summary>
    ''' Styles the shared ChartControl2 chart and fills it with revenue for the class picked in
    ''' ComboBox1.
    ''' </summary>
    Private Sub InitChartClass(ByVal sClass As String)
        ' Fetch the designtime chart container
        Dim Chart As ChartXy
        ' Same container as InitChartMakeAll, so these settings overwrite the ones made there.
        Chart = ChartControl2.ChartPanel.ChartContainers("ChartXy1")

        ' Change the definition of the x-axis grid lines
        Chart.AxisX.GridSpacing = 100000
        Chart.AxisX.MajorTickmarks.LabelVisualStyle.TextFormat = "###,###;###,###;0"
        Chart.AxisX.MinorTickmarks.TickmarkCount = 3

        ' Set an axis margin of 10% of total pixels
        Chart.AxisY.AxisMargins = 10

        ' Adjust the ChartAxis.LabelVisualStyle and ChartTickmark
        ' properties for the y-axis
        With Chart.AxisY
            .MajorTickmarks.LabelVisualStyle.TextColor = Color.Navy
            .MajorTickmarks.LabelVisualStyle.Font = New Font("Georgia", 9)
            .MinorTickmarks.TickmarkCount = 0
        End With

        ' Position the legend at the bottom center of the chart
        Chart.Legend.Alignment = Alignment.BottomCenter
        Chart.Legend.Direction = Direction.LeftToRight

        Chart.BarOverlayEnabled = True
        ' Adjust the ChartCrosshair visual styles
        Chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New Background(Color.Linen)

        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Indigo
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LineColor = Color.Indigo

        AddSeriesRevenuesByClass(Chart, sClass)

    End Sub

    ''' <summary>
    ''' Styles the shared ChartControl2 chart and fills it with revenue per class, over all classes.
    ''' </summary>
    Private Sub InitChart()
        InitChartRevenues("Revenue By Class", "select sum(InvoiceTotal),VeClass from Agreement group by VeClass")
    End Sub

    ''' <summary>
    ''' Styles the shared ChartControl2 chart and fills it with revenue per plate number, over all vehicles.
    ''' </summary>
    Private Sub InitChartPlate()
        InitChartRevenues("Revenue By Plate", "select sum(InvoiceTotal),VePlateNr from Agreement group by VePlateNr")
    End Sub

    ''' <summary>
    ''' Styles the shared ChartControl2 chart as InitChartMakeAll does, then fills it from one revenue query.
    ''' </summary>
    Private Sub InitChartRevenues(ByVal sTitle As String, ByVal sSQL As String)
        ' Fetch the designtime chart container
        Dim Chart As ChartXy
        Chart = ChartControl2.ChartPanel.ChartContainers("ChartXy1")

        ' Change the definition of the x-axis grid lines
        Chart.AxisX.GridSpacing = 100000
        Chart.AxisX.MajorTickmarks.LabelVisualStyle.TextFormat = "###,###;###,###;0"
        Chart.AxisX.MinorTickmarks.TickmarkCount = 3

        ' Set an axis margin of 10% of total pixels
        Chart.AxisY.AxisMargins = 10

        ' Adjust the ChartAxis.LabelVisualStyle and ChartTickmark
        ' properties for the y-axis
        With Chart.AxisY
            .MajorTickmarks.LabelVisualStyle.TextColor = Color.Navy
            .MajorTickmarks.LabelVisualStyle.Font = New Font("Georgia", 9)
            .MinorTickmarks.TickmarkCount = 0
        End With

        ' Position the legend at the bottom center of the chart
        Chart.Legend.Alignment = Alignment.BottomCenter
        Chart.Legend.Direction = Direction.LeftToRight

        Chart.BarOverlayEnabled = True
        ' Adjust the ChartCrosshair visual styles
        Chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New Background(Color.Linen)

        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Indigo
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LineColor = Color.Indigo

        AddSeriesRevenues(Chart, sTitle, sSQL)
    End Sub

    '*************************** Series for ChartControl2: one bar per make, model, plate
    Private Sub AddSeriesRevenuesMakeAll(ByVal chartXy As ChartXy)
        AddSeriesRevenues(chartXy, "Revenue By Make", "select sum(InvoiceTotal),VeBrand from Agreement group by VeBrand")
    End Sub

    Private Sub AddSeriesRevenuesMake(ByVal chartXy As ChartXy, ByVal sMake As String)
        AddSeriesRevenues(chartXy, "Revenue By Model", "select sum(InvoiceTotal),VeModel from Agreement where VeBrand=? group by VeModel", sMake)
    End Sub

    Private Sub AddSeriesRevenuesPlateMakeModel(ByVal chartXy As ChartXy, ByVal sMake As String, ByVal sModel As String)
        AddSeriesRevenues(chartXy, "Revenue By Plate", "select sum(InvoiceTotal),VePlateNr from Agreement where VeBrand=? and VeModel=? group by VePlateNr", sMake, sModel)
    End Sub

    Private Sub AddSeriesRevenuesByClass(ByVal chartXy As ChartXy, ByVal sClass As String)
        AddSeriesRevenues(chartXy, "Revenue By Make", "select sum(InvoiceTotal),VeBrand from Agreement where VeClass=? group by VeBrand", sClass)
    End Sub

    ''' <summary>
    ''' Replaces the chart's series with one horizontal bar per row of sSQL (revenue, label); the
    ''' values fill the ? of sSQL in order.
    ''' </summary>
    Private Sub AddSeriesRevenues(ByVal chartXy As ChartXy, ByVal sTitle As String, ByVal sSQL As String, ByVal ParamArray values() As String)
        chartXy.ChartSeries.Clear()
        Dim serie1 As New ChartSeries(sTitle, SeriesType.HorizontalBar)
        serie1.BarWidthRatio = 8
        '*************************** Query
        Using conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        cmd.CommandText = sSQL
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), ""))
        Next
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        Dim Revenues As Single
        Dim Site As String
        While rdr.Read()
            Site = rdr.GetValue(1)
            Revenues = If(rdr.IsDBNull(0), 0, CSng(CStr(rdr.GetValue(0))))
            serie1.SeriesPoints.Add(New SeriesPoint(Site, Revenues))
        End While
        chartXy.ChartSeries.AddRange(New ChartSeries() {serie1})
        rdr.Close()
        conn.Close()
        End Using
    End Sub

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Fixed figures per car class, held in code rather than read from the Agreement table.
    ''' </summary>
    Private _Data() As DataRec =
{
        New DataRec("FullSize", 14850, 19360),
        New DataRec("Pickup", 42130, 9860),
        New DataRec("Economy", 5320, 2270),
        New DataRec("Luxury", 33490, 4220),
        New DataRec("Sport Utilty", 110130, 72710),
        New DataRec("Compact", 13110, 2640),
        New DataRec("Midsize", 12760, 5000),
        New DataRec("Minivan", 35950, 8800)}
    ''' <summary>
    ''' Paints the plot area in two gradients split at the x-axis value 0, so bars on the negative
    ''' side sit on a blue tint and positive ones on a rose tint. Both halves start from WhiteSmoke
    ''' at the zero line and deepen toward the outer edges.
    ''' </summary>
    Private Sub PreRenderContentBackground(ByVal sender As Object, ByVal e As PreRenderContentBackgroundEventArgs) Handles ChartControl2.PreRenderContentBackground
        Dim graphics As System.Drawing.Graphics = e.Graphics
        Dim Chart As ChartXy = e.ChartXy
        Dim gridPt As Point = Chart.AxisX.GetPointFromValue(0)
        ' GetPointFromValue gives chart coordinates. The adjusted point is in the same space as
        ' e.Bounds, so the split lines up with the drawn bars.
        gridPt = Chart.GetLocalAdjustedPoint(gridPt)
        Dim rect As Rectangle = e.Bounds
        ' The value 0 need not fall inside the visible range. If the zero line sits on or left of
        ' the left edge, the width is zero or negative, and LinearGradientBrush rejects a
        ' rectangle with no width, so that half is skipped.
        rect.Width = gridPt.X - rect.X
        ' Crear brush con el rectangulo rect utilizando tonos grises
        If rect.Width > 0 Then
            Using brush As Brush = New Drawing2D.LinearGradientBrush(rect, Color.WhiteSmoke, Color.FromArgb(60, Color.SteelBlue), 180.0F)
                graphics.FillRectangle(brush, rect)
            End Using
        End If
        ' Crear brush con el rectangulo rect utilizando un degradado de WhiteSmoke a MistyRose
        rect.X = gridPt.X
        rect.Width = e.Bounds.Right - gridPt.X
        Using brush As Brush = New Drawing2D.LinearGradientBrush(rect, Color.WhiteSmoke, Color.MistyRose, 0)
            graphics.FillRectangle(brush, rect)
        End Using
        ' En el evento PreRenderContentBackground ponemos Cancel a True,
        ' para bloquear el pintado original del evento (el cual puede sobreescribirnos los gradientes)
        e.Cancel = True


    End Sub
    ''' <summary>
    ''' Runs for each crosshair label. It pairs with the unsigned axis format so that negative
    ''' values read as plain magnitudes.
    ''' </summary>
    Private Sub GetCrosshairLabelItem(ByVal sender As Object, ByVal e As GetCrosshairLabelItemEventArgs) Handles ChartControl2.GetCrosshairLabelItem
        ' Si el valor Y del crosshair es negativo, quitamos el signo del texto del label
        Dim valor As Integer = Fix(e.CrosshairPoint.ValueY)
        If valor < 0 Then
            ' Swapping the sign for a space keeps the label length, so "-1,250" becomes " 1,250"
            ' and matches the unsigned axis labels.
            e.Text = e.Text.Replace("-"c, " "c)
        End If

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        InitChartPlate()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Only the exact text "All" selects the unfiltered chart. Any other entry is passed on as
        ' a class name.
        If ComboBox1.Text = "All" Then
            InitChart()
        Else
            InitChartClass(ComboBox1.Text)
        End If

    End Sub
#End Region

#Region "Chart Year,month,day,week"
    ''' <summary>
    ''' Builds one horizontal bar per pickup year from 2008 on, replacing any series already on the
    ''' chart.
    ''' </summary>
    Private Sub AddSeriesRevenuesByYear(ByVal chartXy As ChartXy)
        ' Clearing first lets the chart be rebuilt on every call without stacking a second copy of
        ' the series.
        chartXy.ChartSeries.Clear()
        Dim serie1 As New ChartSeries("Revenue In Year", SeriesType.HorizontalBar)
        Dim barVisualStyle As ChartBarVisualStyle = serie1.ChartSeriesVisualStyle.BarVisualStyle
        serie1.BarWidthRatio = 8
        '*************************** Query
        Using conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        ' The quoted year is compared with the integer from year(PickupDate), so it is converted
        ' to a number. This query uses >= and includes 2008, while the month, week and quarter
        ' queries use > and start in 2009. Without ORDER BY, the bars follow whatever row order
        ' the database returns.
        cmd.CommandText = "select sum(InvoiceTotal) as Re,year(PickupDate) as year from Agreement where year(PickupDate) >= '2008' group by year(PickupDate)"
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        Dim Revenues As Single
        Dim year As String
        Dim Values() As String
        While rdr.Read()
            year = rdr.GetValue(1)
            ' The sum is turned into text and back into a Single under the current culture. Single
            ' keeps about seven significant digits, so a total of 16,777,217.50 is stored as
            ' 16,777,218. A group whose InvoiceTotal values are all NULL yields DBNull, shown as 0.
            Revenues = If(rdr.IsDBNull(0), 0, CSng(CStr(rdr.GetValue(0))))
            Values = {year.ToString}
            serie1.SeriesPoints.Add(New SeriesPoint(year, Revenues))
        End While
        ' The series is attached once all points are read, so it goes onto the chart already
        ' filled.
        chartXy.ChartSeries.AddRange(New ChartSeries() {serie1})
        rdr.Close()
        conn.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Styles the ChartControl3 chart and loads the yearly revenue bars into it.
    ''' </summary>
    Private Sub InitChartYear()
        ' Fetch the designtime chart container
        Dim Chart As ChartXy
        ' The year, day, week and month charts share this container of ChartControl3 and replace
        ' each other's series.
        Chart = ChartControl3.ChartPanel.ChartContainers("ChartXy1")

        ' Change the definition of the x-axis grid lines
        ' The default is every third data point
        Chart.AxisX.GridSpacing = 100000
        Chart.AxisX.MinorTickmarks.TickmarkCount = 3

        ' Set an axis margin of 10% of total pixels
        Chart.AxisY.AxisMargins = 10

        ' Adjust the ChartAxis.LabelVisualStyle and ChartTickmark
        ' properties for the y-axis
        With Chart.AxisY
            .MajorTickmarks.LabelVisualStyle.TextColor = Color.Olive
            .MajorTickmarks.LabelVisualStyle.Font = New Font("Arial", 9)
            .MinorTickmarks.TickmarkCount = 1
        End With

        ' Position the legend at the bottom center of the chart
        Chart.Legend.Alignment = Alignment.BottomCenter
        Chart.Legend.Direction = Direction.LeftToRight

        Chart.BarOverlayEnabled = True
        ' Adjust the ChartCrosshair visual styles
        Chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New Background(Color.Aqua)

        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = LinePattern.Dash
        ' Only the X crosshair line is styled here. The Y line keeps its default look.
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Azure

        AddSeriesRevenuesByYear(Chart)

    End Sub
    '*************************** Chart Day Active End Year****************************
    Private Sub AddSeriesRevenuesByDay(ByVal chartXy As ChartXy)
        chartXy.ChartSeries.Clear()
        Dim serie1 As New ChartSeries("Revenue In Day", SeriesType.HorizontalBar)
        Dim barVisualStyle As ChartBarVisualStyle = serie1.ChartSeriesVisualStyle.BarVisualStyle
        serie1.BarWidthRatio = 8
        '*************************** Query
        Using conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        ' day(PickupDate) is the day of the month, so all months and years after 2006 fold into at
        ' most 31 bars. Day 15 sums every 15th since 2007.
        cmd.CommandText = "select sum(InvoiceTotal),day(PickupDate) as day from Agreement where year(PickupDate)>'2006' group by day(PickupDate)"
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        Dim Revenues As Single
        Dim day As String
        Dim Values() As String
        While rdr.Read()
            day = rdr.GetValue(1)
            Revenues = If(rdr.IsDBNull(0), 0, CSng(CStr(rdr.GetValue(0))))
            Values = {day.ToString}
            serie1.SeriesPoints.Add(New SeriesPoint(day, Revenues))
        End While
        chartXy.ChartSeries.AddRange(New ChartSeries() {serie1})
        rdr.Close()
        conn.Close()
        End Using
    End Sub

    Private Sub InitChartDay()
        ' Fetch the designtime chart container
        Dim Chart As ChartXy
        Chart = ChartControl3.ChartPanel.ChartContainers("ChartXy1")

        ' Change the definition of the x-axis grid lines
        ' The default is every third data point
        Chart.AxisX.GridSpacing = 100000
        Chart.AxisX.MinorTickmarks.TickmarkCount = 3

        ' Set an axis margin of 10% of total pixels
        Chart.AxisY.AxisMargins = 10

        ' Adjust the ChartAxis.LabelVisualStyle and ChartTickmark
        ' properties for the y-axis
        With Chart.AxisY
            .MajorTickmarks.LabelVisualStyle.TextColor = Color.Olive
            .MajorTickmarks.LabelVisualStyle.Font = New Font("Arial", 9)
            .MinorTickmarks.TickmarkCount = 1
        End With

        ' Position the legend at the bottom center of the chart
        Chart.Legend.Alignment = Alignment.BottomCenter
        Chart.Legend.Direction = Direction.LeftToRight

        Chart.BarOverlayEnabled = True
        ' Adjust the ChartCrosshair visual styles
        Chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New Background(Color.Aqua)

        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Azure

        AddSeriesRevenuesByDay(Chart)

    End Sub
    '*************************** Chart Week****************************
    Private Sub AddSeriesRevenuesByWeek(ByVal chartXy As ChartXy)
        chartXy.ChartSeries.Clear()
        Dim serie1 As New ChartSeries("Revenue In Week", SeriesType.HorizontalBar)
        Dim barVisualStyle As ChartBarVisualStyle = serie1.ChartSeriesVisualStyle.BarVisualStyle
        serie1.BarWidthRatio = 8
        '*************************** Query
        Using conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        ' datename returns the week number as text, 1 to 53, and the same week of different years
        ' is summed into one bar.
        cmd.CommandText = "select sum(InvoiceTotal),datename(week,PickupDate) as week from Agreement where year(PickupDate) > '2008' group by datename(week,PickupDate)"
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        Dim Revenues As Single
        Dim week As String
        Dim Values() As String
        While rdr.Read()
            week = rdr.GetValue(1)
            Revenues = If(rdr.IsDBNull(0), 0, CSng(CStr(rdr.GetValue(0))))
            Values = {week.ToString}
            serie1.SeriesPoints.Add(New SeriesPoint(week, Revenues))
        End While
        chartXy.ChartSeries.AddRange(New ChartSeries() {serie1})
        rdr.Close()
        conn.Close()
        End Using
    End Sub

    Private Sub InitChartWeek()
        ' Fetch the designtime chart container
        Dim Chart As ChartXy
        Chart = ChartControl3.ChartPanel.ChartContainers("ChartXy1")

        ' Change the definition of the x-axis grid lines
        ' The default is every third data point
        Chart.AxisX.GridSpacing = 100000
        Chart.AxisX.MinorTickmarks.TickmarkCount = 3

        ' Set an axis margin of 10% of total pixels
        Chart.AxisY.AxisMargins = 10

        ' Adjust the ChartAxis.LabelVisualStyle and ChartTickmark
        ' properties for the y-axis
        With Chart.AxisY
            .MajorTickmarks.LabelVisualStyle.TextColor = Color.Olive
            .MajorTickmarks.LabelVisualStyle.Font = New Font("Arial", 9)
            .MinorTickmarks.TickmarkCount = 1
        End With

        ' Position the legend at the bottom center of the chart
        Chart.Legend.Alignment = Alignment.BottomCenter
        Chart.Legend.Direction = Direction.LeftToRight

        Chart.BarOverlayEnabled = True
        ' Adjust the ChartCrosshair visual styles
        Chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New Background(Color.Aqua)

        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Azure

        AddSeriesRevenuesByWeek(Chart)

    End Sub
    '*************************** Chart Month****************************
    Private Sub AddSeriesRevenuesByMonth(ByVal chartXy As ChartXy)
        chartXy.ChartSeries.Clear()
        Dim serie1 As New ChartSeries("Revenue In Month", SeriesType.HorizontalBar)
        Dim barVisualStyle As ChartBarVisualStyle = serie1.ChartSeriesVisualStyle.BarVisualStyle
        barVisualStyle = serie1.ChartSeriesVisualStyle.BarVisualStyle
        serie1.BarWidthRatio = 8
        '*************************** Query
        Using conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        ' Month numbers 1 to 12 merge across years, so month 3 holds every March from 2009 on.
        cmd.CommandText = "select sum(InvoiceTotal),month(PickupDate) as month from Agreement where year(PickupDate)> '2008' group by month(PickupDate)"
        Dim rdr As OleDbDataReader

        rdr = cmd.ExecuteReader()
        Dim Revenues As Single
        Dim month As String
        Dim Values() As String
        While rdr.Read()
            month = rdr.GetValue(1)
            Revenues = If(rdr.IsDBNull(0), 0, CSng(CStr(rdr.GetValue(0))))
            Values = {month.ToString}
            serie1.SeriesPoints.Add(New SeriesPoint(month, Revenues))
        End While
        chartXy.ChartSeries.AddRange(New ChartSeries() {serie1})
        rdr.Close()
        conn.Close()
        End Using
    End Sub

    Private Sub InitChartMonth()
        ' Fetch the designtime chart container
        Dim Chart As ChartXy
        Chart = ChartControl3.ChartPanel.ChartContainers("ChartXy1")

        ' Change the definition of the x-axis grid lines
        ' The default is every third data point
        Chart.AxisX.GridSpacing = 100000
        Chart.AxisX.MinorTickmarks.TickmarkCount = 3

        ' Set an axis margin of 10% of total pixels
        Chart.AxisY.AxisMargins = 10

        ' Adjust the ChartAxis.LabelVisualStyle and ChartTickmark
        ' properties for the y-axis
        With Chart.AxisY
            .MajorTickmarks.LabelVisualStyle.TextColor = Color.Olive
            .MajorTickmarks.LabelVisualStyle.Font = New Font("Arial", 9)
            .MinorTickmarks.TickmarkCount = 1
        End With

        ' Position the legend at the bottom center of the chart
        Chart.Legend.Alignment = Alignment.BottomCenter
        Chart.Legend.Direction = Direction.LeftToRight

        Chart.BarOverlayEnabled = True
        ' Adjust the ChartCrosshair visual styles
        Chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New Background(Color.Aqua)

        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = LinePattern.Dash
        Chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Azure

        AddSeriesRevenuesByMonth(Chart)

    End Sub
    '*************************** Chart Quarter****************************
    Private Sub AddSeriesRevenuesByQuarter(ByVal chartXy As ChartXy)
        chartXy.ChartSeries.Clear()
        Dim serie1 As New ChartSeries("Revenue In Quarter", SeriesType.HorizontalBar)
        Dim barVisualStyle As ChartBarVisualStyle = serie1.ChartSeriesVisualStyle.BarVisualStyle
        serie1.BarWidthRatio = 8
        '*************************** Query
        Using conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        ' Gives at most four bars, quarters 1 to 4, each summed over all years from 2009.
        cmd.CommandText = "select sum(InvoiceTotal),datename(quarter,PickupDate) as quarter from Agreement where year(PickupDate) > '2008' group by datename(quarter,PickupDate)"
        Dim rdr As OleDbDataReader
        rdr = cmd.ExecuteReader()
        Dim Revenues As Single
        Dim quarter As String
        Dim Values() As String
        While rdr.Read()
            quarter = rdr.GetValue(1)
            Revenues = If(rdr.IsDBNull(0), 0, CSng(CStr(rdr.GetValue(0))))
            Values = {quarter.ToString}
            serie1.SeriesPoints.Add(New SeriesPoint(quarter, Revenues))
        End While
        chartXy.ChartSeries.AddRange(New ChartSeries() {serie1})
        rdr.Close()
        conn.Close()
        End Using
    End Sub

#End Region
End Class
