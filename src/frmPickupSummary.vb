''' <summary>
''' Fills the dataset's Agreement table when the form loads, then disposes the form after it closes.
''' </summary>
Public Class frmPickupSummary
    Private Sub frmPickupSummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AgreementTableAdapter.Fill(Me.ECar2011DataSet1.Agreement)
        ' Closes the adapter's connection explicitly so it does not stay open after the fill.
        Me.AgreementTableAdapter.Connection.Close()
    End Sub

    Private Sub frmPickupSummary_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub
End Class
