Imports System.Windows.Forms
Imports Xunit

''' <summary>frmChangeVehicle1: the agreement open in frmReservationsAgreement gets another vehicle.</summary>
<Collection("db")>
Public Class ChangeVehicleTests
    ''' <summary>
    ''' Shared database fixture that xUnit hands in through the "db" collection; Exec and the Add
    ''' helpers take it for every write and read-back.
    ''' </summary>
    Private ReadOnly db As StandIn

    Public Sub New(db As StandIn)
        Me.db = db
    End Sub

    <Fact>
    Public Sub ChangingTheVehicleUpdatesTheAgreementAndItsRatesAndLogsTheSwap()
        Dim oldPlate = Unique("P"), newMake = Unique("MK"), newPlate = Unique("P"), nr = Unique("A")
        Dim oldMake = Unique("MK"), oldModel = Unique("MD")
        AddVehicle(db, oldMake, oldModel, oldPlate)
        AddVehicle(db, newMake, Unique("MD"), newPlate)
        ' The agreement starts on the old vehicle with DayR 150 and HourlyR 40. The asserts after
        ' the swap expect 200 and 30, so a swap that kept the old rates fails. The statement ends
        ' with SCOPE_IDENTITY(), and that id goes into TextBox18.
        Dim id = Exec(db, "INSERT INTO Agreement (AgreementNr, ActionType, Status, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, DayR, HourlyR) " &
                          "VALUES (@p0, '取车', '取车', @p1, @p2, @p3, '张', '三', @p4, @p5, 600, 150, 40); SELECT SCOPE_IDENTITY()", nr, oldMake, oldModel, oldPlate, Today, Today.AddDays(3))
        ' frmChangeVehicle1 acts on the agreement held by the default frmReservationsAgreement
        ' instance. Its boxes therefore get the agreement number, the old plate and the row id
        ' before the change form is created.
        Dim agreements = eCar2011.My.MyProject.Forms.frmReservationsAgreement
        agreements.TextBox1.Text = nr
        agreements.TextBox2.Text = nr
        agreements.TextBox7.Text = oldPlate
        agreements.TextBox18.Text = id.ToString

        ' Dialogs records message-box texts, and the swap must raise exactly the one confirmation
        ' checked below, with no error box.
        Using f As New eCar2011.frmChangeVehicle1, d As New Dialogs
            f.Show()
            f.ComboBox3.Text = newMake
            f.Button2.PerformClick()
            ' After Button2 has filtered the calendar to the new make, the right-click lands 40
            ' pixels in from CalendarView1's right edge and 30 down.
            ClickAt(f.CalendarView1, New Drawing.Point(f.CalendarView1.Width - 40, 30), MouseButtons.Right)
            f.Button4.PerformClick()
            Assert.Equal(New String() {"The vehicle has been replaced!"}, d.Messages.ToArray())
        End Using
        Assert.Equal(newPlate, Exec(db, "SELECT VePlateNr FROM Agreement WHERE AgreementNr = @p0", nr))
        Assert.Equal(200D, CDec(Exec(db, "SELECT DayR FROM Agreement WHERE AgreementNr = @p0", nr)))
        Assert.Equal(30D, CDec(Exec(db, "SELECT HourlyR FROM Agreement WHERE AgreementNr = @p0", nr)))
        Assert.Equal("2020", Exec(db, "SELECT VeYear FROM Agreement WHERE AgreementNr = @p0", nr))
        ' ReplaceVe must hold a row that links this agreement's new plate back to its old one.
        Assert.Equal(oldPlate, Exec(db, "SELECT OldVePlateNr FROM ReplaceVe WHERE AgreementNr = @p0 AND NewVePlateNr = @p1", nr, newPlate))
    End Sub

    <Fact>
    Public Sub ShopMakeAndModelWithoutClassShowOnlyTheVehicleAtThatShop()
        Dim make = Unique("MK"), model = Unique("MD"), shop = Unique("S")
        ' The second vehicle shares make and model but is added without this shop, so only the
        ' shop filter can leave it out of DisplayedOwners.
        Dim mine = AddVehicleAt(db, make, model, shop)
        AddVehicle(db, make, model, Unique("P"))
        Using f As New eCar2011.frmChangeVehicle1
            f.Show()
            f.ComboBox3.Text = make : f.ComboBox4.Text = model : f.ComboBox2.Text = shop
            f.Button2.PerformClick()
            Assert.Equal(New String() {mine}, f.CalendarView1.DisplayedOwners.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub RightClickOnAVehicleNameOffersTheVehicleAFilterHid()
        Dim make = Unique("MK")
        AddVehicle(db, make, Unique("MD"), Unique("P"))
        ' Its make differs from the one typed into ComboBox3, so the filtered calendar hides it,
        ' yet the owner menu must still offer it.
        Dim hidden = AddVehicle(db, Unique("MK"), Unique("MD"), Unique("P"))
        Using f As New eCar2011.frmChangeVehicle1
            f.Show()
            f.ComboBox3.Text = make
            f.Button2.PerformClick()
            Assert.Contains(hidden, FleetPlannerTests.OwnerMenu(f, f.CalendarView1))
        End Using
    End Sub
End Class
