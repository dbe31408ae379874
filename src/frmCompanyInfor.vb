' Shows company settings alongside a list of repair shops, saves the settings and manages the shop
' list. On load, two table adapters fill their dataset tables and each connection is closed
' afterwards. The save button checks that the name box is filled, then passes every text box to
' one update query. Toolbar buttons open the add, modify and print dialogs, export the grid to an
' Excel file through Office interop, and delete the grid's current shop before refilling the
' table.
Imports eCar2011.eCar2011DataSetTableAdapters


Public Class frmCompanyInfor

    Private Sub frmCompanyInfor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WelraLioTableAdapter.Fill(Me.ECar2011DataSet1.WelraLio)
        ' Closing the connection explicitly after each fill keeps it from staying open while the
        ' form is shown.
        WelraLioTableAdapter.Connection.Close()
        Me.RepairShopTableAdapter.Fill(Me.ECar2011DataSet.RepairShop)
        RepairShopTableAdapter.Connection.Close()
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' An empty name stops the save, while a name of only spaces passes. Clearing the error on
        ' the other path removes a marker left by an earlier failed attempt.
        If System.String.IsNullOrEmpty(DescriTextBox.Text) Then
            ErrorProvider1.SetError(DescriTextBox, "请输入公司名称")
            Exit Sub
        Else
            ErrorProvider1.SetError(DescriTextBox, "")
        End If

        ' The eleven values are positional, so their order must match the update query's parameter
        ' order.
        WelraLioTableAdapter.UpdateQuery(DescriTextBox.Text, WZJETextBox.Text, TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text, TextBox9.Text)
        MsgBox("设置成功.", vbExclamation, "Message ")

        ' Nothing shown here re-enables the button, so a second save needs the form to be
        ' reopened.
        Button1.Enabled = False

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        frmRentLocationAdd.ShowDialog()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click


        If DataGridView1.RowCount = 0 Then
            MsgBox("内容为空!", vbExclamation, "Message")
            Exit Sub
        End If
        frmRentLocationModify.ShowDialog()

    End Sub


    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Rows alternate colours by index: rows 0 and 2 get AntiqueWhite, and rows 1 and 3 get
        ' PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        frmCompanyPrint.ShowDialog()
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Dim app As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim saveFileDialog1 As New SaveFileDialog()
            saveFileDialog1.Filter = "Excel(.xls)|*.xls"
            Dim dr As DialogResult = saveFileDialog1.ShowDialog()
            If dr = DialogResult.Cancel Then
                Return
            End If

            Dim _file As String = saveFileDialog1.FileName
            app = New Microsoft.Office.Interop.Excel.Application()
            ' Turning alerts off stops Excel from prompting, for example when the copy overwrites
            ' an existing file.
            app.DisplayAlerts = False
            app.Workbooks.Add(True)
            app.Visible = False

            Dim i As Integer
            Dim j As Integer
            For i = 0 To DataGridView1.Columns.Count - 1
                ' Excel cells are 1-based, so grid column 0 becomes sheet column 1 and the headers
                ' fill row 1.
                app.Cells(1, i + 1) = DataGridView1.Columns(i).HeaderText
            Next
            For i = 0 To DataGridView1.Rows.Count - 1
                For j = 0 To DataGridView1.Columns.Count - 1
                    ' Data starts one row below the headers, so grid row 0 goes to sheet row 2. An
                    ' empty cell value makes ToString throw, and the general handler reports it.
                    app.Cells(i + 2, j + 1) = DataGridView1.Item(j, i).Value.ToString()
                Next
            Next
            app.Workbooks(1).SaveCopyAs(_file)
        Catch e1 As System.Data.DBConcurrencyException
            MsgBox(e1.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Finally
            ' Quitting in Finally ends Excel after both success and errors. A cancelled dialog
            ' returns before app is set, so it is still Nothing.
            If app IsNot Nothing Then
                app.Quit()
            End If
        End Try
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click

        If DataGridView1.RowCount = 0 Then
            Dim stf As String = "内容为空!"
            MsgBox(stf, vbExclamation, "Message")
            Exit Sub
        End If

        Dim Message = MsgBox("你是否确定删除该项记录?", vbYesNo + vbCritical + vbDefaultButton2, "Message")

        If Message = vbYes Then
            ' The first cell of the current row is taken as the integer key, and a non-numeric
            ' value throws here.
            RepairShopTableAdapter.DeleteQuery(CInt(DataGridView1.CurrentRow.Cells(0).Value.ToString()))
            MsgBox("删除成功.", vbExclamation, "Message")

            ' Refilling reloads the table so that the deleted row no longer appears.
            Me.RepairShopTableAdapter.Fill(Me.ECar2011DataSet.RepairShop)
            RepairShopTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub frmCompanyInfor_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MyBase.Dispose()
    End Sub
End Class
