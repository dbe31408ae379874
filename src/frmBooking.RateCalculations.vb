' Works out a booking's rental charge from the span between two date pickers and keeps the form's
' fee and total boxes up to date. The day count picks one of three tiers: a zero-day stay, 7 to 29
' days priced as whole weeks plus leftover days, or 30 days and more priced as 30-day blocks plus
' leftover days. Each tier sums the fee boxes into TextBox42, copies it to TextBox40, then reads
' the extras grid's current row. It toggles that row's checkbox and either applies or reverses the
' row's discount, tax or fixed charge. TextBox52 carries the running sum of extra charges,
' TextBox48 the discount amount and TextBox50 the tax amount between calls.
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Drawing.Printing
Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call toggles the extras grid's current row once, so calling it twice on the same row
    ''' applies and then reverses that row's charge. Numeric text boxes are compared and summed
    ''' through Visual Basic's implicit string-to-number conversion.
    ''' </summary>
    Private Sub RateCalculations()
        Try
            ' DateDiff with "d" counts day boundaries from the start picker to the end picker,
            ' e.g. the 3rd to the 13th gives 10.
            TextBox34.Text = DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value)
            TextBox33.Text = DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value) & "天 @" & TextBox31.Text
            TextBox35.Text = "N/A"
            TextBox36.Text = "N/A"
            ' The first pass zeroes the week and month charges, so the total starts from day
            ' charges only; the later tiers refill them.
            TextBox47.Text = 0
            TextBox43.Text = 0
            ' Day charge is day count times the daily rate in TextBox31, with that rate's first
            ' character dropped before conversion.
            TextBox45.Text = DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value) * _
            CDbl(TextBox31.Text.Remove(0, 1))
            ' Remove(0, 1) drops the first character of each box before conversion. The boxes
            ' summed here are the day, week and month charges, TextBox63, TextBox44, TextBox46 and
            ' the extras sum in TextBox52.
            TextBox42.Text = CDbl(TextBox45.Text.Remove(0, 1)) _
            + CSng(TextBox63.Text.Remove(0, 1)) _
           + CDbl(TextBox43.Text.Remove(0, 1)) _
           + CDbl(TextBox44.Text.Remove(0, 1)) _
           + CDbl(TextBox47.Text.Remove(0, 1)) _
           + CDbl(TextBox46.Text.Remove(0, 1)) + CDbl(TextBox52.Text.Remove(0, 1))
            TextBox40.Text = TextBox42.Text
        Catch ex As Exception
            ' A failed conversion in the summary block only shows the message, and the tier checks
            ' still run afterwards. The tier blocks sit outside this Try, so their conversion
            ' errors are not caught here.
            MsgBox(ex.Message)
        End Try

        'Variables
        Dim I As Integer
        Dim total, total1 As Decimal
        ' Both parts must hold, so this tier runs only when the day count is exactly zero, as for
        ' a same-day booking.
        If TextBox34.Text = 0 And TextBox34.Text < 7 Then
            ' Setting the count to 1 makes per-day extras below charge a same-day booking for one
            ' day. The day charge already computed above is not redone.
            TextBox34.Text = 1
            TextBox36.Text = "N/A"
            TextBox35.Text = "N/A"

            'calculation for the extra charges
            If DataGridView1.RowCount = 0 Then
                Exit Sub
            End If
            ' The loop reads DataGridView1.CurrentRow and not row I. Every handled case leaves
            ' through Exit Sub, so at most one row's charge changes per call.
            While I < DataGridView1.RowCount
                total = 0
                total1 = 0

                ' Base total of the fee boxes without extras, rebuilt each pass so discount and
                ' tax always work from current fees.
                total = CSng(TextBox46.Text) + CSng(TextBox47.Text) + CSng(TextBox43.Text) + _
                CSng(TextBox45.Text) + CSng(TextBox44.Text) + CSng(TextBox63.Text)

                ' An unchecked row is being switched on, so its charge is applied. Cell 2 holds
                ' the row type, cell 3 the mode, cell 4 the amount or percentage and cell 5 the
                ' sign.
                If DataGridView1.CurrentRow.Cells(0).Value = False Then
                    DataGridView1.CurrentRow.Cells(0).Value = True
                    If DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then
                        ' Discount is cell 4 as a percentage of base plus extras, e.g. 10 on 450 +
                        ' 50 gives 50, leaving a total of 450.
                        TextBox48.Text = CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100 * _
                   (total + CSng(TextBox52.Text))

                        TextBox42.Text = (total + CSng(TextBox52.Text)) - CSng(TextBox48.Text)

                        TextBox40.Text = TextBox42.Text
                        Exit Sub
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                        ' Tax applies to base plus extras minus any discount already taken, e.g. 5
                        ' on 450 gives 22.5 and a total of 472.5.
                        total1 = (total + CSng(TextBox52.Text)) - CSng(TextBox48.Text)
                        TextBox50.Text = (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * total1
                        Dim temp As Single
                        temp = total1 + CSng(TextBox50.Text)
                        'And then, compile all the temp field with final cost field
                        TextBox42.Text = temp
                        TextBox40.Text = temp
                        Exit Sub
                        'daily
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                        'If CurrentRow.Cells(0).value is checked
                        'total
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            'If it has +, e.g. FEE + 600%, then need a reminder...
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                ' A per-day "+" extra multiplies its amount by the day count, e.g.
                                ' 20 over 3 days adds 60 to TextBox52. The total is then rebuilt
                                ' as extras plus base.
                                TextBox52.Text = CSng(TextBox52.Text) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                                TextBox42.Text = CSng(TextBox52.Text) + total

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                                'If it has -, e.g. FEE - 99.9%, then no need a reminder
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                ' A per-day "-" extra only lowers the current total by amount
                                ' times days; TextBox52 is left unchanged.
                                TextBox42.Text = CSng(TextBox42.Text) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                TextBox40.Text = TextBox42.Text

                                Exit Sub
                            End If
                        End If
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                ' A per-time "+" extra adds its amount once, whatever the day
                                ' count.
                                TextBox52.Text = CSng(TextBox52.Text) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox52.Text) + total

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                ' A per-time "-" extra lowers the extras sum, and the total is
                                ' rebuilt from it.
                                TextBox52.Text = CSng(TextBox52.Text) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox52.Text) + total
                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    End If
                End If

                ' Reached when the row was already checked on entry, or when the branch above
                ' matched no type or mode. In that second case the row is set back to unchecked
                ' here, so it ends up as it started.
                If DataGridView1.CurrentRow.Cells(0).Value = True Then
                    'Deduct
                    DataGridView1.CurrentRow.Cells(0).Value = False
                    If DataGridView1.CurrentRow.Cells(2).Value = "税金" Then

                        TextBox50.Text = 0
                        'total 1 still need. However, the total and total 1 is reversed
                        total1 = total + CSng(TextBox52.Text) - CSng(TextBox48.Text)
                        ' Removing tax zeroes the tax box and takes the same percentage of base
                        ' plus extras minus discount back off the current total.
                        TextBox42.Text = CSng(TextBox42.Text) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * total1
                        TextBox40.Text = TextBox42.Text

                        Exit Sub

                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "折扣" Or DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then

                        TextBox48.Text = 0
                        ' Removing a discount adds back its percentage of base plus extras to the
                        ' current total. If fees or extras have changed since it was applied, the
                        ' amount added back may differ from the amount taken off.
                        TextBox42.Text = CSng(TextBox42.Text) + ((CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (total + CSng(TextBox52.Text)))
                        TextBox40.Text = TextBox42.Text

                        Exit Sub

                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                ' Undoing a per-day "+" extra takes amount times days out of both
                                ' the extras sum and the total. This matches what was added only
                                ' if the day count is unchanged.
                                TextBox52.Text = CSng(TextBox52.Text) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                TextBox42.Text = CSng(TextBox42.Text) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox42.Text = CSng(TextBox42.Text) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                ' Undoing a per-time "+" extra subtracts its single amount from
                                ' both the extras sum and the total.
                                TextBox52.Text = CSng(TextBox52.Text) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox42.Text) - CSng(DataGridView1.CurrentRow.Cells(4).Value)

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox52.Text = CSng(TextBox52.Text) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox42.Text) + CSng(DataGridView1.CurrentRow.Cells(4).Value)

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    End If
                End If
                ' Reached only when no branch matched. The counter only bounds the loop; the same
                ' current row is checked again on the next pass.
                I = I + 1
            End While
        End If

        '7 to 29
        'Variables
        Dim J As Integer
        Dim total7, total71 As Decimal
        ' Second tier: 7 to 29 days. The tiers are separate If blocks, not ElseIf, and the day
        ' count is not moved out of this range, so the third tier is skipped.
        If TextBox34.Text >= 7 And TextBox34.Text < 30 Then
            TextBox35.Text = "N/A"
            TextBox47.Text = 0
            'Controls Calculation


            TextBox34.Text = DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value)
            ' DateDiff with "w" counts whole seven-day spans between the dates, e.g. 10 days gives
            ' 1.
            TextBox36.Text = DateDiff("w", DateTimePicker5.Value, DateTimePicker6.Value)
            Dim A As Integer
            ' Leftover days after whole weeks, e.g. 10 Mod 7 = 3. Only these days are billed at
            ' the daily rate.
            A = CDbl(TextBox34.Text) Mod 7
            TextBox33.Text = A
            TextBox33.Text = A & "天 @" & TextBox31.Text
            TextBox36.Text = DateDiff("w", DateTimePicker5.Value, DateTimePicker6.Value) & "周 @" & TextBox30.Text
            ' Week charge is the week count times TextBox30. This box is converted as is, without
            ' dropping its first character.
            TextBox43.Text = DateDiff("w", DateTimePicker5.Value, DateTimePicker6.Value) * CDbl(TextBox30.Text)
            TextBox45.Text = CDbl(A * CDbl(TextBox31.Text.Remove(0, 1)))
            ' Same fee sum as the first pass, now with the week charge filled in and the month
            ' charge still zero.
            TextBox42.Text = CDbl(TextBox45.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1)) + CDbl(TextBox43.Text.Remove(0, 1)) + CDbl(TextBox44.Text.Remove(0, 1)) + CDbl(TextBox47.Text.Remove(0, 1)) + CDbl(TextBox46.Text.Remove(0, 1)) + CDbl(TextBox52.Text.Remove(0, 1))
            TextBox40.Text = TextBox42.Text
            'Calculate the extra amount

            If DataGridView1.RowCount = 0 Then
                Exit Sub
            End If
            ' Same apply or reverse walk as the first tier. From here on, most boxes have their
            ' first character dropped before conversion.
            While J < DataGridView1.RowCount
                total7 = 0
                total71 = 0
                'Basic fees
                total7 = CSng(TextBox46.Text.Remove(0, 1)) _
                + CSng(TextBox47.Text.Remove(0, 1)) _
                + CSng(TextBox43.Text.Remove(0, 1)) _
                + CSng(TextBox45.Text.Remove(0, 1)) _
                + CSng(TextBox44.Text.Remove(0, 1)) _
                + CSng(TextBox63.Text.Remove(0, 1))


                ' Switching an unchecked row on, with the same rules as the first tier: discount
                ' on base plus extras, tax after discount, fixed extras per day or per time.
                If DataGridView1.CurrentRow.Cells(0).Value = False Then
                    DataGridView1.CurrentRow.Cells(0).Value = True
                    If DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then
                        TextBox48.Text = CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100 * _
                   (total7 + CSng(TextBox52.Text.Remove(0, 1)))

                        TextBox42.Text = (total7 + CSng(TextBox52.Text.Remove(0, 1))) - CSng(TextBox48.Text.Remove(0, 1))

                        TextBox40.Text = TextBox42.Text
                        Exit Sub
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                        ' Tax base is base plus extras minus the discount currently in TextBox48,
                        ' so a discount applied earlier also lowers the tax.
                        total71 = (total7 + CSng(TextBox52.Text.Remove(0, 1))) - CSng(TextBox48.Text.Remove(0, 1))
                        TextBox50.Text = (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * total71
                        Dim temp7 As Single
                        temp7 = total71 + CSng(TextBox50.Text.Remove(0, 1))
                        'And then, compile all the temp field with final cost field
                        TextBox42.Text = temp7
                        TextBox40.Text = temp7
                        Exit Sub
                        'daily
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                        'If CurrentRow.Cells(0).value is checked
                        'total
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            'If it has +, e.g. FEE + 600%, then need a reminder...
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                ' Per-day charge uses the full day count in TextBox34, e.g. 10,
                                ' not just the leftover days billed at the daily rate.
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                                TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + total7

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                                'If it has -, e.g. FEE - 99.9%, then no need a reminder
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + total7

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + total7
                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    End If
                End If

                ' Switching a checked row off reverses its charge using the current base fees and
                ' extras sum.
                If DataGridView1.CurrentRow.Cells(0).Value = True Then
                    'Deduct
                    DataGridView1.CurrentRow.Cells(0).Value = False
                    If DataGridView1.CurrentRow.Cells(2).Value = "税金" Then

                        TextBox50.Text = 0
                        'total 1 still need. However, the total and total 1 is reversed
                        total71 = total7 + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                        ' Tax reversal zeroes the tax box and subtracts the tax recomputed on base
                        ' plus extras minus discount from TextBox42.
                        TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * total71

                        Exit Sub

                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "折扣" Or DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then

                        TextBox48.Text = 0
                        TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + ((CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (total7 + CSng(TextBox52.Text.Remove(0, 1))))

                        Exit Sub

                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                ' Per-day "+" reversal takes amount times the full day count out
                                ' of both the extras sum and the total.
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                ' Per-time "-" reversal restores its amount to both the extras sum
                                ' and the total.
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    End If
                End If
                ' Only reached when no branch matched for the current row.
                J = J + 1
            End While
        End If

        'Variables
        Dim K As Integer
        Dim total30, total301 As Decimal
        ' Third tier: 30 days and over, priced as 30-day blocks plus leftover days.
        If TextBox34.Text >= 30 Then
            ' The "N/A" written to the day box is replaced at once by the recalculated day count
            ' below.
            TextBox34.Text = "N/A"
            TextBox36.Text = "N/A"

            TextBox34.Text = DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value)
            ' The calendar-month count written here is replaced below by the 30-day block text.
            TextBox35.Text = DateDiff("m", DateTimePicker5.Value, DateTimePicker6.Value)
            Dim A As Integer
            Dim B As Decimal
            Dim C As Integer
            ' Leftover days after whole 30-day blocks, e.g. 45 Mod 30 = 15.
            A = CDbl(TextBox34.Text) Mod 30
            TextBox33.Text = A
            TextBox33.Text = A & "天 @" & TextBox31.Text
            ' Day count over 30 as a decimal, e.g. 45 / 30 = 1.5. Int keeps the whole blocks,
            ' giving 1.
            B = DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value) / 30
            C = CInt(Format(B.ToString(0), ""))
            ' Month line shows whole 30-day blocks and the monthly rate in TextBox29, e.g. 1 block
            ' for a 45-day stay.
            TextBox35.Text = Int(B) & "月 @" & TextBox29.Text

            ' Month charge is whole blocks times TextBox29, converted without dropping a
            ' character. For 45 days that is 1 month here plus 15 days at the daily rate.
            TextBox47.Text = CDbl(Int(B)) * CDbl(TextBox29.Text)

            TextBox45.Text = CDbl(A * CDbl(TextBox31.Text.Remove(0, 1)))
            ' Total now holds the month charge and the leftover day charge, plus whatever
            ' TextBox43 still holds from an earlier calculation.
            TextBox42.Text = CDbl(TextBox45.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1)) + CDbl(TextBox43.Text.Remove(0, 1)) + CDbl(TextBox44.Text.Remove(0, 1)) + CDbl(TextBox47.Text.Remove(0, 1)) + CDbl(TextBox46.Text.Remove(0, 1)) + CDbl(TextBox52.Text.Remove(0, 1))
            TextBox40.Text = TextBox42.Text
            If DataGridView1.RowCount = 0 Then
                Exit Sub
            End If

            ' Same one-row apply or reverse walk as the shorter tiers, working from this tier's
            ' base fees.
            While K < DataGridView1.RowCount
                total30 = 0
                total301 = 0
                'Basic fees
                total30 = CSng(TextBox46.Text.Remove(0, 1)) _
                + CSng(TextBox47.Text.Remove(0, 1)) _
                + CSng(TextBox43.Text.Remove(0, 1)) _
                + CSng(TextBox45.Text.Remove(0, 1)) _
                + CSng(TextBox44.Text.Remove(0, 1)) _
                + CSng(TextBox63.Text.Remove(0, 1))


                If DataGridView1.CurrentRow.Cells(0).Value = False Then
                    DataGridView1.CurrentRow.Cells(0).Value = True
                    If DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then
                        ' Discount on base plus extras; the result replaces the total and is
                        ' mirrored to TextBox40.
                        TextBox48.Text = CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100 * _
                   (total30 + CSng(TextBox52.Text.Remove(0, 1)))

                        TextBox42.Text = (total30 + CSng(TextBox52.Text.Remove(0, 1))) - CSng(TextBox48.Text.Remove(0, 1))

                        TextBox40.Text = TextBox42.Text

                        Exit Sub
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                        ' Tax comes after discount, e.g. base 900 plus extras 100 minus discount
                        ' 100 at 5 gives 45 and a total of 945.
                        total301 = (total30 + CSng(TextBox52.Text.Remove(0, 1))) - CSng(TextBox48.Text.Remove(0, 1))
                        TextBox50.Text = (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * total301
                        Dim temp30 As Single
                        temp30 = total301 + CSng(TextBox50.Text.Remove(0, 1))
                        'And then, compile all the temp field with final cost field
                        TextBox42.Text = temp30
                        TextBox40.Text = temp30

                        Exit Sub
                        'daily
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                        'If CurrentRow.Cells(0).value is checked
                        'total
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            'If it has +, e.g. FEE + 600%, then need a reminder...
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                ' Per-day "+" extras scale with the full day count, e.g. 45 days
                                ' at 10 adds 450 to the extras sum.
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                                TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + total30

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                                'If it has -, e.g. FEE - 99.9%, then no need a reminder
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + total30

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + total30
                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    End If
                End If

                ' Turning a checked row off reverses its charge against the current totals.
                If DataGridView1.CurrentRow.Cells(0).Value = True Then
                    'Deduct
                    DataGridView1.CurrentRow.Cells(0).Value = False
                    If DataGridView1.CurrentRow.Cells(2).Value = "税金" Then

                        TextBox50.Text = 0
                        'total 1 still need. However, the total and total 1 is reversed
                        total301 = total30 + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                        ' Tax reversal subtracts the tax recomputed from current base, extras and
                        ' discount, which can differ from the tax first added.
                        TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * total301

                        Exit Sub

                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "折扣" Or DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then

                        TextBox48.Text = 0
                        TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + ((CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (total30 + CSng(TextBox52.Text.Remove(0, 1))))

                        Exit Sub

                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                ' Per-day "+" reversal subtracts amount times the current day
                                ' count from both the extras sum and the total.
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            ElseIf DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                ' Per-time "-" reversal puts its amount back into the extras sum
                                ' and the total.
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)

                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    End If
                End If
                ' The counter only bounds the loop for rows that matched no branch; the same
                ' current row is read again.
                K = K + 1
            End While
        End If

    End Sub


End Class
