Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Math
Imports System.Data.SqlClient
Imports system
Imports System.DateTime
Partial Public Class eCommDBCall
	
    '供应商
    Function AddGYS(ByVal sMC As String, ByVal sLX As String, ByVal sPhone As String, ByVal sFax As String, ByVal sWebSite As String, ByVal sEmail As String, ByVal sAddress As String, ByVal sPostID As String, ByVal sDJ As String, ByVal sLY As String, ByVal sGSXZ As String, ByVal sHY As String, ByVal sZYYW As String, ByVal sGSGM As String, ByVal sKYSJ As String, ByVal sZCZJ As String, ByVal sFR As String, ByVal sXYDJ As String, ByVal sKHYH As String, ByVal sYHZH As String, ByVal sSH As String, ByVal sXCLXSJ As String, ByVal sJLSJ As String, ByVal sXZBM As String, ByVal sEmployee As String, ByVal sDescri As String) As Object

        ' Builds a single INSERT for table gys with every value written into the SQL text as a
        ' quoted literal, then runs it only when DB_Cn_Suss is True. The column list and the value
        ' lines below are matched by position, so a new column needs its name here and its value
        ' line at the same place in the sequence. Numbers and dates are sent as quoted text too,
        ' and the database converts them to the column types.
        Dim str1 As String = "insert into gys (mc,LX,phone,fax,WebSite,Email,Address,PostID,DJ,LY,GSXZ,HY,ZYYW,GSGM,KYSJ,ZCZJ,FR,XYDJ,KHYH,YHZH,SH,XCLXSJ,JLSJ,XZBM,Employee,Descri)"
		str1 = str1 & " values ("
		
		' Each Replace doubles any single quote so the value stays inside its literal. For
		' example, it's becomes 'it''s', which the database reads back as it's.
		str1 = str1 & "'" & Replace(sMC, "'", "''") & "'"
		str1 = str1 & ",'" & Replace(sLX, "'", "''") & "'"
		str1 = str1 & ",'" & Replace(sPhone, "'", "''") & "'"
		str1 = str1 & ",'" & Replace(sFax, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sWebSite, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sEmail, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sAddress, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sPostID, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sDJ, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sLY, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sGSXZ, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sHY, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sZYYW, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sGSGM, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sKYSJ, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sZCZJ, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sFR, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sXYDJ, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sKHYH, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sYHZH, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sSH, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sXCLXSJ, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sJLSJ, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sXZBM, "'", "''") & "'"
        str1 = str1 & ",'" & Replace(sEmployee, "'", "''") & "'"
        ' This is the last value, matching Descri, the last name in the column list. There are
        ' twenty-six values in all, the same count as the column names.
        str1 = str1 & ",'" & Replace(sDescri, "'", "''") & "'"

        ' The closing parenthesis completes the VALUES list.
        str1 = str1 & ")"
		
		Dim cmd1 As New OleDbCommand

		' When DB_Cn_Suss is False, nothing is sent and no error is raised, so the supplier is not
		' stored and the caller is not told.
		If DB_Cn_Suss = True Then
			With cmd1
				.CommandType = CommandType.Text
				.CommandText = str1
				
				' Replaces the command with a new one bound to the connection from
				' DBConn.DBConnect, copying only the SQL text. Inside the With block the
				' leading-dot shorthand still refers to the first object, so anything meant for
				' the new command must name cmd1 explicitly, as the lines below do.
				cmd1 = New OleDbCommand(cmd1.CommandText, DBConn.DBConnect)
				
				cmd1.Parameters.Add("mc", OleDbType.Char, 30, sMC)
				cmd1.Parameters.Add("LX", OleDbType.Char, 50, sLX)
				cmd1.Parameters.Add("phone", OleDbType.Char, 50, sPhone)
                cmd1.Parameters.Add("fax", OleDbType.Char, 30, sFax)
                cmd1.Parameters.Add("WebSite", OleDbType.Char, 30, sWebSite)
                cmd1.Parameters.Add("Email", OleDbType.Char, 50, sEmail)
                cmd1.Parameters.Add("Address", OleDbType.Char, 30, sAddress)
                cmd1.Parameters.Add("PostID", OleDbType.Char, 50, sPostID)
                cmd1.Parameters.Add("DJ", OleDbType.Char, 30, sDJ)
                cmd1.Parameters.Add("LY", OleDbType.WChar, 100, sLY)
                cmd1.Parameters.Add("GSXZ", OleDbType.Char, 100, sGSXZ)
                cmd1.Parameters.Add("HY", OleDbType.Char, 30, sHY)
                cmd1.Parameters.Add("ZYYW", OleDbType.Char, 30, sZYYW)
                cmd1.Parameters.Add("GSGM", OleDbType.Char, 30, sGSGM)
                cmd1.Parameters.Add("KYSJ", OleDbType.Char, 30, sKYSJ)
                cmd1.Parameters.Add("ZCZJ", OleDbType.Char, 30, sZCZJ)
                cmd1.Parameters.Add("FR", OleDbType.Char, 30, sFR)
                cmd1.Parameters.Add("XYDJ", OleDbType.Char, 30, sXYDJ)
                cmd1.Parameters.Add("KHYH", OleDbType.Char, 30, sKHYH)
                cmd1.Parameters.Add("YHZH", OleDbType.Char, 30, sYHZH)
                cmd1.Parameters.Add("SH", OleDbType.Char, 30, sSH)
                cmd1.Parameters.Add("XCLXSJ", OleDbType.Char, 30, sXCLXSJ)
                cmd1.Parameters.Add("JLSJ", OleDbType.Char, 30, sJLSJ)
                cmd1.Parameters.Add("XZBM", OleDbType.Char, 30, sXZBM)
                cmd1.Parameters.Add("Employee", OleDbType.Char, 30, sEmployee)
                cmd1.Parameters.Add("DESCRI", OleDbType.Char, 30, sDescri)

                ' This method has no error handler, so a failed insert, such as a value the
                ' database cannot convert to its column type, raises to the caller.
                cmd1.ExecuteNonQuery()
				
				Dim prm1 As OleDbParameter = Nothing		
				
				cmd1 = Nothing
			End With
		End If
		
	End Function
	
	''' <summary>
	''' Overwrites all twenty-six columns of the matching row in one UPDATE. Callers must pass every
	''' field, not only the ones that changed, because an empty argument stores an empty string in
	''' that column.
	''' </summary>
	Public Sub ModifyGYS(ByVal sGYSID As String, ByVal sMC As String, ByVal sLX As String, ByVal sPhone As String, ByVal sFax As String, ByVal sWebSite As String, ByVal sEmail As String, ByVal sAddress As String, ByVal sPostID As String, ByVal sDJ As String, ByVal sLY As String, ByVal sGSXZ As String, ByVal sHY As String, ByVal sZYYW As String, ByVal sGSGM As String, ByVal sKYSJ As String, ByVal sZCZJ As String, ByVal sFR As String, ByVal sXYDJ As String, ByVal sKHYH As String, ByVal sYHZH As String, ByVal sSH As String, ByVal sXCLXSJ As String, ByVal sJLSJ As String, ByVal sXZBM As String, ByVal sEmployee As String, ByVal sDescri As String)
	
		Dim str As String = "update GYS"
		str = str & " set "
		
		' The same quote doubling as in AddGYS keeps each value inside its literal.
		str = str & "MC = '" & Replace(sMC, "'", "''") & "'"
        str = str & ",LX = '" & Replace(sLX, "'", "''") & "'"
        str = str & ",Phone = '" & Replace(sPhone, "'", "''") & "'"
        str = str & ",Fax = '" & Replace(sFax, "'", "''") & "'"
        str = str & ",WebSite = '" & Replace(sWebSite, "'", "''") & "'"
        str = str & ",Email = '" & Replace(sEmail, "'", "''") & "'"
        str = str & ",Address = '" & Replace(sAddress, "'", "''") & "'"
        str = str & ",PostID = '" & Replace(sPostID, "'", "''") & "'"
        str = str & ",DJ = '" & Replace(sDJ, "'", "''") & "'"
        str = str & ",LY = '" & Replace(sLY, "'", "''") & "'"
        str = str & ",GSXZ = '" & Replace(sGSXZ, "'", "''") & "'"
        str = str & ",HY = '" & Replace(sHY, "'", "''") & "'"
        str = str & ",ZYYW = '" & Replace(sZYYW, "'", "''") & "'"
        str = str & ",GSGM = '" & Replace(sGSGM, "'", "''") & "'"
        str = str & ",KYSJ = '" & Replace(sKYSJ, "'", "''") & "'"
        str = str & ",ZCZJ = '" & Replace(sZCZJ, "'", "''") & "'"
        str = str & ",FR = '" & Replace(sFR, "'", "''") & "'"
        str = str & ",XYDJ = '" & Replace(sXYDJ, "'", "''") & "'"
        str = str & ",KHYH = '" & Replace(sKHYH, "'", "''") & "'"
        str = str & ",YHZH = '" & Replace(sYHZH, "'", "''") & "'"
        str = str & ",SH = '" & Replace(sSH, "'", "''") & "'"
        str = str & ",XCLXSJ = '" & Replace(sXCLXSJ, "'", "''") & "'"
        str = str & ",JLSJ = '" & Replace(sJLSJ, "'", "''") & "'"
        str = str & ",XZBM = '" & Replace(sXZBM, "'", "''") & "'"
        str = str & ",Employee = '" & Replace(sEmployee, "'", "''") & "'"
        str = str & ",Descri = '" & Replace(sDescri, "'", "''") & "'"

        ' Val reads the leading number from the text. For example, "15" and "15x" both give 15,
        ' while "" and "abc" give 0, so a non-numeric id targets GYSID 0.
        str = str & " WHERE GYSID = " & Val(sGYSID)

        Dim cmd As New OleDbCommand
		
		' As in AddGYS, a False flag skips the update without any error.
		If DB_Cn_Suss = True Then
			With cmd
				.CommandType = CommandType.Text
				.CommandText = str
				
				' This builds a fresh command on the shared connection. The With shorthand still
				' refers to the discarded first object.
				cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
				
				cmd.Parameters.Add("GYSID", OleDbType.Char, 10, sGYSID)
                cmd.Parameters.Add("mc", OleDbType.Char, 30, sMC)
                cmd.Parameters.Add("LX", OleDbType.Char, 50, sLX)
                cmd.Parameters.Add("phone", OleDbType.Char, 50, sPhone)
                cmd.Parameters.Add("fax", OleDbType.Char, 30, sFax)
                cmd.Parameters.Add("WebSite", OleDbType.Char, 30, sWebSite)
                cmd.Parameters.Add("Email", OleDbType.Char, 50, sEmail)
                cmd.Parameters.Add("Address", OleDbType.Char, 30, sAddress)
                cmd.Parameters.Add("PostID", OleDbType.Char, 50, sPostID)
                cmd.Parameters.Add("DJ", OleDbType.Char, 30, sDJ)
                cmd.Parameters.Add("LY", OleDbType.WChar, 100, sLY)
                cmd.Parameters.Add("GSXZ", OleDbType.Char, 100, sGSXZ)
                cmd.Parameters.Add("HY", OleDbType.Char, 30, sHY)
                cmd.Parameters.Add("ZYYW", OleDbType.Char, 30, sZYYW)
                cmd.Parameters.Add("GSGM", OleDbType.Char, 30, sGSGM)
                cmd.Parameters.Add("KYSJ", OleDbType.Char, 30, sKYSJ)
                cmd.Parameters.Add("ZCZJ", OleDbType.Char, 30, sZCZJ)
                cmd.Parameters.Add("FR", OleDbType.Char, 30, sFR)
                cmd.Parameters.Add("XYDJ", OleDbType.Char, 30, sXYDJ)
                cmd.Parameters.Add("KHYH", OleDbType.Char, 30, sKHYH)
                cmd.Parameters.Add("YHZH", OleDbType.Char, 30, sYHZH)
                cmd.Parameters.Add("SH", OleDbType.Char, 30, sSH)
                cmd.Parameters.Add("XCLXSJ", OleDbType.Char, 30, sXCLXSJ)
                cmd.Parameters.Add("JLSJ", OleDbType.Char, 30, sJLSJ)
                cmd.Parameters.Add("XZBM", OleDbType.Char, 30, sXZBM)
                cmd.Parameters.Add("Employee", OleDbType.Char, 30, sEmployee)
                cmd.Parameters.Add("DESCRI", OleDbType.Char, 30, sDescri)

                ' The affected-row count is not read, so an id that matches no row completes
                ' quietly. A database error raises to the caller because there is no handler here.
                cmd.ExecuteNonQuery()
				

				Dim prm As OleDbParameter = Nothing		
				
				cmd = Nothing
			End With
		End If
		
	End Sub
	
	''' <summary>
	''' Reads every row of GYS into a Collection with one new GYS object per row, in whatever order
	''' the reader returns them, since there is no ORDER BY. The field mapping below is repeated in
	''' ShowGYSByID and ShowGYSByWN.
	''' </summary>
	Public Function ShowGYS() As Collection
		
		' With Resume Next, a failing statement is skipped and execution goes on. If ExecuteReader
		' fails, Reader stays Nothing and the check below returns the empty collection. If one
		' column read fails, only that field is left at its default and the row is still added.
		On Error Resume Next
		Dim gysDetail As GYS
		Dim cmd1 As New OleDbCommand
		
		Dim Reader As OleDbDataReader
		Dim retrievedGYS As New Collection
		
		' Select * means every column name read in the loop must exist in GYS.
		cmd1.CommandText = "Select * from GYS"
		' When DB_Cn_Suss is False, the function result is never assigned, so callers get Nothing
		' rather than an empty Collection.
		If DB_Cn_Suss = True Then
			
			cmd1 = New OleDbCommand(cmd1.CommandText, DBConn.DBConnect)
			
			Reader = cmd1.ExecuteReader
			' This gives an empty Collection when the query could not run.
			If Reader Is Nothing Then Return retrievedGYS
			
			Do While Reader.Read
				gysDetail = New GYS
                ' ToString turns a DBNull column into "", so null fields reach CorrectStringSyntax
                ' as empty text. The second argument is fixed per column, and the same pairs
                ' appear in the other two readers, so a change to one should be copied to all
                ' three.
                gysDetail.ID = CorrectStringSyntax(Reader("GYSID").ToString, 8601)
                gysDetail.JLSJ = CorrectStringSyntax(Reader("JLSJ").ToString, 26)
                gysDetail.Address = CorrectStringSyntax(Reader("Address").ToString, 421)
                gysDetail.DJ = CorrectStringSyntax(Reader("DJ").ToString, 287)
                gysDetail.Email = CorrectStringSyntax(Reader("Email").ToString, 423)
                gysDetail.Phone = CorrectStringSyntax(Reader("Phone").ToString, 408)
                gysDetail.Employee = CorrectStringSyntax(Reader("Employee").ToString, 278)
                gysDetail.Fax = CorrectStringSyntax(Reader("Fax").ToString, 387)
                gysDetail.FR = CorrectStringSyntax(Reader("FR").ToString, 25)
                gysDetail.GSGM = CorrectStringSyntax(Reader("GSGM").ToString, 24)
                gysDetail.HY = CorrectStringSyntax(Reader("HY").ToString, 23)
                gysDetail.Descri = CorrectStringSyntax(Reader("Descri").ToString, 386)
                gysDetail.KHYH = CorrectStringSyntax(Reader("KHYH").ToString, 22)
                gysDetail.KYSJ = CorrectStringSyntax(Reader("KYSJ").ToString, 21)
                gysDetail.LX = CorrectStringSyntax(Reader("LX").ToString, 224)
                gysDetail.MC = CorrectStringSyntax(Reader("MC").ToString, 253)
                gysDetail.PostID = CorrectStringSyntax(Reader("PostID").ToString, 441)
                gysDetail.SH = CorrectStringSyntax(Reader("SH").ToString, 20)
                gysDetail.WebSite = CorrectStringSyntax(Reader("WebSite").ToString, 19)
                gysDetail.XCLXSJ = CorrectStringSyntax(Reader("XCLXSJ").ToString, 18)
                gysDetail.XYDJ = CorrectStringSyntax(Reader("XYDJ").ToString, 16)
                gysDetail.XZBM = CorrectStringSyntax(Reader("XZBM").ToString, 17)
                gysDetail.YHZH = CorrectStringSyntax(Reader("YHZH").ToString, 15)
                gysDetail.ZCZJ = CorrectStringSyntax(Reader("ZCZJ").ToString, 14)
                gysDetail.ZYYW = CorrectStringSyntax(Reader("ZYYW").ToString, 13)
                ' OleDbDataReader looks up a column name case-insensitively when there is no exact
                ' match, so "ly" finds LY and "gsxz" finds GSXZ.
                gysDetail.LY = CorrectStringSyntax(Reader("ly").ToString, 12)
                gysDetail.GSXZ = CorrectStringSyntax(Reader("gsxz").ToString, 11)

                ' Collection.Add appends to the end. Items are numbered from 1, so the first row
                ' read is item 1.
                retrievedGYS.Add(gysDetail)
			Loop 
			gysDetail = Nothing
			
			Reader.Close()
			' The result is assigned before the local is cleared. Setting retrievedGYS to Nothing
			' afterwards only drops the local reference and does not empty the returned
			' collection.
			ShowGYS = retrievedGYS
			retrievedGYS = Nothing

        End If
		
	End Function

    ''' <summary>
    ''' Returns the distinct values of column gys from table GYSXZ, each wrapped in a new GYSXZ
    ''' object whose GYS field is the only one set. DISTINCT makes a repeated value appear once, and
    ''' the order of the values is not specified.
    ''' </summary>
    Public Function ShowGYSDis() As Collection

        On Error Resume Next
        Dim gysDetail As GYSXZ
        Dim cmd1 As New OleDbCommand

        Dim Reader As OleDbDataReader
        Dim retrievedGYS As New Collection

      
        cmd1.CommandText = "Select DISTINCT gys  from GYSXZ"
        ' As in ShowGYS, a False flag leaves the result unassigned, so the caller receives
        ' Nothing.
        If DB_Cn_Suss = True Then

            cmd1 = New OleDbCommand(cmd1.CommandText, DBConn.DBConnect)

            Reader = cmd1.ExecuteReader
            ' A query that failed under Resume Next leaves Reader as Nothing and returns the empty
            ' collection.
            If Reader Is Nothing Then Return retrievedGYS

            Do While Reader.Read
                gysDetail = New GYSXZ
                ' A null gys value becomes an empty string through ToString and is still added as
                ' an item.
                gysDetail.GYS = CorrectStringSyntax(Reader("GYS").ToString, 8)

                retrievedGYS.Add(gysDetail)
            Loop
            gysDetail = Nothing

            Reader.Close()
            ' Clearing the local afterwards does not affect this returned collection.
            ShowGYSDis = retrievedGYS
            retrievedGYS = Nothing

        End If

    End Function

    ''' <summary>
    ''' Looks up suppliers by numeric id and returns a Collection of GYS objects, one per matching
    ''' row, built with the same field mapping as ShowGYS. The collection is empty when no row
    ''' matches, and it is Nothing when DB_Cn_Suss is False.
    ''' </summary>
    Public Function ShowGYSByID(ByVal sGYSID As Integer) As Collection

		On Error Resume Next
		Dim Conn As New OleDbConnection
		
		Dim gysDetail As GYS
		Dim cmd As New OleDbCommand
		
		Dim Reader As OleDbDataReader
		Dim retrievedGYS As New Collection
		
		cmd.CommandType = CommandType.Text
		' The integer goes into the SQL unquoted. For example, 42 gives "Select * From gys WHERE
		' [gysID] = 42". The brackets quote the column name.
		cmd.CommandText = "Select * From gys WHERE [gysID] = " & CStr(sGYSID)
		
		If DB_Cn_Suss = True Then
			
			cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
			
			cmd.Parameters.Add("gysID", OleDbType.Char, 15, sGYSID)
			
			Reader = cmd.ExecuteReader
			' A failed query leaves Reader as Nothing under Resume Next, and the empty collection
			' is returned.
			If Reader Is Nothing Then Return retrievedGYS
			
			Do While Reader.Read
				
                gysDetail = New GYS
                gysDetail.ID = CorrectStringSyntax(Reader("GYSID").ToString, 8601)
                gysDetail.JLSJ = CorrectStringSyntax(Reader("JLSJ").ToString, 26)
                gysDetail.Address = CorrectStringSyntax(Reader("Address").ToString, 421)
                gysDetail.DJ = CorrectStringSyntax(Reader("DJ").ToString, 287)
                gysDetail.Email = CorrectStringSyntax(Reader("Email").ToString, 423)
                gysDetail.Phone = CorrectStringSyntax(Reader("Phone").ToString, 408)
                gysDetail.Employee = CorrectStringSyntax(Reader("Employee").ToString, 278)
                gysDetail.Fax = CorrectStringSyntax(Reader("Fax").ToString, 387)
                gysDetail.FR = CorrectStringSyntax(Reader("FR").ToString, 25)
                gysDetail.GSGM = CorrectStringSyntax(Reader("GSGM").ToString, 24)
                gysDetail.HY = CorrectStringSyntax(Reader("HY").ToString, 23)
                gysDetail.Descri = CorrectStringSyntax(Reader("Descri").ToString, 386)
                gysDetail.KHYH = CorrectStringSyntax(Reader("KHYH").ToString, 22)
                gysDetail.KYSJ = CorrectStringSyntax(Reader("KYSJ").ToString, 21)
                gysDetail.GSXZ = CorrectStringSyntax(Reader("gsxz").ToString, 11)
                gysDetail.LX = CorrectStringSyntax(Reader("LX").ToString, 224)
                gysDetail.MC = CorrectStringSyntax(Reader("MC").ToString, 253)
                gysDetail.PostID = CorrectStringSyntax(Reader("PostID").ToString, 441)
                ' The field assignments come in a different order from ShowGYS. Each one is
                ' independent, so order only matters for keeping the three readers easy to
                ' compare.
                gysDetail.LY = CorrectStringSyntax(Reader("ly").ToString, 12) '20110201将供应商来源补上
                gysDetail.SH = CorrectStringSyntax(Reader("SH").ToString, 20)
                gysDetail.WebSite = CorrectStringSyntax(Reader("WebSite").ToString, 19)
                gysDetail.XCLXSJ = CorrectStringSyntax(Reader("XCLXSJ").ToString, 18)
                gysDetail.XYDJ = CorrectStringSyntax(Reader("XYDJ").ToString, 16)
                gysDetail.XZBM = CorrectStringSyntax(Reader("XZBM").ToString, 17)
                gysDetail.YHZH = CorrectStringSyntax(Reader("YHZH").ToString, 15)
                gysDetail.ZCZJ = CorrectStringSyntax(Reader("ZCZJ").ToString, 14)
                gysDetail.ZYYW = CorrectStringSyntax(Reader("ZYYW").ToString, 13)

                retrievedGYS.Add(gysDetail)
            Loop 
			gysDetail = Nothing
			
			Reader.Close()
			' The caller gets the filled collection, and the Nothing assignment below only clears
			' the local reference.
			ShowGYSByID = retrievedGYS
			retrievedGYS = Nothing
			
		Else
		End If
		
	End Function
	
	''' <summary>
	''' Runs sStr itself as the complete SQL text, so the caller writes the whole query. That query
	''' must return every column read below, GYSID through ZYYW. A missing column is skipped under
	''' Resume Next and leaves its field unset rather than raising.
	''' </summary>
	Public Function ShowGYSByWN(ByVal sStr As String) As Collection

		On Error Resume Next
		Dim Conn As New OleDbConnection
		
		Dim gysDetail As GYS
		Dim cmd As New OleDbCommand
		
		Dim Reader As OleDbDataReader
		Dim retrievedGYS As New Collection
		
		cmd.CommandType = CommandType.Text
		' The caller's text is used unchanged. No quoting or filtering is added here.
		cmd.CommandText = sStr
		
		If DB_Cn_Suss = True Then
			
			cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
			
			cmd.Parameters.Add("sstr", OleDbType.Char, 215, sStr)
			
			Reader = cmd.ExecuteReader
			' An empty collection comes back when the caller's query fails to run.
			If Reader Is Nothing Then Return retrievedGYS
			
			Do While Reader.Read
				gysDetail = New GYS
                gysDetail.ID = CorrectStringSyntax(Reader("GYSID").ToString, 8601)
                gysDetail.JLSJ = CorrectStringSyntax(Reader("JLSJ").ToString, 26)
                gysDetail.Address = CorrectStringSyntax(Reader("Address").ToString, 421)
                gysDetail.DJ = CorrectStringSyntax(Reader("DJ").ToString, 287)
                gysDetail.Email = CorrectStringSyntax(Reader("Email").ToString, 423)
                gysDetail.Phone = CorrectStringSyntax(Reader("Phone").ToString, 408)
                gysDetail.Employee = CorrectStringSyntax(Reader("Employee").ToString, 278)
                gysDetail.Fax = CorrectStringSyntax(Reader("Fax").ToString, 387)
                gysDetail.FR = CorrectStringSyntax(Reader("FR").ToString, 25)
                gysDetail.GSGM = CorrectStringSyntax(Reader("GSGM").ToString, 24)
                gysDetail.HY = CorrectStringSyntax(Reader("HY").ToString, 23)
                gysDetail.Descri = CorrectStringSyntax(Reader("Descri").ToString, 386)
                gysDetail.KHYH = CorrectStringSyntax(Reader("KHYH").ToString, 22)
                gysDetail.KYSJ = CorrectStringSyntax(Reader("KYSJ").ToString, 21)
                gysDetail.GSXZ = CorrectStringSyntax(Reader("gsxz").ToString, 11)
                gysDetail.LX = CorrectStringSyntax(Reader("LX").ToString, 224)
                gysDetail.MC = CorrectStringSyntax(Reader("MC").ToString, 253)
                gysDetail.PostID = CorrectStringSyntax(Reader("PostID").ToString, 441)
                gysDetail.LY = CorrectStringSyntax(Reader("ly").ToString, 12) '20110201将供应商来源补上
                gysDetail.SH = CorrectStringSyntax(Reader("SH").ToString, 20)
                gysDetail.WebSite = CorrectStringSyntax(Reader("WebSite").ToString, 19)
                gysDetail.XCLXSJ = CorrectStringSyntax(Reader("XCLXSJ").ToString, 18)
                gysDetail.XYDJ = CorrectStringSyntax(Reader("XYDJ").ToString, 16)
                gysDetail.XZBM = CorrectStringSyntax(Reader("XZBM").ToString, 17)
                gysDetail.YHZH = CorrectStringSyntax(Reader("YHZH").ToString, 15)
                gysDetail.ZCZJ = CorrectStringSyntax(Reader("ZCZJ").ToString, 14)
                gysDetail.ZYYW = CorrectStringSyntax(Reader("ZYYW").ToString, 13)

                retrievedGYS.Add(gysDetail)
			Loop 
			gysDetail = Nothing
			
			Reader.Close()
			' The result holds one GYS object per row that the caller's query returned.
			ShowGYSByWN = retrievedGYS
			retrievedGYS = Nothing
			
		Else
		End If
		
	End Function
	
	''' <summary>
	''' Removes every GYS row whose GYSID equals the given integer, which is written into the SQL
	''' unquoted. An id that matches no row deletes nothing and raises nothing. A database error
	''' raises to the caller because there is no handler.
	''' </summary>
	Public Sub DeleteGYS(ByVal sGYSID As Integer)
		
		Dim str As String = "delete gys"
		
		' For example, 7 gives "delete gys WHERE GYSID = 7".
		str = str & " WHERE GYSID = " & sGYSID
		
		Dim cmd As New OleDbCommand
		
		' When DB_Cn_Suss is False, no delete is attempted.
		If DB_Cn_Suss = True Then
			With cmd
				.CommandType = CommandType.Text
				.CommandText = str
				
				cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
				
				cmd.Parameters.Add("GYSID", OleDbType.Char, 30, sGYSID)
				' The number of rows removed is not returned to the caller.
				cmd.ExecuteNonQuery()
				
				Dim prm As OleDbParameter = Nothing		
				
				cmd = Nothing
			End With
		End If
		
	End Sub

