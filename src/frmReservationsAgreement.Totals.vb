' Calculates the totals on an agreement form and keeps the form's controls in step with each
' other. Button7_Click_1 first calls ZeroEmptyAmounts, then sums the fee boxes and walks
' DataGridView1 for charges, a discount and a tax. It writes the subtotals, the total and the
' balance back into text boxes. Those boxes are the shared state: each amount box's TextChanged
' handler rewrites its own text as currency, and later steps read that formatted text back with
' CSng. Other handlers filter the Agreement table by a chosen field, mirror Label64 and Label3
' onto the radio buttons and visible fields, pick an image from TextBox23, and limit keystrokes in
' several amount boxes.
Partial Public Class frmReservationsAgreement
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text of this combo box decides which query ToolStripButton5_Click runs, and
    ''' ToolStripTextBox1 supplies that query's parameter.
    ''' </summary>
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    ''' <summary>
    ''' Every fill through this adapter in ToolStripButton5_Click is followed by closing its
    ''' connection.
    ''' </summary>
    Friend WithEvents AgreementTableAdapter As eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter
    ''' <summary>
    ''' Holds the balance, which is the total minus TextBox41; its TextChanged handler enables
    ''' ToolStripButton11 only when the balance is above zero.
    ''' </summary>
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Supplies the day count that 按天计费 grid amounts are multiplied by. It is read with CInt, so a
    ''' value such as "2.5" rounds to 2.
    ''' </summary>
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' The image changes only when the text converts to one of the whole numbers 0 to 12. Any other
    ''' value leaves the current image in place.
    ''' </summary>
    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged

        Try

            ' Comparing the String to a Double converts the text to a number, so "1", "1.0" and
            ' "01" all match. Empty or non-numeric text throws on this first test, and the empty
            ' Catch skips all the remaining tests.
            If TextBox23.Text = 1.0 Then PictureBox1.Image = My.Resources._01
            If TextBox23.Text = 0.0 Then PictureBox1.Image = My.Resources._00
            If TextBox23.Text = 2.0 Then PictureBox1.Image = My.Resources._021
            If TextBox23.Text = 3.0 Then PictureBox1.Image = My.Resources._031
            If TextBox23.Text = 4.0 Then PictureBox1.Image = My.Resources._041
            If TextBox23.Text = 5.0 Then PictureBox1.Image = My.Resources._05
            If TextBox23.Text = 6.0 Then PictureBox1.Image = My.Resources._06
            If TextBox23.Text = 7.0 Then PictureBox1.Image = My.Resources._07
            If TextBox23.Text = 8.0 Then PictureBox1.Image = My.Resources._08
            If TextBox23.Text = 9.0 Then PictureBox1.Image = My.Resources._09
            If TextBox23.Text = 10.0 Then PictureBox1.Image = My.Resources._10
            If TextBox23.Text = 11.0 Then PictureBox1.Image = My.Resources._11
            If TextBox23.Text = 12.0 Then PictureBox1.Image = My.Resources._12

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Works out the totals in a fixed order. It sums the fee fields, then applies the grid charges
    ''' to TextBox28. The discount is a percent of fees plus charges, and tax is a percent of what
    ''' is left after the discount. The balance is the total minus TextBox41. Example: fees 100, one
    ''' "+" 按次计费 charge of 20, 折扣 10 gives 12.00, taxable 108, 税金 5 gives 5.40, total
    ''' 113.40; with 13.40 in TextBox41 the balance is 100.00.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim t, sla As Integer
        Dim fc As Decimal
        Dim trow As Single
        Dim pr As String
        fc = 0.0

        ' tbr holds the sum of the fee boxes, tgc the running charge total from the grid, and dect
        ' the taxable amount.
        Dim tbr As Decimal
        tbr = 0.0
        Dim dect As Decimal
        dect = 0.0
        Dim tgc As Decimal
        tgc = 0.0


        ' This must run before the CSng sum below, because CSng on an empty box throws. Writing 0
        ' into a box also fires that box's currency formatter.
        ZeroEmptyAmounts()

        ' The fee fields hold currency-formatted text from their TextChanged handlers, so CSng
        ' must read that text back. A non-numeric field throws here and nothing catches it.
        tbr = CSng(TextBox46.Text) + CSng(TextBox47.Text) + CSng(TextBox43.Text) + CSng(TextBox45.Text) + CSng(TextBox44.Text) + CSng(TextBox52.Text) + CSng(TextBox58.Text) + CSng(TextBox54.Text) + CSng(TextBox56.Text)

        ' A row whose cells are empty is not 税金 or 折扣, so it enters the charge branch. It matches
        ' neither sign, so it adds nothing.
        For t = 0 To DataGridView1.RowCount - 1 Step +1

            ' The grid columns are read as: 1 = row type, 3 = amount or percent, 4 = sign. Any row
            ' that is not 税金 or 折扣 counts as a charge.
            If (DataGridView1.Rows(t).Cells(1).Value) <> "税金" And (DataGridView1.Rows(t).Cells(1).Value) <> "折扣" Then

                ' Rows marked "-" lower the charge total and rows marked "+" raise it. A row with
                ' any other sign is skipped, even when its type is a charge.
                If (DataGridView1.Rows(t).Cells(4).Value) = "-" Then
                    pr = "Charges"

                    ' A 按天计费 amount is multiplied by the day count in TextBox34. For example,
                    ' 15 a day for 3 days adds 45 to the running charge total (or takes 45 off
                    ' under "-"). A type other than 按天计费 or 按次计费 changes nothing.
                    If (DataGridView1.Rows(t).Cells(1).Value) = "按天计费" Then
                        ' Each update converts tgc to Single, so the arithmetic runs in Single
                        ' precision before the result is stored back into the Decimal.
                        tgc = System.Convert.ToSingle(tgc) - CSng(DataGridView1.Rows(t).Cells(3).Value) * CInt(TextBox34.Text)
                        Debug.Print(tgc)
                    End If

                    If (DataGridView1.Rows(t).Cells(1).Value) = "按次计费" Then
                        tgc = System.Convert.ToSingle(tgc) - CSng(DataGridView1.Rows(t).Cells(3).Value)
                        Debug.Print(tgc)
                    End If
                    ' Later steps read the charge total from TextBox28 rather than from tgc.
                    ' TextBox28 is written only when a signed charge row exists, so with no such
                    ' row it keeps whatever value it held before this click.
                    TextBox28.Text = tgc
                End If

                If (DataGridView1.Rows(t).Cells(4).Value) = "+" Then
                    pr = "Charges"


                    If (DataGridView1.Rows(t).Cells(1).Value) = "按天计费" Then
                        ' Worked example: with tgc at 20 and a "+" 按天计费 row of 15 over 3 days, tgc
                        ' becomes 65.
                        tgc = System.Convert.ToSingle(tgc) + CSng(DataGridView1.Rows(t).Cells(3).Value) * CInt(TextBox34.Text)
                        Debug.Print(tgc)
                    End If
                    TextBox28.Text = tgc
                    If (DataGridView1.Rows(t).Cells(1).Value) = "按次计费" Then
                        tgc = System.Convert.ToSingle(tgc) + CSng(DataGridView1.Rows(t).Cells(3).Value)
                        Debug.Print(tgc)
                    End If
                    TextBox28.Text = tgc

                    Debug.Print(tgc)

                End If

            End If

            ' Each discount row overwrites TextBox48, so only the last one counts. Charges from
            ' rows that come after it are left out of its base.
            If (DataGridView1.Rows(t).Cells(1).Value) = "折扣" Or (DataGridView1.Rows(t).Cells(1).Value) = "折扣" Then

                ' Example: a percent of 10 with tbr 100 and TextBox28 at 20 gives 0.10 × 120 = 12,
                ' which the TextBox48 handler shows as currency.
                TextBox48.Text = (CSng(DataGridView1.Rows(t).Cells(3).Value) / 100) * (System.Convert.ToSingle(tbr) + CSng(TextBox28.Text))

            End If

            ' A 税金 row uses whatever TextBox28 and TextBox48 hold when it is reached. So the row
            ' order in the grid decides whether the discount and charges are taxed.
            If (DataGridView1.Rows(t).Cells(1).Value) = "税金" Then
                ' If there is more than one tax row, each one overwrites TextBox30, so the last
                ' one wins.
                dect = System.Convert.ToSingle(tbr) + CSng(TextBox28.Text) - CSng(TextBox48.Text)
                TextBox30.Text = (CSng(DataGridView1.Rows(t).Cells(3).Value) / 100) * (System.Convert.ToSingle(dect))

                ' These in-loop writes to TextBox42 and TextBox40 are replaced by the two
                ' assignments after the loop, so they only matter while the loop is running.
                trow = System.Convert.ToSingle(dect) + CSng(TextBox30.Text)

                TextBox42.Text = trow
                TextBox40.Text = trow
            End If

        Next t

        ' The final total is rebuilt from the boxes, not from trow. When the grid has no tax row,
        ' TextBox30 keeps its earlier value, or 0 if it was empty.
        TextBox42.Text = System.Convert.ToSingle(tbr) + CSng(TextBox28.Text) - CSng(TextBox48.Text) + CSng(TextBox30.Text)
        ' Assigning TextBox40 fires its handler, which formats the balance and enables or disables
        ' ToolStripButton11.
        TextBox40.Text = CSng(TextBox42.Text) - CSng(TextBox41.Text)

    End Sub

    ''' <summary>Sets each empty fee, charge, discount, tax or paid box to 0, as TextBox40_TextChanged treats an empty box.</summary>
    Private Sub ZeroEmptyAmounts()
        ' The order of the boxes does not matter. Boxes that already hold text, including stale
        ' results from an earlier click, are left unchanged.
        For Each tb As TextBox In {TextBox46, TextBox47, TextBox43, TextBox45, TextBox44, TextBox52, TextBox58, TextBox54, TextBox56, TextBox28, TextBox48, TextBox30, TextBox41}
            If tb.Text = "" Then tb.Text = 0.0
        Next
    End Sub

    ''' <summary>
    ''' Setting Text inside its own TextChanged raises the event again. The second pass reformats
    ''' the same currency string, the text does not change, and the recursion stops. With
    ''' IncludeLeadingDigit set, ".5" becomes 0.50 in the current culture's currency format. Text
    ''' that FormatCurrency cannot parse throws, and the empty Catch leaves it as typed.
    ''' </summary>
    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged
        Try
            TextBox46.Text = FormatCurrency(TextBox46.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Button7_Click_1 writes the charge total here and later reads the formatted value back.
    ''' </summary>
    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        Try
            TextBox28.Text = FormatCurrency(TextBox28.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        Try
            TextBox54.Text = FormatCurrency(TextBox54.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Holds the tax amount that Button7_Click_1 adds into the total.
    ''' </summary>
    Private Sub TextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged
        Try
            TextBox30.Text = FormatCurrency(TextBox30.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Holds the discount amount that Button7_Click_1 subtracts from the taxable base.
    ''' </summary>
    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        Try
            TextBox48.Text = FormatCurrency(TextBox48.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        Try
            TextBox47.Text = FormatCurrency(TextBox47.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        Try
            TextBox43.Text = FormatCurrency(TextBox43.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        Try
            TextBox45.Text = FormatCurrency(TextBox45.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        Try
            TextBox44.Text = FormatCurrency(TextBox44.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        Try
            TextBox52.Text = FormatCurrency(TextBox52.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        Try
            TextBox58.Text = FormatCurrency(TextBox58.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        Try
            TextBox56.Text = FormatCurrency(TextBox56.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only digits, Backspace and a single "." get through; any other key, including "-", is
    ''' discarded. Because the currency format already contains a ".", a further "." is refused once
    ''' the box has been formatted. Pasted text does not go through KeyPress.
    ''' </summary>
    Private Sub TextBox28_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox28.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox28.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Applies the same keystroke filter as TextBox28_KeyPress to TextBox52.
    ''' </summary>
    Private Sub TextBox52_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox52.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox52.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox58_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox58.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox58.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox54_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox54.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox54.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox56_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox56.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox56.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Holds the total; Button7_Click_1 reads it back with CSng to work out the balance.
    ''' </summary>
    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        Try
            TextBox42.Text = FormatCurrency(TextBox42.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub


    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        Dim t As Integer

        Dim sm As String
        Try
            ' Writing 0 here re-enters this handler, which formats it. When control returns, the
            ' outer call goes on with the formatted text.
            If TextBox40.Text = "" Then TextBox40.Text = 0.0

            ' Example: a balance of 100 enables ToolStripButton11, while 0 or a negative value
            ' disables it. Text that CSng cannot read jumps to the Catch and exits before the code
            ' list is checked.
            If CSng(TextBox40.Text) <= 0 Then
                Me.ToolStripButton11.Enabled = False

            Else
                Me.ToolStripButton11.Enabled = True
            End If
            TextBox40.Text = FormatCurrency(TextBox40.Text, 2, TriState.True)
        Catch ex As Exception
            Exit Sub
        End Try

        ' Each code from 211 to 222 is searched with a comma on both sides, so ",211," matches
        ' only a whole entry. The first and last entries match only if the list also starts and
        ' ends with a comma.
        sm = frmLogin.Label3.Text
        For t = 211 To 222
            If InStr(1, sm, "," & t & ",", vbTextCompare) > 0 Then
            Else
            End If
        Next t
    End Sub

    ''' <summary>
    ''' Holds the amount that Button7_Click_1 subtracts from the total to give the balance.
    ''' </summary>
    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        Try
            TextBox41.Text = FormatCurrency(TextBox41.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Label64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label64.Click

    End Sub

    ''' <summary>
    ''' Accepts either the English or the Chinese form of each status. Each match checks one radio
    ''' button and clears the other two, and text matching none of them leaves the buttons as they
    ''' are. The handler runs only when Label64 changes, so a change to Label3 on its own does not
    ''' re-run it.
    ''' </summary>
    Private Sub Label64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label64.TextChanged
        If Label64.Text = "Reservation" Or Label64.Text = "预留" Then
            RadioButton1.Checked = True
            RadioButton3.Checked = False
            RadioButton2.Checked = False

        End If

        If Label64.Text = "Booking" Or Label64.Text = "预订" Then
            RadioButton2.Checked = True
            RadioButton1.Checked = False
            RadioButton3.Checked = False
        End If


        If Label64.Text = "Check Out" Or Label64.Text = "取车" Then
            RadioButton3.Checked = True
            RadioButton1.Checked = False
            RadioButton2.Checked = False

        End If


        ' Which fields are visible follows Label3's text, not Label64's. Reservation and Booking
        ' show Label2 and TextBox1 and enable ToolStripButton10; Check out does the opposite.
        If Label3.Text = "Reservation" Or Label3.Text = "预留" Then
            RadioButton1.Checked = True
            Label3.Visible = False
            TextBox2.Visible = False
            Label2.Visible = True
            TextBox1.Visible = True
            ToolStripButton10.Enabled = True

        End If

        If Label3.Text = "Booking" Or Label3.Text = "预订" Then
            RadioButton2.Checked = True
            Label3.Visible = False
            TextBox2.Visible = False
            Label2.Visible = True
            TextBox1.Visible = True
            ToolStripButton10.Enabled = True

        End If

        If Label3.Text = "Check out" Or Label3.Text = "取车" Then
            RadioButton3.Checked = True

            Label3.Visible = True
            TextBox2.Visible = True

            Label2.Visible = False
            TextBox1.Visible = False
            ToolStripButton10.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' At most one branch runs, because each tests a different combo box text; any other text does
    ''' nothing. 时间 opens the date dialog modally instead of filling the table here. 联系人 and 客户名称
    ''' both run FillByFName with the same parameter.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        If ToolStripComboBox1.Text = "全部" Then
            Me.AgreementTableAdapter.Fill(Me.ECar2011DataSet.Agreement)
            Me.AgreementTableAdapter.Connection.Close()

        End If
        If ToolStripComboBox1.Text = "时间" Then
            frmReservationsAgreementDate.ShowDialog()

        End If


        If ToolStripComboBox1.Text = "合同编号" Then
            Me.AgreementTableAdapter.FillByNr(Me.ECar2011DataSet.Agreement, Me.ToolStripTextBox1.Text)
            Me.AgreementTableAdapter.Connection.Close()

        End If

        If ToolStripComboBox1.Text = "联系人" Then
            Me.AgreementTableAdapter.FillByFName(Me.ECar2011DataSet.Agreement, Me.ToolStripTextBox1.Text)
            Me.AgreementTableAdapter.Connection.Close()

        End If

        If ToolStripComboBox1.Text = "状态" Then
            Me.AgreementTableAdapter.FillByStatus(Me.ECar2011DataSet.Agreement, Me.ToolStripTextBox1.Text)
            Me.AgreementTableAdapter.Connection.Close()

        End If

        If ToolStripComboBox1.Text = "手机" Then
            Me.AgreementTableAdapter.FillByCell(Me.ECar2011DataSet.Agreement, Me.ToolStripTextBox1.Text)
            Me.AgreementTableAdapter.Connection.Close()

        End If

        If ToolStripComboBox1.Text = "车牌号" Then
            Me.AgreementTableAdapter.FillByVePlateNr(Me.ECar2011DataSet.Agreement, Me.ToolStripTextBox1.Text)
            Me.AgreementTableAdapter.Connection.Close()

        End If
        If ToolStripComboBox1.Text = "客户名称" Then
            Me.AgreementTableAdapter.FillByFName(Me.ECar2011DataSet.Agreement, Me.ToolStripTextBox1.Text)
            Me.AgreementTableAdapter.Connection.Close()

        End If

    End Sub

    Private Sub TextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.TextChanged

        If TextBox63.Text = "On Rent" Or TextBox63.Text = "在租" Then

            Exit Sub
        End If
    End Sub

    Private Sub TSBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBindingNavigator.RefreshItems


    End Sub

End Class
