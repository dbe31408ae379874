' Builds a printable check-in report for one rental agreement. On load it fills the report's data
' tables from values on the check-in form, closing each adapter's connection after its fill, and
' then renders the report viewer.
Imports System
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms

Public Class frmAgreementCheckInPrint
    Private Sub frmAgreementCheckInPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.RefulOptionTableAdapter.Fill(Me.eCar2011DataSet.RefulOption)
        Me.RefulOptionTableAdapter.Connection.Close()
        Me.CanInTableAdapter.Fill(Me.eCar2011DataSet.CanIn)
        Me.CanInTableAdapter.Connection.Close()
        ' Agreement, charges and payment rows are filtered by the same agreement value, read from
        ' the check-in form's default instance, so that form must already hold it when this one
        ' loads.
        Me.AgreementTableAdapter.FillByNr(Me.eCar2011DataSet.Agreement, frmCheckIn.TextBox2.Text)
        Me.AgreementTableAdapter.Connection.Close()
        Me.ChargesTaxTableAdapter.FillByNr(Me.eCar2011DataSet.ChargesTax, frmCheckIn.TextBox2.Text)
        Me.ChargesTaxTableAdapter.Connection.Close()
        Me.PaymentTableAdapter.FillByAgreementNr(Me.eCar2011DataSet.Payment, frmCheckIn.TextBox2.Text)
        Me.PaymentTableAdapter.Connection.Close()
        Me.VehicleItem2TableAdapter.Fill(Me.eCar2011DataSet.VehicleItem2, frmCheckIn.TextBox7.Text)
        Me.VehicleItem2TableAdapter.Connection.Close()
        Me.DataTable1TableAdapter.FillBySN(Me.eCar2011DataSet.DataTable1, frmCheckIn.TextBox7.Text)
        Me.DataTable1TableAdapter.Connection.Close()
        ' CInt raises an exception if the fuel text is empty or not numeric, which stops the load
        ' before the report is refreshed.
        Me.FueLevelTableAdapter.FillBy(Me.DataSet1.FueLevel, CInt(frmCheckIn.TextBox8.Text))
        Me.FueLevelTableAdapter.Connection.Close()
        Me.FueLevel1TableAdapter.Fill(Me.DataSet1.FueLevel1, CInt(frmCheckIn.TextBox10.Text))
        Me.FueLevel1TableAdapter.Connection.Close()
        ' This runs after every fill so the report renders from populated tables.
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub frmAgreementCheckInPrint_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing

        ' The form is disposed as it closes, along with the components it owns.
        MyBase.Dispose()


    End Sub
End Class
