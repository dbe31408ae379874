' Sets up two DotNetBar ChartXy charts on the dashboard and connects the form's buttons and tiles
' to chart builders and summary dialogs. InitChartCus styles the container named "ChartXy1" in
' ChartControl4. It then calls AddSeriesRevenuesByCus, which reads summed invoice totals per
' customer through OleDb and replaces that chart's series with a single bar series.
' InitChartQuarter styles the container of the same name in ChartControl3 and passes it to
' AddSeriesRevenuesByQuarter. Each chart button calls one Init method, and each tile opens another
' form modally.
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.DotNetBar.Charts

Partial Public Class frmDashboard
    Inherits System.Windows.Forms.Form

#Region " Monthly Revenue "

    ''' <summary>
    ''' Holds a country name with an integer count, both set only through the constructor.
    ''' </summary>
    Private Class NwData
        Public Country As String
        Public Count As Integer

        Public Sub New(ByVal newCountry As String, ByVal newCount As Integer)
            Me.Country = newCountry
            Me.Count = newCount
        End Sub
    End Class

    ''' <summary>
    ''' Holds a site name, a revenue as Single and an integer count, all filled in by the
    ''' constructor.
    ''' </summary>
    Private Class DataRec
        Public Site As String
        Public Revenues As Single
        Public Numbers As Integer

        Public Sub New(ByVal newSite As String, ByVal Revenues As Single, ByVal Numbers As Integer)
            Me.Site = newSite
            Me.Revenues = Revenues
            Me.Numbers = Numbers
        End Sub
    End Class

#End Region
#Region " Chart by Day"
    Private Sub InitChartQuarter()
        ' The container is looked up by the name "ChartXy1", and DirectCast fails at runtime if
        ' that entry is not a ChartXy.
        Dim chart As ChartXy = DirectCast(ChartControl3.ChartPanel.ChartContainers("ChartXy1"), ChartXy)
        'Add series
        chart.AxisX.GridSpacing = 100000
        chart.AxisX.MinorTickmarks.TickmarkCount = 3
        chart.AxisY.AxisMargins = 10
        chart.AxisY.MajorTickmarks.LabelVisualStyle.TextColor = Color.OrangeRed
        chart.AxisY.MajorTickmarks.LabelVisualStyle.Font = New Font("Arial", 9.0F)
        chart.AxisY.MinorTickmarks.TickmarkCount = 1


        chart.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.Center
        chart.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.LeftToRight

        chart.BarOverlayEnabled = True

        chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New DevComponents.DotNetBar.Charts.Style.Background(Color.Aqua)
        chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = DevComponents.DotNetBar.Charts.Style.LinePattern.Solid
        chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Azure


        ' The styled ChartXy instance itself is passed on, so the series land on the chart
        ' configured above.
        AddSeriesRevenuesByQuarter(chart)

    End Sub
    Private Sub AddSeriesRevenuesByCus(ByVal chartXy As ChartXy)
        ' Clearing first makes each call replace the chart's content, so it still shows one bar
        ' series after being rebuilt several times.
        chartXy.ChartSeries.Clear()
        Dim series As ChartSeries = New ChartSeries("Revenue By Customers", SeriesType.Bar)
        Dim bar As Style.ChartBarVisualStyle = series.ChartSeriesVisualStyle.BarVisualStyle


        Dim XDate As String


        series.BarWidthRatio = 8
        Dim YDate As Single


        Dim myConn As New System.Data.OleDb.OleDbConnection(myConnection)
        myConn.Open()
        Dim cmd As System.Data.OleDb.OleDbCommand
        cmd = New System.Data.OleDb.OleDbCommand
        cmd = myConn.CreateCommand
        ' Columns come back as 0 = summed InvoiceTotal, 1 = FName, 2 = LName, and the reader
        ' indexes below depend on that order. Customers sharing both names fall into one group and
        ' so one bar.
        cmd.CommandText = "select sum(InvoiceTotal),FName,LName from Agreement  group by FName,LName"
        Dim reader As System.Data.OleDb.OleDbDataReader = Nothing
        Try
        reader = cmd.ExecuteReader
        While reader.Read
            ' The X label joins first and last name with a space, e.g. FName "Ann" and LName "Lee"
            ' give "Ann Lee".
            XDate = reader.GetValue(1).ToString() & " " & reader.GetValue(2).ToString()
            ' A NULL sum, from a group whose InvoiceTotal values are all NULL, plots as 0. Any
            ' other value goes through a string to Single using the current culture, so 1250.5
            ' becomes "1250.5" and then 1250.5.
            YDate = If(reader.IsDBNull(0), 0, CSng(CStr(reader.GetValue(0))))
            Dim str() As [String] = {XDate.ToString}
            series.SeriesPoints.Add(New SeriesPoint(XDate, YDate))
        End While
        ' The series is attached only after every row has been read. An empty result still adds an
        ' empty series, while an exception during reading skips this line and leaves the chart
        ' cleared.
        chartXy.ChartSeries.AddRange(New ChartSeries() {series})
        Finally
        ' Finally closes the reader before the connection, on success and on exception alike.
        If reader IsNot Nothing Then reader.Close()
        myConn.Close()
        End Try
    End Sub

    Private Sub InitChartCus()
        ' Same container name as the quarter chart, but looked up in ChartControl4.
        Dim chart As ChartXy = DirectCast(ChartControl4.ChartPanel.ChartContainers("ChartXy1"), ChartXy)
        'Add series
        chart.AxisX.GridSpacing = 100000
        chart.AxisX.MinorTickmarks.TickmarkCount = 3
        chart.AxisY.AxisMargins = 10
        chart.AxisY.MajorTickmarks.LabelVisualStyle.TextColor = Color.OrangeRed
        chart.AxisY.MajorTickmarks.LabelVisualStyle.Font = New Font("Arial", 9.0F)
        chart.AxisY.MinorTickmarks.TickmarkCount = 1

        chart.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.Center
        chart.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.LeftToRight
        chart.BarOverlayEnabled = True

        chart.ChartCrosshair.CrosshairLabelVisualStyle.Background = New DevComponents.DotNetBar.Charts.Style.Background(Color.Green)
        chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = DevComponents.DotNetBar.Charts.Style.LinePattern.Solid
        chart.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = Color.Green


        ' Axis, legend and crosshair styling is done by this point, so the data method only has to
        ' supply points.
        AddSeriesRevenuesByCus(chart)

    End Sub

#End Region
#Region " Button Chart for Analysing"
    ''' <summary>
    ''' Buttons 3 to 7 each rebuild one chart, for day, week, month, quarter and year in turn.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As System.EventArgs) Handles Button3.Click
        InitChartDay()
    End Sub

    Private Sub Button4_Click(sender As Object, e As System.EventArgs) Handles Button4.Click
        InitChartWeek()
    End Sub

    Private Sub Button5_Click(sender As Object, e As System.EventArgs) Handles Button5.Click
        InitChartMonth()
    End Sub

    Private Sub Button6_Click(sender As Object, e As System.EventArgs) Handles Button6.Click
        InitChartQuarter()
    End Sub

    Private Sub Button7_Click(sender As Object, e As System.EventArgs) Handles Button7.Click
        InitChartYear()
    End Sub
#End Region
#Region " Agreement Summary"
    Private Sub MetroTileItem5_Click(sender As Object, e As System.EventArgs) Handles MetroTileItem5.Click
        ' ShowDialog blocks this form until the summary form is closed.
        frmPickupSummary.ShowDialog()
    End Sub

    Private Sub MetroTileItem6_Click(sender As Object, e As System.EventArgs) Handles MetroTileItem6.Click
        frmReturnSummary.ShowDialog()
    End Sub

    Private Sub MetroTileItem5_MouseEnter(sender As Object, e As System.EventArgs) Handles MetroTileItem5.MouseEnter
        ' Shows a hand cursor over the tile so it reads as clickable; tile 6 below does the same.
        MetroTileItem5.Cursor = Cursors.Hand
    End Sub

    Private Sub MetroTileItem6_MouseEnter(sender As Object, e As System.EventArgs) Handles MetroTileItem6.MouseEnter
        MetroTileItem6.Cursor = Cursors.Hand
    End Sub

    Private Sub MetroTileItem7_Click(sender As Object, e As System.EventArgs) Handles MetroTileItem7.Click
        frmRentalOverDue.ShowDialog()
    End Sub

    Private Sub MetroTileItem8_Click(sender As Object, e As System.EventArgs) Handles MetroTileItem8.Click
        frmPendingPaymentSummary.ShowDialog()
    End Sub

    Private Sub MetroTileItem9_Click(sender As Object, e As System.EventArgs) Handles MetroTileItem9.Click

    End Sub

#End Region

    Private Sub MetroTileItem2_Click(sender As Object, e As System.EventArgs) Handles MetroTileItem2.Click
        frmBookingSummary.ShowDialog()
    End Sub

    Private Sub Button8_Click(sender As Object, e As System.EventArgs) Handles Button8.Click
        frmDBPrint.ShowDialog()
    End Sub

    Private Sub frmDashboard_Closing(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub

End Class
