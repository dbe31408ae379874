Imports Xunit

''' <summary>The company screen (frmCompanyInfor) and its outlets.</summary>
<Collection("db")>
Public Class CompanyTests

    <Fact>
    Public Sub AddAnOutlet()
        Dim name As String = Unique("O")
        Dim f = eCar2011.My.MyProject.Forms.frmCompanyInfor
        f.Show()
        Using d As New Dialogs
            d.OnDialog = Sub(dialog)
                             Dim add = CType(dialog, eCar2011.frmRentLocationAdd)
                             add.RepairShopNameTextBox.Text = name
                             add.CityTextBox.Text = "北京"
                             add.Button4.PerformClick()
                         End Sub
            f.ToolStripButton1.PerformClick()
        End Using
        Dim rows = f.ECar2011DataSet.RepairShop.Select("RepairShopName = '" & name & "'")
        f.Close()
        Assert.Equal("北京", Assert.Single(rows)("City"))
    End Sub
End Class
