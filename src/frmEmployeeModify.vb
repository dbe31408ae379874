''' <summary>
''' Loads the employee focused in frmEmployee's list into the boxes, and on save writes every box
''' back under the same ID through eCommDBCall.ModifyEmployee before refreshing frmEmployee and
''' closing.
''' </summary>
Public Class frmEmployeeModify
    ' The employee chosen in frmEmployee's list, as loaded here; its Card is written back unchanged.
    Private mEmployee As Employee

    Private Sub frmEmployeeModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An item must be focused in frmEmployee's list; its Name, passed through fromKey, gives
        ' the ID as text.
        Dim sID As String = frmEmployee.fromKey(frmEmployee.lstEmployee.FocusedItem.Name)
        Dim eComm As New eCommDBCall
        ' Scans every employee and compares IDs as strings; with no match mEmployee stays Nothing
        ' and the reads below cannot succeed.
        For Each emp As Employee In eComm.ShowEmployee
            If CStr(emp.ID) = sID Then mEmployee = emp
        Next
        eComm = Nothing
        EmployeeNameTextBox.Text = mEmployee.EmployeeName
        SexTextBox.Text = mEmployee.Sex
        AgeTextBox.Text = mEmployee.Age
        PosiTextBox.Text = mEmployee.Posi
        LicenseTextBox.Text = mEmployee.License
        PhoneTextBox.Text = mEmployee.Phone
        AddressTextBox.Text = mEmployee.Address
        ' A PyTime that is not a date leaves the picker at its current value.
        If IsDate(mEmployee.PyTime) Then PyTimeDateTimePicker.Value = CDate(mEmployee.PyTime)
        DegreenTextBox.Text = mEmployee.Degreen
        ETypeTextBox.Text = mEmployee.EType
        StatusTextBox.Text = mEmployee.Status
        DescriTextBox.Text = mEmployee.Descri
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim eComm As New eCommDBCall
        ' The PyTime date goes as yyyy-MM-dd text.
        eComm.ModifyEmployee(mEmployee.ID, EmployeeNameTextBox.Text, AddressTextBox.Text, LicenseTextBox.Text, mEmployee.Card, PhoneTextBox.Text,
                             AgeTextBox.Text, SexTextBox.Text, Format(PyTimeDateTimePicker.Value, "yyyy-MM-dd"),
                             DegreenTextBox.Text, DescriTextBox.Text, ETypeTextBox.Text, StatusTextBox.Text, PosiTextBox.Text)
        eComm = Nothing
        MsgBox("该记录修改成功.", vbExclamation, "Message ")
        frmEmployee.EmployeeSerach()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frmEmployeeModify_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
