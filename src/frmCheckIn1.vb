''' <summary>
''' 车辆归还 (vehicle return) from frmMain: frmCheckIn's check-in for the agreement whose number is
''' typed or scanned into TextBox1, paid through frmPaymentCheckinQuick and printed through
''' frmAgreementCheckIn1Print.
''' </summary>
Public Class frmCheckIn1

    Protected Overrides Sub ShowFirst()
    End Sub

    Protected Overrides Sub ShowPaymentAndPrint()
        If CSng(TextBox40.Text.Remove(0, 1)) > 0 Then
            frmPaymentCheckinQuick.ShowDialog()
        End If
        frmAgreementCheckIn1Print.ShowDialog()
    End Sub
End Class
