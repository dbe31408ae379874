Imports System.Windows.Forms
Imports eCar2011
Imports Xunit

''' <summary>Inspection sheets (table YCD): pickup in frmYanCheDan, list, return, search and print in frmYCDShow.</summary>
<Collection("db")>
Public Class InspectionSheetTests

    ' A pickup sheet saved the way the pickup form saves it.
    Private Shared Sub Pickup(contract As String, plate As String)
        ' A new instance each time, so each pickup starts from a fresh form.
        Dim f As New frmYanCheDan
        f.Show()
        f.BHTextBox.Text = contract
        f.SNComboBox.Text = plate
        ' The save's message box is answered while Dialogs is active.
        Using d As New Dialogs
            f.Button1.PerformClick()
        End Using
        f.Close()
    End Sub

    ' The list screen, searched with one of its modes.
    Private Shared Function Search(mode As String, text As String) As frmYCDShow
        ' The default instance, so repeated searches in one test reuse one open list form.
        Dim show As frmYCDShow = eCar2011.My.MyProject.Forms.frmYCDShow
        show.Show()
        show.ToolStripComboBox1.Text = mode
        show.ToolStripTextBox1.Text = text
        show.ToolStripButton5.PerformClick()
        Return show
    End Function

    <Fact>
    Public Sub PickupSheetSavedFromTheListShowsInIt()
        ' ToolStripButton1 opens the pickup sheet as a modal dialog, which OnDialog fills and
        ' saves.
        Dim contract As String = Unique("HT")
        Dim show As frmYCDShow = eCar2011.My.MyProject.Forms.frmYCDShow
        show.Show()
        Using d As New Dialogs
            ' Filled once the timer's turn is over, so that the save's message box is answered too.
            d.OnDialog = Sub(f) f.BeginInvoke(New MethodInvoker(
                Sub()
                    Dim sheet As frmYanCheDan = CType(f, frmYanCheDan)
                    sheet.BHTextBox.Text = contract
                    sheet.SNComboBox.Text = "京A-P1"
                    sheet.TextBox1.Text = "张三"
                    sheet.ComboBox1.Text = "N"
                    sheet.ComboBox42.Text = "×"
                    sheet.ComboBox54.Text = "N"
                    ' The fuel level starts at 12; one press of the down button leaves 11, as the
                    ' assert below expects.
                    sheet.Button8.PerformClick()
                    sheet.Button1.PerformClick()
                    sheet.Button2.PerformClick()
                End Sub))
            show.ToolStripButton1.PerformClick()
            ' Exactly one message: the save's success text.
            Assert.Equal({"添加成功."}, d.Messages)
        End Using
        ' The list's own data set must already hold the new sheet.
        Assert.Contains(show.ECar2011DataSet1.YCD, Function(r) r("HTBH").Equals(contract))
        show = Search("合同编号", contract)
        ' The searched sheet shows the saved plate, name, fuel level 11 and marks.
        Assert.Equal({"京A-P1", "张三", "11", "N", "×", "N"}, {show.SNComboBox.Text, show.TextBox1.Text, show.TextBox59.Text, show.ComboBox1.Text, show.ComboBox42.Text, show.ComboBox26.Text})
        show.Close()
    End Sub

    <Fact>
    Public Sub ReturnSavesTheReturnValuesAndStatus()
        Dim contract As String = Unique("HT")
        Pickup(contract, "京A-R1")
        Dim show As frmYCDShow = Search("合同编号", contract)
        show.ToolStripButton2.PerformClick()
        ' The return level starts at the pickup level, 12, where only the down button works.
        Assert.Equal("12", show.TextBox8.Text)
        Assert.False(show.Button6.Enabled)
        ' One press of the down button lowers the return level to 11.
        show.Button5.PerformClick()
        show.TextBox7.Text = "23456"
        show.ComboBox2.Text = "○"
        show.ComboBox41.Text = "●"
        Using d As New Dialogs
            show.Button1.PerformClick()
        End Using
        ' The save button hides once the return is saved.
        Assert.False(show.Button1.Visible)
        ' GetDataBy3 selects by contract number; Single also fails if more than one sheet exists.
        Dim row As DataRow = New eCar2011DataSetTableAdapters.YCDTableAdapter().GetDataBy3(contract).Single()
        Assert.Equal({"23456", "11", "○", "●", "已还车"}, {CStr(row("HGLS")), CStr(row("HYL")), CStr(row("HQL")), CStr(row("HCCSJ")), CStr(row("Status"))})
        show.Close()
    End Sub

    ''' <summary>备胎 N and 喇叭 × picked on a return after a sheet returned with them are saved.</summary>
    <Fact>
    Public Sub ReturnMarksEqualToThePreviousSheetsSave()
        Dim plate As String = Unique("P"), contract As String = Unique("HT")
        Pickup(Unique("HT"), plate)
        Pickup(contract, plate)
        ' Both sheets of the plate are returned in turn: the first found, then the next one in the
        ' list.
        For Each sheet In {0, 1}
            Dim show As frmYCDShow = Search("车牌号", plate)
            If sheet = 1 Then show.BindingNavigatorMoveNextItem.PerformClick()
            show.ToolStripButton2.PerformClick()
            ' Index 1 and index 3 are the 备胎 N and 喇叭 × of the summary.
            show.ComboBox25.SelectedIndex = 1
            show.ComboBox63.SelectedIndex = 3
            Using d As New Dialogs
                show.Button1.PerformClick()
            End Using
        Next
        ' Closes the default list instance that both searches reused.
        eCar2011.My.MyProject.Forms.frmYCDShow.Close()
        Dim row As DataRow = New eCar2011DataSetTableAdapters.YCDTableAdapter().GetDataBy3(contract).Single()
        Assert.Equal({"N", "×"}, {CStr(row("HBT")), CStr(row("HLB"))})
    End Sub

    <Fact>
    Public Sub SearchByPlateFindsOnlyThatVehiclesSheets()
        Dim plate As String = Unique("P")
        Pickup(Unique("HT"), plate)
        Pickup(Unique("HT"), plate)
        Pickup(Unique("HT"), Unique("P"))
        Dim show As frmYCDShow = Search("车牌号", plate)
        ' Both sheets of the plate and not the third vehicle's.
        Assert.Equal(2, show.ECar2011DataSet1.YCD.Count)
        Assert.All(show.ECar2011DataSet1.YCD, Sub(r) Assert.Equal(plate, CStr(r("SN"))))
        show.Close()
    End Sub

    <Fact>
    Public Sub FuelButtonsStopAt0And12()
        Dim f As New frmYanCheDan
        f.Show()
        ' Thirteen presses from 12 is one more than reaching 0 needs, so the last press checks
        ' that the value stops there.
        For i = 1 To 13
            f.Button8.PerformClick()
        Next
        Assert.Equal("0", f.TextBox59.Text)
        Assert.False(f.Button8.Enabled)
        ' Thirteen presses from 0 check the same stop at 12.
        For i = 1 To 13
            f.Button7.PerformClick()
        Next
        Assert.Equal("12", f.TextBox59.Text)
        Assert.False(f.Button7.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub SecondPickupSheetForAContractIsRefused()
        Dim contract As String = Unique("HT")
        Pickup(contract, "京A-D1")
        Pickup(contract, "京A-D2")
        ' The second pickup for the contract must not add a row.
        Assert.Single(New eCar2011DataSetTableAdapters.YCDTableAdapter().GetDataBy3(contract))
    End Sub

    <Fact>
    Public Sub PrintShowsTheSheetOfTheShownContract()
        Dim contract As String = Unique("HT")
        Pickup(contract, "京A-Q1")
        Dim show As frmYCDShow = Search("合同编号", contract)
        Dim printed As New List(Of String)
        Using d As New Dialogs
            d.OnDialog = Sub(f)
                             ' The print form's data set must hold only the sheet of the shown
                             ' contract.
                             printed.AddRange(CType(f, frmfrmYCDPrint).eCar2011DataSet.YCD.Select(Function(r) CStr(r("HTBH"))))
                             f.Close()
                         End Sub
            show.Button3.PerformClick()
        End Using
        Assert.Equal({contract}, printed)
        show.Close()
    End Sub

End Class
