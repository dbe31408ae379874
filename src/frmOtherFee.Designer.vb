<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOtherFee
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FYDIDLabel As System.Windows.Forms.Label
        Dim ZRRLabel As System.Windows.Forms.Label
        Dim WZIDLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim FeeFixLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOtherFee))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.TSBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.OtherFeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet1 = New eCar2011.eCar2011DataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.FYDIDTextBox = New System.Windows.Forms.TextBox()
        Me.YZHSIDTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox()
        Me.ZRRComboBox = New System.Windows.Forms.ComboBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.SNComboBox = New System.Windows.Forms.ComboBox()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.WZJETextBox = New System.Windows.Forms.TextBox()
        Me.WZIDTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.WZDataGridView = New System.Windows.Forms.DataGridView()
        Me.SNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherFeeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatePutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherFeeTableAdapter1 = New eCar2011.eCar2011DataSetTableAdapters.OtherFeeTableAdapter()
        Me.YzhsTableAdapter1 = New eCar2011.eCar2011DataSetTableAdapters.YZHSTableAdapter()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        FYDIDLabel = New System.Windows.Forms.Label()
        ZRRLabel = New System.Windows.Forms.Label()
        WZIDLabel = New System.Windows.Forms.Label()
        DateOnLabel = New System.Windows.Forms.Label()
        FeeFixLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        SerialNumberLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TSBindingNavigator.SuspendLayout()
        CType(Me.OtherFeeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.WZDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FYDIDLabel
        '
        FYDIDLabel.AutoSize = True
        FYDIDLabel.Location = New System.Drawing.Point(492, 139)
        FYDIDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FYDIDLabel.Name = "FYDIDLabel"
        FYDIDLabel.Size = New System.Drawing.Size(46, 17)
        FYDIDLabel.TabIndex = 198
        FYDIDLabel.Text = "FYDID:"
        '
        'ZRRLabel
        '
        ZRRLabel.AutoSize = True
        ZRRLabel.Location = New System.Drawing.Point(59, 87)
        ZRRLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ZRRLabel.Name = "ZRRLabel"
        ZRRLabel.Size = New System.Drawing.Size(56, 17)
        ZRRLabel.TabIndex = 195
        ZRRLabel.Text = "费用类型"
        '
        'WZIDLabel
        '
        WZIDLabel.AutoSize = True
        WZIDLabel.Location = New System.Drawing.Point(300, 139)
        WZIDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        WZIDLabel.Name = "WZIDLabel"
        WZIDLabel.Size = New System.Drawing.Size(43, 17)
        WZIDLabel.TabIndex = 186
        WZIDLabel.Text = "WZID:"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(419, 36)
        DateOnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(32, 17)
        DateOnLabel.TabIndex = 183
        DateOnLabel.Text = "时间"
        '
        'FeeFixLabel
        '
        FeeFixLabel.AutoSize = True
        FeeFixLabel.Location = New System.Drawing.Point(419, 87)
        FeeFixLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FeeFixLabel.Name = "FeeFixLabel"
        FeeFixLabel.Size = New System.Drawing.Size(32, 17)
        FeeFixLabel.TabIndex = 177
        FeeFixLabel.Text = "金额"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(83, 139)
        DescriLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(32, 17)
        DescriLabel.TabIndex = 162
        DescriLabel.Text = "备注"
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(71, 36)
        SerialNumberLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(44, 17)
        SerialNumberLabel.TabIndex = 149
        SerialNumberLabel.Text = "车牌号"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1067, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 22
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = Global.eCar2011.My.Resources.Resources.icons8_add_100
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "新增"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = Global.eCar2011.My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = Global.eCar2011.My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 45)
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
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton4.Text = "导出"
        Me.ToolStripButton4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Enabled = False
        Me.ToolStripButton8.Image = Global.eCar2011.My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton8.Text = "删除"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 48)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 45)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.AutoCompleteCustomSource.AddRange(New String() {"All", "Plate Number", "Expenses Type"})
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"全部", "车牌号", "费用类型"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(133, 48)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(79, 48)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(79, 0)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = Global.eCar2011.My.Resources.Resources.icons8_search_property_48
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = Global.eCar2011.My.Resources.Resources.icons8_close_64
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSBindingNavigator
        '
        Me.TSBindingNavigator.AddNewItem = Nothing
        Me.TSBindingNavigator.BindingSource = Me.OtherFeeBindingSource
        Me.TSBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TSBindingNavigator.DeleteItem = Nothing
        Me.TSBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.TSBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.TSBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.TSBindingNavigator.Location = New System.Drawing.Point(0, 48)
        Me.TSBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TSBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TSBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TSBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TSBindingNavigator.Name = "TSBindingNavigator"
        Me.TSBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TSBindingNavigator.Size = New System.Drawing.Size(68, 674)
        Me.TSBindingNavigator.TabIndex = 23
        Me.TSBindingNavigator.Text = "BindingNavigator1"
        '
        'OtherFeeBindingSource
        '
        Me.OtherFeeBindingSource.DataMember = "OtherFee"
        Me.OtherFeeBindingSource.DataSource = Me.ECar2011DataSet1
        '
        'ECar2011DataSet1
        '
        Me.ECar2011DataSet1.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(65, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(65, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(65, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(65, 6)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(65, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(65, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(65, 24)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(65, 24)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(65, 6)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(68, 48)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(999, 674)
        Me.TabControl1.TabIndex = 24
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(FYDIDLabel)
        Me.TabPage1.Controls.Add(Me.FYDIDTextBox)
        Me.TabPage1.Controls.Add(Me.YZHSIDTextBox)
        Me.TabPage1.Controls.Add(Me.EmployeeComboBox)
        Me.TabPage1.Controls.Add(ZRRLabel)
        Me.TabPage1.Controls.Add(Me.ZRRComboBox)
        Me.TabPage1.Controls.Add(Me.StatusTextBox)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(Me.SNComboBox)
        Me.TabPage1.Controls.Add(Me.DateOnDateTimePicker)
        Me.TabPage1.Controls.Add(Me.WZJETextBox)
        Me.TabPage1.Controls.Add(WZIDLabel)
        Me.TabPage1.Controls.Add(Me.WZIDTextBox)
        Me.TabPage1.Controls.Add(DateOnLabel)
        Me.TabPage1.Controls.Add(FeeFixLabel)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(SerialNumberLabel)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.TabPage1.Size = New System.Drawing.Size(991, 644)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细显示"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(615, 36)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 34)
        Me.Button6.TabIndex = 242
        Me.Button6.Text = "打印"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OtherFeeBindingSource, "Descr", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(138, 135)
        Me.DescriTextBox.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.DescriTextBox.Multiline = True
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(460, 64)
        Me.DescriTextBox.TabIndex = 188
        '
        'FYDIDTextBox
        '
        Me.FYDIDTextBox.Location = New System.Drawing.Point(554, 135)
        Me.FYDIDTextBox.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.FYDIDTextBox.Name = "FYDIDTextBox"
        Me.FYDIDTextBox.Size = New System.Drawing.Size(33, 23)
        Me.FYDIDTextBox.TabIndex = 199
        '
        'YZHSIDTextBox
        '
        Me.YZHSIDTextBox.Location = New System.Drawing.Point(212, 135)
        Me.YZHSIDTextBox.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.YZHSIDTextBox.Name = "YZHSIDTextBox"
        Me.YZHSIDTextBox.Size = New System.Drawing.Size(71, 23)
        Me.YZHSIDTextBox.TabIndex = 198
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OtherFeeBindingSource, "EmployeeName", True))
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(233, 164)
        Me.EmployeeComboBox.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(102, 25)
        Me.EmployeeComboBox.TabIndex = 197
        '
        'ZRRComboBox
        '
        Me.ZRRComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OtherFeeBindingSource, "OtherFeeName", True))
        Me.ZRRComboBox.FormattingEnabled = True
        Me.ZRRComboBox.Items.AddRange(New Object() {"检测", "维修", "税金", "保养", "违章", "其它"})
        Me.ZRRComboBox.Location = New System.Drawing.Point(138, 84)
        Me.ZRRComboBox.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ZRRComboBox.Name = "ZRRComboBox"
        Me.ZRRComboBox.Size = New System.Drawing.Size(197, 25)
        Me.ZRRComboBox.TabIndex = 196
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OtherFeeBindingSource, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(357, 153)
        Me.StatusTextBox.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(102, 23)
        Me.StatusTextBox.TabIndex = 194
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OtherFeeBindingSource, "BH", True))
        Me.BHTextBox.Location = New System.Drawing.Point(502, 153)
        Me.BHTextBox.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(85, 23)
        Me.BHTextBox.TabIndex = 193
        '
        'SNComboBox
        '
        Me.SNComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OtherFeeBindingSource, "SN", True))
        Me.SNComboBox.FormattingEnabled = True
        Me.SNComboBox.Location = New System.Drawing.Point(138, 33)
        Me.SNComboBox.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.SNComboBox.Name = "SNComboBox"
        Me.SNComboBox.Size = New System.Drawing.Size(197, 25)
        Me.SNComboBox.TabIndex = 192
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OtherFeeBindingSource, "DatePut", True))
        Me.DateOnDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(472, 33)
        Me.DateOnDateTimePicker.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(126, 23)
        Me.DateOnDateTimePicker.TabIndex = 191
        '
        'WZJETextBox
        '
        Me.WZJETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OtherFeeBindingSource, "Fee", True))
        Me.WZJETextBox.Location = New System.Drawing.Point(472, 86)
        Me.WZJETextBox.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.WZJETextBox.Name = "WZJETextBox"
        Me.WZJETextBox.Size = New System.Drawing.Size(126, 23)
        Me.WZJETextBox.TabIndex = 190
        '
        'WZIDTextBox
        '
        Me.WZIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OtherFeeBindingSource, "OtherFeeID", True))
        Me.WZIDTextBox.Location = New System.Drawing.Point(354, 135)
        Me.WZIDTextBox.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.WZIDTextBox.Name = "WZIDTextBox"
        Me.WZIDTextBox.Size = New System.Drawing.Size(63, 23)
        Me.WZIDTextBox.TabIndex = 187
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(502, 211)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 33)
        Me.Button3.TabIndex = 147
        Me.Button3.Text = "关闭"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(382, 211)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 33)
        Me.Button4.TabIndex = 146
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(502, 205)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 33)
        Me.Button2.TabIndex = 145
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(382, 205)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 33)
        Me.Button1.TabIndex = 144
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.WZDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.TabPage2.Size = New System.Drawing.Size(991, 644)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表显示"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'WZDataGridView
        '
        Me.WZDataGridView.AllowUserToAddRows = False
        Me.WZDataGridView.AutoGenerateColumns = False
        Me.WZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SNDataGridViewTextBoxColumn, Me.OtherFeeNameDataGridViewTextBoxColumn, Me.DatePutDataGridViewTextBoxColumn, Me.FeeDataGridViewTextBoxColumn, Me.DescrDataGridViewTextBoxColumn})
        Me.WZDataGridView.DataSource = Me.OtherFeeBindingSource
        Me.WZDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WZDataGridView.Location = New System.Drawing.Point(4, 6)
        Me.WZDataGridView.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.WZDataGridView.Name = "WZDataGridView"
        Me.WZDataGridView.ReadOnly = True
        Me.WZDataGridView.RowHeadersWidth = 51
        Me.WZDataGridView.RowTemplate.Height = 23
        Me.WZDataGridView.Size = New System.Drawing.Size(983, 632)
        Me.WZDataGridView.TabIndex = 0
        '
        'SNDataGridViewTextBoxColumn
        '
        Me.SNDataGridViewTextBoxColumn.DataPropertyName = "SN"
        DataGridViewCellStyle1.Format = "C2"
        Me.SNDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.SNDataGridViewTextBoxColumn.HeaderText = "车牌号"
        Me.SNDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SNDataGridViewTextBoxColumn.Name = "SNDataGridViewTextBoxColumn"
        Me.SNDataGridViewTextBoxColumn.ReadOnly = True
        Me.SNDataGridViewTextBoxColumn.Width = 155
        '
        'OtherFeeNameDataGridViewTextBoxColumn
        '
        Me.OtherFeeNameDataGridViewTextBoxColumn.DataPropertyName = "OtherFeeName"
        Me.OtherFeeNameDataGridViewTextBoxColumn.HeaderText = "费用类型"
        Me.OtherFeeNameDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.OtherFeeNameDataGridViewTextBoxColumn.Name = "OtherFeeNameDataGridViewTextBoxColumn"
        Me.OtherFeeNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.OtherFeeNameDataGridViewTextBoxColumn.Width = 165
        '
        'DatePutDataGridViewTextBoxColumn
        '
        Me.DatePutDataGridViewTextBoxColumn.DataPropertyName = "DatePut"
        Me.DatePutDataGridViewTextBoxColumn.HeaderText = "时间"
        Me.DatePutDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DatePutDataGridViewTextBoxColumn.Name = "DatePutDataGridViewTextBoxColumn"
        Me.DatePutDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatePutDataGridViewTextBoxColumn.Width = 125
        '
        'FeeDataGridViewTextBoxColumn
        '
        Me.FeeDataGridViewTextBoxColumn.DataPropertyName = "Fee"
        DataGridViewCellStyle2.Format = "C2"
        Me.FeeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.FeeDataGridViewTextBoxColumn.HeaderText = "金额"
        Me.FeeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.FeeDataGridViewTextBoxColumn.Name = "FeeDataGridViewTextBoxColumn"
        Me.FeeDataGridViewTextBoxColumn.ReadOnly = True
        Me.FeeDataGridViewTextBoxColumn.Width = 125
        '
        'DescrDataGridViewTextBoxColumn
        '
        Me.DescrDataGridViewTextBoxColumn.DataPropertyName = "Descr"
        Me.DescrDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.DescrDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DescrDataGridViewTextBoxColumn.Name = "DescrDataGridViewTextBoxColumn"
        Me.DescrDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescrDataGridViewTextBoxColumn.Width = 125
        '
        'OtherFeeTableAdapter1
        '
        Me.OtherFeeTableAdapter1.ClearBeforeFill = True
        '
        'YzhsTableAdapter1
        '
        Me.YzhsTableAdapter1.ClearBeforeFill = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmOtherFee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 722)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TSBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Name = "frmOtherFee"
        Me.ShowIcon = False
        Me.Text = "其它费用"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TSBindingNavigator.ResumeLayout(False)
        Me.TSBindingNavigator.PerformLayout()
        CType(Me.OtherFeeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.WZDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripButton9 As ToolStripButton
    Friend WithEvents TSBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents FYDIDTextBox As TextBox
    Friend WithEvents YZHSIDTextBox As TextBox
    Friend WithEvents EmployeeComboBox As ComboBox
    Friend WithEvents ZRRComboBox As ComboBox
    Friend WithEvents StatusTextBox As TextBox
    Friend WithEvents BHTextBox As TextBox
    Friend WithEvents SNComboBox As ComboBox
    Friend WithEvents DateOnDateTimePicker As DateTimePicker
    Friend WithEvents WZJETextBox As TextBox
    Friend WithEvents DescriTextBox As TextBox
    Friend WithEvents WZIDTextBox As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents WZDataGridView As DataGridView
    Friend WithEvents OtherFeeBindingSource As BindingSource
    Friend WithEvents ECar2011DataSet1 As eCar2011DataSet
    Friend WithEvents OtherFeeTableAdapter1 As eCar2011DataSetTableAdapters.OtherFeeTableAdapter
    Friend WithEvents YzhsTableAdapter1 As eCar2011DataSetTableAdapters.YZHSTableAdapter
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents Button6 As Button
    Friend WithEvents SNDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OtherFeeNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DatePutDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FeeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DescrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
