Imports System.Data.OleDb
''' <summary>
''' The login window. It stays alive, hidden, while frmMain runs: frmMain and the screens read the
''' signed-in user's permission list (Label3), name (Label4), login time (TextBox5) and outlet
''' (Label6) from it, and frmMain disposes it at exit.
''' </summary>
Public Class frmLogin

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("请输入用户名", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If
        If Not m_Power.TestPwd(TextBox1.Text, TextBox2.Text) Then
            MsgBox("用户名或密码错误", MsgBoxStyle.Exclamation, "提示")
            TextBox2.Text = ""
            Exit Sub
        End If

        Dim eComm As New eCommDBCall
        For Each oEmployee As Employee In eComm.GetPowerS(TextBox1.Text)
            Label3.Text = oEmployee.Powers
        Next
        Label4.Text = TextBox1.Text
        TextBox5.Text = Now.ToString
        Label6.Text = ShowPosi(TextBox1.Text)
        eComm.AddDLXX(My.Computer.Name, HostAddress(), Label4.Text, TextBox5.Text, "")

        Me.Hide()
        frmMain.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Function ShowPosi(ByVal UserN As String) As String
        Dim theConnection As New OleDbConnection(myConnection)
        theConnection.Open()
        Dim theCommand As New OleDbCommand("Select Posi From Employee Where UserN = ?", theConnection)
        theCommand.Parameters.AddWithValue("@UserN", UserN)
        ShowPosi = theCommand.ExecuteScalar().ToString
        theConnection.Close()
    End Function

    Private Function HostAddress() As String
        For Each oAddress As System.Net.IPAddress In System.Net.Dns.GetHostAddresses(My.Computer.Name)
            If oAddress.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then Return oAddress.ToString
        Next
        Return ""
    End Function
End Class
