' Event handlers of the reservation agreement form that recompute an agreement's money totals,
' save or delete the agreement through table adapters, and drive the status-dependent toolbar and
' progress display. Button6_Click reads the fee boxes and the charges grid and writes charges,
' discount, tax, total and balance into text boxes. Both save handlers send those same text boxes
' to AgreementTableAdapter.UpdateQuery and InvoiceTableAdapter.UpdateQueryInvo, so the calculation
' should run before a save. TextBox2 holds the agreement number that keys reloads, invoice updates
' and deletes, and TextBox50 holds the status text, in English or Chinese, that gates the
' checkout, check-in and vehicle-change dialogs. Every Fill call here is followed by closing that
' adapter's connection.
Partial Public Class frmReservationsAgreement
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the edited agreement and its invoice figures after a Yes/No confirmation.
    ''' ToolStripButton2_Click repeats these same steps.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sAgreeType, returnDate1, c3 As String
        Dim s1 As String
        Dim YesNo As Object
        ' The radio buttons are tested in order, so if more than one were checked the last match
        ' would win. With none checked, sAgreeType stays Nothing and is passed to UpdateQuery as
        ' Nothing.
        If RadioButton3.Checked Then
            sAgreeType = "取车"
        End If
        If RadioButton1.Checked Then
            sAgreeType = "预留"
        End If
        If RadioButton2.Checked Then
            sAgreeType = "预订"
        End If
        ' Parts are joined without zero padding, so 09:05:00 becomes "9:5:0". The pick-up date and
        ' time come from two separate pickers and are joined here.
        c3 = DateTimePicker8.Value.Hour & ":" & DateTimePicker8.Value.Minute & ":" & DateTimePicker8.Value.Second
        returnDate1 = DateTimePicker5.Value.Year & "/" & DateTimePicker5.Value.Month & "/" & DateTimePicker5.Value.Day
        Dim c5, returnDate11 As String
        c5 = DateTimePicker7.Value.Hour & ":" & DateTimePicker7.Value.Minute & ":" & DateTimePicker7.Value.Second
        returnDate11 = DateTimePicker6.Value.Year & "/" & DateTimePicker6.Value.Month & "/" & DateTimePicker6.Value.Day
        Dim a3, a5 As Date
        ' Assigning the joined string to a Date converts it implicitly under the current culture,
        ' for example "2011/3/7 9:5:0". A form the culture cannot parse throws, and this handler
        ' has no Try to catch it.
        a3 = returnDate1 & " " & c3
        a5 = returnDate11 & " " & c5

        ' An empty charges grid stops the save with an exclamation box (style 48) and writes
        ' nothing.
        If DataGridView1.Rows.Count = 0 Then
            s1 = "内容为空! "
            YesNo = MsgBox(s1, 48 + 0, "Message")

        Else
            s1 = "您确定要修改该项记录?"
            ' 256 + 16 + 4 is DefaultButton2 + Critical + YesNo, so No is the default button and
            ' only an explicit Yes saves.
            YesNo = MsgBox(s1, 256 + 16 + 4, "Message")
            If YesNo = MsgBoxResult.Yes Then
                AgreementTableAdapter.UpdateQuery(sAgreeType, TextBox14.Text, TextBox15.Text, _
                DateTimePicker4.Value, TextBox13.Text, TextBox12.Text, DateTimePicker3.Value, _
                a3, a5, ComboBox2.Text, ComboBox1.Text, ComboBox3.Text, ComboBox4.Text, _
                TextBox17.Text, TextBox23.Text, TextBox24.Text, TextBox34.Text, TextBox46.Text, _
                TextBox35.Text, TextBox47.Text, TextBox36.Text, TextBox43.Text, TextBox33.Text, _
                TextBox45.Text, TextBox32.Text, TextBox44.Text, TextBox42.Text, TextBox41.Text, _
                TextBox40.Text, TextBox28.Text, TextBox30.Text, TextBox48.Text, TextBox18.Text)
                ' Passes TextBox42 three times, together with the charges, tax and balance boxes
                ' that Button6_Click fills, plus the agreement number in TextBox2.
                InvoiceTableAdapter.UpdateQueryInvo(TextBox42.Text, TextBox42.Text, TextBox28.Text, TextBox58.Text, _
                TextBox52.Text, TextBox54.Text, TextBox56.Text, TextBox30.Text, TextBox42.Text, TextBox40.Text, TextBox2.Text)
                ' Reloads the agreement by its number so that the bound controls show the row as
                ' saved.
                AgreementTableAdapter.FillByNr(ECar2011DataSet.Agreement, TextBox2.Text)
                AgreementTableAdapter.Connection.Close()
            End If
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub DataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Recalculates the money boxes in a fixed order: charges (TextBox28), then discount
    ''' (TextBox48), then tax (TextBox30), then total (TextBox42) and balance (TextBox40). Each step
    ''' reads the box the step before it wrote.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            Dim i As Integer = 0
            Dim a1 As Integer = 0
            Dim b1 As Integer = 0
            Dim a As Decimal = 0
            Dim txt As String
            Dim rateM As Decimal = 0
            Dim b As Decimal = 0
            ZeroEmptyAmounts()
            ' Sums the nine fee boxes with CSng. Any box whose text is not a number throws
            ' InvalidCastException, which the Catch at the end reports in a message box, and then
            ' none of the later boxes is updated.
            rateM = CSng(TextBox46.Text) + CSng(TextBox47.Text) + CSng(TextBox43.Text) + CSng(TextBox45.Text) + CSng(TextBox44.Text) + CSng(TextBox52.Text) + CSng(TextBox58.Text) + CSng(TextBox54.Text) + CSng(TextBox56.Text)
            ' Grid columns used below: 0 holds the item name, 1 the billing type or name, 3 the
            ' amount or percentage, and 4 the marker that excludes a row.
            Do While (i < DataGridView1.RowCount)
                Dim pos1, pos2 As VariantType
                Dim txt1, tax1, tax2 As String
                txt1 = DataGridView1.Rows(i).Cells(1).Value
                tax1 = "税金"
                tax2 = "税金"
                pos1 = InStr(txt1, tax1)
                pos2 = InStr(txt1, tax2)
                ' InStr returns 0 when the text is not found, and VariantType.Empty is also 0. So
                ' this keeps rows whose column 1 has no "税金" and whose column 4 is not "-".
                If (pos1 = VariantType.Empty And pos2 = VariantType.Empty And DataGridView1.Rows(i).Cells(4).Value <> "-") Then
                    txt = "Charges"
                    ' A "按天计费" row counts its rate times the days in TextBox34, and a "按次计费"
                    ' row counts once. 按天计费 30 for 3 days plus 按次计费 15 gives 105. Rows of
                    ' any other type add nothing.
                    If DataGridView1.Rows(i).Cells(1).Value = "按天计费" Then
                        a = a + CSng(DataGridView1.Rows(i).Cells(3).Value) * CInt(TextBox34.Text)
                    End If
                    If DataGridView1.Rows(i).Cells(1).Value = "按次计费" Then
                        a = a + CSng(DataGridView1.Rows(i).Cells(3).Value)
                    End If
                End If
                ' The box is rewritten on every pass, so after the loop it holds the full sum of
                ' charges. If the grid has no rows, the loop never runs and the box is left
                ' unchanged.
                TextBox28.Text = a
                i = i + 1
            Loop

            ' Each row whose column 0 is "折扣" overwrites TextBox48, so the last such row wins.
            ' With no discount row, TextBox48 keeps whatever it held before.
            Do While (a1 < DataGridView1.RowCount)

                If DataGridView1.Rows(a1).Cells(0).Value = "折扣" Or DataGridView1.Rows(a1).Cells(0).Value = "折扣" Then
                    ' The percentage applies to fees plus charges. With a 10 percent discount,
                    ' fees of 200 and charges of 105, the discount is 0.1 × 305 = 30.5.
                    TextBox48.Text = CSng(DataGridView1.Rows(a1).Cells(3).Value) / 100 * (rateM + CSng(TextBox28.Text))
                End If

                a1 = a1 + 1

            Loop
            ' The taxable base is fees plus charges minus discount, with or without charge rows.
            b = rateM + CSng(TextBox28.Text) - CSng(TextBox48.Text)
            ' Tax rows are picked by "税金" appearing anywhere in column 0, while the charges loop
            ' tested column 1.
            Do While (b1 < DataGridView1.RowCount)

                Dim pos1, pos2 As VariantType
                Dim ta1, ta2, y1 As String
                y1 = DataGridView1.Rows(b1).Cells(0).Value
                ta1 = "税金"
                ta2 = "税金"
                pos1 = InStr(y1, ta1)
                pos2 = InStr(y1, ta2)
                If pos1 > 0 Or pos2 > 0 Then
                    txt = "Tax"
                    ' With a tax rate of 6 and a base of 200 + 105 − 30.5 = 274.5, the tax is
                    ' 16.47. Later tax rows overwrite earlier ones, and with no tax row TextBox30
                    ' keeps its old value.
                    TextBox30.Text = CSng(DataGridView1.Rows(b1).Cells(3).Value) / 100 * b
                End If
                b1 = b1 + 1
            Loop
            ' The total is the base plus tax, for example 274.5 + 16.47 = 290.97. Subtracting 100
            ' already paid in TextBox41 leaves a balance of 190.97.
            TextBox42.Text = b + CSng(TextBox30.Text)
            TextBox40.Text = CSng(TextBox42.Text) - CSng(TextBox41.Text)


        Catch mye As Exception
            MsgBox(mye.Message)
        End Try
    End Sub

    Private Sub DateTimePicker6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker6.ValueChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Runs on every change of the agreement number. It reloads that agreement's charges, sets the
    ''' barcode and recomputes the progress steps from the balance, total, paid amount and status.
    ''' Any exception is swallowed, so a parse failure silently leaves the remaining steps as they
    ''' were.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            ChargesTaxTableAdapter.FillByNr(ECar2011DataSet.ChargesTax, TextBox2.Text)
            ChargesTaxTableAdapter.Connection.Close()

            AxBarCodeWiz3.Barcode = TextBox2.Text
            ' The three checks run in sequence and later ones override earlier ones. A balance of
            ' 0 with a total of 0 sets the step to 100 and then to 0.
            If CSng(TextBox40.Text) = 0 Then
                StepItem2.Value = 100
            End If

            If CSng(TextBox40.Text) > 0 Then
                ' The step shows the paid share of the total: 100 paid of 400 gives 25.
                StepItem2.Value = CSng(TextBox41.Text) / CSng(TextBox42.Text) * 100

            End If
            If CSng(TextBox40.Text) = CSng(TextBox42.Text) Then
                StepItem2.Value = 0
            End If
            ' An empty status resets both steps to 0. Checkout raises only StepItem3, and Complete
            ' raises both.
            If TextBox50.Text = "" Then
                StepItem3.Value = 0
                StepItem5.Value = 0
            End If
            If TextBox50.Text = "CheckOut" Or TextBox50.Text = "取车" Then
                StepItem3.Value = 100
            End If
            If TextBox50.Text = "Complete" Or TextBox50.Text = "完成" Then
                StepItem3.Value = 100
                StepItem5.Value = 100
            End If
        Catch myEx As Exception
        End Try

    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmNewAgreement1.ShowDialog()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim sAgreeType, returnDate1, c3 As String
        Dim s1 As String
        Dim YesNo As Object
        If RadioButton3.Checked Then
            sAgreeType = "取车"
        End If
        If RadioButton1.Checked Then
            sAgreeType = "预留"
        End If
        If RadioButton2.Checked Then
            sAgreeType = "预订"
        End If
        c3 = DateTimePicker8.Value.Hour & ":" & DateTimePicker8.Value.Minute & ":" & DateTimePicker8.Value.Second
        returnDate1 = DateTimePicker5.Value.Year & "/" & DateTimePicker5.Value.Month & "/" & DateTimePicker5.Value.Day
        Dim c5, returnDate11 As String
        c5 = DateTimePicker7.Value.Hour & ":" & DateTimePicker7.Value.Minute & ":" & DateTimePicker7.Value.Second
        returnDate11 = DateTimePicker6.Value.Year & "/" & DateTimePicker6.Value.Month & "/" & DateTimePicker6.Value.Day
        Dim a3, a5 As Date
        a3 = returnDate1 & " " & c3
        a5 = returnDate11 & " " & c5

        If DataGridView1.Rows.Count = 0 Then
            s1 = "内容为空!"
            YesNo = MsgBox(s1, 48 + 0, "Message")
        Else
            s1 = "您确定要修改该项记录?"
            YesNo = MsgBox(s1, 256 + 16 + 4, "Message")
            If YesNo = MsgBoxResult.Yes Then
                AgreementTableAdapter.UpdateQuery(sAgreeType, TextBox14.Text, TextBox15.Text, _
                DateTimePicker4.Value, TextBox13.Text, TextBox12.Text, DateTimePicker3.Value, _
                a3, a5, ComboBox2.Text, ComboBox1.Text, ComboBox3.Text, ComboBox4.Text, _
                TextBox17.Text, TextBox23.Text, TextBox24.Text, TextBox34.Text, TextBox46.Text, _
                TextBox35.Text, TextBox47.Text, TextBox36.Text, TextBox43.Text, TextBox33.Text, _
                TextBox45.Text, TextBox32.Text, TextBox44.Text, TextBox42.Text, TextBox41.Text, _
                TextBox40.Text, TextBox28.Text, TextBox30.Text, TextBox48.Text, TextBox18.Text)
                InvoiceTableAdapter.UpdateQueryInvo(TextBox42.Text, TextBox42.Text, TextBox28.Text, TextBox58.Text, _
                TextBox52.Text, TextBox54.Text, TextBox56.Text, TextBox30.Text, TextBox42.Text, TextBox40.Text, TextBox2.Text)
                AgreementTableAdapter.FillByNr(ECar2011DataSet.Agreement, TextBox2.Text)
                AgreementTableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Both conditions are always evaluated because And does not short-circuit. The dialog
        ' opens only when there is an agreement number and the status is not "完成".
        If TextBox50.Text <> "完成" And TextBox2.Text <> "" Then
            frmChangeVehicle1.ShowDialog()
        Else
            MsgBox("该项合同已经完成!", MsgBoxStyle.Exclamation, "Message")
        End If
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        frmInvoice.ShowDialog()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim s1 As String
        Dim YesNo As Object
        ' TextBox18 keys the agreement delete, and TextBox2 keys the removal of its charge rows.
        If TextBox18.Text = "" Then
            s1 = "内容为空! "
            YesNo = MsgBox(s1, 48 + 0, "Message")
        Else
            s1 = "您确定要删除该项记录?"

            YesNo = MsgBox(s1, 256 + 16 + 4, "Message")

            If YesNo = MsgBoxResult.Yes Then
                AgreementTableAdapter.DeleteQuery(TextBox18.Text)
                ChargesTaxTableAdapter.DeleteQueryAgreeNr(TextBox2.Text)
                MsgBox("删除成功", 48 + 0, "Message")
                ' After deleting, the grid is refilled with FillByOnRent rather than by number,
                ' because the deleted agreement no longer exists.
                AgreementTableAdapter.FillByOnRent(ECar2011DataSet.Agreement)
                AgreementTableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        ' Check-in is offered only after checkout, whether the status is written in English or in
        ' Chinese.
        If TextBox50.Text = "CheckOut" Or TextBox50.Text = "取车" Then
            frmCheckIn.ShowDialog()
        Else
            MsgBox("该合同未取车或者已经完成!", MsgBoxStyle.Exclamation, "Message")

        End If


    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        ' Checkout opens only for an empty status, an Accept status in English or Chinese, or a
        ' booking's "预订".
        If TextBox50.Text = "" Or TextBox50.Text = "Accept" Or TextBox50.Text = "accept" Or TextBox50.Text = "接受" Or TextBox50.Text = "预订" Then
            frmCheckOut.ShowDialog()
        Else
            MsgBox("该合同已经取车!", MsgBoxStyle.Exclamation, "Message")
        End If

    End Sub

    ''' <summary>
    ''' Keeps the check-in button in step with the status. It is disabled for an empty or completed
    ''' status and enabled for checkout; any other status leaves its enabled state unchanged.
    ''' </summary>
    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        If TextBox50.Text = "" Then
            ToolStripButton13.Enabled = False
        Else
            If TextBox50.Text = "Complete" Or TextBox50.Text = "完成" Then
                ToolStripButton13.Enabled = False

            Else
                If TextBox50.Text = "CheckOut" Or TextBox50.Text = "取车" Then
                    ToolStripButton13.Enabled = True
                Else
                    ' For other statuses, this tests each code from 211 through 222 for whether it
                    ' appears wrapped in commas, such as ",215,", in frmLogin.Label3.Text,
                    ' ignoring case.
                    Dim jk As Integer
                    Dim userName1 As String
                    userName1 = frmLogin.Label3.Text
                    jk = 211
                    Do
                        If InStr(1, userName1, "," & jk & ",", vbTextCompare) > 0 Then
                        End If
                        jk = jk + 1
                    Loop While (jk <= 222)

                End If
            End If
        End If
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Attached to Button9.Click despite its name. Adds one to the counter, and
    ''' TextBox59_TextChanged then shows the matching picture.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        TextBox59.Text = CInt(TextBox59.Text) + 1

    End Sub

    ''' <summary>
    ''' The text is converted and compared with each number from 0 to 12 to choose a resource image.
    ''' A value outside that range, such as 13 after repeated clicks, leaves the current image in
    ''' place.
    ''' </summary>
    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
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
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Subtracts one with no lower bound, so going below 0 keeps the 0 image.
        TextBox59.Text = CInt(TextBox59.Text) - 1
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Refills DataTable1 for the serial text on every keystroke, then closes the connection.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        DataTable1TableAdapter.FillBySN(ECar2011DataSet.DataTable1, TextBox7.Text)
        DataTable1TableAdapter.Connection.Close()
    End Sub

End Class
