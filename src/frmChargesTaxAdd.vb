''' <summary>
''' Lists the TaxAndCharges rows in a grid. On Button1, it writes each ticked row as a charge on the
''' agreement open in frmReservationsAgreement, taking that form's agreement number and day count.
''' Closing the form, by either button, disposes it.
''' </summary>
Public Class frmChargesTaxAdd

    Private Sub frmChargesTaxAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TaxAndChargesTableAdapter.Fill(Me.ECar2011DataSet.TaxAndCharges)
        Me.TaxAndChargesTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Adds each ticked charge to the agreement in frmReservationsAgreement's TextBox2, as frmBooking
    ''' saves its charges: a name holding 税金 is a tax, anything else 其它费用, and a 按天计费 charge
    ''' counts once for each day of the agreement.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim agreement As String = frmReservationsAgreement.TextBox2.Text
        Try
            For i As Integer = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(i).Cells(0).Value = True Then
                    Dim feesName As String = DataGridView1.Rows(i).Cells(1).Value
                    Dim taxFlag2 As String
                    If InStr(feesName, "税金") > 0 Then
                        taxFlag2 = "税金"
                    Else
                        taxFlag2 = "其它费用"
                    End If
                    Dim Nets As Decimal
                    If DataGridView1.Rows(i).Cells(2).Value = "按天计费" Then
                        ' A daily charge is the grid's price times TextBox34's day count. For
                        ' example, 50 over 3 days gives 150. A non-numeric day count throws and is
                        ' caught below, and rows already inserted stay saved.
                        Nets = CSng(DataGridView1.Rows(i).Cells(4).Value) * CInt(frmReservationsAgreement.TextBox34.Text)
                    Else
                        Nets = CSng(DataGridView1.Rows(i).Cells(4).Value)
                    End If
                    ' Both the per-unit price and the computed total Nets are stored, with
                    ' taxFlag2 recording the charge's kind.
                    ChargesTaxTableAdapter.InsertQuery(agreement, feesName, DataGridView1.Rows(i).Cells(2).Value, DataGridView1.Rows(i).Cells(3).Value, CSng(DataGridView1.Rows(i).Cells(4).Value), DataGridView1.Rows(i).Cells(5).Value, Nets, taxFlag2)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        MsgBox("操作成功.", 48, "Message")
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Disposing here releases the form's adapters and controls whenever it closes.
    ''' </summary>
    Private Sub frmChargesTaxAdd_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub
End Class
