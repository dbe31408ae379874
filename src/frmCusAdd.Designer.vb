<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCusAdd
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
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DescriptioTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.YSIDTextBox = New System.Windows.Forms.TextBox()
        Me.JFIDTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ECar2011DataSet1 = New eCar2011.eCar2011DataSet1()
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerTableAdapter = New eCar2011.eCar2011DataSet1TableAdapters.CustomerTableAdapter()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(409, 261)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(154, 21)
        Me.TextBox2.TabIndex = 286
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(366, 264)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 284
        Me.Label1.Text = "卡号"
        '
        'DescriptioTextBox
        '
        Me.DescriptioTextBox.Location = New System.Drawing.Point(94, 292)
        Me.DescriptioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DescriptioTextBox.Multiline = True
        Me.DescriptioTextBox.Name = "DescriptioTextBox"
        Me.DescriptioTextBox.Size = New System.Drawing.Size(469, 55)
        Me.DescriptioTextBox.TabIndex = 254
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "RepairShopName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Visa", "MasterCard", "American Express", "Discover Card"})
        Me.ComboBox1.Location = New System.Drawing.Point(94, 260)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(177, 20)
        Me.ComboBox1.TabIndex = 285
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 263)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 283
        Me.Label4.Text = "信用卡类型"
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "CustomerID", True))
        Me.CustomerIDTextBox.Location = New System.Drawing.Point(281, 310)
        Me.CustomerIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.Size = New System.Drawing.Size(35, 21)
        Me.CustomerIDTextBox.TabIndex = 280
        '
        'DescriptioLabel
        '
        DescriptioLabel.AutoSize = True
        DescriptioLabel.Location = New System.Drawing.Point(49, 310)
        DescriptioLabel.Name = "DescriptioLabel"
        DescriptioLabel.Size = New System.Drawing.Size(29, 12)
        DescriptioLabel.TabIndex = 275
        DescriptioLabel.Text = "备注"
        '
        'MDateLabel
        '
        MDateLabel.AutoSize = True
        MDateLabel.Location = New System.Drawing.Point(342, 172)
        MDateLabel.Name = "MDateLabel"
        MDateLabel.Size = New System.Drawing.Size(53, 12)
        MDateLabel.TabIndex = 274
        MDateLabel.Text = "到期时间"
        '
        'MDateDateTimePicker
        '
        Me.MDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.MDateDateTimePicker.Location = New System.Drawing.Point(409, 169)
        Me.MDateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MDateDateTimePicker.Name = "MDateDateTimePicker"
        Me.MDateDateTimePicker.Size = New System.Drawing.Size(154, 21)
        Me.MDateDateTimePicker.TabIndex = 250
        '
        'BDateLabel
        '
        BDateLabel.AutoSize = True
        BDateLabel.Location = New System.Drawing.Point(342, 78)
        BDateLabel.Name = "BDateLabel"
        BDateLabel.Size = New System.Drawing.Size(53, 12)
        BDateLabel.TabIndex = 273
        BDateLabel.Text = "录入日期"
        '
        'BDateDateTimePicker
        '
        Me.BDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BDateDateTimePicker.Location = New System.Drawing.Point(409, 75)
        Me.BDateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BDateDateTimePicker.Name = "BDateDateTimePicker"
        Me.BDateDateTimePicker.Size = New System.Drawing.Size(154, 21)
        Me.BDateDateTimePicker.TabIndex = 245
        '
        'ShenHeComboBox
        '
        Me.ShenHeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ShenHeComboBox.FormattingEnabled = True
        Me.ShenHeComboBox.Location = New System.Drawing.Point(409, 133)
        Me.ShenHeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ShenHeComboBox.Name = "ShenHeComboBox"
        Me.ShenHeComboBox.Size = New System.Drawing.Size(154, 23)
        Me.ShenHeComboBox.TabIndex = 248
        '
        'RShopComboBox
        '
        Me.RShopComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RShopComboBox.FormattingEnabled = True
        Me.RShopComboBox.Location = New System.Drawing.Point(94, 131)
        Me.RShopComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RShopComboBox.Name = "RShopComboBox"
        Me.RShopComboBox.Size = New System.Drawing.Size(177, 30)
        Me.RShopComboBox.TabIndex = 247
        '
        'RShopLabel
        '
        RShopLabel.AutoSize = True
        RShopLabel.Location = New System.Drawing.Point(49, 137)
        RShopLabel.Name = "RShopLabel"
        RShopLabel.Size = New System.Drawing.Size(29, 12)
        RShopLabel.TabIndex = 272
        RShopLabel.Text = "城市"
        '
        'AgeLabel
        '
        AgeLabel.AutoSize = True
        AgeLabel.Location = New System.Drawing.Point(25, 79)
        AgeLabel.Name = "AgeLabel"
        AgeLabel.Size = New System.Drawing.Size(53, 12)
        AgeLabel.TabIndex = 271
        AgeLabel.Text = "出生日期"
        '
        'AgeDateTimePicker
        '
        Me.AgeDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AgeDateTimePicker.Location = New System.Drawing.Point(94, 75)
        Me.AgeDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AgeDateTimePicker.Name = "AgeDateTimePicker"
        Me.AgeDateTimePicker.Size = New System.Drawing.Size(177, 21)
        Me.AgeDateTimePicker.TabIndex = 244
        '
        'ContractLabel
        '
        ContractLabel.AutoSize = True
        ContractLabel.Location = New System.Drawing.Point(25, 46)
        ContractLabel.Name = "ContractLabel"
        ContractLabel.Size = New System.Drawing.Size(53, 12)
        ContractLabel.TabIndex = 270
        ContractLabel.Text = "客户名称"
        '
        'ContractTextBox
        '
        Me.ContractTextBox.Location = New System.Drawing.Point(94, 43)
        Me.ContractTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ContractTextBox.Name = "ContractTextBox"
        Me.ContractTextBox.Size = New System.Drawing.Size(177, 21)
        Me.ContractTextBox.TabIndex = 242
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(49, 107)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(29, 12)
        AddressLabel.TabIndex = 269
        AddressLabel.Text = "地址"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(94, 104)
        Me.AddressTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(469, 21)
        Me.AddressTextBox.TabIndex = 246
        '
        'ShenHeLabel
        '
        ShenHeLabel.AutoSize = True
        ShenHeLabel.Location = New System.Drawing.Point(366, 136)
        ShenHeLabel.Name = "ShenHeLabel"
        ShenHeLabel.Size = New System.Drawing.Size(29, 12)
        ShenHeLabel.TabIndex = 268
        ShenHeLabel.Text = "省份"
        '
        'MyTypeComboBox
        '
        Me.MyTypeComboBox.FormattingEnabled = True
        Me.MyTypeComboBox.Location = New System.Drawing.Point(409, 13)
        Me.MyTypeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MyTypeComboBox.Name = "MyTypeComboBox"
        Me.MyTypeComboBox.Size = New System.Drawing.Size(154, 20)
        Me.MyTypeComboBox.TabIndex = 266
        Me.MyTypeComboBox.Visible = False
        '
        'DPhoneLabel
        '
        DPhoneLabel.AutoSize = True
        DPhoneLabel.Location = New System.Drawing.Point(366, 199)
        DPhoneLabel.Name = "DPhoneLabel"
        DPhoneLabel.Size = New System.Drawing.Size(29, 12)
        DPhoneLabel.TabIndex = 265
        DPhoneLabel.Text = "手机"
        '
        'DPhoneTextBox
        '
        Me.DPhoneTextBox.Location = New System.Drawing.Point(409, 198)
        Me.DPhoneTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DPhoneTextBox.Name = "DPhoneTextBox"
        Me.DPhoneTextBox.Size = New System.Drawing.Size(154, 21)
        Me.DPhoneTextBox.TabIndex = 252
        '
        'MyTypeLabel
        '
        MyTypeLabel.AutoSize = True
        MyTypeLabel.Location = New System.Drawing.Point(305, 14)
        MyTypeLabel.Name = "MyTypeLabel"
        MyTypeLabel.Size = New System.Drawing.Size(83, 12)
        MyTypeLabel.TabIndex = 264
        MyTypeLabel.Text = "Customer Type"
        MyTypeLabel.Visible = False
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(37, 229)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(41, 12)
        EmailLabel.TabIndex = 263
        EmailLabel.Text = "E-mail"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(94, 229)
        Me.EmailTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(177, 21)
        Me.EmailTextBox.TabIndex = 253
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(49, 201)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(29, 12)
        PhoneLabel.TabIndex = 262
        PhoneLabel.Text = "电话"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.Location = New System.Drawing.Point(94, 198)
        Me.PhoneTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(177, 21)
        Me.PhoneTextBox.TabIndex = 251
        '
        'LicenceLabel
        '
        LicenceLabel.AutoSize = True
        LicenceLabel.Location = New System.Drawing.Point(37, 172)
        LicenceLabel.Name = "LicenceLabel"
        LicenceLabel.Size = New System.Drawing.Size(41, 12)
        LicenceLabel.TabIndex = 261
        LicenceLabel.Text = "驾驶证"
        '
        'LicenceTextBox
        '
        Me.LicenceTextBox.Location = New System.Drawing.Point(94, 169)
        Me.LicenceTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LicenceTextBox.Name = "LicenceTextBox"
        Me.LicenceTextBox.Size = New System.Drawing.Size(177, 21)
        Me.LicenceTextBox.TabIndex = 249
        '
        'CustomerNameLabel
        '
        CustomerNameLabel.AutoSize = True
        CustomerNameLabel.Location = New System.Drawing.Point(354, 46)
        CustomerNameLabel.Name = "CustomerNameLabel"
        CustomerNameLabel.Size = New System.Drawing.Size(41, 12)
        CustomerNameLabel.TabIndex = 260
        CustomerNameLabel.Text = "联系人"
        CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CustomerNameTextBox
        '
        Me.CustomerNameTextBox.Location = New System.Drawing.Point(409, 43)
        Me.CustomerNameTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CustomerNameTextBox.Name = "CustomerNameTextBox"
        Me.CustomerNameTextBox.Size = New System.Drawing.Size(154, 21)
        Me.CustomerNameTextBox.TabIndex = 243
        '
        'CustomerNumberLabel
        '
        CustomerNumberLabel.AutoSize = True
        CustomerNumberLabel.Location = New System.Drawing.Point(25, 14)
        CustomerNumberLabel.Name = "CustomerNumberLabel"
        CustomerNumberLabel.Size = New System.Drawing.Size(53, 12)
        CustomerNumberLabel.TabIndex = 258
        CustomerNumberLabel.Text = "客户编号"
        '
        'CustomerNumberTextBox
        '
        Me.CustomerNumberTextBox.Location = New System.Drawing.Point(94, 13)
        Me.CustomerNumberTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CustomerNumberTextBox.Name = "CustomerNumberTextBox"
        Me.CustomerNumberTextBox.Size = New System.Drawing.Size(177, 21)
        Me.CustomerNumberTextBox.TabIndex = 241
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(455, 356)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 30)
        Me.Button2.TabIndex = 256
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(349, 355)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 30)
        Me.Button1.TabIndex = 255
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(505, 268)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 279
        Me.Label3.Text = "Label3"
        '
        'YSIDTextBox
        '
        Me.YSIDTextBox.Location = New System.Drawing.Point(341, 307)
        Me.YSIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.YSIDTextBox.Name = "YSIDTextBox"
        Me.YSIDTextBox.Size = New System.Drawing.Size(35, 21)
        Me.YSIDTextBox.TabIndex = 277
        '
        'JFIDTextBox
        '
        Me.JFIDTextBox.Location = New System.Drawing.Point(341, 307)
        Me.JFIDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.JFIDTextBox.Name = "JFIDTextBox"
        Me.JFIDTextBox.Size = New System.Drawing.Size(39, 21)
        Me.JFIDTextBox.TabIndex = 278
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(345, 307)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(35, 21)
        Me.TextBox1.TabIndex = 276
        Me.TextBox1.Text = "0"
        '
        'StatusTextBox
        '
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(341, 307)
        Me.StatusTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(39, 21)
        Me.StatusTextBox.TabIndex = 267
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.eCar2011.My.Resources.Resources._32
        Me.PictureBox1.Location = New System.Drawing.Point(490, 310)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 20)
        Me.PictureBox1.TabIndex = 282
        Me.PictureBox1.TabStop = False
        '
        'ECar2011DataSet1
        '
        Me.ECar2011DataSet1.DataSetName = "eCar2011DataSet1"
        Me.ECar2011DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "Customer"
        Me.CustomerBindingSource.DataSource = Me.ECar2011DataSet1
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmCusAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 394)
        Me.Controls.Add(Me.DescriptioTextBox)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CustomerIDTextBox)
        Me.Controls.Add(DescriptioLabel)
        Me.Controls.Add(MDateLabel)
        Me.Controls.Add(Me.MDateDateTimePicker)
        Me.Controls.Add(BDateLabel)
        Me.Controls.Add(Me.BDateDateTimePicker)
        Me.Controls.Add(Me.ShenHeComboBox)
        Me.Controls.Add(Me.RShopComboBox)
        Me.Controls.Add(RShopLabel)
        Me.Controls.Add(AgeLabel)
        Me.Controls.Add(Me.AgeDateTimePicker)
        Me.Controls.Add(ContractLabel)
        Me.Controls.Add(Me.ContractTextBox)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(ShenHeLabel)
        Me.Controls.Add(Me.MyTypeComboBox)
        Me.Controls.Add(DPhoneLabel)
        Me.Controls.Add(Me.DPhoneTextBox)
        Me.Controls.Add(MyTypeLabel)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(PhoneLabel)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(LicenceLabel)
        Me.Controls.Add(Me.LicenceTextBox)
        Me.Controls.Add(CustomerNameLabel)
        Me.Controls.Add(Me.CustomerNameTextBox)
        Me.Controls.Add(CustomerNumberLabel)
        Me.Controls.Add(Me.CustomerNumberTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.YSIDTextBox)
        Me.Controls.Add(Me.JFIDTextBox)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.StatusTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCusAdd"
        Me.ShowIcon = False
        Me.Text = "新增客户"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DescriptioTextBox As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents CustomerIDTextBox As TextBox
    Friend WithEvents MDateDateTimePicker As DateTimePicker
    Friend WithEvents BDateDateTimePicker As DateTimePicker
    Friend WithEvents ShenHeComboBox As ComboBox
    Friend WithEvents RShopComboBox As ComboBox
    Friend WithEvents AgeDateTimePicker As DateTimePicker
    Friend WithEvents ContractTextBox As TextBox
    Friend WithEvents AddressTextBox As TextBox
    Friend WithEvents MyTypeComboBox As ComboBox
    Friend WithEvents DPhoneTextBox As TextBox
    Friend WithEvents EmailTextBox As TextBox
    Friend WithEvents PhoneTextBox As TextBox
    Friend WithEvents LicenceTextBox As TextBox
    Friend WithEvents CustomerNameTextBox As TextBox
    Friend WithEvents CustomerNumberTextBox As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents YSIDTextBox As TextBox
    Friend WithEvents JFIDTextBox As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents StatusTextBox As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ECar2011DataSet1 As eCar2011DataSet1
    Friend WithEvents CustomerBindingSource As BindingSource
    Friend WithEvents CustomerTableAdapter As eCar2011DataSet1TableAdapters.CustomerTableAdapter
    Friend WithEvents ErrorProvider1 As ErrorProvider
End Class
