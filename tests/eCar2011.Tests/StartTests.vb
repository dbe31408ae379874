Imports Xunit

''' <summary>The start: frmLogin signs the user in and keeps the user's fields for the screens.</summary>
<Collection("db")>
Public Class StartTests

    <Fact>
    Public Sub LoginWithTheFirstUserFillsTheUserFieldsAndLogsTheLogin()
        Dim login = eCar2011.My.MyProject.Forms.frmLogin
        Using d As New Dialogs
            login.Show()
            login.TextBox1.Text = "admin"
            login.TextBox2.Text = "admin"
            login.Button1.PerformClick()
            Assert.Empty(d.Messages)
        End Using
        Assert.Contains(",0,", login.Label3.Text)
        Assert.Contains(",238,", login.Label3.Text)
        Assert.Equal("admin", login.Label4.Text)
        Assert.Equal("总店", login.Label6.Text)
        Dim log As New eCar2011.DataSet1.YHDLJL1DataTable
        Dim adapter As New eCar2011.DataSet1TableAdapters.YHDLJL1TableAdapter
        adapter.FillByDLMC(log, "admin")
        Assert.Contains(log.Rows.Cast(Of Data.DataRow), Function(r) CDate(r("DLSJ")) = CDate(login.TextBox5.Text))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Using login As New eCar2011.frmLogin, d As New Dialogs
            login.Show()
            login.TextBox1.Text = "admin"
            login.TextBox2.Text = "wrong"
            login.Button1.PerformClick()
            Assert.Equal(New String() {"用户名或密码错误"}, d.Messages.ToArray())
            Assert.Equal("", login.Label4.Text)
            Assert.True(login.Visible)
        End Using
    End Sub
End Class
