''' <summary>
''' Shows agreements in a report, sorted by customer number and then pickup date. Either every
''' agreement is shown (RadioButton1) or only those between the two picker dates (RadioButton2).
''' Load sets the default range to the first of this month through now, then fills. Every radio or
''' date change repeats the same choice of fill, closes the connection and refreshes the report.
''' </summary>
Public Class frmRentalsGroupByCustomerPrint
    Private Sub frmRentalsGroupByCustomerPrint_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Rows are grouped by customer number and ordered by pickup date within each customer.
        AgreementBindingSource.Sort = "CusNr, PickupDate"
        ' AddDays(1 - Day) steps back to the first of the month: on the 17th it adds -16, giving
        ' the 1st.
        DateTimePicker1.Value = Date.Today.AddDays(1 - Date.Today.Day)
        ' Now includes the time of day, so the range ends at the current moment.
        DateTimePicker2.Value = Now
        If RadioButton1.Checked Then
            AgreementTableAdapter.Fill(DataSet1.Agreement)
            AgreementTableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
        If RadioButton2.Checked Then
            AgreementTableAdapter.FillByDate(DataSet1.Agreement, DateTimePicker1.Value, DateTimePicker2.Value)
            AgreementTableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button that becomes checked and the one that clears, so
    ''' switching modes refills once from each handler.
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
    ''' A date change refills in either mode, and with RadioButton1 the dates are ignored but the
    ''' full fill still reruns.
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
    ''' A disposed form cannot be shown again, so each opening needs a new instance.
    ''' </summary>
    Private Sub frmRentalsGroupByCustomerPrint_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
