' Builds a week-view schedule of vehicles when the form loads. First it sets the date and time
' pickers, then rebuilds the calendar from the database. AddAppointmentByAll, or its location and
' model variants, swaps in a fresh CalendarModel and adds one owner row per vehicle item. Each
' owner is named by serial number, vehicle name and type, joined by single spaces. Each Show
' method runs one query on its own OleDb connection and passes every row to an AddNew helper,
' which sets a colour category and adds the appointment to the current model. The owner list must
' be built before the Show calls, because rebuilding it later replaces the model and drops every
' appointment already added.
Option Explicit On
Imports System
Imports System.ComponentModel
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.Schedule.Model
Imports System.Data.OleDb

Partial Public Class frmNewAgreement1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The one calendar that every method here fills. Its DisplayedOwners list holds the vehicle
    ''' rows, and its CalendarModel holds all appointments.
    ''' </summary>
    Private WithEvents CalendarView1 As DevComponents.DotNetBar.Schedule.CalendarView

    Private Sub frmNewAgreement1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The first two pickers start as a one-day range, today through tomorrow.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = DateTimePicker1.Value.AddDays(1)
        DateTimePicker4.Value = Now
        DateTimePicker4.ShowUpDown = True
        Dim mm As Date = DateTimePicker4.Value
        ' Rounds the picker up to the next quarter hour. For 10:07:42, monu is 7, adding 8 minutes
        ' gives 10:15:42, and subtracting 42 seconds gives 10:15:00. When the minute is already a
        ' multiple of 15, neither minutes nor seconds change.
        Dim monu As Integer = mm.Minute Mod 15
        If monu > 0 Then
            DateTimePicker4.Value = DateTimePicker4.Value.AddMinutes(15 - monu).AddSeconds(-mm.Second)
        End If
        ' The week view shows each owner row across seven days, so range appointments such as
        ' rentals and overdue spans appear as bars.
        CalendarView1.SelectedView = eCalendarView.Week
        DateTimePicker3.Value = Now
        DateTimePicker3.ShowUpDown = True
        Dim nn As Date = DateTimePicker3.Value
        ' Applies the same quarter-hour rounding to the second time picker. For example, 14:52:10
        ' has a remainder of 7, so it becomes 14:60:10, which is 15:00:00 once the seconds are
        ' removed.
        Dim monu1 As Integer = nn.Minute Mod 15
        If monu1 > 0 Then
            DateTimePicker3.Value = DateTimePicker3.Value.AddMinutes(15 - monu1).AddSeconds(-nn.Second)
        End If

        CLLXShow()
        GYSDJShow()
        BMShow()

        ' Has to come before the Show calls below, since it assigns a new CalendarModel that they
        ' then add to.
        AddAppointmentByAll()

        ShowAgreenment()
        ShowInsurance()
        ShowBook()
        ShowReservation()
        ShowService()
        ShowOverDue()

    End Sub

    ''' <summary>
    ''' Adds a purple appointment and pushes the end one day past endDate. ShowService passes the
    ''' same date as start and end, so a midnight date D covers D up to D+1, one full day instead of
    ''' zero length.
    ''' </summary>
    Private Function AddNewService(startDate As Date, endDate As Date, sOwnerKey As String, sSubject As String, sDescription As String, sTooltip As String) As Appointment
        Dim oApp As New Appointment()

        oApp.CategoryColor = Appointment.CategoryPurple
        oApp.StartTime = startDate
        oApp.EndTime = endDate.AddDays(1)
        oApp.OwnerKey = sOwnerKey
        oApp.Subject = sSubject
        oApp.Description = sDescription
        oApp.Tooltip = "审车时间"
        CalendarView1.CalendarModel.Appointments.Add(oApp)
        Return oApp
    End Function

    ''' <summary>
    ''' Adds a green appointment that spans exactly the given start and end. The caller's subject,
    ''' description and tooltip pass through unchanged.
    ''' </summary>
    Private Function AddNewRental(startDate As Date, endDate As Date, sOwnerKey As String, sSubject As String, sDescription As String, sTooltip As String) As Appointment
        Dim oApp As New Appointment()

        oApp.CategoryColor = Appointment.CategoryGreen
        oApp.StartTime = startDate
        oApp.EndTime = endDate
        oApp.OwnerKey = sOwnerKey
        oApp.Subject = sSubject
        oApp.Description = sDescription
        oApp.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(oApp)

        Return oApp
    End Function
    ''' <summary>
    ''' Adds a red appointment. ShowOverDue passes the agreed return time as start and the
    ''' database's current time as end.
    ''' </summary>
    Private Function AddNewOverDue(startDate As Date, endDate As Date, sOwnerKey As String, sSubject As String, sDescription As String, sTooltip As String) As Appointment
        Dim oApp As New Appointment()

        oApp.CategoryColor = Appointment.CategoryRed
        oApp.StartTime = startDate
        oApp.EndTime = endDate
        oApp.OwnerKey = sOwnerKey
        oApp.Subject = sSubject
        oApp.Description = sDescription
        oApp.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(oApp)

        Return oApp

    End Function
    ''' <summary>
    ''' Adds an orange appointment covering the booked pickup-to-return span unchanged.
    ''' </summary>
    Private Function AddNewBooking(startDate As Date, endDate As Date, sOwnerKey As String, sSubject As String, sDescription As String, sTooltip As String) As Appointment
        Dim oApp As New Appointment()

        oApp.CategoryColor = Appointment.CategoryOrange
        oApp.StartTime = startDate
        oApp.EndTime = endDate
        oApp.OwnerKey = sOwnerKey
        oApp.Subject = sSubject
        oApp.Description = sDescription
        oApp.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(oApp)

        Return oApp
    End Function

    ''' <summary>
    ''' Adds a default-coloured appointment that starts seven days before startDate. With an expiry
    ''' date of 10 June for both arguments, it runs from 3 June to 10 June, a week of warning before
    ''' the date.
    ''' </summary>
    Private Function AddNewInstrunce(startDate As Date, endDate As Date, sOwnerKey As String, sSubject As String, sDescription As String, sTooltip As String) As Appointment
        Dim oApp As New Appointment()

        oApp.CategoryColor = Appointment.CategoryDefault
        oApp.StartTime = startDate.AddDays(-7)
        oApp.EndTime = endDate
        oApp.OwnerKey = sOwnerKey
        oApp.Subject = sSubject
        oApp.Description = sDescription
        oApp.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(oApp)

        Return oApp
    End Function
    ''' <summary>
    ''' Adds a blue appointment. It is used for the Reservation table rows and for the filtered
    ''' agreement rows in ShowReservation1.
    ''' </summary>
    Private Function AddNewRes(startDate As Date, endDate As Date, sOwnerKey As String, sSubject As String, sDescription As String, sTooltip As String) As Appointment
        Dim oApp As New Appointment()

        oApp.CategoryColor = Appointment.CategoryBlue
        oApp.StartTime = startDate
        oApp.EndTime = endDate
        oApp.OwnerKey = sOwnerKey
        oApp.Subject = sSubject
        oApp.Description = sDescription
        oApp.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(oApp)

        Return oApp
    End Function
    ''' <summary>
    ''' Adds one appointment per BuySafety row whose SN matches a vehicle item's SerialNumber. The
    ''' inner joins leave out policies with no matching item, vehicle or type.
    ''' </summary>
    Private Function ShowInsurance() As Appointment

        Dim myConn As OleDbConnection
        Dim strCon As String = myConnection
        myConn = New OleDbConnection(strCon)

        myConn.Open()
        Dim myCmd As OleDbCommand = New OleDbCommand
        myCmd = myConn.CreateCommand

        myCmd.CommandText = "SELECT  bh, sn, safetyname, dateoff, price,VehicleTypeName,VehicleName " & _
                            "FROM   Vehicle INNER JOIN" & vbCrLf & _
                   "                   VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID INNER JOIN" & vbCrLf & _
                   "                   VehicleItem ON Vehicle.VehicleID = VehicleItem.VehicleID INNER JOIN" & vbCrLf & _
                   "                   BuySafety ON VehicleItem.SerialNumber = BuySafety.SN"
        Dim myRead As OleDbDataReader = myCmd.ExecuteReader
        Try

        Dim sVehicle, sCustomer, sSubject, sPickupDate, sReturnDate, sLocation As String
        Dim startDate, endDate As Date
        Dim suPrice As Single
        Dim sToodip As String
        While (myRead.Read())

            ' Builds the owner key from sn, VehicleName and VehicleTypeName in the same order the
            ' owner names use, so the appointment sits in that vehicle's row.
            sCustomer = myRead.GetValue(1) & Space(1) & myRead.GetValue(6) & Space(1) & myRead.GetValue(5)
            sVehicle = myRead.GetValue(2)
            ' Start and end both take dateoff. AddNewInstrunce then moves the start back a week.
            startDate = myRead.GetValue(3)
            endDate = myRead.GetValue(3)
            ' A NULL in dateoff or price fails the implicit conversion. The Finally block still
            ' closes the reader and connection.
            suPrice = myRead.GetValue(4)
            sToodip = "保险公司:" & Space(1) & sVehicle & Space(1) & "到期时间:" & startDate
            sSubject = "保单号:" & myRead.GetValue(0) & "  保险公司:" & Space(1) & sVehicle & Space(1) & "到期时间:" & startDate
            ' The subject and the description (sToodip) carry the policy details, and the tooltip
            ' is TextBox1's text with the price appended.
            AddNewInstrunce(startDate, endDate, sCustomer, sSubject, sToodip, TextBox1.Text & suPrice)
        End While

        Finally
            myRead.Close()
            myConn.Close()
        End Try

    End Function
    ''' <summary>
    ''' Shows bookings of one action type whose Status is not the completed literal. The explicit IS
    ''' NULL keeps rows with no status, which the &lt;&gt; test alone would leave out.
    ''' </summary>
    Private Function ShowBook() As Appointment

        Dim myConn As OleDbConnection
        Dim strCon As String = myConnection
        myConn = New OleDbConnection(strCon)

        myConn.Open()
        Dim myCmd As OleDbCommand = New OleDbCommand
        myCmd = myConn.CreateCommand


        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, " & vbCrLf & _
                   "                   Status " & _
                   "FROM   Agreement where actiontype='预订' AND (Status <> '完成' OR Status IS NULL)"
        Dim myRead As OleDbDataReader = myCmd.ExecuteReader
        Try

        Dim sVehicle, sCustomer, sSubject, sPickupDate, sReturnDate, sLocation As String
        Dim startDate, endDate As Date
        Dim suPrice As Single
        Dim sToodip As String
        While (myRead.Read())

            ' For agreements the owner key is plate, model and brand joined by spaces. A booking
            ' appears in a row only when that string equals a displayed owner name.
            sCustomer = myRead.GetValue(5) & Space(1) & myRead.GetValue(6)
            sVehicle = myRead.GetValue(4) & Space(1) & myRead.GetValue(3) & Space(1) & myRead.GetValue(2)
            startDate = myRead.GetValue(7)
            endDate = myRead.GetValue(8)
            suPrice = myRead.GetValue(9)
            sToodip = "客户名称:" & Space(1) & sCustomer & Space(1) & "取车时间:" & startDate & Space(1) & "还车时间:" & endDate
            sSubject = "预订编号:" & myRead.GetValue(0) & "  客户名称:" & Space(1) & sCustomer & Space(1) & "取车时间:" & startDate & Space(1) & "还车时间:" & endDate

            ' The booking's pickup and return times become the orange bar's start and end.
            AddNewBooking(startDate, endDate, sVehicle, sSubject, sToodip, TextBox1.Text & suPrice)
        End While

        Finally
            myRead.Close()
            myConn.Close()
        End Try

    End Function
    ''' <summary>
    ''' Lists agreements whose ReturnDate is before the database server's GETDATE(). Because Status
    ''' &lt;&gt; is never true for NULL in SQL, rows with no status are not returned.
    ''' </summary>
    Private Function ShowOverDue() As Appointment

        Dim myConn As OleDbConnection
        Dim strCon As String = myConnection
        myConn = New OleDbConnection(strCon)

        myConn.Open()
        Dim myCmd As OleDbCommand = New OleDbCommand
        myCmd = myConn.CreateCommand

        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName,PickupDate, ReturnDate, GETDATE(), InvoiceTotal, " & vbCrLf & _
                   "                   Status " & _
                   "FROM   Agreement where ReturnDate<GETDATE() AND ( Status <> '完成')"

        Dim myRead As OleDbDataReader = myCmd.ExecuteReader
        Try

        Dim sVehicle, sCustomer, sSubject, sPickupDate, sReturnDate, sLocation As String
        Dim startDate, endDate, nowdate As Date
        Dim suPrice As Single
        Dim sToodip As String
        Dim timedif As Integer
        While (myRead.Read())

            sVehicle = myRead.GetValue(4) & Space(1) & myRead.GetValue(3) & Space(1) & myRead.GetValue(2)
            sCustomer = myRead.GetValue(5) & Space(1) & myRead.GetValue(6)
            startDate = myRead.GetValue(7)
            endDate = myRead.GetValue(8)
            ' Column 9 is GETDATE() taken from the server, so the overdue span follows the
            ' database clock rather than this machine's.
            nowdate = myRead.GetValue(9)
            suPrice = myRead.GetValue(10)
            ' Counts whole hours from the agreed return to now. For example, return 10:00 on one
            ' day and now 13:00 the next day gives 27.
            timedif = DateDiff("h", endDate, nowdate)
            sToodip = "合同编号:" & myRead.GetValue(0) & "   客户名称:" & sCustomer & Space(1) & "取车时间:" & startDate & Space(1) & "还车时间:" & endDate
            sSubject = "逾期从:" & endDate & Space(1) & "至:" & nowdate & Space(1) & "大约:" & timedif & "小数"
            ' The red bar runs from the missed return time to now, so it grows on each reload
            ' until the agreement's status changes.
            AddNewOverDue(endDate, nowdate, sVehicle, sSubject, sToodip, TextBox1.Text & suPrice)

        End While

        Finally
            myRead.Close()
            myConn.Close()
        End Try

    End Function
    ''' <summary>
    ''' Shows open rental agreements of one action type as green bars from pickup to return. Rows
    ''' with a NULL Status are not included because of the &lt;&gt; comparison.
    ''' </summary>
    Private Function ShowAgreenment() As Appointment

        Dim myConn As OleDbConnection
        Dim strCon As String = myConnection
        myConn = New OleDbConnection(strCon)

        myConn.Open()
        Dim myCmd As OleDbCommand = New OleDbCommand
        myCmd = myConn.CreateCommand


        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, " & vbCrLf & _
                   "                   Status " & _
                   "FROM   Agreement where ActionType='取车' AND ( Status <> '完成')"

        Dim myRead As OleDbDataReader = myCmd.ExecuteReader
        Try

        Dim sVehicle, sCustomer, sSubject, sPickupDate, sReturnDate, sLocation As String
        Dim startDate, endDate As Date
        Dim suPrice As Single
        Dim sToodip As String
        While (myRead.Read())

            ' Customer name goes only into the text, while the owner key is the vehicle string, so
            ' each contract shows in its car's row.
            sCustomer = myRead.GetValue(5) & Space(1) & myRead.GetValue(6)
            sVehicle = myRead.GetValue(4) & Space(1) & myRead.GetValue(3) & Space(1) & myRead.GetValue(2)
            startDate = myRead.GetValue(7)
            endDate = myRead.GetValue(8)
            suPrice = myRead.GetValue(9)
            sToodip = "客户名称:" & Space(1) & sCustomer & Space(1) & "取车时间:" & startDate & Space(1) & "还车时间:" & endDate
            sSubject = "合同编号:" & myRead.GetValue(0) & "  客户名称:" & Space(1) & sCustomer & Space(1) & "取车时间:" & startDate & Space(1) & "还车时间:" & endDate

            AddNewRental(startDate, endDate, sVehicle, sSubject, sToodip, TextBox1.Text & suPrice)
        End While

        Finally
            myRead.Close()
            myConn.Close()
        End Try

    End Function
    ''' <summary>
    ''' Reads every vehicle item and adds a one-day purple marker on its ejwh date. It is the only
    ''' Show method without a Try, so the reader and connection are closed only when the loop
    ''' finishes.
    ''' </summary>
    Private Function ShowService() As Appointment

        Dim myConn As OleDbConnection
        Dim strCon As String = myConnection
        myConn = New OleDbConnection(strCon)

        myConn.Open()
        Dim myCmd As OleDbCommand = New OleDbCommand
        myCmd = myConn.CreateCommand

        myCmd.CommandText = "SELECT VehicleType.VehicleTypeName,Vehicle.VehicleName,VehicleItem.SerialNumber,ejwh FROM  VehicleItem INNER JOIN Vehicle ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID"
        Dim myRead As OleDbDataReader = myCmd.ExecuteReader

        Dim sVehicle, sCustomer, sSubject, sPickupDate, sReturnDate, sLocation As String
        Dim startDate, endDate As Date
        Dim suPrice As Single
        Dim sToodip As String
        While (myRead.Read())

            ' The owner key uses serial, name and type in owner-name order, which matches a
            ' displayed row for every item read.
            sCustomer = myRead.GetValue(2) & Space(1) & myRead.GetValue(1) & Space(1) & myRead.GetValue(0)
            ' The query covers every vehicle item, so any item without an ejwh date is
            ' skipped.
            If myRead.IsDBNull(3) Then Continue While
            sPickupDate = myRead.GetValue(3)
            startDate = myRead.GetValue(3)
            endDate = myRead.GetValue(3)
            ' With the price fixed at 0, the tooltip is always TextBox1's text followed by "0".
            suPrice = 0
            sVehicle = "审车时间:" & startDate
            sSubject = "车牌号:" & myRead.GetValue(2) & "  审车时间:" & startDate
            ' The label-and-date string held in sVehicle is passed as the description argument.
            AddNewService(startDate, endDate, sCustomer, sSubject, sVehicle, TextBox1.Text & suPrice)
        End While

        myRead.Close()
        myConn.Close()

    End Function
    ''' <summary>
    ''' Reads the whole Reservation table with no status or date filter and adds a blue bar per row.
    ''' </summary>
    Private Function ShowReservation() As Appointment

        Dim myConn As OleDbConnection
        Dim strCon As String = myConnection
        myConn = New OleDbConnection(strCon)

        myConn.Open()
        Dim myCmd As OleDbCommand = New OleDbCommand
        myCmd = myConn.CreateCommand


        myCmd.CommandText = "SELECT  ReservationNr, class, year, Make, Model, PlateNumber,  PickupDate, ReturnDate, " & vbCrLf & _
                   "                   Location " & _
                   "FROM   Reservation"
        Dim myRead As OleDbDataReader = myCmd.ExecuteReader
        Try

        Dim sVehicle, sCustomer, sSubject, sPickupDate, sReturnDate, sLocation As String
        Dim startDate, endDate As Date
        Dim sVR, sDescription As String
        While (myRead.Read())

            ' The text includes Location (column 8), but the owner key built next leaves it out so
            ' it can still match a plate, model and make owner name.
            sVehicle = myRead.GetValue(5) & Space(1) & myRead.GetValue(4) & Space(1) & myRead.GetValue(3) & Space(1) & myRead.GetValue(8)
            sCustomer = myRead.GetValue(5) & Space(1) & myRead.GetValue(4) & Space(1) & myRead.GetValue(3)
            startDate = myRead.GetValue(6)
            endDate = myRead.GetValue(7)
            sVR = myRead.GetValue(8)
            sDescription = "车辆信息:" & Space(1) & sVehicle & Space(1) & "取车时间:" & startDate & Space(1) & "还车时间:" & endDate
            sSubject = "预留编号:" & myRead.GetValue(0) & "  " & sVehicle & Space(1) & "取车时间:" & startDate & Space(1) & "还车时间:" & endDate
            ' The tooltip is the literal "0" here rather than TextBox1's text plus a price.
            AddNewRes(startDate, endDate, sCustomer, sSubject, sDescription, "0")
        End While

        Finally
            myRead.Close()
            myConn.Close()
        End Try

    End Function
    ''' <summary>
    ''' Takes agreements of one action type whose Status is NULL and shows them as blue bars. The
    ''' subject holds only the agreement number, and the owner key is plate, model and brand.
    ''' </summary>
    Private Function ShowReservation1() As Appointment

        Dim myConn As OleDbConnection
        Dim strCon As String = myConnection
        myConn = New OleDbConnection(strCon)

        myConn.Open()
        Dim myCmd As OleDbCommand = New OleDbCommand
        myCmd = myConn.CreateCommand


        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, " & vbCrLf & _
                   "                   Status " & _
                   "FROM   Agreement where actiontype='reservation' AND (Status IS NULL)"
        Dim myRead As OleDbDataReader = myCmd.ExecuteReader
        Try

        Dim sVehicle, sCustomer, sSubject, sPickupDate, sReturnDate, sLocation As String
        Dim startDate, endDate As Date
        Dim suPrice As Single
        Dim sToodip As String
        While (myRead.Read())

            sSubject = "预留编号:" & myRead.GetValue(0)
            sCustomer = myRead.GetValue(5) & Space(1) & myRead.GetValue(6)
            sVehicle = myRead.GetValue(4) & Space(1) & myRead.GetValue(3) & Space(1) & myRead.GetValue(2)
            startDate = myRead.GetValue(7)
            endDate = myRead.GetValue(8)
            suPrice = myRead.GetValue(9)
            sToodip = "客户名称:" & Space(1) & sCustomer & Space(1) & "取车时间:" & startDate & Space(1) & "还车时间:" & endDate

            AddNewRes(startDate, endDate, sVehicle, sSubject, sToodip, TextBox1.Text & suPrice)

        End While

        Finally
            myRead.Close()
            myConn.Close()
        End Try

    End Function
    ''' <summary>
    ''' Resets the calendar by clearing its owners and giving it an empty model. It then adds one
    ''' owner per vehicle item in the joined vehicle tables.
    ''' </summary>
    Private Function AddAppointmentByAll() As Appointment

        CalendarView1.DisplayedOwners.Clear()

        Dim cl As CalendarModel = New CalendarModel()

        Me.CalendarView1.CalendarModel = cl

        Dim myConn As OleDbConnection
        Dim strCon As String = myConnection
        myConn = New OleDbConnection(strCon)

        Dim myRead As OleDbDataReader
        Dim vehivleM As String

        myConn.Open()
        Dim myCmd As OleDbCommand = New OleDbCommand
        myCmd = myConn.CreateCommand

        myCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                             "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                             "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID"
        myRead = myCmd.ExecuteReader

        While (myRead.Read())

            vehivleM = myRead.GetValue(2) & Space(1) & myRead.GetValue(1) & Space(1) & myRead.GetValue(0)
            ' Each row goes in as a one-element array, so the owners appear in reader order, one
            ' per vehicle item.
            Dim timess() = New String() {vehivleM.ToString}

            CalendarView1.DisplayedOwners.AddRange(timess)
        End While
        myRead.Close()
        myConn.Close()

    End Function
    ''' <summary>
    ''' Same reset as AddAppointmentByAll, but only items whose RShopName equals sLocation become
    ''' owners.
    ''' </summary>
    Private Function AddAppointmentByLocation(sLocation As String) As Appointment
        CalendarView1.DisplayedOwners.Clear()

        Dim cl As CalendarModel = New CalendarModel()

        Me.CalendarView1.CalendarModel = cl

        Dim myConn As OleDbConnection
        Dim strCon As String = myConnection
        myConn = New OleDbConnection(strCon)

        Dim myRead As OleDbDataReader
        Dim vehivleM As String

        myConn.Open()
        Dim myCmd As OleDbCommand = New OleDbCommand
        myCmd = myConn.CreateCommand

        myCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                             "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                             "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and RShopName=?"
        ' OleDb binds "?" markers by position, so this single value fills the one marker. A
        ' Nothing location becomes an empty string, which matches only rows whose RShopName is
        ' empty.
        myCmd.Parameters.AddWithValue("?", If(sLocation, String.Empty))

        myRead = myCmd.ExecuteReader

        While (myRead.Read())
            vehivleM = myRead.GetValue(2) & Space(1) & myRead.GetValue(1) & Space(1) & myRead.GetValue(0)
            Dim timess() = New String() {vehivleM.ToString}

            ' The condition sits in an inner join's ON clause, so it filters rows the same way a
            ' WHERE clause would.
            CalendarView1.DisplayedOwners.AddRange(timess)
        End While
        myRead.Close()
        myConn.Close()

    End Function
    ''' <summary>
    ''' Same reset and owner build, limited to vehicle items whose VehicleName equals sModel.
    ''' </summary>
    Private Function AddAppointmentByModel(sModel As String) As Appointment
        CalendarView1.DisplayedOwners.Clear()

        Dim cl As CalendarModel = New CalendarModel()

        Me.CalendarView1.CalendarModel = cl

        Dim myConn As OleDbConnection
        Dim strCon As String = myConnection
        myConn = New OleDbConnection(strCon)

        Dim myRead As OleDbDataReader
        Dim vehivleM As String

        myConn.Open()
        Dim myCmd As OleDbCommand = New OleDbCommand
        myCmd = myConn.CreateCommand

        myCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                             "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                             "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and Vehicle.VehicleName=?"
        ' Nothing is turned into an empty string before binding, so the positional parameter
        ' always has a string value.
        myCmd.Parameters.AddWithValue("?", If(sModel, String.Empty))

        myRead = myCmd.ExecuteReader

        While (myRead.Read())
            vehivleM = myRead.GetValue(2) & Space(1) & myRead.GetValue(1) & Space(1) & myRead.GetValue(0)
            Dim timess() = New String() {vehivleM.ToString}

            ' Only items of the chosen model become owners. Appointments whose owner key names
            ' another vehicle do not match any displayed owner.
            CalendarView1.DisplayedOwners.AddRange(timess)
        End While
        myRead.Close()
        myConn.Close()

    End Function

End Class
