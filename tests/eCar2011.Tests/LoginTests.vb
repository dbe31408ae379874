Imports Xunit

''' <summary>Sign-in checks against the first user of the schema (admin/admin).</summary>
<Collection("db")>
Public Class LoginTests
    <Fact>
    Public Sub TestPwdAcceptsTheRightPassword()
        Assert.True(New mPower().TestPwd("admin", "admin"))
    End Sub

    <Fact>
    Public Sub TestPwdRejectsAWrongPassword()
        Assert.False(New mPower().TestPwd("admin", "not-the-password"))
    End Sub
End Class
