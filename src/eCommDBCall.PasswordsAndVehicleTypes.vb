Option Strict Off
Option Explicit On
Imports System
Imports System.Data.OleDb
Imports System.String

Partial Public Class eCommDBCall

    ''' <summary>
    ''' Sets the login name, powers and password for the employee rows whose EmployeeName equals
    ''' sEmployeeName. If several employees share that name, all of them are changed. The three SET
    ''' values come first and EmployeeName last, matching the ? order. A Nothing argument is stored
    ''' as an empty string.
    ''' </summary>
    Public Sub ModifyQX1(ByVal sEmployeeName As String, ByVal sUserN As String,
                        ByVal sPowers As String, ByVal sPassword As String)
        Dim strSQL As String
        strSQL = "update employee"
        strSQL = strSQL & " set "
        strSQL = strSQL & "UserN = ?"
        strSQL = strSQL & ",Powers = ?"
        strSQL = strSQL & ",Password = ?"
        strSQL = strSQL & " WHERE EmployeeName = ?"

        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                ' Inside this With block the dot still refers to the first command, so
                ' .CommandText reads the SQL from it. The following lines name cmdDbExec
                ' explicitly to reach the rebuilt command bound to DBConn.DBConnect.
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("usern", If(sUserN, ""))
                cmdDbExec.Parameters.AddWithValue("Powers", If(sPowers, ""))
                cmdDbExec.Parameters.AddWithValue("Password", If(sPassword, ""))
                cmdDbExec.Parameters.AddWithValue("EmployeeName", If(sEmployeeName, ""))
                ' The row count is not returned, so an EmployeeName with no match looks the same
                ' to the caller as a successful update.
                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Sub

    ''' <summary>
    ''' Changes the password for every employee row with the given UserN. Password is added before
    ''' UserN because the SET ? precedes the WHERE ?. Reversing them would look the user up by the
    ''' new password and write the user name into Password. The value is stored exactly as passed,
    ''' with no transformation in this code.
    ''' </summary>
    Public Sub ModifyMM(ByVal sUserN As String,
                        ByVal sPassword As String)
        Dim strSQL As String
        strSQL = "update employee"
        strSQL = strSQL & " set "
        strSQL = strSQL & "Password = ?"
        strSQL = strSQL & " WHERE UserN = ?"
        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("Password", If(sPassword, ""))
                cmdDbExec.Parameters.AddWithValue("usern", If(sUserN, ""))
                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Sub

    ''' <summary>
    ''' Returns the Powers value for each employee whose login is sUserN, as Employee objects with
    ''' only Powers set. The loop tests readers IsNot Nothing itself. If ExecuteReader fails, the
    ''' loop is skipped, readers.Close raises and is resumed past, and the caller receives an empty
    ''' Collection rather than Nothing. Nothing still comes back when DB_Cn_Suss is false.
    ''' </summary>
    Public Function GetPowerS(ByVal sUserN As String) As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objEmployee As Employee
        Dim objEmployees As Collection

        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            .CommandText = "Select Powers From Employee WHERE [UserN] = ?"
        End With

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            cmdDBSelect.Parameters.AddWithValue("UserN", If(sUserN, ""))
            readers = cmdDBSelect.ExecuteReader()
            objEmployees = New Collection
            Do While readers IsNot Nothing AndAlso readers.Read()
                objEmployee = New Employee
                With objEmployee
                    .Powers = CorrectStringSyntax(readers("Powers").ToString, 1)
                End With
                objEmployees.Add(objEmployee)
            Loop
            readers.Close()
            objEmployee = Nothing
            GetPowerS = objEmployees
            objEmployees = Nothing
        Else
        End If

    End Function

    ''' <summary>
    ''' Checks a login by letting the database match both UserN and Password in the WHERE clause.
    ''' The result holds one Employee per matching row, with UserN and Password filled. A Count of 0
    ''' means the pair did not match. Nothing means the query could not run or DB_Cn_Suss was false,
    ''' so a caller reading Count must first rule out Nothing. Matching follows the database's own
    ''' comparison rules for text.
    ''' </summary>
    Public Function TestPwd(ByVal sUserN As String, ByVal sPwd As String) As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objEmployee As Employee
        Dim objEmployees As Collection

        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            .CommandText = "Select UserN,password From Employee WHERE [UserN] = ? And Password = ?"
        End With

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            cmdDBSelect.Parameters.AddWithValue("UserN", If(sUserN, ""))
            ' This value binds to "Password = ?" by position; its label "Pwd" does not need to
            ' match the column name.
            cmdDBSelect.Parameters.AddWithValue("Pwd", If(sPwd, ""))
            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function
            objEmployees = New Collection
            Do While readers.Read()
                objEmployee = New Employee
                With objEmployee
                    .UserN = CorrectStringSyntax(readers("UserN").ToString, 3)
                    .Password = CorrectStringSyntax(readers("Password").ToString, 410)
                End With
                objEmployees.Add(objEmployee)
            Loop
            readers.Close()
            objEmployee = Nothing
            TestPwd = objEmployees
            objEmployees = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Returns the stored password of each employee with login sUserN, one Employee per row with
    ''' only Password set. The result is Nothing on query failure or when DB_Cn_Suss is false, and
    ''' an empty Collection for an unknown login.
    ''' </summary>
    Public Function ShowPass(ByVal sUserN As String) As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objEmployee As Employee
        Dim objEmployees As Collection

        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            .CommandText = "Select password From Employee WHERE [UserN] = ?"
        End With

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            cmdDBSelect.Parameters.AddWithValue("UserN", If(sUserN, ""))
            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function
            objEmployees = New Collection
            Do While readers.Read()
                objEmployee = New Employee
                With objEmployee
                    .Password = CorrectStringSyntax(readers("Password").ToString, 410)
                End With
                objEmployees.Add(objEmployee)
            Loop
            readers.Close()
            objEmployee = Nothing
            ShowPass = objEmployees
            objEmployees = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Lists all VehicleType rows as VehicleType objects with ID and VehicleTypeName. The
    ''' Collection is created before the DB_Cn_Suss test but becomes the result only inside it, so
    ''' the false branch still returns Nothing. A failed ExecuteReader also returns Nothing through
    ''' the early exit.
    ''' </summary>
    Public Function ShowVeType() As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objVeType As VehicleType
        Dim objVeTypes As Collection

        On Error Resume Next
        objVeTypes = New Collection
        cmdDBSelect.CommandText = "Select * from VehicleType"

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function
            Do While readers.Read()
                objVeType = New VehicleType
                With objVeType
                    .ID = CorrectStringSyntax(readers("VehicleTypeID").ToString, 401)
                    .VehicleTypeName = CorrectStringSyntax(readers("VehicleTypeName").ToString, 413)
                End With
                objVeTypes.Add(objVeType)
            Loop
            readers.Close()
            objVeType = Nothing
            ShowVeType = objVeTypes
            objVeTypes = Nothing
        Else
        End If

    End Function

    ''' <summary>
    ''' Renames the vehicle type whose VehicleTypeID matches. The name comes first and the ID
    ''' second, following the ? order. The ID is sent as a string, with Nothing replaced by empty
    ''' text.
    ''' </summary>
    Public Sub ModifyCLLX(ByVal sVehicleTypeID As String, ByVal sVehicleTypeName As String)
        Dim strSQL As String
        strSQL = "update VehicleType"
        strSQL = strSQL & " set "
        strSQL = strSQL & "VehicleTypeName = ?"
        strSQL = strSQL & " WHERE VehicleTypeID = ?"
        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("VehicleTypeName", If(sVehicleTypeName, ""))
                cmdDbExec.Parameters.AddWithValue("VehicleTypeID", If(sVehicleTypeID, ""))
                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Sub

    ''' <summary>
    ''' Looks up VehicleID values in the VehicleT table by VehicleName and wraps each one in a
    ''' VehicleType object with only ID set. Each item's ID therefore holds the value of the
    ''' VehicleID column. ShowVeIDByMC1 does the same lookup against the Vehicle table and returns
    ''' Vehicle objects.
    ''' </summary>
    Public Function ShowVeIDByMC(ByVal sMC As String) As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objVeType As VehicleType
        Dim objVeTypes As Collection

        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            .CommandText = "Select VehicleID From VehicleT WHERE [VehicleName] = ?"
        End With

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            cmdDBSelect.Parameters.AddWithValue("mc", If(sMC, ""))
            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function
            objVeTypes = New Collection
            Do While readers.Read()
                objVeType = New VehicleType
                With objVeType
                    .ID = CorrectStringSyntax(readers("VehicleID").ToString, 401)
                End With
                objVeTypes.Add(objVeType)
            Loop
            readers.Close()
            objVeType = Nothing
            ShowVeIDByMC = objVeTypes
            objVeTypes = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Looks up vehicle types by exact name and returns items shaped like those from ShowVeType. A
    ''' Count of 0 means no type carries that name. The result is Nothing on query failure or when
    ''' DB_Cn_Suss is false.
    ''' </summary>
    Public Function ShowCLLXByMC(ByVal sMC As String) As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objVeType As VehicleType
        Dim objVeTypes As Collection

        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            .CommandText = "Select * From VehicleType WHERE [VehicleTypeName] = ?"
        End With

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)

            cmdDBSelect.Parameters.AddWithValue("mc", If(sMC, ""))

            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function

            objVeTypes = New Collection
            Do While readers.Read()
                objVeType = New VehicleType
                With objVeType
                    .ID = CorrectStringSyntax(readers("VehicleTypeID").ToString, 401)
                    .VehicleTypeName = CorrectStringSyntax(readers("VehicleTypeName").ToString, 413)
                End With
                objVeTypes.Add(objVeType)
            Loop
            readers.Close()
            objVeType = Nothing
            ShowCLLXByMC = objVeTypes
            objVeTypes = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Lists the vehicles belonging to one vehicle type. The Integer ID is concatenated, so 3 gives
    ''' "... WHERE [VehicleTypeID] = 3". The results are Vehicle objects with ID, VehicleTypeID and
    ''' VehicleName. Their order is whatever the database returns, since there is no ORDER BY.
    ''' </summary>
    Public Function ShowCLMCByLX(ByVal sVehicleTypeID As Integer) As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objVeType As Vehicle
        Dim objVeTypes As Collection

        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            .CommandText = "Select VehicleID,VehicleTypeID,VehicleName From Vehicle WHERE [VehicleTypeID] = " & sVehicleTypeID
        End With

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)

            cmdDBSelect.Parameters.Add("VehicleTypeID", OleDbType.Char, 35, sVehicleTypeID)

            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function

            objVeTypes = New Collection
            Do While readers.Read()
                objVeType = New Vehicle
                With objVeType
                    .ID = CorrectStringSyntax(readers("VehicleID").ToString, 401)
                    .VehicleTypeID = CorrectStringSyntax(readers("VehicleTypeID").ToString, 450)
                    .VehicleName = CorrectStringSyntax(readers("VehicleName").ToString, 414)
                End With
                objVeTypes.Add(objVeType)
            Loop
            readers.Close()
            objVeType = Nothing
            ShowCLMCByLX = objVeTypes
            objVeTypes = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Returns one Vehicle per Vehicle row whose VehicleName equals sVehicleName, with only ID set.
    ''' More than one item means the name is shared by several vehicles, and a Count of 0 means it
    ''' is unknown.
    ''' </summary>
    Public Function ShowVeIDByMC1(ByVal sVehicleName As String) As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objVeType As Vehicle
        Dim objVeTypes As Collection

        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            .CommandText = "Select VehicleID From Vehicle WHERE [VehicleName] = ?"
        End With

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            cmdDBSelect.Parameters.AddWithValue("VehicleName", If(sVehicleName, ""))
            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function
            objVeTypes = New Collection
            Do While readers.Read()
                objVeType = New Vehicle
                With objVeType
                    .ID = CorrectStringSyntax(readers("VehicleID").ToString, 401)
                End With
                objVeTypes.Add(objVeType)
            Loop
            readers.Close()
            objVeType = Nothing
            ShowVeIDByMC1 = objVeTypes
            objVeTypes = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Finds a vehicle's type name by joining Vehicle to VehicleType on VehicleTypeID. The inner
    ''' join drops any vehicle whose VehicleTypeID has no VehicleType row, so such a vehicle yields
    ''' an empty Collection, just like an unknown name. The results are Vehicle objects with only
    ''' VehicleTypeName set.
    ''' </summary>
    Public Function ShowVeMakeByMC(ByVal sVehicleName As String) As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objVeType As Vehicle
        Dim objVeTypes As Collection

        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            ' The vbCrLf breaks and padding spaces only lay out the SQL text; the statement reads
            ' the same without them.
            .CommandText = "Select VehicleTypeName" & vbCrLf &
                "FROM      Vehicle INNER JOIN" & vbCrLf &
                "                VehicleType ON Vehicle.VehicleTypeID = VehicleType.VehicleTypeID" &
                " WHERE [VehicleName] = ?"

        End With

        If DB_Cn_Suss Then
            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            cmdDBSelect.Parameters.AddWithValue("VehicleName", If(sVehicleName, ""))
            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function
            objVeTypes = New Collection
            Do While readers.Read()
                objVeType = New Vehicle
                With objVeType
                    .VehicleTypeName = CorrectStringSyntax(readers("VehicleTypeName").ToString, 413)
                End With
                objVeTypes.Add(objVeType)
            Loop
            readers.Close()
            objVeType = Nothing
            ShowVeMakeByMC = objVeTypes
            objVeTypes = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Returns every VehicleItem SerialNumber, highest first, as VehicleItem objects with only
    ''' SerialNumber set. Collection indexes start at 1, so Item(1) holds the largest value. For a
    ''' text column that means the largest in text order: for example, "9" sorts above "10". An
    ''' empty table gives an empty Collection.
    ''' </summary>
    Public Function ShowSN() As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objVeItem As VehicleItem
        Dim objVeItems As Collection
        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            .CommandText = "Select SerialNumber From VehicleItem  order by SerialNumber desc"
        End With
        If DB_Cn_Suss Then
            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function
            objVeItems = New Collection
            Do While readers.Read()
                objVeItem = New VehicleItem
                With objVeItem
                    .SerialNumber = CorrectStringSyntax(readers("SerialNumber").ToString, 2)
                End With
                objVeItems.Add(objVeItem)
            Loop
            readers.Close()
            objVeItem = Nothing
            ShowSN = objVeItems
            objVeItems = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Adds a vehicle type with only VehicleTypeName filled. The ID is left to the database, and
    ''' callers receive Nothing because no result is assigned.
    ''' </summary>
    Public Function AddCLLX(ByVal sMC As String)
        Dim strSQL As String
        strSQL = "insert into VehicleType (VehicleTypeName)"
        strSQL = strSQL & " values ("
        strSQL = strSQL & "?"
        strSQL = strSQL & ")"

        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("mc", If(sMC, ""))
                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Function

    ''' <summary>
    ''' Deletes vehicle types by name, removing every row with that name. No statement here touches
    ''' Vehicle rows. Any vehicles still carrying a removed VehicleTypeID then drop out of
    ''' ShowVeMakeByMC's inner join.
    ''' </summary>
    Public Sub DeleteCLLX(ByVal sMC As String)

        Dim strSQL As String
        strSQL = "delete VehicleType"

        strSQL = strSQL & " WHERE VehicleTypename = ?"

        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("mc", If(sMC, ""))

                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Sub

    ''' <summary>
    ''' Inserts one vehicle with seventeen values. The column list, the seventeen ? marks and the
    ''' AddWithValue calls share one order, from VehicleTypeID to TankVol. A column added to one of
    ''' them must be added at the same position in the other two. Every value, including charges,
    ''' limits and the type ID, is sent as a string with Nothing turned into empty text. Conversion
    ''' to the column types is left to the provider and database.
    ''' </summary>
    Public Function AddCLMC(ByVal sVehicleTypeID As String,
                            ByVal sVehicleName As String,
                            ByVal sDeposit As String,
                            ByVal sDailyHireCharge As String,
                            ByVal sWeekHireCharge As String,
                            ByVal sMonthHireCharge As String,
                            ByVal sLimit As String,
                            ByVal sLimitW As String,
                            ByVal sLimitM As String,
                            ByVal sUnitPaiy As String,
                            ByVal sHourPaiy As String,
                            ByVal sDJFY As String,
                            ByVal sBXFY As String,
                            ByVal sSXFY As String,
                            ByVal sDescription As String,
                            ByVal sTypeEn As String,
                            ByVal sTankVol As String)
        Dim strSQL As String
        ' The vbCrLf and spaces inside the column list are only whitespace in the SQL.
        strSQL = "insert into Vehicle (VehicleTypeID,VehicleName,Deposit,DailyHireCharge,WeekHireCharge,MonthHireCharge," & vbCrLf &
                    "                    Limit,LimitW,LimitM,UnitPaiy,HourPaiy,DJFY,BXFY,SXFY,Description,TypeEn,TankVol)"
        strSQL = strSQL & " values ("
        strSQL = strSQL & "?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ",?"
        strSQL = strSQL & ")"

        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("VehicleTypeID", If(sVehicleTypeID, ""))
                cmdDbExec.Parameters.AddWithValue("VehicleName", If(sVehicleName, ""))
                cmdDbExec.Parameters.AddWithValue("Deposit", If(sDeposit, ""))
                cmdDbExec.Parameters.AddWithValue("DailyHireCharge", If(sDailyHireCharge, ""))
                cmdDbExec.Parameters.AddWithValue("WeekHireCharge", If(sWeekHireCharge, ""))
                cmdDbExec.Parameters.AddWithValue("MonthHireCharge", If(sMonthHireCharge, ""))
                cmdDbExec.Parameters.AddWithValue("Limit", If(sLimit, ""))
                cmdDbExec.Parameters.AddWithValue("LimitW", If(sLimitW, ""))
                cmdDbExec.Parameters.AddWithValue("LimitM", If(sLimitM, ""))
                cmdDbExec.Parameters.AddWithValue("UnitPaiy", If(sUnitPaiy, ""))
                cmdDbExec.Parameters.AddWithValue("HourPaiy", If(sHourPaiy, ""))
                cmdDbExec.Parameters.AddWithValue("DJFY", If(sDJFY, ""))
                cmdDbExec.Parameters.AddWithValue("BXFY", If(sBXFY, ""))
                cmdDbExec.Parameters.AddWithValue("SXFY", If(sSXFY, ""))
                cmdDbExec.Parameters.AddWithValue("Description", If(sDescription, ""))
                cmdDbExec.Parameters.AddWithValue("TypeEn", If(sTypeEn, ""))
                cmdDbExec.Parameters.AddWithValue("TankVol", If(sTankVol, ""))
                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Function

    ''' <summary>
    ''' Deletes vehicles by VehicleName, so every vehicle sharing that name is removed. The
    ''' affected-row count is discarded.
    ''' </summary>
    Public Sub DeleteCLMC(ByVal sMC As String)

        Dim strSQL As String
        strSQL = "delete Vehicle"

        strSQL = strSQL & " WHERE VehicleName = ?"

        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("mc", If(sMC, ""))

                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Sub

    ''' <summary>
    ''' Renames the vehicle with the given VehicleID; the new name binds to the SET ? and the ID to
    ''' the WHERE ?. Charges, limits and type are left as they are.
    ''' </summary>
    Public Sub ModifyCLMC(ByVal sVehicleID As String, ByVal sMC As String)
        Dim strSQL As String
        strSQL = "update Vehicle"
        strSQL = strSQL & " set "
        strSQL = strSQL & "VehicleName = ?"
        strSQL = strSQL & " WHERE VehicleID = ?"
        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("mc", If(sMC, ""))
                cmdDbExec.Parameters.AddWithValue("VehicleID", If(sVehicleID, ""))
                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Sub

    ''' <summary>
    ''' Renames an lx row: the lx column takes sMC in the row whose LXID equals the first argument.
    ''' The parameters are labelled "mc" and "CPLXID", but OleDb binds them by position. The first
    ''' therefore fills "lx = ?" and the second fills "LXID = ?".
    ''' </summary>
    Public Sub ModifyFWLX(ByVal sCPLXID As String, ByVal sMC As String)
        Dim strSQL As String
        strSQL = "update lx"
        strSQL = strSQL & " set "
        strSQL = strSQL & "lx = ?"
        strSQL = strSQL & " WHERE LXID = ?"
        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("mc", If(sMC, ""))
                cmdDbExec.Parameters.AddWithValue("CPLXID", If(sCPLXID, ""))
                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Sub


    ''' <summary>
    ''' Lists every lx row as LX objects, taking ID from lxID and MC from the lx column. The result
    ''' is Nothing on query failure or when DB_Cn_Suss is false, and an empty Collection for an
    ''' empty table.
    ''' </summary>
    Public Function ShowFWLX() As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objVeType As LX
        Dim objVeTypes As Collection

        On Error Resume Next
        objVeTypes = New Collection
        cmdDBSelect.CommandText = "Select * from lx"

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function
            Do While readers.Read()
                objVeType = New LX
                With objVeType
                    .ID = CorrectStringSyntax(readers("lxID").ToString, 401)
                    .MC = CorrectStringSyntax(readers("lx").ToString, 224)
                End With
                objVeTypes.Add(objVeType)
            Loop
            readers.Close()
            objVeType = Nothing
            ShowFWLX = objVeTypes
            objVeTypes = Nothing
        Else
        End If

    End Function

    ''' <summary>
    ''' Returns the lx rows whose lx column exactly equals sMC. A Count of 0 means no row carries
    ''' that text, and a Nothing argument is matched as empty text.
    ''' </summary>
    Public Function ShowFWLXByMC(ByVal sMC As String) As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objVeType As LX
        Dim objVeTypes As Collection

        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            .CommandText = "Select * From lx WHERE [lx] = ?"
        End With

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)

            cmdDBSelect.Parameters.AddWithValue("mc", If(sMC, ""))

            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function

            objVeTypes = New Collection
            Do While readers.Read()
                objVeType = New LX
                With objVeType
                    .ID = CorrectStringSyntax(readers("LXID").ToString, 401)
                    .MC = CorrectStringSyntax(readers("lx").ToString, 224)
                End With
                objVeTypes.Add(objVeType)
            Loop
            readers.Close()
            objVeType = Nothing
            ShowFWLXByMC = objVeTypes
            objVeTypes = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Lists the mc rows whose LXID equals sLXID, as MC objects with ID, LXID and MC filled. The
    ''' Integer is concatenated as digits, so 5 gives "... WHERE [LXID] = 5".
    ''' </summary>
    Public Function ShowFWMCByLX(ByVal sLXID As Integer) As Collection
        Dim cn As New OleDbConnection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objVeType As MC
        Dim objVeTypes As Collection

        On Error Resume Next
        With cmdDBSelect
            .CommandType = CommandType.Text
            .CommandText = "Select * From mc WHERE [LXID] = " & sLXID
        End With

        If DB_Cn_Suss Then

            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)

            cmdDBSelect.Parameters.Add("LXID", OleDbType.Char, 35, sLXID)

            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function

            objVeTypes = New Collection
            Do While readers.Read()
                objVeType = New MC
                With objVeType
                    .ID = CorrectStringSyntax(readers("MCID").ToString, 401)
                    .LXID = CorrectStringSyntax(readers("LXID").ToString, 222)
                    .MC = CorrectStringSyntax(readers("mc").ToString, 253)
                End With
                objVeTypes.Add(objVeType)
            Loop
            readers.Close()
            objVeType = Nothing
            ShowFWMCByLX = objVeTypes
            objVeTypes = Nothing
        Else
        End If
    End Function


    ''' <summary>
    ''' Inserts an lx row with only its lx text. The ID is left to the database, and callers receive
    ''' Nothing because no result is assigned.
    ''' </summary>
    Public Function AddLX(ByVal sMC As String)
        Dim strSQL As String
        strSQL = "insert into LX (lx)"
        strSQL = strSQL & " values ("
        strSQL = strSQL & "?"
        strSQL = strSQL & ")"

        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("mc", If(sMC, ""))
                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Function

    ''' <summary>
    ''' Deletes every lx row whose lx text equals sMC. Rows in the mc table that still refer to the
    ''' removed LXID are not touched by this method.
    ''' </summary>
    Public Sub DeleteLX(ByVal sMC As String)

        Dim strSQL As String
        strSQL = "delete LX"

        strSQL = strSQL & " WHERE lx = ?"

        Dim cmdDbExec As New OleDbCommand
        Dim prm As OleDbParameter

        If DB_Cn_Suss Then
            With cmdDbExec
                .CommandType = CommandType.Text
                .CommandText = strSQL
                cmdDbExec = New OleDbCommand(.CommandText, DBConn.DBConnect)
                cmdDbExec.Parameters.AddWithValue("mc", If(sMC, ""))

                cmdDbExec.ExecuteNonQuery()
                prm = Nothing
                cmdDbExec = Nothing
            End With
        End If
    End Sub

End Class
