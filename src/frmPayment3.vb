' Records a payment against the invoice open in frmInvoice1, taking totals and keys straight from
' that form's controls and from frmBooking. On load it fills its adapters, lists payment types in
' ComboBox4 and proposes the invoice total as the amount. Button1 checks the type and amount, then
' writes either a new invoice plus payment for a first invoice, or a payment plus balance updates
' for an existing one. After that it refreshes both other forms. The money text boxes read here
' start with a currency symbol, and each read strips it with Remove(0, 1).
Imports System.Data.OleDb
Public Class frmPayment3

    Private Sub frmPayment3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Enabled = True
        ' Loads only the agreement whose number is in TextBox17. The payment and invoice tables
        ' are loaded in full.
        Me.AgreementTableAdapter.FillByNr(Me.ECar2011DataSet.Agreement, TextBox17.Text)
        Me.AgreementTableAdapter.Connection.Close()
        Me.PaymentTableAdapter.Fill(Me.ECar2011DataSet.Payment)
        Me.PaymentTableAdapter.Connection.Close()
        Me.InvoiceTableAdapter.Fill(Me.ECar2011DataSet.Invoice)
        Me.InvoiceTableAdapter.Connection.Close()
        Call GYSLYShow()
        ' The default amount is the invoice total from frmInvoice1.TextBox13 without its symbol.
        ' Assigning it raises TextBox1_TextChanged, which puts a currency symbol back on.
        TextBox1.Text = CSng(frmInvoice1.TextBox13.Text.Remove(0, 1))
    End Sub
    Public Sub GYSLYShow()
        ' Clearing first keeps repeated calls from adding duplicate entries.
        ComboBox4.Items.Clear()
        Dim objGYSLY As New eCommDBCall
        Dim colGYSLY As Collection
        ' Each item in the returned collection contributes its MC value as one selectable payment
        ' type.
        colGYSLY = objGYSLY.ShowGYSLY
        Dim oGYSLY As GYSLaiY
        For Each oGYSLY In colGYSLY
            ComboBox4.Items.Add(oGYSLY.MC)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If String.IsNullOrEmpty(ComboBox4.Text) Then
            ' The message asks for a payment type. Nothing is written while ComboBox4 is empty.
            ErrorProvider1.SetError(ComboBox4, "请输入付款类型")
        Else
            ErrorProvider1.SetError(ComboBox4, "")
            ' The first character of TextBox1 is the currency symbol added by TextBox1_TextChanged
            ' and is stripped before use, e.g. "$120.00" gives "120.00". An empty box counts as not
            ' numeric.
            If TextBox1.Text = "" OrElse IsNumeric(TextBox1.Text.Remove(0, 1)) = False Then
                ErrorProvider1.SetError(TextBox1, "请输入付款金额")
                ' On a bad amount the box is reset to the full invoice total. The difference
                ' written to frmInvoice1.TextBox17 then comes out as zero, for example 500.00 -
                ' 500.00.
                TextBox1.Text = CSng(frmInvoice1.TextBox13.Text.Remove(0, 1))
                frmInvoice1.TextBox17.Text = CSng(frmInvoice1.TextBox13.Text.Remove(0, 1)) - CSng(TextBox1.Text.Remove(0, 1))
            Else
                ErrorProvider1.SetError(TextBox1, "")
                Try
                    Dim fjine As Decimal
                    If frmInvoice1.TextBox9.Text = "" Then
                        fjine = 0
                    Else
                        fjine = CSng(frmInvoice1.TextBox9.Text.Remove(0, 1))  '欠款
                    End If

                    ' With rows in DataGridView2 the invoice already exists. Only the payment is
                    ' inserted, and the agreement and invoice balances are updated.
                    If frmInvoice1.DataGridView2.Rows.Count > 0 Then      '已经开过发票，本单是再次打印，不新增INVOICE表，只UPDATE
                        Me.PaymentTableAdapter.InsertQuery(frmInvoice1.TextBox1.Text, DateTimePicker1.Value, ComboBox4.Text, TextBox1.Text.Remove(0, 1), TextBox2.Text, ComboBox1.Text, TextBox17.Text, TextBox3.Text, frmInvoice1.TextBox16.Text)
                        Me.PaymentTableAdapter.Connection.Close()
                        ' ''UPDATE 付帐至AGREEMENT，考车时才UPDATE至INVOICE 
                        Me.AgreementTableAdapter.UpdatePayment(CSng(TextBox1.Text.Remove(0, 1)), frmInvoice1.TextBox16.Text)
                        Me.AgreementTableAdapter.Connection.Close()
                        ' The invoice key comes from the ninth cell (index 8) of the grid's
                        ' current row, so that row must be the invoice being paid.
                        Me.InvoiceTableAdapter.UpdatePayment(CSng(TextBox1.Text.Remove(0, 1)), CStr(frmInvoice1.DataGridView2.CurrentRow.Cells(8).Value))
                        Me.InvoiceTableAdapter.Connection.Close()
                    End If

                    If frmInvoice1.DataGridView2.Rows.Count = 0 Then    '第一次生成发票时，需要新增INVOICE
                        ' The balance column is the total minus this payment. For example, a total
                        ' of 500.00 and a payment of 120.00 store 380.00.
                        Me.InvoiceTableAdapter.InsertQuery(frmInvoice1.TextBox16.Text, frmInvoice1.TextBox1.Text, frmInvoice1.TextBox2.Text, frmInvoice1.TextBox3.Text, frmInvoice1.TextBox4.Text, frmInvoice1.TextBox5.Text, frmInvoice1.DateTimePicker1.Value, frmInvoice1.TextBox7.Text, frmInvoice1.TextBox8.Text.Remove(0, 1), frmInvoice1.TextBox48.Text.Remove(0, 1), frmInvoice1.TextBox6.Text.Remove(0, 1), frmInvoice1.TextBox10.Text.Remove(0, 1), frmInvoice1.TextBox11.Text.Remove(0, 1), frmInvoice1.TextBox12.Text.Remove(0, 1), frmInvoice1.TextBox13.Text.Remove(0, 1), frmInvoice1.TextBox14.Text.Remove(0, 1), TextBox1.Text.Remove(0, 1), CSng(frmInvoice1.TextBox13.Text.Remove(0, 1)) - CSng(TextBox1.Text.Remove(0, 1)), frmInvoice1.TextBox52.Text.Remove(0, 1), frmInvoice1.TextBox54.Text.Remove(0, 1), frmInvoice1.TextBox56.Text.Remove(0, 1))
                        Me.InvoiceTableAdapter.Connection.Close()
                        ' The payment is inserted after the invoice row, using the same invoice
                        ' number and agreement number as the invoice.
                        Me.PaymentTableAdapter.InsertQuery(frmInvoice1.TextBox1.Text, DateTimePicker1.Value, ComboBox4.Text, TextBox1.Text.Remove(0, 1), TextBox2.Text, ComboBox1.Text, TextBox17.Text, TextBox3.Text, frmInvoice1.TextBox16.Text)
                        Me.PaymentTableAdapter.Connection.Close()
                        ' ''UPDATE 付帐至AGREEMENT，考车时才UPDATE至INVOICE 
                        Me.AgreementTableAdapter.UpdatePayment(CSng(TextBox1.Text.Remove(0, 1)), frmInvoice1.TextBox16.Text)
                        Me.AgreementTableAdapter.Connection.Close()
                    End If
                Catch ex As DBConcurrencyException
                    ' Both handlers show the message and leave before the refresh below, so
                    ' Button1 stays enabled for another try.
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
                    Exit Sub
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
                    Exit Sub
                End Try

                ' The agreement number is taken again from frmBooking.TextBox2 and copied into
                ' frmInvoice1.TextBox16. The charges are then reloaded with that number.
                frmInvoice1.AgreementTableAdapter.FillByNr(frmInvoice1.ECar2011DataSet.Agreement, frmBooking.TextBox2.Text)
                frmInvoice1.AgreementTableAdapter.Connection.Close()
                frmInvoice1.TextBox16.Text = frmBooking.TextBox2.Text
                frmInvoice1.ChargesTaxTableAdapter.FillByNr(frmInvoice1.ECar2011DataSet.ChargesTax, frmInvoice1.TextBox16.Text)
                frmInvoice1.PaymentTableAdapter.FillByNr(frmInvoice1.ECar2011DataSet.Payment, frmInvoice1.TextBox1.Text)
                frmInvoice1.PaymentTableAdapter.Connection.Close()
                frmBooking.AgreementTableAdapter.FillByNr(frmBooking.ECar2011DataSet.Agreement, frmBooking.TextBox2.Text)
                frmBooking.AgreementTableAdapter.Connection.Close()
                ' Disabling Button1 stops this form instance from posting the same payment twice.
                Button1.Enabled = False
                MsgBox("付款成功", MsgBoxStyle.Exclamation, "Message")

            End If
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub CreditCardByCell(ByVal sCell As String)

        ' The fields are cleared first, so a phone number with no match leaves them empty.
        ComboBox1.Text = ""
        TextBox17.Text = ""
        TextBox3.Text = ""

        Dim myConnect As New OleDbConnection(myConnection)
        myConnect.Open()
        Dim myCmd As New OleDbCommand
        myCmd = myConnect.CreateCommand()

        myCmd.CommandText = "SELECT   Email, DPhone, LJGLS, Sex, CustomerName, Contract" & vbCrLf & _
                         "FROM      Customer where DPhone=?"
        ' The OleDb placeholder is positional, so the parameter name is ignored and only its order
        ' matters.
        myCmd.Parameters.AddWithValue("@DPhone", sCell)
        Dim myReader As OleDbDataReader = myCmd.ExecuteReader()
        Try
        Do While myReader.Read()
            ' If several customers share the phone number, the last row read wins.
            ComboBox1.Text = myReader.GetValue(3)
            ' Joins the Contract and CustomerName columns with a dot.
            TextBox17.Text = myReader.GetValue(5) & "." & myReader.GetValue(4)
            TextBox3.Text = myReader.GetValue(2)

        Loop
        Finally
            myReader.Close()
            myConnect.Close()
        End Try

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

    End Sub

    Private Sub ComboBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.TextChanged
        ' Every text change to anything other than the cash entry runs a new database lookup,
        ' keyed on the phone value in frmInvoice1.TextBox4.
        If ComboBox4.Text <> "现金" Then

            CreditCardByCell(frmInvoice1.TextBox4.Text)
        End If
    End Sub

    Private Sub frmPayment3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The form is disposed while it closes, so each opening needs a new instance.
        MyBase.Dispose()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Reformats the text with two decimals and the current culture's currency symbol. Text
            ' that cannot be converted throws, is ignored, and stays as typed.
            TextBox1.Text = FormatCurrency(TextBox1.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try
    End Sub
End Class
