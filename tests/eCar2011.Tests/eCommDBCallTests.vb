Imports Xunit

''' <summary>eCommDBCall's hand-written SQL through the OLE DB stand-in.</summary>
<Collection("db")>
Public Class eCommDBCallTests
    <Fact>
    Public Sub AddGYSDJThenShowGYSDJListsIt()
        ' Other levels may already be stored, so the check looks for the new name with Contains
        ' instead of counting.
        Dim name As String = "等级" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim db As New eCommDBCall
        db.AddGYSDJ(name)
        Dim names As New List(Of String)
        For Each item As GYSDJ In db.ShowGYSDJ()
            names.Add(CStr(item.MC))
        Next
        Assert.Contains(name, names)
    End Sub

    ''' <summary>"Select Powers From Employee WHERE [UserN] = ?": a bracketed name.</summary>
    <Fact>
    Public Sub GetPowerSReadsTheFirstUsersPermissions()
        ' An "admin" employee must already exist, and exactly one must match. Collection indexes
        ' from 1, hence found(1).
        Dim found As Collection = New eCommDBCall().GetPowerS("admin")
        Assert.Equal(1, found.Count)
        ' The surrounding commas keep 238 from matching inside a longer number such as 2380.
        Assert.Contains(",238,", CStr(CType(found(1), Employee).Powers))
    End Sub

    ''' <summary>"delete zhxx WHERE zhxxID = n": DELETE without FROM.</summary>
    <Fact>
    Public Sub DeleteZHXXRemovesTheAccount()
        Dim name As String = "账户" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim db As New eCommDBCall
        db.AddZHXX("B1", name, "6222", "")
        Dim added As Collection = db.ShowZHXXByMC(name)
        Assert.Equal(1, added.Count)
        ' DeleteZHXX takes the ID as a string, so the found ID is converted before the call.
        db.DeleteZHXX(CStr(CType(added(1), ZHXX).ID))
        Assert.Equal(0, db.ShowZHXXByMC(name).Count)
    End Sub
End Class
