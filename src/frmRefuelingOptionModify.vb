' Edits one RefulOption record picked in frmRefuelingOption's grid: loading fills this form's
' dataset with that row, and saving checks both prices, writes the name and prices back by the
' same ID, then refills the grid form's table so the list shows the change. The ID is read from
' the grid's current row at load and again at save, so that form must stay open with a row
' selected. Key filters let the price boxes take only digits, backspace and one decimal point.
Imports Microsoft.Reporting.WinForms
Public Class frmRefuelingOptionModify

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub frmRefuelingOptionModify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ID comes from the first cell of the grid's current row.
        Me.RefulOptionTableAdapter.FillByID(Me.ECar2011DataSet.RefulOption, CInt(frmRefuelingOption.DataGridView1.CurrentRow.Cells(0).Value))
        Me.RefulOptionTableAdapter.Connection.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Prices are read straight as Decimal. A box that does not hold a number is reported and
        ' nothing is saved, and the ID is read again from the list's current row.
        Dim price1 As Decimal
        Dim price2 As Decimal
        ' Both boxes must parse before anything is written; an empty box or a lone "." fails,
        ' while "12." parses as 12.
        If Not Decimal.TryParse(TextBox1.Text, price1) OrElse Not Decimal.TryParse(TextBox2.Text, price2) Then
            MsgBox("请输入有效的价格!", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If
        Me.RefulOptionTableAdapter.UpdateQuery(Me.WZJETextBox.Text, price1, price2, CInt(frmRefuelingOption.DataGridView1.CurrentRow.Cells(0).Value))
        ' The grid form is refilled from the database, so its list reflects the saved row.
        frmRefuelingOption.RefulOptionTableAdapter.Fill(frmRefuelingOption.ECar2011DataSet.RefulOption)
        Me.RefulOptionTableAdapter.Connection.Close()
        frmRefuelingOption.RefulOptionTableAdapter.Connection.Close()
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Chr(8) is backspace, kept so the user can still delete.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            ' A point is refused once the text already has one, so "3.5" cannot become "3.5.".
            If e.KeyChar = "." And InStr(TextBox1.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            ' Same single-point rule as the first price box.
            If e.KeyChar = "." And InStr(TextBox2.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub frmRefuelingOptionModify_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MyBase.Dispose()
    End Sub

End Class
