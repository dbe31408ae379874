Imports System.Windows.Forms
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
            ' OnDialog receives the dialog that ToolStripButton1 opens, fills the add form and
            ' clicks Button4 from inside the handler.
            d.OnDialog = Sub(dialog)
                             Dim add = CType(dialog, eCar2011.frmRentLocationAdd)
                             add.RepairShopNameTextBox.Text = name
                             add.CityTextBox.Text = "北京"
                             ' The check below compares all 51 characters, so any truncation on
                             ' the way fails it.
                             add.NotesTextBox.Text = New String("注"c, 51)
                             add.Button4.PerformClick()
                         End Sub
            f.ToolStripButton1.PerformClick()
        End Using
        ' The lookup runs on the company form's own RepairShop table, so the new outlet must reach
        ' the data the screen shows. Assert.Single fails on no match and on several matches.
        Dim rows = f.ECar2011DataSet.RepairShop.Select("RepairShopName = '" & name & "'")
        f.Close()
        Assert.Equal("北京", Assert.Single(rows)("City"))
        Assert.Equal(New String("注"c, 51), rows(0)("Notes"))
    End Sub

    <Fact>
    Public Sub SavedCompanyShowsOnItsPrint()
        ' Both values are compared in full on the print: the name is the Unique prefix plus 50
        ' characters, and the site is 7 + 58 = 65 characters.
        Dim name As String = Unique("C") & New String("公"c, 50)
        Dim site As String = "http://" & New String("w"c, 58)
        Dim f = eCar2011.My.MyProject.Forms.frmCompanyInfor
        f.Show()
        Dim shown As Object = Nothing
        Using d As New Dialogs
            d.OnDialog = Sub(p)
                             ' Single throws unless the report's BindingSource holds exactly one
                             ' row, the saved company.
                             shown = CType(CType(p, eCar2011.frmCompanyPrint).ReportViewer1.LocalReport.DataSources(0).Value, BindingSource).Cast(Of DataRowView).Single()
                             p.Close()
                         End Sub
            f.DescriTextBox.Text = name
            f.TextBox8.Text = site
            ' Button1 saves before ToolStripButton3 prints, so the print must show the saved
            ' values.
            f.Button1.PerformClick()
            f.ToolStripButton3.PerformClick()
        End Using
        f.Close()
        Assert.Equal(name, shown("CompanyName"))
        Assert.Equal(site, shown("WebPage"))
    End Sub
End Class
