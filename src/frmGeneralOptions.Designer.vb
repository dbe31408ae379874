<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGeneralOptions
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GeneralOptionsIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InspectionDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NextServiceDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxExpirationDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InsuranceExpDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KilometerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MonthsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencystringDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DistanceStringDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GeneralOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.GeneralOptionsTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.GeneralOptionsTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GeneralOptionsIDDataGridViewTextBoxColumn, Me.InspectionDateDataGridViewTextBoxColumn, Me.NextServiceDateDataGridViewTextBoxColumn, Me.TaxExpirationDateDataGridViewTextBoxColumn, Me.InsuranceExpDateDataGridViewTextBoxColumn, Me.KilometerDataGridViewTextBoxColumn, Me.MonthsDataGridViewTextBoxColumn, Me.CurrencystringDataGridViewTextBoxColumn, Me.DistanceStringDataGridViewTextBoxColumn})
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.DataSource = Me.GeneralOptionsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(860, 200)
        Me.DataGridView1.TabIndex = 0
        '
        'GeneralOptionsIDDataGridViewTextBoxColumn
        '
        Me.GeneralOptionsIDDataGridViewTextBoxColumn.DataPropertyName = "GeneralOptionsID"
        Me.GeneralOptionsIDDataGridViewTextBoxColumn.HeaderText = "GeneralOptionsID"
        Me.GeneralOptionsIDDataGridViewTextBoxColumn.Visible = False
        Me.GeneralOptionsIDDataGridViewTextBoxColumn.Name = "GeneralOptionsIDDataGridViewTextBoxColumn"
        '
        'InspectionDateDataGridViewTextBoxColumn
        '
        Me.InspectionDateDataGridViewTextBoxColumn.DataPropertyName = "InspectionDate"
        Me.InspectionDateDataGridViewTextBoxColumn.HeaderText = "InspectionDate"
        Me.InspectionDateDataGridViewTextBoxColumn.Name = "InspectionDateDataGridViewTextBoxColumn"
        '
        'NextServiceDateDataGridViewTextBoxColumn
        '
        Me.NextServiceDateDataGridViewTextBoxColumn.DataPropertyName = "NextServiceDate"
        Me.NextServiceDateDataGridViewTextBoxColumn.HeaderText = "NextServiceDate"
        Me.NextServiceDateDataGridViewTextBoxColumn.Name = "NextServiceDateDataGridViewTextBoxColumn"
        '
        'TaxExpirationDateDataGridViewTextBoxColumn
        '
        Me.TaxExpirationDateDataGridViewTextBoxColumn.DataPropertyName = "TaxExpirationDate"
        Me.TaxExpirationDateDataGridViewTextBoxColumn.HeaderText = "TaxExpirationDate"
        Me.TaxExpirationDateDataGridViewTextBoxColumn.Name = "TaxExpirationDateDataGridViewTextBoxColumn"
        '
        'InsuranceExpDateDataGridViewTextBoxColumn
        '
        Me.InsuranceExpDateDataGridViewTextBoxColumn.DataPropertyName = "InsuranceExpDate"
        Me.InsuranceExpDateDataGridViewTextBoxColumn.HeaderText = "InsuranceExpDate"
        Me.InsuranceExpDateDataGridViewTextBoxColumn.Name = "InsuranceExpDateDataGridViewTextBoxColumn"
        '
        'KilometerDataGridViewTextBoxColumn
        '
        Me.KilometerDataGridViewTextBoxColumn.DataPropertyName = "Kilometer"
        Me.KilometerDataGridViewTextBoxColumn.HeaderText = "Kilometer"
        Me.KilometerDataGridViewTextBoxColumn.Name = "KilometerDataGridViewTextBoxColumn"
        '
        'MonthsDataGridViewTextBoxColumn
        '
        Me.MonthsDataGridViewTextBoxColumn.DataPropertyName = "Months"
        Me.MonthsDataGridViewTextBoxColumn.HeaderText = "Months"
        Me.MonthsDataGridViewTextBoxColumn.Name = "MonthsDataGridViewTextBoxColumn"
        '
        'CurrencystringDataGridViewTextBoxColumn
        '
        Me.CurrencystringDataGridViewTextBoxColumn.DataPropertyName = "Currencystring"
        Me.CurrencystringDataGridViewTextBoxColumn.HeaderText = "Currencystring"
        Me.CurrencystringDataGridViewTextBoxColumn.Name = "CurrencystringDataGridViewTextBoxColumn"
        '
        'DistanceStringDataGridViewTextBoxColumn
        '
        Me.DistanceStringDataGridViewTextBoxColumn.DataPropertyName = "DistanceString"
        Me.DistanceStringDataGridViewTextBoxColumn.HeaderText = "DistanceString"
        Me.DistanceStringDataGridViewTextBoxColumn.Name = "DistanceStringDataGridViewTextBoxColumn"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(692, 224)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 34)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(792, 224)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 34)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GeneralOptionsBindingSource
        '
        Me.GeneralOptionsBindingSource.DataMember = "GeneralOptions"
        Me.GeneralOptionsBindingSource.DataSource = Me.ECar2011DataSet
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GeneralOptionsTableAdapter
        '
        Me.GeneralOptionsTableAdapter.ClearBeforeFill = True
        '
        'frmGeneralOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 270)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowIcon = False
        Me.Text = "通用设置"
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmGeneralOptions"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GeneralOptionsIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InspectionDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NextServiceDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxExpirationDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InsuranceExpDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KilometerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MonthsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencystringDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DistanceStringDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GeneralOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents GeneralOptionsTableAdapter As eCar2011.eCar2011DataSetTableAdapters.GeneralOptionsTableAdapter
End Class
