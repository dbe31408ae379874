' Recomputes a booking's money text boxes from the charge grid DataGridView1. Both methods first
' add up six amount boxes (TextBox46, 47, 43, 45, 44 and 63) into a base total, dropping the first
' character of each box before converting it. Discount rescans every ticked row and rebuilds the
' discount, the customer total and the balance. ChargesCalculations flips the tick on the current
' row and applies or backs out only that row's effect. They share TextBox48 (discount), TextBox50
' (tax), TextBox52 (running extra charges), TextBox42 and TextBox40, so a tax row uses whatever
' discount is in TextBox48 at the moment it is ticked.
Imports Microsoft.ReportingServices
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports eCar2011.LibraryNew
Imports eCar2011.clsBooking
Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form

#Region "========================================="


    ''' <summary>
    ''' Works out the percent discount from a ticked row whose cell 1 reads "折扣", then rebuilds
    ''' the totals.
    ''' </summary>
    Private Sub Discount()
        '--------------------------countIncoStotalandcustomer-------------------------------------------------------------------------------------
        Try
            ''TextBox40(ChargeTotal,on top),TextBox42(totalfix,corresponding txt)
            Dim grow As Integer = Nothing
            ' rowcr starts at 0, because Nothing converts to the Integer default.
            Dim rowcr As Integer = Nothing
            Dim cr As Integer = Nothing
            Dim cr1 As Decimal = Nothing
            Dim taxAmt As Decimal = Nothing
            Dim CustomerCT As Decimal = Nothing
            Dim total As Decimal = Nothing
            ' Remove(0, 1) needs at least one character in each box, and the rest must convert
            ' with CSng; otherwise an exception is raised and the Catch below shows its message.
            total = CDec(CSng(TextBox46.Text.Remove(0, 1)) + CSng(TextBox47.Text.Remove(0, 1)) + CSng(TextBox43.Text.Remove(0, 1)) + CSng(TextBox45.Text.Remove(0, 1)) + CSng(TextBox44.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1)))

            ' Every row is visited, and each ticked matching row overwrites TextBox48, so when
            ' several discount rows are ticked only the last one counts.
            While rowcr < Me.DataGridView1.RowCount
                If Me.DataGridView1.Rows(rowcr).Cells(0).Value = True Then
                    ' Only "折扣" matches. Any other text is skipped, and TextBox48 keeps its old
                    ' value.
                    If (Me.DataGridView1.Rows(rowcr).Cells(1).Value = "折扣") Or (Me.DataGridView1.Rows(rowcr).Cells(1).Value = "折扣") Then
                        ' Cell 4 is a percent applied to the base plus extra charges, for example
                        ' 10 / 100 * (200 + 50) = 25.
                        TextBox48.Text = CSng(Me.DataGridView1.Rows(rowcr).Cells(4).Value) / 100 * (CSng(total) + CSng(TextBox52.Text.Remove(0, 1)))
                    End If
                End If
                rowcr = rowcr + 1
            End While
            ' Continuing the example, 200 + 50 - 25 = 225, and TextBox42 then adds the tax in
            ' TextBox50 to that.
            CustomerCT = CDec(CSng(total) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1)))
            TextBox42.Text = CSng(CustomerCT) + CSng(TextBox50.Text.Remove(0, 1))
            ' The balance is the customer total less TextBox41, for example 243 - 100 = 143.
            TextBox40.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(TextBox41.Text.Remove(0, 1))

        Catch ex As Exception

            ' Boxes already written before the failure keep their new values.
            MsgBox(ex.Message)

        End Try
        '-----------------------end count InCoStotal and customer-------------------------------------------------------------------------------------------------------------------
    End Sub


    ''' <summary>
    ''' Reads the kind of charge from cell 2 (Discount reads cell 1), the basis from cell 3, the
    ''' sign from cell 5 and the amount or percent from cell 4. Ticking a row applies it and
    ''' unticking reverses it.
    ''' </summary>
    Private Sub ChargesCalculations()

        '-----------------------count charges----------------------------------------------------------------------------------------------
        If Me.DataGridView1.RowCount = 0 Then Exit Sub
        Dim I As Int32 = Nothing
        ' Both branches of the body end in Exit Sub, and rows are read through CurrentRow rather
        ' than I, so the body acts once on the current row.
        While (I < Me.DataGridView1.RowCount)
            Dim IncoStotal As Decimal = Nothing
            Dim SubArr As Decimal = Nothing


            ' The same six-box base total as in Discount, so a box that won't convert raises an
            ' exception to the caller here, since there is no Catch.
            IncoStotal = CDec(CSng(TextBox46.Text.Remove(0, 1)) + CSng(TextBox47.Text.Remove(0, 1)) + CSng(TextBox43.Text.Remove(0, 1)) + CSng(TextBox45.Text.Remove(0, 1)) + CSng(TextBox44.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1)))
            If (Me.DataGridView1.CurrentRow.Cells(0).Value = False) Then
                Me.DataGridView1.CurrentRow.Cells(0).Value = True
                If (Me.DataGridView1.CurrentRow.Cells(2).Value = "折扣") Then
                    ' The discount is pct / 100 * (base + extras), for example 10 / 100 * (200 +
                    ' 50) = 25, and the total becomes 250 - 25 = 225.
                    TextBox48.Text = CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) / 100 * (CSng(IncoStotal) + CSng(TextBox52.Text.Remove(0, 1)))
                    TextBox42.Text = CSng(IncoStotal) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                    TextBox40.Text = TextBox42.Text
                    Exit Sub
                End If
                If (Me.DataGridView1.CurrentRow.Cells(2).Value = "税金") Then
                    SubArr = CDec(CSng(IncoStotal) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1)))
                    ' The tax is a percent of the discounted subtotal, for example 8 / 100 * 225 =
                    ' 18, giving a total of 243. It is not recomputed if the discount changes
                    ' later.
                    TextBox50.Text = CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) / 100 * CSng(SubArr) '=currentRow tax and offdiccount
                    Dim TotalAmount As Single = CSng(SubArr) + CSng(TextBox50.Text.Remove(0, 1))
                    TextBox42.Text = TotalAmount
                    TextBox40.Text = TotalAmount
                    Exit Sub
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            ' A per-day charge adds amount times TextBox34 to the extras, for
                            ' example 30 * 3 = 90, and the total is rebuilt as extras plus base.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(IncoStotal)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            ' The minus case lowers only TextBox42 by amount times TextBox34 and
                            ' leaves TextBox52 unchanged.
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            ' A per-use charge adds the amount once, with no TextBox34 multiplier.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(IncoStotal)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            ' Minus per-use charges are kept in TextBox52 as a negative
                            ' contribution, unlike the per-day minus case.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(IncoStotal)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                ' A row of any other kind, basis or sign only has its tick set, and the totals
                ' stay as they were.
                Exit Sub
            End If
            '***done
            'subtracr fields
            If Me.DataGridView1.CurrentRow.Cells(0).Value = True Then
                ' Unticking reverses the change that ticking made, adjusting the current TextBox42
                ' rather than rebuilding it from the base.
                Me.DataGridView1.CurrentRow.Cells(0).Value = False

                If (Me.DataGridView1.CurrentRow.Cells(2).Value = "税金") Then
                    TextBox50.Text = 0
                    SubArr = CDec(CSng(IncoStotal) + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1)))
                    ' The tax removed is recomputed from the current base, extras and discount, so
                    ' it matches the amount added only if those are unchanged since ticking.
                    ' TextBox40 is not updated in this case.
                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) / 100 * CSng(SubArr)
                    Exit Sub
                End If
                If (Me.DataGridView1.CurrentRow.Cells(2).Value = "折扣" Or (Me.DataGridView1.CurrentRow.Cells(2).Value = "折扣")) Then
                    TextBox48.Text = 0
                    ' The discount is added back as a fresh pct / 100 * (base + extras), not by
                    ' reading the old TextBox48, which has just been cleared.
                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + (CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) / 100) * (CSng(IncoStotal) + CSng(TextBox52.Text.Remove(0, 1)))

                    Exit Sub
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            ' This mirrors the tick case, removing amount times TextBox34 from
                            ' both the extras and the total.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            ' The per-day minus case only touched TextBox42, so only TextBox42 is
                            ' restored.
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            ' This removes the per-use amount from both the extras and the total.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            ' This restores a per-use minus amount to both the extras and the
                            ' total.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox40.Text = TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                ' Unticking a row that matches none of the cases above only clears the tick.
                Exit Sub
            End If
            '***
            I = I + 1
        End While

        '-----------------------End Count charges----------------------------------------------------------------------------------------------

    End Sub





#End Region


End Class
