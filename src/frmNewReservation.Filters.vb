' Rebuilds the reservation form's calendar so that it shows one owner row per vehicle item that
' matches whichever filters the user has filled in, and fills the filter combo boxes from
' eCommDBCall lookups. ComboBox3 carries the make (VehicleTypeName), ComboBox4 the model
' (VehicleName), ComboBox1 the class (compared with Employeename) and ComboBox2 the location
' (RShopName). When ComboBox3's text changes, the handler checks which boxes are empty and calls
' the one AddAppointmentBy method that takes exactly the filled values, then runs the six Show
' methods. Each AddAppointmentBy method clears the view's owners, gives it a fresh CalendarModel,
' runs a parameterised OleDb join query and adds each result row as an owner label.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.Schedule.Model

Partial Public Class frmNewReservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists the vehicle items whose joined row has RShopName equal to sLocation. The steps here
    ''' (reset the view, query, add one owner per row, close) are repeated in every AddAppointmentBy
    ''' method below; only the filter columns and the parameters differ.
    ''' </summary>
    Private Function AddAppointmentByLocation(ByVal sLocation As String) As Appointment
        Dim oAppointment As Appointment
        ' Clearing the owners and swapping in a new empty CalendarModel makes each call replace
        ' the view rather than add to it, so switching filters never leaves owners or appointments
        ' from the previous query on screen.
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        ' A new connection is opened on each call from the myConnection string and closed before
        ' the method returns, so no connection is held between filter changes.
        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        ' The three tables are inner-joined item to vehicle to vehicle type, and the shop test is
        ' joined onto the last ON condition. With inner joins, that drops non-matching rows just
        ' as a WHERE clause would. Columns come back as type name (0), vehicle name (1) and serial
        ' number (2).
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and RShopName=?"
        ' OleDb fills "?" markers by position, not by name. The "@RShopName" label is not used for
        ' matching, so what counts is that this is the only parameter added.
        cmd.Parameters.AddWithValue("@RShopName", sLocation)
        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        ' An empty result leaves DisplayedOwners empty, so the calendar shows no owner rows for
        ' this shop.
        While rs.Read

            ' The owner label is read in reverse column order: for a row with type "Van", name
            ' "Transit" and serial "A12", str becomes "A12 Transit Van". The serial comes first,
            ' so two items of the same model get distinct labels.
            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            ' AddRange receives a one-element array on each pass, so exactly one owner is appended
            ' per row, in the order the reader returns them.
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While

        ' The reader is closed before its connection, releasing both before control returns to the
        ' TextChanged handler.
        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function
    ''' <summary>
    ''' Same reset-query-fill sequence as the location filter, but keeps only items whose
    ''' Vehicle.VehicleName equals sModel.
    ''' </summary>
    Private Function AddAppointmentByModel(ByVal sModel As String) As Appointment

        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        ' Only the final join condition differs from the other filters. Here it restricts the
        ' vehicle join to the requested model name.
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and Vehicle.VehicleName=?"
        ' The single "?" receives sModel; the "@VehicleName" label has no effect on binding.
        cmd.Parameters.AddWithValue("@VehicleName", sModel)
        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            ' Produces the same "serial name type" label format as every other filter, so owners
            ' look alike whichever filter built them.
            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While

        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function
    ''' <summary>
    ''' Keeps only rows whose Employeename column equals sClass. The column is unqualified, so the
    ''' database resolves it among the three joined tables.
    ''' </summary>
    Private Function AddAppointmentByClass(ByVal sClass As String) As Appointment
        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and Employeename=?"
        ' sClass is bound to the only "?" in the query.
        cmd.Parameters.AddWithValue("@Employeename", sClass)
        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While

        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function

    ''' <summary>
    ''' Refills ComboBox1, the class filter, with the MC value of each GYSDJ object returned by
    ''' eCommDBCall.ShowGYSDJ. Clearing first prevents duplicates when the method is called again.
    ''' </summary>
    Public Sub GYSDJShow()
        ComboBox1.Items.Clear()
        Dim eCommDBCall As eCommDBCall = New eCommDBCall
        Dim gysdj As GYSDJ
        ' The loop casts each item of the untyped VB Collection to GYSDJ, so every element must be
        ' of that type.
        Dim objGYSDJ As Microsoft.VisualBasic.Collection = eCommDBCall.ShowGYSDJ()
        For Each gysdj In objGYSDJ
            ComboBox1.Items.Add(gysdj.MC)
        Next
    End Sub

    ''' <summary>
    ''' Keeps only rows whose VehicleType.VehicleTypeName equals sMake. This is the filter used when
    ''' only the make box, ComboBox3, has text.
    ''' </summary>
    Private Function AddAppointmentByMake(ByVal sMake As String) As Appointment
        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and VehicleType.VehicleTypeName=?"
        ' Binds sMake to the one positional marker.
        cmd.Parameters.AddWithValue("@VehicleTypeName", sMake)
        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            ' Builds the same serial, name, type owner label as the other filters.
            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While

        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function
    ''' <summary>
    ''' Applies all four filters at once, so a row must match the make, model, class and location
    ''' together. This is the branch used when all four combo boxes have text.
    ''' </summary>
    Private Function AddAppointmentByMakeModelClassLocation(ByVal sMake As String, ByVal sModel As String, ByVal sClass As String, ByVal sLocation As String) As Appointment
        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        ' The four "?" markers appear in the order make, model, Employeename, shop. The
        ' AddWithValue calls below must keep that order, because OleDb binds by position.
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and VehicleType.VehicleTypeName=? " & _
                          "and Vehicle.VehicleName=? " & _
                          "and Employeename=? " & _
                          "and RShopName=?"
        ' Adding these in a different order would compare, for example, sModel against
        ' VehicleTypeName and silently return the wrong rows.
        cmd.Parameters.AddWithValue("@VehicleTypeName", sMake)
        cmd.Parameters.AddWithValue("@VehicleName", sModel)
        cmd.Parameters.AddWithValue("@Employeename", sClass)
        cmd.Parameters.AddWithValue("@RShopName", sLocation)
        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            ' Each surviving row adds one owner. If the four filters together match nothing, the
            ' calendar is left with no owners.
            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While

        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function

    ''' <summary>
    ''' Requires the make, model and class to match together, with no location test. Its parameters
    ''' follow the same make-model-class order as its three markers.
    ''' </summary>
    Private Function AddAppointmentByMakeModelClass(ByVal sMake As String, ByVal sModel As String, ByVal sClass As String) As Appointment
        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and VehicleType.VehicleTypeName=? " & _
                          "and Vehicle.VehicleName=? " & _
                          "and Employeename=?"
        ' Positional binding: make, then model, then class, the same order as the markers in the
        ' SQL above.
        cmd.Parameters.AddWithValue("@VehicleTypeName", sMake)
        cmd.Parameters.AddWithValue("@VehicleName", sModel)
        cmd.Parameters.AddWithValue("@Employeename", sClass)
        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While

        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function
    ''' <summary>
    ''' Matches make, model and location together. The handler uses it when the class box,
    ''' ComboBox1, is empty and the other three boxes are filled.
    ''' </summary>
    Private Function AddAppointmentByMakeModelLocation(ByVal sMake As String, ByVal sModel As String, ByVal sLocation As String) As Appointment

        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        ' The markers are ordered make, model, shop, which is why sLocation is added last below.
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and VehicleType.VehicleTypeName=? " & _
                          "and Vehicle.VehicleName=? " & _
                          "and RShopName=?"
        cmd.Parameters.AddWithValue("@VehicleTypeName", sMake)
        cmd.Parameters.AddWithValue("@VehicleName", sModel)
        cmd.Parameters.AddWithValue("@RShopName", sLocation)

        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While

        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function
    ''' <summary>
    ''' Matches make, class and location together. The handler uses it when every box except the
    ''' model box, ComboBox4, is filled.
    ''' </summary>
    Private Function AddAppointmentByMakeClassLocation(ByVal sMake As String, ByVal sClass As String, ByVal sLocation As String) As Appointment

        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and VehicleType.VehicleTypeName=? " & _
                          "and Employeename=? " & _
                          "and RShopName=?"
        ' The order make, Employeename, shop must match the three markers in the query text.
        cmd.Parameters.AddWithValue("@VehicleTypeName", sMake)
        cmd.Parameters.AddWithValue("@Employeename", sClass)
        cmd.Parameters.AddWithValue("@RShopName", sLocation)

        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While

        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function

    ''' <summary>
    ''' Matches class and location only. The handler uses it when ComboBox1 and ComboBox2 have text
    ''' and the make and model boxes are empty.
    ''' </summary>
    Private Function AddAppointmentByClassLocation(ByVal sClass As String, ByVal sLocation As String) As Appointment

        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and Employeename=? " & _
                          "and RShopName=?"
        ' sClass fills the first marker (Employeename) and sLocation the second (RShopName).
        cmd.Parameters.AddWithValue("@Employeename", sClass)
        cmd.Parameters.AddWithValue("@RShopName", sLocation)

        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While

        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function

    ''' <summary>
    ''' Matches make and class together, with no location or model test.
    ''' </summary>
    Private Function AddAppointmentByMakeClass(ByVal sMake As String, ByVal sClass As String) As Appointment

        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and VehicleType.VehicleTypeName=? " & _
                          "and Employeename=?"
        ' Added in marker order: VehicleTypeName first, Employeename second.
        cmd.Parameters.AddWithValue("@VehicleTypeName", sMake)
        cmd.Parameters.AddWithValue("@Employeename", sClass)

        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While

        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function

    ''' <summary>
    ''' Matches make and location together. The handler uses it when only ComboBox2 and ComboBox3
    ''' have text.
    ''' </summary>
    Private Function AddAppointmentByMakeLocation(ByVal sMake As String, ByVal sLocation As String) As Appointment

        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and VehicleType.VehicleTypeName=? " & _
                          "and RShopName=?"
        ' sMake fills the first marker and sLocation the second, following the order of the query
        ' text.
        cmd.Parameters.AddWithValue("@VehicleTypeName", sMake)
        cmd.Parameters.AddWithValue("@RShopName", sLocation)

        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While
        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function

    ''' <summary>
    ''' Matches make and model together, with no class or location test.
    ''' </summary>
    Private Function AddAppointmentByMakeModel(ByVal sMake As String, ByVal sModel As String) As Appointment

        Dim oAppointment As Appointment
        CalendarView1.DisplayedOwners.Clear()
        'Create a new calendar model as container for our appointment data
        Dim calendar As New CalendarModel
        'Assign the model to the view
        CalendarView1.CalendarModel = calendar
        Dim str As String


        Dim mycn As New OleDb.OleDbConnection(myConnection)
        mycn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd = mycn.CreateCommand
        cmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber " & _
                          "FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                          "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & _
                          "and VehicleType.VehicleTypeName=? " & _
                          "and Vehicle.VehicleName=?"
        ' Binds make then model, matching the two markers in order.
        cmd.Parameters.AddWithValue("@VehicleTypeName", sMake)
        cmd.Parameters.AddWithValue("@VehicleName", sModel)
        Dim rs As OleDb.OleDbDataReader
        rs = cmd.ExecuteReader
        Dim vehicleResource As String()
        While rs.Read

            str = rs.GetValue(2) & Space(1) & rs.GetValue(1) & Space(1) & rs.GetValue(0)
            vehicleResource = {str.ToString()}
            CalendarView1.DisplayedOwners.AddRange(vehicleResource)

        End While
        rs.Close()
        mycn.Close()
        Return oAppointment
    End Function
    ''' <summary>
    ''' Refills ComboBox2, the location filter, with repair shop names from
    ''' eCommDBCall.ShowRepairShop.
    ''' </summary>
    Public Sub BMShow()
        ComboBox2.Items.Clear()
        Dim eCommDBCall As eCommDBCall = New eCommDBCall
        Dim objRepairShop As Microsoft.VisualBasic.Collection = eCommDBCall.ShowRepairShop()
        Dim repairShop As RepairShop
        For Each repairShop In objRepairShop
            ComboBox2.Items.Add(repairShop.RepairShopName)
        Next
        ' Class_Terminate_Renamed is called on the eCommDBCall instance once the names have been
        ' copied into the combo box.
        eCommDBCall.Class_Terminate_Renamed()
    End Sub

    ''' <summary>
    ''' Refills ComboBox3, the make filter, with the VehicleTypeName of each VehicleType returned by
    ''' ShowVeType.
    ''' </summary>
    Public Sub CLLXShow()
        ComboBox3.Items.Clear()
        Dim eCommDBCall As eCommDBCall = New eCommDBCall
        Dim vt As VehicleType
        Dim objVT As Microsoft.VisualBasic.Collection = eCommDBCall.ShowVeType()
        For Each vt In objVT
            ComboBox3.Items.Add(vt.VehicleTypeName)
        Next
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Puts the ID of a VehicleType found by ShowCLLXByMC into Label7. Label7 is reset to "" first,
    ''' so an empty result leaves it blank.
    ''' </summary>
    Public Sub CLLXShowByMC(ByVal sMC As String)
        Label7.Text = ""
        Dim eCommDBCall As eCommDBCall = New eCommDBCall
        Dim objVT As Microsoft.VisualBasic.Collection = eCommDBCall.ShowCLLXByMC(sMC)
        Dim vt As VehicleType
        ' Each pass overwrites Label7.Text, so when several types come back the label ends up
        ' holding the ID of the last one.
        For Each vt In objVT
            Label7.Text = vt.ID
        Next
    End Sub

    ''' <summary>
    ''' Refills ComboBox4, the model filter, with the names of the vehicles that ShowCLMCByLX
    ''' returns for the given type ID. This lets the model choices follow a chosen make.
    ''' </summary>
    Public Sub CLMCShowByLX(ByVal sCPLXID As Integer)
        ComboBox4.Items.Clear()
        Dim eCommDBCall As eCommDBCall = New eCommDBCall
        Dim objVehicle As Microsoft.VisualBasic.Collection = eCommDBCall.ShowCLMCByLX(sCPLXID)
        Dim vehicle As Vehicle
        For Each vehicle In objVehicle
            ComboBox4.Items.Add(vehicle.VehicleName)
        Next
    End Sub

    ''' <summary>
    ''' Reruns the calendar filter whenever ComboBox3's text changes. Each of the nine conditions
    ''' tests all four boxes for empty or filled, so at most one branch runs per event. A pattern of
    ''' filled boxes that matches no branch leaves the calendar unchanged.
    ''' </summary>
    Private Sub ComboBox3_TextChanged(sender As Object, e As EventArgs) Handles ComboBox3.TextChanged
        ' All four boxes are filled. Arguments are passed as make (ComboBox3), model (ComboBox4),
        ' class (ComboBox1), location (ComboBox2), which is the parameter order of the called
        ' method.
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
            AddAppointmentByMakeModelClassLocation(ComboBox3.Text, ComboBox4.Text, ComboBox1.Text, ComboBox2.Text)
            ' After the owner list is rebuilt, the same six Show methods run in the same order in
            ' every branch.
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        ' Everything except the model is filled. For example, class "X", location "Y" and make "Z"
        ' lead to the call AddAppointmentByMakeClassLocation("Z", "X", "Y").
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClassLocation(ComboBox3.Text, ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        ' Only class and location are filled, so the make and model are ignored.
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByClassLocation(ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        ' Only class and make are filled. Note that the make (ComboBox3) is passed first, even
        ' though the class box is tested first here.
        If ComboBox1.Text <> "" And ComboBox3.Text <> "" And ComboBox2.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClass(ComboBox3.Text, ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        ' Only location and make are filled.
        If ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeLocation(ComboBox3.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        ' Only the make box has text, which is the usual state right after a make is chosen and
        ' before the other boxes are set.
        If ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByMake(ComboBox3.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        ' Only the class box has text. The handler reaches this branch only when ComboBox3's text
        ' has been cleared.
        If ComboBox1.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByClass(ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        ' Only the location box has text; this branch is likewise reached only by clearing
        ' ComboBox3.
        If ComboBox2.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox3.Text = "" Then
            AddAppointmentByLocation(ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If
        ' Make, model and location are filled while the class box is empty. The condition lists
        ' the boxes in a different order from the other branches, but it still tests all four.
        If ComboBox2.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text <> "" And ComboBox3.Text <> "" Then
            AddAppointmentByMakeModelLocation(ComboBox3.Text, ComboBox4.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

    End Sub
End Class
