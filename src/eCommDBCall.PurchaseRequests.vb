Imports System.Data.OleDb
Partial Public Class eCommDBCall


#Region "采购申请"
    ''' <summary>
    ''' Sets the Status column of one purchase request picked by its numeric cgsqID. When DB_Cn_Suss
    ''' is False the method returns without touching the database, and it reports nothing either
    ''' way.
    ''' </summary>
    Public Sub CGSQSH(ByVal sCGSQID As String, ByVal sStatus As String)    ''修改采购申请的状态
        '撰写SQL语句
        Dim sSQL As String
        sSQL = "update cgsq"
        sSQL &= " set "
        ' Replace doubles every single quote so the status stays inside one SQL literal, for
        ' example O'K becomes O''K. The same pattern is used for each text value in this class.
        sSQL &= "Status = '" & Replace(sStatus, "'", "''") & "'"
        ' Val reads only the leading number of the id, so "12abc" matches id 12 and an empty or
        ' non-numeric id becomes 0. Because the id is spliced in without quotes, the cgsqID column
        ' is compared as a number.
        sSQL &= " WHERE cgsqID = " & Val(sCGSQID)
        Dim cmd As New OleDbCommand  '声明一个command对象
        If DB_Cn_Suss = True Then  '判断DBConn是否连接上数据库
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("cgsqID", OleDbType.Char, 10, sCGSQID)
            cmd.Parameters.Add("Status", OleDbType.Char, 50, sStatus)
            ' Any database error here propagates to the caller, because this method has no error
            ' handler.
            cmd.ExecuteNonQuery() 'command对象执行ExecuteNonQuery方法    
            Dim param As OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same status update as CGSQSH, but it matches on the text column bh instead of the numeric
    ''' id. Every row sharing that bh gets the new status.
    ''' </summary>
    Public Sub CGSQSH1(ByVal sBH As String, ByVal sStatus As String)    ''修改采购申请的状态
        '撰写SQL语句
        Dim sSQL As String
        sSQL = "update cgsq"
        sSQL &= " set "
        sSQL &= "Status = '" & Replace(sStatus, "'", "''") & "'"
        ' bh is quoted text, so it must match exactly (apart from any collation rules the database
        ' applies). An empty sBH matches only rows whose bh is an empty string.
        sSQL &= " WHERE bh ='" & Replace(sBH, "'", "''") & "'"
        Dim cmd As New OleDbCommand  '声明一个command对象
        If DB_Cn_Suss = True Then  '判断DBConn是否连接上数据库
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("bh", OleDbType.Char, 20, sBH)
            cmd.Parameters.Add("Status", OleDbType.Char, 50, sStatus)
            cmd.ExecuteNonQuery() 'command对象执行ExecuteNonQuery方法    
            Dim param As OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Reads every row of cgsq into a VB Collection of CGSQ objects. The Collection is 1-based and
    ''' follows the reader's row order. An empty table gives an empty Collection. If DB_Cn_Suss is
    ''' False, the function returns Nothing.
    ''' </summary>
    Public Function ShowCGSQ() As Collection
        Dim varresult As New Collection
        Dim oCGSQ As CGSQ
        Dim cmd As New OleDbCommand '声明一个command对象
        Dim myreader As OleDbDataReader
        cmd.CommandText = "Select * from cgsq"
        If DB_Cn_Suss = True Then '判断DBConn是否连接上数据库
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            myreader = cmd.ExecuteReader
            ' The Try/Finally makes sure the reader is closed even when building a row throws. The
            ' exception then still reaches the caller. Errors from ExecuteReader itself are raised
            ' before this block.
            Try
            Do While myreader.Read() = True
                oCGSQ = New CGSQ
                ' Each column is read as text through ToString, so a NULL becomes an empty string.
                ' It is then passed to CorrectStringSyntax together with the BEfieldLenth member
                ' for that field. The other Show methods map the same columns in the same way.
                oCGSQ.ID = CorrectStringSyntax(myreader.Item("cgsqID").ToString, BEfieldLenth.pkCGSQID)
                oCGSQ.BH = CorrectStringSyntax(myreader.Item("bh").ToString, BEfieldLenth.feBH)
                oCGSQ.BM = CorrectStringSyntax(myreader.Item("BM").ToString, BEfieldLenth.feBM)
                oCGSQ.CK = CorrectStringSyntax(myreader.Item("CK").ToString, BEfieldLenth.feCK)
                oCGSQ.DateOn = CorrectStringSyntax(myreader.Item("DateOn").ToString, BEfieldLenth.feDateOn)
                oCGSQ.Descri = CorrectStringSyntax(myreader.Item("Descri").ToString, BEfieldLenth.feDescri)
                oCGSQ.Employee = CorrectStringSyntax(myreader.Item("Employee").ToString, BEfieldLenth.feEmployee)
                oCGSQ.LX = CorrectStringSyntax(myreader.Item("lx").ToString, BEfieldLenth.feLX)
                oCGSQ.Status = CorrectStringSyntax(myreader.Item("Status").ToString, BEfieldLenth.feStatus)
                varresult.Add(oCGSQ)
            Loop
            Finally
                myreader.Close()
            End Try
            oCGSQ = Nothing
            ' The function result is assigned only after the loop, so a caller never sees a partly
            ' filled Collection from this path.
            ShowCGSQ = varresult
            varresult = Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns only the requests whose Status is the literal '审核'. That is the same text CGSQSH or
    ''' CGSQSH1 store when called with that value.
    ''' </summary>
    Public Function ShowCGSQSH() As Collection
        ' With On Error Resume Next, a failing statement is skipped and the next one runs. A query
        ' or mapping failure therefore does not reach the caller; it shows up only as missing rows
        ' or unset properties.
        On Error Resume Next
        Dim varresult As New Collection
        Dim oCGSQ As CGSQ
        Dim cmd As New OleDbCommand '声明一个command对象
        Dim myreader As OleDbDataReader
        cmd.CommandText = "Select * from cgsq where status='审核'"
        If DB_Cn_Suss = True Then '判断DBConn是否连接上数据库
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            myreader = cmd.ExecuteReader
            ' If ExecuteReader failed, myreader is still Nothing. Exit Function then returns
            ' Nothing, because the result has not been assigned yet. A caller must handle Nothing
            ' as well as an empty Collection.
            If myreader Is Nothing Then Exit Function
            Do While myreader.Read() = True
                oCGSQ = New CGSQ
                oCGSQ.ID = CorrectStringSyntax(myreader.Item("cgsqID").ToString, BEfieldLenth.pkCGSQID)
                oCGSQ.BH = CorrectStringSyntax(myreader.Item("bh").ToString, BEfieldLenth.feBH)
                oCGSQ.BM = CorrectStringSyntax(myreader.Item("BM").ToString, BEfieldLenth.feBM)
                oCGSQ.CK = CorrectStringSyntax(myreader.Item("CK").ToString, BEfieldLenth.feCK)
                oCGSQ.DateOn = CorrectStringSyntax(myreader.Item("DateOn").ToString, BEfieldLenth.feDateOn)
                oCGSQ.Descri = CorrectStringSyntax(myreader.Item("Descri").ToString, BEfieldLenth.feDescri)
                oCGSQ.Employee = CorrectStringSyntax(myreader.Item("Employee").ToString, BEfieldLenth.feEmployee)
                oCGSQ.LX = CorrectStringSyntax(myreader.Item("lx").ToString, BEfieldLenth.feLX)
                oCGSQ.Status = CorrectStringSyntax(myreader.Item("Status").ToString, BEfieldLenth.feStatus)
                varresult.Add(oCGSQ)
            Loop
            ' Under Resume Next an error inside the loop does not skip this Close, so the reader
            ' is released on that path too.
            myreader.Close()
            oCGSQ = Nothing
            ShowCGSQSH = varresult
            varresult = Nothing
        End If
    End Function
    ''' <summary>
    ''' Loads the request with the given numeric cgsqID. It returns a Collection that normally holds
    ''' zero or one CGSQ. The parameter is untyped, so any value that Val can read is accepted.
    ''' </summary>
    Public Function ShowCGSQByID(ByVal sCGSQID) As Collection
        On Error Resume Next
        Dim ocn1 As New OleDbConnection
        Dim varresult As New Collection
        Dim oCGSQ As CGSQ
        Dim cmd As New OleDbCommand
        cmd.CommandType = CommandType.Text
        ' Val turns the argument into a number, so "7" and "7.0" both select id 7, and Nothing or
        ' "" select id 0.
        cmd.CommandText = "Select * From cgsq WHERE [cgsqID] = " & Val(sCGSQID)
        If DB_Cn_Suss = True Then
            Dim myreader As OleDbDataReader
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("cgsqID", OleDbType.Char, 15).Value = sCGSQID
            myreader = cmd.ExecuteReader
            ' A failed query leaves myreader as Nothing and ends the function with a Nothing
            ' result, as in ShowCGSQSH.
            If myreader Is Nothing Then Exit Function
            Do While myreader.Read() = True

                oCGSQ = New CGSQ
                oCGSQ.ID = CorrectStringSyntax(myreader.Item("cgsqID").ToString, BEfieldLenth.pkCGSQID)
                oCGSQ.BH = CorrectStringSyntax(myreader.Item("bh").ToString, BEfieldLenth.feBH)
                oCGSQ.BM = CorrectStringSyntax(myreader.Item("BM").ToString, BEfieldLenth.feBM)
                oCGSQ.CK = CorrectStringSyntax(myreader.Item("CK").ToString, BEfieldLenth.feCK)
                oCGSQ.DateOn = CorrectStringSyntax(myreader.Item("DateOn").ToString, BEfieldLenth.feDateOn)
                oCGSQ.Descri = CorrectStringSyntax(myreader.Item("Descri").ToString, BEfieldLenth.feDescri)
                oCGSQ.Employee = CorrectStringSyntax(myreader.Item("Employee").ToString, BEfieldLenth.feEmployee)
                oCGSQ.LX = CorrectStringSyntax(myreader.Item("lx").ToString, BEfieldLenth.feLX)
                oCGSQ.Status = CorrectStringSyntax(myreader.Item("Status").ToString, BEfieldLenth.feStatus)
                varresult.Add(oCGSQ)
            Loop
            myreader.Close()
            oCGSQ = Nothing
            ShowCGSQByID = varresult
            varresult = Nothing
        End If
    End Function
    ''' <summary>
    ''' Runs caller-supplied SQL text exactly as given and maps each row to a CGSQ. The query must
    ''' return the columns cgsqID, bh, BM, CK, DateOn, Descri, Employee, lx and Status. A missing
    ''' column raises an error that On Error Resume Next passes over, leaving that property at its
    ''' default.
    ''' </summary>
    Public Function ShowCGSQByWN(ByVal sStr) As Collection
        On Error Resume Next
        Dim ocn1 As New OleDbConnection
        Dim varresult As New Collection
        Dim oCGSQ As CGSQ
        Dim cmd As New OleDbCommand
        cmd.CommandType = CommandType.Text
        ' The whole statement, including any WHERE clause, comes from the caller. No quoting or
        ' filtering is applied here.
        cmd.CommandText = sStr
        If DB_Cn_Suss = True Then
            Dim myreader As OleDbDataReader
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("str", OleDbType.Char, 215).Value = sStr
            myreader = cmd.ExecuteReader
            ' An invalid statement makes ExecuteReader fail, so this check returns Nothing rather
            ' than an empty Collection.
            If myreader Is Nothing Then Exit Function
            Do While myreader.Read() = True
                oCGSQ = New CGSQ
                oCGSQ.ID = CorrectStringSyntax(myreader.Item("cgsqID").ToString, BEfieldLenth.pkCGSQID)
                oCGSQ.BH = CorrectStringSyntax(myreader.Item("bh").ToString, BEfieldLenth.feBH)
                oCGSQ.BM = CorrectStringSyntax(myreader.Item("BM").ToString, BEfieldLenth.feBM)
                oCGSQ.CK = CorrectStringSyntax(myreader.Item("CK").ToString, BEfieldLenth.feCK)
                oCGSQ.DateOn = CorrectStringSyntax(myreader.Item("DateOn").ToString, BEfieldLenth.feDateOn)
                oCGSQ.Descri = CorrectStringSyntax(myreader.Item("Descri").ToString, BEfieldLenth.feDescri)
                oCGSQ.Employee = CorrectStringSyntax(myreader.Item("Employee").ToString, BEfieldLenth.feEmployee)
                oCGSQ.LX = CorrectStringSyntax(myreader.Item("lx").ToString, BEfieldLenth.feLX)
                oCGSQ.Status = CorrectStringSyntax(myreader.Item("Status").ToString, BEfieldLenth.feStatus)
                varresult.Add(oCGSQ)
            Loop
            myreader.Close()
            oCGSQ = Nothing
            ShowCGSQByWN = varresult
            varresult = Nothing
        End If
    End Function

    ''' <summary>
    ''' Deletes the request whose numeric cgsqID equals Val(sCGSQID). Rows in cgsqnr that share its
    ''' bh are not touched here; DeleteCGSQNRByBH removes those.
    ''' </summary>
    Public Sub DeleteCGSQ(ByVal sCGSQID As String)
        Dim sSQL As String
        '删除一个cgsq
        sSQL = "delete from cgsq"
        ' An unreadable id becomes 0, so the statement then targets id 0 only.
        sSQL &= " WHERE CGSQID = " & Val(sCGSQID)

        Dim cmd As New OleDbCommand '声明一个command对象
        If DB_Cn_Suss = True Then '判断DBConn是否连接上数据库
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("CGSQID", OleDbType.Char, 10, sCGSQID)
            cmd.ExecuteNonQuery() 'command对象执行ExecuteNonQuery方法    
            Dim param As OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Deletes every cgsq row whose bh matches exactly. Its items in cgsqnr are left for
    ''' DeleteCGSQNRByBH.
    ''' </summary>
    Public Sub DeleteCGSQ1(ByVal sBH As String)
        Dim sSQL As String
        '删除一个cgsq
        sSQL = "delete from cgsq"
        ' Quotes are doubled as in CGSQSH1, so a bh containing an apostrophe still matches only
        ' itself.
        sSQL &= " WHERE BH ='" & Replace(sBH, "'", "''") & "'"

        Dim cmd As New OleDbCommand '声明一个command对象
        If DB_Cn_Suss = True Then '判断DBConn是否连接上数据库
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("BH", OleDbType.Char, 20, sBH)
            cmd.ExecuteNonQuery() 'command对象执行ExecuteNonQuery方法    
            Dim param As OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub
