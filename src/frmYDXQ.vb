''' <summary>
''' Window that shows DataTable7 rows from ECar2011DataSet and lets a user add, edit, query and
''' export records, with toolbar buttons unlocked per user. On load it fills the table adapter, then
''' enables each toolbar button whose ASCII permission code appears in the comma-separated list on
''' the login form. The new and edit toolbar buttons each reveal a pair of buttons, and clicking
''' either button of a pair hides both again. Lookup helpers pull collections from eCommDBCall by
''' name, card, phone or type, and the export button writes DataGridView1 to an Excel workbook
''' through Office interop.
''' </summary>
Public Class frmYDXQ
    '---------------------------------------------------------------------------------------------
    '功能：窗体装入时检查用户权限，处理菜单及工具栏的状态
    '---------------------------------------------------------------------------------------------
    Private Sub EnableMenu(ByVal i As Integer)
        '==========================从左向右 排列
        Select Case i
            ' i is an ASCII code: 73 is I, 71 G, 70 F, 68 D and 69 E. Any other code in the
            ' caller's B to K range enables nothing, and code 70 unlocks two buttons.
            Case 73  '新建 I
                ToolStripButton1.Enabled = True   '新建 
            Case 71   '修 g
                ToolStripButton2.Enabled = True   '修
            Case 70   'f
                ToolStripButton3.Enabled = True    'f
                ToolStripButton4.Enabled = True    '导
            Case 68  'D  
                ToolStripButton6.Enabled = True    '处理
            Case 69   '删 E
                ToolStripButton8.Enabled = True     '删除
        End Select
    End Sub

    Private Sub frmYDXQ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills DataTable7 through its table adapter before the permission check runs.
        Me.DataTable7TableAdapter.Fill(Me.ECar2011DataSet.DataTable7)
        Dim i As Integer
        Dim S As String
        S = frmLogin.Label3.Text
        ' Asc gives 66 to 75, so each code from B to K is checked once against the permission text
        ' on the login form.
        For i = Asc("B") To Asc("K")

            ' The number is wrapped in commas so that ,7, cannot match inside ,73,. For S =
            ' ",68,73," codes 68 and 73 match and enable ToolStripButton6 and ToolStripButton1. An
            ' entry at the very start or end of S is found only if S also has a comma on that
            ' side.
            If InStr(1, S, "," & i & ",", CompareMethod.Text) > 0 Then
                Call EnableMenu(i)
            Else
            End If
        Next
    End Sub

    Private Sub QK()
        ' Resets the date picker to today's date.
        DateOnDateTimePicker.Value = Today
    End Sub

    Public Sub ShowVType()
        Dim M As New eCommDBCall
        Dim CM As Collection
        CM = M.ShowVeType()
        Dim Cx As VehicleType
        ' For Each casts each item of the collection to VehicleType, so an item of another type
        ' raises InvalidCastException.
        For Each Cx In CM
        Next
    End Sub

    Public Sub CLLXShowByMC(ByVal sMC As String)
        Dim M As New eCommDBCall
        Dim CM As Collection
        CM = M.ShowCLLXByMC(sMC)
        Dim Cx As VehicleType
        For Each Cx In CM

        Next
    End Sub

    Public Sub KH(ByVal sKH As String)
        Dim M As New eCommDBCall
        Dim CM As Collection
        CM = M.ShowHYLXByKH(sKH)
        Dim Cx As Customer
        For Each Cx In CM

        Next
    End Sub

    Public Sub MC(ByVal sKH As String)
        Dim M As New eCommDBCall
        Dim CM As Collection
        CM = M.ShowHYLXByMC(sKH)
        Dim Cx As Customer
        For Each Cx In CM

        Next
    End Sub

    Public Sub DPhone(ByVal sKH As String)
        Dim M As New eCommDBCall
        Dim CM As Collection
        CM = M.ShowHYLXByPhone(sKH)
        Dim Cx As Customer
        For Each Cx In CM

        Next
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Starts a new entry: the date resets to today, vehicle types are reloaded, the status is
        ' set to 未处理, and the Button8/Button7 pair is shown in place of Button6/Button5.
        QK()
        Call ShowVType()

        StatusTextBox.Text = "未处理"

        Button8.Visible = True
        Button7.Visible = True
        Button6.Visible = False
        Button5.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

    End Sub

    Private Sub ToolStripButton9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton8_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton8.Click
        Dim X As Object
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        ' Edit mode is the reverse of ToolStripButton1: it shows the Button6/Button5 pair and
        ' hides Button8/Button7.
        Button8.Visible = False
        Button7.Visible = False
        Button6.Visible = True
        Button5.Visible = True
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Either button of the pair hides both, which returns the form to its state before
        ' ToolStripButton1 was clicked.
        Button8.Visible = False
        Button7.Visible = False

    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Button8.Visible = False
        Button7.Visible = False

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Button6.Visible = False
        Button5.Visible = False
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' Reloads vehicle types and then hides the edit pair.
        Call ShowVType()
        Button6.Visible = False
        Button5.Visible = False
    End Sub

    Public Sub CLMCShowByLX(ByVal sCPLXID As Integer)
        Dim M As New eCommDBCall
        Dim CM As Collection
        CM = M.ShowCLMCByLX(sCPLXID)
        Dim Cx As Vehicle
        For Each Cx In CM

        Next
    End Sub

    Private Sub VehicleTypeNameComboBox_LostFocus(sender As System.Object, e As System.EventArgs)
    End Sub
    Private Sub VehicleTypeNameComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
    End Sub
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs)
    End Sub
    Private Sub ToolStripButton6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton6.Click
    End Sub


    Private Sub YDXQDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub YDXQDataGridView_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ' Alternates row colours: even rows such as 0 and 2 get AntiqueWhite, and odd rows get
        ' PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else : e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton5.Click
        Try
            '查询类型 
            If ToolStripComboBox1.Text = "显示全部" Then
            End If
            If ToolStripComboBox1.Text = "会员卡号" Then
            End If

        Catch ex As DBConcurrencyException
            ' DBConcurrencyException must be caught before Exception, which would otherwise take
            ' it. Both handlers show the message in a 提示 box.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click

    End Sub

    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        Dim M_Excel As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim M_i, M_j As Integer
            Dim M_Result As DialogResult
            Dim M_FileName As String

            Dim SaveFileDialog As New SaveFileDialog
            SaveFileDialog.Filter = "Excel(.xls)|*.xls"   '生成xls扩展名的Excel文件
            M_Result = SaveFileDialog.ShowDialog()
            ' Cancel exits before Excel is started, so the Finally block sees M_Excel as Nothing
            ' and has nothing to quit.
            If M_Result = DialogResult.Cancel Then
                Exit Sub
            End If
            M_FileName = SaveFileDialog.FileName
            M_Excel = New Microsoft.Office.Interop.Excel.Application
            M_Excel.DisplayAlerts = False           'DisplayAlerts设置为false，可以不弹出是否替换的对话框
            M_Excel.Workbooks.Add(True)         '创建一个新的Excel文档
            M_Excel.Visible = False               'visible设置为flase, 可以不在屏幕上看到这个excel
            ' Excel cells are 1-based, so grid column 0 lands in column 1, and the headers fill
            ' row 1.
            For M_i = 0 To DataGridView1.Columns.Count - 1
                '在第一行写入标题
                M_Excel.Cells(1, M_i + 1) = DataGridView1.Columns(M_i).HeaderText
            Next

            ' Data starts at row 2, below the header. Grid cell (column 0, row 0) goes to Cells(2,
            ' 1), and grid row 5 goes to Excel row 7.
            For M_i = 0 To DataGridView1.Rows.Count - 1
                For M_j = 0 To DataGridView1.Columns.Count - 1
                    '循环写入所有数据
                    M_Excel.Cells(M_i + 2, M_j + 1) = DataGridView1.Item(M_j, M_i).Value.ToString
                Next
            Next
            '保存文档
            M_Excel.Workbooks(1).SaveCopyAs(M_FileName)
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Finally
            ' Quit runs after success or failure, so the hidden Excel instance is closed either
            ' way. M_Excel is still Nothing if the dialog was cancelled or Excel could not be
            ' created.
            If M_Excel IsNot Nothing Then
                M_Excel.Quit()
            End If
        End Try
    End Sub

    Private Sub TextBox11_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox11.TextChanged

    End Sub
End Class
