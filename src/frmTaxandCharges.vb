''' <summary>
''' Maintains the tax and charge records shown in the grid. Load fills the TaxAndCharges table.
''' Button1 inserts a record from the input boxes, and Button2 deletes the selected row after
''' confirmation; each then refills the table so the grid shows the change. Every fill is followed
''' by closing the connection.
''' </summary>
Public Class frmTaxandCharges

    Private Sub frmTaxandCharges_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TaxAndChargesTableAdapter.Fill(Me.ECar2011DataSet.TaxAndCharges)
        Me.TaxAndChargesTableAdapter.Connection.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DescriTextBox.Text = "" Then
            MsgBox("内容为空!", vbExclamation, "Message")
            Exit Sub
        End If
        Try
            ' Val reads the rate's leading number, so "5%" passes 5 and text that starts with no
            ' number passes 0.
            Me.TaxAndChargesTableAdapter.InsertQuery(DescriTextBox.Text, CalculationComboBox.Text, ValuesInComboBox.Text, Val(RateTextBox.Text), ApplicableComboBox.Text)
            Me.TaxAndChargesTableAdapter.Fill(Me.ECar2011DataSet.TaxAndCharges)
            Me.TaxAndChargesTableAdapter.Connection.Close()
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Message")
            ' Leaves before the success message when the insert or the refill fails.
            Exit Sub
        End Try
        MsgBox("添加成功.", vbExclamation, "Message ")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' An empty grid has no current row to read an ID from.
        If DataGridView1.RowCount = 0 Then
            MsgBox("内容为空!", vbExclamation, "Message")
            Exit Sub
        End If
        ' vbDefaultButton2 makes No the default answer, so pressing Enter does not delete.
        If MsgBox("您是否确定要删除该项记录?", vbYesNo + vbCritical + vbDefaultButton2, "Message") = vbYes Then
            ' Cells(0) is the hidden TaxAndChargesID column.
            Me.TaxAndChargesTableAdapter.DeleteQuery(CInt(DataGridView1.CurrentRow.Cells(0).Value))
            MsgBox("删除成功。", vbExclamation, "Message")
            Me.TaxAndChargesTableAdapter.Fill(Me.ECar2011DataSet.TaxAndCharges)
            Me.TaxAndChargesTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub frmTaxandCharges_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
