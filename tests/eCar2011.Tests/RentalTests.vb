Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' A new rental: frmBooking for the vehicle picked in frmNewAgreement1, frmBookingNew for frmBook's
''' choice, then the invoice, payment and agreement print opened from frmBooking.
''' </summary>
<Collection("db")>
Public Class RentalTests
    Private ReadOnly db As StandIn

    Public Sub New(db As StandIn)
        Me.db = db
    End Sub

    ''' <summary>
    ''' A vehicle at 200 a day and a customer, the vehicle put in frmNewAgreement1's boxes as its calendar
    ''' does, for 3 days from tomorrow; then frmBooking opened and the customer found by phone.
    ''' </summary>
    Private Function OpenRental(ByRef plate As String) As eCar2011.frmBooking
        ' Unique values keep this test's vehicle and customer apart from the other tests' in the
        ' shared database.
        Dim make = Unique("MK"), model = Unique("MD"), phone = Unique("139")
        plate = Unique("P")
        AddVehicle(db, make, model, plate)
        ' The customer is stored with DPhone set to the phone the search below uses.
        Exec(db, "INSERT INTO Customer (Contract, CustomerName, DPhone, Address, Licence, CustomerNumber, Age, MDate, Sex, LJGLS) VALUES (@p0, '李四', @p1, '北京路1号', 'L1', 'K1', @p2, @p3, '男', '0')",
             Unique("客户"), phone, New Date(1990, 1, 2), Today.AddYears(3))
        Dim picked = eCar2011.My.MyProject.Forms.frmNewAgreement1
        ' Tomorrow to four days ahead is 3 days, which at 200 a day prices the rental at 600 in
        ' the tests below.
        picked.DateTimePicker1.Value = Today.AddDays(1)
        picked.DateTimePicker2.Value = Today.AddDays(4)
        ' The boxes frmBooking reads for the vehicle: type, year, make, model and plate.
        picked.TextBox9.Text = "经济型" : picked.TextBox8.Text = "2020" : picked.TextBox4.Text = make : picked.TextBox5.Text = model : picked.TextBox6.Text = plate

        Dim f = eCar2011.My.MyProject.Forms.frmBooking
        f.Show()
        ' Search by 手机号, so Button1 finds the customer by the phone just stored.
        f.ComboBox5.Text = "手机号"
        f.TextBox18.Text = phone
        f.Button1.PerformClick()
        Return f
    End Function

    ''' <summary>frmBook with the given vehicle picked for two days from the day after tomorrow.</summary>
    Private Function OpenPlanner(owner As String) As eCar2011.frmBook
        Dim book = eCar2011.My.MyProject.Forms.frmBook
        book.Show()
        ' The day after tomorrow to four days ahead is 2 days, 400 at 200 a day.
        book.DateTimePicker1.Value = Today.AddDays(2)
        book.DateTimePicker2.Value = Today.AddDays(4)
        ' Label8 carries the vehicle key AddVehicle returned, as a pick on the calendar would.
        book.Label8.Text = owner
        Return book
    End Function

    ''' <summary>frmBooking's Button9 opens the invoice, whose Button1 opens the payment; pays the amount by card there, each dialog closing with its own button, and returns whether the pay button was still on after paying. What paying threw is thrown again once the dialogs are closed.</summary>
    Private Shared Function PayByCard(d As Dialogs, f As eCar2011.frmBooking, amount As String) As Boolean
        ' Both are captured inside the handler and read after the click, because the dialogs run
        ' inside Button9's click.
        Dim enabled As Boolean = False, thrown As Exception = Nothing
        d.OnDialog = Sub(dialog)
                         ' The handler runs for each dialog: first for the invoice, then, while
                         ' the invoice is still open, for the payment form its Button1 brings up.
                         If TypeOf dialog Is eCar2011.frmInvoice1 Then
                             CType(dialog, eCar2011.frmInvoice1).Button1.PerformClick()
                             ' Button4 closes the invoice once the payment form has been dealt
                             ' with.
                             CType(dialog, eCar2011.frmInvoice1).Button4.PerformClick()
                         Else
                             Dim pay = CType(dialog, eCar2011.frmPayment3)
                             pay.ComboBox4.Text = "信用卡"
                             pay.TextBox1.Text = amount
                             ' An exception from paying is held so that it does not skip the
                             ' Button4 clicks that close the payment form and the invoice.
                             Try
                                 pay.Button1.PerformClick()
                             Catch ex As Exception
                                 thrown = ex
                             End Try
                             ' Read after the payment attempt and before the form closes.
                             enabled = pay.Button1.Enabled
                             pay.Button4.PerformClick()
                         End If
                     End Sub
        f.Button9.PerformClick()
        ' Rethrown only now, once both dialogs have closed.
        If thrown IsNot Nothing Then Throw thrown
        Return enabled
    End Function

    Private Shared Sub Click(grid As DataGridView, row As DataGridViewRow)
        ' The click handlers read the current row, so the cell is set first; column 1 holds the
        ' charge name.
        grid.CurrentCell = row.Cells(1)
        ' DataGridView has no PerformClick, so the protected OnClick raises Click.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A row of frmBooking's charge grid, put in TaxAndCharges before the form opens, and its name.</summary>
    Private Function AddCharge(kind As String, basis As String, rate As Integer, sign As String) As String
        Dim fee = Unique("F")
        ' Calculation, ValuesIn and Applicable take the kind, the basis and the sign, the same
        ' values frmTaxandCharges offers.
        Exec(db, "INSERT INTO TaxAndCharges (Descri, Calculation, ValuesIn, Rate, Applicable) VALUES (@p0, @p1, @p2, @p3, @p4)", fee, kind, basis, rate, sign)
        Return fee
    End Function

    Private Shared Function Row(grid As DataGridView, fee As String) As DataGridViewRow
        ' First fails the test if the charge row is missing.
        Return grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = fee)
    End Function

    <Fact>
    Public Sub ThreeDayRentalWithADailyChargeSavesAgreementBarcodeChargeAndVehicleOnRent()
        Dim fee = Unique("GPS"), plate As String = Nothing
        ' The charge is set up in frmTaxandCharges, whose drop-downs offer only what the rental code reads.
        Using d As New Dialogs, t As New eCar2011.frmTaxandCharges
            t.Show()
            ' The three drop-downs' items read in order must be exactly these seven.
            Assert.Equal({"按天计费", "按次计费", "税金", "折扣", "总额", "+", "-"}, t.CalculationComboBox.Items.Cast(Of String).Concat(t.ValuesInComboBox.Items.Cast(Of String)).Concat(t.ApplicableComboBox.Items.Cast(Of String)))
            Assert.All({t.CalculationComboBox, t.ValuesInComboBox, t.ApplicableComboBox}, Sub(c) Assert.Equal(ComboBoxStyle.DropDownList, c.DropDownStyle))
            ' Index 0 in each box gives 按天计费, 总额 and +, a per-day charge of 20 added to the total.
            t.DescriTextBox.Text = fee : t.CalculationComboBox.SelectedIndex = 0 : t.ValuesInComboBox.SelectedIndex = 0 : t.RateTextBox.Text = "20" : t.ApplicableComboBox.SelectedIndex = 0
            ' Button1 saves the charge to TaxAndCharges before frmBooking opens and loads the
            ' charges.
            t.Button1.PerformClick()
        End Using
        Using d As New Dialogs, f = OpenRental(plate)
            Click(f.DataGridView1, f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = fee))
            ' 3 days at 200 plus 20 a day: 600 + 60 = 660.
            Assert.Equal(660D, CDec(f.TextBox42.Text))
            ' Button3 saves the agreement.
            f.Button3.PerformClick()

            ' Exactly one message.
            Assert.Equal(New String() {"操作成功."}, d.Messages.ToArray())
            Dim nr = f.TextBox2.Text
            Assert.Equal("取车", Exec(db, "SELECT ActionType FROM Agreement WHERE AgreementNr = @p0", nr))
            Assert.Equal(660D, CDec(Exec(db, "SELECT InvoiceTotal FROM Agreement WHERE AgreementNr = @p0", nr)))
            Assert.Equal(f.ContractTextBox.Text, Exec(db, "SELECT FName FROM Agreement WHERE AgreementNr = @p0", nr))
            ' TXM holds the stored barcode as bytes.
            Assert.NotEmpty(CType(Exec(db, "SELECT TXM FROM Agreement WHERE AgreementNr = @p0", nr), Byte()))
            ' The charge row holds 20 × 3 days = 60.
            Assert.Equal(60D, CDec(Exec(db, "SELECT Amount FROM ChargesTax WHERE AgreementNr = @p0 AND Descri = @p1 AND CTType = '其它费用'", nr, fee)))
            ' The vehicle is marked 在租.
            Assert.Equal("在租", Exec(db, "SELECT Status FROM VehicleItem WHERE SerialNumber = @p0", plate))
            ' The saved agreement shows both in the agreements list and, once Button1 loads it, on
            ' frmBook's calendar.
            Using list = eCar2011.My.MyProject.Forms.frmReservationsAgreement, book As New eCar2011.frmBook
                list.Show()
                Assert.Contains(nr, list.WZDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("AgreementNrDataGridViewTextBoxColumn").Value)))
                book.Show()
                book.Button1.PerformClick()
                Assert.Contains(book.CalendarView1.CalendarModel.Appointments, Function(a) a.Subject.Contains(nr))
            End Using
            ' 计算税费 counts the ticked 按天计费 charge too: 20 × 3 days.
            f.Button5.PerformClick()
            Assert.Equal(60D, CDec(f.TextBox28.Text))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PickupAfterReturnIsRefused()
        Dim plate As String = Nothing
        Using d As New Dialogs, f = OpenRental(plate)
            ' Pickup moved to 5 days ahead, after the return 4 days ahead.
            f.DateTimePicker5.Value = Today.AddDays(5)
            f.Button3.PerformClick()
            Assert.Equal(New String() {"取车时间不能晚于还车时间!"}, d.Messages.ToArray())
            ' Nothing is saved under the shown agreement number.
            Assert.Equal(0, CInt(Exec(db, "SELECT COUNT(*) FROM Agreement WHERE AgreementNr = @p0", f.TextBox2.Text)))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PayingTheInvoiceByCardWritesAPaymentAndLowersTheAmountDue()
        Dim plate As String = Nothing
        Using d As New Dialogs, f = OpenRental(plate)
            f.Button3.PerformClick()
            ' 2915 by card reaches the invoice's money column as the text "2,915.00".
            PayByCard(d, f, "2915")

            Dim nr = f.TextBox2.Text
            ' Exactly the save message and the payment message, in that order.
            Assert.Equal(New String() {"操作成功.", "付款成功"}, d.Messages.ToArray())
            Assert.True(f.Enabled)
            Assert.Equal(2915D, CDec(Exec(db, "SELECT PaymentAmount FROM Payment WHERE AgreementNr = @p0 AND PaymentType = '信用卡'", nr)))
            Assert.Equal(2915D, CDec(Exec(db, "SELECT Payments FROM Invoice WHERE AgreementNr = @p0", nr)))
            ' 600 due less 2915 paid: 600 − 2915 = −2315, so overpaying takes AmountDue below
            ' zero.
            Assert.Equal(-2315D, CDec(Exec(db, "SELECT AmountDue FROM Agreement WHERE AgreementNr = @p0", nr)))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub APaymentThatCannotBeSavedIsNotReportedAsPaid()
        Dim plate As String = Nothing
        Using d As New Dialogs, f = OpenRental(plate)
            f.Button3.PerformClick()
            ' A card number typed into the amount box: too large for a money column, so the save fails.
            Dim enabled = PayByCard(d, f, "6222021234567890")

            Dim nr = f.TextBox2.Text
            ' The save's message comes first, then a second message that is not the payment one.
            Assert.Equal("操作成功.", d.Messages(0))
            Assert.DoesNotContain("付款成功", d.Messages)
            Assert.Equal(2, d.Messages.Count)
            ' The pay button stays on, so the payment can be tried again.
            Assert.True(enabled)
            ' No payment row is stored.
            Assert.Equal(0, CInt(Exec(db, "SELECT COUNT(*) FROM Payment WHERE AgreementNr = @p0", nr)))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AClearedAmountIsTakenAsNoAmountAndNothingIsPaid()
        Dim plate As String = Nothing
        Using d As New Dialogs, f = OpenRental(plate)
            f.Button3.PerformClick()
            PayByCard(d, f, "")

            ' Only the save message, so the empty amount pays nothing and reports nothing.
            Assert.Equal(New String() {"操作成功."}, d.Messages.ToArray())
            Assert.Equal(0, CInt(Exec(db, "SELECT COUNT(*) FROM Payment WHERE AgreementNr = @p0", f.TextBox2.Text)))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AgreementPrintShowsTheSavedAgreement()
        Dim plate As String = Nothing
        Using d As New Dialogs, f = OpenRental(plate)
            f.Button3.PerformClick()
            Dim shown As String = Nothing
            d.OnDialog = Sub(dialog)
                             ' The print form's dataset holds exactly one agreement, and its
                             ' number is taken.
                             shown = CType(dialog, eCar2011.frmAgreementPrint1).eCar2011DataSet.Agreement.Single().AgreementNr
                             dialog.Close()
                         End Sub
            ' Button10 opens the agreement print.
            f.Button10.PerformClick()
            Assert.Equal(f.TextBox2.Text, shown)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TickingAPerDayDeductionTakesItOffTheTotalOnce()
        Dim fee = AddCharge("按天计费", "总额", 10, "-"), plate As String = Nothing
        Using d As New Dialogs, f = OpenRental(plate)
            ' 3 days at 200, less 10 a day, due as well as charged; unticking puts it back.
            Click(f.DataGridView1, Row(f.DataGridView1, fee))
            Assert.Equal(570D, CDec(f.TextBox42.Text))
            Assert.Equal(570D, CDec(f.TextBox40.Text))
            ' A second click on the same row unticks it.
            Click(f.DataGridView1, Row(f.DataGridView1, fee))
            Assert.Equal(600D, CDec(f.TextBox42.Text))
            Assert.Equal(600D, CDec(f.TextBox40.Text))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AWeekOrAMonthIsChargedAtItsOwnRate()
        ' odd has an empty sign; ded takes 10 a day off the total.
        Dim odd = AddCharge("按天计费", "总额", 7, ""), ded = AddCharge("按天计费", "总额", 10, "-"), plate As String = Nothing
        Using d As New Dialogs, f = OpenRental(plate)
            ' 计算租金 with a row current that no branch prices, so that row stays unticked: 10 days
            ' are 1 week at 1200 and 3 days at 200; 65 days are 2 months at 4000 and 5 days at 200.
            f.DataGridView1.CurrentCell = Row(f.DataGridView1, odd).Cells(1)
            f.DateTimePicker6.Value = f.DateTimePicker5.Value.AddDays(10)
            f.Button2.PerformClick()
            Assert.Equal({1800D, 1800D}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            f.DateTimePicker6.Value = f.DateTimePicker5.Value.AddDays(65)
            f.Button2.PerformClick()
            Assert.Equal({9000D, 9000D}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            ' With the per-day deduction current instead, 计算租金 ticks it: 10 a day off 10 days.
            f.DataGridView1.CurrentCell = Row(f.DataGridView1, ded).Cells(1)
            f.DateTimePicker6.Value = f.DateTimePicker5.Value.AddDays(10)
            f.Button2.PerformClick()
            ' 1 week at 1200 and 3 days at 200 make 1800, less 10 × 10 days: 1700.
            Assert.Equal({1700D, 1700D}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            ' The row with no sign stayed unticked through all three recalculations.
            Assert.False(CBool(Row(f.DataGridView1, odd).Cells(0).Value))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TotalWithNothingTickedKeepsTheFees()
        Dim plate As String = Nothing
        Using d As New Dialogs, f = OpenRental(plate)
            ' 补差 picked as the refuel option and the box left; then 合计 with nothing ticked: 3 days at 200.
            f.ComboBox6.SelectedIndex = 1
            ' The combo never had focus, so its LostFocus handler is raised through the protected
            ' OnLostFocus.
            GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.ComboBox6, New Object() {EventArgs.Empty})
            ' Button6 is 合计.
            f.Button6.PerformClick()
            Assert.Equal({600D, 600D}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ClickingAChargeWithAFeeBoxEmptyShowsTheErrorAndLeavesRowAndTotals()
        Dim discount = AddCharge("折扣", "总额", 10, "+"), plate As String = Nothing
        Using d As New Dialogs, f = OpenRental(plate)
            ' 其它租金 (TextBox46) cleared: the error is shown, the 10% 折扣 stays unticked and 3 days at 200 stay the total.
            f.TextBox46.Text = ""
            Click(f.DataGridView1, Row(f.DataGridView1, discount))
            ' Exactly one message, the error.
            Assert.Single(d.Messages)
            Assert.False(CBool(Row(f.DataGridView1, discount).Cells(0).Value))
            Assert.Equal({600D, 600D}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BookingModeWritesABookingAndMarksTheOnlineOrderPlanned()
        Dim make = Unique("MK"), model = Unique("MD"), contact = Unique("C")
        ' AddVehicle returns the key that frmBook's Label8 takes.
        Dim owner = AddVehicle(db, make, model, Unique("P"))
        Dim vehicleId = CInt(Exec(db, "SELECT VehicleID FROM Vehicle WHERE VehicleName = @p0", model))
        ' A dictionary row for the vehicle type, keyed by the type's id, with the make as label.
        Exec(db, "INSERT INTO sys_dict_data (dict_sort, dict_label) VALUES (@p0, @p1)", CInt(Exec(db, "SELECT VehicleTypeID FROM VehicleType WHERE VehicleTypeName = @p0", make)), make)
        Dim shopId = CInt(Exec(db, "INSERT INTO RepairShop (RepairShopName) VALUES (@p0); SELECT SCOPE_IDENTITY()", Unique("S")))
        ' An accepted order for 3 days, from 5 days ahead at 10:00.
        Dim orderId = CInt(Exec(db, "INSERT INTO Orders (repairShopID, VehicleID, MC, Phone, startTime, Days, Status1) VALUES (@p0, @p1, @p2, '13800000000', @p3, 3, '接受'); SELECT SCOPE_IDENTITY()",
                                shopId, vehicleId, contact, Today.AddDays(5).AddHours(10)))
        Using d As New Dialogs
            ' In frmBook: the online order clicked, then the vehicle picked on the calendar.
            Dim book = eCar2011.My.MyProject.Forms.frmBook
            book.Show()
            ' Clicks the order's row, matched on the MC column's index.
            Click(book.WZDataGridView, book.WZDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(book.MC.Index).Value) = contact))
            book.Label8.Text = owner

            Dim f = eCar2011.My.MyProject.Forms.frmBookingNew
            f.Show()
            ' RadioButton2 selects booking, so the agreement is saved as 预订.
            f.RadioButton2.Checked = True
            f.Button3.PerformClick()

            Assert.Equal(New String() {"预订完成."}, d.Messages.ToArray())
            Dim nr = f.TextBox1.Text
            Assert.Equal("预订", Exec(db, "SELECT ActionType FROM Agreement WHERE AgreementNr = @p0", nr))
            Assert.Equal(contact, Exec(db, "SELECT FName FROM Agreement WHERE AgreementNr = @p0", nr))
            ' The order's 3 days at 200: 600.
            Assert.Equal(600D, CDec(Exec(db, "SELECT InvoiceTotal FROM Agreement WHERE AgreementNr = @p0", nr)))
            Assert.Equal("2020", Exec(db, "SELECT VeYear FROM Agreement WHERE AgreementNr = @p0", nr))
            ' Once booked, the online order is marked 已计划.
            Assert.Equal("已计划", Exec(db, "SELECT Status FROM Orders WHERE order_id = @p0", orderId))
            ' The barcode control carries the agreement number.
            Assert.Equal(nr, f.AxBarCodeWiz3.Barcode)
            f.Close()
            book.Button1.PerformClick()
            Assert.Contains(book.CalendarView1.CalendarModel.Appointments, Function(a) a.Subject.Contains(nr))
            Using dash = DashboardTests.OpenDashboard(db)
                ' The second frame of the dashboard's MetroTileItem2 names the contact.
                Assert.Contains(contact, dash.MetroTileItem2.Frames(1).Text)
            End Using
            book.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TwoBookingsInARowFromFrmBookKeepTheirOwnTotalsAndCustomers()
        Dim fee = Unique("GPS"), phone = Unique("139"), saved As New List(Of String), shown As Form = Nothing
        Exec(db, "INSERT INTO TaxAndCharges (Descri, Calculation, ValuesIn, Rate, Applicable) VALUES (@p0, '按天计费', '总额', 20, '+')", fee)
        Exec(db, "INSERT INTO Customer (Contract, DPhone, Address) VALUES (@p0, @p1, '北京路1号')", Unique("客户"), phone)
        Dim owner = AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P"))
        Using d As New Dialogs
            Dim book = OpenPlanner(owner)
            ' The first books a found customer with a charge ticked, the second a new customer with none.
            d.OnDialog = Sub(dialog)
                             Dim f = CType(dialog, eCar2011.frmBookingNew)
                             shown = f
                             If saved.Count = 0 Then
                                 f.ComboBox5.Text = "手机号" : f.TextBox18.Text = phone : f.Button1.PerformClick()
                                 ' The per-day +20 charge is ticked for the first booking only.
                                 Click(f.DataGridView1, f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = fee))
                             Else
                                 f.ContractTextBox.Text = Unique("客户")
                             End If
                             f.RadioButton2.Checked = True
                             f.Button3.PerformClick()
                             saved.Add(f.TextBox1.Text)
                             ' Button4 closes the booking form.
                             f.Button4.PerformClick()
                         End Sub
            book.Button4.PerformClick()
            ' The second booking opens a new form (a kept one would also go unanswered here).
            Assert.True(shown.IsDisposed)
            book.Button4.PerformClick()
            book.Close()
        End Using
        Dim totals = saved.Select(Function(nr) CDec(Exec(db, "SELECT InvoiceTotal FROM Agreement WHERE AgreementNr = @p0", nr)))
        ' First: 2 days at 200 plus 20 a day, 400 + 40 = 440; second, with nothing ticked: 400.
        Assert.Equal(New Decimal() {440D, 400D}, totals.ToArray())
        ' The second customer was given no phone, so Cell is stored empty.
        Assert.Equal("", Exec(db, "SELECT Cell FROM Agreement WHERE AgreementNr = @p0", saved(1)))
    End Sub

    <Fact>
    Public Sub WalkInHoldFromFrmBookIsSavedAndHoldsTheVehicle()
        Dim plate = Unique("P")
        Dim owner = AddVehicle(db, Unique("MK"), Unique("MD"), plate)
        Using d As New Dialogs
            Dim book = OpenPlanner(owner)

            Dim f = eCar2011.My.MyProject.Forms.frmBookingNew
            f.Show()
            f.ContractTextBox.Text = Unique("客户")
            ' RadioButton1 saves a hold, 预留, and marks the vehicle 预留 too.
            f.RadioButton1.Checked = True
            f.Button3.PerformClick()

            Assert.Equal(New String() {"预订完成."}, d.Messages.ToArray())
            Assert.Equal("预留", Exec(db, "SELECT ActionType FROM Agreement WHERE AgreementNr = @p0", f.TextBox1.Text))
            Assert.Equal("预留", Exec(db, "SELECT Status FROM VehicleItem WHERE SerialNumber = @p0", plate))
            f.Close()
            book.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CheckoutFromFrmBookStoresTheBarcodeOnItsAgreement()
        Dim owner = AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P"))
        Using d As New Dialogs
            Dim book = OpenPlanner(owner)

            Dim f = eCar2011.My.MyProject.Forms.frmBookingNew
            f.Show()
            f.ContractTextBox.Text = Unique("客户")
            ' RadioButton3 is checkout: the agreement is 取车, and its number is in TextBox2 rather
            ' than TextBox1.
            f.RadioButton3.Checked = True
            f.Button3.PerformClick()

            Assert.Equal(New String() {"预订完成."}, d.Messages.ToArray())
            Assert.Equal("取车", Exec(db, "SELECT ActionType FROM Agreement WHERE AgreementNr = @p0", f.TextBox2.Text))
            Assert.NotEmpty(CType(Exec(db, "SELECT TXM FROM Agreement WHERE AgreementNr = @p0", f.TextBox2.Text), Byte()))
            Assert.Equal(f.TextBox2.Text, f.AxBarCodeWiz3.Barcode)
            f.Close()
            book.Close()
        End Using
    End Sub

    <Fact>
    Public Sub APerDayDeductionTickedInFrmBookingNewLowersTotalAndAmountDueOnce()
        Dim cut = AddCharge("按天计费", "总额", 10, "-")
        Using d As New Dialogs
            Dim book = OpenPlanner(AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P")))
            Dim f = eCar2011.My.MyProject.Forms.frmBookingNew
            f.Show()
            ' 2 days at 200, less 10 a day; unticked, the 400 is back.
            Click(f.DataGridView1, Row(f.DataGridView1, cut))
            Assert.Equal({380D, 380D}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            Click(f.DataGridView1, Row(f.DataGridView1, cut))
            Assert.Equal({400D, 400D}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            ' Ticked a third time, so the deduction is in place when the booking is saved.
            Click(f.DataGridView1, Row(f.DataGridView1, cut))
            f.ContractTextBox.Text = Unique("客户")
            f.RadioButton2.Checked = True
            f.Button3.PerformClick()
            ' 400 − 10 × 2 = 380, stored as both total and amount due.
            Assert.Equal({380D, 380D}, {CDec(Exec(db, "SELECT InvoiceTotal FROM Agreement WHERE AgreementNr = @p0", f.TextBox1.Text)), CDec(Exec(db, "SELECT AmountDue FROM Agreement WHERE AgreementNr = @p0", f.TextBox1.Text))})
            f.Close()
            book.Close()
        End Using
    End Sub

    ''' <summary>Button2 prices the booking again and applies the selected charge row: 8 days are a week at 1200 and a day at 200, 31 days a month at 4000 and a day at 200, and 0 days nothing, charged as one day; less 10 a day.</summary>
    <Theory>
    <InlineData(8, 1320)>
    <InlineData(31, 3890)>
    <InlineData(0, -10)>
    Public Sub RecalculatingFrmBookingNewWithAPerDayDeductionSelectedTakesItOffTotalAndAmountDueOnce(days As Integer, total As Integer)
        Dim cut = AddCharge("按天计费", "总额", 10, "-")
        Using d As New Dialogs
            Dim book = OpenPlanner(AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P")))
            Dim f = eCar2011.My.MyProject.Forms.frmBookingNew
            f.Show()
            ' The return is set relative to pickup, so the rental lasts exactly the given days.
            f.DateTimePicker6.Value = f.DateTimePicker5.Value.AddDays(days)
            f.DataGridView1.CurrentCell = Row(f.DataGridView1, cut).Cells(1)
            f.Button2.PerformClick()
            ' 8 days: 1200 + 200 − 80 = 1320; 31 days: 4000 + 200 − 310 = 3890; 0 days: 0 − 10 =
            ' −10.
            Assert.Equal({CDec(total), CDec(total)}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            f.Close()
            book.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AWeekInFrmBookingNewWithNoChargesSetUpIsChargedAtTheWeeklyRate()
        ' All charges are removed, so the grid is empty and nothing is added to the rent.
        Exec(db, "DELETE FROM TaxAndCharges")
        Using d As New Dialogs
            Dim book = OpenPlanner(AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P")))
            Dim f = eCar2011.My.MyProject.Forms.frmBookingNew
            f.Show()
            ' 8 days are a week at 1200 and a day at 200.
            f.DateTimePicker6.Value = f.DateTimePicker5.Value.AddDays(8)
            f.Button2.PerformClick()
            ' 1200 + 200 = 1400.
            Assert.Equal({1400D, 1400D}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            f.Close()
            book.Close()
        End Using
    End Sub

    <Fact>
    Public Sub FrmBookingNewChargesAndDiscountRoutinesKeepTheBaseDiscountAndTaxInTheTotal()
        Dim discount = AddCharge("折扣", "总额", 10, "+"), tax = AddCharge("税金", "总额", 5, "+")
        Using d As New Dialogs
            Dim book = OpenPlanner(AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P")))
            Dim f = eCar2011.My.MyProject.Forms.frmBookingNew
            f.Show()
            ' 400 less 10% is 360, and 5% tax on that makes 378.
            Click(f.DataGridView1, Row(f.DataGridView1, discount))
            Click(f.DataGridView1, Row(f.DataGridView1, tax))
            ' Each routine is invoked directly by reflection; both must leave 378, so running
            ' either one again does not apply the discount or the tax a second time.
            For Each routine In {"ChargesTax", "Discount"}
                GetType(eCar2011.frmBookingNew).GetMethod(routine, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                Assert.Equal({378D, 378D}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            Next
            f.Close()
            book.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AClearedFeeInFrmBookingNewIsShownAndTheClickedChargeIsNotApplied()
        Dim fee = AddCharge("按天计费", "总额", 10, "+")
        Using d As New Dialogs
            Dim book = OpenPlanner(AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P")))
            Dim f = eCar2011.My.MyProject.Forms.frmBookingNew
            f.Show()
            ' 其它租金 is cleared, as in the frmBooking test.
            f.TextBox46.Text = ""
            Click(f.DataGridView1, Row(f.DataGridView1, fee))
            Assert.Single(d.Messages)
            Assert.False(CBool(Row(f.DataGridView1, fee).Cells(0).Value))
            ' The 2 days at 200 stay at 400.
            Assert.Equal({400D, 400D}, {CDec(f.TextBox42.Text), CDec(f.TextBox40.Text)})
            f.Close()
            book.Close()
        End Using
    End Sub
End Class
