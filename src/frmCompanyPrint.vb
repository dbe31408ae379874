' Fills the CanIn and RepairShop tables of the form's dataset when the form loads, then renders
' the report from them.
Imports Microsoft.Reporting.WinForms
Public Class frmCompanyPrint
    Private Sub frmCompanyPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CanInTableAdapter.Fill(Me.eCar2011DataSet.CanIn)
        Me.CanInTableAdapter.Connection.Close()
        Me.RepairShopTableAdapter.Fill(Me.eCar2011DataSet.RepairShop)
        Me.RepairShopTableAdapter.Connection.Close()
        ' Runs only after both fills, so the report reads both tables already populated.
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub frmCompanyPrint_Closing(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        MyBase.Dispose()
    End Sub
End Class
