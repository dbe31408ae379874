<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.业务功能ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新增会员ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.会员服务ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.会员活动ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.会员投诉ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.会员积分ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.保险投保ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保险理赔ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.遗失换卡ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.业务设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.员工信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.部门信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保险公司信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.付款方式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.账户信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxAndChargesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefuelingOptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.财务管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.充值记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.消费记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentsListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.报表汇总ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.费用汇总表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.支出汇总表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.当日经营表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RentalsByDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RentalsByVehicleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RentalsByCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentByDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentByTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummaryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.系统管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.车辆设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.产品设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.兑换商品设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.会员类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.服务内容ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.积分转换率ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.短信设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.数据库备份还原ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.权限设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.修改密码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.YHDLJL1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New eCar2011.DataSet1()
        Me.YHDLJL1TableAdapter = New eCar2011.DataSet1TableAdapters.YHDLJL1TableAdapter()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.YHDLJL1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.业务功能ToolStripMenuItem, Me.业务设置ToolStripMenuItem, Me.财务管理ToolStripMenuItem, Me.报表汇总ToolStripMenuItem, Me.系统管理ToolStripMenuItem, Me.ToolStripMenuItem1, Me.WindowsMenu, Me.ViewMenu, Me.帮助ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1251, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '业务功能ToolStripMenuItem
        '
        Me.业务功能ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新增会员ToolStripMenuItem, Me.会员服务ToolStripMenuItem, Me.会员活动ToolStripMenuItem, Me.会员投诉ToolStripMenuItem, Me.ToolStripSeparator16, Me.会员积分ToolStripMenuItem, Me.ToolStripSeparator17, Me.保险投保ToolStripMenuItem, Me.保险理赔ToolStripMenuItem, Me.ToolStripSeparator5, Me.遗失换卡ToolStripMenuItem})
        Me.业务功能ToolStripMenuItem.Name = "业务功能ToolStripMenuItem"
        Me.业务功能ToolStripMenuItem.Size = New System.Drawing.Size(85, 21)
        Me.业务功能ToolStripMenuItem.Text = "Dashboard"
        Me.业务功能ToolStripMenuItem.Visible = False
        '
        '新增会员ToolStripMenuItem
        '
        Me.新增会员ToolStripMenuItem.Enabled = False
        Me.新增会员ToolStripMenuItem.Image = My.Resources.Resources.eConference
        Me.新增会员ToolStripMenuItem.Name = "新增会员ToolStripMenuItem"
        Me.新增会员ToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.新增会员ToolStripMenuItem.Text = "新增会员"
        '
        '会员服务ToolStripMenuItem
        '
        Me.会员服务ToolStripMenuItem.Image = My.Resources.Resources.RecentSearches
        Me.会员服务ToolStripMenuItem.Name = "会员服务ToolStripMenuItem"
        Me.会员服务ToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.会员服务ToolStripMenuItem.Text = "会员服务"
        Me.会员服务ToolStripMenuItem.Visible = False
        '
        '会员活动ToolStripMenuItem
        '
        Me.会员活动ToolStripMenuItem.Enabled = False
        Me.会员活动ToolStripMenuItem.Image = My.Resources.Resources.Pixelhaus
        Me.会员活动ToolStripMenuItem.Name = "会员活动ToolStripMenuItem"
        Me.会员活动ToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.会员活动ToolStripMenuItem.Text = "会员活动"
        '
        '会员投诉ToolStripMenuItem
        '
        Me.会员投诉ToolStripMenuItem.Enabled = False
        Me.会员投诉ToolStripMenuItem.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.会员投诉ToolStripMenuItem.Name = "会员投诉ToolStripMenuItem"
        Me.会员投诉ToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.会员投诉ToolStripMenuItem.Text = "会员投诉"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(125, 6)
        '
        '会员积分ToolStripMenuItem
        '
        Me.会员积分ToolStripMenuItem.Enabled = False
        Me.会员积分ToolStripMenuItem.Image = My.Resources.Resources.blue_netpay
        Me.会员积分ToolStripMenuItem.Name = "会员积分ToolStripMenuItem"
        Me.会员积分ToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.会员积分ToolStripMenuItem.Text = "会员积分"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(125, 6)
        '
        '保险投保ToolStripMenuItem
        '
        Me.保险投保ToolStripMenuItem.Enabled = False
        Me.保险投保ToolStripMenuItem.Image = My.Resources.Resources.Document_Folder_2
        Me.保险投保ToolStripMenuItem.Name = "保险投保ToolStripMenuItem"
        Me.保险投保ToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.保险投保ToolStripMenuItem.Text = "保险投保"
        '
        '保险理赔ToolStripMenuItem
        '
        Me.保险理赔ToolStripMenuItem.Enabled = False
        Me.保险理赔ToolStripMenuItem.Image = My.Resources.Resources.M_M_s_calculator
        Me.保险理赔ToolStripMenuItem.Name = "保险理赔ToolStripMenuItem"
        Me.保险理赔ToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.保险理赔ToolStripMenuItem.Text = "保险理赔"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(125, 6)
        '
        '遗失换卡ToolStripMenuItem
        '
        Me.遗失换卡ToolStripMenuItem.Enabled = False
        Me.遗失换卡ToolStripMenuItem.Image = My.Resources.Resources.MISC1124
        Me.遗失换卡ToolStripMenuItem.Name = "遗失换卡ToolStripMenuItem"
        Me.遗失换卡ToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.遗失换卡ToolStripMenuItem.Text = "遗失换卡"
        '
        '业务设置ToolStripMenuItem
        '
        Me.业务设置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.员工信息ToolStripMenuItem, Me.部门信息ToolStripMenuItem, Me.保险公司信息ToolStripMenuItem, Me.ToolStripSeparator7, Me.付款方式ToolStripMenuItem, Me.账户信息ToolStripMenuItem, Me.GeneralOptionsToolStripMenuItem, Me.TaxAndChargesToolStripMenuItem, Me.PaymentOptionsToolStripMenuItem, Me.RefuelingOptionToolStripMenuItem})
        Me.业务设置ToolStripMenuItem.Name = "业务设置ToolStripMenuItem"
        Me.业务设置ToolStripMenuItem.Size = New System.Drawing.Size(80, 21)
        Me.业务设置ToolStripMenuItem.Text = "基础信息(&I)"
        '
        '员工信息ToolStripMenuItem
        '
        Me.员工信息ToolStripMenuItem.Enabled = False
        Me.员工信息ToolStripMenuItem.Image = My.Resources.Resources.icons8_employee_64
        Me.员工信息ToolStripMenuItem.Name = "员工信息ToolStripMenuItem"
        Me.员工信息ToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.员工信息ToolStripMenuItem.Text = "员工信息"
        '
        '部门信息ToolStripMenuItem
        '
        Me.部门信息ToolStripMenuItem.Enabled = False
        Me.部门信息ToolStripMenuItem.Image = My.Resources.Resources.Newsstand
        Me.部门信息ToolStripMenuItem.Name = "部门信息ToolStripMenuItem"
        Me.部门信息ToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.部门信息ToolStripMenuItem.Text = "本公司信息"
        '
        '保险公司信息ToolStripMenuItem
        '
        Me.保险公司信息ToolStripMenuItem.Enabled = False
        Me.保险公司信息ToolStripMenuItem.Image = My.Resources.Resources.Insurancecompany
        Me.保险公司信息ToolStripMenuItem.Name = "保险公司信息ToolStripMenuItem"
        Me.保险公司信息ToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.保险公司信息ToolStripMenuItem.Text = "保险公司"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(137, 6)
        '
        '付款方式ToolStripMenuItem
        '
        Me.付款方式ToolStripMenuItem.Enabled = False
        Me.付款方式ToolStripMenuItem.Image = My.Resources.Resources.VehicleClass
        Me.付款方式ToolStripMenuItem.Name = "付款方式ToolStripMenuItem"
        Me.付款方式ToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.付款方式ToolStripMenuItem.Text = "车辆级别"
        '
        '账户信息ToolStripMenuItem
        '
        Me.账户信息ToolStripMenuItem.Enabled = False
        Me.账户信息ToolStripMenuItem.Image = My.Resources.Resources.settings
        Me.账户信息ToolStripMenuItem.Name = "账户信息ToolStripMenuItem"
        Me.账户信息ToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.账户信息ToolStripMenuItem.Text = "车辆设置"
        '
        'GeneralOptionsToolStripMenuItem
        '
        Me.GeneralOptionsToolStripMenuItem.Enabled = False
        Me.GeneralOptionsToolStripMenuItem.Image = My.Resources.Resources.icons8_option_64
        Me.GeneralOptionsToolStripMenuItem.Name = "GeneralOptionsToolStripMenuItem"
        Me.GeneralOptionsToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.GeneralOptionsToolStripMenuItem.Text = "通用设置"
        '
        'TaxAndChargesToolStripMenuItem
        '
        Me.TaxAndChargesToolStripMenuItem.Enabled = False
        Me.TaxAndChargesToolStripMenuItem.Image = My.Resources.Resources.tax
        Me.TaxAndChargesToolStripMenuItem.Name = "TaxAndChargesToolStripMenuItem"
        Me.TaxAndChargesToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.TaxAndChargesToolStripMenuItem.Text = "税费设置"
        '
        'PaymentOptionsToolStripMenuItem
        '
        Me.PaymentOptionsToolStripMenuItem.Enabled = False
        Me.PaymentOptionsToolStripMenuItem.Image = My.Resources.Resources.icons8_payment_64
        Me.PaymentOptionsToolStripMenuItem.Name = "PaymentOptionsToolStripMenuItem"
        Me.PaymentOptionsToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.PaymentOptionsToolStripMenuItem.Text = "付款设置"
        '
        'RefuelingOptionToolStripMenuItem
        '
        Me.RefuelingOptionToolStripMenuItem.Enabled = False
        Me.RefuelingOptionToolStripMenuItem.Image = My.Resources.Resources.Refuel
        Me.RefuelingOptionToolStripMenuItem.Name = "RefuelingOptionToolStripMenuItem"
        Me.RefuelingOptionToolStripMenuItem.Size = New System.Drawing.Size(140, 26)
        Me.RefuelingOptionToolStripMenuItem.Text = "加油选项"
        '
        '财务管理ToolStripMenuItem
        '
        Me.财务管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator12, Me.充值记录ToolStripMenuItem, Me.消费记录ToolStripMenuItem, Me.PaymentsListToolStripMenuItem})
        Me.财务管理ToolStripMenuItem.Name = "财务管理ToolStripMenuItem"
        Me.财务管理ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.财务管理ToolStripMenuItem.Text = "付款信息"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(181, 6)
        '
        '充值记录ToolStripMenuItem
        '
        Me.充值记录ToolStripMenuItem.Enabled = False
        Me.充值记录ToolStripMenuItem.Image = My.Resources.Resources.blue_netpay
        Me.充值记录ToolStripMenuItem.Name = "充值记录ToolStripMenuItem"
        Me.充值记录ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.充值记录ToolStripMenuItem.Text = "支付记录"
        Me.充值记录ToolStripMenuItem.Visible = False
        '
        '消费记录ToolStripMenuItem
        '
        Me.消费记录ToolStripMenuItem.Enabled = False
        Me.消费记录ToolStripMenuItem.Image = My.Resources.Resources.icons8_invoice_64
        Me.消费记录ToolStripMenuItem.Name = "消费记录ToolStripMenuItem"
        Me.消费记录ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.消费记录ToolStripMenuItem.Text = "付款单信息"
        '
        'PaymentsListToolStripMenuItem
        '
        Me.PaymentsListToolStripMenuItem.Enabled = False
        Me.PaymentsListToolStripMenuItem.Image = My.Resources.Resources.blue_netpay
        Me.PaymentsListToolStripMenuItem.Name = "PaymentsListToolStripMenuItem"
        Me.PaymentsListToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.PaymentsListToolStripMenuItem.Text = "支付记录"
        '
        '报表汇总ToolStripMenuItem
        '
        Me.报表汇总ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.费用汇总表ToolStripMenuItem, Me.支出汇总表ToolStripMenuItem, Me.当日经营表ToolStripMenuItem, Me.RentalsByDateToolStripMenuItem, Me.RentalsByVehicleToolStripMenuItem, Me.RentalsByCustomerToolStripMenuItem, Me.PaymentByDateToolStripMenuItem, Me.PaymentByTypesToolStripMenuItem, Me.SummaryReportToolStripMenuItem})
        Me.报表汇总ToolStripMenuItem.Name = "报表汇总ToolStripMenuItem"
        Me.报表汇总ToolStripMenuItem.Size = New System.Drawing.Size(84, 21)
        Me.报表汇总ToolStripMenuItem.Text = "报表信息(&R)"
        '
        '费用汇总表ToolStripMenuItem
        '
        Me.费用汇总表ToolStripMenuItem.Enabled = False
        Me.费用汇总表ToolStripMenuItem.Image = My.Resources.Resources.reveh
        Me.费用汇总表ToolStripMenuItem.Name = "费用汇总表ToolStripMenuItem"
        Me.费用汇总表ToolStripMenuItem.Size = New System.Drawing.Size(212, 26)
        Me.费用汇总表ToolStripMenuItem.Text = "车辆列表"
        '
        '支出汇总表ToolStripMenuItem
        '
        Me.支出汇总表ToolStripMenuItem.Enabled = False
        Me.支出汇总表ToolStripMenuItem.Image = My.Resources.Resources.recus
        Me.支出汇总表ToolStripMenuItem.Name = "支出汇总表ToolStripMenuItem"
        Me.支出汇总表ToolStripMenuItem.Size = New System.Drawing.Size(212, 26)
        Me.支出汇总表ToolStripMenuItem.Text = "客户信息"
        '
        '当日经营表ToolStripMenuItem
        '
        Me.当日经营表ToolStripMenuItem.Enabled = False
        Me.当日经营表ToolStripMenuItem.Image = My.Resources.Resources.vehexpen
        Me.当日经营表ToolStripMenuItem.Name = "当日经营表ToolStripMenuItem"
        Me.当日经营表ToolStripMenuItem.Size = New System.Drawing.Size(212, 26)
        Me.当日经营表ToolStripMenuItem.Text = "车辆费用"
        '
        'RentalsByDateToolStripMenuItem
        '
        Me.RentalsByDateToolStripMenuItem.Enabled = False
        Me.RentalsByDateToolStripMenuItem.Image = My.Resources.Resources.rentbydate
        Me.RentalsByDateToolStripMenuItem.Name = "RentalsByDateToolStripMenuItem"
        Me.RentalsByDateToolStripMenuItem.Size = New System.Drawing.Size(212, 26)
        Me.RentalsByDateToolStripMenuItem.Text = "租金（按时间统计）"
        '
        'RentalsByVehicleToolStripMenuItem
        '
        Me.RentalsByVehicleToolStripMenuItem.Enabled = False
        Me.RentalsByVehicleToolStripMenuItem.Image = My.Resources.Resources.rentbycar
        Me.RentalsByVehicleToolStripMenuItem.Name = "RentalsByVehicleToolStripMenuItem"
        Me.RentalsByVehicleToolStripMenuItem.Size = New System.Drawing.Size(212, 26)
        Me.RentalsByVehicleToolStripMenuItem.Text = "租金（按车辆统计）"
        '
        'RentalsByCustomerToolStripMenuItem
        '
        Me.RentalsByCustomerToolStripMenuItem.Enabled = False
        Me.RentalsByCustomerToolStripMenuItem.Image = My.Resources.Resources.rentbycus
        Me.RentalsByCustomerToolStripMenuItem.Name = "RentalsByCustomerToolStripMenuItem"
        Me.RentalsByCustomerToolStripMenuItem.Size = New System.Drawing.Size(212, 26)
        Me.RentalsByCustomerToolStripMenuItem.Text = "租金（按客户统计）"
        '
        'PaymentByDateToolStripMenuItem
        '
        Me.PaymentByDateToolStripMenuItem.Enabled = False
        Me.PaymentByDateToolStripMenuItem.Image = My.Resources.Resources.paymentbytypes
        Me.PaymentByDateToolStripMenuItem.Name = "PaymentByDateToolStripMenuItem"
        Me.PaymentByDateToolStripMenuItem.Size = New System.Drawing.Size(212, 26)
        Me.PaymentByDateToolStripMenuItem.Text = "付款单（按时间统计）"
        '
        'PaymentByTypesToolStripMenuItem
        '
        Me.PaymentByTypesToolStripMenuItem.Enabled = False
        Me.PaymentByTypesToolStripMenuItem.Image = My.Resources.Resources.paymentbydate
        Me.PaymentByTypesToolStripMenuItem.Name = "PaymentByTypesToolStripMenuItem"
        Me.PaymentByTypesToolStripMenuItem.Size = New System.Drawing.Size(212, 26)
        Me.PaymentByTypesToolStripMenuItem.Text = "付款记录（按付款类型）"
        '
        'SummaryReportToolStripMenuItem
        '
        Me.SummaryReportToolStripMenuItem.Enabled = False
        Me.SummaryReportToolStripMenuItem.Image = My.Resources.Resources.SmarryReport1
        Me.SummaryReportToolStripMenuItem.Name = "SummaryReportToolStripMenuItem"
        Me.SummaryReportToolStripMenuItem.Size = New System.Drawing.Size(212, 26)
        Me.SummaryReportToolStripMenuItem.Text = "经营情况摘要"
        '
        '系统管理ToolStripMenuItem
        '
        Me.系统管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.车辆设置ToolStripMenuItem, Me.产品设置ToolStripMenuItem, Me.兑换商品设置ToolStripMenuItem, Me.会员类别ToolStripMenuItem, Me.服务内容ToolStripMenuItem, Me.积分转换率ToolStripMenuItem, Me.ToolStripSeparator14, Me.短信设置ToolStripMenuItem})
        Me.系统管理ToolStripMenuItem.Name = "系统管理ToolStripMenuItem"
        Me.系统管理ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.系统管理ToolStripMenuItem.Text = "系统管理"
        Me.系统管理ToolStripMenuItem.Visible = False
        '
        '车辆设置ToolStripMenuItem
        '
        Me.车辆设置ToolStripMenuItem.Enabled = False
        Me.车辆设置ToolStripMenuItem.Image = My.Resources.Resources.postal_truck
        Me.车辆设置ToolStripMenuItem.Name = "车辆设置ToolStripMenuItem"
        Me.车辆设置ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.车辆设置ToolStripMenuItem.Text = "车辆设置"
        '
        '产品设置ToolStripMenuItem
        '
        Me.产品设置ToolStripMenuItem.Enabled = False
        Me.产品设置ToolStripMenuItem.Image = My.Resources.Resources.System_Stuff
        Me.产品设置ToolStripMenuItem.Name = "产品设置ToolStripMenuItem"
        Me.产品设置ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.产品设置ToolStripMenuItem.Text = "产品设置"
        Me.产品设置ToolStripMenuItem.Visible = False
        '
        '兑换商品设置ToolStripMenuItem
        '
        Me.兑换商品设置ToolStripMenuItem.Enabled = False
        Me.兑换商品设置ToolStripMenuItem.Image = My.Resources.Resources.My_Games_XP
        Me.兑换商品设置ToolStripMenuItem.Name = "兑换商品设置ToolStripMenuItem"
        Me.兑换商品设置ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.兑换商品设置ToolStripMenuItem.Text = "兑换商品设置"
        '
        '会员类别ToolStripMenuItem
        '
        Me.会员类别ToolStripMenuItem.Enabled = False
        Me.会员类别ToolStripMenuItem.Image = My.Resources.Resources.Applications_MSN
        Me.会员类别ToolStripMenuItem.Name = "会员类别ToolStripMenuItem"
        Me.会员类别ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.会员类别ToolStripMenuItem.Text = "会员类别"
        '
        '服务内容ToolStripMenuItem
        '
        Me.服务内容ToolStripMenuItem.Image = My.Resources.Resources.orange_install
        Me.服务内容ToolStripMenuItem.Name = "服务内容ToolStripMenuItem"
        Me.服务内容ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.服务内容ToolStripMenuItem.Text = "服务内容"
        Me.服务内容ToolStripMenuItem.Visible = False
        '
        '积分转换率ToolStripMenuItem
        '
        Me.积分转换率ToolStripMenuItem.Enabled = False
        Me.积分转换率ToolStripMenuItem.Image = My.Resources.Resources.Applications_AppleWorks_6
        Me.积分转换率ToolStripMenuItem.Name = "积分转换率ToolStripMenuItem"
        Me.积分转换率ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.积分转换率ToolStripMenuItem.Text = "积分转换率"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(181, 6)
        '
        '短信设置ToolStripMenuItem
        '
        Me.短信设置ToolStripMenuItem.Enabled = False
        Me.短信设置ToolStripMenuItem.Image = My.Resources.Resources.Sony_Zuma_Cell_Phone
        Me.短信设置ToolStripMenuItem.Name = "短信设置ToolStripMenuItem"
        Me.短信设置ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.短信设置ToolStripMenuItem.Text = "短信设置"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.数据库备份还原ToolStripMenuItem, Me.权限设置ToolStripMenuItem, Me.修改密码ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(83, 21)
        Me.ToolStripMenuItem1.Text = "系统设置(&S)"
        '
        '数据库备份还原ToolStripMenuItem
        '
        Me.数据库备份还原ToolStripMenuItem.Enabled = False
        Me.数据库备份还原ToolStripMenuItem.Image = My.Resources.Resources.backup
        Me.数据库备份还原ToolStripMenuItem.Name = "数据库备份还原ToolStripMenuItem"
        Me.数据库备份还原ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.数据库备份还原ToolStripMenuItem.Text = "数据库备份与还原"
        '
        '权限设置ToolStripMenuItem
        '
        Me.权限设置ToolStripMenuItem.Enabled = False
        Me.权限设置ToolStripMenuItem.Image = My.Resources.Resources.AuthorizationSettings
        Me.权限设置ToolStripMenuItem.Name = "权限设置ToolStripMenuItem"
        Me.权限设置ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.权限设置ToolStripMenuItem.Text = "权限设置"
        '
        '修改密码ToolStripMenuItem
        '
        Me.修改密码ToolStripMenuItem.Image = My.Resources.Resources.Password
        Me.修改密码ToolStripMenuItem.Name = "修改密码ToolStripMenuItem"
        Me.修改密码ToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.修改密码ToolStripMenuItem.Text = "修改密码"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(64, 21)
        Me.WindowsMenu.Text = "窗口(&W)"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.CascadeToolStripMenuItem.Text = "层叠排列(&C)"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.TileVerticalToolStripMenuItem.Text = "垂直排列(&V)"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "水平排列(&H)"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.CloseAllToolStripMenuItem.Text = "关闭所有(&L)"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(60, 21)
        Me.ViewMenu.Text = "视图(&V)"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.ToolBarToolStripMenuItem.Text = "工具栏(&T)"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.StatusBarToolStripMenuItem.Text = "状态栏(&S)"
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于ToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        Me.帮助ToolStripMenuItem.Size = New System.Drawing.Size(61, 21)
        Me.帮助ToolStripMenuItem.Text = "帮助(&H)"
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        Me.关于ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.关于ToolStripMenuItem.Text = "关于"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.HelpToolStripMenuItem.Text = "帮助"
        '
        'ToolStrip
        '
        Me.ToolStrip.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripButton, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripButton8, Me.ToolStripButton6, Me.NewToolStripButton, Me.ToolStripButton7, Me.ToolStripSeparator4, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripButton3, Me.PrintToolStripButton, Me.ToolStripSplitButton1, Me.PrintPreviewToolStripButton, Me.ToolStripButton5, Me.ToolStripSeparator2, Me.HelpToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1251, 56)
        Me.ToolStrip.TabIndex = 7
        Me.ToolStrip.Text = "ToolStrip"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.Enabled = False
        Me.OpenToolStripButton.Image = My.Resources.Resources.icons8_dashboard_64
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(60, 53)
        Me.OpenToolStripButton.Text = "经营分析"
        Me.OpenToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Enabled = False
        Me.ToolStripButton4.Image = My.Resources.Resources.icons8_timeline_week_100
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(60, 53)
        Me.ToolStripButton4.Text = "租车计划"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 56)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Enabled = False
        Me.ToolStripButton8.Image = My.Resources.Resources.R_C__1_
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(60, 53)
        Me.ToolStripButton8.Text = "车辆预订"
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Enabled = False
        Me.ToolStripButton6.Image = My.Resources.Resources.icons8_reservation_64
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(60, 53)
        Me.ToolStripButton6.Text = "车辆预留"
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.Enabled = False
        Me.NewToolStripButton.Image = My.Resources.Resources.icons8_agreement_64
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(60, 53)
        Me.NewToolStripButton.Text = "新增租车"
        Me.NewToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Enabled = False
        Me.ToolStripButton7.Image = My.Resources.Resources.icons8_check_in_64
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(60, 53)
        Me.ToolStripButton7.Text = "车辆归还"
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 56)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = My.Resources.Resources.icons8_vehicles_64
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(60, 53)
        Me.ToolStripButton1.Text = "车辆信息"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = My.Resources.Resources.icons8_customers_58
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(60, 53)
        Me.ToolStripButton2.Text = "客户信息"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 56)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = My.Resources.Resources.icons8_invoice_64
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(72, 53)
        Me.ToolStripButton3.Text = "付款单信息"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.Enabled = False
        Me.PrintToolStripButton.Image = My.Resources.Resources.blue_netpay
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(60, 53)
        Me.PrintToolStripButton.Text = "支付记录"
        Me.PrintToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(6, 56)
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.Enabled = False
        Me.PrintPreviewToolStripButton.Image = My.Resources.Resources.Refuel
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(60, 53)
        Me.PrintPreviewToolStripButton.Text = "加油选项"
        Me.PrintPreviewToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Enabled = False
        Me.ToolStripButton5.Image = My.Resources.Resources.tax
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(60, 53)
        Me.ToolStripButton5.Text = "费税设置"
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton5.ToolTipText = "Tax and Charges"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 56)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.Image = My.Resources.Resources.alarm_clock
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(53, 53)
        Me.HelpToolStripButton.Text = "alerted"
        Me.HelpToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.HelpToolStripButton.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 671)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1251, 25)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Image = My.Resources.Resources.icons8_alarm_clock_100
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(79, 20)
        Me.ToolStripStatusLabel1.Text = "登录时间:"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 20)
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(16, 20)
        Me.ToolStripStatusLabel7.Text = "   "
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Image = My.Resources.Resources.icons8_username_48
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(79, 20)
        Me.ToolStripStatusLabel3.Text = "当前用户:"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(0, 20)
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(16, 20)
        Me.ToolStripStatusLabel8.Text = "   "
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Image = My.Resources.Resources.icons8_user_64
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(79, 20)
        Me.ToolStripStatusLabel5.Text = "当前位置:"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(0, 20)
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YHDLJL1BindingSource, "YHDLJLID", True))
        Me.TextBox1.Location = New System.Drawing.Point(1074, 44)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(44, 21)
        Me.TextBox1.TabIndex = 10
        '
        'YHDLJL1BindingSource
        '
        Me.YHDLJL1BindingSource.DataMember = "YHDLJL1"
        Me.YHDLJL1BindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'YHDLJL1TableAdapter
        '
        Me.YHDLJL1TableAdapter.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1251, 696)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmMain"
        Me.Text = "汽车租赁管理软件"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.YHDLJL1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 业务功能ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 业务设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新增会员ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 财务管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 报表汇总ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 系统管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 会员服务ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 会员活动ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 会员投诉ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 会员积分ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保险投保ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保险理赔ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 遗失换卡ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 员工信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 部门信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 付款方式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 车辆设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 产品设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 兑换商品设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数据库备份还原ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 权限设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 修改密码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 会员类别ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 服务内容ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 积分转换率ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 短信设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 充值记录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 消费记录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 关于ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保险公司信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 账户信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 费用汇总表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 支出汇总表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 当日经营表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GeneralOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxAndChargesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefuelingOptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RentalsByDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RentalsByVehicleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RentalsByCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentByDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentByTypesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PaymentsListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SummaryReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataSet1 As eCar2011.DataSet1
    Friend WithEvents YHDLJL1BindingSource As BindingSource
    Friend WithEvents YHDLJL1TableAdapter As eCar2011.DataSet1TableAdapters.YHDLJL1TableAdapter
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
End Class
