Imports Xunit
Imports eCar2011.eCar2011DataSetTableAdapters

''' <summary>The typed TableAdapters (System.Data.SqlClient) on the stand-in.</summary>
<Collection("db")>
Public Class AdapterTests
    <Fact>
    Public Sub GeneralOptionsInsertThenFillReadsTheRow()
        Dim currency As String = "元" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim adapter As New GeneralOptionsTableAdapter
        Assert.Equal(1, adapter.Insert(30, 90, 365, 365, 5000, 6, currency, "公里"))
        Dim table As New eCar2011DataSet.GeneralOptionsDataTable
        adapter.Fill(table)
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
        Assert.Equal(1, adapter.Update(table))
        Dim filled As New eCar2011DataSet.OtherFeeDataTable
        adapter.Fill(filled)
        Dim stored As DataRow = filled.Select("OtherFeeID = " & CInt(row("OtherFeeID"))).Single()
        Assert.Equal(CStr(row("SN")), CStr(stored("SN")))
        Assert.Equal(35.5D, CDec(stored("Fee")))
    End Sub

    ''' <summary>"WHERE (Billto LIKE '%' + @Billto + '%')": + joins strings.</summary>
    <Fact>
    Public Sub InvoiceFillByBilltoFindsPartOfTheName()
        Dim billto As String = "张" & Guid.NewGuid().ToString("N").Substring(0, 8) & "公司"
        Dim table As New eCar2011DataSet.InvoiceDataTable
        Dim row As DataRow = table.NewRow()
        row("InvoiceNr") = "INV-" & billto
        row("Billto") = billto
        row("DateOn") = Date.Today
        table.Rows.Add(row)
        Dim adapter As New InvoiceTableAdapter
        adapter.Update(table)
        Dim found As New eCar2011DataSet.InvoiceDataTable
        adapter.FillByBillto(found, billto.Substring(1, 8))
        Assert.Equal(billto, CStr(found.Single()("Billto")))
    End Sub
End Class
