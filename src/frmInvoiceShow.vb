' Lists invoices in one grid and the payments of the selected invoice in a second grid, both
' filled from table adapters into a shared typed dataset. Load enables toolbar buttons from the
' permission codes of the logged-in user, fills invoices and loads payments for the current
' invoice row. Clicking an invoice reloads its payments, and the delete handlers refill the grids
' afterwards so the two stay in step. Other buttons search, open related dialogs, or export either
' grid to an Excel file. Each adapter call is followed by closing that adapter's connection.
Option Explicit On
Option Strict Off

Imports Microsoft.Office.Interop

Public Class frmInvoiceShow

    ''' <summary>
    ''' Maps a permission code to the toolbar buttons it unlocks, for example 208 enables buttons 3,
    ''' 4, 10 and 11. Codes 205, 206, 210 and 212 have no case here, so they enable nothing.
    ''' </summary>
    Private Sub EnableMenu(ByVal i As Integer)
        Select Case i
            Case 211
                ToolStripButton1.Enabled = True
                ToolStripButton6.Enabled = True
            Case 209
                ToolStripButton2.Enabled = True
            Case 208
                ToolStripButton3.Enabled = True
                ToolStripButton4.Enabled = True
                ToolStripButton10.Enabled = True
                ToolStripButton11.Enabled = True
            Case 207
                ToolStripButton8.Enabled = True
                ToolStripButton12.Enabled = True
        End Select
    End Sub

    Private Sub frmInvoiceShow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Permission As String
        Dim i As Integer
        ' The permission list is read from a label on the login form and must be comma-delimited
        ' with a leading and trailing comma, because each code is searched for as ",code,".
        Permission = frmLogin.Label3.Text
        For i = 205 To 212
            ' With Permission ",207,211," the code 207 matches ",207," and 211 matches ",211,", so
            ' buttons 8, 12, 1 and 6 are enabled. The commas stop 21 from matching inside 211.
            If InStr(1, Permission, "," & i & ",", vbTextCompare) > 0 Then
                EnableMenu(i)
            Else

            End If
        Next
        Me.InvoiceTableAdapter.Fill(Me.ECar2011DataSet.Invoice)
        InvoiceTableAdapter.Connection.Close()
        ' The payment query needs a current invoice row, so it is skipped when the invoice grid is
        ' empty.
        If DataGridView1.Rows.Count > 0 Then
            ' Cell 2 is InvoiceNr. On load, payments are filtered by invoice number, the same as
            ' on a grid click.
            Me.PaymentTableAdapter.FillByNr(Me.ECar2011DataSet.Payment, DataGridView1.CurrentRow.Cells(2).Value)
            PaymentTableAdapter.Connection.Close()
        Else

        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' CurrentRow is read below, so an empty grid is rejected first.
        If DataGridView1.Rows.Count = 0 Then
            Dim msgStr As String
            msgStr = "内容为空!"
            MsgBox(msgStr, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If
        Dim MyResult As System.Object
        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete.
        MyResult = MsgBox("你是否确定删除该项记录?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message")
        If MyResult = MsgBoxResult.Yes Then
            ' The invoice is deleted by its id in column 0, while its payments are deleted by the
            ' invoice number in column 2. Both values come from the same current row before Fill
            ' rebinds the grid.
            Me.InvoiceTableAdapter.DeleteQuery(CDec(DataGridView1.CurrentRow.Cells(0).Value))
            Me.PaymentTableAdapter.DeleteQueryByNr(CStr(DataGridView1.CurrentRow.Cells(2).Value))
            MsgBox("删除成功", MsgBoxStyle.Exclamation, "Message")
            Me.InvoiceTableAdapter.Fill(Me.ECar2011DataSet.Invoice)
            InvoiceTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        Try
            ' Payments are matched by the invoice number in column 2 of the clicked row. If there
            ' is no current row, the exception lands in the empty general catch and the payment
            ' grid keeps its previous contents.
            Me.PaymentTableAdapter.FillByNr(Me.ECar2011DataSet.Payment, DataGridView1.CurrentRow.Cells(2).Value)
            PaymentTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        frmPayment1.ShowDialog()
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        ' Works on the selected payment row in the second grid and on the selected invoice row in
        ' the first grid.
        If DataGridView2.Rows.Count = 0 Then
            Dim msgStr As String
            msgStr = "内容为空!"
            MsgBox(msgStr, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If
        Dim MyResult As System.Object
        MyResult = MsgBox("你是否确定删除该项记录?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message")
        If MyResult = MsgBoxResult.Yes Then
            Try
                ' The invoice and agreement updates take column 4 of the payment row, so they run
                ' before the payment row is deleted. The invoice is keyed by invoice number
                ' (column 2) and the agreement by column 1 of the invoice row.
                Me.InvoiceTableAdapter.UpdateQueryCancel(DataGridView2.CurrentRow.Cells(4).Value, DataGridView1.CurrentRow.Cells(2).Value)
                Me.AgreementTableAdapter.UpdatePaymentCancel(DataGridView2.CurrentRow.Cells(4).Value, DataGridView1.CurrentRow.Cells(1).Value)
                Me.PaymentTableAdapter.DeleteQuery(CDec(DataGridView2.CurrentRow.Cells(0).Value))
            Catch ex As System.Data.DBConcurrencyException
                ' A concurrency error only shows its message. Execution then continues to the
                ' success message and the refresh, while any other exception leaves the handler
                ' before that point.
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
                Exit Sub
            End Try
            MsgBox("删除成功", MsgBoxStyle.Exclamation, "Message")
            ' The invoice number is captured before the invoice table is refilled, because Fill
            ' rebinds the grid and can move CurrentRow. The payments are then reloaded for the
            ' same invoice the user was working on.
            Dim invoiceNr As Object = DataGridView1.CurrentRow.Cells(2).Value
            Me.InvoiceTableAdapter.Fill(Me.ECar2011DataSet.Invoice)
            InvoiceTableAdapter.Connection.Close()
            Me.PaymentTableAdapter.FillByNr(Me.ECar2011DataSet.Payment, invoiceNr)
            PaymentTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Rows alternate colours by index parity: row 0 is AntiqueWhite, row 1 PowderBlue, row 2
        ' AntiqueWhite again.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
    End Sub

    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.Aquamarine
        Else
            e.CellStyle.BackColor = Color.Azure
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The combo text selects which query runs, and each If is checked on its own. Text that
        ' matches no option does nothing, and the search text box is passed as the only filter
        ' value.
        If ToolStripComboBox1.Text = "全部" Then
            InvoiceTableAdapter.Fill(ECar2011DataSet.Invoice)
            InvoiceTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "合同编号" Then
            InvoiceTableAdapter.FillByAgreementNr(ECar2011DataSet.Invoice, ToolStripTextBox1.Text)
            InvoiceTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "客户名称" Then
            InvoiceTableAdapter.FillByBillto(ECar2011DataSet.Invoice, ToolStripTextBox1.Text)
            InvoiceTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "状态" Then
            ' This option fills the Agreement table of the dataset rather than Invoice, so the
            ' invoice grid is left as it was.
            AgreementTableAdapter.FillByStatus(ECar2011DataSet.Agreement, ToolStripTextBox1.Text)
            AgreementTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "手机" Then
            InvoiceTableAdapter.FillByCell(ECar2011DataSet.Invoice, ToolStripTextBox1.Text)
            InvoiceTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "付款单编号" Then
            InvoiceTableAdapter.FillByInvoiceNr(ECar2011DataSet.Invoice, ToolStripTextBox1.Text)
            InvoiceTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "时间" Then
            ' The date option takes no text filter here and hands the search to a separate dialog.
            frmInvoiceShowDate.ShowDialog()
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Declared outside the Try so that Finally can quit Excel whichever way the block exits.
        ' Cancelling the dialog exits before Excel is created, so nothing is quit in that case.
        Dim ExcelApp As Excel.Application = Nothing
        Try
            Dim saveFileDialog As New SaveFileDialog()
            saveFileDialog.Filter = "Excel(.xls)|*.xls"
            If saveFileDialog.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If
            Dim fileStr As String = saveFileDialog.FileName

            ExcelApp = New Excel.Application

            ' DisplayAlerts off lets SaveCopyAs write over an existing file without prompting.
            ExcelApp.DisplayAlerts = False
            ExcelApp.Workbooks.Add(True)
            ExcelApp.Visible = False
            With ExcelApp
                Dim i, j As Integer
                For i = 0 To DataGridView1.Columns.Count - 1
                    ' Excel cells are 1-based and row 1 holds the headers, so grid column i goes
                    ' to Excel column i+1.
                    .Cells(1, i + 1) = Me.DataGridView1.Columns(i).HeaderText
                Next
                For i = 0 To DataGridView1.Rows.Count - 1
                    For j = 0 To DataGridView1.Columns.Count - 1
                        ' Grid cell (column 0, row 0) lands in Excel cell (2, 1), just below the
                        ' header row.
                        .Cells(i + 2, j + 1) = Me.DataGridView1(j, i).Value.ToString()
                    Next
                Next
                ' SaveCopyAs writes the unsaved workbook to the chosen path, and Finally then
                ' quits Excel.
                .Workbooks(1).SaveCopyAs(fileStr)
            End With
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Finally
            If ExcelApp IsNot Nothing Then
                ExcelApp.Quit()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same export steps as the invoice export, applied to the payment grid.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        Dim ExcelApp As Excel.Application = Nothing
        Try
            Dim saveFileDialog As New SaveFileDialog()
            saveFileDialog.Filter = "Excel(.xls)|*.xls"
            If saveFileDialog.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If
            Dim fileStr As String = saveFileDialog.FileName

            ExcelApp = New Excel.Application

            ExcelApp.DisplayAlerts = False

            ExcelApp.Workbooks.Add(True)
            ExcelApp.Visible = False
            With ExcelApp
                Dim i, j As Integer
                For i = 0 To DataGridView2.Columns.Count - 1
                    .Cells(1, i + 1) = Me.DataGridView2.Columns(i).HeaderText
                Next
                For i = 0 To DataGridView2.Rows.Count - 1
                    For j = 0 To DataGridView2.Columns.Count - 1
                        .Cells(i + 2, j + 1) = Me.DataGridView2(j, i).Value.ToString()
                    Next
                Next
                .Workbooks(1).SaveCopyAs(fileStr)
            End With
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Finally
            If ExcelApp IsNot Nothing Then
                ExcelApp.Quit()
            End If
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        frmInvoicePrint.ShowDialog()
    End Sub

    Private Sub frmInvoiceShow_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Releases the form and its components as it closes.
        Me.Dispose()
    End Sub
End Class
