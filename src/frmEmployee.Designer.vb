<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployee
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployee))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.lstEmployee = New System.Windows.Forms.ListView()
        Me._lstEmployee_ColumnHeader_1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lstEmployee_ColumnHeader_12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1092, 46)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = My.Resources.Resources.icons8_add_100
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton1.Text = "新增"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton3.Text = "打印"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Enabled = False
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton4.Text = "导出"
        Me.ToolStripButton4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Enabled = False
        Me.ToolStripButton8.Image = My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton8.Text = "删除"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(55, 43)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 46)
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"全部", "员工姓名", "性别", "网点"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(153, 46)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(179, 46)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(179, 0)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.icons8_search_property_48
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.icons8_close_64
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'lstEmployee
        '
        Me.lstEmployee.BackColor = System.Drawing.SystemColors.Window
        Me.lstEmployee.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lstEmployee_ColumnHeader_1, Me._lstEmployee_ColumnHeader_2, Me._lstEmployee_ColumnHeader_3, Me._lstEmployee_ColumnHeader_4, Me._lstEmployee_ColumnHeader_5, Me._lstEmployee_ColumnHeader_6, Me._lstEmployee_ColumnHeader_9, Me._lstEmployee_ColumnHeader_7, Me._lstEmployee_ColumnHeader_8, Me._lstEmployee_ColumnHeader_10, Me._lstEmployee_ColumnHeader_11, Me._lstEmployee_ColumnHeader_12})
        Me.lstEmployee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstEmployee.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstEmployee.FullRowSelect = True
        Me.lstEmployee.GridLines = True
        Me.lstEmployee.HideSelection = False
        Me.lstEmployee.LabelEdit = True
        Me.lstEmployee.Location = New System.Drawing.Point(0, 46)
        Me.lstEmployee.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.lstEmployee.Name = "lstEmployee"
        Me.lstEmployee.Size = New System.Drawing.Size(1092, 609)
        Me.lstEmployee.Sorting = System.Windows.Forms.SortOrder.Descending
        Me.lstEmployee.TabIndex = 7
        Me.lstEmployee.UseCompatibleStateImageBehavior = False
        Me.lstEmployee.View = System.Windows.Forms.View.Details
        '
        '_lstEmployee_ColumnHeader_1
        '
        Me._lstEmployee_ColumnHeader_1.Text = "员工姓名"
        Me._lstEmployee_ColumnHeader_1.Width = 155
        '
        '_lstEmployee_ColumnHeader_2
        '
        Me._lstEmployee_ColumnHeader_2.Text = "性别"
        Me._lstEmployee_ColumnHeader_2.Width = 95
        '
        '_lstEmployee_ColumnHeader_3
        '
        Me._lstEmployee_ColumnHeader_3.Text = "出生日期"
        Me._lstEmployee_ColumnHeader_3.Width = 95
        '
        '_lstEmployee_ColumnHeader_4
        '
        Me._lstEmployee_ColumnHeader_4.Text = "网点"
        Me._lstEmployee_ColumnHeader_4.Width = 83
        '
        '_lstEmployee_ColumnHeader_5
        '
        Me._lstEmployee_ColumnHeader_5.Text = "身份证"
        Me._lstEmployee_ColumnHeader_5.Width = 220
        '
        '_lstEmployee_ColumnHeader_6
        '
        Me._lstEmployee_ColumnHeader_6.Text = "地址"
        Me._lstEmployee_ColumnHeader_6.Width = 170
        '
        '_lstEmployee_ColumnHeader_9
        '
        Me._lstEmployee_ColumnHeader_9.DisplayIndex = 8
        Me._lstEmployee_ColumnHeader_9.Text = "入职日期"
        Me._lstEmployee_ColumnHeader_9.Width = 83
        '
        '_lstEmployee_ColumnHeader_7
        '
        Me._lstEmployee_ColumnHeader_7.DisplayIndex = 6
        Me._lstEmployee_ColumnHeader_7.Text = "手机"
        Me._lstEmployee_ColumnHeader_7.Width = 170
        '
        '_lstEmployee_ColumnHeader_8
        '
        Me._lstEmployee_ColumnHeader_8.DisplayIndex = 7
        Me._lstEmployee_ColumnHeader_8.Text = "Email"
        Me._lstEmployee_ColumnHeader_8.Width = 170
        '
        '_lstEmployee_ColumnHeader_10
        '
        Me._lstEmployee_ColumnHeader_10.Text = "紧急联系人"
        Me._lstEmployee_ColumnHeader_10.Width = 95
        '
        '_lstEmployee_ColumnHeader_11
        '
        Me._lstEmployee_ColumnHeader_11.Text = "状态"
        Me._lstEmployee_ColumnHeader_11.Width = 190
        '
        '_lstEmployee_ColumnHeader_12
        '
        Me._lstEmployee_ColumnHeader_12.Text = "备注"
        Me._lstEmployee_ColumnHeader_12.Width = 170
        '
        'frmEmployee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1092, 655)
        Me.Controls.Add(Me.lstEmployee)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmEmployee"
        Me.ShowIcon = False
        Me.Text = "员工信息"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Public WithEvents lstEmployee As System.Windows.Forms.ListView
    Public WithEvents _lstEmployee_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_4 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_5 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_6 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_7 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_8 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_9 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_10 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_11 As System.Windows.Forms.ColumnHeader
    Public WithEvents _lstEmployee_ColumnHeader_12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
End Class
