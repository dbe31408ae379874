Imports System.Data.OleDb

Partial Public Class eCommDBCall

#Region "GlobalVariables"
#End Region

#Region "采购询价单"

    ''' <summary>
    ''' Inserts one header row into cgxjd. Each argument is bound to a positional ? placeholder, and
    ''' a Nothing argument is stored as an empty string rather than a database null. The row's ID
    ''' and Status are not in the column list, so they get whatever the table supplies. The Function
    ''' declares no return type and never assigns its name, so it returns Nothing on every path.
    ''' Nothing runs when DB_Cn_Suss is False. No error handler is present, so a failed insert
    ''' raises to the caller.
    ''' </summary>
    Public Function AddCGXJ( _
            ByVal sBH As String _
            , ByVal sDateOn As String _
            , ByVal sBM As String _
            , ByVal sGLDD As String _
            , ByVal sDateOff As String _
            , ByVal sGYS As String _
            , ByVal sEmployee As String _
            , ByVal sSHR As String _
            , ByVal sDescri As String _
            )

        Dim SQL As String
        ' These nine columns must stay in the same order as the nine AddWithValue calls below,
        ' because OleDb matches values to ? markers by position, not by name.
        SQL = "insert into cgxjd (bh,DateOn,bm,gldd,DateOff,GYS,Employee,shr,descri)"

        ' One ? for each listed column; nine in total. Adding a column means adding a placeholder
        ' here and a parameter below in the matching position.
        SQL = SQL + " values ("
        SQL = SQL & "?"
        SQL = SQL & ",?"
        SQL = SQL & ",?"
        SQL = SQL & ",?"
        SQL = SQL & ",?"
        SQL = SQL & ",?"
        SQL = SQL & ",?"
        SQL = SQL & ",?"
        SQL = SQL & ",?"
        SQL = SQL + ")"

        ' Debug.Print is compiled only into DEBUG builds, so the SQL text is echoed to the
        ' debugger there and nowhere in release builds.
        System.Diagnostics.Debug.Print(SQL)
        Dim DBCmd As OleDbCommand
        DBCmd = New OleDbCommand

        ' DB_Cn_Suss gates all database work; when it is False, the method silently does nothing.
        If DB_Cn_Suss = True Then
            DBCmd.CommandType = CommandType.Text
            DBCmd.CommandText = SQL

            ' The first command only held the SQL text. It is replaced by a new command bound to
            ' the shared DBConn.DBConnect connection, so any setting made on the first command,
            ' such as CommandType, does not carry over.
            DBCmd = New OleDbCommand(DBCmd.CommandText, DBConn.DBConnect)

            ' If(x, "") swaps a Nothing argument for an empty string. An empty date field is
            ' therefore sent as "" and left for the provider to convert or reject.
            DBCmd.Parameters.AddWithValue("bh", If(sBH, ""))
            DBCmd.Parameters.AddWithValue("DateOn", If(sDateOn, ""))
            DBCmd.Parameters.AddWithValue("bm", If(sBM, ""))
            DBCmd.Parameters.AddWithValue("GLDD", If(sGLDD, ""))
            DBCmd.Parameters.AddWithValue("DateOff", If(sDateOff, ""))
            DBCmd.Parameters.AddWithValue("GYS", If(sGYS, ""))
            DBCmd.Parameters.AddWithValue("Employee", If(sEmployee, ""))
            DBCmd.Parameters.AddWithValue("shr", If(sSHR, ""))
            DBCmd.Parameters.AddWithValue("descri", If(sDescri, ""))

            ' The affected-row count is discarded, so the caller cannot tell whether the insert
            ' took effect except by querying again.
            DBCmd.ExecuteNonQuery()

            Dim daP As OleDbParameter = Nothing
            DBCmd = Nothing
        End If
    End Function

    ''' <summary>
    ''' Deletes the cgxjd header row whose cgxjdID equals the given value. The ID is passed as a
    ''' string, and any conversion to the column's type is left to the provider. Item rows in cgxjnr
    ''' are not touched here; DeleteCGXJNRByGLDD removes those separately.
    ''' </summary>
    Public Sub DeleteCGXJ(ByVal sCGXJDID As String)
        Dim SQL As String
        SQL = "delete  from cgxjd"
        SQL = SQL + " WHERE cgxjdID = ?"

        Dim DBCmd As OleDbCommand
        DBCmd = New OleDbCommand

        If DB_Cn_Suss = True Then
            DBCmd.CommandType = CommandType.Text
            DBCmd.CommandText = SQL

            DBCmd = New OleDbCommand(DBCmd.CommandText, DBConn.DBConnect)

            ' This is the only placeholder, so the parameter name has no effect on binding. A
            ' Nothing ID becomes "", which matches no row unless the provider treats "" as a valid
            ' key.
            DBCmd.Parameters.AddWithValue("cgxjdID", If(sCGXJDID, ""))
            DBCmd.ExecuteNonQuery()

            Dim daP As OleDbParameter = Nothing
            DBCmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Deletes every cgxjnr item row whose bh column equals the argument. One call can remove zero,
    ''' one or many rows.
    ''' </summary>
    Public Sub DeleteCGXJNRByGLDD(ByVal sGLDD As String)
        Dim SQL As String
        SQL = "delete  from cgxjnr"
        SQL = SQL + " WHERE bh = ?"

        Dim DBCmd As OleDbCommand
        DBCmd = New OleDbCommand

        If DB_Cn_Suss = True Then
            DBCmd.CommandType = CommandType.Text
            DBCmd.CommandText = SQL

            DBCmd = New OleDbCommand(DBCmd.CommandText, DBConn.DBConnect)

            ' The parameter is named gldd, but OleDb binds by position, so this value fills the
            ' single ? in "WHERE bh = ?". The name has no effect on which column is compared.
            DBCmd.Parameters.AddWithValue("gldd", If(sGLDD, ""))
            DBCmd.ExecuteNonQuery()

            Dim daP As OleDbParameter = Nothing
            DBCmd = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Deletes a single cgxjnr item row by its cgxjnrID. It follows the same guard-and-bind pattern
    ''' as DeleteCGXJ.
    ''' </summary>
    Public Sub DeleteCGXJNR(ByVal sCGXJNRID As String)
        Dim SQL As String
        SQL = "delete  from cgxjnr"
        SQL = SQL + " WHERE cgxjnrID = ?"

        Dim DBCmd As OleDbCommand
        DBCmd = New OleDbCommand

        If DB_Cn_Suss = True Then
            DBCmd.CommandType = CommandType.Text
            DBCmd.CommandText = SQL

            DBCmd = New OleDbCommand(DBCmd.CommandText, DBConn.DBConnect)

            DBCmd.Parameters.AddWithValue("cgxjnrID", If(sCGXJNRID, ""))
            DBCmd.ExecuteNonQuery()

            Dim daP As OleDbParameter = Nothing
            DBCmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Overwrites all nine editable columns of one cgxjd row, chosen by cgxjdID. Columns cannot be
    ''' updated selectively: a Nothing argument writes "" over the stored value. Status is not in
    ''' the SET list, so it is only changed through CGXJDSH.
    ''' </summary>
    Public Sub ModifyCGXJ(ByVal sCGXJDID As String _
            , ByVal sBH As String _
            , ByVal sDateOn As String _
            , ByVal sBM As String _
            , ByVal sGLDD As String _
            , ByVal sDateOff As String _
            , ByVal sGYS As String _
            , ByVal sEmployee As String _
            , ByVal sSHR As String _
            , ByVal sDescri As String)

        Dim SQL As String
        SQL = "update cgxjd"
        SQL = SQL + " set "
        SQL = SQL & "bh = ?"
        SQL = SQL & ",dateon = ?"
        SQL = SQL & ",bm = ?"
        SQL = SQL & ",gldd = ?"
        SQL = SQL & ",dateoff = ?"
        SQL = SQL & ",gys = ?"
        SQL = SQL & ",employee = ?"
        SQL = SQL & ",shr = ?"
        SQL = SQL & ",descri = ?"
        ' The WHERE placeholder comes after the nine SET placeholders. It is therefore the tenth
        ' positional slot, and the key must be bound last.
        SQL = SQL + " WHERE cgxjdID = ?"

        Dim DBCmd As OleDbCommand
        DBCmd = New OleDbCommand

        If DB_Cn_Suss = True Then
            DBCmd.CommandType = CommandType.Text
            DBCmd.CommandText = SQL

            DBCmd = New OleDbCommand(DBCmd.CommandText, DBConn.DBConnect)

            DBCmd.Parameters.AddWithValue("bh", If(sBH, ""))
            DBCmd.Parameters.AddWithValue("DateOn", If(sDateOn, ""))
            DBCmd.Parameters.AddWithValue("bm", If(sBM, ""))
            DBCmd.Parameters.AddWithValue("GLDD", If(sGLDD, ""))
            DBCmd.Parameters.AddWithValue("DateOff", If(sDateOff, ""))
            DBCmd.Parameters.AddWithValue("GYS", If(sGYS, ""))
            DBCmd.Parameters.AddWithValue("Employee", If(sEmployee, ""))
            DBCmd.Parameters.AddWithValue("shr", If(sSHR, ""))
            DBCmd.Parameters.AddWithValue("descri", If(sDescri, ""))
            ' Ten parameters in all. Positions 1 to 9 feed the SET list in order bh, dateon, bm,
            ' gldd, dateoff, gys, employee, shr, descri, and position 10 feeds cgxjdID. Moving
            ' this line earlier would shift every value into the wrong column.
            DBCmd.Parameters.AddWithValue("cgxjdID", If(sCGXJDID, ""))
            DBCmd.ExecuteNonQuery()

            Dim daP As OleDbParameter = Nothing
            DBCmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Overwrites every editable column of one cgxjnr item row, chosen by cgxjnrID. Price, ShuiL
    ''' and ZongE arrive as strings, so converting them to numbers is left to the provider. No total
    ''' is computed here; ZongE is stored exactly as given.
    ''' </summary>
    Public Sub ModifyCGXJNR(ByVal sCGXJNRID As String _
            , ByVal sBH As String _
            , ByVal sMC As String _
            , ByVal sBM As String _
            , ByVal sGLDD As String _
            , ByVal sGuiG As String _
            , ByVal sPrice As String _
            , ByVal sShuiL As String _
            , ByVal sZongE As String _
            , ByVal sDescri As String)

        Dim SQL As String
        SQL = "update cgxjNR"
        SQL = SQL + " set "
        SQL = SQL & "bh = ?"
        SQL = SQL & ",mc = ?"
        SQL = SQL & ",bm = ?"
        SQL = SQL & ",gldd = ?"
        SQL = SQL & ",guig = ?"
        SQL = SQL & ",price = ?"
        SQL = SQL & ",shuil = ?"
        SQL = SQL & ",zonge = ?"
        SQL = SQL & ",descri = ?"
        SQL = SQL + " WHERE cgxjnrID = ?"

        Dim DBCmd As OleDbCommand
        DBCmd = New OleDbCommand

        If DB_Cn_Suss = True Then
            DBCmd.CommandType = CommandType.Text
            DBCmd.CommandText = SQL

            DBCmd = New OleDbCommand(DBCmd.CommandText, DBConn.DBConnect)

            DBCmd.Parameters.AddWithValue("bh", If(sBH, ""))
            DBCmd.Parameters.AddWithValue("mc", If(sMC, ""))
            DBCmd.Parameters.AddWithValue("bm", If(sBM, ""))
            DBCmd.Parameters.AddWithValue("GLDD", If(sGLDD, ""))
            DBCmd.Parameters.AddWithValue("GuiG", If(sGuiG, ""))
            DBCmd.Parameters.AddWithValue("Price", If(sPrice, ""))
            DBCmd.Parameters.AddWithValue("ShuiL", If(sShuiL, ""))
            DBCmd.Parameters.AddWithValue("ZongE", If(sZongE, ""))
            DBCmd.Parameters.AddWithValue("descri", If(sDescri, ""))
            ' The key is bound tenth to match the trailing "WHERE cgxjnrID = ?".
            DBCmd.Parameters.AddWithValue("cgxjnrID", If(sCGXJNRID, ""))
            DBCmd.ExecuteNonQuery()

            Dim daP As OleDbParameter = Nothing
            DBCmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Reads every cgxjd row into a new Collection of CGXJD objects, one object per row, in the
    ''' order the reader returns them (the query has no ORDER BY). It returns Nothing if DB_Cn_Suss
    ''' is False or if the reader could not be opened. With no rows it returns an empty Collection.
    ''' </summary>
    Public Function ShowCGXJ() As Collection
        ' On Error Resume Next makes any failing statement be skipped, not raised. A column that
        ' is missing or fails conversion leaves that property at its default, while the object is
        ' still added.
        On Error Resume Next
        Dim collData As New Collection
        Dim rs As OleDbDataReader
        Dim DBCmd As OleDbCommand
        DBCmd = New OleDbCommand

        DBCmd.CommandText = "Select * from cgxjd"

        If DB_Cn_Suss = True Then

            DBCmd = New OleDbCommand(DBCmd.CommandText, DBConn.DBConnect)
            rs = DBCmd.ExecuteReader
            ' If ExecuteReader failed, the error was skipped and rs stays Nothing. This exit then
            ' returns Nothing before any property access is tried.
            If rs Is Nothing Then Exit Function
            Dim pObject As CGXJD = Nothing

            While rs.Read

                pObject = New CGXJD()

                ' Each column value goes through CorrectStringSyntax with a per-column number. The
                ' same number is used for a given column in every reader in this file, for example
                ' 207 for bh and 386 for Descri, so keep new readers consistent.
                pObject.ID = CorrectStringSyntax(rs("cgxjdID").ToString, 401)
                pObject.BH = CorrectStringSyntax(rs("bh").ToString, 207)
                pObject.BM = CorrectStringSyntax(rs("BM").ToString, 10)
                pObject.SHR = CorrectStringSyntax(rs("SHR").ToString, 9)
                pObject.GYS = CorrectStringSyntax(rs("GYS").ToString, 8)
                pObject.DateOn = CorrectStringSyntax(rs("DateOn").ToString, 431)
                pObject.DateOff = CorrectStringSyntax(rs("DateOff").ToString, 429)
                pObject.Descri = CorrectStringSyntax(rs("Descri").ToString, 386)
                pObject.Employee = CorrectStringSyntax(rs("Employee").ToString, 278)
                pObject.GLDD = CorrectStringSyntax(rs("GLDD").ToString, 7)
                ' Status is read here although AddCGXJ never writes it. It is set only by CGXJDSH,
                ' so newly inserted rows show whatever the table holds by default.
                pObject.Status = CorrectStringSyntax(rs("Status").ToString, 426)

                collData.Add(pObject)

            End While
            rs.Close()
            pObject = Nothing

            ' Assigning the function name sets the return value. Clearing the local variable
            ' afterwards only drops that local reference; the returned Collection is unaffected.
            ShowCGXJ = collData
            collData = Nothing
        Else
            'DB not available
        End If
    End Function
    ''' <summary>
    ''' Returns a Collection of CGXJD objects for rows whose CGXJDID matches. It normally holds zero
    ''' or one item, but the caller still gets a Collection and must check Count. The untyped
    ''' argument is turned into a string with CStr before binding.
    ''' </summary>
    Public Function ShowCGXJByID(ByVal sCGXJDID) As Collection
        Dim cnObject As New OleDbConnection
        Dim dataReader As OleDbDataReader
        Dim command As OleDbCommand = New OleDbCommand
        On Error Resume Next

        command.CommandType = CommandType.Text
        command.CommandText = "Select * From CGXJD WHERE [CGXJDID] = ?"

        If DB_Cn_Suss = True Then

            command = New OleDbCommand(command.CommandText, DBConn.DBConnect)
            ' This is the one ? in the query, so the CStr value fills the CGXJDID comparison
            ' whatever the parameter is named.
            command.Parameters.AddWithValue("CGXJDID", CStr(sCGXJDID))
            dataReader = command.ExecuteReader
            If dataReader Is Nothing Then Exit Function

            Dim validData As New Collection
            Dim pObject As CGXJD = Nothing

            While dataReader.Read

                pObject = New CGXJD()

                pObject.ID = CorrectStringSyntax(dataReader("cgxjdID").ToString, 401)
                pObject.BH = CorrectStringSyntax(dataReader("bh").ToString, 207)
                pObject.BM = CorrectStringSyntax(dataReader("BM").ToString, 10)
                pObject.SHR = CorrectStringSyntax(dataReader("SHR").ToString, 9)
                pObject.GYS = CorrectStringSyntax(dataReader("GYS").ToString, 8)
                pObject.DateOn = CorrectStringSyntax(dataReader("DateOn").ToString, 431)
                pObject.DateOff = CorrectStringSyntax(dataReader("DateOff").ToString, 429)
                pObject.Descri = CorrectStringSyntax(dataReader("Descri").ToString, 386)
                pObject.Employee = CorrectStringSyntax(dataReader("Employee").ToString, 278)
                pObject.GLDD = CorrectStringSyntax(dataReader("GLDD").ToString, 7)
                pObject.Status = CorrectStringSyntax(dataReader("Status").ToString, 426)

                validData.Add(pObject)

            End While
            dataReader.Close()
            pObject = Nothing

            ShowCGXJByID = validData
            validData = Nothing
        Else
            'DB not available
        End If
    End Function

    ''' <summary>
    ''' Runs caller-supplied SQL text and maps each returned row to a CGXJD. The same string is also
    ''' bound as a parameter, so if the text contains a ? placeholder, that marker receives the SQL
    ''' text itself as its value. The result set must expose every column read below, or the skipped
    ''' errors leave those properties unset.
    ''' </summary>
    Public Function ShowCGXJByWN(ByVal sStr) As Collection
        Dim cnObject As New OleDbConnection
        Dim dataReader As OleDbDataReader
        Dim command As OleDbCommand = New OleDbCommand
        On Error Resume Next

        command.CommandType = CommandType.Text
        command.CommandText = CStr(sStr)

        If DB_Cn_Suss = True Then

            command = New OleDbCommand(command.CommandText, DBConn.DBConnect)
            ' Declared as OleDbType.Char with size 215. With no ? in the text, the parameter is
            ' simply unused.
            command.Parameters.Add("str", OleDbType.Char, 215, CStr(sStr))
            dataReader = command.ExecuteReader
            If dataReader Is Nothing Then Exit Function

            Dim validData As New Collection
            Dim pObject As CGXJD = Nothing

            While dataReader.Read

                pObject = New CGXJD()

                pObject.ID = CorrectStringSyntax(dataReader("cgxjdID").ToString, 401)
                pObject.BH = CorrectStringSyntax(dataReader("bh").ToString, 207)
                pObject.BM = CorrectStringSyntax(dataReader("BM").ToString, 10)
                pObject.SHR = CorrectStringSyntax(dataReader("SHR").ToString, 9)
                pObject.GYS = CorrectStringSyntax(dataReader("GYS").ToString, 8)
                pObject.DateOn = CorrectStringSyntax(dataReader("DateOn").ToString, 431)
                pObject.DateOff = CorrectStringSyntax(dataReader("DateOff").ToString, 429)
                pObject.Descri = CorrectStringSyntax(dataReader("Descri").ToString, 386)
                pObject.Employee = CorrectStringSyntax(dataReader("Employee").ToString, 278)
                pObject.GLDD = CorrectStringSyntax(dataReader("GLDD").ToString, 7)
                pObject.Status = CorrectStringSyntax(dataReader("Status").ToString, 426)

                validData.Add(pObject)

            End While
            dataReader.Close()
            pObject = Nothing

            ShowCGXJByWN = validData
            validData = Nothing
        Else
            'DB not available
        End If
    End Function


    ''' <summary>
    ''' Reads every cgxjnr item row into a Collection of CGXJNR objects, with the same
    ''' Nothing-on-failure and empty-on-no-rows behaviour as ShowCGXJ.
    ''' </summary>
    Public Function ShowCGXNR() As Collection
        On Error Resume Next
        Dim collData As New Collection
        Dim rs As OleDbDataReader
        Dim DBCmd As OleDbCommand
        DBCmd = New OleDbCommand

        DBCmd.CommandText = "Select * from cgxjnr"

        If DB_Cn_Suss = True Then

            DBCmd = New OleDbCommand(DBCmd.CommandText, DBConn.DBConnect)
            rs = DBCmd.ExecuteReader
            If rs Is Nothing Then Exit Function
            Dim pObject As CGXJNR = Nothing

            While rs.Read

                pObject = New CGXJNR()

                pObject.ID = CorrectStringSyntax(rs("cgxjnrID").ToString, 401)
                pObject.BH = CorrectStringSyntax(rs("bh").ToString, 207)
                pObject.BM = CorrectStringSyntax(rs("BM").ToString, 10)
                pObject.GuiG = CorrectStringSyntax(rs("GuiG").ToString, 29)
                pObject.Price = CorrectStringSyntax(rs("Price").ToString, 390)
                pObject.ShuiL = CorrectStringSyntax(rs("ShuiL").ToString, 6)
                pObject.ZongE = CorrectStringSyntax(rs("ZongE").ToString, 381)
                pObject.Descri = CorrectStringSyntax(rs("Descri").ToString, 386)
                pObject.MC = CorrectStringSyntax(rs("MC").ToString, 253)
                pObject.GLDD = CorrectStringSyntax(rs("GLDD").ToString, 7)

                collData.Add(pObject)

            End While
            rs.Close()
            pObject = Nothing

            ShowCGXNR = collData
            collData = Nothing
        Else
            'DB not available
        End If
    End Function
    ''' <summary>
    ''' Looks up cgxjnr rows whose CGXJnrID matches the argument and returns them as CGXJNR objects
    ''' in a Collection. Callers wanting one item read index 1, because VB Collections are 1-based,
    ''' after checking Count.
    ''' </summary>
    Public Function ShowCGXJNRByID(ByVal sCGXJNRID) As Collection
        Dim cnObject As New OleDbConnection
        Dim dataReader As OleDbDataReader
        Dim command As OleDbCommand = New OleDbCommand
        On Error Resume Next

        command.CommandType = CommandType.Text
        command.CommandText = "Select * From CGXJnr WHERE [CGXJnrID] = ?"

        If DB_Cn_Suss = True Then

            command = New OleDbCommand(command.CommandText, DBConn.DBConnect)
            command.Parameters.AddWithValue("CGXJnrID", CStr(sCGXJNRID))
            dataReader = command.ExecuteReader
            If dataReader Is Nothing Then Exit Function

            Dim validData As New Collection
            Dim pObject As CGXJNR = Nothing

            While dataReader.Read

                pObject = New CGXJNR()

                pObject.ID = CorrectStringSyntax(dataReader("cgxjnrID").ToString, 401)
                pObject.BH = CorrectStringSyntax(dataReader("bh").ToString, 207)
                pObject.BM = CorrectStringSyntax(dataReader("BM").ToString, 10)
                pObject.GuiG = CorrectStringSyntax(dataReader("GuiG").ToString, 29)
                pObject.Price = CorrectStringSyntax(dataReader("Price").ToString, 390)
                pObject.ShuiL = CorrectStringSyntax(dataReader("ShuiL").ToString, 6)
                pObject.ZongE = CorrectStringSyntax(dataReader("ZongE").ToString, 381)
                pObject.Descri = CorrectStringSyntax(dataReader("Descri").ToString, 386)
                pObject.MC = CorrectStringSyntax(dataReader("MC").ToString, 253)
                pObject.GLDD = CorrectStringSyntax(dataReader("GLDD").ToString, 7)

                validData.Add(pObject)

            End While
            dataReader.Close()
            pObject = Nothing

            ShowCGXJNRByID = validData
            validData = Nothing
        Else
            'DB not available
        End If
    End Function

    ''' <summary>
    ''' Runs caller-supplied SQL against the item table and maps each row to a CGXJNR. As with
    ''' ShowCGXJByWN, the SQL string is also bound to any ? it contains.
    ''' </summary>
    Public Function ShowCGXJNRByWN(ByVal sStr) As Collection
        Dim cnObject As New OleDbConnection
        Dim dataReader As OleDbDataReader
        Dim command As OleDbCommand = New OleDbCommand
        On Error Resume Next

        command.CommandType = CommandType.Text
        command.CommandText = CStr(sStr)

        If DB_Cn_Suss = True Then

            command = New OleDbCommand(command.CommandText, DBConn.DBConnect)
            command.Parameters.Add("str", OleDbType.Char, 215, CStr(sStr))
            dataReader = command.ExecuteReader
            If dataReader Is Nothing Then Exit Function

            Dim validData As New Collection
            Dim pObject As CGXJNR = Nothing

            While dataReader.Read

                pObject = New CGXJNR()

                ' Unlike the other item readers, this one takes the ID from a column named
                ' cgsnrID. The caller's query must return that column name for ID to be filled;
                ' otherwise the error is skipped and ID stays unset.
                pObject.ID = CorrectStringSyntax(dataReader("cgsnrID").ToString, 401)
                pObject.BH = CorrectStringSyntax(dataReader("bh").ToString, 207)
                pObject.BM = CorrectStringSyntax(dataReader("BM").ToString, 10)
                pObject.GuiG = CorrectStringSyntax(dataReader("GuiG").ToString, 29)
                pObject.Price = CorrectStringSyntax(dataReader("Price").ToString, 390)
                pObject.ShuiL = CorrectStringSyntax(dataReader("ShuiL").ToString, 6)
                pObject.ZongE = CorrectStringSyntax(dataReader("ZongE").ToString, 381)
                pObject.Descri = CorrectStringSyntax(dataReader("Descri").ToString, 386)
                pObject.MC = CorrectStringSyntax(dataReader("MC").ToString, 253)
                pObject.GLDD = CorrectStringSyntax(dataReader("GLDD").ToString, 7)

                validData.Add(pObject)

            End While
            dataReader.Close()
            pObject = Nothing

            ShowCGXJNRByWN = validData
            validData = Nothing
        Else
            'DB not available
        End If
    End Function
    ''' <summary>
    ''' Returns the cgxjnr item rows whose gldd column equals the argument, mapped to CGXJNR
    ''' objects. This filters on gldd, whereas DeleteCGXJNRByGLDD removes rows by bh. A caller
    ''' deleting what it listed here must pass a value that also matches bh.
    ''' </summary>
    Public Function ShowCGXJNRByBH(ByVal sGLDD) As Collection
        Dim cnObject As New OleDbConnection
        Dim dataReader As OleDbDataReader
        Dim command As OleDbCommand = New OleDbCommand
        On Error Resume Next

        command.CommandType = CommandType.Text
        command.CommandText = "Select * From CGXJnr WHERE [gldd] = ?"

        If DB_Cn_Suss = True Then

            command = New OleDbCommand(command.CommandText, DBConn.DBConnect)
            command.Parameters.AddWithValue("gldd", CStr(sGLDD))
            dataReader = command.ExecuteReader
            If dataReader Is Nothing Then Exit Function

            Dim validData As New Collection
            Dim pObject As CGXJNR = Nothing

            While dataReader.Read

                pObject = New CGXJNR()

                pObject.ID = CorrectStringSyntax(dataReader("cgxjnrID").ToString, 401)
                pObject.BH = CorrectStringSyntax(dataReader("bh").ToString, 207)
                pObject.BM = CorrectStringSyntax(dataReader("BM").ToString, 10)
                pObject.GuiG = CorrectStringSyntax(dataReader("GuiG").ToString, 29)
                pObject.Price = CorrectStringSyntax(dataReader("Price").ToString, 390)
                pObject.ShuiL = CorrectStringSyntax(dataReader("ShuiL").ToString, 6)
                pObject.ZongE = CorrectStringSyntax(dataReader("ZongE").ToString, 381)
                pObject.Descri = CorrectStringSyntax(dataReader("Descri").ToString, 386)
                pObject.MC = CorrectStringSyntax(dataReader("MC").ToString, 253)
                pObject.GLDD = CorrectStringSyntax(dataReader("GLDD").ToString, 7)

                validData.Add(pObject)

            End While
            dataReader.Close()
            pObject = Nothing

            ShowCGXJNRByBH = validData
            validData = Nothing
        Else
            'DB not available
        End If
    End Function

    ''' <summary>
    ''' Sets only Status and Shr on one cgxjd row, leaving every other column unchanged. The
    ''' argument order (ID, status, shr) differs from the binding order: status first, shr second,
    ''' ID third, matching the ? markers in the SQL.
    ''' </summary>
    Public Sub CGXJDSH(ByVal sCGXJDID As String, ByVal sStatus As String, ByVal sSHR As String)
        Dim SQL As String
        SQL = "update cgxjd"
        SQL = SQL + " set "
        SQL = SQL & "Status = ?"
        SQL = SQL & ",Shr = ?"
        SQL = SQL + " WHERE cgxjdID = ?"

        Dim DBCmd As OleDbCommand
        DBCmd = New OleDbCommand

        If DB_Cn_Suss = True Then
            DBCmd.CommandType = CommandType.Text
            DBCmd.CommandText = SQL

            DBCmd = New OleDbCommand(DBCmd.CommandText, DBConn.DBConnect)

            DBCmd.Parameters.AddWithValue("Status", If(sStatus, ""))
            DBCmd.Parameters.AddWithValue("Shr", If(sSHR, ""))
            DBCmd.Parameters.AddWithValue("cgxjdID", If(sCGXJDID, ""))
            DBCmd.ExecuteNonQuery()

            Dim daP As OleDbParameter = Nothing
            DBCmd = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Updates the Status column of rows in a separate table, cgsq, matched on bh rather than an ID
    ''' column. Every row sharing that bh value is updated, and zero matches is not reported.
    ''' </summary>
    Public Sub CGSQDZH(ByVal sBH As String, ByVal sStatus As String)
        Dim SQL As String
        SQL = "update cgsq"
        SQL = SQL + " set "
        SQL = SQL & "Status = ?"

        SQL = SQL + " WHERE bh = ?"

        Dim DBCmd As OleDbCommand
        DBCmd = New OleDbCommand

        If DB_Cn_Suss = True Then
            DBCmd.CommandType = CommandType.Text
            DBCmd.CommandText = SQL

            DBCmd = New OleDbCommand(DBCmd.CommandText, DBConn.DBConnect)

            DBCmd.Parameters.AddWithValue("Status", If(sStatus, ""))
            DBCmd.Parameters.AddWithValue("bh", If(sBH, ""))
            DBCmd.ExecuteNonQuery()

            Dim daP As OleDbParameter = Nothing
            DBCmd = Nothing
        End If
    End Sub
#End Region

End Class
