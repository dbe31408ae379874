Imports System.Data.SqlClient
Imports Xunit

''' <summary>
''' The program's statements that use T-SQL's date functions on the stand-in: frmDashboard's revenue
''' charts through their own buttons, and command 3 of eCar2011DataSet1's CustomerTableAdapter, which
''' no method runs, quoted from the file and line named beside it. The database is shared, so each
''' test compares the answer before and after adding its own row.
''' </summary>
<Collection("db")>
Public Class DialectTests
    Private ReadOnly db As StandIn

    Public Sub New(db As StandIn)
        Me.db = db
    End Sub

    Private Shared Function Open() As SqlConnection
        Dim con As New SqlConnection(Global.eCar2011.My.MySettings.Default.eCar2011ConnectionString)
        con.Open()
        Return con
    End Function

    ' frmDashboard.RevenueCharts.vb datename(week, ...) and datename(quarter, ...): 按周统计 (Button4) and 按季度统计 (Button6)
    <Fact>
    Public Sub RevenuesByWeekAndQuarterGroupByDateName()
        Using f = DashboardTests.OpenDashboard(db)
            f.Button4.PerformClick()
            Dim weeks = DashboardTests.Bars(f.ChartControl3)
            f.Button6.PerformClick()
            Dim quarters = DashboardTests.Bars(f.ChartControl3)
            AdapterTests.AddAgreement(New Date(2013, 2, 14), New Date(2013, 2, 16), 7D, "完成")
            f.Button4.PerformClick()
            Assert.Equal(7.0F, DashboardTests.Gain(weeks, DashboardTests.Bars(f.ChartControl3), "7"))
            f.Button6.PerformClick()
            Assert.Equal(7.0F, DashboardTests.Gain(quarters, DashboardTests.Bars(f.ChartControl3), "1"))
        End Using
    End Sub

    ' frmDashboard.RevenueCharts.vb year(), day(), and year(PickupDate) >= '2008': 按年统计 (Button7) and 按天统计 (Button3)
    <Fact>
    Public Sub RevenuesByYearAndDayGroupByDatePart()
        Using f = DashboardTests.OpenDashboard(db)
            f.Button7.PerformClick()
            Dim years = DashboardTests.Bars(f.ChartControl3)
            f.Button3.PerformClick()
            Dim days = DashboardTests.Bars(f.ChartControl3)
            AdapterTests.AddAgreement(New Date(2012, 11, 23), New Date(2012, 11, 25), 5D, "完成")
            AdapterTests.AddAgreement(New Date(2005, 11, 23), New Date(2005, 11, 25), 1000D, "完成")
            f.Button7.PerformClick()
            Assert.Equal(5.0F, DashboardTests.Gain(years, DashboardTests.Bars(f.ChartControl3), "2012"))
            f.Button3.PerformClick()
            Assert.Equal(5.0F, DashboardTests.Gain(days, DashboardTests.Bars(f.ChartControl3), "23"))
        End Using
    End Sub

    ' eCar2011DataSet1TableAdapters/CustomerTableAdapter.InitCommandCollection.Designer.vb:32 (command 3): birthdays by DATEPART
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
