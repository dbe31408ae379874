''' <summary>
''' Adds a refueling option from one text field and two decimal boxes, then refills the default
''' frmRefuelingOption instance so its list shows the new row. Key filters limit the two number
''' boxes to digits, backspace and a single point.
''' </summary>
Public Class frmRefuelingOptionAdd

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Both number boxes must hold text that CDec can convert. An empty box or a bare "."
        ' passes the key filter, but CDec then throws before anything is inserted.
        Me.RefulOptionTableAdapter.InsertQuery(Me.WZJETextBox.Text, CDec(TextBox1.Text), CDec(TextBox2.Text))
        ' Refill the list form's table so its grid shows the new option.
        frmRefuelingOption.RefulOptionTableAdapter.Fill(frmRefuelingOption.ECar2011DataSet.RefulOption)
        Me.RefulOptionTableAdapter.Connection.Close()
        frmRefuelingOption.RefulOptionTableAdapter.Connection.Close()
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Digits, backspace and one decimal point.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            ' A point is refused only when the text already holds one. Pasted text never goes
            ' through KeyPress.
            If e.KeyChar = "." And InStr(TextBox1.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox2.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub frmRefuelingOptionAdd_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MyBase.Dispose()
    End Sub

End Class
