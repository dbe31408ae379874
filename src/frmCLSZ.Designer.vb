<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCLSZ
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
        Dim VehicleNameLabel As System.Windows.Forms.Label
        Dim DepositLabel As System.Windows.Forms.Label
        Dim DailyHireChargeLabel As System.Windows.Forms.Label
        Dim WeekHireChargeLabel As System.Windows.Forms.Label
        Dim MonthHireChargeLabel As System.Windows.Forms.Label
        Dim LimitLabel As System.Windows.Forms.Label
        Dim LimitWLabel As System.Windows.Forms.Label
        Dim LimitMLabel As System.Windows.Forms.Label
        Dim UnitPaiyLabel As System.Windows.Forms.Label
        Dim HourPaiyLabel As System.Windows.Forms.Label
        Dim DJFYLabel As System.Windows.Forms.Label
        Dim BXFYLabel As System.Windows.Forms.Label
        Dim SXFYLabel As System.Windows.Forms.Label
        Dim TypeEnLabel As System.Windows.Forms.Label
        Dim TankVolLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        VehicleNameLabel = New System.Windows.Forms.Label()
        DepositLabel = New System.Windows.Forms.Label()
        DailyHireChargeLabel = New System.Windows.Forms.Label()
        WeekHireChargeLabel = New System.Windows.Forms.Label()
        MonthHireChargeLabel = New System.Windows.Forms.Label()
        LimitLabel = New System.Windows.Forms.Label()
        LimitWLabel = New System.Windows.Forms.Label()
        LimitMLabel = New System.Windows.Forms.Label()
        UnitPaiyLabel = New System.Windows.Forms.Label()
        HourPaiyLabel = New System.Windows.Forms.Label()
        DJFYLabel = New System.Windows.Forms.Label()
        BXFYLabel = New System.Windows.Forms.Label()
        SXFYLabel = New System.Windows.Forms.Label()
        TypeEnLabel = New System.Windows.Forms.Label()
        TankVolLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.VehicleTypeNameTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.VehicleNameTextBox = New System.Windows.Forms.TextBox()
        Me.DepositTextBox = New System.Windows.Forms.TextBox()
        Me.DailyHireChargeTextBox = New System.Windows.Forms.TextBox()
        Me.WeekHireChargeTextBox = New System.Windows.Forms.TextBox()
        Me.MonthHireChargeTextBox = New System.Windows.Forms.TextBox()
        Me.LimitTextBox = New System.Windows.Forms.TextBox()
        Me.LimitWTextBox = New System.Windows.Forms.TextBox()
        Me.LimitMTextBox = New System.Windows.Forms.TextBox()
        Me.UnitPaiyTextBox = New System.Windows.Forms.TextBox()
        Me.HourPaiyTextBox = New System.Windows.Forms.TextBox()
        Me.DJFYTextBox = New System.Windows.Forms.TextBox()
        Me.BXFYTextBox = New System.Windows.Forms.TextBox()
        Me.SXFYTextBox = New System.Windows.Forms.TextBox()
        Me.TypeEnTextBox = New System.Windows.Forms.TextBox()
        Me.TankVolTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'VehicleNameLabel
        '
        VehicleNameLabel.AutoSize = True
        VehicleNameLabel.Location = New System.Drawing.Point(200, 28)
        VehicleNameLabel.Name = "VehicleNameLabel"
        VehicleNameLabel.Size = New System.Drawing.Size(100, 17)
        VehicleNameLabel.TabIndex = 100
        VehicleNameLabel.Text = "型号"
        '
        'DepositLabel
        '
        DepositLabel.AutoSize = True
        DepositLabel.Location = New System.Drawing.Point(400, 28)
        DepositLabel.Name = "DepositLabel"
        DepositLabel.Size = New System.Drawing.Size(100, 17)
        DepositLabel.TabIndex = 101
        DepositLabel.Text = "押金"
        '
        'DailyHireChargeLabel
        '
        DailyHireChargeLabel.AutoSize = True
        DailyHireChargeLabel.Location = New System.Drawing.Point(200, 66)
        DailyHireChargeLabel.Name = "DailyHireChargeLabel"
        DailyHireChargeLabel.Size = New System.Drawing.Size(100, 17)
        DailyHireChargeLabel.TabIndex = 102
        DailyHireChargeLabel.Text = "DailyHireCharge"
        '
        'WeekHireChargeLabel
        '
        WeekHireChargeLabel.AutoSize = True
        WeekHireChargeLabel.Location = New System.Drawing.Point(400, 66)
        WeekHireChargeLabel.Name = "WeekHireChargeLabel"
        WeekHireChargeLabel.Size = New System.Drawing.Size(100, 17)
        WeekHireChargeLabel.TabIndex = 103
        WeekHireChargeLabel.Text = "WeekHireCharge"
        '
        'MonthHireChargeLabel
        '
        MonthHireChargeLabel.AutoSize = True
        MonthHireChargeLabel.Location = New System.Drawing.Point(200, 104)
        MonthHireChargeLabel.Name = "MonthHireChargeLabel"
        MonthHireChargeLabel.Size = New System.Drawing.Size(100, 17)
        MonthHireChargeLabel.TabIndex = 104
        MonthHireChargeLabel.Text = "MonthHireCharge"
        '
        'LimitLabel
        '
        LimitLabel.AutoSize = True
        LimitLabel.Location = New System.Drawing.Point(400, 104)
        LimitLabel.Name = "LimitLabel"
        LimitLabel.Size = New System.Drawing.Size(100, 17)
        LimitLabel.TabIndex = 105
        LimitLabel.Text = "Limit"
        '
        'LimitWLabel
        '
        LimitWLabel.AutoSize = True
        LimitWLabel.Location = New System.Drawing.Point(200, 142)
        LimitWLabel.Name = "LimitWLabel"
        LimitWLabel.Size = New System.Drawing.Size(100, 17)
        LimitWLabel.TabIndex = 106
        LimitWLabel.Text = "LimitW"
        '
        'LimitMLabel
        '
        LimitMLabel.AutoSize = True
        LimitMLabel.Location = New System.Drawing.Point(400, 142)
        LimitMLabel.Name = "LimitMLabel"
        LimitMLabel.Size = New System.Drawing.Size(100, 17)
        LimitMLabel.TabIndex = 107
        LimitMLabel.Text = "LimitM"
        '
        'UnitPaiyLabel
        '
        UnitPaiyLabel.AutoSize = True
        UnitPaiyLabel.Location = New System.Drawing.Point(200, 180)
        UnitPaiyLabel.Name = "UnitPaiyLabel"
        UnitPaiyLabel.Size = New System.Drawing.Size(100, 17)
        UnitPaiyLabel.TabIndex = 108
        UnitPaiyLabel.Text = "UnitPaiy"
        '
        'HourPaiyLabel
        '
        HourPaiyLabel.AutoSize = True
        HourPaiyLabel.Location = New System.Drawing.Point(400, 180)
        HourPaiyLabel.Name = "HourPaiyLabel"
        HourPaiyLabel.Size = New System.Drawing.Size(100, 17)
        HourPaiyLabel.TabIndex = 109
        HourPaiyLabel.Text = "HourPaiy"
        '
        'DJFYLabel
        '
        DJFYLabel.AutoSize = True
        DJFYLabel.Location = New System.Drawing.Point(200, 218)
        DJFYLabel.Name = "DJFYLabel"
        DJFYLabel.Size = New System.Drawing.Size(100, 17)
        DJFYLabel.TabIndex = 110
        DJFYLabel.Text = "DJFY"
        '
        'BXFYLabel
        '
        BXFYLabel.AutoSize = True
        BXFYLabel.Location = New System.Drawing.Point(400, 218)
        BXFYLabel.Name = "BXFYLabel"
        BXFYLabel.Size = New System.Drawing.Size(100, 17)
        BXFYLabel.TabIndex = 111
        BXFYLabel.Text = "BXFY"
        '
        'SXFYLabel
        '
        SXFYLabel.AutoSize = True
        SXFYLabel.Location = New System.Drawing.Point(200, 256)
        SXFYLabel.Name = "SXFYLabel"
        SXFYLabel.Size = New System.Drawing.Size(100, 17)
        SXFYLabel.TabIndex = 112
        SXFYLabel.Text = "SXFY"
        '
        'TypeEnLabel
        '
        TypeEnLabel.AutoSize = True
        TypeEnLabel.Location = New System.Drawing.Point(400, 256)
        TypeEnLabel.Name = "TypeEnLabel"
        TypeEnLabel.Size = New System.Drawing.Size(100, 17)
        TypeEnLabel.TabIndex = 113
        TypeEnLabel.Text = "TypeEn"
        '
        'TankVolLabel
        '
        TankVolLabel.AutoSize = True
        TankVolLabel.Location = New System.Drawing.Point(200, 294)
        TankVolLabel.Name = "TankVolLabel"
        TankVolLabel.Size = New System.Drawing.Size(100, 17)
        TankVolLabel.TabIndex = 114
        TankVolLabel.Text = "TankVol"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(400, 294)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(100, 17)
        DescriptionLabel.TabIndex = 115
        DescriptionLabel.Text = "备注"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.VehicleTypeNameTextBox)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(250, 440)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "车辆品牌"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(10, 25)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(230, 310)
        Me.ListBox1.TabIndex = 0
        '
        'VehicleTypeNameTextBox
        '
        Me.VehicleTypeNameTextBox.Location = New System.Drawing.Point(10, 355)
        Me.VehicleTypeNameTextBox.Name = "VehicleTypeNameTextBox"
        Me.VehicleTypeNameTextBox.Size = New System.Drawing.Size(230, 23)
        Me.VehicleTypeNameTextBox.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 395)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "新增"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(90, 395)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "修改"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(170, 395)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 30)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "删除"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(VehicleNameLabel)
        Me.GroupBox2.Controls.Add(DepositLabel)
        Me.GroupBox2.Controls.Add(DailyHireChargeLabel)
        Me.GroupBox2.Controls.Add(WeekHireChargeLabel)
        Me.GroupBox2.Controls.Add(MonthHireChargeLabel)
        Me.GroupBox2.Controls.Add(LimitLabel)
        Me.GroupBox2.Controls.Add(LimitWLabel)
        Me.GroupBox2.Controls.Add(LimitMLabel)
        Me.GroupBox2.Controls.Add(UnitPaiyLabel)
        Me.GroupBox2.Controls.Add(HourPaiyLabel)
        Me.GroupBox2.Controls.Add(DJFYLabel)
        Me.GroupBox2.Controls.Add(BXFYLabel)
        Me.GroupBox2.Controls.Add(SXFYLabel)
        Me.GroupBox2.Controls.Add(TypeEnLabel)
        Me.GroupBox2.Controls.Add(TankVolLabel)
        Me.GroupBox2.Controls.Add(DescriptionLabel)
        Me.GroupBox2.Controls.Add(Me.ListBox2)
        Me.GroupBox2.Controls.Add(Me.VehicleNameTextBox)
        Me.GroupBox2.Controls.Add(Me.DepositTextBox)
        Me.GroupBox2.Controls.Add(Me.DailyHireChargeTextBox)
        Me.GroupBox2.Controls.Add(Me.WeekHireChargeTextBox)
        Me.GroupBox2.Controls.Add(Me.MonthHireChargeTextBox)
        Me.GroupBox2.Controls.Add(Me.LimitTextBox)
        Me.GroupBox2.Controls.Add(Me.LimitWTextBox)
        Me.GroupBox2.Controls.Add(Me.LimitMTextBox)
        Me.GroupBox2.Controls.Add(Me.UnitPaiyTextBox)
        Me.GroupBox2.Controls.Add(Me.HourPaiyTextBox)
        Me.GroupBox2.Controls.Add(Me.DJFYTextBox)
        Me.GroupBox2.Controls.Add(Me.BXFYTextBox)
        Me.GroupBox2.Controls.Add(Me.SXFYTextBox)
        Me.GroupBox2.Controls.Add(Me.TypeEnTextBox)
        Me.GroupBox2.Controls.Add(Me.TankVolTextBox)
        Me.GroupBox2.Controls.Add(Me.DescriptionTextBox)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Location = New System.Drawing.Point(274, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 440)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "型号"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 17
        Me.ListBox2.Location = New System.Drawing.Point(10, 25)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(180, 361)
        Me.ListBox2.TabIndex = 0
        '
        'VehicleNameTextBox
        '
        Me.VehicleNameTextBox.Location = New System.Drawing.Point(305, 25)
        Me.VehicleNameTextBox.Name = "VehicleNameTextBox"
        Me.VehicleNameTextBox.Size = New System.Drawing.Size(85, 23)
        Me.VehicleNameTextBox.TabIndex = 1
        '
        'DepositTextBox
        '
        Me.DepositTextBox.Location = New System.Drawing.Point(505, 25)
        Me.DepositTextBox.Name = "DepositTextBox"
        Me.DepositTextBox.Size = New System.Drawing.Size(85, 23)
        Me.DepositTextBox.TabIndex = 2
        Me.DepositTextBox.Text = "0"
        '
        'DailyHireChargeTextBox
        '
        Me.DailyHireChargeTextBox.Location = New System.Drawing.Point(305, 63)
        Me.DailyHireChargeTextBox.Name = "DailyHireChargeTextBox"
        Me.DailyHireChargeTextBox.Size = New System.Drawing.Size(85, 23)
        Me.DailyHireChargeTextBox.TabIndex = 3
        Me.DailyHireChargeTextBox.Text = "0"
        '
        'WeekHireChargeTextBox
        '
        Me.WeekHireChargeTextBox.Location = New System.Drawing.Point(505, 63)
        Me.WeekHireChargeTextBox.Name = "WeekHireChargeTextBox"
        Me.WeekHireChargeTextBox.Size = New System.Drawing.Size(85, 23)
        Me.WeekHireChargeTextBox.TabIndex = 4
        Me.WeekHireChargeTextBox.Text = "0"
        '
        'MonthHireChargeTextBox
        '
        Me.MonthHireChargeTextBox.Location = New System.Drawing.Point(305, 101)
        Me.MonthHireChargeTextBox.Name = "MonthHireChargeTextBox"
        Me.MonthHireChargeTextBox.Size = New System.Drawing.Size(85, 23)
        Me.MonthHireChargeTextBox.TabIndex = 5
        Me.MonthHireChargeTextBox.Text = "0"
        '
        'LimitTextBox
        '
        Me.LimitTextBox.Location = New System.Drawing.Point(505, 101)
        Me.LimitTextBox.Name = "LimitTextBox"
        Me.LimitTextBox.Size = New System.Drawing.Size(85, 23)
        Me.LimitTextBox.TabIndex = 6
        Me.LimitTextBox.Text = "0"
        '
        'LimitWTextBox
        '
        Me.LimitWTextBox.Location = New System.Drawing.Point(305, 139)
        Me.LimitWTextBox.Name = "LimitWTextBox"
        Me.LimitWTextBox.Size = New System.Drawing.Size(85, 23)
        Me.LimitWTextBox.TabIndex = 7
        Me.LimitWTextBox.Text = "0"
        '
        'LimitMTextBox
        '
        Me.LimitMTextBox.Location = New System.Drawing.Point(505, 139)
        Me.LimitMTextBox.Name = "LimitMTextBox"
        Me.LimitMTextBox.Size = New System.Drawing.Size(85, 23)
        Me.LimitMTextBox.TabIndex = 8
        Me.LimitMTextBox.Text = "0"
        '
        'UnitPaiyTextBox
        '
        Me.UnitPaiyTextBox.Location = New System.Drawing.Point(305, 177)
        Me.UnitPaiyTextBox.Name = "UnitPaiyTextBox"
        Me.UnitPaiyTextBox.Size = New System.Drawing.Size(85, 23)
        Me.UnitPaiyTextBox.TabIndex = 9
        Me.UnitPaiyTextBox.Text = "0"
        '
        'HourPaiyTextBox
        '
        Me.HourPaiyTextBox.Location = New System.Drawing.Point(505, 177)
        Me.HourPaiyTextBox.Name = "HourPaiyTextBox"
        Me.HourPaiyTextBox.Size = New System.Drawing.Size(85, 23)
        Me.HourPaiyTextBox.TabIndex = 10
        Me.HourPaiyTextBox.Text = "0"
        '
        'DJFYTextBox
        '
        Me.DJFYTextBox.Location = New System.Drawing.Point(305, 215)
        Me.DJFYTextBox.Name = "DJFYTextBox"
        Me.DJFYTextBox.Size = New System.Drawing.Size(85, 23)
        Me.DJFYTextBox.TabIndex = 11
        Me.DJFYTextBox.Text = "0"
        '
        'BXFYTextBox
        '
        Me.BXFYTextBox.Location = New System.Drawing.Point(505, 215)
        Me.BXFYTextBox.Name = "BXFYTextBox"
        Me.BXFYTextBox.Size = New System.Drawing.Size(85, 23)
        Me.BXFYTextBox.TabIndex = 12
        Me.BXFYTextBox.Text = "0"
        '
        'SXFYTextBox
        '
        Me.SXFYTextBox.Location = New System.Drawing.Point(305, 253)
        Me.SXFYTextBox.Name = "SXFYTextBox"
        Me.SXFYTextBox.Size = New System.Drawing.Size(85, 23)
        Me.SXFYTextBox.TabIndex = 13
        Me.SXFYTextBox.Text = "0"
        '
        'TypeEnTextBox
        '
        Me.TypeEnTextBox.Location = New System.Drawing.Point(505, 253)
        Me.TypeEnTextBox.Name = "TypeEnTextBox"
        Me.TypeEnTextBox.Size = New System.Drawing.Size(85, 23)
        Me.TypeEnTextBox.TabIndex = 14
        '
        'TankVolTextBox
        '
        Me.TankVolTextBox.Location = New System.Drawing.Point(305, 291)
        Me.TankVolTextBox.Name = "TankVolTextBox"
        Me.TankVolTextBox.Size = New System.Drawing.Size(85, 23)
        Me.TankVolTextBox.TabIndex = 15
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Location = New System.Drawing.Point(505, 291)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(85, 23)
        Me.DescriptionTextBox.TabIndex = 16
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(200, 395)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 30)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "新增"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(280, 395)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(70, 30)
        Me.Button5.TabIndex = 21
        Me.Button5.Text = "修改"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(360, 395)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(70, 30)
        Me.Button6.TabIndex = 22
        Me.Button6.Text = "删除"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(794, 462)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 34)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "关闭"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'frmCLSZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(886, 508)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.ShowIcon = False
        Me.Text = "车辆设置"
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmCLSZ"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents VehicleTypeNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents VehicleNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DepositTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DailyHireChargeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WeekHireChargeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MonthHireChargeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LimitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LimitWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LimitMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitPaiyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HourPaiyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DJFYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BXFYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SXFYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeEnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TankVolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
