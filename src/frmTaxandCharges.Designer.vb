<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTaxandCharges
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
        Dim DescriLabel As System.Windows.Forms.Label
        Dim CalculationLabel As System.Windows.Forms.Label
        Dim ValuesInLabel As System.Windows.Forms.Label
        Dim RateLabel As System.Windows.Forms.Label
        Dim ApplicableLabel As System.Windows.Forms.Label
        DescriLabel = New System.Windows.Forms.Label()
        CalculationLabel = New System.Windows.Forms.Label()
        ValuesInLabel = New System.Windows.Forms.Label()
        RateLabel = New System.Windows.Forms.Label()
        ApplicableLabel = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TaxAndChargesIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CalculationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValuesInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApplicableDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.CalculationComboBox = New System.Windows.Forms.ComboBox()
        Me.ValuesInComboBox = New System.Windows.Forms.ComboBox()
        Me.RateTextBox = New System.Windows.Forms.TextBox()
        Me.ApplicableComboBox = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TaxAndChargesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.TaxAndChargesTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.TaxAndChargesTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxAndChargesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DescriLabel
        '
        DescriLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(12, 282)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(60, 17)
        DescriLabel.TabIndex = 100
        DescriLabel.Text = "名称"
        '
        'CalculationLabel
        '
        CalculationLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        CalculationLabel.AutoSize = True
        CalculationLabel.Location = New System.Drawing.Point(144, 282)
        CalculationLabel.Name = "CalculationLabel"
        CalculationLabel.Size = New System.Drawing.Size(60, 17)
        CalculationLabel.TabIndex = 101
        CalculationLabel.Text = "计费方式"
        '
        'ValuesInLabel
        '
        ValuesInLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ValuesInLabel.AutoSize = True
        ValuesInLabel.Location = New System.Drawing.Point(276, 282)
        ValuesInLabel.Name = "ValuesInLabel"
        ValuesInLabel.Size = New System.Drawing.Size(60, 17)
        ValuesInLabel.TabIndex = 102
        ValuesInLabel.Text = "计费基数"
        '
        'RateLabel
        '
        RateLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        RateLabel.AutoSize = True
        RateLabel.Location = New System.Drawing.Point(408, 282)
        RateLabel.Name = "RateLabel"
        RateLabel.Size = New System.Drawing.Size(60, 17)
        RateLabel.TabIndex = 103
        RateLabel.Text = "金额/比例"
        '
        'ApplicableLabel
        '
        ApplicableLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        ApplicableLabel.AutoSize = True
        ApplicableLabel.Location = New System.Drawing.Point(540, 282)
        ApplicableLabel.Name = "ApplicableLabel"
        ApplicableLabel.Size = New System.Drawing.Size(60, 17)
        ApplicableLabel.TabIndex = 104
        ApplicableLabel.Text = "加减"
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TaxAndChargesIDDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn, Me.CalculationDataGridViewTextBoxColumn, Me.ValuesInDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn, Me.ApplicableDataGridViewTextBoxColumn})
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.DataSource = Me.TaxAndChargesBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(660, 260)
        Me.DataGridView1.TabIndex = 0
        '
        'TaxAndChargesIDDataGridViewTextBoxColumn
        '
        Me.TaxAndChargesIDDataGridViewTextBoxColumn.DataPropertyName = "TaxAndChargesID"
        Me.TaxAndChargesIDDataGridViewTextBoxColumn.HeaderText = "TaxAndChargesID"
        Me.TaxAndChargesIDDataGridViewTextBoxColumn.Visible = False
        Me.TaxAndChargesIDDataGridViewTextBoxColumn.Name = "TaxAndChargesIDDataGridViewTextBoxColumn"
        '
        'DescriDataGridViewTextBoxColumn
        '
        Me.DescriDataGridViewTextBoxColumn.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.DescriDataGridViewTextBoxColumn.Name = "DescriDataGridViewTextBoxColumn"
        '
        'CalculationDataGridViewTextBoxColumn
        '
        Me.CalculationDataGridViewTextBoxColumn.DataPropertyName = "Calculation"
        Me.CalculationDataGridViewTextBoxColumn.HeaderText = "计费方式"
        Me.CalculationDataGridViewTextBoxColumn.Name = "CalculationDataGridViewTextBoxColumn"
        '
        'ValuesInDataGridViewTextBoxColumn
        '
        Me.ValuesInDataGridViewTextBoxColumn.DataPropertyName = "ValuesIn"
        Me.ValuesInDataGridViewTextBoxColumn.HeaderText = "计费基数"
        Me.ValuesInDataGridViewTextBoxColumn.Name = "ValuesInDataGridViewTextBoxColumn"
        '
        'RateDataGridViewTextBoxColumn
        '
        Me.RateDataGridViewTextBoxColumn.DataPropertyName = "Rate"
        Me.RateDataGridViewTextBoxColumn.HeaderText = "金额/比例"
        Me.RateDataGridViewTextBoxColumn.Name = "RateDataGridViewTextBoxColumn"
        '
        'ApplicableDataGridViewTextBoxColumn
        '
        Me.ApplicableDataGridViewTextBoxColumn.DataPropertyName = "Applicable"
        Me.ApplicableDataGridViewTextBoxColumn.HeaderText = "加减"
        Me.ApplicableDataGridViewTextBoxColumn.Name = "ApplicableDataGridViewTextBoxColumn"
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DescriTextBox.Location = New System.Drawing.Point(12, 302)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(120, 23)
        Me.DescriTextBox.TabIndex = 1
        '
        'CalculationComboBox
        '
        Me.CalculationComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CalculationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CalculationComboBox.Items.AddRange(New Object() {"按天计费", "按次计费", "税金", "折扣"})
        Me.CalculationComboBox.Location = New System.Drawing.Point(144, 302)
        Me.CalculationComboBox.Name = "CalculationComboBox"
        Me.CalculationComboBox.Size = New System.Drawing.Size(120, 23)
        Me.CalculationComboBox.TabIndex = 2
        '
        'ValuesInComboBox
        '
        Me.ValuesInComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ValuesInComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ValuesInComboBox.Items.AddRange(New Object() {"总额"})
        Me.ValuesInComboBox.Location = New System.Drawing.Point(276, 302)
        Me.ValuesInComboBox.Name = "ValuesInComboBox"
        Me.ValuesInComboBox.Size = New System.Drawing.Size(120, 23)
        Me.ValuesInComboBox.TabIndex = 3
        '
        'RateTextBox
        '
        Me.RateTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RateTextBox.Location = New System.Drawing.Point(408, 302)
        Me.RateTextBox.Name = "RateTextBox"
        Me.RateTextBox.Size = New System.Drawing.Size(120, 23)
        Me.RateTextBox.TabIndex = 4
        '
        'ApplicableComboBox
        '
        Me.ApplicableComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ApplicableComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ApplicableComboBox.Items.AddRange(New Object() {"+", "-"})
        Me.ApplicableComboBox.Location = New System.Drawing.Point(540, 302)
        Me.ApplicableComboBox.Name = "ApplicableComboBox"
        Me.ApplicableComboBox.Size = New System.Drawing.Size(120, 23)
        Me.ApplicableComboBox.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(412, 340)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 34)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "新增"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(502, 340)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 34)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "删除"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(592, 340)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 34)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "关闭"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TaxAndChargesBindingSource
        '
        Me.TaxAndChargesBindingSource.DataMember = "TaxAndCharges"
        Me.TaxAndChargesBindingSource.DataSource = Me.ECar2011DataSet
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TaxAndChargesTableAdapter
        '
        Me.TaxAndChargesTableAdapter.ClearBeforeFill = True
        '
        'frmTaxandCharges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 386)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowIcon = False
        Me.Text = "税费设置"
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ApplicableComboBox)
        Me.Controls.Add(Me.RateTextBox)
        Me.Controls.Add(Me.ValuesInComboBox)
        Me.Controls.Add(Me.CalculationComboBox)
        Me.Controls.Add(Me.DescriTextBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(ApplicableLabel)
        Me.Controls.Add(RateLabel)
        Me.Controls.Add(ValuesInLabel)
        Me.Controls.Add(CalculationLabel)
        Me.Controls.Add(DescriLabel)
        Me.Name = "frmTaxandCharges"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAndChargesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TaxAndChargesIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CalculationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValuesInDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApplicableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CalculationComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ValuesInComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ApplicableComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TaxAndChargesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents TaxAndChargesTableAdapter As eCar2011.eCar2011DataSetTableAdapters.TaxAndChargesTableAdapter
End Class
