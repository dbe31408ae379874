''' <summary>
''' On load, fills DataTable1 by the serial number now in frmVehicle's SerialNumberTextBox, closes
''' that adapter's connection and then refreshes the report; closing the form disposes it.
''' </summary>
Public Class frmVehicleIdPrint
    Private Sub frmVehicleIdPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTable1TableAdapter.FillBySN(Me.eCar2011DataSet.DataTable1, frmVehicle.SerialNumberTextBox.Text)
        Me.DataTable1TableAdapter.Connection.Close()

        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub frmVehicleIdPrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
