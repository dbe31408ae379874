''' <summary>
''' Fills the Payment table through the adapter's parameterless Fill when the form opens, closes the
''' connection, then refreshes the report viewer over that data.
''' </summary>
Public Class frmPaymentListPrint
    Private Sub frmPaymentListPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PaymentTableAdapter.Fill(Me.eCar2011DataSet.Payment)
        Me.PaymentTableAdapter.Connection.Close()

        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub frmPaymentListPrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
