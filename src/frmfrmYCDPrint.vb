Public Class frmfrmYCDPrint
    Private Sub frmfrmYCDPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The sheet of the contract number shown on the inspection-sheet screen.
        Me.YCDTableAdapter.FillByHTBH(Me.eCar2011DataSet.YCD, frmYCDShow.BHTextBox.Text)
        Me.YCDTableAdapter.Connection.Close()

        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub frmfrmYCDPrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
