Imports Xunit
Imports eCar2011.eCar2011DataSetTableAdapters

''' <summary>The typed TableAdapters (System.Data.SqlClient) on the stand-in.</summary>
<Collection("db")>
Public Class AdapterTests
    ''' <summary>Adds an agreement with every field the forms read, and returns its number.</summary>
    Friend Shared Function AddAgreement(pickup As Date, returnDate As Date, total As Decimal, status As String) As String
        ' "N" formats the GUID as 32 hex digits with no hyphens, and the first 10 follow "HT".
        ' Each call gets its own number, so rows left in the shared database by other tests cannot
        ' make the Contains or DoesNotContain checks pass or fail.
        Dim nr As String = "HT" & Guid.NewGuid().ToString("N").Substring(0, 10)
        Dim table As New eCar2011DataSet.AgreementDataTable
        Dim row As DataRow = table.NewRow()
        row("AgreementNr") = nr
        row("ActionType") = "取车"
        row("VeBrand") = "大众"
        row("VeModel") = "桑塔纳"
        ' The plate is built from the number, so it is unique as well.
        row("VePlateNr") = "粤" & nr
        row("FName") = "张"
        row("LName") = "三"
        row("PickupDate") = pickup
        row("ReturnDate") = returnDate
        row("InvoiceTotal") = total
        row("Status") = status
        table.Rows.Add(row)
        ' The new row's RowState is Added, so Update sends it as an INSERT. The local table is not
        ' needed afterwards.
        Call New AgreementTableAdapter().Update(table)
        Return nr
    End Function

    ''' <summary>
    ''' Select() with no filter returns every row. Only the agreement numbers are projected, because
    ''' that is all the assertions compare.
    ''' </summary>
    Private Shared Function Numbers(table As eCar2011DataSet.AgreementDataTable) As List(Of String)
        Return table.Select().Select(Function(r) CStr(r("AgreementNr"))).ToList()
    End Function

    ''' <summary>"WHERE (ReturnDate &lt; GETDATE()) AND (Status &lt;&gt; '完成')"</summary>
    <Fact>
    Public Sub FillByRentOverDueTakesAgreementsPastTheirReturnTime()
        ' "late" meets both conditions of the query: its return time was two hours ago and its
        ' status is not 完成. "due" differs only in returning two hours from now, so the date
        ' condition alone keeps it out.
        Dim late As String = AddAgreement(Date.Now.AddDays(-3), Date.Now.AddHours(-2), 300D, "取车")
        Dim due As String = AddAgreement(Date.Now.AddDays(-3), Date.Now.AddHours(2), 300D, "取车")
        ' A fresh table holds only the rows that FillByRentOverDue loads.
        Dim table As New eCar2011DataSet.AgreementDataTable
        Call New AgreementTableAdapter().FillByRentOverDue(table)
        Assert.Contains(late, Numbers(table))
        Assert.DoesNotContain(due, Numbers(table))
    End Sub

    ''' <summary>"WHERE (Format(PickupDate, 'yyyy/MM/dd') = Format(GETDATE(), 'yyyy/MM/dd'))"</summary>
    <Fact>
    Public Sub FillByTodaysPickupTakesTodaysAgreementsOnly()
        ' The two pickups sit on either side of midnight. Today at 23:00 still formats to today's
        ' date, while today minus one minute is 23:59 yesterday. Both rows have status 完成, so the
        ' query has to take rows of any status.
        Dim today As String = AddAgreement(Date.Today.AddHours(23), Date.Today.AddDays(2), 200D, "完成")
        Dim yesterday As String = AddAgreement(Date.Today.AddMinutes(-1), Date.Today.AddDays(2), 200D, "完成")
        Dim table As New eCar2011DataSet.AgreementDataTable
        Call New AgreementTableAdapter().FillByTodaysPickup(table)
        Assert.Contains(today, Numbers(table))
        Assert.DoesNotContain(yesterday, Numbers(table))
    End Sub

    ''' <summary>Adds a customer (with a photo) through the program's InsertQuery, and returns its number.</summary>
    Friend Shared Function AddCustomer(name As String, birthday As Date) As String
        Dim number As String = "KH" & Guid.NewGuid().ToString("N").Substring(0, 10)
        ' The 9000 bytes repeat 0 to 250 (i Mod 251, so byte 251 is 0 again), which gives the
        ' image parameter a sizeable binary value.
        Dim photo() As Byte = Enumerable.Range(0, 9000).Select(Function(i) CByte(i Mod 251)).ToArray()
        ' The eCar2011DataSet1 adapters are a different namespace from the one imported at the
        ' top, so the name is fully qualified. The name goes in 1st and 8th, and the number goes
        ' in 10th, which is the value FillByKH later searches for.
        Call New Global.eCar2011.eCar2011DataSet1TableAdapters.CustomerTableAdapter().InsertQuery(
            name, "L123", "广州", "020-1", "li@example.com", "个人", "13800000000", name, "", number, "正常", "", "0",
            birthday, "男", Date.Today, Date.Today, "总店", photo, Date.Now, Date.Now)
        Return number
    End Function

    ''' <summary>FillByKH, then DeleteQuery: "DELETE FROM [dbo].[Customer] ...".</summary>
    <Fact>
    Public Sub CustomerDeleteQueryRemovesTheCustomer()
        Dim number As String = AddCustomer("李四", New Date(1990, 3, 17))
        Dim adapter As New Global.eCar2011.eCar2011DataSet1TableAdapters.CustomerTableAdapter
        Dim table As New eCar2011DataSet1.CustomerDataTable
        ' The database assigns CustomerID, so it is read back through FillByKH before the delete.
        adapter.FillByKH(table, number)
        Dim id As Integer = CInt(table.Rows(0)("CustomerID"))
        ' DeleteQuery returns the number of rows affected, so 1 shows that only this customer was
        ' removed.
        Assert.Equal(1, adapter.DeleteQuery(id))
        ' Refilling the same table counts 0 only because the adapter clears the table before
        ' filling. Otherwise the row read earlier would still be there.
        adapter.FillByKH(table, number)
        Assert.Equal(0, table.Rows.Count)
    End Sub

    ''' <summary>
    ''' The currency string is unique, so it picks out this test's row among any GeneralOptions rows
    ''' already stored.
    ''' </summary>
    <Fact>
    Public Sub GeneralOptionsInsertThenFillReadsTheRow()
        Dim currency As String = "元" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim adapter As New GeneralOptionsTableAdapter
        ' Insert returns the number of rows affected. The 5000 passed fifth comes back in
        ' Kilometer, and "公里" comes back in DistanceString.
        Assert.Equal(1, adapter.Insert(30, 90, 365, 365, 5000, 6, currency, "公里"))
        Dim table As New eCar2011DataSet.GeneralOptionsDataTable
        adapter.Fill(table)
        ' Single throws on zero matches and on more than one, so the filter must match exactly the
        ' row inserted above. The hex digits hold no quote that could break the expression.
        Dim row As DataRow = table.Select("Currencystring = '" & currency & "'").Single()
        Assert.Equal(5000, CInt(row("Kilometer")))
        Assert.Equal("公里", CStr(row("DistanceString")))
    End Sub

    ''' <summary>"INSERT ...; SELECT ... WHERE (OtherFeeID = SCOPE_IDENTITY())" gives the new row its key.</summary>
    <Fact>
    Public Sub OtherFeeUpdateGivesTheNewRowItsIdentity()
        Dim table As New eCar2011DataSet.OtherFeeDataTable
        Dim row As DataRow = table.NewRow()
        row("OtherFeeName") = "洗车"
        row("SN") = "SN-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        row("DatePut") = New Date(2024, 5, 6)
        row("Fee") = 35.5D
        table.Rows.Add(row)
        Dim adapter As New OtherFeeTableAdapter
        ' Update writes one row and, through the refresh SELECT, copies the database identity back
        ' into row. That is why row("OtherFeeID") below holds the stored key.
        Assert.Equal(1, adapter.Update(table))
        Dim filled As New eCar2011DataSet.OtherFeeDataTable
        adapter.Fill(filled)
        ' A separate table is filled from the database, and the row is looked up by the key taken
        ' from the updated row. Matching SN proves the key points at this row.
        Dim stored As DataRow = filled.Select("OtherFeeID = " & CInt(row("OtherFeeID"))).Single()
        Assert.Equal(CStr(row("SN")), CStr(stored("SN")))
        ' The fraction of 35.5 must survive the round trip through the Fee column.
        Assert.Equal(35.5D, CDec(stored("Fee")))
    End Sub

    ''' <summary>"WHERE (Billto LIKE '%' + @Billto + '%')": + joins strings.</summary>
    <Fact>
    Public Sub InvoiceFillByBilltoFindsPartOfTheName()
        ' The search text below is Substring(1, 8), the 8 hex digits only. For example,
        ' "张1a2b3c4d公司" is searched as "1a2b3c4d", which has text on both sides and so needs '%'
        ' at both ends of the LIKE.
        Dim billto As String = "张" & Guid.NewGuid().ToString("N").Substring(0, 8) & "公司"
        Dim table As New eCar2011DataSet.InvoiceDataTable
        Dim row As DataRow = table.NewRow()
        ' The invoice number is derived from billto so that it is unique too.
        row("InvoiceNr") = "INV-" & billto
        row("Billto") = billto
        row("DateOn") = Date.Today
        table.Rows.Add(row)
        Dim adapter As New InvoiceTableAdapter
        adapter.Update(table)
        Dim found As New eCar2011DataSet.InvoiceDataTable
        adapter.FillByBillto(found, billto.Substring(1, 8))
        ' Single on the result also shows that the unique middle part matched no other invoice.
        Assert.Equal(billto, CStr(found.Single()("Billto")))
    End Sub
End Class
