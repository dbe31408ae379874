<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployeeModify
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
        Dim EmployeeNameLabel As System.Windows.Forms.Label
        Dim SexLabel As System.Windows.Forms.Label
        Dim AgeLabel As System.Windows.Forms.Label
        Dim PosiLabel As System.Windows.Forms.Label
        Dim LicenseLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim PyTimeLabel As System.Windows.Forms.Label
        Dim DegreenLabel As System.Windows.Forms.Label
        Dim ETypeLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        EmployeeNameLabel = New System.Windows.Forms.Label()
        SexLabel = New System.Windows.Forms.Label()
        AgeLabel = New System.Windows.Forms.Label()
        PosiLabel = New System.Windows.Forms.Label()
        LicenseLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        PyTimeLabel = New System.Windows.Forms.Label()
        DegreenLabel = New System.Windows.Forms.Label()
        ETypeLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        Me.EmployeeNameTextBox = New System.Windows.Forms.TextBox()
        Me.SexTextBox = New System.Windows.Forms.TextBox()
        Me.AgeTextBox = New System.Windows.Forms.TextBox()
        Me.PosiTextBox = New System.Windows.Forms.TextBox()
        Me.LicenseTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.PyTimeDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DegreenTextBox = New System.Windows.Forms.TextBox()
        Me.ETypeTextBox = New System.Windows.Forms.TextBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'EmployeeNameLabel
        '
        EmployeeNameLabel.AutoSize = True
        EmployeeNameLabel.Location = New System.Drawing.Point(14, 23)
        EmployeeNameLabel.Name = "EmployeeNameLabel"
        EmployeeNameLabel.Size = New System.Drawing.Size(68, 17)
        EmployeeNameLabel.TabIndex = 100
        EmployeeNameLabel.Text = "员工姓名"
        '
        'SexLabel
        '
        SexLabel.AutoSize = True
        SexLabel.Location = New System.Drawing.Point(304, 23)
        SexLabel.Name = "SexLabel"
        SexLabel.Size = New System.Drawing.Size(68, 17)
        SexLabel.TabIndex = 101
        SexLabel.Text = "性别"
        '
        'AgeLabel
        '
        AgeLabel.AutoSize = True
        AgeLabel.Location = New System.Drawing.Point(14, 61)
        AgeLabel.Name = "AgeLabel"
        AgeLabel.Size = New System.Drawing.Size(68, 17)
        AgeLabel.TabIndex = 102
        AgeLabel.Text = "出生日期"
        '
        'PosiLabel
        '
        PosiLabel.AutoSize = True
        PosiLabel.Location = New System.Drawing.Point(304, 61)
        PosiLabel.Name = "PosiLabel"
        PosiLabel.Size = New System.Drawing.Size(68, 17)
        PosiLabel.TabIndex = 103
        PosiLabel.Text = "网点"
        '
        'LicenseLabel
        '
        LicenseLabel.AutoSize = True
        LicenseLabel.Location = New System.Drawing.Point(14, 99)
        LicenseLabel.Name = "LicenseLabel"
        LicenseLabel.Size = New System.Drawing.Size(68, 17)
        LicenseLabel.TabIndex = 104
        LicenseLabel.Text = "身份证"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(304, 99)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(68, 17)
        PhoneLabel.TabIndex = 105
        PhoneLabel.Text = "手机"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(14, 137)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(68, 17)
        AddressLabel.TabIndex = 106
        AddressLabel.Text = "地址"
        '
        'PyTimeLabel
        '
        PyTimeLabel.AutoSize = True
        PyTimeLabel.Location = New System.Drawing.Point(304, 137)
        PyTimeLabel.Name = "PyTimeLabel"
        PyTimeLabel.Size = New System.Drawing.Size(68, 17)
        PyTimeLabel.TabIndex = 107
        PyTimeLabel.Text = "入职日期"
        '
        'DegreenLabel
        '
        DegreenLabel.AutoSize = True
        DegreenLabel.Location = New System.Drawing.Point(14, 175)
        DegreenLabel.Name = "DegreenLabel"
        DegreenLabel.Size = New System.Drawing.Size(68, 17)
        DegreenLabel.TabIndex = 108
        DegreenLabel.Text = "Email"
        '
        'ETypeLabel
        '
        ETypeLabel.AutoSize = True
        ETypeLabel.Location = New System.Drawing.Point(304, 175)
        ETypeLabel.Name = "ETypeLabel"
        ETypeLabel.Size = New System.Drawing.Size(68, 17)
        ETypeLabel.TabIndex = 109
        ETypeLabel.Text = "紧急联系人"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(14, 213)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(68, 17)
        StatusLabel.TabIndex = 110
        StatusLabel.Text = "状态"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(304, 213)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(68, 17)
        DescriLabel.TabIndex = 111
        DescriLabel.Text = "备注"
        '
        'EmployeeNameTextBox
        '
        Me.EmployeeNameTextBox.Location = New System.Drawing.Point(100, 20)
        Me.EmployeeNameTextBox.Name = "EmployeeNameTextBox"
        Me.EmployeeNameTextBox.Size = New System.Drawing.Size(180, 23)
        Me.EmployeeNameTextBox.TabIndex = 0
        '
        'SexTextBox
        '
        Me.SexTextBox.Location = New System.Drawing.Point(390, 20)
        Me.SexTextBox.Name = "SexTextBox"
        Me.SexTextBox.Size = New System.Drawing.Size(180, 23)
        Me.SexTextBox.TabIndex = 1
        '
        'AgeTextBox
        '
        Me.AgeTextBox.Location = New System.Drawing.Point(100, 58)
        Me.AgeTextBox.Name = "AgeTextBox"
        Me.AgeTextBox.Size = New System.Drawing.Size(180, 23)
        Me.AgeTextBox.TabIndex = 2
        '
        'PosiTextBox
        '
        Me.PosiTextBox.Location = New System.Drawing.Point(390, 58)
        Me.PosiTextBox.Name = "PosiTextBox"
        Me.PosiTextBox.Size = New System.Drawing.Size(180, 23)
        Me.PosiTextBox.TabIndex = 3
        '
        'LicenseTextBox
        '
        Me.LicenseTextBox.Location = New System.Drawing.Point(100, 96)
        Me.LicenseTextBox.Name = "LicenseTextBox"
        Me.LicenseTextBox.Size = New System.Drawing.Size(180, 23)
        Me.LicenseTextBox.TabIndex = 4
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.Location = New System.Drawing.Point(390, 96)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(180, 23)
        Me.PhoneTextBox.TabIndex = 5
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(100, 134)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(180, 23)
        Me.AddressTextBox.TabIndex = 6
        '
        'PyTimeDateTimePicker
        '
        Me.PyTimeDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.PyTimeDateTimePicker.Location = New System.Drawing.Point(390, 134)
        Me.PyTimeDateTimePicker.Name = "PyTimeDateTimePicker"
        Me.PyTimeDateTimePicker.Size = New System.Drawing.Size(180, 23)
        Me.PyTimeDateTimePicker.TabIndex = 7
        '
        'DegreenTextBox
        '
        Me.DegreenTextBox.Location = New System.Drawing.Point(100, 172)
        Me.DegreenTextBox.Name = "DegreenTextBox"
        Me.DegreenTextBox.Size = New System.Drawing.Size(180, 23)
        Me.DegreenTextBox.TabIndex = 8
        '
        'ETypeTextBox
        '
        Me.ETypeTextBox.Location = New System.Drawing.Point(390, 172)
        Me.ETypeTextBox.Name = "ETypeTextBox"
        Me.ETypeTextBox.Size = New System.Drawing.Size(180, 23)
        Me.ETypeTextBox.TabIndex = 9
        '
        'StatusTextBox
        '
        Me.StatusTextBox.Location = New System.Drawing.Point(100, 210)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(180, 23)
        Me.StatusTextBox.TabIndex = 10
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(390, 210)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(180, 23)
        Me.DescriTextBox.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(380, 256)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 34)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(480, 256)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 34)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'frmEmployeeModify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 306)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "修改员工"
        Me.TopMost = True
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DescriTextBox)
        Me.Controls.Add(Me.StatusTextBox)
        Me.Controls.Add(Me.ETypeTextBox)
        Me.Controls.Add(Me.DegreenTextBox)
        Me.Controls.Add(Me.PyTimeDateTimePicker)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(Me.LicenseTextBox)
        Me.Controls.Add(Me.PosiTextBox)
        Me.Controls.Add(Me.AgeTextBox)
        Me.Controls.Add(Me.SexTextBox)
        Me.Controls.Add(Me.EmployeeNameTextBox)
        Me.Controls.Add(DescriLabel)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(ETypeLabel)
        Me.Controls.Add(DegreenLabel)
        Me.Controls.Add(PyTimeLabel)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(PhoneLabel)
        Me.Controls.Add(LicenseLabel)
        Me.Controls.Add(PosiLabel)
        Me.Controls.Add(AgeLabel)
        Me.Controls.Add(SexLabel)
        Me.Controls.Add(EmployeeNameLabel)
        Me.Name = "frmEmployeeModify"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EmployeeNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AgeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PosiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicenseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PyTimeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DegreenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ETypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
