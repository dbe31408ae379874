' Fills the typed dataset tables behind a check-in agreement report, then draws it in the report
' viewer. Every filter value is read from text boxes on frmCheckIn1's default instance, so that
' form must hold them before this one loads.
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel

Public Class frmAgreementCheckIn1Print

    Private Sub frmAgreementCheckIn1Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The agreement, payment and charge tables share one filter value, TextBox2, while the
        ' vehicle tables below use TextBox7.
        Me.AgreementTableAdapter.FillByNr(Me.eCar2011DataSet.Agreement, frmCheckIn1.TextBox2.Text)
        Me.AgreementTableAdapter.Connection.Close()

        Me.PaymentTableAdapter.FillByAgreementNr(Me.eCar2011DataSet.Payment, frmCheckIn1.TextBox2.Text)
        Me.PaymentTableAdapter.Connection.Close()

        ' These two tables are filled whole, with no filter.
        Me.RefulOptionTableAdapter.Fill(Me.eCar2011DataSet.RefulOption)
        Me.RefulOptionTableAdapter.Connection.Close()

        Me.CanInTableAdapter.Fill(Me.eCar2011DataSet.CanIn)
        Me.CanInTableAdapter.Connection.Close()

        Me.ChargesTaxTableAdapter.FillByNr(Me.eCar2011DataSet.ChargesTax, frmCheckIn1.TextBox2.Text)
        Me.ChargesTaxTableAdapter.Connection.Close()

        Me.VehicleItem2TableAdapter.Fill(Me.eCar2011DataSet.VehicleItem2, frmCheckIn1.TextBox7.Text)
        Me.VehicleItem2TableAdapter.Connection.Close()

        Me.DataTable1TableAdapter.FillBySN(Me.eCar2011DataSet.DataTable1, frmCheckIn1.TextBox7.Text)
        Me.DataTable1TableAdapter.Connection.Close()

        Me.FueLevelTableAdapter.FillBy(Me.DataSet1.FueLevel, frmCheckIn1.TextBox8.Text)
        Me.FueLevelTableAdapter.Connection.Close()

        Me.FueLevel1TableAdapter.Fill(Me.DataSet1.FueLevel1, frmCheckIn1.TextBox10.Text)
        Me.FueLevel1TableAdapter.Connection.Close()

        ' The report is drawn only after every table is filled, so it sees the complete data.
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub frmAgreementCheckIn1Print_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Disposing as closing starts means this instance can't be shown again.
        MyBase.Dispose()
    End Sub

End Class
