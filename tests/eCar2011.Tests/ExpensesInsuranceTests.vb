Imports Xunit
Imports eCar2011.My.MyProject

''' <summary>frmOtherFee, frmExpensesIdPrint and frmBXTB against the SQL Server stand-in.</summary>
<Collection("db")>
Public Class ExpensesInsuranceTests
    Private ReadOnly Db As StandIn

    Public Sub New(db As StandIn)
        Me.Db = db
        ' The text holds each number from 0 to 238 wrapped in its own commas, for example
        ' ",0,,1,,2,", so every number n appears as ",n,".
        Forms.frmLogin.Label3.Text = "," & String.Join(",,", Enumerable.Range(0, 239)) & ","
    End Sub

    ''' <summary>Adds an expense through frmOtherFee's add and save buttons, then searches it by plate; returns its BH.</summary>
    Private Function AddExpense(plate As String, Optional ByRef bh As String = Nothing) As eCar2011.frmOtherFee
        ' The default instance is used, so the add, the save and the search all act on one form
        ' that is returned to the caller.
        Dim f = Forms.frmOtherFee
        f.Show()
        f.ToolStripButton1.PerformClick()
        ' The key is read right after the add button fills it, before the save.
        bh = f.BHTextBox.Text
        f.SNComboBox.Text = plate
        f.WZJETextBox.Text = "350"
        f.ZRRComboBox.Text = "保养"
        f.Button1.PerformClick()
        ' Searching by 车牌号 leaves the new expense as the current and only row of this unique
        ' plate, which the delete and print steps rely on.
        f.ToolStripComboBox1.SelectedItem = "车牌号"
        f.ToolStripTextBox1.Text = plate
        f.ToolStripButton5.PerformClick()
        Return f
    End Function

    ''' <summary>Runs act with the local clock in a zone where it is now five o'clock, an hour of one digit.</summary>
    Private Shared Sub AtFiveOClock(act As Action)
        Dim zone As String = Environment.GetEnvironmentVariable("TZ")
        ' Picks the offset that makes local time five o'clock: at 10 UTC, (5 - 10 + 36) Mod 24 -
        ' 12 = -5; the +36 keeps the Mod operand positive for any UTC hour, and the result lies
        ' between -12 and 11.
        Dim offset As Integer = (5 - DateTime.UtcNow.Hour + 36) Mod 24 - 12
        ' Etc/GMT zones invert the sign, so an offset of -5 becomes Etc/GMT+5, five hours behind
        ' UTC, and 10 UTC reads as 5 local.
        Environment.SetEnvironmentVariable("TZ", "Etc/GMT" & If(offset < 0, "+", "-") & Math.Abs(offset))
        ' TimeZoneInfo caches the local zone; without clearing it, the new TZ would not be seen.
        TimeZoneInfo.ClearCachedData()
        Try
            act()
        Finally
            ' Restores the caller's TZ (or removes it if it was unset) and clears the cache again,
            ' so later tests run on the real clock.
            Environment.SetEnvironmentVariable("TZ", zone)
            TimeZoneInfo.ClearCachedData()
        End Try
    End Sub

    <Fact>
    Public Sub AddAndDeleteAnExpense()
        ' Five hex digits of a new Guid make the plate unique, so counts by plate see only this
        ' test's rows.
        Dim plate As String = "苏A" & Guid.NewGuid().ToString("N").Substring(0, 5)
        Using d As New Dialogs
            Dim bh As String = Nothing
            Dim f = AddExpense(plate, bh)

            Assert.Contains("新增成功.", d.Messages)
            Assert.Equal(1, CInt(Exec(Db, "SELECT COUNT(*) FROM OtherFee WHERE SN = @p0", plate)))
            ' The save also writes a YZHS row under the same BH as the expense.
            Assert.Equal(1, CInt(Exec(Db, "SELECT COUNT(*) FROM YZHS WHERE BH = @p0", bh)))
            ' The delete must remove both the expense and its YZHS row.
            f.ToolStripButton8.PerformClick()
            Assert.Contains("删除成功.", d.Messages)
            f.Close()
            Assert.Equal(0, CInt(Exec(Db, "SELECT COUNT(*) FROM OtherFee WHERE SN = @p0", plate)))
            Assert.Equal(0, CInt(Exec(Db, "SELECT COUNT(*) FROM YZHS WHERE BH = @p0", bh)))
        End Using
    End Sub

    ''' <summary>The key ties the ledger row to its fee; unpadded, 2026-1-11 and 2026-11-1 at the same time give one key.</summary>
    <Fact>
    Public Sub NewExpenseKeyIsTheZeroPaddedTime()
        Dim bh As String = Nothing
        AtFiveOClock(Sub()
                         Dim f = Forms.frmOtherFee
                         f.Show()
                         f.ToolStripButton1.PerformClick()
                         bh = f.BHTextBox.Text
                         f.Close()
                     End Sub)
        ' QTD, eight date digits, the hour as 05 rather than 5, then four more digits.
        Assert.Matches("^QTD\d{8}05\d{4}$", bh)
    End Sub

    <Fact>
    Public Sub SavingAnEditWithNoExpenseBoundReportsNoSuccessAndStaysInEditMode()
        Dim plate As String = "苏C" & Guid.NewGuid().ToString("N").Substring(0, 5)
        ' No expense recorded yet, so none is bound and there is no ID to update.
        Exec(Db, "DELETE FROM OtherFee")
        Using d As New Dialogs
            Dim f = Forms.frmOtherFee
            f.Show()
            ' The modify button puts the form in edit mode; Button4 saves the edit.
            f.ToolStripButton2.PerformClick()
            f.SNComboBox.Text = plate
            f.WZJETextBox.Text = "350"
            f.ZRRComboBox.Text = "保养"
            f.Button4.PerformClick()
            ' Read before Close, since a closed form's controls no longer report visibility.
            Dim stillEditing As Boolean = f.Button4.Visible
            f.Close()
            ' One message must still be shown, but not the success text.
            Assert.Single(d.Messages)
            Assert.DoesNotContain("修改成功.", d.Messages)
            Assert.True(stillEditing)
        End Using
    End Sub

    <Fact>
    Public Sub ExpensesIdPrintShowsTheCurrentExpense()
        Dim plate As String = "苏B" & Guid.NewGuid().ToString("N").Substring(0, 5)
        Dim shown As New List(Of Object)
        Using d As New Dialogs
            Dim f = AddExpense(plate)
            ' The print form arrives as a modal dialog; the rows of its report's first data source
            ' are read, then the form is closed so the click returns.
            d.OnDialog = Sub(p)
                             Dim source = CType(p, eCar2011.frmExpensesIdPrint).ReportViewer1.LocalReport.DataSources(0)
                             For Each row As DataRowView In CType(source.Value, System.Windows.Forms.BindingSource)
                                 shown.Add(row("SN"))
                             Next
                             p.Close()
                         End Sub
            f.Button6.PerformClick()
            f.Close()
        End Using
        ' The report shows exactly one row: the expense that is current on frmOtherFee.
        Assert.Equal(New Object() {plate}, shown)
    End Sub

    <Fact>
    Public Sub AddedPolicyShowsInTheGrid()
        Dim plate As String = "浙A" & Guid.NewGuid().ToString("N").Substring(0, 5)
        Using d As New Dialogs
            Dim f = Forms.frmBXTB
            f.Show()
            f.ToolStripButton1.PerformClick()
            f.SNComboBox.Text = plate
            f.ZRRComboBox.Text = "平安保险"
            f.WZJETextBox.Text = "1200"
            f.Button1.PerformClick()
            Assert.Contains("添加成功.", d.Messages)
            Dim plates As New List(Of Object)
            ' Each grid row is bound to a DataRowView, whose SN column holds the plate.
            For Each row As System.Windows.Forms.DataGridViewRow In f.WZDataGridView.Rows
                plates.Add(CType(row.DataBoundItem, DataRowView)("SN"))
            Next
            f.Close()
            Assert.Contains(plate, plates)
        End Using
    End Sub

    ''' <summary>Unpadded, policies made at 2026-1-11 and 2026-11-1 at the same time get one number.</summary>
    <Fact>
    Public Sub NewPolicyNumberIsTheZeroPaddedTime()
        Dim bh As String = Nothing
        AtFiveOClock(Sub()
                         Dim f = Forms.frmBXTB
                         f.Show()
                         f.ToolStripButton1.PerformClick()
                         bh = f.BHTextBox.Text
                         f.Close()
                     End Sub)
        ' Policy numbers have no prefix, but the hour is zero-padded in the same way.
        Assert.Matches("^\d{8}05\d{4}$", bh)
    End Sub
End Class
