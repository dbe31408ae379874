' Shows reservation records in a grid bound to a typed dataset, and lets the user delete the
' current row or export the grid to an Excel workbook. Loading and deleting both refill the
' Reservation table through the table adapter and then close its connection, so the grid shows the
' database contents after each change. Export reads from the grid, not the dataset.
Imports System.ComponentModel
Public Class frmReservationShow

    Private Sub frmReservationShow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReservationTableAdapter.Fill(Me.ECar2011DataSet1.Reservation)
        Me.ReservationTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()

    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        ' With no rows there is nothing to delete, so the user is warned and the handler returns
        ' before the current row is read.
        If DataGridView1.Rows.Count = 0 Then
            Dim aa As String
            aa = "内容为空!"
            MsgBox(aa, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If
        Dim ans
        ' DefaultButton2 makes No the default choice, so pressing Enter does not delete.
        ans = MsgBox("你是否确定要删除该项记录?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message")
        If ans = MsgBoxResult.Yes Then
            ' The first cell of the current row is passed as the key to DeleteQuery, so the grid's
            ' first column must hold that key.
            Me.ReservationTableAdapter.DeleteQuery(DataGridView1.CurrentRow.Cells(0).Value)
            MsgBox("删除成功。", MsgBoxStyle.Exclamation, "Message")
            ' Refilling after the delete drops the removed row from the dataset and the grid.
            Me.ReservationTableAdapter.Fill(Me.ECar2011DataSet1.Reservation)
            Me.ReservationTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If


    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Dim vExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim mySaveFileDialog As New SaveFileDialog
            mySaveFileDialog.Filter = "Excel(.xls)|*.xls"
            If mySaveFileDialog.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If

            Dim fileName As String = mySaveFileDialog.FileName

            vExcel = New Microsoft.Office.Interop.Excel.Application

            vExcel.DisplayAlerts = False
            vExcel.Workbooks.Add(True) '本机装了office后开启
            vExcel.Visible = False

            Dim col As Integer
            Dim rows As Integer

            For col = 0 To Me.DataGridView1.Columns.Count - 1
                ' Excel cells are 1-based, so grid column 0 goes to sheet column 1, and headers
                ' fill row 1.
                vExcel.Cells(1, col + 1) = Me.DataGridView1.Columns.Item(col).HeaderText
            Next

            For rows = 0 To Me.DataGridView1.Rows.Count - 1
                For col = 0 To Me.DataGridView1.Columns.Count - 1
                    ' Grid row r goes to sheet row r + 2, so grid row 0 lands in row 2, just under
                    ' the headers.
                    vExcel.Cells(rows + 2, col + 1) = Me.DataGridView1.Item(col, rows).Value.ToString
                    Debug.Print(Me.DataGridView1.Item(col, rows).Value.ToString)
                Next
            Next
            ' SaveCopyAs writes the workbook to the chosen path while the open workbook stays
            ' unsaved. With DisplayAlerts off, Quit does not prompt about it.
            vExcel.Workbooks(1).SaveCopyAs(fileName)
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")

        Finally
            ' vExcel stays Nothing if the dialog was cancelled or Excel could not be started, so
            ' Quit runs only when an instance exists.
            If vExcel IsNot Nothing Then
                vExcel.Quit()
            End If
        End Try

    End Sub

    Private Sub frmReservationShow_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        '清理窗体资源
        MyBase.Dispose()
    End Sub
End Class
