Public Class frmCheckIn

    Private Sub frmCheckIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RefulOptionTableAdapter.Fill(Me.ECar2011DataSet.RefulOption)
        Me.RefulOptionTableAdapter.Connection.Close()
        DateTimePicker3.Value = Now
        ShowFirst()
    End Sub

    ''' <summary>
    ''' Opens on the agreement open in frmReservationsAgreement.
    ''' </summary>
    Protected Overridable Sub ShowFirst()
        TextBox1.Text = frmReservationsAgreement.TextBox2.Text
        Button1_Click(Button1, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Loads the agreement numbered in TextBox1 with its invoice, vehicle and fuel price, takes the
    ''' vehicle as returned with the fuel and odometer it left with, and works out the charges.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AgreementTableAdapter.FillByNr(ECar2011DataSet.Agreement, TextBox1.Text)
        AgreementTableAdapter.Connection.Close()
        InvoiceTableAdapter.FillByAgreementNr(ECar2011DataSet.Invoice, TextBox1.Text)
        InvoiceTableAdapter.Connection.Close()
        DataTable1TableAdapter.FillBySN(ECar2011DataSet.DataTable1, TextBox7.Text)
        DataTable1TableAdapter.Connection.Close()
        Dim i As Integer = RefulOptionBindingSource.Find("MC", TextBox25.Text)
        If i >= 0 Then RefulOptionBindingSource.Position = i
        TextBox10.Text = TextBox8.Text
        TextBox14.Text = TextBox13.Text
        Button2_Click(Button2, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Works out the return's charges the way frmBooking works out its own: every hour begun after
    ''' the agreed return time, counted from the whole minutes the picker shows (30 minutes late is
    ''' one hour), at the over-time rate; the twelfths of the tank missing at the petrol or diesel
    ''' price (none when the fuel was prepaid, 预付); the kilometres beyond the free ones per day at
    ''' the over-mileage rate. They are added to the agreement's total, and what is unpaid is
    ''' that total less the amount already paid.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim hours As Long = Math.Ceiling(DateDiff(DateInterval.Minute, CDate(TextBox12.Text), DateTimePicker3.Value) / 60)
            If hours < 0 Then hours = 0
            TextBox43.Text = hours
            TextBox15.Text = hours * CSng(TextBox21.Text)

            Dim twelfths As Integer = CInt(TextBox8.Text) - CInt(TextBox10.Text)
            If twelfths < 0 Or TextBox25.Text = "预付" Then twelfths = 0
            TextBox44.Text = twelfths
            TextBox16.Text = 0
            If twelfths > 0 And TextBox64.Text = "汽油" Then
                TextBox16.Text = CInt(TextBox62.Text) * (twelfths / 12) * CSng(TextBox61.Text)
            ElseIf twelfths > 0 Then
                TextBox16.Text = CInt(TextBox62.Text) * (twelfths / 12) * CSng(TextBox60.Text)
            End If

            Dim km As Integer = CInt(TextBox14.Text) - CInt(TextBox13.Text) - CInt(TextBox19.Text) * CInt(TextBox20.Text)
            If km < 0 Then km = 0
            TextBox45.Text = km
            TextBox17.Text = km * CSng(TextBox22.Text)

            TextBox42.Text = CSng(TextBox9.Text.Remove(0, 1)) + CSng(TextBox15.Text.Remove(0, 1)) + CSng(TextBox16.Text.Remove(0, 1)) + CSng(TextBox17.Text.Remove(0, 1))
            TextBox40.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(TextBox41.Text.Remove(0, 1))
            ' frmPayment2 reads the charges and the discount from these two as well.
            TextBox36.Text = TextBox33.Text
            TextBox37.Text = TextBox48.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the return (status 完成, charges, totals, odometer and fuel), frees the vehicle, then
    ''' takes the payment of what is unpaid and prints the agreement.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If TextBox2.Text = "" Then
            MsgBox("注意! 合同不能为空!.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
            Exit Sub
        End If
        If TextBox4.Text <> "取车" Then
            MsgBox("该合同未取车或者已经完成!", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If

        AgreementTableAdapter.UpdateQueryCheckIn("完成", CStr(DateTimePicker3.Value), CSng(TextBox17.Text.Remove(0, 1)), TextBox45.Text, _
            CSng(TextBox16.Text.Remove(0, 1)), TextBox44.Text, CSng(TextBox15.Text.Remove(0, 1)), TextBox43.Text, _
            CSng(TextBox34.Text.Remove(0, 1)), CSng(TextBox40.Text.Remove(0, 1)), CSng(TextBox41.Text.Remove(0, 1)), _
            CSng(TextBox42.Text.Remove(0, 1)), ComboBox1.Text, TextBox14.Text, TextBox10.Text, TextBox2.Text)
        AgreementTableAdapter.Connection.Close()
        DataTable1TableAdapter.UpdateQueryVeStatus("待租", TextBox7.Text)
        DataTable1TableAdapter.Connection.Close()
        MsgBox("操作成功.", 48, "Message")
        Button3.Enabled = False
        ShowPaymentAndPrint()
    End Sub

    ''' <summary>
    ''' frmPayment2 takes what is unpaid, frmAgreementCheckInPrint prints the agreement, and the
    ''' agreement list is reloaded.
    ''' </summary>
    Protected Overridable Sub ShowPaymentAndPrint()
        If CSng(TextBox40.Text.Remove(0, 1)) > 0 Then
            frmPayment2.ShowDialog()
        End If
        frmAgreementCheckInPrint.ShowDialog()
        frmReservationsAgreement.AgreementTableAdapter.FillByOnRent(frmReservationsAgreement.ECar2011DataSet.Agreement)
        frmReservationsAgreement.AgreementTableAdapter.Connection.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Money_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged, TextBox15.TextChanged, TextBox16.TextChanged, TextBox17.TextChanged, TextBox30.TextChanged, TextBox33.TextChanged, TextBox34.TextChanged, TextBox35.TextChanged, TextBox40.TextChanged, TextBox41.TextChanged, TextBox42.TextChanged, TextBox48.TextChanged
        Try
            sender.Text = FormatCurrency(sender.Text, 2, TriState.True)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmCheckIn_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub
End Class
