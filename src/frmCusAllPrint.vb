''' <summary>
''' Loads customer rows through FillBy into DataSet1 when the form opens, then renders ReportViewer1
''' from them; closing the form disposes it.
''' </summary>
Public Class frmCusAllPrint
    Private Sub frmCusAllPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The rows must be filled before RefreshReport runs.
        Me.CustomerTableAdapter.FillBy(Me.DataSet1.Customer)
        Me.CustomerTableAdapter.Connection.Close()

        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub frmCusAllPrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
