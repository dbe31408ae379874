Public Class frmExpensesIdPrint
    Private Sub frmExpensesIdPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The expense shown on the expenses screen; with none shown, Val gives 0 and the report is empty.
        Me.OtherFeeTableAdapter.FillByID(Me.eCar2011DataSet.OtherFee, Val(frmOtherFee.WZIDTextBox.Text))
        Me.OtherFeeTableAdapter.Connection.Close()

        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub frmExpensesIdPrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
