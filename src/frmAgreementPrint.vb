''' <summary>
''' Fills the report's data tables for one agreement and then renders it. The load handler takes its
''' keys from the open frmReservationsAgreement form, so that form's text boxes must already hold
''' values. TextBox2 selects the agreement, charges and payment rows, and TextBox7 selects the
''' vehicle rows. The report refresh runs last so that it sees every filled table.
''' </summary>
Public Class frmAgreementPrint

    Private Sub frmAgreementPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The two lookup tables load without a filter. Each adapter's connection is closed right
        ' after its fill.
        RefulOptionTableAdapter.Fill(eCar2011DataSet.RefulOption)
        RefulOptionTableAdapter.Connection.Close()

        CanInTableAdapter.Fill(eCar2011DataSet.CanIn)
        CanInTableAdapter.Connection.Close()

        AgreementTableAdapter.FillByNr(eCar2011DataSet.Agreement, frmReservationsAgreement.TextBox2.Text)
        AgreementTableAdapter.Connection.Close()

        ChargesTaxTableAdapter.FillByNr(eCar2011DataSet.ChargesTax, frmReservationsAgreement.TextBox2.Text)
        ChargesTaxTableAdapter.Connection.Close()

        PaymentTableAdapter.FillByAgreementNr(eCar2011DataSet.Payment, frmReservationsAgreement.TextBox2.Text)
        PaymentTableAdapter.Connection.Close()

        VehicleItem2TableAdapter.Fill(eCar2011DataSet.VehicleItem2, frmReservationsAgreement.TextBox7.Text)
        VehicleItem2TableAdapter.Connection.Close()

        DataTable1TableAdapter.FillBySN(eCar2011DataSet.DataTable1, frmReservationsAgreement.TextBox7.Text)
        DataTable1TableAdapter.Connection.Close()

        ' CInt throws an exception if TextBox23 (or TextBox65 below) is empty or not numeric. That
        ' ends the load before the report is refreshed.
        FueLevelTableAdapter.FillBy(DataSet1.FueLevel, CInt(frmReservationsAgreement.TextBox23.Text))
        FueLevelTableAdapter.Connection.Close()


        FueLevel1TableAdapter.Fill(DataSet1.FueLevel1, CInt(frmReservationsAgreement.TextBox65.Text))
        FueLevel1TableAdapter.Connection.Close()


        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub frmAgreementPrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Disposing on close frees the form and its adapters. A later opening then builds a new
        ' form, which reloads every table from the current text box values.
        Me.Dispose()
    End Sub
End Class
