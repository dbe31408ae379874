' Sets up the form's date pickers and calendar on load, and supplies helpers that put colored
' appointments on CalendarView1's model. Each AddNew function builds one Appointment from a start,
' end, owner key, subject, description and tooltip. It adds the appointment to
' CalendarView1.CalendarModel.Appointments and returns it. The helpers differ in category color,
' and some shift the span. ShowInsurance and ShowBook each open their own OleDb connection from
' myConnection and read rows, turning each row into an owner key and texts for AddNewInstrunce or
' AddNewBooking; Finally blocks close the reader and connection.
Imports System.Data.OleDb
Imports DevComponents.DotNetBar.Schedule
Partial Public Class frmBook
    Inherits System.Windows.Forms.Form

    Private Sub frmBook_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DataTable2TableAdapter1.FillByYJS(Me.DataSet1.DataTable2)
        ' The adapter's connection is closed right after DataTable2 is filled.
        DataTable2TableAdapter1.Connection.Close()
        DateTimePicker1.Value = Today
        ' DateTimePicker2 starts one day after DateTimePicker1, so the default range covers a
        ' single day.
        DateTimePicker2.Value = DateTimePicker1.Value.AddDays(1)
        DateTimePicker4.Value = Now
        DateTimePicker4.ShowUpDown = True
        Dim oldDate As Date = DateTimePicker4.Value
        ' Rounds the current time up to the next quarter hour. At 10:07:42, flsj is 7; adding 8
        ' minutes gives 10:15:42, and removing 42 seconds gives 10:15:00. When the minute is
        ' already 0, 15, 30 or 45, nothing changes, so the seconds stay as they are.
        Dim flsj As Integer = oldDate.Minute Mod 15
        If flsj > 0 Then
            DateTimePicker4.Value = DateTimePicker4.Value.AddMinutes(15 - flsj).AddSeconds(-oldDate.Second)
        End If
        CalendarView1.SelectedView = eCalendarView.Week

        DateTimePicker3.Value = Now
        DateTimePicker3.ShowUpDown = True
        Dim oldDate3 As Date = DateTimePicker3.Value
        ' Same quarter-hour rounding as for DateTimePicker4. At 14:52:10 the 8 added minutes roll
        ' the hour over, giving 15:00:00.
        Dim flsj3 As Integer = oldDate3.Minute Mod 15
        If flsj3 > 0 Then
            DateTimePicker3.Value = DateTimePicker3.Value.AddMinutes(15 - flsj3).AddSeconds(-oldDate3.Second)
        End If
        CLLXShow()
        GYSDJShow()
        BMShow()
        ' Fills allUsers with every vehicle for the owner-name menu; the calendar stays empty
        ' until a filter or Button1 loads it.
        AddAppointmentByAll()
        CalendarView1.DisplayedOwners.Clear()

    End Sub
    ''' <summary>
    ''' Red appointment with the span left unchanged. Like the other AddNew helpers, it adds the
    ''' appointment to the model before returning it, so callers need not add it again.
    ''' </summary>
    Private Function AddNewOverDue(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim oApt As New DevComponents.Schedule.Model.Appointment
        oApt.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryRed
        oApt.StartTime = startDate
        oApt.EndTime = endDate
        oApt.OwnerKey = sOwnerKey
        oApt.Subject = sSubject
        oApt.Description = sDescription
        oApt.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(oApt)
        Return oApt
    End Function
    Private Function AddNewService(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim oApt As New DevComponents.Schedule.Model.Appointment
        oApt.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryPurple
        oApt.StartTime = startDate
        ' The end is pushed one day later, so a start and end on the same date still give an
        ' appointment spanning a full day.
        oApt.EndTime = endDate.AddDays(1)
        oApt.OwnerKey = sOwnerKey
        oApt.Subject = sSubject
        oApt.Description = sDescription
        oApt.Tooltip = "审车时间："
        CalendarView1.CalendarModel.Appointments.Add(oApt)
        Return oApt
    End Function
    Private Function AddNewRental(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim oApt As New DevComponents.Schedule.Model.Appointment
        oApt.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryGreen
        oApt.StartTime = startDate
        oApt.EndTime = endDate
        oApt.OwnerKey = sOwnerKey
        oApt.Subject = sSubject
        oApt.Description = sDescription
        oApt.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(oApt)
        Return oApt
    End Function
    Private Function AddNewBooking(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim oApt As New DevComponents.Schedule.Model.Appointment
        oApt.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryOrange
        oApt.StartTime = startDate
        oApt.EndTime = endDate
        oApt.OwnerKey = sOwnerKey
        oApt.Subject = sSubject
        oApt.Description = sDescription
        oApt.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(oApt)
        Return oApt
    End Function
    Private Function AddNewInstrunce(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim oApt As New DevComponents.Schedule.Model.Appointment
        oApt.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryDefault
        ' The start moves seven days earlier. ShowInsurance passes the same expiry date as both
        ' start and end, so the appointment covers the week leading up to that date.
        oApt.StartTime = startDate.AddDays(-7)
        oApt.EndTime = endDate
        oApt.OwnerKey = sOwnerKey
        oApt.Subject = sSubject
        oApt.Description = sDescription
        oApt.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(oApt)
        Return oApt
    End Function
    Private Function AddNewRes(ByVal startDate As DateTime, ByVal endDate As DateTime, ByVal sOwnerKey As String, ByVal sSubject As String, ByVal sDescription As String, ByVal sTooltip As String) As DevComponents.Schedule.Model.Appointment
        Dim oApt As New DevComponents.Schedule.Model.Appointment
        oApt.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryBlue
        oApt.StartTime = startDate
        oApt.EndTime = endDate
        oApt.OwnerKey = sOwnerKey
        oApt.Subject = sSubject
        oApt.Description = sDescription
        oApt.Tooltip = sTooltip
        CalendarView1.CalendarModel.Appointments.Add(oApt)
        Return oApt
    End Function

    Private Function ShowInsurance() As DevComponents.Schedule.Model.Appointment
        Dim cn As New OleDbConnection(myConnection)
        cn.Open()
        Dim cmd As New OleDbCommand
        cmd = cn.CreateCommand
        ' Joins each vehicle to its type, its items and the insurance rows matched on serial
        ' number. An item with no matching BuySafety row yields no appointment. The GetValue
        ' indexes below depend on this column order.
        cmd.CommandText = "SELECT  bh, sn, safetyname, dateoff, price,VehicleTypeName,VehicleName FROM   Vehicle INNER JOIN
                   VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID INNER JOIN
                   VehicleItem ON Vehicle.VehicleID = VehicleItem.VehicleID INNER JOIN
                   BuySafety ON VehicleItem.SerialNumber = BuySafety.SN"
        Dim cursor As OleDbDataReader = cmd.ExecuteReader()
        Try
        Dim sxx As String
        Dim sxxx As String
        Dim owner As String
        Dim dstartdateyzx As Date
        Dim denddateyzx As Date
        Dim fpriceyzx As Single
        Dim stooltipyzx As String
        While cursor.Read()
            sxx = "保单号:" & cursor.GetValue(0) & " 保险公司:" & Space(1) & cursor.GetValue(2) & Space(1) & "到期时间:" & cursor.GetValue(3)
            sxxx = "保险公司:" & Space(1) & cursor.GetValue(2) & Space(1) & "到期时间:" & cursor.GetValue(3)
            ' Start and end both come from column 3, dateoff. A NULL dateoff or price cannot
            ' convert to Date or Single and throws; the Finally block still closes the reader and
            ' connection.
            dstartdateyzx = cursor.GetValue(3)
            denddateyzx = cursor.GetValue(3)
            fpriceyzx = cursor.GetValue(4)
            ' The tooltip is TextBox1's current text followed by the price, so whatever the text
            ' box holds when this runs becomes the prefix.
            stooltipyzx = TextBox1.Text & fpriceyzx
            ' The owner key is sn, VehicleName and VehicleTypeName joined by single spaces, so
            ' rows with the same three values share one owner.
            owner = cursor.GetValue(1) & Space(1) & cursor.GetValue(6) & Space(1) & cursor.GetValue(5)
            AddNewInstrunce(dstartdateyzx, denddateyzx, owner, sxx, sxxx, stooltipyzx)
        End While
        Finally
            cursor.Close()
            cn.Close()
        End Try

    End Function
    Private Function ShowBook() As DevComponents.Schedule.Model.Appointment
        Dim cn As New OleDbConnection(myConnection)
        cn.Open()
        Dim cmd As New OleDbCommand
        cmd = cn.CreateCommand
        ' Only booking rows not yet completed are loaded; a row whose Status is still NULL is
        ' loaded too. Column positions matter to the GetValue calls below.
        cmd.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, 
                   Status FROM   Agreement where actiontype='预订' AND (Status <> '完成' OR Status IS NULL)"
        Dim cursor As OleDbDataReader = cmd.ExecuteReader()
        Try
        Dim sxx As String
        Dim sxxx As String
        Dim owner As String
        Dim dstartdateyzx As Date
        Dim denddateyzx As Date
        Dim fpriceyzx As Single
        Dim stooltipyzx As String
        While cursor.Read()
            sxx = "预订编号:" & cursor.GetValue(0) & "  客户名称:" & Space(1) & cursor.GetValue(5) & Space(1) & cursor.GetValue(6) & Space(1) & "取车时间:" & cursor.GetValue(7) & Space(1) & "还车时间:" & cursor.GetValue(8)
            sxxx = "客户名称:" & Space(1) & cursor.GetValue(5) & Space(1) & cursor.GetValue(6) & Space(1) & "取车时间:" & cursor.GetValue(7) & Space(1) & "还车时间:" & cursor.GetValue(8)
            ' PickupDate and ReturnDate give the span unchanged. For example, a pickup at 9:00 and
            ' a return two days later at 9:00 make a two-day orange appointment. A NULL in either
            ' date or in InvoiceTotal throws on conversion, and then Finally closes the reader and
            ' connection.
            dstartdateyzx = cursor.GetValue(7)
            denddateyzx = cursor.GetValue(8)
            fpriceyzx = cursor.GetValue(9)
            stooltipyzx = TextBox1.Text & fpriceyzx
            ' The owner key is plate number, model and brand in that order, separated by single
            ' spaces, so bookings for the same car share one owner.
            owner = cursor.GetValue(4) & Space(1) & cursor.GetValue(3) & Space(1) & cursor.GetValue(2)
            AddNewBooking(dstartdateyzx, denddateyzx, owner, sxx, sxxx, stooltipyzx)
        End While
        Finally
            cursor.Close()
            cn.Close()
        End Try
    End Function
End Class
