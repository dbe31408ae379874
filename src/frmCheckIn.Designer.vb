<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckIn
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
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.AgreementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgreementTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.InvoiceTableAdapter()
        Me.RefulOptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RefulOptionTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.RefulOptionTableAdapter()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable1TableAdapter = New eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ContractTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CustomerNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefulOptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AgreementBindingSource
        '
        Me.AgreementBindingSource.DataMember = "Agreement"
        Me.AgreementBindingSource.DataSource = Me.ECar2011DataSet
        '
        'AgreementTableAdapter
        '
        Me.AgreementTableAdapter.ClearBeforeFill = True
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.ECar2011DataSet
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'RefulOptionBindingSource
        '
        Me.RefulOptionBindingSource.DataMember = "RefulOption"
        Me.RefulOptionBindingSource.DataSource = Me.ECar2011DataSet
        '
        'RefulOptionTableAdapter
        '
        Me.RefulOptionTableAdapter.ClearBeforeFill = True
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.ECar2011DataSet
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "合同编号"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(112, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(220, 23)
        Me.TextBox1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(340, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "查询"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "合同编号"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "AgreementNr", True))
        Me.TextBox2.Location = New System.Drawing.Point(112, 50)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(220, 23)
        Me.TextBox2.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "状态"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "Status", True))
        Me.TextBox4.Location = New System.Drawing.Point(112, 78)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(220, 23)
        Me.TextBox4.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "客户名称"
        '
        'ContractTextBox
        '
        Me.ContractTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "FName", True))
        Me.ContractTextBox.Location = New System.Drawing.Point(112, 106)
        Me.ContractTextBox.Name = "ContractTextBox"
        Me.ContractTextBox.ReadOnly = True
        Me.ContractTextBox.Size = New System.Drawing.Size(220, 23)
        Me.ContractTextBox.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 137)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "联系人"
        '
        'CustomerNameTextBox
        '
        Me.CustomerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "LName", True))
        Me.CustomerNameTextBox.Location = New System.Drawing.Point(112, 134)
        Me.CustomerNameTextBox.Name = "CustomerNameTextBox"
        Me.CustomerNameTextBox.ReadOnly = True
        Me.CustomerNameTextBox.Size = New System.Drawing.Size(220, 23)
        Me.CustomerNameTextBox.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "地址"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(112, 162)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.ReadOnly = True
        Me.AddressTextBox.Size = New System.Drawing.Size(220, 23)
        Me.AddressTextBox.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "手机"
        '
        'DPhoneTextBox
        '
        Me.DPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "Cell", True))
        Me.DPhoneTextBox.Location = New System.Drawing.Point(112, 190)
        Me.DPhoneTextBox.Name = "DPhoneTextBox"
        Me.DPhoneTextBox.ReadOnly = True
        Me.DPhoneTextBox.Size = New System.Drawing.Size(220, 23)
        Me.DPhoneTextBox.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 221)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "品牌"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "VeBrand", True))
        Me.TextBox5.Location = New System.Drawing.Point(112, 218)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(220, 23)
        Me.TextBox5.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 249)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "型号"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "VeModel", True))
        Me.TextBox6.Location = New System.Drawing.Point(112, 246)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(220, 23)
        Me.TextBox6.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 277)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "车牌号"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "VePlateNr", True))
        Me.TextBox7.Location = New System.Drawing.Point(112, 274)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(220, 23)
        Me.TextBox7.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 305)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "取车时间"
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "PickupDate", True))
        Me.TextBox11.Location = New System.Drawing.Point(112, 302)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(220, 23)
        Me.TextBox11.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 333)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "约定还车时间"
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ReturnDate", True))
        Me.TextBox12.Location = New System.Drawing.Point(112, 330)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(220, 23)
        Me.TextBox12.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 361)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "还车时间"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CustomFormat = "yyyy-MM-dd HH:mm"
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(112, 358)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(220, 23)
        Me.DateTimePicker3.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 389)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "还车网点"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ReturnLocation", True))
        Me.ComboBox1.Location = New System.Drawing.Point(112, 386)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(220, 25)
        Me.ComboBox1.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(352, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "取车燃油"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "CheckoutFuel", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox8.Location = New System.Drawing.Point(452, 50)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(220, 23)
        Me.TextBox8.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(352, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "还车燃油"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(452, 78)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(220, 23)
        Me.TextBox10.TabIndex = 32
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(352, 109)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "油箱容量"
        '
        'TextBox62
        '
        Me.TextBox62.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "TankVol", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox62.Location = New System.Drawing.Point(452, 106)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(220, 23)
        Me.TextBox62.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(352, 137)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "燃料"
        '
        'TextBox64
        '
        Me.TextBox64.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "TypeEn", True))
        Me.TextBox64.Location = New System.Drawing.Point(452, 134)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(220, 23)
        Me.TextBox64.TabIndex = 36
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(352, 165)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "加油方式"
        '
        'TextBox25
        '
        Me.TextBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "RefuelOption", True))
        Me.TextBox25.Location = New System.Drawing.Point(452, 162)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(220, 23)
        Me.TextBox25.TabIndex = 38
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(352, 193)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "燃油价格"
        '
        'ComboBox6
        '
        Me.ComboBox6.DataSource = Me.RefulOptionBindingSource
        Me.ComboBox6.DisplayMember = "MC"
        Me.ComboBox6.Location = New System.Drawing.Point(452, 190)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(220, 25)
        Me.ComboBox6.TabIndex = 40
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(352, 221)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "汽油/柴油"
        '
        'TextBox61
        '
        Me.TextBox61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RefulOptionBindingSource, "GasPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox61.Location = New System.Drawing.Point(452, 218)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(105, 23)
        Me.TextBox61.TabIndex = 42
        '
        'TextBox60
        '
        Me.TextBox60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RefulOptionBindingSource, "Diesel", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox60.Location = New System.Drawing.Point(567, 218)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(105, 23)
        Me.TextBox60.TabIndex = 43
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(352, 249)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "取车里程"
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "Odometer", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox13.Location = New System.Drawing.Point(452, 246)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(220, 23)
        Me.TextBox13.TabIndex = 45
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(352, 277)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 46
        Me.Label23.Text = "还车里程"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(452, 274)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(220, 23)
        Me.TextBox14.TabIndex = 47
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(352, 305)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "免费里程/天"
        '
        'TextBox19
        '
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "FreeKperDay", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox19.Location = New System.Drawing.Point(452, 302)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(220, 23)
        Me.TextBox19.TabIndex = 49
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(352, 333)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "租期天数"
        '
        'TextBox20
        '
        Me.TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "Totaldays", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox20.Location = New System.Drawing.Point(452, 330)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(220, 23)
        Me.TextBox20.TabIndex = 51
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(352, 361)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "超里程费率"
        '
        'TextBox22
        '
        Me.TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ExMiR", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox22.Location = New System.Drawing.Point(452, 358)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(220, 23)
        Me.TextBox22.TabIndex = 53
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(352, 389)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 54
        Me.Label27.Text = "超时费率"
        '
        'TextBox21
        '
        Me.TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ExTiR", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox21.Location = New System.Drawing.Point(452, 386)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(220, 23)
        Me.TextBox21.TabIndex = 55
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(692, 53)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 56
        Me.Label28.Text = "超时(小时)"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(792, 50)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(60, 23)
        Me.TextBox43.TabIndex = 57
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(862, 50)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(150, 23)
        Me.TextBox15.TabIndex = 58
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(692, 81)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 59
        Me.Label29.Text = "缺油(1/12)"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(792, 78)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(60, 23)
        Me.TextBox44.TabIndex = 60
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(862, 78)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(150, 23)
        Me.TextBox16.TabIndex = 61
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(692, 109)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 62
        Me.Label31.Text = "超里程(公里)"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(792, 106)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(60, 23)
        Me.TextBox45.TabIndex = 63
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(862, 106)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(150, 23)
        Me.TextBox17.TabIndex = 64
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(692, 137)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 65
        Me.Label32.Text = "附加费用"
        '
        'TextBox33
        '
        Me.TextBox33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ChangesTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox33.Location = New System.Drawing.Point(792, 134)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(220, 23)
        Me.TextBox33.TabIndex = 66
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(692, 165)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "其它费用"
        '
        'TextBox34
        '
        Me.TextBox34.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "OtherCharges", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox34.Location = New System.Drawing.Point(792, 162)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(220, 23)
        Me.TextBox34.TabIndex = 68
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(692, 193)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 69
        Me.Label34.Text = "折扣"
        '
        'TextBox48
        '
        Me.TextBox48.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "DiscountTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox48.Location = New System.Drawing.Point(792, 190)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(220, 23)
        Me.TextBox48.TabIndex = 70
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(692, 221)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 71
        Me.Label35.Text = "税金"
        '
        'TextBox30
        '
        Me.TextBox30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "TaxTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox30.Location = New System.Drawing.Point(792, 218)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(220, 23)
        Me.TextBox30.TabIndex = 72
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(692, 249)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 73
        Me.Label36.Text = "原总计"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "InvoiceTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox9.Location = New System.Drawing.Point(792, 246)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(220, 23)
        Me.TextBox9.TabIndex = 74
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(692, 277)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 75
        Me.Label37.Text = "总计"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(792, 274)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(220, 23)
        Me.TextBox42.TabIndex = 76
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(692, 305)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 77
        Me.Label38.Text = "押金"
        '
        'TextBox35
        '
        Me.TextBox35.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "DepositAmount", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox35.Location = New System.Drawing.Point(792, 302)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(220, 23)
        Me.TextBox35.TabIndex = 78
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(692, 333)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 79
        Me.Label39.Text = "已付"
        '
        'TextBox41
        '
        Me.TextBox41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "AmountPaid", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox41.Location = New System.Drawing.Point(792, 330)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(220, 23)
        Me.TextBox41.TabIndex = 80
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(692, 361)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 81
        Me.Label40.Text = "未付"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(792, 358)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(220, 23)
        Me.TextBox40.TabIndex = 82
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(692, 389)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 83
        Me.Label41.Text = "付款单编号"
        '
        'Label30
        '
        Me.Label30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "InvoiceNr", True))
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(792, 389)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 84
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(792, 414)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(220, 23)
        Me.TextBox36.TabIndex = 85
        Me.TextBox36.Visible = False
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(792, 414)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(220, 23)
        Me.TextBox37.TabIndex = 86
        Me.TextBox37.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(792, 442)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 30)
        Me.Button2.TabIndex = 87
        Me.Button2.Text = "计算"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(882, 442)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 30)
        Me.Button3.TabIndex = 88
        Me.Button3.Text = "还车"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(972, 442)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 30)
        Me.Button4.TabIndex = 89
        Me.Button4.Text = "关闭"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'frmCheckIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 487)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "还车"
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ContractTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CustomerNameTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DPhoneTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Name = "frmCheckIn"
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefulOptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents AgreementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AgreementTableAdapter As eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceTableAdapter As eCar2011.eCar2011DataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents RefulOptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RefulOptionTableAdapter As eCar2011.eCar2011DataSetTableAdapters.RefulOptionTableAdapter
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ContractTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CustomerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
