''' <summary>
''' Prints one customer chosen on frmCus: on load it fills DataSet1 with that customer's rows,
''' closes the connection and renders ReportViewer1.
''' </summary>
Public Class frmCusidPrint
    Private Sub frmCusidPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ID is read from frmCus's text box at load time, so it must be set there before this
        ' form opens.
        Me.CustomerTableAdapter.FillByID(Me.DataSet1.Customer, frmCus.CustomerIDTextBox.Text)
        Me.CustomerTableAdapter.Connection.Close()

        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub frmCusidPrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
