Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.DotNetBar
Imports DevComponents.Schedule.Model
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmChangeVehicle1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects must not be touched. The components field is Nothing only if
            ' InitializeComponent has not run yet.
            If disposing AndAlso components IsNot Nothing Then
                ' Only GeneralOptionsBindingSource, VehicleBindingSource and
                ' DataTable1BindingSource are created with Me.components, so they are the ones
                ' this call disposes. The controls are disposed through the form's control tree
                ' instead.
                components.Dispose()
            End If
        Finally
            ' The base Form releases its window handle and disposes its child controls, which
            ' reaches SplitContainer1 and everything placed in its two panels.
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
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker8 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker7 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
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
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.GeneralOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralOptionsTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.GeneralOptionsTableAdapter()
        Me.AgreementTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter()
        Me.VehicleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VehicleTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.VehicleTableAdapter()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet2 = New eCar2011.eCar2011DataSet()
        Me.DataTable1TableAdapter = New eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter()
        Me.DataSet1 = New eCar2011.DataSet1()
        Me.ReplaceVeTableAdapter = New eCar2011.DataSet1TableAdapters.ReplaceVeTableAdapter()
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
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehicleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DateTimePicker5
        '
        Me.DateTimePicker5.Enabled = False
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker5.Location = New System.Drawing.Point(10, 34)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(125, 23)
        Me.DateTimePicker5.TabIndex = 1
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.Enabled = False
        Me.DateTimePicker8.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker8.Location = New System.Drawing.Point(140, 34)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.Size = New System.Drawing.Size(115, 23)
        Me.DateTimePicker8.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "还车时间"
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Enabled = False
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker6.Location = New System.Drawing.Point(10, 86)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(125, 23)
        Me.DateTimePicker6.TabIndex = 4
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.Enabled = False
        Me.DateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker7.Location = New System.Drawing.Point(140, 86)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.DateTimePicker7.Size = New System.Drawing.Size(115, 23)
        Me.DateTimePicker7.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "原车牌号"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(80, 116)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(175, 23)
        Me.TextBox3.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "原车辆品牌"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(80, 144)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(175, 23)
        Me.TextBox11.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 175)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "原型号"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(80, 172)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(175, 23)
        Me.TextBox10.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "年款/级别"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(80, 200)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(85, 23)
        Me.TextBox12.TabIndex = 13
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(170, 200)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(85, 23)
        Me.TextBox13.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "车辆品牌"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(10, 254)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox3.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 284)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "型号"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(10, 306)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox4.TabIndex = 18
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 336)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "车辆级别"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 358)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox1.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 388)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "网点"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(10, 410)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(245, 25)
        Me.ComboBox2.TabIndex = 22
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 442)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(245, 28)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "查询"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 476)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(245, 20)
        Me.Label8.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 503)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "车辆品牌"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "VehicleTypeName", True))
        Me.TextBox4.Location = New System.Drawing.Point(80, 500)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(175, 23)
        Me.TextBox4.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 531)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "型号"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "VehicleName", True))
        Me.TextBox5.Location = New System.Drawing.Point(80, 528)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(175, 23)
        Me.TextBox5.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 559)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "车牌号"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "SerialNumber", True))
        Me.TextBox6.Location = New System.Drawing.Point(80, 556)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(175, 23)
        Me.TextBox6.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 587)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "网点"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "RShopName", True))
        Me.TextBox7.Location = New System.Drawing.Point(80, 584)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(175, 23)
        Me.TextBox7.TabIndex = 32
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 615)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "车型年款"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "DatePurchased", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox8.Location = New System.Drawing.Point(80, 612)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(175, 23)
        Me.TextBox8.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 643)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "车辆级别"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "EmployeeName", True))
        Me.TextBox9.Location = New System.Drawing.Point(80, 640)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(175, 23)
        Me.TextBox9.TabIndex = 36
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 671)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "押金"
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehicleBindingSource, "Deposit", True))
        Me.TextBox16.Location = New System.Drawing.Point(80, 668)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(175, 23)
        Me.TextBox16.TabIndex = 38
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 699)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "日/周/月"
        '
        'TextBox31
        '
        Me.TextBox31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehicleBindingSource, "DailyHireCharge", True))
        Me.TextBox31.Location = New System.Drawing.Point(80, 696)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(55, 23)
        Me.TextBox31.TabIndex = 40
        '
        'TextBox30
        '
        Me.TextBox30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehicleBindingSource, "WeekHireCharge", True))
        Me.TextBox30.Location = New System.Drawing.Point(140, 696)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(55, 23)
        Me.TextBox30.TabIndex = 41
        '
        'TextBox29
        '
        Me.TextBox29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehicleBindingSource, "MonthHireCharge", True))
        Me.TextBox29.Location = New System.Drawing.Point(200, 696)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(55, 23)
        Me.TextBox29.TabIndex = 42
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 727)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "限里程/超"
        '
        'TextBox25
        '
        Me.TextBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehicleBindingSource, "Limit", True))
        Me.TextBox25.Location = New System.Drawing.Point(80, 724)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(55, 23)
        Me.TextBox25.TabIndex = 44
        '
        'TextBox26
        '
        Me.TextBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehicleBindingSource, "UnitPaiy", True))
        Me.TextBox26.Location = New System.Drawing.Point(140, 724)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(55, 23)
        Me.TextBox26.TabIndex = 45
        '
        'TextBox27
        '
        Me.TextBox27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VehicleBindingSource, "HourPaiy", True))
        Me.TextBox27.Location = New System.Drawing.Point(200, 724)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(55, 23)
        Me.TextBox27.TabIndex = 46
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 756)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(245, 28)
        Me.Button4.TabIndex = 47
        Me.Button4.Text = "更换车辆"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 790)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 48
        Me.Label7.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralOptionsBindingSource, "Currencystring", True))
        Me.TextBox1.Location = New System.Drawing.Point(80, 790)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 23)
        Me.TextBox1.TabIndex = 49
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
        Me.Bar1.TabIndex = 50
        Me.Bar1.Text = "Bar1"
        '
        'CalendarView1
        '
        Me.CalendarView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalendarView1.Location = New System.Drawing.Point(0, 25)
        Me.CalendarView1.Name = "CalendarView1"
        Me.CalendarView1.TabIndex = 51
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GeneralOptionsBindingSource
        '
        Me.GeneralOptionsBindingSource.DataMember = "GeneralOptions"
        Me.GeneralOptionsBindingSource.DataSource = Me.ECar2011DataSet
        '
        'GeneralOptionsTableAdapter
        '
        Me.GeneralOptionsTableAdapter.ClearBeforeFill = True
        '
        'AgreementTableAdapter
        '
        Me.AgreementTableAdapter.ClearBeforeFill = True
        '
        'VehicleBindingSource
        '
        Me.VehicleBindingSource.DataMember = "Vehicle"
        Me.VehicleBindingSource.DataSource = Me.ECar2011DataSet
        '
        'VehicleTableAdapter
        '
        Me.VehicleTableAdapter.ClearBeforeFill = True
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
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InContentContextMenu
        '
        Me.InContentContextMenu.Name = "InContentContextMenu"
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox11)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox10)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox12)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox13)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label12)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label13)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label15)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label16)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label17)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label18)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label19)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox16)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label20)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox31)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox30)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox29)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label21)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox25)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox26)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox27)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.CalendarView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Bar1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1200, 820)
        Me.SplitContainer1.SplitterDistance = 300
        Me.SplitContainer1.TabIndex = 0
        '
        'frmChangeVehicle1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 820)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmChangeVehicle1"
        Me.Text = "更换车辆"
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehicleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls. With WithEvents, handlers
    ''' declared with Handles follow the field itself. Assigning a different object to a field
    ''' detaches those handlers from the old object and attaches them to the new one. A field
    ''' holding Nothing raises no events.
    ''' </summary>
    Friend WithEvents ButtonDay As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' This box is hidden, yet it is bound to the Currencystring column of
    ''' GeneralOptionsBindingSource. Its Text therefore follows the current GeneralOptions row once
    ''' that table holds data.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This source points at the GeneralOptions table of ECar2011DataSet, and TextBox1 is the only
    ''' control bound through it.
    ''' </summary>
    Friend WithEvents GeneralOptionsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' ECar2011DataSet and ECar2011DataSet2 have the same typed dataset class but are separate
    ''' fields. Rows filled into one show up through the other only if both fields refer to the same
    ''' object.
    ''' </summary>
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    ''' <summary>
    ''' Panel1 is the fixed panel at a splitter distance of 300, so widening the form gives all the
    ''' extra width to Panel2. Panel1 holds the lookup and detail fields, and Panel2 holds Bar1 and
    ''' CalendarView1.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' This box is bound to DatePurchased with DataSourceUpdateMode.Never, so nothing typed here is
    ''' ever written back to the row. ReadOnly also blocks typing.
    ''' </summary>
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This source points at DataTable1 of ECar2011DataSet2. TextBox4 to TextBox9 read
    ''' VehicleTypeName, VehicleName, SerialNumber, RShopName, DatePurchased and EmployeeName from
    ''' its current row. Changing Position moves all six boxes together.
    ''' </summary>
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' DataTable1BindingSource is the only source built on this instance. DataTable1 rows must be
    ''' filled into ECar2011DataSet2, not ECar2011DataSet, for TextBox4 to TextBox9 to show them.
    ''' </summary>
    Friend WithEvents ECar2011DataSet2 As eCar2011.eCar2011DataSet
    ''' <summary>
    ''' Bar1 is docked Top but added to Panel2 after CalendarView1. Docking lays out the later-added
    ''' control first, so the bar takes the top strip and the Fill calendar gets the rest. Reversing
    ''' the add order would let the calendar lie under the bar.
    ''' </summary>
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    ''' <summary>
    ''' Bar1 holds five items in this order: ButtonDay, ButtonWeek, ButtonMonth, btnYear,
    ''' btnTimeLine. No handler or checked state is set for them in InitializeComponent.
    ''' </summary>
    Friend WithEvents ButtonWeek As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonMonth As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnYear As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnTimeLine As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' This button sits directly below the four combo boxes for brand, model, class and shop, and
    ''' above Label8.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label8 starts with no text and has AutoSize off at 245 by 20. Any message assigned later has
    ''' to fit inside that fixed box.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' This button is the last control in the vehicle detail block, below the deposit and rate
    ''' boxes.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' ComboBox3, ComboBox4, ComboBox1 and ComboBox2 run top to bottom in that order. None gets
    ''' items or a DataSource here, so each list starts empty.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The menu bar holds eleven top-level ButtonItems. Each item's SubItems form the popup for one
    ''' area of the calendar, and the items with no SubItems have empty popups.
    ''' </summary>
    Friend WithEvents contextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents InContentContextMenu As DevComponents.DotNetBar.ButtonItem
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
    ''' Its popup lists Delete, then the Category label, then seven colour items from Default
    ''' through Yellow.
    ''' </summary>
    Friend WithEvents AppointmentContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppDeleteContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents AppCatDefault As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatBlue As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatGreen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatOrange As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatPurple As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatRed As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppCatYellow As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Its popup holds three items, Shrink, Grow and Reset, in that order.
    ''' </summary>
    Friend WithEvents AllDayPanelContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AllDayShrinkContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AllDayGrowContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AllDayReset As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InTabContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InTabRemoveTab As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InTabAddNewTab As DevComponents.DotNetBar.LabelItem
    Friend WithEvents InTabReplaceTab As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TimeRulerPanelContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TimeDuration30 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PeriodHeaderContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents lblPeriodHeader As DevComponents.DotNetBar.LabelItem
    Friend WithEvents InPeriodHeaderHide As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents btnPeriodMinutes As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnPeriodHours As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnPeriodDays As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnPeriodYears As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Its popup holds the lblPeriodHeader2 label, btnIntervalHeaderShow and the labelItem7 label.
    ''' </summary>
    Friend WithEvents IntervalHeaderContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents lblPeriodHeader2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents btnIntervalHeaderShow As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CondensedViewContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents labelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents btnCondensedViewAll As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnCondensedViewSelected As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnCondensedViewHidden As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Its popup holds the hide and show grid-line items, with Hide listed first.
    ''' </summary>
    Friend WithEvents InMonthHeaderContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InMonthHeaderHideGridLinesContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InMonthHeaderShowGridLinesContextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InMonthHeaderCycleStyle As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Dock Fill overrides the Location of (0, 25) set in InitializeComponent, so the calendar
    ''' takes whatever space in Panel2 is left below Bar1.
    ''' </summary>
    Friend WithEvents CalendarView1 As DevComponents.DotNetBar.Schedule.CalendarView
    Friend WithEvents DataTable2BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' ClearBeforeFill is True on all four table adapters created here. Each Fill empties the
    ''' target table first, so filling twice replaces the rows instead of adding to them.
    ''' </summary>
    Friend WithEvents GeneralOptionsTableAdapter As eCar2011.eCar2011DataSetTableAdapters.GeneralOptionsTableAdapter
    Friend WithEvents AgreementTableAdapter As eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter
    ''' <summary>
    ''' Because the table is cleared before each fill, a new fill rebuilds DataTable1.
    ''' DataTable1BindingSource then moves to the new rows, and TextBox4 to TextBox9 change with it.
    ''' </summary>
    Friend WithEvents DataTable1TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ECar2011DataSet1 As eCar2011.eCar2011DataSet1
    ''' <summary>
    ''' CustomerTableAdapter is generated for eCar2011DataSet1, not eCar2011DataSet. It works on the
    ''' tables of ECar2011DataSet1, so customer rows sit in a different dataset type from the
    ''' agreement, vehicle and option rows.
    ''' </summary>
    Friend WithEvents CustomerTableAdapter As eCar2011.eCar2011DataSet1TableAdapters.CustomerTableAdapter
    Friend WithEvents AgreementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable2TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable2TableAdapter
    ''' <summary>
    ''' DateTimePicker5 and 8 sit in the pickup row, and 6 and 7 in the return row, all disabled.
    ''' Each row pairs a Short-format picker with a Time-format picker, so one DateTime such as 2:30
    ''' PM on a given day assigned to both shows the day in the left box and 2:30 PM in the right.
    ''' </summary>
    Friend WithEvents DateTimePicker7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' DataTable1BindingSource and DataTable1BindingSource1 each keep their own current position.
    ''' Moving one does not move controls bound through the other.
    ''' </summary>
    Friend WithEvents DataTable1BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The deposit box reads from VehicleBindingSource, not DataTable1BindingSource, so moving
    ''' through DataTable1 rows leaves it unchanged.
    ''' </summary>
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This source points at the Vehicle table of ECar2011DataSet. It feeds the read-only boxes for
    ''' Deposit, DailyHireCharge, WeekHireCharge, MonthHireCharge, Limit, UnitPaiy and HourPaiy.
    ''' </summary>
    Friend WithEvents VehicleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VehicleTableAdapter As eCar2011.eCar2011DataSetTableAdapters.VehicleTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox3, 11, 10, 12 and 13 are read-only and have no data binding, so their text appears
    ''' only when code assigns it.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' This instance is created and initialised alongside the other two datasets but is not the
    ''' source of any BindingSource here.
    ''' </summary>
    Friend WithEvents DataSet1 As eCar2011.DataSet1
    Friend WithEvents ReplaceVeBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' ReplaceVeTableAdapter is generated for DataSet1, a third dataset type. Its rows are kept
    ''' apart from both eCar2011DataSet and eCar2011DataSet1.
    ''' </summary>
    Friend WithEvents ReplaceVeTableAdapter As eCar2011.DataSet1TableAdapters.ReplaceVeTableAdapter
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Every label except Label8 uses AutoSize. None is bound to data, and Label7 and Label8 are
    ''' the only ones without a caption.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label

    ''' <summary>
    ''' Every vehicle, named as the calendar owners; AddAppointmentByAll fills it, and the
    ''' owner-name menu offers those not displayed.
    ''' </summary>
    Dim allUsers() As String

End Class
