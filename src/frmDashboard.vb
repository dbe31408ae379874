Imports System.Data.OleDb
Imports DevComponents.DotNetBar.Charts

Partial Public Class frmDashboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents MetroTileItem1 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem4 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem9 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTilePanel1 As DevComponents.DotNetBar.Metro.MetroTilePanel
    Friend WithEvents MetroTilePanel2 As DevComponents.DotNetBar.Metro.MetroTilePanel
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents MetroTileItem5 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem6 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem7 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem8 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem2 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem3 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RShopNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EmployeeNameComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' All four InitializeChart variants draw into the first container of this control, so
    ''' whichever runs last decides what it shows.
    ''' </summary>
    Friend WithEvents ChartControl1 As DevComponents.DotNetBar.Charts.ChartControl
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents ChartControl2 As DevComponents.DotNetBar.Charts.ChartControl
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ChartControl3 As DevComponents.DotNetBar.Charts.ChartControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ChartControl4 As DevComponents.DotNetBar.Charts.ChartControl
    Friend WithEvents Button8 As System.Windows.Forms.Button

    ''' <summary>
    ''' The implicit cast from ChartContainer to PieChart throws InvalidCastException unless the
    ''' first container of ChartControl1 is a PieChart. The same applies to the three variants
    ''' below.
    ''' </summary>
    Private Sub InitializeChart()
        ' First we will needio retrieve one of the containers within the chart panel since that is where all
        ' elements will be hosted
        Dim ChartContainer As DevComponents.DotNetBar.Charts.ChartContainer = ChartControl1.ChartPanel.ChartContainers(0)

        ' Lets create a Pie chart and populate it with series
        Dim PieChart As DevComponents.DotNetBar.Charts.PieChart = ChartContainer
        AddSeries(PieChart)
    End Sub
    Private Sub InitializeChart1()
        ' First we will need io retrieve one of the containers within the chart panel since that is where all
        ' elements will be hosted
        Dim ChartContainer As DevComponents.DotNetBar.Charts.ChartContainer = ChartControl1.ChartPanel.ChartContainers(0)

        ' Lets create a Pie chart and populate it with series
        Dim PieChart As DevComponents.DotNetBar.Charts.PieChart = ChartContainer
        ' The combo box text is passed as typed or displayed, so an empty text is passed on
        ' unchanged.
        AddSeriesByLocation(PieChart, RShopNameComboBox.Text)
    End Sub
    Private Sub InitializeChart2()
        ' First we will need io retrieve one of the containers within the chart panel since that is where all
        ' elements will be hosted
        Dim ChartContainer As DevComponents.DotNetBar.Charts.ChartContainer = ChartControl1.ChartPanel.ChartContainers(0)

        ' Lets create a Pie chart and populate it with series
        Dim PieChart As DevComponents.DotNetBar.Charts.PieChart = ChartContainer
        AddSeriesByClass(PieChart, EmployeeNameComboBox.Text)
    End Sub
    Private Sub InitializeChart3()
        ' First we will need io retrieve one of the containers within the chart panel since that is where all
        ' elements will be hosted
        Dim ChartContainer As DevComponents.DotNetBar.Charts.ChartContainer = ChartControl1.ChartPanel.ChartContainers(0)

        ' Lets create a Pie chart and populate it with series
        Dim PieChart As DevComponents.DotNetBar.Charts.PieChart = ChartContainer
        AddSeriesByLocationClass(PieChart, RShopNameComboBox.Text, EmployeeNameComboBox.Text)
    End Sub

    ''' <summary>
    ''' Replaces the chart's series with one unfiltered series counting VehicleItem rows per Status.
    ''' An empty table still adds the series, just with no points.
    ''' </summary>
    Private Sub AddSeries(ByVal pieChart As DevComponents.DotNetBar.Charts.PieChart)
        ' Make sure we start with empty series
        pieChart.ChartSeries.Clear()
        ' Each pie chart can host one series only.
        ' Lets create a series for the pie chart then
        Dim Series As New DevComponents.DotNetBar.Charts.PieSeries("NwPieSeries")
        ' And its content...

        'Setting for Legend Text
        Dim LegendText As String = "{x} - {v:0.0#%}"
        Dim D_Conn As OleDbConnection
        ' Each call opens its own connection from myConnection instead of reusing one across
        ' charts.
        D_Conn = New OleDbConnection(myConnection)
        Using D_Conn
        D_Conn.Open()
        Dim cmd As New OleDbCommand
        cmd = D_Conn.CreateCommand
        Using cmd
        ' Column 0 is the count and column 1 is the status, and the read loop depends on that
        ' order. A NULL status forms its own group, which is shown with an empty label.
        cmd.CommandText = "SELECT   COUNT(VehicleItemID) AS Expr1, Status FROM  VehicleItem GROUP BY Status"
        Dim DRead As OleDbDataReader = cmd.ExecuteReader
        Using DRead

        While DRead.Read
            Dim Point As DevComponents.DotNetBar.Charts.PieSeriesPoint = _
                     New DevComponents.DotNetBar.Charts.PieSeriesPoint(Convert.ToString(DRead.GetValue(1)), CStr(DRead.GetValue(0)))
            'put legend Text
            Point.LegendText = LegendText

            ' Each status group becomes one slice. With no ORDER BY, slice order is whatever order
            ' the database returns.
            Series.SeriesPoints.Add(Point)
        End While

        ' The reader is drained before it is closed, so every status group is added before the
        ' connection is released.
        DRead.Close()
        D_Conn.Close()
        End Using
        End Using
        End Using


        ' Next will will set the "other" slices. These are the slices where we can
        ' bundle the data we dont want to split up into multiple slices
        ' we can access the other pie series slice here
        Dim OtherSlice As DevComponents.DotNetBar.Charts.PieSeriesPoint = Series.GetOtherPieSeriesPoint()
        ' The other slice uses the same legend format, so its legend entry reads like the rest.
        OtherSlice.LegendText = LegendText
        'change the text color of the legend
        OtherSlice.LegendItem.ChartLegendItemVisualStyles.Default.TextColor = Color.Green
        'Changes the slice label background
        Dim SliceStyle As DevComponents.DotNetBar.Charts.Style.SliceOuterLabelVisualStyle = _
            OtherSlice.SliceVisualStyles.Default.SliceOuterLabelStyle

        '----For Normal AppearenceStyle-------------
        'change the text color of the label
        SliceStyle.Border.LineWidth = 1
        ' Style resolves to the Charts.Style namespace through the DotNetBar.Charts import.
        SliceStyle.Border.LinePattern = Style.LinePattern.Solid
        SliceStyle.Border.LineColor = Color.DarkGreen
        SliceStyle.Padding = New Style.Padding(4)
        SliceStyle.TextColor = Color.White
        SliceStyle.Background = New DevComponents.DotNetBar.Charts.Style.Background(Color.Green)

        '=========For Mouseover Style============
        SliceStyle = OtherSlice.SliceVisualStyles.MouseOver.SliceOuterLabelStyle

        ' The mouse-over style sets only text color and background. Its border and padding keep
        ' their existing values rather than the normal-state ones above.
        SliceStyle.TextColor = Color.Black
        SliceStyle.Background = New DevComponents.DotNetBar.Charts.Style.Background(Color.GreenYellow)


        ' Add the series to the chart
        pieChart.ChartSeries.Add(Series)
    End Sub

End Class
