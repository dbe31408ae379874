' Records a payment taken at check-in, reading agreement, customer and amount data from the
' check-in form frmCheckIn1. On load, the form offers the entries from ShowGYSLY as payment types
' and pre-fills the amount with the due total. Choosing a non-cash type looks up card details in
' the Customer table by phone. Button1 validates the inputs, then either creates an invoice with
' its first payment or adds a payment to the invoice numbered in Label30. In both cases it records
' the amount on the agreement and reloads that agreement on frmCheckIn1.
Imports System.Security.Cryptography
Imports System.Data.OleDb
Public Class frmPaymentCheckinQuick
    Public Sub GYSLYShow()
        ' Clearing first keeps repeated calls from listing each entry twice.
        Me.ComboBox4.Items.Clear()
        Dim rsWork As New eCommDBCall
        Dim collWork As Collection = rsWork.ShowGYSLY()
        For Each gys As GYSLaiY In collWork
            Me.ComboBox4.Items.Add(gys.MC)
        Next
    End Sub

    Private Sub frmPaymentCheckinQuick_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Button1.Enabled = True
        GYSLYShow()
        ' Remove(0, 1) drops the first character, the currency symbol, before converting.
        ' Assigning the text raises TextBox1_TextChanged, which formats it back as currency.
        Me.TextBox1.Text = CSng(frmCheckIn1.TextBox40.Text.Remove(0, 1))
    End Sub

    Private Sub CreditCardByCell(ByVal sCell As String)
        ' The fields are blanked first, so a phone number with no matching customer leaves them
        ' empty instead of showing the previous lookup.
        ComboBox1.Text = ""
        TextBox17.Text = ""
        TextBox3.Text = ""

        Dim objConn As New OleDbConnection(myConnection)
        objConn.Open()

        Dim CMD As New System.Data.OleDb.OleDbCommand
        CMD = objConn.CreateCommand
        Dim dr As System.Data.OleDb.OleDbDataReader

        CMD.CommandText = "SELECT   Email, DPhone, LJGLS, Sex, CustomerName, Contract
