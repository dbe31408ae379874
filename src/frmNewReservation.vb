' Loads vehicle, agreement, reservation, insurance and inspection rows from a database over OleDb
' and draws them as colour-coded appointments on a DotNetBar CalendarView. On load the form sets
' default pickup and return pickers, rounds two time pickers up to a quarter hour, fills TextBox2
' with a random number, and calls AddAppointmentByAll, which installs a fresh CalendarModel and
' gathers one owner string per vehicle into allUsers. Each Show method runs one query, builds an
' owner key, subject and description per row, and passes them to one AddNew helper that sets a
' category colour and adds the appointment to the current model. Because AddAppointmentByAll
' replaces the model, appointments added before it are dropped, so the Show methods have to run
' after it.
Imports System.Security
Imports System.Security.Cryptography
Imports DevComponents.Schedule.Model
Partial Public Class frmNewReservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the form's default values in a fixed order: dates first, then the rounded times, then
    ''' the lookup fills, and last the owner list, which is then cleared again.
    ''' </summary>
    Private Sub frmNewReservation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = Today
        ' The default return date is the day after pickup, taken from the value just assigned, so
        ' it is tomorrow at midnight.
        DateTimePicker2.Value = DateTimePicker1.Value.AddDays(1)
        DateTimePicker4.Value = Now
        DateTimePicker4.ShowUpDown = True
        ' The original value is kept in dt so that its seconds can still be subtracted after the
        ' minutes have moved.
        Dim dt = DateTimePicker4.Value
        ' Rounds up to the next quarter hour, for example 10:37:20 gives rest 7, adds 8 minutes
        ' and removes 20 seconds, giving 10:45:00; 10:50 rolls over to 11:00. When the minute is
        ' already a multiple of 15, nothing changes and the seconds are kept.
        Dim rest = dt.Minute Mod 15
        If rest > 0 Then
            DateTimePicker4.Value = DateTimePicker4.Value.AddMinutes(15 - rest).AddSeconds(-dt.Second)
        End If
        CalendarView1.SelectedView = DevComponents.DotNetBar.Schedule.eCalendarView.Week
        DateTimePicker3.Value = Now
        DateTimePicker3.ShowUpDown = True
        ' Same quarter-hour rounding as DateTimePicker4, applied on its own to the second time
        ' picker.
        Dim dt1 = DateTimePicker3.Value
        Dim rest1 = dt1.Minute Mod 15
        If rest1 > 0 Then
            DateTimePicker3.Value = DateTimePicker3.Value.AddMinutes(15 - rest1).AddSeconds(-dt1.Second)
        End If
        ' The number is 0 to 2147483648, at most ten digits.
        TextBox2.Text = Math.Abs(CLng(GetRandomSeed())).ToString
        ' The values were converted to Long before Math.Abs, because Math.Abs on the Integer
        ' minimum would overflow, while as a Long it becomes a positive number.
        CLLXShow()
        GYSDJShow()
        BMShow()
        ' Fills allUsers with every vehicle for the owner-name menu; the calendar stays empty
        ' until a filter loads it.
        AddAppointmentByAll()
        ' Once the owner strings are saved in allUsers, the calendar is left with no owner rows.
        CalendarView1.DisplayedOwners.Clear()
    End Sub
    ''' <summary>
    ''' Fills four bytes from the cryptographic generator and reads them as one signed Int32, so any
    ''' value in the Integer range can come back, including negative ones.
    ''' </summary>
    Private Shared Function GetRandomSeed() As Integer
        Dim bytes As Byte() = New Byte(3) {}
        Using rng As New RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        Return BitConverter.ToInt32(bytes, 0)
    End Function
    ''' <summary>
    ''' Returns a random permutation of 0 to total-1 using a swap-remove shuffle. Each pick takes a
    ''' random slot in the live part of nums and moves the last live value into it, so no value is
    ''' picked twice. For example, with total 3, nums {0,1,2}: picking index 0 gives 0 and nums
    ''' becomes {2,1}; picking index 1 gives 1; the last pick gives 2. A total of 0 returns an empty
    ''' array.
    ''' </summary>
    Public Function GetRandomSequence(total As Integer) As Integer()

        Dim nums As Integer() = New Integer(total - 1) {}
        Dim generated As Integer() = New Integer(total - 1) {}
        For iloop = 0 To total - 1
            nums(iloop) = iloop
        Next
        Dim r As New Random()
        ' Upper bound of the still-unpicked part of nums; it shrinks by one after each pick.
        Dim maximumPossibility As Integer = total - 1

        For iloop = 0 To total - 1
            Dim index As Integer = r.[Next](0, maximumPossibility + 1)
            generated(iloop) = nums(index)
            nums(index) = nums(maximumPossibility)
            maximumPossibility = maximumPossibility - 1
        Next
        Return generated
    End Function
    ''' <summary>
    ''' Purple appointment for an inspection date. The end is pushed one day past endDate, so equal
    ''' start and end give a bar one day long. The tooltip is a fixed literal, not sTooltip.
    ''' </summary>
    Private Function AddNewService(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As Appointment
        Dim app As New DevComponents.Schedule.Model.Appointment()
        app.CategoryColor = Appointment.CategoryPurple
        app.StartTime = startDate
        app.EndTime = endDate.AddDays(1)
        app.OwnerKey = sOwnerKey
        app.Subject = sSubject
        app.Description = sDescription
        app.Tooltip = "审车时间"
        CalendarView1.CalendarModel.Appointments.Add(app)
        Return app
    End Function
    ''' <summary>
    ''' Green appointment spanning the given pickup and return times unchanged.
    ''' </summary>
    Private Function AddNewRental(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As Appointment

        Dim app As New DevComponents.Schedule.Model.Appointment()
        app.CategoryColor = Appointment.CategoryGreen
        app.StartTime = startDate
        app.EndTime = endDate
        app.OwnerKey = sOwnerKey
        app.Subject = sSubject
        app.Description = sDescription
        app.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(app)
        Return app
    End Function
    ''' <summary>
    ''' Orange appointment spanning the given pickup and return times unchanged.
    ''' </summary>
    Private Function AddNewBooking(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As Appointment

        Dim app As New DevComponents.Schedule.Model.Appointment()
        app.CategoryColor = Appointment.CategoryOrange
        app.StartTime = startDate
        app.EndTime = endDate
        app.OwnerKey = sOwnerKey
        app.Subject = sSubject
        app.Description = sDescription
        app.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(app)
        Return app
    End Function
    ''' <summary>
    ''' Default-colour appointment whose start is moved seven days earlier. With start and end both
    ''' at expiry day D, the bar runs from D-7 to D.
    ''' </summary>
    Private Function AddNewInstrunce(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As Appointment

        Dim app As New DevComponents.Schedule.Model.Appointment()
        app.CategoryColor = Appointment.CategoryDefault
        app.StartTime = startDate.AddDays(-7)
        app.EndTime = endDate
        app.OwnerKey = sOwnerKey
        app.Subject = sSubject
        app.Description = sDescription
        app.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(app)
        Return app
    End Function
    ''' <summary>
    ''' Red appointment; the caller passes the agreed return time as start and the database's
    ''' current time as end.
    ''' </summary>
    Private Function AddNewOverDue(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As Appointment

        Dim app As New DevComponents.Schedule.Model.Appointment()
        app.CategoryColor = Appointment.CategoryRed
        app.StartTime = startDate
        app.EndTime = endDate
        app.OwnerKey = sOwnerKey
        app.Subject = sSubject
        app.Description = sDescription
        app.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(app)
        Return app
    End Function
    ''' <summary>
    ''' Blue appointment with unchanged times, shared by ShowReservation and ShowReservation1.
    ''' </summary>
    Private Function AddNewRes(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As Appointment

        Dim app As New DevComponents.Schedule.Model.Appointment()
        app.CategoryColor = Appointment.CategoryBlue
        app.StartTime = startDate
        app.EndTime = endDate
        app.OwnerKey = sOwnerKey
        app.Subject = sSubject
        app.Description = sDescription
        app.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(app)
        Return app
    End Function
    ''' <summary>
    ''' Draws one week-long bar per insurance policy, ending at its expiry date. Nothing is
    ''' returned, so the result is Nothing.
    ''' </summary>
    Private Function ShowInsurance() As Appointment
        Dim myConn As OleDb.OleDbConnection
        Dim myCmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader = Nothing
        myConn = New OleDb.OleDbConnection(myConnection)
        Try
        myConn.Open()
        myCmd = New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        myCmd.CommandText = "SELECT  bh, sn, safetyname, dateoff, price,VehicleTypeName,VehicleName FROM   Vehicle INNER JOIN
                   VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID INNER JOIN
                   VehicleItem ON Vehicle.VehicleID = VehicleItem.VehicleID INNER JOIN
                   BuySafety ON VehicleItem.SerialNumber = BuySafety.SN"
        myReader = myCmd.ExecuteReader()
        Dim sSubject As String
        Dim sPlateNr As String
        Dim sOwnerKey As String
        Dim pickupDate As Date
        Dim returnDate As Date
        Dim price As Single
        Dim sDescription As String
        While myReader.Read
            ' Owner key is serial, vehicle name, then type name, the same order as the owner
            ' strings built in AddAppointmentByAll.
            sOwnerKey = CStr(myReader.GetValue(1)) & Space(1) & CStr(myReader.GetValue(6)) & Space(1) & CStr(myReader.GetValue(5))
            sPlateNr = myReader.GetValue(2)
            ' The expiry date is used as both start and end. AddNewInstrunce is what turns it into
            ' a seven-day span.
            pickupDate = myReader.GetValue(3)
            returnDate = myReader.GetValue(3)
            price = myReader.GetValue(4)
            sDescription = "保险公司:" & Space(1) & sPlateNr & Space(1) & "到期时间:" & pickupDate
            sSubject = "保单号:" & CStr(myReader.GetValue(0)) & "   保险公司:" & Space(1) & sPlateNr & Space(1) & "到期时间:" & pickupDate
            ' The tooltip is the TextBox3 text followed directly by the price.
            AddNewInstrunce(pickupDate, returnDate, sOwnerKey, sSubject, sDescription, TextBox3.Text & price)
        End While
        Finally
            ' The reader may still be Nothing if Open or ExecuteReader threw, so it is checked
            ' before closing.
            If myReader IsNot Nothing Then myReader.Close()
            myConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Draws one orange bar per booking agreement from pickup to return. Fields are read by
    ''' position, so the column order in the SELECT must not change.
    ''' </summary>
    Private Function ShowBook() As Appointment
        Dim myConn As OleDb.OleDbConnection
        Dim myCmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader = Nothing
        myConn = New OleDb.OleDbConnection(myConnection)
        Try
        myConn.Open()
        myCmd = New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        ' A row whose Status is NULL fails Status <> '完成' as well, so it is admitted by
        ' its own test; ShowReservation1 selects only its own action type.
        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, 
                   Status FROM   Agreement where actiontype='预订' AND (Status <> '完成' OR Status IS NULL)"
        myReader = myCmd.ExecuteReader()
        Dim sSubject As String
        Dim sPlateNr As String
        Dim sOwnerKey As String
        Dim pickupDate As Date
        Dim returnDate As Date
        Dim price As Single
        Dim sDescription As String
        While myReader.Read
            sPlateNr = CStr(myReader.GetValue(5)) & Space(1) & CStr(myReader.GetValue(6))
            ' Agreement rows use plate, model and brand as the owner key, in that order.
            sOwnerKey = CStr(myReader.GetValue(4)) & Space(1) & CStr(myReader.GetValue(3)) & Space(1) & CStr(myReader.GetValue(2))
            pickupDate = myReader.GetValue(7)
            returnDate = myReader.GetValue(8)
            price = myReader.GetValue(9)
            sDescription = "客户名称:" & Space(1) & sPlateNr & Space(1) & "取车时间:" & pickupDate & Space(1) & "还车时间:" & returnDate
            sSubject = "预订编号:" & CStr(myReader.GetValue(0)) & "   客户名称:" & Space(1) & sPlateNr & Space(1) & "取车时间:" & pickupDate & Space(1) & "还车时间:" & returnDate
            AddNewBooking(pickupDate, returnDate, sOwnerKey, sSubject, sDescription, TextBox3.Text & price)
        End While
        Finally
            If myReader IsNot Nothing Then myReader.Close()
            myConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Draws one red bar per agreement whose return time is past, running from the agreed return
    ''' time to the database server's current time as read by GETDATE().
    ''' </summary>
    Private Function ShowOverDue() As Appointment
        Dim myConn As OleDb.OleDbConnection
        Dim myCmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader
        myConn = New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        myCmd = New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        ' Rows with a NULL Status fail the inequality and are not returned here. Neither
        ' ActionType nor Status is limited beyond that, so any action type past its return time
        ' appears.
        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName,PickupDate, ReturnDate, GETDATE(), InvoiceTotal, 
                   Status FROM   Agreement where ReturnDate<GETDATE() AND (Status <> '完成')"
        myReader = myCmd.ExecuteReader()
        Try
        Dim sSubject As String
        Dim sPlateNr As String
        Dim sOwnerKey As String
        Dim pickupDate As Date
        Dim returnDate As Date
        Dim timestrReturn As Date
        Dim price As Single
        Dim sDescription As String
        Dim overdueHours As Integer
        While myReader.Read
            sPlateNr = CStr(myReader.GetValue(5)) & Space(1) & CStr(myReader.GetValue(6))
            sOwnerKey = CStr(myReader.GetValue(4)) & Space(1) & CStr(myReader.GetValue(3)) & Space(1) & CStr(myReader.GetValue(2))
            pickupDate = myReader.GetValue(7)
            returnDate = myReader.GetValue(8)
            timestrReturn = myReader.GetValue(9)
            price = myReader.GetValue(10)
            ' Overdue length in whole hours between the agreed return time and the server time
            ' from column 9.
            overdueHours = DateDiff("h", returnDate, timestrReturn)
            sDescription = "合同编号:" & CStr(myReader.GetValue(0)) & "   客户名称:" & sPlateNr & Space(1) & "取车时间:" & pickupDate & Space(1) & "还车时间:" & returnDate
            sSubject = "逾期开始:" & returnDate & Space(1) & "至:" & timestrReturn & Space(1) & "大约:" & overdueHours & "小时"
            AddNewOverDue(returnDate, timestrReturn, sOwnerKey, sSubject, sDescription, TextBox3.Text & price)
        End While
        Finally
            myReader.Close()
            myConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Draws one green bar per pickup agreement that is not complete. As in ShowOverDue, rows with
    ''' a NULL Status are excluded.
    ''' </summary>
    Private Function ShowAgreenment() As Appointment
        Dim myConn As OleDb.OleDbConnection
        Dim myCmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader
        myConn = New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        myCmd = New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, 
                   Status FROM   Agreement where ActionType='取车'AND (Status <> '完成')"
        myReader = myCmd.ExecuteReader()
        Try
        Dim sSubject As String
        Dim sPlateNr As String
        Dim sOwnerKey As String
        Dim pickupDate As Date
        Dim returnDate As Date
        Dim price As Single
        Dim sDescription As String
        While myReader.Read
            sPlateNr = CStr(myReader.GetValue(5)) & Space(1) & CStr(myReader.GetValue(6))
            sOwnerKey = CStr(myReader.GetValue(4)) & Space(1) & CStr(myReader.GetValue(3)) & Space(1) & CStr(myReader.GetValue(2))
            pickupDate = myReader.GetValue(7)
            returnDate = myReader.GetValue(8)
            price = myReader.GetValue(9)
            sDescription = "客户名称:" & Space(1) & sPlateNr & Space(1) & "取车时间:" & pickupDate & Space(1) & "还车时间:" & returnDate
            sSubject = "合同编号:" & CStr(myReader.GetValue(0)) & "   " & sPlateNr & Space(1) & "取车时间:" & pickupDate & Space(1) & "还车时间:" & returnDate
            AddNewRental(pickupDate, returnDate, sOwnerKey, sSubject, sDescription, TextBox3.Text & price)
        End While
        Finally
            myReader.Close()
            myConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Draws a one-day purple inspection bar for each vehicle that has an ejwh date.
    ''' </summary>
    Private Function ShowService() As Appointment
        Dim myConn As OleDb.OleDbConnection
        Dim myCmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader
        myConn = New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        myCmd = New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        myCmd.CommandText = "SELECT VehicleType.VehicleTypeName,Vehicle.VehicleName,VehicleItem.SerialNumber,ejwh FROM  VehicleItem INNER JOIN Vehicle ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID"
        myReader = myCmd.ExecuteReader()
        Try
        Dim sSubject As String
        Dim sPlateNr As String
        Dim sOwnerKey As String
        Dim pickupDate As Date
        Dim returnDate As Date
        Dim price As Single
        Dim sDescription As String
        While myReader.Read
            sOwnerKey = CStr(myReader.GetValue(2)) & Space(1) & CStr(myReader.GetValue(1)) & Space(1) & CStr(myReader.GetValue(0))
            ' Vehicles with no date are skipped before any Date conversion is tried.
            If myReader.IsDBNull(3) Then Continue While
            sPlateNr = myReader.GetValue(3)
            ' The single ejwh date is used for both ends; AddNewService adds the extra day.
            pickupDate = myReader.GetValue(3)
            returnDate = myReader.GetValue(3)
            ' Price is forced to 0, so the tooltip built here is TextBox3 text followed by 0.
            price = 0
            sDescription = "   审车时间:" & pickupDate
            sSubject = "车牌号:" & CStr(myReader.GetValue(2)) & sDescription
            AddNewService(pickupDate, returnDate, sOwnerKey, sSubject, sDescription, TextBox3.Text & price)
        End While
        Finally
            myReader.Close()
            myConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Draws one blue bar per row in the Reservation table, with no filter.
    ''' </summary>
    Private Function ShowReservation() As Appointment
        Dim myConn As OleDb.OleDbConnection
        Dim myCmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader
        myConn = New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        myCmd = New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        myCmd.CommandText = "SELECT  ReservationNr, class, year, Make, Model, PlateNumber,  PickupDate, ReturnDate, 
                   Location FROM   Reservation"
        myReader = myCmd.ExecuteReader()
        Try
        Dim sSubject As String
        Dim sPlateNr As String
        Dim sOwnerKey As String
        Dim pickupDate As Date
        Dim returnDate As Date
        Dim sLocation As String
        Dim sDescription As String
        While myReader.Read
            ' The display string also includes Location (column 8); the owner key below leaves it
            ' out.
            sPlateNr = CStr(myReader.GetValue(5)) & Space(1) & CStr(myReader.GetValue(4)) & Space(1) & CStr(myReader.GetValue(3)) & Space(1) & CStr(myReader.GetValue(8))
            sOwnerKey = CStr(myReader.GetValue(5)) & Space(1) & CStr(myReader.GetValue(4)) & Space(1) & CStr(myReader.GetValue(3))
            pickupDate = myReader.GetValue(6)
            returnDate = myReader.GetValue(7)
            sLocation = myReader.GetValue(8)
            sDescription = "车辆信息:" & Space(1) & sPlateNr & Space(1) & "取车时间:" & pickupDate & Space(1) & "还车时间:" & returnDate
            sSubject = "预留编号:" & CStr(myReader.GetValue(0)) & "  " & sPlateNr & Space(1) & "取车时间:" & pickupDate & Space(1) & "还车时间:" & returnDate
            ' The tooltip is the literal "0" rather than a TextBox3 prefix and a price, because
            ' the query reads no price.
            AddNewRes(pickupDate, returnDate, sOwnerKey, sSubject, sDescription, "0")
        End While
        Finally
            myReader.Close()
            myConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Draws agreements with action type 'reservation' and no status as blue bars; the subject
    ''' holds only the agreement number.
    ''' </summary>
    Private Function ShowReservation1() As Appointment
        Dim myConn As OleDb.OleDbConnection
        Dim myCmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader
        myConn = New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        myCmd = New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, 
                   Status FROM   Agreement where actiontype='reservation' AND (Status IS NULL)"
        myReader = myCmd.ExecuteReader()
        Try
        Dim sSubject As String
        Dim sPlateNr As String
        Dim sOwnerKey As String
        Dim pickupDate As Date
        Dim returnDate As Date
        Dim price As Single
        Dim sDescription As String
        While myReader.Read
            sSubject = "预留编号:" & CStr(myReader.GetValue(0))
            sPlateNr = CStr(myReader.GetValue(5)) & Space(1) & CStr(myReader.GetValue(6))
            sOwnerKey = CStr(myReader.GetValue(4)) & Space(1) & CStr(myReader.GetValue(3)) & Space(1) & CStr(myReader.GetValue(2))
            pickupDate = myReader.GetValue(7)
            returnDate = myReader.GetValue(8)
            price = myReader.GetValue(9)
            sDescription = "客户名称:" & Space(1) & sPlateNr & Space(1) & "取车时间:" & pickupDate & Space(1) & "还车时间:" & returnDate
            AddNewRes(pickupDate, returnDate, sOwnerKey, sSubject, sDescription, TextBox3.Text & price)
        End While
        Finally
            myReader.Close()
            myConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Replaces the calendar's model with an empty CalendarModel, which drops every existing
    ''' appointment, then adds one owner string per vehicle to DisplayedOwners. The Show methods add
    ''' to whatever model is current, so they must run after this.
    ''' </summary>
    Private Function AddAppointmentByAll() As Appointment
        CalendarView1.DisplayedOwners.Clear()

        Dim cm As New CalendarModel()

        CalendarView1.CalendarModel = cm
        Dim bm As String
        Dim myConn As OleDb.OleDbConnection
        Dim myCmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader
        myConn = New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        myCmd = New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        myCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle 
ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID"
        myReader = myCmd.ExecuteReader()
        Try
        While myReader.Read

            ' Owner string is serial, vehicle name, then type name, separated by single spaces.
            ' Owner keys built by the Show methods must use the same form to land in these rows.
            bm = CStr(myReader.GetValue(2)) & Space(1) & CStr(myReader.GetValue(1)) & Space(1) & CStr(myReader.GetValue(0))

            Dim OwnersResources2() As String = {bm.ToString}

            CalendarView1.DisplayedOwners.AddRange(OwnersResources2)
        End While
        ' Snapshot of every owner string taken before the form load clears DisplayedOwners. It is
        ' set only if the loop finishes without an exception.
        allUsers = CalendarView1.DisplayedOwners.ToArray()
        Finally
            myReader.Close()
            myConn.Close()
        End Try
    End Function
End Class
