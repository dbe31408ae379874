' Handles the booking form's input events and saves a booking, its barcode and its extra charges.
' Money boxes reformat themselves as currency whenever their text changes, and the save and total
' code later drops each one's first character (the currency symbol) before converting it to a
' number. The pickup and return pickers check their order when they lose focus, then rerun
' RateCalculations and ChargesCalculations. Button3_Click validates the input, chooses the
' agreement number and state from the radio buttons, inserts the agreement row, stores a barcode
' image and inserts each checked charge row. TextBox59 holds a level from 0 to 12, stepped by
' Button7 and Button8, which drives a picture and the prepaid charge in TextBox63.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.IO
Partial Public Class frmBookingNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setting Text inside its own TextChanged handler raises the event again for the formatted
    ''' text. Input that FormatCurrency cannot convert is left as typed, and the exception is
    ''' swallowed. For example, "12.5" becomes "$12.50" under an en-US culture.
    ''' </summary>
    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        Try
            TextBox42.Text = FormatCurrency(TextBox42.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One shared handler covers every listed amount box by casting sender, so adding a box to the
    ''' Handles list is enough to get currency formatting. It behaves exactly like the TextBox42
    ''' handler.
    ''' </summary>
    Private Sub Amount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged, TextBox30.TextChanged, TextBox31.TextChanged, TextBox40.TextChanged, TextBox41.TextChanged, TextBox43.TextChanged, TextBox44.TextChanged, TextBox45.TextChanged, TextBox46.TextChanged, TextBox47.TextChanged, TextBox48.TextChanged, TextBox50.TextChanged, TextBox52.TextChanged, TextBox54.TextChanged, TextBox56.TextChanged, TextBox57.TextChanged
        Dim box As TextBox = CType(sender, TextBox)
        Try
            box.Text = FormatCurrency(box.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The barcode control follows TextBox1 as it is typed; the save handler later overwrites
        ' it with the chosen agreement number.
        AxBarCodeWiz3.Barcode = TextBox1.Text
    End Sub

    Private Sub DateTimePicker6_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker6.ValueChanged
    End Sub

    Private Sub DateTimePicker5_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker5.ValueChanged
    End Sub

    ''' <summary>
    ''' Equal values are rejected as well as a pickup later than the return. On rejection the pickup
    ''' resets to Today (midnight) and the return to DateTimePicker1 plus one day, and nothing is
    ''' recalculated. Only a valid range reruns rates and then charges, in that order.
    ''' </summary>
    Private Sub DateTimePicker5_LostFocus(sender As Object, e As EventArgs) Handles DateTimePicker5.LostFocus
        If DateTimePicker5.Value >= DateTimePicker6.Value Then
            MsgBox("取车时间不能晚于还车时间!", MsgBoxStyle.Exclamation, "Message")
            DateTimePicker5.Value = Today
            DateTimePicker6.Value = DateTimePicker1.Value.AddDays(1)
            Exit Sub
        Else
            RateCalculations()
            ChargesCalculations()
        End If
    End Sub

    ''' <summary>
    ''' Same check when the return picker loses focus, so the range is validated whichever picker is
    ''' edited last.
    ''' </summary>
    Private Sub DateTimePicker6_LostFocus(sender As Object, e As EventArgs) Handles DateTimePicker6.LostFocus
        If DateTimePicker5.Value >= DateTimePicker6.Value Then
            MsgBox("取车时间不能晚于还车时间!", MsgBoxStyle.Exclamation, "Message")
            DateTimePicker5.Value = Today
            DateTimePicker6.Value = DateTimePicker1.Value.AddDays(1)
            Exit Sub
        Else
            RateCalculations()
            ChargesCalculations()
        End If
    End Sub
    ''' <summary>
    ''' img.Save leaves the stream positioned at its end. The Seek back to 0 is what lets Read fill
    ''' the array, which is sized to the whole stream: a 100-byte stream gives indices 0 to 99. The
    ''' BMP bytes are what the save handler stores through UpdateQuery1.
    ''' </summary>
    Public Function GetByteArrayFromImage(img As Bitmap) As Byte()
        Dim bytes As Byte()
        Dim ms As MemoryStream = New MemoryStream()
        img.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        bytes = New Byte((ms.Length) - 1) {}
        ms.Seek(0, SeekOrigin.Begin)
        ms.Read(bytes, 0, ms.Length)
        Return bytes
    End Function

    ''' <summary>
    ''' Close raises Closing, whose handler disposes the form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Close()

    End Sub

    ''' <summary>
    ''' The form disposes itself while closing, so an instance cannot be shown again after it
    ''' closes.
    ''' </summary>
    Private Sub frmBookingNew_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Me.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim agreement As String
        Dim state As String
        ' DateDiff with "d" counts calendar-day boundaries, so a same-day rental is rejected even
        ' when hours apart. For example, 9:00 to 18:00 on one date gives 0. This is stricter than
        ' the LostFocus checks.
        If DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value) < 1 Then
            MsgBox("取车时间不能晚于还车时间!", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        ElseIf TextBox7.Text = "" Then
            MsgBox("车牌号不能为空!", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        ElseIf ContractTextBox.Text = "" Then
            MsgBox("客户名称不能为空!", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        Else
            ' A blank customer name is saved as a single space rather than an empty string.
            If CustomerNameTextBox.Text = "" Then
                CustomerNameTextBox.Text = " "
            End If
            ' Checkout uses TextBox2 as the agreement number and marks the vehicle as rented. The
            ' two booking modes use TextBox1, and only "预留" also changes the vehicle status.
            ' "取车" and "预订" are set on the new row after the insert; "预留" is keyed on TextBox2,
            ' so the hold keeps Status NULL, as frmBook reads holds.
            If RadioButton3.Checked = True Then
                agreement = TextBox2.Text
                state = "取车"
                DataTable1TableAdapter.UpdateQueryVeStatus("在租", TextBox7.Text)
            Else
                agreement = TextBox1.Text
            End If
            ' These Ifs are independent of the branch above. RadioButton1 and RadioButton2
            ' reassign agreement to TextBox1, matching the Else branch.
            If RadioButton1.Checked = True Then
                state = "预留"
                agreement = TextBox1.Text
                AgreementTableAdapter.UpdateQueryCheckOut("预留", Now, TextBox2.Text)
                DataTable1TableAdapter.UpdateQueryVeStatus("预留", TextBox7.Text)
            End If
            If RadioButton2.Checked = True Then
                state = "预订"
                agreement = TextBox1.Text
            End If

            Dim longTime As String
            ' The parts are joined without zero padding, so 9:05:00 becomes "9:5:0". Pickup
            ' combines DateTimePicker5's date with DateTimePicker8's time, and return combines
            ' DateTimePicker6's date with DateTimePicker7's time.
            longTime = DateTimePicker8.Value.Hour & ":" & DateTimePicker8.Value.Minute & ":" & DateTimePicker8.Value.Second
            Dim longDate As String
            longDate = DateTimePicker5.Value.Year & "/" & DateTimePicker5.Value.Month & "/" & DateTimePicker5.Value.Day

            Dim longTime1 As String
            longTime1 = DateTimePicker7.Value.Hour & ":" & DateTimePicker7.Value.Minute & ":" & DateTimePicker7.Value.Second
            Dim longDate1 As String
            longDate1 = DateTimePicker6.Value.Year & "/" & DateTimePicker6.Value.Month & "/" & DateTimePicker6.Value.Day
            Dim longDateTime As String
            longDateTime = (longDate & " " & longTime)

            Dim longDateTime1 As String
            longDateTime1 = (longDate1 & " " & longTime1)
            Dim longDateTimeS As DateTime
            Dim longDateTimeSS As DateTime
            ' The String-to-DateTime assignment parses the joined text with the current culture's
            ' rules through implicit late-bound conversion.
            longDateTimeS = longDateTime
            longDateTimeSS = longDateTime1

            ' Every currency box is passed through Remove(0, 1) and then CDec, so each must still
            ' hold its formatted text. TextBox56 and TextBox57 are stripped but passed as strings,
            ' TextBox34 must parse as an integer, and TextBox23 is passed twice. A conversion
            ' failure here throws after the vehicle status updates above have already run, and
            ' before the barcode and charges are written.
            AgreementTableAdapter.InsertQuery(agreement, state, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox66.Text,
               ContractTextBox.Text, CustomerNameTextBox.Text, AgeDateTimePicker.Value, DPhoneTextBox.Text, AddressTextBox.Text, LicenceTextBox.Text, MDateDateTimePicker.Value,
              TextBox14.Text, TextBox15.Text, DateTimePicker4.Value, TextBox13.Text, TextBox12.Text, DateTimePicker3.Value,
              longDateTimeS, longDateTimeSS, ComboBox2.Text, ComboBox1.Text, ComboBox3.Text, CDec(TextBox16.Text.Remove(0, 1)), ComboBox4.Text, TextBox17.Text, CDec(TextBox31.Text.Remove(0, 1)), CDec(TextBox54.Text.Remove(0, 1)), CDec(TextBox30.Text.Remove(0, 1)), CDec(TextBox29.Text.Remove(0, 1)),
              TextBox23.Text, TextBox24.Text, TextBox55.Text, TextBox56.Text.Remove(0, 1), TextBox57.Text.Remove(0, 1), CInt(TextBox34.Text),
              CDec(TextBox46.Text.Remove(0, 1)), TextBox35.Text, CDec(TextBox47.Text.Remove(0, 1)), TextBox36.Text, CDec(TextBox43.Text.Remove(0, 1)),
              TextBox33.Text, CDec(TextBox45.Text.Remove(0, 1)), TextBox32.Text,
              CDec(TextBox44.Text.Remove(0, 1)), CDec(TextBox42.Text.Remove(0, 1)), CDec(TextBox41.Text.Remove(0, 1)),
               CDec(TextBox40.Text.Remove(0, 1)), CDec(TextBox48.Text.Remove(0, 1)), CDec(TextBox50.Text.Remove(0, 1)), CDec(TextBox52.Text.Remove(0, 1)), ComboBox6.Text, TextBox23.Text, CDec(TextBox63.Text.Remove(0, 1)))
            If RadioButton3.Checked = True Or RadioButton2.Checked = True Then
                AgreementTableAdapter.UpdateQueryCheckOut(state, Now, agreement)
            End If

            ' The row to mark "已计划" is identified by frmBook.Label18, so that form's label must
            ' already hold the key when this saves.
            DataTable2TableAdapter.UpdateQueryJH("已计划", frmBook.Label18.Text)
            '条形码
            Dim name As String = Application.StartupPath & "\agreementCode.bmp"
            AxBarCodeWiz3.Barcode = agreement
            AxBarCodeWiz3.SaveAs(name)
            PictureBox3.Load(name)
            AgreementTableAdapter.UpdateQuery1(GetByteArrayFromImage(PictureBox3.Image), agreement)

            ' A failure on any row stops the remaining charge inserts. The agreement is already
            ' saved, and the completion message still follows the error message.
            Try
                For i As Integer = 0 To DataGridView1.RowCount - 1
                    ' Column 0 is the selection checkbox; only ticked rows become charge records.
                    If DataGridView1.Rows(i).Cells(0).Value = True Then
                        Dim tax_n As String
                        Dim qtyy As Decimal
                        Dim i2 As VariantType
                        Dim i3 As VariantType
                        Dim out_put As String = DataGridView1.Rows(i).Cells(1).Value
                        Dim wantString As String = "税金"
                        Dim wantString1 As String = "税金"
                        ' A row whose name (column 1) contains "税金" is filed as tax; every other
                        ' row is filed as "其它费用".
                        i2 = InStr(out_put, wantString)
                        i3 = InStr(out_put, wantString1)
                        If i2 > 0 Or i3 > 0 Then
                            tax_n = "税金"
                        Else
                            tax_n = "其它费用"
                        End If
                        ' Per-day charges are multiplied by the day count in TextBox34; for
                        ' example, a unit price of 15 over 3 days gives 45. Other charge types use
                        ' the unit price once. Column 4 passes through CSng, so the arithmetic
                        ' uses single precision.
                        If DataGridView1.Rows(i).Cells(2).Value = "按天计费" Then
                            qtyy = CSng(DataGridView1.Rows(i).Cells(4).Value) * CInt(TextBox34.Text)
                        Else
                            qtyy = CSng(DataGridView1.Rows(i).Cells(4).Value)
                        End If
                        ' The arguments are the agreement, columns 1 to 3, the unit price, column
                        ' 5, the computed total and the category chosen above.
                        ChargesTaxTableAdapter.InsertQuery(agreement, DataGridView1.Rows(i).Cells(1).Value, DataGridView1.Rows(i).Cells(2).Value, DataGridView1.Rows(i).Cells(3).Value, CDec(CSng(DataGridView1.Rows(i).Cells(4).Value)), DataGridView1.Rows(i).Cells(5).Value, CDec(qtyy), tax_n)
                    End If
                Next i
            Catch exp As Exception
                MsgBox(exp.Message)
            End Try
            MsgBox("预订完成.", MsgBoxStyle.Exclamation, "Message")
            ' The button stays disabled for the rest of this form instance, even if the charges
            ' loop reported an error.
            Button3.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Tests a fixed literal for two substrings and shows which result holds; it reads no form
    ''' input and changes no state.
    ''' </summary>
    Sub TaxBo()
        Dim i2 As VariantType
        Dim i3 As VariantType
        Dim out_put As String = "state/local tax"
        Dim wantString As String = "Tax"
        Dim wantString1 As String = "tax"
        i2 = InStr(out_put, wantString)
        i3 = InStr(out_put, wantString1)
        If i2 > 0 Or i3 > 0 Then
            MsgBox("a包含b")
        Else
            MsgBox("a不包含b")
        End If

    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click

    End Sub

    ''' <summary>
    ''' A plate change reloads the vehicle data through FillBySN, closes the adapter's connection
    ''' and recalculates rates. Under "预付" the charge is TextBox62 × (TextBox59 / 12) × price, with
    ''' TextBox65 as the price for "汽油" and TextBox64 for "柴油". For example, 60 × (6 / 12) × 7.5 =
    ''' 225, formatted as currency. TextBox63 is not in Amount_TextChanged's list, so it is
    ''' formatted here explicitly.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        DataTable1TableAdapter.FillBySN(ECar2011DataSet.DataTable1, TextBox7.Text)
        DataTable1TableAdapter.Connection.Close()
        RateCalculations()
        If ComboBox8.Text = "预付" Then
            If ComboBox7.Text = "汽油" Then
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox65.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
            If ComboBox7.Text = "柴油" Then
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox64.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
        Else
            TextBox63.Text = 0
            TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        End If

    End Sub

    ''' <summary>
    ''' TextBox59 holds a level whose buttons keep it within 0 to 12. Button8 (down) is disabled at
    ''' 0 and Button7 (up) at 12. Each integer 0 to 12 shows its own resource image, and any other
    ''' value keeps the current picture.
    ''' </summary>
    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
        If CDbl(TextBox59.Text) > 0 Then
            Button8.Enabled = True
        End If
        If CDbl(TextBox59.Text) = 12 Then
            Button7.Enabled = False
        End If
        If CDbl(TextBox59.Text) = 0 Then
            Button8.Enabled = False
        End If
        If CDbl(TextBox59.Text) < 12 Then
            Button7.Enabled = True
        End If
        If CDbl(TextBox59.Text) = 1 Then
            PictureBox1.Image = My.Resources._01
        End If
        If CDbl(TextBox59.Text) = 0 Then
            PictureBox1.Image = My.Resources._00
        End If
        If CDbl(TextBox59.Text) = 2 Then
            PictureBox1.Image = My.Resources._021
        End If
        If CDbl(TextBox59.Text) = 3 Then
            PictureBox1.Image = My.Resources._031
        End If
        If CDbl(TextBox59.Text) = 4 Then
            PictureBox1.Image = My.Resources._041
        End If
        If CDbl(TextBox59.Text) = 5 Then
            PictureBox1.Image = My.Resources._05
        End If
        If CDbl(TextBox59.Text) = 6 Then
            PictureBox1.Image = My.Resources._06
        End If
        If CDbl(TextBox59.Text) = 7 Then
            PictureBox1.Image = My.Resources._07
        End If
        If CDbl(TextBox59.Text) = 8 Then
            PictureBox1.Image = My.Resources._08
        End If
        If CDbl(TextBox59.Text) = 9 Then
            PictureBox1.Image = My.Resources._09
        End If
        If CDbl(TextBox59.Text) = 10 Then
            PictureBox1.Image = My.Resources._10
        End If
        If CDbl(TextBox59.Text) = 11 Then
            PictureBox1.Image = My.Resources._11
        End If
        If CDbl(TextBox59.Text) = 12 Then
            PictureBox1.Image = My.Resources._12
        End If
        ' This uses ComboBox6 with TextBox61 and TextBox60 as prices, unlike the plate handler. If
        ' ComboBox6 is neither "预付" nor "补差", TextBox63 keeps its previous value.
        If ComboBox6.Text = "预付" Then
            If ComboBox7.Text = "汽油" Then
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox61.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
            If ComboBox7.Text = "柴油" Then
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox60.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
        End If
        If ComboBox6.Text = "补差" Then
            TextBox63.Text = 0
            TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        End If
        ' The level is copied to TextBox23, which the insert sends twice.
        TextBox23.Text = TextBox59.Text
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Each step rewrites TextBox59, and its TextChanged handler then updates the buttons, the
        ' picture and TextBox63.
        TextBox59.Text = CInt(TextBox59.Text) + 1
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox59.Text = CInt(TextBox59.Text) - 1
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox6.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' After recomputing TextBox63, TextBox42 is set to the sum of seven currency boxes (45, 63,
    ''' 43, 44, 47, 46, 52), each stripped of its symbol. TextBox40 copies it, and both then
    ''' reformat through their own TextChanged handlers. For example, 100 + 225 with the rest at 0
    ''' gives 325.
    ''' </summary>
    Private Sub ComboBox6_LostFocus(sender As Object, e As EventArgs) Handles ComboBox6.LostFocus
        If ComboBox6.Text = "预付" Then
            If ComboBox7.Text = "汽油" Then
                TextBox63.Text = CInt(TextBox62.Text) * CSng((CInt(TextBox59.Text) / 12)) * CSng(TextBox61.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
            If ComboBox7.Text = "柴油" Then
                TextBox63.Text = CInt(TextBox62.Text) * CSng((CInt(TextBox59.Text) / 12)) * CSng(TextBox60.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
            TextBox42.Text = (CDbl(TextBox45.Text.Remove(0, 1))) + CSng(TextBox63.Text.Remove(0, 1)) + (CDbl(TextBox43.Text.Remove(0, 1))) + (CDbl(TextBox44.Text.Remove(0, 1))) + (CDbl(TextBox47.Text.Remove(0, 1))) + (CDbl(TextBox46.Text.Remove(0, 1))) + (CDbl(TextBox52.Text.Remove(0, 1)))
            TextBox40.Text = TextBox42.Text
        End If
        If ComboBox6.Text = "补差" Then
            TextBox63.Text = 0
            TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            TextBox42.Text = (CDbl(TextBox45.Text.Remove(0, 1))) + CSng(TextBox63.Text.Remove(0, 1)) + (CDbl(TextBox43.Text.Remove(0, 1))) + (CDbl(TextBox44.Text.Remove(0, 1))) + (CDbl(TextBox47.Text.Remove(0, 1))) + (CDbl(TextBox46.Text.Remove(0, 1))) + (CDbl(TextBox52.Text.Remove(0, 1)))
            TextBox40.Text = TextBox42.Text
        End If
    End Sub

    ''' <summary>
    ''' Same currency reformatting for TextBox16; the insert later strips its symbol and passes it
    ''' through CDec as the rate value.
    ''' </summary>
    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        Try
            TextBox16.Text = FormatCurrency(TextBox16.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' TextBox19 through TextBox22 each use their own copy of the currency-reformatting handler
    ''' instead of joining Amount_TextChanged's list.
    ''' </summary>
    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        Try
            TextBox19.Text = FormatCurrency(TextBox19.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        Try
            TextBox20.Text = FormatCurrency(TextBox20.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        Try
            TextBox21.Text = FormatCurrency(TextBox21.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        Try
            TextBox22.Text = FormatCurrency(TextBox22.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try
    End Sub

End Class
