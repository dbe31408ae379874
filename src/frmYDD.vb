' Shows reservation rows from DataSet1.DataTable2 and lets the user filter, edit, delete and
' export them. Each read or write goes through DataTable2TableAdapter and is followed by closing
' its connection and, for writes, a full Fill so the grid shows the stored state. Editing is
' two-step: ToolStripButton2 reveals Button1 and Button2, and Button1 validates the text boxes,
' writes the row keyed by TextBox1 and hides them again. The status combo decides whether Button4
' can mark the reservation planned and open frmBook. TextBox3 drives a customer lookup that
' enables Button3 only for an unknown phone.
Imports Excel = Microsoft.Office.Interop.Excel

Public Class frmYDD
    Private Sub frmYDD_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The form starts with every row loaded, the same query that ToolStripButton16 reruns as a
        ' refresh.
        DataTable2TableAdapter.Fill(DataSet1.DataTable2)
        DataTable2TableAdapter.Connection.Close()
    End Sub

    Private Sub DataTable2BindingSource_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles DataTable2BindingSource.CurrentChanged
        ' Mono raises this before the bindings show the record, and keeps a selection under an emptied
        ' text, so picking that item again changed nothing.
        ZRRComboBox.DataBindings("Text").ReadValue()
        If ZRRComboBox.Text = "" Then ZRRComboBox.SelectedIndex = -1
    End Sub

    Private Sub ToolStripButton9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton9.Click
        ' Disposing closes the form. Anything typed since the last Button1 save is not written.
        Dispose()
    End Sub

    Private Sub ToolStripButton16_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton16.Click
        DataTable2TableAdapter.Fill(DataSet1.DataTable2)
        DataTable2TableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton7.Click
        ' These four buttons each replace the whole table with the result of a fixed,
        ' parameterless query, so filters never combine.
        DataTable2TableAdapter.FillByWCL(DataSet1.DataTable2)
        DataTable2TableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton10_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton10.Click
        DataTable2TableAdapter.FillByYJS(DataSet1.DataTable2)
        DataTable2TableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton13_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton13.Click
        DataTable2TableAdapter.FillByYQX(DataSet1.DataTable2)
        DataTable2TableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton11_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton11.Click
        DataTable2TableAdapter.FillByWFK(DataSet1.DataTable2)
        DataTable2TableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton5.Click
        ' The combo text must match one of the three texts exactly. Any other text leaves the
        ' table as it was. An empty search box is still passed to FillByMC or FillByPhone, and the
        ' query decides what that matches.
        If ToolStripComboBox1.Text = "全部" Then
            DataTable2TableAdapter.Fill(DataSet1.DataTable2)
            DataTable2TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "客户名称" Then
            DataTable2TableAdapter.FillByMC(DataSet1.DataTable2, ToolStripTextBox1.Text)
            DataTable2TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "手机" Then
            DataTable2TableAdapter.FillByPhone(DataSet1.DataTable2, ToolStripTextBox1.Text)
            DataTable2TableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        ' Button1 saves and Button2 closes. Button1 hides both again after any save attempt that
        ' passes validation.
        Button1.Visible = True
        Button2.Visible = True

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dispose()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The checks run in order and stop at the first failure, clearing only the errors already
        ' passed. For example, a phone with "abc" as the pickup time marks TextBox7, and TextBox8
        ' keeps whatever error it showed before.
        If String.IsNullOrEmpty(TextBox3.Text) Then
            ErrorProvider1.SetError(TextBox3, "请输入手机号")
        Else
            ErrorProvider1.SetError(TextBox3, "")
            If Not IsDate(TextBox7.Text) Then
                ErrorProvider1.SetError(TextBox7, "请输入取车时间")
            Else
                ErrorProvider1.SetError(TextBox7, "")
                If Not IsNumeric(TextBox8.Text) Then
                    ErrorProvider1.SetError(TextBox8, "请输入租期")
                Else
                    ErrorProvider1.SetError(TextBox8, "")
                    If String.IsNullOrEmpty(ZRRComboBox.Text) Then
                        ErrorProvider1.SetError(ZRRComboBox, "预订状态不能为空")
                    Else
                        ErrorProvider1.SetError(ZRRComboBox, "")

                        Try
                            ' TextBox1 is the key of the row written, and the other values go in
                            ' the order the query expects. IsNumeric accepts "2.5", which CInt
                            ' turns into 2 (3.5 would give 4). A number beyond the Integer range
                            ' fails here and lands in the general Catch.
                            DataTable2TableAdapter.UpdateQuery(CDate(TextBox7.Text), TextBox3.Text, CInt(TextBox8.Text), DescriTextBox.Text, ZRRComboBox.Text, TextBox1.Text)
                            DataTable2TableAdapter.Fill(DataSet1.DataTable2)
                            DataTable2TableAdapter.Connection.Close()
                            MsgBox("修改成功.", MsgBoxStyle.Exclamation, "Message ")
                        Catch ex As System.Data.DBConcurrencyException
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
                        End Try
                        ' The buttons are hidden after both success and failure. A failed save
                        ' therefore needs ToolStripButton2 again.
                        Button1.Visible = False
                        Button2.Visible = False
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox3.TextChanged
        ' This runs on every keystroke and on every row change, since TextBox3 is bound. Customer3
        ' refills for the current phone, which updates TextBox13 through its binding. Adding a
        ' customer is offered only while no customer has that phone: TextBox13 keeps its old ID
        ' when nothing is found, so the count of rows found decides.
        Button3.Enabled = Customer3TableAdapter.FillXZC(DataSet11.Customer3, TextBox3.Text) = 0
        Customer3TableAdapter.Connection.Close()
    End Sub

    Private Sub TextBox13_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox13.TextChanged

    End Sub

    Private Sub ZRRComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ZRRComboBox.SelectedIndexChanged

    End Sub

    Private Sub ZRRComboBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles ZRRComboBox.TextChanged, ZRRComboBox.SelectedIndexChanged
        ' Only the exact text "接受" enables Button4. Any other or typed value disables it. Mono raises
        ' no TextChanged when the text comes back to the item it last matched, hence SelectedIndexChanged.
        If ZRRComboBox.Text = "接受" Then
            Button4.Enabled = True
        Else
            Button4.Enabled = False
        End If

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' The dialog is modal. Button3's state is recomputed only when TextBox3's text next
        ' changes, so it stays enabled after a customer is added.
        frmCusAdd.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' The row keyed by TextBox1 gets the status "已计划". The reload that follows shows the new
        ' status before frmBook opens as a child of this form's MDI parent.
        DataTable2TableAdapter.UpdateQueryJH("已计划", TextBox1.Text)
        DataTable2TableAdapter.Fill(DataSet1.DataTable2)
        DataTable2TableAdapter.Connection.Close()
        frmBook.MdiParent = MdiParent
        frmBook.Show()
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        ' The Excel instance is declared outside the Try so that Finally can quit it whatever
        ' happens.
        Dim xlapp As Excel.Application = Nothing
        Try
            '打开另存为对话框
            Dim savefile As New SaveFileDialog
            savefile.Filter = "Excel(.xls)|*.xls"
            ' Cancel leaves before Excel is started. Finally still runs, but xlapp is Nothing
            ' then.
            If savefile.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub        '如果取消保存,直接退出
            Dim file = savefile.FileName

            xlapp = New Excel.Application                           '创建EXCEL应用实例
            xlapp.DisplayAlerts = False                             '关闭一般性警告（文件是否覆盖、或需要转换等警告）
            xlapp.Workbooks.Add(True)                               '添加一个工作簿（Excel文件）
            xlapp.Visible = False                                   '设置EXCEL不可见
            '写标题
            For mm = 0 To WZDataGridView.Columns.Count - 1
                '写入列标题 ；Cells(第几行,第几列)；列标题索引从0开始，Cells行列索引从1开始，所以写列标题时候为第一行，第MM+1列
                xlapp.Cells(1, mm + 1) = WZDataGridView.Columns(mm).HeaderText
            Next
            '写数据 （2个循环，由于Excel索引从1开始，所以行列索引都加1；DataGridView1.Item的行列索引从零开始）
            For kk = 0 To WZDataGridView.Rows.Count - 1
                ' Grid row kk goes to sheet row kk + 2. For example, the first data row (kk = 0)
                ' lands in row 2, under the headers.
                For ll = 0 To WZDataGridView.Columns.Count - 1
                    '第kk行（从第二行开始，因为第一行是列标题），第ll列
                    xlapp.Cells(kk + 2, ll + 1) = WZDataGridView.Item(ll, kk).Value.ToString
                Next
            Next
            ' Because alerts are off, an existing file at this path is replaced without a prompt.
            xlapp.Workbooks(1).SaveCopyAs(file)                     '保存文件
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Finally
            If xlapp IsNot Nothing Then
                ' Quit runs after both success and failure, so the hidden Excel instance is told
                ' to close either way.
                xlapp.Quit()
            End If
        End Try

    End Sub

    Private Sub ToolStripButton8_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton8.Click
        ' The delete needs the key in TextBox1 and asks for no confirmation. After it, the table
        ' is reloaded so the removed row disappears from the grid.
        If String.IsNullOrEmpty(TextBox1.Text) Then
            ErrorProvider1.SetError(TextBox1, "内容为空！")
        Else
            ErrorProvider1.SetError(TextBox1, "")
            Try
                DataTable2TableAdapter.DeleteQuery(TextBox1.Text)
                DataTable2TableAdapter.Fill(DataSet1.DataTable2)
                DataTable2TableAdapter.Connection.Close()
                MsgBox("删除成功.", MsgBoxStyle.Exclamation, "Message ")
            Catch ex As System.Data.DBConcurrencyException
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            End Try
        End If

    End Sub
End Class
