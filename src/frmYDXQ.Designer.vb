<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYDXQ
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
        Dim YZHSIDLabel As System.Windows.Forms.Label
        Dim FYDIDLabel As System.Windows.Forms.Label
        Dim FixIDLabel As System.Windows.Forms.Label
        Dim RepairShopNameLabel As System.Windows.Forms.Label
        Dim DateOffLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim FixNameLabel As System.Windows.Forms.Label
        Dim FeeFixLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim EmployeeNameLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYDXQ))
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
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.YZHSIDTextBox = New System.Windows.Forms.TextBox()
        Me.FYDIDTextBox = New System.Windows.Forms.TextBox()
        Me.FixIDTextBox = New System.Windows.Forms.TextBox()
        Me.RepairShopNameComboBox = New System.Windows.Forms.ComboBox()
        Me.DateOffDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.FixNameTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeNameComboBox = New System.Windows.Forms.ComboBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.SNComboBox = New System.Windows.Forms.ComboBox()
        Me.FeeFixTextBox = New System.Windows.Forms.TextBox()
        Me.DescrTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.VehicleName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataTable7BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.OrderidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepairShopNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaysDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountMoneyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepositDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PremiumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceChargeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YDXQBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New eCar2011.eCar2011DataSetTableAdapters.TableAdapterManager()
        Me.DataTable7TableAdapter = New eCar2011.eCar2011DataSetTableAdapters.DataTable7TableAdapter()
        YZHSIDLabel = New System.Windows.Forms.Label()
        FYDIDLabel = New System.Windows.Forms.Label()
        FixIDLabel = New System.Windows.Forms.Label()
        RepairShopNameLabel = New System.Windows.Forms.Label()
        DateOffLabel = New System.Windows.Forms.Label()
        DateOnLabel = New System.Windows.Forms.Label()
        FixNameLabel = New System.Windows.Forms.Label()
        FeeFixLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        EmployeeNameLabel = New System.Windows.Forms.Label()
        BHLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        SerialNumberLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TSBindingNavigator.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable7BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YDXQBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'YZHSIDLabel
        '
        YZHSIDLabel.AutoSize = True
        YZHSIDLabel.Location = New System.Drawing.Point(27, 287)
        YZHSIDLabel.Name = "YZHSIDLabel"
        YZHSIDLabel.Size = New System.Drawing.Size(47, 12)
        YZHSIDLabel.TabIndex = 188
        YZHSIDLabel.Text = "YZHSID:"
        '
        'FYDIDLabel
        '
        FYDIDLabel.AutoSize = True
        FYDIDLabel.Location = New System.Drawing.Point(33, 260)
        FYDIDLabel.Name = "FYDIDLabel"
        FYDIDLabel.Size = New System.Drawing.Size(41, 12)
        FYDIDLabel.TabIndex = 187
        FYDIDLabel.Text = "FYDID:"
        '
        'FixIDLabel
        '
        FixIDLabel.AutoSize = True
        FixIDLabel.Location = New System.Drawing.Point(27, 233)
        FixIDLabel.Name = "FixIDLabel"
        FixIDLabel.Size = New System.Drawing.Size(47, 12)
        FixIDLabel.TabIndex = 186
        FixIDLabel.Text = "Fix ID:"
        '
        'RepairShopNameLabel
        '
        RepairShopNameLabel.AutoSize = True
        RepairShopNameLabel.Location = New System.Drawing.Point(335, 57)
        RepairShopNameLabel.Name = "RepairShopNameLabel"
        RepairShopNameLabel.Size = New System.Drawing.Size(53, 12)
        RepairShopNameLabel.TabIndex = 185
        RepairShopNameLabel.Text = "维修厂家"
        '
        'DateOffLabel
        '
        DateOffLabel.AutoSize = True
        DateOffLabel.Location = New System.Drawing.Point(335, 109)
        DateOffLabel.Name = "DateOffLabel"
        DateOffLabel.Size = New System.Drawing.Size(53, 12)
        DateOffLabel.TabIndex = 184
        DateOffLabel.Text = "结束时间"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(23, 111)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 183
        DateOnLabel.Text = "维修时间"
        '
        'FixNameLabel
        '
        FixNameLabel.AutoSize = True
        FixNameLabel.Location = New System.Drawing.Point(23, 83)
        FixNameLabel.Name = "FixNameLabel"
        FixNameLabel.Size = New System.Drawing.Size(53, 12)
        FixNameLabel.TabIndex = 182
        FixNameLabel.Text = "维修说明"
        '
        'FeeFixLabel
        '
        FeeFixLabel.AutoSize = True
        FeeFixLabel.Location = New System.Drawing.Point(47, 170)
        FeeFixLabel.Name = "FeeFixLabel"
        FeeFixLabel.Size = New System.Drawing.Size(29, 12)
        FeeFixLabel.TabIndex = 177
        FeeFixLabel.Text = "金额"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(359, 145)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(29, 12)
        StatusLabel.TabIndex = 176
        StatusLabel.Text = "状态"
        '
        'EmployeeNameLabel
        '
        EmployeeNameLabel.AutoSize = True
        EmployeeNameLabel.Location = New System.Drawing.Point(35, 145)
        EmployeeNameLabel.Name = "EmployeeNameLabel"
        EmployeeNameLabel.Size = New System.Drawing.Size(41, 12)
        EmployeeNameLabel.TabIndex = 173
        EmployeeNameLabel.Text = "经办人"
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(23, 27)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(53, 12)
        BHLabel.TabIndex = 166
        BHLabel.Text = "单据编号"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(47, 197)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 162
        DescriLabel.Text = "备注"
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(35, 57)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(41, 12)
        SerialNumberLabel.TabIndex = 149
        SerialNumberLabel.Text = "车牌号"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(86, 35)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(50, 15)
        Label1.TabIndex = 208
        Label1.Text = "OrderID"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(37, 78)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(99, 15)
        Label2.TabIndex = 210
        Label2.Text = "Customer Name"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(590, 77)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(43, 15)
        Label3.TabIndex = 212
        Label3.Text = "Phone"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(61, 124)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(75, 15)
        Label4.TabIndex = 214
        Label4.Text = "Pick-up date"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(535, 122)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(98, 15)
        Label5.TabIndex = 216
        Label5.Text = "Pick-up Location"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(96, 170)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(40, 15)
        Label6.TabIndex = 218
        Label6.Text = "Model"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(87, 215)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(49, 15)
        Label7.TabIndex = 222
        Label7.Text = "Amount"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(551, 212)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(82, 15)
        Label8.TabIndex = 224
        Label8.Text = "Payment time"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(94, 261)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(42, 15)
        Label9.TabIndex = 226
        Label9.Text = "Status"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(96, 308)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(40, 15)
        Label10.TabIndex = 228
        Label10.Text = "Notes"
        '
        'TSBindingNavigator
        '
        Me.TSBindingNavigator.AddNewItem = Nothing
        Me.TSBindingNavigator.BindingSource = Me.DataTable7BindingSource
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
        Me.TSBindingNavigator.Size = New System.Drawing.Size(68, 1011)
        Me.TSBindingNavigator.TabIndex = 18
        Me.TSBindingNavigator.Text = "BindingNavigator1"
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
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1555, 46)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 17
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = Global.eCar2011.My.Resources.Resources.icons8_add_100
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 43)
        Me.ToolStripButton1.Text = "New"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton1.ToolTipText = "New"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = Global.eCar2011.My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(45, 43)
        Me.ToolStripButton2.Text = "Modify"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = Global.eCar2011.My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 43)
        Me.ToolStripButton3.Text = "Print"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Enabled = False
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(45, 43)
        Me.ToolStripButton4.Text = "Export"
        Me.ToolStripButton4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Enabled = False
        Me.ToolStripButton6.Image = Global.eCar2011.My.Resources.Resources.MISC1124
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(56, 43)
        Me.ToolStripButton6.Text = "Booking"
        Me.ToolStripButton6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = Global.eCar2011.My.Resources.Resources.ePack
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton7.Text = "撤销"
        Me.ToolStripButton7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton7.Visible = False
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Enabled = False
        Me.ToolStripButton8.Image = Global.eCar2011.My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(47, 43)
        Me.ToolStripButton8.Text = "Delete"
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
        Me.ToolStripLabel1.Size = New System.Drawing.Size(50, 43)
        Me.ToolStripLabel1.Text = "Filter By"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "Customer Name", "Phone"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(133, 46)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(79, 46)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(79, 0)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = Global.eCar2011.My.Resources.Resources.icons8_search_property_48
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(50, 43)
        Me.ToolStripButton5.Text = "Serach"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = Global.eCar2011.My.Resources.Resources.icons8_close_64
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(44, 43)
        Me.ToolStripButton9.Text = "Close"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'YZHSIDTextBox
        '
        Me.YZHSIDTextBox.Location = New System.Drawing.Point(80, 284)
        Me.YZHSIDTextBox.Name = "YZHSIDTextBox"
        Me.YZHSIDTextBox.Size = New System.Drawing.Size(100, 21)
        Me.YZHSIDTextBox.TabIndex = 189
        '
        'FYDIDTextBox
        '
        Me.FYDIDTextBox.Location = New System.Drawing.Point(80, 257)
        Me.FYDIDTextBox.Name = "FYDIDTextBox"
        Me.FYDIDTextBox.Size = New System.Drawing.Size(100, 21)
        Me.FYDIDTextBox.TabIndex = 188
        '
        'FixIDTextBox
        '
        Me.FixIDTextBox.Location = New System.Drawing.Point(80, 230)
        Me.FixIDTextBox.Name = "FixIDTextBox"
        Me.FixIDTextBox.Size = New System.Drawing.Size(100, 21)
        Me.FixIDTextBox.TabIndex = 187
        '
        'RepairShopNameComboBox
        '
        Me.RepairShopNameComboBox.FormattingEnabled = True
        Me.RepairShopNameComboBox.Location = New System.Drawing.Point(400, 54)
        Me.RepairShopNameComboBox.Name = "RepairShopNameComboBox"
        Me.RepairShopNameComboBox.Size = New System.Drawing.Size(150, 20)
        Me.RepairShopNameComboBox.TabIndex = 186
        '
        'DateOffDateTimePicker
        '
        Me.DateOffDateTimePicker.Location = New System.Drawing.Point(400, 105)
        Me.DateOffDateTimePicker.Name = "DateOffDateTimePicker"
        Me.DateOffDateTimePicker.Size = New System.Drawing.Size(150, 21)
        Me.DateOffDateTimePicker.TabIndex = 185
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(80, 107)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(161, 21)
        Me.DateOnDateTimePicker.TabIndex = 184
        '
        'FixNameTextBox
        '
        Me.FixNameTextBox.Location = New System.Drawing.Point(80, 80)
        Me.FixNameTextBox.Name = "FixNameTextBox"
        Me.FixNameTextBox.Size = New System.Drawing.Size(470, 21)
        Me.FixNameTextBox.TabIndex = 183
        '
        'EmployeeNameComboBox
        '
        Me.EmployeeNameComboBox.FormattingEnabled = True
        Me.EmployeeNameComboBox.Location = New System.Drawing.Point(80, 141)
        Me.EmployeeNameComboBox.Name = "EmployeeNameComboBox"
        Me.EmployeeNameComboBox.Size = New System.Drawing.Size(161, 20)
        Me.EmployeeNameComboBox.TabIndex = 182
        '
        'StatusTextBox
        '
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(400, 142)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(150, 21)
        Me.StatusTextBox.TabIndex = 181
        '
        'BHTextBox
        '
        Me.BHTextBox.Location = New System.Drawing.Point(80, 24)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(470, 21)
        Me.BHTextBox.TabIndex = 180
        '
        'SNComboBox
        '
        Me.SNComboBox.FormattingEnabled = True
        Me.SNComboBox.Location = New System.Drawing.Point(80, 54)
        Me.SNComboBox.Name = "SNComboBox"
        Me.SNComboBox.Size = New System.Drawing.Size(161, 20)
        Me.SNComboBox.TabIndex = 179
        '
        'FeeFixTextBox
        '
        Me.FeeFixTextBox.Location = New System.Drawing.Point(80, 167)
        Me.FeeFixTextBox.Name = "FeeFixTextBox"
        Me.FeeFixTextBox.Size = New System.Drawing.Size(161, 21)
        Me.FeeFixTextBox.TabIndex = 178
        '
        'DescrTextBox
        '
        Me.DescrTextBox.Location = New System.Drawing.Point(80, 194)
        Me.DescrTextBox.Name = "DescrTextBox"
        Me.DescrTextBox.Size = New System.Drawing.Size(470, 21)
        Me.DescrTextBox.TabIndex = 177
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(447, 237)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 21)
        Me.Button3.TabIndex = 147
        Me.Button3.Text = "放弃"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(357, 237)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 21)
        Me.Button4.TabIndex = 146
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(447, 230)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 21)
        Me.Button2.TabIndex = 145
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(111, 111)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 21)
        Me.Button1.TabIndex = 144
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(68, 46)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox10)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox11)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Label10)
        Me.SplitContainer1.Panel1.Controls.Add(Label9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox9)
        Me.SplitContainer1.Panel1.Controls.Add(Label8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox8)
        Me.SplitContainer1.Panel1.Controls.Add(Label7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox6)
        Me.SplitContainer1.Panel1.Controls.Add(Label6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox5)
        Me.SplitContainer1.Panel1.Controls.Add(Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.SerialNumberTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button8)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1487, 1011)
        Me.SplitContainer1.SplitterDistance = 511
        Me.SplitContainer1.TabIndex = 20
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "Descri", True))
        Me.TextBox10.Location = New System.Drawing.Point(158, 305)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(800, 21)
        Me.TextBox10.TabIndex = 229
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "CLTP", True))
        Me.TextBox11.Location = New System.Drawing.Point(759, 305)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(158, 21)
        Me.TextBox11.TabIndex = 231
        '
        'PictureBox1
        '
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.DataTable7BindingSource, "CLTP", True))
        Me.PictureBox1.ImageLocation = "http://203.0.113.10:8085/profile/upload/2022/06/10/cdb03cc2-c8a7-45ee-ba55-c929" & "2611387c.jpg"
        Me.PictureBox1.Location = New System.Drawing.Point(982, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(291, 203)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 230
        Me.PictureBox1.TabStop = False
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "Status", True))
        Me.TextBox9.Location = New System.Drawing.Point(158, 258)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(336, 21)
        Me.TextBox9.TabIndex = 227
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "paymentTime", True))
        Me.TextBox8.Location = New System.Drawing.Point(661, 209)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(297, 21)
        Me.TextBox8.TabIndex = 225
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "amountMoney", True))
        Me.TextBox7.Location = New System.Drawing.Point(158, 212)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(336, 21)
        Me.TextBox7.TabIndex = 223
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "CLJJ", True))
        Me.TextBox6.Location = New System.Drawing.Point(502, 167)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(456, 21)
        Me.TextBox6.TabIndex = 221
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "VehicleName", True))
        Me.TextBox5.Location = New System.Drawing.Point(158, 167)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(336, 21)
        Me.TextBox5.TabIndex = 219
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "RepairShopName", True))
        Me.TextBox4.Location = New System.Drawing.Point(661, 119)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(297, 21)
        Me.TextBox4.TabIndex = 217
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "startTime", True))
        Me.TextBox3.Location = New System.Drawing.Point(158, 121)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(336, 21)
        Me.TextBox3.TabIndex = 215
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "Phone", True))
        Me.TextBox2.Location = New System.Drawing.Point(661, 74)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(297, 21)
        Me.TextBox2.TabIndex = 213
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "MC", True))
        Me.TextBox1.Location = New System.Drawing.Point(158, 75)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(336, 21)
        Me.TextBox1.TabIndex = 211
        '
        'SerialNumberTextBox
        '
        Me.SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable7BindingSource, "order_id", True))
        Me.SerialNumberTextBox.Location = New System.Drawing.Point(158, 32)
        Me.SerialNumberTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SerialNumberTextBox.Name = "SerialNumberTextBox"
        Me.SerialNumberTextBox.Size = New System.Drawing.Size(336, 21)
        Me.SerialNumberTextBox.TabIndex = 209
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(816, 364)
        Me.Button5.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(101, 33)
        Me.Button5.TabIndex = 207
        Me.Button5.Text = "Cancel"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(696, 364)
        Me.Button6.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(101, 33)
        Me.Button6.TabIndex = 206
        Me.Button6.Text = "Save"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(816, 353)
        Me.Button7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(101, 33)
        Me.Button7.TabIndex = 205
        Me.Button7.Text = "Cancel"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(696, 353)
        Me.Button8.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(101, 33)
        Me.Button8.TabIndex = 204
        Me.Button8.Text = "Save"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderidDataGridViewTextBoxColumn, Me.MCDataGridViewTextBoxColumn, Me.StartTimeDataGridViewTextBoxColumn, Me.RepairShopNameDataGridViewTextBoxColumn, Me.VehicleName, Me.PhoneDataGridViewTextBoxColumn, Me.DaysDataGridViewTextBoxColumn, Me.PaymentTimeDataGridViewTextBoxColumn, Me.AmountMoneyDataGridViewTextBoxColumn, Me.DepositDataGridViewTextBoxColumn, Me.PremiumDataGridViewTextBoxColumn, Me.ServiceChargeDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DataTable7BindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.RowTemplate.Height = 27
        Me.DataGridView1.Size = New System.Drawing.Size(1487, 496)
        Me.DataGridView1.TabIndex = 0
        '
        'VehicleName
        '
        Me.VehicleName.DataPropertyName = "VehicleName"
        Me.VehicleName.HeaderText = "Model"
        Me.VehicleName.MinimumWidth = 6
        Me.VehicleName.Name = "VehicleName"
        Me.VehicleName.ReadOnly = True
        Me.VehicleName.Width = 125
        '
        'DataTable7BindingSource
        '
        Me.DataTable7BindingSource.DataMember = "DataTable7"
        Me.DataTable7BindingSource.DataSource = Me.ECar2011DataSet
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrderidDataGridViewTextBoxColumn
        '
        Me.OrderidDataGridViewTextBoxColumn.DataPropertyName = "order_id"
        Me.OrderidDataGridViewTextBoxColumn.HeaderText = "OrderID"
        Me.OrderidDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.OrderidDataGridViewTextBoxColumn.Name = "OrderidDataGridViewTextBoxColumn"
        Me.OrderidDataGridViewTextBoxColumn.ReadOnly = True
        Me.OrderidDataGridViewTextBoxColumn.Width = 125
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "Customer Name"
        Me.MCDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        Me.MCDataGridViewTextBoxColumn.Width = 135
        '
        'StartTimeDataGridViewTextBoxColumn
        '
        Me.StartTimeDataGridViewTextBoxColumn.DataPropertyName = "startTime"
        Me.StartTimeDataGridViewTextBoxColumn.HeaderText = "Pick-up Date"
        Me.StartTimeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.StartTimeDataGridViewTextBoxColumn.Name = "StartTimeDataGridViewTextBoxColumn"
        Me.StartTimeDataGridViewTextBoxColumn.ReadOnly = True
        Me.StartTimeDataGridViewTextBoxColumn.Width = 125
        '
        'RepairShopNameDataGridViewTextBoxColumn
        '
        Me.RepairShopNameDataGridViewTextBoxColumn.DataPropertyName = "RepairShopName"
        Me.RepairShopNameDataGridViewTextBoxColumn.HeaderText = "Pick-up Location"
        Me.RepairShopNameDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.RepairShopNameDataGridViewTextBoxColumn.Name = "RepairShopNameDataGridViewTextBoxColumn"
        Me.RepairShopNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.RepairShopNameDataGridViewTextBoxColumn.Width = 135
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhoneDataGridViewTextBoxColumn.Width = 125
        '
        'DaysDataGridViewTextBoxColumn
        '
        Me.DaysDataGridViewTextBoxColumn.DataPropertyName = "Days"
        Me.DaysDataGridViewTextBoxColumn.HeaderText = "Days"
        Me.DaysDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DaysDataGridViewTextBoxColumn.Name = "DaysDataGridViewTextBoxColumn"
        Me.DaysDataGridViewTextBoxColumn.ReadOnly = True
        Me.DaysDataGridViewTextBoxColumn.Width = 125
        '
        'PaymentTimeDataGridViewTextBoxColumn
        '
        Me.PaymentTimeDataGridViewTextBoxColumn.DataPropertyName = "paymentTime"
        Me.PaymentTimeDataGridViewTextBoxColumn.HeaderText = "PaymentTime"
        Me.PaymentTimeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PaymentTimeDataGridViewTextBoxColumn.Name = "PaymentTimeDataGridViewTextBoxColumn"
        Me.PaymentTimeDataGridViewTextBoxColumn.ReadOnly = True
        Me.PaymentTimeDataGridViewTextBoxColumn.Width = 125
        '
        'AmountMoneyDataGridViewTextBoxColumn
        '
        Me.AmountMoneyDataGridViewTextBoxColumn.DataPropertyName = "amountMoney"
        Me.AmountMoneyDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountMoneyDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.AmountMoneyDataGridViewTextBoxColumn.Name = "AmountMoneyDataGridViewTextBoxColumn"
        Me.AmountMoneyDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountMoneyDataGridViewTextBoxColumn.Width = 125
        '
        'DepositDataGridViewTextBoxColumn
        '
        Me.DepositDataGridViewTextBoxColumn.DataPropertyName = "deposit"
        Me.DepositDataGridViewTextBoxColumn.HeaderText = "Deposit"
        Me.DepositDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DepositDataGridViewTextBoxColumn.Name = "DepositDataGridViewTextBoxColumn"
        Me.DepositDataGridViewTextBoxColumn.ReadOnly = True
        Me.DepositDataGridViewTextBoxColumn.Width = 125
        '
        'PremiumDataGridViewTextBoxColumn
        '
        Me.PremiumDataGridViewTextBoxColumn.DataPropertyName = "premium"
        Me.PremiumDataGridViewTextBoxColumn.HeaderText = "Premium"
        Me.PremiumDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PremiumDataGridViewTextBoxColumn.Name = "PremiumDataGridViewTextBoxColumn"
        Me.PremiumDataGridViewTextBoxColumn.ReadOnly = True
        Me.PremiumDataGridViewTextBoxColumn.Width = 125
        '
        'ServiceChargeDataGridViewTextBoxColumn
        '
        Me.ServiceChargeDataGridViewTextBoxColumn.DataPropertyName = "serviceCharge"
        Me.ServiceChargeDataGridViewTextBoxColumn.HeaderText = "ServiceCharge"
        Me.ServiceChargeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ServiceChargeDataGridViewTextBoxColumn.Name = "ServiceChargeDataGridViewTextBoxColumn"
        Me.ServiceChargeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ServiceChargeDataGridViewTextBoxColumn.Width = 135
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn.Width = 125
        '
        'DescriDataGridViewTextBoxColumn
        '
        Me.DescriDataGridViewTextBoxColumn.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.DescriDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DescriDataGridViewTextBoxColumn.Name = "DescriDataGridViewTextBoxColumn"
        Me.DescriDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriDataGridViewTextBoxColumn.Width = 125
        '
        'YDXQBindingSource
        '
        Me.YDXQBindingSource.DataMember = "YDXQ"
        Me.YDXQBindingSource.DataSource = Me.ECar2011DataSet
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
        'DataTable7TableAdapter
        '
        Me.DataTable7TableAdapter.ClearBeforeFill = True
        '
        'frmYDXQ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1555, 1057)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TSBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmYDXQ"
        Me.ShowIcon = False
        Me.Text = "Booking"
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TSBindingNavigator.ResumeLayout(False)
        Me.TSBindingNavigator.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable7BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YDXQBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents ToolStripButton7 As ToolStripButton
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripButton9 As ToolStripButton
    Friend WithEvents YZHSIDTextBox As TextBox
    Friend WithEvents FYDIDTextBox As TextBox
    Friend WithEvents FixIDTextBox As TextBox
    Friend WithEvents RepairShopNameComboBox As ComboBox
    Friend WithEvents DateOffDateTimePicker As DateTimePicker
    Friend WithEvents DateOnDateTimePicker As DateTimePicker
    Friend WithEvents FixNameTextBox As TextBox
    Friend WithEvents EmployeeNameComboBox As ComboBox
    Friend WithEvents StatusTextBox As TextBox
    Friend WithEvents BHTextBox As TextBox
    Friend WithEvents SNComboBox As ComboBox
    Friend WithEvents FeeFixTextBox As TextBox
    Friend WithEvents DescrTextBox As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents ECar2011DataSet As eCar2011DataSet
    Friend WithEvents YDXQBindingSource As BindingSource
    Friend WithEvents TableAdapterManager As eCar2011DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataTable7BindingSource As BindingSource
    Friend WithEvents DataTable7TableAdapter As eCar2011DataSetTableAdapters.DataTable7TableAdapter
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents SerialNumberTextBox As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents OrderidDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StartTimeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RepairShopNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents VehicleName As DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DaysDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PaymentTimeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AmountMoneyDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DepositDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PremiumDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ServiceChargeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TextBox11 As TextBox
End Class
