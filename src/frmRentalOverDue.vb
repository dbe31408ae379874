''' <summary>
''' Fills the dataset's Agreement3 table when the form loads, then closes the adapter's connection;
''' the form disposes itself as it closes.
''' </summary>
Public Class frmRentalOverDue
    Private Sub frmRentalOverDue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Agreement3TableAdapter.Fill(Me.ECar2011DataSet1.Agreement3)
        ' Closes the connection explicitly once the rows are in the dataset.
        Me.Agreement3TableAdapter.Connection.Close()
    End Sub

    Private Sub frmRentalOverDue_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub

End Class
