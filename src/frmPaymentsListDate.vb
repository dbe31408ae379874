Public Class frmPaymentsListDate

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills frmPaymentsList's grid (its default instance) with the payments dated in the range, from
    ''' the start date's first minute to the end date's last: the query's dates are smalldatetime,
    ''' whole minutes, so 23:59:59 would round up to the next day.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        frmPaymentsList.PaymentTableAdapter.FillByDateOn(frmPaymentsList.eCar2011DataSet.Payment, Me.DateTimePicker1.Value.Date, Me.DateTimePicker2.Value.Date.AddDays(1).AddMinutes(-1))
        frmPaymentsList.PaymentTableAdapter.Connection.Close()
    End Sub

    Private Sub frmPaymentsListDate_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
