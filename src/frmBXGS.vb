''' <summary>
''' Maintains the BXGS table of insurance-company records, shown in WZDataGridView and loaded
''' through BxgsTableAdapter1 into ECar2011DataSet1. On load, toolbar buttons are enabled from
''' permission codes in the comma-separated text of frmLogin.Label3. Adding and editing each use two
''' steps: a toolbar button reveals a confirm/cancel pair, confirm validates and runs an insert or
''' update query, and cancel reloads the table. Each database action refills BXGS and then closes
''' the adapter's connection. The grid can also be exported to an Excel workbook.
''' </summary>
Public Class frmBXGS

    Private Sub frmBXGS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fill runs before the permission loop so the grid already holds data when the buttons
        ' become usable.
        Me.BxgsTableAdapter1.Fill(Me.ECar2011DataSet1.BXGS)
        Me.BxgsTableAdapter1.Connection.Close()

        Dim i As Integer
        Dim ss As String
        ss = frmLogin.Label3.Text
        For i = 154 To 158
            ' Each code is searched with commas on both sides so it matches only as a whole entry.
            ' For example, ss = ",155,158," enables ToolStripButton3, ToolStripButton4 and
            ' ToolStripButton1. The first and last codes match only if ss also begins and ends
            ' with a comma.
            If InStr(1, ss, "," & i & ",", vbTextCompare) > 0 Then
                Call EnableMenu(i)
            Else
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enables buttons but never disables them, so the designer's initial state decides what stays
    ''' off. Code 157 and any other value match no case and change nothing.
    ''' </summary>
    Private Sub EnableMenu(i As Integer)
        Select Case i
            '保险公司信息
            Case 158
                Me.ToolStripButton1.Enabled = True
            Case 156
                Me.ToolStripButton2.Enabled = True
            Case 155
                Me.ToolStripButton3.Enabled = True
                Me.ToolStripButton4.Enabled = True
            Case 154
                Me.ToolStripButton8.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Clears the entry fields before a new record is typed in. WZIDTextBox is left unchanged, and
    ''' the insert query does not use it.
    ''' </summary>
    Private Sub QK()
        Me.WZJETextBox.Text = ""
        Me.TextBox1.Text = ""
        Me.StatusTextBox.Text = ""
        Me.DescriTextBox.Text = ""
        Me.ZRRComboBox.Text = ""
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        Dim msg
        Dim result
        ' The record ID comes from WZIDTextBox. An empty ID stops the delete, but CInt still
        ' throws if the text is not numeric.
        If Me.WZIDTextBox.Text = "" Then
            msg = "内容为空!"
            MsgBox(msg, vbExclamation, "Message ")
        Else
            ' vbDefaultButton2 makes No the default choice, so pressing Enter does not delete.
            result = MsgBox("您是否确实要删除该项记录?", vbYesNo + vbCritical + vbDefaultButton2, "Message")
            If result = vbYes Then
                Call Me.BxgsTableAdapter1.DeleteQuery(CInt(Me.WZIDTextBox.Text))

                MsgBox("记录删除成功.", vbExclamation, "Message")

                ' Refilling after the delete removes the row from the grid, because DeleteQuery
                ' acts only on the database.
                Call Me.BxgsTableAdapter1.Fill(Me.ECar2011DataSet1.BXGS)

                Me.BxgsTableAdapter1.Connection.Close()

            Else
            End If
        End If

    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' Enters edit mode by showing the confirm (Button4) and cancel (Button3) buttons for the
        ' update.
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    ''' <summary>
    ''' Checks the name first, then the phone. Each failed check sets an error icon and returns, so
    ''' only the first missing field is flagged at a time.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        '保险公司名称
        If (String.IsNullOrEmpty(Me.ZRRComboBox.Text) = True) Then
            Me.ErrorProvider1.SetError(ZRRComboBox, "请输入保险公司名称")
            Exit Sub
        Else
            ErrorProvider1.SetError(ZRRComboBox, "")
        End If
        If (String.IsNullOrEmpty(Me.WZJETextBox.Text) = True) Then
        End If

        '电话
        If (String.IsNullOrEmpty(Me.StatusTextBox.Text) = True) Then
            Me.ErrorProvider1.SetError(StatusTextBox, "请输入联系电话")
            Exit Sub
        Else
            ErrorProvider1.SetError(StatusTextBox, "")
        End If


        Try
            ' Arguments go in the order name, phone, WZJE, description, TextBox1, and the ID comes
            ' last to identify the row. Either exception shows its message and returns, leaving
            ' the edit buttons visible so the user can retry.
            Call Me.BxgsTableAdapter1.UpdateQuery(Me.ZRRComboBox.Text, Me.StatusTextBox.Text, Me.WZJETextBox.Text, Me.DescriTextBox.Text, Me.TextBox1.Text, CInt(Me.WZIDTextBox.Text))
            Call Me.BxgsTableAdapter1.Fill(Me.ECar2011DataSet1.BXGS)
            Me.BxgsTableAdapter1.Connection.Close()
        Catch eD As System.Data.DBConcurrencyException
            MsgBox(eD.Message, vbExclamation, "Message")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Message")
            Exit Sub
        End Try

        ' Reached only after a successful update and refill. Hiding the pair then ends edit mode.
        MsgBox("该记录修改成功.", vbExclamation, "Message ")

        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Confirms an add with the same validation as the edit. InsertQuery takes no ID.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        '保险公司名称
        If (String.IsNullOrEmpty(Me.ZRRComboBox.Text) = True) Then
            Me.ErrorProvider1.SetError(ZRRComboBox, "请输入保险公司名称")
            Exit Sub
        Else
            ErrorProvider1.SetError(ZRRComboBox, "")
        End If
        If (String.IsNullOrEmpty(Me.WZJETextBox.Text) = True) Then
        End If

        '电话
        If (String.IsNullOrEmpty(Me.StatusTextBox.Text) = True) Then
            Me.ErrorProvider1.SetError(StatusTextBox, "请输入联系电话")
            Exit Sub
        Else
            ErrorProvider1.SetError(StatusTextBox, "")
        End If

        Try
            Call Me.BxgsTableAdapter1.InsertQuery(Me.ZRRComboBox.Text, Me.StatusTextBox.Text, Me.WZJETextBox.Text, Me.DescriTextBox.Text, Me.TextBox1.Text)
            Call Me.BxgsTableAdapter1.Fill(Me.ECar2011DataSet1.BXGS)
            Me.BxgsTableAdapter1.Connection.Close()
        Catch eD As System.Data.DBConcurrencyException
            MsgBox(eD.Message, vbExclamation, "Message")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Message")
            Exit Sub
        End Try
        MsgBox("添加成功.", vbExclamation, "Message ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Cancelling reloads the table from the database and hides the edit pair. No update query
        ' is sent.
        Me.BxgsTableAdapter1.Fill(Me.ECar2011DataSet1.BXGS)
        Me.BxgsTableAdapter1.Connection.Close()
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Cancels an add the same way and hides the add pair.
        Me.BxgsTableAdapter1.Fill(Me.ECar2011DataSet1.BXGS)
        Me.BxgsTableAdapter1.Connection.Close()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Call QK()
        ' Showing the add pair and hiding the edit pair keeps only one mode's confirm/cancel
        ' buttons on screen.
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub WZDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles WZDataGridView.CellContentClick

    End Sub

    Private Sub WZDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles WZDataGridView.CellFormatting
        ' Rows alternate colours by index: rows 0, 2, 4 get AntiqueWhite and rows 1, 3 get
        ' PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click

    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Dim objExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim objDialog As New SaveFileDialog
            objDialog.Filter = "Excel(.xls)|*.xls"
            ' Cancelling returns before Excel starts, so the Finally block finds objExcel still
            ' Nothing.
            If objDialog.ShowDialog = DialogResult.Cancel Then
                Exit Sub
            End If
            Dim fileName As String = objDialog.FileName
            objExcel = New Microsoft.Office.Interop.Excel.Application
            Dim index, index_col As Integer
            objExcel.DisplayAlerts = False
            objExcel.Workbooks.Add(True)
            objExcel.Visible = False
            '输入标题(列标题) 
            For index = 0 To WZDataGridView.Columns.Count - 1
                ' Excel cells are 1-based, so grid column 0 goes to column 1, and row 1 holds the
                ' headers.
                objExcel.Cells(1, index + 1) = WZDataGridView.Columns(index).HeaderText
            Next
            '输入内容(行数据) 
            For index = 0 To WZDataGridView.Rows.Count - 1
                For index_col = 0 To WZDataGridView.Columns.Count - 1
                    ' Data starts at sheet row 2 below the headers. For example, grid cell (column
                    ' 0, row 0) goes to Cells(2, 1). Convert.ToString turns a Nothing value into
                    ' an empty string.
                    objExcel.Cells(index + 2, index_col + 1) = Convert.ToString(WZDataGridView.Item(index_col, index).Value)
                Next
            Next
            ' SaveCopyAs writes the workbook to the chosen path without renaming the open
            ' workbook.
            objExcel.Workbooks(1).SaveCopyAs(fileName)
        Catch eD As System.Data.DBConcurrencyException
            MsgBox(eD.Message, vbExclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Message")
        Finally
            If objExcel IsNot Nothing Then
                ' Quit runs in Finally so the Excel process closes whether the export succeeded or
                ' failed.
                objExcel.Quit()
            End If
        End Try
    End Sub

    Private Sub frmBXGS_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Disposes the form while it closes.
        Me.Dispose()
    End Sub
End Class
