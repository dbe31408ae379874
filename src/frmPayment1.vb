Public Class frmPayment1
    ''' <summary>
    ''' Pays the invoice that is current in frmInvoiceShow (cell 1 = AgreementNr, cell 2 = InvoiceNr,
    ''' cell 13 = BalanceDue). The balance is offered as the amount.
    ''' </summary>
    Private Sub frmPayment1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call GYSLYShow()
        ' An empty invoice list has no current row: there is nothing to pay, so the OK button stays off.
        If frmInvoiceShow.DataGridView1.CurrentRow Is Nothing Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
            TextBox1.Text = frmInvoiceShow.DataGridView1.CurrentRow.Cells(13).Value.ToString
        End If
    End Sub
    Public Sub GYSLYShow()
        ComboBox4.Items.Clear()
        Dim objGYSLY As New eCommDBCall
        Dim colGYSLY As Collection
        colGYSLY = objGYSLY.ShowGYSLY
        Dim oGYSLY As GYSLaiY
        For Each oGYSLY In colGYSLY
            ComboBox4.Items.Add(oGYSLY.MC)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sAgreementNr As String = frmInvoiceShow.DataGridView1.CurrentRow.Cells(1).Value.ToString
        Dim sInvoiceNr As String = frmInvoiceShow.DataGridView1.CurrentRow.Cells(2).Value.ToString
        If String.IsNullOrEmpty(ComboBox4.Text) Then
            ErrorProvider1.SetError(ComboBox4, "请输入付款类型")
        ElseIf IsNumeric(Mid(TextBox1.Text, 2)) = False Then
            ' TextBox1 holds the amount with its currency sign first, as TextBox1_TextChanged formats it.
            ErrorProvider1.SetError(TextBox1, "请输入付款金额")
        Else
            ErrorProvider1.SetError(ComboBox4, "")
            ErrorProvider1.SetError(TextBox1, "")
            Try
                ' The payment is recorded on the invoice and on its agreement, as frmPayment3 does for
                ' an invoice that already exists.
                Me.PaymentTableAdapter.InsertQuery(sInvoiceNr, DateTimePicker1.Value, ComboBox4.Text, CDec(Mid(TextBox1.Text, 2)), TextBox2.Text, ComboBox1.Text, TextBox17.Text, TextBox3.Text, sAgreementNr)
                Me.PaymentTableAdapter.Connection.Close()
                Me.AgreementTableAdapter.UpdatePayment(CDec(Mid(TextBox1.Text, 2)), sAgreementNr)
                Me.AgreementTableAdapter.Connection.Close()
                Me.InvoiceTableAdapter.UpdatePayment(CDec(Mid(TextBox1.Text, 2)), sInvoiceNr)
                Me.InvoiceTableAdapter.Connection.Close()
                frmInvoiceShow.InvoiceTableAdapter.Fill(frmInvoiceShow.ECar2011DataSet.Invoice)
                frmInvoiceShow.InvoiceTableAdapter.Connection.Close()
                frmInvoiceShow.PaymentTableAdapter.FillByNr(frmInvoiceShow.ECar2011DataSet.Payment, sInvoiceNr)
                frmInvoiceShow.PaymentTableAdapter.Connection.Close()
                Button1.Enabled = False
                MsgBox("付款成功", MsgBoxStyle.Exclamation, "Message")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            End Try
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub frmPayment1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MyBase.Dispose()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            TextBox1.Text = FormatCurrency(TextBox1.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try
    End Sub
End Class
