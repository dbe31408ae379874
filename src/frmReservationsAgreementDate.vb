''' <summary>
''' Lets the user pick a date range and loads the agreements between the two picker dates into the
''' reservations form's dataset, or closes without filtering.
''' </summary>
Public Class frmReservationsAgreementDate

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Fills the default instance of the agreement form, so its grid shows the result while
        ' this dialog stays open.
        frmReservationsAgreement.AgreementTableAdapter.FillByDate(frmReservationsAgreement.ECar2011DataSet.Agreement, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        frmReservationsAgreement.AgreementTableAdapter.Connection.Close()
    End Sub

    Private Sub frmReservationsAgreementDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub frmReservationsAgreementDate_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Me.Dispose()


    End Sub
End Class
