Imports System.Data.SqlClient
Imports Xunit

''' <summary>
''' The program's statements that use T-SQL's own functions and forms, run on the stand-in as the
''' program sends them. Their callers (frmBook, frmDashboard, eCar2011DataSet1's CustomerTableAdapter)
''' are not in the build yet, so each statement is quoted from the file and line named beside it.
''' The database is shared, so each test compares the answer before and after adding its own row.
''' </summary>
<Collection("db")>
Public Class DialectTests
    Private Shared Function Open() As SqlConnection
        Dim con As New SqlConnection(Global.eCar2011.My.MySettings.Default.eCar2011ConnectionString)
        con.Open()
        Return con
    End Function

    Private Shared Function Command(con As SqlConnection, sql As String, ParamArray values() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, con)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return cmd
    End Function

    Private Shared Sub AddAgreement(pickup As Date, returnDate As Date, total As Decimal, status As String)
        Using con = Open()
            Command(con, "INSERT INTO Agreement (AgreementNr, PickupDate, ReturnDate, InvoiceTotal, Status) VALUES (@p0, @p1, @p2, @p3, @p4)",
                    Guid.NewGuid().ToString("N"), pickup, returnDate, total, status).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Count(sql As String) As Integer
        Using con = Open()
            Return CInt(Command(con, sql).ExecuteScalar())
        End Using
    End Function

    ''' <summary>The sum in column 0 (NULL as 0) for each group named in column 1.</summary>
    Private Shared Function Sums(sql As String) As Dictionary(Of String, Decimal)
        Dim result As New Dictionary(Of String, Decimal)
        Using con = Open()
            Using r = Command(con, sql).ExecuteReader()
                While r.Read()
                    result(Convert.ToString(r.GetValue(1))) = If(r.IsDBNull(0), 0D, Convert.ToDecimal(r.GetValue(0)))
                End While
            End Using
        End Using
        Return result
    End Function

    Private Shared Function Gain(before As Dictionary(Of String, Decimal), after As Dictionary(Of String, Decimal), key As String) As Decimal
        Return after(key) - If(before.ContainsKey(key), before(key), 0D)
    End Function

    ' frmBook.3.vb:35, ShowOverDue: ReturnDate<GETDATE()
    <Fact>
    Public Sub ShowOverDueListsAnAgreementPastItsReturnDate()
        Const Sql As String = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName,PickupDate, ReturnDate, GETDATE(), InvoiceTotal, " & vbCrLf &
                              "                   Status FROM   Agreement where ReturnDate<GETDATE() AND (Status <> '完成')"
        Dim countSql As String = "SELECT count(*) FROM (" & Sql & ") AS overdue"
        Dim before As Integer = Count(countSql)
        AddAgreement(Date.Now.AddDays(-3), Date.Now.AddHours(-1), 100D, "取车")
        AddAgreement(Date.Now.AddDays(-3), Date.Now.AddHours(1), 100D, "取车")
        Assert.Equal(before + 1, Count(countSql))
    End Sub

    ' frmDashboard.2.vb:497, TodayPickup: Format(PickupDate,'yyyy/MM/dd')=Format(GETDATE(),'yyyy/MM/dd')
    <Fact>
    Public Sub TodayPickupCountsAnAgreementPickedUpToday()
        Const Sql As String = "SELECT  count(VePlateNr) as exptr1 FROM Agreement where  Format(PickupDate,'yyyy/MM/dd')=Format(GETDATE(),'yyyy/MM/dd')"
        Dim before As Integer = Count(Sql)
        Using con = Open()
            Command(con, "INSERT INTO Agreement (VePlateNr, PickupDate) VALUES (@p0, @p1)", "粤B12345", Date.Today).ExecuteNonQuery()
            Command(con, "INSERT INTO Agreement (VePlateNr, PickupDate) VALUES (@p0, @p1)", "粤B12346", Date.Today.AddDays(-1)).ExecuteNonQuery()
        End Using
        Assert.Equal(before + 1, Count(Sql))
    End Sub

    ' frmDashboard.3.vb:427 and :557: datename(week, ...) and datename(quarter, ...)
    <Fact>
    Public Sub RevenuesByWeekAndQuarterGroupByDateName()
        Const ByWeek As String = "select sum(InvoiceTotal),datename(week,PickupDate) as week from Agreement where year(PickupDate) > '2008' group by datename(week,PickupDate)"
        Const ByQuarter As String = "select sum(InvoiceTotal),datename(quarter,PickupDate) as quarter from Agreement where year(PickupDate) > '2008' group by datename(quarter,PickupDate)"
        Dim weeks = Sums(ByWeek), quarters = Sums(ByQuarter)
        AddAgreement(New Date(2013, 2, 14), New Date(2013, 2, 16), 7D, "完成")
        Assert.Equal(7D, Gain(weeks, Sums(ByWeek), "7"))
        Assert.Equal(7D, Gain(quarters, Sums(ByQuarter), "1"))
    End Sub

    ' frmDashboard.3.vb:285, :492 and :362: year(), month(), day(), and year(PickupDate) >= '2008'
    <Fact>
    Public Sub RevenuesByYearMonthAndDayGroupByDatePart()
        Const ByYear As String = "select sum(InvoiceTotal) as Re,year(PickupDate) as year from Agreement where year(PickupDate) >= '2008' group by year(PickupDate)"
        Const ByMonth As String = "select sum(InvoiceTotal),month(PickupDate) as month from Agreement where year(PickupDate)> '2008' group by month(PickupDate)"
        Const ByDay As String = "select sum(InvoiceTotal),day(PickupDate) as day from Agreement where year(PickupDate)>'2006' group by day(PickupDate)"
        Dim years = Sums(ByYear), months = Sums(ByMonth), days = Sums(ByDay)
        AddAgreement(New Date(2012, 11, 23), New Date(2012, 11, 25), 5D, "完成")
        AddAgreement(New Date(2005, 11, 23), New Date(2005, 11, 25), 1000D, "完成")
        Assert.Equal(5D, Gain(years, Sums(ByYear), "2012"))
        Assert.Equal(5D, Gain(months, Sums(ByMonth), "11"))
        Assert.Equal(5D, Gain(days, Sums(ByDay), "23"))
    End Sub

    ' eCar2011DataSet1TableAdapters/CustomerTableAdapter.2.Designer.vb:32 (command 3): birthdays by DATEPART
    <Fact>
    Public Sub CustomersByBirthdayMatchDatePartDayAndMonth()
        Const Sql As String = "SELECT Account, Address, AddressJ, Age, BDate, BankNumber, CType, Card, Charter, Contract, CustomerID, CustomerName, CustomerNumber, DBRMP, DBRName, DBRPhone, " &
                              "DBRSFZ, DJZK, DPhone, Delegate, Descriptio, Email, FZRLX, Fax, JF, LJGLS, LRSJ, Licence, LoginName, MDate, MyBank, MyType, Passwords, Phone, PhoneJ, PostID, P" &
                              "ostIDJ, RHSJ, RShop, Sex, ShenHe, Status, discount FROM Customer WHERE (DATEPART(DAY, Age) = @Day) AND (DATEPART(MONTH, Age) = @Month)"
        Dim name As String = "客户" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim names As New List(Of String)
        Using con = Open()
            Command(con, "INSERT INTO Customer (CustomerName, Age) VALUES (@p0, @p1)", name, New Date(1990, 3, 17)).ExecuteNonQuery()
            Dim cmd As New SqlCommand(Sql, con)
            cmd.Parameters.Add("@Day", SqlDbType.Decimal).Value = 17D
            cmd.Parameters.Add("@Month", SqlDbType.Decimal).Value = 3D
            Using r = cmd.ExecuteReader()
                While r.Read()
                    names.Add(CStr(r("CustomerName")))
                End While
            End Using
        End Using
        Assert.Contains(name, names)
    End Sub

    ' eCar2011DataSet1TableAdapters/CustomerTableAdapter.2.Designer.vb:27 (command 2): [dbo].[Customer]
    <Fact>
    Public Sub DeleteQueryRemovesTheCustomerFromDboCustomer()
        Using con = Open()
            Dim id As Integer = CInt(Command(con, "INSERT INTO Customer (CustomerName) VALUES (@p0); SELECT SCOPE_IDENTITY()", "删除我").ExecuteScalar())
            Dim cmd As New SqlCommand("DELETE FROM [dbo].[Customer] WHERE ([CustomerID] = @Original_CustomerID)", con)
            cmd.Parameters.Add("@Original_CustomerID", SqlDbType.Int).Value = id
            Assert.Equal(1, cmd.ExecuteNonQuery())
            Assert.Equal(0, CInt(Command(con, "SELECT count(*) FROM Customer WHERE CustomerID = @p0", id).ExecuteScalar()))
        End Using
    End Sub
End Class
