Imports System.ComponentModel

''' <summary>
''' The invoice (付款单) of the agreement open in frmReservationsAgreement, as frmInvoice1 is that of
''' frmBooking's: it takes a payment the way frmPayment3 does and prints through
''' frmInvoicePrintAgreement.
''' </summary>
Public Class frmInvoice
    Private Sub frmInvoice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Needs frmReservationsAgreement open with its agreement number in TextBox2; TextBox16
        ' keeps that number for every later query here.
        Me.AgreementTableAdapter.FillByNr(Me.ECar2011DataSet.Agreement, frmReservationsAgreement.TextBox2.Text)
        Me.AgreementTableAdapter.Connection.Close()
        TextBox16.Text = frmReservationsAgreement.TextBox2.Text
        ' The charges, payments and invoice of that agreement fill this form's bound tables.
        Me.ChargesTaxTableAdapter.FillByNr(Me.ECar2011DataSet.ChargesTax, TextBox16.Text)
        Me.ChargesTaxTableAdapter.Connection.Close()
        Me.PaymentTableAdapter.FillByAgreementNr(Me.ECar2011DataSet.Payment, TextBox16.Text)
        Me.PaymentTableAdapter.Connection.Close()
        ' Every payment of the agreement goes to its one invoice; the first gets a random number.
        Me.InvoiceTableAdapter.FillByAgreementNr(Me.ECar2011DataSet.Invoice, TextBox16.Text)
        Me.InvoiceTableAdapter.Connection.Close()
        If Me.ECar2011DataSet.Invoice.Count > 0 Then
            TextBox1.Text = Me.ECar2011DataSet.Invoice.Rows(0)("InvoiceNr")
        Else
            ' CLng widens before Abs, so even the lowest Integer, -2147483648, becomes 2147483648
            ' instead of overflowing.
            TextBox1.Text = System.Math.Abs(CLng(GetRandomSeed)).ToString
        End If
        ' Fills ComboBox4 with the payment types.
        GYSLYShow()

        ' Rebuilds the delivery and pick-up moments from separate date and time pickers as
        ' unpadded year/month/day and hour:minute:second text; assigning that text to a Date
        ' parses it with the current culture.
        Dim d1, d1Time, d2, d2Time As String
        d1Time = frmReservationsAgreement.DateTimePicker8.Value.Hour & ":" & frmReservationsAgreement.DateTimePicker8.Value.Minute & ":" & frmReservationsAgreement.DateTimePicker8.Value.Second
        d1 = frmReservationsAgreement.DateTimePicker5.Value.Year & "/" & frmReservationsAgreement.DateTimePicker5.Value.Month & "/" & frmReservationsAgreement.DateTimePicker5.Value.Day
        d2Time = frmReservationsAgreement.DateTimePicker7.Value.Hour & ":" & frmReservationsAgreement.DateTimePicker7.Value.Minute & ":" & frmReservationsAgreement.DateTimePicker7.Value.Second
        d2 = frmReservationsAgreement.DateTimePicker6.Value.Year & "/" & frmReservationsAgreement.DateTimePicker6.Value.Month & "/" & frmReservationsAgreement.DateTimePicker6.Value.Day
        Dim deliveryDate, pickupDate As Date
        deliveryDate = d1 + " " + d1Time
        pickupDate = d2 + " " + d2Time
        ' Joining a Date into a string writes it back in the current culture's format.
        TextBox7.Text = frmReservationsAgreement.TextBox6.Text + " " + frmReservationsAgreement.TextBox7.Text + " " + "租期从" + deliveryDate + "至" + pickupDate
        ' The rent: the five fees as frmReservationsAgreement shows them, currency sign dropped.
        TextBox8.Text = CSng(frmReservationsAgreement.TextBox46.Text.Remove(0, 1)) + CSng(frmReservationsAgreement.TextBox47.Text.Remove(0, 1)) + CSng(frmReservationsAgreement.TextBox43.Text.Remove(0, 1)) + CSng(frmReservationsAgreement.TextBox44.Text.Remove(0, 1)) + CSng(frmReservationsAgreement.TextBox45.Text.Remove(0, 1))
        ' The payment starts as the whole amount in TextBox13, first character dropped;
        ' Money_TextChanged then puts the currency sign back.
        TextBox9.Text = CSng(TextBox13.Text.Remove(0, 1))
    End Sub

    ''' <summary>
    ''' Four cryptographic random bytes are read as an Int32, so the value may be negative.
    ''' </summary>
    Private Shared Function GetRandomSeed() As Integer
        Dim bytes(3) As Byte
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        Return BitConverter.ToInt32(bytes, 0)
    End Function

    Public Sub GYSLYShow()
        ' Cleared first so a reload does not double the entries.
        ComboBox4.Items.Clear()
        Dim objGYSLY As New eCommDBCall
        For Each oGYSLY As GYSLaiY In objGYSLY.ShowGYSLY
            ComboBox4.Items.Add(oGYSLY.MC)
        Next
    End Sub

    ''' <summary>
    ''' Pays TextBox9 as frmPayment3 pays frmInvoice1's: the first payment writes the invoice with
    ''' the payment already in it, a later one adds to the invoice; the Payment row and the
    ''' agreement's paid amount follow either way.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' An empty TextBox13 means no contract has been submitted, so nothing is paid.
        If TextBox13.Text = "" Then
            MsgBox("付款不能进行, 请先提交租车合同", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If
        ' With nothing owing, zero or less, it reports success and writes nothing.
        If CSng(TextBox13.Text.Remove(0, 1)) <= 0 Then
            MsgBox("付款成功", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If
        If String.IsNullOrEmpty(ComboBox4.Text) Then
            ErrorProvider1.SetError(ComboBox4, "请输入付款类型")
            Exit Sub
        End If
        ErrorProvider1.SetError(ComboBox4, "")
        ' The amount must be numeric once its first character is dropped; otherwise it is reset to
        ' the whole amount owing and the user must press again.
        If TextBox9.Text = "" OrElse IsNumeric(TextBox9.Text.Remove(0, 1)) = False Then
            ErrorProvider1.SetError(TextBox9, "请输入付款金额")
            TextBox9.Text = CSng(TextBox13.Text.Remove(0, 1))
            Exit Sub
        End If
        ErrorProvider1.SetError(TextBox9, "")
        Try
            If Me.ECar2011DataSet.Invoice.Count = 0 Then
                ' The stored balance is owing minus paid: 500 owing and 200 paid stores 300.
                Me.InvoiceTableAdapter.InsertQuery(TextBox16.Text, TextBox1.Text, TextBox2.Text & " " & TextBox19.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, DateTimePicker1.Value, TextBox7.Text, TextBox8.Text.Remove(0, 1), TextBox48.Text.Remove(0, 1), TextBox6.Text.Remove(0, 1), TextBox10.Text.Remove(0, 1), TextBox11.Text.Remove(0, 1), TextBox12.Text.Remove(0, 1), TextBox13.Text.Remove(0, 1), TextBox14.Text.Remove(0, 1), TextBox9.Text.Remove(0, 1), CSng(TextBox13.Text.Remove(0, 1)) - CSng(TextBox9.Text.Remove(0, 1)), TextBox52.Text.Remove(0, 1), TextBox54.Text.Remove(0, 1), TextBox56.Text.Remove(0, 1))
            Else
                ' Adds this payment to the existing invoice, found by its number in TextBox1.
                Me.InvoiceTableAdapter.UpdatePayment(CSng(TextBox9.Text.Remove(0, 1)), TextBox1.Text)
            End If
            Me.InvoiceTableAdapter.Connection.Close()
            ' The Payment row carries both the invoice number and the agreement number.
            Me.PaymentTableAdapter.InsertQuery(TextBox1.Text, DateTimePicker1.Value, ComboBox4.Text, TextBox9.Text.Remove(0, 1), "", "", "", "", TextBox16.Text)
            Me.PaymentTableAdapter.Connection.Close()
            ' The three writes run as separate calls; an exception in a later one leaves the
            ' earlier ones in place and only shows its message.
            Me.AgreementTableAdapter.UpdatePayment(CSng(TextBox9.Text.Remove(0, 1)), TextBox16.Text)
            Me.AgreementTableAdapter.Connection.Close()
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try

        ' Refills this form's tables and frmReservationsAgreement's agreement so both show the new
        ' paid totals.
        Me.AgreementTableAdapter.FillByNr(Me.ECar2011DataSet.Agreement, TextBox16.Text)
        Me.AgreementTableAdapter.Connection.Close()
        Me.PaymentTableAdapter.FillByAgreementNr(Me.ECar2011DataSet.Payment, TextBox16.Text)
        Me.PaymentTableAdapter.Connection.Close()
        Me.InvoiceTableAdapter.FillByAgreementNr(Me.ECar2011DataSet.Invoice, TextBox16.Text)
        Me.InvoiceTableAdapter.Connection.Close()
        frmReservationsAgreement.AgreementTableAdapter.FillByNr(frmReservationsAgreement.ECar2011DataSet.Agreement, TextBox16.Text)
        frmReservationsAgreement.AgreementTableAdapter.Connection.Close()
        ' Disabled so this open form cannot take a second payment.
        Button1.Enabled = False
        MsgBox("付款成功", MsgBoxStyle.Exclamation, "Message")
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Modal, so this form waits until the print window closes.
        frmInvoicePrintAgreement.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Money_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox6.TextChanged, TextBox8.TextChanged, TextBox9.TextChanged, TextBox10.TextChanged, TextBox11.TextChanged, TextBox12.TextChanged, TextBox13.TextChanged, TextBox14.TextChanged, TextBox15.TextChanged, TextBox48.TextChanged, TextBox52.TextChanged, TextBox54.TextChanged, TextBox56.TextChanged
        Try
            ' Each money box is reformatted as currency with two decimals whenever it changes; the
            ' formatted text formats to itself, so the second change stops there, and text that is
            ' not a number throws and is left as typed.
            sender.Text = FormatCurrency(sender.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmInvoice_Closing(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Disposing makes the next use of the default instance build a new form and rerun Load.
        Me.Dispose()
    End Sub
End Class