FROM      Customer where DPhone=?"
        ' OleDb binds ? placeholders by position, so the order in which parameters are added
        ' matters, not their names.
        CMD.Parameters.AddWithValue("DPhone", sCell)
        dr = CMD.ExecuteReader()
        Try

        ' Indexes follow the SELECT list: 3 is Sex, 5 Contract, 4 CustomerName and 2 LJGLS. If
        ' several customers share the phone, the last row read wins.
        While dr.Read

            ComboBox1.Text = dr.GetValue(3)
            TextBox17.Text = dr.GetValue(5) & "." & dr.GetValue(4)
            TextBox3.Text = dr.GetValue(2)
        End While
        Finally
            dr.Close()
            objConn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Fills four bytes from the cryptographic generator and reads them as one Integer, which may
    ''' be negative.
    ''' </summary>
    Private Shared Function GetRandomSeed() As Integer
        Dim bytes As Byte() = New Byte(3) {}
        Using rng As New RNGCryptoServiceProvider
            rng.GetBytes(bytes)
        End Using
        Return BitConverter.ToInt32(bytes, 0)
    End Function


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If String.IsNullOrEmpty(ComboBox4.Text) Then
            ErrorProvider1.SetError(ComboBox4, "请输入付款类型")
            Return
        Else
            ErrorProvider1.SetError(ComboBox4, "")
        End If


        ' The first character is dropped as the currency symbol. If the rest is not a number, the
        ' amount is reset to the due total from the check-in form.
        If Not IsNumeric(TextBox1.Text.Remove(0, 1)) Then
            ErrorProvider1.SetError(TextBox1, "请输入付款金额")
            Me.TextBox1.Text = CSng(frmCheckIn1.TextBox40.Text.Remove(0, 1))
            Return
        Else
            ErrorProvider1.SetError(TextBox1, "")
        End If

        Dim rnOut As String
        ' Widening to Long before Abs keeps Integer.MinValue from overflowing, so -2147483648
        ' becomes 2147483648 instead of throwing. The resulting digits become the new invoice
        ' number.
        rnOut = Math.Abs(CLng(GetRandomSeed())).ToString



        Dim sLNJN As String

        sLNJN = frmCheckIn1.ContractTextBox.Text & " " & frmCheckIn1.CustomerNameTextBox.Text
        Dim sDPOD As Decimal
        sDPOD = CSng(frmCheckIn1.TextBox33.Text.Remove(0, 1)) + CSng(frmCheckIn1.TextBox34.Text.Remove(0, 1))
        Dim REPAID1 As Decimal
        ' The remaining balance is the due total minus this payment; for example, 500 due and 200
        ' paid leaves 300.
        REPAID1 = CSng(frmCheckIn1.TextBox40.Text.Remove(0, 1)) - CSng(Me.TextBox1.text.Remove(0, 1))
        Dim sBEIZ As String
        sBEIZ = frmCheckIn1.TextBox5.Text & " " & frmCheckIn1.TextBox6.Text & " " & frmCheckIn1.TextBox7.Text & " 租期从" & frmCheckIn1.TextBox11.Text &
            "至" & frmCheckIn1.DateTimePicker3.Value

        Try
            ' An empty Label30 means the agreement has no invoice yet, so one is created under
            ' rnOut. Otherwise the payment goes to the invoice numbered in Label30.
            If frmCheckIn1.Label30.Text = "" Then

                InvoiceTableAdapter.InsertQuery(frmCheckIn1.TextBox2.Text, rnOut, sLNJN, frmCheckIn1.AddressTextBox.Text,
                                    frmCheckIn1.DPhoneTextBox.Text, "", Now, sBEIZ, frmCheckIn1.TextBox42.Text.Remove(0, 1),
                                    CSng(frmCheckIn1.TextBox37.Text.Remove(0, 1)), frmCheckIn1.TextBox42.Text, CSng(frmCheckIn1.TextBox33.Text.Remove(0, 1)),
                                    CSng(frmCheckIn1.TextBox34.Text.Remove(0, 1)), frmCheckIn1.TextBox30.Text, frmCheckIn1.TextBox42.Text,
                                    frmCheckIn1.TextBox35.Text, CSng(Me.TextBox1.Text.Remove(0, 1)), (REPAID1), frmCheckIn1.TextBox15.Text, frmCheckIn1.TextBox16.Text, frmCheckIn1.TextBox17.Text)
                ' The payment refers to the invoice inserted just above by rnOut, which already
                ' holds it.
                PaymentTableAdapter.InsertQuery(rnOut, DateTimePicker1.Value, ComboBox4.Text, TextBox1.Text.Remove(0, 1),
                                                TextBox2.Text, ComboBox1.Text, TextBox17.Text, TextBox3.Text, frmCheckIn1.TextBox2.Text)
                Me.PaymentTableAdapter.Connection.Close()
                Me.InvoiceTableAdapter.Connection.Close()
                ' The same payment amount is recorded against the agreement, keyed by the
                ' agreement number in frmCheckIn1.TextBox2.
                AgreementTableAdapter.UpdatePayment(CSng(Me.TextBox1.Text.Remove(0, 1)), frmCheckIn1.TextBox2.Text)
                Me.AgreementTableAdapter.Connection.Close()
            Else
                PaymentTableAdapter.InsertQuery(frmCheckIn1.Label30.Text, DateTimePicker1.Value, ComboBox4.Text, TextBox1.Text.Remove(0, 1),
                                                TextBox2.Text, ComboBox1.Text, TextBox17.Text, TextBox3.Text, frmCheckIn1.TextBox2.Text)
                Me.PaymentTableAdapter.Connection.Close()
                ' The existing invoice's subtotal fields are refreshed from the check-in form
                ' before the payment amount is applied to it.
                InvoiceTableAdapter.UpdateQuerySubTotal(CSng(frmCheckIn1.TextBox36.Text.Remove(0, 1)),
                    CSng(frmCheckIn1.TextBox34.Text.Remove(0, 1)), CSng(frmCheckIn1.TextBox15.Text.Remove(0, 1)), CSng(frmCheckIn1.TextBox16.Text.Remove(0, 1)),
                       CSng(frmCheckIn1.TextBox17.Text.Remove(0, 1)), CSng(frmCheckIn1.TextBox30.Text.Remove(0, 1)),
                       CSng(frmCheckIn1.TextBox42.Text.Remove(0, 1)), CSng(frmCheckIn1.TextBox48.Text.Remove(0, 1)), frmCheckIn1.Label30.Text)
                InvoiceTableAdapter.UpdateQueryPayment1(CSng(Me.TextBox1.Text.Remove(0, 1)), frmCheckIn1.Label30.Text)
                Me.InvoiceTableAdapter.Connection.Close()
                AgreementTableAdapter.UpdatePayment(CSng(Me.TextBox1.Text.Remove(0, 1)), frmCheckIn1.TextBox2.Text)
                Me.AgreementTableAdapter.Connection.Close()
            End If
        Catch dcx As DBConcurrencyException
            ' On any failure the method returns before the reload and before Button1 is disabled,
            ' so the user can try again.
            MsgBox(dcx.Message, MsgBoxStyle.Exclamation, "Error")
            Return
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            Return
        End Try
        ' Reloads the check-in form's agreement so it shows the new paid amount.
        frmCheckIn1.AgreementTableAdapter.FillByNr(frmCheckIn1.ECar2011DataSet.Agreement, frmCheckIn1.TextBox2.Text)
        frmCheckIn1.AgreementTableAdapter.Connection.Close()
        ' Disabling the button after success stops the same payment from being posted twice.
        Me.Button1.Enabled = False
        MsgBox("付款成功", MsgBoxStyle.Exclamation, "Message")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' Only non-cash payment types trigger the card lookup by the customer's phone on the
        ' check-in form.
        If ComboBox4.Text <> "现金" Then
            CreditCardByCell(frmCheckIn1.DPhoneTextBox.Text)
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try

            ' Rewrites the text as currency with two decimals and a leading zero. Text that cannot
            ' be converted raises an error that is swallowed, leaving the input as typed.
            TextBox1.Text = FormatCurrency(TextBox1.Text, 2,
                                           TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub frmPaymentCheckinQuick_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Disposes the form as soon as closing begins.
        Me.Dispose()

    End Sub
End Class
