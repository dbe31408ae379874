' Shows the YCD sheets in a bound grid and detail panel, and lets the user record return values
' for the selected sheet, search, export to Excel, delete, and open the pickup and print dialogs.
' Reads and writes go through YcdTableAdapter1; saving, deleting and cancelling then refill
' ECar2011DataSet1.YCD so the grid and bound controls show the database again, and the adapter's
' connection is closed afterwards. Return editing is a mode: ToolStripButton2 shows the save and
' cancel buttons and turns on the fuel stepper, Button1 saves through UpdateQuery, and Button2
' discards the edits by refilling. Fuel levels are kept as text in TextBox59 and TextBox8; their
' TextChanged handlers choose one of thirteen images for 0 to 12, and the handler for TextBox8
' also decides which stepper buttons are enabled.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class frmYCDShow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the YCDID of the sheet shown. Button1 and ToolStripButton8 refuse to act while it is
    ''' empty, and they convert it with CInt to use as the key.
    ''' </summary>
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Pickup fuel level as text, 0 to 12. Button7 and Button8 step it, and PictureBox3 shows its
    ''' gauge.
    ''' </summary>
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Steps TextBox8 down by one. TextBox8_TextChanged disables it at 0.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' Steps TextBox8 up by one. TextBox8_TextChanged disables it at 12.
    ''' </summary>
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Return fuel level as text. It is the third argument to UpdateQuery and drives PictureBox4.
    ''' </summary>
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox

    Private Sub frmYCDShow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every sheet. Each Fill in this form is followed by closing the adapter's
        ' connection, so no connection stays open between clicks.
        Me.YcdTableAdapter1.Fill(Me.ECar2011DataSet1.YCD)
        YcdTableAdapter1.Connection.Close()
        ' No permission code covers this screen, so its toolbar is open to every user.
        ToolStripButton1.Enabled = True
        ToolStripButton2.Enabled = True
        ToolStripButton3.Enabled = True
        ToolStripButton8.Enabled = True
    End Sub

    Private Sub YCDBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YCDBindingSource.CurrentChanged
        ' Mono raises this before the bindings show the record, and keeps a selection under an emptied
        ' text, so picking that item again changed nothing.
        For Each b As Binding In BindingContext(YCDBindingSource).Bindings
            ' ReadValue copies the current record's field into the control before the combo check,
            ' so the check sees the new text and not the previous record's.
            b.ReadValue()
            If TypeOf b.Control Is ComboBox AndAlso b.Control.Text = "" Then CType(b.Control, ComboBox).SelectedIndex = -1
        Next
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmYanCheDan.ShowDialog()
        ' Disposed once closed, so the next pickup opens a blank sheet.
        frmYanCheDan.Dispose()
        ' Refill so that a sheet added in the dialog appears in the grid.
        YcdTableAdapter1.Fill(ECar2011DataSet1.YCD)
        YcdTableAdapter1.Connection.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Enters return mode. Button1 saves and Button2 cancels, and both end the mode by hiding
        ' themselves again.
        Button1.Visible = True
        Button2.Visible = True
        ' A sheet not yet returned has no return fuel level; it starts from the pickup level.
        If TextBox8.Text = "" Then TextBox8.Text = TextBox59.Text
        ' The stepper is turned on only in return mode. The call below then narrows which of the
        ' two buttons stays enabled.
        Button5.Enabled = True
        Button6.Enabled = True
        ' Turns the up button off at 12 and the down button off at 0.
        TextBox8_TextChanged(sender, e)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Without a YCDID there is no sheet to update, so nothing is written.
        If TextBox10.Text = "" Then
            MsgBox("内容为空!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
            Exit Sub
        End If
        ' The return (H) values of the sheet shown, by its YCDID.
        YcdTableAdapter1.UpdateQuery(TextBox7.Text, TextBox4.Text, TextBox8.Text, ComboBox2.Text, ComboBox4.Text, ComboBox5.Text, ComboBox7.Text, ComboBox9.Text, ComboBox11.Text, ComboBox13.Text, ComboBox15.Text, ComboBox17.Text, ComboBox63.Text, ComboBox61.Text, ComboBox59.Text, ComboBox57.Text, ComboBox55.Text, ComboBox51.Text, ComboBox49.Text, ComboBox47.Text, ComboBox95.Text, ComboBox93.Text, ComboBox91.Text, ComboBox89.Text, ComboBox87.Text, ComboBox85.Text, ComboBox83.Text, ComboBox81.Text, ComboBox79.Text, ComboBox21.Text, ComboBox23.Text, ComboBox25.Text, ComboBox27.Text, ComboBox29.Text, ComboBox39.Text, ComboBox37.Text, ComboBox31.Text, ComboBox35.Text, ComboBox33.Text, ComboBox41.Text, ComboBox77.Text, ComboBox75.Text, ComboBox45.Text, ComboBox43.Text, ComboBox19.Text, "已还车", CInt(TextBox10.Text))
        ' UpdateQuery writes the fixed status text "已还车" (returned) together with the return
        ' values, so every save marks the sheet returned. The reload then lets the grid show the
        ' new status.
        YcdTableAdapter1.Fill(ECar2011DataSet1.YCD)
        YcdTableAdapter1.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
        MsgBox("保存成功。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Reloading drops the unsaved return values.
        YcdTableAdapter1.Fill(ECar2011DataSet1.YCD)
        YcdTableAdapter1.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Modal. Control returns here when the print form closes. Button3 does the same.
        frmfrmYCDPrint.ShowDialog()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The filter is chosen by the exact combo text: all, contract number, plate number or
        ' customer name. With any other text the table is left as it is and only the connection is
        ' closed.
        If ToolStripComboBox1.Text = "全部" Then
            YcdTableAdapter1.Fill(ECar2011DataSet1.YCD)
        End If
        If ToolStripComboBox1.Text = "合同编号" Then
            YcdTableAdapter1.FillByHTBH(ECar2011DataSet1.YCD, ToolStripTextBox1.Text)
        End If
        If ToolStripComboBox1.Text = "车牌号" Then
            YcdTableAdapter1.FillBySN(ECar2011DataSet1.YCD, ToolStripTextBox1.Text)
        End If
        If ToolStripComboBox1.Text = "客户名称" Then
            YcdTableAdapter1.FillByName(ECar2011DataSet1.YCD, ToolStripTextBox1.Text)
        End If
        YcdTableAdapter1.Connection.Close()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub DataTable1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable1DataGridView.CellContentClick

    End Sub

    Private Sub DataTable1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataTable1DataGridView.CellFormatting '处理表格显示 隔行 不同颜色显示
        ' Stripes by RowIndex parity: rows 0, 2 and 4 get AntiqueWhite, and rows 1, 3 and 5 get
        ' PowderBlue. Because the colour is decided each time a cell is formatted, the stripes
        ' follow the displayed order.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else : e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    '将表格的数据添加到Excel表中

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim CEstart As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim svfd As SaveFileDialog = New SaveFileDialog
            svfd.Filter = "Excel(.xls)|*.xls"
            ' Cancelling exits before Excel is started, so CEstart is still Nothing when Finally
            ' runs.
            If svfd.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
            Dim fn As String = svfd.FileName

            CEstart = New Microsoft.Office.Interop.Excel.Application
            CEstart.DisplayAlerts = False
            '禁止Excel弹出窗口
            CEstart.Workbooks.Add(True)
            '增加Excel表
            CEstart.Visible = False
            '设置Excel表不可见
            Dim i, j As Integer
            ' Excel cells are 1-based. Grid column i goes to sheet column i + 1, and row 1 holds
            ' the headers.
            For i = 0 To (Me.DataTable1DataGridView.Columns.Count - 1)
                '添加表头
                CEstart.Cells(1, i + 1) = Me.DataTable1DataGridView.Columns(i).HeaderText
            Next
            ' Grid row i lands on sheet row i + 2, below the header. For example, grid row 0,
            ' column 3 goes to cell (2, 4).
            For i = 0 To Me.DataTable1DataGridView.Rows.Count - 1
                For j = 0 To Me.DataTable1DataGridView.Columns.Count - 1
                    '数据写入到Excel表中
                    CEstart.Cells(i + 2, j + 1) = Me.DataTable1DataGridView.Item(j, i).Value.ToString
                Next j
            Next i
            ' SaveCopyAs writes the workbook to the chosen path, then the Finally block quits
            ' Excel.
            CEstart.Workbooks(1).SaveCopyAs(fn)
            '另存为
        Catch DBCExp As DBConcurrencyException
            MsgBox(DBCExp.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        Catch ExDB As Exception
            '捕获任何消息
            MsgBox(ExDB.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        Finally
            ' Runs after success and after any caught error, so the hidden Excel instance is told
            ' to quit either way. It is skipped when Excel was never created.
            If CEstart IsNot Nothing Then
                CEstart.Quit()
            End If
        End Try
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim reply As Object
        Dim Msg As String
        If TextBox10.Text = "" Then
            Msg = "内容为空!"
            MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
            Exit Sub
        End If
        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete.
        reply = MsgBox("您是否确定删除该项记录?", MsgBoxStyle.YesNo _
            + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Message")
        If reply = MsgBoxResult.Yes Then
            Dim id As Integer
            Try
                ' If the text is not a number or is outside Integer range, the two exceptions
                ' below are raised. In both cases the message is shown and nothing is deleted.
                id = CInt(TextBox10.Text)
            Catch ex As InvalidCastException
                MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
                Exit Sub
            Catch ex As OverflowException
                MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
                Exit Sub
            End Try
            YcdTableAdapter1.DeleteQuery(id)
            YcdTableAdapter1.Fill(ECar2011DataSet1.YCD)
            YcdTableAdapter1.Connection.Close()
            MsgBox("删除成功。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        frmfrmYCDPrint.ShowDialog()
    End Sub

    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
        ' The text must match exactly. Text such as "05", or any value outside 0 to 12, leaves the
        ' previous image in place.
        If TextBox59.Text = "1" Then
            PictureBox3.Image = My.Resources._01
        End If
        If TextBox59.Text = "0" Then
            PictureBox3.Image = My.Resources._00
        End If
        If TextBox59.Text = "2" Then
            PictureBox3.Image = My.Resources._021
        End If
        If TextBox59.Text = "3" Then
            PictureBox3.Image = My.Resources._031
        End If
        If TextBox59.Text = "4" Then
            PictureBox3.Image = My.Resources._041
        End If
        If TextBox59.Text = "5" Then
            PictureBox3.Image = My.Resources._05
        End If
        If TextBox59.Text = "6" Then
            PictureBox3.Image = My.Resources._06
        End If
        If TextBox59.Text = "7" Then
            PictureBox3.Image = My.Resources._07
        End If
        If TextBox59.Text = "8" Then
            PictureBox3.Image = My.Resources._08
        End If
        If TextBox59.Text = "9" Then
            PictureBox3.Image = My.Resources._09
        End If
        If TextBox59.Text = "10" Then
            PictureBox3.Image = My.Resources._10
        End If
        If TextBox59.Text = "11" Then
            PictureBox3.Image = My.Resources._11
        End If
        If TextBox59.Text = "12" Then
            PictureBox3.Image = My.Resources._12
        End If
    End Sub

    ''' <summary>
    ''' Does two jobs: it gates the stepper buttons from the numeric value, then picks the gauge
    ''' image from the exact text, the same way TextBox59_TextChanged does.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        Try
            ' A negative value is clamped to "0". Setting Text re-enters this handler, which runs
            ' completely for 0 before the outer call goes on, now reading "0".
            If CInt(TextBox8.Text) < 0 Then
                TextBox8.Text = "0"
                Button5.Enabled = False
            End If
            If CInt(TextBox8.Text) > 0 Then
                Button6.Enabled = True

            End If
            ' This test comes after the > 0 test so that the up button ends disabled at 12. For
            ' example, stepping from 11 to 12: > 0 enables Button6, then this block turns it off
            ' and leaves Button5 on.
            If CInt(TextBox8.Text) = 12 Then
                Button5.Enabled = True
                Button6.Enabled = False

            End If
            If CInt(TextBox8.Text) = 0 Then
                Button6.Enabled = True
                Button5.Enabled = False
            End If
            ' From 1 to 11 both buttons end enabled. Above 12 only Button6 is set, and Button5
            ' keeps its previous state.
            If CInt(TextBox8.Text) > 0 AndAlso CInt(TextBox8.Text) < 12 Then
                Button5.Enabled = True
            End If
        Catch DBCExp As DBConcurrencyException
        Catch ex As Exception
        End Try
        ' Runs even when the text is not a number, because conversion errors are swallowed above.
        ' Such text changes neither the buttons nor the image.
        If TextBox8.Text = "1" Then
            PictureBox4.Image = My.Resources._01
        End If
        If TextBox8.Text = "0" Then
            PictureBox4.Image = My.Resources._00
        End If
        If TextBox8.Text = "2" Then
            PictureBox4.Image = My.Resources._021
        End If
        If TextBox8.Text = "3" Then
            PictureBox4.Image = My.Resources._031
        End If
        If TextBox8.Text = "4" Then
            PictureBox4.Image = My.Resources._041
        End If
        If TextBox8.Text = "5" Then
            PictureBox4.Image = My.Resources._05
        End If
        If TextBox8.Text = "6" Then
            PictureBox4.Image = My.Resources._06
        End If
        If TextBox8.Text = "7" Then
            PictureBox4.Image = My.Resources._07
        End If
        If TextBox8.Text = "8" Then
            PictureBox4.Image = My.Resources._08
        End If
        If TextBox8.Text = "9" Then
            PictureBox4.Image = My.Resources._09
        End If
        If TextBox8.Text = "10" Then
            PictureBox4.Image = My.Resources._10
        End If
        If TextBox8.Text = "11" Then
            PictureBox4.Image = My.Resources._11
        End If
        If TextBox8.Text = "12" Then
            PictureBox4.Image = My.Resources._12
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' No bounds are applied here. Values outside 0 to 12 get no new image from
        ' TextBox59_TextChanged.
        TextBox59.Text = CStr(CInt(TextBox59.Text) + 1)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox59.Text = CStr(CInt(TextBox59.Text) - 1)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' The conversion round-trip normalises the text, so "05" becomes "6". The resulting
            ' TextChanged then updates the buttons and the image.
            TextBox8.Text = CStr(CInt(TextBox8.Text) + 1)
        Catch ex As InvalidCastException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        Catch ex As OverflowException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            TextBox8.Text = CStr(CInt(TextBox8.Text) - 1)
        Catch ex As InvalidCastException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        Catch ex As OverflowException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        End Try
    End Sub

    Private Sub frmYCDShow_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Releases the form and its controls as it closes, so this instance cannot be shown again.
        Me.Dispose()
    End Sub


End Class
