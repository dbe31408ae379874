Imports System.Data.OleDb
Partial Public Class eCommDBCall
    ''' <summary>
    ''' Connection holder whose DBConnect is handed to every command built in this class. None of
    ''' these methods opens or closes it, and an OleDbCommand can only execute on an open
    ''' connection, so it must be open before any of them is called.
    ''' </summary>
    Private DBConn As ConnectDB
    ''' <summary>
    ''' Every method here reads this flag before touching the database. When it is False, nothing is
    ''' executed: the Show functions return Nothing instead of a collection, and the Add, Modify and
    ''' Delete methods do nothing and raise nothing.
    ''' </summary>
    Private DB_Cn_Suss As Boolean

    ''' <summary>
    ''' sStr is a whole SQL statement, not a filter value, and it is executed as given. Every row it
    ''' returns becomes an Employee in a new Collection. The result is Nothing when the flag is
    ''' False or the reader could not be opened. It is an empty Collection when the query finds no
    ''' rows, so callers must test for both.
    ''' </summary>
    Public Function ShowEmployeeByWN(ByVal sStr As String) As Collection
        Dim ThisConnection As New OleDb.OleDbConnection
        Dim MyReader As OleDbDataReader
        Dim DBCmd1 As New OleDbCommand

        ' With Resume Next, a failing statement is skipped instead of raised. If ExecuteReader
        ' throws, MyReader keeps its initial Nothing, and the check below turns that into an early
        ' exit with a Nothing result.
        On Error Resume Next

        DBCmd1.CommandType = CommandType.Text
        DBCmd1.CommandText = sStr
        If Me.DB_Cn_Suss = True Then
            ' The command prepared above is replaced by a new one with the same text, this time
            ' bound to the shared connection.
            DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)
            DBCmd1.Parameters.Add("sstr", OleDbType.Char, 215, sStr)
            MyReader = DBCmd1.ExecuteReader
            If MyReader Is Nothing Then Exit Function

            Dim NewCol As New Collection
            Dim NewEmployee As Employee
            ' Columns are read by name. Because of Resume Next, a column missing from the caller's
            ' query makes only that one assignment fail. The matching property keeps its default
            ' and the row is still added.
            Do While MyReader.Read
                NewEmployee = New Employee
                With NewEmployee
                    ' Every value passes through CorrectStringSyntax with a number chosen per
                    ' column. When adding a field, reuse the number that the existing readers pass
                    ' for the same column; every ...ID column in this class passes 401.
                    .ID = CorrectStringSyntax(MyReader("EmployeeID").ToString, 401)
                    .EmployeeName = CorrectStringSyntax(MyReader("EmployeeName").ToString, 400)
                    .Address = CorrectStringSyntax(MyReader("Address").ToString, 421)
                    .License = CorrectStringSyntax(MyReader("License").ToString, 399)
                    .Card = CorrectStringSyntax(MyReader("Card").ToString, 405)
                    .Phone = CorrectStringSyntax(MyReader("Phone").ToString, 408)
                    .Sex = CorrectStringSyntax(MyReader("Sex").ToString, 438)
                    .PyTime = CorrectStringSyntax(MyReader("PyTime").ToString, 437)
                    .Age = CorrectStringSyntax(MyReader("Age").ToString, 397)
                    .Degreen = CorrectStringSyntax(MyReader("Degreen").ToString, 339)
                    .EType = CorrectStringSyntax(MyReader("EType").ToString, 337)
                    .Descri = CorrectStringSyntax(MyReader("Descri").ToString, 386)
                    .Posi = CorrectStringSyntax(MyReader("Posi").ToString, 333)
                    .Status = CorrectStringSyntax(MyReader("Status").ToString, 426)
                    .Logo = CorrectStringSyntax(MyReader("Logo").ToString, 340)
                    .Password = CorrectStringSyntax(MyReader("Password").ToString, 410)
                    .PMiaoShu = CorrectStringSyntax(MyReader("PMiaoShu").ToString, 342)
                    ' Items are added without a key, so the Collection can only be walked, or
                    ' indexed by position from 1, in the order the reader returned the rows.
                    NewCol.Add(Item:=NewEmployee)
                End With
            Loop
            ' While a data reader is open, its connection is busy serving it. Closing it here lets
            ' the next method run its own command on the shared connection.
            MyReader.Close()
            NewEmployee = Nothing

            ' The caller receives this same Collection object. Setting the local NewCol to Nothing
            ' afterwards does not empty or release what was returned.
            ShowEmployeeByWN = NewCol
            NewCol = Nothing
        Else
            'Connect databaes failue
        End If
    End Function


    ''' <summary>
    ''' Returns every Employee row with all seventeen mapped properties through ShowEmployeeByWN. It
    ''' therefore shares that method's Nothing and empty-collection results.
    ''' </summary>
    Public Function ShowEmployee() As Collection
        ShowEmployee = ShowEmployeeByWN("Select * From Employee")
    End Function

    ''' <summary>
    ''' Finds employees whose EmployeeName equals the given text exactly. Two employees with the
    ''' same name give two items. It fills only ID, EmployeeName, Powers, Status, UserN and
    ''' Password, and every other Employee property stays at its default. Use ShowEmployee when the
    ''' full record is needed.
    ''' </summary>
    Public Function ShowEmployeeByNM(ByVal sEmployeeName As String) As Collection
        Dim ThisConnection As New OleDb.OleDbConnection
        Dim MyReader As OleDbDataReader
        Dim DBCmd1 As New OleDbCommand

        On Error Resume Next

        DBCmd1.CommandType = CommandType.Text
        ' The name goes into the statement as a quoted literal, with each single quote doubled so
        ' it stays inside the literal. For example, O'Neil becomes WHERE [EmployeeName]
        ' ='O''Neil'.
        DBCmd1.CommandText = "Select * From Employee" & _
                             " WHERE [EmployeeName] ='" & Replace(sEmployeeName, "'", "''") & "'"
        If Me.DB_Cn_Suss = True Then
            DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)
            DBCmd1.Parameters.Add("EmployeeName", OleDbType.Char, 15, sEmployeeName)
            MyReader = DBCmd1.ExecuteReader
            If MyReader Is Nothing Then Exit Function

            Dim NewCol As New Collection
            Dim NewEmployee As Employee
            Do While MyReader.Read
                NewEmployee = New Employee
                With NewEmployee
                    .ID = CorrectStringSyntax(MyReader("EmployeeID").ToString, 401)
                    .EmployeeName = CorrectStringSyntax(MyReader("EmployeeName").ToString, 400)
                    ' Powers and UserN are filled only by this reader. ShowEmployeeByWN leaves
                    ' both at their defaults.
                    .Powers = CorrectStringSyntax(MyReader("Powers").ToString, 1)
                    .Status = CorrectStringSyntax(MyReader("Status").ToString, 426)
                    .UserN = CorrectStringSyntax(MyReader("UserN").ToString, 3)
                    .Password = CorrectStringSyntax(MyReader("Password").ToString, 410)
                    NewCol.Add(Item:=NewEmployee)
                End With
            Loop
            MyReader.Close()
            NewEmployee = Nothing

            ShowEmployeeByNM = NewCol
            NewCol = Nothing
        Else
            'Connect databaes failue
        End If
    End Function

    ''' <summary>
    ''' Inserts one Employee row from twelve values written into the SQL text. Status, Logo,
    ''' Password and any other unlisted columns are not supplied, so the database decides their
    ''' values. There is no error handler here, so a failing insert raises to the caller. The
    ''' function assigns no return value, so its result is Nothing whether or not the row was
    ''' written.
    ''' </summary>
    Public Function AddEmployee(ByVal sEmployeeName As String, ByVal sAddress As String, ByVal sLicense As String, ByVal sCard As String, ByVal sPhone As String, _
                                 ByVal sSex As String, ByVal sAge As String, ByVal sPyTime As Date, _
                                 ByVal sDegreen As String, ByVal sDescri As String, ByVal sEType As String, ByVal sPosi As String) As Object
        ' The column list and the values appended below must stay in the same order. Here Sex
        ' comes before Age, matching the parameter order sSex, sAge.
        Dim MySQL As String = "insert into employee (EmployeeName,address,License,Card,Phone,Sex,Age,PyTime,Degreen,Descri,EType,Posi)"
        MySQL &= " values ("
        MySQL = MySQL & "'" & Replace(sEmployeeName, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sAddress, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sLicense, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sCard, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sPhone, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sSex, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sAge, "'", "''") & "'"
        ' sPyTime is a Date, and concatenation turns it into text using the current culture's date
        ' format. The time part is appended when it is not midnight. Unlike the string values, it
        ' does not go through Replace.
        MySQL = MySQL & ",'" & sPyTime & "'"
        MySQL = MySQL & ",'" & Replace(sDegreen, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sDescri, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sEType, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sPosi, "'", "''") & "'"
        MySQL &= ")"

        Dim DBCmd1 As New OleDbCommand

        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("EmployeeName", OleDbType.Char, 30, sEmployeeName)
                DBCmd1.Parameters.Add("Address", OleDbType.Char, 50, sAddress)
                DBCmd1.Parameters.Add("License", OleDbType.Char, 50, sLicense)
                DBCmd1.Parameters.Add("Card", OleDbType.Char, 30, sCard)
                DBCmd1.Parameters.Add("Phone", OleDbType.Char, 30, sPhone)
                DBCmd1.Parameters.Add("Sex", OleDbType.Char, 50, sSex)
                DBCmd1.Parameters.Add("Age", OleDbType.Char, 30, sAge)
                DBCmd1.Parameters.Add("PyTime", OleDbType.Char, 50, sPyTime)
                DBCmd1.Parameters.Add("Degreen", OleDbType.Char, 10, sDegreen)
                DBCmd1.Parameters.Add("Descri", OleDbType.WChar, 100, sDescri)
                DBCmd1.Parameters.Add("EType", OleDbType.Char, 100, sEType)
                DBCmd1.Parameters.Add("Posi", OleDbType.Char, 30, sPosi)

                ' Runs the insert on the shared connection. Any database error raised here
                ' propagates out of the function.
                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing


            End With

        Else
            'Connect databaes failue
        End If

    End Function

    ''' <summary>
    ''' Overwrites every listed column of one Employee row at once. A caller changing a single field
    ''' must still pass the current values of all the others, because an empty string stores an
    ''' empty value rather than leaving the column alone. Age comes before Sex in this parameter
    ''' list, the reverse of AddEmployee, and PyTime arrives as a String that is quoted like the
    ''' rest. Errors raise to the caller.
    ''' </summary>
    Public Sub ModifyEmployee(ByVal sEmployeeID As String, ByVal sEmployeeName As String, ByVal sAddress As String, ByVal sLicense As String, ByVal sCard As String, ByVal sPhone As String, _
                              ByVal sAge As String, ByVal sSex As String, ByVal sPyTime As String, ByVal sDegreen As String, ByVal sDescri As String, ByVal sEType As String, ByVal sStatus As String, ByVal sPosi As String)

        Dim MySQL As String = "update employee"
        MySQL &= " set "
        MySQL = MySQL & "EmployeeName" & " = '" & Replace(sEmployeeName, "'", "''") & "'"
        MySQL = MySQL & ",address" & " = '" & Replace(sAddress, "'", "''") & "'"
        MySQL = MySQL & ",License" & " = '" & Replace(sLicense, "'", "''") & "'"
        MySQL = MySQL & ",Card" & " = '" & Replace(sCard, "'", "''") & "'"
        MySQL = MySQL & ",Phone" & " = '" & Replace(sPhone, "'", "''") & "'"
        ' Age is written as quoted text, like every value in this statement except the ID in the
        ' WHERE clause.
        MySQL = MySQL & ",Age" & " = '" & Replace(sAge, "'", "''") & "'"
        MySQL = MySQL & ",Sex" & " = '" & Replace(sSex, "'", "''") & "'"
        MySQL = MySQL & ",PyTime" & " = '" & Replace(sPyTime, "'", "''") & "'"
        MySQL = MySQL & ",Degreen" & " = '" & Replace(sDegreen, "'", "''") & "'"
        MySQL = MySQL & ",Descri" & " = '" & Replace(sDescri, "'", "''") & "'"
        MySQL = MySQL & ",EType" & " = '" & Replace(sEType, "'", "''") & "'"
        MySQL = MySQL & ",Status" & " = '" & Replace(sStatus, "'", "''") & "'"
        MySQL = MySQL & ",Posi" & " = '" & Replace(sPosi, "'", "''") & "'"
        ' Val reads the leading number of the ID text and stops at the first character it cannot
        ' use. Both "42" and "42abc" give 42, while "" or "abc" give 0, so the update then targets
        ' rows whose EmployeeID is 0.
        MySQL = MySQL & " WHERE EmployeeID" & " = " & Val(sEmployeeID)

        Dim DBCmd1 As New OleDbCommand
        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("EmployeeID", OleDbType.Char, 10, sEmployeeID)
                DBCmd1.Parameters.Add("EmployeeName", OleDbType.Char, 30, sEmployeeName)
                DBCmd1.Parameters.Add("Address", OleDbType.Char, 50, sAddress)
                DBCmd1.Parameters.Add("License", OleDbType.Char, 50, sLicense)
                DBCmd1.Parameters.Add("Card", OleDbType.Char, 30, sCard)
                DBCmd1.Parameters.Add("Phone", OleDbType.Char, 30, sPhone)
                DBCmd1.Parameters.Add("Age", OleDbType.Char, 30, sAge)
                DBCmd1.Parameters.Add("Sex", OleDbType.Char, 50, sSex)
                DBCmd1.Parameters.Add("PyTime", OleDbType.Char, 50, sPyTime)
                DBCmd1.Parameters.Add("Degreen", OleDbType.Char, 50, sDegreen)
                DBCmd1.Parameters.Add("Descri", OleDbType.Char, 100, sDescri)
                DBCmd1.Parameters.Add("EType", OleDbType.Char, 100, sEType)
                DBCmd1.Parameters.Add("Status", OleDbType.Char, 10, sStatus)
                DBCmd1.Parameters.Add("Posi", OleDbType.Char, 30, sPosi)

                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If

    End Sub
    ''' <summary>
    ''' Reads every row of the bm table into BM objects holding ID, BH, MC, Phone and FZR. The
    ''' result is Nothing when the flag is False or the reader fails, otherwise a Collection that
    ''' may be empty. The collection is created before the flag check but is returned only from the
    ''' connected branch.
    ''' </summary>
    Public Function ShowBM() As Collection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objBM As BM
        Dim objBMs As Collection

        On Error Resume Next
        objBMs = New Collection
        cmdDBSelect.CommandText = "Select * from bm"

        ' The flag is tested directly instead of being compared with True; both forms behave the
        ' same.
        If DB_Cn_Suss Then
            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function
            Do While readers.Read()
                objBM = New BM
                With objBM
                    .ID = CorrectStringSyntax(readers("bmID").ToString, 401)
                    .BH = CorrectStringSyntax(readers("BH").ToString, 401)
                    .MC = CorrectStringSyntax(readers("MC").ToString, 253)
                    .Phone = CorrectStringSyntax(readers("Phone").ToString, 408)
                    .FZR = CorrectStringSyntax(readers("FZR").ToString, 451)
                End With
                ' The item is added without a key, so its position follows the row order from the
                ' reader.
                objBMs.Add(objBM)
            Loop
            readers.Close()
            objBM = Nothing
            ShowBM = objBMs
            objBMs = Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns each RepairShop row as an object holding only its ID and RepairShopName. It gives
    ''' the same Nothing and empty-collection results as ShowBM.
    ''' </summary>
    Public Function ShowRepairShop() As Collection
        Dim readers As OleDbDataReader
        Dim cmdDBSelect As New OleDbCommand
        Dim objRepairShop As RepairShop
        Dim objRepairShops As Collection

        On Error Resume Next
        objRepairShops = New Collection
        cmdDBSelect.CommandText = "Select * from RepairShop"

        If DB_Cn_Suss Then
            cmdDBSelect = New OleDbCommand(cmdDBSelect.CommandText, DBConn.DBConnect)
            readers = cmdDBSelect.ExecuteReader()
            If readers Is Nothing Then Exit Function
            Do While readers.Read()
                objRepairShop = New RepairShop
                With objRepairShop
                    .ID = CorrectStringSyntax(readers("RepairShopID").ToString, 401)
                    .RepairShopName = CorrectStringSyntax(readers("RepairShopName").ToString, 253)
                End With
                objRepairShops.Add(objRepairShop)
            Loop
            readers.Close()
            objRepairShop = Nothing
            ShowRepairShop = objRepairShops
            objRepairShops = Nothing
        End If
    End Function

    ''' <summary>
    ''' Deletes the bm rows whose bmID equals the numeric value of sBMID. Val turns "15" into 15 and
    ''' a non-numeric string into 0. Deleting an ID that does not exist runs without error and
    ''' removes nothing. There is no error handler, so database errors reach the caller.
    ''' </summary>
    Public Sub DeleteBM(ByVal sBMID As String)

        Dim MySQL As String = "delete  from bm"
        MySQL = MySQL & " WHERE bmID" & " = " & Val(sBMID)

        Dim DBCmd1 As New OleDbCommand
        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("bmID", OleDbType.Char, 10, sBMID)


                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If

    End Sub

    ''' <summary>
    ''' Removes the employee rows whose EmployeeID equals Val(sEmployeeID). For "7", the statement
    ''' becomes delete  from employee WHERE EmployeeID = 7. Database errors are raised to the
    ''' caller.
    ''' </summary>
    Public Sub DeleteEmployee(ByVal sEmployeeID As String)

        Dim MySQL As String = "delete  from employee"
        MySQL = MySQL & " WHERE EmployeeID" & " = " & Val(sEmployeeID)

        Dim DBCmd1 As New OleDbCommand
        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("EmployeeID", OleDbType.Char, 10, sEmployeeID)


                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If

    End Sub
    ''' <summary>
    ''' Deletes by mc text rather than by an ID, so every ck row carrying exactly that text is
    ''' removed, not just one. Single quotes are doubled as in the other text filters.
    ''' </summary>
    Public Sub DeleteCK(ByVal sMC As String)

        Dim MySQL As String = "delete from ck"
        MySQL = MySQL & " WHERE mc = '" & Replace(sMC, "'", "''") & "'"

        Dim DBCmd1 As New OleDbCommand
        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("mc", OleDbType.Char, 30, sMC)


                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If

    End Sub

    'Bank ZHXX
    Public Function ShowZHXX() As Collection
        ' Reads every zhxx row, YE included, into ZHXX objects. The result is Nothing when the
        ' flag is False or the reader fails, otherwise a Collection that may be empty.
        Dim MyReader As OleDbDataReader
        Dim DBCmd1 As New OleDbCommand

        On Error Resume Next

        Dim NewCol As New Collection

        DBCmd1.CommandText = "Select * from zhxx"
        If Me.DB_Cn_Suss = True Then
            DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

            MyReader = DBCmd1.ExecuteReader
            If MyReader Is Nothing Then Exit Function

            Dim NewZHXX As ZHXX
            Do While MyReader.Read
                NewZHXX = New ZHXX
                With NewZHXX
                    .ID = CorrectStringSyntax(MyReader("zhxxID").ToString, 401)
                    .BH = CorrectStringSyntax(MyReader("bh").ToString, 207)
                    .MC = CorrectStringSyntax(MyReader("mc").ToString, 253)
                    .ZH = CorrectStringSyntax(MyReader("zh").ToString, 254)
                    .Descri = CorrectStringSyntax(MyReader("Descri").ToString, 386)
                    .YE = CorrectStringSyntax(MyReader("YE").ToString, 255)


                    NewCol.Add(Item:=NewZHXX)
                End With
            Loop
            MyReader.Close()
            NewZHXX = Nothing

            ShowZHXX = NewCol
            NewCol = Nothing
        Else
            'Connect databaes failue
        End If
    End Function

    ''' <summary>
    ''' Returns the zhxx rows whose zhxxID equals the given number. The Short parameter limits IDs
    ''' to -32768 through 32767, and a larger value fails in conversion at the call, before this
    ''' method runs. Unlike ShowZHXX and ShowZHXXByMC, this reader does not fill YE, so that
    ''' property keeps its default on the returned objects.
    ''' </summary>
    Public Function ShowZHXXByID(ByVal sZHXXID As Short) As Collection
        Dim ThisConnection As New OleDb.OleDbConnection
        Dim MyReader As OleDbDataReader
        Dim DBCmd1 As New OleDbCommand

        On Error Resume Next

        DBCmd1.CommandType = CommandType.Text
        ' The Short is concatenated as plain digits without quotes; for example, 12 gives WHERE
        ' [zhxxID] = 12.
        DBCmd1.CommandText = "Select * From zhxx" & _
                             " WHERE [zhxxID] = " & sZHXXID

        If Me.DB_Cn_Suss = True Then
            DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)
            DBCmd1.Parameters.Add("zhxxID", OleDbType.Char, 15, sZHXXID)
            MyReader = DBCmd1.ExecuteReader
            If MyReader Is Nothing Then Exit Function

            Dim NewCol As New Collection
            Dim NewZHXX As ZHXX
            Do While MyReader.Read
                NewZHXX = New ZHXX
                With NewZHXX
                    .ID = CorrectStringSyntax(MyReader("zhxxID").ToString, 401)
                    .BH = CorrectStringSyntax(MyReader("bh").ToString, 207)
                    .MC = CorrectStringSyntax(MyReader("mc").ToString, 253)
                    .ZH = CorrectStringSyntax(MyReader("zh").ToString, 254)
                    .Descri = CorrectStringSyntax(MyReader("Descri").ToString, 386)

                    NewCol.Add(Item:=NewZHXX)
                End With
            Loop
            MyReader.Close()
            NewZHXX = Nothing

            ShowZHXXByID = NewCol
            NewCol = Nothing
        Else
            'Connect databaes failue
        End If
    End Function
    ''' <summary>
    ''' Filters zhxx by exact mc text, with single quotes doubled. It fills the same six properties
    ''' as ShowZHXX, YE included, and several rows sharing one mc all come back.
    ''' </summary>
    Public Function ShowZHXXByMC(ByVal sMC As String) As Collection
        Dim ThisConnection As New OleDb.OleDbConnection
        Dim MyReader As OleDbDataReader
        Dim DBCmd1 As New OleDbCommand


        On Error Resume Next

        DBCmd1.CommandType = CommandType.Text
        DBCmd1.CommandText = "Select * From zhxx" & _
                             " WHERE [mc] = '" & Replace(sMC, "'", "''") & "'"

        If Me.DB_Cn_Suss = True Then
            DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)
            DBCmd1.Parameters.Add("mc", OleDbType.Char, 35, sMC)
            MyReader = DBCmd1.ExecuteReader
            If MyReader Is Nothing Then Exit Function

            Dim NewCol As New Collection
            Dim NewZHXX As ZHXX
            Do While MyReader.Read
                NewZHXX = New ZHXX
                With NewZHXX
                    .ID = CorrectStringSyntax(MyReader("zhxxID").ToString, 401)
                    .BH = CorrectStringSyntax(MyReader("bh").ToString, 207)
                    .MC = CorrectStringSyntax(MyReader("mc").ToString, 253)
                    .ZH = CorrectStringSyntax(MyReader("zh").ToString, 254)
                    .Descri = CorrectStringSyntax(MyReader("Descri").ToString, 386)
                    .YE = CorrectStringSyntax(MyReader("YE").ToString, 255)
                    NewCol.Add(Item:=NewZHXX)
                End With
            Loop
            MyReader.Close()
            NewZHXX = Nothing

            ShowZHXXByMC = NewCol
            NewCol = Nothing
        Else
            'Connect databaes failue
        End If

    End Function

    ''' <summary>
    ''' Changes only the status column of the hire rows chosen by Val(sHireID). For "7" and "done",
    ''' the text becomes update hire set  status = 'done' WHERE hireID = 7. Errors raise to the
    ''' caller.
    ''' </summary>
    Public Sub ModifyHireZT(ByVal sHireID As String, ByVal sStatus As String)

        Dim MySQL As String = "update hire"
        MySQL &= " set "
        MySQL = MySQL & " status = '" & Replace(sStatus, "'", "''") & "'"
        MySQL = MySQL & " WHERE hireID" & " = " & Val(sHireID)

        ' Writes the finished statement to the debug output. Calls on Debug are compiled only when
        ' the DEBUG constant is defined, so release builds skip this line.
        Debug.Print(MySQL)


        Dim DBCmd1 As New OleDbCommand
        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("hireID", OleDbType.Char, 10, sHireID)
                DBCmd1.Parameters.Add("Status", OleDbType.Char, 30, sStatus)

                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If

    End Sub
    ''' <summary>
    ''' Rewrites bh, mc, zh and Descri of the zhxx row found by Val(sZHXXID). YE is not part of the
    ''' statement, so any value already stored there is kept.
    ''' </summary>
    Public Sub ModifyZHXX(ByVal sZHXXID As String, ByVal sBH As String, ByVal sMC As String, ByVal sZH As String, ByVal sDescri As String)

        Dim MySQL As String = "update zhxx"
        MySQL &= " set "
        ' Each value is quoted with its single quotes doubled. An empty string stores empty text
        ' rather than leaving the column unchanged.
        MySQL = MySQL & "bh" & " = '" & Replace(sBH, "'", "''") & "'"
        MySQL = MySQL & ",mc" & " = '" & Replace(sMC, "'", "''") & "'"
        MySQL = MySQL & ",zh" & " = '" & Replace(sZH, "'", "''") & "'"
        MySQL = MySQL & ",Descri" & " = '" & Replace(sDescri, "'", "''") & "'"

        MySQL = MySQL & " WHERE zhxxID" & " = " & Val(sZHXXID)

        Debug.Print(MySQL)


        Dim DBCmd1 As New OleDbCommand
        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("zhxxID", OleDbType.Char, 10, sZHXXID)
                DBCmd1.Parameters.Add("bh", OleDbType.Char, 30, sBH)
                DBCmd1.Parameters.Add("mc", OleDbType.Char, 50, sMC)
                DBCmd1.Parameters.Add("zh", OleDbType.Char, 50, sZH)
                DBCmd1.Parameters.Add("descri", OleDbType.Char, 30, sDescri)

                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If

    End Sub
    ''' <summary>
    ''' Inserts a zhxx row from four text values. YE is not in the column list, so its value is left
    ''' to the database. The function sets no result and therefore returns Nothing. Errors raise to
    ''' the caller.
    ''' </summary>
    Public Function AddZHXX(ByVal sBH As String, ByVal sMC As String, ByVal sZH As String, ByVal sDescri As String) As Object
        Dim MySQL As String = "insert into zhxx (bh,mc,zh,descri)"
        MySQL &= " values ("
        MySQL = MySQL & "'" & Replace(sBH, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sMC, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sZH, "'", "''") & "'"
        MySQL = MySQL & ",'" & Replace(sDescri, "'", "''") & "'"
        MySQL &= ")"

        Dim DBCmd1 As New OleDbCommand

        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("bh", OleDbType.Char, 30, sBH)
                DBCmd1.Parameters.Add("mc", OleDbType.Char, 50, sMC)
                DBCmd1.Parameters.Add("zh", OleDbType.Char, 50, sZH)
                DBCmd1.Parameters.Add("descri", OleDbType.Char, 30, sDescri)

                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing


            End With
        Else
            'Connect databaes failue
        End If


    End Function
    ''' <summary>
    ''' Deletes the zhxx rows whose zhxxID equals Val(sZHXXID), where a non-numeric ID becomes 0.
    ''' Errors are not caught here.
    ''' </summary>
    Public Sub DeleteZHXX(ByVal sZHXXID As String)

        Dim MySQL As String = "delete zhxx"
        MySQL = MySQL & " WHERE zhxxID" & " = " & Val(sZHXXID)

        Dim DBCmd1 As New OleDbCommand
        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("zhxxID", OleDbType.Char, 10, sZHXXID)

                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If

    End Sub
    'gysly
    Public Function ShowGYSLY() As Collection
        ' Reads every gysly row into GYSLaiY objects carrying only ID and mc. It returns Nothing
        ' or a possibly empty Collection under the same conditions as the other Show functions.
        Dim MyReader As OleDbDataReader
        Dim DBCmd1 As New OleDbCommand

        On Error Resume Next

        Dim NewCol As New Collection

        DBCmd1.CommandText = "Select * from gysly"
        If Me.DB_Cn_Suss = True Then
            DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

            MyReader = DBCmd1.ExecuteReader
            If MyReader Is Nothing Then Exit Function

            Dim NewGYSLY As GYSLaiY
            Do While MyReader.Read
                NewGYSLY = New GYSLaiY
                With NewGYSLY
                    .ID = CorrectStringSyntax(MyReader("gyslyID").ToString, 401)
                    .MC = CorrectStringSyntax(MyReader("mc").ToString, 253)


                    NewCol.Add(Item:=NewGYSLY)
                End With
            Loop
            MyReader.Close()
            NewGYSLY = Nothing

            ShowGYSLY = NewCol
            NewCol = Nothing
        Else
            'Connect databaes failue
        End If
    End Function

    ''' <summary>
    ''' Same shape as ShowGYSLY, over the gysdj table, producing GYSDJ objects with ID and mc.
    ''' </summary>
    Public Function ShowGYSDJ() As Collection
        Dim MyReader As OleDbDataReader
        Dim DBCmd1 As New OleDbCommand

        On Error Resume Next

        Dim NewCol As New Collection

        DBCmd1.CommandText = "Select * from gysdj"
        If Me.DB_Cn_Suss = True Then
            DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

            MyReader = DBCmd1.ExecuteReader
            If MyReader Is Nothing Then Exit Function

            Dim NewGYSDJ As GYSDJ
            Do While MyReader.Read
                NewGYSDJ = New GYSDJ
                With NewGYSDJ
                    .ID = CorrectStringSyntax(MyReader("gysdjID").ToString, 401)
                    .MC = CorrectStringSyntax(MyReader("mc").ToString, 253)


                    NewCol.Add(Item:=NewGYSDJ)
                End With
            Loop
            MyReader.Close()
            NewGYSDJ = Nothing

            ShowGYSDJ = NewCol
            NewCol = Nothing
        Else
            'Connect databaes failue
        End If
    End Function
    ''' <summary>
    ''' Same shape again, over the gyslx table, producing GYSLX objects with ID and mc.
    ''' </summary>
    Public Function ShowGYSLX() As Collection
        Dim MyReader As OleDbDataReader
        Dim DBCmd1 As New OleDbCommand

        On Error Resume Next

        Dim NewCol As New Collection

        DBCmd1.CommandText = "Select * from gyslx"
        If Me.DB_Cn_Suss = True Then
            DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

            MyReader = DBCmd1.ExecuteReader
            If MyReader Is Nothing Then Exit Function

            Dim NewGYSLX As GYSLX
            Do While MyReader.Read
                NewGYSLX = New GYSLX
                With NewGYSLX
                    .ID = CorrectStringSyntax(MyReader("gyslxID").ToString, 401)
                    .MC = CorrectStringSyntax(MyReader("mc").ToString, 253)


                    NewCol.Add(Item:=NewGYSLX)
                End With
            Loop
            MyReader.Close()
            NewGYSLX = Nothing

            ShowGYSLX = NewCol
            NewCol = Nothing
        Else
            'Connect databaes failue
        End If
    End Function
    ''' <summary>
    ''' Adds one gysly row holding only mc. Nothing here checks whether that mc already exists.
    ''' Calling it twice with the same text gives two rows unless the database rejects duplicates,
    ''' and DeleteGYSLY would then remove both. The result is always Nothing.
    ''' </summary>
    Public Function AddGYSLY(ByVal sMC As String) As Object
        Dim MySQL As String = "insert into gysly (mc)"
        MySQL &= " values ("
        MySQL = MySQL & "'" & Replace(sMC, "'", "''") & "'"
        MySQL &= ")"

        Dim DBCmd1 As New OleDbCommand

        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("mc", OleDbType.Char, 50, sMC)
                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If
    End Function
    ''' <summary>
    ''' Adds one gysdj row holding only mc, with the same duplicate behaviour as AddGYSLY;
    ''' DeleteGYSDJ removes rows by that same text.
    ''' </summary>
    Public Function AddGYSDJ(ByVal sMC As String) As Object
        Dim MySQL As String = "insert into gysdj (mc)"
        MySQL &= " values ("
        MySQL = MySQL & "'" & Replace(sMC, "'", "''") & "'"
        MySQL &= ")"

        Dim DBCmd1 As New OleDbCommand

        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("mc", OleDbType.Char, 50, sMC)
                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If
    End Function
    ''' <summary>
    ''' Adds one gyslx row holding only mc; DeleteGYSLX removes every row carrying that text.
    ''' </summary>
    Public Function AddGYSLX(ByVal sMC As String) As Object
        Dim MySQL As String = "insert into gyslx (mc)"
        MySQL &= " values ("
        MySQL = MySQL & "'" & Replace(sMC, "'", "''") & "'"
        MySQL &= ")"

        Dim DBCmd1 As New OleDbCommand

        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("mc", OleDbType.Char, 50, sMC)
                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If
    End Function
    ''' <summary>
    ''' Removes every gysly row whose mc matches exactly, with single quotes doubled; for example,
    ''' A'B becomes WHERE mc = 'A''B'. No match means no change and no error.
    ''' </summary>
    Public Sub DeleteGYSLY(ByVal sMC As String)

        Dim MySQL As String = "delete  from gysly"
        MySQL = MySQL & " WHERE mc = '" & Replace(sMC, "'", "''") & "'"


        Dim DBCmd1 As New OleDbCommand
        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("mc", OleDbType.Char, 30, sMC)

                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If

    End Sub

    ''' <summary>
    ''' Removes every gysdj row whose mc matches the given text exactly. Database errors raise to
    ''' the caller.
    ''' </summary>
    Public Sub DeleteGYSDJ(ByVal sMC As String)

        Dim MySQL As String = "delete  from gysdj"
        MySQL = MySQL & " WHERE mc = '" & Replace(sMC, "'", "''") & "'"


        Dim DBCmd1 As New OleDbCommand
        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("mc", OleDbType.Char, 30, sMC)

                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If

    End Sub
    ''' <summary>
    ''' Removes every gyslx row whose mc matches the given text exactly. Database errors raise to
    ''' the caller.
    ''' </summary>
    Public Sub DeleteGYSLX(ByVal sMC As String)

        Dim MySQL As String = "delete  from gyslx"
        MySQL = MySQL & " WHERE mc = '" & Replace(sMC, "'", "''") & "'"


        Dim DBCmd1 As New OleDbCommand
        If Me.DB_Cn_Suss = True Then
            With DBCmd1
                .CommandType = CommandType.Text
                .CommandText = MySQL

                DBCmd1 = New System.Data.OleDb.OleDbCommand(DBCmd1.CommandText, Me.DBConn.DBConnect)

                DBCmd1.Parameters.Add("mc", OleDbType.Char, 30, sMC)

                DBCmd1.ExecuteNonQuery()

                DBCmd1 = Nothing

            End With
        Else
            'Connect databaes failue
        End If

    End Sub

End Class
