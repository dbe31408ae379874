' A form that shows vehicle items in a grid, filters them by plate number or current status, and
' updates a vehicle's status and repair shop. On load it fills the shop drop-down from the repair
' shop collection, then fills the dataset. Every adapter fill is followed by closing the adapter's
' connection. The update takes each value from its drop-down when one is chosen, otherwise from
' the matching text box.
Imports DevComponents.DotNetBar
Imports AxBARCODEWIZLib

Public Class frmCLZT
    ''' <summary>
    ''' Clears the list before adding shop names, so calling it again does not duplicate entries.
    ''' </summary>
    Sub Re()
        ComboBox1.Items.Clear()

        Dim objDB As New eCommDBCall

        Dim objNewData As Collection

        objNewData = objDB.ShowRepairShop

        For Each rShop As RepairShop In objNewData
            ComboBox1.Items.Add(rShop.RepairShopName)
        Next


    End Sub

    Private Sub frmCLZT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Re()

        Me.VehicleItemTableAdapter1.Fill(Me.ECar2011DataSet1.VehicleItem)
        Me.VehicleItemTableAdapter1.Connection.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.VehicleItemTableAdapter1.Fill(Me.ECar2011DataSet1.VehicleItem)
        Me.VehicleItemTableAdapter1.Connection.Close()
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click

        ' The selector text must exactly match one of three fixed labels; for any other text, no
        ' fill runs and the grid keeps its current rows.
        If ToolStripComboBox1.Text = "全部" Then
            Me.VehicleItemTableAdapter1.Fill(Me.ECar2011DataSet1.VehicleItem)
            Me.VehicleItemTableAdapter1.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "车牌号" Then
            Me.VehicleItemTableAdapter1.FillBySN(Me.ECar2011DataSet1.VehicleItem, ToolStripTextBox1.Text)
            Me.VehicleItemTableAdapter1.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "当前状态" Then
            Me.VehicleItemTableAdapter1.FillByZT(Me.ECar2011DataSet1.VehicleItem, ToolStripTextBox1.Text)
            Me.VehicleItemTableAdapter1.Connection.Close()
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim strStatusNew As String
        Dim strShopNew As String

        ' An empty drop-down falls back to the text box, so a typed value is used only when
        ' nothing is selected.
        If ComboBox1.Text <> "" Then
            strShopNew = ComboBox1.Text
        Else
            strShopNew = WZJETextBox.Text
        End If

        If ZRRComboBox.Text <> "" Then
            strStatusNew = ZRRComboBox.Text
        Else
            strStatusNew = StatusTextBox.Text
        End If

        ' Writes the new status and shop for the vehicle whose identifier is in SNComboBox, then
        ' refills the grid so the change appears.
        Me.VehicleItemTableAdapter1.UpdateQuery(strStatusNew, strShopNew, SNComboBox.Text)

        MsgBox("修改成功.", MsgBoxStyle.Exclamation, "Message")

        Me.VehicleItemTableAdapter1.Fill(Me.ECar2011DataSet1.VehicleItem)
        Me.VehicleItemTableAdapter1.Connection.Close()

    End Sub

    Private Sub WZDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles WZDataGridView.CellContentClick

    End Sub

    Private Sub WZDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles WZDataGridView.CellFormatting
        ' Even rows get AntiqueWhite and odd rows get PowderBlue, so rows 0, 2 and 4 share one
        ' colour.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub frmCLZT_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub

End Class
