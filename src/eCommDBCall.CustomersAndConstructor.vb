Option Explicit On
Imports System.Data.OleDb


Partial Public Class eCommDBCall

#Region "登陆记录"
    ''' <summary>
    ''' Inserts one row into YHDLJL1 from five text values, including the two time values. It runs
    ''' only when DB_Cn_Suss is True, which Class_Initialize_Renamed sets from the connection
    ''' result. Otherwise no row is written and nothing is raised.
    ''' </summary>
    Public Function AddDLXX(ByVal sZJM As String, ByVal sIPADDRESS As String, ByVal sDLMC As String, _
                              ByVal sDLSJ As String, ByVal sTCSJ As String)
        Dim sSQL As String
        ' OleDb binds each ? marker by position, not by parameter name. The five AddWithValue
        ' calls below must therefore stay in the column order ZJM, IPADDRESS, DLMC, DLSJ, TCSJ.
        ' Swapping two of those lines would silently swap the stored values.
        sSQL = "insert into YHDLJL1(ZJM,IPADDRESS,DLMC,DLSJ,TCSJ)"
        sSQL = sSQL & " values ("
        sSQL = sSQL & "?"
        sSQL = sSQL & ",?"
        sSQL = sSQL & ",?"
        sSQL = sSQL & ",?"
        sSQL = sSQL & ",?"
        sSQL = sSQL & ")"
        Dim myCmd As New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = sSQL
            ' The first command only carries the SQL text. This line replaces it with a command
            ' bound to the shared connection DBConn.DBConnect. A new OleDbCommand already defaults
            ' to CommandType.Text, so nothing is lost by dropping the first object.
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            ' If(x, "") turns a Nothing argument into an empty string. The parameter therefore
            ' always has a value, and a missing argument is stored as "".
            myCmd.Parameters.AddWithValue("ZJM", If(sZJM, ""))
            myCmd.Parameters.AddWithValue("IPADDRESS", If(sIPADDRESS, ""))
            myCmd.Parameters.AddWithValue("DLMC", If(sDLMC, ""))
            myCmd.Parameters.AddWithValue("DLSJ", If(sDLSJ, ""))
            myCmd.Parameters.AddWithValue("TCSJ", If(sTCSJ, ""))
            ' No error handler is active here, so a failed insert raises to the caller.
            myCmd.ExecuteNonQuery()
            myCmd = Nothing
        End If
    End Function
#End Region

#Region "消费项目"
    ''' <summary>
    ''' Inserts one row into MC with the given LXID and mc, with the same DB_Cn_Suss gate and
    ''' positional binding as AddDLXX.
    ''' </summary>
    Public Function AddFWMC(ByVal sLXID As String, ByVal sMC As String)
        Dim sSQL As String
        sSQL = "insert into MC (LXID,mc)"
        sSQL = sSQL & " values ("
        sSQL = sSQL & "?"
        sSQL = sSQL & ",?"
        sSQL = sSQL & ")"
        Dim myCmd As New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = sSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.AddWithValue("LXID", If(sLXID, ""))
            myCmd.Parameters.AddWithValue("mc", If(sMC, ""))
            myCmd.ExecuteNonQuery()
            myCmd = Nothing
        End If
    End Function
    ''' <summary>
    ''' Removes rows whose mc equals sMC. Every row with that value matches, so duplicate names are
    ''' all removed in one call. When DB_Cn_Suss is False, nothing happens.
    ''' </summary>
    Public Sub DeleteFWMC(ByVal sMC As String)
        Dim sSQL As String
        sSQL = "delete mc"
        sSQL = sSQL & " WHERE mc = ?"
        Dim myCmd As New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = sSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.AddWithValue("mc", If(sMC, ""))
            myCmd.ExecuteNonQuery()
            myCmd = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Renames the row whose mcID equals sMCID. The id arrives as a string and is bound as text.
    ''' </summary>
    Public Sub ModifyFWMC(ByVal sMCID As String, ByVal sMC As String)
        Dim sSQL As String
        sSQL = "update mc"
        sSQL = sSQL & " set "
        sSQL = sSQL & "mc = ?"
        sSQL = sSQL & " WHERE mcID = ?"
        Dim myCmd As New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = sSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            ' The mc value is added before mcID because the SET marker comes before the WHERE
            ' marker. With positional binding, reversing these two lines would write the id into
            ' mc and match on the new name.
            myCmd.Parameters.AddWithValue("mc", If(sMC, ""))
            myCmd.Parameters.AddWithValue("mcID", If(sMCID, ""))
            myCmd.ExecuteNonQuery()
            myCmd = Nothing
        End If
    End Sub
