Imports System.Data.OleDb

Public Class mPower
    ''' <summary>
    ''' PowerS holds the comma-delimited permission list loaded by GetPowerS. YZ holds the
    ''' EmployeeID found by the last TestPwd call.
    ''' </summary>
    Dim PowerS As String, YZ As String '权限
    Public Function TestPower(ByVal PowerId As Integer) As Boolean
        '检测权限，一次后使用
        'PowerS权限集须在登录成功后，给变量赋值
        'PowerId :菜单项权限编号
        '登录后使用GetPowerS 函数给变量PowerS赋值
        If InStr(1, PowerS, "," & PowerId & ",", CompareMethod.Text) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' If several rows match, the last one read wins. If none match, PowerS keeps its previous
    ''' value.
    ''' </summary>
    Public Sub GetPowerS(ByVal UserN As String)
        Dim theConnection As OleDbConnection = Nothing
        Dim theCommand As OleDbCommand
        Dim theDataReader As OleDbDataReader = Nothing
        Dim iPos As Integer
        Dim iRecords As Integer
        Dim iValue As Decimal
        Dim j As Integer

        Try

            theConnection = New OleDb.OleDbConnection(myConnection)
            theConnection.Open()
            theCommand = New OleDb.OleDbCommand("Select Powers From Employee Where UserN = ?", theConnection)
            ' OleDb binds parameters by position to the ? markers, so the names are not used. A
            ' Nothing user name is sent as an empty string.
            theCommand.Parameters.AddWithValue("@UserN", If(UserN, ""))
            theDataReader = theCommand.ExecuteReader

            iPos = 0
            iRecords = 0
            iValue = 0
            j = 0

            While theDataReader.Read()
                PowerS = theDataReader.GetValue(0).ToString
            End While
        Catch err As DBConcurrencyException
            MsgBox(err.Message, MsgBoxStyle.Exclamation, "提示")
        Catch err As Exception
            MsgBox(err.Message, MsgBoxStyle.Exclamation, "提示")
        Finally
            If theDataReader IsNot Nothing Then theDataReader.Close()
            If theConnection IsNot Nothing Then theConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when a row matches both UserN and Pwd. After any exception, it shows the
    ''' message and returns the Boolean default, False.
    ''' </summary>
    Public Function TestPwd(ByVal UserN As String, ByVal Pwd As String) As Boolean
        Dim theConnection As OleDbConnection = Nothing
        Dim theCommand As OleDbCommand
        Dim theDataReader As OleDbDataReader = Nothing
        Dim iPos As Integer
        Dim iRecords As Integer
        Dim iValue As Decimal
        Dim j As Integer

        Try

            theConnection = New OleDb.OleDbConnection(myConnection)
            theConnection.Open()
            theCommand = New OleDb.OleDbCommand("Select EmployeeID From Employee Where UserN = ? And Password = ?", theConnection)
            theCommand.Parameters.AddWithValue("@UserN", If(UserN, ""))
            theCommand.Parameters.AddWithValue("@Password", If(Pwd, ""))
            theDataReader = theCommand.ExecuteReader

            iPos = 0
            iRecords = 0
            iValue = 0
            j = 0

            ' Reset so that an EmployeeID found by an earlier call cannot make this call succeed.
            YZ = ""
            While theDataReader.Read()
                YZ = theDataReader.GetValue(0).ToString
            End While
            ' A NULL EmployeeID becomes an empty string through ToString, so it counts as a failed
            ' login.
            If YZ = "" Then
                Return False
            Else
                Return True
            End If
        Catch err As DBConcurrencyException
            MsgBox(err.Message, MsgBoxStyle.Exclamation, "提示")
        Catch err As Exception
            MsgBox(err.Message, MsgBoxStyle.Exclamation, "提示")
        Finally
            If theDataReader IsNot Nothing Then theDataReader.Close()
            If theConnection IsNot Nothing Then theConnection.Close()
        End Try
    End Function
End Class
