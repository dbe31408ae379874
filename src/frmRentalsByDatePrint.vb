''' <summary>
''' Shows agreement records in a report viewer, either all of them or only those between two picked
''' dates, with two radio buttons choosing the mode. Load sets the range to run from the first of
''' the current month to the end of today, then loads once for whichever mode is checked. Each radio
''' or picker change reruns the same branch: fill the Agreement table of the data set, close the
''' adapter's connection, then refresh the report so it redraws from the new rows.
''' </summary>
Public Class frmRentalsByDatePrint
    Private Sub frmRentalsByDatePrint_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Moving back by the day number less one gives the 1st of this month; on the 17th,
        ' AddDays(1 - 17) goes back 16 days.
        DateTimePicker1.Value = Date.Today.AddDays(1 - Date.Today.Day)
        ' The end of the range is the last second of today. The picker keeps this time of day when
        ' another date is picked, so the whole chosen end day is included.
        DateTimePicker2.Value = Date.Today.AddDays(1).AddSeconds(-1)
        ' If neither button is checked, no rows are loaded until one is.
        If RadioButton1.Checked Then
            AgreementTableAdapter.Fill(DataSet1.Agreement)
            AgreementTableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
        If RadioButton2.Checked Then
            ' The first picker is passed as the start of the range and the second as its end.
            AgreementTableAdapter.FillByDate(DataSet1.Agreement, DateTimePicker1.Value, DateTimePicker2.Value)
            AgreementTableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Both radio handlers share one body, so the report follows whichever button is checked after
    ''' the change, not the one that raised the event.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            AgreementTableAdapter.Fill(DataSet1.Agreement)
            AgreementTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            AgreementTableAdapter.FillByDate(DataSet1.Agreement, DateTimePicker1.Value, DateTimePicker2.Value)
            AgreementTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton1.Checked Then
            AgreementTableAdapter.Fill(DataSet1.Agreement)
            AgreementTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            AgreementTableAdapter.FillByDate(DataSet1.Agreement, DateTimePicker1.Value, DateTimePicker2.Value)
            AgreementTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    ''' <summary>
    ''' A picker change refills even in all-records mode, where Fill ignores the range.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        If RadioButton1.Checked Then
            AgreementTableAdapter.Fill(DataSet1.Agreement)
            AgreementTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            AgreementTableAdapter.FillByDate(DataSet1.Agreement, DateTimePicker1.Value, DateTimePicker2.Value)
            AgreementTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        If RadioButton1.Checked Then
            AgreementTableAdapter.Fill(DataSet1.Agreement)
            AgreementTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
        If RadioButton2.Checked Then
            AgreementTableAdapter.FillByDate(DataSet1.Agreement, DateTimePicker1.Value, DateTimePicker2.Value)
            AgreementTableAdapter.Connection.Close()
            ReportViewer1.RefreshReport
        End If
    End Sub

    ''' <summary>
    ''' Disposing here releases the form and its components when it closes.
    ''' </summary>
    Private Sub frmRentalsByDatePrint_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