#End Region

#Region "婚庆"
    ''' <summary>
    ''' Reads every HY row into a new HY object and returns them in reader order. When the table is
    ''' empty the result is an empty Collection. When DB_Cn_Suss is False the result is Nothing,
    ''' because the return value is never assigned.
    ''' </summary>
    Public Function ShowHY() As Collection
        Dim sSQL As String
        sSQL = "Select * from HY"
        Dim myCmd As New System.Data.OleDb.OleDbCommand
        Dim objReader As OleDbDataReader
        ' On Error GoTo 0 disables any active handler. An error from ExecuteReader or Read
        ' therefore reaches the caller, unlike the Resume Next used by most readers below.
        On Error GoTo 0
        Dim oc As New Collection
        Dim ea As HY
        myCmd.CommandText = sSQL
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            objReader = myCmd.ExecuteReader()
            While objReader.Read()
                ea = New HY
                With ea
                    ' Each column is read by name and converted with ToString, which gives "" for
                    ' a database null. CorrectStringSyntax then trims the text, so a stored "  A1
                    ' " arrives as "A1".
                    .ID = CorrectStringSyntax(objReader.Item("HYID").ToString, 401)
                    .HName = CorrectStringSyntax(objReader.Item("HName").ToString, 240)
                    .Price = CorrectStringSyntax(objReader.Item("Price").ToString, 390)
                    .ZKL = CorrectStringSyntax(objReader.Item("ZKL").ToString, 54)
                    .ZQ = CorrectStringSyntax(objReader.Item("ZQ").ToString, 247)
                End With
                ' A VB Collection is 1-based, so the first row read is oc(1).
                oc.Add(ea)
            End While
            objReader.Close()
            ea = Nothing
            ' The function's return value keeps its own reference to the Collection. Clearing oc
            ' afterwards does not empty what the caller receives.
            ShowHY = oc
            oc = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Returns HY objects for rows whose HName equals sMC. Only ZKL, Price and ZQ are filled, so ID
    ''' and HName keep whatever a new HY holds.
    ''' </summary>
    Public Function ShowHYByMC(ByVal sMC As String) As Collection
        Dim myConn As New OleDbConnection
        Dim myCmd As New OleDbCommand
        Dim objReader As OleDbDataReader
        ' With Resume Next, a failing statement is skipped. If ExecuteReader fails, objReader
        ' stays Nothing and the check below returns Nothing. Callers therefore see Nothing for a
        ' failure or a missing connection, and an empty Collection for no match.
        On Error Resume Next
        Dim oc As New Collection
        myCmd.CommandType = CommandType.Text
        myCmd.CommandText = "Select * From HY WHERE [HName] = ?"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.AddWithValue("MC", If(sMC, ""))
            objReader = myCmd.ExecuteReader()
            If objReader Is Nothing Then Exit Function

            Dim ea As HY
            While objReader.Read()
                ea = New HY
                With ea
                    .ZKL = CorrectStringSyntax(objReader.Item("ZKL").ToString, 54)
                    .Price = CorrectStringSyntax(objReader.Item("Price").ToString, 390)
                    .ZQ = CorrectStringSyntax(objReader.Item("ZQ").ToString, 247)
                End With
                oc.Add(ea)
            End While
            objReader.Close()
            ea = Nothing
            ShowHYByMC = oc
            oc = Nothing
        Else
        End If
    End Function
#End Region

#Region "保险表"
    ''' <summary>
    ''' Reads every BXGS row, taking ID from column BXGSID and MC from column mc. It returns Nothing
    ''' when the connection flag is False or the reader could not be opened.
    ''' </summary>
    Public Function ShowBXGS() As Collection
        Dim sSQL As String
        sSQL = "Select * from BXGS"
        Dim myCmd As New System.Data.OleDb.OleDbCommand
        Dim objReader As OleDbDataReader
        On Error Resume Next
        Dim oc As New Collection
        Dim ea As BXGS
        myCmd.CommandText = sSQL
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            objReader = myCmd.ExecuteReader()
            If objReader Is Nothing Then Exit Function
            While objReader.Read()
                ea = New BXGS
                With ea
                    .ID = CorrectStringSyntax(objReader.Item("BXGSID").ToString, 401)
                    .MC = CorrectStringSyntax(objReader.Item("mc").ToString, 253)
                End With
                oc.Add(ea)
            End While
            objReader.Close()
            ea = Nothing
            ShowBXGS = oc
            oc = Nothing
        Else
        End If
    End Function
#End Region

#Region "保险代理"
    ''' <summary>
    ''' Same pattern as ShowBXGS for table BXDLGS, with the ID taken from BXDLGSID.
    ''' </summary>
    Public Function ShowBXDLGS() As Collection
        Dim sSQL As String
        sSQL = "Select * from BXDLGS"
        Dim myCmd As New System.Data.OleDb.OleDbCommand
        Dim objReader As OleDbDataReader
        On Error Resume Next
        Dim oc As New Collection
        Dim ea As BXDLGS
        myCmd.CommandText = sSQL
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            objReader = myCmd.ExecuteReader()
            If objReader Is Nothing Then Exit Function
            While objReader.Read()
                ea = New BXDLGS
                With ea
                    .ID = CorrectStringSyntax(objReader.Item("BXDLGSID").ToString, 401)
                    .MC = CorrectStringSyntax(objReader.Item("mc").ToString, 253)
                End With
                oc.Add(ea)
            End While
            objReader.Close()
            ea = Nothing
            ShowBXDLGS = oc
            oc = Nothing
        Else
        End If
    End Function
