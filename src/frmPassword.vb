''' <summary>
''' Changes the signed-in user's password (frmLogin.Label4 holds the login name).
''' </summary>
Public Class frmPassword

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim eComm As New eCommDBCall
        Dim sPassword As String = ""
        ' ShowPass can return several employees for the login name. The loop keeps the last one's
        ' password. With none, sPassword stays empty, so an empty TextBox1 then passes the check
        ' below.
        For Each oEmployee As Employee In eComm.ShowPass(frmLogin.Label4.Text)
            sPassword = oEmployee.Password
        Next
        If TextBox1.Text <> sPassword Then
            MsgBox("原密码错误!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Message")
            TextBox1.Focus()
            Exit Sub
        End If
        If TextBox2.Text = "" Then
            MsgBox("新密码不能为空!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Message")
            TextBox2.Focus()
            Exit Sub
        End If
        ' This line is reached only when the old password matched and the new one is not empty.
        ' The new text is saved exactly as typed, and there is no second confirmation field.
        eComm.ModifyMM(frmLogin.Label4.Text, TextBox2.Text)
        eComm = Nothing
        MsgBox("密码修改成功.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Message")
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frmPassword_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
