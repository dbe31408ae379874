' Keeps the booking form's money fields formatted and works out its totals. Currency boxes rewrite
' their own text through FormatCurrency on every change, and key filters admit only digits,
' backspace and one decimal point. Button5 reads the charge boxes and the checked rows of
' DataGridView1 in three passes: charges into TextBox28, then a discount into TextBox48, then tax
' into TextBox30, and last TextBox42 and TextBox40. Each pass reads boxes that the earlier pass
' wrote, so the passes must stay in this order. ComboBox6 recomputes the fuel amount in TextBox63
' and the total from the box texts.
Imports DevComponents.DotNetBar.Controls
Imports System.ComponentModel
Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The dataset and its Customer adapter are used by ComboBoxEx1_TextChanged, which refills
    ''' ECar2011DataSet1.Customer on every text change.
    ''' </summary>
    Friend WithEvents ECar2011DataSet1 As eCar2011.eCar2011DataSet1
    Friend WithEvents CustomerTableAdapter As eCar2011.eCar2011DataSet1TableAdapters.CustomerTableAdapter
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox

    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        Try
            ' Setting Text raises TextChanged again, so the handler runs once more on its own
            ' formatted output. Text that FormatCurrency cannot read as a number throws, and the
            ' empty Catch leaves the text as typed.
            TextBox50.Text = FormatCurrency(TextBox50.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        Try
            TextBox52.Text = FormatCurrency(TextBox52.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        Try
            TextBox48.Text = FormatCurrency(TextBox48.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        Try
            TextBox41.Text = FormatCurrency(TextBox41.Text, 2, TriState.True)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        Try
            TextBox40.Text = FormatCurrency(TextBox40.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.TextChanged
    End Sub

    Private Sub TextBox63_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox63.KeyPress
        ' Setting e.Handled to True drops the key. Digits and backspace always pass, and "."
        ' passes only when the box has no "." yet. With "12.5" in the box, "7" is accepted and a
        ' second "." is rejected.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox63.Text, ".") > 0 Then e.Handled = True Else e.Handled = False

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox50_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox50.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox50.Text, ".") > 0 Then e.Handled = True Else e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub frmBooking_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub



    Private Sub TextBox65_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox65.TextChanged


    End Sub

    Private Sub TextBox64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.TextChanged
    End Sub

    Private Sub DateTimePicker7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker7.ValueChanged


    End Sub

    Private Sub DateTimePicker7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker7.LostFocus

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            Dim totaladd As Integer = 0
            Dim totaladd1 As Integer = 0
            Dim totaladd2 As Integer = 0
            Dim sngCharges As Decimal = 0.0

            Dim sngDiscount As Decimal = 0.0
            Dim DateDiff As String
            Dim sngGrandTotal As Decimal = 0.0
            Dim sngCommand As Decimal = 0.0

            ' Adds nine charge boxes before the grid is read. An empty or non-numeric box makes
            ' CSng throw, and the Catch at the end shows the message before any result box is
            ' written.
            sngCommand = CSng(TextBox46.Text) + CSng(TextBox47.Text) + CSng(TextBox43.Text) + _
            CSng(TextBox45.Text) + CSng(TextBox44.Text) + _
           CSng(TextBox52.Text) + _
            CSng(TextBox58.Text) + _
                CSng(TextBox54.Text) + _
            CSng(TextBox56.Text)
            '计算下租费用
            While (totaladd < DataGridView1.RowCount)
                ' All three passes skip rows whose cell 0 checkbox is not True.
                If DataGridView1.Rows(totaladd).Cells(0).Value = True Then


                    Dim workstring As String = DataGridView1.Rows(totaladd).Cells(2).Value
                    Dim taxsearched As VariantType
                    Dim taxsearched1 As VariantType

                    taxsearched = InStr(workstring, "税金")
                    taxsearched1 = InStr(workstring, "税金")


                    ' A row counts as a charge only if its type in cell 2 does not contain "税金"
                    ' and cell 5 is not "-". Types other than "按天计费" and "按次计费" add
                    ' nothing.
                    If (taxsearched = 0 And taxsearched1 = 0 And DataGridView1.Rows(totaladd).Cells(5).Value <> "-") Then
                        DateDiff = "Charges"
                        If DataGridView1.Rows(totaladd).Cells(2).Value = "按天计费" Then
                            ' A "按天计费" rate is multiplied by the whole number in TextBox34,
                            ' e.g. 15 × 3 = 45. A "按次计费" amount is added once.
                            sngCharges = sngCharges + CSng(DataGridView1.Rows(totaladd).Cells(4).Value) * CInt(TextBox34.Text)
                        End If
                        If DataGridView1.Rows(totaladd).Cells(2).Value = "按次计费" Then
                            sngCharges = sngCharges + CSng(DataGridView1.Rows(totaladd).Cells(4).Value)
                        End If

                    End If

                    ' TextBox28 is rewritten on every checked row, so it ends with the running
                    ' total. For example, a "按天计费" row at 15 with TextBox34 = 3 plus a "按次计费" row
                    ' at 20 gives "65". If no row is checked, TextBox28 keeps its earlier text,
                    ' and the next passes read that.
                    TextBox28.Text = CStr(sngCharges)

                End If
                totaladd += 1
            End While
            While (totaladd1 < DataGridView1.RowCount)
                If DataGridView1.Rows(totaladd1).Cells(0).Value = True Then
                    If (DataGridView1.Rows(totaladd1).Cells(2).Value = "折扣" Or DataGridView1.Rows(totaladd1).Cells(2).Value = "折扣") Then
                        TextBox48.Text = CSng(DataGridView1.Rows(totaladd1).Cells(4).Value) / 100 * (sngCommand + CSng(TextBox28.Text))
                    End If
                End If
                totaladd1 += 1
            End While
            While (totaladd2 < DataGridView1.RowCount)
                If DataGridView1.Rows(totaladd2).Cells(0).Value = True Then
                    Dim workstring1 As String = DataGridView1.Rows(totaladd2).Cells(2).Value
                    Dim taxsearched2 As VariantType
                    Dim taxsearched3 As VariantType

                    taxsearched2 = InStr(workstring1, "税金")
                    taxsearched3 = InStr(workstring1, "税金")
                    sngDiscount = sngCommand + CSng(TextBox28.Text) - CSng(TextBox48.Text)
                    ' Any checked row whose cell 2 contains "税金" sets the tax to cell 4 percent of
                    ' the discounted amount, e.g. 6% of 508.5 = 30.51. The last such row wins.
                    If (taxsearched2 > 0 Or taxsearched3 > 0) Then

                        DateDiff = "Tax"
                        TextBox30.Text = CSng(DataGridView1.Rows(totaladd2).Cells(4).Value) / 100 * sngDiscount
                    End If
                End If

                totaladd2 += 1
            End While


            ' The grand total is the discounted amount plus the tax, e.g. 508.5 + 30.51 = 539.01.
            ' TextBox40 then subtracts TextBox41, e.g. 539.01 − 100 = 439.01.
            TextBox42.Text = sngDiscount + CSng(TextBox30.Text)
            TextBox40.Text = CSng(TextBox42.Text) - CSng(TextBox41.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click


        ' Unlike Button5, this sum includes TextBox63 and TextBox50, leaves out TextBox58,
        ' TextBox54 and TextBox56, and takes away whatever TextBox48 already holds. It ignores the
        ' grid.
        TextBox42.Text = CSng(TextBox46.Text) + CSng(TextBox47.Text) + CSng(TextBox43.Text) + _
            CSng(TextBox45.Text) + CSng(TextBox44.Text) + _
            CSng(TextBox63.Text) + CSng(TextBox50.Text) + _
            CSng(TextBox52.Text) - CSng(TextBox48.Text)


        ' TextBox40 is set to the same total before ChargesTax, Discount and Tax are called, in
        ' that order.
        TextBox40.Text = CSng(TextBox42.Text)
        ChargesTax()
        Discount()
        Tax()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' ShowDialog is modal, so this handler waits until the invoice form closes.
        frmInvoice1.ShowDialog()

    End Sub

    Private Sub frmBooking_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Me.Dispose()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Each edit of TextBox2 is copied straight to AxBarCodeWiz3.Barcode, so the two stay in
        ' step as the user types.
        AxBarCodeWiz3.Barcode = TextBox2.Text

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        frmAgreementPrint1.ShowDialog()
    End Sub

    Private Sub TextBox46_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox46.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox46.Text, ".") > 0 Then e.Handled = True Else e.Handled = False

        Else
            e.Handled = True
        End If
    End Sub


    Private Sub TextBox47_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox47.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox47.Text, ".") > 0 Then e.Handled = True Else e.Handled = False

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox43_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox43.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox43.Text, ".") > 0 Then e.Handled = True Else e.Handled = False

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox45_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox45.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox45.Text, ".") > 0 Then e.Handled = True Else e.Handled = False

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox44_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox44.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox44.Text, ".") > 0 Then e.Handled = True Else e.Handled = False

        Else
            e.Handled = True
        End If
    End Sub


    Private Sub TextBox52_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox52.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox52.Text, ".") > 0 Then e.Handled = True Else e.Handled = False

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox48_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox48.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox48.Text, ".") > 0 Then e.Handled = True Else e.Handled = False

        Else
            e.Handled = True
        End If
    End Sub


    Private Sub TextBox42_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox42.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox42.Text, ".") > 0 Then e.Handled = True Else e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        Exit Sub

    End Sub

    Private Sub TextBox24_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox24.KeyPress

        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox24.Text, ".") > 0 Then e.Handled = True Else e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox16_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or CStr(e.KeyChar) = "." Then
            If CStr(e.KeyChar) = "." And InStr(TextBox16.Text, ".") > 0 Then e.Handled = True Else e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.LostFocus
        Exit Sub

    End Sub

    Private Sub ComboBoxEx1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEx1.SelectedIndexChanged

    End Sub

    Private Sub ComboBoxEx1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEx1.TextChanged
        Try
            ' The combo's text is copied to TextBox18 first, because FillByFirstName reads its
            ' filter from TextBox18. Since this runs on every text change, each keystroke refills
            ' the Customer table and then closes the adapter's connection. Any failure is
            ' swallowed, and the table keeps whatever the last successful fill left.
            TextBox18.Text = ComboBoxEx1.Text

            CustomerTableAdapter.FillByFirstName(ECar2011DataSet1.Customer, TextBox18.Text)
            CustomerTableAdapter.Connection.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Exit Sub
    End Sub

    Private Sub TextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        Try
            TextBox54.Text = FormatCurrency(TextBox54.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        Try
            TextBox31.Text = FormatCurrency(TextBox31.Text, 2, TriState.True)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Rate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged, TextBox30.TextChanged, TextBox56.TextChanged, TextBox57.TextChanged
        ' One handler serves TextBox29, TextBox30, TextBox56 and TextBox57. Casting sender picks
        ' out the box that changed, and each box is reformatted the same way as the single-box
        ' handlers above.
        Dim box As TextBox = CType(sender, TextBox)
        Try
            box.Text = FormatCurrency(box.Text, 2, TriState.True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.TextChanged
        ' Nothing happens unless ComboBox6 reads "预付" or "补差". Both branches rebuild TextBox42
        ' from the same seven boxes.
        If ComboBox6.Text = "预付" Then
            If ComboBox7.Text = "汽油" Then
                ' "汽油" takes its price from TextBox61 and "柴油" from TextBox60, with the price's
                ' first character dropped. For example, TextBox62 = 60, TextBox59 = 6 and price
                ' "$1.50" give 60 × (6 / 12) × 1.5 = 45, because "/" divides as a floating-point
                ' number. If ComboBox7 holds neither value, TextBox63 keeps its old text, but the
                ' total is still rebuilt from it.
                TextBox63.Text = CInt(TextBox62.Text) * CSng(CInt(TextBox59.Text) / 12) * CSng(TextBox61.Text.Remove(0, 1))
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If
            If ComboBox7.Text = "柴油" Then
                TextBox63.Text = CInt(TextBox62.Text) * CSng(CInt(TextBox59.Text) / 12) * CSng(TextBox60.Text.Remove(0, 1))
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If
            ' Each box has its first character removed before conversion, so every one must start
            ' with exactly one leading character, such as the currency symbol FormatCurrency puts
            ' at the front.
            TextBox42.Text = CDbl(TextBox45.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1)) _
                                             + CDbl(TextBox43.Text.Remove(0, 1)) + CDbl(TextBox44.Text.Remove(0, 1)) + CDbl(TextBox47.Text.Remove(0, 1)) + CDbl(TextBox46.Text.Remove(0, 1)) _
                                             + CDbl(TextBox52.Text.Remove(0, 1))
            ' Copying the text to TextBox40 sets off TextBox40_TextChanged, which formats it again
            ' as currency.
            TextBox40.Text = TextBox42.Text
        End If

        If ComboBox6.Text = "补差" Then
            ' Under "补差" the fuel amount is set to zero and formatted first, so the total below
            ' adds a zero instead of the earlier prepaid amount.
            TextBox63.Text = 0
            TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            TextBox42.Text = CDbl(TextBox45.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1)) _
                                             + CDbl(TextBox43.Text.Remove(0, 1)) + CDbl(TextBox44.Text.Remove(0, 1)) + CDbl(TextBox47.Text.Remove(0, 1)) + CDbl(TextBox46.Text.Remove(0, 1)) _
                                             + CDbl(TextBox52.Text.Remove(0, 1))
            TextBox40.Text = TextBox42.Text
        End If

    End Sub


End Class