#End Region

#Region "客户信息"
    ''' <summary>
    ''' Returns one Cus object per row of cus, filling four properties. Only the four columns named
    ''' in the SELECT list exist on the reader, so reading another column in the loop would need it
    ''' added to that list as well.
    ''' </summary>
    Public Function ShowCus() As Collection
        Dim myConn As New OleDbConnection
        Dim myCmd As New OleDbCommand
        Dim objReader As OleDbDataReader
        On Error Resume Next
        Dim oc As New Collection
        myCmd.CommandType = CommandType.Text
        myCmd.CommandText = "Select CustomerName,Phone,SSFB,SerialNumber From cus "
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            objReader = myCmd.ExecuteReader()
            If objReader Is Nothing Then Exit Function

            Dim ea As Cus
            While objReader.Read()
                ea = New Cus
                With ea
                    .CustomerName = CorrectStringSyntax(objReader.Item("CustomerName").ToString, 403)
                    .Phone = CorrectStringSyntax(objReader.Item("Phone").ToString, 408)
                    .SSFB = CorrectStringSyntax(objReader.Item("SSFB").ToString, 239)
                    .SerialNumber = CorrectStringSyntax(objReader.Item("SerialNumber").ToString, 2)
                End With
                oc.Add(ea)
            End While
            objReader.Close()
            ea = Nothing
            ShowCus = oc
            oc = Nothing
        Else
        End If
    End Function
#End Region

#Region "婚庆、巴士、班车、专车、包车、旅游等租赁信息"
    ''' <summary>
    ''' Returns Customer objects whose CustomerNumber equals sCustomerNumber. Seven properties are
    ''' filled from the selected columns. Errors are not trapped here (GoTo 0) and the reader is not
    ''' checked for Nothing, so a failing query raises to the caller.
    ''' </summary>
    Public Function ShowHYLXByKH(ByVal sCustomerNumber As String) As Collection
        Dim myConn As New OleDbConnection
        Dim myCmd As New OleDbCommand
        Dim objReader As OleDbDataReader
        On Error GoTo 0
        Dim oc As New Collection
        myCmd.CommandType = CommandType.Text
        myCmd.CommandText = "Select CustomerName,DPhone,CustomerNumber,mytype,rshop,status,licence From Customer WHERE [CustomerNumber] = ?"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.AddWithValue("CustomerNumber", If(sCustomerNumber, ""))
            objReader = myCmd.ExecuteReader()

            Dim ea As Customer
            While objReader.Read()
                ea = New Customer
                With ea
                    .CustomerName = CorrectStringSyntax(objReader.Item("CustomerName").ToString, 403)
                    .DPhone = CorrectStringSyntax(objReader.Item("DPhone").ToString, 0)
                    .CustomerNumber = CorrectStringSyntax(objReader.Item("CustomerNumber").ToString, 377)
                    ' Item("MyType") finds the column selected as mytype because the reader's name
                    ' lookup falls back to a case-insensitive match. The same holds for Licence,
                    ' RShop and Status.
                    .MyType = CorrectStringSyntax(objReader.Item("MyType").ToString, 300)
                    .Licence = CorrectStringSyntax(objReader.Item("Licence").ToString, 404)
                    .RShop = CorrectStringSyntax(objReader.Item("RShop").ToString, 334)
                    .Status = CorrectStringSyntax(objReader.Item("Status").ToString, 426)
                End With
                oc.Add(ea)
            End While
            objReader.Close()
            ea = Nothing
            ShowHYLXByKH = oc
            oc = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Same query and mapping as ShowHYLXByKH, but it matches on CustomerName. Under Resume Next it
    ''' returns Nothing if the reader could not be opened.
    ''' </summary>
    Public Function ShowHYLXByMC(ByVal sCustomerName As String) As Collection
        Dim myConn As New OleDbConnection
        Dim myCmd As New OleDbCommand
        Dim objReader As OleDbDataReader
        On Error Resume Next
        Dim oc As New Collection
        myCmd.CommandType = CommandType.Text
        myCmd.CommandText = "Select CustomerName,DPhone,CustomerNumber,mytype,rshop,status,licence  From Customer WHERE [CustomerName] = ?"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.AddWithValue("CustomerName", If(sCustomerName, ""))
            objReader = myCmd.ExecuteReader()
            If objReader Is Nothing Then Exit Function

            Dim ea As Customer
            While objReader.Read()
                ea = New Customer
                With ea
                    .CustomerName = CorrectStringSyntax(objReader.Item("CustomerName").ToString, 403)
                    .DPhone = CorrectStringSyntax(objReader.Item("DPhone").ToString, 0)
                    .CustomerNumber = CorrectStringSyntax(objReader.Item("CustomerNumber").ToString, 377)
                    .MyType = CorrectStringSyntax(objReader.Item("MyType").ToString, 300)
                    .Licence = CorrectStringSyntax(objReader.Item("Licence").ToString, 404)
                    .RShop = CorrectStringSyntax(objReader.Item("RShop").ToString, 334)
                    .Status = CorrectStringSyntax(objReader.Item("Status").ToString, 426)
                End With
                oc.Add(ea)
            End While
            objReader.Close()
            ea = Nothing
            ShowHYLXByMC = oc
            oc = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Same query and mapping again, matching the dPhone column against sDPhone.
    ''' </summary>
    Public Function ShowHYLXByPhone(ByVal sDPhone As String) As Collection
        Dim myConn As New OleDbConnection
        Dim myCmd As New OleDbCommand
        Dim objReader As OleDbDataReader
        On Error Resume Next
        Dim oc As New Collection
        myCmd.CommandType = CommandType.Text
        myCmd.CommandText = "Select CustomerName,DPhone,CustomerNumber,mytype,rshop,status,licence  From Customer WHERE [dPhone] = ?"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.AddWithValue("DPhone", If(sDPhone, ""))
            objReader = myCmd.ExecuteReader()
            If objReader Is Nothing Then Exit Function

            Dim ea As Customer
            While objReader.Read()
                ea = New Customer
                With ea
                    .CustomerName = CorrectStringSyntax(objReader.Item("CustomerName").ToString, 403)
                    .DPhone = CorrectStringSyntax(objReader.Item("DPhone").ToString, 0)
                    .CustomerNumber = CorrectStringSyntax(objReader.Item("CustomerNumber").ToString, 377)
                    .MyType = CorrectStringSyntax(objReader.Item("MyType").ToString, 300)
                    .Licence = CorrectStringSyntax(objReader.Item("Licence").ToString, 404)
                    .RShop = CorrectStringSyntax(objReader.Item("RShop").ToString, 334)
                    .Status = CorrectStringSyntax(objReader.Item("Status").ToString, 426)
                End With
                oc.Add(ea)
            End While
            objReader.Close()
            ea = Nothing
            ShowHYLXByPhone = oc
            oc = Nothing
        Else
        End If
    End Function
#End Region

#Region "车辆申请"
    ''' <summary>
    ''' sBH is declared without a type, so it is an Object. CStr converts it before binding, so a
    ''' number such as 12 is sent as "12". Each matching cgsq row becomes a CGSQ object with nine
    ''' properties read from columns selected by *.
    ''' </summary>
    Public Function ShowCGSQByBH(ByVal sBH) As Collection
        Dim myConn As New OleDbConnection
        Dim myCmd As New OleDbCommand
        Dim objReader As OleDbDataReader
        On Error Resume Next
        Dim oc As New Collection
        myCmd.CommandType = CommandType.Text
        myCmd.CommandText = "Select * From cgsq WHERE [BH] = ?"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.AddWithValue("BH", If(CStr(sBH), ""))
            objReader = myCmd.ExecuteReader()
            If objReader Is Nothing Then Exit Function

            Dim ea As CGSQ
            While objReader.Read()
                ea = New CGSQ
                With ea
                    .ID = CorrectStringSyntax(objReader.Item("cgsqID").ToString, 401)
                    .BH = CorrectStringSyntax(objReader.Item("bh").ToString, 207)
                    .BM = CorrectStringSyntax(objReader.Item("BM").ToString, 10)
                    .CK = CorrectStringSyntax(objReader.Item("CK").ToString, 107)
                    .DateOn = CorrectStringSyntax(objReader.Item("DateOn").ToString, 431)
                    .Descri = CorrectStringSyntax(objReader.Item("Descri").ToString, 386)
                    .Employee = CorrectStringSyntax(objReader.Item("Employee").ToString, 278)
                    .LX = CorrectStringSyntax(objReader.Item("lx").ToString, 224)
                    .Status = CorrectStringSyntax(objReader.Item("Status").ToString, 426)
                End With
                oc.Add(ea)
            End While
            objReader.Close()
            ea = Nothing
            ShowCGSQByBH = oc
            oc = Nothing
        Else
        End If
    End Function
