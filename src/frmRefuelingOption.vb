''' <summary>
''' Lists refueling options from the RefulOption dataset table in a grid and handles toolbar actions
''' for adding, modifying and deleting entries. On load, and again after each delete, the table
''' adapter refills the table and then closes its connection. Add and modify open other forms
''' modally, and delete runs a query keyed on the current row's first cell. Rows are shaded
''' alternately as they are formatted.
''' </summary>
Public Class frmRefuelingOption
    Private Sub frmRefuelingOption_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.RefulOptionTableAdapter.Fill(Me.ECar2011DataSet.RefulOption)
        RefulOptionTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        frmRefuelingOptionAdd.ShowDialog()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        If DataGridView1.Rows.Count = 0 Then
            Const emptyMsg As String = "内容为空!"
            MsgBox(emptyMsg, MsgBoxStyle.Exclamation, "Message")
        Else
            frmRefuelingOptionModify.ShowDialog()
        End If
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        If DataGridView1.Rows.Count = 0 Then
            Const emptyMsg As String = "内容为空!"
            MsgBox(emptyMsg, MsgBoxStyle.Exclamation, "Message")
        Else
            Const confirmMsg As String = "您是否确定要删除该项记录?"
            ' The three style flags are separate bits, so Xor combines them like Or (16 Xor 4 Xor
            ' 256 = 276); DefaultButton2 makes No the default answer.
            Dim result As Object = MsgBox(confirmMsg, MsgBoxStyle.Critical Xor MsgBoxStyle.YesNo Xor MsgBoxStyle.DefaultButton2, "Message")
            If (result = vbYes) Then
                ' Assumes a current row exists and that its first cell converts to Integer.
                Me.RefulOptionTableAdapter.DeleteQuery(CInt(Me.DataGridView1.CurrentRow.Cells(0).Value))
                Const doneMsg As String = "删除成功。"
                MsgBox(doneMsg, MsgBoxStyle.Exclamation, "Message")
                ' Refills the table so the grid no longer shows the deleted row.
                Me.RefulOptionTableAdapter.Fill(Me.ECar2011DataSet.RefulOption)
                RefulOptionTableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Row indexes 0, 2, 4 get AntiqueWhite and 1, 3, 5 get PowderBlue.
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub frmRefuelingOption_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