#End Region

#Region "采购申请内容表"
    ''' <summary>
    ''' Inserts one item line into cgsqnr, linked to a request through bh. All seven values are
    ''' stored as quoted text. The Function has no return type and never sets a result, so callers
    ''' get Nothing. The cgsqnrID column is not supplied here and receives its value from the
    ''' database side.
    ''' </summary>
    Public Function AddCGSQNR(ByVal sBH As String, ByVal sMC As String, ByVal sGuiG As String, ByVal sJLDW As String, ByVal sSL As String, ByVal sBM As String,
                              ByVal sDescri As String)
        Dim sSQL As String
        sSQL = "insert into cgsqnr (bh,mc,guig,jldw,sl,bm,descri)"
        sSQL &= " values ("
        sSQL &= "'" & Replace(sBH, "'", "''") & "'"
        sSQL &= ",'" & Replace(sMC, "'", "''") & "'"
        sSQL &= ",'" & Replace(sGuiG, "'", "''") & "'"
        sSQL &= ",'" & Replace(sJLDW, "'", "''") & "'"
        ' The quantity sl is written as text, not as a number. A value like "3箱" is stored
        ' unchanged, and whether it is accepted depends on the column type.
        sSQL &= ",'" & Replace(sSL, "'", "''") & "'"
        sSQL &= ",'" & Replace(sBM, "'", "''") & "'"
        sSQL &= ",'" & Replace(sDescri, "'", "''") & "'"
        sSQL &= ")"

        Dim cmd As New OleDbCommand '声明一个command对象
        If DB_Cn_Suss = True Then '判断DBConn是否连接上数据库
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("bh", OleDbType.Char, 10, sBH)
            cmd.Parameters.Add("mc", OleDbType.Char, 50, sMC)
            cmd.Parameters.Add("guig", OleDbType.Char, 30, sGuiG)
            cmd.Parameters.Add("jldw", OleDbType.Char, 50, sJLDW)
            cmd.Parameters.Add("sl", OleDbType.Char, 50, sSL)
            cmd.Parameters.Add("bm", OleDbType.Char, 50, sBM)
            cmd.Parameters.Add("descri", OleDbType.Char, 50, sDescri)
            ' Errors such as a connection failure or a rejected value propagate to the caller;
            ' nothing is caught in this method.
            cmd.ExecuteNonQuery() 'command对象执行ExecuteNonQuery方法    
            Dim param As OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Function
    ''' <summary>
    ''' Rewrites the descriptive fields of one item selected by its numeric cgsqnrID. bh is not in
    ''' the SET list, so the item stays attached to the same request.
    ''' </summary>
    Public Sub ModifyCGSQNR(ByVal sCGSQNRID As String, ByVal sMC As String, ByVal sGuiG As String, ByVal sJLDW As String, ByVal sSL As String, ByVal sBM As String,
                            ByVal sDescri As String)
        Dim sSQL As String

        sSQL = "update cgsqnr"
        sSQL &= " set "
        sSQL &= "mc = '" & Replace(sMC, "'", "''") & "'"
        sSQL &= ",guig = '" & Replace(sGuiG, "'", "''") & "'"
        sSQL &= ",jldw = '" & Replace(sJLDW, "'", "''") & "'"
        sSQL &= ",sl = '" & Replace(sSL, "'", "''") & "'"
        sSQL &= ",bm = '" & Replace(sBM, "'", "''") & "'"
        sSQL &= ",descri = '" & Replace(sDescri, "'", "''") & "'"
        ' As in CGSQSH, Val maps a non-numeric id to 0, so no existing item is changed unless one
        ' has id 0.
        sSQL &= " WHERE cgsqnrID = " & Val(sCGSQNRID)
        Dim cmd As New OleDbCommand  '声明一个command对象
        If DB_Cn_Suss = True Then  '判断DBConn是否连接上数据库
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("cgsqnrID", OleDbType.Char, 10, sCGSQNRID)
            cmd.Parameters.Add("mc", OleDbType.Char, 50, sMC)
            cmd.Parameters.Add("guig", OleDbType.Char, 30, sGuiG)
            cmd.Parameters.Add("jldw", OleDbType.Char, 50, sJLDW)
            cmd.Parameters.Add("sl", OleDbType.Char, 50, sSL)
            cmd.Parameters.Add("bm", OleDbType.Char, 50, sBM)
            cmd.Parameters.Add("descri", OleDbType.Char, 50, sDescri)
            cmd.ExecuteNonQuery() 'command对象执行ExecuteNonQuery方法    
            Dim param As OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Reads all cgsqnr rows into CGSQNR objects, including bh, with the same Try/Finally reader
    ''' cleanup as ShowCGSQ. If DB_Cn_Suss is False, the result is Nothing.
    ''' </summary>
    Public Function ShowCGSQNR() As Collection
        Dim varresult As New Collection
        Dim oCGSQNR As CGSQNR
        Dim cmd As New OleDbCommand '声明一个command对象
        Dim myreader As OleDbDataReader
        Debug.Print("数据库连接不成功")
        cmd.CommandText = "Select * from cgsqnr"
        If DB_Cn_Suss = True Then '判断DBConn是否连接上数据库
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            myreader = cmd.ExecuteReader
            ' Closing the reader in Finally matters because this method has no On Error handler. A
            ' bad row would otherwise leave the reader open on the shared connection.
            Try
            Do While myreader.Read() = True
                oCGSQNR = New CGSQNR
                oCGSQNR.ID = CorrectStringSyntax(myreader.Item("cgsqnrID").ToString, BEfieldLenth.pkCGSQNRID)
                oCGSQNR.BH = CorrectStringSyntax(myreader.Item("bh").ToString, BEfieldLenth.feBH)
                oCGSQNR.BM = CorrectStringSyntax(myreader.Item("BM").ToString, BEfieldLenth.feBM)
                oCGSQNR.MC = CorrectStringSyntax(myreader.Item("mc").ToString, BEfieldLenth.feMC)
                oCGSQNR.GuiG = CorrectStringSyntax(myreader.Item("GuiG").ToString, BEfieldLenth.feGuiG)
                oCGSQNR.Descri = CorrectStringSyntax(myreader.Item("Descri").ToString, BEfieldLenth.feDescri)
                oCGSQNR.JLDW = CorrectStringSyntax(myreader.Item("JLDW").ToString, BEfieldLenth.feJLDW)
                oCGSQNR.SL = CorrectStringSyntax(myreader.Item("sl").ToString, BEfieldLenth.feSL)
                varresult.Add(oCGSQNR)
            Loop
            Finally
                myreader.Close()
            End Try
            oCGSQNR = Nothing
            ShowCGSQNR = varresult
            varresult = Nothing
        End If
    End Function
    ''' <summary>
    ''' Fetches one item by its numeric cgsqnrID into a Collection. Failures are swallowed by On
    ''' Error Resume Next and return Nothing.
    ''' </summary>
    Public Function ShowCGSQNRByID(ByVal sCGSQNRID) As Collection
        On Error Resume Next
        Dim ocn1 As New OleDbConnection
        Dim varresult As New Collection
        Dim oCGSQNR As CGSQNR
        Dim cmd As New OleDbCommand
        cmd.CommandType = CommandType.Text
        ' The id is converted with Val before it is spliced in, so only its leading number reaches
        ' the query.
        cmd.CommandText = "Select * From cgsqnr WHERE [cgsqnrID] = " & Val(sCGSQNRID)
        If DB_Cn_Suss = True Then
            Dim myreader As OleDbDataReader
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("cgsqnrID", OleDbType.Char, 15).Value = sCGSQNRID
            myreader = cmd.ExecuteReader
            If myreader Is Nothing Then Exit Function
            Do While myreader.Read() = True

                oCGSQNR = New CGSQNR
                oCGSQNR.ID = CorrectStringSyntax(myreader.Item("cgsqnrID").ToString, BEfieldLenth.pkCGSQNRID)
                oCGSQNR.BH = CorrectStringSyntax(myreader.Item("bh").ToString, BEfieldLenth.feBH)
                oCGSQNR.BM = CorrectStringSyntax(myreader.Item("BM").ToString, BEfieldLenth.feBM)
                oCGSQNR.MC = CorrectStringSyntax(myreader.Item("mc").ToString, BEfieldLenth.feMC)
                oCGSQNR.GuiG = CorrectStringSyntax(myreader.Item("GuiG").ToString, BEfieldLenth.feGuiG)
                oCGSQNR.Descri = CorrectStringSyntax(myreader.Item("Descri").ToString, BEfieldLenth.feDescri)
                oCGSQNR.JLDW = CorrectStringSyntax(myreader.Item("JLDW").ToString, BEfieldLenth.feJLDW)
                oCGSQNR.SL = CorrectStringSyntax(myreader.Item("sl").ToString, BEfieldLenth.feSL)
                varresult.Add(oCGSQNR)
            Loop
            myreader.Close()
            oCGSQNR = Nothing
            ShowCGSQNRByID = varresult
            varresult = Nothing
        End If
    End Function
    ''' <summary>
    ''' Lists the items belonging to request bh. The inner join with cgsq keeps only items whose bh
    ''' also exists in cgsq. If cgsq holds two rows with that bh, each item is returned twice.
    ''' </summary>
    Public Function ShowCGSQNRByBH(ByVal sBH) As Collection
        On Error Resume Next
        Dim ocn1 As New OleDbConnection
        Dim varresult As New Collection
        Dim oCGSQNR As CGSQNR
        Dim cmd As New OleDbCommand
        cmd.CommandType = CommandType.Text
        ' cgsqnr.bh is not in the select list, so the CGSQNR objects built below leave BH unset.
        ' Column names are prefixed with the table name because bm and descri also exist in cgsq.
        cmd.CommandText = "Select cgsqnrid,cgsqnr.bm,cgsqnr.mc,cgsqnr.guig,cgsqnr.descri,cgsqnr.jldw,cgsqnr.sl From cgsqnr,cgsq WHERE cgsqnr.bh = cgsq.bh and cgsqnr.bh='" & Replace(sBH, "'", "''") & "'"
        If DB_Cn_Suss = True Then
            Dim myreader As OleDbDataReader
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("bh", OleDbType.Char, 15).Value = sBH
            myreader = cmd.ExecuteReader
            If myreader Is Nothing Then Exit Function
            Do While myreader.Read() = True

                oCGSQNR = New CGSQNR
                ' The reader exposes the selected columns without their table prefix, so "BM" here
                ' resolves to cgsqnr.bm.
                oCGSQNR.ID = CorrectStringSyntax(myreader.Item("cgsqnrID").ToString, BEfieldLenth.pkCGSQNRID)
                oCGSQNR.BM = CorrectStringSyntax(myreader.Item("BM").ToString, BEfieldLenth.feBM)
                oCGSQNR.MC = CorrectStringSyntax(myreader.Item("mc").ToString, BEfieldLenth.feMC)
                oCGSQNR.GuiG = CorrectStringSyntax(myreader.Item("GuiG").ToString, BEfieldLenth.feGuiG)
                oCGSQNR.Descri = CorrectStringSyntax(myreader.Item("Descri").ToString, BEfieldLenth.feDescri)
                oCGSQNR.JLDW = CorrectStringSyntax(myreader.Item("JLDW").ToString, BEfieldLenth.feJLDW)
                oCGSQNR.SL = CorrectStringSyntax(myreader.Item("sl").ToString, BEfieldLenth.feSL)
                varresult.Add(oCGSQNR)
            Loop
            myreader.Close()
            oCGSQNR = Nothing
            ShowCGSQNRByBH = varresult
            varresult = Nothing
        End If
    End Function
    ''' <summary>
    ''' Runs caller-supplied SQL and maps each row to CGSQNR without reading bh. The query needs
    ''' cgsqnrID, BM, mc, GuiG, Descri, JLDW and sl. Missing columns are skipped silently under On
    ''' Error Resume Next.
    ''' </summary>
    Public Function ShowCGSQNRByWN(ByVal sStr) As Collection
        On Error Resume Next
        Dim ocn1 As New OleDbConnection
        Dim varresult As New Collection
        Dim oCGSQNR As CGSQNR
        Dim cmd As New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sStr
        If DB_Cn_Suss = True Then
            Dim myreader As OleDbDataReader
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("str", OleDbType.Char, 215).Value = sStr
            myreader = cmd.ExecuteReader
            If myreader Is Nothing Then Exit Function
            Do While myreader.Read() = True
                oCGSQNR = New CGSQNR
                ' As in ShowCGSQNRByBH, BH is never read here, so it stays at the default of a new
                ' CGSQNR.
                oCGSQNR.ID = CorrectStringSyntax(myreader.Item("cgsqnrID").ToString, BEfieldLenth.pkCGSQNRID)
                oCGSQNR.BM = CorrectStringSyntax(myreader.Item("BM").ToString, BEfieldLenth.feBM)
                oCGSQNR.MC = CorrectStringSyntax(myreader.Item("mc").ToString, BEfieldLenth.feMC)
                oCGSQNR.GuiG = CorrectStringSyntax(myreader.Item("GuiG").ToString, BEfieldLenth.feGuiG)
                oCGSQNR.Descri = CorrectStringSyntax(myreader.Item("Descri").ToString, BEfieldLenth.feDescri)
                oCGSQNR.JLDW = CorrectStringSyntax(myreader.Item("JLDW").ToString, BEfieldLenth.feJLDW)
                oCGSQNR.SL = CorrectStringSyntax(myreader.Item("sl").ToString, BEfieldLenth.feSL)
                varresult.Add(oCGSQNR)
            Loop
            myreader.Close()
            oCGSQNR = Nothing
            ShowCGSQNRByWN = varresult
            varresult = Nothing
        End If
    End Function
    ''' <summary>
    ''' Deletes one item by its numeric cgsqnrID. Non-numeric input becomes 0 through Val.
    ''' </summary>
    Public Sub DeleteCGSQNR(ByVal sCGSQNRID As String)
        Dim sSQL As String
        sSQL = "delete  from cgsqnr"
        sSQL &= " WHERE CGSQnrID = " & Val(sCGSQNRID)

        Dim cmd As New OleDbCommand '声明一个command对象
        If DB_Cn_Suss = True Then '判断DBConn是否连接上数据库
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("CGSQnrID", OleDbType.Char, 10, sCGSQNRID)
            cmd.ExecuteNonQuery() 'command对象执行ExecuteNonQuery方法    
            Dim param As OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Deletes every item line of the request with this bh. It is the companion to DeleteCGSQ1 for
    ''' clearing a request together with its items; the two calls run separately and not in one
    ''' transaction.
    ''' </summary>
    Public Sub DeleteCGSQNRByBH(ByVal sBH As String)
        Dim sSQL As String
        sSQL = "delete  from cgsqnr"
        sSQL &= " WHERE bh ='" & Replace(sBH, "'", "''") & "'"

        Dim cmd As New OleDbCommand '声明一个command对象
        If DB_Cn_Suss = True Then '判断DBConn是否连接上数据库
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("bh", OleDbType.Char, 15, sBH)
            cmd.ExecuteNonQuery() 'command对象执行ExecuteNonQuery方法    
            Dim param As OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub

#End Region

#Region "采购询价内容"
    ''' <summary>
    ''' Inserts one quotation line into cgxjnr. Price is written as an unquoted number; every other
    ''' value is written as quoted text. Like AddCGSQNR, it is a Function with no return value.
    ''' </summary>
    Public Function AddCGXJNR(ByVal sBH As String, ByVal sMC As String, ByVal sBM As String, ByVal sGuiG As String, ByVal sPrice As String, ByVal sShuiL As String, ByVal sJLDW As String, ByVal sGYS As String, ByVal sGLDD As String)
        Dim sSQL As String
        sSQL = "insert into cgxjnr (bh,mc,bm,guig,price,shuil,jldw,gys,gldd)"
        sSQL &= " values ("
        sSQL &= "'" & Replace(sBH, "'", "''") & "'"
        sSQL &= ",'" & Replace(sMC, "'", "''") & "'"
        sSQL &= ",'" & Replace(sBM, "'", "''") & "'"
        sSQL &= ",'" & Replace(sGuiG, "'", "''") & "'"
        ' Val takes the leading number of the price, and Str formats it with a period as the
        ' decimal point and a leading space for non-negative values. For example, "12.5元" becomes
        ' " 12.5" and an empty price becomes " 0". So the SQL stays valid whatever the regional
        ' number settings are.
        sSQL &= "," & Str(Val(sPrice)) & ""
        sSQL &= ",'" & Replace(sShuiL, "'", "''") & "'"
        sSQL &= ",'" & Replace(sJLDW, "'", "''") & "'"
        sSQL &= ",'" & Replace(sGYS, "'", "''") & "'"
        sSQL &= ",'" & Replace(sGLDD, "'", "''") & "'"
        sSQL &= ")"
        ' Debug.Print writes the finished statement to the debug output; it is a conditional call
        ' that has no effect in release builds.
        Debug.Print(sSQL)

        Dim cmd As New OleDbCommand '声明一个command对象
        If DB_Cn_Suss = True Then '判断DBConn是否连接上数据库
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("bh", OleDbType.Char, 30, sBH)
            cmd.Parameters.Add("mc", OleDbType.Char, 50, sMC)
            cmd.Parameters.Add("bm", OleDbType.Char, 50, sBM)
            cmd.Parameters.Add("GuiG", OleDbType.Char, 50, sGuiG)
            cmd.Parameters.Add("Price", OleDbType.Char, 50, sPrice)
            cmd.Parameters.Add("ShuiL", OleDbType.Char, 50, sShuiL)
            cmd.Parameters.Add("jldw", OleDbType.Char, 30, sJLDW)
            cmd.Parameters.Add("gys", OleDbType.Char, 30, sGYS)
            cmd.Parameters.Add("gldd", OleDbType.Char, 30, sGLDD)

            cmd.ExecuteNonQuery() 'command对象执行ExecuteNonQuery方法    
            Dim param As OleDbParameter = Nothing
            cmd = Nothing
        End If

    End Function


#End Region


End Class