#End Region

#Region "相关凭据"
    ''' <summary>
    ''' Returns Hire objects holding only PactID for rows of hire that match the customer key kh.
    ''' </summary>
    Public Function ShowPactIDByKH(ByVal sKH As String) As Collection
        Dim myConn As New OleDbConnection
        Dim myCmd As New OleDbCommand
        Dim objReader As OleDbDataReader
        On Error Resume Next
        Dim oc As New Collection
        myCmd.CommandType = CommandType.Text
        ' The WHERE clause drops rows whose status is 完成 and rows whose hiremodal is any of the
        ' listed values. The remaining rows are then limited to the given kh.
        myCmd.CommandText = "Select PactID From hire WHERE status<>'完成' and hiremodal<>'婚庆用车' and hiremodal<>'婚庆用车' and hiremodal<>'班车用车' and hiremodal<>'企业租车' and [kh] = ?"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.AddWithValue("kh", If(sKH, ""))
            objReader = myCmd.ExecuteReader()
            If objReader Is Nothing Then Exit Function

            Dim ea As Hire
            While objReader.Read()
                ea = New Hire
                With ea
                    .PactID = CorrectStringSyntax(objReader.Item("PactID").ToString, 359)
                End With
                oc.Add(ea)
            End While
            objReader.Close()
            ea = Nothing
            ShowPactIDByKH = oc
            oc = Nothing
        Else
        End If
    End Function
#End Region

#Region "HirePersonnel"
    ''' <summary>
    ''' Runs the stored procedure HireAddDriver with 18 arguments, passing dates and decimals as
    ''' values, not as text. It does nothing when DB_Cn_Suss is False. Errors from execution are not
    ''' trapped.
    ''' </summary>
    Public Function AddHire(ByVal sKH As String, ByVal sSN As String, ByVal sDateOn As Date, ByVal sDateOffYuJu As Date, _
                                ByVal sEmployeeName1 As String, ByVal sCGLS As Decimal, ByVal sCYL As Decimal, _
                                    ByVal sDescriptio As String, ByVal sDeposit As Decimal, _
                                            ByVal sPawn As String, ByVal sPactID As String, ByVal sHireModal As String, _
                                                            ByVal sHireFee As Decimal, ByVal sPCDD As String, ByVal sDriverFee As Decimal, ByVal sDriver As String, _
                                                                ByVal sBXF As Decimal, ByVal sSXF As Decimal)
        Dim myCmd As New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand("HireAddDriver", DBConn.DBConnect)
            ' For a stored procedure, OleDb passes parameters in the order they were added. The
            ' names exist only for lookup within this collection, so the Add order must match the
            ' procedure's own parameter order.
            myCmd.CommandType = CommandType.StoredProcedure
            ' Each Add fixes a type and size; the values are assigned separately below by the same
            ' names. A name in the second block that matches no Add here throws when looked up.
            myCmd.Parameters.Add("@KH", OleDbType.VarChar, 4)
            myCmd.Parameters.Add("@SN", OleDbType.VarChar, 50)
            myCmd.Parameters.Add("@DateOn", OleDbType.VarChar, 50)
            myCmd.Parameters.Add("@DateOffYuJu", OleDbType.VarChar, 30)
            myCmd.Parameters.Add("@EmployeeName1", OleDbType.Char, 30)
            myCmd.Parameters.Add("@CGLS", OleDbType.Decimal, 50)
            myCmd.Parameters.Add("@CYL", OleDbType.Decimal, 30)
            myCmd.Parameters.Add("@Descriptio", OleDbType.VarChar)
            myCmd.Parameters.Add("@Deposit", OleDbType.Decimal, 10)
            myCmd.Parameters.Add("@Pawn", OleDbType.WChar, 100)
            myCmd.Parameters.Add("@PactID", OleDbType.VarChar, 100)
            myCmd.Parameters.Add("@HireModal", OleDbType.VarChar, 30)
            myCmd.Parameters.Add("@HireFee", OleDbType.Decimal, 10)
            myCmd.Parameters.Add("@PCDD", OleDbType.WChar, 100)

            myCmd.Parameters.Add("@Driverfee", OleDbType.Decimal, 100)
            myCmd.Parameters.Add("@Driver", OleDbType.VarChar, 100)
            myCmd.Parameters.Add("@BXF", OleDbType.Decimal, 30)
            myCmd.Parameters.Add("@SXF", OleDbType.Decimal, 30)

            ' Values are assigned by name, so this block can be reordered freely. Only the Add
            ' block above controls the order sent.
            myCmd.Parameters("@KH").Value = sKH
            myCmd.Parameters("@SN").Value = sSN
            myCmd.Parameters("@DateOn").Value = sDateOn
            myCmd.Parameters("@DateOffYuJu").Value = sDateOffYuJu
            myCmd.Parameters("@EmployeeName1").Value = sEmployeeName1
            myCmd.Parameters("@CGLS").Value = sCGLS
            myCmd.Parameters("@CYL").Value = sCYL
            myCmd.Parameters("@Descriptio").Value = sDescriptio
            myCmd.Parameters("@Deposit").Value = sDeposit
            myCmd.Parameters("@Pawn").Value = sPawn
            myCmd.Parameters("@PactID").Value = sPactID
            myCmd.Parameters("@HireModal").Value = sHireModal
            myCmd.Parameters("@HireFee").Value = sHireFee
            myCmd.Parameters("@PCDD").Value = sPCDD
            myCmd.Parameters("@Driverfee").Value = sDriverFee
            myCmd.Parameters("@Driver").Value = sDriver
            myCmd.Parameters("@BXF").Value = sBXF
            myCmd.Parameters("@SXF").Value = sSXF
            ' A failing call raises to the caller, because no handler is active.
            myCmd.ExecuteNonQuery()
            myCmd = Nothing
        End If
    End Function

