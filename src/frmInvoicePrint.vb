''' <summary>
''' Fills the report's dataset and refreshes the viewer: all CanIn rows, invoices matching cell 1 of
''' frmInvoiceShow's current grid row, and payments matching cell 2, closing each adapter's
''' connection after its fill.
''' </summary>
Public Class frmInvoicePrint

    Private Sub frmInvoicePrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rep As String

        CanInTableAdapter.Fill(eCar2011DataSet.CanIn)
        CanInTableAdapter.Connection.Close()

        ' CurrentRow is Nothing when that grid has no selected row, and this line then throws
        ' before any invoice data loads.
        rep = frmInvoiceShow.DataGridView1.CurrentRow.Cells(1).Value
        InvoiceTableAdapter.FillByAgreementNr(eCar2011DataSet.Invoice, rep)
        InvoiceTableAdapter.Connection.Close()

        rep = frmInvoiceShow.DataGridView1.CurrentRow.Cells(2).Value
        PaymentTableAdapter.FillByNr(eCar2011DataSet.Payment, rep)
        PaymentTableAdapter.Connection.Close()

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub frmInvoicePrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub
End Class
