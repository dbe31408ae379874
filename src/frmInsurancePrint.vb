''' <summary>
''' Fills BuySafety with the rows matching the BH shown in frmBXTB's BHTextBox, closes the adapter's
''' connection, then renders the report.
''' </summary>
Public Class frmInsurancePrint

    Private Sub frmInsurancePrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BuySafetyTableAdapter.FillByBH(Me.eCar2011DataSet.BuySafety, frmBXTB.BHTextBox.Text)
        Me.BuySafetyTableAdapter.Connection.Close()
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub frmInsurancePrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
