' Manages vehicle insurance policy records in a form that loads the BuySafety table into a bound
' dataset and fills pick lists for plate numbers, employees and insurers from eCommDBCall. Each
' add, edit or delete writes through both BuySafetyTableAdapter1 and YzhsTableAdapter1, passing
' the policy number from BHTextBox to both. Afterwards it refills the BuySafety table so the grid
' shows current rows. Toolbar buttons are switched on at load for each permission code listed in
' the login form's Label3 text. The New button shows the save pair Button1/Button2, and the Edit
' button shows the update pair Button3/Button4. The grid can also be filtered by one field or
' exported to an Excel file.
Imports DevComponents.DotNetBar
Imports Microsoft.Office.Interop
Imports System.Math
Imports System.ComponentModel
Public Class frmBXTB

#Region "按权限禁用/启用菜单"
    ''' <summary>
    ''' Maps one permission code to the toolbar buttons it switches on. It only ever sets Enabled to
    ''' True, so it never disables anything, and a code with no case does nothing. Code 46 turns on
    ''' two buttons at once: the print and Excel export buttons.
    ''' </summary>
    Private Sub EnableMenu(ByVal i As Integer)
        Select Case i
            Case 49
                Me.ToolStripButton1.Enabled = True
            Case 47
                Me.ToolStripButton2.Enabled = True
            Case 46
                Me.ToolStripButton3.Enabled = True
                Me.ToolStripButton4.Enabled = True
            Case 45
                Me.ToolStripButton8.Enabled = True
        End Select
    End Sub
#End Region

#Region "清空所有控件"
    ''' <summary>
    ''' Resets the entry fields for a new record: empty plate, amount 0, today's date, status "审核",
    ''' empty description and no employee or insurer. BHTextBox, ComboBox1 and DateTimePicker1 are
    ''' left as they were.
    ''' </summary>
    Private Sub QK()
        Me.SNComboBox.Text = ""
        Me.WZJETextBox.Text = 0
        Me.DateOnDateTimePicker.Value = Today()
        Me.StatusTextBox.Text = "审核"
        Me.DescriTextBox.Text = ""
        Me.EmployeeComboBox.Text = ""
        Me.ZRRComboBox.Text = ""
        ' Clearing Text alone can leave a list item selected; setting SelectedIndex to -1 makes
        ' sure none stays selected.
        Me.ZRRComboBox.SelectedIndex = -1
    End Sub
#End Region

#Region "员工"
    Public Sub Em()
        ' Clearing first keeps repeated calls from listing each name twice.
        Me.EmployeeComboBox.Items.Clear()
        Dim cc As New eCommDBCall
        Dim obc As Microsoft.VisualBasic.Collection
        obc = cc.ShowEmployee
        Dim s As Employee
        ' Each collection item is read as an Employee, so an item of another type would fail the
        ' loop conversion.
        For Each s In obc
            Me.EmployeeComboBox.Items.Add(s.EmployeeName)
        Next
    End Sub
#End Region

#Region "保险公司"
    Public Sub BXGS()
        ' Rebuilds the insurer list from the same pattern: clear, fetch from eCommDBCall, add each
        ' item's MC value.
        Me.ZRRComboBox.Items.Clear()
        Dim cc As New eCommDBCall
        Dim obc As Microsoft.VisualBasic.Collection
        obc = cc.ShowBXGS
        Dim s As BXGS
        For Each s In obc
            Me.ZRRComboBox.Items.Add(s.MC)
        Next
    End Sub
#End Region

#Region "车牌号"
    Public Sub SN()
        ' Rebuilds the plate list from each VehicleItem's SerialNumber, clearing it first so items
        ' are not added twice.
        Me.SNComboBox.Items.Clear()
        Dim cc As New eCommDBCall
        Dim obc As Microsoft.VisualBasic.Collection
        obc = cc.ShowSN
        Dim s As VehicleItem
        For Each s In obc
            Me.SNComboBox.Items.Add(s.SerialNumber)
        Next
    End Sub
#End Region

