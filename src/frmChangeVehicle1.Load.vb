' Fills a week-view calendar with colour-coded appointments for rentals, bookings, insurance
' expiries, vehicle inspections and overdue agreements. On load, the form copies header values
' from frmReservationsAgreement and runs one query per category. Each query reads its rows and
' passes them to a matching AddNew* helper, which sets the colour and date span and adds the
' appointment to CalendarView1's model. Every Show* method opens its own OleDb connection and
' closes the reader and the connection in a Finally block. TextBox3 must be filled before any
' Show* method runs, because each one appends its text to the tooltip argument.
Imports DevComponents.Schedule.Model

Partial Public Class frmChangeVehicle1
    Inherits System.Windows.Forms.Form

    Private Sub frmChangeVehicle1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each table adapter's connection is closed right after Fill, so no adapter connection
        ' stays open while the Show* methods open their own connections.
        Me.GeneralOptionsTableAdapter.Fill(Me.ECar2011DataSet.GeneralOptions)
        Me.GeneralOptionsTableAdapter.Connection.Close()
        Me.AgreementTableAdapter.Fill(Me.ECar2011DataSet.Agreement)
        Me.AgreementTableAdapter.Connection.Close()
        '作废头数据
        DateTimePicker5.Value = frmReservationsAgreement.DateTimePicker5.Value
        ' These pickers and boxes are read from the default instance of frmReservationsAgreement,
        ' so that form's values must already be set when this form loads.
        DateTimePicker8.Value = frmReservationsAgreement.DateTimePicker8.Value
        DateTimePicker6.Value = frmReservationsAgreement.DateTimePicker6.Value
        DateTimePicker7.Value = frmReservationsAgreement.DateTimePicker7.Value
        TextBox13.Text = frmReservationsAgreement.TextBox3.Text
        TextBox12.Text = frmReservationsAgreement.TextBox4.Text
        TextBox11.Text = frmReservationsAgreement.TextBox5.Text
        TextBox10.Text = frmReservationsAgreement.TextBox6.Text
        ' TextBox3 is copied before the Show* calls below, because each of them reads
        ' TextBox3.Text when it builds the tooltip argument.
        TextBox3.Text = frmReservationsAgreement.TextBox7.Text
        CalendarView1.SelectedView = DevComponents.DotNetBar.Schedule.eCalendarView.Week
        ' The week shown first is the one that holds the date copied into DateTimePicker5 a few
        ' lines above.
        CalendarView1.DateSelectionStart = DateTimePicker5.Value
        CLLXShow()
        GYSDJShow()
        BMShow()
        AddAppointmentByAll()
        '显示合同
        ShowAgreenment()
        '显示保险
        ShowInsurance()
        ShowBook()
        ShowReservation()
        '显示审车
        ShowService()
        '显示逾期合同
        ShowOverDue()
    End Sub

    ''' <summary>
    ''' Builds a purple appointment. It ignores sTooltip and always uses the fixed inspection label
    ''' as the tooltip. Callers pass the subject, description and tooltip in that order.
    ''' </summary>
    Private Function AddNewService(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim appointment1 As New DevComponents.Schedule.Model.Appointment
        appointment1.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryPurple
        appointment1.StartTime = startDate
        ' The end is pushed one day later so that a single-date inspection still covers a whole
        ' day. For example, a date at 00:00 on day D gives a bar from D 00:00 to D+1 00:00.
        appointment1.EndTime = endDate.AddDays(1)
        appointment1.OwnerKey = sOwnerKey
        appointment1.Subject = sSubject
        appointment1.Description = sDescription
        appointment1.Tooltip = "审车时间"
        Me.CalendarView1.CalendarModel.Appointments.Add(appointment1)
        Return appointment1
    End Function

    ''' <summary>
    ''' Green rental appointment that uses the given start and end as they are. The other helpers
    ''' differ from it only in colour and in how they adjust the dates.
    ''' </summary>
    Private Function AddNewRental(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim appointment1 As New DevComponents.Schedule.Model.Appointment
        appointment1.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryGreen
        appointment1.StartTime = startDate
        appointment1.EndTime = endDate
        appointment1.OwnerKey = sOwnerKey
        appointment1.Subject = sSubject
        appointment1.Description = sDescription
        appointment1.Tooltip = sTooltip
        Me.CalendarView1.CalendarModel.Appointments.Add(appointment1)
        Return appointment1
    End Function

    ''' <summary>
    ''' Red appointment for overdue agreements. ShowOverDue passes the agreed return time as the
    ''' start and the server's current time as the end.
    ''' </summary>
    Private Function AddNewOverDue(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim appointment1 As New DevComponents.Schedule.Model.Appointment
        appointment1.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryRed
        appointment1.StartTime = startDate
        appointment1.EndTime = endDate
        appointment1.OwnerKey = sOwnerKey
        appointment1.Subject = sSubject
        appointment1.Description = sDescription
        appointment1.Tooltip = sTooltip
        Me.CalendarView1.CalendarModel.Appointments.Add(appointment1)
        Return appointment1
    End Function

    Private Function AddNewBooking(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim appointment1 As New DevComponents.Schedule.Model.Appointment
        appointment1.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryOrange
        appointment1.StartTime = startDate
        appointment1.EndTime = endDate
        appointment1.OwnerKey = sOwnerKey
        appointment1.Subject = sSubject
        appointment1.Description = sDescription
        appointment1.Tooltip = sTooltip
        Me.CalendarView1.CalendarModel.Appointments.Add(appointment1)
        Return appointment1
    End Function

    ''' <summary>
    ''' Also red, like AddNewOverDue, so insurance expiries and overdue agreements share a colour
    ''' and are told apart only by their text.
    ''' </summary>
    Private Function AddNewInstrunce(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim appointment1 As New DevComponents.Schedule.Model.Appointment
        appointment1.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryRed
        ' The start is moved seven days earlier, so an expiry on day D shows as a bar from D-7 to
        ' D.
        appointment1.StartTime = startDate.AddDays(-7)
        appointment1.EndTime = endDate
        appointment1.OwnerKey = sOwnerKey
        appointment1.Subject = sSubject
        appointment1.Description = sDescription
        appointment1.Tooltip = sTooltip
        Me.CalendarView1.CalendarModel.Appointments.Add(appointment1)
        Return appointment1
    End Function

    Private Function AddNewRes(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim appointment1 As New DevComponents.Schedule.Model.Appointment
        appointment1.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryBlue
        appointment1.StartTime = startDate
        appointment1.EndTime = endDate
        appointment1.OwnerKey = sOwnerKey
        appointment1.Subject = sSubject
        appointment1.Description = sDescription
        appointment1.Tooltip = sTooltip
        Me.CalendarView1.CalendarModel.Appointments.Add(appointment1)
        Return appointment1
    End Function

    ''' <summary>
    ''' Reads insurance records through the joins from vehicle to type, item and the insurance
    ''' table. Each row becomes one appointment ending on its expiry date. The function never
    ''' assigns its Appointment return value.
    ''' </summary>
    Private Function ShowInsurance() As Appointment
        Dim myConn As New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        Dim myCmd As New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        myCmd.CommandText = "SELECT  bh, sn, safetyname, dateoff, price,VehicleTypeName,VehicleName FROM   Vehicle INNER JOIN
                   VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID INNER JOIN
                   VehicleItem ON Vehicle.VehicleID = VehicleItem.VehicleID INNER JOIN
                   BuySafety ON VehicleItem.SerialNumber = BuySafety.SN"
        Dim myReader As OleDb.OleDbDataReader = myCmd.ExecuteReader()
        Try
        Dim strLabel As String
        Dim Gys As String
        Dim key As String
        Dim StartDate As Date
        Dim EndDate As Date
        Dim strInvoiceTotal As Single
        Dim strTooltip As String
        While myReader.Read()
            ' The owner key is the serial number, vehicle name and type name joined by single
            ' spaces. Appointments with the same key share a calendar owner.
            key = CStr(myReader.GetValue(1)) + Space(1) + CStr(myReader.GetValue(6)) + Space(1) + CStr(myReader.GetValue(5))
            Gys = myReader.GetValue(2)
            StartDate = myReader.GetValue(3)
            ' Start and end both come from the single expiry column. The seven-day span is created
            ' only by AddNewInstrunce.
            EndDate = myReader.GetValue(3)
            strInvoiceTotal = myReader.GetValue(4)
            strLabel = "保险公司:" + Space(1) + Gys + Space(1) + "到期时间:" + StartDate
            strTooltip = "保单号:" + CStr(myReader.GetValue(0)) + "   保险公司:" + Space(1) + Gys + Space(1) + "到期时间:" + StartDate
            ' The tooltip argument is TextBox3's text followed by the price. A null price or date
            ' in a row throws at the assignments above, before this call.
            AddNewInstrunce(StartDate, EndDate, key, strTooltip, strLabel, Me.TextBox3.Text & strInvoiceTotal)
        End While
        Finally
            myReader.Close()
            myConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Shows bookings whose ActionType matches the booking value and that are not finished. Unlike
    ''' the other agreement queries, it also keeps rows whose Status is NULL.
    ''' </summary>
    Private Function ShowBook() As Appointment
        Dim myConn As New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        Dim myCmd As New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, 
                   Status FROM   Agreement where actiontype='预订' AND (Status <> '完成' OR Status IS NULL)"
        Dim myReader As OleDb.OleDbDataReader = myCmd.ExecuteReader()
        Try
        Dim strLabel As String
        Dim Gys As String
        Dim key As String
        Dim StartDate As Date
        Dim EndDate As Date
        Dim strInvoiceTotal As Single
        Dim strTooltip As String
        While myReader.Read()
            Gys = CStr(myReader.GetValue(5)) + Space(1) + CStr(myReader.GetValue(6))
            ' Key order is plate, model, brand. ShowAgreenment and ShowOverDue build the same key,
            ' so one vehicle's bookings, rentals and overdue spans share an owner.
            key = CStr(myReader.GetValue(4)) + Space(1) + CStr(myReader.GetValue(3)) + Space(1) + CStr(myReader.GetValue(2))
            StartDate = myReader.GetValue(7)
            EndDate = myReader.GetValue(8)
            strInvoiceTotal = myReader.GetValue(9)
            strLabel = "客户名称:" + Space(1) + Gys + Space(1) + "取车时间:" + StartDate + Space(1) + "还车时间:" + EndDate
            strTooltip = "预订编号:" + CStr(myReader.GetValue(0)) + "   客户名称:" + Space(1) + Gys + Space(1) + "取车时间:" + StartDate + Space(1) + "还车时间:" + EndDate
            AddNewBooking(StartDate, EndDate, key, strTooltip, strLabel, Me.TextBox3.Text & strInvoiceTotal)
        End While
        Finally
            myReader.Close()
            myConn.Close()
        End Try
    End Function


    ''' <summary>
    ''' Shows unfinished agreements whose ReturnDate is already past. In SQL, Status &lt;&gt; value
    ''' is not true for a NULL Status, so rows with a NULL Status are left out.
    ''' </summary>
    Private Function ShowOverDue() As Appointment
        Dim myConn As New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        Dim myCmd As New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        ' GETDATE() is selected as a column, so "now" comes from the database server and not from
        ' the local clock. The overdue span is measured against it.
        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName,PickupDate, ReturnDate, GETDATE(), InvoiceTotal, 
                   Status FROM   Agreement where ReturnDate<GETDATE() AND (Status <> '完成')"
        Dim myReader As OleDb.OleDbDataReader = myCmd.ExecuteReader()
        Try
        Dim strLabel As String
        Dim Gys As String
        Dim key As String
        Dim StartDate As Date
        Dim EndDate As Date
        Dim ActualDate As Date
        Dim strInvoiceTotal As Single
        Dim strTooltip As String
        Dim IP As Integer
        While myReader.Read()
            Gys = CStr(myReader.GetValue(5)) + Space(1) + CStr(myReader.GetValue(6))
            key = CStr(myReader.GetValue(4)) + Space(1) + CStr(myReader.GetValue(3)) + Space(1) + CStr(myReader.GetValue(2))
            StartDate = myReader.GetValue(7)
            EndDate = myReader.GetValue(8)
            ' ActualDate is the server's current time from column 9, not a recorded return time.
            ' The overdue bar therefore grows each time the form loads.
            ActualDate = myReader.GetValue(9)
            strInvoiceTotal = myReader.GetValue(10)
            ' DateDiff with "h" counts the hour boundaries crossed. A return time of 10:00 and a
            ' current time of 16:30 give 6, not 6.5, which is why the text calls it approximate.
            IP = DateDiff("h", EndDate, ActualDate)
            strLabel = "合同编号:" + CStr(myReader.GetValue(0)) + "   客户名称:" + Gys + Space(1) + "取车时间:" + StartDate + Space(1) + "还车时间:" + EndDate
            strTooltip = "逾期开始:" + EndDate + Space(1) + "至:" + ActualDate + Space(1) + "大约:" & IP & "小时"
            ' The span runs from the agreed return time to now, not from pickup. This places the
            ' red bar only over the overdue period.
            AddNewOverDue(EndDate, ActualDate, key, strTooltip, strLabel, Me.TextBox3.Text & strInvoiceTotal)
        End While
        Finally
            myReader.Close()
            myConn.Close()
        End Try
    End Function


    ''' <summary>
    ''' Shows unfinished agreements whose ActionType matches the pickup value as green rentals from
    ''' pickup to return. As in ShowOverDue, rows with a NULL Status are not returned by the
    ''' &lt;&gt; test.
    ''' </summary>
    Private Function ShowAgreenment() As Appointment
        Dim myConn As New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        Dim myCmd As New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        myCmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, 
                   Status FROM   Agreement where ActionType='取车' AND (Status <> '完成')"
        Dim myReader As OleDb.OleDbDataReader = myCmd.ExecuteReader()
        Try
        Dim strLabel As String
        Dim Gys As String
        Dim key As String
        Dim StartDate As Date
        Dim EndDate As Date
        Dim strInvoiceTotal As Single
        Dim strTooltip As String
        While myReader.Read()
            Gys = CStr(myReader.GetValue(5)) + Space(1) + CStr(myReader.GetValue(6))
            key = CStr(myReader.GetValue(4)) + Space(1) + CStr(myReader.GetValue(3)) + Space(1) + CStr(myReader.GetValue(2))
            StartDate = myReader.GetValue(7)
            EndDate = myReader.GetValue(8)
            strInvoiceTotal = myReader.GetValue(9)
            strLabel = "客户名称:" + Space(1) + Gys + Space(1) + "取车时间:" + StartDate + Space(1) + "还车时间:" + EndDate
            ' The tooltip text goes into the subject parameter and the label into the description,
            ' in the same way as the other Show* methods.
            strTooltip = "合同编号:" + CStr(myReader.GetValue(0)) + "   " + Gys + Space(1) + "取车时间:" + StartDate + Space(1) + "还车时间:" + EndDate
            AddNewRental(StartDate, EndDate, key, strTooltip, strLabel, Me.TextBox3.Text & strInvoiceTotal)
        End While
        Finally
            myReader.Close()
            myConn.Close()
        End Try
    End Function


    ''' <summary>
    ''' Lists every vehicle item with its inspection date, column ejwh. Each item that has a date
    ''' becomes a one-day purple appointment.
    ''' </summary>
    Private Function ShowService() As Appointment
        Dim myConn As New OleDb.OleDbConnection(myConnection)
        myConn.Open()
        Dim myCmd As New OleDb.OleDbCommand
        myCmd = myConn.CreateCommand
        myCmd.CommandText = "SELECT VehicleType.VehicleTypeName,Vehicle.VehicleName,VehicleItem.SerialNumber,ejwh FROM " +
            " VehicleItem INNER JOIN Vehicle ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID"

        Dim myReader As OleDb.OleDbDataReader = myCmd.ExecuteReader()
        Try
        Dim strLabel As String
        Dim V_type As String
        Dim key As String
        Dim StartDate As Date
        Dim EndDate As Date
        Dim strInvoiceTotal As Single
        Dim strTooltip As String
        While myReader.Read()
            ' The key is built before the null check, so a skipped row still overwrites it. This
            ' is harmless, because each kept row builds its own key.
            key = CStr(myReader.GetValue(2)) + Space(1) + CStr(myReader.GetValue(1)) + Space(1) + CStr(myReader.GetValue(0))
            ' Items with no inspection date are skipped. Assigning DBNull to a Date below would
            ' throw and stop the whole load.
            If myReader.IsDBNull(3) Then Continue While
            V_type = myReader.GetValue(3)
            StartDate = myReader.GetValue(3)
            EndDate = myReader.GetValue(3)
            strInvoiceTotal = 0
            strTooltip = "   审车时间:" + StartDate
            strLabel = "车牌号:" + CStr(myReader.GetValue(2)) + strTooltip
            ' The total is fixed at 0 here, and AddNewService ignores the tooltip argument anyway.
            ' Only the start date and the subject and description text affect what is shown.
            AddNewService(StartDate, EndDate, key, strLabel, strTooltip, Me.TextBox3.Text & strInvoiceTotal)
        End While
        Finally
            myReader.Close()
            myConn.Close()
        End Try

    End Function

End Class
