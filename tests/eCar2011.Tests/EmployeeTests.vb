Imports System.Windows.Forms
Imports Xunit

''' <summary>The employee list (frmEmployee) and its add and modify forms.</summary>
<Collection("db")>
Public Class EmployeeTests

    Private Function Find(list As eCar2011.frmEmployee, name As String) As ListViewItem
        Return list.lstEmployee.Items.Cast(Of ListViewItem).FirstOrDefault(Function(i) i.Text = name)
    End Function

    <Fact>
    Public Sub AddThenModifyThenDeleteAnEmployee()
        Dim name As String = Unique("E")
        Dim renamed As String = Unique("R")
        ' The default frmLogin instance's Label3 receives the AllPowers text before any employee
        ' form opens.
        eCar2011.My.MyProject.Forms.frmLogin.Label3.Text = AllPowers()
        Dim list = eCar2011.My.MyProject.Forms.frmEmployee
        list.Show()
        ' Any message box raised by the add, modify or delete steps is answered with the default
        ' Yes while this block runs.
        Using d As New Dialogs
            list.ToolStripButton1.PerformClick()
            Dim add = eCar2011.My.MyProject.Forms.frmEmployeeAdd
            add.EmployeeNameTextBox.Text = name
            add.SexTextBox.Text = "男"
            add.Button1.PerformClick()
            ' Find returns Nothing when no row has that text, so this also fails if the add did
            ' not put the row into the list; sub-item 1 holds the sex column.
            Assert.Equal("男", Find(list, name).SubItems(1).Text)

            ' The modify and delete buttons are expected to act on the focused row, so the new row
            ' is focused before each of them.
            list.lstEmployee.FocusedItem = Find(list, name)
            list.ToolStripButton2.PerformClick()
            Dim modify = eCar2011.My.MyProject.Forms.frmEmployeeModify
            Assert.Equal("男", modify.SexTextBox.Text)
            modify.EmployeeNameTextBox.Text = renamed
            modify.SexTextBox.Text = "女"
            modify.Button1.PerformClick()
            ' A rename must replace the old row, not add a second one next to it.
            Assert.Null(Find(list, name))
            Assert.Equal("女", Find(list, renamed).SubItems(1).Text)

            list.lstEmployee.FocusedItem = Find(list, renamed)
            list.ToolStripButton8.PerformClick()
            Assert.Null(Find(list, renamed))
        End Using
        list.Close()
    End Sub

    <Fact>
    Public Sub SearchBySexFindsOnlyThatSex()
        Dim sex As String = Unique("S")
        Dim eComm As New eCar2011.eCommDBCall
        ' The sex is the sixth argument; the second employee gets another unique sex, so a search
        ' that ignored the sex would return two rows.
        eComm.AddEmployee(Unique("A"), "", "", "", "", sex, "", Now, "", "", "", "")
        eComm.AddEmployee(Unique("B"), "", "", "", "", Unique("S"), "", Now, "", "", "", "")
        eCar2011.My.MyProject.Forms.frmLogin.Label3.Text = AllPowers()
        Dim list = eCar2011.My.MyProject.Forms.frmEmployee
        list.Show()
        ' The combo's 性别 mode makes the text box match the sex column.
        list.ToolStripComboBox1.SelectedItem = "性别"
        list.ToolStripTextBox1.Text = sex
        list.ToolStripButton5.PerformClick()
        Dim found = list.lstEmployee.Items.Cast(Of ListViewItem).ToList()
        list.Close()
        ' Exactly one row, and it carries the searched sex.
        Assert.Single(found)
        Assert.Equal(sex, found(0).SubItems(1).Text)
    End Sub

    <Fact>
    Public Sub ExportWritesEveryListedEmployeeUnderItsHeading()
        ' A unique file under the temp folder keeps separate runs from reading each other's
        ' export.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Unique("E") & ".xls")
        eCar2011.My.MyProject.Forms.frmLogin.Label3.Text = AllPowers()
        Dim list = eCar2011.My.MyProject.Forms.frmEmployee
        list.Show()
        Using d As New Dialogs
            ' Mono's save dialog: the file name box, then its Save button.
            d.OnDialog = Sub(f)
                             ' The first editable combo box in the save dialog takes the file
                             ' name, and its AcceptButton saves to it.
                             f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                             CType(f.AcceptButton, Button).PerformClick()
                         End Sub
            list.ToolStripButton3.PerformClick()
        End Using
        ' The list's texts are read before the form closes, one sequence of sub-item texts per row
        ' in display order.
        Dim items = list.lstEmployee.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)).ToList()
        list.Close()
        ' The export is read as tab-separated lines; row 0 holds the headings.
        Dim rows = IO.File.ReadAllLines(path).Select(Function(l) l.Split(vbTab)).ToList()
        ' Columns b to m hold the name and sub-items 1 to 11; h to j are 入职日期, 手机 and Email.
        Assert.Equal({"Date of hire", "Cell Phone", "Email"}, rows(0).Skip(7).Take(3))
        ' Every data row, after its first column, must equal one listed row, in the same order.
        Assert.Equal(items, rows.Skip(1).Select(Function(r) r.Skip(1)))
    End Sub
End Class
