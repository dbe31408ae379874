' Shows payment records in a grid bound to the dataset's Payment table, lets the user filter them,
' exports the grid to an Excel file, and opens print and date-filter dialogs. Load and the filter
' button both refill the same dataset table through PaymentTableAdapter, so the grid shows
' whichever query ran last. Each fill is followed by closing the adapter's connection. The export
' reads what the grid currently shows, not the database.
Imports System.ComponentModel

Public Class frmPaymentsList
    Private Sub frmPaymentsList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Fill replaces the rows of the shared Payment table, and the grid bound to it then
            ' shows those rows.
            Me.PaymentTableAdapter.Fill(Me.eCar2011DataSet.Payment)
            Me.PaymentTableAdapter.Connection.Close()

        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        ' Rows alternate in colour: even row indexes (0, 2, 4…) get AntiqueWhite and odd ones get
        ' PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Dim app As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim strfilename As String
            Dim sdg As New SaveFileDialog
            sdg.Filter = "Excel(.xls)|*.xls"

            ' 2 is DialogResult.Cancel, so dismissing the dialog ends the export before Excel is
            ' started.
            If sdg.ShowDialog = 2 Then
                Exit Sub
            End If
            strfilename = sdg.FileName

            app = New Microsoft.Office.Interop.Excel.Application
            app.DisplayAlerts = False

            ' The new workbook becomes Workbooks(1), which the cell writes below fill and which is
            ' saved at the end.
            app.Workbooks.Add(True)
            app.Visible = False
            Dim i, j As Integer
            'export the header
            For i = 0 To DataGridView2.Columns.Count - 1
                ' Excel cells are 1-based, so grid column i goes to sheet column i + 1 in row 1.
                app.Cells(1, i + 1) = DataGridView2.Columns(i).HeaderText
            Next
            'export content
            For i = 0 To DataGridView2.Rows.Count - 1
                For j = 0 To DataGridView2.Columns.Count - 1
                    ' Grid row i lands in sheet row i + 2, below the header; for example, grid row
                    ' 0 fills sheet row 2.
                    app.Cells(i + 2, j + 1) = DataGridView2.Item(j, i).Value.ToString
                    Debug.Print(DataGridView2.Item(j, i).Value.ToString)
                Next

            Next
            ' SaveCopyAs writes the file while the workbook stays open under its own name; with
            ' DisplayAlerts off, Excel shows no overwrite prompt.
            app.Workbooks(1).SaveCopyAs(strfilename)
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        Finally
            ' Quit sits in Finally so the hidden Excel instance is ended whether the export
            ' completes or throws.
            If app IsNot Nothing Then
                app.Quit()
            End If
        End Try
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        ' Closing the form raises Closing, whose handler disposes the form.
        Me.Close()
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' The combo box text picks which adapter query runs, and the text box supplies its
        ' parameter; the time option opens a date dialog instead.
        If ToolStripComboBox1.Text = "全部" Then
            Me.PaymentTableAdapter.Fill(Me.eCar2011DataSet.Payment)
            Me.PaymentTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "合同编号" Then
            Me.PaymentTableAdapter.FillByAgreementNr(Me.eCar2011DataSet.Payment, ToolStripTextBox1.Text)
            Me.PaymentTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "付款单编号" Then
            Me.PaymentTableAdapter.FillByNr(Me.eCar2011DataSet.Payment, ToolStripTextBox1.Text)
            Me.PaymentTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "付款类型" Then
            Me.PaymentTableAdapter.FillByPaymentType(Me.eCar2011DataSet.Payment, ToolStripTextBox1.Text)
            Me.PaymentTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "时间" Then
            frmPaymentsListDate.ShowDialog()
        End If
        If ToolStripComboBox1.Text = "信用卡类型" Then
            Me.PaymentTableAdapter.FillByCCT(Me.eCar2011DataSet.Payment, ToolStripTextBox1.Text)
            Me.PaymentTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "持卡人" Then
            Me.PaymentTableAdapter.FillByNOC(Me.eCar2011DataSet.Payment, ToolStripTextBox1.Text)
            Me.PaymentTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "卡号" Then
            Me.PaymentTableAdapter.FillByCCNr(Me.eCar2011DataSet.Payment, ToolStripTextBox1.Text)
            Me.PaymentTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripTextBox2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        frmPaymentListPrint.ShowDialog()
    End Sub

    Private Sub frmPaymentsList_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        MyBase.Dispose()

    End Sub
End Class
