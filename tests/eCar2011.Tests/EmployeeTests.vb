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
        eCar2011.My.MyProject.Forms.frmLogin.Label3.Text = AllPowers()
        Dim list = eCar2011.My.MyProject.Forms.frmEmployee
        list.Show()
        Using d As New Dialogs
            list.ToolStripButton1.PerformClick()
            Dim add = eCar2011.My.MyProject.Forms.frmEmployeeAdd
            add.EmployeeNameTextBox.Text = name
            add.SexTextBox.Text = "男"
            add.Button1.PerformClick()
            Assert.Equal("男", Find(list, name).SubItems(1).Text)

            list.lstEmployee.FocusedItem = Find(list, name)
            list.ToolStripButton2.PerformClick()
            Dim modify = eCar2011.My.MyProject.Forms.frmEmployeeModify
            Assert.Equal("男", modify.SexTextBox.Text)
            modify.EmployeeNameTextBox.Text = renamed
            modify.SexTextBox.Text = "女"
            modify.Button1.PerformClick()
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
        eComm.AddEmployee(Unique("A"), "", "", "", "", sex, "", Now, "", "", "", "")
        eComm.AddEmployee(Unique("B"), "", "", "", "", Unique("S"), "", Now, "", "", "", "")
        eCar2011.My.MyProject.Forms.frmLogin.Label3.Text = AllPowers()
        Dim list = eCar2011.My.MyProject.Forms.frmEmployee
        list.Show()
        list.ToolStripComboBox1.SelectedItem = "性别"
        list.ToolStripTextBox1.Text = sex
        list.ToolStripButton5.PerformClick()
        Dim found = list.lstEmployee.Items.Cast(Of ListViewItem).ToList()
        list.Close()
        Assert.Single(found)
        Assert.Equal(sex, found(0).SubItems(1).Text)
    End Sub
End Class
