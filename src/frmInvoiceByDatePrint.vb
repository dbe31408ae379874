''' <summary>
''' Shows the invoice report for all invoices when RadioButton1 is checked, or for those between the
''' two pickers when RadioButton2 is; the load and every radio or date change run the same check, so
''' the report follows the current choices.
''' </summary>
Public Class frmInvoiceByDatePrint
    Private Sub frmInvoiceByDatePrint_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Adding one minus today's day number gives the first of this month: on the 17th it adds
        ' -16.
        DateTimePicker1.Value = Date.Today.AddDays(1 - Date.Today.Day)
        ' Now keeps the time, so the range ends at this moment, not at midnight.
        DateTimePicker2.Value = Now
        ' Setting the pickers above may already have refilled through their ValueChanged handlers;
        ' this fill covers the case where neither changed.
        If RadioButton1.Checked Then
            InvoiceTableAdapter.Fill(DataSet1.Invoice)
            InvoiceTableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
        If RadioButton2.Checked Then
            ' The pickers' full values, time included, bound the query.
            InvoiceTableAdapter.FillByDate(DataSet1.Invoice, DateTimePicker1.Value, DateTimePicker2.Value)
            InvoiceTableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Switching radios raises CheckedChanged on both buttons, so one switch fills twice with the
    ''' same result.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            InvoiceTableAdapter.Fill(DataSet1.Invoice)
            InvoiceTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            InvoiceTableAdapter.FillByDate(DataSet1.Invoice, DateTimePicker1.Value, DateTimePicker2.Value)
            InvoiceTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton1.Checked Then
            InvoiceTableAdapter.Fill(DataSet1.Invoice)
            InvoiceTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            InvoiceTableAdapter.FillByDate(DataSet1.Invoice, DateTimePicker1.Value, DateTimePicker2.Value)
            InvoiceTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    ''' <summary>
    ''' While all invoices are shown, a date change just reloads the same full list.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        If RadioButton1.Checked Then
            InvoiceTableAdapter.Fill(DataSet1.Invoice)
            InvoiceTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            InvoiceTableAdapter.FillByDate(DataSet1.Invoice, DateTimePicker1.Value, DateTimePicker2.Value)
            InvoiceTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        If RadioButton1.Checked Then
            InvoiceTableAdapter.Fill(DataSet1.Invoice)
            InvoiceTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            InvoiceTableAdapter.FillByDate(DataSet1.Invoice, DateTimePicker1.Value, DateTimePicker2.Value)
            InvoiceTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    Private Sub frmInvoiceByDatePrint_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
