' Applies one charge row of DataGridView1 to the booking totals by toggling its tick in column 0
' and then adding or reversing that row's effect. Values are read from text boxes by dropping each
' box's first character and converting the rest with CSng, and results are written back as plain
' numbers. Discount and tax are percentages of a running base, while "Per Day" and "Fixed" amounts
' accumulate in TextBox52. TextBox42 and, in most branches, TextBox40 receive the new total. Every
' branch that changes a total exits the method, so one call makes at most one change.
Partial Public Class frmBookingNew
    Inherits Form

    ''' <summary>
    ''' Works only on DataGridView1.CurrentRow: cell 0 is the applied flag, cell 2 the charge kind,
    ''' cell 3 the unit, cell 4 the value and cell 5 the sign.
    ''' </summary>
    Private Sub ChargesCalculations()

        ' With no rows there is no current row to read, so nothing is done.
        If DataGridView1.RowCount = 0 Then Exit Sub
        Dim loopAddCnt As Integer

        ' The counter only bounds the number of passes; each pass reads CurrentRow, not the row at
        ' loopAddCnt.
        While (loopAddCnt < DataGridView1.RowCount)
            Dim _lineItemTotal As Decimal = 0.0
            Dim taxBase As Decimal = 0.0
            ' Sums six charge boxes, each with its leading character removed before CSng; text
            ' that is empty or non-numeric after the removal makes CSng throw.
            _lineItemTotal = CSng(TextBox46.Text.Remove(0, 1)) + CSng(TextBox47.Text.Remove(0, 1)) + CSng(TextBox43.Text.Remove(0, 1)) + CSng(TextBox45.Text.Remove(0, 1)) + CSng(TextBox44.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1))

            ' An unticked row is ticked and its charge is applied.
            If DataGridView1.CurrentRow.Cells(0).Value = False Then
                DataGridView1.CurrentRow.Cells(0).Value = True

                If DataGridView1.CurrentRow.Cells(2).Value = "Discount" Then
                    ' The discount is cell 4 percent of the line total plus TextBox52; a total of
                    ' 200, extras of 50 and a rate of 10 give 25, leaving 225.
                    TextBox48.Text = (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (CSng(_lineItemTotal) + CSng(TextBox52.Text.Remove(0, 1)))
                    TextBox42.Text = CSng(_lineItemTotal) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                    TextBox40.Text = TextBox42.Text
                    Exit Sub
                ElseIf DataGridView1.CurrentRow.Cells(2).Value = "Tax" Then
                    ' Tax is charged on the discounted base, which is the line total plus the
                    ' extras minus the discount.
                    taxBase = CSng(_lineItemTotal) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                    ' For a base of 225 and a cell 4 value of 8, the tax is 18 and the total
                    ' written to TextBox42 and TextBox40 is 243.
                    TextBox50.Text = CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100 * CSng(taxBase)
                    Dim fragTaxTotal As Single = CSng(taxBase) + CSng(TextBox50.Text.Remove(0, 1))
                    TextBox42.Text = fragTaxTotal
                    TextBox40.Text = fragTaxTotal
                    Exit Sub

                ElseIf DataGridView1.CurrentRow.Cells(2).Value = "Per Day" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "Amount" Then

                        If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            ' A per-day amount is multiplied by TextBox34 before it is added to
                            ' the extras; 15 times 3 adds 45.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(_lineItemTotal)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "Per Day" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "Amount" Then

                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                                    TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(_lineItemTotal)
                                    TextBox40.Text = TextBox42.Text
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If

                ElseIf DataGridView1.CurrentRow.Cells(2).Value = "Fixed" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "Amount" Then
                        If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            ' A fixed amount is added to the extras once, with no multiplier.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(_lineItemTotal)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "Fixed" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "Amount" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(_lineItemTotal)
                                    TextBox40.Text = TextBox42.Text
                                    Exit Sub
                                End If

                            End If
                        End If


                    End If
                End If
            End If

            ' Reached when the row was already ticked, or when the branches above ticked it
            ' without exiting; the tick is then cleared and the row's effect is removed.
            If DataGridView1.CurrentRow.Cells(0).Value = True Then

                DataGridView1.CurrentRow.Cells(0).Value = False
                If DataGridView1.CurrentRow.Cells(2).Value = "Tax" Then

                    TextBox50.Text = 0
                    taxBase = CSng(_lineItemTotal) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))

                    ' Subtracts the tax worked out again from the current base, because TextBox50
                    ' has just been reset and no longer holds it.
                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * CSng(taxBase)
                    TextBox40.Text = TextBox42.Text
                    Exit Sub

                ElseIf DataGridView1.CurrentRow.Cells(2).Value = "Discount" Or DataGridView1.CurrentRow.Cells(2).Value = "discount" Then
                    ' Removing a discount adds cell 4 percent of the line total plus TextBox52
                    ' back onto the current total.
                    TextBox48.Text = 0

                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (CSng(_lineItemTotal) + CSng(TextBox52.Text))
                    Exit Sub

                ElseIf DataGridView1.CurrentRow.Cells(2).Value = "Per Day" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "Amount" Then

                        If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            ' Reverses a "+" per-day charge by subtracting the same value times
                            ' TextBox34 from both the extras and the total.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "Per Day" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "Amount" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    ' A "-" per-day charge is reversed by adding the product back
                                    ' to both boxes.
                                    TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                                    TextBox40.Text = TextBox42.Text
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If

                ElseIf DataGridView1.CurrentRow.Cells(2).Value = "Fixed" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "Amount" Then

                        If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            ' Removing a fixed "+" amount subtracts it from both the extras and
                            ' the total.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "Fixed" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "Amount" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    ' Removing a fixed "-" amount adds it back to both boxes.
                                    TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox40.Text = TextBox42.Text
                                    Exit Sub
                                End If
                            End If
                        End If


                    End If
                End If

            End If

            ' Reached only when no branch exited, that is when the row's kind, unit or sign
            ' matched none of the cases.
            loopAddCnt += 1
        End While
    End Sub
End Class
