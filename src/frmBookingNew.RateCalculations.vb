' Works out a booking's rental charge from the span between DateTimePicker5 and DateTimePicker6
' and writes the breakdown and total into the form's text boxes. TextBox42 is the running total
' and TextBox40 shows a copy of it. The day count in TextBox34 picks a tier: a zero-day span
' charged as one day, 7 to 29 days split into whole weeks plus leftover days, or 30 days and more
' split into 30-day months plus leftover days. After the base charge is summed, the flag in cell 0
' of the current row of DataGridView1 is flipped, and that row's discount, tax, per-day or
' per-time amount is applied or reversed. The extras balance is kept in TextBox52, the discount
' amount in TextBox48 and the tax amount in TextBox50, and these carry over from one call to the
' next. A call acts on at most one row before it exits, so successive calls switch the same row on
' and off.
Partial Public Class frmBookingNew
    Inherits Form

    ''' <summary>
    ''' Rebuilds the base charge from the date pickers and rate boxes on every call, then applies at
    ''' most one grid adjustment. An adjustment ends the method through Exit Sub, so nothing after
    ''' it runs. All input and output go through form controls. There is no return value.
    ''' </summary>
    Private Sub RateCalculations()

        ' Only this first flat per-day calculation is guarded. The Catch is empty, so a failing
        ' conversion leaves the boxes already assigned above it and execution continues to the
        ' tier choice. The three tiers below have no Try, so a failure there goes to the caller.
        Try
            ' DateDiff with "d" counts whole days from DateTimePicker5 to DateTimePicker6 and is
            ' negative when the second date is earlier. This text is what the tier conditions
            ' below compare against.
            TextBox34.Text = DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value) 'number of days
            TextBox33.Text = DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value) & "天 @" & TextBox31.Text
            TextBox35.Text = "N/A"
            TextBox36.Text = "N/A"
            TextBox47.Text = 0
            TextBox43.Text = 0
            ' The daily rate is read from TextBox31 with its first character dropped. For example,
            ' a one-character prefix followed by 60, over 3 days, gives 180.
            TextBox45.Text = DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value) * TextBox31.Text.Remove(0, 1)
            ' The seven summed boxes are the leftover-day charge (45), the fuel charge (63), the
            ' weekly charge (43), TextBox44, the monthly charge (47), TextBox46 and the extras
            ' balance (52). Each has its first character removed before conversion. The same sum
            ' appears again in the other two tiers.
            TextBox42.Text = CDbl(TextBox45.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1)) + CDbl(TextBox43.Text.Remove(0, 1)) +
CDbl(TextBox44.Text.Remove(0, 1)) + CDbl(TextBox47.Text.Remove(0, 1)) + CDbl(TextBox46.Text.Remove(0, 1)) + CDbl(TextBox52.Text.Remove(0, 1))
            TextBox40.Text = TextBox42.Text

        Catch ex As Exception

        End Try
        ' The text is converted to a number for both comparisons, and And evaluates both sides, so
        ' in effect this branch runs only for a zero-day span. Spans of 1 to 6 days and negative
        ' spans match none of the three tiers and keep only the totals from the Try block.
        If TextBox34.Text = 0 And TextBox34.Text < 7 Then
            TextBox34.Text = 1
            TextBox36.Text = "N/A"
            TextBox35.Text = "N/A"
            ' With no grid rows there is nothing to toggle, and the method ends with the Try
            ' block's totals.
            If DataGridView1.RowCount <> 0 Then
                Dim i As Integer = 0
                Dim CarRate As Decimal = 0
                Dim TAMP As Decimal = 0

                While (i < DataGridView1.RowCount)
                    CarRate = 0
                    TAMP = 0
                    ' CarRate is the base charge without the extras balance in TextBox52. In this
                    ' tier each box is converted whole, with no first character dropped, so every
                    ' box must hold text that CSng can parse as it stands.
                    CarRate = CSng(TextBox46.Text) _
                                                + CSng(TextBox47.Text) _
                                                + CSng(TextBox43.Text) _
                                                + CSng(TextBox45.Text) _
                                               + CSng(TextBox44.Text) _
                                               + CSng(TextBox63.Text)


                    If DataGridView1.CurrentRow.Cells(0).Value = False Then
                        DataGridView1.CurrentRow.Cells(0).Value = True

                        ' Cell 2 holds the adjustment type and cell 4 its amount, which is read as
                        ' a percentage for discounts and taxes. In this tier both 折扣 and
                        ' "discount" are accepted when switching on.
                        If DataGridView1.CurrentRow.Cells(2).Value = "折扣" Or DataGridView1.CurrentRow.Cells(2).Value = "discount" Then
                            ' For example, with CarRate 500, TextBox52 100 and cell 4 set to 10,
                            ' the discount is 0.10 × 600 = 60.
                            TextBox48.Text = (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (CSng(CarRate) + CSng(TextBox52.Text))

                            ' The total is rebuilt from CarRate and TextBox52 rather than adjusted
                            ' from the current TextBox42. Continuing the example, 500 + 100 − 60 =
                            ' 540.
                            TextBox42.Text = CSng(CarRate) + CSng(TextBox52.Text) - CSng(TextBox48.Text)

                            TextBox40.Text = TextBox42.Text

                            Exit Sub
                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                            ' Tax is charged on the base plus extras minus any discount held in
                            ' TextBox48. For example, 500 + 100 − 60 = 540, and at 5% TextBox50
                            ' becomes 27 and the total 567.
                            TAMP = CSng(CarRate) + CSng(TextBox52.Text) - CSng(TextBox48.Text)
                            TextBox50.Text = (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * CSng(TAMP)
                            Dim Gan As Single = CSng(TAMP) + CSng(TextBox50.Text)
                            TextBox42.Text = Gan
                            TextBox40.Text = Gan

                            Exit Sub

                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                    ' The per-day amount is multiplied by the day count. For
                                    ' example, 20 per day over TextBox34 = 1 raises TextBox52 from
                                    ' 100 to 120, and the total becomes 120 + CarRate.
                                    TextBox52.Text = CSng(TextBox52.Text) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                    TextBox42.Text = CSng(TextBox52.Text) + CSng(CarRate)
                                    TextBox40.Text = TextBox42.Text


                                    Exit Sub
                                End If
                            End If
                        End If
                        ' This is a new If rather than an ElseIf, so per-day rows not taken above
                        ' are checked again here for the "-" sign.
                        If DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    ' A "-" per-day row lowers only TextBox42 by amount × days.
                                    ' TextBox52 is not changed on this path.
                                    TextBox42.Text = CSng(TextBox42.Text) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                    TextBox40.Text = TextBox42.Text
                                    Exit Sub
                                End If
                            End If
                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                            ' A per-time row adds its cell 4 amount once, without multiplying by
                            ' the day count, and it also requires cell 3 to be 总额.
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                    TextBox52.Text = CSng(TextBox52.Text) + (CSng(DataGridView1.CurrentRow.Cells(4).Value))
                                    TextBox42.Text = CSng(TextBox52.Text) + CSng(CarRate)
                                    TextBox40.Text = TextBox42.Text


                                    Exit Sub
                                End If
                            End If
                        End If
                        If DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    ' A "-" per-time row is taken out of the extras balance, and
                                    ' the total is rebuilt as TextBox52 + CarRate, as in the "+"
                                    ' case.
                                    TextBox52.Text = CSng(TextBox52.Text) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox42.Text = CSng(TextBox52.Text) + CSng(CarRate)
                                    TextBox40.Text = TextBox42.Text

                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                    If DataGridView1.CurrentRow.Cells(0).Value = True Then
                        DataGridView1.CurrentRow.Cells(0).Value = False
                        If DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                            TextBox50.Text = 0
                            TAMP = CSng(CarRate) + CSng(TextBox52.Text) - CSng(TextBox48.Text)
                            TextBox42.Text = CSng(TextBox42.Text) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * CSng(TAMP)
                            Exit Sub

                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "折扣" Or DataGridView1.CurrentRow.Cells(2).Value = "discount" Then
                            ' Switching on and off both accept the label "discount" as well as
                            ' 折扣. Clearing TextBox48 means a tax
                            ' switched on later is charged on the undiscounted base.
                            TextBox48.Text = 0
                            ' For example, with cell 4 at 10, CarRate 500 and TextBox52 100, 60 is
                            ' added back to TextBox42.
                            TextBox42.Text = CSng(TextBox42.Text) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (CSng(CarRate) + CSng(TextBox52.Text))
                            Exit Sub

                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                    ' Taking amount × days out of both TextBox52 and TextBox42
                                    ' returns both to their values from before the row was
                                    ' switched on, provided the day count has not changed in
                                    ' between.
                                    TextBox52.Text = CSng(TextBox52.Text) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                    TextBox42.Text = CSng(TextBox42.Text) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                    TextBox40.Text = TextBox42.Text
                                    Exit Sub
                                End If
                            End If
                        End If
                        If DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    TextBox42.Text = CSng(TextBox42.Text) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                    Exit Sub
                                End If
                            End If
                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                    ' Switching off a "+" per-time row removes its single amount
                                    ' from both the extras balance and the total.
                                    TextBox52.Text = CSng(TextBox52.Text) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox42.Text = CSng(TextBox42.Text) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox40.Text = TextBox42.Text
                                    Exit Sub
                                End If
                            End If
                        End If
                        If DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    ' Switching off a "-" per-time row restores its amount to both
                                    ' TextBox52 and TextBox42.
                                    TextBox52.Text = CSng(TextBox52.Text) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox42.Text = CSng(TextBox42.Text) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox40.Text = TextBox42.Text
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                    ' The index advances only on a pass that did not exit, which means the row
                    ' matched no branch.
                    i += 1
                End While
            End If
        ElseIf TextBox34.Text >= 7 And TextBox34.Text < 30 Then
            ' This tier covers 7 to 29 days. The monthly text is set to N/A and the monthly charge
            ' in TextBox47 is zeroed, while the weekly charge is worked out below.
            TextBox35.Text = "N/A"
            TextBox47.Text = 0
            TextBox34.Text = CStr(DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value)) ' number of days

            TextBox36.Text = CStr(DateDiff("w", DateTimePicker5.Value, DateTimePicker6.Value)) ' number of weeks

            ' The Mod gives the days left after whole weeks. For example, 17 days give 2 weeks and
            ' 3 leftover days.
            Dim strDaysMOD7 As Integer = TextBox34.Text Mod 7
            TextBox33.Text = CStr(strDaysMOD7)


            ' This overwrites the bare remainder written just above with the leftover days and the
            ' daily rate text.
            TextBox33.Text = CStr(strDaysMOD7) & "天 @" & TextBox31.Text
            TextBox36.Text = DateDiff("w", DateTimePicker5.Value, DateTimePicker6.Value) & "周 @" & TextBox30.Text
            ' The weekly rate in TextBox30 has its first character dropped. For example, 2 weeks
            ' at 350 give 700.
            TextBox43.Text = CStr((DateDiff("w", DateTimePicker5.Value, DateTimePicker6.Value)) * TextBox30.Text.Remove(0, 1))
            ' Only the leftover days are charged at the daily rate. For example, 3 × 60 = 180.
            TextBox45.Text = CStr(strDaysMOD7 * TextBox31.Text.Remove(0, 1))
            ' Each fuel type in ComboBox7 has its own If. A value not listed here leaves TextBox63
            ' with whatever it held before.
            If ComboBox7.Text = "汽油" Then
                ' For gasoline, the fuel charge is TextBox62 × (TextBox59 / 12) × the price in
                ' TextBox65. For example, 60 × (6 / 12) × 8 = 240. CInt rounds non-integer text to
                ' the nearest whole number, with halves going to the even number.
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox65.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
            ' Diesel uses the same formula as gasoline but takes its price from TextBox64.
            If ComboBox7.Text = "柴油" Then
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox64.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
            ' The other, pure electric and hybrid choices all give a zero fuel charge, which is
            ' still run through FormatCurrency so the box has the same format as the priced types.
            If ComboBox7.Text = "其它" Then
                TextBox63.Text = 0
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
            If ComboBox7.Text = "纯电动" Then
                TextBox63.Text = 0
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)

            End If
            If ComboBox7.Text = "混动" Then

                TextBox63.Text = 0
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)

            End If


            ' This is the same seven-box sum as in the Try block, but here TextBox43 and TextBox45
            ' hold the weekly and leftover-day charges. There is no Try around it, so a failed
            ' conversion goes to the caller.
            TextBox42.Text = CDbl(TextBox45.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1)) + CDbl(TextBox43.Text.Remove(0, 1)) +
CDbl(TextBox44.Text.Remove(0, 1)) + CDbl(TextBox47.Text.Remove(0, 1)) + CDbl(TextBox46.Text.Remove(0, 1)) + CDbl(TextBox52.Text.Remove(0, 1))

            TextBox40.Text = TextBox42.Text

            ' An empty grid leaves the base total just computed and skips all adjustments.
            If DataGridView1.RowCount = 0 Then

            Else


                Dim i As Integer = 0
                Dim CarRate As Decimal = 0
                Dim Tamp As Decimal = 0
                While (i < DataGridView1.RowCount)

                    CarRate = 0
                    Tamp = 0
                    ' Unlike the zero-day tier, each box here is read with its first character
                    ' dropped before conversion.
                    CarRate = CSng(TextBox46.Text.Remove(0, 1)) + CSng(TextBox47.Text.Remove(0, 1)) + CSng(TextBox43.Text.Remove(0, 1)) + CSng(TextBox45.Text.Remove(0, 1)) + CSng(TextBox44.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1))

                    If DataGridView1.CurrentRow.Cells(0).Value = False Then
                        DataGridView1.CurrentRow.Cells(0).Value = True
                        If DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then
                            TextBox48.Text = (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (CSng(CarRate) + CSng(TextBox52.Text.Remove(0, 1)))
                            TextBox42.Text = CSng(CarRate) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                            TextBox40.Text = TextBox42.Text


                            Exit Sub
                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                            ' The tax base here is CarRate + TextBox52 − TextBox48, with each box
                            ' read without its first character.
                            Tamp = CSng(CarRate) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                            TextBox50.Text = (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * CSng(Tamp)


                            Dim Gan As Single = CSng(Tamp) + CSng(TextBox50.Text.Remove(0, 1))
                            TextBox42.Text = Gan
                            TextBox40.Text = Gan

                            Exit Sub

                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                    ' The per-day amount is multiplied by the full day count in
                                    ' TextBox34, not by the leftover days. For example, 20 per day
                                    ' over 17 days adds 340 to TextBox52.
                                    TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                    TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(CarRate)
                                    TextBox40.Text = TextBox42.Text


                                    Exit Sub
                                End If
                            End If
                        End If
                        If DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    ' A "-" per-day row lowers only TextBox42, using the full day
                                    ' count.
                                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                    TextBox40.Text = TextBox42.Text
                                    Exit Sub
                                End If
                            End If
                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                    ' A per-time row adds its amount once to TextBox52, and the
                                    ' total is rebuilt as extras + CarRate.
                                    TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(CarRate)
                                    TextBox40.Text = TextBox42.Text


                                    Exit Sub
                                End If
                            End If
                        End If
                        If DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(CarRate)
                                    TextBox40.Text = TextBox42.Text


                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                    If DataGridView1.CurrentRow.Cells(0).Value = True Then
                        DataGridView1.CurrentRow.Cells(0).Value = False
                        If DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                            TextBox50.Text = 0
                            ' The tax is removed using a base recomputed at the time of switching
                            ' off, and TextBox50 is reset to 0 first.
                            Tamp = CSng(CarRate) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * CSng(Tamp)

                            Exit Sub

                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "折扣" Or DataGridView1.CurrentRow.Cells(2).Value = "discount" Then
                            ' Clearing TextBox48 means a tax switched on later is worked out on
                            ' the base with no discount.
                            TextBox48.Text = 0
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (CSng(CarRate) + CSng(TextBox52.Text.Remove(0, 1)))

                            Exit Sub

                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                    ' Both the extras balance and the total lose amount × full day
                                    ' count.
                                    TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                    TextBox40.Text = TextBox42.Text

                                    Exit Sub
                                End If
                            End If
                        End If
                        If DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    ' Here switching off a "-" per-day row adds amount × days back
                                    ' and also subtracts CarRate. For example, with TextBox42 at
                                    ' 580, an amount of 20 over 17 days and CarRate 700, the
                                    ' result is 580 + 340 − 700 = 220.
                                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)) - CSng(CarRate)

                                    Exit Sub
                                End If
                            End If
                        ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                    ' Switching off a "+" per-time row removes its single amount
                                    ' from TextBox52 and TextBox42.
                                    TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox40.Text = TextBox42.Text


                                    Exit Sub
                                End If
                            End If
                        End If
                        If DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                            If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                                If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                    TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                    TextBox40.Text = TextBox42.Text

                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                    ' The pass count is again bounded by RowCount while every pass reads the
                    ' current row.
                    i += 1
                End While
            End If
        ElseIf TextBox34.Text >= 30 Then
            ' This tier covers 30 days and more. TextBox34 briefly shows N/A before the day count
            ' is written back. The weekly charge TextBox43 is not touched here and keeps the 0
            ' written in the Try block.
            TextBox34.Text = "N/A"
            TextBox36.Text = "N/A"
            TextBox34.Text = CStr(DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value)) ' number of days
            TextBox35.Text = CStr(DateDiff("m", DateTimePicker5.Value, DateTimePicker6.Value)) ' number of months
            ' Months are fixed at 30 days. For example, 65 days leave 5 leftover days.
            Dim strDaysMOD30 As Integer = TextBox34.Text Mod 30
            TextBox33.Text = strDaysMOD30
            TextBox33.Text = CStr(strDaysMOD30) & "天 @" & TextBox31.Text
            Dim MmoD30 As Decimal = (DateDiff("d", DateTimePicker5.Value, DateTimePicker6.Value) / 30)
            Dim StrDaysMOD302 As Integer = Format(MmoD30.ToString(0), "")
            ' The label shows whole 30-day months with the monthly rate text from TextBox29.
            TextBox35.Text = Int(MmoD30) & "月 @" & TextBox29.Text
            ' For example, 2 months at a monthly rate of 1200, after dropping the first character,
            ' give 2400.
            TextBox47.Text = CDbl(Int(MmoD30)) * CDbl(TextBox29.Text.Remove(0, 1))
            ' The leftover days are charged at the daily rate. For example, 5 × 60 = 300.
            TextBox45.Text = strDaysMOD30 * CDbl(TextBox31.Text.Remove(0, 1))
            ' The fuel charge is worked out exactly as in the weekly tier.
            If ComboBox7.Text = "汽油" Then
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox65.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
            If ComboBox7.Text = "柴油" Then
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox64.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
            If ComboBox7.Text = "其它" Then
                TextBox63.Text = 0
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
            End If
            If ComboBox7.Text = "纯电动" Then
                TextBox63.Text = 0
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)

            End If
            If ComboBox7.Text = "混动" Then
                TextBox63.Text = 0
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)

            End If
            ' This is the same seven-box sum. In this tier TextBox47 and TextBox45 carry the
            ' monthly and leftover-day charges.
            TextBox42.Text = CDbl(TextBox45.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1)) + CDbl(TextBox43.Text.Remove(0, 1)) +
CDbl(TextBox44.Text.Remove(0, 1)) + CDbl(TextBox47.Text.Remove(0, 1)) + CDbl(TextBox46.Text.Remove(0, 1)) + CDbl(TextBox52.Text.Remove(0, 1))

            TextBox40.Text = TextBox42.Text
            ' With no grid rows the method jumps to the label at the end, keeping the base total.
            If DataGridView1.RowCount = 0 Then
                GoTo Yuck
            End If

            ' These loop variables are declared at tier level because the empty-grid case leaves
            ' by GoTo instead of through an Else.
            Dim i As Integer = 0
            Dim Tamp As Decimal = 0
            Dim CarRate As Decimal = 0
            While (i < DataGridView1.RowCount)

                CarRate = 0
                Tamp = 0
                ' CarRate is built here as in the weekly tier, including the monthly charge from
                ' TextBox47.
                CarRate = CSng(TextBox46.Text.Remove(0, 1)) + CSng(TextBox47.Text.Remove(0, 1)) + CSng(TextBox43.Text.Remove(0, 1)) + CSng(TextBox45.Text.Remove(0, 1)) + CSng(TextBox44.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1))

                If DataGridView1.CurrentRow.Cells(0).Value = False Then
                    DataGridView1.CurrentRow.Cells(0).Value = True
                    ' As in the weekly tier, switching a discount on matches only 折扣.
                    If DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then
                        TextBox48.Text = (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (CSng(CarRate) + CSng(TextBox52.Text.Remove(0, 1)))
                        TextBox42.Text = CSng(CarRate) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))

                        TextBox40.Text = TextBox42.Text

                        Exit Sub
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                        ' The tax is charged on the base and extras minus the discount, and the
                        ' total becomes that amount plus the tax.
                        Tamp = CSng(CarRate) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                        TextBox50.Text = (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * CSng(Tamp)
                        Dim Gan As Single = CSng(Tamp) + CSng(TextBox50.Text.Remove(0, 1))
                        TextBox42.Text = Gan
                        TextBox40.Text = Gan

                        Exit Sub
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                ' Per-day extras are multiplied by the full day count, not by the
                                ' leftover days alone.
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(CarRate)
                                TextBox40.Text = TextBox42.Text

                                Exit Sub
                            End If
                        End If
                    End If
                    If DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                TextBox40.Text = TextBox42.Text
                                Exit Sub
                            End If
                        End If
                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(CarRate)
                                TextBox40.Text = TextBox42.Text


                                Exit Sub
                            End If
                        End If
                    End If
                    If DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(CarRate)
                                TextBox40.Text = TextBox42.Text

                                Exit Sub
                            End If
                        End If
                    End If
                End If
                If DataGridView1.CurrentRow.Cells(0).Value = True Then
                    DataGridView1.CurrentRow.Cells(0).Value = False
                    If DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                        TextBox50.Text = 0
                        Tamp = CSng(CarRate) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                        TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * CSng(Tamp)

                        Exit Sub

                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "折扣" Or DataGridView1.CurrentRow.Cells(2).Value = "discount" Then
                        ' Clearing the discount amount leaves TextBox48 at 0 for any tax switched
                        ' on later.
                        TextBox48.Text = 0
                        TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (CSng(CarRate) + CSng(TextBox52.Text.Remove(0, 1)))
                        Exit Sub

                    ElseIf DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                                TextBox40.Text = TextBox42.Text

                                Exit Sub
                            End If
                        End If
                    End If
                    If DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)) - CSng(CarRate)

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
                            End If
                        End If
                    End If
                    If DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                        If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                            If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                                TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                                TextBox40.Text = TextBox42.Text

                                Exit Sub
                            End If
                        End If
                    End If
                End If
                ' The index advances only when the current row matched no adjustment.
                i += 1
            End While
        End If
' The empty-grid GoTo lands here, and so does the end of the last loop when no adjustment caused
' an exit.
Yuck:
    End Sub

End Class
