Imports System.Reflection
Imports System.Windows.Forms
Imports DevComponents.DotNetBar.Charts
Imports Xunit

''' <summary>frmDashboard (经营分析), the summary it opens, and the rentals-by-date report, through their own handlers.</summary>
<Collection("db")>
Public Class DashboardTests
    ''' <summary>
    ''' Shared database fixture, passed on to Exec, OpenDashboard and AddAgreement.
    ''' </summary>
    Private ReadOnly db As StandIn

    Public Sub New(db As StandIn)
        Me.db = db
    End Sub

    ''' <summary>
    ''' The dashboard shows the database as it is. The rows other tests add leave empty what the
    ''' program always fills (names, places, statuses, totals); they get those values first.
    ''' </summary>
    Friend Shared Function OpenDashboard(db As StandIn) As eCar2011.frmDashboard
        ' COALESCE replaces only NULLs, so filled values stay. These updates cover every row of
        ' both tables, not just this test's rows.
        Exec(db, "UPDATE Agreement SET FName = COALESCE(FName, ''), LName = COALESCE(LName, ''), VeBrand = COALESCE(VeBrand, ''), VeModel = COALESCE(VeModel, ''), " &
                 "VeClass = COALESCE(VeClass, ''), VePlateNr = COALESCE(VePlateNr, ''), PickupLocation = COALESCE(PickupLocation, ''), " &
                 "ReturnLocation = COALESCE(ReturnLocation, ''), InvoiceTotal = COALESCE(InvoiceTotal, 0)")
        Exec(db, "UPDATE VehicleItem SET Status = COALESCE(Status, '待租'), RShopName = COALESCE(RShopName, '')")
        ' A new form is created on each call, and callers dispose it with Using.
        Dim f As New eCar2011.frmDashboard
        f.Show()
        Return f
    End Function

    ''' <summary>The bars of a ChartControl's chart "ChartXy1", as label and value.</summary>
    Friend Shared Function Bars(chart As ChartControl) As Dictionary(Of String, Single)
        ' The cast fails if the container named ChartXy1 is not a ChartXy.
        Dim xy = DirectCast(chart.ChartPanel.ChartContainers("ChartXy1"), ChartXy)
        ' Labels are ValueX as text and values are the first ValueY. ToDictionary throws if two
        ' points share a label.
        Return xy.ChartSeries(0).SeriesPoints.ToDictionary(Function(p) CStr(p.ValueX), Function(p) CSng(p.ValueY(0)))
    End Function

    Friend Shared Function Gain(before As Dictionary(Of String, Single), after As Dictionary(Of String, Single), key As String) As Single
        ' A label missing on either side counts as 0: before without "3" and after with 150 gives
        ' 150.
        Return If(after.ContainsKey(key), after(key), 0) - If(before.ContainsKey(key), before(key), 0)
    End Function

    Private Shared Sub AddAgreement(db As StandIn, plate As String, pickup As Date, total As Decimal, due As Decimal, Optional make As String = "大众", Optional model As String = "桑塔纳")
        ' Each agreement gets a fresh number, returns two days after pickup, and carries the fixed
        ' name 张 三, class 经济型 and outlet 总店, which the tile test matches. Make and model default
        ' to 大众 and 桑塔纳.
        Exec(db, "INSERT INTO Agreement (AgreementNr, ActionType, Status, VeClass, VeBrand, VeModel, VePlateNr, FName, LName, Cell, PickupDate, ReturnDate, " &
                 "PickupLocation, ReturnLocation, InvoiceTotal, AmountDue) VALUES (@p0, '取车', '完成', '经济型', @p6, @p7, @p1, '张', '三', '13800000000', @p2, @p3, '总店', '总店', @p4, @p5)",
             Unique("A"), plate, pickup, pickup.AddDays(2), total, due, make, model)
    End Sub

    <Fact>
    Public Sub PieShowsTheVehicleCountOfEachStatusAtTheChosenOutlet()
        Dim shop = Unique("S")
        ' This outlet gets two 待租 and one 在租; the extra 在租 row at another outlet must not reach
        ' the pie.
        For Each status In {"待租", "待租", "在租"}
            Exec(db, "INSERT INTO VehicleItem (SerialNumber, Status, RShopName, EmployeeName) VALUES (@p0, @p1, @p2, '经济型')", Unique("P"), status, shop)
        Next
        Exec(db, "INSERT INTO VehicleItem (SerialNumber, Status, RShopName, EmployeeName) VALUES (@p0, '在租', @p1, '经济型')", Unique("P"), Unique("S"))

        Using f = OpenDashboard(db)
            f.RShopNameComboBox.Text = shop
            ' All leaves the EmployeeName filter open, so the pie counts by status alone: {待租: 2,
            ' 在租: 1}.
            f.EmployeeNameComboBox.Text = "All"
            f.Button1.PerformClick()
            Dim pie = DirectCast(f.ChartControl1.ChartPanel.ChartContainers(0), PieChart)
            Dim slices = pie.ChartSeries(0).SeriesPoints.ToDictionary(Function(p) CStr(p.ValueX), Function(p) CStr(p.ValueY))
            Assert.Equal(New Dictionary(Of String, String) From {{"待租", "2"}, {"在租", "1"}}, slices)
        End Using
    End Sub

    <Fact>
    Public Sub LeavingTheMakeListsItsModelsAndAModelChartsRevenuePerPlate()
        Dim make = Unique("MK"), model = Unique("MD"), plate = Unique("P"), other = Unique("P")
        AddVehicle(db, make, model, plate)
        AddAgreement(db, plate, #2/1/2030#, 200D, 0D, make, model)
        AddAgreement(db, plate, #2/9/2030#, 400D, 0D, make, model)
        AddAgreement(db, other, #2/3/2030#, 100D, 0D, make, model)

        Using f = OpenDashboard(db), d As New Dialogs
            f.ComboBox2.Text = make
            ' Control.OnLostFocus is protected, so reflection calls it to raise LostFocus on
            ' ComboBox2 without moving focus. That event is what fills ComboBox3.
            GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.ComboBox2, {EventArgs.Empty})
            ' The model list starts with All, followed by the one model of this make.
            Assert.Equal(New Object() {"All", model}, f.ComboBox3.Items.Cast(Of Object).ToArray())
            f.ComboBox3.SelectedIndex = 1
            ' Choosing the model draws the chart in GroupBox2. One plate sums 200 + 400 = 600, and
            ' the other plate of the same model has 100.
            Dim revenues = Bars(f.GroupBox2.Controls.OfType(Of ChartControl).Single())
            Assert.Equal(New Dictionary(Of String, Single) From {{plate, 600.0F}, {other, 100.0F}}, revenues)
            ' No error box may appear along the way.
            Assert.Empty(d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub RevenueByMonthSumsOneYearsInvoicesIntoTheirMonths()
        Using f = OpenDashboard(db)
            f.Button5.PerformClick()
            ' Other rows may already fall in these months, so only the change across the three
            ' inserts is checked.
            Dim before = Bars(f.ChartControl3)
            AddAgreement(db, Unique("P"), #3/10/2034#, 100D, 0D)
            AddAgreement(db, Unique("P"), #3/28/2034 6:00:00 PM#, 50D, 0D)
            AddAgreement(db, Unique("P"), #7/1/2034#, 30D, 0D)
            f.Button5.PerformClick()
            Dim after = Bars(f.ChartControl3)
            ' March gains 100 + 50 = 150 (the 6 PM pickup on 3/28 included) and July gains 30,
            ' while January stays unchanged.
            Assert.Equal(150.0F, Gain(before, after, "3"))
            Assert.Equal(30.0F, Gain(before, after, "7"))
            Assert.Equal(0.0F, Gain(before, after, "1"))
        End Using
    End Sub

    <Fact>
    Public Sub PendingPaymentTileListsOnlyAgreementsWithAnAmountDue()
        Dim owing = Unique("P"), paid = Unique("P")
        ' Both agreements were picked up five days ago, but only the first still owes 120.
        AddAgreement(db, owing, Today.AddDays(-5), 500D, 120D)
        AddAgreement(db, paid, Today.AddDays(-5), 500D, 0D)
        Dim plates As New List(Of String)

        Using f = OpenDashboard(db), d As New Dialogs
            d.OnDialog = Sub(summary)
                             Dim grid = DirectCast(summary, eCar2011.frmPendingPaymentSummary).DataGridView1
                             plates.AddRange(grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("VePlateNrDataGridViewTextBoxColumn").Value)))
                             summary.Close()
                         End Sub
            ' MetroTileItem8 opens frmPendingPaymentSummary, and OnDialog collects the plates from
            ' its grid.
            ClickTile(f.MetroTilePanel2, f.MetroTileItem8)
        End Using
        Assert.Contains(owing, plates)
        Assert.DoesNotContain(paid, plates)
    End Sub

    <Fact>
    Public Sub TodaysPickupAndReturnTilesShowAfternoonTimesOnTheTwentyFourHourClock()
        Dim picked = Unique("MD"), returned = Unique("MD")
        ' The first agreement is picked up today at 15:30. The second, picked up two days ago,
        ' returns today at 15:30, because AddAgreement sets the return to pickup + 2 days.
        AddAgreement(db, Unique("P"), Today.AddHours(15.5), 0D, 0D, model:=picked)
        AddAgreement(db, Unique("P"), Today.AddDays(-2).AddHours(15.5), 0D, 0D, model:=returned)
        Using f = OpenDashboard(db)
            ' Frame 1 lists name, time, make, model and outlet, and the time must read 15:30:00 on
            ' the 24-hour clock.
            Assert.Contains("张 三 15:30:00 大众 " & picked & " 总店", f.MetroTileItem5.Frames(1).Text)
            Assert.Contains("张 三 15:30:00 大众 " & returned & " 总店", f.MetroTileItem6.Frames(1).Text)
        End Using
    End Sub

    ''' <summary>Clicks the control a MetroTilePanel shows for the tile.</summary>
    Private Shared Sub ClickTile(panel As Control, item As Object)
        For Each c As Control In panel.Controls
            ' The tile item sits in a non-public Item property. Controls without that property
            ' yield Nothing through ?. and are passed over.
            If c.GetType().GetProperty("Item", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(c) Is item Then
                ' OnClick is protected, so reflection raises Click on the matching control.
                GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
            End If
        Next
    End Sub

    <Fact>
    Public Sub RentalsByDateLimitsItsDataSourceToTheRange()
        ' Pickups on 4/20, 5/10 and 6/5 surround a 5/1 to 5/31 range, so only the middle one may
        ' appear.
        Dim before = Unique("P"), inside = Unique("P"), after = Unique("P")
        AddAgreement(db, before, #4/20/2033#, 10D, 0D)
        AddAgreement(db, inside, #5/10/2033#, 10D, 0D)
        AddAgreement(db, after, #6/5/2033#, 10D, 0D)

        Using f As New eCar2011.frmRentalsByDatePrint
            f.Show()
            f.RadioButton2.Checked = True
            f.DateTimePicker1.Value = #5/1/2033#
            f.DateTimePicker2.Value = #5/31/2033#
            ' No button is pressed after the pickers change, so the report's data source must
            ' follow the range controls by itself.
            Dim source = DirectCast(f.ReportViewer1.LocalReport.DataSources(0).Value, BindingSource)
            Dim plates = source.Cast(Of Data.DataRowView).Select(Function(r) CStr(r("VePlateNr"))).ToList()
            Assert.Contains(inside, plates)
            Assert.DoesNotContain(before, plates)
            Assert.DoesNotContain(after, plates)
        End Using
    End Sub
End Class
