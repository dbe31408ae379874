' Backs a booking form's charges panel. Lookup combo boxes are refilled from eCommDBCall
' collections, and a customer search runs the fill query picked in ComboBox5. Entered customer and
' date fields are mirrored into second controls, and ticking rows in DataGridView1 adjusts the
' money totals. Those totals are kept as text in boxes that the grid click handler, ChargesTax and
' Tax all read and rewrite: six fee boxes summed as oldtotal, TextBox52 for extra charges,
' TextBox48 for the discount, TextBox50 for tax, TextBox42 for the running total and TextBox40
' beside it. Each routine recomputes from whatever those boxes hold at that moment, so the order
' of ticks and calls changes the figures.
Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns an array holding each index 0 to total - 1 exactly once, in random order. It does
    ''' this by drawing from a pool that shrinks by one on each pass. For example, with total 3 the
    ''' pool starts as {0,1,2}. Drawing 1 gives Sequence(0) = 1 and the pool becomes {0,2}. Drawing
    ''' 0 gives Sequence(1) = 0 and leaves {2}, so the result is {1,0,2}. With total 0 both arrays
    ''' are empty, the loops do not run, and an empty array is returned.
    ''' </summary>
    Function GetRandomSequence(ByVal total As Integer) As Integer()
        Dim i, RndNum As Integer
        Dim Hit, Sequence(), Dummy(), UpperBound As Integer
        Dim RndGen As New System.Random()

        ReDim Dummy(total - 1)
        ReDim Sequence(total - 1)

        For i = 0 To total - 1
            Dummy(i) = i
        Next i

        UpperBound = total - 1
        For Hit = 0 To total - 1
            ' Random.Next excludes its upper bound, so UpperBound + 1 lets the last live pool slot
            ' be drawn.
            RndNum = RndGen.Next(0, UpperBound + 1)
            Sequence(Hit) = Dummy(RndNum)
            ' Moving the last live entry into the drawn slot keeps the unused values packed in
            ' Dummy(0..UpperBound), so no value is drawn twice.
            Dummy(RndNum) = Dummy(UpperBound)
            UpperBound = UpperBound - 1
        Next Hit

        GetRandomSequence = Sequence
    End Function

    ''' <summary>
    ''' Clearing ComboBox3 first keeps repeated calls from stacking duplicate entries; one entry is
    ''' added per GYSLaiY in the collection, using its MC value.
    ''' </summary>
    Public Sub DepositMethodShow()

        Me.ComboBox3.Items.Clear()
        Dim ECH As New eCommDBCall
        Dim GYSLYColl As Collection
        GYSLYColl = ECH.ShowGYSLY
        For Each GYSLY As GYSLaiY In GYSLYColl
            Me.ComboBox3.Items.Add(GYSLY.MC)
        Next

    End Sub

    ''' <summary>
    ''' Lists repair shop names in ComboBox2; RLShow does the same for ComboBox1, each running its
    ''' own ShowRepairShop query.
    ''' </summary>
    Public Sub PLShow()
        Me.ComboBox2.Items.Clear()
        Dim ECH As New eCommDBCall
        Dim RepShopColl As Collection
        RepShopColl = ECH.ShowRepairShop
        For Each RepShop As RepairShop In RepShopColl
            Me.ComboBox2.Items.Add(RepShop.RepairShopName)
        Next

    End Sub

    Public Sub RLShow()
        Me.ComboBox1.Items.Clear()
        Dim ECH As New eCommDBCall
        Dim RepShopColl As Collection
        RepShopColl = ECH.ShowRepairShop
        For Each RepShop As RepairShop In RepShopColl
            Me.ComboBox1.Items.Add(RepShop.RepairShopName)
        Next
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Runs the Customer fill query that matches the caption selected in ComboBox5, passing
    ''' TextBox18's text as the search value. Text that matches none of the five captions runs no
    ''' query and leaves the Customer table as it was. Each fill is followed by closing the
    ''' adapter's connection. Any failure is shown in a message box instead of propagating.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            If Me.ComboBox5.Text = "客户编号" Then
                Me.CustomerTableAdapter.FillByKH(Me.ECar2011DataSet1.Customer, Me.TextBox18.Text)
                Me.CustomerTableAdapter.Connection.Close()
            End If
            If Me.ComboBox5.Text = "联系人" Then
                Me.CustomerTableAdapter.FillByMC(Me.ECar2011DataSet1.Customer, Me.TextBox18.Text)
                Me.CustomerTableAdapter.Connection.Close()

            End If
            If Me.ComboBox5.Text = "手机号" Then
                Me.CustomerTableAdapter.FillByPHONE(Me.ECar2011DataSet1.Customer, Me.TextBox18.Text)
                Me.CustomerTableAdapter.Connection.Close()
            End If
            If Me.ComboBox5.Text = "License" Then
                Me.CustomerTableAdapter.FillByLicence(Me.ECar2011DataSet1.Customer, Me.TextBox18.Text)
                Me.CustomerTableAdapter.Connection.Close()
            End If
            If Me.ComboBox5.Text = "客户名称" Then
                Me.CustomerTableAdapter.FillByFirstName(Me.ECar2011DataSet1.Customer, Me.TextBox18.Text)
                Me.CustomerTableAdapter.Connection.Close()
            End If

        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Error")
        End Try

    End Sub
    ''' <summary>
    ''' This and the handlers below copy a field into its second control on every change, so the
    ''' copy follows each keystroke or date pick.
    ''' </summary>
    Private Sub ContractTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContractTextBox.TextChanged
        Me.TextBox8.Text = Me.ContractTextBox.Text
    End Sub
    Private Sub CustomerNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerNameTextBox.TextChanged
        Me.TextBox9.Text = Me.CustomerNameTextBox.Text
    End Sub
    Private Sub AgeDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgeDateTimePicker.ValueChanged
        Me.DateTimePicker1.Value = Me.AgeDateTimePicker.Value
    End Sub
    Private Sub DPhoneTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DPhoneTextBox.TextChanged
        Me.TextBox10.Text = Me.DPhoneTextBox.Text
    End Sub
    Private Sub LicenceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenceTextBox.TextChanged
        Me.TextBox11.Text = Me.LicenceTextBox.Text
    End Sub

    Private Sub MDateDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MDateDateTimePicker.ValueChanged
        Me.DateTimePicker2.Value = Me.MDateDateTimePicker.Value
    End Sub

    ''' <summary>
    ''' Refills the Vehicle table with TextBox6's text as the query argument on every text change,
    ''' so typing a value runs one query per character.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged

        Me.VehicleTableAdapter.Fill(Me.ECar2011DataSet.Vehicle, Me.TextBox6.Text)
        Me.VehicleTableAdapter.Connection.Close()

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Toggles the tick on the grid's current row and applies that row's charge to the totals.
    ''' Column 2 gives the charge type, column 3 must read "总额" for the per-day and per-use cases,
    ''' column 4 holds the amount or percentage, and column 5 the sign. The loop body runs at most
    ''' once, because every path leaves through Exit Sub or the Exit Do at the end.
    ''' </summary>
    Private Sub DataGridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.Click

        Dim irow As Integer
        If Me.DataGridView1.RowCount = 0 Then Exit Sub
        Do While irow < Me.DataGridView1.RowCount
            Dim oldtotal As Decimal = 0
            Dim taxAmount As Decimal = 0
            Try
                ' The first character of each amount box is stripped before conversion, so every
                ' box must carry a one-character prefix. An empty box throws; the error is shown
                ' and the click stops, so no row is ticked and no total is written.
                oldtotal = CSng(Me.TextBox46.Text.Remove(0, 1)) + CSng(Me.TextBox47.Text.Remove(0, 1)) + CSng(Me.TextBox43.Text.Remove(0, 1)) + CSng(Me.TextBox45.Text.Remove(0, 1)) + CSng(Me.TextBox44.Text.Remove(0, 1)) + CSng(Me.TextBox63.Text.Remove(0, 1))
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Error")
                Exit Sub
            End Try

            ' Ticking branch. A row whose values match no case here stays ticked and falls through
            ' to the check below, which unticks it again, so it ends unticked with the totals
            ' unchanged.
            If Me.DataGridView1.CurrentRow.Cells(0).Value = False Then
                Me.DataGridView1.CurrentRow.Cells(0).Value = True
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then
                    ' The discount is column 4 as a percentage of the fees plus extras. For
                    ' example, a rate of 10 with fees of 500 and extras of 100 gives 10 / 100 ×
                    ' 600 = 60.
                    Me.TextBox48.Text = CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) / 100 * (CSng(oldtotal) + CSng(Me.TextBox52.Text.Remove(0, 1)))
                    Me.TextBox42.Text = (CSng(oldtotal) + CSng(Me.TextBox52.Text.Remove(0, 1))) - CSng(Me.TextBox48.Text.Remove(0, 1))
                    Me.TextBox40.Text = Me.TextBox42.Text
                    Exit Sub
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                    ' Tax is taken on the current taxable base; with a rate of 5 on a base of 540,
                    ' TextBox50 receives 27.
                    taxAmount = (CSng(oldtotal) + CSng(Me.TextBox52.Text.Remove(0, 1))) - CSng(Me.TextBox48.Text.Remove(0, 1))
                    Me.TextBox50.Text = CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) / 100 * CSng(taxAmount)
                    Dim Tax1 As Single
                    Tax1 = (CSng(taxAmount) + CSng(Me.TextBox50.Text.Remove(0, 1)))
                    Me.TextBox42.Text = Tax1
                    Me.TextBox40.Text = Tax1
                    Exit Sub
                End If
                ' A per-day "+" charge is multiplied by TextBox34 and added to the extras, and the
                ' total is then rebuilt as extras plus fees; for example, 30 × 3 adds 90.
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            Me.TextBox52.Text = CSng(Me.TextBox52.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) * CSng(Me.TextBox34.Text)
                            Me.TextBox42.Text = CSng(Me.TextBox52.Text.Remove(0, 1)) + CSng(oldtotal)
                            Me.TextBox40.Text = Me.TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                ' A per-day "-" charge is taken straight off the running total; the extras box is
                ' not touched.
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            Me.TextBox42.Text = CSng(Me.TextBox42.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) * CSng(Me.TextBox34.Text)
                            Me.TextBox40.Text = Me.TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                ' A per-use charge counts once, with no multiplier: "+" adds it to the extras and
                ' rebuilds the total.
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            Me.TextBox52.Text = CSng(Me.TextBox52.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            Me.TextBox42.Text = CSng(Me.TextBox52.Text.Remove(0, 1)) + CSng(oldtotal)
                            Me.TextBox40.Text = Me.TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                ' A per-use "-" charge lowers the extras and rebuilds the total from them.
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            Me.TextBox52.Text = CSng(Me.TextBox52.Text) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            Me.TextBox42.Text = CSng(Me.TextBox52.Text) + CSng(oldtotal)
                            Me.TextBox40.Text = Me.TextBox42.Text
                            Exit Sub
                        End If
                    End If


                End If

            End If

            ' Unticking branch. Each case undoes the matching ticking step, using the same
            ' multiplier for per-day rows.
            If Me.DataGridView1.CurrentRow.Cells(0).Value = True Then
                Me.DataGridView1.CurrentRow.Cells(0).Value = False
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            Me.TextBox52.Text = CSng(Me.TextBox52.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) * CSng(Me.TextBox34.Text)
                            Me.TextBox42.Text = CSng(Me.TextBox42.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) * CSng(Me.TextBox34.Text)
                            Me.TextBox40.Text = Me.TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按天计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            Me.TextBox42.Text = CSng(Me.TextBox42.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) * CSng(Me.TextBox34.Text)
                            Me.TextBox40.Text = Me.TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "+" Then
                            Me.TextBox52.Text = CSng(Me.TextBox52.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            Me.TextBox42.Text = CSng(Me.TextBox42.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            Me.TextBox40.Text = Me.TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "按次计费" Then
                    If Me.DataGridView1.CurrentRow.Cells(3).Value = "总额" Then
                        If Me.DataGridView1.CurrentRow.Cells(5).Value = "-" Then
                            Me.TextBox52.Text = CSng(Me.TextBox52.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            Me.TextBox42.Text = CSng(Me.TextBox42.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value)
                            Me.TextBox40.Text = Me.TextBox42.Text
                            Exit Sub
                        End If
                    End If
                End If
                ' Unticking tax clears TextBox50 and takes the rate's share of a freshly computed
                ' base off the total.
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "税金" Then
                    Me.TextBox50.Text = 0
                    taxAmount = (CSng(oldtotal) + CSng(Me.TextBox52.Text.Remove(0, 1))) - CSng(Me.TextBox48.Text.Remove(0, 1))
                    Me.TextBox42.Text = CSng(Me.TextBox42.Text.Remove(0, 1)) - CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) / 100 * CSng(taxAmount)
                    Me.TextBox40.Text = Me.TextBox42.Text
                    Exit Sub
                End If
                ' Unticking the discount clears TextBox48 and adds the rate's share of fees plus
                ' extras back to the total.
                If Me.DataGridView1.CurrentRow.Cells(2).Value = "折扣" Or Me.DataGridView1.CurrentRow.Cells(2).Value = "折扣" Then
                    Me.TextBox48.Text = 0
                    Me.TextBox42.Text = CSng(Me.TextBox42.Text.Remove(0, 1)) + CSng(Me.DataGridView1.CurrentRow.Cells(4).Value) / 100 * (CSng(oldtotal) + CSng(Me.TextBox52.Text.Remove(0, 1)))
                    Me.TextBox40.Text = Me.TextBox42.Text
                    Exit Sub
                End If
            End If
            Exit Do
        Loop

    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Row parity picks the shading: row 0 and other even rows get AntiqueWhite, odd rows get
        ' PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

        Try
            Dim i As Integer = 0
            Dim interest As Single = 0.0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call RateCalculations()


    End Sub

    ''' <summary>
    ''' Rebuilds the extras in TextBox52 from every ticked row whose column 1 lacks "税金" and whose
    ''' sign is not "-". A per-day row adds its amount times the whole number in TextBox34, and a
    ''' per-use row adds its amount once. The totals are then reset from the tax box.
    ''' </summary>
    Private Sub ChargesTax()
        Try

            Dim irow As Integer = 0
            Dim intCST As Integer = 0
            Dim intTax As Integer = 0
            Dim taxAmount As Decimal = 0
            Dim tax1 As Decimal = 0
            Dim ItemName As String
            Dim oldtotal As Decimal = 0
            Dim oldtax As Decimal = 0

            oldtotal = CSng(Me.TextBox46.Text) + CSng(Me.TextBox47.Text) + CSng(Me.TextBox43.Text) + CSng(Me.TextBox45.Text) + CSng(Me.TextBox44.Text) + CSng(Me.TextBox63.Text)

            Do While irow < Me.DataGridView1.RowCount

                If Me.DataGridView1.Rows(irow).Cells(0).Value = True Then

                    Dim ItemNameA As VariantType
                    Dim ItemNameB As VariantType

                    Dim invalue As String = CStr(Me.DataGridView1.Rows(irow).Cells(1).Value)

                    Dim ItemNametax As String = "税金"
                    Dim ItemNametax1 As String = "税金"

                    ' InStr returns 0 when the text is absent and a 1-based position otherwise, so
                    ' comparing to Nothing at the next test means "not found".
                    ItemNameA = InStr(invalue, ItemNametax)
                    ItemNameB = InStr(invalue, ItemNametax1)


                    If ItemNameA = Nothing And ItemNameB = Nothing And Me.DataGridView1.Rows(irow).Cells(5).Value <> "-" Then
                        ItemName = "其它费用"
                        If Me.DataGridView1.Rows(irow).Cells(2).Value = "按天计费" Then
                            ' CInt rounds TextBox34 to a whole number with banker's rounding, so
                            ' "2.5" counts as 2 days here, while the click handler uses CSng and
                            ' keeps the fraction.
                            taxAmount += CSng(Me.DataGridView1.Rows(irow).Cells(4).Value) * CInt(Me.TextBox34.Text)
                        End If
                        If Me.DataGridView1.Rows(irow).Cells(2).Value = "按次计费" Then
                            taxAmount += CSng(Me.DataGridView1.Rows(irow).Cells(4).Value)
                        End If

                    End If

                End If

                ' TextBox52 is rewritten on every pass, ticked or not, so after the loop it holds
                ' the full sum. With no rows the loop does not run and the box keeps its earlier
                ' value.
                Me.TextBox52.Text = taxAmount
                irow += 1
            Loop

            ' oldtax stays 0 throughout, so TextBox42 receives the tax value read from TextBox50.
            Me.TextBox42.Text = CSng(oldtax) + CSng(Me.TextBox50.Text.Remove(0, 1))
            Me.TextBox40.Text = CSng(Me.TextBox42.Text.Remove(0, 1)) - CSng(Me.TextBox41.Text.Remove(0, 1))

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Computes the tax from the taxable base and rebuilds the total from it. TextBox40 is then set
    ''' to that total less the amount in TextBox41.
    ''' </summary>
    Private Sub Tax()
        Try

            Dim irow As Integer = 0
            Dim intCST As Integer = 0
            Dim intTax As Integer = 0
            Dim taxAmount As Decimal = 0
            Dim tax1 As Decimal = 0
            Dim ItemName As String
            Dim oldtotal As Decimal = 0
            Dim oldtax As Decimal = 0

            oldtotal = CSng(Me.TextBox46.Text.Remove(0, 1)) + CSng(Me.TextBox47.Text.Remove(0, 1)) + CSng(Me.TextBox43.Text.Remove(0, 1)) + CSng(Me.TextBox45.Text.Remove(0, 1)) + CSng(Me.TextBox44.Text.Remove(0, 1)) + CSng(Me.TextBox63.Text.Remove(0, 1))

            ' The taxable base is the fees plus the extra charges minus the discount, for example
            ' 500 + 100 - 60 = 540.
            tax1 = (CSng(oldtotal) + CSng(Me.TextBox52.Text.Remove(0, 1))) - CSng(Me.TextBox48.Text.Remove(0, 1))

            Do While intTax < Me.DataGridView1.RowCount

                If Me.DataGridView1.Rows(intTax).Cells(0).Value = True Then

                    Dim ItemNameA As VariantType
                    Dim ItemNameB As VariantType

                    Dim invalue As String = CStr(Me.DataGridView1.Rows(intTax).Cells(1).Value)

                    Dim ItemNametax As String = "税金"
                    Dim ItemNametax1 As String = "税金"

                    ItemNameA = InStr(invalue, ItemNametax)
                    ItemNameB = InStr(invalue, ItemNametax1)

                    ' When several ticked rows mention "税金", each overwrites TextBox50, so the
                    ' last one in grid order sets the tax. With none ticked, the earlier tax value
                    ' is kept.
                    If ItemNameA > 0 Or ItemNameB > 0 Then
                        ItemName = "税金"
                        ' The row's column 4 is a percentage of the base; for example, 5 / 100 ×
                        ' 540 gives 27.
                        Me.TextBox50.Text = CSng(Me.DataGridView1.Rows(intTax).Cells(4).Value) / 100 * CSng(tax1)
                    End If

                End If

                intTax += 1
            Loop

            Me.TextBox42.Text = CSng(tax1) + CSng(Me.TextBox50.Text.Remove(0, 1))

            Me.TextBox40.Text = CSng(Me.TextBox42.Text.Remove(0, 1)) - CSng(Me.TextBox41.Text.Remove(0, 1))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub



End Class
