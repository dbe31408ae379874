''' <summary>
''' Saves a new employee from the text boxes through eCommDBCall.AddEmployee, then reports success,
''' refreshes frmEmployee's list and closes; Button2 closes without saving.
''' </summary>
Public Class frmEmployeeAdd

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim eComm As New eCommDBCall
        ' The PyTime picker's value goes as a Date, not as formatted text.
        eComm.AddEmployee(EmployeeNameTextBox.Text, AddressTextBox.Text, LicenseTextBox.Text, "", PhoneTextBox.Text,
                          SexTextBox.Text, AgeTextBox.Text, PyTimeDateTimePicker.Value,
                          DegreenTextBox.Text, DescriTextBox.Text, ETypeTextBox.Text, PosiTextBox.Text)
        eComm = Nothing
        MsgBox("添加成功.", vbExclamation, "Message ")
        ' Reloads frmEmployee's default instance so the new record shows in its list.
        frmEmployee.EmployeeSerach()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frmEmployeeAdd_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
