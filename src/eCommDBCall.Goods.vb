Imports System.Data.OleDb

Partial Public Class eCommDBCall

#Region "jldw "
    ''' <summary>
    ''' Removes every jldw row whose mc equals sMC. If several rows share the name, they all go. A
    ''' name with no match runs without error and changes nothing. A Nothing argument is sent as an
    ''' empty string, so it targets rows whose mc is empty text rather than rows where mc is null.
    ''' When DB_Cn_Suss is false, the method returns without touching the database.
    ''' </summary>
    Public Sub DeleteJLDW(ByVal sMC As String)
        Dim Sql As String
        Sql = "delete  from jldw"
        ' The name travels as a bound parameter behind the ? mark, never as part of the SQL text.
        Sql = Sql & " WHERE mc = ?"
        Dim Selectcmd As New OleDbCommand
        Dim p As OleDbParameter
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            ' The first command object only carries the SQL text. It is replaced here by a new
            ' command bound to DBConn.DBConnect, and that new command's CommandType defaults to
            ' Text. The same two-step pattern recurs in every method of the class.
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            ' OleDb binds ? placeholders by position, not by parameter name. The order of the
            ' AddWithValue calls must therefore follow the order of the ? marks in the SQL, and
            ' the names are only labels.
            p = Selectcmd.Parameters.AddWithValue("mc", If(sMC, ""))
            ' The affected-row count from ExecuteNonQuery is discarded, so the caller cannot tell
            ' whether any row matched.
            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Inserts one jldw row with only mc filled. The ID column is left to the database. No result
    ''' is ever assigned to this Function, so callers receive Nothing. Adding a name that already
    ''' exists creates a second row unless the database rejects it. DeleteJLDW would then remove
    ''' both rows together.
    ''' </summary>
    Public Function AddJLDW(ByVal sMC As String)
        Dim Sql As String
        Sql = "insert into jldw (mc)"
        Sql = Sql & " values ("
        Sql = Sql & "?"
        Sql = Sql & ")"
        Dim Selectcmd As New OleDbCommand
        Dim p As OleDbParameter
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            p = Selectcmd.Parameters.AddWithValue("mc", If(sMC, ""))
            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing
        End If
    End Function
    ''' <summary>
    ''' Reads the whole jldw table into a Collection of JLDW objects, one per row, in the order the
    ''' reader returns them. An empty table gives an empty Collection. When DB_Cn_Suss is false, the
    ''' result is Nothing, so callers must handle both cases. There is no error handler here, so a
    ''' failing query raises to the caller.
    ''' </summary>
    Public Function ShowJLDW() As Collection
        Dim Selectcmd As New OleDbCommand
        Dim redr As OleDbDataReader
        Dim col As New Collection
        Selectcmd.CommandText = "Select * from jldw"
        If DB_Cn_Suss Then
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            redr = Selectcmd.ExecuteReader()
            Dim oJLDW As JLDW
            Do While redr.Read()
                oJLDW = New JLDW
                ' Columns are read by name and turned to text with ToString, so a DBNull value
                ' becomes an empty string before CorrectStringSyntax receives it with its
                ' per-column code.
                oJLDW.ID = CorrectStringSyntax(redr("jldwID").ToString, 401)
                oJLDW.MC = CorrectStringSyntax(redr("mc").ToString, 253)
                col.Add(oJLDW)
            Loop
            ' The reader is closed before returning so that later commands on DBConn.DBConnect are
            ' not left waiting behind an open reader.
            redr.Close()
            oJLDW = Nothing
            ' The Function result is assigned only inside the If block, so the Else path leaves it
            ' at Nothing.
            ShowJLDW = col
            col = Nothing
        Else
        End If
    End Function
#End Region

