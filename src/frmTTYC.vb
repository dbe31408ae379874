' Loads the YDXQ table of DataSet1 through YDXQTableAdapter, and the toolbar buttons refill that
' same table with different adapter queries, closing the adapter's connection after each call.
' Button1 saves the edited fields with UpdateQuery and ToolStripButton8 deletes by the TextBox1
' value. Both then refill the table so the bound controls show the database's current rows.
' ToolStripButton2 must reveal Button1 and Button2 before an edit can be saved, and Button1 hides
' them again. ToolStripButton4 copies WZDataGridView into a new Excel workbook.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Font
Imports System.Drawing.Color
Public Class frmTTYC
    Private Sub frmTTYC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.YDXQTableAdapter.Fill(Me.DataSet1.YDXQ)
        Me.YDXQTableAdapter.Connection.Close()
    End Sub
    Private Sub YDXQBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles YDXQBindingSource.CurrentChanged
        ' Mono raises this before the bindings show the record, and keeps a selection under an emptied
        ' text, so picking that item again changed nothing.
        ZRRComboBox.DataBindings("Text").ReadValue()
        ' Clearing the index when the bound text is empty leaves the combo with no selection, so
        ' choosing any item afterwards counts as a change.
        If ZRRComboBox.Text = "" Then ZRRComboBox.SelectedIndex = -1
    End Sub
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Dim excApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim mySaveFileDialog As SaveFileDialog = New SaveFileDialog()
            mySaveFileDialog.Filter = "Excel(.xls)|*.xls"
            ' Cancelling returns before Excel is started, so nothing needs cleaning up.
            If (mySaveFileDialog.ShowDialog() = DialogResult.Cancel) Then
                Exit Sub
            End If
            Dim savedFileName As String = mySaveFileDialog.FileName

            ' excApp is declared before the Try so that Finally can quit Excel whether the export
            ' succeeds or throws.
            excApp = New Microsoft.Office.Interop.Excel.Application
            ' With alerts off, Excel shows no prompts, for example when SaveCopyAs writes over an
            ' existing file.
            excApp.DisplayAlerts = False

            excApp.Workbooks.Add(True)
            excApp.Visible = False
            Dim Col, row As Integer
            For Col = 0 To WZDataGridView.Columns.Count - 1
                ' Excel cells are 1-based and row 1 holds the headers, so grid column 0 goes to
                ' Excel column 1.
                excApp.Cells(1, Col + 1) = WZDataGridView.Columns(Col).HeaderText
            Next
            For row = 0 To WZDataGridView.Rows.Count - 1
                For Col = 0 To WZDataGridView.Columns.Count - 1
                    ' Data starts one row below the headers, so grid row 0 is written to Excel row
                    ' 2. Convert.ToString turns Nothing or DBNull into an empty string.
                    excApp.Cells(row + 2, Col + 1) = Convert.ToString(WZDataGridView.Item(Col, row).Value)
                Next
            Next
            ' SaveCopyAs writes the workbook to the chosen path without saving the workbook
            ' itself.
            excApp.Workbooks(1).SaveCopyAs(savedFileName)
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Finally
            If excApp IsNot Nothing Then
                excApp.Quit()
            End If
        End Try
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Dispose()
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' The three checks are independent. Any other combo text leaves the table as it is, and
        ' "全部" ignores the search box.
        If ToolStripComboBox1.Text = "全部" Then
            Me.YDXQTableAdapter.Fill(Me.DataSet1.YDXQ)
            Me.YDXQTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "客户名称" Then
            Me.YDXQTableAdapter.FillByMC(Me.DataSet1.YDXQ, ToolStripTextBox1.Text)
            Me.YDXQTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "手机" Then
            Me.YDXQTableAdapter.FillByPhone(Me.DataSet1.YDXQ, ToolStripTextBox1.Text)
            Me.YDXQTableAdapter.Connection.Close()
        End If
    End Sub

    ''' <summary>
    ''' FillBy, FillByQX and FillByWCL each replace the rows with their own adapter query, which
    ''' takes no parameters.
    ''' </summary>
    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        Me.YDXQTableAdapter.FillBy(Me.DataSet1.YDXQ)
        Me.YDXQTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        Me.YDXQTableAdapter.FillByQX(Me.DataSet1.YDXQ)
        Me.YDXQTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        Me.YDXQTableAdapter.FillByWCL(Me.DataSet1.YDXQ)
        Me.YDXQTableAdapter.Connection.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each check clears its own error mark once it passes. The first failing check stops the
        ' save, and the buttons stay visible.
        If String.IsNullOrEmpty(TextBox3.Text) Then
            ErrorProvider1.SetError(TextBox3, "请输入手机号")
            Exit Sub
        Else
            ErrorProvider1.SetError(TextBox3, "")
        End If
        If String.IsNullOrEmpty(ZRRComboBox.Text) Then
            ErrorProvider1.SetError(ZRRComboBox, "状态不能为空")
            Exit Sub
        Else
            ErrorProvider1.SetError(ZRRComboBox, "")
        End If
        Try
            ' The arguments are the phone, status, description and TextBox1 values, in the order
            ' the query's parameters expect. TextBox1 is the same value that DeleteQuery receives.
            Me.YDXQTableAdapter.UpdateQuery(TextBox3.Text, ZRRComboBox.Text, DescriTextBox.Text, TextBox1.Text)
            Me.YDXQTableAdapter.Fill(Me.DataSet1.YDXQ)
            Me.YDXQTableAdapter.Connection.Close()
            MsgBox("修改成功.", MsgBoxStyle.Exclamation, "Message ")
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        End Try
        ' The buttons are hidden after both success and a caught failure, so a new edit needs
        ' ToolStripButton2 again.
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Button1.Visible = True
        Button2.Visible = True
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        If String.IsNullOrEmpty(TextBox1.Text) Then
            ErrorProvider1.SetError(TextBox1, "内容为空！")
            Exit Sub
        Else
            ErrorProvider1.SetError(TextBox1, "")
        End If
        Try
            ' The row or rows are chosen only by the TextBox1 value, and the table is then
            ' refilled to drop them from the bound view.
            Me.YDXQTableAdapter.DeleteQuery(TextBox1.Text)
            Me.YDXQTableAdapter.Fill(Me.DataSet1.YDXQ)
            Me.YDXQTableAdapter.Connection.Close()
            MsgBox("删除成功.", MsgBoxStyle.Exclamation, "Message ")
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        End Try
    End Sub

    Private Sub ToolStripButton16_Click(sender As Object, e As EventArgs) Handles ToolStripButton16.Click
        ' This reloads every row with the same query used on load and for "全部", discarding any
        ' filter applied earlier.
        Me.YDXQTableAdapter.Fill(Me.DataSet1.YDXQ)
        Me.YDXQTableAdapter.Connection.Close()
    End Sub
End Class