#Region "FORM加载"
    Private Sub frmBXTB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '数据绑定 保证先前页面所做的记录也被加载
        Me.BuySafetyTableAdapter1.Fill(Me.ECar2011DataSet.BuySafety)
        ' Every Fill in this form is followed by an explicit Close of the adapter's connection.
        Me.BuySafetyTableAdapter1.Connection.Close()
        ' Only the insurer list is loaded here; the plate and employee lists are filled when New
        ' is clicked.
        Call BXGS()
        '加载保险信息保险公司
        Dim i As Integer
        Dim s As String
        s = frmLogin.Label3.Text
        ' Codes 45 to 49 are checked; 48 has no case in EnableMenu, so it enables nothing here.
        For i = 45 To 49
            ' Wrapping the code in commas keeps 45 from matching inside 145 or 450. It also means
            ' a code is found only with a comma on both sides, so the list must start and end with
            ' a comma for its first and last codes to count.
            If InStr(1, s, "," & i & ",", vbTextCompare) > 0 Then
                Call EnableMenu(i)
            End If
        Next i
    End Sub
#End Region

#Region "关闭"
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
#End Region

#Region "新建。autoc"
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Call QK()
        Call SN()
        Call Em()
        ' The fields are zero-padded to a fixed width, so policies made in different seconds never
        ' share a number.
        Me.BHTextBox.Text = Format(Now, "yyyyMMddHHmmss")
        ' Shows the save and return buttons and hides the update pair, so only an insert can be
        ' saved from this state.
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub
#End Region

#Region "修改"
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' No field is loaded or changed here; Button4 saves whatever the fields hold when it is
        ' clicked.
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub
#End Region

#Region "保存-INSERT"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in a fixed order: policy number, plate, amount, insurer. The first failure
        ' marks only that control and stops. Each passed check clears its mark, so an error from
        ' an earlier attempt disappears once fixed.
        If String.IsNullOrEmpty(Me.BHTextBox.Text) Then
            Me.ErrorProvider1.SetError(Me.BHTextBox, "请输入保单号")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(Me.BHTextBox, "")
            If String.IsNullOrEmpty(Me.SNComboBox.Text) Then
                Me.ErrorProvider1.SetError(Me.SNComboBox, "请输入车牌号")
                Exit Sub
            Else
                Me.ErrorProvider1.SetError(Me.SNComboBox, "")
            End If
            ' IsNumeric accepts text such as "12.5" and rejects an empty box or letters, so the
            ' amount is never blank when it reaches the queries.
            If Not IsNumeric(Me.WZJETextBox.Text) Then
                Me.ErrorProvider1.SetError(Me.WZJETextBox, "请输入金额")
                Exit Sub
            Else
                Me.ErrorProvider1.SetError(Me.WZJETextBox, "")
            End If
            If String.IsNullOrEmpty(Me.ZRRComboBox.Text) Then
                Me.ErrorProvider1.SetError(Me.ZRRComboBox, "请输入保险公司")
                Exit Sub
            Else
                Me.ErrorProvider1.SetError(Me.ZRRComboBox, "")
            End If
        End If
        Try
            Me.BuySafetyTableAdapter1.InsertQuery(Me.SNComboBox.Text, Me.ZRRComboBox.Text, Me.ComboBox1.Text, Me.DateOnDateTimePicker.Value, Me.DateTimePicker1.Value, Me.EmployeeComboBox.Text, Me.WZJETextBox.Text, Me.DescriTextBox.Text, " ", Me.BHTextBox.Text)
            ' A matching Yzhs row is added under the same policy number, with the amount as the
            ' sixth argument and zeros in the other numeric slots. The two inserts are separate
            ' calls, so if this one throws, the BuySafety row already written stays in place.
            Me.YzhsTableAdapter1.InsertQuery(Me.SNComboBox.Text, Me.DateOnDateTimePicker.Value, 0, 0, 0, Me.WZJETextBox.Text, 0, 0, Me.BHTextBox.Text)
            Me.BuySafetyTableAdapter1.Fill(Me.ECar2011DataSet.BuySafety)
            Me.BuySafetyTableAdapter1.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End Try
        MsgBox("添加成功.", MsgBoxStyle.Exclamation, "Message")
        ' The save buttons are hidden only after success, which blocks a second insert of the same
        ' record.
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub
#End Region