#Region "cplx "
    ''' <summary>
    ''' Maps rows the same way as ShowJLDW, but over the cplx table and under On Error Resume Next.
    ''' If ExecuteReader fails, redr stays Nothing and the early Exit Function returns Nothing, the
    ''' same result as when DB_Cn_Suss is false. An empty Collection therefore means only that the
    ''' query ran and the table was empty.
    ''' </summary>
    Public Function ShowCPLX() As Collection
        Dim Selectcmd As New OleDbCommand
        Dim redr As OleDbDataReader
        On Error Resume Next
        Dim col As New Collection
        Selectcmd.CommandText = "Select * from cplx"
        If DB_Cn_Suss Then
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            redr = Selectcmd.ExecuteReader()
            If redr Is Nothing Then Exit Function
            Dim oCPLX As CPLX
            Do While redr.Read()
                oCPLX = New CPLX
                oCPLX.ID = CorrectStringSyntax(redr("cplxID").ToString, 401)
                oCPLX.MC = CorrectStringSyntax(redr("mc").ToString, 253)
                col.Add(oCPLX)
            Loop
            redr.Close()
            oCPLX = Nothing
            ShowCPLX = col
            col = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Deletes every cplx row named sMC. Rows are matched by name, not by cplxID, so two product
    ''' types sharing a name are removed together.
    ''' </summary>
    Public Sub DeleteCPLX(ByVal sMC As String)
        Dim Sql As String
        Sql = "delete CPLX"
        Sql = Sql & " WHERE mc = ?"
        Dim Selectcmd As New OleDbCommand
        Dim p As OleDbParameter
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            p = Selectcmd.Parameters.AddWithValue("mc", If(sMC, ""))
            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Inserts a cplx row with only its mc name. The ID is left to the database, and callers
    ''' receive Nothing because no result is assigned.
    ''' </summary>
    Public Function AddCPLX(ByVal sMC As String)
        Dim Sql As String
        Sql = "insert into CPLX (mc)"
        Sql = Sql & " values ("
        Sql = Sql & "?"
        Sql = Sql & ")"
        Dim Selectcmd As New OleDbCommand
        Dim p As OleDbParameter
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            p = Selectcmd.Parameters.AddWithValue("mc", If(sMC, ""))
            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing
        End If
    End Function
    ''' <summary>
    ''' Renames the cplx row whose CPLXID equals sCPLXID. The new name is added first and the ID
    ''' second because the SET ? comes before the WHERE ?. Swapping the two calls would write the ID
    ''' into mc and look the row up by its name.
    ''' </summary>
    Public Sub ModifyCPLX(ByVal sCPLXID As String, ByVal sMC As String)
        Dim Sql As String
        Sql = "update cplx"
        Sql = Sql & " set "
        Sql = Sql & "mc = ?"
        Sql = Sql & " WHERE CPLXID = ?"
        Dim Selectcmd As New OleDbCommand
        Dim p As OleDbParameter
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            p = Selectcmd.Parameters.AddWithValue("mc", If(sMC, ""))
            p = Selectcmd.Parameters.AddWithValue("CPLXID", sCPLXID)
            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing

        End If
    End Sub

#End Region

#Region "cpmc "
    ''' <summary>
    ''' Lists every cpmc row as CPMC objects with only ID and MC set. The CPLXID column is not
    ''' copied here, unlike in ShowCPMCByLX. Failure and DB_Cn_Suss behave as in ShowCPLX: both give
    ''' Nothing.
    ''' </summary>
    Public Function ShowCPMC() As Collection
        Dim Selectcmd As New OleDbCommand
        Dim redr As OleDbDataReader
        On Error Resume Next
        Dim col As New Collection
        Selectcmd.CommandText = "Select * from cpmc"
        If DB_Cn_Suss Then
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            redr = Selectcmd.ExecuteReader()
            If redr Is Nothing Then Exit Function
            Dim oCPMC As CPMC
            Do While redr.Read()
                oCPMC = New CPMC
                oCPMC.ID = CorrectStringSyntax(redr("cpmcID").ToString, 401)
                oCPMC.MC = CorrectStringSyntax(redr("mc").ToString, 253)
                col.Add(oCPMC)
            Loop
            redr.Close()
            oCPMC = Nothing
            ShowCPMC = col
            col = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Deletes every cpmc row with the given name, whichever product type each row belongs to.
    ''' </summary>
    Public Sub DeleteCPMC(ByVal sMC As String)
        Dim Sql As String
        Sql = "delete CPmc"
        Sql = Sql & " WHERE mc = ?"
        Dim Selectcmd As New OleDbCommand
        Dim p As OleDbParameter
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            p = Selectcmd.Parameters.AddWithValue("mc", If(sMC, ""))
            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Inserts a product name under the product type given by sCPLXID. The parameter order, CPLXID
    ''' then mc, follows the column list. The ID travels as text, and converting it to the column's
    ''' type is left to the provider and database.
    ''' </summary>
    Public Function AddCPMC(ByVal sCPLXID As String, ByVal sMC As String)
        Dim Sql As String
        Sql = "insert into CPMC (CPLXID,mc)"
        Sql = Sql & " values ("
        Sql = Sql & "?"
        Sql = Sql & ",?"
        Sql = Sql & ")"
        Dim Selectcmd As New OleDbCommand
        Dim p As OleDbParameter
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            p = Selectcmd.Parameters.AddWithValue("CPLXID", If(sCPLXID, ""))
            p = Selectcmd.Parameters.AddWithValue("mc", If(sMC, ""))
            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing
        End If
    End Function
    ''' <summary>
    ''' Renames a cpmc row by its CPmcID and leaves its CPLXID unchanged, so this method cannot move
    ''' a name to another product type.
    ''' </summary>
    Public Sub ModifyCPMC(ByVal sCPMCID As String, ByVal sMC As String)
        Dim Sql As String
        Sql = "update cpmc"
        Sql = Sql & " set "
        Sql = Sql & "mc = ?"
        Sql = Sql & " WHERE CPmcID = ?"
        Dim Selectcmd As New OleDbCommand
        Dim p As OleDbParameter
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            p = Selectcmd.Parameters.AddWithValue("mc", If(sMC, ""))
            p = Selectcmd.Parameters.AddWithValue("CPmcID", sCPMCID)
            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing
        End If
    End Sub

