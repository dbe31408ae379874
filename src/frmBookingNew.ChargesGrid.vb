' Keeps a booking's charge totals in step with a grid of optional charge rows. Clicking the grid
' first works out a fuel amount. It then ticks or unticks the current row and applies that row's
' amount in steps to the extras, discount, tax and total boxes. ChargesTax, Tax and Discount
' instead rebuild those boxes from every ticked row. All shared state lives in the form's text
' boxes: figures are read by dropping each box's first character and written back as plain
' numbers, so each method works from what the previous one left there.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class frmBookingNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' As used below, TextBox52 holds the extras total, TextBox48 the discount and TextBox50 the
    ''' tax. TextBox42 and TextBox40 hold totals, TextBox34 is the multiplier for per-day rows, and
    ''' TextBox41 is subtracted from TextBox42 to give TextBox40 outside the click handler.
    ''' </summary>
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Grid columns are read as 0 = tick flag, 1 = item name, 2 = item type, 3 = basis, 4 = amount
    ''' or percent, and 5 = sign. The handler adjusts totals relative to their current values
    ''' instead of rebuilding them.
    ''' </summary>
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click

        ' An empty grid has no current row, and every step below reads CurrentRow.
        If DataGridView1.RowCount = 0 Then Exit Sub


        ' Only the 预付 option yields a nonzero fuel amount in TextBox63. If ComboBox7 holds text
        ' other than the five listed, TextBox63 keeps its earlier value.
        If ComboBox8.Text = "预付" Then

            If ComboBox7.Text = "汽油" Then
                ' With TextBox62 = 4, TextBox59 = 60 and TextBox65 = 1.5, this gives 4 × 5 × 1.5 =
                ' 30, which is then formatted as currency with two decimals in the current
                ' culture.
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox65.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If
            If ComboBox7.Text = "柴油" Then
                TextBox63.Text = CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox64.Text)
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If

            If ComboBox7.Text = "其它" Then
                TextBox63.Text = 0
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If
            If ComboBox7.Text = "纯电动" Then
                TextBox63.Text = 0
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If
            If ComboBox7.Text = "混动" Then
                TextBox63.Text = 0
                TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
            End If
        Else
            TextBox63.Text = 0
            TextBox63.Text = FormatCurrency(TextBox63.Text, 2, TriState.True)
        End If

        Dim D As Integer = 0


        ' Both halves of the loop body read CurrentRow rather than row D, so D only counts passes.
        ' Every matched item type ends the handler with Return.
        Do Until D >= DataGridView1.RowCount

            Dim F, X As Decimal
            F = 0
            X = 0
            ' F is the base total of six fields, each with its first character dropped. An empty
            ' field makes Remove(0, 1) throw, which is shown and ends the click before any tick.
            Try
                F = CSng(TextBox46.Text.Remove(0, 1)) + CSng(TextBox47.Text.Remove(0, 1)) + CSng(TextBox43.Text.Remove(0, 1)) + CSng(TextBox45.Text.Remove(0, 1)) + CSng(TextBox44.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1))
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End Try

            ' The flag is flipped before the type is tested. A row whose type matches nothing
            ' below is therefore already True when the next If checks it.
            If DataGridView1.CurrentRow.Cells(0).Value = False Then
                DataGridView1.CurrentRow.Cells(0).Value = True

                If DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then

                    ' A 折扣 row holds a percentage of the base plus extras. For example, rate 10
                    ' with F = 500 and extras = 100 gives 60.
                    TextBox48.Text = CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100 * ((F) + CSng(TextBox52.Text.Remove(0, 1)))
                    TextBox42.Text = F + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                    TextBox40.Text = TextBox42.Text
                    Return
                End If


                If DataGridView1.CurrentRow.Cells(2).Value = "税金" Then

                    ' Tax is charged on the amount after discount: X is base plus extras minus
                    ' discount, and the tax is the row's percentage of X added on top.
                    X = F + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                    TextBox50.Text = CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100 * X
                    TextBox42.Text = X + CSng(TextBox50.Text.Remove(0, 1))
                    TextBox40.Text = X + CSng(TextBox50.Text.Remove(0, 1))
                    Return
                End If

                ' A per-day row with sign "+" adds rate × TextBox34 to the extras, so 50 × 3 adds
                ' 150. The total is then rebuilt as extras plus F.
                If DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + F
                            TextBox40.Text = TextBox42.Text
                            Return
                        End If
                    End If
                End If
                ' The "-" per-day case subtracts from the running total only and leaves TextBox52
                ' as it was.
                If DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text))
                            TextBox40.Text = TextBox42.Text
                            Return
                        End If
                    End If
                End If

                ' Per-use rows apply the amount once, with no multiplier. Both signs update
                ' TextBox52 and rebuild the total from it.
                If DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + F
                            TextBox40.Text = TextBox42.Text
                            Return
                        End If
                    End If
                End If
                If DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox42.Text = CSng(TextBox52.Text.Remove(0, 1)) + F
                            TextBox40.Text = TextBox42.Text
                            Return
                        End If
                    End If

                End If

            End If






            ' Unticking reverses what ticking applied, using the same row values. The result only
            ' matches if TextBox34 and the other inputs have not changed since the tick.
            If DataGridView1.CurrentRow.Cells(0).Value = True Then

                DataGridView1.CurrentRow.Cells(0).Value = False



                If DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            ' This undoes the per-day "+" tick by removing rate × TextBox34 from
                            ' both the extras and the running total.
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox40.Text = TextBox42.Text
                            Return
                        End If
                    End If
                End If
                If DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value) * CSng(TextBox34.Text)
                            TextBox40.Text = TextBox42.Text
                            Return
                        End If
                    End If
                End If
                If DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox40.Text = TextBox42.Text
                            Return
                        End If
                    End If
                End If
                If DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            TextBox52.Text = CSng(TextBox52.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + CSng(DataGridView1.CurrentRow.Cells(4).Value)
                            TextBox40.Text = TextBox42.Text
                            Return
                        End If
                    End If
                End If
                If DataGridView1.CurrentRow.Cells(2).Value = "税金" Then


                    ' The tax box is cleared, and the percentage is recomputed on the current
                    ' after-discount amount and taken off the total. The amount removed equals the
                    ' amount added only if F, extras and discount are unchanged.
                    TextBox50.Text = 0
                    X = F + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) - (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100 * X)
                    TextBox40.Text = TextBox42.Text
                    Return
                End If

                If DataGridView1.CurrentRow.Cells(2).Value = "折扣" Or DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then

                    ' The discount box is cleared and the discount, recomputed from F plus extras,
                    ' is added back to the total.
                    TextBox48.Text = 0
                    TextBox42.Text = CSng(TextBox42.Text.Remove(0, 1)) + (CSng(DataGridView1.CurrentRow.Cells(4).Value) / 100) * (F + CSng(TextBox52.Text.Remove(0, 1)))
                    TextBox40.Text = TextBox42.Text
                    Return
                End If

            End If

            ' This is reached only when the current row's type matched none of the cases in either
            ' half.
            D = D + 1
        Loop

    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Rows are striped by index parity: even rows get AntiqueWhite and odd rows get
        ' PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
        Try
            Dim Ss As Integer = 0
            Dim Z As Single = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click

        RateCalculations()

    End Sub
    ''' <summary>
    ''' Rebuilds the extras total from scratch over every ticked row, then recomputes the net, the
    ''' total and TextBox40. Any conversion error shows a message and skips the remaining
    ''' assignments.
    ''' </summary>
    Private Sub ChargesTax()
        Try
            Dim D As Integer = 0
            Dim T As Integer = 0
            Dim A As Integer = 0
            Dim F, X As Decimal
            F = 0
            X = 0

            Dim ItemType As String
            Dim Total As Decimal
            Total = 0
            Dim Discount As Decimal
            Discount = 0
            ' The base total is the same six-field sum that the click handler uses as F.
            Total = CSng(TextBox46.Text.Remove(0, 1)) + CSng(TextBox47.Text.Remove(0, 1)) + CSng(TextBox43.Text.Remove(0, 1)) + CSng(TextBox45.Text.Remove(0, 1)) + CSng(TextBox44.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1))

            Do Until D >= DataGridView1.RowCount

                If DataGridView1.Rows(D).Cells(0).Value = True Then
                    Dim A1, A2 As VariantType
                    Dim Z As Single

                    Dim Vr As String
                    Dim Vr2 As String
                    Vr = DataGridView1.Rows(D).Cells(1).Value
                    Vr2 = "Tax"
                    Dim Vr4 = "tax"
                    A1 = InStr(Vr, Vr2)
                    A2 = InStr(Vr, Vr4)



                    ' InStr returns 0 when the name lacks the text, and VariantType.Empty is 0, so
                    ' this picks ticked rows with neither "Tax" nor "tax" in the name and a sign
                    ' other than "-". Types are matched against "Per Day" and "Fixed" here, not
                    ' the labels the click handler uses.
                    If A1 = VariantType.Empty And A2 = VariantType.Empty And DataGridView1.Rows(D).Cells(5).Value <> "-" Then
                        ItemType = "Charges"
                        If DataGridView1.Rows(D).Cells(2).Value = "Per Day" Then
                            ' The multiplier is converted with CInt here, so a fractional
                            ' TextBox34 is rounded before multiplying.
                            F = F + CSng(DataGridView1.Rows(D).Cells(4).Value) * CInt(TextBox34.Text)
                        End If
                        If DataGridView1.Rows(D).Cells(2).Value = "Fixed" Then
                            F = F + CSng(DataGridView1.Rows(D).Cells(4).Value)
                        End If
                    End If

                End If
                ' TextBox52 is written on every pass, so it ends as the full sum. If the grid is
                ' empty, TextBox52 keeps its previous text.
                TextBox52.Text = F
                D = D + 1
            Loop
            ' The net is base plus extras minus the discount box, and the total adds the tax box
            ' as it currently stands.
            Discount = Total + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
            TextBox42.Text = Discount + CSng(TextBox50.Text.Remove(0, 1))
            TextBox40.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(TextBox41.Text.Remove(0, 1))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Recomputes the tax from ticked rows whose name contains "Tax" or "tax". It reads TextBox52
    ''' and TextBox48, so it reflects whatever ChargesTax and Discount last wrote there.
    ''' </summary>
    Private Sub Tax()

        Try
            Dim D As Integer = 0
            Dim T As Integer = 0
            Dim A As Integer = 0
            Dim F, X As Decimal
            F = 0
            X = 0

            Dim ItemType As String
            Dim Total As Decimal
            Total = 0
            Dim Discount As Decimal
            Discount = 0
            Total = CSng(TextBox46.Text.Remove(0, 1)) + CSng(TextBox47.Text.Remove(0, 1)) + CSng(TextBox43.Text.Remove(0, 1)) + CSng(TextBox45.Text.Remove(0, 1)) + CSng(TextBox44.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1))

            Do Until D >= DataGridView1.RowCount

                If DataGridView1.Rows(D).Cells(0).Value = True Then
                    Dim A1, A2 As VariantType
                    Dim Z As Single

                    Dim Vr As String
                    Dim Vr2 As String
                    Vr = DataGridView1.Rows(D).Cells(1).Value
                    Vr2 = "Tax"
                    Dim Vr4 = "tax"
                    A1 = InStr(Vr, Vr2)
                    A2 = InStr(Vr, Vr4)
                    ' The net is recalculated only for ticked rows. If no row is ticked, Discount
                    ' stays 0 and the total below becomes just the tax box.
                    Discount = Total + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
                    If A1 > 0 Or A2 > 0 Then
                        ItemType = "Tax"
                        ' Each matching row overwrites TextBox50, so with several tax rows the
                        ' last ticked one wins. For example, a net of 600 at 13 gives 78.
                        TextBox50.Text = CSng(DataGridView1.Rows(D).Cells(4).Value) / 100 * Discount
                    End If

                End If
                D = D + 1
            Loop

            TextBox42.Text = Discount + CSng(TextBox50.Text.Remove(0, 1))
            TextBox40.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(TextBox41.Text.Remove(0, 1))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Sets the discount from ticked rows whose name is exactly "Discount" or "discount", then
    ''' recomputes the net, the total and TextBox40.
    ''' </summary>
    Private Sub Discount()

        Try

            Dim D As Integer = 0
            Dim T As Integer = 0
            Dim A As Integer = 0

            Dim X, F As Decimal
            X = 0
            F = 0
            Dim ItemType As String
            Dim Total, NetAmount As Decimal
            Total = 0

            NetAmount = 0

            Total = CSng(TextBox46.Text.Remove(0, 1)) + CSng(TextBox47.Text.Remove(0, 1)) + CSng(TextBox43.Text.Remove(0, 1)) + CSng(TextBox45.Text.Remove(0, 1)) + CSng(TextBox44.Text.Remove(0, 1)) + CSng(TextBox63.Text.Remove(0, 1))

            Do Until A >= DataGridView1.RowCount

                If DataGridView1.Rows(A).Cells(0).Value = True Then
                    ' This is an exact match, unlike the containment test in Tax, so a name such
                    ' as "Discount 10%" is not picked up.
                    If DataGridView1.Rows(A).Cells(1).Value = "Discount" Or DataGridView1.Rows(A).Cells(1).Value = "discount" Then

                        ' The discount is a percentage of base plus extras, and a later matching
                        ' row overwrites an earlier one. For example, rate 10 on 500 + 100 gives
                        ' 60.
                        TextBox48.Text = CSng(DataGridView1.Rows(A).Cells(4).Value) / 100 * (Total + CSng(TextBox52.Text.Remove(0, 1)))
                    End If
                End If
                A = A + 1
            Loop

            ' The net and total are computed even when no discount row is ticked, using whatever
            ' TextBox48 already holds.
            NetAmount = Total + CSng(TextBox52.Text.Remove(0, 1)) - CSng(TextBox48.Text.Remove(0, 1))
            TextBox42.Text = NetAmount + CSng(TextBox50.Text.Remove(0, 1))
            TextBox40.Text = CSng(TextBox42.Text.Remove(0, 1)) - CSng(TextBox41.Text.Remove(0, 1))

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub


End Class
