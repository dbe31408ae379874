' Loads one rental agreement chosen on frmReservationsAgreement, lists invoices for the agreement
' number typed here, and checks that agreement out. Check-out writes a status and the current time
' to the agreement, writes a status to the vehicle in TextBox7, then reloads the reservations
' form's on-rent list. Button5 is enabled on load and disabled after one check-out.
Imports System.ComponentModel

Public Class frmCheckOut

    Private Sub frmCheckOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The ID text on the reservations form must convert to Decimal, or loading fails.
        AgreementTableAdapter.FillByID(ECar2011DataSet.Agreement, CType(frmReservationsAgreement.TextBox18.Text, Decimal))

        AgreementTableAdapter.Connection.Close()
        Button5.Enabled = True


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Me.Close()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If TextBox2.Text = "" Then
            Dim rease As String = "注意! 合同不能为空!."
            MsgBox(rease, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
            Exit Sub
        End If

        ' TextBox1 must be filled before check-out; if empty, the payment message is shown and
        ' nothing is written.
        If TextBox1.Text = "" Then
            Dim rease As String = "注意! 该合同还未付款."
            MsgBox(rease, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
            Exit Sub
        End If

        ' The update is keyed on the reservations form's TextBox2, not this form's TextBox2.
        AgreementTableAdapter.UpdateQueryCheckOut("取车", CStr(Now), frmReservationsAgreement.TextBox2.Text)
        DataTable1TableAdapter.UpdateQueryVeStatus("在租", TextBox7.Text)
        frmReservationsAgreement.AgreementTableAdapter.FillByOnRent(frmReservationsAgreement.ECar2011DataSet.Agreement)
        frmReservationsAgreement.AgreementTableAdapter.Connection.Close()
        Button5.Enabled = False

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            ' This runs on every keystroke, and any fill exception is ignored, so partial numbers
            ' raise no message.
            InvoiceTableAdapter.FillByAgreementNr(ECar2011DataSet.Invoice, TextBox2.Text)
            InvoiceTableAdapter.Connection.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmCheckOut_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub

End Class
