<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBXTB
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ZRRLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim FeeFixLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBXTB))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.BuySafetyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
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
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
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
        Me.BuySafetyTableAdapter1 = New eCar2011.eCar2011DataSetTableAdapters.BuySafetyTableAdapter()
        Me.YzhsTableAdapter1 = New eCar2011.eCar2011DataSetTableAdapters.YZHSTableAdapter()
        Me.ECar2011DataSet1 = New eCar2011.eCar2011DataSet()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SafetyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        ZRRLabel = New System.Windows.Forms.Label()
        DateOnLabel = New System.Windows.Forms.Label()
        FeeFixLabel = New System.Windows.Forms.Label()
        BHLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        SerialNumberLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TSBindingNavigator.SuspendLayout()
        CType(Me.BuySafetyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.WZDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ZRRLabel
        '
        ZRRLabel.AutoSize = True
        ZRRLabel.Location = New System.Drawing.Point(41, 63)
        ZRRLabel.Name = "ZRRLabel"
        ZRRLabel.Size = New System.Drawing.Size(55, 15)
        ZRRLabel.TabIndex = 195
        ZRRLabel.Text = "保险公司"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(41, 126)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(55, 15)
        DateOnLabel.TabIndex = 183
        DateOnLabel.Text = "投保时间"
        '
        'FeeFixLabel
        '
        FeeFixLabel.AutoSize = True
        FeeFixLabel.Location = New System.Drawing.Point(399, 90)
        FeeFixLabel.Name = "FeeFixLabel"
        FeeFixLabel.Size = New System.Drawing.Size(55, 15)
        FeeFixLabel.TabIndex = 177
        FeeFixLabel.Text = "投保金额"
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(53, 33)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(43, 15)
        BHLabel.TabIndex = 166
        BHLabel.Text = "保单号"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(65, 166)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(31, 15)
        DescriLabel.TabIndex = 162
        DescriLabel.Text = "备注"
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(53, 93)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(43, 15)
        SerialNumberLabel.TabIndex = 149
        SerialNumberLabel.Text = "车牌号"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(399, 124)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(55, 15)
        Label1.TabIndex = 200
        Label1.Text = "到期时间"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1023, 46)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 23
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = Global.eCar2011.My.Resources.Resources.icons8_add_100
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton1.Text = "新建"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = Global.eCar2011.My.Resources.Resources.Mac_OS_X_Modern_Icon_59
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
        Me.ToolStripButton3.Image = Global.eCar2011.My.Resources.Resources.Stylewriter_2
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
        Me.ToolStripButton8.Image = Global.eCar2011.My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton8.Text = "删除"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 46)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(55, 43)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"全部", "车牌号", "保单号", "保险公司"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(157, 46)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(169, 46)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(169, 0)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = Global.eCar2011.My.Resources.Resources.icons8_search_property_48
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = Global.eCar2011.My.Resources.Resources.icons8_close_64
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSBindingNavigator
        '
        Me.TSBindingNavigator.AddNewItem = Nothing
        Me.TSBindingNavigator.BindingSource = Me.BuySafetyBindingSource
        Me.TSBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TSBindingNavigator.DeleteItem = Nothing
        Me.TSBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.TSBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.TSBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.TSBindingNavigator.Location = New System.Drawing.Point(0, 46)
        Me.TSBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TSBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TSBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TSBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TSBindingNavigator.Name = "TSBindingNavigator"
        Me.TSBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TSBindingNavigator.Size = New System.Drawing.Size(61, 557)
        Me.TSBindingNavigator.TabIndex = 24
        Me.TSBindingNavigator.Text = "BindingNavigator1"
        '
        'BuySafetyBindingSource
        '
        Me.BuySafetyBindingSource.DataMember = "BuySafety"
        Me.BuySafetyBindingSource.DataSource = Me.ECar2011DataSet
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(58, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(58, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(58, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(58, 6)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(58, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(58, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(58, 24)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(58, 24)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(58, 6)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(61, 46)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(962, 557)
        Me.TabControl1.TabIndex = 25
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1)
        Me.TabPage1.Controls.Add(Label1)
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
        Me.TabPage1.Controls.Add(Me.WZIDTextBox)
        Me.TabPage1.Controls.Add(DateOnLabel)
        Me.TabPage1.Controls.Add(FeeFixLabel)
        Me.TabPage1.Controls.Add(BHLabel)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(SerialNumberLabel)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Size = New System.Drawing.Size(954, 529)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细显示"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(661, 30)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 30)
        Me.Button5.TabIndex = 204
        Me.Button5.Text = "打印"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuySafetyBindingSource, "Description", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(137, 151)
        Me.DescriTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DescriTextBox.Multiline = True
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(507, 53)
        Me.DescriTextBox.TabIndex = 188
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuySafetyBindingSource, "SafetyTypeName", True))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"商业险", "交强险"})
        Me.ComboBox1.Location = New System.Drawing.Point(457, 151)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(76, 23)
        Me.ComboBox1.TabIndex = 203
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BuySafetyBindingSource, "DateOff", True))
        Me.DateTimePicker1.Location = New System.Drawing.Point(471, 120)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(173, 21)
        Me.DateTimePicker1.TabIndex = 201
        '
        'FYDIDTextBox
        '
        Me.FYDIDTextBox.Location = New System.Drawing.Point(225, 151)
        Me.FYDIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FYDIDTextBox.Name = "FYDIDTextBox"
        Me.FYDIDTextBox.Size = New System.Drawing.Size(49, 21)
        Me.FYDIDTextBox.TabIndex = 199
        '
        'YZHSIDTextBox
        '
        Me.YZHSIDTextBox.Location = New System.Drawing.Point(311, 151)
        Me.YZHSIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.YZHSIDTextBox.Name = "YZHSIDTextBox"
        Me.YZHSIDTextBox.Size = New System.Drawing.Size(35, 21)
        Me.YZHSIDTextBox.TabIndex = 198
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuySafetyBindingSource, "EmployeeName", True))
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(324, 151)
        Me.EmployeeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(63, 23)
        Me.EmployeeComboBox.TabIndex = 197
        '
        'ZRRComboBox
        '
        Me.ZRRComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuySafetyBindingSource, "SafetyName", True))
        Me.ZRRComboBox.FormattingEnabled = True
        Me.ZRRComboBox.Location = New System.Drawing.Point(137, 59)
        Me.ZRRComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ZRRComboBox.Name = "ZRRComboBox"
        Me.ZRRComboBox.Size = New System.Drawing.Size(507, 23)
        Me.ZRRComboBox.TabIndex = 196
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuySafetyBindingSource, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(257, 151)
        Me.StatusTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(63, 21)
        Me.StatusTextBox.TabIndex = 194
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuySafetyBindingSource, "BH", True))
        Me.BHTextBox.Location = New System.Drawing.Point(137, 30)
        Me.BHTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(507, 21)
        Me.BHTextBox.TabIndex = 193
        '
        'SNComboBox
        '
        Me.SNComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuySafetyBindingSource, "SN", True))
        Me.SNComboBox.FormattingEnabled = True
        Me.SNComboBox.Location = New System.Drawing.Point(137, 90)
        Me.SNComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SNComboBox.Name = "SNComboBox"
        Me.SNComboBox.Size = New System.Drawing.Size(173, 23)
        Me.SNComboBox.TabIndex = 192
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BuySafetyBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(137, 121)
        Me.DateOnDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(173, 21)
        Me.DateOnDateTimePicker.TabIndex = 191
        '
        'WZJETextBox
        '
        Me.WZJETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuySafetyBindingSource, "Price", True))
        Me.WZJETextBox.Location = New System.Drawing.Point(471, 87)
        Me.WZJETextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.WZJETextBox.Name = "WZJETextBox"
        Me.WZJETextBox.Size = New System.Drawing.Size(173, 21)
        Me.WZJETextBox.TabIndex = 190
        '
        'WZIDTextBox
        '
        Me.WZIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuySafetyBindingSource, "BuySafetyID", True))
        Me.WZIDTextBox.Location = New System.Drawing.Point(393, 151)
        Me.WZIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.WZIDTextBox.Name = "WZIDTextBox"
        Me.WZIDTextBox.Size = New System.Drawing.Size(58, 21)
        Me.WZIDTextBox.TabIndex = 187
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(535, 221)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 30)
        Me.Button3.TabIndex = 147
        Me.Button3.Text = "离开"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(430, 221)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 30)
        Me.Button4.TabIndex = 146
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(535, 212)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 30)
        Me.Button2.TabIndex = 145
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(430, 212)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 30)
        Me.Button1.TabIndex = 144
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.WZDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Size = New System.Drawing.Size(954, 529)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表显示"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'WZDataGridView
        '
        Me.WZDataGridView.AllowUserToAddRows = False
        Me.WZDataGridView.AutoGenerateColumns = False
        Me.WZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn, Me.SNDataGridViewTextBoxColumn, Me.SafetyNameDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.DateOffDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn})
        Me.WZDataGridView.DataSource = Me.BuySafetyBindingSource
        Me.WZDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WZDataGridView.Location = New System.Drawing.Point(3, 4)
        Me.WZDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.WZDataGridView.Name = "WZDataGridView"
        Me.WZDataGridView.ReadOnly = True
        Me.WZDataGridView.RowHeadersWidth = 51
        Me.WZDataGridView.RowTemplate.Height = 23
        Me.WZDataGridView.Size = New System.Drawing.Size(948, 521)
        Me.WZDataGridView.TabIndex = 0
        '
        'BuySafetyTableAdapter1
        '
        Me.BuySafetyTableAdapter1.ClearBeforeFill = True
        '
        'YzhsTableAdapter1
        '
        Me.YzhsTableAdapter1.ClearBeforeFill = True
        '
        'ECar2011DataSet1
        '
        Me.ECar2011DataSet1.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "保单号"
        Me.BHDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        Me.BHDataGridViewTextBoxColumn.Width = 155
        '
        'SNDataGridViewTextBoxColumn
        '
        Me.SNDataGridViewTextBoxColumn.DataPropertyName = "SN"
        Me.SNDataGridViewTextBoxColumn.HeaderText = "车牌号"
        Me.SNDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SNDataGridViewTextBoxColumn.Name = "SNDataGridViewTextBoxColumn"
        Me.SNDataGridViewTextBoxColumn.ReadOnly = True
        Me.SNDataGridViewTextBoxColumn.Width = 155
        '
        'SafetyNameDataGridViewTextBoxColumn
        '
        Me.SafetyNameDataGridViewTextBoxColumn.DataPropertyName = "SafetyName"
        Me.SafetyNameDataGridViewTextBoxColumn.HeaderText = "保险公司"
        Me.SafetyNameDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SafetyNameDataGridViewTextBoxColumn.Name = "SafetyNameDataGridViewTextBoxColumn"
        Me.SafetyNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.SafetyNameDataGridViewTextBoxColumn.Width = 185
        '
        'DateOnDataGridViewTextBoxColumn
        '
        Me.DateOnDataGridViewTextBoxColumn.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn.HeaderText = "投保时间"
        Me.DateOnDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DateOnDataGridViewTextBoxColumn.Name = "DateOnDataGridViewTextBoxColumn"
        Me.DateOnDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateOnDataGridViewTextBoxColumn.Width = 155
        '
        'DateOffDataGridViewTextBoxColumn
        '
        Me.DateOffDataGridViewTextBoxColumn.DataPropertyName = "DateOff"
        Me.DateOffDataGridViewTextBoxColumn.HeaderText = "到期时间"
        Me.DateOffDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DateOffDataGridViewTextBoxColumn.Name = "DateOffDataGridViewTextBoxColumn"
        Me.DateOffDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateOffDataGridViewTextBoxColumn.Width = 155
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        DataGridViewCellStyle1.Format = "C2"
        Me.PriceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "投保金额"
        Me.PriceDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.PriceDataGridViewTextBoxColumn.Width = 125
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.DescriptionDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriptionDataGridViewTextBoxColumn.Width = 125
        '
        'frmBXTB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1023, 603)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TSBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmBXTB"
        Me.ShowIcon = False
        Me.Text = "投保信息"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TSBindingNavigator.ResumeLayout(False)
        Me.TSBindingNavigator.PerformLayout()
        CType(Me.BuySafetyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.WZDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents TSBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents FYDIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YZHSIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZRRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SNComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents WZJETextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WZIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents WZDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BuySafetyTableAdapter1 As eCar2011.eCar2011DataSetTableAdapters.BuySafetyTableAdapter
    Friend WithEvents YzhsTableAdapter1 As eCar2011.eCar2011DataSetTableAdapters.YZHSTableAdapter
    Friend WithEvents ECar2011DataSet1 As eCar2011.eCar2011DataSet
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents BuySafetyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SafetyNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOffDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
