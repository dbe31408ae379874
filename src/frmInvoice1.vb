' Fills an invoice screen from the open booking form. On load it copies customer, rental period
' and charge values from frmBooking, and it fills agreement, tax and payment rows through table
' adapters keyed by the agreement number in TextBox16. Most amount boxes reformat themselves as
' currency whenever their text changes. The amount-due and amount-paid boxes both recompute the
' balance in TextBox17, so the balance is right whichever of them is entered last. Button1 opens
' the payment dialog only when a positive amount is due, Button2 opens the print form, and Button4
' closes the form.
Imports System.Data.SqlClient
Imports System.ComponentModel

Public Class frmInvoice1
    Private Sub frmInvoice1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Agreement and charge rows are loaded only when RadioButton3 on the booking form is
        ' checked. Otherwise TextBox16 keeps whatever it already held.
        If frmBooking.RadioButton3.Checked Then
            Me.AgreementTableAdapter.FillByNr(Me.ECar2011DataSet.Agreement, frmBooking.TextBox2.Text)
            Me.AgreementTableAdapter.Connection.Close()
            TextBox16.Text = frmBooking.TextBox2.Text
            Me.ChargesTaxTableAdapter.FillByNr(Me.ECar2011DataSet.ChargesTax, TextBox16.Text)
        End If
        ' Widening to Long before Abs lets Integer.MinValue through, because its absolute value
        ' does not fit in an Integer. The shown number is therefore never negative.
        TextBox1.Text = System.Math.Abs(CLng(GetRandomSeed)).ToString

        ' This runs whether or not the branch above ran, so the payment rows found depend on what
        ' TextBox16 holds at this point.
        Me.PaymentTableAdapter.FillByAgreementNr(Me.ECar2011DataSet.Payment, TextBox16.Text)
        Me.PaymentTableAdapter.Connection.Close()
        TextBox2.Text = frmBooking.ContractTextBox.Text + " " + frmBooking.CustomerNameTextBox.Text
        TextBox3.Text = frmBooking.AddressTextBox.Text
        TextBox4.Text = frmBooking.DPhoneTextBox.Text
        Dim d1, d1Time, d2, d2Time As String
        ' The parts are joined without zero padding, so 9:05:00 becomes "9:5:0". The strings below
        ' are then converted to Date implicitly under the current culture.
        d1Time = frmBooking.DateTimePicker8.Value.Hour & ":" & frmBooking.DateTimePicker8.Value.Minute & ":" & frmBooking.DateTimePicker8.Value.Second
        d1 = frmBooking.DateTimePicker5.Value.Year & "/" & frmBooking.DateTimePicker5.Value.Month & "/" & frmBooking.DateTimePicker5.Value.Day
        d2Time = frmBooking.DateTimePicker7.Value.Hour & ":" & frmBooking.DateTimePicker7.Value.Minute & ":" & frmBooking.DateTimePicker7.Value.Second
        d2 = frmBooking.DateTimePicker6.Value.Year & "/" & frmBooking.DateTimePicker6.Value.Month & "/" & frmBooking.DateTimePicker6.Value.Day
        Dim deliveryDate, pickupDate As Date
        deliveryDate = d1 + " " + d1Time
        pickupDate = d2 + " " + d2Time

        TextBox7.Text = frmBooking.TextBox6.Text + " " + frmBooking.TextBox7.Text + " " + "租期从" + deliveryDate + "至" + pickupDate
        ' Each of the five booking boxes holds currency text. Remove(0, 1) drops its first
        ' character, the symbol, before CSng. For example, a symbol then 120.00 plus four boxes of
        ' a symbol then 0.00 sums to 120. A box that is empty or not numeric throws here, since
        ' there is no Try. Assigning the sum fires TextBox8_TextChanged, which formats it.
        TextBox8.Text = CSng(frmBooking.TextBox46.Text.Remove(0, 1)) + CSng(frmBooking.TextBox47.Text.Remove(0, 1)) + CSng(frmBooking.TextBox43.Text.Remove(0, 1)) + CSng(frmBooking.TextBox44.Text.Remove(0, 1)) + CSng(frmBooking.TextBox45.Text.Remove(0, 1))


    End Sub
    ''' <summary>
    ''' Four bytes from the cryptographic generator become a signed Integer, so the result may be
    ''' negative or zero before the caller applies Abs.
    ''' </summary>
    Private Shared Function GetRandomSeed() As Integer
        Dim bytes(3) As Byte
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        Return BitConverter.ToInt32(bytes, 0)
    End Function
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' This runs for each cell as it is painted, so everything below repeats once per cell.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            'for even-numbered rows, set color to antique white
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            'for odd-numbered rows, set color to powder blue
            e.CellStyle.BackColor = Color.PowderBlue
        End If

        ' The loop sums column 1 over rows whose column 2 equals one of the two literal labels.
        ' Both totals are locals and restart at zero on every call. A value that CSng cannot read
        ' is reported through MsgBox.
        Try
            Dim i As Integer = 0
            Dim extraChargesTotal, taxTotal As Single
            extraChargesTotal = 0
            taxTotal = 0

            While i < DataGridView1.RowCount
                If DataGridView1.Rows(i).Cells(2).Value = "其它费用" Then
                    extraChargesTotal = extraChargesTotal + CSng(DataGridView1.Rows(i).Cells(1).Value)

                End If
                If DataGridView1.Rows(i).Cells(2).Value = "税金" Then
                    taxTotal = taxTotal + CSng(DataGridView1.Rows(i).Cells(1).Value)

                End If
                i = i + 1
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    Private Sub TextBox13_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox13.TextChanged  '  amountDue
        Try
            ' The arguments give two decimals and force a leading zero, so 0.5 shows as 0.50.
            ' Empty or non-numeric text throws inside FormatCurrency and is swallowed, so the box
            ' keeps the text as typed.
            TextBox13.Text = FormatCurrency(TextBox13.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)

            ' CSng reads both formatted currency strings, so a due of 150.00 and a paid amount of
            ' 50.00 give 100. If TextBox15 cannot be parsed yet, the error is swallowed and
            ' TextBox15_TextChanged works the balance out once it can.
            TextBox17.Text = CSng(TextBox13.Text) - CSng(TextBox15.Text)
        Catch ex As Exception
        End Try

    End Sub
    Private Sub TextBox6_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox6.TextChanged  ' invoice total
        Try
            ' The same pattern recurs in the handlers below. The reformatted text raises
            ' TextChanged again, and FormatCurrency accepts text it has already formatted.
            TextBox6.Text = FormatCurrency(TextBox6.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox10_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox10.TextChanged
        Try
            TextBox10.Text = FormatCurrency(TextBox10.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox11_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox11.TextChanged
        Try
            TextBox11.Text = FormatCurrency(TextBox11.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox12_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox12.TextChanged
        Try
            TextBox12.Text = FormatCurrency(TextBox12.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub frmInvoice_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
    End Sub
    Private Sub TextBox52_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox52.TextChanged
        Try
            TextBox52.Text = FormatCurrency(TextBox52.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try

    End Sub
    Private Sub TextBox54_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox54.TextChanged
        Try
            TextBox54.Text = FormatCurrency(TextBox54.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox56_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox56.TextChanged
        Try
            TextBox56.Text = FormatCurrency(TextBox56.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox48_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox48.TextChanged
        Try
            TextBox48.Text = FormatCurrency(TextBox48.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox14_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox14.TextChanged   ' Deposit
        Try
            TextBox14.Text = FormatCurrency(TextBox14.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try

    End Sub
    Private Sub TextBox15_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox15.TextChanged   ' AmountPaid
        Try
            TextBox15.Text = FormatCurrency(TextBox15.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            ' This mirrors the TextBox13 handler, so typing into either box refreshes TextBox17
            ' once both boxes parse.
            TextBox17.Text = CSng(TextBox13.Text) - CSng(TextBox15.Text)
        Catch ex As Exception
        End Try

    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' An empty amount due means no agreement has been loaded, so payment is refused with a
        ' message.
        If TextBox13.Text = "" Then
            MsgBox("付款不能进行, 请先提交租车合同", MsgBoxStyle.Exclamation, "Message")
        Else

            Dim intAmout As Single

            ' Dropping the leading currency symbol leaves text that is converted implicitly to
            ' Single. For example, a symbol then 0.00 gives 0, which shows the success message
            ' without opening the payment dialog.
            intAmout = TextBox13.Text.Remove(0, 1)
            If intAmout <= 0 Then
                MsgBox("付款成功", MsgBoxStyle.Exclamation, "Message")
            Else
                ' The payment form is shown modally, so this handler waits until that form is
                ' closed.
                frmPayment3.ShowDialog()
            End If
        End If

    End Sub
    Private Sub TextBox8_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox8.TextChanged
        Try
            ' This box receives the charge sum computed on load, and it is formatted the same way
            ' as the other amounts.
            TextBox8.Text = FormatCurrency(TextBox8.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' The print form opens modally over this one.
        frmInvoice1Print.ShowDialog()


    End Sub
    Private Sub frmInvoice1_Closing(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Disposing while closing releases the form's resources. A later ShowDialog on the default
        ' instance then gets a freshly built form.
        Me.Dispose()

    End Sub
End Class
