Imports System.Windows.Forms
Imports Xunit

''' <summary>frmReservationsAgreement, the agreement manager, and the forms it opens, through their own buttons.</summary>
<Collection("db")>
Public Class AgreementTests
    ''' <summary>
    ''' Because of Collection("db"), xUnit passes that collection's shared fixture to the
    ''' constructor. Every Exec and AddVehicle call goes through it.
    ''' </summary>
    Private ReadOnly db As StandIn

    Public Sub New(db As StandIn)
        Me.db = db
    End Sub

    ''' <summary>An agreement on the given vehicle, picked up yesterday at 09:00 for three days (600, unpaid), its number.</summary>
    Private Function AddAgreement(plate As String, status As Object) As String
        Dim nr = Unique("A")
        ' The figures are fixed for the totals tests: pickup yesterday at 09:00 and return in two
        ' days at 09:00 make 3 days. F4 is 600, InvoiceTotal 600, AmountPaid 0, AmountDue 600,
        ' deposit 500, CheckoutFuel '12' and ExTiR '10'. A Nothing status becomes DBNull, leaving
        ' Status NULL.
        Exec(db, "INSERT INTO Agreement (AgreementNr, ActionType, Status, VeBrand, VeModel, VePlateNr, FName, LName, Address, Cell, PickupDate, ReturnDate, " &
                 "Totaldays, F1, F2, F3, F4, F5, ChangesTotal, TaxTotal, DiscountTotal, OtherCharges, InvoiceTotal, AmountPaid, AmountDue, DepositAmount, " &
                 "CheckoutFuel, Odometer, FreeKperDay, ExMiR, ExTiR) " &
                 "VALUES (@p0, '预订', @p1, '大众', '捷达', @p2, '张', '三', '北京', '13800000000', @p3, @p4, 3, 0, 0, 0, 600, 0, 0, 0, 0, 0, 600, 0, 600, 500, " &
                 "'12', '1000', '100', '1', '10')", nr, If(status, DBNull.Value), plate, Today.AddDays(-1).AddHours(9), Today.AddDays(2).AddHours(9))
        Return nr
    End Function

    ''' <summary>A picked-up agreement (as AddAgreement) with one charge of 30, its number.</summary>
    Private Function AddAgreementWithCharge() As String
        ' The plate is fresh and no vehicle is added for it, so only the agreement and its charge
        ' exist.
        Dim nr = AddAgreement(Unique("P"), "取车")
        ' The charge row already carries Amount 30 with CTType 其它费用, the same type the form gives
        ' charges it adds.
        Exec(db, "INSERT INTO ChargesTax (AgreementNr, Descri, Calculation, ValuesIn, Rate, Applicable, Amount, CTType) VALUES (@p0, '保险', '按次计费', '金额', 30, '+', 30, '其它费用')", nr)
        Return nr
    End Function

    ''' <summary>frmReservationsAgreement as frmMain opens it, for a user holding every permission.</summary>
    Private Function ShowAgreements() As eCar2011.frmReservationsAgreement
        ' Each code from 0 to 238 is wrapped in commas, giving ",0,,1,,...,238,", the same string
        ' as AdminData.AllPowers. This label is where the screen reads the user's permissions.
        eCar2011.My.MyProject.Forms.frmLogin.Label3.Text = String.Concat(Enumerable.Range(0, 239).Select(Function(i) "," & i & ","))
        ' This is the My.Forms default instance. Each test disposes it through Using, so the next
        ' access gets a new form.
        Dim f = eCar2011.My.MyProject.Forms.frmReservationsAgreement
        f.Show()
        Return f
    End Function

    Private Sub Search(f As eCar2011.frmReservationsAgreement, field As String, value As String)
        f.ToolStripComboBox1.Text = field
        f.ToolStripTextBox1.Text = value
        ' ToolStripButton5 runs the search for the field name in the combo box and the text typed.
        f.ToolStripButton5.PerformClick()
    End Sub

    <Fact>
    Public Sub SearchByPlateFindsOnlyThatVehiclesAgreements()
        ' There are two agreements on one plate with different statuses (NULL and 完成) and a third
        ' on another plate. The search must return both rows for the plate, whatever their status,
        ' and nothing else.
        Dim plate = Unique("P")
        AddAgreement(plate, Nothing)
        AddAgreement(plate, "完成")
        AddAgreement(Unique("P"), Nothing)
        Using f = ShowAgreements()
            Search(f, "车牌号", plate)
            Dim plates = f.WZDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("VePlateNrDataGridViewTextBoxColumn").Value))
            Assert.Equal(New String() {plate, plate}, plates.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub FuelButtonsStepTheLevelUpAndDown()
        Using f = ShowAgreements()
            ' Two clicks on Button9 and one on Button8 must leave TextBox59 reading "1".
            f.Button9.PerformClick()
            f.Button9.PerformClick()
            f.Button8.PerformClick()
            Assert.Equal("1", f.TextBox59.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CheckOutOfAnInvoicedBookingPicksItUpAndPutsTheVehicleOnRent()
        Dim plate = Unique("P")
        ' The vehicle row is needed so that its VehicleItem status can be checked after check-out.
        AddVehicle(db, Unique("MK"), Unique("MD"), plate)
        Dim nr = AddAgreement(plate, "预订")
        ' The invoice row lets the booking pass the payment check; the next test, which has none,
        ' is refused.
        Exec(db, "INSERT INTO Invoice (AgreementNr, InvoiceNr, DateOn) VALUES (@p0, @p1, @p2)", nr, Unique("I"), Today)
        Using f = ShowAgreements(), d As New Dialogs
            Search(f, "合同编号", nr)
            ' The check-out dialog opened by ToolStripButton10 is confirmed with its Button5 and
            ' then closed.
            d.OnDialog = Sub(dialog)
                             CType(dialog, eCar2011.frmCheckOut).Button5.PerformClick()
                             dialog.Close()
                         End Sub
            f.ToolStripButton10.PerformClick()
        End Using
        ' These are checked after the Using, once the forms are disposed. Status 取车 and 在租 show
        ' that both the agreement and the vehicle were updated.
        Assert.Equal("取车", Exec(db, "SELECT Status FROM Agreement WHERE AgreementNr = @p0", nr))
        Assert.Equal("在租", Exec(db, "SELECT Status FROM VehicleItem WHERE SerialNumber = @p0", plate))
    End Sub

    <Fact>
    Public Sub CheckOutWithoutAnInvoiceIsRefused()
        Dim plate = Unique("P")
        AddVehicle(db, Unique("MK"), Unique("MD"), plate)
        ' The agreement has a NULL status and no invoice row.
        Dim nr = AddAgreement(plate, Nothing)
        Using f = ShowAgreements(), d As New Dialogs
            Search(f, "合同编号", nr)
            d.OnDialog = Sub(dialog)
                             CType(dialog, eCar2011.frmCheckOut).Button5.PerformClick()
                             dialog.Close()
                         End Sub
            f.ToolStripButton10.PerformClick()
            ' The only message is the warning that the agreement is unpaid.
            Assert.Equal(New String() {"注意! 该合同还未付款."}, d.Messages.ToArray())
        End Using
        ' Both statuses are still NULL, so the refusal wrote nothing to the agreement or the
        ' vehicle.
        Assert.Equal(DBNull.Value, Exec(db, "SELECT Status FROM Agreement WHERE AgreementNr = @p0", nr))
        Assert.Equal(DBNull.Value, Exec(db, "SELECT Status FROM VehicleItem WHERE SerialNumber = @p0", plate))
    End Sub

    <Fact>
    Public Sub CheckInHalfAnHourLateWithHalfATankAddsAnHoursLateChargeAndTheFuelAndFreesTheVehicle()
        Dim plate = Unique("P"), refuel = Unique("RO")
        AddVehicle(db, Unique("MK"), Unique("MD"), plate)
        ' The tank holds 50 and the fuel type is 汽油, so the price used is GasPrice (8) from the
        ' refuel option added next, not Diesel (7).
        Exec(db, "UPDATE Vehicle SET TankVol = '50', TypeEn = '汽油' WHERE VehicleID = (SELECT VehicleID FROM VehicleItem WHERE SerialNumber = @p0)", plate)
        Exec(db, "INSERT INTO RefulOption (MC, GasPrice, Diesel) VALUES (@p0, 8, 7)", refuel)
        Dim nr = AddAgreement(plate, "取车")
        ' A return time 30 minutes ago makes the check-in half an hour late. ExTiR '10' from
        ' AddAgreement is the hourly rate, and the part hour is charged as a full hour, giving
        ' ETHCharges 10.
        Exec(db, "UPDATE Agreement SET RefuelOption = @p1, ReturnDate = @p2 WHERE AgreementNr = @p0", nr, refuel, Now.AddMinutes(-30))
        Using f = ShowAgreements(), d As New Dialogs
            Search(f, "合同编号", nr)
            d.OnDialog = Sub(dialog)
                             If TypeOf dialog Is eCar2011.frmCheckIn Then
                                 Dim checkIn = CType(dialog, eCar2011.frmCheckIn)
                                 ' Fuel 6 against the checkout level of '12' is the half tank of
                                 ' the test's name. The expected 200 equals 25 of the 50 litres at
                                 ' 8.
                                 checkIn.TextBox10.Text = "6"
                                 checkIn.Button2.PerformClick()
                                 checkIn.Button3.PerformClick()
                                 checkIn.Button4.PerformClick()
                             End If
                             ' Close on a form a button already disposed would throw
                             ' ObjectDisposedException, so it is skipped then.
                             If Not dialog.IsDisposed Then dialog.Close()
                         End Sub
            f.ToolStripButton13.PerformClick()
            Assert.Equal(New String() {"操作成功."}, d.Messages.ToArray())
            ' The manager form must be enabled again once the check-in dialog is finished.
            Assert.True(f.Enabled)
        End Using
        Assert.Equal("完成", Exec(db, "SELECT Status FROM Agreement WHERE AgreementNr = @p0", nr))
        Assert.Equal(10D, CDec(Exec(db, "SELECT ETHCharges FROM Agreement WHERE AgreementNr = @p0", nr)))
        Assert.Equal(200D, CDec(Exec(db, "SELECT EFuelCharges FROM Agreement WHERE AgreementNr = @p0", nr)))
        ' The total is 810: the 600 of fees, plus 10 late, plus 200 fuel.
        Assert.Equal(810D, CDec(Exec(db, "SELECT InvoiceTotal FROM Agreement WHERE AgreementNr = @p0", nr)))
        Assert.Equal("待租", Exec(db, "SELECT Status FROM VehicleItem WHERE SerialNumber = @p0", plate))
    End Sub

    <Fact>
    Public Sub QuickReturnPaidAtCheckInWritesAPayment()
        Dim plate = Unique("P")
        AddVehicle(db, Unique("MK"), Unique("MD"), plate)
        Exec(db, "UPDATE Vehicle SET TankVol = '50', TypeEn = '汽油' WHERE VehicleID = (SELECT VehicleID FROM VehicleItem WHERE SerialNumber = @p0)", plate)
        Dim nr = AddAgreement(plate, "取车")
        ' The quick check-in form is opened directly. Button1 loads the agreement typed into
        ' TextBox1, and Button3 continues to payment.
        Using f = eCar2011.My.MyProject.Forms.frmCheckIn1, d As New Dialogs
            f.Show()
            f.TextBox1.Text = nr
            f.Button1.PerformClick()
            d.OnDialog = Sub(dialog)
                             If TypeOf dialog Is eCar2011.frmPaymentCheckinQuick Then
                                 Dim pay = CType(dialog, eCar2011.frmPaymentCheckinQuick)
                                 pay.ComboBox4.Text = "现金"
                                 pay.Button1.PerformClick()
                             End If
                             If Not dialog.IsDisposed Then dialog.Close()
                         End Sub
            f.Button3.PerformClick()
        End Using
        ' Nothing has been paid, so paying in cash takes the whole 600. It must appear in Payment,
        ' in the invoice's Payments and in the agreement's AmountPaid.
        Assert.Equal(600D, CDec(Exec(db, "SELECT PaymentAmount FROM Payment WHERE AgreementNr = @p0", nr)))
        Assert.Equal(600D, CDec(Exec(db, "SELECT Payments FROM Invoice WHERE AgreementNr = @p0", nr)))
        Assert.Equal(600D, CDec(Exec(db, "SELECT AmountPaid FROM Agreement WHERE AgreementNr = @p0", nr)))
    End Sub

    <Fact>
    Public Sub CheckInPrintListsTheFuelLevels()
        Dim nr = AddAgreement(Unique("P"), "取车")
        ' levels stays Nothing if the print form never opens, and the assertion then fails.
        Dim levels As Object() = Nothing
        Using f = eCar2011.My.MyProject.Forms.frmCheckIn1, d As New Dialogs
            f.Show()
            f.TextBox1.Text = nr
            f.Button1.PerformClick()
            d.OnDialog = Sub(dialog)
                             Dim print = TryCast(dialog, eCar2011.frmAgreementCheckIn1Print)
                             ' Both fuel tables of the report are read in order, and each is
                             ' expected to hold the checkout level 12 from AddAgreement.
                             If print IsNot Nothing Then levels = print.DataSet1.FueLevel.Rows.Cast(Of DataRow).Concat(print.DataSet1.FueLevel1.Rows.Cast(Of DataRow)).Select(Function(r) r("FuelValue")).ToArray()
                             dialog.Close()
                         End Sub
            f.Button3.PerformClick()
        End Using
        Assert.Equal(New Object() {12, 12}, levels)
    End Sub

    <Fact>
    Public Sub DailyChargeAddedInFrmChargesTaxAddShowsInTheAgreementsChargesAndCounts()
        Dim charge = Unique("C")
        ' The charge is added to the catalogue as 50 a day, with a unique description so that its
        ' row can be found in the picker.
        Exec(db, "INSERT INTO TaxAndCharges (Descri, Calculation, ValuesIn, Rate, Applicable) VALUES (@p0, '按天计费', '金额', 50, '+')", charge)
        Dim nr = AddAgreement(Unique("P"), "取车")
        Using f = ShowAgreements(), d As New Dialogs
            Search(f, "合同编号", nr)
            d.OnDialog = Sub(dialog)
                             Dim add = CType(dialog, eCar2011.frmChargesTaxAdd)
                             ' Cell 1 holds the description and cell 0 the tick box. First throws
                             ' if the charge is not listed.
                             add.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = charge).Cells(0).Value = True
                             add.Button1.PerformClick()
                         End Sub
            f.ToolStripButton6.PerformClick()
            Assert.Contains(charge, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
            ' 计算费用: 50 a day for the agreement's 3 days.
            f.Button6.PerformClick()
            Assert.Equal(150D, CDec(f.TextBox28.Text))
        End Using
        ' The charge the form saved for the agreement has the type 其它费用.
        Assert.Equal("其它费用", Exec(db, "SELECT CTType FROM ChargesTax WHERE AgreementNr = @p0", nr))
    End Sub

    <Fact>
    Public Sub CalculatingAnAgreementWithNoChargesTotalsItsFees()
        Dim nr = AddAgreement(Unique("P"), "取车")
        Exec(db, "UPDATE Agreement SET AmountPaid = 100 WHERE AgreementNr = @p0", nr)
        Using f = ShowAgreements()
            Search(f, "合同编号", nr)
            ' The agreement has no charge rows, so only the fees make up the total.
            Assert.Equal(0, f.DataGridView1.Rows.Count)
            ' 计算费用: the 600 of fees is the total, and 100 of it is paid.
            f.Button6.PerformClick()
            Assert.Equal(600D, CDec(f.TextBox42.Text))
            ' TextBox42 is the total and TextBox40 the amount still due.
            Assert.Equal(500D, CDec(f.TextBox40.Text))
        End Using
    End Sub

    <Fact>
    Public Sub TotallingCountsEveryChargeRowFromTheFirstAndTheDiscountAndTaxAfterThem()
        Dim nr = AddAgreement(Unique("P"), "取车")
        ' Each pair is a name and a rate. The name is written to both Descri and Calculation, and
        ' ValuesIn '总额' with Amount 0 leaves the form to compute every amount.
        For Each row In {({"按次计费", 20}), ({"按天计费", 10}), ({"折扣", 10}), ({"税金", 5})}
            Exec(db, "INSERT INTO ChargesTax (AgreementNr, Descri, Calculation, ValuesIn, Rate, Applicable, Amount, CTType) VALUES (@p0, @p1, @p1, '总额', @p2, '+', 0, '其它费用')", nr, row(0), row(1))
        Next
        Using f = ShowAgreements()
            Search(f, "合同编号", nr)
            ' 合计: charges 20 + 10 × 3 days = 50, discount 10% of 650 = 65, tax 5% of 585 = 29.25.
            f.Button7.PerformClick()
            Assert.Equal(50D, CDec(f.TextBox28.Text))
            Assert.Equal(65D, CDec(f.TextBox48.Text))
            Assert.Equal(29.25D, CDec(f.TextBox30.Text))
            ' 614.25 is 585 after the discount plus 29.25 tax. Nothing has been paid, so it is
            ' also the amount due.
            Assert.Equal(614.25D, CDec(f.TextBox42.Text))
            Assert.Equal(614.25D, CDec(f.TextBox40.Text))
        End Using
    End Sub

    <Fact>
    Public Sub TotallingAnAgreementWithAChargeButNoTaxRowKeepsItsFees()
        ' The stored charge of 30 has no discount or tax row after it.
        Dim nr = AddAgreementWithCharge()
        Exec(db, "UPDATE Agreement SET AmountPaid = 100 WHERE AgreementNr = @p0", nr)
        Using f = ShowAgreements()
            Search(f, "合同编号", nr)
            ' 合计: the 600 of fees and the charge of 30, of which 100 is paid.
            f.Button7.PerformClick()
            Assert.Equal(630D, CDec(f.TextBox42.Text))
            Assert.Equal(530D, CDec(f.TextBox40.Text))
        End Using
    End Sub

    <Theory>
    <InlineData("合计")>
    <InlineData("计算费用")>
    Public Sub CalculatingWithAFeeOrThePaidBoxEmptyCountsItAsNothing(button As String)
        Dim nr = AddAgreementWithCharge()
        Using f = ShowAgreements(), d As New Dialogs
            Search(f, "合同编号", nr)
            ' The user clears the fee of 600, which leaves the charge of 30. The read-only paid box
            ' is empty when the form shows no agreement, as on opening with nothing on rent.
            f.TextBox45.Text = ""
            f.TextBox41.Text = ""
            If button = "合计" Then f.Button7.PerformClick() Else f.Button6.PerformClick()
            ' An empty box must not raise any message box.
            Assert.Empty(d.Messages)
            Assert.Equal(30D, CDec(f.TextBox42.Text))
            Assert.Equal(30D, CDec(f.TextBox40.Text))
        End Using
    End Sub

    <Fact>
    Public Sub PayingTheAgreementsInvoiceWritesTheInvoiceAndThePayment()
        Dim nr = AddAgreement(Unique("P"), "取车")
        Using f = ShowAgreements(), d As New Dialogs
            Search(f, "合同编号", nr)
            d.OnDialog = Sub(dialog)
                             ' Only the invoice form is driven: cash, then Button1, then Button4.
                             If TypeOf dialog Is eCar2011.frmInvoice Then
                                 Dim invoice = CType(dialog, eCar2011.frmInvoice)
                                 invoice.ComboBox4.Text = "现金"
                                 invoice.Button1.PerformClick()
                                 invoice.Button4.PerformClick()
                             End If
                         End Sub
            f.ToolStripButton11.PerformClick()
            ' The pay flow ends with the single message 付款成功 and the manager enabled again.
            Assert.Equal(New String() {"付款成功"}, d.Messages.ToArray())
            Assert.True(f.Enabled)
        End Using
        ' The rental period in the invoice text uses CStr of the pickup time, so this check relies
        ' on the form formatting the date the same way in the current culture.
        Assert.Contains("租期从" & CStr(Today.AddDays(-1).AddHours(9)) & "至", CStr(Exec(db, "SELECT Descri FROM Invoice WHERE AgreementNr = @p0", nr)))
        Assert.Equal(600D, CDec(Exec(db, "SELECT Payments FROM Invoice WHERE AgreementNr = @p0", nr)))
        Assert.Equal(600D, CDec(Exec(db, "SELECT PaymentAmount FROM Payment WHERE AgreementNr = @p0", nr)))
        ' Paying the 600 leaves nothing due on the agreement.
        Assert.Equal(0D, CDec(Exec(db, "SELECT AmountDue FROM Agreement WHERE AgreementNr = @p0", nr)))
    End Sub

    ''' <summary>
    ''' A card number typed into the amount box is too large for the money columns, so the save fails
    ''' in each form that takes an agreement's payment: the error is shown instead of 付款成功, the pay
    ''' button stays on, and no payment is written.
    ''' </summary>
    <Theory>
    <InlineData("frmPayment2")>
    <InlineData("frmPaymentCheckinQuick")>
    <InlineData("frmInvoice")>
    Public Sub APaymentThatCannotBeSavedIsNotReportedAsPaid(form As String)
        Dim plate = Unique("P")
        AddVehicle(db, Unique("MK"), Unique("MD"), plate)
        Dim nr = AddAgreement(plate, "取车")
        ' enabled stays False unless paid runs, and paid runs only when the click does not throw.
        ' The assertion therefore needs the click to finish with the button still enabled.
        Dim enabled As Boolean = False
        Using d As New Dialogs
            ' A 16-digit card number is typed as the amount in cash.
            Pay(d, form, nr, "6222021234567890", Sub(amount, button) enabled = button.Enabled)
            Assert.DoesNotContain("付款成功", d.Messages)
            Assert.True(enabled)
        End Using
        ' No Payment row may exist for the agreement after the failed save.
        Assert.Equal(0, CInt(Exec(db, "SELECT COUNT(*) FROM Payment WHERE AgreementNr = @p0", nr)))
    End Sub

    ''' <summary>A cleared amount box on the invoice is taken as no amount: pay refills it with the amount due.</summary>
    <Fact>
    Public Sub AClearedInvoiceAmountIsRefilledWithTheAmountDue()
        Dim plate = Unique("P")
        AddVehicle(db, Unique("MK"), Unique("MD"), plate)
        Dim nr = AddAgreement(plate, "取车")
        Dim refilled As String = Nothing
        Using d As New Dialogs
            ' Pay returns Nothing because the click did not throw. refilled is the amount box's
            ' text read after the click.
            Assert.Null(Pay(d, "frmInvoice", nr, "", Sub(amount, button) refilled = amount.Text))
        End Using
        ' The refilled 600 is the whole amount due, since nothing was paid.
        Assert.Equal(600D, CDec(refilled))
    End Sub

    ''' <summary>
    ''' Opens the payment form named by form for agreement nr as the program does, pays amount in cash
    ''' there, hands the amount box and pay button to paid, and returns what the pay button threw.
    ''' </summary>
    Private Function Pay(d As Dialogs, form As String, nr As String, amount As String, paid As Action(Of TextBox, Button)) As Exception
        ' thrown stays Nothing when the click completes.
        Dim thrown As Exception = Nothing
        ' All three payment forms are driven the same way through their payment type box, amount
        ' box and pay button. paid runs inside the same Try, so an exception from it is caught
        ' too.
        Dim click = Sub(type As ComboBox, box As TextBox, button As Button)
                        type.Text = "现金"
                        box.Text = amount
                        Try
                            button.PerformClick()
                            paid(box, button)
                        Catch ex As Exception
                            thrown = ex
                        End Try
                    End Sub
        d.OnDialog = Sub(dialog)
                         If TypeOf dialog Is eCar2011.frmCheckIn Then
                             ' On the frmPayment2 path, ToolStripButton13 first opens the check-in
                             ' dialog. Its Button3 leads on to frmPayment2, which this same
                             ' handler then serves.
                             CType(dialog, eCar2011.frmCheckIn).Button3.PerformClick()
                         ElseIf TypeOf dialog Is eCar2011.frmPayment2 Then
                             Dim p = CType(dialog, eCar2011.frmPayment2)
                             click(p.ComboBox4, p.TextBox1, p.Button1)
                         ElseIf TypeOf dialog Is eCar2011.frmPaymentCheckinQuick Then
                             Dim p = CType(dialog, eCar2011.frmPaymentCheckinQuick)
                             click(p.ComboBox4, p.TextBox1, p.Button1)
                         ElseIf TypeOf dialog Is eCar2011.frmInvoice Then
                             Dim p = CType(dialog, eCar2011.frmInvoice)
                             click(p.ComboBox4, p.TextBox9, p.Button1)
                         End If
                         ' Close is skipped when a button has already disposed the dialog.
                         If Not dialog.IsDisposed Then dialog.Close()
                     End Sub
        ' Each case reaches its payment form through the same clicks as the matching test above.
        Select Case form
            Case "frmPayment2"
                Using f = ShowAgreements()
                    Search(f, "合同编号", nr)
                    f.ToolStripButton13.PerformClick()
                End Using
            Case "frmPaymentCheckinQuick"
                Using f = eCar2011.My.MyProject.Forms.frmCheckIn1
                    f.Show()
                    f.TextBox1.Text = nr
                    f.Button1.PerformClick()
                    f.Button3.PerformClick()
                End Using
            Case "frmInvoice"
                Using f = ShowAgreements()
                    Search(f, "合同编号", nr)
                    f.ToolStripButton11.PerformClick()
                End Using
        End Select
        Return thrown
    End Function

    <Fact>
    Public Sub SavingAnEditOfTheAgreementShownOnOpeningKeepsItsTimes()
        ' The screen opens on the latest pickup not yet complete.
        Dim nr = AddAgreementWithCharge(), pickup = New Date(2070, 1, 1, 9, 0, 0)
        ' A pickup in 2070 keeps this agreement the latest uncompleted pickup, whatever rows other
        ' tests have left.
        Exec(db, "UPDATE Agreement SET PickupDate = @p1, ReturnDate = @p2 WHERE AgreementNr = @p0", nr, pickup, pickup.AddDays(3))
        Using f = ShowAgreements(), d As New Dialogs
            ' The screen must have opened on this agreement without a search.
            Assert.Equal(nr, f.TextBox2.Text)
            f.ToolStripButton2.PerformClick()
            ' The only message is the edit confirmation.
            Assert.Equal(New String() {"您确定要修改该项记录?"}, d.Messages.ToArray())
        End Using
        ' The times must come back exactly as set, so saving the edit did not rewrite them.
        Assert.Equal(pickup, CDate(Exec(db, "SELECT PickupDate FROM Agreement WHERE AgreementNr = @p0", nr)))
        Assert.Equal(pickup.AddDays(3), CDate(Exec(db, "SELECT ReturnDate FROM Agreement WHERE AgreementNr = @p0", nr)))
    End Sub

    <Fact>
    Public Sub PrintingAnAgreementLoadsItIntoTheReport()
        Dim nr = AddAgreement(Unique("P"), "取车")
        ' -1 fails the assertion if the print form never opens.
        Dim printed As Integer = -1
        Using f = ShowAgreements(), d As New Dialogs
            Search(f, "合同编号", nr)
            d.OnDialog = Sub(dialog)
                             ' The report's dataset must hold exactly the one agreement found.
                             printed = CType(dialog, eCar2011.frmAgreementPrint).eCar2011DataSet.Agreement.Count
                             dialog.Close()
                         End Sub
            f.ToolStripButton3.PerformClick()
        End Using
        Assert.Equal(1, printed)
    End Sub

    <Fact>
    Public Sub SearchByDateListsTheAgreementsPickedUpInTheRange()
        Dim plate = Unique("P")
        Dim inRange = AddAgreement(plate, Nothing), later = AddAgreement(plate, Nothing)
        ' The 1999 dates lie far from other rows. The range of 1 to 10 March includes the 2nd but
        ' not the 20th.
        Exec(db, "UPDATE Agreement SET PickupDate = @p1 WHERE AgreementNr = @p0", inRange, New Date(1999, 3, 2))
        Exec(db, "UPDATE Agreement SET PickupDate = @p1 WHERE AgreementNr = @p0", later, New Date(1999, 3, 20))
        Using f = ShowAgreements(), d As New Dialogs
            d.OnDialog = Sub(dialog)
                             Dim range = CType(dialog, eCar2011.frmReservationsAgreementDate)
                             range.DateTimePicker1.Value = New Date(1999, 3, 1)
                             range.DateTimePicker2.Value = New Date(1999, 3, 10)
                             range.Button4.PerformClick()
                             range.Close()
                         End Sub
            ' The field 时间 makes the search button open the date-range dialog instead of reading
            ' the text box.
            f.ToolStripComboBox1.Text = "时间"
            f.ToolStripButton5.PerformClick()
            Dim numbers = f.WZDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("AgreementNrDataGridViewTextBoxColumn").Value))
            Assert.Equal(New String() {inRange}, numbers.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub DeletingAChargeRemovesItFromTheAgreement()
        Dim nr = AddAgreementWithCharge()
        Using f = ShowAgreements(), d As New Dialogs
            Search(f, "合同编号", nr)
            ' The first charge row is made current, since that is the row ToolStripButton12
            ' deletes.
            f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
            f.ToolStripButton12.PerformClick()
            ' A confirmation and then a success message are expected, in that order.
            Assert.Equal(New String() {"您确定要删除该项记录?", "删除成功。"}, d.Messages.ToArray())
            Assert.Equal(0, f.DataGridView1.Rows.Count)
        End Using
        ' The charge must also be gone from the database, not only from the grid.
        Assert.Equal(0, CInt(Exec(db, "SELECT COUNT(*) FROM ChargesTax WHERE AgreementNr = @p0", nr)))
    End Sub
End Class