#Region "更新-UPDATE"
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If String.IsNullOrEmpty(Me.BHTextBox.Text) Then
            Me.ErrorProvider1.SetError(Me.BHTextBox, "请输入保单号")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(Me.BHTextBox, "")
            If String.IsNullOrEmpty(Me.SNComboBox.Text) Then
                Me.ErrorProvider1.SetError(Me.SNComboBox, "请输入车牌号")
                Exit Sub
            Else
                Me.ErrorProvider1.SetError(Me.SNComboBox, "")
            End If
            If Not IsNumeric(Me.WZJETextBox.Text) Then
                Me.ErrorProvider1.SetError(Me.WZJETextBox, "请输入金额")
                Exit Sub
            Else
                Me.ErrorProvider1.SetError(Me.WZJETextBox, "")
            End If
            If String.IsNullOrEmpty(Me.ZRRComboBox.Text) Then
                Me.ErrorProvider1.SetError(Me.ZRRComboBox, "请输入保险公司")
                Exit Sub
            Else
                Me.ErrorProvider1.SetError(Me.ZRRComboBox, "")
            End If
        End If
        Try
            ' The BuySafety row is picked out by WZIDTextBox as the last argument. The Yzhs update
            ' gets BHTextBox as its last argument, the same value the insert used.
            Me.BuySafetyTableAdapter1.UpdateQuery(Me.SNComboBox.Text, Me.ZRRComboBox.Text, Me.ComboBox1.Text, Me.DateOnDateTimePicker.Value, Me.DateTimePicker1.Value, Me.EmployeeComboBox.Text, Me.WZJETextBox.Text, Me.DescriTextBox.Text, " ", Me.BHTextBox.Text, Me.WZIDTextBox.Text)
            Me.YzhsTableAdapter1.UpdateQuery(Me.SNComboBox.Text, Me.DateOnDateTimePicker.Value, 0, 0, 0, Me.WZJETextBox.Text, 0, 0, Me.BHTextBox.Text)
            Me.BuySafetyTableAdapter1.Fill(Me.ECar2011DataSet.BuySafety)
            Me.BuySafetyTableAdapter1.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End Try
        MsgBox("修改成功.", MsgBoxStyle.Exclamation, "Message")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub
#End Region

#Region "删除-DELETE"
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' Deleting needs a row id in WZIDTextBox; with none, only a message is shown.
        If Me.WZIDTextBox.Text = "" Then
            Dim message As String = "内容为空!"
            MsgBox(message, MsgBoxStyle.Exclamation, "Message")
        Else
            ' DefaultButton2 makes No the default, so pressing Enter does not delete.
            Dim result As Object = MsgBox("你是否确定删除该项记录?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message")
            If result = MsgBoxResult.Yes Then
                ' Yzhs rows go first, by policy number, then the BuySafety row by its id; both use
                ' whatever the text boxes hold at this moment.
                Me.YzhsTableAdapter1.DeleteQuery(Me.BHTextBox.Text)
                Me.BuySafetyTableAdapter1.DeleteQuery(Me.WZIDTextBox.Text)
                Me.BuySafetyTableAdapter1.Fill(Me.ECar2011DataSet.BuySafety)
                Me.BuySafetyTableAdapter1.Connection.Close()
                MsgBox("删除成功.", MsgBoxStyle.Exclamation, "Message")
            End If
        End If
    End Sub
#End Region

#Region "返回"
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Reloading the table discards unsaved edits shown through the bound fields, then all four
        ' action buttons are hidden.
        Me.BuySafetyTableAdapter1.Fill(Me.ECar2011DataSet.BuySafety)
        Me.BuySafetyTableAdapter1.Connection.Close()
        Me.Button3.Visible = False
        Me.Button2.Visible = False
        Me.Button4.Visible = False
        Me.Button1.Visible = False
    End Sub
#End Region

#Region "交替"
    Private Sub WZDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WZDataGridView.CellContentClick
    End Sub

    Private Sub WZDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles WZDataGridView.CellFormatting
        ' Even rows (0, 2, 4…) get AntiqueWhite and odd rows PowderBlue. Because the colour is set
        ' on each formatting pass, it follows the row position after sorting or filtering.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
#End Region

