Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>The permission screen (frmPowers): a user's codes are saved and read back.</summary>
<Collection("db")>
Public Class PowersTests

    ''' <summary>The checkbox that stands for code i: its place among GroupBox1-49's boxes.</summary>
    Private Function Box(f As eCar2011.frmPowers, code As Integer) As CheckBox
        ' Boxes are collected in group order 1 to 49 and, within a group, in Controls order; a
        ' code is an index into this flat list, so code 199 needs at least 200 boxes.
        Dim boxes As New List(Of CheckBox)
        For g As Integer = 1 To 49
            ' Find searches nested controls too; Single fails unless each GroupBox name occurs
            ' exactly once.
            boxes.AddRange(f.Controls.Find("GroupBox" & g, True).Single().Controls.OfType(Of CheckBox)())
        Next
        Return boxes(code)
    End Function

    ''' <summary>Shows frmPowers and clicks the grid row of the named employee.</summary>
    Private Function OpenOn(name As String) As eCar2011.frmPowers
        Dim f = eCar2011.My.MyProject.Forms.frmPowers
        f.Show()
        f.ToolStripComboBox1.SelectedItem = "员工姓名"
        f.ToolStripTextBox1.Text = name
        ' Searches by 员工姓名; the first found row is then made current and clicked so that its
        ' permissions load into the boxes.
        f.ToolStripButton5.PerformClick()
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(1)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1, {EventArgs.Empty})
        Return f
    End Function

    <Fact>
    Public Sub SavedPermissionsReadBack()
        Dim name As String = Unique("P")
        Dim eComm As New eCar2011.eCommDBCall
        eComm.AddEmployee(name, "", "", "", "", "", "", Now, "", "", "", "")
        ' All codes are granted before the screen opens.
        eCar2011.My.MyProject.Forms.frmLogin.Label3.Text = AllPowers()

        Dim f = OpenOn(name)
        f.ToolStripTextBox2.Text = name
        f.ToolStripTextBox3.Text = "pw"
        ' Codes 5 and 199 ticked; code 6 is left off to show that an unticked box reads back
        ' unticked.
        Box(f, 5).Checked = True
        Box(f, 199).Checked = True
        Using d As New Dialogs
            ' ToolStripButton2 saves the ticked codes with the login name and password.
            f.ToolStripButton2.PerformClick()
        End Using
        f.Close()

        ' Reopening builds a new default instance, so the boxes reflect the saved data rather than
        ' the old form.
        f = OpenOn(name)
        Dim saved = {Box(f, 5).Checked, Box(f, 199).Checked, Box(f, 6).Checked, f.ToolStripTextBox2.Text}
        f.Close()
        Assert.Equal(New Object() {True, True, False, name}, saved)
    End Sub

    <Fact>
    Public Sub SavingBeforeAnEmployeeIsPickedAsksForOne()
        eCar2011.My.MyProject.Forms.frmLogin.Label3.Text = AllPowers()
        Dim f = eCar2011.My.MyProject.Forms.frmPowers
        f.Show()
        ' No grid row is clicked, so no employee is picked when saving.
        f.ToolStripTextBox2.Text = Unique("P")
        f.ToolStripTextBox3.Text = "pw"
        Using d As New Dialogs
            f.ToolStripButton2.PerformClick()
            f.Close()
            Assert.Equal({"请先选择员工!"}, d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub LoginNameBoxHasItsWidth()
        eCar2011.My.MyProject.Forms.frmLogin.Label3.Text = AllPowers()
        Dim f = eCar2011.My.MyProject.Forms.frmPowers
        f.Show()
        Dim width = f.ToolStripTextBox2.Width
        f.Close()
        Assert.True(width > 0)
    End Sub
End Class