#End Region

#Region "hwlx"

    ''' <summary>
    ''' Returns the cplx rows whose mc exactly equals sMC, as CPLX objects. A Count of 0 means no
    ''' such name exists. The Collection is created only after the reader opens, so a failed query
    ''' and a false DB_Cn_Suss both give Nothing.
    ''' </summary>
    Public Function ShowCPLXByMC(ByVal sMC As String) As Collection
        Dim DBConnection As New OleDbConnection
        Dim Selectcmd As New OleDbCommand
        Dim redr As OleDbDataReader
        On Error Resume Next
        Selectcmd.CommandType = CommandType.Text
        Selectcmd.CommandText = "Select * From cplx WHERE [mc] = ?"
        If DB_Cn_Suss Then
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            Selectcmd.Parameters.AddWithValue("mc", If(sMC, ""))

            redr = Selectcmd.ExecuteReader()
            ' With On Error Resume Next, a failed ExecuteReader leaves redr as Nothing, and this
            ' line turns that failure into a Nothing result instead of a loop over a missing
            ' reader.
            If redr Is Nothing Then Exit Function
            Dim col As New Collection
            Dim Scplx As CPLX
            Do While redr.Read()
                Scplx = New CPLX
                Scplx.ID = CorrectStringSyntax(redr("CPLXID").ToString, 401)
                Scplx.MC = CorrectStringSyntax(redr("mc").ToString, 253)
                col.Add(Scplx)
            Loop
            redr.Close()
            Scplx = Nothing
            ShowCPLXByMC = col
            col = Nothing
        Else

        End If

    End Function

    ''' <summary>
    ''' Returns the cpmc rows that belong to one product type, as CPMC objects with ID, CPLXID and
    ''' MC. The Integer ID is written straight into the SQL text, so 7 gives "... WHERE [CPLXID] =
    ''' 7". Because the value is an Integer, that text can only be digits with an optional minus
    ''' sign.
    ''' </summary>
    Public Function ShowCPMCByLX(ByVal sCPLXID As Integer) As Collection
        Dim DBConnection As New OleDbConnection
        Dim Selectcmd As New OleDbCommand
        Dim redr As OleDbDataReader
        On Error Resume Next
        Selectcmd.CommandType = CommandType.Text
        Selectcmd.CommandText = "Select * From cpmc WHERE [CPLXID] = " & sCPLXID
        If DB_Cn_Suss Then
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            Selectcmd.Parameters.Add("CPLXID", OleDbType.Char, 35, sCPLXID)

            redr = Selectcmd.ExecuteReader()
            If redr Is Nothing Then Exit Function
            Dim col As New Collection
            Dim Scpmc As CPMC
            Do While redr.Read()
                Scpmc = New CPMC
                Scpmc.ID = CorrectStringSyntax(redr("CPMCID").ToString, 401)
                Scpmc.CPLXID = CorrectStringSyntax(redr("CPLXID").ToString, 401)
                Scpmc.MC = CorrectStringSyntax(redr("mc").ToString, 253)
                col.Add(Scpmc)
            Loop
            redr.Close()
            Scpmc = Nothing
            ShowCPMCByLX = col
            col = Nothing
        Else
        End If
    End Function

#End Region

#Region "hwxx "
    ''' <summary>
    ''' Inserts one goods record with sixteen values. The column list, the sixteen ? marks and the
    ''' AddWithValue calls all run in the same order, from BH to gkc. Since OleDb matches values by
    ''' position, adding or moving a column means changing all three together. sJHJ is a Single and
    ''' is sent as a number. The price and stock arguments are sent as the strings they arrive as,
    ''' and only the text fields swap Nothing for an empty string.
    ''' </summary>
    Public Function AddHWXX(ByVal sBH As String, ByVal sCPLX As String, ByVal sCPMC As String, ByVal sGuiG As String, _
       ByVal sTXM As String, ByVal sPP As String, ByVal sJLDW As String, ByVal sJHJ As Single, ByVal sPrice As String, ByVal sPrice1 As String, ByVal sPrice2 As String, ByVal sPrice3 As String, ByVal sPrice4 As String, ByVal sDescri As String, _
       ByVal sDKC As String, ByVal sGKC As String)
        Dim Sql As String
        Sql = "insert into HWXX (BH,CPLX,CPMC,GuiG,TXM,PP,JLDW,JHJ,Price,Price1,Price2,Price3,Price4,Descri,dkc,gkc)"
        Sql = Sql & " values ("
        Sql = Sql & "?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",?"
        Sql = Sql & ",? "
        Sql = Sql & ",? "
        Sql = Sql & ")"

        Dim p As OleDbParameter
        Dim Selectcmd As New OleDbCommand
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)

            p = Selectcmd.Parameters.AddWithValue("BH", If(sBH, ""))
            p = Selectcmd.Parameters.AddWithValue("CPLX", If(sCPLX, ""))
            p = Selectcmd.Parameters.AddWithValue("CPMC", If(sCPMC, ""))
            p = Selectcmd.Parameters.AddWithValue("GuiG", If(sGuiG, ""))
            p = Selectcmd.Parameters.AddWithValue("TXM", If(sTXM, ""))
            p = Selectcmd.Parameters.AddWithValue("PP", If(sPP, ""))
            p = Selectcmd.Parameters.AddWithValue("JLDW", If(sJLDW, ""))
            p = Selectcmd.Parameters.AddWithValue("JHJ", sJHJ)
            p = Selectcmd.Parameters.AddWithValue("Price", sPrice)
            p = Selectcmd.Parameters.AddWithValue("Price1", sPrice1)
            p = Selectcmd.Parameters.AddWithValue("Price2", sPrice2)
            p = Selectcmd.Parameters.AddWithValue("Price3", sPrice3)
            p = Selectcmd.Parameters.AddWithValue("Price4", sPrice4)
            p = Selectcmd.Parameters.AddWithValue("DESCRI", If(sDescri, ""))
            p = Selectcmd.Parameters.AddWithValue("dkc", sDKC)
            p = Selectcmd.Parameters.AddWithValue("gkc", sGKC)


            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing
        End If

    End Function

    ''' <summary>
    ''' Reads every HWXX row into HWXX objects, passing each of the seventeen columns through
    ''' CorrectStringSyntax with its own code. Columns are looked up by name, so the read order here
    ''' need not match the insert order. An empty table gives an empty Collection, and a false
    ''' DB_Cn_Suss gives Nothing.
    ''' </summary>
    Public Function ShowHWXX() As Collection
        Dim Selectcmd As New OleDbCommand
        Dim redr As OleDbDataReader
        Dim col As New Collection
        Selectcmd.CommandText = "Select * from HWXX"
        If DB_Cn_Suss Then
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            redr = Selectcmd.ExecuteReader()
            Dim oHWXX As HWXX
            Do While redr.Read()
                oHWXX = New HWXX
                oHWXX.ID = CorrectStringSyntax(redr("HWXXID").ToString, 401)
                oHWXX.BH = CorrectStringSyntax(redr("BH").ToString, 207)
                oHWXX.CPLX = CorrectStringSyntax(redr("CPLX").ToString, 27)
                oHWXX.CPMC = CorrectStringSyntax(redr("CPMC").ToString, 28)
                oHWXX.GuiG = CorrectStringSyntax(redr("GuiG").ToString, 29)
                oHWXX.JHJ = CorrectStringSyntax(redr("JHJ").ToString, 68)
                oHWXX.JLDW = CorrectStringSyntax(redr("JLDW").ToString, 30)
                oHWXX.PP = CorrectStringSyntax(redr("PP").ToString, 90)
                oHWXX.Price = CorrectStringSyntax(redr("Price").ToString, 390)
                oHWXX.Price1 = CorrectStringSyntax(redr("Price1").ToString, 74)
                oHWXX.Price2 = CorrectStringSyntax(redr("Price2").ToString, 31)
                oHWXX.Descri = CorrectStringSyntax(redr("Descri").ToString, 386)
                oHWXX.Price3 = CorrectStringSyntax(redr("Price3").ToString, 32)
                oHWXX.Price4 = CorrectStringSyntax(redr("Price4").ToString, 33)
                oHWXX.TXM = CorrectStringSyntax(redr("TXM").ToString, 34)
                oHWXX.GKC = CorrectStringSyntax(redr("GKC").ToString, 5)
                oHWXX.DKC = CorrectStringSyntax(redr("DKC").ToString, 4)
                col.Add(oHWXX)
            Loop
            redr.Close()
            oHWXX = Nothing
            ShowHWXX = col
            col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Fetches goods rows by HWXXID. The Short ID is concatenated into the SQL, so 12 becomes "...
    ''' WHERE [HWXXID] = 12". A Short can only hold values from -32768 to 32767. The result is
    ''' always a Collection, even for one row, and a Count of 0 means no such ID. There is no error
    ''' handler, so query failures reach the caller.
    ''' </summary>
    Public Function ShowHWXXByID(ByVal sHWXXID As Short) As Collection
        Dim DBConnection As New OleDbConnection
        Dim Selectcmd As New OleDbCommand
        Dim redr As OleDbDataReader
        Selectcmd.CommandType = CommandType.Text
        Selectcmd.CommandText = "Select * From HWXX WHERE [HWXXID] = " & sHWXXID
        If DB_Cn_Suss Then
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            Selectcmd.Parameters.Add("HWXXID", OleDbType.Char, 15, sHWXXID)

            redr = Selectcmd.ExecuteReader()
            Dim col As New Collection
            Dim Shwxx As HWXX
            Do While redr.Read()
                Shwxx = New HWXX
                Shwxx.ID = CorrectStringSyntax(redr("HWXXID").ToString, 401)
                Shwxx.BH = CorrectStringSyntax(redr("BH").ToString, 207)
                Shwxx.CPLX = CorrectStringSyntax(redr("CPLX").ToString, 27)
                Shwxx.CPMC = CorrectStringSyntax(redr("CPMC").ToString, 28)
                Shwxx.GuiG = CorrectStringSyntax(redr("GuiG").ToString, 29)
                Shwxx.JHJ = CorrectStringSyntax(redr("JHJ").ToString, 68)
                Shwxx.JLDW = CorrectStringSyntax(redr("JLDW").ToString, 30)
                Shwxx.PP = CorrectStringSyntax(redr("PP").ToString, 90)
                Shwxx.Price = CorrectStringSyntax(redr("Price").ToString, 390)
                Shwxx.Price1 = CorrectStringSyntax(redr("Price1").ToString, 74)
                Shwxx.Price2 = CorrectStringSyntax(redr("Price2").ToString, 31)
                Shwxx.Descri = CorrectStringSyntax(redr("Descri").ToString, 386)
                Shwxx.Price3 = CorrectStringSyntax(redr("Price3").ToString, 32)
                Shwxx.Price4 = CorrectStringSyntax(redr("Price4").ToString, 33)
                Shwxx.DKC = CorrectStringSyntax(redr("DKC").ToString, 4)
                Shwxx.GKC = CorrectStringSyntax(redr("GKC").ToString, 5)
                Shwxx.TXM = CorrectStringSyntax(redr("TXM").ToString, 34)
                col.Add(Shwxx)
            Loop
            redr.Close()
            Shwxx = Nothing
            ShowHWXXByID = col
            col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Runs the caller's complete SQL text sStr as the query and echoes it through Debug.Print,
    ''' which writes only in debug builds. The statement must return every column the loop reads,
    ''' from HWXXID through GKC; otherwise redr(...) raises an error. Rows come back in whatever
    ''' order sStr specifies.
    ''' </summary>
    Public Function ShowHWXXByWN(ByVal sStr As String) As Collection
        Dim DBConnection As New OleDbConnection
        Dim Selectcmd As New OleDbCommand
        Dim redr As OleDbDataReader
        Selectcmd.CommandType = CommandType.Text
        Selectcmd.CommandText = sStr
        Debug.Print(sStr)
        If DB_Cn_Suss Then
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            Selectcmd.Parameters.Add("str", OleDbType.WChar, 215, sStr)

            redr = Selectcmd.ExecuteReader()
            Dim col As New Collection
            Dim Shwxx As HWXX
            Try
            Do While redr.Read()
                Shwxx = New HWXX
                Shwxx.ID = CorrectStringSyntax(redr("HWXXID").ToString, 401)
                Shwxx.BH = CorrectStringSyntax(redr("BH").ToString, 207)
                Shwxx.CPLX = CorrectStringSyntax(redr("CPLX").ToString, 27)
                Shwxx.CPMC = CorrectStringSyntax(redr("CPMC").ToString, 28)
                Shwxx.GuiG = CorrectStringSyntax(redr("GuiG").ToString, 29)
                Shwxx.JHJ = CorrectStringSyntax(redr("JHJ").ToString, 68)
                Shwxx.JLDW = CorrectStringSyntax(redr("JLDW").ToString, 30)
                Shwxx.PP = CorrectStringSyntax(redr("PP").ToString, 90)
                Shwxx.Price = CorrectStringSyntax(redr("Price").ToString, 390)
                Shwxx.Price1 = CorrectStringSyntax(redr("Price1").ToString, 74)
                Shwxx.Price2 = CorrectStringSyntax(redr("Price2").ToString, 31)
                Shwxx.Descri = CorrectStringSyntax(redr("Descri").ToString, 386)
                Shwxx.Price3 = CorrectStringSyntax(redr("Price3").ToString, 32)
                Shwxx.Price4 = CorrectStringSyntax(redr("Price4").ToString, 33)
                Shwxx.TXM = CorrectStringSyntax(redr("TXM").ToString, 34)
                Shwxx.DKC = CorrectStringSyntax(redr("DKC").ToString, 4)
                Shwxx.GKC = CorrectStringSyntax(redr("GKC").ToString, 5)
                col.Add(Shwxx)
            Loop
            Finally
                ' The Finally block runs even when a column lookup in the loop throws, so the
                ' reader is closed before that error reaches the caller.
                redr.Close()
            End Try
            Shwxx = Nothing
            ShowHWXXByWN = col
            col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Overwrites all sixteen data columns of one goods row. There are seventeen ? marks: sixteen
    ''' in SET and the HWXXID in WHERE, last. That is why HWXXID must stay the final AddWithValue
    ''' call. Unlike in AddHWXX, sJHJ arrives here as a String.
    ''' </summary>
    Public Sub ModifyHWXX(ByVal sHWXXID As String, ByVal sBH As String, ByVal sCPLX As String, ByVal sCPMC As String, ByVal sGuiG As String, _
        ByVal sTXM As String, ByVal sPP As String, ByVal sJLDW As String, ByVal sJHJ As String, ByVal sPrice As String, ByVal sPrice1 As String, ByVal sPrice2 As String, ByVal sPrice3 As String, ByVal sPrice4 As String, ByVal sDescri As String, ByVal sDKC As String, ByVal sGKC As String)

        Dim Sql As String
        Sql = "update hwxx"
        Sql = Sql & " set "
        Sql = Sql & "bh = ?"
        Sql = Sql & ",CPLX = ?"
        Sql = Sql & ",CPMC = ?"
        Sql = Sql & ",GuiG = ?"
        Sql = Sql & ",TXM = ?"
        Sql = Sql & ",PP = ?"
        Sql = Sql & ",JLDW = ?"
        Sql = Sql & ",JHJ = ? "
        Sql = Sql & ",Price =  ? "
        Sql = Sql & ",Price1 =  ? "
        Sql = Sql & ",Price2 =  ? "
        Sql = Sql & ",Price3 =  ? "
        Sql = Sql & ",Price4 =  ? "
        Sql = Sql & ",Descri = ?"
        Sql = Sql & ",dkc =  ? "
        Sql = Sql & ",gkc =  ? "
        Sql = Sql & " WHERE HWXXID = ?"
        Dim p As OleDbParameter
        Dim Selectcmd As New OleDbCommand
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)

            p = Selectcmd.Parameters.AddWithValue("bh", If(sBH, ""))
            p = Selectcmd.Parameters.AddWithValue("CPLX", If(sCPLX, ""))
            p = Selectcmd.Parameters.AddWithValue("CPMC", If(sCPMC, ""))
            p = Selectcmd.Parameters.AddWithValue("GuiG", If(sGuiG, ""))
            p = Selectcmd.Parameters.AddWithValue("TXM", If(sTXM, ""))
            p = Selectcmd.Parameters.AddWithValue("PP", If(sPP, ""))
            p = Selectcmd.Parameters.AddWithValue("JLDW", If(sJLDW, ""))
            p = Selectcmd.Parameters.AddWithValue("JHJ", sJHJ)
            p = Selectcmd.Parameters.AddWithValue("Price", sPrice)
            p = Selectcmd.Parameters.AddWithValue("Price1", sPrice1)
            p = Selectcmd.Parameters.AddWithValue("Price2", sPrice2)
            p = Selectcmd.Parameters.AddWithValue("Price3", sPrice3)
            p = Selectcmd.Parameters.AddWithValue("Price4", sPrice4)
            p = Selectcmd.Parameters.AddWithValue("Descri", If(sDescri, ""))
            p = Selectcmd.Parameters.AddWithValue("dkc", sDKC)
            p = Selectcmd.Parameters.AddWithValue("gkc", sGKC)
            p = Selectcmd.Parameters.AddWithValue("HWXXID", sHWXXID)


            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Deletes the goods row with the given HWXXID. An ID with no row leaves the table as it was,
    ''' and the caller gets no indication either way.
    ''' </summary>
    Public Sub DeleteHWXX(ByVal sHWXXID As String)
        Dim Sql As String
        Sql = "delete HWXX"
        Sql = Sql & " WHERE HWXXID = ?"
        Dim Selectcmd As New OleDbCommand
        Dim p As OleDbParameter
        If DB_Cn_Suss Then
            Selectcmd.CommandType = CommandType.Text
            Selectcmd.CommandText = Sql
            Selectcmd = New OleDbCommand(Selectcmd.CommandText, DBConn.DBConnect)
            p = Selectcmd.Parameters.AddWithValue("HWXXID", sHWXXID)
            Selectcmd.ExecuteNonQuery()
            p = Nothing
            Selectcmd = Nothing
        End If
    End Sub

#End Region

End Class
