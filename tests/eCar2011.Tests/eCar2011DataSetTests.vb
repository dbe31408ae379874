Imports Xunit
Imports eCar2011.eCar2011DataSetTableAdapters

''' <summary>The typed DataSet's TableAdapters against the SQL Server stand-in, through the calls the screens make.</summary>
<Collection("db")>
Public Class eCar2011DataSetTests
    Private ReadOnly Db As StandIn

    Public Sub New(db As StandIn)
        Me.Db = db
    End Sub

    ''' <summary>An agreement as frmBooking.Save.vb saves it (AgreementTableAdapter.InsertQuery).</summary>
    Private Shared Sub AddAgreement(nr As String, plate As String, pickup As Date)
        ' The long argument list is the same as the booking screen's. The only values that vary
        ' are nr, plate, pickup and the return date, which is three days after pickup. The 600D
        ' that the test checks is InvoiceTotal.
        Call New AgreementTableAdapter().InsertQuery(nr, "租车", "经济型", "2020", "大众", "朗逸", plate, "C001", "张", "三", #1/1/1990#, "13800000000", "地址", "L001", #1/1/2030#,
            "", "", #1/1/1990#, "", "", #1/1/2030#, pickup, pickup.AddDays(3), "总店", "总店", "现金", 500D, "", "", 200D, 0D, 0D, 0D,
            "满", "1000", "200", "1", "1", 3, 0D, "0", 0D, "0", 600D, "200", 0D, "0", 0D, 600D, 0D, 600D, 0D, 0D, 0D, "", "", 0D)
    End Sub

    <Fact>
    Public Sub AgreementInsertQueryThenFillByNrFindsIt()
        Dim nr As String = Unique("A")
        AddAgreement(nr, "京A-1", Now)
        Dim ds As New eCar2011DataSet
        ' FillByNr filters on the agreement number. Because nr is unique, exactly one row comes
        ' back.
        Call New AgreementTableAdapter().FillByNr(ds.Agreement, nr)
        Assert.Equal(1, ds.Agreement.Count)
        Assert.Equal("京A-1", ds.Agreement(0).VePlateNr)
        Assert.Equal(600D, ds.Agreement(0).InvoiceTotal)
    End Sub

    <Fact>
    Public Sub VehicleItemUpdateQueryChangesTheStatus()
        Dim sn As String = Unique("京B")
        ' The row is written through DataTable1TableAdapter and read back through
        ' VehicleItemTableAdapter, so both adapters must reach the same VehicleItem rows. Its
        ' VehicleID is 1.
        Call New DataTable1TableAdapter().InsertQuery(sn, Today, "白", "待租", "M1", "B1", "", "总店", "李四", 0, 0, Today, "", Today, "5", 1)
        Dim adapter As New VehicleItemTableAdapter
        ' The argument order is status, then outlet, then serial number. The serial number selects
        ' the row.
        adapter.UpdateQuery("维修", "分店", sn)
        Dim ds As New eCar2011DataSet
        adapter.FillBySN(ds.VehicleItem, sn)
        Assert.Equal(1, ds.VehicleItem.Count)
        Assert.Equal("维修", ds.VehicleItem(0).Status)
        Assert.Equal("分店", ds.VehicleItem(0).RShopName)
    End Sub

    ''' <summary>The insurers shown in frmBXGS whose name (MC) is <paramref name="name"/>.</summary>
    Private Shared Function Insurers(name As String) As DataRow()
        Dim ds As New eCar2011DataSet
        Call New BXGSTableAdapter().Fill(ds.BXGS)
        ' The name is quoted straight into the filter. Names from Unique contain no apostrophe, so
        ' the expression parses.
        Return ds.BXGS.Select("MC = '" & name & "'")
    End Function

    <Fact>
    Public Sub BXGSInsertUpdateAndDeleteThroughTheAdapter()
        Dim name As String = Unique("保险")
        Dim adapter As New BXGSTableAdapter
        ' InsertQuery returns no ID, so the new BXGSID is read back from the filled row.
        adapter.InsertQuery(name, "010-1", "王五", "备注", "北京")
        Dim found As DataRow() = Insurers(name)
        Assert.Single(found)
        Assert.Equal("王五", found(0)("LXR"))
        Dim id As Integer = CInt(found(0)("BXGSID"))
        ' The ID comes last and selects the row. The name is passed unchanged, so Insurers(name)
        ' still finds the row.
        adapter.UpdateQuery(name, "010-2", "赵六", "", "上海", id)
        Assert.Equal("赵六", Insurers(name)(0)("LXR"))
        adapter.DeleteQuery(id)
        ' After DeleteQuery, a fresh Fill no longer returns the name.
        Assert.Empty(Insurers(name))
    End Sub

    ''' <summary>FillByBooking matches SerialNumber + ' ' + VehicleName + ' ' + VehicleTypeName, the calendar owner's text.</summary>
    <Fact>
    Public Sub DataTable1FillByBookingFindsTheVehicleByItsOwnerText()
        Dim make As String = Unique("品牌")
        Dim model As String = Unique("型号")
        Dim sn As String = Unique("京C")
        Dim typeId = Exec(Db, "INSERT INTO VehicleType (VehicleTypeName) VALUES (@p0); SELECT SCOPE_IDENTITY()", make)
        Dim vehicleId = CInt(Exec(Db, "INSERT INTO Vehicle (VehicleTypeID, VehicleName) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", CInt(typeId), model))
        Dim adapter As New DataTable1TableAdapter
        adapter.InsertQuery(sn, Today, "黑", "待租", "M2", "B2", "", "总店", "李四", 0, 0, Today, "", Today, "5", vehicleId)
        Dim ds As New eCar2011DataSet
        ' The key is built as serial, space, model name, space, brand name, for example "京C…" + "
        ' " + "型号…" + " " + "品牌…".
        adapter.FillByBooking(ds.DataTable1, sn & " " & model & " " & make)
        Assert.Equal(1, ds.DataTable1.Count)
        Assert.Equal(sn, ds.DataTable1(0)("SerialNumber"))
    End Sub
End Class
