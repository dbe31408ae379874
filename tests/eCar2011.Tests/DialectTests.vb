Imports System.Data.SqlClient
Imports Xunit

''' <summary>
''' The program's statements that use T-SQL's date functions and have no caller in the build yet
''' (frmDashboard's charts; command 3 of eCar2011DataSet1's CustomerTableAdapter, which no method runs),
''' run on the stand-in as the program sends them, quoted from the file and line named beside each.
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

    ' frmDashboard.3.vb:427 and :557: datename(week, ...) and datename(quarter, ...)
    <Fact>
    Public Sub RevenuesByWeekAndQuarterGroupByDateName()
        Const ByWeek As String = "select sum(InvoiceTotal),datename(week,PickupDate) as week from Agreement where year(PickupDate) > '2008' group by datename(week,PickupDate)"
        Const ByQuarter As String = "select sum(InvoiceTotal),datename(quarter,PickupDate) as quarter from Agreement where year(PickupDate) > '2008' group by datename(quarter,PickupDate)"
        Dim weeks = Sums(ByWeek), quarters = Sums(ByQuarter)
        AdapterTests.AddAgreement(New Date(2013, 2, 14), New Date(2013, 2, 16), 7D, "完成")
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
        AdapterTests.AddAgreement(New Date(2012, 11, 23), New Date(2012, 11, 25), 5D, "完成")
        AdapterTests.AddAgreement(New Date(2005, 11, 23), New Date(2005, 11, 25), 1000D, "完成")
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
        Dim number As String = AdapterTests.AddCustomer("王五", New Date(1990, 3, 17))
        Dim numbers As New List(Of String)
        Using con = Open()
            Dim cmd As New SqlCommand(Sql, con)
            cmd.Parameters.Add("@Day", SqlDbType.Decimal).Value = 17D
            cmd.Parameters.Add("@Month", SqlDbType.Decimal).Value = 3D
            Using r = cmd.ExecuteReader()
                While r.Read()
                    numbers.Add(CStr(r("CustomerNumber")))
                End While
            End Using
        End Using
        Assert.Contains(number, numbers)
    End Sub

End Class
