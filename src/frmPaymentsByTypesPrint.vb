''' <summary>
''' Shows a payment report sorted by type and then date, over either the adapter's full Fill or a
''' FillByDateOn range taken from the two pickers. The load handler and every radio-button and
''' picker change handler run the same two branches. The checked radio button picks the query, then
''' the connection is closed and the report is refreshed. The binding-source sort is set once on
''' load and applies to every later refill.
''' </summary>
Public Class frmPaymentsByTypesPrint
    Private Sub frmPaymentsByTypesPrint_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        PaymentBindingSource.Sort = "PaymentType, DateOn"
        ' The start picker defaults to the first of the current month. On the 17th, AddDays(1 -
        ' 17) moves back 16 days to the 1st.
        DateTimePicker1.Value = Date.Today.AddDays(1 - Date.Today.Day)
        ' Setting either picker value here can raise its ValueChanged handler, which fills and
        ' refreshes before the branches below run again.
        DateTimePicker2.Value = Now
        If RadioButton1.Checked Then
            PaymentTableAdapter.Fill(ECar2011DataSet.Payment)
            PaymentTableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
        If RadioButton2.Checked Then
            PaymentTableAdapter.FillByDateOn(ECar2011DataSet.Payment, DateTimePicker1.Value, DateTimePicker2.Value)
            PaymentTableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' When the two radio buttons share a group, switching mode raises CheckedChanged on both, so
    ''' the report reloads twice.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            PaymentTableAdapter.Fill(ECar2011DataSet.Payment)
            PaymentTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            PaymentTableAdapter.FillByDateOn(ECar2011DataSet.Payment, DateTimePicker1.Value, DateTimePicker2.Value)
            PaymentTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton1.Checked Then
            PaymentTableAdapter.Fill(ECar2011DataSet.Payment)
            PaymentTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            PaymentTableAdapter.FillByDateOn(ECar2011DataSet.Payment, DateTimePicker1.Value, DateTimePicker2.Value)
            PaymentTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        If RadioButton1.Checked Then
            PaymentTableAdapter.Fill(ECar2011DataSet.Payment)
            PaymentTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        ' In all-payments mode a date change still refills everything, because only this branch
        ' reads the picker values.
        If RadioButton2.Checked Then
            PaymentTableAdapter.FillByDateOn(ECar2011DataSet.Payment, DateTimePicker1.Value, DateTimePicker2.Value)
            PaymentTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        If RadioButton1.Checked Then
            PaymentTableAdapter.Fill(ECar2011DataSet.Payment)
            PaymentTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            PaymentTableAdapter.FillByDateOn(ECar2011DataSet.Payment, DateTimePicker1.Value, DateTimePicker2.Value)
            PaymentTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    Private Sub frmPaymentsByTypesPrint_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
