Imports System.Windows.Forms
Imports Xunit

''' <summary>frmNewReservation: a vehicle chosen on the calendar is held for the chosen dates.</summary>
<Collection("db")>
Public Class HoldTests
    Private ReadOnly db As StandIn

    Public Sub New(db As StandIn)
        Me.db = db
    End Sub

    <Fact>
    Public Sub TwoHoldsInOneOpeningWriteReservationRowsWithTheirOwnNumbers()
        Dim make = Unique("MK"), plate = Unique("P")
        ' Two holds are saved in one opening; first is the reservation number shown before the
        ' first save.
        Dim first = SaveHold(db, make, plate, 2)
        ' Make and Year come from the chosen vehicle (Year 2020 from its purchase date).
        Assert.Equal(make, Exec(db, "SELECT Make FROM Reservation WHERE PlateNumber = @p0 AND ReservationNr = @p1", plate, first))
        Assert.Equal("2020", Exec(db, "SELECT Year FROM Reservation WHERE PlateNumber = @p0 AND ReservationNr = @p1", plate, first))
        ' Each hold must get its own number, not reuse the first.
        Assert.Equal(2, CInt(Exec(db, "SELECT COUNT(DISTINCT ReservationNr) FROM Reservation WHERE PlateNumber = @p0", plate)))
    End Sub

    <Fact>
    Public Sub RightClickOnAVehicleNameOffersTheVehicleAFilterHid()
        Dim make = Unique("MK")
        AddVehicle(db, make, Unique("MD"), Unique("P"))
        Dim hidden = AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P"))
        Using f As New eCar2011.frmNewReservation
            f.Show()
            f.ComboBox3.Text = make
            ' Reuses the fleet planner's right-click helper on this form's calendar.
            Assert.Contains(hidden, FleetPlannerTests.OwnerMenu(f, f.CalendarView1))
        End Using
    End Sub

    <Fact>
    Public Sub AHoldWithShopMakeAndModelButNoClassShowsOnlyTheVehicleAtThatShop()
        Dim make = Unique("MK"), model = Unique("MD"), shop = Unique("S")
        Dim mine = AddVehicleAt(db, make, model, shop)
        AddVehicle(db, make, model, Unique("P"))
        Using f As New eCar2011.frmNewReservation, d As New Dialogs
            f.Show()
            f.ComboBox3.Text = make : f.ComboBox4.Text = model : f.ComboBox2.Text = shop
            f.DateTimePicker1.Value = Today.AddDays(10)
            f.DateTimePicker2.Value = Today.AddDays(12)
            ' The owner text is "plate model make", so its first word is the plate.
            f.TextBox6.Text = mine.Split(" "c)(0)
            f.Button4.PerformClick()
            ' Exactly one message, the completion text.
            Assert.Equal(New String() {"预留完成."}, d.Messages.ToArray())
            ' After saving, the calendar must still show only the vehicle at that shop.
            Assert.Equal(New String() {mine}, f.CalendarView1.DisplayedOwners.ToArray())
        End Using
    End Sub

    ''' <summary>Holds a new vehicle of the make, chosen on frmNewReservation's calendar, for days 10 to 12 from now, the given number of times in one opening; returns the first reservation number.</summary>
    Friend Shared Function SaveHold(db As StandIn, make As String, plate As String, Optional holds As Integer = 1) As String
        AddVehicle(db, make, Unique("MD"), plate)
        Using f As New eCar2011.frmNewReservation, d As New Dialogs
            f.Show()
            ' The make is unique, so the filter leaves only this vehicle on the calendar.
            f.ComboBox3.Text = make
            ' A left click 40 pixels from the right edge, on the first row, chooses the only shown
            ' vehicle.
            ClickAt(f.CalendarView1, New Drawing.Point(f.CalendarView1.Width - 40, 30), MouseButtons.Left)
            f.DateTimePicker1.Value = Today.AddDays(10)
            f.DateTimePicker2.Value = Today.AddDays(12)
            ' Read before any save: the number the form proposes for the first hold.
            Dim first = f.TextBox2.Text
            For i As Integer = 1 To holds
                f.Button4.PerformClick()
            Next
            ' One completion message per save, and no other message.
            Assert.Equal(Enumerable.Repeat("预留完成.", holds).ToArray(), d.Messages.ToArray())
            Return first
        End Using
    End Function
End Class
