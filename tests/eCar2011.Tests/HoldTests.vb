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
    Public Sub AddingAHoldWritesAReservationRow()
        Dim make = Unique("MK"), plate = Unique("P")
        Dim nr = SaveHold(db, make, plate)
        Assert.Equal(make, Exec(db, "SELECT Make FROM Reservation WHERE PlateNumber = @p0 AND ReservationNr = @p1", plate, nr))
    End Sub

    ''' <summary>Holds a new vehicle of the make, chosen on frmNewReservation's calendar, for days 10 to 12 from now; returns the reservation number.</summary>
    Friend Shared Function SaveHold(db As StandIn, make As String, plate As String) As String
        AddVehicle(db, make, Unique("MD"), plate)
        Using f As New eCar2011.frmNewReservation, d As New Dialogs
            f.Show()
            f.ComboBox3.Text = make
            ClickAt(f.CalendarView1, New Drawing.Point(f.CalendarView1.Width - 40, 30), MouseButtons.Left)
            f.DateTimePicker1.Value = Today.AddDays(10)
            f.DateTimePicker2.Value = Today.AddDays(12)
            f.Button4.PerformClick()
            Assert.Equal(New String() {"预留完成."}, d.Messages.ToArray())
            Return f.TextBox2.Text
        End Using
    End Function
End Class
