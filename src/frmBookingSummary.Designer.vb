<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBookingSummary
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
        Me.Agreement4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet1 = New eCar2011.eCar2011DataSet1()
        Me.Agreement4TableAdapter = New eCar2011.eCar2011DataSet1TableAdapters.Agreement4TableAdapter()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CellDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeBrandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VePlateNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PickupDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PickupLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agreement4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.LNameDataGridViewTextBoxColumn, Me.CellDataGridViewTextBoxColumn, Me.VeBrandDataGridViewTextBoxColumn, Me.VeModelDataGridViewTextBoxColumn, Me.VePlateNrDataGridViewTextBoxColumn, Me.PickupDateDataGridViewTextBoxColumn, Me.PickupLocationDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Agreement4BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(2, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(897, 322)
        Me.DataGridView1.TabIndex = 0
        '
        'Agreement4BindingSource
        '
        Me.Agreement4BindingSource.DataMember = "Agreement4"
        Me.Agreement4BindingSource.DataSource = Me.ECar2011DataSet1
        '
        'ECar2011DataSet1
        '
        Me.ECar2011DataSet1.DataSetName = "eCar2011DataSet1"
        Me.ECar2011DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Agreement4TableAdapter
        '
        Me.Agreement4TableAdapter.ClearBeforeFill = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "FName"
        Me.Column1.HeaderText = "客户名称"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 120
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
        Me.CellDataGridViewTextBoxColumn.HeaderText = "手机号"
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
        'PickupDateDataGridViewTextBoxColumn
        '
        Me.PickupDateDataGridViewTextBoxColumn.DataPropertyName = "PickupDate"
        Me.PickupDateDataGridViewTextBoxColumn.HeaderText = "取车时间"
        Me.PickupDateDataGridViewTextBoxColumn.Name = "PickupDateDataGridViewTextBoxColumn"
        Me.PickupDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PickupLocationDataGridViewTextBoxColumn
        '
        Me.PickupLocationDataGridViewTextBoxColumn.DataPropertyName = "PickupLocation"
        Me.PickupLocationDataGridViewTextBoxColumn.HeaderText = "取车网点"
        Me.PickupLocationDataGridViewTextBoxColumn.Name = "PickupLocationDataGridViewTextBoxColumn"
        Me.PickupLocationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'frmBookingSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 324)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBookingSummary"
        Me.ShowIcon = False
        Me.Text = "预订摘要"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agreement4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ECar2011DataSet1 As eCar2011.eCar2011DataSet1
    Friend WithEvents Agreement4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Agreement4TableAdapter As eCar2011.eCar2011DataSet1TableAdapters.Agreement4TableAdapter
    Friend WithEvents FNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CellDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VeBrandDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VeModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VePlateNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PickupDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PickupLocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
