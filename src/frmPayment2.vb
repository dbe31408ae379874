' Records a payment for the agreement currently open on frmCheckIn, reading most amounts and
' identifiers straight from that form's controls. Amount text boxes hold currency-formatted
' strings, so the code drops their first character with Remove(0, 1) before converting. On load
' the form fills the payment-type list and prefills the amount from frmCheckIn.TextBox40. Choosing
' a non-cash type looks up card details by the customer's phone. Button1 either creates an invoice
' plus payment or adds a payment to the invoice named in frmCheckIn.Label30. It then updates the
' agreement and refreshes frmCheckIn's agreement data.
Imports System.Data.OleDb

Public Class frmPayment2
    ''' <summary>
    ''' Clears the three fields first, so a phone number with no matching customer leaves them
    ''' blank. When several rows match, each Read overwrites the fields and the last row wins.
    ''' TextBox17 joins Contract and CustomerName, so Contract "C01" and name "Li" give "C01.Li".
    ''' </summary>
    Private Sub CreditCardByCell(ByVal sCell As String)
        ComboBox1.Text = ""
        TextBox17.Text = ""
        TextBox3.Text = ""

        Dim conn = New OleDbConnection(myConnection)
        conn.Open()
        Dim cmd = New OleDbCommand
        cmd = conn.CreateCommand
        cmd.CommandText = "SELECT   Email, DPhone, LJGLS, Sex, CustomerName, Contract" & vbCrLf & _
                            "FROM      Customer where DPhone=?"
        ' OleDb binds the ? placeholder by position, not by name, and a Nothing phone is sent as
        ' an empty string.
        cmd.Parameters.AddWithValue("DPhone", If(sCell, String.Empty))
        Dim dr As OleDbDataReader = cmd.ExecuteReader()
        While (dr.Read())
            ComboBox1.Text = dr.GetValue(3)
            TextBox17.Text = CStr(dr.GetValue(5)) & "." & CStr(dr.GetValue(4))
            TextBox3.Text = dr.GetValue(2)

        End While
        dr.Close()
        conn.Close()
    End Sub
    Public Sub GYSLYShow()
        'I'm using my own class to read data. This is depending on own classes.
        ComboBox4.Items.Clear()
        Dim myDBCall As New eCommDBCall
        For Each aGYSLY As GYSLaiY In myDBCall.ShowGYSLY()
            ComboBox4.Items.Add(aGYSLY.MC)
        Next
    End Sub
    Private Sub frmPayment2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Button1.Enabled = True

        GYSLYShow()
        ' Setting TextBox1 here raises TextBox1_TextChanged, which reformats the number as
        ' currency; for example "¥120.00" becomes "120.00", then 120, then currency text again.
        TextBox1.Text = CSng(frmCheckIn.TextBox40.Text.Remove(0, 1))

    End Sub

    Private Shared Function GetRandomSeed() As Integer
        ' Four random bytes read as a signed 32-bit integer, so the result can be negative.
        Dim bytes(3) As Byte
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        Return BitConverter.ToInt32(bytes, 0)
    End Function



    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        If String.IsNullOrEmpty(ComboBox4.Text) Then
            ErrorProvider1.SetError(ComboBox4, "请输入付款类型") : Exit Sub
        Else
            ErrorProvider1.SetError(ComboBox4, "")
        End If

        If Not IsNumeric(TextBox1.Text.Remove(0, 1)) Then
            ErrorProvider1.SetError(TextBox1, "请输入付款金额")
            TextBox1.Text = CSng(frmCheckIn.TextBox40.Text.Remove(0, 1))
        Else
            ErrorProvider1.SetError(TextBox1, "")
        End If

        ' Widening to Long before Math.Abs keeps the lowest Int32 from overflowing: -2147483648
        ' becomes "2147483648".
        Dim sInvoiceNr As String = Math.Abs(CLng(GetRandomSeed)).ToString
        Dim sSkylder As String = frmCheckIn.ContractTextBox.Text & " " & _
                        frmCheckIn.CustomerNameTextBox.Text
        Dim dSubTotal As Decimal = CSng(frmCheckIn.TextBox33.Text.Remove(0, 1)) + CSng(frmCheckIn.TextBox34.Text.Remove(0, 1))
        ' Remainder still owed after this payment: 500 due and 200 paid gives 300, stored with a
        ' new invoice.
        Dim dShichang As Decimal = CSng(frmCheckIn.TextBox40.Text.Remove(0, 1)) - CSng(TextBox1.Text.Remove(0, 1))

        ' Builds the note from three check-in fields and the rental period, from TextBox11 to
        ' DateTimePicker3.
        Dim sBeizhu As String = frmCheckIn.TextBox5.Text & " " & frmCheckIn.TextBox6.Text & " " & _
                                frmCheckIn.TextBox7.Text & " 租期从" & frmCheckIn.TextBox11.Text & "至" & frmCheckIn.DateTimePicker3.Value
        Try

            ' An empty Label30 means the agreement has no invoice yet, so one is inserted under
            ' the random number and the payment refers to it. Otherwise Label30 holds the existing
            ' invoice number.
            If frmCheckIn.Label30.Text = "" Then

                InvoiceTableAdapter.InsertQuery(frmCheckIn.TextBox2.Text, sInvoiceNr, sSkylder, frmCheckIn.AddressTextBox.Text, frmCheckIn.DPhoneTextBox.Text, _
                                                "", Now(), sBeizhu, CDec(frmCheckIn.TextBox42.Text.Remove(0, 1)), _
                                                CSng(frmCheckIn.TextBox37.Text.Remove(0, 1)), _
                                                CDec(frmCheckIn.TextBox42.Text), _
                                                CDec(CSng(frmCheckIn.TextBox33.Text.Remove(0, 1))), _
                                                CDec(CSng(frmCheckIn.TextBox34.Text.Remove(0, 1))), _
                                                CDec(frmCheckIn.TextBox30.Text), CDec(frmCheckIn.TextBox42.Text), _
                                                CDec(frmCheckIn.TextBox35.Text), _
                                                CSng(TextBox1.Text.Remove(0, 1)), CDec(dShichang), _
                                                CDec(frmCheckIn.TextBox15.Text), _
                                                CDec(frmCheckIn.TextBox16.Text), CDec(frmCheckIn.TextBox17.Text))

                PaymentTableAdapter.InsertQuery(sInvoiceNr, Me.DateTimePicker1.Value, _
                                       Me.ComboBox4.Text, CDec(Me.TextBox1.Text.Remove(0, 1)), _
                                       Me.TextBox2.Text, Me.ComboBox1.Text, Me.TextBox17.Text, _
                                       Me.TextBox3.Text, frmCheckIn.TextBox2.Text)
                PaymentTableAdapter.Connection.Close()

                InvoiceTableAdapter.Connection.Close()
                ' Applies the paid amount to the agreement keyed by frmCheckIn.TextBox2.
                AgreementTableAdapter.UpdatePayment(CSng(TextBox1.Text.Remove(0, 1)), frmCheckIn.TextBox2.Text)
                AgreementTableAdapter.Connection.Close()


            Else
                PaymentTableAdapter.InsertQuery(frmCheckIn.Label30.Text, Me.DateTimePicker1.Value, _
                                                Me.ComboBox4.Text, CDec(Me.TextBox1.Text.Remove(0, 1)), _
                                                Me.TextBox2.Text, Me.ComboBox1.Text, Me.TextBox17.Text, _
                                                Me.TextBox3.Text, frmCheckIn.TextBox2.Text)
                PaymentTableAdapter.Connection.Close()


                ' Rewrites the existing invoice's totals from frmCheckIn's current values before
                ' adding this payment to it.
                InvoiceTableAdapter.UpdateQuerySubTotal(CSng(frmCheckIn.TextBox36.Text.Remove(0, 1)), _
                                                        CSng(frmCheckIn.TextBox34.Text.Remove(0, 1)), _
                                                        CSng(frmCheckIn.TextBox15.Text.Remove(0, 1)), _
                                                        CSng(frmCheckIn.TextBox16.Text.Remove(0, 1)), _
                                                        CSng(frmCheckIn.TextBox17.Text.Remove(0, 1)), _
                                                        CSng(frmCheckIn.TextBox30.Text.Remove(0, 1)), _
                                                        CSng(frmCheckIn.TextBox42.Text.Remove(0, 1)), _
                                                        CSng(frmCheckIn.TextBox48.Text.Remove(0, 1)), _
                                                        frmCheckIn.Label30.Text)
                InvoiceTableAdapter.UpdateQueryPayment1(CSng(TextBox1.Text.Remove(0, 1)), frmCheckIn.Label30.Text)
                InvoiceTableAdapter.Connection.Close()
                AgreementTableAdapter.UpdatePayment(CSng(TextBox1.Text.Remove(0, 1)), frmCheckIn.TextBox2.Text)
                AgreementTableAdapter.Connection.Close()

            End If

        Catch ex As Data.DBConcurrencyException
            ' Both handlers leave before the refresh and before Button1 is disabled, so the user
            ' can press it again after an error.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try
        ' Refilling frmCheckIn's Agreement table lets its bound controls show the new payment.
        ' Disabling Button1 stops this form instance from recording the same payment twice.
        frmCheckIn.AgreementTableAdapter.FillByNr(frmCheckIn.ECar2011DataSet.Agreement, frmCheckIn.TextBox2.Text)
        frmCheckIn.AgreementTableAdapter.Connection.Close()
        Button1.Enabled = False
        MsgBox("付款成功", MsgBoxStyle.Exclamation, "Message")

    End Sub

    
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' Any type other than 现金 fills the card fields from the customer's phone on frmCheckIn.
        If ComboBox4.Text <> "现金" Then
            CreditCardByCell(frmCheckIn.DPhoneTextBox.Text)
        End If
    End Sub

    Private Sub frmPayment2_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            ' Assigning the formatted text raises this handler again. Once the text is already in
            ' currency form it stays the same, so the repetition stops. Text that cannot be
            ' converted throws and is left as typed.
            TextBox1.Text = FormatCurrency(TextBox1.Text, 2, TriState.True)
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
End Class
