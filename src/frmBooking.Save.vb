' Handles saving a booking agreement and the field formatting and fuel logic that feed it.
' Button3_Click checks the pick-up and return dates, sets the vehicle status, inserts the
' agreement row, marks it checked out, stores a barcode image and then inserts one charge row per
' checked grid line. Money text boxes turn their own text into currency on every change, and the
' save strips the first character back off before inserting. A fuel counter in TextBox59, moved by
' Button7 and Button8 between 0 and 12, picks an image and recomputes the prepaid fuel charge.
' Each table adapter's connection is closed right after its call.
Imports System.IO
Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Setting Text inside its own TextChanged handler raises the event again whenever the
    ''' formatted text differs. Any conversion error is swallowed, so text that cannot be formatted
    ''' stays as typed.
    ''' </summary>
    Private Sub TextBox42_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox42.TextChanged
        Try
            TextBox42.Text = FormatCurrency(TextBox42.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DateTimePicker6_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker6.ValueChanged


    End Sub

    Private Sub DateTimePicker5_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker5.ValueChanged

    End Sub

    ''' <summary>
    ''' Runs when focus leaves the pick-up picker. The comparison includes the time part of both
    ''' pickers, so equal values are rejected as well. On rejection the return date is reset from
    ''' DateTimePicker1, not from the pick-up picker. Otherwise RateCalculations runs before
    ''' ChargesCalculations.
    ''' </summary>
    Private Sub DateTimePicker5_LostFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker5.LostFocus

        If DateTimePicker5.Value >= DateTimePicker6.Value Then
            MsgBox("取车时间不能晚于还车时间!", 48, "Message")
            DateTimePicker5.Value = Today
            DateTimePicker6.Value = DateTimePicker1.Value.AddDays(1)
        Else
            RateCalculations()
            ChargesCalculations()

        End If

    End Sub

    ''' <summary>
    ''' Applies the same check as the pick-up picker's LostFocus handler, so the order is enforced
    ''' whichever picker is left last.
    ''' </summary>
    Private Sub DateTimePicker6_LostFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker6.LostFocus
        If DateTimePicker5.Value >= DateTimePicker6.Value Then
            MsgBox("取车时间不能晚于还车时间!", 48, "Message")
            DateTimePicker5.Value = Today
            DateTimePicker6.Value = DateTimePicker1.Value.AddDays(1)
        Else

            RateCalculations()
            ChargesCalculations()
        End If


    End Sub

    ''' <summary>
    ''' Encodes the bitmap as BMP into memory and copies every byte out. Save leaves the stream
    ''' position at the end, so without the Seek the Read would copy nothing. For example, a
    ''' 1,000-byte stream gives an array with indices 0 to 999.
    ''' </summary>
    Public Function GetByteArrayFromImage(ByVal img As Bitmap) As Byte()
        Dim ms As New MemoryStream
        img.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        Dim byteArray(ms.Length - 1) As Byte
        ms.Seek(0, SeekOrigin.Begin)
        ms.Read(byteArray, 0, ms.Length)
        Return byteArray
    End Function

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' DateDiff with "d" counts calendar-day boundaries and ignores the hour. A pick-up at 9:00 and
    ''' a return at 18:00 on the same day give 0 and are refused, while a return on the next day
    ''' gives 1 and passes.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        If DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value) < 1 Then
            MsgBox("取车时间不能晚于还车时间!", 48, "Message")

        ElseIf ContractTextBox.Text = "" Then
            MsgBox("客户名称不能为空!", 48, "Message")
        Else

            ' A blank customer name is stored as a single space rather than an empty string.
            If CustomerNameTextBox.Text = "" Then
                CustomerNameTextBox.Text = " "
            End If


            Dim agreement As String = TextBox2.Text
            Dim Fuction As String = "取车"

            ' The date parts come from pickers 5 and 6 and the times of day from pickers 8 and 7.
            ' The parts are joined without zero padding, e.g. "9:5:0". The CType on the next lines
            ' parses the joined text with the current culture's rules.
            Dim Stime As String = DateTimePicker8.Value.Hour & ":" & DateTimePicker8.Value.Minute & ":" & DateTimePicker8.Value.Second
            Dim FirstDate As String = DateTimePicker5.Value.Year & "/" & DateTimePicker5.Value.Month & "/" & DateTimePicker5.Value.Day
            Dim Rtime As String = DateTimePicker7.Value.Hour & ":" & DateTimePicker7.Value.Minute & ":" & DateTimePicker7.Value.Second
            Dim EndDate As String = DateTimePicker6.Value.Year & "/" & DateTimePicker6.Value.Month & "/" & DateTimePicker6.Value.Day

            Dim time1 As Date = CType(FirstDate & " " & Stime, Date)
            Dim time2 As Date = CType(EndDate & " " & Rtime, Date)


            ' The vehicle is set to "在租" before the agreement row is inserted. A failure in the
            ' insert leaves that update in place.
            DataTable1TableAdapter.UpdateQueryVeStatus("在租", TextBox7.Text)
            ' The connection is closed after each adapter call here, and the same pattern repeats
            ' after every later call.
            DataTable1TableAdapter.Connection.Close()


            ' Each Remove(0, 1) drops the first character, which is the currency symbol
            ' FormatCurrency put in front. Every such field must hold formatted text, because an
            ' empty one throws here, outside any Try, after the vehicle status update has run.
            AgreementTableAdapter.InsertQuery(agreement, Fuction, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox66.Text, ContractTextBox.Text, CustomerNameTextBox.Text, AgeDateTimePicker.Value, DPhoneTextBox.Text, AddressTextBox.Text, LicenceTextBox.Text, MDateDateTimePicker.Value, TextBox14.Text, TextBox15.Text, DateTimePicker4.Value, TextBox13.Text, TextBox12.Text, DateTimePicker3.Value, time1, time2, ComboBox2.Text, ComboBox1.Text, ComboBox3.Text, TextBox16.Text.Remove(0, 1), ComboBox4.Text, TextBox17.Text, TextBox31.Text.Remove(0, 1), TextBox54.Text.Remove(0, 1), TextBox30.Text.Remove(0, 1), TextBox29.Text.Remove(0, 1), TextBox23.Text, TextBox24.Text, TextBox55.Text, TextBox56.Text.Remove(0, 1), TextBox57.Text.Remove(0, 1), TextBox34.Text, TextBox46.Text.Remove(0, 1), TextBox35.Text, TextBox47.Text.Remove(0, 1), TextBox36.Text, TextBox43.Text.Remove(0, 1), TextBox33.Text, TextBox45.Text.Remove(0, 1), TextBox32.Text, TextBox44.Text.Remove(0, 1), TextBox42.Text.Remove(0, 1), TextBox41.Text.Remove(0, 1), TextBox40.Text.Remove(0, 1), TextBox48.Text.Remove(0, 1), TextBox50.Text.Remove(0, 1), TextBox52.Text.Remove(0, 1), ComboBox6.Text, TextBox23.Text, TextBox63.Text.Remove(0, 1))
            ' The new row is marked "取车" once it exists.
            AgreementTableAdapter.UpdateQueryCheckOut("取车", Now, agreement)
            AgreementTableAdapter.Connection.Close()

            ' The barcode control writes to one fixed file under the startup path, which is
            ' overwritten on each save. The picture box loads that file, and its image bytes are
            ' stored on the row whose agreement number is in TextBox2.
            Dim filename As String = Application.StartupPath & "\agreementCode.bmp" 'new bitmap
            AxBarCodeWiz3.SaveAs(filename)
            PictureBox3.Load(filename)
            AgreementTableAdapter.UpdateQuery1(GetByteArrayFromImage(PictureBox3.Image), TextBox2.Text)
            AgreementTableAdapter.Connection.Close()


            ' Only the fee rows are inside this Try. An exception stops the loop, leaves the rows
            ' already inserted in place and shows its message, and the success message below still
            ' appears.
            Try


                For i As Integer = 0 To DataGridView1.RowCount - 1

                    ' Column 0 is the selection check box, and only checked rows produce a charge
                    ' row.
                    If DataGridView1.Rows(i).Cells(0).Value = True Then

                        Dim feesName As String = DataGridView1.Rows(i).Cells(1).Value

                        Dim keys As String = "税金"
                        Dim keys1 As String = "税金"
                        Dim taxFlag As VariantType
                        Dim taxFlag1 As VariantType


                        Dim taxFlag2 As String

                        ' InStr returns a 1-based position, or 0 when the text is absent. A fee
                        ' name containing "税金" anywhere is classed as "税金", and every other name
                        ' as "其它费用".
                        taxFlag = InStr(feesName, keys)
                        taxFlag1 = InStr(feesName, keys1)


                        If (taxFlag > 0 Or taxFlag1 > 0) Then
                            taxFlag2 = "税金"
                        Else
                            taxFlag2 = "其它费用"
                        End If
                        Dim Nets As Decimal

                        ' A "按天计费" fee is the unit price times the count in TextBox34, e.g. 15 × 3
                        ' = 45. Any other type keeps the unit price as the net amount.
                        If DataGridView1.Rows(i).Cells(2).Value = "按天计费" Then

                            Nets = (CSng(DataGridView1.Rows(i).Cells(4).Value) * CInt(TextBox34.Text))
                        Else
                            Nets = (CSng(DataGridView1.Rows(i).Cells(4).Value))
                        End If

                        ' Cells 1 to 5 are copied as they stand, with cell 4 converted to Single.
                        ' The computed Nets and the tax class are passed after them.
                        ChargesTaxTableAdapter.InsertQuery(agreement, DataGridView1.Rows(i).Cells(1).Value, DataGridView1.Rows(i).Cells(2).Value, DataGridView1.Rows(i).Cells(3).Value, CSng(DataGridView1.Rows(i).Cells(4).Value), DataGridView1.Rows(i).Cells(5).Value, Nets, taxFlag2)


                    End If

                Next
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
            ' Disabling Button3 stops the same agreement from being inserted again from this form
            ' instance.
            MsgBox("操作成功.", 48, "Message")
            Button3.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Looks for "Tax" or "tax" in a fixed string. "tax" starts at position 13 of "state/local
    ''' tax", so the first message is always shown. The VariantType variables only hold InStr's
    ''' integer result.
    ''' </summary>
    Public Sub TaxBo()
        Dim str1 As String
        Dim myStr As String
        Dim myStr1 As String
        Dim strindex As VariantType
        Dim strindex1 As VariantType

        ''=====================================字符检索
        str1 = "state/local tax"
        myStr = "Tax"
        myStr1 = "tax"
        ''*Return the index of the keyword 'myStr' on start searching in string 'str1'.
        strindex = InStr(str1, myStr)
        strindex1 = InStr(str1, myStr1)

        If strindex > 0 Or strindex1 > 0 Then
            MsgBox("a包含b")
        Else
            MsgBox("a不包含b")
        End If


    End Sub

    Private Sub Label42_Click(sender As System.Object, e As System.EventArgs) Handles Label42.Click

    End Sub


    ''' <summary>
    ''' Every edit to TextBox7 refills DataTable1 from the database for that value. The same text is
    ''' the key for the status update when the agreement is saved.
    ''' </summary>
    Private Sub TextBox7_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox7.TextChanged
        DataTable1TableAdapter.FillBySN(Me.ECar2011DataSet.DataTable1, TextBox7.Text)
        DataTable1TableAdapter.Connection.Close()

    End Sub

    ''' <summary>
    ''' The text is compared with numbers through VB's implicit conversion, so text that is not
    ''' numeric throws here. Button8 is enabled above 0 and disabled at 0, and Button7 is disabled
    ''' at 12 and enabled below 12. These checks keep the counter within 0 to 12.
    ''' </summary>
    Private Sub TextBox59_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox59.TextChanged
        If TextBox59.Text > 0 Then
            Button8.Enabled = True
        End If
        If TextBox59.Text = 12 Then
            Button7.Enabled = False
        End If
        If TextBox59.Text = 0 Then
            Button8.Enabled = False
        End If
        If TextBox59.Text < 12 Then
            Button7.Enabled = True
        End If
        If TextBox59.Text = 1 Then
            PictureBox1.Image = My.Resources._01
        End If
        If TextBox59.Text = 0 Then
            PictureBox1.Image = My.Resources._00
        End If

        If TextBox59.Text = 2 Then
            PictureBox1.Image = My.Resources._021
        End If
        If TextBox59.Text = 3 Then
            PictureBox1.Image = My.Resources._031
        End If
        If TextBox59.Text = 4 Then
            PictureBox1.Image = My.Resources._041
        End If
        If TextBox59.Text = 5 Then
            PictureBox1.Image = My.Resources._05
        End If
        If TextBox59.Text = 6 Then
            PictureBox1.Image = My.Resources._06
        End If
        If TextBox59.Text = 7 Then
            PictureBox1.Image = My.Resources._07
        End If
        If TextBox59.Text = 8 Then
            PictureBox1.Image = My.Resources._08
        End If
        If TextBox59.Text = 9 Then
            PictureBox1.Image = My.Resources._09
        End If
        If TextBox59.Text = 10 Then
            PictureBox1.Image = My.Resources._10
        End If
        If TextBox59.Text = 11 Then
            PictureBox1.Image = My.Resources._11
        End If
        If TextBox59.Text = 12 Then
            PictureBox1.Image = My.Resources._12
        End If

        ' The prepaid fuel charge is TextBox62 × level/12 × unit price. Petrol uses the price in
        ' TextBox61 and diesel the one in TextBox60. For example, 60 × 6/12 × 7.5 = 225 before
        ' currency formatting. "补差" sets the charge to zero.
        If ComboBox6.Text = "预付" Then

            If ComboBox7.Text = "汽油" Then
                ' CInt rounds TextBox62 to a whole number, and "/" divides as floating point, so a
                ' level of 6 gives 0.5 rather than 0.
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox61.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If
            If ComboBox7.Text = "柴油" Then
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox60.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If

        End If
        If ComboBox6.Text = "补差" Then
            TextBox63.Text = 0
            TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
        End If

        ' TextBox23 mirrors the fuel level, and the agreement insert passes it in two positions.
        TextBox23.Text = TextBox59.Text

    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' Changing the text fires the TextBox59 handler, which updates the button states, the
        ' image and the fuel charge.
        TextBox59.Text = CInt(TextBox59.Text) + 1
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        TextBox59.Text = CInt(TextBox59.Text) - 1
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Repeats the prepaid fuel calculation when focus leaves the payment-type box, so a change of
    ''' type takes effect without touching the counter. Here the level ratio is narrowed to Single
    ''' before multiplying.
    ''' </summary>
    Private Sub ComboBox6_LostFocus(sender As Object, e As System.EventArgs) Handles ComboBox6.LostFocus

        If ComboBox6.Text = "预付" Then

            If ComboBox7.Text = "汽油" Then
                TextBox63.Text = CInt(TextBox62.Text) * CSng(CInt(TextBox59.Text) / 12) * CSng(TextBox61.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If
            If ComboBox7.Text = "柴油" Then
                TextBox63.Text = CInt(TextBox62.Text) * CSng(CInt(TextBox59.Text) / 12) * CSng(TextBox60.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If

        End If
        If ComboBox6.Text = "补差" Then
            TextBox63.Text = 0
            TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
        End If
    End Sub

    Private Sub TextBox16_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox16.TextChanged
        Try
            TextBox16.Text = FormatCurrency(TextBox16.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox19_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox19.TextChanged
        Try
            TextBox19.Text = FormatCurrency(TextBox19.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox20_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox20.TextChanged
        Try
            TextBox20.Text = FormatCurrency(TextBox20.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox21_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox21.TextChanged
        Try
            TextBox21.Text = FormatCurrency(TextBox21.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox22_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox22.TextChanged
        Try
            TextBox22.Text = FormatCurrency(TextBox22.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox46_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox46.TextChanged
        Try
            TextBox46.Text = FormatCurrency(TextBox46.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Unlike its neighbours, this box is rounded as a plain number with no currency symbol, e.g.
    ''' 3.14159 becomes 3.14. The value passes through Single precision.
    ''' </summary>
    Private Sub TextBox26_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox26.TextChanged
        Try
            TextBox26.Text = Math.Round(CSng(TextBox26.Text), 2)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox27_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox27.TextChanged
        Try
            TextBox27.Text = FormatCurrency(TextBox27.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox61_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox61.TextChanged
        Try
            TextBox61.Text = FormatCurrency(TextBox61.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox60_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox60.TextChanged
        Try
            TextBox60.Text = FormatCurrency(TextBox60.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub


    Private Sub TextBox47_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox47.TextChanged
        Try
            TextBox47.Text = FormatCurrency(TextBox47.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox43_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox43.TextChanged
        Try
            TextBox43.Text = FormatCurrency(TextBox43.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox45_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox45.TextChanged
        Try
            TextBox45.Text = FormatCurrency(TextBox45.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox44_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox44.TextChanged
        Try
            TextBox44.Text = FormatCurrency(TextBox44.Text, 2, TriState.True)

        Catch ex As Exception

        End Try
    End Sub
End Class
