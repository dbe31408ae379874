Imports System.Data.OleDb
Imports DevComponents.DotNetBar

Partial Public Class frmNewAgreement1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the calendar with one owner row per vehicle item whose Employeename equals sClass
    ''' exactly. No matching rows leave the calendar with no owners.
    ''' </summary>
    Private Function AddAppointmentByClass(ByVal sClass As String) As DevComponents.Schedule.Model.Appointment
        'clears out all of the items from the calendar currently in list
        Me.CalendarView1.DisplayedOwners.Clear()
        ' Creating a new model clears everything from the SchedulePart1 component.
        ' You can keep the existing model and remove the appointments you don't want to
        ' be displayed by using the DisplayEnabled property of the appointment objects.
        Dim calendarModel As New DevComponents.Schedule.Model.CalendarModel()
        Me.CalendarView1.CalendarModel = calendarModel

        Dim thisAppoinmentRecord As DevComponents.Schedule.Model.Appointment

        Dim sTemp As String

        Dim dbConnection As New OleDbConnection(myConnection)
        dbConnection.Open()
        Dim dbCommand As New OleDbCommand
        dbCommand = dbConnection.CreateCommand
        dbCommand.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and Employeename=?"
        dbCommand.Parameters.AddWithValue("@Employeename", sClass)
        Dim dbrs As OleDbDataReader

        dbrs = dbCommand.ExecuteReader()

        Try
            While dbrs.Read
                ' Owner text is serial, model, then make, joined by single spaces. For example, serial
                ' "S100", model "M1" and type "T2" give "S100 M1 T2". A null in any of the three
                ' columns makes CStr throw InvalidCastException, which ends the load with only the
                ' earlier rows added.
                sTemp = CStr(dbrs.GetValue(2)) & Space(1) & CStr(dbrs.GetValue(1)) & Space(1) & CStr(dbrs.GetValue(0))
                CalendarView1.DisplayedOwners.AddRange(New String() {sTemp.ToString})
            End While
        Finally
            dbrs.Close()
            dbConnection.Close()
        End Try

        Return thisAppoinmentRecord

    End Function
    ''' <summary>
    ''' Fills the calendar with one owner row per vehicle item whose type name equals sMake exactly.
    ''' </summary>
    Private Function AddAppointmentByMake(ByVal sMake As String) As DevComponents.Schedule.Model.Appointment
        'clears out all of the items from the calendar currently in list
        Me.CalendarView1.DisplayedOwners.Clear()
        ' Creating a new model clears everything from the SchedulePart1 component.
        ' You can keep the existing model and remove the appointments you don't want to
        ' be displayed by using the DisplayEnabled property of the appointment objects.
        Dim calendarModel As New DevComponents.Schedule.Model.CalendarModel()
        Me.CalendarView1.CalendarModel = calendarModel

        Dim thisAppoinmentRecord As DevComponents.Schedule.Model.Appointment

        Dim sTemp As String

        Dim dbConnection As New OleDbConnection(myConnection)
        dbConnection.Open()
        Dim dbCommand As New OleDbCommand
        dbCommand = dbConnection.CreateCommand
        dbCommand.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?"
        dbCommand.Parameters.AddWithValue("@VehicleTypeName", sMake)
        Dim dbrs As OleDbDataReader

        dbrs = dbCommand.ExecuteReader()

        Try
        While dbrs.Read
            sTemp = CStr(dbrs.GetValue(2)) & Space(1) & CStr(dbrs.GetValue(1)) & Space(1) & CStr(dbrs.GetValue(0))
            CalendarView1.DisplayedOwners.AddRange(New String() {sTemp.ToString})
        End While
        Finally
            dbrs.Close()
            dbConnection.Close()
        End Try

        Return thisAppoinmentRecord

    End Function
    ''' <summary>
    ''' Fills the calendar with vehicle items that match make, model, class and location all at
    ''' once.
    ''' </summary>
    Private Function AddAppointmentByMakeModelClassLocation(ByVal sMake As String, ByVal sModel As String, _
    ByVal sClass As String, ByVal sLocation As String) As DevComponents.Schedule.Model.Appointment
        'clears out all of the items from the calendar currently in list
        Me.CalendarView1.DisplayedOwners.Clear()
        ' Creating a new model clears everything from the SchedulePart1 component.
        ' You can keep the existing model and remove the appointments you don't want to
        ' be displayed by using the DisplayEnabled property of the appointment objects.
        Dim calendarModel As New DevComponents.Schedule.Model.CalendarModel()
        Me.CalendarView1.CalendarModel = calendarModel

        Dim thisAppoinmentRecord As DevComponents.Schedule.Model.Appointment

        Dim sTemp As String

        Dim dbConnection As New OleDbConnection(myConnection)
        dbConnection.Open()
        Dim dbCommand As New OleDbCommand
        dbCommand = dbConnection.CreateCommand
        dbCommand.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & " and Vehicle.VehicleName=?" & " and Employeename=?" & " and RShopName=?"
        dbCommand.Parameters.AddWithValue("@VehicleTypeName", sMake)
        dbCommand.Parameters.AddWithValue("@VehicleName", sModel)
        dbCommand.Parameters.AddWithValue("@Employeename", sClass)
        dbCommand.Parameters.AddWithValue("@RShopName", sLocation)
        Dim dbrs As OleDbDataReader

        dbrs = dbCommand.ExecuteReader()

        Try
        While dbrs.Read
            sTemp = CStr(dbrs.GetValue(2)) & Space(1) & CStr(dbrs.GetValue(1)) & Space(1) & CStr(dbrs.GetValue(0))
            CalendarView1.DisplayedOwners.AddRange(New String() {sTemp.ToString})
        End While
        Finally
            dbrs.Close()
            dbConnection.Close()
        End Try

        Return thisAppoinmentRecord

    End Function
    ''' <summary>
    ''' Fills the calendar with vehicle items that match make, model and class.
    ''' </summary>
    Private Function AddAppointmentByMakeModelClass(ByVal sMake As String, ByVal sModel As String, _
    ByVal sClass As String) As DevComponents.Schedule.Model.Appointment
        'clears out all of the items from the calendar currently in list
        Me.CalendarView1.DisplayedOwners.Clear()
        ' Creating a new model clears everything from the SchedulePart1 component.
        ' You can keep the existing model and remove the appointments you don't want to
        ' be displayed by using the DisplayEnabled property of the appointment objects.
        Dim calendarModel As New DevComponents.Schedule.Model.CalendarModel()
        Me.CalendarView1.CalendarModel = calendarModel

        Dim thisAppoinmentRecord As DevComponents.Schedule.Model.Appointment

        Dim sTemp As String

        Dim dbConnection As New OleDbConnection(myConnection)
        dbConnection.Open()
        Dim dbCommand As New OleDbCommand
        dbCommand = dbConnection.CreateCommand
        dbCommand.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & " and Vehicle.VehicleName=?" & " and Employeename=?"
        dbCommand.Parameters.AddWithValue("@VehicleTypeName", sMake)
        dbCommand.Parameters.AddWithValue("@VehicleName", sModel)
        dbCommand.Parameters.AddWithValue("@Employeename", sClass)
        Dim dbrs As OleDbDataReader

        dbrs = dbCommand.ExecuteReader()

        Try
        While dbrs.Read
            sTemp = CStr(dbrs.GetValue(2)) & Space(1) & CStr(dbrs.GetValue(1)) & Space(1) & CStr(dbrs.GetValue(0))
            CalendarView1.DisplayedOwners.AddRange(New String() {sTemp.ToString})
        End While

        Finally
            dbrs.Close()
            dbConnection.Close()
        End Try

        Return thisAppoinmentRecord

    End Function
    ''' <summary>
    ''' Fills the calendar with vehicle items that match make, model and location.
    ''' </summary>
    Private Function AddAppointmentByMakeModelLocation(ByVal sMake As String, _
   ByVal sModel As String, ByVal sLocation As String) As DevComponents.Schedule.Model.Appointment
        'clears out all of the items from the calendar currently in list
        Me.CalendarView1.DisplayedOwners.Clear()
        ' Creating a new model clears everything from the SchedulePart1 component.
        ' You can keep the existing model and remove the appointments you don't want to
        ' be displayed by using the DisplayEnabled property of the appointment objects.
        Dim calendarModel As New DevComponents.Schedule.Model.CalendarModel()
        Me.CalendarView1.CalendarModel = calendarModel

        Dim thisAppoinmentRecord As DevComponents.Schedule.Model.Appointment

        Dim sTemp As String

        Dim dbConnection As New OleDbConnection(myConnection)
        dbConnection.Open()
        Dim dbCommand As New OleDbCommand
        dbCommand = dbConnection.CreateCommand
        dbCommand.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & " and Vehicle.VehicleName=?" & " and RShopName=?"
        dbCommand.Parameters.AddWithValue("@VehicleTypeName", sMake)
        dbCommand.Parameters.AddWithValue("@VehicleName", sModel)
        dbCommand.Parameters.AddWithValue("@RShopName", sLocation)
        Dim dbrs As OleDbDataReader

        dbrs = dbCommand.ExecuteReader()

        Try
        While dbrs.Read
            sTemp = CStr(dbrs.GetValue(2)) & Space(1) & CStr(dbrs.GetValue(1)) & Space(1) & CStr(dbrs.GetValue(0))
            CalendarView1.DisplayedOwners.AddRange(New String() {sTemp.ToString})
        End While

        Finally
            dbrs.Close()
            dbConnection.Close()
        End Try

        Return thisAppoinmentRecord

    End Function
    ''' <summary>
    ''' Fills the calendar with vehicle items that match make, class and location.
    ''' </summary>
    Private Function AddAppointmentByMakeClassLocation(ByVal sMake As String, ByVal sClass As String, ByVal sLocation As String) As DevComponents.Schedule.Model.Appointment
        'clears out all of the items from the calendar currently in list
        Me.CalendarView1.DisplayedOwners.Clear()
        ' Creating a new model clears everything from the SchedulePart1 component.
        ' You can keep the existing model and remove the appointments you don't want to
        ' be displayed by using the DisplayEnabled property of the appointment objects.
        Dim calendarModel As New DevComponents.Schedule.Model.CalendarModel()
        Me.CalendarView1.CalendarModel = calendarModel

        Dim thisAppoinmentRecord As DevComponents.Schedule.Model.Appointment

        Dim sTemp As String

        Dim dbConnection As New OleDbConnection(myConnection)
        dbConnection.Open()
        Dim dbCommand As New OleDbCommand
        dbCommand = dbConnection.CreateCommand
        dbCommand.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & " and Employeename=?" & " and RShopName=?"
        dbCommand.Parameters.AddWithValue("@VehicleTypeName", sMake)
        dbCommand.Parameters.AddWithValue("@Employeename", sClass)
        dbCommand.Parameters.AddWithValue("@RShopName", sLocation)
        Dim dbrs As OleDbDataReader

        dbrs = dbCommand.ExecuteReader()

        Try
        While dbrs.Read
            sTemp = CStr(dbrs.GetValue(2)) & Space(1) & CStr(dbrs.GetValue(1)) & Space(1) & CStr(dbrs.GetValue(0))
            CalendarView1.DisplayedOwners.AddRange(New String() {sTemp.ToString})
        End While
        Finally
            dbrs.Close()
            dbConnection.Close()
        End Try

        Return thisAppoinmentRecord

    End Function
    ''' <summary>
    ''' Fills the calendar with vehicle items that match class and location.
    ''' </summary>
    Private Function AddAppointmentByClassLocation(ByVal sClass As String, ByVal sLocation As String) As DevComponents.Schedule.Model.Appointment
        'clears out all of the items from the calendar currently in list
        Me.CalendarView1.DisplayedOwners.Clear()
        ' Creating a new model clears everything from the SchedulePart1 component.
        ' You can keep the existing model and remove the appointments you don't want to
        ' be displayed by using the DisplayEnabled property of the appointment objects.
        Dim calendarModel As New DevComponents.Schedule.Model.CalendarModel()
        Me.CalendarView1.CalendarModel = calendarModel

        Dim thisAppoinmentRecord As DevComponents.Schedule.Model.Appointment

        Dim sTemp As String

        Dim dbConnection As New OleDbConnection(myConnection)
        dbConnection.Open()
        Dim dbCommand As New OleDbCommand
        dbCommand = dbConnection.CreateCommand
        dbCommand.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and Employeename=?" & " and RShopName=?"
        dbCommand.Parameters.AddWithValue("@Employeename", sClass)
        dbCommand.Parameters.AddWithValue("@RShopName", sLocation)
        Dim dbrs As OleDbDataReader

        dbrs = dbCommand.ExecuteReader()

        Try
        While dbrs.Read
            sTemp = CStr(dbrs.GetValue(2)) & Space(1) & CStr(dbrs.GetValue(1)) & Space(1) & CStr(dbrs.GetValue(0))
            CalendarView1.DisplayedOwners.AddRange(New String() {sTemp.ToString})
        End While
        Finally
            dbrs.Close()
            dbConnection.Close()
        End Try

        Return thisAppoinmentRecord

    End Function
    ''' <summary>
    ''' Fills the calendar with vehicle items that match make and class.
    ''' </summary>
    Private Function AddAppointmentByMakeClass(ByVal sMake As String, ByVal sClass As String) As DevComponents.Schedule.Model.Appointment
        'clears out all of the items from the calendar currently in list
        Me.CalendarView1.DisplayedOwners.Clear()
        ' Creating a new model clears everything from the SchedulePart1 component.
        ' You can keep the existing model and remove the appointments you don't want to
        ' be displayed by using the DisplayEnabled property of the appointment objects.
        Dim calendarModel As New DevComponents.Schedule.Model.CalendarModel()
        Me.CalendarView1.CalendarModel = calendarModel

        Dim thisAppoinmentRecord As DevComponents.Schedule.Model.Appointment

        Dim sTemp As String

        Dim dbConnection As New OleDbConnection(myConnection)
        dbConnection.Open()
        Dim dbCommand As New OleDbCommand
        dbCommand = dbConnection.CreateCommand
        dbCommand.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & " and Employeename=?"
        dbCommand.Parameters.AddWithValue("@VehicleTypeName", sMake)
        dbCommand.Parameters.AddWithValue("@Employeename", sClass)
        Dim dbrs As OleDbDataReader

        dbrs = dbCommand.ExecuteReader()

        Try
        While dbrs.Read
            sTemp = CStr(dbrs.GetValue(2)) & Space(1) & CStr(dbrs.GetValue(1)) & Space(1) & CStr(dbrs.GetValue(0))
            CalendarView1.DisplayedOwners.AddRange(New String() {sTemp.ToString})
        End While
        Finally
            dbrs.Close()
            dbConnection.Close()
        End Try

        Return thisAppoinmentRecord

    End Function
    ''' <summary>
    ''' Fills the calendar with vehicle items that match make and location.
    ''' </summary>
    Private Function AddAppointmentByMakeLocation(ByVal sMake As String, ByVal sLocation As String) As DevComponents.Schedule.Model.Appointment
        'clears out all of the items from the calendar currently in list
        Me.CalendarView1.DisplayedOwners.Clear()
        ' Creating a new model clears everything from the SchedulePart1 component.
        ' You can keep the existing model and remove the appointments you don't want to
        ' be displayed by using the DisplayEnabled property of the appointment objects.
        Dim calendarModel As New DevComponents.Schedule.Model.CalendarModel()
        Me.CalendarView1.CalendarModel = calendarModel

        Dim thisAppoinmentRecord As DevComponents.Schedule.Model.Appointment

        Dim sTemp As String

        Dim dbConnection As New OleDbConnection(myConnection)
        dbConnection.Open()
        Dim dbCommand As New OleDbCommand
        dbCommand = dbConnection.CreateCommand
        dbCommand.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & " and RShopName=?"
        dbCommand.Parameters.AddWithValue("@VehicleTypeName", sMake)
        dbCommand.Parameters.AddWithValue("@RShopName", sLocation)
        Dim dbrs As OleDbDataReader

        dbrs = dbCommand.ExecuteReader()

        Try
        While dbrs.Read
            sTemp = CStr(dbrs.GetValue(2)) & Space(1) & CStr(dbrs.GetValue(1)) & Space(1) & CStr(dbrs.GetValue(0))
            CalendarView1.DisplayedOwners.AddRange(New String() {sTemp.ToString})
        End While

        Finally
            dbrs.Close()
            dbConnection.Close()
        End Try

        Return thisAppoinmentRecord

    End Function
    ''' <summary>
    ''' Fills the calendar with vehicle items that match make and model.
    ''' </summary>
    Private Function AddAppointmentByMakeModel(ByVal sMake As String, _
     ByVal sModel As String) As DevComponents.Schedule.Model.Appointment
        'clears out all of the items from the calendar currently in list
        Me.CalendarView1.DisplayedOwners.Clear()
        ' Creating a new model clears everything from the SchedulePart1 component.
        ' You can keep the existing model and remove the appointments you don't want to
        ' be displayed by using the DisplayEnabled property of the appointment objects.
        Dim calendarModel As New DevComponents.Schedule.Model.CalendarModel()
        Me.CalendarView1.CalendarModel = calendarModel

        Dim thisAppoinmentRecord As DevComponents.Schedule.Model.Appointment

        Dim sTemp As String

        Dim dbConnection As New OleDbConnection(myConnection)
        dbConnection.Open()
        Dim dbCommand As New OleDbCommand
        dbCommand = dbConnection.CreateCommand
        dbCommand.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
        "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & " and Vehicle.VehicleName=?"
        dbCommand.Parameters.AddWithValue("@VehicleTypeName", sMake)
        dbCommand.Parameters.AddWithValue("@VehicleName", sModel)
        Dim dbrs As OleDbDataReader

        dbrs = dbCommand.ExecuteReader()

        Try
        While dbrs.Read
            sTemp = CStr(dbrs.GetValue(2)) & Space(1) & CStr(dbrs.GetValue(1)) & Space(1) & CStr(dbrs.GetValue(0))
            CalendarView1.DisplayedOwners.AddRange(New String() {sTemp.ToString})
        End While
        Finally
            dbrs.Close()
            dbConnection.Close()
        End Try

        Return thisAppoinmentRecord

    End Function
    Public Sub BMShow()
        ' The list is cleared first so repeated calls do not add the repair shops twice.
        Me.ComboBox2.Items.Clear()
        Dim ecommDB As New eCommDBCall
        Dim repairshops As Collection = ecommDB.ShowRepairShop
        For Each repairshop As RepairShop In repairshops
            Me.ComboBox2.Items.Add(repairshop.RepairShopName)
        Next
        ecommDB.Class_Terminate_Renamed()
    End Sub
    Public Sub GYSDJShow()
        ' The list is cleared before refilling, so calling this again does not duplicate entries.
        Me.ComboBox1.Items.Clear()
        Dim ecommDB As New eCommDBCall
        Dim gysdjs As Collection = ecommDB.ShowGYSDJ
        For Each gysdj As GYSDJ In gysdjs
            Me.ComboBox1.Items.Add(gysdj.MC)
        Next

    End Sub
    Public Sub CLLXShow()
        ' The list is cleared before refilling. The make names added here are the text that
        ' ComboBox3_LostFocus looks up to find the type ID.
        Me.ComboBox3.Items.Clear()
        Dim ecommDB As New eCommDBCall
        Dim cllxs As Collection = ecommDB.ShowVeType
        For Each cllx As VehicleType In cllxs
            Me.ComboBox3.Items.Add(cllx.VehicleTypeName)
        Next

    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Public Sub CLLXShowByMC(ByVal sMC As String)
        ' Label7 is emptied first so that an unmatched make leaves it empty instead of holding an
        ' earlier ID.
        Label7.Text = ""
        Dim ecommDB As New eCommDBCall
        Dim cllxs As Collection = ecommDB.ShowCLLXByMC(sMC)

        For Each cllx As VehicleType In cllxs
            ' When several types match, each pass overwrites the label, so the last one returned
            ' wins.
            Label7.Text = CStr(cllx.ID)
        Next

    End Sub
    Public Sub CLMCShowByLX(ByVal sCPLXID As Int32)
        ' The list is cleared first so that models of a previously chosen make do not remain.
        Me.ComboBox4.Items.Clear()
        Dim ecommDB As New eCommDBCall
        Dim cpmcs As Collection = ecommDB.ShowCLMCByLX(sCPLXID)
        For Each cpmc As Vehicle In cpmcs
            Me.ComboBox4.Items.Add(cpmc.VehicleName)
        Next

    End Sub

    Private Sub ComboBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.LostFocus
        Try
            ' Label7 carries the type ID from this call to the next one, so this call must come
            ' first.
            CLLXShowByMC(Me.ComboBox3.Text)
            If ComboBox3.Text <> "" And Label7.Text <> "" Then
                ' If the typed make has no match, Label7 is empty, so the branch below clears
                ' ComboBox4 instead of loading models.
                CLMCShowByLX(CInt(Label7.Text))
            ElseIf ComboBox3.Text <> "" Then
                Me.ComboBox4.Items.Clear()
            End If

        Catch exp As DBConcurrencyException
            ' A concurrency error is reported the same way as any other error.
            MsgBox(exp.Message, MsgBoxStyle.Exclamation, "Message")
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Exclamation, "Message")
        End Try
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' This is the only place that reloads the calendar, and it runs only when ComboBox1's text
    ''' changes. ComboBox3 is the make, ComboBox4 the model, ComboBox1 the class and ComboBox2 the
    ''' location. Each branch tests all four boxes, so at most one branch runs per change. Some
    ''' combinations match no branch and leave the calendar as it was: all boxes empty, a model
    ''' without a make, make and model alone, and make, model and class without a location.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged

        If Me.ComboBox1.Text <> "" And Me.ComboBox2.Text <> "" And Me.ComboBox3.Text <> "" And Me.ComboBox4.Text <> "" Then
            ' Within every branch the calendar owners are loaded first, then the six Show calls
            ' run in the same order.
            AddAppointmentByMakeModelClassLocation(ComboBox3.Text, ComboBox4.Text, ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()

        End If

        If Me.ComboBox1.Text <> "" And Me.ComboBox2.Text <> "" And Me.ComboBox3.Text <> "" And Me.ComboBox4.Text = "" Then
            AddAppointmentByMakeClassLocation(ComboBox3.Text, ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()

        End If

        If Me.ComboBox1.Text <> "" And Me.ComboBox2.Text <> "" And Me.ComboBox3.Text = "" And Me.ComboBox4.Text = "" Then
            AddAppointmentByClassLocation(Me.ComboBox1.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()
        End If

        If Me.ComboBox1.Text <> "" And Me.ComboBox3.Text <> "" And Me.ComboBox2.Text = "" And Me.ComboBox4.Text = "" Then
            AddAppointmentByMakeClass(ComboBox3.Text, ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()

        End If

        If Me.ComboBox2.Text <> "" And Me.ComboBox3.Text <> "" And Me.ComboBox1.Text = "" And Me.ComboBox4.Text = "" Then
            AddAppointmentByMakeLocation(ComboBox3.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()

        End If

        If Me.ComboBox3.Text <> "" And Me.ComboBox1.Text = "" And Me.ComboBox4.Text = "" And Me.ComboBox2.Text = "" Then
            AddAppointmentByMake(ComboBox3.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()

        End If

        If Me.ComboBox1.Text <> "" And Me.ComboBox3.Text = "" And Me.ComboBox4.Text = "" And Me.ComboBox2.Text = "" Then
            AddAppointmentByClass(ComboBox1.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()

        End If

        If Me.ComboBox2.Text <> "" And Me.ComboBox1.Text = "" And Me.ComboBox4.Text = "" And Me.ComboBox3.Text = "" Then
            AddAppointmentByLocation(ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()

        End If

        If Me.ComboBox2.Text <> "" And Me.ComboBox1.Text = "" And Me.ComboBox4.Text <> "" And Me.ComboBox3.Text <> "" Then
            AddAppointmentByMakeModelLocation(ComboBox3.Text, ComboBox4.Text, ComboBox2.Text)
            ShowAgreenment()
            ShowInsurance()
            ShowBook()
            ShowReservation()
            ShowService()
            ShowOverDue()

        End If

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

    End Sub
End Class
