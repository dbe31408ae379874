' Fills the booking form's CalendarView1 from the database. The AddAppointmentBy* functions
' rebuild the displayed owners, one per vehicle item, from a join of VehicleItem, Vehicle and
' VehicleType, optionally narrowed by type name, vehicle name, RShopName or Employeename. The
' Show* functions read Agreement and Reservation rows and pass each one as a time span to
' AddNewOverDue, AddNewRental, AddNewService or AddNewRes. Owner strings and the first text given
' to those helpers are both built as plate or serial, then model or name, then brand or type,
' separated by single spaces. Each AddAppointmentBy* call clears the owners and replaces the
' view's CalendarModel with a new one. Every function opens its own connection from myConnection
' and returns an Appointment variable that is never assigned, so callers receive Nothing.
Imports DevComponents.Schedule
Imports DevComponents.Schedule.Model
Imports System.Data.OleDb

Partial Public Class frmBook
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' 获取已过还车时间且尚未完成的协议，生成逾期时间段。
    ''' </summary>
    ''' <returns>Appointment</returns>
    Private Function ShowOverDue() As DevComponents.Schedule.Model.Appointment
        ' The work is done through AddNewOverDue for each row; oAppointment stays unassigned, so
        ' the function returns Nothing.
        Dim oAppointment As DevComponents.Schedule.Model.Appointment

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        Dim mypickdate As Date
        Dim myreturndate As Date
        Dim myreturndate1 As Date
        Dim realreturndate As Date
        Dim mytotal As Single
        Dim tt As String
        Dim tt1 As String
        Dim dif As Integer

        strCom = strCon.CreateCommand
        ' GETDATE() is evaluated by the database server, both in the WHERE test and as a selected
        ' column, so overdue spans end at the server's time when the query runs, not the client
        ' clock. Status <> '完成' is unknown for a NULL Status, so agreements with no status are
        ' left out.
        strCom.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName," & _
                       "PickupDate, ReturnDate, GETDATE(), InvoiceTotal, " & vbCrLf & _
                   "                   Status FROM   Agreement where ReturnDate<GETDATE() AND (Status <> '完成')"

        ' Ordinals below follow the SELECT list: 0 AgreementNr, 2 VeBrand, 3 VeModel, 4 VePlateNr,
        ' 5 and 6 the names, 7 PickupDate, 8 ReturnDate, 9 server time, 10 InvoiceTotal. Adding or
        ' moving a column shifts these.
        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Try
        While dataRead.Read
            strCust = dataRead.GetValue(5) & Space(1) & dataRead.GetValue(6)
            ' A NULL in a date or total column cannot convert to Date or Single and throws here.
            ' That stops the load for all remaining rows; the Close calls below still run in
            ' Finally.
            mypickdate = dataRead.GetValue(7)
            myreturndate = dataRead.GetValue(8)
            myreturndate1 = dataRead.GetValue(9)
            mytotal = dataRead.GetValue(10)
            ' Hours from the agreed return time to server now, positive because the WHERE clause
            ' keeps only ReturnDate earlier than GETDATE(); for example, return 08:00 and now
            ' 14:00 gives 6.
            dif = DateDiff("h", myreturndate, myreturndate1)

            ' Plate, model, brand with single spaces, e.g. plate A1, model X, brand Y gives "A1 X
            ' Y". This is the same order as the owner names built from SerialNumber, VehicleName
            ' and VehicleTypeName further down.
            tt1 = dataRead.GetValue(4) & Space(1) & dataRead.GetValue(3) & Space(1) & dataRead.GetValue(2)

            ' The Date values are joined in as text, so how they appear depends on the current
            ' culture's date format.
            tt = "合同编号:" & dataRead.GetValue(0) & "   客户名称:" + strCust & Space(1) + "取车时间:" + mypickdate + Space(1) + "还车时间:" + myreturndate
            Dim tt2 As String = "逾期开始:" + myreturndate + Space(1) + "至:" + myreturndate1 + Space(1) + "大约:" + CStr(dif) + "小时"
            ' The span runs from ReturnDate to server now. The last argument is TextBox1's current
            ' text with the total appended, e.g. text "T" and total 350 gives "T350".
            AddNewOverDue(myreturndate, myreturndate1, tt1, tt2, tt, TextBox1.Text + CStr(mytotal))
        End While
        Finally
        dataRead.Close()
        strCon.Close()
        End Try

        Return oAppointment


    End Function
    ''' <summary>
    ''' 获取所有已提车尚未还车的协议的列表，生成租赁时段
    ''' </summary>
    ''' <returns>Appointment</returns>
    Private Function ShowAgreenment() As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        Dim mypickdate As Date
        Dim myreturndate As Date
        Dim mytotal As Single
        Dim tt As String
        Dim tt1 As String

        strCom = strCon.CreateCommand
        ' Only pick-up agreements not marked complete; as in ShowOverDue, a NULL Status fails the
        ' <> test and drops the row. With no GETDATE() column here, InvoiceTotal is at ordinal 9
        ' instead of 10.
        strCom.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, " & vbCrLf & _
                   "                   Status FROM   Agreement where ActionType='取车'AND (Status <> '完成')"

        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Try
        While dataRead.Read
            strCust = dataRead.GetValue(5) & Space(1) & dataRead.GetValue(6)
            mypickdate = dataRead.GetValue(7)
            myreturndate = dataRead.GetValue(8)
            mytotal = dataRead.GetValue(9)

            tt1 = dataRead.GetValue(4) & Space(1) & dataRead.GetValue(3) & Space(1) & dataRead.GetValue(2)

            tt = "客户名称:" + Space(1) + strCust + Space(1) + "取车时间:" + mypickdate + Space(1) + "还车时间:" + myreturndate
            Dim tt2 As String = "合同编号:" & dataRead.GetValue(0) & "   " + strCust & Space(1) + "取车时间:" + mypickdate + Space(1) + "还车时间:" + myreturndate
            ' The span covers PickupDate to ReturnDate even when ReturnDate has passed. Such a row
            ' also meets ShowOverDue's query, so it yields both a rental span and an overdue span.
            AddNewRental(mypickdate, myreturndate, tt1, tt2, tt, TextBox1.Text + CStr(mytotal))
        End While
        Finally
        dataRead.Close()
        strCon.Close()
        End Try

        Return oAppointment

    End Function
    ''' <summary>
    ''' 获取所有已提车尚未还车的协议的列表，生成租赁时段
    ''' </summary>
    ''' <returns>Appointment</returns>
    Private Function ShowAgreenment1() As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment


        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        Dim mypickdate As Date
        Dim myreturndate As Date
        Dim mytotal As Single
        Dim tt As String
        Dim tt1 As String

        strCom = strCon.CreateCommand
        ' Filters on Status equal to '取车' rather than on ActionType, with no completion test. The
        ' row set therefore differs from ShowAgreenment's, although the rendering is the same.
        strCom.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, " & vbCrLf & _
                   "                   Status FROM   Agreement where status='取车'"

        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Try
        While dataRead.Read
            strCust = dataRead.GetValue(5) & Space(1) & dataRead.GetValue(6)
            mypickdate = dataRead.GetValue(7)
            myreturndate = dataRead.GetValue(8)
            mytotal = dataRead.GetValue(9)

            tt1 = dataRead.GetValue(4) & Space(1) & dataRead.GetValue(3) & Space(1) & dataRead.GetValue(2)

            tt = "客户名称:" + Space(1) + strCust + Space(1) + "取车时间:" + mypickdate + Space(1) + "还车时间:" + myreturndate
            ' Identical to ShowAgreenment's tt2 except for the added customer label.
            Dim tt2 As String = "合同编号:" & dataRead.GetValue(0) & " 客户名称:" + Space(1) + strCust + Space(1) + "取车时间:" + mypickdate + Space(1) + "还车时间:" + myreturndate
            AddNewRental(mypickdate, myreturndate, tt1, tt2, tt, TextBox1.Text + CStr(mytotal))
        End While
        Finally
        dataRead.Close()
        strCon.Close()
        End Try

        Return oAppointment


    End Function
    ''' <summary>
    ''' 获取所有车辆的审车时间，生成检测时间段。
    ''' </summary>
    ''' <returns>Appointment</returns>
    Private Function ShowService() As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment


        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        Dim mypickdate As Date
        Dim myreturndate As Date
        Dim mytotal As Single
        Dim tt As String
        Dim tt1 As String

        strCom = strCon.CreateCommand
        ' ejwh is read as each vehicle item's inspection date. It has no table prefix, so it must
        ' exist in exactly one of the three joined tables.
        strCom.CommandText = "SELECT VehicleType.VehicleTypeName,Vehicle.VehicleName,VehicleItem.SerialNumber,ejwh " + _
        "FROM  VehicleItem INNER JOIN Vehicle ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType " + _
        "ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID"


        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Try
        While dataRead.Read
            ' Items with no value in ejwh are skipped instead of failing the Date conversion
            ' below.
            If dataRead.IsDBNull(3) Then Continue While
            strCust = dataRead.GetValue(3)
            mypickdate = dataRead.GetValue(3)
            ' Start and end take the same value, so each inspection is a zero-length entry rather
            ' than a span.
            myreturndate = dataRead.GetValue(3)
            ' Fixed at zero, so the last argument is TextBox1's text followed by "0".
            mytotal = 0.0

            ' Serial, name, type in the same order as the owner names, since this query reads the
            ' same three columns.
            tt1 = dataRead.GetValue(2) & Space(1) & dataRead.GetValue(1) & Space(1) & dataRead.GetValue(0)

            tt = "审车时间:" + mypickdate
            Dim tt2 As String = "车牌号:" & dataRead.GetValue(2) & "  " & "审车时间:" + mypickdate
            AddNewService(mypickdate, myreturndate, tt1, tt2, tt, TextBox1.Text + CStr(mytotal))
        End While
        Finally
        dataRead.Close()
        strCon.Close()
        End Try

        Return oAppointment

    End Function


    ''' <summary>
    ''' 生成客户已经租车预约的时间段
    ''' </summary>
    ''' <returns>Appointment</returns>
    Private Function ShowReservation() As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        Dim mypickdate As Date
        Dim myreturndate As Date
        Dim myloc As String
        Dim tt As String
        Dim tt1 As String

        strCom = strCon.CreateCommand
        ' Reads every Reservation row with no date or status filter, so past reservations are
        ' loaded too. Ordinals: 3 Make, 4 Model, 5 PlateNumber, 6 PickupDate, 7 ReturnDate, 8
        ' Location.
        strCom.CommandText = "SELECT  ReservationNr, class, year, Make, Model, PlateNumber,  PickupDate, ReturnDate, " & vbCrLf & _
                   "                   Location FROM   Reservation"


        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Try
        While dataRead.Read

            tt1 = dataRead.GetValue(5) & Space(1) & dataRead.GetValue(4) & Space(1) & dataRead.GetValue(3)

            ' Here strCust holds vehicle plus location, not a customer name, e.g. plate A1, model
            ' X, make Y, location L gives "A1 X Y L".
            strCust = dataRead.GetValue(5) & Space(1) & dataRead.GetValue(4) & Space(1) & dataRead.GetValue(3) & Space(1) & dataRead.GetValue(8)
            mypickdate = dataRead.GetValue(6)
            myreturndate = dataRead.GetValue(7)
            myloc = dataRead.GetValue(8)
            tt = "预留车辆:" + Space(1) + strCust + Space(1) + "取车时间:" + mypickdate + Space(1) + "还车时间:" + myreturndate
            Dim tt2 As String = "预留编号:" & dataRead.GetValue(0) & "  " + strCust & Space(1) + "取车时间:" + mypickdate + Space(1) + "还车时间:" + myreturndate
            ' Passes the literal "0" as the last argument, without the TextBox1 prefix the
            ' agreement loaders use.
            AddNewRes(mypickdate, myreturndate, tt1, tt2, tt, "0")
        End While
        Finally
        dataRead.Close()
        strCon.Close()
        End Try

        Return oAppointment


    End Function
    ''' <summary>
    ''' 生成客户已经租车预约的时间段
    ''' </summary>
    ''' <returns>Appointment</returns>
    Private Function ShowReservation1() As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        Dim mypickdate As Date
        Dim myreturndate As Date
        Dim mytotal As Single
        Dim tt As String
        Dim tt1 As String

        strCom = strCon.CreateCommand
        ' Reservation-type agreements whose Status is NULL. The <> '完成' tests in ShowOverDue and
        ' ShowAgreenment can never match such rows, so they only appear through this loader.
        strCom.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, " & vbCrLf & _
                   "                   Status FROM   Agreement where actiontype='预留' AND (Status IS NULL)"


        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Try
        While dataRead.Read
            strCust = dataRead.GetValue(5) & Space(1) & dataRead.GetValue(6)
            tt1 = dataRead.GetValue(4) & Space(1) & dataRead.GetValue(3) & Space(1) & dataRead.GetValue(2)
            mypickdate = dataRead.GetValue(7)
            myreturndate = dataRead.GetValue(8)
            mytotal = dataRead.GetValue(9)
            tt = "客户名称:" + Space(1) + strCust + Space(1) + "取车时间:" + mypickdate + Space(1) + "还车时间:" + myreturndate
            ' Only the agreement number goes into tt2, a shorter text than the other loaders
            ' build.
            Dim tt2 As String = "预留编号:" & dataRead.GetValue(0)
            AddNewRes(mypickdate, myreturndate, tt1, tt2, tt, TextBox1.Text + CStr(mytotal))
        End While
        Finally
        dataRead.Close()
        strCon.Close()
        End Try

        Return oAppointment


    End Function
    ''' <summary>
    ''' 获取所有车辆信息，生成Owner表
    ''' </summary>
    ''' <returns>Appointment</returns>
    Private Function AddAppointmentByAll() As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment


        ' Owners are cleared and a new model installed before any row is read, so the view ends up
        ' with only this query's vehicles.
        CalendarView1.DisplayedOwners.Clear()

        Dim oCalendarModel As New CalendarModel()

        CalendarView1.CalendarModel = oCalendarModel

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        strCom = strCon.CreateCommand
        ' No filter: every vehicle item with its vehicle and type. An item lacking a matching
        ' Vehicle or VehicleType row is dropped by the inner joins.
        strCom.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID"

        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Dim OwnerIDs() As String
        Dim miscOwnerInfo As String
        While dataRead.Read
            ' Owner name is SerialNumber, VehicleName, VehicleTypeName joined by spaces, the order
            ' the Show* loaders use for their first text.
            miscOwnerInfo = dataRead.GetValue(2) & Space(1) & dataRead.GetValue(1) & Space(1) & dataRead.GetValue(0)
            ' The one-element array only adapts the single name to AddRange, so each row adds one
            ' owner.
            OwnerIDs = New String() {miscOwnerInfo.ToString}
            Me.CalendarView1.DisplayedOwners.AddRange(OwnerIDs)

        End While
        dataRead.Close()
        strCon.Close()
        ' Keeps a snapshot of the complete owner list in allUsers. Only this unfiltered load
        ' writes it, so after a filtered load allUsers still holds the last full list.
        allUsers = CalendarView1.DisplayedOwners.ToArray()


        Return oAppointment
    End Function
    ''' <summary>
    ''' Same owner rebuild as AddAppointmentByAll, limited to rows whose RShopName equals sLocation;
    ''' allUsers is left unchanged.
    ''' </summary>
    Private Function AddAppointmentByLocation(ByVal sLocation As String) As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment


        CalendarView1.DisplayedOwners.Clear()

        Dim oCalendarModel As New CalendarModel()

        CalendarView1.CalendarModel = oCalendarModel

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        strCom = strCon.CreateCommand
        ' The extra condition sits in the INNER JOIN's ON clause, where it removes rows just as a
        ' WHERE condition would.
        strCom.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and RShopName=?"
        ' OLE DB binds ? marks by position, so the parameter name plays no part in matching. A
        ' Nothing argument becomes "", which matches only rows whose RShopName is an empty string,
        ' not every row.
        strCom.Parameters.AddWithValue("@RShopName", If(sLocation, ""))

        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Dim OwnerIDs() As String
        Dim miscOwnerInfo As String
        While dataRead.Read
            miscOwnerInfo = dataRead.GetValue(2) & Space(1) & dataRead.GetValue(1) & Space(1) & dataRead.GetValue(0)
            OwnerIDs = New String() {miscOwnerInfo.ToString}
            Me.CalendarView1.DisplayedOwners.AddRange(OwnerIDs)

        End While
        dataRead.Close()
        strCon.Close()


        Return oAppointment
    End Function
    ''' <summary>
    ''' Same owner rebuild, limited to vehicles whose VehicleName equals sModel; Nothing is sent as
    ''' "".
    ''' </summary>
    Private Function AddAppointmentByModel(ByVal sModel As String) As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment


        CalendarView1.DisplayedOwners.Clear()

        Dim oCalendarModel As New CalendarModel()

        CalendarView1.CalendarModel = oCalendarModel

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        strCom = strCon.CreateCommand
        strCom.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and Vehicle.VehicleName=?"
        strCom.Parameters.AddWithValue("@VehicleName", If(sModel, ""))

        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Dim OwnerIDs() As String
        Dim miscOwnerInfo As String
        While dataRead.Read
            miscOwnerInfo = dataRead.GetValue(2) & Space(1) & dataRead.GetValue(1) & Space(1) & dataRead.GetValue(0)
            OwnerIDs = New String() {miscOwnerInfo.ToString}
            Me.CalendarView1.DisplayedOwners.AddRange(OwnerIDs)

        End While
        dataRead.Close()
        strCon.Close()


        Return oAppointment
    End Function
    ''' <summary>
    ''' Same owner rebuild, comparing sClass against the Employeename column; Nothing is sent as "".
    ''' </summary>
    Private Function AddAppointmentByClass(ByVal sClass As String) As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment


        CalendarView1.DisplayedOwners.Clear()

        Dim oCalendarModel As New CalendarModel()

        CalendarView1.CalendarModel = oCalendarModel

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        strCom = strCon.CreateCommand
        strCom.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and Employeename=?"
        strCom.Parameters.AddWithValue("@Employeename", If(sClass, ""))

        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Dim OwnerIDs() As String
        Dim miscOwnerInfo As String
        While dataRead.Read
            miscOwnerInfo = dataRead.GetValue(2) & Space(1) & dataRead.GetValue(1) & Space(1) & dataRead.GetValue(0)
            OwnerIDs = New String() {miscOwnerInfo.ToString}
            Me.CalendarView1.DisplayedOwners.AddRange(OwnerIDs)

        End While
        dataRead.Close()
        strCon.Close()


        Return oAppointment
    End Function

    ''' <summary>
    ''' Fills ComboBox1 with the MC value of each GYSDJ returned by eCommDBCall.ShowGYSDJ. Clearing
    ''' first keeps repeated calls from piling up duplicates.
    ''' </summary>
    Public Sub GYSDJShow()
        ComboBox1.Items.Clear()   '将原有选项清除
        Dim oComm As New eCommDBCall
        Dim DJDB As Collection
        DJDB = oComm.ShowGYSDJ   '获得等级列表
        Dim GYS As GYSDJ
        ' For Each converts each collection element to GYSDJ. An element of another type throws
        ' InvalidCastException and leaves the combo box partly filled.
        For Each GYS In DJDB
            ComboBox1.Items.Add(GYS.MC)
        Next
    End Sub
    ''' <summary>
    ''' Same owner rebuild, limited to VehicleType.VehicleTypeName equal to sMake; Nothing is sent
    ''' as "".
    ''' </summary>
    Private Function AddAppointmentByMake(ByVal sMake As String) As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment


        CalendarView1.DisplayedOwners.Clear()

        Dim oCalendarModel As New CalendarModel()

        CalendarView1.CalendarModel = oCalendarModel

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        strCom = strCon.CreateCommand
        strCom.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?"
        strCom.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))

        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Dim OwnerIDs() As String
        Dim miscOwnerInfo As String
        While dataRead.Read
            miscOwnerInfo = dataRead.GetValue(2) & Space(1) & dataRead.GetValue(1) & Space(1) & dataRead.GetValue(0)
            OwnerIDs = New String() {miscOwnerInfo.ToString}
            Me.CalendarView1.DisplayedOwners.AddRange(OwnerIDs)

        End While
        dataRead.Close()
        strCon.Close()


        Return oAppointment
    End Function

    ''' <summary>
    ''' Combines the make, model and location filters, so a vehicle item is listed only when all
    ''' three match.
    ''' </summary>
    Private Function AddAppointmentByMakeModelLocation1(ByVal sMake As String, ByVal sModel As String, ByVal sLocation As String) As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment

        CalendarView1.DisplayedOwners.Clear()

        Dim oCalendarModel As New CalendarModel()

        CalendarView1.CalendarModel = oCalendarModel

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        strCom = strCon.CreateCommand
        strCom.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=? and Vehicle.VehicleName=? and RShopName=?"
        ' Parameters are added in the same order as the ? marks: type name, vehicle name, shop.
        ' Swapping two of these lines would bind each value to the wrong column.
        strCom.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        strCom.Parameters.AddWithValue("@VehicleName", If(sModel, ""))
        strCom.Parameters.AddWithValue("@RShopName", If(sLocation, ""))
        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Dim OwnerIDs() As String
        Dim miscOwnerInfo As String
        While dataRead.Read
            miscOwnerInfo = dataRead.GetValue(2) & Space(1) & dataRead.GetValue(1) & Space(1) & dataRead.GetValue(0)
            OwnerIDs = New String() {miscOwnerInfo.ToString}
            CalendarView1.DisplayedOwners.AddRange(OwnerIDs)

        End While
        dataRead.Close()
        strCon.Close()

        Return oAppointment
    End Function

    ''' <summary>
    ''' Combines all four filters: make, model, Employeename and location must each match.
    ''' </summary>
    Private Function AddAppointmentByMakeModelClassLocation(ByVal sMake As String, ByVal sModel As String, ByVal sClass As String, ByVal sLocation As String) As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment


        CalendarView1.DisplayedOwners.Clear()

        Dim oCalendarModel As New CalendarModel()

        CalendarView1.CalendarModel = oCalendarModel

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        strCom = strCon.CreateCommand
        strCom.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=? and Vehicle.VehicleName=? and Employeename=? and RShopName=?"
        ' Order matches the four ? marks: type name, vehicle name, Employeename, RShopName.
        strCom.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        strCom.Parameters.AddWithValue("@VehicleName", If(sModel, ""))
        strCom.Parameters.AddWithValue("@Employeename", If(sClass, ""))
        strCom.Parameters.AddWithValue("@RShopName", If(sLocation, ""))
        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Dim OwnerIDs() As String
        Dim miscOwnerInfo As String
        While dataRead.Read
            miscOwnerInfo = dataRead.GetValue(2) & Space(1) & dataRead.GetValue(1) & Space(1) & dataRead.GetValue(0)
            OwnerIDs = New String() {miscOwnerInfo.ToString}
            Me.CalendarView1.DisplayedOwners.AddRange(OwnerIDs)

        End While
        dataRead.Close()
        strCon.Close()


        Return oAppointment
    End Function
    ''' <summary>
    ''' Combines the make, model and Employeename filters without the location test.
    ''' </summary>
    Private Function AddAppointmentByMakeModelClass(ByVal sMake As String, ByVal sModel As String, ByVal sClass As String) As DevComponents.Schedule.Model.Appointment
        Dim oAppointment As DevComponents.Schedule.Model.Appointment


        CalendarView1.DisplayedOwners.Clear()

        Dim oCalendarModel As New CalendarModel()

        CalendarView1.CalendarModel = oCalendarModel

        Dim strCon As New OleDbConnection(myConnection)
        strCon.Open()
        Dim strCom As New OleDbCommand
        Dim strCust As String
        strCom = strCon.CreateCommand
        strCom.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=? and Vehicle.VehicleName=? and Employeename=?"
        ' Order matches the three ? marks: type name, vehicle name, Employeename.
        strCom.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        strCom.Parameters.AddWithValue("@VehicleName", If(sModel, ""))
        strCom.Parameters.AddWithValue("@Employeename", If(sClass, ""))

        Dim dataRead As OleDbDataReader = strCom.ExecuteReader
        Dim OwnerIDs() As String
        Dim miscOwnerInfo As String
        While dataRead.Read
            miscOwnerInfo = dataRead.GetValue(2) & Space(1) & dataRead.GetValue(1) & Space(1) & dataRead.GetValue(0)
            OwnerIDs = New String() {miscOwnerInfo.ToString}
            Me.CalendarView1.DisplayedOwners.AddRange(OwnerIDs)

        End While
        dataRead.Close()
        strCon.Close()



        Return oAppointment
    End Function


End Class
