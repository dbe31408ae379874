<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYanCheDan1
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
        Dim Label65 As System.Windows.Forms.Label
        Dim Label64 As System.Windows.Forms.Label
        Dim Label63 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label61 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYanCheDan1))
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SNComboBox = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.YCDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet1 = New eCar2011.eCar2011DataSet()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.YcdTableAdapter1 = New eCar2011.eCar2011DataSetTableAdapters.YCDTableAdapter()
        Me.ComboBox75 = New System.Windows.Forms.ComboBox()
        Me.ComboBox76 = New System.Windows.Forms.ComboBox()
        Me.ComboBox77 = New System.Windows.Forms.ComboBox()
        Me.ComboBox78 = New System.Windows.Forms.ComboBox()
        Me.ComboBox79 = New System.Windows.Forms.ComboBox()
        Me.ComboBox80 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBox81 = New System.Windows.Forms.ComboBox()
        Me.ComboBox82 = New System.Windows.Forms.ComboBox()
        Me.ComboBox83 = New System.Windows.Forms.ComboBox()
        Me.ComboBox84 = New System.Windows.Forms.ComboBox()
        Me.ComboBox85 = New System.Windows.Forms.ComboBox()
        Me.ComboBox86 = New System.Windows.Forms.ComboBox()
        Me.ComboBox87 = New System.Windows.Forms.ComboBox()
        Me.ComboBox88 = New System.Windows.Forms.ComboBox()
        Me.ComboBox89 = New System.Windows.Forms.ComboBox()
        Me.ComboBox90 = New System.Windows.Forms.ComboBox()
        Me.ComboBox91 = New System.Windows.Forms.ComboBox()
        Me.ComboBox92 = New System.Windows.Forms.ComboBox()
        Me.ComboBox93 = New System.Windows.Forms.ComboBox()
        Me.ComboBox94 = New System.Windows.Forms.ComboBox()
        Me.ComboBox95 = New System.Windows.Forms.ComboBox()
        Me.ComboBox96 = New System.Windows.Forms.ComboBox()
        Me.ComboBox33 = New System.Windows.Forms.ComboBox()
        Me.ComboBox34 = New System.Windows.Forms.ComboBox()
        Me.ComboBox35 = New System.Windows.Forms.ComboBox()
        Me.ComboBox36 = New System.Windows.Forms.ComboBox()
        Me.ComboBox37 = New System.Windows.Forms.ComboBox()
        Me.ComboBox38 = New System.Windows.Forms.ComboBox()
        Me.ComboBox39 = New System.Windows.Forms.ComboBox()
        Me.ComboBox40 = New System.Windows.Forms.ComboBox()
        Me.ComboBox41 = New System.Windows.Forms.ComboBox()
        Me.ComboBox42 = New System.Windows.Forms.ComboBox()
        Me.ComboBox43 = New System.Windows.Forms.ComboBox()
        Me.ComboBox44 = New System.Windows.Forms.ComboBox()
        Me.ComboBox45 = New System.Windows.Forms.ComboBox()
        Me.ComboBox46 = New System.Windows.Forms.ComboBox()
        Me.ComboBox47 = New System.Windows.Forms.ComboBox()
        Me.ComboBox48 = New System.Windows.Forms.ComboBox()
        Me.ComboBox49 = New System.Windows.Forms.ComboBox()
        Me.ComboBox50 = New System.Windows.Forms.ComboBox()
        Me.ComboBox51 = New System.Windows.Forms.ComboBox()
        Me.ComboBox52 = New System.Windows.Forms.ComboBox()
        Me.ComboBox55 = New System.Windows.Forms.ComboBox()
        Me.ComboBox56 = New System.Windows.Forms.ComboBox()
        Me.ComboBox57 = New System.Windows.Forms.ComboBox()
        Me.ComboBox58 = New System.Windows.Forms.ComboBox()
        Me.ComboBox59 = New System.Windows.Forms.ComboBox()
        Me.ComboBox60 = New System.Windows.Forms.ComboBox()
        Me.ComboBox61 = New System.Windows.Forms.ComboBox()
        Me.ComboBox62 = New System.Windows.Forms.ComboBox()
        Me.ComboBox63 = New System.Windows.Forms.ComboBox()
        Me.ComboBox64 = New System.Windows.Forms.ComboBox()
        Me.ComboBox31 = New System.Windows.Forms.ComboBox()
        Me.ComboBox32 = New System.Windows.Forms.ComboBox()
        Me.ComboBox29 = New System.Windows.Forms.ComboBox()
        Me.ComboBox30 = New System.Windows.Forms.ComboBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Label65 = New System.Windows.Forms.Label()
        Label64 = New System.Windows.Forms.Label()
        Label63 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        Label61 = New System.Windows.Forms.Label()
        Label60 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label59 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label57 = New System.Windows.Forms.Label()
        Label58 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        Label49 = New System.Windows.Forms.Label()
        Label50 = New System.Windows.Forms.Label()
        Label51 = New System.Windows.Forms.Label()
        Label52 = New System.Windows.Forms.Label()
        Label53 = New System.Windows.Forms.Label()
        Label54 = New System.Windows.Forms.Label()
        Label55 = New System.Windows.Forms.Label()
        Label56 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        BHLabel = New System.Windows.Forms.Label()
        SerialNumberLabel = New System.Windows.Forms.Label()
        Dim Label33 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Location = New System.Drawing.Point(1043, 896)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(53, 12)
        Label65.TabIndex = 370
        Label65.Text = "回车油量"
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(770, 896)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(65, 12)
        Label64.TabIndex = 368
        Label64.Text = "回车公里数"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(492, 896)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(53, 12)
        Label63.TabIndex = 366
        Label63.Text = "出车油量"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(221, 896)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(65, 12)
        Label62.TabIndex = 364
        Label62.Text = "出车公里数"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(783, 869)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(53, 12)
        Label61.TabIndex = 362
        Label61.Text = "验车说明"
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(231, 869)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(53, 12)
        Label60.TabIndex = 360
        Label60.Text = "验车说明"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label45.ForeColor = System.Drawing.Color.Red
        Label45.Location = New System.Drawing.Point(772, 592)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(56, 16)
        Label45.TabIndex = 359
        Label45.Text = "还车时"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label59.ForeColor = System.Drawing.Color.Red
        Label59.Location = New System.Drawing.Point(230, 592)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(56, 16)
        Label59.TabIndex = 358
        Label59.Text = "发车时"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label43.ForeColor = System.Drawing.Color.Red
        Label43.Location = New System.Drawing.Point(1334, 309)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(56, 16)
        Label43.TabIndex = 357
        Label43.Text = "还车时"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label44.ForeColor = System.Drawing.Color.Red
        Label44.Location = New System.Drawing.Point(1256, 309)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(56, 16)
        Label44.TabIndex = 356
        Label44.Text = "发车时"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label41.ForeColor = System.Drawing.Color.Red
        Label41.Location = New System.Drawing.Point(1117, 309)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(56, 16)
        Label41.TabIndex = 355
        Label41.Text = "还车时"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label42.ForeColor = System.Drawing.Color.Red
        Label42.Location = New System.Drawing.Point(1039, 309)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(56, 16)
        Label42.TabIndex = 354
        Label42.Text = "发车时"
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label57.ForeColor = System.Drawing.Color.Red
        Label57.Location = New System.Drawing.Point(880, 309)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(56, 16)
        Label57.TabIndex = 352
        Label57.Text = "还车时"
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label58.ForeColor = System.Drawing.Color.Red
        Label58.Location = New System.Drawing.Point(802, 309)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(56, 16)
        Label58.TabIndex = 351
        Label58.Text = "发车时"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(1201, 424)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(53, 12)
        Label46.TabIndex = 333
        Label46.Text = "随车手册"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(1213, 398)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(41, 12)
        Label47.TabIndex = 330
        Label47.Text = "行驶证"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(755, 554)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(41, 12)
        Label48.TabIndex = 327
        Label48.Text = "车钥匙"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(743, 528)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(53, 12)
        Label49.TabIndex = 324
        Label49.Text = "儿童座椅"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(773, 502)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(23, 12)
        Label50.TabIndex = 321
        Label50.Text = "GPS"
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(743, 476)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(53, 12)
        Label51.TabIndex = 318
        Label51.Text = "随车贴标"
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(767, 450)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(29, 12)
        Label52.TabIndex = 315
        Label52.Text = "脚垫"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(767, 424)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(29, 12)
        Label53.TabIndex = 312
        Label53.Text = "内饰"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(743, 398)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(53, 12)
        Label54.TabIndex = 309
        Label54.Text = "座椅调节"
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(743, 373)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(53, 12)
        Label55.TabIndex = 304
        Label55.Text = "天窗开关"
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(755, 346)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(41, 12)
        Label56.TabIndex = 303
        Label56.Text = "遮阳板"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label39.ForeColor = System.Drawing.Color.Red
        Label39.Location = New System.Drawing.Point(645, 309)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(56, 16)
        Label39.TabIndex = 302
        Label39.Text = "还车时"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label40.ForeColor = System.Drawing.Color.Red
        Label40.Location = New System.Drawing.Point(567, 309)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(56, 16)
        Label40.TabIndex = 301
        Label40.Text = "发车时"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(1212, 346)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(41, 12)
        Label23.TabIndex = 298
        Label23.Text = "后视镜"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(994, 557)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(41, 12)
        Label24.TabIndex = 295
        Label24.Text = "安全带"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(995, 502)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(41, 12)
        Label25.TabIndex = 292
        Label25.Text = "转向灯"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(995, 476)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(41, 12)
        Label26.TabIndex = 289
        Label26.Text = "室内灯"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(1201, 372)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(53, 12)
        Label27.TabIndex = 286
        Label27.Text = "车窗升降"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(1213, 476)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(41, 12)
        Label28.TabIndex = 283
        Label28.Text = "储物盒"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(1213, 450)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(41, 12)
        Label29.TabIndex = 280
        Label29.Text = "烟灰缸"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(519, 528)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(41, 12)
        Label30.TabIndex = 277
        Label30.Text = "点烟器"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(531, 502)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(29, 12)
        Label31.TabIndex = 274
        Label31.Text = "音响"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(531, 476)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(29, 12)
        Label32.TabIndex = 271
        Label32.Text = "空调"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(531, 450)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(29, 12)
        Label34.TabIndex = 265
        Label34.Text = "刹车"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(531, 424)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(29, 12)
        Label35.TabIndex = 262
        Label35.Text = "手刹"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(495, 398)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(65, 12)
        Label36.TabIndex = 259
        Label36.Text = "雨刷器开关"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(507, 373)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(53, 12)
        Label37.TabIndex = 254
        Label37.Text = "车灯开关"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(531, 346)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(29, 12)
        Label38.TabIndex = 253
        Label38.Text = "喇叭"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(995, 528)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(41, 12)
        Label22.TabIndex = 250
        Label22.Text = "方向盘"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(995, 450)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(41, 12)
        Label21.TabIndex = 247
        Label21.Text = "仪表盘"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(995, 424)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(41, 12)
        Label20.TabIndex = 244
        Label20.Text = "灭火器"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(995, 398)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(29, 12)
        Label19.TabIndex = 241
        Label19.Text = "备胎"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(995, 372)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(41, 12)
        Label18.TabIndex = 238
        Label18.Text = "警示牌"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(995, 346)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(41, 12)
        Label17.TabIndex = 235
        Label17.Text = "工具包"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(1212, 502)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(41, 12)
        Label16.TabIndex = 232
        Label16.Text = "千斤顶"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(274, 554)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(29, 12)
        Label15.TabIndex = 229
        Label15.Text = "车灯"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(274, 528)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(29, 12)
        Label14.TabIndex = 226
        Label14.Text = "天窗"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(260, 502)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(53, 12)
        Label13.TabIndex = 223
        Label13.Text = "车窗玻璃"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(262, 476)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(53, 12)
        Label12.TabIndex = 220
        Label12.Text = "车门把手"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(274, 450)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(41, 12)
        Label11.TabIndex = 217
        Label11.Text = "反光镜"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(274, 424)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(41, 12)
        Label10.TabIndex = 214
        Label10.Text = "雨刮器"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(261, 398)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(53, 12)
        Label9.TabIndex = 211
        Label9.Text = "风挡玻璃"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(274, 373)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(41, 12)
        Label7.TabIndex = 205
        Label7.Text = "后车轮"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label6.ForeColor = System.Drawing.Color.Red
        Label6.Location = New System.Drawing.Point(222, 309)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(72, 16)
        Label6.TabIndex = 204
        Label6.Text = "验车项目"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(274, 346)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(41, 12)
        Label5.TabIndex = 202
        Label5.Text = "前车轮"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label4.ForeColor = System.Drawing.Color.Red
        Label4.Location = New System.Drawing.Point(396, 309)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(56, 16)
        Label4.TabIndex = 201
        Label4.Text = "还车时"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label3.ForeColor = System.Drawing.Color.Red
        Label3.Location = New System.Drawing.Point(318, 309)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(56, 16)
        Label3.TabIndex = 200
        Label3.Text = "发车时"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(473, 273)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 198
        Label2.Text = "联系电话"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(225, 273)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(53, 12)
        Label1.TabIndex = 196
        Label1.Text = "会员名称"
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(225, 240)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(53, 12)
        BHLabel.TabIndex = 194
        BHLabel.Text = "合同编号"
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(-184, -246)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(41, 12)
        SerialNumberLabel.TabIndex = 201
        SerialNumberLabel.Text = "车牌号"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1041, 938)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 33)
        Me.Button2.TabIndex = 390
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SNComboBox
        '
        Me.SNComboBox.FormattingEnabled = True
        Me.SNComboBox.Location = New System.Drawing.Point(-137, -249)
        Me.SNComboBox.Name = "SNComboBox"
        Me.SNComboBox.Size = New System.Drawing.Size(149, 20)
        Me.SNComboBox.TabIndex = 196
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1146, 938)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 33)
        Me.Button4.TabIndex = 391
        Me.Button4.Text = "打印"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(938, 938)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 33)
        Me.Button1.TabIndex = 389
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYL", True))
        Me.TextBox8.Location = New System.Drawing.Point(1102, 893)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(149, 21)
        Me.TextBox8.TabIndex = 99
        '
        'YCDBindingSource
        '
        Me.YCDBindingSource.DataMember = "YCD"
        Me.YCDBindingSource.DataSource = Me.ECar2011DataSet1
        '
        'ECar2011DataSet1
        '
        Me.ECar2011DataSet1.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HGLS", True))
        Me.TextBox7.Location = New System.Drawing.Point(842, 893)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(149, 21)
        Me.TextBox7.TabIndex = 98
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYL", True))
        Me.TextBox6.Location = New System.Drawing.Point(551, 893)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(149, 21)
        Me.TextBox6.TabIndex = 96
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FGLS", True))
        Me.TextBox5.Location = New System.Drawing.Point(290, 893)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(149, 21)
        Me.TextBox5.TabIndex = 95
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HSM", True))
        Me.TextBox4.Location = New System.Drawing.Point(842, 866)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(411, 21)
        Me.TextBox4.TabIndex = 97
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FSM", True))
        Me.TextBox3.Location = New System.Drawing.Point(290, 866)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(410, 21)
        Me.TextBox3.TabIndex = 94
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(289, 837)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(693, 14)
        Me.Label8.TabIndex = 211
        Me.Label8.Text = "图例：√：正常完好齐全   N：缺少   —：划痕   ×：裂痕    ○：凹陷    ●：脱落    ☆：其它"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(324, -250)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton4.TabIndex = 200
        Me.RadioButton4.Text = "企业租车"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(233, -248)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton3.TabIndex = 199
        Me.RadioButton3.Text = "班车"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(134, -250)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton2.TabIndex = 198
        Me.RadioButton2.Text = "会议用车"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(45, -250)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton1.TabIndex = 197
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "自驾"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'YcdTableAdapter1
        '
        Me.YcdTableAdapter1.ClearBeforeFill = True
        '
        'ComboBox75
        '
        Me.ComboBox75.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HSCSC", True))
        Me.ComboBox75.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox75.Location = New System.Drawing.Point(1337, 421)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox75.TabIndex = 90
        Me.ComboBox75.Text = "√"
        '
        'ComboBox76
        '
        Me.ComboBox76.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FSCSC", True))
        Me.ComboBox76.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox76.Location = New System.Drawing.Point(1260, 421)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox76.TabIndex = 83
        Me.ComboBox76.Text = "√"
        '
        'ComboBox77
        '
        Me.ComboBox77.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HXSZ", True))
        Me.ComboBox77.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox77.Location = New System.Drawing.Point(1337, 395)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox77.TabIndex = 89
        Me.ComboBox77.Text = "√"
        '
        'ComboBox78
        '
        Me.ComboBox78.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FXSZ", True))
        Me.ComboBox78.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox78.Location = New System.Drawing.Point(1260, 395)
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox78.TabIndex = 82
        Me.ComboBox78.Text = "√"
        '
        'ComboBox79
        '
        Me.ComboBox79.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCYS", True))
        Me.ComboBox79.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox79.Location = New System.Drawing.Point(879, 551)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox79.TabIndex = 61
        Me.ComboBox79.Text = "√"
        '
        'ComboBox80
        '
        Me.ComboBox80.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCYS", True))
        Me.ComboBox80.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox80.Location = New System.Drawing.Point(802, 551)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox80.TabIndex = 52
        Me.ComboBox80.Text = "√"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Label33)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Label65)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Label64)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Label63)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Label62)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Label61)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Label60)
        Me.Panel1.Controls.Add(Label45)
        Me.Panel1.Controls.Add(Label59)
        Me.Panel1.Controls.Add(Label43)
        Me.Panel1.Controls.Add(Label44)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Label41)
        Me.Panel1.Controls.Add(Label42)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Label57)
        Me.Panel1.Controls.Add(Label58)
        Me.Panel1.Controls.Add(Me.ComboBox75)
        Me.Panel1.Controls.Add(Me.ComboBox76)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Label46)
        Me.Panel1.Controls.Add(Me.ComboBox77)
        Me.Panel1.Controls.Add(Me.ComboBox78)
        Me.Panel1.Controls.Add(Label47)
        Me.Panel1.Controls.Add(Me.ComboBox79)
        Me.Panel1.Controls.Add(Me.ComboBox80)
        Me.Panel1.Controls.Add(Label48)
        Me.Panel1.Controls.Add(Me.ComboBox81)
        Me.Panel1.Controls.Add(Me.ComboBox82)
        Me.Panel1.Controls.Add(Label49)
        Me.Panel1.Controls.Add(Me.ComboBox83)
        Me.Panel1.Controls.Add(Me.ComboBox84)
        Me.Panel1.Controls.Add(Label50)
        Me.Panel1.Controls.Add(Me.ComboBox85)
        Me.Panel1.Controls.Add(Me.ComboBox86)
        Me.Panel1.Controls.Add(Label51)
        Me.Panel1.Controls.Add(Me.ComboBox87)
        Me.Panel1.Controls.Add(Me.ComboBox88)
        Me.Panel1.Controls.Add(Label52)
        Me.Panel1.Controls.Add(Me.ComboBox89)
        Me.Panel1.Controls.Add(Me.ComboBox90)
        Me.Panel1.Controls.Add(Label53)
        Me.Panel1.Controls.Add(Me.ComboBox91)
        Me.Panel1.Controls.Add(Me.ComboBox92)
        Me.Panel1.Controls.Add(Label54)
        Me.Panel1.Controls.Add(Me.ComboBox93)
        Me.Panel1.Controls.Add(Me.ComboBox94)
        Me.Panel1.Controls.Add(Me.ComboBox95)
        Me.Panel1.Controls.Add(Me.ComboBox96)
        Me.Panel1.Controls.Add(Label55)
        Me.Panel1.Controls.Add(Label56)
        Me.Panel1.Controls.Add(Label39)
        Me.Panel1.Controls.Add(Label40)
        Me.Panel1.Controls.Add(Me.ComboBox33)
        Me.Panel1.Controls.Add(Me.ComboBox34)
        Me.Panel1.Controls.Add(Label23)
        Me.Panel1.Controls.Add(Me.ComboBox35)
        Me.Panel1.Controls.Add(Me.ComboBox36)
        Me.Panel1.Controls.Add(Label24)
        Me.Panel1.Controls.Add(Me.ComboBox37)
        Me.Panel1.Controls.Add(Me.ComboBox38)
        Me.Panel1.Controls.Add(Label25)
        Me.Panel1.Controls.Add(Me.ComboBox39)
        Me.Panel1.Controls.Add(Me.ComboBox40)
        Me.Panel1.Controls.Add(Label26)
        Me.Panel1.Controls.Add(Me.ComboBox41)
        Me.Panel1.Controls.Add(Me.ComboBox42)
        Me.Panel1.Controls.Add(Label27)
        Me.Panel1.Controls.Add(Me.ComboBox43)
        Me.Panel1.Controls.Add(Me.ComboBox44)
        Me.Panel1.Controls.Add(Label28)
        Me.Panel1.Controls.Add(Me.ComboBox45)
        Me.Panel1.Controls.Add(Me.ComboBox46)
        Me.Panel1.Controls.Add(Label29)
        Me.Panel1.Controls.Add(Me.ComboBox47)
        Me.Panel1.Controls.Add(Me.ComboBox48)
        Me.Panel1.Controls.Add(Label30)
        Me.Panel1.Controls.Add(Me.ComboBox49)
        Me.Panel1.Controls.Add(Me.ComboBox50)
        Me.Panel1.Controls.Add(Label31)
        Me.Panel1.Controls.Add(Me.ComboBox51)
        Me.Panel1.Controls.Add(Me.ComboBox52)
        Me.Panel1.Controls.Add(Label32)
        Me.Panel1.Controls.Add(Me.ComboBox55)
        Me.Panel1.Controls.Add(Me.ComboBox56)
        Me.Panel1.Controls.Add(Label34)
        Me.Panel1.Controls.Add(Me.ComboBox57)
        Me.Panel1.Controls.Add(Me.ComboBox58)
        Me.Panel1.Controls.Add(Label35)
        Me.Panel1.Controls.Add(Me.ComboBox59)
        Me.Panel1.Controls.Add(Me.ComboBox60)
        Me.Panel1.Controls.Add(Label36)
        Me.Panel1.Controls.Add(Me.ComboBox61)
        Me.Panel1.Controls.Add(Me.ComboBox62)
        Me.Panel1.Controls.Add(Me.ComboBox63)
        Me.Panel1.Controls.Add(Me.ComboBox64)
        Me.Panel1.Controls.Add(Label37)
        Me.Panel1.Controls.Add(Label38)
        Me.Panel1.Controls.Add(Me.ComboBox31)
        Me.Panel1.Controls.Add(Me.ComboBox32)
        Me.Panel1.Controls.Add(Label22)
        Me.Panel1.Controls.Add(Me.ComboBox29)
        Me.Panel1.Controls.Add(Me.ComboBox30)
        Me.Panel1.Controls.Add(Label21)
        Me.Panel1.Controls.Add(Me.ComboBox27)
        Me.Panel1.Controls.Add(Me.ComboBox28)
        Me.Panel1.Controls.Add(Label20)
        Me.Panel1.Controls.Add(Me.ComboBox25)
        Me.Panel1.Controls.Add(Me.ComboBox26)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Controls.Add(Me.ComboBox23)
        Me.Panel1.Controls.Add(Me.ComboBox24)
        Me.Panel1.Controls.Add(Label18)
        Me.Panel1.Controls.Add(Me.ComboBox21)
        Me.Panel1.Controls.Add(Me.ComboBox22)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Controls.Add(Me.ComboBox19)
        Me.Panel1.Controls.Add(Me.ComboBox20)
        Me.Panel1.Controls.Add(Label16)
        Me.Panel1.Controls.Add(Me.ComboBox17)
        Me.Panel1.Controls.Add(Me.ComboBox18)
        Me.Panel1.Controls.Add(Label15)
        Me.Panel1.Controls.Add(Me.ComboBox15)
        Me.Panel1.Controls.Add(Me.ComboBox16)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Me.ComboBox13)
        Me.Panel1.Controls.Add(Me.ComboBox14)
        Me.Panel1.Controls.Add(Label13)
        Me.Panel1.Controls.Add(Me.ComboBox11)
        Me.Panel1.Controls.Add(Me.ComboBox12)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Me.ComboBox9)
        Me.Panel1.Controls.Add(Me.ComboBox10)
        Me.Panel1.Controls.Add(Label11)
        Me.Panel1.Controls.Add(Me.ComboBox7)
        Me.Panel1.Controls.Add(Me.ComboBox8)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Me.ComboBox5)
        Me.Panel1.Controls.Add(Me.ComboBox6)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.BHTextBox)
        Me.Panel1.Controls.Add(BHLabel)
        Me.Panel1.Location = New System.Drawing.Point(-205, -223)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1407, 926)
        Me.Panel1.TabIndex = 202
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.验车单
        Me.PictureBox2.Location = New System.Drawing.Point(842, 592)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(409, 233)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 353
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.验车单
        Me.PictureBox1.Location = New System.Drawing.Point(292, 592)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(409, 233)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ComboBox81
        '
        Me.ComboBox81.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HETZY", True))
        Me.ComboBox81.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox81.Location = New System.Drawing.Point(879, 525)
        Me.ComboBox81.Name = "ComboBox81"
        Me.ComboBox81.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox81.TabIndex = 60
        Me.ComboBox81.Text = "√"
        '
        'ComboBox82
        '
        Me.ComboBox82.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FETZY", True))
        Me.ComboBox82.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox82.Location = New System.Drawing.Point(802, 525)
        Me.ComboBox82.Name = "ComboBox82"
        Me.ComboBox82.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox82.TabIndex = 51
        Me.ComboBox82.Text = "√"
        '
        'ComboBox83
        '
        Me.ComboBox83.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HGPS", True))
        Me.ComboBox83.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox83.FormattingEnabled = True
        Me.ComboBox83.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox83.Location = New System.Drawing.Point(879, 499)
        Me.ComboBox83.Name = "ComboBox83"
        Me.ComboBox83.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox83.TabIndex = 59
        Me.ComboBox83.Text = "√"
        '
        'ComboBox84
        '
        Me.ComboBox84.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FGPS", True))
        Me.ComboBox84.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox84.FormattingEnabled = True
        Me.ComboBox84.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox84.Location = New System.Drawing.Point(802, 499)
        Me.ComboBox84.Name = "ComboBox84"
        Me.ComboBox84.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox84.TabIndex = 50
        Me.ComboBox84.Text = "√"
        '
        'ComboBox85
        '
        Me.ComboBox85.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HTB", True))
        Me.ComboBox85.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox85.FormattingEnabled = True
        Me.ComboBox85.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox85.Location = New System.Drawing.Point(879, 473)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox85.TabIndex = 58
        Me.ComboBox85.Text = "√"
        '
        'ComboBox86
        '
        Me.ComboBox86.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FTB", True))
        Me.ComboBox86.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox86.FormattingEnabled = True
        Me.ComboBox86.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox86.Location = New System.Drawing.Point(802, 473)
        Me.ComboBox86.Name = "ComboBox86"
        Me.ComboBox86.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox86.TabIndex = 49
        Me.ComboBox86.Text = "√"
        '
        'ComboBox87
        '
        Me.ComboBox87.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HJD", True))
        Me.ComboBox87.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox87.Location = New System.Drawing.Point(879, 447)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox87.TabIndex = 57
        Me.ComboBox87.Text = "√"
        '
        'ComboBox88
        '
        Me.ComboBox88.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FJD", True))
        Me.ComboBox88.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox88.Location = New System.Drawing.Point(802, 447)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox88.TabIndex = 48
        Me.ComboBox88.Text = "√"
        '
        'ComboBox89
        '
        Me.ComboBox89.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HNS", True))
        Me.ComboBox89.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox89.Location = New System.Drawing.Point(879, 421)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox89.TabIndex = 56
        Me.ComboBox89.Text = "√"
        '
        'ComboBox90
        '
        Me.ComboBox90.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FNS", True))
        Me.ComboBox90.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox90.Location = New System.Drawing.Point(802, 421)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox90.TabIndex = 47
        Me.ComboBox90.Text = "√"
        '
        'ComboBox91
        '
        Me.ComboBox91.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HZYKG", True))
        Me.ComboBox91.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox91.Location = New System.Drawing.Point(879, 395)
        Me.ComboBox91.Name = "ComboBox91"
        Me.ComboBox91.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox91.TabIndex = 55
        Me.ComboBox91.Text = "√"
        '
        'ComboBox92
        '
        Me.ComboBox92.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FZYKG", True))
        Me.ComboBox92.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox92.FormattingEnabled = True
        Me.ComboBox92.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox92.Location = New System.Drawing.Point(802, 395)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox92.TabIndex = 46
        Me.ComboBox92.Text = "√"
        '
        'ComboBox93
        '
        Me.ComboBox93.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HTCKG", True))
        Me.ComboBox93.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox93.FormattingEnabled = True
        Me.ComboBox93.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox93.Location = New System.Drawing.Point(879, 369)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox93.TabIndex = 54
        Me.ComboBox93.Text = "√"
        '
        'ComboBox94
        '
        Me.ComboBox94.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FTCKG", True))
        Me.ComboBox94.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox94.FormattingEnabled = True
        Me.ComboBox94.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox94.Location = New System.Drawing.Point(802, 369)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox94.TabIndex = 45
        Me.ComboBox94.Text = "√"
        '
        'ComboBox95
        '
        Me.ComboBox95.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HZYB", True))
        Me.ComboBox95.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox95.FormattingEnabled = True
        Me.ComboBox95.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox95.Location = New System.Drawing.Point(879, 343)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox95.TabIndex = 53
        Me.ComboBox95.Text = "√"
        '
        'ComboBox96
        '
        Me.ComboBox96.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FZYB", True))
        Me.ComboBox96.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox96.FormattingEnabled = True
        Me.ComboBox96.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox96.Location = New System.Drawing.Point(802, 343)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox96.TabIndex = 44
        Me.ComboBox96.Text = "√"
        '
        'ComboBox33
        '
        Me.ComboBox33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HHSJ", True))
        Me.ComboBox33.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox33.Location = New System.Drawing.Point(1336, 343)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox33.TabIndex = 87
        Me.ComboBox33.Text = "√"
        '
        'ComboBox34
        '
        Me.ComboBox34.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FHSJ", True))
        Me.ComboBox34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox34.Location = New System.Drawing.Point(1259, 343)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox34.TabIndex = 80
        Me.ComboBox34.Text = "√"
        '
        'ComboBox35
        '
        Me.ComboBox35.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HAQD", True))
        Me.ComboBox35.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox35.Location = New System.Drawing.Point(1120, 551)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox35.TabIndex = 79
        Me.ComboBox35.Text = "√"
        '
        'ComboBox36
        '
        Me.ComboBox36.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FAQD", True))
        Me.ComboBox36.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox36.Location = New System.Drawing.Point(1043, 551)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox36.TabIndex = 70
        Me.ComboBox36.Text = "√"
        '
        'ComboBox37
        '
        Me.ComboBox37.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HZXD", True))
        Me.ComboBox37.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox37.Location = New System.Drawing.Point(1119, 499)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox37.TabIndex = 77
        Me.ComboBox37.Text = "√"
        '
        'ComboBox38
        '
        Me.ComboBox38.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FZXD", True))
        Me.ComboBox38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox38.Location = New System.Drawing.Point(1042, 499)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox38.TabIndex = 68
        Me.ComboBox38.Text = "√"
        '
        'ComboBox39
        '
        Me.ComboBox39.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HSND", True))
        Me.ComboBox39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox39.Location = New System.Drawing.Point(1119, 473)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox39.TabIndex = 76
        Me.ComboBox39.Text = "√"
        '
        'ComboBox40
        '
        Me.ComboBox40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FSND", True))
        Me.ComboBox40.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox40.Location = New System.Drawing.Point(1042, 473)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox40.TabIndex = 67
        Me.ComboBox40.Text = "√"
        '
        'ComboBox41
        '
        Me.ComboBox41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCCSJ", True))
        Me.ComboBox41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox41.Location = New System.Drawing.Point(1337, 369)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox41.TabIndex = 88
        Me.ComboBox41.Text = "√"
        '
        'ComboBox42
        '
        Me.ComboBox42.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCCSJ", True))
        Me.ComboBox42.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox42.Location = New System.Drawing.Point(1260, 369)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox42.TabIndex = 81
        Me.ComboBox42.Text = "√"
        '
        'ComboBox43
        '
        Me.ComboBox43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCWH", True))
        Me.ComboBox43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox43.Location = New System.Drawing.Point(1337, 473)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox43.TabIndex = 92
        Me.ComboBox43.Text = "√"
        '
        'ComboBox44
        '
        Me.ComboBox44.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCWH", True))
        Me.ComboBox44.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox44.Location = New System.Drawing.Point(1260, 473)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox44.TabIndex = 85
        Me.ComboBox44.Text = "√"
        '
        'ComboBox45
        '
        Me.ComboBox45.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYHG", True))
        Me.ComboBox45.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox45.Location = New System.Drawing.Point(1337, 447)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox45.TabIndex = 91
        Me.ComboBox45.Text = "√"
        '
        'ComboBox46
        '
        Me.ComboBox46.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYHG", True))
        Me.ComboBox46.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox46.Location = New System.Drawing.Point(1260, 447)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox46.TabIndex = 84
        Me.ComboBox46.Text = "√"
        '
        'ComboBox47
        '
        Me.ComboBox47.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HDYQ", True))
        Me.ComboBox47.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox47.Location = New System.Drawing.Point(643, 525)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox47.TabIndex = 43
        Me.ComboBox47.Text = "√"
        '
        'ComboBox48
        '
        Me.ComboBox48.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FDYQ", True))
        Me.ComboBox48.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox48.Location = New System.Drawing.Point(566, 525)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox48.TabIndex = 34
        Me.ComboBox48.Text = "√"
        '
        'ComboBox49
        '
        Me.ComboBox49.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYX", True))
        Me.ComboBox49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox49.Location = New System.Drawing.Point(643, 499)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox49.TabIndex = 42
        Me.ComboBox49.Text = "√"
        '
        'ComboBox50
        '
        Me.ComboBox50.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYX", True))
        Me.ComboBox50.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox50.Location = New System.Drawing.Point(566, 499)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox50.TabIndex = 33
        Me.ComboBox50.Text = "√"
        '
        'ComboBox51
        '
        Me.ComboBox51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HKT", True))
        Me.ComboBox51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox51.Location = New System.Drawing.Point(643, 473)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox51.TabIndex = 41
        Me.ComboBox51.Text = "√"
        '
        'ComboBox52
        '
        Me.ComboBox52.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FKT", True))
        Me.ComboBox52.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox52.Location = New System.Drawing.Point(566, 473)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox52.TabIndex = 32
        Me.ComboBox52.Text = "√"
        '
        'ComboBox55
        '
        Me.ComboBox55.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HSC", True))
        Me.ComboBox55.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox55.Location = New System.Drawing.Point(643, 447)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox55.TabIndex = 39
        Me.ComboBox55.Text = "√"
        '
        'ComboBox56
        '
        Me.ComboBox56.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FSC", True))
        Me.ComboBox56.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox56.Location = New System.Drawing.Point(566, 447)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox56.TabIndex = 30
        Me.ComboBox56.Text = "√"
        '
        'ComboBox57
        '
        Me.ComboBox57.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HSS", True))
        Me.ComboBox57.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox57.Location = New System.Drawing.Point(643, 421)
        Me.ComboBox57.Name = "ComboBox57"
        Me.ComboBox57.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox57.TabIndex = 38
        Me.ComboBox57.Text = "√"
        '
        'ComboBox58
        '
        Me.ComboBox58.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FSS", True))
        Me.ComboBox58.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox58.Location = New System.Drawing.Point(566, 421)
        Me.ComboBox58.Name = "ComboBox58"
        Me.ComboBox58.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox58.TabIndex = 29
        Me.ComboBox58.Text = "√"
        '
        'ComboBox59
        '
        Me.ComboBox59.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYSQKG", True))
        Me.ComboBox59.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox59.Location = New System.Drawing.Point(643, 395)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox59.TabIndex = 37
        Me.ComboBox59.Text = "√"
        '
        'ComboBox60
        '
        Me.ComboBox60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYSQKG", True))
        Me.ComboBox60.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox60.Location = New System.Drawing.Point(566, 395)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox60.TabIndex = 28
        Me.ComboBox60.Text = "√"
        '
        'ComboBox61
        '
        Me.ComboBox61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCDKG", True))
        Me.ComboBox61.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox61.Location = New System.Drawing.Point(643, 369)
        Me.ComboBox61.Name = "ComboBox61"
        Me.ComboBox61.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox61.TabIndex = 36
        Me.ComboBox61.Text = "√"
        '
        'ComboBox62
        '
        Me.ComboBox62.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCDKG", True))
        Me.ComboBox62.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox62.Location = New System.Drawing.Point(566, 369)
        Me.ComboBox62.Name = "ComboBox62"
        Me.ComboBox62.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox62.TabIndex = 27
        Me.ComboBox62.Text = "√"
        '
        'ComboBox63
        '
        Me.ComboBox63.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HLB", True))
        Me.ComboBox63.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox63.Location = New System.Drawing.Point(643, 343)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox63.TabIndex = 35
        Me.ComboBox63.Text = "√"
        '
        'ComboBox64
        '
        Me.ComboBox64.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FLB", True))
        Me.ComboBox64.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox64.Location = New System.Drawing.Point(566, 343)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox64.TabIndex = 26
        Me.ComboBox64.Text = "√"
        '
        'ComboBox31
        '
        Me.ComboBox31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HFXP", True))
        Me.ComboBox31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox31.Location = New System.Drawing.Point(1119, 525)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox31.TabIndex = 78
        Me.ComboBox31.Text = "√"
        '
        'ComboBox32
        '
        Me.ComboBox32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FFXP", True))
        Me.ComboBox32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox32.Location = New System.Drawing.Point(1042, 525)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox32.TabIndex = 69
        Me.ComboBox32.Text = "√"
        '
        'ComboBox29
        '
        Me.ComboBox29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYBP", True))
        Me.ComboBox29.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox29.Location = New System.Drawing.Point(1116, 447)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox29.TabIndex = 75
        Me.ComboBox29.Text = "√"
        '
        'ComboBox30
        '
        Me.ComboBox30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYBP", True))
        Me.ComboBox30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox30.Location = New System.Drawing.Point(1042, 447)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox30.TabIndex = 66
        Me.ComboBox30.Text = "√"
        '
        'ComboBox27
        '
        Me.ComboBox27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HMHQ", True))
        Me.ComboBox27.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox27.Location = New System.Drawing.Point(1116, 421)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox27.TabIndex = 74
        Me.ComboBox27.Text = "√"
        '
        'ComboBox28
        '
        Me.ComboBox28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FMHQ", True))
        Me.ComboBox28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox28.Location = New System.Drawing.Point(1042, 421)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox28.TabIndex = 65
        Me.ComboBox28.Text = "√"
        '
        'ComboBox25
        '
        Me.ComboBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HBT", True))
        Me.ComboBox25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox25.Location = New System.Drawing.Point(1116, 395)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox25.TabIndex = 73
        Me.ComboBox25.Text = "√"
        '
        'ComboBox26
        '
        Me.ComboBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FBT", True))
        Me.ComboBox26.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox26.Location = New System.Drawing.Point(1042, 395)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox26.TabIndex = 64
        Me.ComboBox26.Text = "√"
        '
        'ComboBox23
        '
        Me.ComboBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HJSP", True))
        Me.ComboBox23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox23.Location = New System.Drawing.Point(1116, 369)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox23.TabIndex = 72
        Me.ComboBox23.Text = "√"
        '
        'ComboBox24
        '
        Me.ComboBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FJSP", True))
        Me.ComboBox24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox24.Location = New System.Drawing.Point(1042, 369)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox24.TabIndex = 63
        Me.ComboBox24.Text = "√"
        '
        'ComboBox21
        '
        Me.ComboBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HGJB", True))
        Me.ComboBox21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox21.Location = New System.Drawing.Point(1116, 343)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox21.TabIndex = 71
        Me.ComboBox21.Text = "√"
        '
        'ComboBox22
        '
        Me.ComboBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FGJB", True))
        Me.ComboBox22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox22.Location = New System.Drawing.Point(1042, 343)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox22.TabIndex = 62
        Me.ComboBox22.Text = "√"
        '
        'ComboBox19
        '
        Me.ComboBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HQJD", True))
        Me.ComboBox19.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox19.Location = New System.Drawing.Point(1333, 499)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(62, 20)
        Me.ComboBox19.TabIndex = 93
        Me.ComboBox19.Text = "√"
        '
        'ComboBox20
        '
        Me.ComboBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FQJD", True))
        Me.ComboBox20.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox20.Location = New System.Drawing.Point(1259, 499)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox20.TabIndex = 86
        Me.ComboBox20.Text = "√"
        '
        'ComboBox17
        '
        Me.ComboBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCD", True))
        Me.ComboBox17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox17.Location = New System.Drawing.Point(395, 551)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox17.TabIndex = 25
        Me.ComboBox17.Text = "√"
        '
        'ComboBox18
        '
        Me.ComboBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCD", True))
        Me.ComboBox18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox18.Location = New System.Drawing.Point(321, 551)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox18.TabIndex = 16
        Me.ComboBox18.Text = "√"
        '
        'ComboBox15
        '
        Me.ComboBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HTC", True))
        Me.ComboBox15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox15.Location = New System.Drawing.Point(395, 525)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox15.TabIndex = 24
        Me.ComboBox15.Text = "√"
        '
        'ComboBox16
        '
        Me.ComboBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FTC", True))
        Me.ComboBox16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox16.Location = New System.Drawing.Point(321, 525)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox16.TabIndex = 15
        Me.ComboBox16.Text = "√"
        '
        'ComboBox13
        '
        Me.ComboBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCCBL", True))
        Me.ComboBox13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox13.Location = New System.Drawing.Point(395, 499)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox13.TabIndex = 23
        Me.ComboBox13.Text = "√"
        '
        'ComboBox14
        '
        Me.ComboBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCCBL", True))
        Me.ComboBox14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox14.Location = New System.Drawing.Point(321, 499)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox14.TabIndex = 14
        Me.ComboBox14.Text = "√"
        '
        'ComboBox11
        '
        Me.ComboBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCMBS", True))
        Me.ComboBox11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox11.Location = New System.Drawing.Point(395, 473)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox11.TabIndex = 22
        Me.ComboBox11.Text = "√"
        '
        'ComboBox12
        '
        Me.ComboBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCMBS", True))
        Me.ComboBox12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox12.Location = New System.Drawing.Point(321, 473)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox12.TabIndex = 13
        Me.ComboBox12.Text = "√"
        '
        'ComboBox9
        '
        Me.ComboBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HFGJ", True))
        Me.ComboBox9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox9.Location = New System.Drawing.Point(395, 447)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox9.TabIndex = 21
        Me.ComboBox9.Text = "√"
        '
        'ComboBox10
        '
        Me.ComboBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FFGJ", True))
        Me.ComboBox10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox10.Location = New System.Drawing.Point(321, 447)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox10.TabIndex = 12
        Me.ComboBox10.Text = "√"
        '
        'ComboBox7
        '
        Me.ComboBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYSQ", True))
        Me.ComboBox7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox7.Location = New System.Drawing.Point(395, 421)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox7.TabIndex = 20
        Me.ComboBox7.Text = "√"
        '
        'ComboBox8
        '
        Me.ComboBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYSQ", True))
        Me.ComboBox8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox8.Location = New System.Drawing.Point(321, 421)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox8.TabIndex = 11
        Me.ComboBox8.Text = "√"
        '
        'ComboBox5
        '
        Me.ComboBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HFDBL", True))
        Me.ComboBox5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox5.Location = New System.Drawing.Point(395, 395)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox5.TabIndex = 19
        Me.ComboBox5.Text = "√"
        '
        'ComboBox6
        '
        Me.ComboBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FFDBL", True))
        Me.ComboBox6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox6.Location = New System.Drawing.Point(321, 395)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox6.TabIndex = 10
        Me.ComboBox6.Text = "√"
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HHL", True))
        Me.ComboBox4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox4.Location = New System.Drawing.Point(395, 369)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox4.TabIndex = 18
        Me.ComboBox4.Text = "√"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FHL", True))
        Me.ComboBox3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox3.Location = New System.Drawing.Point(321, 369)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox3.TabIndex = 9
        Me.ComboBox3.Text = "√"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HQL", True))
        Me.ComboBox2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox2.Location = New System.Drawing.Point(395, 343)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox2.TabIndex = 17
        Me.ComboBox2.Text = "√"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FQL", True))
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox1.Location = New System.Drawing.Point(321, 343)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(57, 20)
        Me.ComboBox1.TabIndex = 8
        Me.ComboBox1.Text = "√"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "Phone", True))
        Me.TextBox2.Location = New System.Drawing.Point(532, 270)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(149, 21)
        Me.TextBox2.TabIndex = 7
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "CName", True))
        Me.TextBox1.Location = New System.Drawing.Point(284, 270)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(149, 21)
        Me.TextBox1.TabIndex = 6
        '
        'BHTextBox
        '
        Me.BHTextBox.Location = New System.Drawing.Point(284, 237)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(149, 21)
        Me.BHTextBox.TabIndex = 5
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "SN", True))
        Me.TextBox9.Location = New System.Drawing.Point(533, 237)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(148, 21)
        Me.TextBox9.TabIndex = 203
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(485, 240)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(41, 12)
        Label33.TabIndex = 393
        Label33.Text = "车牌号"
        '
        'frmYanCheDan1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1215, 833)
        Me.Controls.Add(Me.SNComboBox)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(SerialNumberLabel)
        Me.Name = "frmYanCheDan1"
        Me.Text = "验车单"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SNComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ECar2011DataSet1 As eCar2011.eCar2011DataSet
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents YcdTableAdapter1 As eCar2011.eCar2011DataSetTableAdapters.YCDTableAdapter
    Friend WithEvents ComboBox75 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox76 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox77 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox78 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox79 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox80 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox81 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox82 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox83 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox84 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox85 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox86 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox87 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox88 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox89 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox90 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox91 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox92 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox93 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox94 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox95 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox96 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox45 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox49 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox50 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox51 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox52 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox55 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox56 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox57 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox58 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox59 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox60 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox61 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox62 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox63 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox64 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YCDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
End Class