#End Region

#Region "修改权限"
    ''' <summary>
    ''' Sets UserN, Password and Powers on the employee row whose EmployeeID equals sEmployeeID. The
    ''' three SET values are added before the id to follow the marker order.
    ''' </summary>
    Public Sub ModifyPower(ByVal sEmployeeID As String, ByVal sUserN As String, ByVal sPassword As String, ByVal sPowers As String)
        Dim sSQL As String
        sSQL = "update employee"
        sSQL = sSQL & " set "
        sSQL = sSQL & "UserN = ?"
        sSQL = sSQL & ",Password = ?"
        sSQL = sSQL & ",Powers = ?"
        sSQL = sSQL & " WHERE EmployeeID = ?"
        Dim myCmd As New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = sSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.AddWithValue("UserN", If(sUserN, ""))
            myCmd.Parameters.AddWithValue("Password", If(sPassword, ""))
            myCmd.Parameters.AddWithValue("Powers", If(sPowers, ""))
            myCmd.Parameters.AddWithValue("EmployeeID", If(sEmployeeID, ""))
            myCmd.ExecuteNonQuery()
            myCmd = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Matches on EmployeeName rather than an id. Every employee row sharing that name gets the
    ''' same UserN and Password.
    ''' </summary>
    Public Sub ModifyPassword(ByVal sEmployeeName As String, ByVal sUserN As String, ByVal sPassword As String)
        Dim sSQL As String
        sSQL = "update employee"
        sSQL = sSQL & " set "
        sSQL = sSQL & "UserN = ?"
        sSQL = sSQL & ",Password = ?"
        sSQL = sSQL & " WHERE EmployeeName = ?"
        Dim myCmd As New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = sSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.AddWithValue("UserN", If(sUserN, ""))
            myCmd.Parameters.AddWithValue("Password", If(sPassword, ""))
            myCmd.Parameters.AddWithValue("EmployeeName", If(sEmployeeName, ""))
            myCmd.ExecuteNonQuery()
            myCmd = Nothing
        End If
    End Sub
