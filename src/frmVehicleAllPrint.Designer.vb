<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleAllPrint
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.eCar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.VehicleItem2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New eCar2011.DataSet1()
        Me.VehicleItem4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VehicleItem5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VehicleItem3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VehicleTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VehicleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataTable1TableAdapter = New eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter()
        Me.VehicleItem2TableAdapter = New eCar2011.DataSet1TableAdapters.VehicleItem2TableAdapter()
        Me.VehicleItem4TableAdapter = New eCar2011.DataSet1TableAdapters.VehicleItem4TableAdapter()
        Me.VehicleItem5TableAdapter = New eCar2011.DataSet1TableAdapters.VehicleItem5TableAdapter()
        Me.VehicleItem3TableAdapter = New eCar2011.DataSet1TableAdapters.VehicleItem3TableAdapter()
        Me.VehicleTypeTableAdapter = New eCar2011.DataSet1TableAdapters.VehicleTypeTableAdapter()
        Me.VehicleTableAdapter = New eCar2011.DataSet1TableAdapters.VehicleTableAdapter()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eCar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehicleItem2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehicleItem4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehicleItem5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehicleItem3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehicleTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehicleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.eCar2011DataSet
        '
        'eCar2011DataSet
        '
        Me.eCar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.eCar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VehicleItem2BindingSource
        '
        Me.VehicleItem2BindingSource.DataMember = "VehicleItem2"
        Me.VehicleItem2BindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VehicleItem4BindingSource
        '
        Me.VehicleItem4BindingSource.DataMember = "VehicleItem4"
        Me.VehicleItem4BindingSource.DataSource = Me.DataSet1
        '
        'VehicleItem5BindingSource
        '
        Me.VehicleItem5BindingSource.DataMember = "VehicleItem5"
        Me.VehicleItem5BindingSource.DataSource = Me.DataSet1
        '
        'VehicleItem3BindingSource
        '
        Me.VehicleItem3BindingSource.DataMember = "VehicleItem3"
        Me.VehicleItem3BindingSource.DataSource = Me.DataSet1
        '
        'VehicleTypeBindingSource
        '
        Me.VehicleTypeBindingSource.DataMember = "VehicleType"
        Me.VehicleTypeBindingSource.DataSource = Me.DataSet1
        '
        'VehicleBindingSource
        '
        Me.VehicleBindingSource.DataMember = "Vehicle"
        Me.VehicleBindingSource.DataSource = Me.DataSet1
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.DataTable1BindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.VehicleItem2BindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.VehicleItem4BindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.VehicleItem5BindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.VehicleItem3BindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.VehicleTypeBindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.VehicleBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "eCar2011.ReVehicleAll.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(800, 450)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'VehicleItem2TableAdapter
        '
        Me.VehicleItem2TableAdapter.ClearBeforeFill = True
        '
        'VehicleItem4TableAdapter
        '
        Me.VehicleItem4TableAdapter.ClearBeforeFill = True
        '
        'VehicleItem5TableAdapter
        '
        Me.VehicleItem5TableAdapter.ClearBeforeFill = True
        '
        'VehicleItem3TableAdapter
        '
        Me.VehicleItem3TableAdapter.ClearBeforeFill = True
        '
        'VehicleTypeTableAdapter
        '
        Me.VehicleTypeTableAdapter.ClearBeforeFill = True
        '
        'VehicleTableAdapter
        '
        Me.VehicleTableAdapter.ClearBeforeFill = True
        '
        'frmVehicleAllPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmVehicleAllPrint"
        Me.ShowIcon = False
        Me.Text = "打印"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eCar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehicleItem2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehicleItem4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehicleItem5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehicleItem3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehicleTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehicleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents eCar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents VehicleItem2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As eCar2011.DataSet1
    Friend WithEvents VehicleItem4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VehicleItem5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VehicleItem3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VehicleTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VehicleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter
    Friend WithEvents VehicleItem2TableAdapter As eCar2011.DataSet1TableAdapters.VehicleItem2TableAdapter
    Friend WithEvents VehicleItem4TableAdapter As eCar2011.DataSet1TableAdapters.VehicleItem4TableAdapter
    Friend WithEvents VehicleItem5TableAdapter As eCar2011.DataSet1TableAdapters.VehicleItem5TableAdapter
    Friend WithEvents VehicleItem3TableAdapter As eCar2011.DataSet1TableAdapters.VehicleItem3TableAdapter
    Friend WithEvents VehicleTypeTableAdapter As eCar2011.DataSet1TableAdapters.VehicleTypeTableAdapter
    Friend WithEvents VehicleTableAdapter As eCar2011.DataSet1TableAdapters.VehicleTableAdapter
End Class
