<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReservationsAgreement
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
        Me.ChargesTaxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChargesTaxTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.ChargesTaxTableAdapter()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.InvoiceTableAdapter()
        Me.RefulOptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RefulOptionTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.RefulOptionTableAdapter()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable1TableAdapter = New eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.TSBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ProgressSteps1 = New DevComponents.DotNetBar.ProgressSteps()
        Me.StepItem1 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem2 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem3 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem4 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem5 = New DevComponents.DotNetBar.StepItem()
        Me.WZDataGridView = New System.Windows.Forms.DataGridView()
        Me.AgreementIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AgreementNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActionTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeClassDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeYearDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeBrandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VePlateNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CusNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CellDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PickupDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReturnDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PickupLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReturnLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepositAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckoutFuelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OdometerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotaldaysDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountPaidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker8 = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker7 = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CalculationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValuesInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApplicableDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AxBarCodeWiz3 = New AxBARCODEWIZLib.AxBarCodeWiz()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargesTaxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefulOptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WZDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.TSBindingNavigator.SuspendLayout()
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
        'ChargesTaxBindingSource
        '
        Me.ChargesTaxBindingSource.DataMember = "ChargesTax"
        Me.ChargesTaxBindingSource.DataSource = Me.ECar2011DataSet
        '
        'ChargesTaxTableAdapter
        '
        Me.ChargesTaxTableAdapter.ClearBeforeFill = True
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
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton8, Me.ToolStripButton10, Me.ToolStripButton13, Me.ToolStripButton7, Me.ToolStripButton11, Me.ToolStripButton6, Me.ToolStripButton12, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator2, Me.ToolStripButton9})
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1250, 25)
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "新增合同"
        Me.ToolStripButton1.Enabled = False
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "保存"
        Me.ToolStripButton2.Enabled = False
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Text = "删除合同"
        Me.ToolStripButton8.Enabled = False
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "取车"
        Me.ToolStripButton10.Enabled = False
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = "还车"
        Me.ToolStripButton13.Enabled = False
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "更换车辆"
        Me.ToolStripButton7.Enabled = False
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "发票"
        Me.ToolStripButton11.Enabled = False
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "添加费用"
        Me.ToolStripButton6.Enabled = False
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "删除费用"
        Me.ToolStripButton12.Enabled = False
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "打印"
        Me.ToolStripButton3.Enabled = False
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "导出"
        Me.ToolStripButton4.Enabled = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "关闭"
        '
        'TSBindingNavigator
        '
        Me.TSBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton16, Me.ToolStripButton17, Me.ToolStripButton15, Me.ToolStripButton18, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripButton14, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripButton5})
        Me.TSBindingNavigator.AddNewItem = Nothing
        Me.TSBindingNavigator.BindingSource = Me.AgreementBindingSource
        Me.TSBindingNavigator.CountItem = Nothing
        Me.TSBindingNavigator.DeleteItem = Nothing
        Me.TSBindingNavigator.MoveFirstItem = Nothing
        Me.TSBindingNavigator.MoveLastItem = Nothing
        Me.TSBindingNavigator.MoveNextItem = Nothing
        Me.TSBindingNavigator.MovePreviousItem = Nothing
        Me.TSBindingNavigator.PositionItem = Nothing
        Me.TSBindingNavigator.Dock = System.Windows.Forms.DockStyle.Top
        Me.TSBindingNavigator.Location = New System.Drawing.Point(0, 25)
        Me.TSBindingNavigator.Name = "TSBindingNavigator"
        Me.TSBindingNavigator.Size = New System.Drawing.Size(1250, 25)
        Me.TSBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Text = "在租合同"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Text = "今日取车"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Text = "今日还车"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Text = "逾期合同"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Text = "欠费合同"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Text = "已完成合同"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Name = "ToolStripButton14"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"全部", "时间", "合同编号", "联系人", "状态", "手机", "车牌号", "客户名称"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripComboBox1.Text = "合同编号"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "查询"
        '
        'ProgressSteps1
        '
        Me.ProgressSteps1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.StepItem1, Me.StepItem2, Me.StepItem3, Me.StepItem4, Me.StepItem5})
        Me.ProgressSteps1.Location = New System.Drawing.Point(8, 56)
        Me.ProgressSteps1.Name = "ProgressSteps1"
        Me.ProgressSteps1.Size = New System.Drawing.Size(1234, 30)
        '
        'StepItem1
        '
        Me.StepItem1.Name = "StepItem1"
        Me.StepItem1.Text = "签订合同"
        '
        'StepItem2
        '
        Me.StepItem2.Name = "StepItem2"
        Me.StepItem2.Text = "付款"
        '
        'StepItem3
        '
        Me.StepItem3.Name = "StepItem3"
        Me.StepItem3.Text = "取车"
        '
        'StepItem4
        '
        Me.StepItem4.Name = "StepItem4"
        Me.StepItem4.Text = "还车"
        '
        'StepItem5
        '
        Me.StepItem5.Name = "StepItem5"
        Me.StepItem5.Text = "完成"
        '
        'WZDataGridView
        '
        Me.WZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AgreementIDDataGridViewTextBoxColumn, Me.AgreementNrDataGridViewTextBoxColumn, Me.ActionTypeDataGridViewTextBoxColumn, Me.Status, Me.VeClassDataGridViewTextBoxColumn, Me.VeYearDataGridViewTextBoxColumn, Me.VeBrandDataGridViewTextBoxColumn, Me.VeModelDataGridViewTextBoxColumn, Me.VePlateNrDataGridViewTextBoxColumn, Me.CusNrDataGridViewTextBoxColumn, Me.FNameDataGridViewTextBoxColumn, Me.LNameDataGridViewTextBoxColumn, Me.CellDataGridViewTextBoxColumn, Me.PickupDateDataGridViewTextBoxColumn, Me.ReturnDateDataGridViewTextBoxColumn, Me.PickupLocationDataGridViewTextBoxColumn, Me.ReturnLocationDataGridViewTextBoxColumn, Me.DepositAmountDataGridViewTextBoxColumn, Me.CheckoutFuelDataGridViewTextBoxColumn, Me.OdometerDataGridViewTextBoxColumn, Me.TotaldaysDataGridViewTextBoxColumn, Me.InvoiceTotalDataGridViewTextBoxColumn, Me.AmountPaidDataGridViewTextBoxColumn, Me.AmountDueDataGridViewTextBoxColumn})
        Me.WZDataGridView.AllowUserToAddRows = False
        Me.WZDataGridView.AllowUserToDeleteRows = False
        Me.WZDataGridView.AutoGenerateColumns = False
        Me.WZDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.WZDataGridView.DataSource = Me.AgreementBindingSource
        Me.WZDataGridView.Location = New System.Drawing.Point(8, 90)
        Me.WZDataGridView.Name = "WZDataGridView"
        Me.WZDataGridView.Size = New System.Drawing.Size(1234, 200)
        Me.WZDataGridView.TabIndex = 0
        Me.WZDataGridView.ReadOnly = True
        '
        'AgreementIDDataGridViewTextBoxColumn
        '
        Me.AgreementIDDataGridViewTextBoxColumn.DataPropertyName = "AgreementID"
        Me.AgreementIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.AgreementIDDataGridViewTextBoxColumn.Name = "AgreementIDDataGridViewTextBoxColumn"
        Me.AgreementIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AgreementNrDataGridViewTextBoxColumn
        '
        Me.AgreementNrDataGridViewTextBoxColumn.DataPropertyName = "AgreementNr"
        Me.AgreementNrDataGridViewTextBoxColumn.HeaderText = "合同编号"
        Me.AgreementNrDataGridViewTextBoxColumn.Name = "AgreementNrDataGridViewTextBoxColumn"
        Me.AgreementNrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ActionTypeDataGridViewTextBoxColumn
        '
        Me.ActionTypeDataGridViewTextBoxColumn.DataPropertyName = "ActionType"
        Me.ActionTypeDataGridViewTextBoxColumn.HeaderText = "类型"
        Me.ActionTypeDataGridViewTextBoxColumn.Name = "ActionTypeDataGridViewTextBoxColumn"
        Me.ActionTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "状态"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'VeClassDataGridViewTextBoxColumn
        '
        Me.VeClassDataGridViewTextBoxColumn.DataPropertyName = "VeClass"
        Me.VeClassDataGridViewTextBoxColumn.HeaderText = "车辆级别"
        Me.VeClassDataGridViewTextBoxColumn.Name = "VeClassDataGridViewTextBoxColumn"
        Me.VeClassDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VeYearDataGridViewTextBoxColumn
        '
        Me.VeYearDataGridViewTextBoxColumn.DataPropertyName = "VeYear"
        Me.VeYearDataGridViewTextBoxColumn.HeaderText = "年款"
        Me.VeYearDataGridViewTextBoxColumn.Name = "VeYearDataGridViewTextBoxColumn"
        Me.VeYearDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VeBrandDataGridViewTextBoxColumn
        '
        Me.VeBrandDataGridViewTextBoxColumn.DataPropertyName = "VeBrand"
        Me.VeBrandDataGridViewTextBoxColumn.HeaderText = "品牌"
        Me.VeBrandDataGridViewTextBoxColumn.Name = "VeBrandDataGridViewTextBoxColumn"
        Me.VeBrandDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VeModelDataGridViewTextBoxColumn
        '
        Me.VeModelDataGridViewTextBoxColumn.DataPropertyName = "VeModel"
        Me.VeModelDataGridViewTextBoxColumn.HeaderText = "型号"
        Me.VeModelDataGridViewTextBoxColumn.Name = "VeModelDataGridViewTextBoxColumn"
        Me.VeModelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VePlateNrDataGridViewTextBoxColumn
        '
        Me.VePlateNrDataGridViewTextBoxColumn.DataPropertyName = "VePlateNr"
        Me.VePlateNrDataGridViewTextBoxColumn.HeaderText = "车牌号"
        Me.VePlateNrDataGridViewTextBoxColumn.Name = "VePlateNrDataGridViewTextBoxColumn"
        Me.VePlateNrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CusNrDataGridViewTextBoxColumn
        '
        Me.CusNrDataGridViewTextBoxColumn.DataPropertyName = "CusNr"
        Me.CusNrDataGridViewTextBoxColumn.HeaderText = "客户编号"
        Me.CusNrDataGridViewTextBoxColumn.Name = "CusNrDataGridViewTextBoxColumn"
        Me.CusNrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FNameDataGridViewTextBoxColumn
        '
        Me.FNameDataGridViewTextBoxColumn.DataPropertyName = "FName"
        Me.FNameDataGridViewTextBoxColumn.HeaderText = "客户名称"
        Me.FNameDataGridViewTextBoxColumn.Name = "FNameDataGridViewTextBoxColumn"
        Me.FNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LNameDataGridViewTextBoxColumn
        '
        Me.LNameDataGridViewTextBoxColumn.DataPropertyName = "LName"
        Me.LNameDataGridViewTextBoxColumn.HeaderText = "联系人"
        Me.LNameDataGridViewTextBoxColumn.Name = "LNameDataGridViewTextBoxColumn"
        Me.LNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CellDataGridViewTextBoxColumn
        '
        Me.CellDataGridViewTextBoxColumn.DataPropertyName = "Cell"
        Me.CellDataGridViewTextBoxColumn.HeaderText = "手机"
        Me.CellDataGridViewTextBoxColumn.Name = "CellDataGridViewTextBoxColumn"
        Me.CellDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PickupDateDataGridViewTextBoxColumn
        '
        Me.PickupDateDataGridViewTextBoxColumn.DataPropertyName = "PickupDate"
        Me.PickupDateDataGridViewTextBoxColumn.HeaderText = "取车时间"
        Me.PickupDateDataGridViewTextBoxColumn.Name = "PickupDateDataGridViewTextBoxColumn"
        Me.PickupDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ReturnDateDataGridViewTextBoxColumn
        '
        Me.ReturnDateDataGridViewTextBoxColumn.DataPropertyName = "ReturnDate"
        Me.ReturnDateDataGridViewTextBoxColumn.HeaderText = "还车时间"
        Me.ReturnDateDataGridViewTextBoxColumn.Name = "ReturnDateDataGridViewTextBoxColumn"
        Me.ReturnDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PickupLocationDataGridViewTextBoxColumn
        '
        Me.PickupLocationDataGridViewTextBoxColumn.DataPropertyName = "PickupLocation"
        Me.PickupLocationDataGridViewTextBoxColumn.HeaderText = "取车网点"
        Me.PickupLocationDataGridViewTextBoxColumn.Name = "PickupLocationDataGridViewTextBoxColumn"
        Me.PickupLocationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ReturnLocationDataGridViewTextBoxColumn
        '
        Me.ReturnLocationDataGridViewTextBoxColumn.DataPropertyName = "ReturnLocation"
        Me.ReturnLocationDataGridViewTextBoxColumn.HeaderText = "还车网点"
        Me.ReturnLocationDataGridViewTextBoxColumn.Name = "ReturnLocationDataGridViewTextBoxColumn"
        Me.ReturnLocationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DepositAmountDataGridViewTextBoxColumn
        '
        Me.DepositAmountDataGridViewTextBoxColumn.DataPropertyName = "DepositAmount"
        Me.DepositAmountDataGridViewTextBoxColumn.HeaderText = "押金"
        Me.DepositAmountDataGridViewTextBoxColumn.Name = "DepositAmountDataGridViewTextBoxColumn"
        Me.DepositAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CheckoutFuelDataGridViewTextBoxColumn
        '
        Me.CheckoutFuelDataGridViewTextBoxColumn.DataPropertyName = "CheckoutFuel"
        Me.CheckoutFuelDataGridViewTextBoxColumn.HeaderText = "取车燃油"
        Me.CheckoutFuelDataGridViewTextBoxColumn.Name = "CheckoutFuelDataGridViewTextBoxColumn"
        Me.CheckoutFuelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OdometerDataGridViewTextBoxColumn
        '
        Me.OdometerDataGridViewTextBoxColumn.DataPropertyName = "Odometer"
        Me.OdometerDataGridViewTextBoxColumn.HeaderText = "取车里程"
        Me.OdometerDataGridViewTextBoxColumn.Name = "OdometerDataGridViewTextBoxColumn"
        Me.OdometerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotaldaysDataGridViewTextBoxColumn
        '
        Me.TotaldaysDataGridViewTextBoxColumn.DataPropertyName = "Totaldays"
        Me.TotaldaysDataGridViewTextBoxColumn.HeaderText = "天数"
        Me.TotaldaysDataGridViewTextBoxColumn.Name = "TotaldaysDataGridViewTextBoxColumn"
        Me.TotaldaysDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InvoiceTotalDataGridViewTextBoxColumn
        '
        Me.InvoiceTotalDataGridViewTextBoxColumn.DataPropertyName = "InvoiceTotal"
        Me.InvoiceTotalDataGridViewTextBoxColumn.HeaderText = "总计"
        Me.InvoiceTotalDataGridViewTextBoxColumn.Name = "InvoiceTotalDataGridViewTextBoxColumn"
        Me.InvoiceTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountPaidDataGridViewTextBoxColumn
        '
        Me.AmountPaidDataGridViewTextBoxColumn.DataPropertyName = "AmountPaid"
        Me.AmountPaidDataGridViewTextBoxColumn.HeaderText = "已付"
        Me.AmountPaidDataGridViewTextBoxColumn.Name = "AmountPaidDataGridViewTextBoxColumn"
        Me.AmountPaidDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDueDataGridViewTextBoxColumn
        '
        Me.AmountDueDataGridViewTextBoxColumn.DataPropertyName = "AmountDue"
        Me.AmountDueDataGridViewTextBoxColumn.HeaderText = "未付"
        Me.AmountDueDataGridViewTextBoxColumn.Name = "AmountDueDataGridViewTextBoxColumn"
        Me.AmountDueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 303)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "合同编号"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "AgreementNr", True))
        Me.TextBox2.Location = New System.Drawing.Point(98, 300)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(210, 23)
        Me.TextBox2.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 330)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "预订编号"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "AgreementNr", True))
        Me.TextBox1.Location = New System.Drawing.Point(98, 327)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(210, 23)
        Me.TextBox1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 357)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "类型"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(98, 355)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(60, 21)
        Me.RadioButton1.TabIndex = 6
        Me.RadioButton1.Text = "预留"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(163, 355)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(60, 21)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.Text = "预订"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(228, 355)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(60, 21)
        Me.RadioButton3.TabIndex = 8
        Me.RadioButton3.Text = "取车"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 384)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "合同类型"
        '
        'Label64
        '
        Me.Label64.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ActionType", True))
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(98, 384)
        Me.Label64.Name = "Label64"
        Me.Label64.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 411)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "状态"
        '
        'TextBox50
        '
        Me.TextBox50.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "Status", True))
        Me.TextBox50.Location = New System.Drawing.Point(98, 408)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(210, 23)
        Me.TextBox50.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 438)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "合同ID"
        '
        'TextBox18
        '
        Me.TextBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "AgreementID", True))
        Me.TextBox18.Location = New System.Drawing.Point(98, 435)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(210, 23)
        Me.TextBox18.TabIndex = 14
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(8, 465)
        Me.Label66.Name = "Label66"
        Me.Label66.TabIndex = 15
        Me.Label66.Text = "客户编号"
        '
        'TextBox66
        '
        Me.TextBox66.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "CusNr", True))
        Me.TextBox66.Location = New System.Drawing.Point(98, 462)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(210, 23)
        Me.TextBox66.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 492)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "车辆级别"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "VeClass", True))
        Me.TextBox3.Location = New System.Drawing.Point(98, 489)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(210, 23)
        Me.TextBox3.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 519)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "年款"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "VeYear", True))
        Me.TextBox4.Location = New System.Drawing.Point(98, 516)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(210, 23)
        Me.TextBox4.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 546)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "品牌"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "VeBrand", True))
        Me.TextBox5.Location = New System.Drawing.Point(98, 543)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(210, 23)
        Me.TextBox5.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 573)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "型号"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "VeModel", True))
        Me.TextBox6.Location = New System.Drawing.Point(98, 570)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(210, 23)
        Me.TextBox6.TabIndex = 24
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 600)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "车牌号"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "VePlateNr", True))
        Me.TextBox7.Location = New System.Drawing.Point(98, 597)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(210, 23)
        Me.TextBox7.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 627)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "车辆状态"
        '
        'TextBox63
        '
        Me.TextBox63.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "Status", True))
        Me.TextBox63.Location = New System.Drawing.Point(98, 624)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(210, 23)
        Me.TextBox63.TabIndex = 28
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(8, 654)
        Me.Label62.Name = "Label62"
        Me.Label62.TabIndex = 29
        Me.Label62.Text = "油箱容量"
        '
        'TextBox62
        '
        Me.TextBox62.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "TankVol", True))
        Me.TextBox62.Location = New System.Drawing.Point(98, 651)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(210, 23)
        Me.TextBox62.TabIndex = 30
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(8, 681)
        Me.Label63.Name = "Label63"
        Me.Label63.TabIndex = 31
        Me.Label63.Text = "燃料"
        '
        'TextBox64
        '
        Me.TextBox64.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "TypeEn", True))
        Me.TextBox64.Location = New System.Drawing.Point(98, 678)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(210, 23)
        Me.TextBox64.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(316, 303)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "取车时间"
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgreementBindingSource, "PickupDate", True))
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker5.Location = New System.Drawing.Point(406, 300)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(110, 23)
        Me.DateTimePicker5.TabIndex = 34
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgreementBindingSource, "PickupDate", True))
        Me.DateTimePicker8.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker8.Location = New System.Drawing.Point(521, 300)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.Size = New System.Drawing.Size(95, 23)
        Me.DateTimePicker8.TabIndex = 35
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(316, 330)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "还车时间"
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgreementBindingSource, "ReturnDate", True))
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker6.Location = New System.Drawing.Point(406, 327)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(110, 23)
        Me.DateTimePicker6.TabIndex = 37
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgreementBindingSource, "ReturnDate", True))
        Me.DateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker7.Location = New System.Drawing.Point(521, 327)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.DateTimePicker7.Size = New System.Drawing.Size(95, 23)
        Me.DateTimePicker7.TabIndex = 38
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(316, 357)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "取车网点"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "PickupLocation", True))
        Me.ComboBox2.Location = New System.Drawing.Point(406, 354)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(210, 25)
        Me.ComboBox2.TabIndex = 40
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(316, 384)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "还车网点"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ReturnLocation", True))
        Me.ComboBox1.Location = New System.Drawing.Point(406, 381)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(210, 25)
        Me.ComboBox1.TabIndex = 42
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(316, 411)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 43
        Me.Label17.Text = "租期天数"
        '
        'TextBox34
        '
        Me.TextBox34.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "Totaldays", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox34.Location = New System.Drawing.Point(406, 408)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(210, 23)
        Me.TextBox34.TabIndex = 44
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(316, 438)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "取车记录"
        '
        'TextBox31
        '
        Me.TextBox31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "CheckoutTime", True))
        Me.TextBox31.Location = New System.Drawing.Point(406, 435)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(210, 23)
        Me.TextBox31.TabIndex = 46
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(316, 465)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "还车记录"
        '
        'TextBox29
        '
        Me.TextBox29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "CheckinTime", True))
        Me.TextBox29.Location = New System.Drawing.Point(406, 462)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(210, 23)
        Me.TextBox29.TabIndex = 48
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(316, 492)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 49
        Me.Label20.Text = "附加驾驶员"
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ADFName", True))
        Me.TextBox14.Location = New System.Drawing.Point(406, 489)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 23)
        Me.TextBox14.TabIndex = 50
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ADLName", True))
        Me.TextBox15.Location = New System.Drawing.Point(511, 489)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(105, 23)
        Me.TextBox15.TabIndex = 51
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(316, 519)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "出生日期"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgreementBindingSource, "ADBirth", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker4.Location = New System.Drawing.Point(406, 516)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(210, 23)
        Me.DateTimePicker4.TabIndex = 53
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(316, 546)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "手机"
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ADCell", True))
        Me.TextBox13.Location = New System.Drawing.Point(406, 543)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(210, 23)
        Me.TextBox13.TabIndex = 55
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(316, 573)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "驾照号"
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ADDlicense", True))
        Me.TextBox12.Location = New System.Drawing.Point(406, 570)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(210, 23)
        Me.TextBox12.TabIndex = 57
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(316, 600)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 58
        Me.Label24.Text = "驾照有效期"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AgreementBindingSource, "ADExpDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker3.Location = New System.Drawing.Point(406, 597)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(210, 23)
        Me.DateTimePicker3.TabIndex = 59
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(316, 627)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "押金方式"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "DepositMethod", True))
        Me.ComboBox3.Location = New System.Drawing.Point(406, 624)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(210, 25)
        Me.ComboBox3.TabIndex = 61
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(316, 654)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 62
        Me.Label26.Text = "押金"
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "DepositAmount", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox16.Location = New System.Drawing.Point(406, 651)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(210, 23)
        Me.TextBox16.TabIndex = 63
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(316, 681)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 64
        Me.Label27.Text = "卡类型"
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "CreditCardType", True))
        Me.ComboBox4.Location = New System.Drawing.Point(406, 678)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(210, 25)
        Me.ComboBox4.TabIndex = 65
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(316, 708)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 66
        Me.Label28.Text = "卡号"
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "CreditCardNr", True))
        Me.TextBox17.Location = New System.Drawing.Point(406, 705)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(210, 23)
        Me.TextBox17.TabIndex = 67
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(624, 303)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 68
        Me.Label29.Text = "日租"
        '
        'TextBox19
        '
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "DayR", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox19.Location = New System.Drawing.Point(714, 300)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(210, 23)
        Me.TextBox19.TabIndex = 69
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(624, 330)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 70
        Me.Label30.Text = "时租"
        '
        'TextBox20
        '
        Me.TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "HourlyR", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox20.Location = New System.Drawing.Point(714, 327)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(210, 23)
        Me.TextBox20.TabIndex = 71
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(624, 357)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 72
        Me.Label31.Text = "周租"
        '
        'TextBox21
        '
        Me.TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "WeeklyR", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox21.Location = New System.Drawing.Point(714, 354)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(210, 23)
        Me.TextBox21.TabIndex = 73
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(624, 384)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 74
        Me.Label32.Text = "月租"
        '
        'TextBox22
        '
        Me.TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "MonthlyR", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox22.Location = New System.Drawing.Point(714, 381)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(210, 23)
        Me.TextBox22.TabIndex = 75
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(624, 411)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 76
        Me.Label33.Text = "免费里程/天"
        '
        'TextBox49
        '
        Me.TextBox49.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "FreeKperDay", True))
        Me.TextBox49.Location = New System.Drawing.Point(714, 408)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(210, 23)
        Me.TextBox49.TabIndex = 77
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(624, 438)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 78
        Me.Label34.Text = "超里程费率"
        '
        'TextBox26
        '
        Me.TextBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ExMiR", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox26.Location = New System.Drawing.Point(714, 435)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(210, 23)
        Me.TextBox26.TabIndex = 79
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(624, 465)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 80
        Me.Label35.Text = "超时费率"
        '
        'TextBox27
        '
        Me.TextBox27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ExTiR", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox27.Location = New System.Drawing.Point(714, 462)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(210, 23)
        Me.TextBox27.TabIndex = 81
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(624, 492)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 82
        Me.Label36.Text = "取车里程"
        '
        'TextBox24
        '
        Me.TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "Odometer", True))
        Me.TextBox24.Location = New System.Drawing.Point(714, 489)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(210, 23)
        Me.TextBox24.TabIndex = 83
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(624, 519)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 84
        Me.Label37.Text = "还车里程"
        '
        'TextBox57
        '
        Me.TextBox57.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "CheckinOdometer", True))
        Me.TextBox57.Location = New System.Drawing.Point(714, 516)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(210, 23)
        Me.TextBox57.TabIndex = 85
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(624, 546)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 86
        Me.Label38.Text = "取车燃油"
        '
        'TextBox23
        '
        Me.TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "CheckoutFuel", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox23.Location = New System.Drawing.Point(714, 543)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(40, 23)
        Me.TextBox23.TabIndex = 87
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(764, 543)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 50)
        Me.PictureBox1.TabIndex = 88
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(624, 600)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 89
        Me.Label39.Text = "燃油刻度"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(714, 594)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(36, 30)
        Me.Button8.TabIndex = 90
        Me.Button8.Text = "-"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(755, 597)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(40, 23)
        Me.TextBox59.TabIndex = 91
        Me.TextBox59.Text = "0"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(800, 594)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(36, 30)
        Me.Button9.TabIndex = 92
        Me.Button9.Text = "+"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(624, 627)
        Me.Label67.Name = "Label67"
        Me.Label67.TabIndex = 93
        Me.Label67.Text = "还车燃油"
        '
        'TextBox65
        '
        Me.TextBox65.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "CheckinEFuel", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0"))
        Me.TextBox65.Location = New System.Drawing.Point(714, 624)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(40, 23)
        Me.TextBox65.TabIndex = 94
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(764, 624)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(160, 50)
        Me.PictureBox2.TabIndex = 95
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabStop = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(624, 681)
        Me.Label58.Name = "Label58"
        Me.Label58.TabIndex = 96
        Me.Label58.Text = "加油方式"
        '
        'ComboBox6
        '
        Me.ComboBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "RefuelOption", True))
        Me.ComboBox6.Location = New System.Drawing.Point(714, 678)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(210, 25)
        Me.ComboBox6.TabIndex = 97
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(624, 708)
        Me.Label60.Name = "Label60"
        Me.Label60.TabIndex = 98
        Me.Label60.Text = "燃油选项"
        '
        'ComboBox5
        '
        Me.ComboBox5.DataSource = Me.RefulOptionBindingSource
        Me.ComboBox5.DisplayMember = "MC"
        Me.ComboBox5.Location = New System.Drawing.Point(714, 705)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(210, 25)
        Me.ComboBox5.TabIndex = 99
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(624, 735)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 100
        Me.Label40.Text = "汽油/柴油价格"
        '
        'TextBox61
        '
        Me.TextBox61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RefulOptionBindingSource, "GasPrice", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox61.Location = New System.Drawing.Point(714, 732)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(100, 23)
        Me.TextBox61.TabIndex = 101
        '
        'TextBox60
        '
        Me.TextBox60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RefulOptionBindingSource, "Diesel", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox60.Location = New System.Drawing.Point(819, 732)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(105, 23)
        Me.TextBox60.TabIndex = 102
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(932, 303)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 103
        Me.Label41.Text = "月租"
        '
        'TextBox35
        '
        Me.TextBox35.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "MonthRate", True))
        Me.TextBox35.Location = New System.Drawing.Point(1022, 300)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(100, 23)
        Me.TextBox35.TabIndex = 104
        '
        'TextBox47
        '
        Me.TextBox47.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "F2", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox47.Location = New System.Drawing.Point(1127, 300)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(105, 23)
        Me.TextBox47.TabIndex = 105
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(932, 330)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 106
        Me.Label43.Text = "周租"
        '
        'TextBox36
        '
        Me.TextBox36.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "WeekRate", True))
        Me.TextBox36.Location = New System.Drawing.Point(1022, 327)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(100, 23)
        Me.TextBox36.TabIndex = 107
        '
        'TextBox43
        '
        Me.TextBox43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "F3", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox43.Location = New System.Drawing.Point(1127, 327)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(105, 23)
        Me.TextBox43.TabIndex = 108
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(932, 357)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 109
        Me.Label44.Text = "日租"
        '
        'TextBox33
        '
        Me.TextBox33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "DailyRate", True))
        Me.TextBox33.Location = New System.Drawing.Point(1022, 354)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(100, 23)
        Me.TextBox33.TabIndex = 110
        '
        'TextBox45
        '
        Me.TextBox45.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "F4", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox45.Location = New System.Drawing.Point(1127, 354)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(105, 23)
        Me.TextBox45.TabIndex = 111
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(932, 384)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 112
        Me.Label47.Text = "时租"
        '
        'TextBox32
        '
        Me.TextBox32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "HourlyRate", True))
        Me.TextBox32.Location = New System.Drawing.Point(1022, 381)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(100, 23)
        Me.TextBox32.TabIndex = 113
        '
        'TextBox44
        '
        Me.TextBox44.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "F5", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox44.Location = New System.Drawing.Point(1127, 381)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(105, 23)
        Me.TextBox44.TabIndex = 114
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(932, 411)
        Me.Label48.Name = "Label48"
        Me.Label48.TabIndex = 115
        Me.Label48.Text = "其它租金"
        '
        'TextBox46
        '
        Me.TextBox46.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "F1", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox46.Location = New System.Drawing.Point(1022, 408)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(210, 23)
        Me.TextBox46.TabIndex = 116
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(932, 438)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 117
        Me.Label45.Text = "超时费用"
        '
        'TextBox51
        '
        Me.TextBox51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ETH", True))
        Me.TextBox51.Location = New System.Drawing.Point(1022, 435)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(100, 23)
        Me.TextBox51.TabIndex = 118
        '
        'TextBox52
        '
        Me.TextBox52.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ETHCharges", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox52.Location = New System.Drawing.Point(1127, 435)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(105, 23)
        Me.TextBox52.TabIndex = 119
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(932, 465)
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 120
        Me.Label46.Text = "燃油费用"
        '
        'TextBox53
        '
        Me.TextBox53.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "EFuel", True))
        Me.TextBox53.Location = New System.Drawing.Point(1022, 462)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(100, 23)
        Me.TextBox53.TabIndex = 121
        '
        'TextBox54
        '
        Me.TextBox54.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "EFuelCharges", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox54.Location = New System.Drawing.Point(1127, 462)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(105, 23)
        Me.TextBox54.TabIndex = 122
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(932, 492)
        Me.Label55.Name = "Label55"
        Me.Label55.TabIndex = 123
        Me.Label55.Text = "超里程费用"
        '
        'TextBox55
        '
        Me.TextBox55.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "EM", True))
        Me.TextBox55.Location = New System.Drawing.Point(1022, 489)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(100, 23)
        Me.TextBox55.TabIndex = 124
        '
        'TextBox56
        '
        Me.TextBox56.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "EMCharges", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox56.Location = New System.Drawing.Point(1127, 489)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(105, 23)
        Me.TextBox56.TabIndex = 125
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(932, 519)
        Me.Label56.Name = "Label56"
        Me.Label56.TabIndex = 126
        Me.Label56.Text = "其它费用"
        '
        'TextBox58
        '
        Me.TextBox58.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "OtherCharges", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox58.Location = New System.Drawing.Point(1022, 516)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(210, 23)
        Me.TextBox58.TabIndex = 127
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(932, 546)
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 128
        Me.Label49.Text = "附加费用"
        '
        'TextBox28
        '
        Me.TextBox28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ChangesTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox28.Location = New System.Drawing.Point(1022, 543)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(210, 23)
        Me.TextBox28.TabIndex = 129
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(932, 573)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 130
        Me.Label42.Text = "折扣"
        '
        'TextBox48
        '
        Me.TextBox48.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "DiscountTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox48.Location = New System.Drawing.Point(1022, 570)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(210, 23)
        Me.TextBox48.TabIndex = 131
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(932, 600)
        Me.Label50.Name = "Label50"
        Me.Label50.TabIndex = 132
        Me.Label50.Text = "税金"
        '
        'TextBox30
        '
        Me.TextBox30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "TaxTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox30.Location = New System.Drawing.Point(1022, 597)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(210, 23)
        Me.TextBox30.TabIndex = 133
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(932, 627)
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 134
        Me.Label51.Text = "总计"
        '
        'TextBox42
        '
        Me.TextBox42.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "InvoiceTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox42.Location = New System.Drawing.Point(1022, 624)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(210, 23)
        Me.TextBox42.TabIndex = 135
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(932, 654)
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 136
        Me.Label52.Text = "已付"
        '
        'TextBox41
        '
        Me.TextBox41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "AmountPaid", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox41.Location = New System.Drawing.Point(1022, 651)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(210, 23)
        Me.TextBox41.TabIndex = 137
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(932, 681)
        Me.Label53.Name = "Label53"
        Me.Label53.TabIndex = 138
        Me.Label53.Text = "未付"
        '
        'TextBox40
        '
        Me.TextBox40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "AmountDue", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0"))
        Me.TextBox40.Location = New System.Drawing.Point(1022, 678)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(210, 23)
        Me.TextBox40.TabIndex = 139
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1022, 705)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 30)
        Me.Button6.TabIndex = 140
        Me.Button6.Text = "计算费用"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(1132, 705)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 30)
        Me.Button7.TabIndex = 141
        Me.Button7.Text = "合计"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DescriDataGridViewTextBoxColumn, Me.CalculationDataGridViewTextBoxColumn, Me.ValuesInDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn, Me.ApplicableDataGridViewTextBoxColumn, Me.Column1})
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.DataSource = Me.ChargesTaxBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(8, 767)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(900, 150)
        Me.DataGridView1.TabIndex = 142
        Me.DataGridView1.ReadOnly = True
        '
        'DescriDataGridViewTextBoxColumn
        '
        Me.DescriDataGridViewTextBoxColumn.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn.HeaderText = "项目名称"
        Me.DescriDataGridViewTextBoxColumn.Name = "DescriDataGridViewTextBoxColumn"
        Me.DescriDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CalculationDataGridViewTextBoxColumn
        '
        Me.CalculationDataGridViewTextBoxColumn.DataPropertyName = "Calculation"
        Me.CalculationDataGridViewTextBoxColumn.HeaderText = "计费方式"
        Me.CalculationDataGridViewTextBoxColumn.Name = "CalculationDataGridViewTextBoxColumn"
        Me.CalculationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ValuesInDataGridViewTextBoxColumn
        '
        Me.ValuesInDataGridViewTextBoxColumn.DataPropertyName = "ValuesIn"
        Me.ValuesInDataGridViewTextBoxColumn.HeaderText = "计费单位"
        Me.ValuesInDataGridViewTextBoxColumn.Name = "ValuesInDataGridViewTextBoxColumn"
        Me.ValuesInDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RateDataGridViewTextBoxColumn
        '
        Me.RateDataGridViewTextBoxColumn.DataPropertyName = "Rate"
        Me.RateDataGridViewTextBoxColumn.HeaderText = "费率"
        Me.RateDataGridViewTextBoxColumn.Name = "RateDataGridViewTextBoxColumn"
        Me.RateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ApplicableDataGridViewTextBoxColumn
        '
        Me.ApplicableDataGridViewTextBoxColumn.DataPropertyName = "Applicable"
        Me.ApplicableDataGridViewTextBoxColumn.HeaderText = "加/减"
        Me.ApplicableDataGridViewTextBoxColumn.Name = "ApplicableDataGridViewTextBoxColumn"
        Me.ApplicableDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "ChargesTaxID"
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'AxBarCodeWiz3
        '
        Me.AxBarCodeWiz3.Location = New System.Drawing.Point(932, 767)
        Me.AxBarCodeWiz3.Name = "AxBarCodeWiz3"
        Me.AxBarCodeWiz3.Size = New System.Drawing.Size(300, 80)
        Me.AxBarCodeWiz3.TabIndex = 143
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(932, 857)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox3.TabIndex = 144
        Me.PictureBox3.Visible = False
        Me.PictureBox3.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 925)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 30)
        Me.Button2.TabIndex = 145
        Me.Button2.Text = "保存"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(108, 925)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 30)
        Me.Button5.TabIndex = 146
        Me.Button5.Text = "发票"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(208, 925)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 30)
        Me.Button1.TabIndex = 147
        Me.Button1.Text = "确定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(308, 925)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 30)
        Me.Button3.TabIndex = 148
        Me.Button3.Text = "取消"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(408, 925)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 30)
        Me.Button4.TabIndex = 149
        Me.Button4.Text = "关闭"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmReservationsAgreement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1250, 967)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text = "在租合同"
        Me.Controls.Add(Me.ProgressSteps1)
        Me.Controls.Add(Me.WZDataGridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.DateTimePicker5)
        Me.Controls.Add(Me.DateTimePicker8)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.DateTimePicker6)
        Me.Controls.Add(Me.DateTimePicker7)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.DateTimePicker4)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.AxBarCodeWiz3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TSBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmReservationsAgreement"
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargesTaxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefulOptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WZDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TSBindingNavigator.ResumeLayout(False)
        Me.TSBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Public WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Public WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Public WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Public WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox

    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents RefulOptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RefulOptionTableAdapter As eCar2011.eCar2011DataSetTableAdapters.RefulOptionTableAdapter
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Public WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceTableAdapter As eCar2011.eCar2011DataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents AxBarCodeWiz3 As AxBARCODEWIZLib.AxBarCodeWiz
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AgreementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChargesTaxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChargesTaxTableAdapter As eCar2011.eCar2011DataSetTableAdapters.ChargesTaxTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
