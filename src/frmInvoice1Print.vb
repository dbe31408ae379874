' Fills the CanIn table in full and the Invoice and Payment tables filtered by text read from
' frmInvoice1, closing each connection, then refreshes the report viewer to show the loaded data.
Imports Microsoft.Reporting.WinForms

Public Class frmInvoice1Print

    Private Sub frmInvoice1Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CanInTableAdapter.Fill(Me.eCar2011DataSet.CanIn)
        Me.CanInTableAdapter.Connection.Close()
        ' Reads frmInvoice1's current text, so that form must hold the wanted values when this one
        ' loads.
        Me.InvoiceTableAdapter.FillByAgreementNr(Me.eCar2011DataSet.Invoice, frmInvoice1.TextBox16.Text)
        Me.InvoiceTableAdapter.Connection.Close()
        Me.PaymentTableAdapter.FillByNr(Me.eCar2011DataSet.Payment, frmInvoice1.TextBox1.Text)
        Me.PaymentTableAdapter.Connection.Close()

        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub frmInvoice1Print_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub

End Class
