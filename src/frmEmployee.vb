''' <summary>
''' Shows employee records in a ListView and lets the user filter, sort, export, delete, or open the
''' add and modify forms. On load, the form fills the full list and enables toolbar buttons that
''' match codes in the login form's label. Both fill methods build rows the same way, keying each
''' item by toKey(ID); the delete handler uses fromKey on the focused item's key to recover the ID.
''' The search handler builds an SQL string for EmployeeSerachWN, and a delete reloads the full list
''' through EmployeeSerach.
''' </summary>
Public Class frmEmployee
    ''' <summary>
    ''' Builds the ListView item key by prefixing the ID with "e", so ID 42 becomes "e42"; fromKey
    ''' reverses this.
    ''' </summary>
    Public Function toKey(ByVal ID) As String
        Return "e" + CStr(ID)
    End Function
    ''' <summary>
    ''' Only codes 146, 147, 148 and 150 enable a button, and 147 enables two. Any other code passed
    ''' in does nothing.
    ''' </summary>
    Private Sub EnableMenu(ByVal i As Integer)
        Select Case i
            Case 150
                ToolStripButton1.Enabled = True
            Case 148
                ToolStripButton2.Enabled = True
            Case 147
                ToolStripButton3.Enabled = True
                ToolStripButton4.Enabled = True
            Case 146
                ToolStripButton8.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Fills the list first, then enables buttons. Only buttons named in EnableMenu are switched on
    ''' here, so any other button keeps its designer state.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EmployeeSerach()
        Dim j As Integer = 143
        Do While j <= 155
            ' Searching for ",code," means Label3 must wrap every code in commas. For example,
            ' ",146,150," matches 146 and 150 but not 14 or 15.
            If InStr(1, frmLogin.Label3.Text, "," + CStr(j) + ",", vbTextCompare) > 0 Then Call EnableMenu(j)
            j = j + 1
        Loop
    End Sub
    ''' <summary>
    ''' Clears the list and refills it from whatever ShowEmployeeByWN returns for sStr.
    ''' ToolStripButton5_Click passes it a complete SELECT statement.
    ''' </summary>
    Public Sub EmployeeSerachWN(ByVal sStr As String)
        Dim i As Integer
        i = 0
        lstEmployee.Items.Clear()
        Dim eComm As New eCommDBCall
        Dim eCol As Collection
        eCol = eComm.ShowEmployeeByWN(sStr)
        For Each Employee As Employee In eCol
            ' The item is added under its key and later looked up by that key, so each ID needs to
            ' be unique in the result. Otherwise later lookups would reach the first item with
            ' that key.
            Me.lstEmployee.Items.Add(toKey(Employee.ID), Employee.EmployeeName, "")
            With lstEmployee.Items.Item(toKey(Employee.ID))
                ' After Add, sub-item 0 holds the name. Inserting at 1 through 11 in order appends
                ' the remaining fields, which the export reads back by these same indexes.
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Sex)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Age)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Posi)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.License)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Address)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(6, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.PyTime)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(7, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Phone)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(8, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Degreen)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(9, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.EType)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(10, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Status)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(11, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Descri)))


                ' Rows alternate colours by position: row 0 is PowderBlue, row 1 AntiqueWhite, and
                ' so on.
                If i Mod 2 = 1 Then
                    lstEmployee.Items.Item(toKey(Employee.ID)).BackColor = Color.AntiqueWhite
                Else
                    lstEmployee.Items.Item(toKey(Employee.ID)).BackColor = Color.PowderBlue
                End If
            End With

            i = i + 1

        Next Employee
    End Sub
    ''' <summary>
    ''' Does the same as EmployeeSerachWN, but with the unfiltered ShowEmployee result. It runs on
    ''' load and after every delete attempt.
    ''' </summary>
    Public Sub EmployeeSerach()
        Dim i As Integer
        i = 0
        lstEmployee.Items.Clear()
        Dim eComm As New eCommDBCall
        Dim eCol As Collection
        eCol = eComm.ShowEmployee
        For Each Employee As Employee In eCol
            Me.lstEmployee.Items.Add(toKey(Employee.ID), Employee.EmployeeName, "")
            With lstEmployee.Items.Item(toKey(Employee.ID))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Sex)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Age)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Posi)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.License)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Address)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(6, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.PyTime)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(7, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Phone)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(8, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Degreen)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(9, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.EType)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(10, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Status)))
                lstEmployee.Items.Item(toKey(Employee.ID)).SubItems.Insert(11, New ListViewItem.ListViewSubItem(Nothing, CStr(Employee.Descri)))


                If i Mod 2 = 1 Then
                    lstEmployee.Items.Item(toKey(Employee.ID)).BackColor = Color.AntiqueWhite
                Else
                    lstEmployee.Items.Item(toKey(Employee.ID)).BackColor = Color.PowderBlue
                End If
            End With

            i = i + 1

        Next Employee
    End Sub
    ''' <summary>
    ''' Keeps the list 40 pixels narrower and 100 shorter than the form, so an 800 by 600 form gives
    ''' a 760 by 500 list.
    ''' </summary>
    Private Sub Form3_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.lstEmployee.Width = Me.Width - 40
        Me.lstEmployee.Height = Me.Height - 100
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Orders ListView items by the text of one sub-item column, comparing with String.Compare.
    ''' Numbers are therefore ordered as text.
    ''' </summary>
    Public Class ListViewItemComparer
        Implements System.Collections.IComparer
        ''' <summary>
        ''' Holds the sub-item index to compare. The parameterless constructor sets it to 0, which
        ''' is the name column.
        ''' </summary>
        Private col As Integer

        Public Sub New()
            col = 0
        End Sub


        Public Sub New(ByVal column As Integer)
            col = column

        End Sub


        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare

            ' Both arguments must be ListViewItems with at least col + 1 sub-items. Rows built by
            ' the fill methods have 12.
            Return String.Compare(CType(x, ListViewItem).SubItems(col).Text, CType(y, ListViewItem).SubItems(col).Text)

        End Function
    End Class
    Private Sub lstEmployee_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lstEmployee.ColumnClick

        ' Assigning a new sorter re-sorts the list at once in ascending order by the clicked
        ' column. Clicking the same column again sorts the same way.
        lstEmployee.ListViewItemSorter = New ListViewItemComparer(e.Column)

    End Sub
    Private Sub lstEmployee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmEmployeeAdd.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Opens the modify form only when an item has focus; otherwise the click does nothing.
        If Me.lstEmployee.FocusedItem IsNot Nothing Then

            frmEmployeeModify.Show()
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim i As Integer
        Dim svDlg As New SaveFileDialog
        ' Starts in My Documents with the file name Employee. The first filter entry is
        ' preselected.
        svDlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        svDlg.FileName = "Employee"
        svDlg.Filter = "All (*.*)|*.*|Excel 文件 (*.xls)|*.xls"
        If svDlg.ShowDialog(Me) = DialogResult.OK Then
            Dim fname As String
            fname = svDlg.FileName
            Dim objValue As Single = 0

            Dim oXL As Object, Row As Object, MyBook As Object, MySheet As Object '''''定义变量用来分别代表Excel应用（oXL），工作薄

            ' Late-bound automation needs Excel installed. Each export starts a new Excel
            ' instance, which Quit ends after saving.
            oXL = CreateObject("Excel.Application")
            MyBook = Nothing
            MySheet = Nothing
            MyBook = oXL.Workbooks.Add()
            MySheet = MyBook.Worksheets("sheet1")
            ' List item i is written to sheet row i + 2, below the headings, e.g. item 0 goes to row 2.
            ' Column a gets the index, b the name, and c to m get sub-items 1 to 11.
            For i = 0 To lstEmployee.Items.Count - 1

                ' Cells are written through the application's Range, which addresses the active
                ' sheet of the workbook just added.
                oXL.Range("a" + CStr(i + 2)).Value = i
                oXL.Range("b" + CStr(i + 2)).Value = lstEmployee.Items(i).Text
                oXL.Range("c" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(1).Text

                oXL.Range("d" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(2).Text
                oXL.Range("e" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(3).Text
                oXL.Range("f" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(4).Text
                oXL.Range("g" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(5).Text

                oXL.Range("h" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(6).Text
                oXL.Range("i" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(7).Text
                oXL.Range("j" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(8).Text
                oXL.Range("k" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(9).Text
                oXL.Range("l" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(10).Text
                oXL.Range("m" + CStr(i + 2)).Value = lstEmployee.Items(i).SubItems(11).Text

            Next
            ' Row 1 holds the headings, each over the column its sub-item goes to.
            oXL.Range("a1").Value = "Employee#"
            oXL.Range("b1").Value = "Employee Name"

            oXL.Range("c1").Value = "Gender"
            oXL.Range("d1").Value = "Birthday"

            oXL.Range("e1").Value = "Location"
            oXL.Range("f1").Value = "Social insurance number"
            oXL.Range("g1").Value = "Address"
            oXL.Range("h1").Value = "Date of hire"
            oXL.Range("i1").Value = "Cell Phone"

            oXL.Range("j1").Value = "Email"
            oXL.Range("k1").Value = "Emergency Contact"
            oXL.Range("l1").Value = "Status"
            oXL.Range("m1").Value = "Notes"
            ' Saves under the exact name chosen in the dialog, after both data and headings are
            ' written.
            MyBook.SaveAs(fname)
            oXL.Quit()

        End If
    End Sub
    ''' <summary>
    ''' Drops the first character of the key, so "e42" gives "42". The caller converts the result to
    ''' Integer.
    ''' </summary>
    Public Function fromKey(ByRef Key As String)
        Return Mid(Key, 2)
    End Function

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim Rtn
        ' When nothing has focus, only a notice is shown, but the list is still reloaded at the
        ' end.
        If Me.lstEmployee.FocusedItem IsNot Nothing Then

            ' DefaultButton2 makes No the default button, so pressing Enter does not delete.
            Rtn = MsgBox("Are you sure that you want to delete the record?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message")
            If Rtn = MsgBoxResult.Yes Then
                Dim iEmployeeID As Integer
                iEmployeeID = fromKey(lstEmployee.FocusedItem.Name)
                Dim eComm As New eCommDBCall
                eComm.DeleteEmployee(CStr(iEmployeeID))
                eComm = Nothing
            Else
                ' Returning here skips the reload, so a cancelled delete leaves the list and its
                ' sort order unchanged.
                Exit Sub
            End If
        Else
            Rtn = MsgBox("Content is empty! Deletion cannot be made.", MsgBoxStyle.Information, "Message")
        End If
        ' Reloads the full, unfiltered list after a delete, so any search filter that was active
        ' is dropped.
        EmployeeSerach()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The combo box text decides the mode. The first entry reloads every record, and text that
        ' matches none of the four entries does nothing.
        If ToolStripComboBox1.Text = "全部" Then
            EmployeeSerach()
        End If

        If ToolStripComboBox1.Text = "员工姓名" Then
            Dim sStr As String

            ' The base condition lets a filter be added with " and ...". When the text box is
            ' empty, this query is sent as it is.
            sStr = "select * from employee where employeeID>=1"
            If ToolStripTextBox1.Text <> "" Then
                sStr = sStr + " and employeename="
                ' Single quotes in the text are doubled so the value stays inside the SQL string
                ' literal. For example, O'Neil becomes 'O''Neil'.
                sStr = sStr + "'" + Replace(ToolStripTextBox1.Text, "'", "''") + "'"
            End If
            EmployeeSerachWN(sStr)

        End If
        If ToolStripComboBox1.Text = "性别" Then
            Dim sStr As String

            sStr = "select * from employee where employeeID>=1"
            If ToolStripTextBox1.Text <> "" Then
                ' Works the same way as the name filter, but matches the sex column exactly.
                sStr = sStr + " and sex="
                sStr = sStr + "'" + Replace(ToolStripTextBox1.Text, "'", "''") + "'"
            End If
            EmployeeSerachWN(sStr)

        End If

        If ToolStripComboBox1.Text = "网点" Then
            Dim sStr As String

            sStr = "select * from employee where employeeID>=1"
            If ToolStripTextBox1.Text <> "" Then
                ' Works the same way as the name filter, but matches the posi column exactly.
                sStr = sStr + " and posi="
                sStr = sStr + "'" + Replace(ToolStripTextBox1.Text, "'", "''") + "'"
            End If
            EmployeeSerachWN(sStr)

        End If

    End Sub

    ''' <summary>
    ''' Disposes the form as it closes, so reopening it through the default instance creates a fresh
    ''' form that loads again.
    ''' </summary>
    Private Sub frmEmployee_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub
End Class
