Imports Xunit
Imports eCar2011.My.MyProject

''' <summary>frmRefuelingOption with frmRefuelingOptionAdd and frmRefuelingOptionModify against the SQL Server stand-in.</summary>
<Collection("db")>
Public Class RefuelingOptionTests
    Private ReadOnly Db As StandIn

    Public Sub New(db As StandIn)
        Me.Db = db
    End Sub

    ''' <summary>Opens the list with one option of its own and makes that option's row current.</summary>
    Private Function OpenOn(name As String) As eCar2011.frmRefuelingOption
        ' Each option starts at 7.10 and 6.80; the empty-price test checks that 7.10 is still
        ' stored afterwards.
        Exec(db, "INSERT INTO RefulOption (MC, GasPrice, Diesel) VALUES (@p0, 7.10, 6.80)", name)
        Dim f = Forms.frmRefuelingOption
        f.Show()
        ' The option's row is found by its name in column 1 and made current; when several match,
        ' the last one wins.
        For Each row As System.Windows.Forms.DataGridViewRow In f.DataGridView1.Rows
            If CStr(row.Cells(1).Value) = name Then f.DataGridView1.CurrentCell = row.Cells(1)
        Next
        Return f
    End Function

    <Fact>
    Public Sub AddAnOption()
        Dim name As String = "燃油" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using d As New Dialogs
            Dim f = Forms.frmRefuelingOption
            f.Show()
            d.OnDialog = Sub(p)
                             Dim a = CType(p, eCar2011.frmRefuelingOptionAdd)
                             ' The add form gets the name and both prices and saves through its
                             ' Button4.
                             a.WZJETextBox.Text = name
                             a.TextBox1.Text = "7.35"
                             a.TextBox2.Text = "6.95"
                             a.Button4.PerformClick()
                         End Sub
            f.ToolStripButton1.PerformClick()
            Dim names As New List(Of String)
            ' Names are read from column 1 after the add, while the list is still open.
            For Each row As System.Windows.Forms.DataGridViewRow In f.DataGridView1.Rows
                names.Add(CStr(row.Cells(1).Value))
            Next
            f.Close()
            Assert.Contains(name, names)
        End Using
        ' The stored price is read back from the table itself.
        Assert.Equal(7.35D, Exec(db, "SELECT GasPrice FROM RefulOption WHERE MC = @p0", name))
    End Sub

    <Fact>
    Public Sub EditAnOption()
        Dim name As String = "燃油" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using d As New Dialogs
            Dim f = OpenOn(name)
            d.OnDialog = Sub(p)
                             Dim m = CType(p, eCar2011.frmRefuelingOptionModify)
                             m.TextBox1.Text = "8.25"
                             m.Button4.PerformClick()
                         End Sub
            f.ToolStripButton2.PerformClick()
            f.Close()
        End Using
        Assert.Equal(8.25D, Exec(db, "SELECT GasPrice FROM RefulOption WHERE MC = @p0", name))
    End Sub

    <Fact>
    Public Sub AnEmptyPriceIsRefusedAndNothingIsSaved()
        Dim name As String = "燃油" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using d As New Dialogs
            Dim f = OpenOn(name)
            ' The modify form is opened straight from My.Forms, with the new option still the
            ' list's current row.
            Dim m = Forms.frmRefuelingOptionModify
            m.Show()
            m.TextBox1.Text = ""
            m.Button4.PerformClick()
            m.Close()
            f.Close()
            ' Only the price message is shown, and the price stays as it was.
            Assert.Equal({"请输入有效的价格!"}, d.Messages)
        End Using
        Assert.Equal(7.1D, CDec(Exec(db, "SELECT GasPrice FROM RefulOption WHERE MC = @p0", name)))
    End Sub

    <Fact>
    Public Sub DeleteAnOption()
        Dim name As String = "燃油" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using d As New Dialogs
            Dim f = OpenOn(name)
            ' With a row current, the delete button is on.
            Assert.True(f.ToolStripButton8.Enabled)
            f.ToolStripButton8.PerformClick()
            Assert.Contains("删除成功。", d.Messages)
            f.Close()
        End Using
        ' The row is gone from the table.
        Assert.Equal(0, Exec(db, "SELECT COUNT(*) FROM RefulOption WHERE MC = @p0", name))
    End Sub
End Class
