Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label90.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label91.Location = New System.Drawing.Point(803, 510)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(57, 12)
        Me.Label91.TabIndex = 122
        Me.Label91.Text = "产品设置"
        Me.Label91.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label92.Location = New System.Drawing.Point(423, 502)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(57, 12)
        Me.Label92.TabIndex = 120
        Me.Label92.Text = "服务内容"
        Me.Label92.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label52.Location = New System.Drawing.Point(550, 130)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(55, 15)
        Me.Label52.TabIndex = 88
        Me.Label52.Text = "修改密码"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label50.Location = New System.Drawing.Point(324, 131)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(55, 15)
        Me.Label50.TabIndex = 85
        Me.Label50.Text = "权限设置"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label49.Location = New System.Drawing.Point(70, 131)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(103, 15)
        Me.Label49.TabIndex = 82
        Me.Label49.Text = "数据库备份与还原"
        '
        'bInbox
        '
        Me.bInbox.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bInbox.Enabled = False
        Me.bInbox.Image = My.Resources.Resources.icons8_customers_58
        Me.bInbox.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bInbox.ImageIndex = 0
        Me.bInbox.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bInbox.Name = "bInbox"
        Me.bInbox.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bInbox.Text = "客户信息"
        Me.bInbox.Tooltip = "Customers"
        '
        'bDrafts
        '
        Me.bDrafts.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bDrafts.Enabled = False
        Me.bDrafts.Image = My.Resources.Resources.icons8_vehicles_64
        Me.bDrafts.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bDrafts.ImageIndex = 6
        Me.bDrafts.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bDrafts.Name = "bDrafts"
        Me.bDrafts.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bDrafts.Text = "车辆信息"
        Me.bDrafts.Tooltip = "车辆信息"
        '
        'bOutbox
        '
        Me.bOutbox.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bOutbox.Enabled = False
        Me.bOutbox.Image = My.Resources.Resources.icons8_timeline_week_100
        Me.bOutbox.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bOutbox.ImageIndex = 7
        Me.bOutbox.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bOutbox.Name = "bOutbox"
        Me.bOutbox.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bOutbox.Text = "租车计划"
        Me.bOutbox.Tooltip = "租车计划"
        '
        'bSentItems
        '
        Me.bSentItems.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bSentItems.Enabled = False
        Me.bSentItems.Image = My.Resources.Resources.icons8_vehicle_insurance_48
        Me.bSentItems.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bSentItems.ImageIndex = 8
        Me.bSentItems.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bSentItems.Name = "bSentItems"
        Me.bSentItems.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bSentItems.Text = "保险信息"
        Me.bSentItems.Tooltip = "保险信息"
        '
        'bJournal
        '
        Me.bJournal.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bJournal.Enabled = False
        Me.bJournal.Image = My.Resources.Resources.icons8_expenses_64
        Me.bJournal.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bJournal.ImageIndex = 9
        Me.bJournal.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bJournal.Name = "bJournal"
        Me.bJournal.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bJournal.Text = "费用信息"
        Me.bJournal.Tooltip = "费用信息"
        '
        'bUpdate
        '
        Me.bUpdate.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bUpdate.Enabled = False
        Me.bUpdate.Image = My.Resources.Resources.favicon__1_
        Me.bUpdate.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bUpdate.ImageIndex = 10
        Me.bUpdate.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bUpdate.Name = "bUpdate"
        Me.bUpdate.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bUpdate.Text = "车辆状态"
        Me.bUpdate.Tooltip = "车辆状态"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem1.Enabled = False
        Me.ButtonItem1.Image = My.Resources.Resources.icons8_inspection_100
        Me.ButtonItem1.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "验车单"
        Me.ButtonItem1.Tooltip = "验车单"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem2.Enabled = False
        Me.ButtonItem2.Image = My.Resources.Resources.PowerBook
        Me.ButtonItem2.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem2.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "预订信息"
        Me.ButtonItem2.Tooltip = "Booking"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.Enabled = False
        Me.ButtonItem3.Image = My.Resources.Resources.favicon__2_
        Me.ButtonItem3.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "合同信息"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.Enabled = False
        Me.ButtonItem4.Image = My.Resources.Resources.Newsstand
        Me.ButtonItem4.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "本公司信息"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.Enabled = False
        Me.ButtonItem5.Image = My.Resources.Resources.icons8_employee_64
        Me.ButtonItem5.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem5.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "员工信息"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem6.Enabled = False
        Me.ButtonItem6.Image = My.Resources.Resources.VehicleClass
        Me.ButtonItem6.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "车辆级别"
        '
        'ButtonItem24
        '
        Me.ButtonItem24.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem24.Enabled = False
        Me.ButtonItem24.Image = My.Resources.Resources.Insurancecompany
        Me.ButtonItem24.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.Text = "保险公司"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem7.Enabled = False
        Me.ButtonItem7.Image = My.Resources.Resources.settings
        Me.ButtonItem7.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem7.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Text = "车辆设置"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem8.Enabled = False
        Me.ButtonItem8.Image = My.Resources.Resources._option
        Me.ButtonItem8.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem8.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "通用设置"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem9.Enabled = False
        Me.ButtonItem9.Image = My.Resources.Resources.tax
        Me.ButtonItem9.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem9.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "费税设置"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem10.Enabled = False
        Me.ButtonItem10.Image = My.Resources.Resources.payment
        Me.ButtonItem10.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem10.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Text = "付款选项"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem11.Enabled = False
        Me.ButtonItem11.Image = My.Resources.Resources.Refuel
        Me.ButtonItem11.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem11.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "加油选项"
        '
        'ButtonItem25
        '
        Me.ButtonItem25.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem25.Enabled = False
        Me.ButtonItem25.Image = My.Resources.Resources.icons8_invoice_64
        Me.ButtonItem25.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem25.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem25.Name = "ButtonItem25"
        Me.ButtonItem25.Text = "付款单信息"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem23.Enabled = False
        Me.ButtonItem23.Image = My.Resources.Resources.blue_netpay
        Me.ButtonItem23.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem23.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.Text = "支付记录"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem15.Enabled = False
        Me.ButtonItem15.Image = My.Resources.Resources.reveh
        Me.ButtonItem15.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.Text = "车辆列表"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem16.Enabled = False
        Me.ButtonItem16.Image = My.Resources.Resources.recus
        Me.ButtonItem16.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Text = "客户列表"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem17.Enabled = False
        Me.ButtonItem17.Image = My.Resources.Resources.vehexpen
        Me.ButtonItem17.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.Text = "车辆费用"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem18.Enabled = False
        Me.ButtonItem18.Image = My.Resources.Resources.rentbydate
        Me.ButtonItem18.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.Text = "租金（按时间统计）"
        '
        'ButtonItem19
        '
        Me.ButtonItem19.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem19.Enabled = False
        Me.ButtonItem19.Image = My.Resources.Resources.rentbycar
        Me.ButtonItem19.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.Text = "租金（按车辆统计）"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem20.Enabled = False
        Me.ButtonItem20.Image = My.Resources.Resources.rentbycus
        Me.ButtonItem20.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.Text = "租金（按客户统计）"
        '
        'ButtonItem22
        '
        Me.ButtonItem22.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem22.Enabled = False
        Me.ButtonItem22.Image = My.Resources.Resources.paymentbytypes
        Me.ButtonItem22.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.Text = "付款单（按时间统计）"
        '
        'ButtonItem21
        '
        Me.ButtonItem21.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem21.Enabled = False
        Me.ButtonItem21.Image = My.Resources.Resources.paymentbydate
        Me.ButtonItem21.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.Text = "付款记录（按付款类型）"
        '
        'ButtonItem26
        '
        Me.ButtonItem26.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem26.Enabled = False
        Me.ButtonItem26.Image = My.Resources.Resources.SmarryReport1
        Me.ButtonItem26.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.Text = "经营情况摘要"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem12.Enabled = False
        Me.ButtonItem12.Image = My.Resources.Resources.backup
        Me.ButtonItem12.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem12.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "数据库备份与还原"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem13.Enabled = False
        Me.ButtonItem13.Image = My.Resources.Resources.AuthorizationSettings
        Me.ButtonItem13.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem13.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "权限设置"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem14.Image = My.Resources.Resources.Password
        Me.ButtonItem14.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem14.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Text = "修改密码"
        '
        'PictureBox141
        '
        Me.PictureBox141.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox141.Image = My.Resources.Resources.ARW09RT
        Me.PictureBox141.Location = New System.Drawing.Point(936, 146)
        Me.PictureBox141.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox141.Name = "PictureBox141"
        Me.PictureBox141.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox141.TabIndex = 74
        Me.PictureBox141.TabStop = False
        Me.PictureBox141.Visible = False
        '
        'PictureBox140
        '
        Me.PictureBox140.Enabled = False
        Me.PictureBox140.Image = My.Resources.Resources._8
        Me.PictureBox140.Location = New System.Drawing.Point(976, 92)
        Me.PictureBox140.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox140.Name = "PictureBox140"
        Me.PictureBox140.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox140.TabIndex = 72
        Me.PictureBox140.TabStop = False
        Me.PictureBox140.Visible = False
        '
        'PictureBox138
        '
        Me.PictureBox138.Image = My.Resources.Resources.Calandar
        Me.PictureBox138.Location = New System.Drawing.Point(1013, 232)
        Me.PictureBox138.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox138.Name = "PictureBox138"
        Me.PictureBox138.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox138.TabIndex = 70
        Me.PictureBox138.TabStop = False
        Me.PictureBox138.Visible = False
        '
        'PictureBox139
        '
        Me.PictureBox139.Image = My.Resources.Resources.findjoin
        Me.PictureBox139.Location = New System.Drawing.Point(983, 246)
        Me.PictureBox139.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox139.Name = "PictureBox139"
        Me.PictureBox139.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox139.TabIndex = 69
        Me.PictureBox139.TabStop = False
        Me.PictureBox139.Visible = False
        '
        'PictureBox137
        '
        Me.PictureBox137.Image = My.Resources.Resources.M_M_s_calculator
        Me.PictureBox137.Location = New System.Drawing.Point(920, 349)
        Me.PictureBox137.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox137.Name = "PictureBox137"
        Me.PictureBox137.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox137.TabIndex = 67
        Me.PictureBox137.TabStop = False
        Me.PictureBox137.Visible = False
        '
        'PictureBox117
        '
        Me.PictureBox117.Enabled = False
        Me.PictureBox117.Image = My.Resources.Resources.My_Litestep_XP
        Me.PictureBox117.Location = New System.Drawing.Point(871, 74)
        Me.PictureBox117.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox117.TabIndex = 63
        Me.PictureBox117.TabStop = False
        Me.PictureBox117.Visible = False
        '
        'PictureBox118
        '
        Me.PictureBox118.Image = My.Resources.Resources.ARW07DN
        Me.PictureBox118.Location = New System.Drawing.Point(877, 146)
        Me.PictureBox118.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox118.TabIndex = 62
        Me.PictureBox118.TabStop = False
        Me.PictureBox118.Visible = False
        '
        'PictureBox119
        '
        Me.PictureBox119.Enabled = False
        Me.PictureBox119.Image = My.Resources.Resources.Pixelhaus
        Me.PictureBox119.Location = New System.Drawing.Point(717, 135)
        Me.PictureBox119.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox119.TabIndex = 60
        Me.PictureBox119.TabStop = False
        Me.PictureBox119.Visible = False
        '
        'PictureBox121
        '
        Me.PictureBox121.Enabled = False
        Me.PictureBox121.Image = My.Resources.Resources.Document_Folder_2
        Me.PictureBox121.Location = New System.Drawing.Point(794, 416)
        Me.PictureBox121.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox121.TabIndex = 57
        Me.PictureBox121.TabStop = False
        Me.PictureBox121.Visible = False
        '
        'PictureBox123
        '
        Me.PictureBox123.Image = My.Resources.Resources.ARW07DN
        Me.PictureBox123.Location = New System.Drawing.Point(567, 108)
        Me.PictureBox123.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox123.TabIndex = 55
        Me.PictureBox123.TabStop = False
        Me.PictureBox123.Visible = False
        '
        'PictureBox124
        '
        Me.PictureBox124.Enabled = False
        Me.PictureBox124.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.PictureBox124.Location = New System.Drawing.Point(920, 232)
        Me.PictureBox124.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox124.TabIndex = 53
        Me.PictureBox124.TabStop = False
        Me.PictureBox124.Visible = False
        '
        'PictureBox125
        '
        Me.PictureBox125.Image = My.Resources.Resources.findjoin
        Me.PictureBox125.Location = New System.Drawing.Point(885, 246)
        Me.PictureBox125.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox125.TabIndex = 52
        Me.PictureBox125.TabStop = False
        Me.PictureBox125.Visible = False
        '
        'PictureBox126
        '
        Me.PictureBox126.Image = My.Resources.Resources.ARW10SE
        Me.PictureBox126.Location = New System.Drawing.Point(885, 318)
        Me.PictureBox126.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox126.Name = "PictureBox126"
        Me.PictureBox126.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox126.TabIndex = 51
        Me.PictureBox126.TabStop = False
        Me.PictureBox126.Visible = False
        '
        'PictureBox127
        '
        Me.PictureBox127.Image = My.Resources.Resources._Public
        Me.PictureBox127.Location = New System.Drawing.Point(567, 141)
        Me.PictureBox127.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox127.Name = "PictureBox127"
        Me.PictureBox127.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox127.TabIndex = 50
        Me.PictureBox127.TabStop = False
        Me.PictureBox127.Visible = False
        '
        'PictureBox128
        '
        Me.PictureBox128.Image = My.Resources.Resources.ARW09LT
        Me.PictureBox128.Location = New System.Drawing.Point(773, 220)
        Me.PictureBox128.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox128.Name = "PictureBox128"
        Me.PictureBox128.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox128.TabIndex = 49
        Me.PictureBox128.TabStop = False
        Me.PictureBox128.Visible = False
        '
        'PictureBox129
        '
        Me.PictureBox129.Image = My.Resources.Resources.t
        Me.PictureBox129.Location = New System.Drawing.Point(696, 232)
        Me.PictureBox129.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox129.Name = "PictureBox129"
        Me.PictureBox129.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox129.TabIndex = 47
        Me.PictureBox129.TabStop = False
        Me.PictureBox129.Visible = False
        '
        'PictureBox130
        '
        Me.PictureBox130.Image = My.Resources.Resources.ARW07DN
        Me.PictureBox130.Location = New System.Drawing.Point(794, 366)
        Me.PictureBox130.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox130.Name = "PictureBox130"
        Me.PictureBox130.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox130.TabIndex = 46
        Me.PictureBox130.TabStop = False
        Me.PictureBox130.Visible = False
        '
        'PictureBox131
        '
        Me.PictureBox131.Enabled = False
        Me.PictureBox131.Image = My.Resources.Resources.icons8_customers_58
        Me.PictureBox131.Location = New System.Drawing.Point(70, 41)
        Me.PictureBox131.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox131.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox131.TabIndex = 44
        Me.PictureBox131.TabStop = False
        '
        'PictureBox132
        '
        Me.PictureBox132.Image = My.Resources.Resources.ARW07LT
        Me.PictureBox132.Location = New System.Drawing.Point(768, 152)
        Me.PictureBox132.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox132.Name = "PictureBox132"
        Me.PictureBox132.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox132.TabIndex = 43
        Me.PictureBox132.TabStop = False
        Me.PictureBox132.Visible = False
        '
        'PictureBox133
        '
        Me.PictureBox133.Image = My.Resources.Resources._8
        Me.PictureBox133.Location = New System.Drawing.Point(674, 41)
        Me.PictureBox133.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox133.Name = "PictureBox133"
        Me.PictureBox133.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox133.TabIndex = 40
        Me.PictureBox133.TabStop = False
        Me.PictureBox133.Visible = False
        '
        'PictureBox135
        '
        Me.PictureBox135.Image = My.Resources.Resources.eShoppers
        Me.PictureBox135.Location = New System.Drawing.Point(567, 41)
        Me.PictureBox135.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox135.Name = "PictureBox135"
        Me.PictureBox135.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox135.TabIndex = 38
        Me.PictureBox135.TabStop = False
        Me.PictureBox135.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Enabled = False
        Me.PictureBox11.Image = My.Resources.Resources.icons8_vehicle_insurance_48
        Me.PictureBox11.Location = New System.Drawing.Point(397, 72)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(44, 42)
        Me.PictureBox11.TabIndex = 121
        Me.PictureBox11.TabStop = False
        '
        'PictureBox202
        '
        Me.PictureBox202.Enabled = False
        Me.PictureBox202.Image = My.Resources.Resources.favicon__1_
        Me.PictureBox202.Location = New System.Drawing.Point(258, 165)
        Me.PictureBox202.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox202.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox202.TabIndex = 119
        Me.PictureBox202.TabStop = False
        '
        'PictureBox201
        '
        Me.PictureBox201.Enabled = False
        Me.PictureBox201.Image = My.Resources.Resources.icons8_inspection_100
        Me.PictureBox201.Location = New System.Drawing.Point(401, 165)
        Me.PictureBox201.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox201.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox201.TabIndex = 117
        Me.PictureBox201.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Enabled = False
        Me.PictureBox30.Image = My.Resources.Resources.M_M_s_calculator
        Me.PictureBox30.Location = New System.Drawing.Point(568, 490)
        Me.PictureBox30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox30.TabIndex = 86
        Me.PictureBox30.TabStop = False
        Me.PictureBox30.Visible = False
        '
        'PictureBox66
        '
        Me.PictureBox66.Enabled = False
        Me.PictureBox66.Image = My.Resources.Resources.Pixelhaus
        Me.PictureBox66.Location = New System.Drawing.Point(401, 482)
        Me.PictureBox66.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox66.TabIndex = 83
        Me.PictureBox66.TabStop = False
        Me.PictureBox66.Visible = False
        '
        'PictureBox68
        '
        Me.PictureBox68.Enabled = False
        Me.PictureBox68.Image = My.Resources.Resources.icons8_vehicle_insurance_48
        Me.PictureBox68.Location = New System.Drawing.Point(755, 389)
        Me.PictureBox68.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox68.TabIndex = 81
        Me.PictureBox68.TabStop = False
        Me.PictureBox68.Visible = False
        '
        'PictureBox73
        '
        Me.PictureBox73.Enabled = False
        Me.PictureBox73.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.PictureBox73.Location = New System.Drawing.Point(568, 374)
        Me.PictureBox73.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox73.TabIndex = 79
        Me.PictureBox73.TabStop = False
        Me.PictureBox73.Visible = False
        '
        'PictureBox158
        '
        Me.PictureBox158.Image = My.Resources.Resources.findjoin
        Me.PictureBox158.Location = New System.Drawing.Point(538, 388)
        Me.PictureBox158.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox158.Name = "PictureBox158"
        Me.PictureBox158.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox158.TabIndex = 78
        Me.PictureBox158.TabStop = False
        Me.PictureBox158.Visible = False
        '
        'PictureBox159
        '
        Me.PictureBox159.Image = My.Resources.Resources.ARW10SE
        Me.PictureBox159.Location = New System.Drawing.Point(533, 459)
        Me.PictureBox159.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox159.Name = "PictureBox159"
        Me.PictureBox159.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox159.TabIndex = 77
        Me.PictureBox159.TabStop = False
        Me.PictureBox159.Visible = False
        '
        'PictureBox160
        '
        Me.PictureBox160.Image = My.Resources.Resources.ARW09LT
        Me.PictureBox160.Location = New System.Drawing.Point(415, 441)
        Me.PictureBox160.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox160.Name = "PictureBox160"
        Me.PictureBox160.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox160.TabIndex = 76
        Me.PictureBox160.TabStop = False
        Me.PictureBox160.Visible = False
        '
        'PictureBox161
        '
        Me.PictureBox161.Enabled = False
        Me.PictureBox161.Image = My.Resources.Resources.icons8_expenses_64
        Me.PictureBox161.Location = New System.Drawing.Point(541, 71)
        Me.PictureBox161.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox161.Name = "PictureBox161"
        Me.PictureBox161.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox161.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox161.TabIndex = 75
        Me.PictureBox161.TabStop = False
        '
        'PictureBox162
        '
        Me.PictureBox162.Image = My.Resources.Resources.ARW07DN
        Me.PictureBox162.Location = New System.Drawing.Point(457, 432)
        Me.PictureBox162.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox162.Name = "PictureBox162"
        Me.PictureBox162.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox162.TabIndex = 74
        Me.PictureBox162.TabStop = False
        Me.PictureBox162.Visible = False
        '
        'PictureBox163
        '
        Me.PictureBox163.Image = My.Resources.Resources.ARW07LT
        Me.PictureBox163.Location = New System.Drawing.Point(457, 500)
        Me.PictureBox163.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox163.Name = "PictureBox163"
        Me.PictureBox163.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox163.TabIndex = 73
        Me.PictureBox163.TabStop = False
        Me.PictureBox163.Visible = False
        '
        'PictureBox75
        '
        Me.PictureBox75.Enabled = False
        Me.PictureBox75.Image = My.Resources.Resources.icons8_timeline_week_100
        Me.PictureBox75.Location = New System.Drawing.Point(258, 71)
        Me.PictureBox75.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox75.TabIndex = 71
        Me.PictureBox75.TabStop = False
        '
        'PictureBox86
        '
        Me.PictureBox86.Image = My.Resources.Resources.ARW07DN
        Me.PictureBox86.Location = New System.Drawing.Point(695, 452)
        Me.PictureBox86.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox86.TabIndex = 70
        Me.PictureBox86.TabStop = False
        Me.PictureBox86.Visible = False
        '
        'PictureBox88
        '
        Me.PictureBox88.Enabled = False
        Me.PictureBox88.Image = My.Resources.Resources.icons8_vehicles_64
        Me.PictureBox88.Location = New System.Drawing.Point(104, 71)
        Me.PictureBox88.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox88.TabIndex = 68
        Me.PictureBox88.TabStop = False
        '
        'PictureBox189
        '
        Me.PictureBox189.Enabled = False
        Me.PictureBox189.Image = My.Resources.Resources.MISC1095
        Me.PictureBox189.Location = New System.Drawing.Point(198, 359)
        Me.PictureBox189.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox189.Name = "PictureBox189"
        Me.PictureBox189.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox189.TabIndex = 140
        Me.PictureBox189.TabStop = False
        Me.PictureBox189.Visible = False
        '
        'PictureBox188
        '
        Me.PictureBox188.Enabled = False
        Me.PictureBox188.Image = My.Resources.Resources.Padlock
        Me.PictureBox188.Location = New System.Drawing.Point(342, 359)
        Me.PictureBox188.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox188.Name = "PictureBox188"
        Me.PictureBox188.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox188.TabIndex = 138
        Me.PictureBox188.TabStop = False
        Me.PictureBox188.Visible = False
        '
        'PictureBox180
        '
        Me.PictureBox180.Image = My.Resources.Resources.Documents
        Me.PictureBox180.Location = New System.Drawing.Point(73, 359)
        Me.PictureBox180.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox180.Name = "PictureBox180"
        Me.PictureBox180.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox180.TabIndex = 136
        Me.PictureBox180.TabStop = False
        Me.PictureBox180.Visible = False
        '
        'PictureBox175
        '
        Me.PictureBox175.Enabled = False
        Me.PictureBox175.Image = My.Resources.Resources.Documents
        Me.PictureBox175.Location = New System.Drawing.Point(316, 658)
        Me.PictureBox175.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox175.Name = "PictureBox175"
        Me.PictureBox175.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox175.TabIndex = 135
        Me.PictureBox175.TabStop = False
        Me.PictureBox175.Visible = False
        '
        'PictureBox171
        '
        Me.PictureBox171.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox171.Image = My.Resources.Resources.ARW09RT
        Me.PictureBox171.Location = New System.Drawing.Point(262, 500)
        Me.PictureBox171.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox171.Name = "PictureBox171"
        Me.PictureBox171.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox171.TabIndex = 134
        Me.PictureBox171.TabStop = False
        Me.PictureBox171.Visible = False
        '
        'PictureBox174
        '
        Me.PictureBox174.Enabled = False
        Me.PictureBox174.Image = My.Resources.Resources._8
        Me.PictureBox174.Location = New System.Drawing.Point(316, 538)
        Me.PictureBox174.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox174.Name = "PictureBox174"
        Me.PictureBox174.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox174.TabIndex = 132
        Me.PictureBox174.TabStop = False
        Me.PictureBox174.Visible = False
        '
        'PictureBox176
        '
        Me.PictureBox176.Enabled = False
        Me.PictureBox176.Image = My.Resources.Resources.My_Litestep_XP
        Me.PictureBox176.Location = New System.Drawing.Point(201, 428)
        Me.PictureBox176.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox176.Name = "PictureBox176"
        Me.PictureBox176.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox176.TabIndex = 129
        Me.PictureBox176.TabStop = False
        Me.PictureBox176.Visible = False
        '
        'PictureBox177
        '
        Me.PictureBox177.Image = My.Resources.Resources.ARW07DN
        Me.PictureBox177.Location = New System.Drawing.Point(204, 500)
        Me.PictureBox177.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox177.Name = "PictureBox177"
        Me.PictureBox177.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox177.TabIndex = 128
        Me.PictureBox177.TabStop = False
        Me.PictureBox177.Visible = False
        '
        'PictureBox178
        '
        Me.PictureBox178.Enabled = False
        Me.PictureBox178.Image = My.Resources.Resources.Pixelhaus
        Me.PictureBox178.Location = New System.Drawing.Point(86, 541)
        Me.PictureBox178.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox178.Name = "PictureBox178"
        Me.PictureBox178.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox178.TabIndex = 126
        Me.PictureBox178.TabStop = False
        Me.PictureBox178.Visible = False
        '
        'PictureBox181
        '
        Me.PictureBox181.Image = My.Resources.Resources.findjoin
        Me.PictureBox181.Location = New System.Drawing.Point(275, 555)
        Me.PictureBox181.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox181.Name = "PictureBox181"
        Me.PictureBox181.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox181.TabIndex = 125
        Me.PictureBox181.TabStop = False
        Me.PictureBox181.Visible = False
        '
        'PictureBox182
        '
        Me.PictureBox182.Image = My.Resources.Resources.ARW10SE
        Me.PictureBox182.Location = New System.Drawing.Point(269, 626)
        Me.PictureBox182.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox182.Name = "PictureBox182"
        Me.PictureBox182.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox182.TabIndex = 124
        Me.PictureBox182.TabStop = False
        Me.PictureBox182.Visible = False
        '
        'PictureBox183
        '
        Me.PictureBox183.Image = My.Resources.Resources.ARW09LT
        Me.PictureBox183.Location = New System.Drawing.Point(163, 626)
        Me.PictureBox183.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox183.Name = "PictureBox183"
        Me.PictureBox183.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox183.TabIndex = 123
        Me.PictureBox183.TabStop = False
        Me.PictureBox183.Visible = False
        '
        'PictureBox185
        '
        Me.PictureBox185.Image = My.Resources.Resources.ARW07DN
        Me.PictureBox185.Location = New System.Drawing.Point(204, 619)
        Me.PictureBox185.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox185.Name = "PictureBox185"
        Me.PictureBox185.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox185.TabIndex = 122
        Me.PictureBox185.TabStop = False
        Me.PictureBox185.Visible = False
        '
        'PictureBox186
        '
        Me.PictureBox186.Image = My.Resources.Resources.eWorlders
        Me.PictureBox186.Location = New System.Drawing.Point(204, 541)
        Me.PictureBox186.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox186.Name = "PictureBox186"
        Me.PictureBox186.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox186.TabIndex = 120
        Me.PictureBox186.TabStop = False
        Me.PictureBox186.Visible = False
        '
        'PictureBox187
        '
        Me.PictureBox187.Image = My.Resources.Resources.ARW07LT
        Me.PictureBox187.Location = New System.Drawing.Point(162, 559)
        Me.PictureBox187.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox187.Name = "PictureBox187"
        Me.PictureBox187.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox187.TabIndex = 119
        Me.PictureBox187.TabStop = False
        Me.PictureBox187.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = My.Resources.Resources.Document_Folder_2
        Me.PictureBox1.Location = New System.Drawing.Point(556, 530)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox1.TabIndex = 117
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox199
        '
        Me.PictureBox199.Enabled = False
        Me.PictureBox199.Image = My.Resources.Resources.Document_Folder_2
        Me.PictureBox199.Location = New System.Drawing.Point(647, 135)
        Me.PictureBox199.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox199.Name = "PictureBox199"
        Me.PictureBox199.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox199.TabIndex = 115
        Me.PictureBox199.TabStop = False
        Me.PictureBox199.Visible = False
        '
        'PictureBox198
        '
        Me.PictureBox198.Image = My.Resources.Resources.Document_Folder_2
        Me.PictureBox198.Location = New System.Drawing.Point(999, 44)
        Me.PictureBox198.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox198.Name = "PictureBox198"
        Me.PictureBox198.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox198.TabIndex = 113
        Me.PictureBox198.TabStop = False
        Me.PictureBox198.Visible = False
        '
        'PictureBox197
        '
        Me.PictureBox197.Image = My.Resources.Resources.icons8_online_booking_64
        Me.PictureBox197.Location = New System.Drawing.Point(174, 40)
        Me.PictureBox197.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox197.Name = "PictureBox197"
        Me.PictureBox197.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox197.TabIndex = 108
        Me.PictureBox197.TabStop = False
        '
        'PictureBox196
        '
        Me.PictureBox196.Image = My.Resources.Resources.Document_Folder_2
        Me.PictureBox196.Location = New System.Drawing.Point(887, 44)
        Me.PictureBox196.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox196.Name = "PictureBox196"
        Me.PictureBox196.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox196.TabIndex = 111
        Me.PictureBox196.TabStop = False
        Me.PictureBox196.Visible = False
        '
        'PictureBox179
        '
        Me.PictureBox179.Enabled = False
        Me.PictureBox179.Image = My.Resources.Resources.Document_Folder_2
        Me.PictureBox179.Location = New System.Drawing.Point(722, 45)
        Me.PictureBox179.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox179.Name = "PictureBox179"
        Me.PictureBox179.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox179.TabIndex = 106
        Me.PictureBox179.TabStop = False
        Me.PictureBox179.Visible = False
        '
        'PictureBox184
        '
        Me.PictureBox184.Enabled = False
        Me.PictureBox184.Image = My.Resources.Resources.t
        Me.PictureBox184.Location = New System.Drawing.Point(567, 45)
        Me.PictureBox184.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox184.Name = "PictureBox184"
        Me.PictureBox184.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox184.TabIndex = 105
        Me.PictureBox184.TabStop = False
        Me.PictureBox184.Visible = False
        '
        'PictureBox195
        '
        Me.PictureBox195.Image = My.Resources.Resources.ARW10SE
        Me.PictureBox195.Location = New System.Drawing.Point(947, 406)
        Me.PictureBox195.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox195.Name = "PictureBox195"
        Me.PictureBox195.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox195.TabIndex = 94
        Me.PictureBox195.TabStop = False
        Me.PictureBox195.Visible = False
        '
        'PictureBox194
        '
        Me.PictureBox194.Enabled = False
        Me.PictureBox194.Image = My.Resources.Resources.favicon__2_
        Me.PictureBox194.Location = New System.Drawing.Point(275, 40)
        Me.PictureBox194.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox194.Name = "PictureBox194"
        Me.PictureBox194.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox194.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox194.TabIndex = 93
        Me.PictureBox194.TabStop = False
        '
        'PictureBox193
        '
        Me.PictureBox193.Image = My.Resources.Resources._9
        Me.PictureBox193.Location = New System.Drawing.Point(894, 359)
        Me.PictureBox193.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox193.Name = "PictureBox193"
        Me.PictureBox193.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox193.TabIndex = 91
        Me.PictureBox193.TabStop = False
        Me.PictureBox193.Visible = False
        '
        'PictureBox192
        '
        Me.PictureBox192.Image = My.Resources.Resources.ARW07UP
        Me.PictureBox192.Location = New System.Drawing.Point(675, 325)
        Me.PictureBox192.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox192.Name = "PictureBox192"
        Me.PictureBox192.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox192.TabIndex = 89
        Me.PictureBox192.TabStop = False
        Me.PictureBox192.Visible = False
        '
        'PictureBox191
        '
        Me.PictureBox191.Image = My.Resources.Resources.findjoin
        Me.PictureBox191.Location = New System.Drawing.Point(534, 376)
        Me.PictureBox191.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox191.Name = "PictureBox191"
        Me.PictureBox191.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox191.TabIndex = 88
        Me.PictureBox191.TabStop = False
        Me.PictureBox191.Visible = False
        '
        'PictureBox190
        '
        Me.PictureBox190.Image = My.Resources.Resources.icons8_online_booking_96
        Me.PictureBox190.Location = New System.Drawing.Point(60, 40)
        Me.PictureBox190.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox190.Name = "PictureBox190"
        Me.PictureBox190.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox190.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox190.TabIndex = 86
        Me.PictureBox190.TabStop = False
        '
        'PictureBox165
        '
        Me.PictureBox165.Enabled = False
        Me.PictureBox165.Image = My.Resources.Resources.beetle_cameoblueB
        Me.PictureBox165.Location = New System.Drawing.Point(778, 359)
        Me.PictureBox165.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox165.Name = "PictureBox165"
        Me.PictureBox165.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox165.TabIndex = 85
        Me.PictureBox165.TabStop = False
        Me.PictureBox165.Visible = False
        '
        'PictureBox172
        '
        Me.PictureBox172.Enabled = False
        Me.PictureBox172.Image = My.Resources.Resources.PROJECT
        Me.PictureBox172.Location = New System.Drawing.Point(664, 254)
        Me.PictureBox172.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox172.Name = "PictureBox172"
        Me.PictureBox172.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox172.TabIndex = 83
        Me.PictureBox172.TabStop = False
        Me.PictureBox172.Visible = False
        '
        'PictureBox173
        '
        Me.PictureBox173.Image = My.Resources.Resources.ARW10SE
        Me.PictureBox173.Location = New System.Drawing.Point(747, 319)
        Me.PictureBox173.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox173.Name = "PictureBox173"
        Me.PictureBox173.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox173.TabIndex = 82
        Me.PictureBox173.TabStop = False
        Me.PictureBox173.Visible = False
        '
        'PictureBox170
        '
        Me.PictureBox170.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox170.Image = My.Resources.Resources.ARW09RT
        Me.PictureBox170.Location = New System.Drawing.Point(736, 445)
        Me.PictureBox170.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox170.Name = "PictureBox170"
        Me.PictureBox170.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox170.TabIndex = 80
        Me.PictureBox170.TabStop = False
        Me.PictureBox170.Visible = False
        '
        'PictureBox168
        '
        Me.PictureBox168.Enabled = False
        Me.PictureBox168.Image = My.Resources.Resources.Document_Folder_2
        Me.PictureBox168.Location = New System.Drawing.Point(670, 479)
        Me.PictureBox168.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox168.Name = "PictureBox168"
        Me.PictureBox168.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox168.TabIndex = 78
        Me.PictureBox168.TabStop = False
        Me.PictureBox168.Visible = False
        '
        'PictureBox169
        '
        Me.PictureBox169.Image = My.Resources.Resources.ARW07DN
        Me.PictureBox169.Location = New System.Drawing.Point(675, 445)
        Me.PictureBox169.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox169.Name = "PictureBox169"
        Me.PictureBox169.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox169.TabIndex = 77
        Me.PictureBox169.TabStop = False
        Me.PictureBox169.Visible = False
        '
        'PictureBox166
        '
        Me.PictureBox166.Image = My.Resources.Resources.findjoin
        Me.PictureBox166.Location = New System.Drawing.Point(629, 376)
        Me.PictureBox166.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox166.Name = "PictureBox166"
        Me.PictureBox166.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox166.TabIndex = 76
        Me.PictureBox166.TabStop = False
        Me.PictureBox166.Visible = False
        '
        'PictureBox167
        '
        Me.PictureBox167.Enabled = False
        Me.PictureBox167.Image = My.Resources.Resources.PowerBook
        Me.PictureBox167.Location = New System.Drawing.Point(563, 359)
        Me.PictureBox167.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox167.Name = "PictureBox167"
        Me.PictureBox167.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox167.TabIndex = 74
        Me.PictureBox167.TabStop = False
        Me.PictureBox167.Visible = False
        '
        'PictureBox164
        '
        Me.PictureBox164.Image = My.Resources.Resources.findjoin
        Me.PictureBox164.Location = New System.Drawing.Point(850, 376)
        Me.PictureBox164.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox164.Name = "PictureBox164"
        Me.PictureBox164.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox164.TabIndex = 73
        Me.PictureBox164.TabStop = False
        Me.PictureBox164.Visible = False
        '
        'PictureBox98
        '
        Me.PictureBox98.Image = My.Resources.Resources.findjoin
        Me.PictureBox98.Location = New System.Drawing.Point(736, 376)
        Me.PictureBox98.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(22, 26)
        Me.PictureBox98.TabIndex = 70
        Me.PictureBox98.TabStop = False
        Me.PictureBox98.Visible = False
        '
        'PictureBox104
        '
        Me.PictureBox104.Enabled = False
        Me.PictureBox104.Image = My.Resources.Resources.beetle_green
        Me.PictureBox104.Location = New System.Drawing.Point(671, 359)
        Me.PictureBox104.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox104.TabIndex = 68
        Me.PictureBox104.TabStop = False
        Me.PictureBox104.Visible = False
        '
        'PictureBox147
        '
        Me.PictureBox147.Enabled = False
        Me.PictureBox147.Image = My.Resources.Resources.settings
        Me.PictureBox147.Location = New System.Drawing.Point(110, 198)
        Me.PictureBox147.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox147.Name = "PictureBox147"
        Me.PictureBox147.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox147.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox147.TabIndex = 119
        Me.PictureBox147.TabStop = False
        '
        'PictureBox153
        '
        Me.PictureBox153.Enabled = False
        Me.PictureBox153.Image = My.Resources.Resources.Refuel
        Me.PictureBox153.Location = New System.Drawing.Point(674, 198)
        Me.PictureBox153.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox153.Name = "PictureBox153"
        Me.PictureBox153.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox153.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox153.TabIndex = 97
        Me.PictureBox153.TabStop = False
        '
        'PictureBox151
        '
        Me.PictureBox151.Image = My.Resources.Resources.Marketplace
        Me.PictureBox151.Location = New System.Drawing.Point(464, 416)
        Me.PictureBox151.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox151.Name = "PictureBox151"
        Me.PictureBox151.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox151.TabIndex = 95
        Me.PictureBox151.TabStop = False
        Me.PictureBox151.Visible = False
        '
        'PictureBox152
        '
        Me.PictureBox152.Enabled = False
        Me.PictureBox152.Image = My.Resources.Resources.Insurancecompany
        Me.PictureBox152.Location = New System.Drawing.Point(479, 70)
        Me.PictureBox152.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox152.Name = "PictureBox152"
        Me.PictureBox152.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox152.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox152.TabIndex = 93
        Me.PictureBox152.TabStop = False
        '
        'PictureBox96
        '
        Me.PictureBox96.Enabled = False
        Me.PictureBox96.Image = My.Resources.Resources.icons8_payment_64
        Me.PictureBox96.Location = New System.Drawing.Point(533, 198)
        Me.PictureBox96.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox96.TabIndex = 91
        Me.PictureBox96.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.Enabled = False
        Me.PictureBox94.Image = My.Resources.Resources.VehicleClass
        Me.PictureBox94.Location = New System.Drawing.Point(321, 70)
        Me.PictureBox94.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox94.TabIndex = 89
        Me.PictureBox94.TabStop = False
        '
        'PictureBox92
        '
        Me.PictureBox92.Image = My.Resources.Resources.French_Metro_ticket__bus_
        Me.PictureBox92.Location = New System.Drawing.Point(224, 502)
        Me.PictureBox92.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox92.TabIndex = 87
        Me.PictureBox92.TabStop = False
        Me.PictureBox92.Visible = False
        '
        'PictureBox90
        '
        Me.PictureBox90.Enabled = False
        Me.PictureBox90.Image = My.Resources.Resources.eCredit_Card
        Me.PictureBox90.Location = New System.Drawing.Point(363, 566)
        Me.PictureBox90.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox90.TabIndex = 86
        Me.PictureBox90.TabStop = False
        Me.PictureBox90.Visible = False
        '
        'PictureBox84
        '
        Me.PictureBox84.Image = My.Resources.Resources.Video_Stack
        Me.PictureBox84.Location = New System.Drawing.Point(574, 504)
        Me.PictureBox84.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox84.Name = "PictureBox84"

    End Sub


End Class
