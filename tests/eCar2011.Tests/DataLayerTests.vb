Imports Xunit

''' <summary>The typed datasets eCar2011DataSet1, DataSet1 and Dashboard against the SQL Server stand-in.</summary>
<Collection("db")>
Public Class DataLayerTests
    ''' <summary>
    ''' Shared database fixture, used for raw inserts beside the typed adapters.
    ''' </summary>
    Private ReadOnly db As StandIn

    Public Sub New(db As StandIn)
        Me.db = db
    End Sub

    <Fact>
    Public Sub CustomerInsertQueryThenFillByMCFindsTheNewCustomer()
        Dim name As String = Unique("联系人")
        Dim adapter As New eCar2011DataSet1TableAdapters.CustomerTableAdapter()
        ' FillByMC matches on the first argument, name, so exactly one row comes back. The checks
        ' below read values passed by position: K100 as CustomerNumber, 6222 as LJGLS1 and
        ' 1/2/1990 as Age.
        adapter.InsertQuery(name, "L100", "北京路1号", "010-1234", "a@b.cn", "普通", "13800000000", "客户公司", "备注", "K100", "正常", "北京",
                            "6222", #1/2/1990#, "男", #1/1/2024#, #1/1/2025#, "北京", New Byte() {1, 2, 3}, #1/1/2024#, #1/1/2025#)

        Dim ds As New eCar2011DataSet1()
        adapter.FillByMC(ds.Customer, name)

        Assert.Equal(1, ds.Customer.Rows.Count)
        Dim row As DataRow = ds.Customer.Rows(0)
        Assert.Equal("K100", row("CustomerNumber"))
        Assert.Equal("13800000000", row("DPhone"))
        Assert.Equal("6222", row("LJGLS1"))
        Assert.Equal(#1/2/1990#, row("Age"))
    End Sub

    <Fact>
    Public Sub ReservationInsertQueryThenDeleteQueryRemovesIt()
        Dim nr As String = Unique("R")
        Dim adapter As New eCar2011DataSet1TableAdapters.ReservationTableAdapter()
        Dim ds As New eCar2011DataSet1()
        adapter.InsertQuery(nr, "经济型", "2020", "大众", "捷达", "京A12345", "总店", #3/1/2030 9:30:00 AM#, #3/4/2030 6:00:00 PM#)
        ' Fill loads the whole Reservation table, and Select then narrows it to this number.
        adapter.Fill(ds.Reservation)
        Dim added As DataRow() = ds.Reservation.Select("ReservationNr = '" & nr & "'")
        Assert.Single(added)
        Assert.Equal("京A12345", added(0)("PlateNumber"))
        ' The 6 PM return time must survive the round trip along with the date.
        Assert.Equal(#3/4/2030 6:00:00 PM#, added(0)("ReturnDate"))

        adapter.DeleteQuery(nr)
        ' A generated Fill clears the table first while ClearBeforeFill is on, which is its
        ' default, so the deleted row cannot linger from the earlier fill.
        adapter.Fill(ds.Reservation)
        Assert.Empty(ds.Reservation.Select("ReservationNr = '" & nr & "'"))
    End Sub

    <Fact>
    Public Sub OnlineOrdersFillByYJSPicksOnlyAcceptedOrders()
        ' The type id is random, so the dictionary row added below is unlikely to meet another
        ' test's dict_sort.
        Dim typeId As Integer = New Random().Next(100000, 999999)
        Dim shop As Object = Exec(db, "INSERT INTO RepairShop (RepairShopName) VALUES (@p0); SELECT SCOPE_IDENTITY()", "总店")
        Dim vehicle As Object = Exec(db, "INSERT INTO Vehicle (VehicleName, VehicleTypeID, DailyHireCharge) VALUES (@p0, @p1, 200); SELECT SCOPE_IDENTITY()", "捷达", typeId)
        Exec(db, "INSERT INTO sys_dict_data (dict_sort, dict_label) VALUES (@p0, @p1)", typeId, "经济型")
        Dim customer As String = Unique("客户")
        ' Four orders for one customer: two 接受, one 取消 and one without status. FillByYJS must keep
        ' just the two accepted ones.
        For Each status In {"接受", "取消", Nothing, "接受"}
            Exec(db, "INSERT INTO Orders (repairShopID, VehicleID, MC, Phone, startTime, Days, Status1) VALUES (@p0, @p1, @p2, '13900000000', @p3, 3, @p4)",
                shop, vehicle, customer, #5/1/2030 10:00:00 AM#, status)
        Next

        Dim ds As New DataSet1()
        Dim adapter As New DataSet1TableAdapters.DataTable2TableAdapter()
        adapter.FillByYJS(ds.DataTable2)

        Assert.Equal(2, ds.DataTable2.Select("MC = '" & customer & "'").Length)
        ' Every row FillByYJS returns must be 接受, not just this customer's rows.
        Assert.All(ds.DataTable2.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal("接受", r("Status1")))
        Dim first As DataRow = ds.DataTable2.Select("MC = '" & customer & "'")(0)
        ' RepairShopName and dict_label come joined in from RepairShop and from the dictionary row
        ' keyed by the vehicle's type id.
        Assert.Equal("总店", first("RepairShopName"))
        Assert.Equal("经济型", first("dict_label"))
    End Sub

    <Fact>
    Public Sub LoginLogUpdateQuerySetsTheLogoutTimeOfTheRightRow()
        Dim user As String = Unique("user")
        Dim other As String = Unique("user")
        Dim login As Date = #6/1/2030 8:00:00 AM#
        ' user logs in at 8:00 and again at 10:00, and other logs in once at 8:00.
        For Each row In {New Object() {user, login}, New Object() {user, login.AddHours(2)}, New Object() {other, login}}
            Exec(db, "INSERT INTO YHDLJL1 (ZJM, IPADDRESS, DLMC, DLSJ) VALUES ('PC1', '127.0.0.1', @p0, @p1)", row(0), row(1))
        Next

        Dim adapter As New DataSet1TableAdapters.YHDLJL1TableAdapter()
        ' UpdateQuery sets the logout time (TCSJ) only where both name and login time match, so
        ' exactly one row changes.
        Assert.Equal(1, adapter.UpdateQuery(#6/1/2030 5:30:00 PM#, login, user))

        Dim ds As New DataSet1()
        adapter.FillByDLMC(ds.YHDLJL1, user)
        Assert.Equal(#6/1/2030 5:30:00 PM#, ds.YHDLJL1.Select("DLSJ = #6/1/2030 8:00:00 AM#")(0)("TCSJ"))
        Assert.Equal(DBNull.Value, ds.YHDLJL1.Select("DLSJ = #6/1/2030 10:00:00 AM#")(0)("TCSJ"))
        ' Refilling for other replaces user's rows, so Rows(0) is other's only row. It shares the
        ' 8:00 login time yet stays open.
        adapter.FillByDLMC(ds.YHDLJL1, other)
        Assert.Equal(DBNull.Value, ds.YHDLJL1.Rows(0)("TCSJ"))
    End Sub

    <Fact>
    Public Sub DashboardFillRevenuesMonthsSumsOneYearByMonth()
        ' Three agreements fall in 2031 and one in 2032.
        For Each row In {New Object() {#1/5/2031#, 100D}, New Object() {#1/20/2031#, 50D}, New Object() {#3/3/2031#, 30D}, New Object() {#1/9/2032#, 999D}}
            Exec(db, "INSERT INTO Agreement (AgreementNr, PickupDate, InvoiceTotal) VALUES (@p0, @p1, @p2)", Unique("A"), row(0), row(1))
        Next

        Dim ds As New Dashboard()
        Dim adapter As New DashboardTableAdapters.DataTable4TableAdapter()
        adapter.FillRevenuesMonths(ds.DataTable4, 2031)

        ' January sums 100 + 50 = 150 and March has 30. February has no agreements and gets no
        ' row, and the 999 from 2032 is left out. Rows come ordered by month.
        Assert.Equal(2, ds.DataTable4.Rows.Count)
        Assert.Equal(1, ds.DataTable4.Rows(0)("month"))
        Assert.Equal(150D, ds.DataTable4.Rows(0)("Re"))
        Assert.Equal(3, ds.DataTable4.Rows(1)("month"))
        Assert.Equal(30D, ds.DataTable4.Rows(1)("Re"))
    End Sub
End Class
