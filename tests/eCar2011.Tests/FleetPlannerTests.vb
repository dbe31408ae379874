Imports System.Reflection
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.Schedule.Model
Imports Xunit

''' <summary>frmBook, the fleet calendar and booking screen, through its own buttons and grid.</summary>
<Collection("db")>
Public Class FleetPlannerTests
    Private ReadOnly db As StandIn

    Public Sub New(db As StandIn)
        Me.db = db
    End Sub

    <Fact>
    Public Sub ShowAllPutsRentalBookingAndHoldOnTheirVehicleInTheirColours()
        ' Unique names keep rows from earlier tests off this vehicle's calendar line.
        Dim make = Unique("MK"), model = Unique("MD"), plate = Unique("P")
        Dim owner = AddVehicle(db, make, model, plate)
        Dim start = Today.AddDays(3)
        ' Inserts two agreements, one of each kind, with Status set to the same value as
        ' ActionType; each lasts two days, and they are three days apart so they do not overlap.
        For Each kind In {"取车", "预订"}
            Exec(db, "INSERT INTO Agreement (AgreementNr, ActionType, Status, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal) " &
                     "VALUES (@p0, @p1, @p1, @p2, @p3, @p4, '张', '三', @p5, @p6, 600)", Unique("A"), kind, make, model, plate, start, start.AddDays(2))
            start = start.AddDays(3)
        Next
        ' The reservation follows at start plus six days, after both agreements.
        Exec(db, "INSERT INTO Reservation (ReservationNr, Class, Year, Make, Model, PlateNumber, Location, PickupDate, ReturnDate) " &
                 "VALUES (@p0, '经济型', '2020', @p1, @p2, @p3, '总店', @p4, @p5)", Unique("R"), make, model, plate, start, start.AddDays(2))

        Using f As New eCar2011.frmBook
            f.Show()
            ' Button1 shows every vehicle.
            f.Button1.PerformClick()
            ' Appointments are matched to the vehicle by OwnerKey, which is the owner text "plate
            ' model make" returned by AddVehicle.
            Dim colours = f.CalendarView1.CalendarModel.Appointments.Where(Function(a) a.OwnerKey = owner).Select(Function(a) a.CategoryColor).ToList()
            Assert.Contains(owner, f.CalendarView1.DisplayedOwners)
            ' The three kinds must each add one of three distinct category colours.
            Assert.Contains(Appointment.CategoryGreen, colours)
            Assert.Contains(Appointment.CategoryOrange, colours)
            Assert.Contains(Appointment.CategoryBlue, colours)
        End Using
    End Sub

    <Fact>
    Public Sub AVehicleWithoutAnInspectionDateLeavesTheOverdueRentalsShown()
        Dim make = Unique("MK"), plate = Unique("P")
        Dim owner = AddVehicle(db, make, Unique("MD"), plate)
        ' The INSERT…SELECT copies make, model and plate from the vehicle's joined rows, so the
        ' agreement matches the calendar owner exactly; it ended yesterday, so it is overdue.
        Exec(db, "INSERT INTO Agreement (AgreementNr, ActionType, Status, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal) " &
                 "SELECT @p0, '取车', '取车', VehicleTypeName, VehicleName, SerialNumber, '张', '三', @p1, @p2, 600 FROM VehicleItem INNER JOIN Vehicle ON VehicleItem.VehicleID = Vehicle.VehicleID " &
                 "INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID WHERE SerialNumber = @p3", Unique("A"), Today.AddDays(-3), Today.AddDays(-1), plate)
        ' EJWH is cleared to test a vehicle with no inspection date.
        Exec(db, "UPDATE VehicleItem SET EJWH = NULL WHERE SerialNumber = @p0", plate)
        Try
            Using f As New eCar2011.frmNewAgreement1, book As New eCar2011.frmBook
                f.Show()
                book.Show()
                book.Button1.PerformClick()
                ' frmNewAgreement1 exposes its calendar only as a non-public property, which is
                ' read through reflection; both forms' calendars must show the rental.
                For Each cv In {DirectCast(f.GetType().GetProperty("CalendarView1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), CalendarView), book.CalendarView1}
                    Assert.Contains(cv.CalendarModel.Appointments, Function(a) a.OwnerKey = owner AndAlso a.CategoryColor = Appointment.CategoryRed)
                Next
            End Using
        Finally
            ' Puts back the six-month EJWH that AddVehicle sets, even when an assert fails, so
            ' later tests see a normal vehicle.
            Exec(db, "UPDATE VehicleItem SET EJWH = @p0 WHERE SerialNumber = @p1", Today.AddMonths(6), plate)
        End Try
    End Sub

    <Fact>
    Public Sub FilterByMakeShowsOnlyThatMakesVehicles()
        Dim make = Unique("MK")
        Dim mine = AddVehicle(db, make, Unique("MD"), Unique("P"))
        ' A second vehicle of another make must be filtered out.
        Dim other = AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P"))

        Using f As New eCar2011.frmBook
            f.Show()
            f.ComboBox3.Text = make
            ' Button2 applies the filter typed into the combos.
            f.Button2.PerformClick()
            ' Exactly one owner is left on the calendar.
            Assert.Equal(New String() {mine}, f.CalendarView1.DisplayedOwners.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ShopMakeAndModelWithoutClassShowOnlyTheVehicleAtThatShop()
        Dim make = Unique("MK"), model = Unique("MD"), shop = Unique("S")
        ' Two vehicles share the make and model and differ only in shop, so only the shop filter
        ' can tell them apart; the class combo is left empty.
        Dim mine = AddVehicleAt(db, make, model, shop)
        AddVehicle(db, make, model, Unique("P"))

        Using f As New eCar2011.frmBook, agreement As New eCar2011.frmNewAgreement1
            f.Show()
            f.ComboBox3.Text = make : f.ComboBox4.Text = model : f.ComboBox2.Text = shop
            f.Button2.PerformClick()
            Assert.Equal(New String() {mine}, f.CalendarView1.DisplayedOwners.ToArray())

            agreement.Show()
            Dim cv = DirectCast(agreement.GetType().GetProperty("CalendarView1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(agreement), CalendarView)
            ' The agreement form must narrow its calendar as soon as the combos change, and keep
            ' the same result after Button2.
            agreement.ComboBox2.Text = shop : agreement.ComboBox4.Text = model : agreement.ComboBox3.Text = make
            Assert.Equal(New String() {mine}, cv.DisplayedOwners.ToArray())
            agreement.Button2.PerformClick()
            Assert.Equal(New String() {mine}, cv.DisplayedOwners.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub RightClickOnAVehicleNameOffersTheVehicleAFilterHid()
        Dim make = Unique("MK")
        AddVehicle(db, make, Unique("MD"), Unique("P"))
        Dim hidden = AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P"))

        Using f As New eCar2011.frmBook
            f.Show()
            f.ComboBox3.Text = make
            ' Only the make combo changes, which already hides the other vehicle; the owner menu
            ' must still list it.
            Assert.Contains(hidden, OwnerMenu(f, f.CalendarView1))
        End Using
    End Sub

    ''' <summary>Right-clicks the first vehicle's name on the form's calendar; returns the texts of the menu that opens.</summary>
    Friend Shared Function OwnerMenu(f As Form, cv As CalendarView) As String()
        ' (40, 30) is taken as a point on the first owner's name; the click goes through the
        ' protected mouse handlers, as real input would.
        ClickAt(cv, New Drawing.Point(40, 30), MouseButtons.Right)
        ' The menu is a non-public property of the form, read through reflection.
        Dim menu = DirectCast(f.GetType().GetProperty("InTabContextMenu", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ButtonItem)
        Return menu.SubItems.Cast(Of BaseItem).Select(Function(i) i.Text).ToArray()
    End Function

    <Fact>
    Public Sub BookingWithoutPlateIsRefused()
        Using f As New eCar2011.frmBook, d As New Dialogs
            f.Show()
            f.DateTimePicker1.Value = Today.AddDays(1)
            f.DateTimePicker2.Value = Today.AddDays(3)
            f.TextBox6.Text = ""
            f.Button4.PerformClick()
            ' Exactly one message, the empty-plate refusal, shows that the booking stopped there.
            Assert.Equal(New String() {"车牌号不能为空!"}, d.Messages.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub BookingThatReturnsOnThePickupDayIsRefused()
        Using f As New eCar2011.frmBook, d As New Dialogs
            f.Show()
            f.DateTimePicker1.Value = Today.AddDays(1)
            ' Pickup and return on the same day must be refused.
            f.DateTimePicker2.Value = Today.AddDays(1)
            f.TextBox6.Text = "P1"
            f.Button4.PerformClick()
            Assert.Equal(New String() {"取车时间不能晚于还车时间!"}, d.Messages.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ClickingAnOnlineOrderFillsContactPhoneOrderAndDates()
        Dim make = Unique("MK"), model = Unique("MD"), contact = Unique("C")
        AddVehicle(db, make, model, Unique("P"))
        ' The vehicle's generated IDs are looked up by their unique names.
        Dim typeId = CInt(Exec(db, "SELECT VehicleTypeID FROM VehicleType WHERE VehicleTypeName = @p0", make))
        Dim vehicleId = CInt(Exec(db, "SELECT VehicleID FROM Vehicle WHERE VehicleName = @p0", model))
        Dim shopId = CInt(Exec(db, "INSERT INTO RepairShop (RepairShopName) VALUES (@p0); SELECT SCOPE_IDENTITY()", Unique("S")))
        ' A dictionary row with dict_sort set to the type ID and dict_label set to the make.
        Exec(db, "INSERT INTO sys_dict_data (dict_sort, dict_label) VALUES (@p0, @p1)", typeId, make)
        Dim start = Today.AddDays(5).AddHours(10)
        ' The order starts at start and lasts four days, with Status1 set to 接受.
        Dim orderId = CInt(Exec(db, "INSERT INTO Orders (repairShopID, VehicleID, MC, Phone, startTime, Days, Status1) VALUES (@p0, @p1, @p2, '13800000000', @p3, 4, '接受'); SELECT SCOPE_IDENTITY()",
                                shopId, vehicleId, contact, start))

        Using f As New eCar2011.frmBook
            f.Show()
            ' The order's row is found by its contact in the MC column.
            Dim row = f.WZDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(f.MC.Index).Value) = contact)
            f.WZDataGridView.CurrentCell = row.Cells(f.MC.Index)
            ' DataGridView has no PerformClick, so the protected OnClick is called through
            ' reflection to raise the Click handler.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.WZDataGridView, New Object() {EventArgs.Empty})
            Assert.Equal(orderId.ToString, f.Label18.Text)
            Assert.Equal(contact, f.Label15.Text)
            Assert.Equal("13800000000", f.Label16.Text)
            ' The return date is the start plus the order's Days, 4.
            Assert.Equal(start.AddDays(4), f.DateTimePicker2.Value)
        End Using
    End Sub
End Class
