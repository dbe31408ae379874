<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCus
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
        Me.components = New System.ComponentModel.Container()
        Dim DescriptioLabel As System.Windows.Forms.Label
        Dim MDateLabel As System.Windows.Forms.Label
        Dim BDateLabel As System.Windows.Forms.Label
        Dim RShopLabel As System.Windows.Forms.Label
        Dim AgeLabel As System.Windows.Forms.Label
        Dim ContractLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim ShenHeLabel As System.Windows.Forms.Label
        Dim DPhoneLabel As System.Windows.Forms.Label
        Dim MyTypeLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim LicenceLabel As System.Windows.Forms.Label
        Dim CustomerNameLabel As System.Windows.Forms.Label
        Dim CustomerNumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCus))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet1 = New eCar2011.eCar2011DataSet1()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DescriptioTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.MDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ShenHeComboBox = New System.Windows.Forms.ComboBox()
        Me.RShopComboBox = New System.Windows.Forms.ComboBox()
        Me.AgeDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ContractTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.MyTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.DPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.LicenceTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerNameTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerNumberTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.YSIDTextBox = New System.Windows.Forms.TextBox()
        Me.JFIDTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShenHe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LJGLS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Customer3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet12 = New eCar2011.eCar2011DataSet1()
        Me.CusCLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerTableAdapter = New eCar2011.eCar2011DataSet1TableAdapters.CustomerTableAdapter()
        Me.TableAdapterManager = New eCar2011.eCar2011DataSet1TableAdapters.TableAdapterManager()
        Me.CusCLTableAdapter1 = New eCar2011.eCar2011DataSet1TableAdapters.CusCLTableAdapter()
        Me.ECar2011DataSet11 = New eCar2011.eCar2011DataSet1()
        Me.Customer3TableAdapter = New eCar2011.eCar2011DataSet1TableAdapters.Customer3TableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        DescriptioLabel = New System.Windows.Forms.Label()
        MDateLabel = New System.Windows.Forms.Label()
        BDateLabel = New System.Windows.Forms.Label()
        RShopLabel = New System.Windows.Forms.Label()
        AgeLabel = New System.Windows.Forms.Label()
        ContractLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        ShenHeLabel = New System.Windows.Forms.Label()
        DPhoneLabel = New System.Windows.Forms.Label()
        MyTypeLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        LicenceLabel = New System.Windows.Forms.Label()
        CustomerNameLabel = New System.Windows.Forms.Label()
        CustomerNumberLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.CustomerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Customer3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CusCLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DescriptioLabel
        '
        DescriptioLabel.AutoSize = True
        DescriptioLabel.Location = New System.Drawing.Point(117, 316)
        DescriptioLabel.Name = "DescriptioLabel"
        DescriptioLabel.Size = New System.Drawing.Size(31, 15)
        DescriptioLabel.TabIndex = 206
        DescriptioLabel.Text = "备注"
        '
        'MDateLabel
        '
        MDateLabel.AutoSize = True
        MDateLabel.Location = New System.Drawing.Point(410, 178)
        MDateLabel.Name = "MDateLabel"
        MDateLabel.Size = New System.Drawing.Size(55, 15)
        MDateLabel.TabIndex = 204
        MDateLabel.Text = "到期时间"
        '
        'BDateLabel
        '
        BDateLabel.AutoSize = True
        BDateLabel.Location = New System.Drawing.Point(410, 84)
        BDateLabel.Name = "BDateLabel"
        BDateLabel.Size = New System.Drawing.Size(55, 15)
        BDateLabel.TabIndex = 202
        BDateLabel.Text = "录入日期"
        '
        'RShopLabel
        '
        RShopLabel.AutoSize = True
        RShopLabel.Location = New System.Drawing.Point(117, 143)
        RShopLabel.Name = "RShopLabel"
        RShopLabel.Size = New System.Drawing.Size(31, 15)
        RShopLabel.TabIndex = 198
        RShopLabel.Text = "城市"
        '
        'AgeLabel
        '
        AgeLabel.AutoSize = True
        AgeLabel.Location = New System.Drawing.Point(93, 85)
        AgeLabel.Name = "AgeLabel"
        AgeLabel.Size = New System.Drawing.Size(55, 15)
        AgeLabel.TabIndex = 195
        AgeLabel.Text = "出生日期"
        '
        'ContractLabel
        '
        ContractLabel.AutoSize = True
        ContractLabel.Location = New System.Drawing.Point(93, 52)
        ContractLabel.Name = "ContractLabel"
        ContractLabel.Size = New System.Drawing.Size(55, 15)
        ContractLabel.TabIndex = 190
        ContractLabel.Text = "客户名称"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(117, 113)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(31, 15)
        AddressLabel.TabIndex = 189
        AddressLabel.Text = "地址"
        '
        'ShenHeLabel
        '
        ShenHeLabel.AutoSize = True
        ShenHeLabel.Location = New System.Drawing.Point(434, 142)
        ShenHeLabel.Name = "ShenHeLabel"
        ShenHeLabel.Size = New System.Drawing.Size(31, 15)
        ShenHeLabel.TabIndex = 188
        ShenHeLabel.Text = "省份"
        '
        'DPhoneLabel
        '
        DPhoneLabel.AutoSize = True
        DPhoneLabel.Location = New System.Drawing.Point(434, 205)
        DPhoneLabel.Name = "DPhoneLabel"
        DPhoneLabel.Size = New System.Drawing.Size(31, 15)
        DPhoneLabel.TabIndex = 183
        DPhoneLabel.Text = "手机"
        '
        'MyTypeLabel
        '
        MyTypeLabel.AutoSize = True
        MyTypeLabel.Location = New System.Drawing.Point(373, 20)
        MyTypeLabel.Name = "MyTypeLabel"
        MyTypeLabel.Size = New System.Drawing.Size(90, 15)
        MyTypeLabel.TabIndex = 182
        MyTypeLabel.Text = "Customer Type"
        MyTypeLabel.Visible = False
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(105, 235)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(43, 15)
        EmailLabel.TabIndex = 180
        EmailLabel.Text = "E-mail"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(117, 207)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(31, 15)
        PhoneLabel.TabIndex = 178
        PhoneLabel.Text = "电话"
        '
        'LicenceLabel
        '
        LicenceLabel.AutoSize = True
        LicenceLabel.Location = New System.Drawing.Point(105, 178)
        LicenceLabel.Name = "LicenceLabel"
        LicenceLabel.Size = New System.Drawing.Size(43, 15)
        LicenceLabel.TabIndex = 175
        LicenceLabel.Text = "驾驶证"
        '
        'CustomerNameLabel
        '
        CustomerNameLabel.AutoSize = True
        CustomerNameLabel.Location = New System.Drawing.Point(422, 52)
        CustomerNameLabel.Name = "CustomerNameLabel"
        CustomerNameLabel.Size = New System.Drawing.Size(43, 15)
        CustomerNameLabel.TabIndex = 174
        CustomerNameLabel.Text = "联系人"
        CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CustomerNumberLabel
        '
        CustomerNumberLabel.AutoSize = True
        CustomerNumberLabel.Location = New System.Drawing.Point(93, 20)
        CustomerNumberLabel.Name = "CustomerNumberLabel"
        CustomerNumberLabel.Size = New System.Drawing.Size(55, 15)
        CustomerNumberLabel.TabIndex = 171
        CustomerNumberLabel.Text = "客户编号"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton12, Me.ToolStripButton3, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1164, 46)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"全部", "客户编号", "客户名称", "联系人", "城市", "省份", "手机", "电话", "驾驶证"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(140, 46)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(93, 46)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(93, 0)
        '
        'ImageList2
        '
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(255, 200)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.CustomerBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Left
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 46)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(61, 672)
        Me.BindingNavigator1.TabIndex = 8
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "Customer"
        Me.CustomerBindingSource.DataSource = Me.ECar2011DataSet1
        '
        'ECar2011DataSet1
        '
        Me.ECar2011DataSet1.DataSetName = "eCar2011DataSet1"
        Me.ECar2011DataSet1.EnforceConstraints = False
        Me.ECar2011DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(58, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(58, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(58, 6)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(58, 6)
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainer1.Location = New System.Drawing.Point(61, 46)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DescriptioTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CustomerIDTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(DescriptioLabel)
        Me.SplitContainer1.Panel1.Controls.Add(MDateLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MDateDateTimePicker)
        Me.SplitContainer1.Panel1.Controls.Add(BDateLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BDateDateTimePicker)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ShenHeComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.RShopComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(RShopLabel)
        Me.SplitContainer1.Panel1.Controls.Add(AgeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AgeDateTimePicker)
        Me.SplitContainer1.Panel1.Controls.Add(ContractLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ContractTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(AddressLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AddressTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(ShenHeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MyTypeComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(DPhoneLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DPhoneTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(MyTypeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(EmailLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.EmailTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(PhoneLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PhoneTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(LicenceLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LicenceTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(CustomerNameLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CustomerNameTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(CustomerNumberLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CustomerNumberTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.YSIDTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.JFIDTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.StatusTextBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.CustomerDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(1103, 672)
        Me.SplitContainer1.SplitterDistance = 402
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 9
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(652, 14)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 30)
        Me.Button6.TabIndex = 241
        Me.Button6.Text = "打印"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "LJGLS1", True))
        Me.TextBox2.Location = New System.Drawing.Point(477, 267)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(154, 21)
        Me.TextBox2.TabIndex = 240
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(434, 270)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 15)
        Me.Label1.TabIndex = 237
        Me.Label1.Text = "卡号"
        '
        'DescriptioTextBox
        '
        Me.DescriptioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "Descriptio", True))
        Me.DescriptioTextBox.Location = New System.Drawing.Point(162, 298)
        Me.DescriptioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DescriptioTextBox.Multiline = True
        Me.DescriptioTextBox.Name = "DescriptioTextBox"
        Me.DescriptioTextBox.Size = New System.Drawing.Size(469, 55)
        Me.DescriptioTextBox.TabIndex = 13
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "Sex", True))
        Me.ComboBox1.DisplayMember = "RepairShopName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Visa", "MasterCard", "American Express", "Discover Card"})
        Me.ComboBox1.Location = New System.Drawing.Point(162, 266)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(177, 23)
        Me.ComboBox1.TabIndex = 238
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(81, 269)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 236
        Me.Label4.Text = "信用卡类型"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(493, 311)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(59, 24)
        Me.Button5.TabIndex = 215
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "CustomerID", True))
        Me.CustomerIDTextBox.Location = New System.Drawing.Point(409, 313)
        Me.CustomerIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.Size = New System.Drawing.Size(35, 21)
        Me.CustomerIDTextBox.TabIndex = 213
        '
        'MDateDateTimePicker
        '
        Me.MDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "MDate", True))
        Me.MDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.MDateDateTimePicker.Location = New System.Drawing.Point(477, 175)
        Me.MDateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MDateDateTimePicker.Name = "MDateDateTimePicker"
        Me.MDateDateTimePicker.Size = New System.Drawing.Size(154, 21)
        Me.MDateDateTimePicker.TabIndex = 9
        '
        'BDateDateTimePicker
        '
        Me.BDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "BDate", True))
        Me.BDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BDateDateTimePicker.Location = New System.Drawing.Point(477, 81)
        Me.BDateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BDateDateTimePicker.Name = "BDateDateTimePicker"
        Me.BDateDateTimePicker.Size = New System.Drawing.Size(154, 21)
        Me.BDateDateTimePicker.TabIndex = 4
        '
        'ShenHeComboBox
        '
        Me.ShenHeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "ShenHe", True))
        Me.ShenHeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ShenHeComboBox.FormattingEnabled = True
        Me.ShenHeComboBox.Location = New System.Drawing.Point(477, 139)
        Me.ShenHeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ShenHeComboBox.Name = "ShenHeComboBox"
        Me.ShenHeComboBox.Size = New System.Drawing.Size(154, 23)
        Me.ShenHeComboBox.TabIndex = 7
        '
        'RShopComboBox
        '
        Me.RShopComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "RShop", True))
        Me.RShopComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RShopComboBox.FormattingEnabled = True
        Me.RShopComboBox.Location = New System.Drawing.Point(162, 137)
        Me.RShopComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RShopComboBox.Name = "RShopComboBox"
        Me.RShopComboBox.Size = New System.Drawing.Size(177, 30)
        Me.RShopComboBox.TabIndex = 6
        '
        'AgeDateTimePicker
        '
        Me.AgeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomerBindingSource, "Age", True))
        Me.AgeDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.AgeDateTimePicker.Location = New System.Drawing.Point(162, 81)
        Me.AgeDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AgeDateTimePicker.Name = "AgeDateTimePicker"
        Me.AgeDateTimePicker.Size = New System.Drawing.Size(177, 21)
        Me.AgeDateTimePicker.TabIndex = 3
        '
        'ContractTextBox
        '
        Me.ContractTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "Contract", True))
        Me.ContractTextBox.Location = New System.Drawing.Point(162, 49)
        Me.ContractTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ContractTextBox.Name = "ContractTextBox"
        Me.ContractTextBox.Size = New System.Drawing.Size(177, 21)
        Me.ContractTextBox.TabIndex = 1
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(162, 110)
        Me.AddressTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(469, 21)
        Me.AddressTextBox.TabIndex = 5
        '
        'MyTypeComboBox
        '
        Me.MyTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "MyType", True))
        Me.MyTypeComboBox.FormattingEnabled = True
        Me.MyTypeComboBox.Location = New System.Drawing.Point(477, 19)
        Me.MyTypeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MyTypeComboBox.Name = "MyTypeComboBox"
        Me.MyTypeComboBox.Size = New System.Drawing.Size(154, 23)
        Me.MyTypeComboBox.TabIndex = 185
        Me.MyTypeComboBox.Visible = False
        '
        'DPhoneTextBox
        '
        Me.DPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "DPhone", True))
        Me.DPhoneTextBox.Location = New System.Drawing.Point(477, 204)
        Me.DPhoneTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DPhoneTextBox.Name = "DPhoneTextBox"
        Me.DPhoneTextBox.Size = New System.Drawing.Size(154, 21)
        Me.DPhoneTextBox.TabIndex = 11
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(162, 235)
        Me.EmailTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(177, 21)
        Me.EmailTextBox.TabIndex = 12
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(162, 204)
        Me.PhoneTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(177, 21)
        Me.PhoneTextBox.TabIndex = 10
        '
        'LicenceTextBox
        '
        Me.LicenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "Licence", True))
        Me.LicenceTextBox.Location = New System.Drawing.Point(162, 175)
        Me.LicenceTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LicenceTextBox.Name = "LicenceTextBox"
        Me.LicenceTextBox.Size = New System.Drawing.Size(177, 21)
        Me.LicenceTextBox.TabIndex = 8
        '
        'CustomerNameTextBox
        '
        Me.CustomerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "CustomerName", True))
        Me.CustomerNameTextBox.Location = New System.Drawing.Point(477, 49)
        Me.CustomerNameTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CustomerNameTextBox.Name = "CustomerNameTextBox"
        Me.CustomerNameTextBox.Size = New System.Drawing.Size(154, 21)
        Me.CustomerNameTextBox.TabIndex = 2
        '
        'CustomerNumberTextBox
        '
        Me.CustomerNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "CustomerNumber", True))
        Me.CustomerNumberTextBox.Location = New System.Drawing.Point(162, 19)
        Me.CustomerNumberTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CustomerNumberTextBox.Name = "CustomerNumberTextBox"
        Me.CustomerNumberTextBox.Size = New System.Drawing.Size(177, 21)
        Me.CustomerNumberTextBox.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(523, 365)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 30)
        Me.Button3.TabIndex = 172
        Me.Button3.Text = "离开"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(417, 365)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 30)
        Me.Button4.TabIndex = 170
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(523, 362)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 30)
        Me.Button2.TabIndex = 169
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(417, 361)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 30)
        Me.Button1.TabIndex = 168
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(573, 274)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 15)
        Me.Label3.TabIndex = 212
        Me.Label3.Text = "Label3"
        '
        'YSIDTextBox
        '
        Me.YSIDTextBox.Location = New System.Drawing.Point(409, 313)
        Me.YSIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.YSIDTextBox.Name = "YSIDTextBox"
        Me.YSIDTextBox.Size = New System.Drawing.Size(35, 21)
        Me.YSIDTextBox.TabIndex = 210
        '
        'JFIDTextBox
        '
        Me.JFIDTextBox.Location = New System.Drawing.Point(409, 313)
        Me.JFIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.JFIDTextBox.Name = "JFIDTextBox"
        Me.JFIDTextBox.Size = New System.Drawing.Size(39, 21)
        Me.JFIDTextBox.TabIndex = 211
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(413, 313)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(35, 21)
        Me.TextBox1.TabIndex = 209
        Me.TextBox1.Text = "0"
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(409, 313)
        Me.StatusTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(39, 21)
        Me.StatusTextBox.TabIndex = 187
        '
        'CustomerDataGridView
        '
        Me.CustomerDataGridView.AllowUserToAddRows = False
        Me.CustomerDataGridView.AllowUserToDeleteRows = False
        Me.CustomerDataGridView.AutoGenerateColumns = False
        Me.CustomerDataGridView.CausesValidation = False
        Me.CustomerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn47, Me.ShenHe, Me.DataGridViewTextBoxColumn3, Me.MDate, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn8, Me.Sex, Me.LJGLS, Me.DataGridViewTextBoxColumn20})
        Me.CustomerDataGridView.DataSource = Me.CustomerBindingSource
        Me.CustomerDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomerDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CustomerDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CustomerDataGridView.Name = "CustomerDataGridView"
        Me.CustomerDataGridView.ReadOnly = True
        Me.CustomerDataGridView.RowHeadersWidth = 51
        Me.CustomerDataGridView.RowTemplate.Height = 23
        Me.CustomerDataGridView.Size = New System.Drawing.Size(1103, 265)
        Me.CustomerDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "CustomerNumber"
        Me.DataGridViewTextBoxColumn21.HeaderText = "客户编号"
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 165
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Contract"
        Me.DataGridViewTextBoxColumn18.HeaderText = "客户名称"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 125
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CustomerName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "联系人"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 125
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Age"
        Me.DataGridViewTextBoxColumn32.HeaderText = "出生日期"
        Me.DataGridViewTextBoxColumn32.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 125
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "BDate"
        Me.DataGridViewTextBoxColumn44.HeaderText = "录入时间"
        Me.DataGridViewTextBoxColumn44.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 155
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn5.HeaderText = "地址"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "RShop"
        Me.DataGridViewTextBoxColumn47.HeaderText = "城市"
        Me.DataGridViewTextBoxColumn47.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 125
        '
        'ShenHe
        '
        Me.ShenHe.DataPropertyName = "ShenHe"
        Me.ShenHe.HeaderText = "省份"
        Me.ShenHe.MinimumWidth = 6
        Me.ShenHe.Name = "ShenHe"
        Me.ShenHe.ReadOnly = True
        Me.ShenHe.Width = 125
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Licence"
        Me.DataGridViewTextBoxColumn3.HeaderText = "驾驶证"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 155
        '
        'MDate
        '
        Me.MDate.DataPropertyName = "MDate"
        Me.MDate.HeaderText = "到期时间"
        Me.MDate.MinimumWidth = 6
        Me.MDate.Name = "MDate"
        Me.MDate.ReadOnly = True
        Me.MDate.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn7.HeaderText = "电话"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 125
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "DPhone"
        Me.DataGridViewTextBoxColumn14.HeaderText = "手机"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 125
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 125
        '
        'Sex
        '
        Me.Sex.DataPropertyName = "Sex"
        Me.Sex.HeaderText = "信用卡类型"
        Me.Sex.MaxInputLength = 80
        Me.Sex.Name = "Sex"
        Me.Sex.ReadOnly = True
        Me.Sex.Width = 130
        '
        'LJGLS
        '
        Me.LJGLS.DataPropertyName = "LJGLS1"
        Me.LJGLS.HeaderText = "卡号"
        Me.LJGLS.Name = "LJGLS"
        Me.LJGLS.ReadOnly = True
        Me.LJGLS.Width = 130
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Descriptio"
        Me.DataGridViewTextBoxColumn20.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn20.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 225
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Customer3BindingSource
        '
        Me.Customer3BindingSource.DataMember = "Customer3"
        Me.Customer3BindingSource.DataSource = Me.ECar2011DataSet12
        '
        'ECar2011DataSet12
        '
        Me.ECar2011DataSet12.DataSetName = "eCar2011DataSet1"
        Me.ECar2011DataSet12.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CusCLBindingSource
        '
        Me.CusCLBindingSource.DataMember = "CusCL"
        Me.CusCLBindingSource.DataSource = Me.ECar2011DataSet1
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Agreement1TableAdapter = Nothing
        Me.TableAdapterManager.Agreement2TableAdapter = Nothing
        Me.TableAdapterManager.Agreement3TableAdapter = Nothing
        Me.TableAdapterManager.Agreement4TableAdapter = Nothing
        Me.TableAdapterManager.Agreement5TableAdapter = Nothing
        Me.TableAdapterManager.AgreementTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CusCLTableAdapter = Nothing
        Me.TableAdapterManager.CustomerTableAdapter = Me.CustomerTableAdapter
        Me.TableAdapterManager.HCJLTableAdapter = Nothing
        Me.TableAdapterManager.ReservationTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = eCar2011.eCar2011DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VehicleItemTableAdapter = Nothing
        Me.TableAdapterManager.YHDLJLTableAdapter = Nothing
        '
        'CusCLTableAdapter1
        '
        Me.CusCLTableAdapter1.ClearBeforeFill = True
        '
        'ECar2011DataSet11
        '
        Me.ECar2011DataSet11.DataSetName = "eCar2011DataSet1"
        Me.ECar2011DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Customer3TableAdapter
        '
        Me.Customer3TableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._32
        Me.PictureBox1.Location = New System.Drawing.Point(558, 316)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 20)
        Me.PictureBox1.TabIndex = 216
        Me.PictureBox1.TabStop = False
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
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.Enabled = False
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton12.Text = "打印"
        Me.ToolStripButton12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton12.ToolTipText = "Print"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton3.Text = "导出"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton3.ToolTipText = "Export"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Enabled = False
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton8.Text = "删除"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'frmCus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1164, 718)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmCus"
        Me.ShowIcon = False
        Me.Text = "客户信息"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.CustomerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Customer3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CusCLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ECar2011DataSet1 As eCar2011.eCar2011DataSet1
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As eCar2011.eCar2011DataSet1TableAdapters.CustomerTableAdapter
    Friend WithEvents TableAdapterManager As eCar2011.eCar2011DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CusCLTableAdapter1 As eCar2011.eCar2011DataSet1TableAdapters.CusCLTableAdapter
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents CusCLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ECar2011DataSet11 As eCar2011.eCar2011DataSet1
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Customer3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ECar2011DataSet12 As eCar2011.eCar2011DataSet1
    Friend WithEvents Customer3TableAdapter As eCar2011.eCar2011DataSet1TableAdapters.Customer3TableAdapter
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YSIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JFIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ShenHeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RShopComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AgeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ContractTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MyTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CustomerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShenHe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LJGLS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
