' Fills the report's dataset tables from the database when the form loads, then refreshes the
' report viewer. The agreement number and vehicle value are read from text boxes on frmBooking, so
' that form must hold them when this one opens. Each adapter's connection is closed right after
' its fill.
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
Imports System.Data.SqlClient
Public Class frmAgreementPrint1

    Private Sub frmAgreementPrint1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RefulOptionTableAdapter.Fill(Me.eCar2011DataSet.RefulOption)
        Me.RefulOptionTableAdapter.Connection.Close()
        Me.CanInTableAdapter.Fill(Me.eCar2011DataSet.CanIn)
        Me.CanInTableAdapter.Connection.Close()

        ' Agreement, charges and payment rows are all selected by the same agreement number in
        ' frmBooking.TextBox2.
        Me.AgreementTableAdapter.FillByNr(Me.eCar2011DataSet.Agreement, frmBooking.TextBox2.Text)
        Me.AgreementTableAdapter.Connection.Close()

        Me.ChargesTaxTableAdapter.FillByNr(Me.eCar2011DataSet.ChargesTax, frmBooking.TextBox2.Text)
        Me.ChargesTaxTableAdapter.Connection.Close()
        Me.PaymentTableAdapter.FillByAgreementNr(Me.eCar2011DataSet.Payment, frmBooking.TextBox2.Text)
        Me.PaymentTableAdapter.Connection.Close()

        ' Both vehicle tables are keyed by frmBooking.TextBox7.
        Me.VehicleItem2TableAdapter.Fill(Me.eCar2011DataSet.VehicleItem2, frmBooking.TextBox7.Text)
        Me.VehicleItem2TableAdapter.Connection.Close()

        Me.DataTable1TableAdapter.FillBySN(Me.eCar2011DataSet.DataTable1, frmBooking.TextBox7.Text)
        Me.DataTable1TableAdapter.Connection.Close()
        ' Skipped when frmBooking.TextBox23 is empty or not a number, so the form still
        ' loads.
        Try
            Me.FueLevelTableAdapter.FillBy(Me.DataSet1.FueLevel, CType(frmBooking.TextBox23.Text, Integer))
        Catch ex As InvalidCastException
        End Try
        Me.FueLevelTableAdapter.Connection.Close()
        ' The string "0" converts to the integer 0, so FueLevel1 is always filled with key 0.
        Me.FueLevel1TableAdapter.Fill(Me.DataSet1.FueLevel1, CType("0", Integer))
        Me.FueLevel1TableAdapter.Connection.Close()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Disposes the form as it closes.
    ''' </summary>
    Private Sub frmAgreementPrint1_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        MyBase.Dispose()
    End Sub
End Class