#End Region

#Region "私有程序用于修正传入的字符串"
    ''' <summary>
    ''' Returns Trim(CStr(vString)), so leading and trailing spaces are removed and "  Li " becomes
    ''' "Li". The text is not cut to any length. Both arguments are ByRef, which works for the
    ''' literal numbers callers pass.
    ''' </summary>
    Private Function CorrectStringSyntax(ByRef vString As Object, ByRef iType As Short) As String
        CorrectStringSyntax = Trim(CStr(vString))
        Exit Function
    End Function
#End Region

#Region "类的初始化"
    ''' <summary>
    ''' Opens the database through DBConn and records the outcome in DB_Cn_Suss, which every data
    ''' method checks before touching DBConn.DBConnect.
    ''' </summary>
    Private Sub Class_Initialize_Renamed()
        On Error GoTo Err_Di
        ' The flag is cleared before connecting. If Connect throws, control jumps to Err_Di with
        ' the flag still False, and every data method then does nothing.
        DB_Cn_Suss = False
        DBConn.Connect()
        If DBConn.ErrConnect = False Then
            DB_Cn_Suss = True
        Else
            DB_Cn_Suss = False
            ' MsgBox blocks until the user dismisses it, so a failed connection pauses
            ' construction of the object.
            MsgBox("数据库连接不成功")
        End If
        Exit Sub
Err_Di:
        MsgBox("对象初始化出错，" & vbCr & "错误类型： " & Err.Description)
    End Sub
#End Region

#Region "构造函数和析构函数"
    ''' <summary>
    ''' DBConn must be assigned before Class_Initialize_Renamed runs, since that routine calls
    ''' DBConn.Connect. Reversing the two lines would call Connect on Nothing and end in the Err_Di
    ''' message with the flag False.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        DBConn = New ConnectDB
        Class_Initialize_Renamed()
    End Sub

    Public Sub close()

    End Sub
    ''' <summary>
    ''' Calls DBConnClose and then sets DBConn to Nothing, while DB_Cn_Suss keeps its last value. It
    ''' should therefore be the last call made on the object.
    ''' </summary>
    Public Sub Class_Terminate_Renamed()
        DBConn = New ConnectDB
        DBConn.DBConnClose()
        DBConn = Nothing
    End Sub
#End Region
End Class
