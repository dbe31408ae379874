' Filters the vehicles shown as owners (columns) of CalendarView1 by the text in four combo boxes,
' and fills those combo boxes from the eCommDBCall lookups. The ComboBox1 and ComboBox3
' TextChanged handlers check which of the four boxes hold text, call the one AddAppointmentBy
' routine that matches that pattern, and then run the six Show routines. Each AddAppointmentBy
' routine clears the owner list and attaches a fresh CalendarModel. It then runs a parameterized
' OleDb query over VehicleItem, Vehicle and VehicleType using the form's myConnection string, and
' adds one owner string per returned row. Leaving ComboBox3 resolves the typed make to an ID held
' in Label7, then reloads ComboBox4 with the matching vehicle names.
Imports System.Data.OleDb
Imports DevComponents.Schedule.Model
Imports DevComponents.DotNetBar.Schedule

Partial Public Class frmBook
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows as owners the vehicle items whose type name equals sMake, whose vehicle name equals
    ''' sModel and whose RShopName equals sLocation. No value is assigned to the function result, so
    ''' callers receive Nothing.
    ''' </summary>
    Private Function AddAppointmentByMakeModelLocation(ByVal sMake As String, ByVal sModel As String, ByVal sLocation As String) As Appointment
        Dim Owner As String

        Dim myAppointment As Appointment
        ' create a new CalendarModel and attach it to the CalendarView
        CalendarView1.DisplayedOwners.Clear()

        Dim model As New CalendarModel()             ' This will be your data source
        ' Pointing the view at a new empty model drops the appointments it held before. With the
        ' owner list cleared above, the view starts empty for this filter.
        CalendarView1.CalendarModel = model

        ' A new connection is opened on each call and closed in the Finally below, so no
        ' connection stays open between filter changes.
        Dim thisConnectionV As OleDb.OleDbConnection = New OleDb.OleDbConnection(myConnection)
        thisConnectionV.Open()
        Try
        Dim vMakeModelClassLocationCmd As New OleDb.OleDbCommand
        vMakeModelClassLocationCmd = thisConnectionV.CreateCommand
        ' The filters sit in the INNER JOIN ON clause instead of a WHERE clause, which yields the
        ' same rows for inner joins. RShopName has no table prefix, so it must resolve to exactly
        ' one of the three joined tables.
        vMakeModelClassLocationCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & _
                " and Vehicle.VehicleName=? and RShopName=?"
        ' OleDb binds parameters by position and ignores the @ names, so these calls must follow
        ' the order of the ? marks: make, model, location.
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Make", sMake)
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Model", sModel)
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Location", sLocation)

        Dim vMakeModelClassLocationReader As OleDbDataReader = vMakeModelClassLocationCmd.ExecuteReader()
        While vMakeModelClassLocationReader.Read()
            ' The owner string is serial number, vehicle name and type name, in that order. A row
            ' with type "Sedan", name "Civic" and serial "A1" gives "A1 Civic Sedan". CStr throws
            ' on a NULL column, which ends the loop with an exception.
            Owner = CStr(vMakeModelClassLocationReader.GetValue(2)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(1)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(0))

            ' Each row adds one owner, so the number of owner columns equals the number of rows
            ' the query returns.
            CalendarView1.DisplayedOwners.AddRange(New String() {Owner.ToString})
        End While

        ' This close sits inside the Try, so it runs only when the loop finishes normally. The
        ' connection close in Finally runs in every case.
        vMakeModelClassLocationReader.Close()

        Finally
            thisConnectionV.Close()
        End Try

    End Function

    ''' <summary>
    ''' Same flow as AddAppointmentByMakeModelLocation, but it ignores the make and matches the
    ''' vehicle name as a substring within one shop.
    ''' </summary>
    Private Function AddAppointmentByModelLocation(ByVal sModel As String, ByVal sLocation As String) As Appointment
        Dim Owner As String

        Dim myAppointment As Appointment
        ' create a new CalendarModel and attach it to the CalendarView
        CalendarView1.DisplayedOwners.Clear()

        Dim model As New CalendarModel()             ' This will be your data source
        CalendarView1.CalendarModel = model

        Dim thisConnectionV As OleDb.OleDbConnection = New OleDb.OleDbConnection(myConnection)
        thisConnectionV.Open()
        Try
        Dim vMakeModelClassLocationCmd As New OleDb.OleDbCommand
        vMakeModelClassLocationCmd = thisConnectionV.CreateCommand
        vMakeModelClassLocationCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID " & vbCrLf & _
                "and  Vehicle.VehicleName  like ? And RShopName =?"
        ' Wrapping the value in % turns LIKE into a contains match: "Civ" becomes "%Civ%" and
        ' matches "Civic". An empty sModel becomes "%%", which matches every non-NULL name and
        ' leaves the shop as the only filter. Bind order is model, then location.
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Model", "%" & sModel & "%")
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Location", sLocation)
        ' This prints the SQL with its ? marks rather than the bound values, and only in builds
        ' where DEBUG is defined.
        Debug.Print(vMakeModelClassLocationCmd.CommandText)
        Dim vMakeModelClassLocationReader As OleDbDataReader = vMakeModelClassLocationCmd.ExecuteReader()
        While vMakeModelClassLocationReader.Read()
            Owner = CStr(vMakeModelClassLocationReader.GetValue(2)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(1)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(0))

            CalendarView1.DisplayedOwners.AddRange(New String() {Owner.ToString})
        End While

        vMakeModelClassLocationReader.Close()

        Finally
            thisConnectionV.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters by type name (sMake), by Employeename (compared with sClass) and by RShopName
    ''' (sLocation).
    ''' </summary>
    Private Function AddAppointmentByMakeClassLocation(ByVal sMake As String, ByVal sClass As String, ByVal sLocation As String) As Appointment
        Dim Owner As String

        Dim myAppointment As Appointment
        ' create a new CalendarModel and attach it to the CalendarView
        CalendarView1.DisplayedOwners.Clear()


        Dim model As New CalendarModel()             ' This will be your data source
        CalendarView1.CalendarModel = model

        Dim thisConnectionV As OleDb.OleDbConnection = New OleDb.OleDbConnection(myConnection)
        thisConnectionV.Open()
        Try
        Dim vMakeModelClassLocationCmd As New OleDb.OleDbCommand
        vMakeModelClassLocationCmd = thisConnectionV.CreateCommand
        vMakeModelClassLocationCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & _
                " and Employeename=? and RShopName=?"
        ' Positional bind order is make, class, location, matching the three ? marks in the text
        ' above.
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Make", sMake)
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Class", sClass)
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Location", sLocation)

        Dim vMakeModelClassLocationReader As OleDbDataReader = vMakeModelClassLocationCmd.ExecuteReader()
        While vMakeModelClassLocationReader.Read()
            Owner = CStr(vMakeModelClassLocationReader.GetValue(2)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(1)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(0))

            CalendarView1.DisplayedOwners.AddRange(New String() {Owner.ToString})
        End While

        vMakeModelClassLocationReader.Close()

        Finally
            thisConnectionV.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters only by Employeename and RShopName, with no condition on type name or vehicle name.
    ''' </summary>
    Private Function AddAppointmentByClassLocation(ByVal sClass As String, ByVal sLocation As String) As Appointment
        Dim Owner As String

        Dim myAppointment As Appointment
        ' create a new CalendarModel and attach it to the CalendarView
        CalendarView1.DisplayedOwners.Clear()


        Dim model As New CalendarModel()             ' This will be your data source
        CalendarView1.CalendarModel = model

        Dim thisConnectionV As OleDb.OleDbConnection = New OleDb.OleDbConnection(myConnection)
        thisConnectionV.Open()
        Dim vMakeModelClassLocationCmd As New OleDb.OleDbCommand
        vMakeModelClassLocationCmd = thisConnectionV.CreateCommand
        vMakeModelClassLocationCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and Employeename=? and RShopName=?"
        ' The class value binds to the first ? (Employeename) and the location to the second
        ' (RShopName).
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Class", sClass)
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Location", sLocation)

        Dim vMakeModelClassLocationReader As OleDbDataReader = vMakeModelClassLocationCmd.ExecuteReader()
        ' The Try begins after ExecuteReader. Its Finally closes the reader and then the
        ' connection, so an exception in Read or CStr still releases both.
        Try
        While vMakeModelClassLocationReader.Read()
            Owner = CStr(vMakeModelClassLocationReader.GetValue(2)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(1)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(0))

            CalendarView1.DisplayedOwners.AddRange(New String() {Owner.ToString})
        End While

        Finally
            vMakeModelClassLocationReader.Close()

            thisConnectionV.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters by type name and Employeename across every shop, because the SQL has no RShopName
    ''' condition.
    ''' </summary>
    Private Function AddAppointmentByMakeClass(ByVal sMake As String, ByVal sClass As String) As Appointment
        Dim Owner As String

        Dim myAppointment As Appointment
        ' create a new CalendarModel and attach it to the CalendarView
        CalendarView1.DisplayedOwners.Clear()


        Dim model As New CalendarModel()             ' This will be your data source
        CalendarView1.CalendarModel = model

        Dim thisConnectionV As OleDb.OleDbConnection = New OleDb.OleDbConnection(myConnection)
        thisConnectionV.Open()
        Dim vMakeModelClassLocationCmd As New OleDb.OleDbCommand
        vMakeModelClassLocationCmd = thisConnectionV.CreateCommand
        vMakeModelClassLocationCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & _
                " and Employeename=?"
        ' Make binds to VehicleTypeName and class binds to Employeename, in that order.
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Make", sMake)
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Class", sClass)

        Dim vMakeModelClassLocationReader As OleDbDataReader = vMakeModelClassLocationCmd.ExecuteReader()
        Try
        While vMakeModelClassLocationReader.Read()
            Owner = CStr(vMakeModelClassLocationReader.GetValue(2)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(1)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(0))

            CalendarView1.DisplayedOwners.AddRange(New String() {Owner.ToString})
        End While

        Finally
            vMakeModelClassLocationReader.Close()

            thisConnectionV.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters by type name and shop, with no condition on class or vehicle name.
    ''' </summary>
    Private Function AddAppointmentByMakeLocation(ByVal sMake As String, ByVal sLocation As String) As Appointment
        Dim Owner As String

        Dim myAppointment As Appointment
        ' create a new CalendarModel and attach it to the CalendarView
        CalendarView1.DisplayedOwners.Clear()


        Dim model As New CalendarModel()             ' This will be your data source
        CalendarView1.CalendarModel = model

        Dim thisConnectionV As OleDb.OleDbConnection = New OleDb.OleDbConnection(myConnection)
        thisConnectionV.Open()
        Dim vMakeModelClassLocationCmd As New OleDb.OleDbCommand
        vMakeModelClassLocationCmd = thisConnectionV.CreateCommand
        vMakeModelClassLocationCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & _
                " and RShopName=?"
        ' Make binds first (VehicleTypeName) and location second (RShopName).
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Make", sMake)
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Location", sLocation)

        Dim vMakeModelClassLocationReader As OleDbDataReader = vMakeModelClassLocationCmd.ExecuteReader()
        Try
        While vMakeModelClassLocationReader.Read()
            Owner = CStr(vMakeModelClassLocationReader.GetValue(2)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(1)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(0))

            CalendarView1.DisplayedOwners.AddRange(New String() {Owner.ToString})
        End While

        Finally
            vMakeModelClassLocationReader.Close()

            thisConnectionV.Close()
        End Try

    End Function
    ''' <summary>
    ''' Filters by exact type name and exact vehicle name, with no condition on shop or class.
    ''' </summary>
    Private Function AddAppointmentByMakeModel(ByVal sMake As String, ByVal sModel As String) As Appointment
        Dim Owner As String

        Dim myAppointment As Appointment
        ' create a new CalendarModel and attach it to the CalendarView
        CalendarView1.DisplayedOwners.Clear()


        Dim model As New CalendarModel()             ' This will be your data source
        CalendarView1.CalendarModel = model

        Dim thisConnectionV As OleDb.OleDbConnection = New OleDb.OleDbConnection(myConnection)
        thisConnectionV.Open()
        Dim vMakeModelClassLocationCmd As New OleDb.OleDbCommand
        vMakeModelClassLocationCmd = thisConnectionV.CreateCommand
        vMakeModelClassLocationCmd.CommandText = "SELECT VehicleType.VehicleTypeName, Vehicle.VehicleName,  VehicleItem.SerialNumber FROM  VehicleItem INNER JOIN Vehicle " & vbCrLf & _
                "ON VehicleItem.VehicleID = Vehicle.VehicleID INNER JOIN VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID and VehicleType.VehicleTypeName=?" & _
                " and Vehicle.VehicleName=?"
        ' Make binds to VehicleTypeName and model binds to VehicleName, in that order.
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Make", sMake)
        vMakeModelClassLocationCmd.Parameters.AddWithValue("@Model", sModel)

        Dim vMakeModelClassLocationReader As OleDbDataReader = vMakeModelClassLocationCmd.ExecuteReader()
        Try
        While vMakeModelClassLocationReader.Read()
            Owner = CStr(vMakeModelClassLocationReader.GetValue(2)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(1)) & Space(1) & CStr(vMakeModelClassLocationReader.GetValue(0))

            CalendarView1.DisplayedOwners.AddRange(New String() {Owner.ToString})
        End While

        Finally
            vMakeModelClassLocationReader.Close()

            thisConnectionV.Close()
        End Try

    End Function
    ''' <summary>
    ''' Loads the repair shop names into ComboBox2, whose text the TextChanged handlers pass as the
    ''' location compared with RShopName. Clearing first keeps repeated calls from adding duplicate
    ''' entries.
    ''' </summary>
    Sub BMShow()

        Me.ComboBox2.Items.Clear()

        Dim eCarDBCall As New eCommDBCall
        Dim RS As Collection = eCarDBCall.ShowRepairShop()
        Dim sRepairShopLine As RepairShop

        For Each sRepairShopLine In RS

            Me.ComboBox2.Items.Add(sRepairShopLine.RepairShopName)
        Next
        'Release memory
        eCarDBCall.Class_Terminate_Renamed()

    End Sub
    ''' <summary>
    ''' Loads the vehicle type names into ComboBox3. The handlers pass ComboBox3's text as the make,
    ''' which the queries compare with VehicleType.VehicleTypeName, so a name picked from this list
    ''' matches exactly.
    ''' </summary>
    Sub CLLXShow()
        ComboBox3.Items.Clear()
        Dim eCarDBCall As New eCommDBCall
        Dim CLLX As Collection = eCarDBCall.ShowVeType()
        Dim sCLLXLine As VehicleType
        For Each sCLLXLine In CLLX

            Me.ComboBox3.Items.Add(sCLLXLine.VehicleTypeName)
        Next


    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Looks up the vehicle types for sMC and leaves an ID in Label7 for ComboBox3_LostFocus to
    ''' read. When several types come back, each pass overwrites the label, so the last ID wins.
    ''' When none come back, the label stays empty.
    ''' </summary>
    Sub CLLXShowByMC(ByVal sMC As String)
        Dim sVelC As VehicleType
        Label7.Text = ""
        Dim eCarDBCall As New eCommDBCall

        Dim sCLLX As Collection = eCarDBCall.ShowCLLXByMC(sMC)


        For Each sVelC In sCLLX


            Label7.Text = sVelC.ID


        Next

    End Sub
    ''' <summary>
    ''' Refills ComboBox4 with the vehicle names that ShowCLMCByLX returns for the given type ID.
    ''' Clearing first removes names left over from a previous make.
    ''' </summary>
    Sub CLMCShowByLX(ByVal sCPLXID As Integer)

        ComboBox4.Items.Clear()

        Dim eCarDBCall As New eCommDBCall
        Dim RS As Collection = eCarDBCall.ShowCLMCByLX(sCPLXID)
        Dim sVelN As Vehicle

        For Each sVelN In RS

            Me.ComboBox4.Items.Add(sVelN.VehicleName)
        Next

    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs)

    End Sub


    Private Sub ComboBox1_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Picks the owner query from which boxes have text: ComboBox1 is the class, ComboBox2 the
    ''' shop, ComboBox3 the make and ComboBox4 the model. The nine If blocks test distinct patterns,
    ''' so at most one runs per change. Patterns with no block, such as all boxes empty or make and
    ''' model with neither class nor shop, leave the calendar as it was. TextChanged fires on every
    ''' edit, so typing runs one query per keystroke.
    ''' </summary>
    Private Sub ComboBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.TextChanged

        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
            ' With all four boxes filled, the arguments are passed as make, model, class, shop,
            ' which is ComboBox3, ComboBox4, ComboBox1, ComboBox2 rather than box order.
            AddAppointmentByMakeModelClassLocation(ComboBox3.Text, ComboBox4.Text, ComboBox1.Text, ComboBox2.Text)
            ' The six Show routines run only after the query has replaced the CalendarModel and
            ' rebuilt the owners, so they act on the view as it was just reset.
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()


        End If

        ' Model is empty here, so the query uses make, class and shop.
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClassLocation(ComboBox3.Text, ComboBox1.Text, ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()


        End If
        ' Only class and shop are filled.
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByClassLocation(ComboBox1.Text, ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()


        End If

        ' Class and make are filled, with no shop, so the query spans every shop.
        If ComboBox1.Text <> "" And ComboBox3.Text <> "" And ComboBox2.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClass(ComboBox3.Text, ComboBox1.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()

        End If

        ' Make and shop are filled, with no class or model.
        If ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeLocation(ComboBox3.Text, ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()

        End If

        ' Only the make is filled.
        If ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByMake(ComboBox3.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()

        End If

        ' Only the class is filled.
        If ComboBox1.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByClass(ComboBox1.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()

        End If

        ' Only the shop is filled.
        If ComboBox2.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox3.Text = "" Then
            AddAppointmentByLocation(ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()

        End If
        If ComboBox2.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text <> "" And ComboBox3.Text <> "" Then
            ' This branch covers make, model and shop with no class. The shop text is passed as
            ' the location.
            AddAppointmentByMakeModelLocation(ComboBox3.Text, ComboBox4.Text, ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()

        End If
    End Sub

    ''' <summary>
    ''' Order matters here: CLLXShowByMC must set Label7 before CLMCShowByLX reads it. If the typed
    ''' make matches no type, Label7 stays empty and CInt("") throws InvalidCastException. The
    ''' general Catch then shows that message, and ComboBox4 is not reloaded.
    ''' </summary>
    Private Sub ComboBox3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.LostFocus
        Try
            Call CLLXShowByMC(ComboBox3.Text)
            ' An empty make skips the model reload, so ComboBox4 keeps its previous list.
            If ComboBox3.Text <> "" Then
                Call CLMCShowByLX(CInt(Label7.Text))
            End If

        Catch db As DBConcurrencyException
            ' DBConcurrencyException derives from Exception, so this Catch must stay before the
            ' general one or it is never reached.
            MsgBox(db.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")

        End Try
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Runs the same nine-pattern table as ComboBox3_TextChanged, so changing the class refreshes
    ''' the calendar just as changing the make does. A change to either table must be copied to the
    ''' other to keep them in step.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged

        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
            ' All four boxes are filled, and the argument order is make, model, class, shop.
            AddAppointmentByMakeModelClassLocation(ComboBox3.Text, ComboBox4.Text, ComboBox1.Text, ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()
        End If

        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClassLocation(ComboBox3.Text, ComboBox1.Text, ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()
        End If
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByClassLocation(ComboBox1.Text, ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()
        End If

        If ComboBox1.Text <> "" And ComboBox3.Text <> "" And ComboBox2.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeClass(ComboBox3.Text, ComboBox1.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()
        End If

        If ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" Then
            AddAppointmentByMakeLocation(ComboBox3.Text, ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()
        End If

        If ComboBox3.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByMake(ComboBox3.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()
        End If

        If ComboBox1.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" And ComboBox2.Text = "" Then
            AddAppointmentByClass(ComboBox1.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()
        End If

        If ComboBox2.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text = "" And ComboBox3.Text = "" Then
            AddAppointmentByLocation(ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()
        End If
        If ComboBox2.Text <> "" And ComboBox1.Text = "" And ComboBox4.Text <> "" And ComboBox3.Text <> "" Then
            ' Make, model and shop are filled without a class, the same case as the last block of
            ' ComboBox3_TextChanged.
            AddAppointmentByMakeModelLocation(ComboBox3.Text, ComboBox4.Text, ComboBox2.Text)
            Call ShowAgreenment()
            Call ShowInsurance()
            Call ShowBook()
            Call ShowReservation()
            Call ShowService()
            Call ShowOverDue()
        End If

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

    End Sub

End Class
