''' <summary>
''' Fills the OtherFee table with every expense row, closes the adapter's connection and refreshes
''' the report viewer to show them.
''' </summary>
Public Class frmExpensesPrint
    Private Sub frmExpensesPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OtherFeeTableAdapter.Fill(Me.eCar2011DataSet.OtherFee)
        Me.OtherFeeTableAdapter.Connection.Close()

        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub frmExpensesPrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
