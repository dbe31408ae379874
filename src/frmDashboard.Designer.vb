Partial Class frmDashboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim MetroTileFrame2 As DevComponents.DotNetBar.Metro.MetroTileFrame
        Dim RShopNameLabel As System.Windows.Forms.Label
        Dim EmployeeNameLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim MetroTileFrame3 As DevComponents.DotNetBar.Metro.MetroTileFrame
        Dim MetroTileFrame4 As DevComponents.DotNetBar.Metro.MetroTileFrame
        Dim MetroTileFrame1 As DevComponents.DotNetBar.Metro.MetroTileFrame
        Dim MetroTileFrame5 As DevComponents.DotNetBar.Metro.MetroTileFrame
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard))
        Dim PieChart1 As DevComponents.DotNetBar.Charts.PieChart = New DevComponents.DotNetBar.Charts.PieChart()
        Dim background1 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor1 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness1 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding1 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background2 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor2 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness2 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding2 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background3 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor3 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness3 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding3 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim padding4 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim chartTitle1 As DevComponents.DotNetBar.Charts.ChartTitle = New DevComponents.DotNetBar.Charts.ChartTitle()
        Dim padding5 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background4 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background5 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background6 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background7 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background8 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background9 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background10 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background11 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim ChartXy1 As DevComponents.DotNetBar.Charts.ChartXy = New DevComponents.DotNetBar.Charts.ChartXy()
        Dim background12 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background13 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background14 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor4 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness4 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding6 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background15 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor5 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness5 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding7 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background16 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor6 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness6 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding8 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim padding9 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim chartTitle2 As DevComponents.DotNetBar.Charts.ChartTitle = New DevComponents.DotNetBar.Charts.ChartTitle()
        Dim padding10 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background17 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background18 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background19 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background20 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background21 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background22 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background23 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background24 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim ChartXy2 As DevComponents.DotNetBar.Charts.ChartXy = New DevComponents.DotNetBar.Charts.ChartXy()
        Dim background25 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim ChartSeries6 As DevComponents.DotNetBar.Charts.ChartSeries = New DevComponents.DotNetBar.Charts.ChartSeries()
        Dim SeriesPoint61 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint62 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint63 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint64 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint65 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint66 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint67 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint68 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint69 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint70 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim background26 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background27 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor7 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness7 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding11 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background28 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor8 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness8 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding12 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background29 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor9 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness9 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding13 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim padding14 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim chartTitle3 As DevComponents.DotNetBar.Charts.ChartTitle = New DevComponents.DotNetBar.Charts.ChartTitle()
        Dim padding15 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background30 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background31 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background32 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background33 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background34 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background35 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background36 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background37 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim ChartXy3 As DevComponents.DotNetBar.Charts.ChartXy = New DevComponents.DotNetBar.Charts.ChartXy()
        Dim background38 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim ChartSeries7 As DevComponents.DotNetBar.Charts.ChartSeries = New DevComponents.DotNetBar.Charts.ChartSeries()
        Dim SeriesPoint71 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint72 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint73 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint74 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint75 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint76 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint77 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint78 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint79 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint80 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim background39 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background40 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor10 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness10 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding16 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background41 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor11 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness11 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding17 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background42 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim borderColor12 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim thickness12 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim padding18 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim padding19 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim chartTitle4 As DevComponents.DotNetBar.Charts.ChartTitle = New DevComponents.DotNetBar.Charts.ChartTitle()
        Dim padding20 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim background43 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background44 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background45 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background46 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background47 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background48 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background49 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim background50 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Me.MetroTilePanel1 = New DevComponents.DotNetBar.Metro.MetroTilePanel()
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer()
        Me.MetroTileItem1 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem4 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem9 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTilePanel2 = New DevComponents.DotNetBar.Metro.MetroTilePanel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
        Me.MetroTileItem5 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem6 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem7 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem8 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem2 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem3 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ChartControl1 = New DevComponents.DotNetBar.Charts.ChartControl()
        Me.EmployeeNameComboBox = New System.Windows.Forms.ComboBox()
        Me.RShopNameComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ChartControl2 = New DevComponents.DotNetBar.Charts.ChartControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ChartControl3 = New DevComponents.DotNetBar.Charts.ChartControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ChartControl4 = New DevComponents.DotNetBar.Charts.ChartControl()
        MetroTileFrame2 = New DevComponents.DotNetBar.Metro.MetroTileFrame()
        RShopNameLabel = New System.Windows.Forms.Label()
        EmployeeNameLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        MetroTileFrame3 = New DevComponents.DotNetBar.Metro.MetroTileFrame()
        MetroTileFrame4 = New DevComponents.DotNetBar.Metro.MetroTileFrame()
        MetroTileFrame1 = New DevComponents.DotNetBar.Metro.MetroTileFrame()
        MetroTileFrame5 = New DevComponents.DotNetBar.Metro.MetroTileFrame()
        Me.MetroTilePanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MetroTileFrame2
        '
        MetroTileFrame2.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        MetroTileFrame2.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RShopNameLabel
        '
        RShopNameLabel.AutoSize = True
        RShopNameLabel.Location = New System.Drawing.Point(20, 27)
        RShopNameLabel.Name = "RShopNameLabel"
        RShopNameLabel.Size = New System.Drawing.Size(31, 15)
        RShopNameLabel.TabIndex = 159
        RShopNameLabel.Text = "网点"
        '
        'EmployeeNameLabel
        '
        EmployeeNameLabel.AutoSize = True
        EmployeeNameLabel.Location = New System.Drawing.Point(218, 27)
        EmployeeNameLabel.Name = "EmployeeNameLabel"
        EmployeeNameLabel.Size = New System.Drawing.Size(31, 15)
        EmployeeNameLabel.TabIndex = 161
        EmployeeNameLabel.Text = "级别"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(23, 29)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(31, 15)
        Label1.TabIndex = 161
        Label1.Text = "级别"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(184, 29)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(31, 15)
        Label2.TabIndex = 165
        Label2.Text = "品牌"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(361, 30)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(31, 15)
        Label3.TabIndex = 167
        Label3.Text = "型号"
        '
        'MetroTileFrame3
        '
        MetroTileFrame3.ImageIndent = New System.Drawing.Point(4, 0)
        MetroTileFrame3.ImageTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        MetroTileFrame3.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        MetroTileFrame3.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileFrame4
        '
        MetroTileFrame4.ImageIndent = New System.Drawing.Point(4, 0)
        MetroTileFrame4.ImageTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        MetroTileFrame4.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        MetroTileFrame4.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileFrame1
        '
        MetroTileFrame1.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        MetroTileFrame1.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileFrame5
        '
        MetroTileFrame5.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        MetroTileFrame5.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTilePanel1
        '
        Me.MetroTilePanel1.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.MetroTilePanel1.BackgroundStyle.Class = "MetroTilePanel"
        Me.MetroTilePanel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTilePanel1.ContainerControlProcessDialogKey = True
        Me.MetroTilePanel1.DragDropSupport = True
        Me.MetroTilePanel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroTilePanel1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer1})
        Me.MetroTilePanel1.Location = New System.Drawing.Point(2, 0)
        Me.MetroTilePanel1.Margin = New System.Windows.Forms.Padding(1)
        Me.MetroTilePanel1.Name = "MetroTilePanel1"
        Me.MetroTilePanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.MetroTilePanel1.ReserveLeftSpace = False
        Me.MetroTilePanel1.Size = New System.Drawing.Size(649, 122)
        Me.MetroTilePanel1.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.MetroTilePanel1.TabIndex = 0
        Me.MetroTilePanel1.Text = "MetroTilePanel1"
        '
        'ItemContainer1
        '
        Me.ItemContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.FixedSize = New System.Drawing.Size(0, 70)
        Me.ItemContainer1.MultiLine = True
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MetroTileItem1, Me.MetroTileItem4, Me.MetroTileItem9})
        Me.ItemContainer1.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.TitleStyle.BorderBottomWidth = 20
        Me.ItemContainer1.TitleStyle.Class = "MetroTileGroupTitle"
        Me.ItemContainer1.TitleStyle.CornerDiameter = 6
        Me.ItemContainer1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.TitleStyle.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemContainer1.TitleStyle.MaximumHeight = 80
        Me.ItemContainer1.TitleText = "基本信息"
        '
        'MetroTileItem1
        '
        Me.MetroTileItem1.AutoRotateFramesInterval = 4000
        Me.MetroTileItem1.Frames.Add(MetroTileFrame4)
        Me.MetroTileItem1.Image = My.Resources.Resources.icons8_vehicles_64
        Me.MetroTileItem1.ImageIndent = New System.Drawing.Point(4, 0)
        Me.MetroTileItem1.ImageTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroTileItem1.Name = "MetroTileItem1"
        Me.MetroTileItem1.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem1.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem1.TileSize = New System.Drawing.Size(160, 70)
        Me.MetroTileItem1.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem4
        '
        Me.MetroTileItem4.AutoRotateFramesInterval = 3000
        Me.MetroTileItem4.Image = My.Resources.Resources.icons8_customers_58
        Me.MetroTileItem4.Name = "MetroTileItem4"
        Me.MetroTileItem4.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem4.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem4.TileSize = New System.Drawing.Size(160, 70)
        Me.MetroTileItem4.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem9
        '
        Me.MetroTileItem9.AutoRotateFramesInterval = 5000
        Me.MetroTileItem9.Image = My.Resources.Resources.icons8_user_64
        Me.MetroTileItem9.Name = "MetroTileItem9"
        Me.MetroTileItem9.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem9.Text = "MetroTileItem9"
        Me.MetroTileItem9.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem9.TileSize = New System.Drawing.Size(160, 70)
        Me.MetroTileItem9.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTilePanel2
        '
        '
        '
        '
        Me.MetroTilePanel2.BackgroundStyle.Class = "MetroTilePanel"
        Me.MetroTilePanel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTilePanel2.ContainerControlProcessDialogKey = True
        Me.MetroTilePanel2.Controls.Add(Me.Button8)
        Me.MetroTilePanel2.DragDropSupport = True
        Me.MetroTilePanel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroTilePanel2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer2})
        Me.MetroTilePanel2.Location = New System.Drawing.Point(655, 0)
        Me.MetroTilePanel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MetroTilePanel2.MultiLine = True
        Me.MetroTilePanel2.Name = "MetroTilePanel2"
        Me.MetroTilePanel2.ReserveLeftSpace = False
        Me.MetroTilePanel2.Size = New System.Drawing.Size(1361, 121)
        Me.MetroTilePanel2.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.MetroTilePanel2.TabIndex = 1
        Me.MetroTilePanel2.Text = "MetroTilePanel2"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(852, 73)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(123, 30)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = "经营情况摘要"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ItemContainer2
        '
        Me.ItemContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.FixedSize = New System.Drawing.Size(0, 70)
        Me.ItemContainer2.MultiLine = True
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MetroTileItem5, Me.MetroTileItem6, Me.MetroTileItem7, Me.MetroTileItem8, Me.MetroTileItem2, Me.MetroTileItem3})
        Me.ItemContainer2.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.TitleStyle.BorderBottomWidth = 20
        Me.ItemContainer2.TitleStyle.Class = "MetroTileGroupTitle"
        Me.ItemContainer2.TitleStyle.CornerDiameter = 6
        Me.ItemContainer2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.TitleStyle.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemContainer2.TitleStyle.MaximumHeight = 80
        Me.ItemContainer2.TitleText = "租赁管理摘要"
        '
        'MetroTileItem5
        '
        Me.MetroTileItem5.AutoRotateFramesInterval = 5500
        Me.MetroTileItem5.Frames.Add(MetroTileFrame3)
        Me.MetroTileItem5.Image = CType(resources.GetObject("MetroTileItem5.Image"), System.Drawing.Image)
        Me.MetroTileItem5.ImageIndent = New System.Drawing.Point(4, 0)
        Me.MetroTileItem5.ImageTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroTileItem5.Name = "MetroTileItem5"
        Me.MetroTileItem5.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem5.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem5.TileSize = New System.Drawing.Size(160, 70)
        Me.MetroTileItem5.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem6
        '
        Me.MetroTileItem6.AutoRotateFramesInterval = 3500
        Me.MetroTileItem6.Frames.Add(MetroTileFrame2)
        Me.MetroTileItem6.Image = My.Resources.Resources.icons8_check_in_64
        Me.MetroTileItem6.Name = "MetroTileItem6"
        Me.MetroTileItem6.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem6.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem6.TileSize = New System.Drawing.Size(160, 70)
        Me.MetroTileItem6.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem7
        '
        Me.MetroTileItem7.AutoRotateFramesInterval = 4500
        Me.MetroTileItem7.Frames.Add(MetroTileFrame1)
        Me.MetroTileItem7.Image = CType(resources.GetObject("MetroTileItem7.Image"), System.Drawing.Image)
        Me.MetroTileItem7.Name = "MetroTileItem7"
        Me.MetroTileItem7.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem7.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem7.TileSize = New System.Drawing.Size(160, 60)
        Me.MetroTileItem7.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem8
        '
        Me.MetroTileItem8.AutoRotateFramesInterval = 4500
        Me.MetroTileItem8.Frames.Add(MetroTileFrame5)
        Me.MetroTileItem8.Image = CType(resources.GetObject("MetroTileItem8.Image"), System.Drawing.Image)
        Me.MetroTileItem8.Name = "MetroTileItem8"
        Me.MetroTileItem8.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem8.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem8.TileSize = New System.Drawing.Size(160, 60)
        Me.MetroTileItem8.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem2
        '
        Me.MetroTileItem2.AutoRotateFramesInterval = 3900
        Me.MetroTileItem2.Frames.Add(New DevComponents.DotNetBar.Metro.MetroTileFrame())
        Me.MetroTileItem2.Image = My.Resources.Resources.icons8_agreement_64
        Me.MetroTileItem2.Name = "MetroTileItem2"
        Me.MetroTileItem2.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem2.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem2.TileSize = New System.Drawing.Size(160, 60)
        Me.MetroTileItem2.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem3
        '
        Me.MetroTileItem3.Image = My.Resources.Resources.icons8_agreement_64
        Me.MetroTileItem3.Name = "MetroTileItem3"
        Me.MetroTileItem3.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem3.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem3.TileSize = New System.Drawing.Size(160, 60)
        Me.MetroTileItem3.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTileItem3.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.ChartControl1)
        Me.GroupBox1.Controls.Add(EmployeeNameLabel)
        Me.GroupBox1.Controls.Add(Me.EmployeeNameComboBox)
        Me.GroupBox1.Controls.Add(RShopNameLabel)
        Me.GroupBox1.Controls.Add(Me.RShopNameComboBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(655, 123)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(518, 426)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "车辆状态"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(397, 21)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 30)
        Me.Button1.TabIndex = 164
        Me.Button1.Text = "显示"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ChartControl1
        '
        background1.Color1 = System.Drawing.Color.White
        PieChart1.ChartVisualStyle.Background = background1
        borderColor1.Bottom = System.Drawing.Color.Black
        borderColor1.Left = System.Drawing.Color.Black
        borderColor1.Right = System.Drawing.Color.Black
        borderColor1.Top = System.Drawing.Color.Black
        PieChart1.ChartVisualStyle.BorderColor = borderColor1
        thickness1.Bottom = 1
        thickness1.Left = 1
        thickness1.Right = 1
        thickness1.Top = 1
        PieChart1.ChartVisualStyle.BorderThickness = thickness1
        padding1.Bottom = 6
        padding1.Left = 6
        padding1.Right = 6
        padding1.Top = 6
        PieChart1.ChartVisualStyle.Padding = padding1
        background2.Color1 = System.Drawing.Color.White
        PieChart1.ContainerVisualStyles.Default.Background = background2
        borderColor2.Bottom = System.Drawing.Color.DimGray
        borderColor2.Left = System.Drawing.Color.DimGray
        borderColor2.Right = System.Drawing.Color.DimGray
        borderColor2.Top = System.Drawing.Color.DimGray
        PieChart1.ContainerVisualStyles.Default.BorderColor = borderColor2
        thickness2.Bottom = 1
        thickness2.Left = 1
        thickness2.Right = 1
        thickness2.Top = 1
        PieChart1.ContainerVisualStyles.Default.BorderThickness = thickness2
        PieChart1.ContainerVisualStyles.Default.DropShadow.Enabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        padding2.Bottom = 6
        padding2.Left = 6
        padding2.Right = 6
        padding2.Top = 6
        PieChart1.ContainerVisualStyles.Default.Padding = padding2
        PieChart1.IsExploded = True
        PieChart1.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.BottomCenter
        PieChart1.Legend.AlignVerticalItems = True
        background3.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        PieChart1.Legend.ChartLegendVisualStyles.Default.Background = background3
        borderColor3.Bottom = System.Drawing.Color.Black
        borderColor3.Left = System.Drawing.Color.Black
        borderColor3.Right = System.Drawing.Color.Black
        borderColor3.Top = System.Drawing.Color.Black
        PieChart1.Legend.ChartLegendVisualStyles.Default.BorderColor = borderColor3
        thickness3.Bottom = 1
        thickness3.Left = 1
        thickness3.Right = 1
        thickness3.Top = 1
        PieChart1.Legend.ChartLegendVisualStyles.Default.BorderThickness = thickness3
        padding3.Bottom = 4
        padding3.Left = 4
        padding3.Right = 4
        padding3.Top = 4
        PieChart1.Legend.ChartLegendVisualStyles.Default.Margin = padding3
        padding4.Bottom = 4
        padding4.Left = 4
        padding4.Right = 4
        padding4.Top = 4
        PieChart1.Legend.ChartLegendVisualStyles.Default.Padding = padding4
        PieChart1.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.TopToBottom
        PieChart1.Legend.MaxVerticalPct = 90.0R
        PieChart1.Legend.Placement = DevComponents.DotNetBar.Charts.Placement.Outside
        PieChart1.Legend.Visible = True
        PieChart1.Name = "PieChart1"
        chartTitle1.ChartTitleVisualStyle.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.MiddleCenter
        chartTitle1.ChartTitleVisualStyle.Font = New System.Drawing.Font("Georgia", 16.0!)
        padding5.Bottom = 8
        padding5.Left = 8
        padding5.Right = 8
        padding5.Top = 8
        chartTitle1.ChartTitleVisualStyle.Padding = padding5
        chartTitle1.ChartTitleVisualStyle.TextColor = System.Drawing.Color.Navy
        chartTitle1.Name = "Title1"
        chartTitle1.Text = "车辆状态"
        chartTitle1.XyAlignment = DevComponents.DotNetBar.Charts.XyAlignment.Top
        PieChart1.Titles.Add(chartTitle1)
        Me.ChartControl1.ChartPanel.ChartContainers.Add(PieChart1)
        Me.ChartControl1.ChartPanel.Legend.Visible = False
        Me.ChartControl1.ChartPanel.Name = "PrimaryPanel"
        background4.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl1.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ArrowBackground = background4
        background5.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl1.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ThumbBackground = background5
        background6.Color1 = System.Drawing.Color.White
        Me.ChartControl1.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = background6
        background7.Color1 = System.Drawing.Color.White
        Me.ChartControl1.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = background7
        background8.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl1.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ArrowBackground = background8
        background9.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl1.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ThumbBackground = background9
        background10.Color1 = System.Drawing.Color.White
        Me.ChartControl1.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = background10
        background11.Color1 = System.Drawing.Color.White
        Me.ChartControl1.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = background11
        Me.ChartControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ChartControl1.Location = New System.Drawing.Point(6, 52)
        Me.ChartControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.Size = New System.Drawing.Size(493, 372)
        Me.ChartControl1.TabIndex = 163
        Me.ChartControl1.Text = "ChartControl1"
        '
        'EmployeeNameComboBox
        '
        Me.EmployeeNameComboBox.FormattingEnabled = True
        Me.EmployeeNameComboBox.Items.AddRange(New Object() {"Economy", "Fullsize"})
        Me.EmployeeNameComboBox.Location = New System.Drawing.Point(279, 24)
        Me.EmployeeNameComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.EmployeeNameComboBox.Name = "EmployeeNameComboBox"
        Me.EmployeeNameComboBox.Size = New System.Drawing.Size(98, 23)
        Me.EmployeeNameComboBox.TabIndex = 162
        Me.EmployeeNameComboBox.Text = "All"
        '
        'RShopNameComboBox
        '
        Me.RShopNameComboBox.DisplayMember = "RepairShopName"
        Me.RShopNameComboBox.FormattingEnabled = True
        Me.RShopNameComboBox.Location = New System.Drawing.Point(97, 24)
        Me.RShopNameComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.RShopNameComboBox.Name = "RShopNameComboBox"
        Me.RShopNameComboBox.Size = New System.Drawing.Size(98, 23)
        Me.RShopNameComboBox.TabIndex = 160
        Me.RShopNameComboBox.Text = "All"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.ChartControl2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(2, 124)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(649, 786)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "车辆租赁收入"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(399, 26)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(95, 23)
        Me.ComboBox3.TabIndex = 168
        Me.ComboBox3.Text = "All"
        '
        'ChartControl2
        '
        ChartXy1.AxisX.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy1.AxisX.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy1.AxisX.MinorTickmarks.TickmarkCount = 0
        ChartXy1.AxisX.Title.Name = Nothing
        ChartXy1.AxisY.AxisAlignment = DevComponents.DotNetBar.Charts.AxisAlignment.Far
        ChartXy1.AxisY.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy1.AxisY.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy1.AxisY.Title.Name = Nothing
        ChartXy1.ChartCrosshair.AxisOrientation = DevComponents.DotNetBar.Charts.AxisOrientation.Y
        ChartXy1.ChartCrosshair.CrosshairLabelMode = DevComponents.DotNetBar.Charts.CrosshairLabelMode.NearestSeries
        background12.Color1 = System.Drawing.Color.White
        ChartXy1.ChartCrosshair.CrosshairVisualStyle.Background = background12
        ChartXy1.ChartCrosshair.HighlightPoints = True
        ChartXy1.ChartCrosshair.ShowCrosshairLabels = True
        ChartXy1.ChartCrosshair.ShowValueXLabels = True
        ChartXy1.ChartCrosshair.ShowValueXLine = True
        ChartXy1.ChartCrosshair.ShowValueYLabels = True
        ChartXy1.ChartCrosshair.ShowValueYLine = True
        background13.Color1 = System.Drawing.Color.Yellow
        ChartXy1.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Background = background13
        ChartXy1.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Size = New System.Drawing.Size(15, 15)
        ChartXy1.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Type = DevComponents.DotNetBar.Charts.PointMarkerType.Ellipse
        background14.Color1 = System.Drawing.Color.White
        ChartXy1.ChartVisualStyle.Background = background14
        borderColor4.Bottom = System.Drawing.Color.Black
        borderColor4.Left = System.Drawing.Color.Black
        borderColor4.Right = System.Drawing.Color.Black
        borderColor4.Top = System.Drawing.Color.Black
        ChartXy1.ChartVisualStyle.BorderColor = borderColor4
        thickness4.Bottom = 1
        thickness4.Left = 1
        thickness4.Right = 1
        thickness4.Top = 1
        ChartXy1.ChartVisualStyle.BorderThickness = thickness4
        padding6.Bottom = 6
        padding6.Left = 6
        padding6.Right = 6
        padding6.Top = 6
        ChartXy1.ChartVisualStyle.Padding = padding6
        background15.Color1 = System.Drawing.Color.White
        ChartXy1.ContainerVisualStyles.Default.Background = background15
        borderColor5.Bottom = System.Drawing.Color.DimGray
        borderColor5.Left = System.Drawing.Color.DimGray
        borderColor5.Right = System.Drawing.Color.DimGray
        borderColor5.Top = System.Drawing.Color.DimGray
        ChartXy1.ContainerVisualStyles.Default.BorderColor = borderColor5
        thickness5.Bottom = 1
        thickness5.Left = 1
        thickness5.Right = 1
        thickness5.Top = 1
        ChartXy1.ContainerVisualStyles.Default.BorderThickness = thickness5
        ChartXy1.ContainerVisualStyles.Default.DropShadow.Enabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        padding7.Bottom = 6
        padding7.Left = 6
        padding7.Right = 6
        padding7.Top = 6
        ChartXy1.ContainerVisualStyles.Default.Padding = padding7
        ChartXy1.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.TopLeft
        ChartXy1.Legend.AlignVerticalItems = True
        background16.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartXy1.Legend.ChartLegendVisualStyles.Default.Background = background16
        borderColor6.Bottom = System.Drawing.Color.Black
        borderColor6.Left = System.Drawing.Color.Black
        borderColor6.Right = System.Drawing.Color.Black
        borderColor6.Top = System.Drawing.Color.Black
        ChartXy1.Legend.ChartLegendVisualStyles.Default.BorderColor = borderColor6
        thickness6.Bottom = 1
        thickness6.Left = 1
        thickness6.Right = 1
        thickness6.Top = 1
        ChartXy1.Legend.ChartLegendVisualStyles.Default.BorderThickness = thickness6
        padding8.Bottom = 8
        padding8.Left = 8
        padding8.Right = 8
        padding8.Top = 8
        ChartXy1.Legend.ChartLegendVisualStyles.Default.Margin = padding8
        padding9.Bottom = 4
        padding9.Left = 4
        padding9.Right = 4
        padding9.Top = 4
        ChartXy1.Legend.ChartLegendVisualStyles.Default.Padding = padding9
        ChartXy1.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.TopToBottom
        ChartXy1.Legend.MaxHorizontalPct = 75.0R
        ChartXy1.Legend.Placement = DevComponents.DotNetBar.Charts.Placement.Inside
        ChartXy1.Legend.Visible = True
        ChartXy1.MinContentSize = New System.Drawing.Size(300, 300)
        ChartXy1.Name = "ChartXy1"
        chartTitle2.ChartTitleVisualStyle.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.MiddleCenter
        chartTitle2.ChartTitleVisualStyle.Font = New System.Drawing.Font("Georgia", 16.0!)
        padding10.Bottom = 8
        padding10.Left = 8
        padding10.Right = 8
        padding10.Top = 8
        chartTitle2.ChartTitleVisualStyle.Padding = padding10
        chartTitle2.ChartTitleVisualStyle.TextColor = System.Drawing.Color.Navy
        chartTitle2.Name = "Title1"
        chartTitle2.Text = "车辆租金与合同数量"
        chartTitle2.XyAlignment = DevComponents.DotNetBar.Charts.XyAlignment.Top
        ChartXy1.Titles.Add(chartTitle2)
        Me.ChartControl2.ChartPanel.ChartContainers.Add(ChartXy1)
        Me.ChartControl2.ChartPanel.Legend.Visible = False
        Me.ChartControl2.ChartPanel.Name = "PrimaryPanel"
        background17.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl2.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ArrowBackground = background17
        background18.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl2.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ThumbBackground = background18
        background19.Color1 = System.Drawing.Color.White
        Me.ChartControl2.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = background19
        background20.Color1 = System.Drawing.Color.White
        Me.ChartControl2.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = background20
        background21.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl2.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ArrowBackground = background21
        background22.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl2.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ThumbBackground = background22
        background23.Color1 = System.Drawing.Color.White
        Me.ChartControl2.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = background23
        background24.Color1 = System.Drawing.Color.White
        Me.ChartControl2.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = background24
        Me.ChartControl2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ChartControl2.Location = New System.Drawing.Point(9, 72)
        Me.ChartControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChartControl2.Name = "ChartControl2"
        Me.ChartControl2.Size = New System.Drawing.Size(627, 714)
        Me.ChartControl2.TabIndex = 171
        Me.ChartControl2.Text = "ChartControl2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(417, 30)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 15)
        Me.Label4.TabIndex = 170
        Me.Label4.Text = "Label4"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Economy", "Fullsize"})
        Me.ComboBox2.Location = New System.Drawing.Point(224, 25)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox2.TabIndex = 166
        Me.ComboBox2.Text = "All"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(509, 24)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(117, 30)
        Me.Button2.TabIndex = 164
        Me.Button2.Text = "按车牌号显示"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Economy", "Fullsize"})
        Me.ComboBox1.Location = New System.Drawing.Point(64, 26)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(98, 23)
        Me.ComboBox1.TabIndex = 162
        Me.ComboBox1.Text = "All"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(661, 714)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 32)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "按天统计"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(661, 676)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 32)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "按周统计"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(661, 638)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 32)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "按月统计"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(661, 600)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 32)
        Me.Button6.TabIndex = 8
        Me.Button6.Text = "按季度统计"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(667, 562)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(101, 19)
        Me.RadioButton1.TabIndex = 10
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Count By Year"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(657, 803)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(118, 19)
        Me.RadioButton2.TabIndex = 11
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Count By Quarter"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(665, 855)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(110, 19)
        Me.RadioButton3.TabIndex = 12
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Count By Month"
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.RadioButton3.Visible = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(661, 880)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(108, 19)
        Me.RadioButton4.TabIndex = 13
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Count By Week"
        Me.RadioButton4.UseVisualStyleBackColor = True
        Me.RadioButton4.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(670, 880)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(98, 19)
        Me.RadioButton5.TabIndex = 14
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Count By Day"
        Me.RadioButton5.UseVisualStyleBackColor = True
        Me.RadioButton5.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(678, 828)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(70, 21)
        Me.DateTimePicker1.TabIndex = 15
        Me.DateTimePicker1.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(661, 562)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 32)
        Me.Button7.TabIndex = 16
        Me.Button7.Text = "按年统计"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ChartControl3
        '
        ChartXy2.AxisX.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy2.AxisX.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy2.AxisX.Title.Name = Nothing
        ChartXy2.AxisY.AxisAlignment = DevComponents.DotNetBar.Charts.AxisAlignment.Far
        ChartXy2.AxisY.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy2.AxisY.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy2.AxisY.Title.Name = Nothing
        ChartXy2.BarShadingEnabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        ChartXy2.ChartCrosshair.CrosshairLabelMode = DevComponents.DotNetBar.Charts.CrosshairLabelMode.NearestSeries
        background25.Color1 = System.Drawing.Color.White
        ChartXy2.ChartCrosshair.CrosshairVisualStyle.Background = background25
        ChartXy2.ChartCrosshair.HighlightPoints = True
        ChartXy2.ChartCrosshair.ShowCrosshairLabels = True
        ChartXy2.ChartCrosshair.ShowValueXLabels = True
        ChartXy2.ChartCrosshair.ShowValueXLine = True
        ChartXy2.ChartCrosshair.ShowValueYLabels = True
        ChartXy2.ChartCrosshair.ShowValueYLine = True
        ChartSeries6.CrosshairHighlightPoints = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        ChartSeries6.EmptyValues = Nothing
        ChartSeries6.Name = "Series1"
        SeriesPoint61.ValueX = 0.0R
        SeriesPoint61.ValueY = New Object() {20.0R}
        SeriesPoint62.ValueX = 1.0R
        SeriesPoint62.ValueY = New Object() {39.0R}
        SeriesPoint63.ValueX = 2.0R
        SeriesPoint63.ValueY = New Object() {40.0R}
        SeriesPoint64.ValueX = 3.0R
        SeriesPoint64.ValueY = New Object() {31.0R}
        SeriesPoint65.ValueX = 4.0R
        SeriesPoint65.ValueY = New Object() {8.0R}
        SeriesPoint66.ValueX = 5.0R
        SeriesPoint66.ValueY = New Object() {12.0R}
        SeriesPoint67.ValueX = 6.0R
        SeriesPoint67.ValueY = New Object() {49.0R}
        SeriesPoint68.ValueX = 7.0R
        SeriesPoint68.ValueY = New Object() {39.0R}
        SeriesPoint69.ValueX = 8.0R
        SeriesPoint69.ValueY = New Object() {31.0R}
        SeriesPoint70.ValueX = 9.0R
        SeriesPoint70.ValueY = New Object() {18.0R}
        ChartSeries6.SeriesPoints.Add(SeriesPoint61)
        ChartSeries6.SeriesPoints.Add(SeriesPoint62)
        ChartSeries6.SeriesPoints.Add(SeriesPoint63)
        ChartSeries6.SeriesPoints.Add(SeriesPoint64)
        ChartSeries6.SeriesPoints.Add(SeriesPoint65)
        ChartSeries6.SeriesPoints.Add(SeriesPoint66)
        ChartSeries6.SeriesPoints.Add(SeriesPoint67)
        ChartSeries6.SeriesPoints.Add(SeriesPoint68)
        ChartSeries6.SeriesPoints.Add(SeriesPoint69)
        ChartSeries6.SeriesPoints.Add(SeriesPoint70)
        ChartSeries6.SeriesType = DevComponents.DotNetBar.Charts.SeriesType.VerticalBar
        ChartXy2.ChartSeries.Add(ChartSeries6)
        background26.Color1 = System.Drawing.Color.Yellow
        ChartXy2.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Background = background26
        ChartXy2.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Size = New System.Drawing.Size(15, 15)
        ChartXy2.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Type = DevComponents.DotNetBar.Charts.PointMarkerType.Ellipse
        background27.Color1 = System.Drawing.Color.White
        ChartXy2.ChartVisualStyle.Background = background27
        borderColor7.Bottom = System.Drawing.Color.Black
        borderColor7.Left = System.Drawing.Color.Black
        borderColor7.Right = System.Drawing.Color.Black
        borderColor7.Top = System.Drawing.Color.Black
        ChartXy2.ChartVisualStyle.BorderColor = borderColor7
        thickness7.Bottom = 1
        thickness7.Left = 1
        thickness7.Right = 1
        thickness7.Top = 1
        ChartXy2.ChartVisualStyle.BorderThickness = thickness7
        padding11.Bottom = 6
        padding11.Left = 6
        padding11.Right = 6
        padding11.Top = 6
        ChartXy2.ChartVisualStyle.Padding = padding11
        background28.Color1 = System.Drawing.Color.White
        ChartXy2.ContainerVisualStyles.Default.Background = background28
        borderColor8.Bottom = System.Drawing.Color.DimGray
        borderColor8.Left = System.Drawing.Color.DimGray
        borderColor8.Right = System.Drawing.Color.DimGray
        borderColor8.Top = System.Drawing.Color.DimGray
        ChartXy2.ContainerVisualStyles.Default.BorderColor = borderColor8
        thickness8.Bottom = 1
        thickness8.Left = 1
        thickness8.Right = 1
        thickness8.Top = 1
        ChartXy2.ContainerVisualStyles.Default.BorderThickness = thickness8
        ChartXy2.ContainerVisualStyles.Default.DropShadow.Enabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        padding12.Bottom = 6
        padding12.Left = 6
        padding12.Right = 6
        padding12.Top = 6
        ChartXy2.ContainerVisualStyles.Default.Padding = padding12
        ChartXy2.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.TopLeft
        ChartXy2.Legend.AlignVerticalItems = True
        background29.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartXy2.Legend.ChartLegendVisualStyles.Default.Background = background29
        borderColor9.Bottom = System.Drawing.Color.Black
        borderColor9.Left = System.Drawing.Color.Black
        borderColor9.Right = System.Drawing.Color.Black
        borderColor9.Top = System.Drawing.Color.Black
        ChartXy2.Legend.ChartLegendVisualStyles.Default.BorderColor = borderColor9
        thickness9.Bottom = 1
        thickness9.Left = 1
        thickness9.Right = 1
        thickness9.Top = 1
        ChartXy2.Legend.ChartLegendVisualStyles.Default.BorderThickness = thickness9
        padding13.Bottom = 8
        padding13.Left = 8
        padding13.Right = 8
        padding13.Top = 8
        ChartXy2.Legend.ChartLegendVisualStyles.Default.Margin = padding13
        padding14.Bottom = 4
        padding14.Left = 4
        padding14.Right = 4
        padding14.Top = 4
        ChartXy2.Legend.ChartLegendVisualStyles.Default.Padding = padding14
        ChartXy2.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.TopToBottom
        ChartXy2.Legend.MaxHorizontalPct = 75.0R
        ChartXy2.Legend.Placement = DevComponents.DotNetBar.Charts.Placement.Inside
        ChartXy2.Legend.Visible = True
        ChartXy2.Name = "ChartXy1"
        chartTitle3.ChartTitleVisualStyle.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.MiddleCenter
        chartTitle3.ChartTitleVisualStyle.Font = New System.Drawing.Font("Georgia", 16.0!)
        padding15.Bottom = 8
        padding15.Left = 8
        padding15.Right = 8
        padding15.Top = 8
        chartTitle3.ChartTitleVisualStyle.Padding = padding15
        chartTitle3.ChartTitleVisualStyle.TextColor = System.Drawing.Color.Navy
        chartTitle3.Name = "Title1"
        chartTitle3.Text = "租金统计"
        chartTitle3.XyAlignment = DevComponents.DotNetBar.Charts.XyAlignment.Top
        ChartXy2.Titles.Add(chartTitle3)
        Me.ChartControl3.ChartPanel.ChartContainers.Add(ChartXy2)
        Me.ChartControl3.ChartPanel.Legend.Visible = False
        Me.ChartControl3.ChartPanel.Name = "PrimaryPanel"
        background30.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl3.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ArrowBackground = background30
        background31.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl3.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ThumbBackground = background31
        background32.Color1 = System.Drawing.Color.White
        Me.ChartControl3.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = background32
        background33.Color1 = System.Drawing.Color.White
        Me.ChartControl3.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = background33
        background34.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl3.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ArrowBackground = background34
        background35.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl3.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ThumbBackground = background35
        background36.Color1 = System.Drawing.Color.White
        Me.ChartControl3.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = background36
        background37.Color1 = System.Drawing.Color.White
        Me.ChartControl3.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = background37
        Me.ChartControl3.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ChartControl3.Location = New System.Drawing.Point(787, 556)
        Me.ChartControl3.Name = "ChartControl3"
        Me.ChartControl3.Size = New System.Drawing.Size(1069, 354)
        Me.ChartControl3.TabIndex = 17
        Me.ChartControl3.Text = "ChartControl3"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ChartControl4)
        Me.GroupBox3.Location = New System.Drawing.Point(1189, 127)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(657, 420)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "客户付款统计"
        '
        'ChartControl4
        '
        ChartXy3.AxisX.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy3.AxisX.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy3.AxisX.Title.Name = Nothing
        ChartXy3.AxisY.AxisAlignment = DevComponents.DotNetBar.Charts.AxisAlignment.Far
        ChartXy3.AxisY.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy3.AxisY.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy3.AxisY.Title.Name = Nothing
        ChartXy3.BarShadingEnabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        ChartXy3.ChartCrosshair.CrosshairLabelMode = DevComponents.DotNetBar.Charts.CrosshairLabelMode.NearestSeries
        background38.Color1 = System.Drawing.Color.White
        ChartXy3.ChartCrosshair.CrosshairVisualStyle.Background = background38
        ChartXy3.ChartCrosshair.HighlightPoints = True
        ChartXy3.ChartCrosshair.ShowCrosshairLabels = True
        ChartXy3.ChartCrosshair.ShowValueXLabels = True
        ChartXy3.ChartCrosshair.ShowValueXLine = True
        ChartXy3.ChartCrosshair.ShowValueYLabels = True
        ChartXy3.ChartCrosshair.ShowValueYLine = True
        ChartSeries7.CrosshairHighlightPoints = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        ChartSeries7.EmptyValues = Nothing
        ChartSeries7.Name = "Series1"
        SeriesPoint71.ValueX = 0.0R
        SeriesPoint71.ValueY = New Object() {20.0R}
        SeriesPoint72.ValueX = 1.0R
        SeriesPoint72.ValueY = New Object() {39.0R}
        SeriesPoint73.ValueX = 2.0R
        SeriesPoint73.ValueY = New Object() {40.0R}
        SeriesPoint74.ValueX = 3.0R
        SeriesPoint74.ValueY = New Object() {31.0R}
        SeriesPoint75.ValueX = 4.0R
        SeriesPoint75.ValueY = New Object() {8.0R}
        SeriesPoint76.ValueX = 5.0R
        SeriesPoint76.ValueY = New Object() {12.0R}
        SeriesPoint77.ValueX = 6.0R
        SeriesPoint77.ValueY = New Object() {49.0R}
        SeriesPoint78.ValueX = 7.0R
        SeriesPoint78.ValueY = New Object() {39.0R}
        SeriesPoint79.ValueX = 8.0R
        SeriesPoint79.ValueY = New Object() {31.0R}
        SeriesPoint80.ValueX = 9.0R
        SeriesPoint80.ValueY = New Object() {18.0R}
        ChartSeries7.SeriesPoints.Add(SeriesPoint71)
        ChartSeries7.SeriesPoints.Add(SeriesPoint72)
        ChartSeries7.SeriesPoints.Add(SeriesPoint73)
        ChartSeries7.SeriesPoints.Add(SeriesPoint74)
        ChartSeries7.SeriesPoints.Add(SeriesPoint75)
        ChartSeries7.SeriesPoints.Add(SeriesPoint76)
        ChartSeries7.SeriesPoints.Add(SeriesPoint77)
        ChartSeries7.SeriesPoints.Add(SeriesPoint78)
        ChartSeries7.SeriesPoints.Add(SeriesPoint79)
        ChartSeries7.SeriesPoints.Add(SeriesPoint80)
        ChartSeries7.SeriesType = DevComponents.DotNetBar.Charts.SeriesType.VerticalBar
        ChartXy3.ChartSeries.Add(ChartSeries7)
        background39.Color1 = System.Drawing.Color.Yellow
        ChartXy3.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Background = background39
        ChartXy3.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Size = New System.Drawing.Size(15, 15)
        ChartXy3.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Type = DevComponents.DotNetBar.Charts.PointMarkerType.Ellipse
        background40.Color1 = System.Drawing.Color.White
        ChartXy3.ChartVisualStyle.Background = background40
        borderColor10.Bottom = System.Drawing.Color.Black
        borderColor10.Left = System.Drawing.Color.Black
        borderColor10.Right = System.Drawing.Color.Black
        borderColor10.Top = System.Drawing.Color.Black
        ChartXy3.ChartVisualStyle.BorderColor = borderColor10
        thickness10.Bottom = 1
        thickness10.Left = 1
        thickness10.Right = 1
        thickness10.Top = 1
        ChartXy3.ChartVisualStyle.BorderThickness = thickness10
        padding16.Bottom = 6
        padding16.Left = 6
        padding16.Right = 6
        padding16.Top = 6
        ChartXy3.ChartVisualStyle.Padding = padding16
        background41.Color1 = System.Drawing.Color.White
        ChartXy3.ContainerVisualStyles.Default.Background = background41
        borderColor11.Bottom = System.Drawing.Color.DimGray
        borderColor11.Left = System.Drawing.Color.DimGray
        borderColor11.Right = System.Drawing.Color.DimGray
        borderColor11.Top = System.Drawing.Color.DimGray
        ChartXy3.ContainerVisualStyles.Default.BorderColor = borderColor11
        thickness11.Bottom = 1
        thickness11.Left = 1
        thickness11.Right = 1
        thickness11.Top = 1
        ChartXy3.ContainerVisualStyles.Default.BorderThickness = thickness11
        ChartXy3.ContainerVisualStyles.Default.DropShadow.Enabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        padding17.Bottom = 6
        padding17.Left = 6
        padding17.Right = 6
        padding17.Top = 6
        ChartXy3.ContainerVisualStyles.Default.Padding = padding17
        ChartXy3.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.TopLeft
        ChartXy3.Legend.AlignVerticalItems = True
        background42.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartXy3.Legend.ChartLegendVisualStyles.Default.Background = background42
        borderColor12.Bottom = System.Drawing.Color.Black
        borderColor12.Left = System.Drawing.Color.Black
        borderColor12.Right = System.Drawing.Color.Black
        borderColor12.Top = System.Drawing.Color.Black
        ChartXy3.Legend.ChartLegendVisualStyles.Default.BorderColor = borderColor12
        thickness12.Bottom = 1
        thickness12.Left = 1
        thickness12.Right = 1
        thickness12.Top = 1
        ChartXy3.Legend.ChartLegendVisualStyles.Default.BorderThickness = thickness12
        padding18.Bottom = 8
        padding18.Left = 8
        padding18.Right = 8
        padding18.Top = 8
        ChartXy3.Legend.ChartLegendVisualStyles.Default.Margin = padding18
        padding19.Bottom = 4
        padding19.Left = 4
        padding19.Right = 4
        padding19.Top = 4
        ChartXy3.Legend.ChartLegendVisualStyles.Default.Padding = padding19
        ChartXy3.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.TopToBottom
        ChartXy3.Legend.MaxHorizontalPct = 75.0R
        ChartXy3.Legend.Placement = DevComponents.DotNetBar.Charts.Placement.Inside
        ChartXy3.Legend.Visible = True
        ChartXy3.Name = "ChartXy1"
        chartTitle4.ChartTitleVisualStyle.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.MiddleCenter
        chartTitle4.ChartTitleVisualStyle.Font = New System.Drawing.Font("Georgia", 16.0!)
        padding20.Bottom = 8
        padding20.Left = 8
        padding20.Right = 8
        padding20.Top = 8
        chartTitle4.ChartTitleVisualStyle.Padding = padding20
        chartTitle4.ChartTitleVisualStyle.TextColor = System.Drawing.Color.Navy
        chartTitle4.Name = "Title1"
        chartTitle4.Text = "客户付款统计"
        chartTitle4.XyAlignment = DevComponents.DotNetBar.Charts.XyAlignment.Top
        ChartXy3.Titles.Add(chartTitle4)
        Me.ChartControl4.ChartPanel.ChartContainers.Add(ChartXy3)
        Me.ChartControl4.ChartPanel.Legend.Visible = False
        Me.ChartControl4.ChartPanel.Name = "PrimaryPanel"
        background43.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl4.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ArrowBackground = background43
        background44.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl4.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ThumbBackground = background44
        background45.Color1 = System.Drawing.Color.White
        Me.ChartControl4.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = background45
        background46.Color1 = System.Drawing.Color.White
        Me.ChartControl4.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = background46
        background47.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl4.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ArrowBackground = background47
        background48.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl4.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ThumbBackground = background48
        background49.Color1 = System.Drawing.Color.White
        Me.ChartControl4.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = background49
        background50.Color1 = System.Drawing.Color.White
        Me.ChartControl4.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = background50
        Me.ChartControl4.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ChartControl4.Location = New System.Drawing.Point(6, 23)
        Me.ChartControl4.Name = "ChartControl4"
        Me.ChartControl4.Size = New System.Drawing.Size(645, 391)
        Me.ChartControl4.TabIndex = 18
        Me.ChartControl4.Text = "ChartControl4"
        '
        'frmDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 1006)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ChartControl3)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MetroTilePanel2)
        Me.Controls.Add(Me.MetroTilePanel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmDashboard"
        Me.ShowIcon = False
        Me.Text = "经营分析"
        Me.MetroTilePanel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
