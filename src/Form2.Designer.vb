Partial Class Form2
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Label118.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label118.ForeColor = System.Drawing.SystemColors.Desktop
        Label118.Location = New System.Drawing.Point(339, 406)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(44, 12)
        Label118.TabIndex = 141
        Label118.Text = "黑名单"
        Label118.Visible = False
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label117.ForeColor = System.Drawing.SystemColors.Desktop
        Label117.Location = New System.Drawing.Point(184, 406)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(57, 12)
        Label117.TabIndex = 139
        Label117.Text = "欠费信息"
        Label117.Visible = False
        '
        'Label115
        '
        Label115.AutoSize = True
        Label115.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label115.ForeColor = System.Drawing.SystemColors.Desktop
        Label115.Location = New System.Drawing.Point(59, 406)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(57, 12)
        Label115.TabIndex = 137
        Label115.Text = "逾期合同"
        Label115.Visible = False
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label109.ForeColor = System.Drawing.SystemColors.Desktop
        Label109.Location = New System.Drawing.Point(307, 585)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(57, 12)
        Label109.TabIndex = 133
        Label109.Text = "到期合同"
        Label109.Visible = False
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label110.ForeColor = System.Drawing.SystemColors.Desktop
        Label110.Location = New System.Drawing.Point(302, 708)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(57, 12)
        Label110.TabIndex = 131
        Label110.Text = "逾期合同"
        Label110.Visible = False
        '
        'Label112
        '
        Label112.AutoSize = True
        Label112.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label112.ForeColor = System.Drawing.SystemColors.Desktop
        Label112.Location = New System.Drawing.Point(182, 475)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(70, 12)
        Label112.TabIndex = 130
        Label112.Text = "履行中合同"
        Label112.Visible = False
        '
        'Label113
        '
        Label113.AutoSize = True
        Label113.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label113.ForeColor = System.Drawing.SystemColors.Desktop
        Label113.Location = New System.Drawing.Point(70, 589)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(70, 12)
        Label113.TabIndex = 127
        Label113.Text = "已结算合同"
        Label113.Visible = False
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label116.ForeColor = System.Drawing.SystemColors.Desktop
        Label116.Location = New System.Drawing.Point(192, 589)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(57, 12)
        Label116.TabIndex = 121
        Label116.Text = "合同管理"
        Label116.Visible = False
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.SystemColors.Desktop
        Label4.Location = New System.Drawing.Point(271, 88)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(55, 15)
        Label4.TabIndex = 118
        Label4.Text = "合同信息"
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label125.ForeColor = System.Drawing.SystemColors.Desktop
        Label125.Location = New System.Drawing.Point(638, 186)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(57, 12)
        Label125.TabIndex = 116
        Label125.Text = "企业租车"
        Label125.Visible = False
        '
        'Label124
        '
        Label124.AutoSize = True
        Label124.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label124.ForeColor = System.Drawing.SystemColors.Desktop
        Label124.Location = New System.Drawing.Point(989, 95)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(57, 12)
        Label124.TabIndex = 114
        Label124.Text = "机场接送"
        Label124.Visible = False
        '
        'Label123
        '
        Label123.AutoSize = True
        Label123.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label123.ForeColor = System.Drawing.SystemColors.Desktop
        Label123.Location = New System.Drawing.Point(155, 91)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(77, 12)
        Label123.TabIndex = 109
        Label123.Text = "团体用车意向"
        '
        'Label122
        '
        Label122.AutoSize = True
        Label122.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label122.ForeColor = System.Drawing.SystemColors.Desktop
        Label122.Location = New System.Drawing.Point(862, 95)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(83, 12)
        Label122.TabIndex = 112
        Label122.Text = "长途往返用车"
        Label122.Visible = False
        '
        'Label111
        '
        Label111.AutoSize = True
        Label111.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label111.ForeColor = System.Drawing.SystemColors.Desktop
        Label111.Location = New System.Drawing.Point(546, 95)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(83, 12)
        Label111.TabIndex = 110
        Label111.Text = "会议接待用车"
        Label111.Visible = False
        '
        'Label114
        '
        Label114.AutoSize = True
        Label114.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label114.ForeColor = System.Drawing.SystemColors.Desktop
        Label114.Location = New System.Drawing.Point(713, 96)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(57, 12)
        Label114.TabIndex = 107
        Label114.Text = "婚庆用车"
        Label114.Visible = False
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label121.ForeColor = System.Drawing.SystemColors.Desktop
        Label121.Location = New System.Drawing.Point(974, 494)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(31, 12)
        Label121.TabIndex = 92
        Label121.Text = "待租"
        Label121.Visible = False
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label120.ForeColor = System.Drawing.SystemColors.Desktop
        Label120.Location = New System.Drawing.Point(896, 409)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(31, 12)
        Label120.TabIndex = 90
        Label120.Text = "整备"
        Label120.Visible = False
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label119.ForeColor = System.Drawing.SystemColors.Desktop
        Label119.Location = New System.Drawing.Point(45, 88)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(79, 15)
        Label119.TabIndex = 87
        Label119.Text = "网络预订信息"
        '
        'Label108
        '
        Label108.AutoSize = True
        Label108.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label108.ForeColor = System.Drawing.SystemColors.Desktop
        Label108.Location = New System.Drawing.Point(666, 301)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(31, 12)
        Label108.TabIndex = 84
        Label108.Text = "换车"
        Label108.Visible = False
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label107.ForeColor = System.Drawing.SystemColors.Desktop
        Label107.Location = New System.Drawing.Point(673, 526)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(31, 12)
        Label107.TabIndex = 79
        Label107.Text = "续租"
        Label107.Visible = False
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label106.ForeColor = System.Drawing.SystemColors.Desktop
        Label106.Location = New System.Drawing.Point(554, 406)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(57, 12)
        Label106.TabIndex = 75
        Label106.Text = "预订信息"
        Label106.Visible = False
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label105.ForeColor = System.Drawing.SystemColors.Desktop
        Label105.Location = New System.Drawing.Point(776, 406)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(31, 12)
        Label105.TabIndex = 72
        Label105.Text = "还车"
        Label105.Visible = False
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label48.ForeColor = System.Drawing.SystemColors.Desktop
        Label48.Location = New System.Drawing.Point(673, 406)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(31, 12)
        Label48.TabIndex = 69
        Label48.Text = "租车"
        Label48.Visible = False
        '
        'TabPage5
        '
        TabPage5.Controls.Add(Label93)
        TabPage5.Controls.Add(Label99)
        TabPage5.Controls.Add(Label97)
        TabPage5.Controls.Add(Label98)
        TabPage5.Controls.Add(Label47)
        TabPage5.Controls.Add(Label46)
        TabPage5.Controls.Add(Label45)
        TabPage5.Controls.Add(Label43)
        TabPage5.Controls.Add(Label41)
        TabPage5.Controls.Add(Label40)
        TabPage5.Controls.Add(Label39)
        TabPage5.Controls.Add(Label38)
        TabPage5.Controls.Add(Label37)
        TabPage5.Controls.Add(Label36)
        TabPage5.Controls.Add(Label35)
        TabPage5.Controls.Add(PictureBox147)
        TabPage5.Controls.Add(PictureBox153)
        TabPage5.Controls.Add(PictureBox151)
        TabPage5.Controls.Add(PictureBox152)
        TabPage5.Controls.Add(PictureBox96)
        TabPage5.Controls.Add(PictureBox94)
        TabPage5.Controls.Add(PictureBox92)
        TabPage5.Controls.Add(PictureBox90)
        TabPage5.Controls.Add(PictureBox84)
        TabPage5.Controls.Add(PictureBox82)
        TabPage5.Controls.Add(PictureBox80)
        TabPage5.Controls.Add(PictureBox78)
        TabPage5.Controls.Add(PictureBox76)
        TabPage5.Controls.Add(PictureBox74)
        TabPage5.Controls.Add(PictureBox72)
        TabPage5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage5.Location = New System.Drawing.Point(4, 29)
        TabPage5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage5.Name = "TabPage5"
        TabPage5.Size = New System.Drawing.Size(1217, 849)
        TabPage5.TabIndex = 4
        TabPage5.Text = "基础信息"
        TabPage5.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Label93.AutoSize = True
        Label93.BackColor = System.Drawing.Color.Transparent
        Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label93.ForeColor = System.Drawing.SystemColors.Desktop
        Label93.Location = New System.Drawing.Point(105, 245)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(55, 15)
        Label93.TabIndex = 120
        Label93.Text = "车辆设置"
        '
        'Label99
        '
        Label99.AutoSize = True
        Label99.BackColor = System.Drawing.Color.Transparent
        Label99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label99.ForeColor = System.Drawing.SystemColors.Desktop
        Label99.Location = New System.Drawing.Point(669, 244)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(55, 15)
        Label99.TabIndex = 98
        Label99.Text = "加油选项"
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.BackColor = System.Drawing.Color.Transparent
        Label97.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label97.ForeColor = System.Drawing.SystemColors.Desktop
        Label97.Location = New System.Drawing.Point(441, 465)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(83, 12)
        Label97.TabIndex = 96
        Label97.Text = "保险代理公司"
        Label97.Visible = False
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.BackColor = System.Drawing.Color.Transparent
        Label98.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.ForeColor = System.Drawing.SystemColors.Desktop
        Label98.Location = New System.Drawing.Point(472, 119)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(55, 15)
        Label98.TabIndex = 94
        Label98.Text = "保险公司"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.BackColor = System.Drawing.Color.Transparent
        Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.ForeColor = System.Drawing.SystemColors.Desktop
        Label47.Location = New System.Drawing.Point(528, 245)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(55, 15)
        Label47.TabIndex = 92
        Label47.Text = "付款选项"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.BackColor = System.Drawing.Color.Transparent
        Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.ForeColor = System.Drawing.SystemColors.Desktop
        Label46.Location = New System.Drawing.Point(316, 118)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(55, 15)
        Label46.TabIndex = 90
        Label46.Text = "车辆级别"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.Color.Transparent
        Label45.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label45.ForeColor = System.Drawing.SystemColors.Desktop
        Label45.Location = New System.Drawing.Point(210, 549)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(70, 12)
        Label45.TabIndex = 88
        Label45.Text = "供应商类型"
        Label45.Visible = False
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.BackColor = System.Drawing.Color.Transparent
        Label43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label43.ForeColor = System.Drawing.SystemColors.Desktop
        Label43.Location = New System.Drawing.Point(355, 614)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(57, 12)
        Label43.TabIndex = 85
        Label43.Text = "账户信息"
        Label43.Visible = False
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.BackColor = System.Drawing.Color.Transparent
        Label41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label41.ForeColor = System.Drawing.SystemColors.Desktop
        Label41.Location = New System.Drawing.Point(560, 554)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(57, 12)
        Label41.TabIndex = 84
        Label41.Text = "采购类型"
        Label41.Visible = False
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.BackColor = System.Drawing.Color.Transparent
        Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.ForeColor = System.Drawing.SystemColors.Desktop
        Label40.Location = New System.Drawing.Point(392, 245)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(55, 15)
        Label40.TabIndex = 82
        Label40.Text = "费税设置"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.BackColor = System.Drawing.Color.Transparent
        Label39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label39.ForeColor = System.Drawing.SystemColors.Desktop
        Label39.Location = New System.Drawing.Point(560, 464)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(31, 12)
        Label39.TabIndex = 80
        Label39.Text = "仓库"
        Label39.Visible = False
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.BackColor = System.Drawing.Color.Transparent
        Label38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label38.ForeColor = System.Drawing.SystemColors.Desktop
        Label38.Location = New System.Drawing.Point(658, 464)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(57, 12)
        Label38.TabIndex = 78
        Label38.Text = "货物设置"
        Label38.Visible = False
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.BackColor = System.Drawing.Color.Transparent
        Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.ForeColor = System.Drawing.SystemColors.Desktop
        Label37.Location = New System.Drawing.Point(42, 118)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(67, 15)
        Label37.TabIndex = 76
        Label37.Text = "本公司信息"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.BackColor = System.Drawing.Color.Transparent
        Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.ForeColor = System.Drawing.SystemColors.Desktop
        Label36.Location = New System.Drawing.Point(243, 245)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(55, 15)
        Label36.TabIndex = 74
        Label36.Text = "通用设置"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.BackColor = System.Drawing.Color.Transparent
        Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.ForeColor = System.Drawing.SystemColors.Desktop
        Label35.Location = New System.Drawing.Point(186, 118)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(55, 15)
        Label35.TabIndex = 72
        Label35.Text = "员工信息"
        '
        'TabPage3
        '
        TabPage3.BackColor = System.Drawing.Color.LightGray
        TabPage3.Controls.Add(Label14)
        TabPage3.Controls.Add(Label13)
        TabPage3.Controls.Add(Label3)
        TabPage3.Controls.Add(Label2)
        TabPage3.Controls.Add(Label1)
        TabPage3.Controls.Add(Label101)
        TabPage3.Controls.Add(Label96)
        TabPage3.Controls.Add(Label95)
        TabPage3.Controls.Add(Label94)
        TabPage3.Controls.Add(Label87)
        TabPage3.Controls.Add(Label30)
        TabPage3.Controls.Add(Label28)
        TabPage3.Controls.Add(Label27)
        TabPage3.Controls.Add(Label26)
        TabPage3.Controls.Add(Label25)
        TabPage3.Controls.Add(Label23)
        TabPage3.Controls.Add(Label22)
        TabPage3.Controls.Add(Label21)
        TabPage3.Controls.Add(PictureBox12)
        TabPage3.Controls.Add(PictureBox10)
        TabPage3.Controls.Add(PictureBox156)
        TabPage3.Controls.Add(PictureBox155)
        TabPage3.Controls.Add(PictureBox154)
        TabPage3.Controls.Add(PictureBox150)
        TabPage3.Controls.Add(PictureBox149)
        TabPage3.Controls.Add(PictureBox148)
        TabPage3.Controls.Add(PictureBox136)
        TabPage3.Controls.Add(PictureBox59)
        TabPage3.Controls.Add(PictureBox57)
        TabPage3.Controls.Add(PictureBox55)
        TabPage3.Controls.Add(PictureBox56)
        TabPage3.Controls.Add(PictureBox53)
        TabPage3.Controls.Add(PictureBox54)
        TabPage3.Controls.Add(PictureBox51)
        TabPage3.Controls.Add(PictureBox52)
        TabPage3.Controls.Add(PictureBox49)
        TabPage3.Controls.Add(PictureBox50)
        TabPage3.Controls.Add(PictureBox47)
        TabPage3.Controls.Add(PictureBox48)
        TabPage3.Controls.Add(PictureBox45)
        TabPage3.Controls.Add(PictureBox46)
        TabPage3.Controls.Add(PictureBox43)
        TabPage3.Controls.Add(PictureBox41)
        TabPage3.Controls.Add(PictureBox42)
        TabPage3.Controls.Add(PictureBox36)
        TabPage3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage3.Location = New System.Drawing.Point(4, 29)
        TabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(1217, 849)
        TabPage3.TabIndex = 2
        TabPage3.Text = "付款信息"
        TabPage3.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.SystemColors.Desktop
        Label14.Location = New System.Drawing.Point(49, 94)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(67, 15)
        Label14.TabIndex = 126
        Label14.Text = "付款单信息"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.SystemColors.Desktop
        Label13.Location = New System.Drawing.Point(202, 94)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(55, 15)
        Label13.TabIndex = 124
        Label13.Text = "支付记录"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label3.ForeColor = System.Drawing.SystemColors.Desktop
        Label3.Location = New System.Drawing.Point(762, 536)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(57, 12)
        Label3.TabIndex = 122
        Label3.Text = "消费结算"
        Label3.Visible = False
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label2.ForeColor = System.Drawing.SystemColors.Desktop
        Label2.Location = New System.Drawing.Point(828, 364)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(57, 12)
        Label2.TabIndex = 121
        Label2.Text = "消费结算"
        Label2.Visible = False
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label1.ForeColor = System.Drawing.SystemColors.Desktop
        Label1.Location = New System.Drawing.Point(950, 364)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(44, 12)
        Label1.TabIndex = 120
        Label1.Text = "退押金"
        Label1.Visible = False
        '
        'Label101
        '
        Label101.AutoSize = True
        Label101.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label101.ForeColor = System.Drawing.SystemColors.Desktop
        Label101.Location = New System.Drawing.Point(220, 369)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(44, 12)
        Label101.TabIndex = 118
        Label101.Text = "退款单"
        Label101.Visible = False
        '
        'Label96
        '
        Label96.AutoSize = True
        Label96.BackColor = System.Drawing.Color.Transparent
        Label96.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label96.ForeColor = System.Drawing.SystemColors.Desktop
        Label96.Location = New System.Drawing.Point(671, 536)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(57, 12)
        Label96.TabIndex = 114
        Label96.Text = "消费结算"
        Label96.Visible = False
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.BackColor = System.Drawing.Color.Transparent
        Label95.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label95.ForeColor = System.Drawing.SystemColors.Desktop
        Label95.Location = New System.Drawing.Point(600, 364)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(57, 12)
        Label95.TabIndex = 112
        Label95.Text = "积分管理"
        Label95.Visible = False
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.BackColor = System.Drawing.Color.Transparent
        Label94.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label94.ForeColor = System.Drawing.SystemColors.Desktop
        Label94.Location = New System.Drawing.Point(715, 364)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(57, 12)
        Label94.TabIndex = 110
        Label94.Text = "积分兑换"
        Label94.Visible = False
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.BackColor = System.Drawing.Color.Transparent
        Label87.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label87.ForeColor = System.Drawing.SystemColors.Desktop
        Label87.Location = New System.Drawing.Point(489, 364)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(57, 12)
        Label87.TabIndex = 108
        Label87.Text = "会员充值"
        Label87.Visible = False
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Gainsboro
        Label30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label30.ForeColor = System.Drawing.SystemColors.Desktop
        Label30.Location = New System.Drawing.Point(699, 460)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(57, 12)
        Label30.TabIndex = 61
        Label30.Text = "预存付款"
        Label30.Visible = False
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.Color.Gainsboro
        Label28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label28.ForeColor = System.Drawing.SystemColors.Desktop
        Label28.Location = New System.Drawing.Point(112, 579)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(57, 12)
        Label28.TabIndex = 55
        Label28.Text = "户间转账"
        Label28.Visible = False
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.Color.Gainsboro
        Label27.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label27.ForeColor = System.Drawing.SystemColors.Desktop
        Label27.Location = New System.Drawing.Point(66, 481)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(57, 12)
        Label27.TabIndex = 52
        Label27.Text = "直接入账"
        Label27.Visible = False
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.Gainsboro
        Label26.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label26.ForeColor = System.Drawing.SystemColors.Desktop
        Label26.Location = New System.Drawing.Point(229, 590)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(44, 12)
        Label26.TabIndex = 49
        Label26.Text = "付款单"
        Label26.Visible = False
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.Gainsboro
        Label25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label25.ForeColor = System.Drawing.SystemColors.Desktop
        Label25.Location = New System.Drawing.Point(313, 579)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(44, 12)
        Label25.TabIndex = 46
        Label25.Text = "应付单"
        Label25.Visible = False
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.BackColor = System.Drawing.Color.Gainsboro
        Label23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label23.ForeColor = System.Drawing.SystemColors.Desktop
        Label23.Location = New System.Drawing.Point(295, 416)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(44, 12)
        Label23.TabIndex = 40
        Label23.Text = "收入单"
        Label23.Visible = False
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.Color.Gainsboro
        Label22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label22.ForeColor = System.Drawing.SystemColors.Desktop
        Label22.Location = New System.Drawing.Point(112, 369)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(44, 12)
        Label22.TabIndex = 37
        Label22.Text = "费用单"
        Label22.Visible = False
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Gainsboro
        Label21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label21.ForeColor = System.Drawing.SystemColors.Desktop
        Label21.Location = New System.Drawing.Point(194, 481)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(57, 12)
        Label21.TabIndex = 34
        Label21.Text = "现金银行"
        Label21.Visible = False
        '
        'TabPage7
        '
        TabPage7.Controls.Add(Label15)
        TabPage7.Controls.Add(Label12)
        TabPage7.Controls.Add(Label11)
        TabPage7.Controls.Add(Label10)
        TabPage7.Controls.Add(Label9)
        TabPage7.Controls.Add(Label8)
        TabPage7.Controls.Add(Label7)
        TabPage7.Controls.Add(Label6)
        TabPage7.Controls.Add(Label5)
        TabPage7.Controls.Add(Label72)
        TabPage7.Controls.Add(Label73)
        TabPage7.Controls.Add(Label70)
        TabPage7.Controls.Add(Label71)
        TabPage7.Controls.Add(Label68)
        TabPage7.Controls.Add(Label69)
        TabPage7.Controls.Add(Label66)
        TabPage7.Controls.Add(Label67)
        TabPage7.Controls.Add(Label64)
        TabPage7.Controls.Add(Label65)
        TabPage7.Controls.Add(Label62)
        TabPage7.Controls.Add(Label63)
        TabPage7.Controls.Add(Label60)
        TabPage7.Controls.Add(Label61)
        TabPage7.Controls.Add(Label57)
        TabPage7.Controls.Add(Label58)
        TabPage7.Controls.Add(Label59)
        TabPage7.Controls.Add(Label54)
        TabPage7.Controls.Add(Label55)
        TabPage7.Controls.Add(Label56)
        TabPage7.Controls.Add(PictureBox9)
        TabPage7.Controls.Add(PictureBox8)
        TabPage7.Controls.Add(PictureBox7)
        TabPage7.Controls.Add(PictureBox6)
        TabPage7.Controls.Add(PictureBox5)
        TabPage7.Controls.Add(PictureBox4)
        TabPage7.Controls.Add(PictureBox3)
        TabPage7.Controls.Add(PictureBox2)
        TabPage7.Controls.Add(PictureBox113)
        TabPage7.Controls.Add(PictureBox114)
        TabPage7.Controls.Add(PictureBox111)
        TabPage7.Controls.Add(PictureBox112)
        TabPage7.Controls.Add(PictureBox107)
        TabPage7.Controls.Add(PictureBox110)
        TabPage7.Controls.Add(PictureBox103)
        TabPage7.Controls.Add(PictureBox105)
        TabPage7.Controls.Add(PictureBox99)
        TabPage7.Controls.Add(PictureBox101)
        TabPage7.Controls.Add(PictureBox95)
        TabPage7.Controls.Add(PictureBox97)
        TabPage7.Controls.Add(PictureBox91)
        TabPage7.Controls.Add(PictureBox93)
        TabPage7.Controls.Add(PictureBox85)
        TabPage7.Controls.Add(PictureBox87)
        TabPage7.Controls.Add(PictureBox89)
        TabPage7.Controls.Add(PictureBox79)
        TabPage7.Controls.Add(PictureBox81)
        TabPage7.Controls.Add(PictureBox83)
        TabPage7.Controls.Add(PictureBox115)
        TabPage7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage7.Location = New System.Drawing.Point(4, 29)
        TabPage7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage7.Size = New System.Drawing.Size(1217, 849)
        TabPage7.TabIndex = 6
        TabPage7.Text = "报表信息"
        TabPage7.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.SystemColors.Desktop
        Label15.Location = New System.Drawing.Point(354, 311)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(79, 15)
        Label15.TabIndex = 131
        Label15.Text = "经营情况摘要"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.SystemColors.Desktop
        Label12.Location = New System.Drawing.Point(366, 99)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(55, 15)
        Label12.TabIndex = 130
        Label12.Text = "车辆费用"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.SystemColors.Desktop
        Label11.Location = New System.Drawing.Point(166, 311)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(139, 15)
        Label11.TabIndex = 128
        Label11.Text = "付款记录（按付款类型）"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.SystemColors.Desktop
        Label10.Location = New System.Drawing.Point(21, 311)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(127, 15)
        Label10.TabIndex = 126
        Label10.Text = "付款单（按时间统计）"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.SystemColors.Desktop
        Label9.Location = New System.Drawing.Point(339, 204)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(115, 15)
        Label9.TabIndex = 124
        Label9.Text = "租金（按客户统计）"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.SystemColors.Desktop
        Label8.Location = New System.Drawing.Point(176, 204)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(115, 15)
        Label8.TabIndex = 122
        Label8.Text = "租金（按车辆统计）"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.SystemColors.Desktop
        Label7.Location = New System.Drawing.Point(31, 204)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(115, 15)
        Label7.TabIndex = 120
        Label7.Text = "租金（按时间统计）"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.SystemColors.Desktop
        Label6.Location = New System.Drawing.Point(57, 99)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(55, 15)
        Label6.TabIndex = 118
        Label6.Text = "客户列表"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.SystemColors.Desktop
        Label5.Location = New System.Drawing.Point(202, 99)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(55, 15)
        Label5.TabIndex = 116
        Label5.Text = "车辆列表"
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label72.ForeColor = System.Drawing.SystemColors.Desktop
        Label72.Location = New System.Drawing.Point(619, 700)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(70, 12)
        Label72.TabIndex = 113
        Label72.Text = "退款明细表"
        Label72.Visible = False
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label73.ForeColor = System.Drawing.SystemColors.Desktop
        Label73.Location = New System.Drawing.Point(1029, 404)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(57, 12)
        Label73.TabIndex = 111
        Label73.Text = "经营统计"
        Label73.Visible = False
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label70.ForeColor = System.Drawing.SystemColors.Desktop
        Label70.Location = New System.Drawing.Point(846, 616)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(70, 12)
        Label70.TabIndex = 109
        Label70.Text = "付款明细表"
        Label70.Visible = False
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.BackColor = System.Drawing.Color.Transparent
        Label71.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label71.ForeColor = System.Drawing.SystemColors.Desktop
        Label71.Location = New System.Drawing.Point(551, 501)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(70, 12)
        Label71.TabIndex = 107
        Label71.Text = "付款汇总表"
        Label71.Visible = False
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.BackColor = System.Drawing.Color.Transparent
        Label68.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label68.ForeColor = System.Drawing.SystemColors.Desktop
        Label68.Location = New System.Drawing.Point(901, 402)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(70, 12)
        Label68.TabIndex = 105
        Label68.Text = "收入汇总表"
        Label68.Visible = False
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.BackColor = System.Drawing.Color.Transparent
        Label69.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label69.ForeColor = System.Drawing.SystemColors.Desktop
        Label69.Location = New System.Drawing.Point(122, 616)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(70, 12)
        Label69.TabIndex = 103
        Label69.Text = "预付汇总表"
        Label69.Visible = False
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label66.ForeColor = System.Drawing.SystemColors.Desktop
        Label66.Location = New System.Drawing.Point(623, 534)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(70, 12)
        Label66.TabIndex = 101
        Label66.Text = "出库明细表"
        Label66.Visible = False
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label67.ForeColor = System.Drawing.SystemColors.Desktop
        Label67.Location = New System.Drawing.Point(212, 505)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(70, 12)
        Label67.TabIndex = 99
        Label67.Text = "出库汇总表"
        Label67.Visible = False
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label64.ForeColor = System.Drawing.SystemColors.Desktop
        Label64.Location = New System.Drawing.Point(790, 404)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(70, 12)
        Label64.TabIndex = 97
        Label64.Text = "费用汇总表"
        Label64.Visible = False
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label65.ForeColor = System.Drawing.SystemColors.Desktop
        Label65.Location = New System.Drawing.Point(433, 486)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(70, 12)
        Label65.TabIndex = 95
        Label65.Text = "退货汇总表"
        Label65.Visible = False
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label62.ForeColor = System.Drawing.SystemColors.Desktop
        Label62.Location = New System.Drawing.Point(320, 505)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(70, 12)
        Label62.TabIndex = 93
        Label62.Text = "货品汇总表"
        Label62.Visible = False
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label63.ForeColor = System.Drawing.SystemColors.Desktop
        Label63.Location = New System.Drawing.Point(13, 616)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(70, 12)
        Label63.TabIndex = 91
        Label63.Text = "应付汇总表"
        Label63.Visible = False
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.BackColor = System.Drawing.Color.Transparent
        Label60.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label60.ForeColor = System.Drawing.SystemColors.Desktop
        Label60.Location = New System.Drawing.Point(726, 512)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(83, 12)
        Label60.TabIndex = 89
        Label60.Text = "月度经营查看"
        Label60.Visible = False
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label61.ForeColor = System.Drawing.SystemColors.Desktop
        Label61.Location = New System.Drawing.Point(876, 512)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(83, 12)
        Label61.TabIndex = 87
        Label61.Text = "年度经营查看"
        Label61.Visible = False
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label57.ForeColor = System.Drawing.SystemColors.Desktop
        Label57.Location = New System.Drawing.Point(482, 535)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(70, 12)
        Label57.TabIndex = 85
        Label57.Text = "到货明细表"
        Label57.Visible = False
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label58.ForeColor = System.Drawing.SystemColors.Desktop
        Label58.Location = New System.Drawing.Point(191, 616)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(70, 12)
        Label58.TabIndex = 83
        Label58.Text = "入库明细表"
        Label58.Visible = False
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label59.ForeColor = System.Drawing.SystemColors.Desktop
        Label59.Location = New System.Drawing.Point(115, 505)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(70, 12)
        Label59.TabIndex = 81
        Label59.Text = "入库汇总表"
        Label59.Visible = False
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label54.ForeColor = System.Drawing.SystemColors.Desktop
        Label54.Location = New System.Drawing.Point(16, 505)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(70, 12)
        Label54.TabIndex = 79
        Label54.Text = "采购汇总表"
        Label54.Visible = False
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label55.ForeColor = System.Drawing.SystemColors.Desktop
        Label55.Location = New System.Drawing.Point(59, 616)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(70, 12)
        Label55.TabIndex = 77
        Label55.Text = "到货汇总表"
        Label55.Visible = False
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label56.ForeColor = System.Drawing.SystemColors.Desktop
        Label56.Location = New System.Drawing.Point(532, 598)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(70, 12)
        Label56.TabIndex = 75
        Label56.Text = "采购明细表"
        Label56.Visible = False
        '
        'TabPage6
        '
        TabPage6.Controls.Add(Label126)
        TabPage6.Controls.Add(Label31)
        TabPage6.Controls.Add(Label34)
        TabPage6.Controls.Add(Label51)
        TabPage6.Controls.Add(Label86)
        TabPage6.Controls.Add(Label88)
        TabPage6.Controls.Add(Label89)
        TabPage6.Controls.Add(Label90)
        TabPage6.Controls.Add(Label91)
        TabPage6.Controls.Add(Label92)
        TabPage6.Controls.Add(Label52)
        TabPage6.Controls.Add(Label50)
        TabPage6.Controls.Add(Label49)
        TabPage6.Controls.Add(PictureBox200)
        TabPage6.Controls.Add(PictureBox44)
        TabPage6.Controls.Add(PictureBox67)
        TabPage6.Controls.Add(PictureBox70)
        TabPage6.Controls.Add(PictureBox122)
        TabPage6.Controls.Add(PictureBox142)
        TabPage6.Controls.Add(PictureBox143)
        TabPage6.Controls.Add(PictureBox144)
        TabPage6.Controls.Add(PictureBox145)
        TabPage6.Controls.Add(PictureBox146)
        TabPage6.Controls.Add(PictureBox106)
        TabPage6.Controls.Add(PictureBox102)
        TabPage6.Controls.Add(PictureBox100)
        TabPage6.Controls.Add(PictureBox77)
        TabPage6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage6.Location = New System.Drawing.Point(4, 29)
        TabPage6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage6.Name = "TabPage6"
        TabPage6.Size = New System.Drawing.Size(1217, 849)
        TabPage6.TabIndex = 5
        TabPage6.Text = "系统设置"
        TabPage6.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.BackColor = System.Drawing.Color.Transparent
        Label126.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label126.ForeColor = System.Drawing.SystemColors.Desktop
        Label126.Location = New System.Drawing.Point(680, 510)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(57, 12)
        Label126.TabIndex = 138
        Label126.Text = "保险公司"
        Label126.Visible = False
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label31.ForeColor = System.Drawing.SystemColors.Desktop
        Label31.Location = New System.Drawing.Point(598, 234)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(57, 12)
        Label31.TabIndex = 136
        Label31.Text = "遗失换卡"
        Label31.Visible = False
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.BackColor = System.Drawing.Color.Transparent
        Label34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label34.ForeColor = System.Drawing.SystemColors.Desktop
        Label34.Location = New System.Drawing.Point(505, 502)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(57, 12)
        Label34.TabIndex = 134
        Label34.Text = "班组设置"
        Label34.Visible = False
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.BackColor = System.Drawing.Color.Transparent
        Label51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label51.ForeColor = System.Drawing.SystemColors.Desktop
        Label51.Location = New System.Drawing.Point(596, 330)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(70, 12)
        Label51.TabIndex = 132
        Label51.Text = "积分转换率"
        Label51.Visible = False
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.BackColor = System.Drawing.Color.Transparent
        Label86.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label86.ForeColor = System.Drawing.SystemColors.Desktop
        Label86.Location = New System.Drawing.Point(733, 330)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(57, 12)
        Label86.TabIndex = 129
        Label86.Text = "短信设置"
        Label86.Visible = False
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.BackColor = System.Drawing.Color.Transparent
        Label88.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label88.ForeColor = System.Drawing.SystemColors.Desktop
        Label88.Location = New System.Drawing.Point(598, 502)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(57, 12)
        Label88.TabIndex = 128
        Label88.Text = "支付方式"
        Label88.Visible = False
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.BackColor = System.Drawing.Color.Transparent
        Label89.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label89.ForeColor = System.Drawing.SystemColors.Desktop
        Label89.Location = New System.Drawing.Point(713, 234)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(83, 12)
        Label89.TabIndex = 126
        Label89.Text = "兑换商品设置"
        Label89.Visible = False
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.BackColor = System.Drawing.Color.Transparent
        Label90.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label90.ForeColor = System.Drawing.SystemColors.Desktop
        Label90.Location = New System.Drawing.Point(856, 234)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(57, 12)
        Label90.TabIndex = 124
        Label90.Text = "会员类型"
        Label90.Visible = False
    End Sub
End Class
