Imports Xunit

''' <summary>Changing the signed-in user's password (frmPassword).</summary>
<Collection("db")>
Public Class PasswordTests

    ''' <summary>A new employee who signs in as login with password "old"; the login is also the signed-in user.</summary>
    Private Function SignIn() As String
        Dim login As String = Unique("U")
        Dim eComm As New eCar2011.eCommDBCall
        ' The employee is added with empty fields and the current time.
        eComm.AddEmployee(login, "", "", "", "", "", "", Now, "", "", "", "")
        ' Every employee found under this name gets the login and the password "old".
        For Each e As eCar2011.Employee In eComm.ShowEmployeeByNM(login)
            eComm.ModifyPower(e.ID, login, "old", "")
        Next
        ' Label4 of the login form is what frmPassword takes as the signed-in user.
        eCar2011.My.MyProject.Forms.frmLogin.Label4.Text = login
        Return login
    End Function

    Private Function Change(oldPassword As String, newPassword As String) As List(Of String)
        ' A new frmPassword for each change, so no text is left over from an earlier one.
        Dim f As New eCar2011.frmPassword
        f.Show()
        f.TextBox1.Text = oldPassword
        f.TextBox2.Text = newPassword
        Using d As New Dialogs
            f.Button1.PerformClick()
            f.Close()
            Return d.Messages
        End Using
    End Function

    Private Function Password(login As String) As String
        ' The first found employee's password, or Nothing when the lookup finds none.
        For Each e As eCar2011.Employee In New eCar2011.eCommDBCall().ShowPass(login)
            Return e.Password
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub WrongOldPasswordIsRefused()
        Dim login As String = SignIn()
        ' Exactly this one message, and the stored password stays "old".
        Assert.Equal({"原密码错误!"}, Change("wrong", "new"))
        Assert.Equal("old", Password(login))
    End Sub

    <Fact>
    Public Sub RightOldPasswordChangesIt()
        Dim login As String = SignIn()
        Change("old", "new")
        Assert.Equal("new", Password(login))
    End Sub

    <Fact>
    Public Sub EmptyNewPasswordIsRefused()
        Dim login As String = SignIn()
        Assert.Equal({"新密码不能为空!"}, Change("old", ""))
        Assert.Equal("old", Password(login))
    End Sub
End Class
