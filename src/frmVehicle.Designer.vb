<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicle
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
        Dim VehicleTypeNameLabel As System.Windows.Forms.Label
        Dim VehicleNameLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim DatePurchasedLabel As System.Windows.Forms.Label
        Dim MoIDLabel As System.Windows.Forms.Label
        Dim BodyIDLabel As System.Windows.Forms.Label
        Dim BeiJianLabel As System.Windows.Forms.Label
        Dim ZWSLabel As System.Windows.Forms.Label
        Dim BSLabel As System.Windows.Forms.Label
        Dim XBYSLabel As System.Windows.Forms.Label
        Dim RShopNameLabel As System.Windows.Forms.Label
        Dim EmployeeNameLabel As System.Windows.Forms.Label
        Dim NSSJLabel As System.Windows.Forms.Label
        Dim EJWHLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim ColorLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicle))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.VehicleItemIDTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.EJWHDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.NSSJDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.EmployeeNameComboBox = New System.Windows.Forms.ComboBox()
        Me.RShopNameComboBox = New System.Windows.Forms.ComboBox()
        Me.RepairShopBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XBYSTextBox = New System.Windows.Forms.TextBox()
        Me.BSTextBox = New System.Windows.Forms.TextBox()
        Me.ZWSTextBox = New System.Windows.Forms.TextBox()
        Me.BodyIDTextBox = New System.Windows.Forms.TextBox()
        Me.MoIDTextBox = New System.Windows.Forms.TextBox()
        Me.DatePurchasedDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.VehicleNameComboBox = New System.Windows.Forms.ComboBox()
        Me.VehicleTypeNameComboBox = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ColorComboBox = New System.Windows.Forms.ComboBox()
        Me.BeiJianTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataTable1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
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
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DataTable1TableAdapter = New eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter()
        Me.TableAdapterManager = New eCar2011.eCar2011DataSetTableAdapters.TableAdapterManager()
        Me.RepairShopTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.RepairShopTableAdapter()
        VehicleTypeNameLabel = New System.Windows.Forms.Label()
        VehicleNameLabel = New System.Windows.Forms.Label()
        SerialNumberLabel = New System.Windows.Forms.Label()
        DatePurchasedLabel = New System.Windows.Forms.Label()
        MoIDLabel = New System.Windows.Forms.Label()
        BodyIDLabel = New System.Windows.Forms.Label()
        BeiJianLabel = New System.Windows.Forms.Label()
        ZWSLabel = New System.Windows.Forms.Label()
        BSLabel = New System.Windows.Forms.Label()
        XBYSLabel = New System.Windows.Forms.Label()
        RShopNameLabel = New System.Windows.Forms.Label()
        EmployeeNameLabel = New System.Windows.Forms.Label()
        NSSJLabel = New System.Windows.Forms.Label()
        EJWHLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        ColorLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepairShopBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataTable1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TSBindingNavigator.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VehicleTypeNameLabel
        '
        VehicleTypeNameLabel.AutoSize = True
        VehicleTypeNameLabel.Location = New System.Drawing.Point(37, 40)
        VehicleTypeNameLabel.Name = "VehicleTypeNameLabel"
        VehicleTypeNameLabel.Size = New System.Drawing.Size(56, 17)
        VehicleTypeNameLabel.TabIndex = 147
        VehicleTypeNameLabel.Text = "车辆品牌"
        AddHandler VehicleTypeNameLabel.Click, AddressOf Me.VehicleTypeNameLabel_Click
        '
        'VehicleNameLabel
        '
        VehicleNameLabel.AutoSize = True
        VehicleNameLabel.Location = New System.Drawing.Point(366, 39)
        VehicleNameLabel.Name = "VehicleNameLabel"
        VehicleNameLabel.Size = New System.Drawing.Size(32, 17)
        VehicleNameLabel.TabIndex = 148
        VehicleNameLabel.Text = "型号"
        AddHandler VehicleNameLabel.Click, AddressOf Me.VehicleNameLabel_Click
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(49, 108)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(44, 17)
        SerialNumberLabel.TabIndex = 149
        SerialNumberLabel.Text = "车牌号"
        '
        'DatePurchasedLabel
        '
        DatePurchasedLabel.AutoSize = True
        DatePurchasedLabel.Location = New System.Drawing.Point(342, 75)
        DatePurchasedLabel.Name = "DatePurchasedLabel"
        DatePurchasedLabel.Size = New System.Drawing.Size(56, 17)
        DatePurchasedLabel.TabIndex = 150
        DatePurchasedLabel.Text = "入户时间"
        '
        'MoIDLabel
        '
        MoIDLabel.AutoSize = True
        MoIDLabel.Location = New System.Drawing.Point(37, 141)
        MoIDLabel.Name = "MoIDLabel"
        MoIDLabel.Size = New System.Drawing.Size(56, 17)
        MoIDLabel.TabIndex = 151
        MoIDLabel.Text = "发动机号"
        '
        'BodyIDLabel
        '
        BodyIDLabel.AutoSize = True
        BodyIDLabel.Location = New System.Drawing.Point(371, 141)
        BodyIDLabel.Name = "BodyIDLabel"
        BodyIDLabel.Size = New System.Drawing.Size(30, 17)
        BodyIDLabel.TabIndex = 152
        BodyIDLabel.Text = "VIN"
        '
        'BeiJianLabel
        '
        BeiJianLabel.AutoSize = True
        BeiJianLabel.Location = New System.Drawing.Point(330, 177)
        BeiJianLabel.Name = "BeiJianLabel"
        BeiJianLabel.Size = New System.Drawing.Size(68, 17)
        BeiJianLabel.TabIndex = 153
        BeiJianLabel.Text = "变速器类型"
        '
        'ZWSLabel
        '
        ZWSLabel.AutoSize = True
        ZWSLabel.Location = New System.Drawing.Point(37, 74)
        ZWSLabel.Name = "ZWSLabel"
        ZWSLabel.Size = New System.Drawing.Size(56, 17)
        ZWSLabel.TabIndex = 154
        ZWSLabel.Text = "车型年款"
        '
        'BSLabel
        '
        BSLabel.AutoSize = True
        BSLabel.Location = New System.Drawing.Point(37, 212)
        BSLabel.Name = "BSLabel"
        BSLabel.Size = New System.Drawing.Size(56, 17)
        BSLabel.TabIndex = 155
        BSLabel.Text = "表公里数"
        '
        'XBYSLabel
        '
        XBYSLabel.AutoSize = True
        XBYSLabel.Location = New System.Drawing.Point(306, 211)
        XBYSLabel.Name = "XBYSLabel"
        XBYSLabel.Size = New System.Drawing.Size(92, 17)
        XBYSLabel.TabIndex = 156
        XBYSLabel.Text = "下次保养公里数"
        '
        'RShopNameLabel
        '
        RShopNameLabel.AutoSize = True
        RShopNameLabel.Location = New System.Drawing.Point(37, 247)
        RShopNameLabel.Name = "RShopNameLabel"
        RShopNameLabel.Size = New System.Drawing.Size(56, 17)
        RShopNameLabel.TabIndex = 157
        RShopNameLabel.Text = "当前网点"
        '
        'EmployeeNameLabel
        '
        EmployeeNameLabel.AutoSize = True
        EmployeeNameLabel.Location = New System.Drawing.Point(37, 178)
        EmployeeNameLabel.Name = "EmployeeNameLabel"
        EmployeeNameLabel.Size = New System.Drawing.Size(56, 17)
        EmployeeNameLabel.TabIndex = 158
        EmployeeNameLabel.Text = "车辆级别"
        '
        'NSSJLabel
        '
        NSSJLabel.AutoSize = True
        NSSJLabel.Location = New System.Drawing.Point(13, 281)
        NSSJLabel.Name = "NSSJLabel"
        NSSJLabel.Size = New System.Drawing.Size(80, 17)
        NSSJLabel.TabIndex = 159
        NSSJLabel.Text = "下次检查时间"
        '
        'EJWHLabel
        '
        EJWHLabel.AutoSize = True
        EJWHLabel.Location = New System.Drawing.Point(342, 280)
        EJWHLabel.Name = "EJWHLabel"
        EJWHLabel.Size = New System.Drawing.Size(56, 17)
        EJWHLabel.TabIndex = 160
        EJWHLabel.Text = "审车时间"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(366, 246)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(32, 17)
        StatusLabel.TabIndex = 161
        StatusLabel.Text = "状态"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(61, 313)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(32, 17)
        DescriLabel.TabIndex = 162
        DescriLabel.Text = "备注"
        '
        'ColorLabel
        '
        ColorLabel.AutoSize = True
        ColorLabel.Location = New System.Drawing.Point(366, 108)
        ColorLabel.Name = "ColorLabel"
        ColorLabel.Size = New System.Drawing.Size(32, 17)
        ColorLabel.TabIndex = 170
        ColorLabel.Text = "颜色"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(61, 48)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1025, 655)
        Me.TabControl1.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.VehicleItemIDTextBox)
        Me.TabPage1.Controls.Add(ColorLabel)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(StatusLabel)
        Me.TabPage1.Controls.Add(Me.StatusComboBox)
        Me.TabPage1.Controls.Add(EJWHLabel)
        Me.TabPage1.Controls.Add(Me.EJWHDateTimePicker)
        Me.TabPage1.Controls.Add(NSSJLabel)
        Me.TabPage1.Controls.Add(Me.NSSJDateTimePicker)
        Me.TabPage1.Controls.Add(EmployeeNameLabel)
        Me.TabPage1.Controls.Add(Me.EmployeeNameComboBox)
        Me.TabPage1.Controls.Add(RShopNameLabel)
        Me.TabPage1.Controls.Add(Me.RShopNameComboBox)
        Me.TabPage1.Controls.Add(XBYSLabel)
        Me.TabPage1.Controls.Add(Me.XBYSTextBox)
        Me.TabPage1.Controls.Add(BSLabel)
        Me.TabPage1.Controls.Add(Me.BSTextBox)
        Me.TabPage1.Controls.Add(ZWSLabel)
        Me.TabPage1.Controls.Add(Me.ZWSTextBox)
        Me.TabPage1.Controls.Add(BeiJianLabel)
        Me.TabPage1.Controls.Add(BodyIDLabel)
        Me.TabPage1.Controls.Add(Me.BodyIDTextBox)
        Me.TabPage1.Controls.Add(MoIDLabel)
        Me.TabPage1.Controls.Add(Me.MoIDTextBox)
        Me.TabPage1.Controls.Add(DatePurchasedLabel)
        Me.TabPage1.Controls.Add(Me.DatePurchasedDateTimePicker)
        Me.TabPage1.Controls.Add(SerialNumberLabel)
        Me.TabPage1.Controls.Add(Me.SerialNumberTextBox)
        Me.TabPage1.Controls.Add(VehicleNameLabel)
        Me.TabPage1.Controls.Add(Me.VehicleNameComboBox)
        Me.TabPage1.Controls.Add(VehicleTypeNameLabel)
        Me.TabPage1.Controls.Add(Me.VehicleTypeNameComboBox)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ColorComboBox)
        Me.TabPage1.Controls.Add(Me.BeiJianTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabPage1.Size = New System.Drawing.Size(1017, 625)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细显示"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(106, 309)
        Me.DescriTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(494, 23)
        Me.DescriTextBox.TabIndex = 163
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.ECar2011DataSet
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VehicleItemIDTextBox
        '
        Me.VehicleItemIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "VehicleItemID", True))
        Me.VehicleItemIDTextBox.Location = New System.Drawing.Point(468, 309)
        Me.VehicleItemIDTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.VehicleItemIDTextBox.Name = "VehicleItemIDTextBox"
        Me.VehicleItemIDTextBox.Size = New System.Drawing.Size(40, 23)
        Me.VehicleItemIDTextBox.TabIndex = 172
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(477, 314)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 17)
        Me.Label3.TabIndex = 169
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(616, 31)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 34)
        Me.Button5.TabIndex = 166
        Me.Button5.Text = "打印"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "BeiJian", True))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"自动", "手动"})
        Me.ComboBox1.Location = New System.Drawing.Point(416, 173)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(184, 25)
        Me.ComboBox1.TabIndex = 165
        Me.ComboBox1.Text = "自动"
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "Status", True))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {"待租", "在租", "事故", "维护", "维修", "售出"})
        Me.StatusComboBox.Location = New System.Drawing.Point(416, 241)
        Me.StatusComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(184, 25)
        Me.StatusComboBox.TabIndex = 162
        Me.StatusComboBox.Text = "待租"
        '
        'EJWHDateTimePicker
        '
        Me.EJWHDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataTable1BindingSource, "EJWH", True))
        Me.EJWHDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EJWHDateTimePicker.Location = New System.Drawing.Point(416, 277)
        Me.EJWHDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.EJWHDateTimePicker.Name = "EJWHDateTimePicker"
        Me.EJWHDateTimePicker.Size = New System.Drawing.Size(184, 23)
        Me.EJWHDateTimePicker.TabIndex = 161
        '
        'NSSJDateTimePicker
        '
        Me.NSSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataTable1BindingSource, "NSSJ", True))
        Me.NSSJDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.NSSJDateTimePicker.Location = New System.Drawing.Point(106, 277)
        Me.NSSJDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.NSSJDateTimePicker.Name = "NSSJDateTimePicker"
        Me.NSSJDateTimePicker.Size = New System.Drawing.Size(175, 23)
        Me.NSSJDateTimePicker.TabIndex = 160
        '
        'EmployeeNameComboBox
        '
        Me.EmployeeNameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "EmployeeName", True))
        Me.EmployeeNameComboBox.FormattingEnabled = True
        Me.EmployeeNameComboBox.Items.AddRange(New Object() {"Economy", "Fullsize"})
        Me.EmployeeNameComboBox.Location = New System.Drawing.Point(106, 173)
        Me.EmployeeNameComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.EmployeeNameComboBox.Name = "EmployeeNameComboBox"
        Me.EmployeeNameComboBox.Size = New System.Drawing.Size(175, 25)
        Me.EmployeeNameComboBox.TabIndex = 159
        Me.EmployeeNameComboBox.Text = "经济型"
        '
        'RShopNameComboBox
        '
        Me.RShopNameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "RShopName", True))
        Me.RShopNameComboBox.DataSource = Me.RepairShopBindingSource
        Me.RShopNameComboBox.DisplayMember = "RepairShopName"
        Me.RShopNameComboBox.FormattingEnabled = True
        Me.RShopNameComboBox.Location = New System.Drawing.Point(106, 241)
        Me.RShopNameComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.RShopNameComboBox.Name = "RShopNameComboBox"
        Me.RShopNameComboBox.Size = New System.Drawing.Size(175, 25)
        Me.RShopNameComboBox.TabIndex = 158
        '
        'RepairShopBindingSource
        '
        Me.RepairShopBindingSource.DataMember = "RepairShop"
        Me.RepairShopBindingSource.DataSource = Me.ECar2011DataSet
        '
        'XBYSTextBox
        '
        Me.XBYSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "XBYS", True))
        Me.XBYSTextBox.Location = New System.Drawing.Point(416, 209)
        Me.XBYSTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.XBYSTextBox.Name = "XBYSTextBox"
        Me.XBYSTextBox.Size = New System.Drawing.Size(184, 23)
        Me.XBYSTextBox.TabIndex = 157
        '
        'BSTextBox
        '
        Me.BSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "BS", True))
        Me.BSTextBox.Location = New System.Drawing.Point(106, 209)
        Me.BSTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.BSTextBox.Name = "BSTextBox"
        Me.BSTextBox.Size = New System.Drawing.Size(175, 23)
        Me.BSTextBox.TabIndex = 156
        '
        'ZWSTextBox
        '
        Me.ZWSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "ZWS1", True))
        Me.ZWSTextBox.Location = New System.Drawing.Point(106, 71)
        Me.ZWSTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ZWSTextBox.Name = "ZWSTextBox"
        Me.ZWSTextBox.Size = New System.Drawing.Size(175, 23)
        Me.ZWSTextBox.TabIndex = 155
        '
        'BodyIDTextBox
        '
        Me.BodyIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "BodyID", True))
        Me.BodyIDTextBox.Location = New System.Drawing.Point(416, 137)
        Me.BodyIDTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.BodyIDTextBox.Name = "BodyIDTextBox"
        Me.BodyIDTextBox.Size = New System.Drawing.Size(184, 23)
        Me.BodyIDTextBox.TabIndex = 153
        '
        'MoIDTextBox
        '
        Me.MoIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "MoID", True))
        Me.MoIDTextBox.Location = New System.Drawing.Point(106, 137)
        Me.MoIDTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.MoIDTextBox.Name = "MoIDTextBox"
        Me.MoIDTextBox.Size = New System.Drawing.Size(175, 23)
        Me.MoIDTextBox.TabIndex = 152
        '
        'DatePurchasedDateTimePicker
        '
        Me.DatePurchasedDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataTable1BindingSource, "DatePurchased", True))
        Me.DatePurchasedDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePurchasedDateTimePicker.Location = New System.Drawing.Point(416, 71)
        Me.DatePurchasedDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DatePurchasedDateTimePicker.Name = "DatePurchasedDateTimePicker"
        Me.DatePurchasedDateTimePicker.Size = New System.Drawing.Size(184, 23)
        Me.DatePurchasedDateTimePicker.TabIndex = 151
        '
        'SerialNumberTextBox
        '
        Me.SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "SerialNumber", True))
        Me.SerialNumberTextBox.Location = New System.Drawing.Point(106, 104)
        Me.SerialNumberTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SerialNumberTextBox.Name = "SerialNumberTextBox"
        Me.SerialNumberTextBox.Size = New System.Drawing.Size(175, 23)
        Me.SerialNumberTextBox.TabIndex = 150
        '
        'VehicleNameComboBox
        '
        Me.VehicleNameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "VehicleName", True))
        Me.VehicleNameComboBox.FormattingEnabled = True
        Me.VehicleNameComboBox.Location = New System.Drawing.Point(416, 36)
        Me.VehicleNameComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.VehicleNameComboBox.Name = "VehicleNameComboBox"
        Me.VehicleNameComboBox.Size = New System.Drawing.Size(184, 25)
        Me.VehicleNameComboBox.TabIndex = 149
        '
        'VehicleTypeNameComboBox
        '
        Me.VehicleTypeNameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "VehicleTypeName", True))
        Me.VehicleTypeNameComboBox.FormattingEnabled = True
        Me.VehicleTypeNameComboBox.Location = New System.Drawing.Point(106, 36)
        Me.VehicleTypeNameComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.VehicleTypeNameComboBox.Name = "VehicleTypeNameComboBox"
        Me.VehicleTypeNameComboBox.Size = New System.Drawing.Size(175, 25)
        Me.VehicleTypeNameComboBox.TabIndex = 148
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(492, 363)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 34)
        Me.Button3.TabIndex = 147
        Me.Button3.Text = "关闭"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(396, 363)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 34)
        Me.Button4.TabIndex = 146
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(492, 355)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 34)
        Me.Button2.TabIndex = 145
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(396, 355)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 34)
        Me.Button1.TabIndex = 144
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(462, 313)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 17)
        Me.Label4.TabIndex = 170
        '
        'ColorComboBox
        '
        Me.ColorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "Color", True))
        Me.ColorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ColorComboBox.FormattingEnabled = True
        Me.ColorComboBox.Items.AddRange(New Object() {"黑", "红", "蓝", "银白", "黄", "白", "蓝"})
        Me.ColorComboBox.Location = New System.Drawing.Point(416, 104)
        Me.ColorComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ColorComboBox.Name = "ColorComboBox"
        Me.ColorComboBox.Size = New System.Drawing.Size(184, 28)
        Me.ColorComboBox.TabIndex = 171
        '
        'BeiJianTextBox
        '
        Me.BeiJianTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "BeiJian", True))
        Me.BeiJianTextBox.Location = New System.Drawing.Point(474, 104)
        Me.BeiJianTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.BeiJianTextBox.Name = "BeiJianTextBox"
        Me.BeiJianTextBox.Size = New System.Drawing.Size(39, 23)
        Me.BeiJianTextBox.TabIndex = 154
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataTable1DataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabPage2.Size = New System.Drawing.Size(1017, 623)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表显示"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataTable1DataGridView
        '
        Me.DataTable1DataGridView.AllowUserToAddRows = False
        Me.DataTable1DataGridView.AutoGenerateColumns = False
        Me.DataTable1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn9})
        Me.DataTable1DataGridView.DataSource = Me.DataTable1BindingSource
        Me.DataTable1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataTable1DataGridView.Location = New System.Drawing.Point(3, 5)
        Me.DataTable1DataGridView.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DataTable1DataGridView.Name = "DataTable1DataGridView"
        Me.DataTable1DataGridView.ReadOnly = True
        Me.DataTable1DataGridView.RowHeadersWidth = 51
        Me.DataTable1DataGridView.RowTemplate.Height = 23
        Me.DataTable1DataGridView.Size = New System.Drawing.Size(1011, 613)
        Me.DataTable1DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "VehicleTypeName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "车辆品牌"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VehicleName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "型号"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 125
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ZWS1"
        Me.DataGridViewTextBoxColumn16.HeaderText = "车型年款"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 125
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DatePurchased"
        Me.DataGridViewTextBoxColumn4.HeaderText = "入户时间"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 125
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SerialNumber"
        Me.DataGridViewTextBoxColumn3.HeaderText = "车牌号"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Color"
        Me.DataGridViewTextBoxColumn5.HeaderText = "颜色"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MoID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "发动机号"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 125
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "BodyID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "VIN"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 125
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "EmployeeName"
        Me.DataGridViewTextBoxColumn11.HeaderText = "级别"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 125
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "BeiJian"
        Me.DataGridViewTextBoxColumn12.HeaderText = "变速器"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn6.HeaderText = "状态"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 125
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "RShopName"
        Me.DataGridViewTextBoxColumn10.HeaderText = "网点"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 125
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "BS"
        Me.DataGridViewTextBoxColumn13.HeaderText = "表公里数"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 125
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "XBYS"
        Me.DataGridViewTextBoxColumn14.HeaderText = "下次保养公里数"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 155
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "NSSJ"
        Me.DataGridViewTextBoxColumn15.HeaderText = "下次检查时间"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 145
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "EJWH"
        Me.DataGridViewTextBoxColumn17.HeaderText = "审车时间"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 125
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn9.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 125
        '
        'TSBindingNavigator
        '
        Me.TSBindingNavigator.AddNewItem = Nothing
        Me.TSBindingNavigator.BindingSource = Me.DataTable1BindingSource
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
        Me.TSBindingNavigator.Size = New System.Drawing.Size(61, 655)
        Me.TSBindingNavigator.TabIndex = 11
        Me.TSBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(58, 15)
        Me.BindingNavigatorCountItem.Text = "of {0}"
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
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1086, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 10
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = My.Resources.Resources.icons8_add_100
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
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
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
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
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
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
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
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"全部", "品牌", "型号", "车牌号", "级别", "变速器", "网点", "状态"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(157, 48)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(119, 48)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(119, 0)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.icons8_search_property_48
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.icons8_close_64
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Agreement1TableAdapter = Nothing
        Me.TableAdapterManager.Agreement2TableAdapter = Nothing
        Me.TableAdapterManager.AgreementTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BuySafetyTableAdapter = Nothing
        Me.TableAdapterManager.BXGSTableAdapter = Nothing
        Me.TableAdapterManager.CanInTableAdapter = Nothing
        Me.TableAdapterManager.ChargesTaxTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.EmployeeTableAdapter = Nothing
        Me.TableAdapterManager.FixTableAdapter = Nothing
        Me.TableAdapterManager.FuelLevelTableAdapter = Nothing
        Me.TableAdapterManager.GeneralOptionsTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager.OtherFeeTableAdapter = Nothing
        Me.TableAdapterManager.PaymentTableAdapter = Nothing
        Me.TableAdapterManager.RefulOptionTableAdapter = Nothing
        Me.TableAdapterManager.RepairShopTableAdapter = Nothing
        Me.TableAdapterManager.TaxAndChargesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = eCar2011.eCar2011DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VehicleItem2TableAdapter = Nothing
        Me.TableAdapterManager.VehicleItemTableAdapter = Nothing
        Me.TableAdapterManager.VehicleTableAdapter = Nothing
        Me.TableAdapterManager.YCDTableAdapter = Nothing
        Me.TableAdapterManager.YHDLJLTableAdapter = Nothing
        Me.TableAdapterManager.YuDingTableAdapter = Nothing
        Me.TableAdapterManager.YZHSTableAdapter = Nothing
        Me.TableAdapterManager.ZFFSTableAdapter = Nothing
        '
        'RepairShopTableAdapter
        '
        Me.RepairShopTableAdapter.ClearBeforeFill = True
        '
        'frmVehicle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1086, 703)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TSBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Name = "frmVehicle"
        Me.ShowIcon = False
        Me.Text = "车辆信息"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepairShopBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataTable1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TSBindingNavigator.ResumeLayout(False)
        Me.TSBindingNavigator.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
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
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter
    Friend WithEvents TableAdapterManager As eCar2011.eCar2011DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataTable1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BeiJianTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BodyIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MoIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatePurchasedDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SerialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VehicleNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VehicleTypeNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents XBYSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZWSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EJWHDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents NSSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EmployeeNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RShopNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ColorComboBox As ComboBox
    Friend WithEvents VehicleItemIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents RepairShopBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepairShopTableAdapter As eCar2011.eCar2011DataSetTableAdapters.RepairShopTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
End Class
