<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoice1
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
        Dim Label44 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.AgreementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChargesTaxTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.ChargesTaxTableAdapter()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.AgreementTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.PaymentTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.PaymentTableAdapter()
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.ChargesTaxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.PaymentIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CCTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CCNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceNrDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CTType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label44 = New System.Windows.Forms.Label()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargesTaxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.ForeColor = System.Drawing.Color.Red
        Label44.Location = New System.Drawing.Point(540, 568)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(56, 17)
        Label44.TabIndex = 348
        Label44.Text = "折扣金额"
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox46
        '
        Me.TextBox46.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "F1", True))
        Me.TextBox46.Enabled = False
        Me.TextBox46.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox46.Location = New System.Drawing.Point(24, 904)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(87, 23)
        Me.TextBox46.TabIndex = 324
        Me.TextBox46.Text = "0.00"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox46.Visible = False
        '
        'AgreementBindingSource
        '
        Me.AgreementBindingSource.DataMember = "Agreement"
        Me.AgreementBindingSource.DataSource = Me.ECar2011DataSet
        '
        'ChargesTaxTableAdapter
        '
        Me.ChargesTaxTableAdapter.ClearBeforeFill = True
        '
        'TextBox48
        '
        Me.TextBox48.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "DiscountTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox48.ForeColor = System.Drawing.Color.Red
        Me.TextBox48.Location = New System.Drawing.Point(617, 564)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(204, 23)
        Me.TextBox48.TabIndex = 322
        Me.TextBox48.Text = "0.00"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AgreementTableAdapter
        '
        Me.AgreementTableAdapter.ClearBeforeFill = True
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.ForeColor = System.Drawing.Color.Red
        Me.TextBox9.Location = New System.Drawing.Point(346, 368)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(476, 23)
        Me.TextBox9.TabIndex = 289
        Me.TextBox9.Visible = False
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "Payment"
        Me.PaymentBindingSource.DataSource = Me.ECar2011DataSet
        '
        'TextBox43
        '
        Me.TextBox43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "F3", True))
        Me.TextBox43.Enabled = False
        Me.TextBox43.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox43.Location = New System.Drawing.Point(213, 904)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(87, 23)
        Me.TextBox43.TabIndex = 328
        Me.TextBox43.Text = "0.00"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox43.Visible = False
        '
        'TextBox44
        '
        Me.TextBox44.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "F5", True))
        Me.TextBox44.Enabled = False
        Me.TextBox44.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox44.Location = New System.Drawing.Point(405, 904)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(87, 23)
        Me.TextBox44.TabIndex = 327
        Me.TextBox44.Text = "0.00"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox44.Visible = False
        '
        'TextBox45
        '
        Me.TextBox45.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "F4", True))
        Me.TextBox45.Enabled = False
        Me.TextBox45.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox45.Location = New System.Drawing.Point(307, 904)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(87, 23)
        Me.TextBox45.TabIndex = 326
        Me.TextBox45.Text = "0.00"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox45.Visible = False
        '
        'TextBox47
        '
        Me.TextBox47.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "F2", True))
        Me.TextBox47.Enabled = False
        Me.TextBox47.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox47.Location = New System.Drawing.Point(118, 904)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(87, 23)
        Me.TextBox47.TabIndex = 325
        Me.TextBox47.Text = "0.00"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox47.Visible = False
        '
        'TextBox56
        '
        Me.TextBox56.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "EMCharges", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox56.ForeColor = System.Drawing.Color.Red
        Me.TextBox56.Location = New System.Drawing.Point(617, 502)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(204, 23)
        Me.TextBox56.TabIndex = 320
        Me.TextBox56.Text = "0.00"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox54
        '
        Me.TextBox54.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "EFuelCharges", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox54.ForeColor = System.Drawing.Color.Red
        Me.TextBox54.Location = New System.Drawing.Point(617, 470)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(204, 23)
        Me.TextBox54.TabIndex = 319
        Me.TextBox54.Text = "0.00"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox52
        '
        Me.TextBox52.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ETHCharges", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox52.ForeColor = System.Drawing.Color.Red
        Me.TextBox52.Location = New System.Drawing.Point(617, 439)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(204, 23)
        Me.TextBox52.TabIndex = 318
        Me.TextBox52.Text = "0.00"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(655, 254)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(21, 23)
        Me.TextBox18.TabIndex = 314
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "DepositAmount", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox14.Enabled = False
        Me.TextBox14.ForeColor = System.Drawing.Color.Red
        Me.TextBox14.Location = New System.Drawing.Point(617, 657)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(204, 23)
        Me.TextBox14.TabIndex = 303
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChargesTaxBindingSource
        '
        Me.ChargesTaxBindingSource.DataMember = "ChargesTax"
        Me.ChargesTaxBindingSource.DataSource = Me.ECar2011DataSet
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.ForeColor = System.Drawing.Color.Red
        Me.TextBox8.Location = New System.Drawing.Point(89, 366)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(122, 23)
        Me.TextBox8.TabIndex = 287
        Me.TextBox8.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.ForeColor = System.Drawing.Color.Red
        Me.TextBox7.Location = New System.Drawing.Point(346, 331)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(476, 23)
        Me.TextBox7.TabIndex = 285
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.ForeColor = System.Drawing.Color.Red
        Me.TextBox5.Location = New System.Drawing.Point(444, 71)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(381, 23)
        Me.TextBox5.TabIndex = 282
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(389, 74)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 17)
        Me.Label5.TabIndex = 281
        Me.Label5.Text = "Email"
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.ForeColor = System.Drawing.Color.Red
        Me.TextBox4.Location = New System.Drawing.Point(115, 71)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(200, 23)
        Me.TextBox4.TabIndex = 280
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.ForeColor = System.Drawing.Color.Red
        Me.TextBox3.Location = New System.Drawing.Point(444, 42)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(381, 23)
        Me.TextBox3.TabIndex = 278
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(115, 42)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 23)
        Me.TextBox2.TabIndex = 276
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(444, 14)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(380, 23)
        Me.TextBox1.TabIndex = 274
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "AmountDue", True))
        Me.TextBox17.Enabled = False
        Me.TextBox17.ForeColor = System.Drawing.Color.Red
        Me.TextBox17.Location = New System.Drawing.Point(498, 907)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(122, 23)
        Me.TextBox17.TabIndex = 313
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox17.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(262, 860)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 17)
        Me.Label18.TabIndex = 312
        Me.Label18.Text = "Balance  Due"
        Me.Label18.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(617, 765)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 34)
        Me.Button1.TabIndex = 311
        Me.Button1.Text = "支付"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(718, 765)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 34)
        Me.Button4.TabIndex = 310
        Me.Button4.Text = "关闭"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(516, 765)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 34)
        Me.Button3.TabIndex = 309
        Me.Button3.Text = "Email"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(516, 765)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 34)
        Me.Button2.TabIndex = 308
        Me.Button2.Text = "打印"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.ForeColor = System.Drawing.Color.Red
        Me.TextBox16.Location = New System.Drawing.Point(115, 12)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(200, 23)
        Me.TextBox16.TabIndex = 307
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "AmountPaid", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox15.Enabled = False
        Me.TextBox15.ForeColor = System.Drawing.Color.Red
        Me.TextBox15.Location = New System.Drawing.Point(617, 687)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(204, 23)
        Me.TextBox15.TabIndex = 305
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "AmountDue", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox13.Enabled = False
        Me.TextBox13.ForeColor = System.Drawing.Color.Red
        Me.TextBox13.Location = New System.Drawing.Point(617, 719)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(204, 23)
        Me.TextBox13.TabIndex = 301
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "TaxTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox12.Enabled = False
        Me.TextBox12.ForeColor = System.Drawing.Color.Red
        Me.TextBox12.Location = New System.Drawing.Point(617, 595)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(204, 23)
        Me.TextBox12.TabIndex = 299
        Me.TextBox12.Text = "0.00"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "OtherCharges", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox11.ForeColor = System.Drawing.Color.Red
        Me.TextBox11.Location = New System.Drawing.Point(617, 533)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(204, 23)
        Me.TextBox11.TabIndex = 297
        Me.TextBox11.Text = "0.00"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "ChangesTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox10.Enabled = False
        Me.TextBox10.ForeColor = System.Drawing.Color.Red
        Me.TextBox10.Location = New System.Drawing.Point(617, 409)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(204, 23)
        Me.TextBox10.TabIndex = 295
        Me.TextBox10.Text = "0.00"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AgreementBindingSource, "InvoiceTotal", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox6.Enabled = False
        Me.TextBox6.ForeColor = System.Drawing.Color.Red
        Me.TextBox6.Location = New System.Drawing.Point(617, 626)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(204, 23)
        Me.TextBox6.TabIndex = 293
        Me.TextBox6.Text = "0.00"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(89, 331)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(122, 23)
        Me.DateTimePicker1.TabIndex = 291
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(41, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 17)
        Me.Label17.TabIndex = 333
        Me.Label17.Text = "合同编号"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(65, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 17)
        Me.Label4.TabIndex = 332
        Me.Label4.Text = "手机"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(398, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 17)
        Me.Label3.TabIndex = 331
        Me.Label3.Text = "地址"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(41, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 330
        Me.Label1.Text = "客户名称"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(362, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 17)
        Me.Label2.TabIndex = 329
        Me.Label2.Text = "付款单编号"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(296, 371)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 17)
        Me.Label9.TabIndex = 337
        Me.Label9.Text = "付款"
        Me.Label9.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(41, 369)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 17)
        Me.Label8.TabIndex = 336
        Me.Label8.Text = "金额"
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(296, 334)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 17)
        Me.Label7.TabIndex = 335
        Me.Label7.Text = "备注"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(41, 334)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 17)
        Me.Label6.TabIndex = 334
        Me.Label6.Text = "时间"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Location = New System.Drawing.Point(528, 505)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(68, 17)
        Me.Label55.TabIndex = 347
        Me.Label55.Text = "超里程费用"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(540, 475)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(56, 17)
        Me.Label46.TabIndex = 346
        Me.Label46.Text = "燃油费用"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(540, 443)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(56, 17)
        Me.Label45.TabIndex = 345
        Me.Label45.Text = "超时费用"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(540, 692)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 17)
        Me.Label16.TabIndex = 344
        Me.Label16.Text = "付款金额"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(564, 661)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 17)
        Me.Label15.TabIndex = 343
        Me.Label15.Text = "押金"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(540, 723)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 17)
        Me.Label14.TabIndex = 342
        Me.Label14.Text = "未付金额"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(564, 598)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 17)
        Me.Label13.TabIndex = 341
        Me.Label13.Text = "税金"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(540, 535)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 17)
        Me.Label12.TabIndex = 340
        Me.Label12.Text = "其它费用"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(540, 412)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 17)
        Me.Label11.TabIndex = 339
        Me.Label11.Text = "附加费用"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(540, 629)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 17)
        Me.Label10.TabIndex = 338
        Me.Label10.Text = "总计金额"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaymentIDDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn1, Me.PaymentTypeDataGridViewTextBoxColumn, Me.PaymentAmountDataGridViewTextBoxColumn, Me.DetailsDataGridViewTextBoxColumn, Me.CCTDataGridViewTextBoxColumn, Me.NOCDataGridViewTextBoxColumn, Me.CCNrDataGridViewTextBoxColumn, Me.InvoiceNrDataGridViewTextBoxColumn1})
        Me.DataGridView2.DataSource = Me.PaymentBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(8, 111)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersWidth = 51
        Me.DataGridView2.RowTemplate.Height = 27
        Me.DataGridView2.Size = New System.Drawing.Size(815, 192)
        Me.DataGridView2.TabIndex = 349
        '
        'PaymentIDDataGridViewTextBoxColumn
        '
        Me.PaymentIDDataGridViewTextBoxColumn.DataPropertyName = "PaymentID"
        Me.PaymentIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.PaymentIDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PaymentIDDataGridViewTextBoxColumn.Name = "PaymentIDDataGridViewTextBoxColumn"
        Me.PaymentIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.PaymentIDDataGridViewTextBoxColumn.Width = 35
        '
        'DateOnDataGridViewTextBoxColumn1
        '
        Me.DateOnDataGridViewTextBoxColumn1.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn1.HeaderText = "时间"
        Me.DateOnDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DateOnDataGridViewTextBoxColumn1.Name = "DateOnDataGridViewTextBoxColumn1"
        Me.DateOnDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DateOnDataGridViewTextBoxColumn1.Width = 105
        '
        'PaymentTypeDataGridViewTextBoxColumn
        '
        Me.PaymentTypeDataGridViewTextBoxColumn.DataPropertyName = "PaymentType"
        Me.PaymentTypeDataGridViewTextBoxColumn.HeaderText = "付款类型"
        Me.PaymentTypeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PaymentTypeDataGridViewTextBoxColumn.Name = "PaymentTypeDataGridViewTextBoxColumn"
        Me.PaymentTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.PaymentTypeDataGridViewTextBoxColumn.Width = 125
        '
        'PaymentAmountDataGridViewTextBoxColumn
        '
        Me.PaymentAmountDataGridViewTextBoxColumn.DataPropertyName = "PaymentAmount"
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = "0.00"
        Me.PaymentAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.PaymentAmountDataGridViewTextBoxColumn.HeaderText = "付款金额"
        Me.PaymentAmountDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.PaymentAmountDataGridViewTextBoxColumn.Name = "PaymentAmountDataGridViewTextBoxColumn"
        Me.PaymentAmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.PaymentAmountDataGridViewTextBoxColumn.Width = 125
        '
        'DetailsDataGridViewTextBoxColumn
        '
        Me.DetailsDataGridViewTextBoxColumn.DataPropertyName = "Details"
        Me.DetailsDataGridViewTextBoxColumn.HeaderText = "详细信息"
        Me.DetailsDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DetailsDataGridViewTextBoxColumn.Name = "DetailsDataGridViewTextBoxColumn"
        Me.DetailsDataGridViewTextBoxColumn.ReadOnly = True
        Me.DetailsDataGridViewTextBoxColumn.Width = 125
        '
        'CCTDataGridViewTextBoxColumn
        '
        Me.CCTDataGridViewTextBoxColumn.DataPropertyName = "CCT"
        Me.CCTDataGridViewTextBoxColumn.HeaderText = "信用卡类型"
        Me.CCTDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CCTDataGridViewTextBoxColumn.Name = "CCTDataGridViewTextBoxColumn"
        Me.CCTDataGridViewTextBoxColumn.ReadOnly = True
        Me.CCTDataGridViewTextBoxColumn.Width = 155
        '
        'NOCDataGridViewTextBoxColumn
        '
        Me.NOCDataGridViewTextBoxColumn.DataPropertyName = "NOC"
        Me.NOCDataGridViewTextBoxColumn.HeaderText = "持卡人名称"
        Me.NOCDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.NOCDataGridViewTextBoxColumn.Name = "NOCDataGridViewTextBoxColumn"
        Me.NOCDataGridViewTextBoxColumn.ReadOnly = True
        Me.NOCDataGridViewTextBoxColumn.Width = 135
        '
        'CCNrDataGridViewTextBoxColumn
        '
        Me.CCNrDataGridViewTextBoxColumn.DataPropertyName = "CCNr"
        Me.CCNrDataGridViewTextBoxColumn.HeaderText = "卡号"
        Me.CCNrDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CCNrDataGridViewTextBoxColumn.Name = "CCNrDataGridViewTextBoxColumn"
        Me.CCNrDataGridViewTextBoxColumn.ReadOnly = True
        Me.CCNrDataGridViewTextBoxColumn.Width = 135
        '
        'InvoiceNrDataGridViewTextBoxColumn1
        '
        Me.InvoiceNrDataGridViewTextBoxColumn1.DataPropertyName = "InvoiceNr"
        Me.InvoiceNrDataGridViewTextBoxColumn1.HeaderText = "付款单编号"
        Me.InvoiceNrDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.InvoiceNrDataGridViewTextBoxColumn1.Name = "InvoiceNrDataGridViewTextBoxColumn1"
        Me.InvoiceNrDataGridViewTextBoxColumn1.ReadOnly = True
        Me.InvoiceNrDataGridViewTextBoxColumn1.Width = 125
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 409)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(498, 345)
        Me.GroupBox1.TabIndex = 350
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "附加税费"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DescriDataGridViewTextBoxColumn, Me.Amount, Me.CTType})
        Me.DataGridView1.DataSource = Me.ChargesTaxBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(2, 18)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(494, 325)
        Me.DataGridView1.TabIndex = 1
        '
        'DescriDataGridViewTextBoxColumn
        '
        Me.DescriDataGridViewTextBoxColumn.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn.HeaderText = "项目名称"
        Me.DescriDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DescriDataGridViewTextBoxColumn.Name = "DescriDataGridViewTextBoxColumn"
        Me.DescriDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriDataGridViewTextBoxColumn.Width = 125
        '
        'Amount
        '
        Me.Amount.DataPropertyName = "Amount"
        Me.Amount.HeaderText = "金额（费率）"
        Me.Amount.MinimumWidth = 6
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        Me.Amount.Width = 125
        '
        'CTType
        '
        Me.CTType.DataPropertyName = "CTType"
        Me.CTType.HeaderText = "类型"
        Me.CTType.MinimumWidth = 6
        Me.CTType.Name = "CTType"
        Me.CTType.ReadOnly = True
        Me.CTType.Width = 125
        '
        'frmInvoice1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 815)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Label44)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox9)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInvoice1"
        Me.ShowIcon = False
        Me.Text = "付款单"
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargesTaxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents AgreementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChargesTaxTableAdapter As eCar2011.eCar2011DataSetTableAdapters.ChargesTaxTableAdapter
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents AgreementTableAdapter As eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents PaymentTableAdapter As eCar2011.eCar2011DataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents PaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents ChargesTaxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PaymentIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CCNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceNrDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CTType As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
