' Maintains other-fee records. The form loads the OtherFee table into the data set behind its
' grid, and lets users add, edit, delete, filter, print and export entries. Each entry is mirrored
' into a second table through YzhsTableAdapter1, linked by the code in BHTextBox. Toolbar buttons
' are enabled at load from permission codes in the login form's Label3 text. Adding and editing
' both take two steps: a toolbar button reveals a save/cancel pair (Button1/Button2 for add,
' Button4/Button3 for edit). Each Fill is followed by an explicit Close of that adapter's
' connection.
Imports System.ComponentModel
Public Class frmOtherFee
    ''' <summary>
    ''' Maps one permission code to the toolbar buttons it unlocks: 59 add, 57 edit, 56 both print
    ''' and export, 55 delete. Any other code does nothing, and buttons are only ever turned on
    ''' here, never off.
    ''' </summary>
    Private Sub EnableMenu(i As Integer)
        Select Case (i)
            Case 59
                ToolStripButton1.Enabled = True
            Case 57
                ToolStripButton2.Enabled = True
            Case 56
                ToolStripButton3.Enabled = True
                ToolStripButton4.Enabled = True
            Case 55
                ToolStripButton8.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Resets the entry fields for a new record. The amount starts at 0, so it passes the save's
    ''' IsNumeric check unless the user clears it. ZRRComboBox is not reset, so the previous fee
    ''' type carries over.
    ''' </summary>
    Private Sub QK()
        SNComboBox.Text = ""
        WZJETextBox.Text = 0
        DateOnDateTimePicker.Value = Today
        StatusTextBox.Text = "SH"
        DescriTextBox.Text = ""
        EmployeeComboBox.Text = ""
    End Sub
    ''' <summary>
    ''' Clears the list before adding, so repeated calls never duplicate names. Each element of the
    ''' collection from ShowEmployee is cast to Employee by the loop, so an element of another type
    ''' would throw.
    ''' </summary>
    Sub Em()
        EmployeeComboBox.Items.Clear()
        Dim fd As New eCommDBCall
        Dim Col As Collection
        Col = fd.ShowEmployee()
        For Each p As Employee In Col
            EmployeeComboBox.Items.Add(p.EmployeeName)
        Next
    End Sub
    ''' <summary>
    ''' Uses the same pattern as Em: it clears first, then casts each item from ShowSN to
    ''' VehicleItem and lists its serial number.
    ''' </summary>
    Sub SN()
        SNComboBox.Items.Clear()
        Dim fd As New eCommDBCall
        Dim Col As Collection
        Col = fd.ShowSN()
        For Each p As VehicleItem In Col
            SNComboBox.Items.Add(p.SerialNumber)
        Next
    End Sub

    Private Sub frmOtherFee_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads every OtherFee row into the grid's table before permissions are applied.
        Me.OtherFeeTableAdapter1.Fill(Me.ECar2011DataSet1.OtherFee)
        Me.OtherFeeTableAdapter1.Connection.Close()
        Dim i As Integer
        ' The permission string is read from the login form's Label3, so that form must still hold
        ' the logged-in user's codes.
        Dim StrWZ As String = frmLogin.Label3.Text
        For i = 55 To 59
            ' The permission string must be comma-delimited with a comma at both ends. For
            ' example, ",55,57," enables delete and edit, and a bare "55" at the start matches
            ' nothing. Code 58 is checked but has no case in EnableMenu.
            If InStr(1, StrWZ, "," & i & ",", vbTextCompare) > 0 Then
                EnableMenu(i)
            End If

        Next
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts an add: clears the fields and reloads both pick lists so recent employees and
    ''' vehicles appear. It then generates a fresh BH code, shows the add pair and hides the edit
    ''' pair.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        QK()
        SN()
        Em()
        ' The parts are zero-padded to a fixed width, so entries made in different seconds never share
        ' a key. For example, 2026-03-05 09:07:02 adds "20260305090702".
        BHTextBox.Text = "QTD" & Format(Now, "yyyyMMddHHmmss")
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Validates the plate, then the amount, then the fee type, stopping at the first failure. A
    ''' passing field has its error mark cleared. For example, "12.5" passes the amount check, while
    ''' "" or "abc" stops the save with the amount marked.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If String.IsNullOrEmpty(SNComboBox.Text) Then
            ErrorProvider1.SetError(SNComboBox, "请输入车牌号")
            Return
        Else
            ErrorProvider1.SetError(SNComboBox, "")
        End If
        If Not IsNumeric(WZJETextBox.Text) Then
            ErrorProvider1.SetError(WZJETextBox, "请输入金额")
            Return
        Else
            ErrorProvider1.SetError(WZJETextBox, "")
        End If
        If String.IsNullOrEmpty(ZRRComboBox.Text) Then
            ErrorProvider1.SetError(ZRRComboBox, "请输入费用类型")
            Return
        Else
            ErrorProvider1.SetError(ZRRComboBox, "")
        End If

        Try
            ' The new OtherFee row gets status "未审核". The same BH code goes to the Yzhs insert,
            ' which is what the delete later uses to find the mirrored row.
            Me.OtherFeeTableAdapter1.InsertQuery(ZRRComboBox.Text, SNComboBox.Text, EmployeeComboBox.Text, DateOnDateTimePicker.Value, WZJETextBox.Text, DescriTextBox.Text, BHTextBox.Text, "未审核")
            ' The zeros fill the other amount columns of the Yzhs row. The fee amount goes in the
            ' seventh value position and the BH code last.
            Me.YzhsTableAdapter1.InsertQuery(SNComboBox.Text, DateOnDateTimePicker.Value, 0, 0, 0, 0, WZJETextBox.Text, 0, BHTextBox.Text)
            Me.YzhsTableAdapter1.Connection.Close()
            Me.OtherFeeTableAdapter1.Fill(Me.ECar2011DataSet1.OtherFee)
            Me.OtherFeeTableAdapter1.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End Try
        MsgBox("新增成功.", MsgBoxStyle.Exclamation, "Message ")
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Runs the same three validations as the add, then updates both tables with the current field
    ''' values.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If String.IsNullOrEmpty(SNComboBox.Text) Then
            ErrorProvider1.SetError(SNComboBox, "请输入车牌号")
            Return
        Else
            ErrorProvider1.SetError(SNComboBox, "")
        End If
        If Not IsNumeric(WZJETextBox.Text) Then
            ErrorProvider1.SetError(WZJETextBox, "请输入金额")
            Return
        Else
            ErrorProvider1.SetError(WZJETextBox, "")
        End If
        If String.IsNullOrEmpty(ZRRComboBox.Text) Then
            ErrorProvider1.SetError(ZRRComboBox, "请输入费用类型")
            Return
        Else
            ErrorProvider1.SetError(ZRRComboBox, "")
        End If
        Try
            ' The record is chosen by WZIDTextBox, the last argument, so the edit applies to
            ' whichever record that box holds. The status is written as "no".
            Me.OtherFeeTableAdapter1.UpdateQuery(ZRRComboBox.Text, SNComboBox.Text, EmployeeComboBox.Text, DateOnDateTimePicker.Value, WZJETextBox.Text, DescriTextBox.Text, BHTextBox.Text, "no", WZIDTextBox.Text)
            Me.YzhsTableAdapter1.UpdateQuery(SNComboBox.Text, DateOnDateTimePicker.Value, 0, 0, 0, 0, WZJETextBox.Text, 0, BHTextBox.Text)
            Me.YzhsTableAdapter1.Connection.Close()
            Me.OtherFeeTableAdapter1.Fill(Me.ECar2011DataSet1.OtherFee)
            Me.OtherFeeTableAdapter1.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End Try
        MsgBox("修改成功.", MsgBoxStyle.Exclamation, "Message ")
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Enters edit mode by showing the save (Button4) and cancel (Button3) buttons. Fields are
    ''' edited in place rather than cleared.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Button3.Visible = True
        Button4.Visible = True
    End Sub

    ''' <summary>
    ''' Nothing is deleted when WZIDTextBox is empty. Otherwise the confirmation defaults to No, so
    ''' pressing Enter cancels. On Yes, the Yzhs row is removed by BH code, then the OtherFee row by
    ''' ID, and the grid reloads.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        If WZIDTextBox.Text = "" Then
            Dim StrW = "内容为空!"
            MsgBox(StrW, MsgBoxStyle.Exclamation, "Message ")
        Else
            Dim StrW As String = "你是否确定要删除该项记录?"
            Dim i As Object
            i = MsgBox(StrW, MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message")
            If i = MsgBoxResult.Yes Then
                Me.YzhsTableAdapter1.DeleteQuery(BHTextBox.Text)
                Me.OtherFeeTableAdapter1.DeleteQuery(WZIDTextBox.Text)
                MsgBox("删除成功.", MsgBoxStyle.Exclamation, "Message")
                Me.OtherFeeTableAdapter1.Fill(Me.ECar2011DataSet1.OtherFee)
                Me.OtherFeeTableAdapter1.Connection.Close()
            Else
            End If
        End If
    End Sub

    Private Sub WZDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles WZDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Alternates row colours by index parity: rows 0 and 2 get AntiqueWhite, rows 1 and 3
    ''' PowderBlue.
    ''' </summary>
    Private Sub WZDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles WZDataGridView.CellFormatting
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub frmOtherFee_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

    End Sub

    ''' <summary>
    ''' Picks a query from the search-field choice and passes ToolStripTextBox1's text to it. "全部"
    ''' ignores the text and reloads everything. The four choices are distinct strings, so at most
    ''' one branch runs, and an unlisted choice leaves the grid as it was.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "全部" Then
            Me.OtherFeeTableAdapter1.Fill(Me.ECar2011DataSet1.OtherFee)
            Me.OtherFeeTableAdapter1.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "车牌号" Then
            Me.OtherFeeTableAdapter1.FillBySN(Me.ECar2011DataSet1.OtherFee, ToolStripTextBox1.Text)
            Me.OtherFeeTableAdapter1.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "费用类型" Then
            Me.OtherFeeTableAdapter1.FillByOTHERNAME(Me.ECar2011DataSet1.OtherFee, ToolStripTextBox1.Text)
            Me.OtherFeeTableAdapter1.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "经办人" Then
            Me.OtherFeeTableAdapter1.FillByEM(Me.ECar2011DataSet1.OtherFee, ToolStripTextBox1.Text)
            Me.OtherFeeTableAdapter1.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        frmExpensesPrint.ShowDialog()
    End Sub

    ''' <summary>
    ''' Cancels editing: reloads OtherFee and hides all four save/cancel buttons, leaving neither
    ''' mode active.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.OtherFeeTableAdapter1.Fill(Me.ECar2011DataSet1.OtherFee)
        Me.OtherFeeTableAdapter1.Connection.Close()
        Button3.Visible = False
        Button2.Visible = False
        Button4.Visible = False
        Button1.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels adding exactly as Button3 cancels editing.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.OtherFeeTableAdapter1.Fill(Me.ECar2011DataSet1.OtherFee)
        Me.OtherFeeTableAdapter1.Connection.Close()
        Button3.Visible = False
        Button2.Visible = False
        Button4.Visible = False
        Button1.Visible = False
    End Sub

    ''' <summary>
    ''' Copies the grid into a new Excel workbook through COM interop. Cancelling the save dialog
    ''' exits before Excel is started. Headers go in row 1 and data from row 2. Excel cells are
    ''' 1-based, so grid row 0, column 2 lands in cell (2, 3). Alerts are off so SaveCopyAs raises
    ''' no prompts, and the Finally block quits Excel whenever it was created.
    ''' </summary>
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Dim Excel As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim fileName As String
            Dim SaveFileDialog1 As New SaveFileDialog()
            SaveFileDialog1.Filter = "Excel(.xls)|*.xls"
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            fileName = SaveFileDialog1.FileName
            Dim i As Integer, j As Integer
            Excel = New Microsoft.Office.Interop.Excel.Application()
            Excel.DisplayAlerts = False
            Excel.Workbooks.Add(True)
            Excel.Visible = False
            For i = 0 To WZDataGridView.Columns.Count - 1
                Excel.Cells(1, i + 1) = WZDataGridView.Columns(i).HeaderText
            Next
            For i = 0 To WZDataGridView.Rows.Count - 1
                For j = 0 To WZDataGridView.Columns.Count - 1
                    Excel.Cells(i + 2, j + 1) = WZDataGridView.Item(j, i).Value.ToString
                Next j
            Next i
            Excel.Workbooks.Item(1).SaveCopyAs(fileName)
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Finally
            If Excel IsNot Nothing Then
                Excel.Quit()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Opens the per-record print dialog modally.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        frmExpensesIdPrint.ShowDialog()
    End Sub

    ''' <summary>
    ''' Disposes the form as soon as closing begins.
    ''' </summary>
    Private Sub frmOtherFee_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Dispose()
    End Sub
End Class
