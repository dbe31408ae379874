Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports DevComponents.DotNetBar.Schedule

''' <summary>
''' Rows and clicks the fleet planner tests share: a vehicle (type, model and item) with unique names,
''' statements against the stand-in, and a mouse click on a calendar as the control receives it.
''' </summary>
Friend Module Fleet
    Friend Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Friend Function Exec(db As StandIn, sql As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection(db.ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Adds one vehicle of the given make and returns its calendar owner, "plate model make".</summary>
    Friend Function AddVehicle(db As StandIn, make As String, model As String, plate As String) As String
        Dim typeId = Exec(db, "INSERT INTO VehicleType (VehicleTypeName) VALUES (@p0); SELECT SCOPE_IDENTITY()", make)
        Dim vehicleId = Exec(db, "INSERT INTO Vehicle (VehicleTypeID, VehicleName, Deposit, DailyHireCharge, WeekHireCharge, MonthHireCharge, [Limit], UnitPaiy, HourPaiy) " &
                                 "VALUES (@p0, @p1, 500, 200, 1200, 4000, 300, 1.5, 30); SELECT SCOPE_IDENTITY()", CInt(typeId), model)
        Exec(db, "INSERT INTO VehicleItem (VehicleID, SerialNumber, DatePurchased, RShopName, EmployeeName, EJWH) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
             CInt(vehicleId), plate, New Date(2020, 3, 1), "总店", "经济型", Today.AddMonths(6))
        Return plate & " " & model & " " & make
    End Function

    ''' <summary>Adds one vehicle as AddVehicle does, kept at the given shop instead of 总店.</summary>
    Friend Function AddVehicleAt(db As StandIn, make As String, model As String, shop As String) As String
        Dim plate = Unique("P")
        Dim owner = AddVehicle(db, make, model, plate)
        Exec(db, "UPDATE VehicleItem SET RShopName = @p0 WHERE SerialNumber = @p1", shop, plate)
        Return owner
    End Function

    ''' <summary>Presses, releases and clicks the given button at a point of the calendar.</summary>
    Friend Sub ClickAt(cv As CalendarView, pt As Drawing.Point, button As MouseButtons)
        Dim e As New MouseEventArgs(button, 1, pt.X, pt.Y, 0)
        For Each name As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cv, New Object() {e})
        Next
    End Sub
End Module
