Imports Microsoft.Reporting.WinForms
Public Class frmInvoice2Print
    Private Sub frmInvoice2Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CanInTableAdapter.Fill(Me.eCar2011DataSet.CanIn)
        CanInTableAdapter.Connection.Close()
        ' Reads the agreement number from the default frmInvoice instance, which must be filled
        ' before this form loads.
        InvoiceTableAdapter.FillByAgreementNr(Me.eCar2011DataSet.Invoice, frmInvoice.TextBox16.Text)
        InvoiceTableAdapter.Connection.Close()
        PaymentTableAdapter.FillByNr(Me.eCar2011DataSet.Payment, frmInvoice.TextBox1.Text)
        PaymentTableAdapter.Connection.Close()
        ' Runs after all three fills so the report shows the loaded rows.
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub frmInvoice2Print_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        MyBase.Dispose()
    End Sub
End Class
