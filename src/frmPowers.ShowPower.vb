' Edits user permissions and lists employees and login records. A comma-delimited index string in
' TextBox2 drives the checked state of every permission CheckBox: ShowPower reads it whenever the
' text changes. Clicking a grid row puts the employee id in TextBox5 and passes the row's second
' cell to ShowPo. Saving calls SetPower first, then checks the login name, password and selected
' id. It then hands them and TextBox4's text to eCommDBCall.ModifyPower. The two search buttons
' refill their typed tables according to the option picked in the matching combo box.
Imports System.IO.Ports
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar

Imports System.Data.SqlClient

Partial Public Class frmPowers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ticks or clears each permission box by its position in one flat list. The list holds
    ''' GroupBox1 through GroupBox49 in that order, and each box's CheckBoxes follow in their
    ''' Controls collection order. Moving a CheckBox to another group box or reordering controls
    ''' changes which index it answers to.
    ''' </summary>
    Private Sub ShowPower()
        Dim tmpstr As String = TextBox2.Text
        Dim tmplist As List(Of CheckBox) = New List(Of CheckBox)
        tmplist.AddRange(GroupBox1.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox2.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox3.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox4.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox5.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox6.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox7.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox8.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox9.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox10.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox11.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox12.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox13.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox14.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox15.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox16.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox17.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox18.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox19.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox20.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox21.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox22.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox23.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox24.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox25.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox26.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox27.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox28.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox29.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox30.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox31.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox32.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox33.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox34.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox35.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox36.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox37.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox38.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox39.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox40.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox41.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox42.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox43.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox44.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox45.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox46.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox47.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox48.Controls.OfType(Of CheckBox)())
        tmplist.AddRange(GroupBox49.Controls.OfType(Of CheckBox)())

        Dim i As Integer

        ' Indices 0 to 237 are visited, so the group boxes must hold at least 238 CheckBoxes
        ' between them, or tmplist(i) throws ArgumentOutOfRangeException. Boxes past index 237 are
        ' never touched.
        For i = 0 To 237
            ' Each index is matched with commas on both sides, so the string needs a leading and a
            ' trailing comma. For example, ",3,12," ticks boxes 3 and 12 but not 1 or 2, because
            ' ",1," is not found inside ",12,". An index written first without a leading comma is
            ' not matched.
            If (InStr(1, tmpstr, "," & CStr(i) & ",", CompareMethod.Text) > 0) Then
                tmplist(i).Checked = True
            Else
                tmplist(i).Checked = False
            End If
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Alternates row colours: rows 0, 2, 4 get AntiqueWhite and rows 1, 3, 5 get PowderBlue.
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' Column 0 fills TextBox5, which the save button converts to the employee id. Column 1
        ' goes to ShowPo.
        TextBox5.Text = DataGridView1.CurrentRow.Cells(0).Value
        ShowPo(DataGridView1.CurrentRow.Cells(1).Value)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Any change to TextBox2, whether typed or set by code, re-syncs all the permission boxes
        ' at once.
        ShowPower()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' SetPower runs before the checks below, so its work is done even when a check stops the
        ' save.
        SetPower()
        If ToolStripTextBox2.Text = "" Then
            MsgBox("登录名称不能为空!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Message")
            TextBox1.Focus()
            Exit Sub
        End If

        If ToolStripTextBox3.Text = "" Then
            MsgBox("密码不能为空!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Message")
            TextBox3.Focus()
            Exit Sub
        End If


        Dim tmpid As Int16
        ' TextBox5 must hold a whole number from -32768 to 32767. An empty box stops the save with
        ' a message, and CShort throws when the text is not numeric or out of that range, so a
        ' grid row has to be selected before saving.
        If TextBox5.Text = "" Then
            MsgBox("请先选择员工!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Message")
            DataGridView1.Focus()
            Exit Sub
        End If
        tmpid = CShort(TextBox5.Text)

        ' The id is range-checked once by CShort above, and the copy keeps that value for the
        ' ModifyPower call.
        Dim empid As Int16
        empid = tmpid
        Dim str1 As String
        Dim str2 As String
        Dim str3 As String
        Dim str4 As String
        Dim str5 As Int16
        Dim str6 As Boolean

        str1 = ToolStripTextBox2.Text
        str2 = ToolStripTextBox3.Text
        str3 = TextBox4.Text
        ' A fresh eCommDBCall is created for each save and released right after the single
        ' ModifyPower call.
        Dim xxDBCall As New eCommDBCall()
        xxDBCall.ModifyPower(empid, str1, str2, str3)
        xxDBCall = Nothing

        ' The confirmation says the new permissions only apply once the user logs into the
        ' software again.
        MsgBox("权限设置完成！设置将在重新登录软件后生效.")

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The combo box text is compared exactly with the three option strings. These are all
        ' employees, filter by employee name, and filter by login name. Any other text leaves the
        ' grid unchanged.
        If ToolStripComboBox1.Text = "全部" Then
            EmployeeTableAdapter.Fill(ECar2011DataSet.Employee)
            EmployeeTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "员工姓名" Then
            ' The search text from ToolStripTextBox1 is passed unchanged as the FillByMC
            ' parameter.
            EmployeeTableAdapter.FillByMC(ECar2011DataSet.Employee, ToolStripTextBox1.Text)
            YHDLJL1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "登录名称" Then
            EmployeeTableAdapter.FillByUserN(ECar2011DataSet.Employee, ToolStripTextBox1.Text)
            YHDLJL1TableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        ' This follows the same pattern for the login-record table. The options are all records,
        ' filter by host name, and filter by login name, and the search text comes from
        ' ToolStripTextBox4. Each branch closes the adapter's connection after filling.
        If ToolStripComboBox2.Text = "全部" Then
            YHDLJL1TableAdapter.Fill(DataSet1.YHDLJL1)
            YHDLJL1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox2.Text = "主机名称" Then
            YHDLJL1TableAdapter.FillByZJM(DataSet1.YHDLJL1, ToolStripTextBox4.Text)
            YHDLJL1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox2.Text = "登录名称" Then
            YHDLJL1TableAdapter.FillByDLMC(DataSet1.YHDLJL1, ToolStripTextBox4.Text)
            YHDLJL1TableAdapter.Connection.Close()
        End If

    End Sub

    Private Sub frmPowers_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Dispose is called from inside the Closing handler, so the form and its controls are
        ' released as the close goes ahead.
        Dispose()
    End Sub

End Class
