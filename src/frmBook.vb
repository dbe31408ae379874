<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBook
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even when disposing the container throws, so the form
        ' and its child controls are still released.
        Try
            ' Managed objects are touched only on an explicit Dispose (disposing True). components
            ' owns DataTable2BindingSource1 and DataTable1BindingSource, both built with
            ' Me.components, so they are released here.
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonDay = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonWeek = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonMonth = New DevComponents.DotNetBar.ButtonItem()
        Me.btnYear = New DevComponents.DotNetBar.ButtonItem()
        Me.btnTimeLine = New DevComponents.DotNetBar.ButtonItem()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.CalendarView1 = New DevComponents.DotNetBar.Schedule.CalendarView()
        Me.WZDataGridView = New System.Windows.Forms.DataGridView()
        Me.order_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DictlabelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepairShopName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.startTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataTable2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New eCar2011.DataSet1()
        Me.DataTable2TableAdapter1 = New eCar2011.DataSet1TableAdapters.DataTable2TableAdapter()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet2 = New eCar2011.eCar2011DataSet()
        Me.DataTable1TableAdapter = New eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter()
        Me.InContentAddAppContextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.InContentContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.InHeaderShowSideBarContextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.InHeaderHideSideBarContextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.InHeaderContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.InSideBarContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.AppDeleteContextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.labelItem3 = New DevComponents.DotNetBar.LabelItem()
        Me.AppCatDefault = New DevComponents.DotNetBar.ButtonItem()
        Me.AppCatBlue = New DevComponents.DotNetBar.ButtonItem()
        Me.AppCatGreen = New DevComponents.DotNetBar.ButtonItem()
        Me.AppCatOrange = New DevComponents.DotNetBar.ButtonItem()
        Me.AppCatPurple = New DevComponents.DotNetBar.ButtonItem()
        Me.AppCatRed = New DevComponents.DotNetBar.ButtonItem()
        Me.AppCatYellow = New DevComponents.DotNetBar.ButtonItem()
        Me.AppointmentContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.AllDayShrinkContextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.AllDayGrowContextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.AllDayReset = New DevComponents.DotNetBar.ButtonItem()
        Me.AllDayPanelContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.InTabRemoveTab = New DevComponents.DotNetBar.ButtonItem()
        Me.InTabAddNewTab = New DevComponents.DotNetBar.LabelItem()
        Me.InTabReplaceTab = New DevComponents.DotNetBar.LabelItem()
        Me.InTabContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.TimeRulerPanelContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.PeriodHeaderContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.lblPeriodHeader2 = New DevComponents.DotNetBar.LabelItem()
        Me.btnIntervalHeaderShow = New DevComponents.DotNetBar.ButtonItem()
        Me.labelItem7 = New DevComponents.DotNetBar.LabelItem()
        Me.IntervalHeaderContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.CondensedViewContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.InMonthHeaderHideGridLinesContextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.InMonthHeaderShowGridLinesContextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.InMonthHeaderContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.contextMenuBar1 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        CType(Me.WZDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "取车时间"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(10, 34)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(125, 23)
        Me.DateTimePicker1.TabIndex = 1
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker3.Location = New System.Drawing.Point(140, 34)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(115, 23)
        Me.DateTimePicker3.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "还车时间"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Location = New System.Drawing.Point(10, 86)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(125, 23)
        Me.DateTimePicker2.TabIndex = 4
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker4.Location = New System.Drawing.Point(140, 86)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(115, 23)
        Me.DateTimePicker4.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "车辆品牌"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(10, 140)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox3.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "型号"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(10, 192)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox4.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 222)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "车辆级别"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 244)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox1.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 274)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "网点"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(10, 296)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox2.TabIndex = 13
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 328)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 28)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "查询"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(135, 328)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 28)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "显示全部"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 364)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(245, 20)
        Me.Label8.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "车辆品牌"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "VehicleTypeName", True))
        Me.TextBox4.Location = New System.Drawing.Point(80, 389)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(175, 23)
        Me.TextBox4.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 420)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "型号"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "VehicleName", True))
        Me.TextBox5.Location = New System.Drawing.Point(80, 417)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(175, 23)
        Me.TextBox5.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 448)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "车牌号"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "SerialNumber", True))
        Me.TextBox6.Location = New System.Drawing.Point(80, 445)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(175, 23)
        Me.TextBox6.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 476)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "网点"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "RShopName", True))
        Me.TextBox7.Location = New System.Drawing.Point(80, 473)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(175, 23)
        Me.TextBox7.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 504)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "车型年款"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "DatePurchased", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox8.Location = New System.Drawing.Point(80, 501)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(175, 23)
        Me.TextBox8.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 532)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "车辆级别"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "EmployeeName", True))
        Me.TextBox9.Location = New System.Drawing.Point(80, 529)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(175, 23)
        Me.TextBox9.TabIndex = 28
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 563)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "预订编号"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(80, 563)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(175, 20)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "0"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 587)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 20)
        Me.Label15.TabIndex = 31
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(135, 587)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 20)
        Me.Label16.TabIndex = 32
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 615)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(245, 28)
        Me.Button4.TabIndex = 33
        Me.Button4.Text = "预订"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 649)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 34
        Me.Label7.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(80, 649)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 23)
        Me.TextBox1.TabIndex = 35
        Me.TextBox1.Visible = False
        '
        'ButtonDay
        '
        Me.ButtonDay.Name = "ButtonDay"
        Me.ButtonDay.Text = "日"
        '
        'ButtonWeek
        '
        Me.ButtonWeek.Name = "ButtonWeek"
        Me.ButtonWeek.Text = "周"
        '
        'ButtonMonth
        '
        Me.ButtonMonth.Name = "ButtonMonth"
        Me.ButtonMonth.Text = "月"
        '
        'btnYear
        '
        Me.btnYear.Name = "btnYear"
        Me.btnYear.Text = "年"
        '
        'btnTimeLine
        '
        Me.btnTimeLine.Name = "btnTimeLine"
        Me.btnTimeLine.Text = "时间线"
        '
        'Bar1
        '
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonDay, Me.ButtonWeek, Me.ButtonMonth, Me.btnYear, Me.btnTimeLine})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.TabIndex = 36
        Me.Bar1.Text = "Bar1"
        '
        'CalendarView1
        '
        Me.CalendarView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalendarView1.Location = New System.Drawing.Point(0, 25)
        Me.CalendarView1.Name = "CalendarView1"
        Me.CalendarView1.TabIndex = 37
        '
        'WZDataGridView
        '
        Me.WZDataGridView.AllowUserToAddRows = False
        Me.WZDataGridView.AllowUserToDeleteRows = False
        Me.WZDataGridView.AutoGenerateColumns = False
        Me.WZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.order_id, Me.MC, Me.Phone, Me.DictlabelDataGridViewTextBoxColumn, Me.RepairShopName, Me.startTime, Me.Days})
        Me.WZDataGridView.DataSource = Me.DataTable2BindingSource1
        Me.WZDataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.WZDataGridView.Location = New System.Drawing.Point(0, 550)
        Me.WZDataGridView.Name = "WZDataGridView"
        Me.WZDataGridView.ReadOnly = True
        Me.WZDataGridView.RowTemplate.Height = 23
        Me.WZDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.WZDataGridView.Size = New System.Drawing.Size(926, 170)
        Me.WZDataGridView.TabIndex = 38
        '
        'order_id
        '
        Me.order_id.DataPropertyName = "order_id"
        Me.order_id.HeaderText = "预订编号"
        Me.order_id.Name = "order_id"
        Me.order_id.ReadOnly = True
        '
        'MC
        '
        Me.MC.DataPropertyName = "MC"
        Me.MC.HeaderText = "客户名称"
        Me.MC.Name = "MC"
        Me.MC.ReadOnly = True
        '
        'Phone
        '
        Me.Phone.DataPropertyName = "Phone"
        Me.Phone.HeaderText = "手机"
        Me.Phone.Name = "Phone"
        Me.Phone.ReadOnly = True
        '
        'DictlabelDataGridViewTextBoxColumn
        '
        Me.DictlabelDataGridViewTextBoxColumn.DataPropertyName = "dict_label"
        Me.DictlabelDataGridViewTextBoxColumn.HeaderText = "预订车型"
        Me.DictlabelDataGridViewTextBoxColumn.Name = "DictlabelDataGridViewTextBoxColumn"
        Me.DictlabelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RepairShopName
        '
        Me.RepairShopName.DataPropertyName = "RepairShopName"
        Me.RepairShopName.HeaderText = "取车门店"
        Me.RepairShopName.Name = "RepairShopName"
        Me.RepairShopName.ReadOnly = True
        '
        'startTime
        '
        Me.startTime.DataPropertyName = "startTime"
        Me.startTime.HeaderText = "取车时间"
        Me.startTime.Name = "startTime"
        Me.startTime.ReadOnly = True
        '
        'Days
        '
        Me.Days.DataPropertyName = "Days"
        Me.Days.HeaderText = "租期"
        Me.Days.Name = "Days"
        Me.Days.ReadOnly = True
        '
        'DataTable2BindingSource1
        '
        Me.DataTable2BindingSource1.DataMember = "DataTable2"
        Me.DataTable2BindingSource1.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataTable2TableAdapter1
        '
        Me.DataTable2TableAdapter1.ClearBeforeFill = True
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.ECar2011DataSet2
        '
        'ECar2011DataSet2
        '
        Me.ECar2011DataSet2.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'InContentAddAppContextItem
        '
        Me.InContentAddAppContextItem.Name = "InContentAddAppContextItem"
        Me.InContentAddAppContextItem.Text = "新建"
        '
        'InContentContextMenu
        '
        Me.InContentContextMenu.Name = "InContentContextMenu"
        Me.InContentContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.InContentAddAppContextItem})
        Me.InContentContextMenu.Text = "InContentContextMenu"
        '
        'InHeaderShowSideBarContextItem
        '
        Me.InHeaderShowSideBarContextItem.Name = "InHeaderShowSideBarContextItem"
        Me.InHeaderShowSideBarContextItem.Text = "Show SideBar"
        '
        'InHeaderHideSideBarContextItem
        '
        Me.InHeaderHideSideBarContextItem.Name = "InHeaderHideSideBarContextItem"
        Me.InHeaderHideSideBarContextItem.Text = "Hide SideBar"
        '
        'InHeaderContextMenu
        '
        Me.InHeaderContextMenu.Name = "InHeaderContextMenu"
        Me.InHeaderContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.InHeaderShowSideBarContextItem, Me.InHeaderHideSideBarContextItem})
        Me.InHeaderContextMenu.Text = "InHeaderContextMenu"
        '
        'InSideBarContextMenu
        '
        Me.InSideBarContextMenu.Name = "InSideBarContextMenu"
        Me.InSideBarContextMenu.Text = "InSideBarContextMenu"
        '
        'AppDeleteContextItem
        '
        Me.AppDeleteContextItem.Name = "AppDeleteContextItem"
        Me.AppDeleteContextItem.Text = "Delete"
        '
        'labelItem3
        '
        Me.labelItem3.Name = "labelItem3"
        Me.labelItem3.Text = "Category"
        '
        'AppCatDefault
        '
        Me.AppCatDefault.Name = "AppCatDefault"
        Me.AppCatDefault.Text = "Default"
        '
        'AppCatBlue
        '
        Me.AppCatBlue.Name = "AppCatBlue"
        Me.AppCatBlue.Text = "Blue"
        '
        'AppCatGreen
        '
        Me.AppCatGreen.Name = "AppCatGreen"
        Me.AppCatGreen.Text = "Green"
        '
        'AppCatOrange
        '
        Me.AppCatOrange.Name = "AppCatOrange"
        Me.AppCatOrange.Text = "Orange"
        '
        'AppCatPurple
        '
        Me.AppCatPurple.Name = "AppCatPurple"
        Me.AppCatPurple.Text = "Purple"
        '
        'AppCatRed
        '
        Me.AppCatRed.Name = "AppCatRed"
        Me.AppCatRed.Text = "Red"
        '
        'AppCatYellow
        '
        Me.AppCatYellow.Name = "AppCatYellow"
        Me.AppCatYellow.Text = "Yellow"
        '
        'AppointmentContextMenu
        '
        Me.AppointmentContextMenu.Name = "AppointmentContextMenu"
        Me.AppointmentContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.AppDeleteContextItem, Me.labelItem3, Me.AppCatDefault, Me.AppCatBlue, Me.AppCatGreen, Me.AppCatOrange, Me.AppCatPurple, Me.AppCatRed, Me.AppCatYellow})
        Me.AppointmentContextMenu.Text = "AppointmentContextMenu"
        '
        'AllDayShrinkContextItem
        '
        Me.AllDayShrinkContextItem.Name = "AllDayShrinkContextItem"
        Me.AllDayShrinkContextItem.Text = "Shrink"
        '
        'AllDayGrowContextItem
        '
        Me.AllDayGrowContextItem.Name = "AllDayGrowContextItem"
        Me.AllDayGrowContextItem.Text = "Grow"
        '
        'AllDayReset
        '
        Me.AllDayReset.Name = "AllDayReset"
        Me.AllDayReset.Text = "Reset"
        '
        'AllDayPanelContextMenu
        '
        Me.AllDayPanelContextMenu.Name = "AllDayPanelContextMenu"
        Me.AllDayPanelContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.AllDayShrinkContextItem, Me.AllDayGrowContextItem, Me.AllDayReset})
        Me.AllDayPanelContextMenu.Text = "AllDayPanelContextMenu"
        '
        'InTabRemoveTab
        '
        Me.InTabRemoveTab.Name = "InTabRemoveTab"
        Me.InTabRemoveTab.Text = "Remove Tab"
        '
        'InTabAddNewTab
        '
        Me.InTabAddNewTab.Name = "InTabAddNewTab"
        Me.InTabAddNewTab.Text = "Add Tab"
        '
        'InTabReplaceTab
        '
        Me.InTabReplaceTab.Name = "InTabReplaceTab"
        Me.InTabReplaceTab.Text = "Replace Tab"
        '
        'InTabContextMenu
        '
        Me.InTabContextMenu.Name = "InTabContextMenu"
        Me.InTabContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.InTabRemoveTab, Me.InTabAddNewTab, Me.InTabReplaceTab})
        Me.InTabContextMenu.Text = "InTabContextMenu"
        '
        'TimeRulerPanelContextMenu
        '
        Me.TimeRulerPanelContextMenu.Name = "TimeRulerPanelContextMenu"
        Me.TimeRulerPanelContextMenu.Text = "TimeRulerPanelContextMenu"
        '
        'PeriodHeaderContextMenu
        '
        Me.PeriodHeaderContextMenu.Name = "PeriodHeaderContextMenu"
        Me.PeriodHeaderContextMenu.Text = "PeriodHeaderContextMenu"
        '
        'lblPeriodHeader2
        '
        Me.lblPeriodHeader2.Name = "lblPeriodHeader2"
        Me.lblPeriodHeader2.Text = "Period Header"
        '
        'btnIntervalHeaderShow
        '
        Me.btnIntervalHeaderShow.Name = "btnIntervalHeaderShow"
        Me.btnIntervalHeaderShow.Text = "Show Period Header"
        '
        'labelItem7
        '
        Me.labelItem7.Name = "labelItem7"
        Me.labelItem7.Text = "Interval"
        '
        'IntervalHeaderContextMenu
        '
        Me.IntervalHeaderContextMenu.Name = "IntervalHeaderContextMenu"
        Me.IntervalHeaderContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lblPeriodHeader2, Me.btnIntervalHeaderShow, Me.labelItem7})
        Me.IntervalHeaderContextMenu.Text = "IntervalHeaderContextMenu"
        '
        'CondensedViewContextMenu
        '
        Me.CondensedViewContextMenu.Name = "CondensedViewContextMenu"
        Me.CondensedViewContextMenu.Text = "CondensedViewContextMenu"
        '
        'InMonthHeaderHideGridLinesContextItem
        '
        Me.InMonthHeaderHideGridLinesContextItem.Name = "InMonthHeaderHideGridLinesContextItem"
        Me.InMonthHeaderHideGridLinesContextItem.Text = "Hide Grid Lines"
        '
        'InMonthHeaderShowGridLinesContextItem
        '
        Me.InMonthHeaderShowGridLinesContextItem.Name = "InMonthHeaderShowGridLinesContextItem"
        Me.InMonthHeaderShowGridLinesContextItem.Text = "Show Grid Lines"
        '
        'InMonthHeaderContextMenu
        '
        Me.InMonthHeaderContextMenu.Name = "InMonthHeaderContextMenu"
        Me.InMonthHeaderContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.InMonthHeaderHideGridLinesContextItem, Me.InMonthHeaderShowGridLinesContextItem})
        Me.InMonthHeaderContextMenu.Text = "InMonthHeaderContextMenu"
        '
        'contextMenuBar1
        '
        Me.contextMenuBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.InContentContextMenu, Me.InHeaderContextMenu, Me.InSideBarContextMenu, Me.AppointmentContextMenu, Me.AllDayPanelContextMenu, Me.InTabContextMenu, Me.TimeRulerPanelContextMenu, Me.PeriodHeaderContextMenu, Me.IntervalHeaderContextMenu, Me.CondensedViewContextMenu, Me.InMonthHeaderContextMenu})
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label12)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label13)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label17)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label18)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label15)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label16)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.CalendarView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.WZDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Bar1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1200, 720)
        Me.SplitContainer1.SplitterDistance = 300
        Me.SplitContainer1.TabIndex = 0
        '
        'frmBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmBook"
        Me.Text = "车辆预订"
        CType(Me.WZDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class attach to this field's events with a Handles
    ''' clause. Assigning another instance to the field moves those handlers to it, and setting it
    ''' to Nothing detaches them.
    ''' </summary>
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    ''' <summary>
    ''' InitializeComponent binds WZDataGridView to DataTable2BindingSource1 over DataSet1, not to
    ''' this field, so code that reloads the grid's rows must go through that one.
    ''' </summary>
    Friend WithEvents DataTable2BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This adapter comes from eCar2011DataSetTableAdapters. DataTable2TableAdapter1 below has the
    ''' same class name but comes from DataSet1TableAdapters, so the two are different types and
    ''' cannot be swapped.
    ''' </summary>
    Friend WithEvents DataTable2TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable2TableAdapter
    ''' <summary>
    ''' Panel1 is fixed at 300 pixels and holds the search, details and booking controls. Panel2
    ''' holds the calendar, grid and view bar, so widening the form grows only Panel2 and leaves
    ''' Panel1 at 300.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Label7 and TextBox1 are created with Visible False at the bottom of Panel1, so they stay
    ''' hidden until code shows them.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Model picker under Label6. It follows the brand picker ComboBox3 in tab order (TabIndex 7,
    ''' then 9), so the numbers in the field names do not follow the on-screen order.
    ''' </summary>
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Time-only half of the return time. DateTimePicker2 holds the date in Short format, so a full
    ''' return moment takes the date from that picker and the time of day from this one.
    ''' </summary>
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Time-only half of the pickup time, paired with DateTimePicker1 for the date; both sit under
    ''' Label1.
    ''' </summary>
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Show-all button, beside the query button Button2; both sit below the four filter combo
    ''' boxes.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Docked Fill in Panel2. Bar1 (Top) and WZDataGridView (Bottom) are added to Panel2 after it,
    ''' so docking places them first and the calendar takes the space left between them.
    ''' </summary>
    Friend WithEvents CalendarView1 As DevComponents.DotNetBar.Schedule.CalendarView
    ''' <summary>
    ''' Holds the five view buttons in order: day, week, month, year, timeline.
    ''' </summary>
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonDay As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonWeek As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonMonth As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnYear As DevComponents.DotNetBar.ButtonItem

    Friend WithEvents btnTimeLine As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Hosts eleven top-level popup menus, named after calendar regions. Each one's sub-items are
    ''' the entries listed when that menu opens.
    ''' </summary>
    Friend WithEvents contextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    ''' <summary>
    ''' Its only sub-item is InContentAddAppContextItem, captioned New.
    ''' </summary>
    Friend WithEvents InContentContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InContentAddAppContextItem As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Its only sub-items are the show and hide side-bar items, in that order.
    ''' </summary>
    Friend WithEvents InHeaderContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderShowSideBarContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderHideSideBarContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents InHeaderCalColorGreen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorMaroon As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorSteel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorTeal As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorBlue As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorPurple As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorOlive As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorRed As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorDarkPeach As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorDarkSteel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorDarkGreen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorYellow As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InHeaderCalColorAutomatic As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InSideBarContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InSideBarHideContextItem As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Its sub-items run Delete, then a Category label, then seven category entries in the order
    ''' Default, Blue, Green, Orange, Purple, Red, Yellow.
    ''' </summary>
    Friend WithEvents AppointmentContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppDeleteContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents AppCatDefault As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatBlue As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatGreen As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Caption for TextBox8, which shows DatePurchased with DataSourceUpdateMode.Never, so edits in
    ''' that box are never written back to the row.
    ''' </summary>
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Caption beside TextBox9, whose Text is bound to the EmployeeName column of
    ''' DataTable1BindingSource.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a third typed DataSet class, DataSet1, separate from both eCar2011DataSet and
    ''' eCar2011DataSet1.
    ''' </summary>
    Friend WithEvents DataSet1 As eCar2011.DataSet1
    ''' <summary>
    ''' Reads the DataTable2 member of DataSet1 and feeds WZDataGridView. DataTable2TableAdapter1
    ''' has ClearBeforeFill True, so each fill replaces the table's rows instead of appending to
    ''' them.
    ''' </summary>
    Friend WithEvents DataTable2BindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The 1 suffix only distinguishes this field name from DataTable2TableAdapter. Its type is
    ''' DataSet1TableAdapters.DataTable2TableAdapter, which goes with DataSet1 and not with
    ''' eCar2011DataSet.
    ''' </summary>
    Friend WithEvents DataTable2TableAdapter1 As eCar2011.DataSet1TableAdapters.DataTable2TableAdapter
    ''' <summary>
    ''' AutoGenerateColumns is False, so only the seven columns added in InitializeComponent appear,
    ''' and a DataTable2 field without a matching DataPropertyName is not shown. The grid is
    ''' read-only, allows no added or deleted rows, selects whole rows and is docked 170 pixels high
    ''' at the bottom of Panel2.
    ''' </summary>
    Friend WithEvents WZDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label15 and Label16 start empty and sit side by side just above Button4.
    ''' </summary>
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Starts with the text 0 and sits beside Label17's booking-number caption.
    ''' </summary>
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents VehicleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Bound to the order_id field. The grid shows its columns in AddRange order: order_id, MC,
    ''' Phone, dict_label, RepairShopName, startTime, Days, not in the order these fields are
    ''' declared.
    ''' </summary>
    Friend WithEvents order_id As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Its DataPropertyName is dict_label, so renaming that field in DataTable2 would blank this
    ''' column.
    ''' </summary>
    Friend WithEvents DictlabelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RepairShopName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents startTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Days As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Phone As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These column fields are separate from RepairShopName, order_id, startTime, MC, Phone and
    ''' Days declared above, even where the names are close. Code that refers to a column through
    ''' its field must use the one it means.
    ''' </summary>
    Friend WithEvents RepairShopNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaysDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UpdateTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountMoneyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepositDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PremiumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DailyHireChargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Every vehicle, named as the calendar owners; AddAppointmentByAll fills it, and the
    ''' owner-name menu offers those not displayed.
    ''' </summary>
    Dim allUsers As String()
End Class
