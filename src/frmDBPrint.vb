' Loads the Dashboard dataset for printing: on load, each table adapter fills its table in turn
' and its connection is closed right after. ReportViewer1 is then refreshed to render from those
' tables, and closing the form disposes it.
Imports System.ComponentModel

Public Class frmDBPrint

    Private Sub frmDBPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.VehicleItemTableAdapter.Fill(Me.Dashboard.VehicleItem)
        Me.VehicleItemTableAdapter.Connection.Close()
        Me.AgreementTableAdapter.Fill(Me.Dashboard.Agreement)
        Me.AgreementTableAdapter.Connection.Close()
        Me.DataTable1TableAdapter.Fill(Me.Dashboard.DataTable1)
        Me.DataTable1TableAdapter.Connection.Close()
        ' Agreement1 to Agreement6 are filled by different named queries, each into its own table,
        ' so one agreement view never overwrites another.
        Me.Agreement1TableAdapter.FillTodayPickup(Me.Dashboard.Agreement1)
        Me.Agreement1TableAdapter.Connection.Close()
        Me.Agreement2TableAdapter.FillTadayReturn(Me.Dashboard.Agreement2)
        Me.Agreement2TableAdapter.Connection.Close()
        Me.Agreement3TableAdapter.FillOverDue(Me.Dashboard.Agreement3)
        Me.Agreement3TableAdapter.Connection.Close()
        Me.Agreement4TableAdapter.FillPendingPayment(Me.Dashboard.Agreement4)
        Me.Agreement4TableAdapter.Connection.Close()
        Me.Agreement5TableAdapter.FillSNRe(Me.Dashboard.Agreement5)
        Me.Agreement5TableAdapter.Connection.Close()
        Me.DataTable2TableAdapter.FillRevenuesYear(Me.Dashboard.DataTable2)
        Me.DataTable2TableAdapter.Connection.Close()
        ' Weekly and monthly revenues are limited to the current year, taken from the system clock
        ' with Year(Now).
        Me.DataTable3TableAdapter.FillRevenuesWeeks(Me.Dashboard.DataTable3, Year(Now))
        Me.DataTable3TableAdapter.Connection.Close()
        Me.DataTable4TableAdapter.FillRevenuesMonths(Me.Dashboard.DataTable4, Year(Now))
        Me.DataTable4TableAdapter.Connection.Close()
        Me.Agreement6TableAdapter.FillRevenuesCustomers(Me.Dashboard.Agreement6)
        Me.Agreement6TableAdapter.Connection.Close()
        ' The refresh comes last so the report reads the filled tables.
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub frmDBPrint_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        ' The Closing handler uses CancelEventArgs, which is why System.ComponentModel is
        ' imported.
        MyBase.Dispose()
    End Sub

End Class
