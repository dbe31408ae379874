' Fills the dashboard form from an OLE DB database. Each count method runs one aggregate query and
' writes the figure into a tile's Text, and the matching Show method lists the underlying rows
' into frame 1 of the same tile. Every query opens its own connection from myConnection and closes
' it when done, so the methods share no database state. The one ordering rule is that ModelShow
' reads the type ID that CLLXShowByMC leaves in Label4. Combo boxes are filled from eCommDBCall
' collections with a leading "All" entry, and their handlers test for that entry to choose a chart
' builder.
Imports System.Data.OleDb
Imports DevComponents.DotNetBar.Charts.Style
Partial Public Class frmDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the chart with one slice per Status among VehicleItem rows whose rshopname equals
    ''' sLocation. Old series are cleared first, and the new series is attached only after it is
    ''' filled and styled. A Nothing location is bound as an empty string, so it matches only rows
    ''' with an empty shop name, not all rows.
    ''' </summary>
    Private Sub AddSeriesByLocation(ByVal pieChart As DevComponents.DotNetBar.Charts.PieChart, ByVal sLocation As String)
        pieChart.ChartSeries.Clear()
        Dim series1 As New DevComponents.DotNetBar.Charts.PieSeries("NwPieSeries")
        ' Legend template: {x} is the first value given to each point (the status), and {v:0.0#%}
        ' shows its value with the .NET format 0.0#%, which is a percentage with one or two
        ' decimals.
        Dim labelFormat As String = "{x} - {v:0.0#%}"

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String
        sql = "SELECT   COUNT(VehicleItemID) AS Expr1, Status FROM  VehicleItem where rshopname=? GROUP BY Status"
        cmd.CommandText = sql
        ' OLE DB binds parameters by position, not by name, so this value fills the single ?
        ' placeholder and the "@rshopname" name is only a label.
        cmd.Parameters.AddWithValue("@rshopname", If(sLocation, ""))
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader

        While rd.Read = True
            ' Each row becomes one slice, with the status as its label and the count passed as
            ' text. A null status gets an empty label.
            Dim series1Point1 As New DevComponents.DotNetBar.Charts.PieSeriesPoint(Convert.ToString(rd.GetValue(1)), CType(rd.GetValue(0), String))
            series1Point1.LegendText = labelFormat
            series1.SeriesPoints.Add(series1Point1)

        End While
        rd.Close()
        conn.Close()

        ' The series' Other point gets its own legend text and green styling here. The per-status
        ' slices keep the library defaults.
        Dim series1PointOther As DevComponents.DotNetBar.Charts.PieSeriesPoint = series1.GetOtherPieSeriesPoint
        series1PointOther.LegendText = labelFormat


        ' 'Specify a legend item visual style for the Other slice.

        series1PointOther.LegendItem.ChartLegendItemVisualStyles.[Default].TextColor = Color.Green

        ' 'Specify a slice visual style for the Other slice.

        Dim sliceVisualStyle As SliceOuterLabelVisualStyle = series1PointOther.SliceVisualStyles.[Default].SliceOuterLabelStyle
        sliceVisualStyle.Border.LineWidth = 1
        sliceVisualStyle.Border.LinePattern = LinePattern.Solid
        sliceVisualStyle.Border.LineColor = Color.DarkGreen
        sliceVisualStyle.Padding = New Padding(4)
        sliceVisualStyle.TextColor = Color.White
        sliceVisualStyle.Background = New Background(Color.Green)

        ' 'Alter the default style a mouse over to change slice color and text color.

        With series1PointOther.SliceVisualStyles.MouseOver.SliceOuterLabelStyle
            .TextColor = Color.Black
            .Background = New Background(Color.GreenYellow)
        End With
        ' The series is added only at this point, so the chart never holds a half-built series. An
        ' empty query result still adds a series, with no status points.
        pieChart.ChartSeries.Add(series1)

    End Sub

    ''' <summary>
    ''' Same steps as AddSeriesByLocation, but the filter column is EmployeeName, matched against
    ''' sClass. A Nothing sClass is bound as an empty string.
    ''' </summary>
    Private Sub AddSeriesByClass(ByVal pieChart As DevComponents.DotNetBar.Charts.PieChart, ByVal sClass As String)
        pieChart.ChartSeries.Clear()
        Dim series1 As New DevComponents.DotNetBar.Charts.PieSeries("NwPieSeries")

        Dim labelFormat As String = "{x} - {v:0.0#%}"

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String
        sql = "SELECT   COUNT(VehicleItemID) AS Expr1, Status FROM  VehicleItem where EmployeeName=? GROUP BY Status"
        cmd.CommandText = sql
        cmd.Parameters.AddWithValue("@EmployeeName", If(sClass, ""))
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader

        While rd.Read = True
            Dim series1Point1 As New DevComponents.DotNetBar.Charts.PieSeriesPoint(Convert.ToString(rd.GetValue(1)), CType(rd.GetValue(0), String))
            series1Point1.LegendText = labelFormat
            series1.SeriesPoints.Add(series1Point1)

        End While
        rd.Close()
        conn.Close()

        Dim series1PointOther As DevComponents.DotNetBar.Charts.PieSeriesPoint = series1.GetOtherPieSeriesPoint
        series1PointOther.LegendText = labelFormat


        ' 'Specify a legend item visual style for the Other slice.

        series1PointOther.LegendItem.ChartLegendItemVisualStyles.[Default].TextColor = Color.Green

        ' 'Specify a slice visual style for the Other slice.

        Dim sliceVisualStyle As SliceOuterLabelVisualStyle = series1PointOther.SliceVisualStyles.[Default].SliceOuterLabelStyle
        sliceVisualStyle.Border.LineWidth = 1
        sliceVisualStyle.Border.LinePattern = LinePattern.Solid
        sliceVisualStyle.Border.LineColor = Color.DarkGreen
        sliceVisualStyle.Padding = New Padding(4)
        sliceVisualStyle.TextColor = Color.White
        sliceVisualStyle.Background = New Background(Color.Green)

        ' 'Alter the default style a mouse over to change slice color and text color.

        With series1PointOther.SliceVisualStyles.MouseOver.SliceOuterLabelStyle
            .TextColor = Color.Black
            .Background = New Background(Color.GreenYellow)
        End With
        pieChart.ChartSeries.Add(series1)

    End Sub

    ''' <summary>
    ''' Combines both filters: a row counts only when its shop name equals sLocation and its
    ''' EmployeeName equals sClass. Either argument left Nothing is bound as an empty string, which
    ''' narrows the result rather than dropping that filter.
    ''' </summary>
    Private Sub AddSeriesByLocationClass(ByVal pieChart As DevComponents.DotNetBar.Charts.PieChart, ByVal sLocation As String, ByVal sClass As String)
        pieChart.ChartSeries.Clear()
        Dim series1 As New DevComponents.DotNetBar.Charts.PieSeries("NwPieSeries")
        Dim labelFormat As String = "{x} - {v:0.0#%}"

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String
        sql = "SELECT   COUNT(VehicleItemID) AS Expr1, Status FROM  VehicleItem where rshopname=? and EmployeeName=? GROUP BY Status"
        cmd.CommandText = sql
        ' These two AddWithValue calls must stay in this order because the provider fills the ?
        ' marks left to right: rshopname first, then EmployeeName.
        cmd.Parameters.AddWithValue("@rshopname", If(sLocation, ""))
        cmd.Parameters.AddWithValue("@EmployeeName", If(sClass, ""))
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader

        While rd.Read = True
            Dim series1Point1 As New DevComponents.DotNetBar.Charts.PieSeriesPoint(Convert.ToString(rd.GetValue(1)), CType(rd.GetValue(0), String))
            series1Point1.LegendText = labelFormat
            series1.SeriesPoints.Add(series1Point1)

        End While
        rd.Close()
        conn.Close()

        Dim series1PointOther As DevComponents.DotNetBar.Charts.PieSeriesPoint = series1.GetOtherPieSeriesPoint
        series1PointOther.LegendText = labelFormat


        ' 'Specify a legend item visual style for the Other slice.

        series1PointOther.LegendItem.ChartLegendItemVisualStyles.[Default].TextColor = Color.Green

        ' 'Specify a slice visual style for the Other slice.

        Dim sliceVisualStyle As SliceOuterLabelVisualStyle = series1PointOther.SliceVisualStyles.[Default].SliceOuterLabelStyle
        sliceVisualStyle.Border.LineWidth = 1
        sliceVisualStyle.Border.LinePattern = LinePattern.Solid
        sliceVisualStyle.Border.LineColor = Color.DarkGreen
        sliceVisualStyle.Padding = New Padding(4)
        sliceVisualStyle.TextColor = Color.White
        sliceVisualStyle.Background = New Background(Color.Green)

        ' 'Alter the default style a mouse over to change slice color and text color.

        With series1PointOther.SliceVisualStyles.MouseOver.SliceOuterLabelStyle
            .TextColor = Color.Black
            .Background = New Background(Color.GreenYellow)
        End With
        pieChart.ChartSeries.Add(series1)

    End Sub
    ''' <summary>
    ''' Sets up the charts, fills the filter combo boxes, then writes each tile's count and its
    ''' detail list. In each count/list pair, the count writes the tile's Text and the list writes
    ''' its Frames(1).Text, so the two halves do not depend on each other.
    ''' </summary>
    Private Sub frmDashboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        InitializeComponent()

        InitChart()
        InitChartCus()
        InitializeChart()
        InitChartDay()
        GYSDJShow()
        BMShow()
        MakeShow()
        ClassShow()
        TotalCars()
        AviCars()
        CusCount()
        LocationCount()
        TodayPickup()
        TodayPickupShow()
        TodayReturn()
        TodayReturnShow()
        OverDues()
        OverDuesShow()
        PendingPayment()
        PendingPaymentShow()
        Booking()
        BookingShow()
    End Sub
    ''' <summary>
    ''' Lists each booking row whose Status is not '完成', earliest pickup first. Each row is written
    ''' as first name, last name and pickup date, one per line, into frame 1 of MetroTileItem2.
    ''' </summary>
    Public Sub BookingShow()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String

        ' The "OR Status IS NULL" clause is needed because a NULL compared with <> is unknown, so
        ' bookings with no status would otherwise drop out. Booking uses the same condition, so
        ' its count matches this list.
        sql = "SELECT  FName,LName,PickupDate,VeBrand,VeModel,PickupLocation FROM Agreement where  ActionType='预订'  AND (Status <> '完成' OR Status IS NULL) order by PickupDate"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        Try
        ' s3 starts as Nothing, which VB concatenation treats as empty. The first entry therefore
        ' begins with a line break and the text opens on a blank line. With no rows, s3 stays
        ' Nothing and the frame text is set to Nothing.
        Dim s3 As String
        While rd.Read = True
            ' CType on a DBNull column value throws InvalidCastException. The Finally block still
            ' closes the reader and connection, but the frame text is left unchanged.
            Dim s1 As String = CType(rd.GetValue(0), String)
            Dim s2 As String = CType(rd.GetValue(1), String)
            Dim s4 As String = CType(rd.GetValue(2), String)
            Dim s5 As String = CType(rd.GetValue(3), String)
            Dim s6 As String = CType(rd.GetValue(4), String)
            Dim s7 As String = CType(rd.GetValue(5), String)

            s3 += vbCrLf & s1 & " " & s2 & " " & s4
        End While
        MetroTileItem2.Frames(1).Text = s3


        Finally
            rd.Close()
            conn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Writes the count of open bookings into MetroTileItem2's text, under its caption, using the
    ''' same filter as BookingShow.
    ''' </summary>
    Public Sub Booking()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String

        sql = "SELECT  count(VePlateNr) as exptr1 FROM Agreement where  ActionType='预订' AND (Status <> '完成' OR Status IS NULL)"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        ' COUNT without GROUP BY returns exactly one row, so this loop body runs once.
        While rd.Read = True
            Dim s As String = CType(rd.GetValue(0), String)

            ' PadLeft(14) right-aligns the number in 14 characters: a count of 7 becomes 13 spaces
            ' followed by "7".
            MetroTileItem2.Text = "预订" & vbCrLf & s.PadLeft(14)
        End While


        rd.Close()
        conn.Close()
    End Sub
    Public Sub TodayPickupShow()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String

        ' Both dates are compared as 'yyyy/MM/dd' text, so a pickup at any hour of the current day
        ' matches. Only the time part of the pickup is selected, since the day is already known.
        sql = "SELECT  FName,LName,Format(PickupDate,'HH:mm:ss'),VeBrand,VeModel,PickupLocation FROM Agreement where  Format(PickupDate,'yyyy/MM/dd')=Format(GETDATE(),'yyyy/MM/dd')"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        Try
        Dim s3 As String
        While rd.Read = True
            Dim s1 As String = CType(rd.GetValue(0), String)
            Dim s2 As String = CType(rd.GetValue(1), String)
            Dim s4 As String = CType(rd.GetValue(2), String)
            Dim s5 As String = CType(rd.GetValue(3), String)
            Dim s6 As String = CType(rd.GetValue(4), String)
            Dim s7 As String = CType(rd.GetValue(5), String)

            ' Unlike BookingShow, each line carries all six columns, separated by single spaces.
            s3 += vbCrLf & s1 & " " & s2 & " " & s4 & " " & s5 & " " & s6 & " " & s7
        End While
        MetroTileItem5.Frames(1).Text = s3


        Finally
            rd.Close()
            conn.Close()
        End Try
    End Sub

    Public Sub TodayReturnShow()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String

        ' Mirrors TodayPickupShow using ReturnDate and ReturnLocation, and fills MetroTileItem6's
        ' frame.
        sql = "SELECT  FName,LName,Format(ReturnDate,'HH:mm:ss'),VeBrand,VeModel,ReturnLocation FROM Agreement where  Format(ReturnDate,'yyyy/MM/dd')=Format(GETDATE(),'yyyy/MM/dd')"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        Try
        Dim s3 As String
        While rd.Read = True
            Dim s1 As String = CType(rd.GetValue(0), String)
            Dim s2 As String = CType(rd.GetValue(1), String)
            Dim s4 As String = CType(rd.GetValue(2), String)
            Dim s5 As String = CType(rd.GetValue(3), String)
            Dim s6 As String = CType(rd.GetValue(4), String)
            Dim s7 As String = CType(rd.GetValue(5), String)

            s3 += vbCrLf & s1 & " " & s2 & " " & s4 & " " & s5 & " " & s6 & " " & s7
        End While
        MetroTileItem6.Frames(1).Text = s3


        Finally
            rd.Close()
            conn.Close()
        End Try
    End Sub

    Public Sub OverDuesShow()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String

        ' This list compares ReturnDate with the current moment including the time, while OverDues
        ' compares day text only. A return due earlier today therefore appears here but is not in
        ' the count. Rows with a NULL Status fail <> and are left out of both.
        sql = "SELECT  FName,LName,ReturnDate,VeBrand,VeModel,ReturnLocation FROM Agreement where  ReturnDate<GETDATE() and Status <> '完成' order by ReturnDate"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        Try
        Dim s3 As String
        While rd.Read = True
            Dim s1 As String = CType(rd.GetValue(0), String)
            Dim s2 As String = CType(rd.GetValue(1), String)
            Dim s4 As String = CType(rd.GetValue(2), String)
            Dim s5 As String = CType(rd.GetValue(3), String)
            Dim s6 As String = CType(rd.GetValue(4), String)
            Dim s7 As String = CType(rd.GetValue(5), String)

            s3 += vbCrLf & s1 & " " & s2 & " " & s4 & " " & s5 & " " & s6 & " " & s7
        End While
        MetroTileItem7.Frames(1).Text = s3


        Finally
            rd.Close()
            conn.Close()
        End Try
    End Sub
    Public Sub PendingPaymentShow()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String
        ' Lists every agreement with a positive AmountDue, with no ORDER BY, as first name, last
        ' name, two spaces, then ¥ and the amount.
        sql = "SELECT  FName,LName,AmountDue FROM Agreement where  AmountDue>0"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        Try
        Dim s3 As String
        While rd.Read = True
            Dim s1 As String = CType(rd.GetValue(0), String)
            Dim s2 As String = CType(rd.GetValue(1), String)
            Dim s4 As String = CType(rd.GetValue(2), String)

            s3 += vbCrLf & s1 & " " & s2 & "  ¥" & s4
        End While
        MetroTileItem8.Frames(1).Text = s3


        Finally
            rd.Close()
            conn.Close()
        End Try
    End Sub
    Public Sub PendingPayment()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String

        ' COUNT(VePlateNr) skips rows whose plate is NULL, so such rows can appear in
        ' PendingPaymentShow's list without being counted here.
        sql = "SELECT  count(VePlateNr) as exptr1 FROM Agreement where  AmountDue>0"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        While rd.Read = True
            Dim s As String = CType(rd.GetValue(0), String)

            MetroTileItem8.Text = "逾期付款总数：" & vbCrLf & s.PadLeft(14)
        End While


        rd.Close()
        conn.Close()
    End Sub

    Public Sub OverDues()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String

        ' The zero-padded 'yyyy/MM/dd' form makes text order match date order, so this counts
        ' returns due on any earlier day. A return due today is counted only from the next day.
        sql = "SELECT  count(VePlateNr) as exptr1 FROM Agreement where  Format(ReturnDate,'yyyy/MM/dd')<Format(GETDATE(),'yyyy/MM/dd') and Status <> '完成'"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        While rd.Read = True
            Dim s As String = CType(rd.GetValue(0), String)

            MetroTileItem7.Text = "逾期还车总数：" & vbCrLf & s.PadLeft(14)
        End While


        rd.Close()
        conn.Close()
    End Sub
    Public Sub TodayReturn()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String

        ' Counts agreements whose ReturnDate falls on the current day, whatever the time. This
        ' uses the same day test as TodayReturnShow.
        sql = "SELECT  count(VePlateNr) as exptr1 FROM Agreement where  Format(ReturnDate,'yyyy/MM/dd')=Format(GETDATE(),'yyyy/MM/dd')"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        While rd.Read = True
            Dim s As String = CType(rd.GetValue(0), String)

            MetroTileItem6.Text = "今日待还车辆总数：" & vbCrLf & s.PadLeft(14)
        End While


        rd.Close()
        conn.Close()
    End Sub

    Public Sub TodayPickup()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String

        ' Counts agreements picked up on the current day, matching the rows that TodayPickupShow
        ' lists.
        sql = "SELECT  count(VePlateNr) as exptr1 FROM Agreement where  Format(PickupDate,'yyyy/MM/dd')=Format(GETDATE(),'yyyy/MM/dd')"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        While rd.Read = True
            Dim s As String = CType(rd.GetValue(0), String)

            MetroTileItem5.Text = "今日租出车辆总数：" & vbCrLf & s.PadLeft(14)
        End While


        rd.Close()
        conn.Close()
    End Sub


    Public Sub TotalCars()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String
        ' Counts every vehicleitem row with a non-NULL SerialNumber, whatever its status.
        sql = "SELECT  count(SerialNumber) as exptr1 FROM   vehicleitem"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        While rd.Read = True
            Dim s As String = CType(rd.GetValue(0), String)

            MetroTileItem1.Text = "当前车辆总数：" & vbCrLf & s.PadLeft(14)
        End While


        rd.Close()
        conn.Close()
    End Sub
    Public Sub AviCars()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String
        ' Returns one row per shop that has vehicles with Status '待租'. Shops with none are absent.
        ' A NULL RShopName forms its own group, and CType on it throws.
        sql = "SELECT   COUNT(SerialNumber) AS exptr1, RShopName FROM VehicleItem WHERE (Status = '待租') GROUP BY RShopName"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        Try
        Dim s3 As String
        While rd.Read = True


            Dim s As String = CType(rd.GetValue(0), String)
            Dim s1 As String = CType(rd.GetValue(1), String)
            ' Each shop becomes one line of name, four spaces and count. The caption is prefixed
            ' once, so with no groups only the caption is shown.
            s3 += vbCrLf & s1 & "    " & s
        End While
        MetroTileItem1.Frames(1).Text = "待租车辆总数：" & s3


        Finally
            rd.Close()
            conn.Close()
        End Try
    End Sub


    Public Sub CusCount()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String
        sql = "SELECT   COUNT(CustomerNumber) AS exptr1 FROM Customer"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        ' s is declared outside the loop so the tile can be written after it. The single COUNT row
        ' always sets s, and the tile uses a padding width of 26.
        Dim s As String
        While rd.Read = True
            s = CType(rd.GetValue(0), String)
        End While
        MetroTileItem4.Text = "客户总数：" & vbCrLf & s.PadLeft(26)


        rd.Close()
        conn.Close()
    End Sub
    Public Sub LocationCount()

        Dim conn As New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd = conn.CreateCommand
        Dim sql As String
        sql = "SELECT   COUNT(RepairShopID) AS exptr1 FROM RepairShop"

        cmd.CommandText = sql
        Dim rd As OleDbDataReader
        rd = cmd.ExecuteReader
        Dim s As String
        While rd.Read = True
            s = CType(rd.GetValue(0), String)
        End While
        ' Same pattern as CusCount, with a padding width of 28.
        MetroTileItem9.Text = "网点总数：" & vbCrLf & s.PadLeft(28)


        rd.Close()
        conn.Close()
    End Sub


    ''' <summary>
    ''' Fills the shop filter with "All" first, then each repair shop name from ShowRepairShop.
    ''' Button1_Click compares the selected text with "All" to decide whether to filter by shop.
    ''' </summary>
    Public Sub BMShow()
        RShopNameComboBox.Items.Clear()
        Dim objTmp As New eCommDBCall
        RShopNameComboBox.Items.Add("All")
        Dim objCol As Collection
        objCol = objTmp.ShowRepairShop
        Dim objGYSDJ As RepairShop
        For Each objGYSDJ In objCol
            RShopNameComboBox.Items.Add(objGYSDJ.RepairShopName)
        Next
        objTmp.Class_Terminate_Renamed()

    End Sub

    ''' <summary>
    ''' Fills ComboBox1 from the same ShowGYSDJ collection that GYSDJShow uses for
    ''' EmployeeNameComboBox, so both lists hold the same MC values after "All".
    ''' </summary>
    Public Sub ClassShow()
        ComboBox1.Items.Clear()
        Dim objTmp As New eCommDBCall
        ComboBox1.Items.Add("All")
        Dim objCol As Collection
        objCol = objTmp.ShowGYSDJ
        Dim objGYSDJ As GYSDJ
        For Each objGYSDJ In objCol
            ComboBox1.Items.Add(objGYSDJ.MC)
        Next
    End Sub
    Public Sub GYSDJShow()
        EmployeeNameComboBox.Items.Clear()
        Dim objTmp As New eCommDBCall
        EmployeeNameComboBox.Items.Add("All")
        Dim objCol As Collection
        objCol = objTmp.ShowGYSDJ
        Dim objGYSDJ As GYSDJ
        For Each objGYSDJ In objCol
            EmployeeNameComboBox.Items.Add(objGYSDJ.MC)
        Next
    End Sub

    Public Sub MakeShow()
        ComboBox2.Items.Clear()

        Dim objTmp As New eCommDBCall
        ComboBox2.Items.Add("All")
        Dim objCol As Collection
        objCol = objTmp.ShowVeType
        Dim objGYSDJ As VehicleType
        For Each objGYSDJ In objCol
            ComboBox2.Items.Add(objGYSDJ.VehicleTypeName)
        Next
    End Sub
    ''' <summary>
    ''' Needs Label4 to hold a numeric type ID, which CLLXShowByMC sets. If Label4 is empty or not a
    ''' number, CInt throws; ComboBox2_LostFocus catches that and shows the message.
    ''' </summary>
    Public Sub ModelShow()
        ComboBox3.Items.Clear()

        Dim objTmp As New eCommDBCall
        ComboBox3.Items.Add("All")
        Dim objCol As Collection
        objCol = objTmp.ShowCLMCByLX(CInt(Label4.Text))
        Dim objGYSDJ As Vehicle
        For Each objGYSDJ In objCol
            ComboBox3.Items.Add(objGYSDJ.VehicleName)
        Next
    End Sub

    Private Sub MetroTileItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem1.Click

    End Sub

    Private Sub RShopNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RShopNameComboBox.SelectedIndexChanged

    End Sub

    Private Sub RShopNameComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RShopNameComboBox.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With both set, InitializeChart1, InitializeChart2 and InitializeChart3 run in that order,
        ' so the last one, filtered by both, is what shows. With neither set, InitializeChart runs twice.
        If RShopNameComboBox.Text = "All" Then
            InitializeChart()
        End If
        If RShopNameComboBox.Text <> "All" Then
            InitializeChart1()
        End If
        If EmployeeNameComboBox.Text = "All" And RShopNameComboBox.Text = "All" Then
            InitializeChart()
        End If
        ' With only the employee set, InitializeChart runs first and InitializeChart2 then
        ' replaces it. With only the shop set, InitializeChart1 is the only one that runs.
        If EmployeeNameComboBox.Text <> "All" Then
            InitializeChart2()
        End If
        If EmployeeNameComboBox.Text <> "All" And RShopNameComboBox.Text <> "All" Then
            InitializeChart3()
        End If
    End Sub

    ''' <summary>
    ''' "All" in the model list draws the chart by make only. Any other model draws it by make and
    ''' model together, using ComboBox2's current make.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Text = "All" Then
            InitChartMake(ComboBox2.Text)
        Else : InitChartMakeAndModel(ComboBox2.Text, ComboBox3.Text)
        End If

    End Sub
    ''' <summary>
    ''' Clears Label4, then writes the ID of each matching VehicleType in turn. The last match wins,
    ''' and no match leaves Label4 empty.
    ''' </summary>
    Public Sub CLLXShowByMC(ByVal sMC As String)
        Me.Label4.Text = ""
        Dim objTmp As New eCommDBCall
        Dim objCol As Collection
        objCol = objTmp.ShowCLLXByMC(sMC)
        Dim objGYSDJ As VehicleType
        For Each objGYSDJ In objCol
            Me.Label4.Text = objGYSDJ.ID
        Next
    End Sub

    Private Sub ComboBox2_LostFocus(sender As Object, e As EventArgs) Handles ComboBox2.LostFocus
        Try
            CLLXShowByMC(ComboBox2.Text)
            ' Models are loaded only for a specific make. "All" or an empty entry leaves ComboBox3
            ' as it was.
            If ComboBox2.Text <> "" And ComboBox2.Text <> "All" Then
                ModelShow()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        End Try
    End Sub

    ''' <summary>
    ''' Label4 is refreshed before the chart is drawn, so a later ModelShow reads the ID of the
    ''' newly chosen make.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        CLLXShowByMC(ComboBox2.Text)
        If ComboBox2.Text = "All" Then
            InitChartMakeAll()
        Else : InitChartMake(ComboBox2.Text)
        End If
    End Sub
End Class