#Region "采购申请"
    
    '采购申请
	Function AddCGSQ(ByVal sBH As String, ByVal sDateOn As String, ByVal sLX As String, ByVal sCK As String, ByVal sEmployee As String, ByVal sBM As String, ByVal sDescri As String) As Object
		
		' Inserts one cgsq row from seven text values, quoted and escaped the same way as AddGYS.
		' sDateOn is stored from text, so the database's own conversion decides which date formats
		' it accepts. There is no error handler, so failures raise to the caller.
		Dim str1 As String = "insert into cgsq (bh,dateon,lx,ck,employee,bm,descri)"
		str1 = str1 & " values ("
		
		' The value order bh, dateon, lx, ck, employee, bm, descri must match the column list
		' above.
		str1 = str1 & "'" & Replace(sBH, "'", "''") & "'"
		str1 = str1 & ",'" & Replace(sDateOn, "'", "''") & "'"
		str1 = str1 & ",'" & Replace(sLX, "'", "''") & "'"
		str1 = str1 & ",'" & Replace(sCK, "'", "''") & "'"
		str1 = str1 & ",'" & Replace(sEmployee, "'", "''") & "'"
		str1 = str1 & ",'" & Replace(sBM, "'", "''") & "'"
		str1 = str1 & ",'" & Replace(sDescri, "'", "''") & "'"
		
		
		' The closing parenthesis ends the seven-value list.
		str1 = str1 & ")"
		
		Dim cmd1 As New OleDbCommand

		' A False flag skips the insert without an error.
		If DB_Cn_Suss = True Then
			With cmd1
				.CommandType = CommandType.Text
				.CommandText = str1
				
				cmd1 = New OleDbCommand(cmd1.CommandText, DBConn.DBConnect)
				
				cmd1.Parameters.Add("bh", OleDbType.Char, 30, sBH)
				cmd1.Parameters.Add("dateon", OleDbType.Char, 50, sDateOn)
				cmd1.Parameters.Add("lx", OleDbType.Char, 30, sLX)
				cmd1.Parameters.Add("ck", OleDbType.Char, 50, sCK)
				cmd1.Parameters.Add("employee", OleDbType.Char, 50, sEmployee)
				cmd1.Parameters.Add("bm", OleDbType.Char, 50, sBM)
				cmd1.Parameters.Add("descri", OleDbType.Char, 50, sDescri)

				' A failed insert raises to the caller.
				cmd1.ExecuteNonQuery()
				
				Dim prm1 As OleDbParameter = Nothing		
				
				cmd1 = Nothing
			End With
		End If
		
	End Function
	
	''' <summary>
	''' Updates six cgsq columns for one id. bh is not in the SET list, so the number given to
	''' AddCGSQ stays fixed after the insert. Every other column is overwritten, even when its
	''' argument is empty.
	''' </summary>
	Public Sub ModifyCGSQ(ByVal sCGSQID As String, ByVal sDateOn As String, ByVal sLX As String, ByVal sCK As String, ByVal sEmployee As String, ByVal sBM As String, ByVal sDescri As String)
		
		Dim str As String = "update cgsq"
		str = str & " set "
		
		' Quote doubling keeps each value inside its literal, as in AddGYS.
		str = str & "dateon = '" & Replace(sDateOn, "'", "''") & "'"
		str = str & ",lx = '" & Replace(sLX, "'", "''") & "'"
		str = str & ",ck = '" & Replace(sCK, "'", "''") & "'"
		str = str & ",employee = '" & Replace(sEmployee, "'", "''") & "'"
		str = str & ",bm = '" & Replace(sBM, "'", "''") & "'"
		str = str & ",descri = '" & Replace(sDescri, "'", "''") & "'"
		
		' Val gives the leading number, so "7" becomes 7 and "" or "x" becomes 0.
		str = str & " WHERE cgsqID = " & Val(sCGSQID)

		Dim cmd As New OleDbCommand
		
		' When DB_Cn_Suss is False, the update is skipped silently.
		If DB_Cn_Suss = True Then
			With cmd
				.CommandType = CommandType.Text
				.CommandText = str
				
				cmd = New OleDbCommand(cmd.CommandText, DBConn.DBConnect)
				
				cmd.Parameters.Add("cgsqID", OleDbType.Char, 10, sCGSQID)
				cmd.Parameters.Add("dateon", OleDbType.Char, 50, sDateOn)
				cmd.Parameters.Add("lx", OleDbType.Char, 30, sLX)
				cmd.Parameters.Add("ck", OleDbType.Char, 50, sCK)
				cmd.Parameters.Add("employee", OleDbType.Char, 50, sEmployee)
				cmd.Parameters.Add("bm", OleDbType.Char, 50, sBM)
				cmd.Parameters.Add("descri", OleDbType.Char, 50, sDescri)

				' An id that matches no row completes without any error or signal to the caller.
				cmd.ExecuteNonQuery()
				
				Dim prm As OleDbParameter = Nothing		
				
				cmd = Nothing
			End With
		End If
		
	End Sub
#End Region

End Class