#Region "查询"
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The filter is chosen by the exact text of ToolStripComboBox1. Text that matches none of
        ' the four options leaves the grid as it was. The search text goes to the query unchanged,
        ' even when empty.
        If Me.ToolStripComboBox1.Text = "全部" Then
            Me.BuySafetyTableAdapter1.Fill(Me.ECar2011DataSet.BuySafety)
            Me.BuySafetyTableAdapter1.Connection.Close()
        End If
        If Me.ToolStripComboBox1.Text = "车牌号" Then
            Me.BuySafetyTableAdapter1.FillBySN(Me.ECar2011DataSet.BuySafety, Me.ToolStripTextBox1.Text)
            Me.BuySafetyTableAdapter1.Connection.Close()
        End If
        If Me.ToolStripComboBox1.Text = "保险公司" Then
            Me.BuySafetyTableAdapter1.FillByNAME(Me.ECar2011DataSet.BuySafety, Me.ToolStripTextBox1.Text)
            Me.BuySafetyTableAdapter1.Connection.Close()
        End If
        If Me.ToolStripComboBox1.Text = "保单号" Then
            Me.BuySafetyTableAdapter1.FillByBH(Me.ECar2011DataSet.BuySafety, Me.ToolStripTextBox1.Text)
            Me.BuySafetyTableAdapter1.Connection.Close()
        End If
    End Sub
#End Region

#Region "打印"
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

    End Sub
#End Region

#Region "返回"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same steps as Button3: reload the table and hide the four action buttons.
        Me.BuySafetyTableAdapter1.Fill(Me.ECar2011DataSet.BuySafety)
        Me.BuySafetyTableAdapter1.Connection.Close()
        Me.Button3.Visible = False
        Me.Button2.Visible = False
        Me.Button4.Visible = False
        Me.Button1.Visible = False
    End Sub
#End Region

#Region "DataGridView 到EXCEL的导出"
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            '声明保存对话框 
            Dim dlg As New SaveFileDialog()
            '过滤文件类型为“Excel文件”
            dlg.Filter = "Excel(.xls)|*.xls"
            '如果点击了取消按钮
            If dlg.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                '返回
                Exit Sub
            End If
            Dim saveFileName As String = ""
            '获得路经
            saveFileName = dlg.FileName
            xlApp = New Microsoft.Office.Interop.Excel.Application
            ' Without this, Quit would stop at a save prompt for the unsaved workbook.
            xlApp.DisplayAlerts = False            '不显示任何警告信息，如果为true那么在关闭是会出现类似“文件已修改，是否保存”的提示 
            xlApp.Workbooks.Add(True)
            xlApp.Visible = False
            Dim i As Integer
            Dim j As Integer
            For i = 0 To Me.WZDataGridView.Columns.Count - 1          '将列标题复制到EXCEL的第一行，
                ' Excel cells are 1-based, so grid column 0 goes to column 1 of the header row.
                xlApp.Cells.Item(1, i + 1) = Me.WZDataGridView.Columns(i).HeaderText
            Next
            For i = 0 To Me.WZDataGridView.Rows.Count - 1
                For j = 0 To Me.WZDataGridView.Columns.Count - 1
                    ' Grid row i lands in Excel row i + 2 because row 1 holds the headers. For
                    ' example, grid cell (row 0, column 2) goes to Excel cell (2, 3).
                    xlApp.Cells.Item(i + 2, j + 1) = Me.WZDataGridView(j, i).Value.ToString
                Next
            Next
            ' SaveCopyAs writes the workbook to the chosen path, and the workbook is then dropped
            ' when Excel quits.
            xlApp.Workbooks.Item(1).SaveCopyAs(saveFileName)
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Finally
            ' Runs whether the export succeeded or threw, so the hidden Excel instance is told to
            ' quit in both cases.
            If xlApp IsNot Nothing Then
                xlApp.Quit()
            End If
        End Try
    End Sub
#End Region

#Region "保险单打印"
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Opens the print form modally; this form waits until it closes.
        frmInsurancePrint.ShowDialog()
    End Sub
#End Region

#Region "关闭子窗体"
    Private Sub frmBXTB_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Disposes the form during its Closing event.
        MyBase.Dispose()
    End Sub
#End Region

End Class
