<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYCDShow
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
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label66 As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label67 As System.Windows.Forms.Label
        Dim Label68 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label65 As System.Windows.Forms.Label
        Dim Label64 As System.Windows.Forms.Label
        Dim Label63 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYCDShow))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.TSBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.YCDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet1 = New eCar2011.eCar2011DataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.SNComboBox = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox75 = New System.Windows.Forms.ComboBox()
        Me.ComboBox76 = New System.Windows.Forms.ComboBox()
        Me.ComboBox77 = New System.Windows.Forms.ComboBox()
        Me.ComboBox78 = New System.Windows.Forms.ComboBox()
        Me.ComboBox33 = New System.Windows.Forms.ComboBox()
        Me.ComboBox34 = New System.Windows.Forms.ComboBox()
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
        Me.ComboBox57 = New System.Windows.Forms.ComboBox()
        Me.ComboBox58 = New System.Windows.Forms.ComboBox()
        Me.ComboBox59 = New System.Windows.Forms.ComboBox()
        Me.ComboBox60 = New System.Windows.Forms.ComboBox()
        Me.ComboBox61 = New System.Windows.Forms.ComboBox()
        Me.ComboBox62 = New System.Windows.Forms.ComboBox()
        Me.ComboBox63 = New System.Windows.Forms.ComboBox()
        Me.ComboBox64 = New System.Windows.Forms.ComboBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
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
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ComboBox79 = New System.Windows.Forms.ComboBox()
        Me.ComboBox80 = New System.Windows.Forms.ComboBox()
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
        Me.ComboBox35 = New System.Windows.Forms.ComboBox()
        Me.ComboBox36 = New System.Windows.Forms.ComboBox()
        Me.ComboBox37 = New System.Windows.Forms.ComboBox()
        Me.ComboBox38 = New System.Windows.Forms.ComboBox()
        Me.ComboBox39 = New System.Windows.Forms.ComboBox()
        Me.ComboBox40 = New System.Windows.Forms.ComboBox()
        Me.ComboBox55 = New System.Windows.Forms.ComboBox()
        Me.ComboBox56 = New System.Windows.Forms.ComboBox()
        Me.ComboBox31 = New System.Windows.Forms.ComboBox()
        Me.ComboBox32 = New System.Windows.Forms.ComboBox()
        Me.ComboBox29 = New System.Windows.Forms.ComboBox()
        Me.ComboBox30 = New System.Windows.Forms.ComboBox()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataTable1DataGridView = New System.Windows.Forms.DataGridView()
        Me.YCDIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HTBHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FGLSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HGLSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FYLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HYLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YcdTableAdapter1 = New eCar2011.eCar2011DataSetTableAdapters.YCDTableAdapter()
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
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label66 = New System.Windows.Forms.Label()
        BHLabel = New System.Windows.Forms.Label()
        SerialNumberLabel = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label67 = New System.Windows.Forms.Label()
        Label68 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label65 = New System.Windows.Forms.Label()
        Label64 = New System.Windows.Forms.Label()
        Label63 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        Label60 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label59 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TSBindingNavigator.SuspendLayout()
        CType(Me.YCDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataTable1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label43.ForeColor = System.Drawing.Color.Red
        Label43.Location = New System.Drawing.Point(1636, 194)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(56, 16)
        Label43.TabIndex = 357
        Label43.Text = "还车时"
        Label43.Visible = False
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label44.ForeColor = System.Drawing.Color.Red
        Label44.Location = New System.Drawing.Point(1545, 194)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(56, 16)
        Label44.TabIndex = 356
        Label44.Text = "发车时"
        Label44.Visible = False
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label41.ForeColor = System.Drawing.Color.Red
        Label41.Location = New System.Drawing.Point(1073, 583)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(56, 16)
        Label41.TabIndex = 355
        Label41.Text = "还车时"
        Label41.Visible = False
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label42.ForeColor = System.Drawing.Color.Red
        Label42.Location = New System.Drawing.Point(982, 583)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(56, 16)
        Label42.TabIndex = 354
        Label42.Text = "发车时"
        Label42.Visible = False
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label57.ForeColor = System.Drawing.Color.Red
        Label57.Location = New System.Drawing.Point(810, 617)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(56, 16)
        Label57.TabIndex = 352
        Label57.Text = "还车时"
        Label57.Visible = False
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Font = New System.Drawing.Font("SimSun", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label58.ForeColor = System.Drawing.Color.Red
        Label58.Location = New System.Drawing.Point(719, 617)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(56, 16)
        Label58.TabIndex = 351
        Label58.Text = "发车时"
        Label58.Visible = False
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(1481, 356)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(56, 17)
        Label46.TabIndex = 333
        Label46.Text = "随车手册"
        Label46.Visible = False
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(1495, 320)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(44, 17)
        Label47.TabIndex = 330
        Label47.Text = "行驶证"
        Label47.Visible = False
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(665, 963)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(44, 17)
        Label48.TabIndex = 327
        Label48.Text = "车钥匙"
        Label48.Visible = False
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(651, 926)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(56, 17)
        Label49.TabIndex = 324
        Label49.Text = "儿童座椅"
        Label49.Visible = False
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(686, 890)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(31, 17)
        Label50.TabIndex = 321
        Label50.Text = "GPS"
        Label50.Visible = False
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(651, 853)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(56, 17)
        Label51.TabIndex = 318
        Label51.Text = "随车贴标"
        Label51.Visible = False
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(679, 816)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(32, 17)
        Label52.TabIndex = 315
        Label52.Text = "脚垫"
        Label52.Visible = False
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(679, 779)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(32, 17)
        Label53.TabIndex = 312
        Label53.Text = "内饰"
        Label53.Visible = False
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(651, 742)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(56, 17)
        Label54.TabIndex = 309
        Label54.Text = "座椅调节"
        Label54.Visible = False
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(651, 707)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(56, 17)
        Label55.TabIndex = 304
        Label55.Text = "天窗开关"
        Label55.Visible = False
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(665, 669)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(44, 17)
        Label56.TabIndex = 303
        Label56.Text = "遮阳板"
        Label56.Visible = False
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(1494, 246)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(44, 17)
        Label23.TabIndex = 298
        Label23.Text = "后视镜"
        Label23.Visible = False
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(929, 928)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(44, 17)
        Label24.TabIndex = 295
        Label24.Text = "安全带"
        Label24.Visible = False
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(931, 856)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(44, 17)
        Label25.TabIndex = 292
        Label25.Text = "转向灯"
        Label25.Visible = False
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(931, 819)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(44, 17)
        Label26.TabIndex = 289
        Label26.Text = "室内灯"
        Label26.Visible = False
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(1481, 283)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(56, 17)
        Label27.TabIndex = 286
        Label27.Text = "车窗升降"
        Label27.Visible = False
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(1495, 431)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(44, 17)
        Label28.TabIndex = 283
        Label28.Text = "储物盒"
        Label28.Visible = False
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(1495, 393)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(44, 17)
        Label29.TabIndex = 280
        Label29.Text = "烟灰缸"
        Label29.Visible = False
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(945, 704)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(32, 17)
        Label34.TabIndex = 265
        Label34.Text = "刹车"
        Label34.Visible = False
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(931, 892)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(44, 17)
        Label22.TabIndex = 250
        Label22.Text = "方向盘"
        Label22.Visible = False
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(931, 782)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(44, 17)
        Label21.TabIndex = 247
        Label21.Text = "仪表盘"
        Label21.Visible = False
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(931, 672)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(44, 17)
        Label18.TabIndex = 238
        Label18.Text = "警示牌"
        Label18.Visible = False
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(931, 635)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(44, 17)
        Label17.TabIndex = 235
        Label17.Text = "工具包"
        Label17.Visible = False
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(1494, 467)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(44, 17)
        Label16.TabIndex = 232
        Label16.Text = "千斤顶"
        Label16.Visible = False
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft YaHei", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Red
        Label1.Location = New System.Drawing.Point(208, 78)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(42, 22)
        Label1.TabIndex = 201
        Label1.Text = "还车"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft YaHei", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Red
        Label2.Location = New System.Drawing.Point(117, 78)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(42, 22)
        Label2.TabIndex = 200
        Label2.Text = "取车"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(751, 18)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(32, 17)
        Label33.TabIndex = 198
        Label33.Text = "手机"
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Location = New System.Drawing.Point(503, 18)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(56, 17)
        Label66.TabIndex = 196
        Label66.Text = "客户名称"
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(44, 25)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(56, 17)
        BHLabel.TabIndex = 194
        BHLabel.Text = "合同编号"
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(299, 22)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(44, 17)
        SerialNumberLabel.TabIndex = 393
        SerialNumberLabel.Text = "车牌号"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft YaHei", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.ForeColor = System.Drawing.Color.Red
        Label39.Location = New System.Drawing.Point(539, 78)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(42, 22)
        Label39.TabIndex = 399
        Label39.Text = "还车"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft YaHei", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.ForeColor = System.Drawing.Color.Red
        Label40.Location = New System.Drawing.Point(448, 78)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(42, 22)
        Label40.TabIndex = 398
        Label40.Text = "取车"
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Font = New System.Drawing.Font("Microsoft YaHei", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.ForeColor = System.Drawing.Color.Red
        Label67.Location = New System.Drawing.Point(1123, 78)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(42, 22)
        Label67.TabIndex = 499
        Label67.Text = "还车"
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.Font = New System.Drawing.Font("Microsoft YaHei", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label68.ForeColor = System.Drawing.Color.Red
        Label68.Location = New System.Drawing.Point(783, 78)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(42, 22)
        Label68.TabIndex = 498
        Label68.Text = "取车"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(1044, 120)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(64, 17)
        Label6.TabIndex = 494
        Label6.Text = "描述(还车)"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Location = New System.Drawing.Point(1052, 237)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(56, 17)
        Label65.TabIndex = 493
        Label65.Text = "还车油量"
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(1040, 196)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(68, 17)
        Label64.TabIndex = 492
        Label64.Text = "还车公里数"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(716, 237)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(56, 17)
        Label63.TabIndex = 491
        Label63.Text = "取车油量"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(704, 196)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(68, 17)
        Label62.TabIndex = 490
        Label62.Text = "取车公里数"
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(708, 117)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(64, 17)
        Label60.TabIndex = 489
        Label60.Text = "描述(取车)"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(44, 188)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(56, 17)
        Label9.TabIndex = 506
        Label9.Text = "风挡玻璃"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(56, 152)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(44, 17)
        Label7.TabIndex = 505
        Label7.Text = "后车轮"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(56, 112)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(44, 17)
        Label5.TabIndex = 504
        Label5.Text = "前车轮"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(44, 299)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(56, 17)
        Label12.TabIndex = 509
        Label12.Text = "车门把手"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(56, 262)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(44, 17)
        Label11.TabIndex = 508
        Label11.Text = "反光镜"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(56, 226)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(44, 17)
        Label10.TabIndex = 507
        Label10.Text = "雨刮器"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(359, 187)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(68, 17)
        Label36.TabIndex = 512
        Label36.Text = "雨刷器开关"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(371, 152)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(56, 17)
        Label37.TabIndex = 511
        Label37.Text = "车灯开关"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(395, 113)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(32, 17)
        Label38.TabIndex = 510
        Label38.Text = "喇叭"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(395, 297)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(32, 17)
        Label31.TabIndex = 516
        Label31.Text = "音响"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(395, 261)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(32, 17)
        Label32.TabIndex = 515
        Label32.Text = "空调"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(395, 226)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(32, 17)
        Label59.TabIndex = 513
        Label59.Text = "手刹"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(383, 334)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(44, 17)
        Label30.TabIndex = 525
        Label30.Text = "点烟器"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(383, 405)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(44, 17)
        Label20.TabIndex = 524
        Label20.Text = "灭火器"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(395, 373)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(32, 17)
        Label19.TabIndex = 523
        Label19.Text = "备胎"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(68, 409)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(32, 17)
        Label15.TabIndex = 528
        Label15.Text = "车灯"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(68, 374)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(32, 17)
        Label14.TabIndex = 527
        Label14.Text = "天窗"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(44, 335)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(56, 17)
        Label13.TabIndex = 526
        Label13.Text = "车窗玻璃"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1609, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 11
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = My.Resources.Resources.icons8_clock_out_64
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "取车"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = My.Resources.Resources.icons8_check_in_64
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton2.Text = "还车"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton3.Text = "报表"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Enabled = False
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton8.Text = "删除"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 48)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 45)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"全部", "合同编号", "车牌号", "客户名称"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(117, 48)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(120, 48)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(120, 0)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.icons8_search_property_48
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.icons8_close_64
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSBindingNavigator
        '
        Me.TSBindingNavigator.AddNewItem = Nothing
        Me.TSBindingNavigator.BindingSource = Me.YCDBindingSource
        Me.TSBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TSBindingNavigator.DeleteItem = Nothing
        Me.TSBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.TSBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.TSBindingNavigator.Location = New System.Drawing.Point(0, 48)
        Me.TSBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TSBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TSBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TSBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TSBindingNavigator.Name = "TSBindingNavigator"
        Me.TSBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TSBindingNavigator.Size = New System.Drawing.Size(61, 817)
        Me.TSBindingNavigator.TabIndex = 12
        Me.TSBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(58, 15)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(58, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(58, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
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
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(58, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(58, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(58, 20)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(58, 20)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(58, 6)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(61, 48)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1548, 817)
        Me.TabControl1.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabPage1.Size = New System.Drawing.Size(1540, 787)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细显示"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Label15)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Label13)
        Me.Panel1.Controls.Add(Label30)
        Me.Panel1.Controls.Add(Label20)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Controls.Add(Label31)
        Me.Panel1.Controls.Add(Label32)
        Me.Panel1.Controls.Add(Label59)
        Me.Panel1.Controls.Add(Label36)
        Me.Panel1.Controls.Add(Label37)
        Me.Panel1.Controls.Add(Label38)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Label11)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.TextBox59)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Label67)
        Me.Panel1.Controls.Add(Label68)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Label65)
        Me.Panel1.Controls.Add(Label64)
        Me.Panel1.Controls.Add(Label63)
        Me.Panel1.Controls.Add(Label62)
        Me.Panel1.Controls.Add(Label60)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Label39)
        Me.Panel1.Controls.Add(Label40)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.SNComboBox)
        Me.Panel1.Controls.Add(SerialNumberLabel)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Label43)
        Me.Panel1.Controls.Add(Label44)
        Me.Panel1.Controls.Add(Me.ComboBox75)
        Me.Panel1.Controls.Add(Me.ComboBox76)
        Me.Panel1.Controls.Add(Label46)
        Me.Panel1.Controls.Add(Me.ComboBox77)
        Me.Panel1.Controls.Add(Me.ComboBox78)
        Me.Panel1.Controls.Add(Label47)
        Me.Panel1.Controls.Add(Me.ComboBox33)
        Me.Panel1.Controls.Add(Me.ComboBox34)
        Me.Panel1.Controls.Add(Label23)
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
        Me.Panel1.Controls.Add(Me.ComboBox49)
        Me.Panel1.Controls.Add(Me.ComboBox50)
        Me.Panel1.Controls.Add(Me.ComboBox51)
        Me.Panel1.Controls.Add(Me.ComboBox52)
        Me.Panel1.Controls.Add(Me.ComboBox57)
        Me.Panel1.Controls.Add(Me.ComboBox58)
        Me.Panel1.Controls.Add(Me.ComboBox59)
        Me.Panel1.Controls.Add(Me.ComboBox60)
        Me.Panel1.Controls.Add(Me.ComboBox61)
        Me.Panel1.Controls.Add(Me.ComboBox62)
        Me.Panel1.Controls.Add(Me.ComboBox63)
        Me.Panel1.Controls.Add(Me.ComboBox64)
        Me.Panel1.Controls.Add(Me.ComboBox27)
        Me.Panel1.Controls.Add(Me.ComboBox28)
        Me.Panel1.Controls.Add(Me.ComboBox25)
        Me.Panel1.Controls.Add(Me.ComboBox26)
        Me.Panel1.Controls.Add(Me.ComboBox19)
        Me.Panel1.Controls.Add(Me.ComboBox20)
        Me.Panel1.Controls.Add(Label16)
        Me.Panel1.Controls.Add(Me.ComboBox17)
        Me.Panel1.Controls.Add(Me.ComboBox18)
        Me.Panel1.Controls.Add(Me.ComboBox15)
        Me.Panel1.Controls.Add(Me.ComboBox16)
        Me.Panel1.Controls.Add(Me.ComboBox13)
        Me.Panel1.Controls.Add(Me.ComboBox14)
        Me.Panel1.Controls.Add(Me.ComboBox11)
        Me.Panel1.Controls.Add(Me.ComboBox12)
        Me.Panel1.Controls.Add(Me.ComboBox9)
        Me.Panel1.Controls.Add(Me.ComboBox10)
        Me.Panel1.Controls.Add(Me.ComboBox7)
        Me.Panel1.Controls.Add(Me.ComboBox8)
        Me.Panel1.Controls.Add(Me.ComboBox5)
        Me.Panel1.Controls.Add(Me.ComboBox6)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label33)
        Me.Panel1.Controls.Add(Label66)
        Me.Panel1.Controls.Add(Me.BHTextBox)
        Me.Panel1.Controls.Add(BHLabel)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Label41)
        Me.Panel1.Controls.Add(Label42)
        Me.Panel1.Controls.Add(Label57)
        Me.Panel1.Controls.Add(Label58)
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
        Me.Panel1.Controls.Add(Me.ComboBox35)
        Me.Panel1.Controls.Add(Me.ComboBox36)
        Me.Panel1.Controls.Add(Label24)
        Me.Panel1.Controls.Add(Me.ComboBox37)
        Me.Panel1.Controls.Add(Me.ComboBox38)
        Me.Panel1.Controls.Add(Label25)
        Me.Panel1.Controls.Add(Me.ComboBox39)
        Me.Panel1.Controls.Add(Me.ComboBox40)
        Me.Panel1.Controls.Add(Label26)
        Me.Panel1.Controls.Add(Me.ComboBox55)
        Me.Panel1.Controls.Add(Me.ComboBox56)
        Me.Panel1.Controls.Add(Label34)
        Me.Panel1.Controls.Add(Me.ComboBox31)
        Me.Panel1.Controls.Add(Me.ComboBox32)
        Me.Panel1.Controls.Add(Label22)
        Me.Panel1.Controls.Add(Me.ComboBox29)
        Me.Panel1.Controls.Add(Me.ComboBox30)
        Me.Panel1.Controls.Add(Label21)
        Me.Panel1.Controls.Add(Me.ComboBox23)
        Me.Panel1.Controls.Add(Me.ComboBox24)
        Me.Panel1.Controls.Add(Label18)
        Me.Panel1.Controls.Add(Me.ComboBox21)
        Me.Panel1.Controls.Add(Me.ComboBox22)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Location = New System.Drawing.Point(7, 22)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1618, 1073)
        Me.Panel1.TabIndex = 196
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("SimSun", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(43, 453)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(693, 14)
        Me.Label8.TabIndex = 529
        Me.Label8.Text = "图例：√：正常完好齐全   N：缺少   —：划痕   ×：裂痕    ○：凹陷    ●：脱落    ☆：其它"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "Phone", True))
        Me.TextBox2.Location = New System.Drawing.Point(793, 16)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(173, 23)
        Me.TextBox2.TabIndex = 7
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "YCDID", True))
        Me.TextBox9.Location = New System.Drawing.Point(922, 16)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(37, 23)
        Me.TextBox9.TabIndex = 197
        '
        'TextBox59
        '
        Me.TextBox59.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYL", True))
        Me.TextBox59.Enabled = False
        Me.TextBox59.Location = New System.Drawing.Point(711, 258)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(57, 23)
        Me.TextBox59.TabIndex = 503
        Me.TextBox59.Text = "12"
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.Arrow_Down
        Me.Button5.Location = New System.Drawing.Point(1251, 288)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(29, 39)
        Me.Button5.TabIndex = 502
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Image = My.Resources.Resources.Arrow_Up
        Me.Button6.Location = New System.Drawing.Point(1251, 239)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(29, 39)
        Me.Button6.TabIndex = 501
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(1119, 226)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(123, 190)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 500
        Me.PictureBox4.TabStop = False
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Image = My.Resources.Resources.Arrow_Down
        Me.Button8.Location = New System.Drawing.Point(913, 288)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(29, 39)
        Me.Button8.TabIndex = 497
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Image = My.Resources.Resources.Arrow_Up
        Me.Button7.Location = New System.Drawing.Point(913, 239)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(29, 39)
        Me.Button7.TabIndex = 496
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(781, 226)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(123, 190)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 495
        Me.PictureBox3.TabStop = False
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYL", True))
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(1057, 262)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(49, 23)
        Me.TextBox8.TabIndex = 488
        Me.TextBox8.Text = "12"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HGLS", True))
        Me.TextBox7.Location = New System.Drawing.Point(1119, 193)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(161, 23)
        Me.TextBox7.TabIndex = 487
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(791, 324)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(37, 23)
        Me.TextBox6.TabIndex = 485
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FGLS", True))
        Me.TextBox5.Location = New System.Drawing.Point(781, 194)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(161, 23)
        Me.TextBox5.TabIndex = 484
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HSM", True))
        Me.TextBox4.Location = New System.Drawing.Point(1119, 113)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(161, 70)
        Me.TextBox4.TabIndex = 486
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FSM", True))
        Me.TextBox3.Location = New System.Drawing.Point(781, 114)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(161, 70)
        Me.TextBox3.TabIndex = 483
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(986, 10)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 34)
        Me.Button3.TabIndex = 401
        Me.Button3.Text = "打印"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "CName", True))
        Me.TextBox1.Location = New System.Drawing.Point(563, 15)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 23)
        Me.TextBox1.TabIndex = 6
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "YCDID", True))
        Me.TextBox10.Location = New System.Drawing.Point(575, 15)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(33, 23)
        Me.TextBox10.TabIndex = 397
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(516, 23)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(0, 17)
        Me.Label45.TabIndex = 396
        '
        'SNComboBox
        '
        Me.SNComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "SN", True))
        Me.SNComboBox.FormattingEnabled = True
        Me.SNComboBox.Location = New System.Drawing.Point(352, 16)
        Me.SNComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SNComboBox.Name = "SNComboBox"
        Me.SNComboBox.Size = New System.Drawing.Size(123, 25)
        Me.SNComboBox.TabIndex = 392
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(923, 519)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 34)
        Me.Button2.TabIndex = 390
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(822, 519)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 34)
        Me.Button1.TabIndex = 389
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ComboBox75
        '
        Me.ComboBox75.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HSCSC", True))
        Me.ComboBox75.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox75.Location = New System.Drawing.Point(1640, 352)
        Me.ComboBox75.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox75.TabIndex = 90
        Me.ComboBox75.Text = "√"
        Me.ComboBox75.Visible = False
        '
        'ComboBox76
        '
        Me.ComboBox76.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FSCSC", True))
        Me.ComboBox76.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox76.Location = New System.Drawing.Point(1550, 352)
        Me.ComboBox76.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox76.TabIndex = 83
        Me.ComboBox76.Text = "√"
        Me.ComboBox76.Visible = False
        '
        'ComboBox77
        '
        Me.ComboBox77.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HXSZ", True))
        Me.ComboBox77.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox77.Location = New System.Drawing.Point(1640, 315)
        Me.ComboBox77.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox77.TabIndex = 89
        Me.ComboBox77.Text = "√"
        Me.ComboBox77.Visible = False
        '
        'ComboBox78
        '
        Me.ComboBox78.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FXSZ", True))
        Me.ComboBox78.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox78.Location = New System.Drawing.Point(1550, 315)
        Me.ComboBox78.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox78.TabIndex = 82
        Me.ComboBox78.Text = "√"
        Me.ComboBox78.Visible = False
        '
        'ComboBox33
        '
        Me.ComboBox33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HHSJ", True))
        Me.ComboBox33.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox33.Location = New System.Drawing.Point(1638, 241)
        Me.ComboBox33.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox33.TabIndex = 87
        Me.ComboBox33.Text = "√"
        Me.ComboBox33.Visible = False
        '
        'ComboBox34
        '
        Me.ComboBox34.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FHSJ", True))
        Me.ComboBox34.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox34.Location = New System.Drawing.Point(1549, 241)
        Me.ComboBox34.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox34.TabIndex = 80
        Me.ComboBox34.Text = "√"
        Me.ComboBox34.Visible = False
        '
        'ComboBox41
        '
        Me.ComboBox41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCCSJ", True))
        Me.ComboBox41.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox41.Location = New System.Drawing.Point(1640, 279)
        Me.ComboBox41.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox41.TabIndex = 88
        Me.ComboBox41.Text = "√"
        Me.ComboBox41.Visible = False
        '
        'ComboBox42
        '
        Me.ComboBox42.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCCSJ", True))
        Me.ComboBox42.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox42.Location = New System.Drawing.Point(1550, 279)
        Me.ComboBox42.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox42.TabIndex = 81
        Me.ComboBox42.Text = "√"
        Me.ComboBox42.Visible = False
        '
        'ComboBox43
        '
        Me.ComboBox43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCWH", True))
        Me.ComboBox43.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox43.Location = New System.Drawing.Point(1640, 426)
        Me.ComboBox43.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox43.TabIndex = 92
        Me.ComboBox43.Text = "√"
        Me.ComboBox43.Visible = False
        '
        'ComboBox44
        '
        Me.ComboBox44.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCWH", True))
        Me.ComboBox44.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox44.Location = New System.Drawing.Point(1550, 426)
        Me.ComboBox44.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox44.TabIndex = 85
        Me.ComboBox44.Text = "√"
        Me.ComboBox44.Visible = False
        '
        'ComboBox45
        '
        Me.ComboBox45.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYHG", True))
        Me.ComboBox45.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox45.Location = New System.Drawing.Point(1640, 389)
        Me.ComboBox45.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox45.TabIndex = 91
        Me.ComboBox45.Text = "√"
        Me.ComboBox45.Visible = False
        '
        'ComboBox46
        '
        Me.ComboBox46.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYHG", True))
        Me.ComboBox46.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox46.Location = New System.Drawing.Point(1550, 389)
        Me.ComboBox46.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox46.TabIndex = 84
        Me.ComboBox46.Text = "√"
        Me.ComboBox46.Visible = False
        '
        'ComboBox47
        '
        Me.ComboBox47.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HDYQ", True))
        Me.ComboBox47.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox47.Location = New System.Drawing.Point(538, 331)
        Me.ComboBox47.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox47.TabIndex = 43
        Me.ComboBox47.Text = "√"
        '
        'ComboBox48
        '
        Me.ComboBox48.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FDYQ", True))
        Me.ComboBox48.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox48.Location = New System.Drawing.Point(448, 331)
        Me.ComboBox48.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox48.TabIndex = 34
        Me.ComboBox48.Text = "√"
        '
        'ComboBox49
        '
        Me.ComboBox49.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYX", True))
        Me.ComboBox49.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox49.Location = New System.Drawing.Point(538, 294)
        Me.ComboBox49.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox49.TabIndex = 42
        Me.ComboBox49.Text = "√"
        '
        'ComboBox50
        '
        Me.ComboBox50.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYX", True))
        Me.ComboBox50.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox50.Location = New System.Drawing.Point(448, 294)
        Me.ComboBox50.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox50.TabIndex = 33
        Me.ComboBox50.Text = "√"
        '
        'ComboBox51
        '
        Me.ComboBox51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HKT", True))
        Me.ComboBox51.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox51.Location = New System.Drawing.Point(538, 257)
        Me.ComboBox51.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox51.TabIndex = 41
        Me.ComboBox51.Text = "√"
        '
        'ComboBox52
        '
        Me.ComboBox52.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FKT", True))
        Me.ComboBox52.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox52.Location = New System.Drawing.Point(448, 257)
        Me.ComboBox52.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox52.TabIndex = 32
        Me.ComboBox52.Text = "√"
        '
        'ComboBox57
        '
        Me.ComboBox57.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HSS", True))
        Me.ComboBox57.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox57.Location = New System.Drawing.Point(538, 222)
        Me.ComboBox57.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox57.Name = "ComboBox57"
        Me.ComboBox57.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox57.TabIndex = 38
        Me.ComboBox57.Text = "√"
        '
        'ComboBox58
        '
        Me.ComboBox58.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FSS", True))
        Me.ComboBox58.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox58.Location = New System.Drawing.Point(448, 222)
        Me.ComboBox58.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox58.Name = "ComboBox58"
        Me.ComboBox58.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox58.TabIndex = 29
        Me.ComboBox58.Text = "√"
        '
        'ComboBox59
        '
        Me.ComboBox59.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYSQKG", True))
        Me.ComboBox59.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox59.Location = New System.Drawing.Point(538, 185)
        Me.ComboBox59.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox59.TabIndex = 37
        Me.ComboBox59.Text = "√"
        '
        'ComboBox60
        '
        Me.ComboBox60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYSQKG", True))
        Me.ComboBox60.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox60.Location = New System.Drawing.Point(448, 185)
        Me.ComboBox60.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox60.TabIndex = 28
        Me.ComboBox60.Text = "√"
        '
        'ComboBox61
        '
        Me.ComboBox61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCDKG", True))
        Me.ComboBox61.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox61.Location = New System.Drawing.Point(538, 148)
        Me.ComboBox61.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox61.Name = "ComboBox61"
        Me.ComboBox61.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox61.TabIndex = 36
        Me.ComboBox61.Text = "√"
        '
        'ComboBox62
        '
        Me.ComboBox62.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCDKG", True))
        Me.ComboBox62.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox62.Location = New System.Drawing.Point(448, 148)
        Me.ComboBox62.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox62.Name = "ComboBox62"
        Me.ComboBox62.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox62.TabIndex = 27
        Me.ComboBox62.Text = "√"
        '
        'ComboBox63
        '
        Me.ComboBox63.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HLB", True))
        Me.ComboBox63.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox63.Location = New System.Drawing.Point(538, 111)
        Me.ComboBox63.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox63.TabIndex = 35
        Me.ComboBox63.Text = "√"
        '
        'ComboBox64
        '
        Me.ComboBox64.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FLB", True))
        Me.ComboBox64.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox64.Location = New System.Drawing.Point(448, 111)
        Me.ComboBox64.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox64.TabIndex = 26
        Me.ComboBox64.Text = "√"
        '
        'ComboBox27
        '
        Me.ComboBox27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HMHQ", True))
        Me.ComboBox27.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox27.Location = New System.Drawing.Point(538, 401)
        Me.ComboBox27.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox27.TabIndex = 74
        Me.ComboBox27.Text = "√"
        '
        'ComboBox28
        '
        Me.ComboBox28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FMHQ", True))
        Me.ComboBox28.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox28.Location = New System.Drawing.Point(446, 401)
        Me.ComboBox28.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox28.TabIndex = 65
        Me.ComboBox28.Text = "√"
        '
        'ComboBox25
        '
        Me.ComboBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HBT", True))
        Me.ComboBox25.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox25.Location = New System.Drawing.Point(538, 369)
        Me.ComboBox25.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox25.TabIndex = 73
        Me.ComboBox25.Text = "√"
        '
        'ComboBox26
        '
        Me.ComboBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FBT", True))
        Me.ComboBox26.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox26.Location = New System.Drawing.Point(448, 369)
        Me.ComboBox26.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox26.TabIndex = 64
        Me.ComboBox26.Text = "√"
        '
        'ComboBox19
        '
        Me.ComboBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HQJD", True))
        Me.ComboBox19.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox19.Location = New System.Drawing.Point(1635, 462)
        Me.ComboBox19.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox19.TabIndex = 93
        Me.ComboBox19.Text = "√"
        Me.ComboBox19.Visible = False
        '
        'ComboBox20
        '
        Me.ComboBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FQJD", True))
        Me.ComboBox20.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox20.Location = New System.Drawing.Point(1549, 462)
        Me.ComboBox20.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox20.TabIndex = 86
        Me.ComboBox20.Text = "√"
        Me.ComboBox20.Visible = False
        '
        'ComboBox17
        '
        Me.ComboBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCD", True))
        Me.ComboBox17.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox17.Location = New System.Drawing.Point(207, 406)
        Me.ComboBox17.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox17.TabIndex = 25
        Me.ComboBox17.Text = "√"
        '
        'ComboBox18
        '
        Me.ComboBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCD", True))
        Me.ComboBox18.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox18.Location = New System.Drawing.Point(120, 406)
        Me.ComboBox18.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox18.TabIndex = 16
        Me.ComboBox18.Text = "√"
        '
        'ComboBox15
        '
        Me.ComboBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HTC", True))
        Me.ComboBox15.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox15.Location = New System.Drawing.Point(207, 369)
        Me.ComboBox15.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox15.TabIndex = 24
        Me.ComboBox15.Text = "√"
        '
        'ComboBox16
        '
        Me.ComboBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FTC", True))
        Me.ComboBox16.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox16.Location = New System.Drawing.Point(120, 369)
        Me.ComboBox16.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox16.TabIndex = 15
        Me.ComboBox16.Text = "√"
        '
        'ComboBox13
        '
        Me.ComboBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCCBL", True))
        Me.ComboBox13.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox13.Location = New System.Drawing.Point(207, 334)
        Me.ComboBox13.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox13.TabIndex = 23
        Me.ComboBox13.Text = "√"
        '
        'ComboBox14
        '
        Me.ComboBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCCBL", True))
        Me.ComboBox14.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox14.Location = New System.Drawing.Point(120, 332)
        Me.ComboBox14.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox14.TabIndex = 14
        Me.ComboBox14.Text = "√"
        '
        'ComboBox11
        '
        Me.ComboBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCMBS", True))
        Me.ComboBox11.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox11.Location = New System.Drawing.Point(207, 296)
        Me.ComboBox11.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox11.TabIndex = 22
        Me.ComboBox11.Text = "√"
        '
        'ComboBox12
        '
        Me.ComboBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCMBS", True))
        Me.ComboBox12.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox12.Location = New System.Drawing.Point(120, 296)
        Me.ComboBox12.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox12.TabIndex = 13
        Me.ComboBox12.Text = "√"
        '
        'ComboBox9
        '
        Me.ComboBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HFGJ", True))
        Me.ComboBox9.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox9.Location = New System.Drawing.Point(207, 258)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox9.TabIndex = 21
        Me.ComboBox9.Text = "√"
        '
        'ComboBox10
        '
        Me.ComboBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FFGJ", True))
        Me.ComboBox10.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox10.Location = New System.Drawing.Point(120, 258)
        Me.ComboBox10.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox10.TabIndex = 12
        Me.ComboBox10.Text = "√"
        '
        'ComboBox7
        '
        Me.ComboBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYSQ", True))
        Me.ComboBox7.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox7.Location = New System.Drawing.Point(207, 222)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox7.TabIndex = 20
        Me.ComboBox7.Text = "√"
        '
        'ComboBox8
        '
        Me.ComboBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYSQ", True))
        Me.ComboBox8.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox8.Location = New System.Drawing.Point(120, 222)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox8.TabIndex = 11
        Me.ComboBox8.Text = "√"
        '
        'ComboBox5
        '
        Me.ComboBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HFDBL", True))
        Me.ComboBox5.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox5.Location = New System.Drawing.Point(207, 185)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox5.TabIndex = 19
        Me.ComboBox5.Text = "√"
        '
        'ComboBox6
        '
        Me.ComboBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FFDBL", True))
        Me.ComboBox6.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox6.Location = New System.Drawing.Point(120, 185)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox6.TabIndex = 10
        Me.ComboBox6.Text = "√"
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HHL", True))
        Me.ComboBox4.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox4.Location = New System.Drawing.Point(207, 148)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox4.TabIndex = 18
        Me.ComboBox4.Text = "√"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FHL", True))
        Me.ComboBox3.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox3.Location = New System.Drawing.Point(120, 148)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox3.TabIndex = 9
        Me.ComboBox3.Text = "√"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HQL", True))
        Me.ComboBox2.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox2.Location = New System.Drawing.Point(207, 111)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox2.TabIndex = 17
        Me.ComboBox2.Text = "√"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FQL", True))
        Me.ComboBox1.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox1.Location = New System.Drawing.Point(120, 111)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox1.TabIndex = 8
        Me.ComboBox1.Text = "√"
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HTBH", True))
        Me.BHTextBox.Location = New System.Drawing.Point(114, 19)
        Me.BHTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(160, 23)
        Me.BHTextBox.TabIndex = 5
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(948, 530)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(46, 11)
        Me.Button4.TabIndex = 391
        Me.Button4.Text = "Print"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'ComboBox79
        '
        Me.ComboBox79.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HCYS", True))
        Me.ComboBox79.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox79.Location = New System.Drawing.Point(809, 959)
        Me.ComboBox79.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox79.TabIndex = 61
        Me.ComboBox79.Text = "√"
        Me.ComboBox79.Visible = False
        '
        'ComboBox80
        '
        Me.ComboBox80.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FCYS", True))
        Me.ComboBox80.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox80.Location = New System.Drawing.Point(719, 959)
        Me.ComboBox80.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox80.TabIndex = 52
        Me.ComboBox80.Text = "√"
        Me.ComboBox80.Visible = False
        '
        'ComboBox81
        '
        Me.ComboBox81.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HETZY", True))
        Me.ComboBox81.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox81.Location = New System.Drawing.Point(809, 923)
        Me.ComboBox81.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox81.Name = "ComboBox81"
        Me.ComboBox81.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox81.TabIndex = 60
        Me.ComboBox81.Text = "√"
        Me.ComboBox81.Visible = False
        '
        'ComboBox82
        '
        Me.ComboBox82.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FETZY", True))
        Me.ComboBox82.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox82.Location = New System.Drawing.Point(719, 923)
        Me.ComboBox82.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox82.Name = "ComboBox82"
        Me.ComboBox82.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox82.TabIndex = 51
        Me.ComboBox82.Text = "√"
        Me.ComboBox82.Visible = False
        '
        'ComboBox83
        '
        Me.ComboBox83.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HGPS", True))
        Me.ComboBox83.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox83.FormattingEnabled = True
        Me.ComboBox83.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox83.Location = New System.Drawing.Point(809, 885)
        Me.ComboBox83.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox83.Name = "ComboBox83"
        Me.ComboBox83.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox83.TabIndex = 59
        Me.ComboBox83.Text = "√"
        Me.ComboBox83.Visible = False
        '
        'ComboBox84
        '
        Me.ComboBox84.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FGPS", True))
        Me.ComboBox84.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox84.FormattingEnabled = True
        Me.ComboBox84.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox84.Location = New System.Drawing.Point(719, 885)
        Me.ComboBox84.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox84.Name = "ComboBox84"
        Me.ComboBox84.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox84.TabIndex = 50
        Me.ComboBox84.Text = "√"
        Me.ComboBox84.Visible = False
        '
        'ComboBox85
        '
        Me.ComboBox85.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HTB", True))
        Me.ComboBox85.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox85.FormattingEnabled = True
        Me.ComboBox85.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox85.Location = New System.Drawing.Point(809, 849)
        Me.ComboBox85.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox85.TabIndex = 58
        Me.ComboBox85.Text = "√"
        Me.ComboBox85.Visible = False
        '
        'ComboBox86
        '
        Me.ComboBox86.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FTB", True))
        Me.ComboBox86.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox86.FormattingEnabled = True
        Me.ComboBox86.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox86.Location = New System.Drawing.Point(719, 849)
        Me.ComboBox86.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox86.Name = "ComboBox86"
        Me.ComboBox86.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox86.TabIndex = 49
        Me.ComboBox86.Text = "√"
        Me.ComboBox86.Visible = False
        '
        'ComboBox87
        '
        Me.ComboBox87.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HJD", True))
        Me.ComboBox87.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox87.Location = New System.Drawing.Point(809, 811)
        Me.ComboBox87.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox87.TabIndex = 57
        Me.ComboBox87.Text = "√"
        Me.ComboBox87.Visible = False
        '
        'ComboBox88
        '
        Me.ComboBox88.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FJD", True))
        Me.ComboBox88.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox88.Location = New System.Drawing.Point(719, 811)
        Me.ComboBox88.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox88.TabIndex = 48
        Me.ComboBox88.Text = "√"
        Me.ComboBox88.Visible = False
        '
        'ComboBox89
        '
        Me.ComboBox89.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HNS", True))
        Me.ComboBox89.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox89.Location = New System.Drawing.Point(809, 775)
        Me.ComboBox89.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox89.TabIndex = 56
        Me.ComboBox89.Text = "√"
        Me.ComboBox89.Visible = False
        '
        'ComboBox90
        '
        Me.ComboBox90.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FNS", True))
        Me.ComboBox90.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox90.Location = New System.Drawing.Point(719, 775)
        Me.ComboBox90.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox90.TabIndex = 47
        Me.ComboBox90.Text = "√"
        Me.ComboBox90.Visible = False
        '
        'ComboBox91
        '
        Me.ComboBox91.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HZYKG", True))
        Me.ComboBox91.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox91.Location = New System.Drawing.Point(809, 738)
        Me.ComboBox91.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox91.Name = "ComboBox91"
        Me.ComboBox91.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox91.TabIndex = 55
        Me.ComboBox91.Text = "√"
        Me.ComboBox91.Visible = False
        '
        'ComboBox92
        '
        Me.ComboBox92.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FZYKG", True))
        Me.ComboBox92.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox92.FormattingEnabled = True
        Me.ComboBox92.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox92.Location = New System.Drawing.Point(719, 738)
        Me.ComboBox92.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox92.TabIndex = 46
        Me.ComboBox92.Text = "√"
        Me.ComboBox92.Visible = False
        '
        'ComboBox93
        '
        Me.ComboBox93.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HTCKG", True))
        Me.ComboBox93.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox93.FormattingEnabled = True
        Me.ComboBox93.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox93.Location = New System.Drawing.Point(809, 702)
        Me.ComboBox93.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox93.TabIndex = 54
        Me.ComboBox93.Text = "√"
        Me.ComboBox93.Visible = False
        '
        'ComboBox94
        '
        Me.ComboBox94.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FTCKG", True))
        Me.ComboBox94.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox94.FormattingEnabled = True
        Me.ComboBox94.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox94.Location = New System.Drawing.Point(719, 702)
        Me.ComboBox94.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox94.TabIndex = 45
        Me.ComboBox94.Text = "√"
        Me.ComboBox94.Visible = False
        '
        'ComboBox95
        '
        Me.ComboBox95.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HZYB", True))
        Me.ComboBox95.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox95.FormattingEnabled = True
        Me.ComboBox95.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox95.Location = New System.Drawing.Point(809, 664)
        Me.ComboBox95.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox95.TabIndex = 53
        Me.ComboBox95.Text = "√"
        Me.ComboBox95.Visible = False
        '
        'ComboBox96
        '
        Me.ComboBox96.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FZYB", True))
        Me.ComboBox96.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox96.FormattingEnabled = True
        Me.ComboBox96.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox96.Location = New System.Drawing.Point(719, 664)
        Me.ComboBox96.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox96.TabIndex = 44
        Me.ComboBox96.Text = "√"
        Me.ComboBox96.Visible = False
        '
        'ComboBox35
        '
        Me.ComboBox35.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HAQD", True))
        Me.ComboBox35.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox35.Location = New System.Drawing.Point(1076, 925)
        Me.ComboBox35.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox35.TabIndex = 79
        Me.ComboBox35.Text = "√"
        Me.ComboBox35.Visible = False
        '
        'ComboBox36
        '
        Me.ComboBox36.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FAQD", True))
        Me.ComboBox36.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox36.Location = New System.Drawing.Point(987, 925)
        Me.ComboBox36.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox36.TabIndex = 70
        Me.ComboBox36.Text = "√"
        Me.ComboBox36.Visible = False
        '
        'ComboBox37
        '
        Me.ComboBox37.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HZXD", True))
        Me.ComboBox37.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox37.Location = New System.Drawing.Point(1075, 851)
        Me.ComboBox37.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox37.TabIndex = 77
        Me.ComboBox37.Text = "√"
        Me.ComboBox37.Visible = False
        '
        'ComboBox38
        '
        Me.ComboBox38.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FZXD", True))
        Me.ComboBox38.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox38.Location = New System.Drawing.Point(985, 851)
        Me.ComboBox38.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox38.TabIndex = 68
        Me.ComboBox38.Text = "√"
        Me.ComboBox38.Visible = False
        '
        'ComboBox39
        '
        Me.ComboBox39.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HSND", True))
        Me.ComboBox39.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox39.Location = New System.Drawing.Point(1075, 815)
        Me.ComboBox39.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox39.TabIndex = 76
        Me.ComboBox39.Text = "√"
        Me.ComboBox39.Visible = False
        '
        'ComboBox40
        '
        Me.ComboBox40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FSND", True))
        Me.ComboBox40.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox40.Location = New System.Drawing.Point(985, 815)
        Me.ComboBox40.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox40.TabIndex = 67
        Me.ComboBox40.Text = "√"
        Me.ComboBox40.Visible = False
        '
        'ComboBox55
        '
        Me.ComboBox55.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HSC", True))
        Me.ComboBox55.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox55.Location = New System.Drawing.Point(1076, 699)
        Me.ComboBox55.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox55.TabIndex = 39
        Me.ComboBox55.Text = "√"
        Me.ComboBox55.Visible = False
        '
        'ComboBox56
        '
        Me.ComboBox56.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FSC", True))
        Me.ComboBox56.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox56.Location = New System.Drawing.Point(986, 699)
        Me.ComboBox56.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox56.TabIndex = 30
        Me.ComboBox56.Text = "√"
        Me.ComboBox56.Visible = False
        '
        'ComboBox31
        '
        Me.ComboBox31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HFXP", True))
        Me.ComboBox31.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox31.Location = New System.Drawing.Point(1075, 889)
        Me.ComboBox31.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox31.TabIndex = 78
        Me.ComboBox31.Text = "√"
        Me.ComboBox31.Visible = False
        '
        'ComboBox32
        '
        Me.ComboBox32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FFXP", True))
        Me.ComboBox32.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox32.Location = New System.Drawing.Point(985, 889)
        Me.ComboBox32.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox32.TabIndex = 69
        Me.ComboBox32.Text = "√"
        Me.ComboBox32.Visible = False
        '
        'ComboBox29
        '
        Me.ComboBox29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HYBP", True))
        Me.ComboBox29.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox29.Location = New System.Drawing.Point(1072, 777)
        Me.ComboBox29.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox29.TabIndex = 75
        Me.ComboBox29.Text = "√"
        Me.ComboBox29.Visible = False
        '
        'ComboBox30
        '
        Me.ComboBox30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FYBP", True))
        Me.ComboBox30.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox30.Location = New System.Drawing.Point(985, 777)
        Me.ComboBox30.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox30.TabIndex = 66
        Me.ComboBox30.Text = "√"
        Me.ComboBox30.Visible = False
        '
        'ComboBox23
        '
        Me.ComboBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HJSP", True))
        Me.ComboBox23.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox23.Location = New System.Drawing.Point(1072, 668)
        Me.ComboBox23.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox23.TabIndex = 72
        Me.ComboBox23.Text = "√"
        Me.ComboBox23.Visible = False
        '
        'ComboBox24
        '
        Me.ComboBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FJSP", True))
        Me.ComboBox24.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox24.Location = New System.Drawing.Point(985, 668)
        Me.ComboBox24.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox24.TabIndex = 63
        Me.ComboBox24.Text = "√"
        Me.ComboBox24.Visible = False
        '
        'ComboBox21
        '
        Me.ComboBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "HGJB", True))
        Me.ComboBox21.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox21.Location = New System.Drawing.Point(1072, 630)
        Me.ComboBox21.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox21.TabIndex = 71
        Me.ComboBox21.Text = "√"
        Me.ComboBox21.Visible = False
        '
        'ComboBox22
        '
        Me.ComboBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YCDBindingSource, "FGJB", True))
        Me.ComboBox22.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"√", "N", "—", "×", "○", "●", "☆"})
        Me.ComboBox22.Location = New System.Drawing.Point(985, 630)
        Me.ComboBox22.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(66, 20)
        Me.ComboBox22.TabIndex = 62
        Me.ComboBox22.Text = "√"
        Me.ComboBox22.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(356, 544)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 17)
        Me.Label4.TabIndex = 170
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(366, 492)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 17)
        Me.Label3.TabIndex = 169
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataTable1DataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TabPage2.Size = New System.Drawing.Size(1540, 785)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表显示"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataTable1DataGridView
        '
        Me.DataTable1DataGridView.AllowUserToAddRows = False
        Me.DataTable1DataGridView.AutoGenerateColumns = False
        Me.DataTable1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YCDIDDataGridViewTextBoxColumn, Me.SNDataGridViewTextBoxColumn, Me.HTBHDataGridViewTextBoxColumn, Me.CNameDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.FGLSDataGridViewTextBoxColumn, Me.HGLSDataGridViewTextBoxColumn, Me.FYLDataGridViewTextBoxColumn, Me.HYLDataGridViewTextBoxColumn})
        Me.DataTable1DataGridView.DataSource = Me.YCDBindingSource
        Me.DataTable1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataTable1DataGridView.Location = New System.Drawing.Point(3, 5)
        Me.DataTable1DataGridView.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DataTable1DataGridView.Name = "DataTable1DataGridView"
        Me.DataTable1DataGridView.ReadOnly = True
        Me.DataTable1DataGridView.RowTemplate.Height = 23
        Me.DataTable1DataGridView.Size = New System.Drawing.Size(1534, 775)
        Me.DataTable1DataGridView.TabIndex = 0
        '
        'YCDIDDataGridViewTextBoxColumn
        '
        Me.YCDIDDataGridViewTextBoxColumn.DataPropertyName = "YCDID"
        Me.YCDIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.YCDIDDataGridViewTextBoxColumn.Name = "YCDIDDataGridViewTextBoxColumn"
        Me.YCDIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.YCDIDDataGridViewTextBoxColumn.Width = 50
        '
        'SNDataGridViewTextBoxColumn
        '
        Me.SNDataGridViewTextBoxColumn.DataPropertyName = "SN"
        Me.SNDataGridViewTextBoxColumn.HeaderText = "车牌号"
        Me.SNDataGridViewTextBoxColumn.Name = "SNDataGridViewTextBoxColumn"
        Me.SNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HTBHDataGridViewTextBoxColumn
        '
        Me.HTBHDataGridViewTextBoxColumn.DataPropertyName = "HTBH"
        Me.HTBHDataGridViewTextBoxColumn.HeaderText = "合同编号"
        Me.HTBHDataGridViewTextBoxColumn.Name = "HTBHDataGridViewTextBoxColumn"
        Me.HTBHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CNameDataGridViewTextBoxColumn
        '
        Me.CNameDataGridViewTextBoxColumn.DataPropertyName = "CName"
        Me.CNameDataGridViewTextBoxColumn.HeaderText = "客户名称"
        Me.CNameDataGridViewTextBoxColumn.Name = "CNameDataGridViewTextBoxColumn"
        Me.CNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.CNameDataGridViewTextBoxColumn.Width = 130
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "手机"
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FGLSDataGridViewTextBoxColumn
        '
        Me.FGLSDataGridViewTextBoxColumn.DataPropertyName = "FGLS"
        Me.FGLSDataGridViewTextBoxColumn.HeaderText = "取车公里数"
        Me.FGLSDataGridViewTextBoxColumn.Name = "FGLSDataGridViewTextBoxColumn"
        Me.FGLSDataGridViewTextBoxColumn.ReadOnly = True
        Me.FGLSDataGridViewTextBoxColumn.Width = 120
        '
        'HGLSDataGridViewTextBoxColumn
        '
        Me.HGLSDataGridViewTextBoxColumn.DataPropertyName = "HGLS"
        Me.HGLSDataGridViewTextBoxColumn.HeaderText = "还车公里数"
        Me.HGLSDataGridViewTextBoxColumn.Name = "HGLSDataGridViewTextBoxColumn"
        Me.HGLSDataGridViewTextBoxColumn.ReadOnly = True
        Me.HGLSDataGridViewTextBoxColumn.Width = 120
        '
        'FYLDataGridViewTextBoxColumn
        '
        Me.FYLDataGridViewTextBoxColumn.DataPropertyName = "FYL"
        Me.FYLDataGridViewTextBoxColumn.HeaderText = "取车油量"
        Me.FYLDataGridViewTextBoxColumn.Name = "FYLDataGridViewTextBoxColumn"
        Me.FYLDataGridViewTextBoxColumn.ReadOnly = True
        Me.FYLDataGridViewTextBoxColumn.Width = 190
        '
        'HYLDataGridViewTextBoxColumn
        '
        Me.HYLDataGridViewTextBoxColumn.DataPropertyName = "HYL"
        Me.HYLDataGridViewTextBoxColumn.HeaderText = "还车油量"
        Me.HYLDataGridViewTextBoxColumn.Name = "HYLDataGridViewTextBoxColumn"
        Me.HYLDataGridViewTextBoxColumn.ReadOnly = True
        Me.HYLDataGridViewTextBoxColumn.Width = 180
        '
        'YcdTableAdapter1
        '
        Me.YcdTableAdapter1.ClearBeforeFill = True
        '
        'frmYCDShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1609, 865)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TSBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Name = "frmYCDShow"
        Me.ShowIcon = False
        Me.Text = "车辆检验单"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TSBindingNavigator.ResumeLayout(False)
        Me.TSBindingNavigator.PerformLayout()
        CType(Me.YCDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataTable1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ComboBox45 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox49 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox50 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox51 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox52 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox57 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox58 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox59 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox60 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox61 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox62 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox63 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox64 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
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
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox55 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox56 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents YCDIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HTBHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FGLSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HGLSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FYLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HYLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
