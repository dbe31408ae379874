' Fills the form's scheduler view and its filter combo boxes from an OLE DB database opened with
' myConnection. Each AddAppointmentBy* method empties CalendarView1's owner list and gives it a
' new, empty CalendarModel. It then adds one owner per vehicle item returned by a
' VehicleItem–Vehicle–VehicleType join, narrowed by whichever of VehicleTypeName, VehicleName,
' Employeename and RShopName it takes. ShowReservation and ShowReservation1 read bookings and pass
' each to AddNewRes with a key in the same three-value, space-separated layout as the owner names.
' The remaining subs fill ComboBox1–3 and Label7 through eCommDBCall.
Imports System.Data.OleDb
Imports DevComponents.Schedule.Model
Imports DevComponents.Schedule
Imports DevComponents.DotNetBar

Partial Public Class frmChangeVehicle1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads every row of the Reservation table, with no filter, and passes each to AddNewRes as a
    ''' booking from PickupDate to ReturnDate. Columns are read by position, so the indexes below
    ''' depend on the SELECT order: 0 ReservationNr, 3 Make, 4 Model, 5 PlateNumber, 6 PickupDate, 7
    ''' ReturnDate, 8 Location. Columns 1 and 2 are selected but not read.
    ''' </summary>
    Private Function ShowReservation() As Appointment
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)
        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        Dim sMC As String
        Dim sContent As String
        Dim dFromDateTime As Date
        Dim dToDateTime As Date
        Dim sTitle As String
        Dim sLocation As String
        Dim sVehicle As String

        ' CreateCommand replaces the command from the line above with one already bound to the
        ' open cnADO, which ExecuteReader needs.
        cmdDb = cnADO.CreateCommand()
        cmdDb.CommandText = "SELECT  ReservationNr, class, year, Make, Model, PlateNumber,  PickupDate, ReturnDate, " & vbCrLf & _
                  "                   Location FROM   Reservation"
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try

        While myReader.Read()
            ' Joins plate, model, make and location with single spaces, e.g. "P-01 ModelX MakeY
            ' Site1". CStr throws on DBNull, so a NULL in any of these columns ends the loop with
            ' an exception, and the Finally block still closes the reader and connection.
            sVehicle = CStr(myReader.GetValue(5)) & Space(1) & CStr(myReader.GetValue(4)) & Space(1) & CStr(myReader.GetValue(3)) & Space(1) & CStr(myReader.GetValue(8))
            ' The same text without the location, e.g. "P-01 ModelX MakeY", is used as the
            ' booking's key in AddNewRes.
            sMC = CStr(myReader.GetValue(5)) & Space(1) & CStr(myReader.GetValue(4)) & Space(1) & CStr(myReader.GetValue(3))
            ' Converts the Object to Date implicitly, so a NULL PickupDate or ReturnDate also
            ' throws here.
            dFromDateTime = myReader.GetValue(6)
            dToDateTime = myReader.GetValue(7)
            sLocation = myReader.GetValue(8)
            ' The dates are turned into text by the default Date-to-String conversion, so the
            ' shown format follows the current culture.
            sContent = "车辆信息:" & Space(1) & sVehicle & Space(1) & "取车时间:" & dFromDateTime & Space(1) & "还车时间:" & dToDateTime
            ' The title puts the reservation number first, then two spaces, then the same vehicle
            ' text and dates used in the content.
            sTitle = "预留编号:" & CStr(myReader.GetValue(0)) & "  " & sVehicle & Space(1) & "取车时间:" & dFromDateTime & Space(1) & "还车时间:" & dToDateTime

            ' Passes the literal "0" as the last argument, where ShowReservation1 passes text
            ' built from TextBox1 and the invoice total.
            Call AddNewRes(dFromDateTime, dToDateTime, sMC, sTitle, sContent, "0")
        End While
        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Loads only Agreement rows whose ActionType is 'reservation' and whose Status is NULL.
    ''' Columns are read by position: 0 AgreementNr, 2 VeBrand, 3 VeModel, 4 VePlateNr, 5 FName, 6
    ''' LName, 7 PickupDate, 8 ReturnDate, 9 InvoiceTotal.
    ''' </summary>
    Private Function ShowReservation1() As Appointment
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)
        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        Dim sMC As String
        Dim sContent As String
        Dim dFromDateTime As Date
        Dim dToDateTime As Date
        Dim sTitle As String
        Dim iAmount As Single
        Dim sName As String

        cmdDb = cnADO.CreateCommand()
        cmdDb.CommandText = "SELECT  AgreementNr, ActionType, VeBrand, VeModel, VePlateNr, FName, LName, PickupDate, ReturnDate, InvoiceTotal, " & vbCrLf & _
                  "                   Status FROM   Agreement where actiontype='reservation' AND (Status IS NULL)"
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try

        While myReader.Read()
            sTitle = "Reservation#:" & CStr(myReader.GetValue(0))
            sName = CStr(myReader.GetValue(5)) & Space(1) & CStr(myReader.GetValue(6))
            ' Builds the key as plate, model and brand, e.g. "P-01 ModelX BrandY", in the same
            ' order as ShowReservation's plate–model–make key.
            sMC = CStr(myReader.GetValue(4)) & Space(1) & CStr(myReader.GetValue(3)) & Space(1) & CStr(myReader.GetValue(2))
            dFromDateTime = myReader.GetValue(7)
            dToDateTime = myReader.GetValue(8)
            ' A NULL InvoiceTotal is skipped here, because DBNull does not convert to Single.
            If Not myReader.IsDBNull(9) Then iAmount = myReader.GetValue(9)

            ' Content shows the customer's first and last name and the two dates, with the dates
            ' in culture-dependent format.
            sContent = "Customer:" & Space(1) & sName & Space(1) & "From:" & dFromDateTime & Space(1) & "To:" & dToDateTime

            ' iAmount is not reset between rows, so after a NULL total it still holds the previous
            ' row's figure; this IsDBNull check emits "" instead, so that stale value is never
            ' appended. Example: TextBox1 holds "$" and the total is 125.5, giving "$125.5"; a
            ' NULL total gives "$".
            Call AddNewRes(dFromDateTime, dToDateTime, sMC, sTitle, sContent, TextBox1.Text & If(myReader.IsDBNull(9), "", CStr(iAmount)))
        End While
        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function

    ''' <summary>
    ''' Unfiltered version: makes every vehicle item in the join an owner column, and is the only
    ''' variant that records the resulting list in allUsers.
    ''' </summary>
    Private Function AddAppointmentByAll() As Appointment
        ' DisplayedOwners.AddRange appends, so clearing first stops owners from an earlier filter
        ' building up.
        Me.CalendarView1.DisplayedOwners.Clear()

        ' A new CalendarModel replaces whatever the view held, so items in the previous model are
        ' no longer shown.
        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        ' Inner joins keep only items whose Vehicle and VehicleType rows both exist. Column 0 is
        ' the type name, 1 the vehicle name and 2 the serial number.
        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID"

        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ' The values are converted to String implicitly, so a NULL in any of the three columns
            ' throws.
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            ' Owner name is serial, vehicle name and type name separated by single spaces, e.g.
            ' "S-100 NameA TypeB".
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While
        ' Taken once after the loop, this snapshot holds the full owner list. The filtered
        ' variants never write allUsers, so it keeps this list after they run.
        allUsers = Me.CalendarView1.DisplayedOwners.ToArray()

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Same owner rebuild, limited to rows whose RShopName equals sLocation. The condition sits in
    ''' the INNER JOIN's ON clause, where it filters rows just as a WHERE would.
    ''' </summary>
    Private Function AddAppointmentByLocation(ByVal sLocation As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and RShopName=?"
        ' OLE DB binds ? placeholders by position, and the "@RShopName" name is ignored.
        ' If(sLocation, "") sends an empty string for Nothing, so a missing location matches only
        ' rows whose RShopName is exactly "", not every row.
        cmdDb.Parameters.AddWithValue("@RShopName", If(sLocation, ""))

        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Same owner rebuild, limited to rows whose Vehicle.VehicleName equals sModel. A Nothing
    ''' sModel is sent as "".
    ''' </summary>
    Private Function AddAppointmentByModel(ByVal sModel As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and Vehicle.VehicleName=?"
        cmdDb.Parameters.AddWithValue("@VehicleName", If(sModel, ""))
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Same owner rebuild, limited to rows whose Employeename column equals the sClass argument.
    ''' </summary>
    Private Function AddAppointmentByClass(ByVal sClass As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and Employeename=?"
        cmdDb.Parameters.AddWithValue("@Employeename", If(sClass, ""))
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function

    ''' <summary>
    ''' Clearing first means repeated calls replace ComboBox1's entries instead of duplicating them.
    ''' One item is added for each object that ShowGYSDJ returns.
    ''' </summary>
    Sub GYSDJShow()
        ComboBox1.Items().Clear()
        Dim oDBCall As New eCommDBCall
        Dim colGYSDJs As Collection

        colGYSDJs = oDBCall.ShowGYSDJ()

        Dim oGYSDJ As GYSDJ
        For Each oGYSDJ In colGYSDJs
            ComboBox1.Items.Add(oGYSDJ.MC)
        Next
    End Sub
    ''' <summary>
    ''' Same owner rebuild, limited by VehicleType.VehicleTypeName, so the sMake argument is
    ''' compared with the type name column.
    ''' </summary>
    Private Function AddAppointmentByMake(ByVal sMake As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?"
        cmdDb.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Applies all four filters at once, so a row must match every value. A Nothing argument
    ''' becomes "" and then matches only empty column values.
    ''' </summary>
    Private Function AddAppointmentByMakeModelClassLocation(ByVal sMake As String, ByVal sModel As String, ByVal sClass As String, ByVal sLocation As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=? and Vehicle.VehicleName=? and Employeename=? and RShopName=?"
        ' These AddWithValue calls must stay in the order of the ? marks (type name, vehicle name,
        ' Employeename, RShopName). Swapping two of them binds each value to the other column
        ' without any error.
        cmdDb.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        cmdDb.Parameters.AddWithValue("@VehicleName", If(sModel, ""))
        cmdDb.Parameters.AddWithValue("@Employeename", If(sClass, ""))
        cmdDb.Parameters.AddWithValue("@RShopName", If(sLocation, ""))
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters on type name, vehicle name and Employeename. The three parameters are added in the
    ''' order of the ? marks.
    ''' </summary>
    Private Function AddAppointmentByMakeModelClass(ByVal sMake As String, ByVal sModel As String, ByVal sClass As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=? and Vehicle.VehicleName=? and Employeename=?"
        cmdDb.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        cmdDb.Parameters.AddWithValue("@VehicleName", If(sModel, ""))
        cmdDb.Parameters.AddWithValue("@Employeename", If(sClass, ""))
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters on type name, vehicle name and RShopName. Parameter order again follows the ? marks.
    ''' </summary>
    Private Function AddAppointmentByMakeModelLocation(ByVal sMake As String, ByVal sModel As String, ByVal sLocation As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=? and Vehicle.VehicleName=? and RShopName=?"
        cmdDb.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        cmdDb.Parameters.AddWithValue("@VehicleName", If(sModel, ""))
        cmdDb.Parameters.AddWithValue("@RShopName", If(sLocation, ""))
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters on type name, Employeename and RShopName. sClass feeds the Employeename marker.
    ''' </summary>
    Private Function AddAppointmentByMakeClassLocation(ByVal sMake As String, ByVal sClass As String, ByVal sLocation As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=? and Employeename=? and RShopName=?"
        cmdDb.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        cmdDb.Parameters.AddWithValue("@Employeename", If(sClass, ""))
        cmdDb.Parameters.AddWithValue("@RShopName", If(sLocation, ""))
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters on Employeename and RShopName only, bound in that order.
    ''' </summary>
    Private Function AddAppointmentByClassLocation(ByVal sClass As String, ByVal sLocation As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and Employeename=? and RShopName=?"
        cmdDb.Parameters.AddWithValue("@Employeename", If(sClass, ""))
        cmdDb.Parameters.AddWithValue("@RShopName", If(sLocation, ""))
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters on type name and Employeename, bound in that order.
    ''' </summary>
    Private Function AddAppointmentByMakeClass(ByVal sMake As String, ByVal sClass As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()

        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=? and Employeename=?"
        cmdDb.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        cmdDb.Parameters.AddWithValue("@Employeename", If(sClass, ""))
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters on type name and RShopName, bound in that order.
    ''' </summary>
    Private Function AddAppointmentByMakeLocation(ByVal sMake As String, ByVal sLocation As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()


        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=? and RShopName=?"
        cmdDb.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        cmdDb.Parameters.AddWithValue("@RShopName", If(sLocation, ""))

        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters on type name and vehicle name, bound in that order. Each matching item still becomes
    ''' one owner named "serial name type".
    ''' </summary>
    Private Function AddAppointmentByMakeModel(ByVal sMake As String, ByVal sModel As String) As Appointment
        Me.CalendarView1.DisplayedOwners.Clear()

        Dim oModal As New CalendarModel
        CalendarView1.CalendarModel = oModal

        Dim sMC As String
        Dim cnADO As New System.Data.OleDb.OleDbConnection(myConnection)

        cnADO.Open()
        Dim cmdDb As New System.Data.OleDb.OleDbCommand

        cmdDb = cnADO.CreateCommand()

        cmdDb.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM " & _
                        " VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=? and Vehicle.VehicleName=?"
        cmdDb.Parameters.AddWithValue("@VehicleTypeName", If(sMake, ""))
        cmdDb.Parameters.AddWithValue("@VehicleName", If(sModel, ""))
        Dim myReader As OleDbDataReader = cmdDb.ExecuteReader()
        Try
        Dim ss, ss1, ss2 As String
        While myReader.Read()
            ss = myReader.GetValue(2)
            ss1 = myReader.GetValue(1)
            ss2 = myReader.GetValue(0)
            sMC = ss & Space(1) & ss1 & Space(1) & ss2
            Dim sMCModel() As String = {sMC.ToString()}
            Me.CalendarView1.DisplayedOwners.AddRange(sMCModel)
        End While

        Finally
            myReader.Close()
            cnADO.Close()
        End Try

    End Function
    ''' <summary>
    ''' Rebuilds ComboBox2 from the repair shop collection, one RepairShopName per item.
    ''' </summary>
    Sub BMShow()
        ComboBox2.Items().Clear()
        Dim oDBCall As New eCommDBCall
        Dim colRepairShops As Collection

        colRepairShops = oDBCall.ShowRepairShop()

        Dim oRepairShop As RepairShop
        For Each oRepairShop In colRepairShops
            ComboBox2.Items.Add(oRepairShop.RepairShopName)
        Next
        ' Of the three combo-filling subs, only this one calls Class_Terminate_Renamed on its
        ' eCommDBCall instance after use.
        oDBCall.Class_Terminate_Renamed()
    End Sub
    ''' <summary>
    ''' Rebuilds ComboBox3 with one VehicleTypeName for each VehicleType that ShowVeType returns.
    ''' </summary>
    Sub CLLXShow()
        ComboBox3.Items().Clear()
        Dim oDBCall As New eCommDBCall
        Dim colVeTypes As Collection

        colVeTypes = oDBCall.ShowVeType()

        Dim oType As VehicleType
        For Each oType In colVeTypes
            ComboBox3.Items.Add(oType.VehicleTypeName)
        Next
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Label7 is cleared, then overwritten by each returned type's ID, so only the last one stays.
    ''' Example: IDs 3 and 7 leave "7", and an empty collection leaves the label blank.
    ''' </summary>
    Sub CLLXShowByMC(ByVal sMC As String)
        Label7.Text = ""
        Dim oDBCall As New eCommDBCall
        Dim colVeTypes As Collection

        colVeTypes = oDBCall.ShowCLLXByMC(sMC)

        Dim oType As VehicleType
        For Each oType In colVeTypes
            Label7.Text = oType.ID
        Next
    End Sub
End Class
