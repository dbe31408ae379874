Public Class frmPaymentsListDate

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills frmPaymentsList's grid (its default instance) with the payments dated in the range.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        frmPaymentsList.PaymentTableAdapter.FillByDateOn(frmPaymentsList.eCar2011DataSet.Payment, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        frmPaymentsList.PaymentTableAdapter.Connection.Close()
    End Sub

    Private Sub frmPaymentsListDate_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
