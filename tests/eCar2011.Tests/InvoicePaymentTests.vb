Imports System.Windows.Forms
Imports Xunit
Imports eCar2011.My.MyProject

''' <summary>frmInvoiceShow with frmPayment1 and frmInvoiceShowDate, frmPaymentsList with frmPaymentsListDate, against the SQL Server stand-in.</summary>
<Collection("db")>
Public Class InvoicePaymentTests
    ''' <summary>
    ''' The StandIn comes from the "db" collection fixture, which xUnit passes to the constructor,
    ''' so every class in that collection shares one database; each test therefore works on numbers
    ''' of its own.
    ''' </summary>
    Private ReadOnly Db As StandIn

    Public Sub New(db As StandIn)
        Me.Db = db
        ' Every permission code from 0 to 238 in the comma form the screens read: Range(0, 239)
        ' joined with ",," and wrapped in commas gives ",0,,1,,2,…,,238,", so each code n appears
        ' as ",n,".
        Forms.frmLogin.Label3.Text = "," & String.Join(",,", Enumerable.Range(0, 239)) & ","
    End Sub

    ''' <summary>An invoice of its own (agreement "A" + number) with a balance of 500, dated dateOn.</summary>
    Private Function AddInvoice(dateOn As Date) As String
        ' The first 10 of the GUID's 32 hex digits make the invoice number; the agreement number
        ' is "A" plus the same digits, a pairing that AddPayment and the tests below rely on.
        Dim nr As String = Guid.NewGuid().ToString("N").Substring(0, 10)
        ' Payments start at 0 and BalanceDue equals AmountDue at 500; @p0, @p1 and @p2 take the
        ' extra arguments in order.
        Exec(db, "INSERT INTO Invoice (AgreementNr, InvoiceNr, Billto, DateOn, Payments, AmountDue, BalanceDue) VALUES (@p0, @p1, '王五', @p2, 0, 500, 500)", "A" & nr, nr, dateOn)
        Return nr
    End Function

    Private Sub AddPayment(invoiceNr As String, dateOn As Date)
        ' Each payment is 100 in cash; the invoice number need not belong to any invoice, since
        ' the payment-list tests add payments without one.
        Exec(db, "INSERT INTO Payment (InvoiceNr, DateOn, PaymentType, PaymentAmount, AgreementNr) VALUES (@p0, @p1, '现金', 100, @p2)", invoiceNr, dateOn, "A" & invoiceNr)
    End Sub

    ''' <summary>
    ''' Values come from each row's bound DataRowView, not from the formatted cell text, so dates
    ''' and numbers keep their types; every row must be bound to a DataRowView.
    ''' </summary>
    Private Shared Function Column(grid As DataGridView, name As String) As List(Of Object)
        Dim values As New List(Of Object)
        For Each row As DataGridViewRow In grid.Rows
            values.Add(CType(row.DataBoundItem, DataRowView)(name))
        Next
        Return values
    End Function

    ''' <summary>Opens the invoice list searched by the invoice number, so that invoice is the current row.</summary>
    Private Function OpenOn(nr As String) As eCar2011.frmInvoiceShow
        ' My.Forms hands back the default instance, and once a Close has disposed it, the next
        ' access builds a new one, so each test starts from a fresh form.
        Dim f = Forms.frmInvoiceShow
        f.Show()
        ' The search field is chosen before ToolStripButton5 runs the search with the typed
        ' number.
        f.ToolStripComboBox1.SelectedItem = "付款单编号"
        f.ToolStripTextBox1.Text = nr
        f.ToolStripButton5.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub PayingAnInvoiceWritesAPaymentAndLowersItsBalance()
        Dim nr As String = AddInvoice(Date.Now)
        ' The payment must lower the agreement's AmountDue as well, so a matching agreement row
        ' with 500 due is added.
        Exec(db, "INSERT INTO Agreement (AgreementNr, AmountPaid, AmountDue) VALUES (@p0, 0, 500)", "A" & nr)
        Using d As New Dialogs
            Dim f = OpenOn(nr)
            ' The handler is set only after OpenOn, so it answers the payment form that
            ' ToolStripButton6 opens and nothing opened during the search.
            d.OnDialog = Sub(p)
                             Dim pay = CType(p, eCar2011.frmPayment1)
                             pay.ComboBox4.Text = "现金"
                             pay.TextBox1.Text = "200"
                             pay.Button1.PerformClick()
                             p.Close()
                         End Sub
            f.ToolStripButton6.PerformClick()
            ' Read before Close, while the grid still holds its rows.
            Dim shown = Column(f.DataGridView2, "InvoiceNr")
            f.Close()
            Assert.Contains("付款成功", d.Messages)
            Assert.Equal(New Object() {nr}, shown)
        End Using
        ' Worked numbers: one payment of 200 against a balance of 500 leaves 500 − 200 = 300 on
        ' the invoice and the same 300 due on the agreement.
        Assert.Equal(200D, CDec(Exec(db, "SELECT PaymentAmount FROM Payment WHERE InvoiceNr = @p0 AND AgreementNr = @p1", nr, "A" & nr)))
        Assert.Equal(300D, CDec(Exec(db, "SELECT BalanceDue FROM Invoice WHERE InvoiceNr = @p0", nr)))
        Assert.Equal(300D, CDec(Exec(db, "SELECT AmountDue FROM Agreement WHERE AgreementNr = @p0", "A" & nr)))
    End Sub

    <Fact>
    Public Sub WithNoInvoiceListedThereIsNothingToPay()
        ' Starts True, so the assert fails if the payment form never opens and the handler never
        ' runs.
        Dim enabled As Boolean = True
        Using d As New Dialogs
            ' A full 32-digit GUID can never equal a 10-digit invoice number, so the search lists
            ' nothing.
            Dim f = OpenOn(Guid.NewGuid().ToString("N"))
            d.OnDialog = Sub(p)
                             enabled = CType(p, eCar2011.frmPayment1).Button1.Enabled
                             p.Close()
                         End Sub
            f.ToolStripButton6.PerformClick()
            f.Close()
        End Using
        Assert.False(enabled)
    End Sub

    <Fact>
    Public Sub InvoiceDateFilterShowsOnlyInvoicesInTheRange()
        ' 31 May at 10:00 lies after the end picker's midnight, so this invoice is found only if
        ' the filter takes in the whole end day.
        Dim inside As String = AddInvoice(New Date(1991, 5, 31, 10, 0, 0))
        Dim outside As String = AddInvoice(Date.Now)
        Using d As New Dialogs
            Dim f = Forms.frmInvoiceShow
            f.Show()
            d.OnDialog = Sub(p)
                             Dim range = CType(p, eCar2011.frmInvoiceShowDate)
                             range.DateTimePicker1.Value = New Date(1991, 5, 1)
                             range.DateTimePicker2.Value = New Date(1991, 5, 31)
                             range.Button4.PerformClick()
                             p.Close()
                         End Sub
            f.ToolStripComboBox1.SelectedItem = "时间"
            f.ToolStripButton5.PerformClick()
            Dim numbers = Column(f.DataGridView1, "InvoiceNr")
            Dim dates = Column(f.DataGridView1, "DateOn")
            f.Close()
            Assert.Contains(inside, numbers)
            Assert.DoesNotContain(outside, numbers)
            ' The upper bound is 1 June because rows from late on 31 May must pass.
            Assert.All(dates, Sub(x) Assert.InRange(CDate(x), New Date(1991, 5, 1), New Date(1991, 6, 1)))
        End Using
    End Sub

    <Fact>
    Public Sub PaymentDateFilterShowsOnlyPaymentsInTheRange()
        ' Invoice numbers with no invoice row behind them; the payment list shows the payments all
        ' the same.
        Dim inside As String = Guid.NewGuid().ToString("N").Substring(0, 10)
        Dim outside As String = Guid.NewGuid().ToString("N").Substring(0, 10)
        Dim today As String = Guid.NewGuid().ToString("N").Substring(0, 10)
        ' 15 March lies inside the 1–31 March range picked below and 15 April outside it; today's
        ' payment serves the range the dialog opens with.
        AddPayment(inside, New Date(1992, 3, 15))
        AddPayment(outside, New Date(1992, 4, 15))
        AddPayment(today, Date.Now)
        Dim asOpened As List(Of Object) = Nothing
        Using d As New Dialogs
            Dim f = Forms.frmPaymentsList
            f.Show()
            d.OnDialog = Sub(p)
                             Dim range = CType(p, eCar2011.frmPaymentsListDate)
                             ' As it opens, both pickers are at now.
                             range.Button4.PerformClick()
                             ' Taken after the first filter and before the pickers change, so it
                             ' holds the list for the opening range.
                             asOpened = Column(f.DataGridView2, "InvoiceNr")
                             range.DateTimePicker1.Value = New Date(1992, 3, 1)
                             range.DateTimePicker2.Value = New Date(1992, 3, 31)
                             range.Button4.PerformClick()
                             p.Close()
                         End Sub
            f.ToolStripComboBox1.SelectedItem = "时间"
            f.ToolStripButton5.PerformClick()
            Dim numbers = Column(f.DataGridView2, "InvoiceNr")
            Dim dates = Column(f.DataGridView2, "DateOn")
            f.Close()
            Assert.Contains(inside, numbers)
            Assert.DoesNotContain(outside, numbers)
            ' These payments are dated without a time of day, so 31 March at midnight is enough as
            ' the bound here.
            Assert.All(dates, Sub(x) Assert.InRange(CDate(x), New Date(1992, 3, 1), New Date(1992, 3, 31)))
            Assert.Contains(today, asOpened)
        End Using
    End Sub

    <Fact>
    Public Sub DeletingAnInvoiceRemovesItAndItsPayments()
        Dim nr As String = AddInvoice(Date.Now)
        ' A payment under the same invoice number, to show that deleting the invoice removes its
        ' payments too.
        AddPayment(nr, Date.Now)
        Using d As New Dialogs
            Dim f = OpenOn(nr)
            ' Deletes the current invoice, the one OpenOn searched for.
            f.ToolStripButton8.PerformClick()
            Dim numbers = Column(f.DataGridView1, "InvoiceNr")
            f.Close()
            Assert.Contains("删除成功", d.Messages)
            Assert.DoesNotContain(nr, numbers)
        End Using
        Assert.Equal(0, CInt(Exec(db, "SELECT COUNT(*) FROM Invoice WHERE InvoiceNr = @p0", nr)))
        Assert.Equal(0, CInt(Exec(db, "SELECT COUNT(*) FROM Payment WHERE InvoiceNr = @p0", nr)))
    End Sub

    <Fact>
    Public Sub DeletingAPaymentGivesItsAmountBackToTheInvoice()
        Dim nr As String = AddInvoice(Date.Now)
        ' The invoice is made to look as if 100 were already paid; deleting that 100 payment must
        ' bring the balance from 400 back to 400 + 100 = 500.
        Exec(db, "UPDATE Invoice SET Payments = 100, BalanceDue = 400 WHERE InvoiceNr = @p0", nr)
        AddPayment(nr, Date.Now)
        Using d As New Dialogs
            Dim f = OpenOn(nr)
            ' A click on the invoice grid lists that invoice's payments.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, {EventArgs.Empty})
            f.ToolStripButton12.PerformClick()
            f.Close()
            Assert.Contains("删除成功", d.Messages)
        End Using
        Assert.Equal(0, CInt(Exec(db, "SELECT COUNT(*) FROM Payment WHERE InvoiceNr = @p0", nr)))
        Assert.Equal(500D, CDec(Exec(db, "SELECT BalanceDue FROM Invoice WHERE InvoiceNr = @p0", nr)))
    End Sub

    <Fact>
    Public Sub OnOpeningThePaymentGridListsOnlyTheCurrentInvoicesPayments()
        ' The latest invoice is the first row; another invoice of the same agreement has a payment too.
        Dim first As String = AddInvoice(New Date(2095, 1, 2))
        Dim other As String = Guid.NewGuid().ToString("N").Substring(0, 10)
        ' A second invoice of the same agreement, dated a day earlier so it sorts after the first.
        Exec(db, "INSERT INTO Invoice (AgreementNr, InvoiceNr, Billto, DateOn, Payments, AmountDue, BalanceDue) VALUES (@p0, @p1, '王五', @p2, 100, 500, 400)", "A" & first, other, New Date(2095, 1, 1))
        AddPayment(first, Date.Now)
        ' This payment shares the agreement number but not the invoice number; it must stay out of
        ' the grid, which shows that the grid filters by invoice.
        Exec(db, "INSERT INTO Payment (InvoiceNr, DateOn, PaymentType, PaymentAmount, AgreementNr) VALUES (@p0, @p1, '现金', 100, @p2)", other, Date.Now, "A" & first)
        Using d As New Dialogs
            Dim f = Forms.frmInvoiceShow
            f.Show()
            ' Column 2 of the invoice grid holds the invoice number.
            Dim current = f.DataGridView1.CurrentRow.Cells(2).Value
            Dim shown = Column(f.DataGridView2, "InvoiceNr")
            f.Close()
            Assert.Equal(first, current)
            ' Exactly one payment row, the first invoice's.
            Assert.Equal(New Object() {first}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub InvoicePrintShowsTheCurrentInvoiceAndItsPayments()
        Dim nr As String = AddInvoice(Date.Now)
        AddPayment(nr, Date.Now)
        Dim invoices As New List(Of Object), payments As New List(Of Object)
        Using d As New Dialogs
            Dim f = OpenOn(nr)
            d.OnDialog = Sub(p)
                             For Each source In CType(p, eCar2011.frmInvoicePrint).ReportViewer1.LocalReport.DataSources
                                 ' DataSet3 is read as the invoice rows and DataSet2 as the
                                 ' payment rows; any other source is skipped.
                                 Dim rows = If(source.Name = "DataSet3", invoices, If(source.Name = "DataSet2", payments, Nothing))
                                 If rows Is Nothing Then Continue For
                                 ' Each report data source's Value is a BindingSource whose items
                                 ' are DataRowViews.
                                 For Each row As DataRowView In CType(source.Value, BindingSource)
                                     rows.Add(row("InvoiceNr"))
                                 Next
                             Next
                             p.Close()
                         End Sub
            f.ToolStripButton3.PerformClick()
            f.Close()
        End Using
        ' Exactly one row in each, both for this invoice.
        Assert.Equal(New Object() {nr}, invoices)
        Assert.Equal(New Object() {nr}, payments)
    End Sub

    <Fact>
    Public Sub PaymentListPrintShowsThePayments()
        Dim nr As String = Guid.NewGuid().ToString("N").Substring(0, 10)
        AddPayment(nr, Date.Now)
        Dim shown As New List(Of Object)
        Using d As New Dialogs
            Dim f = Forms.frmPaymentsList
            f.Show()
            d.OnDialog = Sub(p)
                             ' Only the report's first data source is read.
                             For Each row As DataRowView In CType(CType(p, eCar2011.frmPaymentListPrint).ReportViewer1.LocalReport.DataSources(0).Value, BindingSource)
                                 shown.Add(row("InvoiceNr"))
                             Next
                             p.Close()
                         End Sub
            f.ToolStripButton3.PerformClick()
            f.Close()
        End Using
        ' Contains rather than Equal, because the list shows every payment in the shared database,
        ' other tests' included.
        Assert.Contains(nr, shown)
    End Sub
End Class
