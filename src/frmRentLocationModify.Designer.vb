<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRentLocationModify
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
        Dim RepairShopNameLabel As System.Windows.Forms.Label
        Dim LCodeLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim ContractLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        RepairShopNameLabel = New System.Windows.Forms.Label()
        LCodeLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        StateLabel = New System.Windows.Forms.Label()
        ZipLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        ContractLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        Me.RepairShopNameTextBox = New System.Windows.Forms.TextBox()
        Me.LCodeTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.ZipTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.ContractTextBox = New System.Windows.Forms.TextBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RepairShopBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.RepairShopTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.RepairShopTableAdapter()
        CType(Me.RepairShopBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RepairShopNameLabel
        '
        RepairShopNameLabel.AutoSize = True
        RepairShopNameLabel.Location = New System.Drawing.Point(14, 23)
        RepairShopNameLabel.Name = "RepairShopNameLabel"
        RepairShopNameLabel.Size = New System.Drawing.Size(68, 17)
        RepairShopNameLabel.TabIndex = 100
        RepairShopNameLabel.Text = "网点名称"
        '
        'LCodeLabel
        '
        LCodeLabel.AutoSize = True
        LCodeLabel.Location = New System.Drawing.Point(304, 23)
        LCodeLabel.Name = "LCodeLabel"
        LCodeLabel.Size = New System.Drawing.Size(68, 17)
        LCodeLabel.TabIndex = 101
        LCodeLabel.Text = "网点代码"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(14, 61)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(68, 17)
        AddressLabel.TabIndex = 102
        AddressLabel.Text = "地址"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(304, 61)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(68, 17)
        CityLabel.TabIndex = 103
        CityLabel.Text = "城市"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(14, 99)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(68, 17)
        StateLabel.TabIndex = 104
        StateLabel.Text = "省份"
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Location = New System.Drawing.Point(304, 99)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.Size = New System.Drawing.Size(68, 17)
        ZipLabel.TabIndex = 105
        ZipLabel.Text = "邮政编码"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(14, 137)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(68, 17)
        PhoneLabel.TabIndex = 106
        PhoneLabel.Text = "电话"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(304, 137)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(68, 17)
        FaxLabel.TabIndex = 107
        FaxLabel.Text = "传真"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(14, 175)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(68, 17)
        EmailLabel.TabIndex = 108
        EmailLabel.Text = "Email"
        '
        'ContractLabel
        '
        ContractLabel.AutoSize = True
        ContractLabel.Location = New System.Drawing.Point(304, 175)
        ContractLabel.Name = "ContractLabel"
        ContractLabel.Size = New System.Drawing.Size(68, 17)
        ContractLabel.TabIndex = 109
        ContractLabel.Text = "Contract"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(14, 213)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(68, 17)
        NotesLabel.TabIndex = 110
        NotesLabel.Text = "备注"
        '
        'RepairShopNameTextBox
        '
        Me.RepairShopNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "RepairShopName", True))
        Me.RepairShopNameTextBox.Location = New System.Drawing.Point(100, 20)
        Me.RepairShopNameTextBox.Name = "RepairShopNameTextBox"
        Me.RepairShopNameTextBox.Size = New System.Drawing.Size(180, 23)
        Me.RepairShopNameTextBox.TabIndex = 0
        '
        'LCodeTextBox
        '
        Me.LCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "LCode", True))
        Me.LCodeTextBox.Location = New System.Drawing.Point(390, 20)
        Me.LCodeTextBox.Name = "LCodeTextBox"
        Me.LCodeTextBox.Size = New System.Drawing.Size(180, 23)
        Me.LCodeTextBox.TabIndex = 1
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(100, 58)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(180, 23)
        Me.AddressTextBox.TabIndex = 2
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(390, 58)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(180, 23)
        Me.CityTextBox.TabIndex = 3
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(100, 96)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(180, 23)
        Me.StateTextBox.TabIndex = 4
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "Zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(390, 96)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(180, 23)
        Me.ZipTextBox.TabIndex = 5
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(100, 134)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(180, 23)
        Me.PhoneTextBox.TabIndex = 6
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(390, 134)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(180, 23)
        Me.FaxTextBox.TabIndex = 7
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(100, 172)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(180, 23)
        Me.EmailTextBox.TabIndex = 8
        '
        'ContractTextBox
        '
        Me.ContractTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "Contract", True))
        Me.ContractTextBox.Location = New System.Drawing.Point(390, 172)
        Me.ContractTextBox.Name = "ContractTextBox"
        Me.ContractTextBox.Size = New System.Drawing.Size(180, 23)
        Me.ContractTextBox.TabIndex = 9
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RepairShopBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(100, 210)
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(180, 23)
        Me.NotesTextBox.TabIndex = 10
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(380, 256)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 34)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(480, 256)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 34)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "关闭"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RepairShopBindingSource
        '
        Me.RepairShopBindingSource.DataMember = "RepairShop"
        Me.RepairShopBindingSource.DataSource = Me.ECar2011DataSet
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepairShopTableAdapter
        '
        Me.RepairShopTableAdapter.ClearBeforeFill = True
        '
        'frmRentLocationModify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 306)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.Text = "修改"
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.ContractTextBox)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.LCodeTextBox)
        Me.Controls.Add(Me.RepairShopNameTextBox)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(ContractLabel)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(PhoneLabel)
        Me.Controls.Add(ZipLabel)
        Me.Controls.Add(StateLabel)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(LCodeLabel)
        Me.Controls.Add(RepairShopNameLabel)
        Me.Name = "frmRentLocationModify"
        CType(Me.RepairShopBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RepairShopNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContractTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents RepairShopBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents RepairShopTableAdapter As eCar2011.eCar2011DataSetTableAdapters.RepairShopTableAdapter
End Class
