<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPendingPaymentSummary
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.AgreementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.AgreementTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter()
        Me.FNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CellDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeBrandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VePlateNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FNameDataGridViewTextBoxColumn, Me.LNameDataGridViewTextBoxColumn, Me.CellDataGridViewTextBoxColumn, Me.VeBrandDataGridViewTextBoxColumn, Me.VeModelDataGridViewTextBoxColumn, Me.VePlateNrDataGridViewTextBoxColumn, Me.AmountDueDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.AgreementBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(5, 6)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(898, 314)
        Me.DataGridView1.TabIndex = 0
        '
        'AgreementBindingSource
        '
        Me.AgreementBindingSource.DataMember = "Agreement"
        Me.AgreementBindingSource.DataSource = Me.ECar2011DataSet
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AgreementTableAdapter
        '
        Me.AgreementTableAdapter.ClearBeforeFill = True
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
        Me.LNameDataGridViewTextBoxColumn.Width = 120
        '
        'CellDataGridViewTextBoxColumn
        '
        Me.CellDataGridViewTextBoxColumn.DataPropertyName = "Cell"
        Me.CellDataGridViewTextBoxColumn.HeaderText = "手机"
        Me.CellDataGridViewTextBoxColumn.Name = "CellDataGridViewTextBoxColumn"
        Me.CellDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VeBrandDataGridViewTextBoxColumn
        '
        Me.VeBrandDataGridViewTextBoxColumn.DataPropertyName = "VeBrand"
        Me.VeBrandDataGridViewTextBoxColumn.HeaderText = "车辆品牌"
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
        'AmountDueDataGridViewTextBoxColumn
        '
        Me.AmountDueDataGridViewTextBoxColumn.DataPropertyName = "AmountDue"
        Me.AmountDueDataGridViewTextBoxColumn.HeaderText = "欠款金额"
        Me.AmountDueDataGridViewTextBoxColumn.Name = "AmountDueDataGridViewTextBoxColumn"
        Me.AmountDueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'frmPendingPaymentSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 318)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPendingPaymentSummary"
        Me.ShowIcon = False
        Me.Text = "逾期付款"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ECar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents AgreementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AgreementTableAdapter As eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter
    Friend WithEvents FNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CellDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VeBrandDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VeModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VePlateNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
