''' <summary>
''' Loads Agreement rows through the adapter's FillByPendingPay query once when the form opens, then
''' closes the connection.
''' </summary>
Public Class frmPendingPaymentSummary
    Private Sub frmPendingPaymentSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AgreementTableAdapter.FillByPendingPay(Me.ECar2011DataSet.Agreement)
        Me.AgreementTableAdapter.Connection.Close()
    End Sub

    Private Sub frmPendingPaymentSummary_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub

End Class
