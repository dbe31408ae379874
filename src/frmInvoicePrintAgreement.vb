''' <summary>
''' Loads the same report tables as frmInvoicePrint, but takes the invoice filter from
''' frmInvoice.TextBox16 and the payment filter from frmInvoice.TextBox1, so both boxes must hold
''' their values before this form loads.
''' </summary>
Public Class frmInvoicePrintAgreement

    Private Sub frmInvoicePrintAgreement_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CanInTableAdapter.Fill(eCar2011DataSet.CanIn)
        CanInTableAdapter.Connection.Close()

        InvoiceTableAdapter.FillByAgreementNr(eCar2011DataSet.Invoice, frmInvoice.TextBox16.Text)
        InvoiceTableAdapter.Connection.Close()

        PaymentTableAdapter.FillByNr(eCar2011DataSet.Payment, frmInvoice.TextBox1.Text)
        PaymentTableAdapter.Connection.Close()

        ' The refresh comes last so the report renders from all three filled tables.
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub frmInvoicePrintAgreement_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub
End Class
