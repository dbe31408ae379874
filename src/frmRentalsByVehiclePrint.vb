' Loads rental agreement data into four tables of one dataset and shows it in a report viewer. A
' pair of radio buttons chooses the mode. The first refills every table without a filter. The
' second refills them through a query that takes the two picker values as start and end. The form
' load, a change of the second radio button and a change of either picker all run the same refill,
' so the report always follows the current choice. Every refill ends with a single report refresh.
Imports System.ComponentModel

Public Class frmRentalsByVehiclePrint
    Private Sub frmRentalsByVehiclePrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Moves today back to the first of the month, at midnight. For example, on the 17th,
        ' AddDays(1 - 17) steps back 16 days to the 1st. Setting a picker's Value raises its
        ' ValueChanged handler when the value differs, so the handlers below may reload once
        ' before this method's own refill.
        DateTimePicker1.Value = DateTime.Today.AddDays(1 - DateTime.Today.Day)
        ' The end of the range is the last second of today. The picker keeps this time of day when
        ' another date is picked, so the whole chosen end day is included.
        DateTimePicker2.Value = DateTime.Today.AddDays(1).AddSeconds(-1)
        ' Writes the chosen range to the debug output only. It does not affect the report.
        Debug.Print(DateTimePicker1.Value)
        Debug.Print(DateTimePicker2.Value)
        ' Neither branch runs if no radio button is checked, and the report then keeps whatever it
        ' last showed.
        If RadioButton1.Checked Then
            ' Each adapter's connection is closed right after its fill, so no connection stays
            ' open between refills.
            Me.Agreement1TableAdapter.Fill(Me.DataSet1.Agreement1)
            Me.Agreement1TableAdapter.Connection.Close()
            Me.Agreement2TableAdapter.Fill(Me.DataSet1.Agreement2)
            Me.Agreement2TableAdapter.Connection.Close()
            Me.Agreement3TableAdapter.Fill(Me.DataSet1.Agreement3)
            Me.Agreement3TableAdapter.Connection.Close()
            Me.Agreement4TableAdapter.Fill(Me.DataSet1.Agreement4)
            Me.Agreement4TableAdapter.Connection.Close()
            ' The refresh comes only after all four tables are filled, so the report is drawn from
            ' one consistent set of data.
            Me.ReportViewer1.RefreshReport()
        End If
        If RadioButton2.Checked Then    'by time
            ' Both picker values go to FillBy as its two parameters, so the table holds only rows
            ' matched by the range query. In the unfiltered branch the pickers are ignored.
            Me.Agreement1TableAdapter.FillBy(Me.DataSet1.Agreement1, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement1TableAdapter.Connection.Close()
            Me.Agreement2TableAdapter.FillBy(Me.DataSet1.Agreement2, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement2TableAdapter.Connection.Close()
            Me.Agreement3TableAdapter.FillBy(Me.DataSet1.Agreement3, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement3TableAdapter.Connection.Close()
            Me.Agreement4TableAdapter.FillBy(Me.DataSet1.Agreement4, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement4TableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Fires whenever RadioButton2 becomes checked or unchecked. It then refills according to
    ''' whichever button is checked at that moment, so it serves both modes.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ' The same refill sequence as in the load handler. A change to the fill logic has to be
        ' repeated in every handler of this form.
        If RadioButton1.Checked Then
            Me.Agreement1TableAdapter.Fill(Me.DataSet1.Agreement1)
            Me.Agreement1TableAdapter.Connection.Close()
            Me.Agreement2TableAdapter.Fill(Me.DataSet1.Agreement2)
            Me.Agreement2TableAdapter.Connection.Close()
            Me.Agreement3TableAdapter.Fill(Me.DataSet1.Agreement3)
            Me.Agreement3TableAdapter.Connection.Close()
            Me.Agreement4TableAdapter.Fill(Me.DataSet1.Agreement4)
            Me.Agreement4TableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If

        If RadioButton2.Checked Then    'by time
            Me.Agreement1TableAdapter.FillBy(Me.DataSet1.Agreement1, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement1TableAdapter.Connection.Close()
            Me.Agreement2TableAdapter.FillBy(Me.DataSet1.Agreement2, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement2TableAdapter.Connection.Close()
            Me.Agreement3TableAdapter.FillBy(Me.DataSet1.Agreement3, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement3TableAdapter.Connection.Close()
            Me.Agreement4TableAdapter.FillBy(Me.DataSet1.Agreement4, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement4TableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' A new start date only changes the result in the range mode. In the unfiltered mode the full
    ''' tables are simply reloaded.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        If RadioButton1.Checked Then
            Me.Agreement1TableAdapter.Fill(Me.DataSet1.Agreement1)
            Me.Agreement1TableAdapter.Connection.Close()
            Me.Agreement2TableAdapter.Fill(Me.DataSet1.Agreement2)
            Me.Agreement2TableAdapter.Connection.Close()
            Me.Agreement3TableAdapter.Fill(Me.DataSet1.Agreement3)
            Me.Agreement3TableAdapter.Connection.Close()
            Me.Agreement4TableAdapter.Fill(Me.DataSet1.Agreement4)
            Me.Agreement4TableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If

        If RadioButton2.Checked Then    'by time
            Me.Agreement1TableAdapter.FillBy(Me.DataSet1.Agreement1, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement1TableAdapter.Connection.Close()
            Me.Agreement2TableAdapter.FillBy(Me.DataSet1.Agreement2, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement2TableAdapter.Connection.Close()
            Me.Agreement3TableAdapter.FillBy(Me.DataSet1.Agreement3, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement3TableAdapter.Connection.Close()
            Me.Agreement4TableAdapter.FillBy(Me.DataSet1.Agreement4, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement4TableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' A new end date reloads the report. The picker keeps the last-second time set at load, so the
    ''' chosen end day stays fully included.
    ''' </summary>
    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        If RadioButton1.Checked Then
            Me.Agreement1TableAdapter.Fill(Me.DataSet1.Agreement1)
            Me.Agreement1TableAdapter.Connection.Close()
            Me.Agreement2TableAdapter.Fill(Me.DataSet1.Agreement2)
            Me.Agreement2TableAdapter.Connection.Close()
            Me.Agreement3TableAdapter.Fill(Me.DataSet1.Agreement3)
            Me.Agreement3TableAdapter.Connection.Close()
            Me.Agreement4TableAdapter.Fill(Me.DataSet1.Agreement4)
            Me.Agreement4TableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If

        ' Uses the start picker's current value, so the range is always rebuilt from both pickers
        ' together.
        If RadioButton2.Checked Then    'by time
            Me.Agreement1TableAdapter.FillBy(Me.DataSet1.Agreement1, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement1TableAdapter.Connection.Close()
            Me.Agreement2TableAdapter.FillBy(Me.DataSet1.Agreement2, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement2TableAdapter.Connection.Close()
            Me.Agreement3TableAdapter.FillBy(Me.DataSet1.Agreement3, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement3TableAdapter.Connection.Close()
            Me.Agreement4TableAdapter.FillBy(Me.DataSet1.Agreement4, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.Agreement4TableAdapter.Connection.Close()
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    ''' <summary>
    ''' Disposes the form and the components it owns as closing begins, which releases the adapters,
    ''' the dataset and the report viewer.
    ''' </summary>
    Private Sub frmRentalsByVehiclePrint_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub

End Class
