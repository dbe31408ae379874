<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgreementPrint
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.AgreementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.eCar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.CanInBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChargesTaxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VehicleItem2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RefulOptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FueLevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New eCar2011.DataSet1()
        Me.FueLevel1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.AgreementTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.AgreementTableAdapter()
        Me.CanInTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.CanInTableAdapter()
        Me.ChargesTaxTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.ChargesTaxTableAdapter()
        Me.PaymentTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.PaymentTableAdapter()
        Me.VehicleItem2TableAdapter = New eCar2011.eCar2011DataSetTableAdapters.VehicleItem2TableAdapter()
        Me.RefulOptionTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.RefulOptionTableAdapter()
        Me.DataTable1TableAdapter = New eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter()
        Me.FueLevelTableAdapter = New eCar2011.DataSet1TableAdapters.FueLevelTableAdapter()
        Me.FueLevel1TableAdapter = New eCar2011.DataSet1TableAdapters.FueLevel1TableAdapter()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eCar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CanInBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargesTaxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehicleItem2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefulOptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FueLevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FueLevel1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AgreementBindingSource
        '
        Me.AgreementBindingSource.DataMember = "Agreement"
        Me.AgreementBindingSource.DataSource = Me.eCar2011DataSet
        '
        'eCar2011DataSet
        '
        Me.eCar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.eCar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CanInBindingSource
        '
        Me.CanInBindingSource.DataMember = "CanIn"
        Me.CanInBindingSource.DataSource = Me.eCar2011DataSet
        '
        'ChargesTaxBindingSource
        '
        Me.ChargesTaxBindingSource.DataMember = "ChargesTax"
        Me.ChargesTaxBindingSource.DataSource = Me.eCar2011DataSet
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "Payment"
        Me.PaymentBindingSource.DataSource = Me.eCar2011DataSet
        '
        'VehicleItem2BindingSource
        '
        Me.VehicleItem2BindingSource.DataMember = "VehicleItem2"
        Me.VehicleItem2BindingSource.DataSource = Me.eCar2011DataSet
        '
        'RefulOptionBindingSource
        '
        Me.RefulOptionBindingSource.DataMember = "RefulOption"
        Me.RefulOptionBindingSource.DataSource = Me.eCar2011DataSet
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.eCar2011DataSet
        '
        'FueLevelBindingSource
        '
        Me.FueLevelBindingSource.DataMember = "FueLevel"
        Me.FueLevelBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FueLevel1BindingSource
        '
        Me.FueLevel1BindingSource.DataMember = "FueLevel1"
        Me.FueLevel1BindingSource.DataSource = Me.DataSet1
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.AgreementBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.CanInBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.ChargesTaxBindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.PaymentBindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.VehicleItem2BindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.RefulOptionBindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.DataTable1BindingSource
        ReportDataSource8.Name = "DataSet8"
        ReportDataSource8.Value = Me.FueLevelBindingSource
        ReportDataSource9.Name = "DataSet9"
        ReportDataSource9.Value = Me.FueLevel1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "eCar2011.Agreement.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(970, 530)
        Me.ReportViewer1.TabIndex = 0
        '
        'AgreementTableAdapter
        '
        Me.AgreementTableAdapter.ClearBeforeFill = True
        '
        'CanInTableAdapter
        '
        Me.CanInTableAdapter.ClearBeforeFill = True
        '
        'ChargesTaxTableAdapter
        '
        Me.ChargesTaxTableAdapter.ClearBeforeFill = True
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'VehicleItem2TableAdapter
        '
        Me.VehicleItem2TableAdapter.ClearBeforeFill = True
        '
        'RefulOptionTableAdapter
        '
        Me.RefulOptionTableAdapter.ClearBeforeFill = True
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'FueLevelTableAdapter
        '
        Me.FueLevelTableAdapter.ClearBeforeFill = True
        '
        'FueLevel1TableAdapter
        '
        Me.FueLevel1TableAdapter.ClearBeforeFill = True
        '
        'frmAgreementPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 530)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmAgreementPrint"
        Me.ShowIcon = False
        Me.Text = "打印"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eCar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CanInBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargesTaxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehicleItem2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefulOptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FueLevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FueLevel1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents AgreementBindingSource As BindingSource
    Friend WithEvents eCar2011DataSet As eCar2011DataSet
    Friend WithEvents CanInBindingSource As BindingSource
    Friend WithEvents ChargesTaxBindingSource As BindingSource
    Friend WithEvents PaymentBindingSource As BindingSource
    Friend WithEvents VehicleItem2BindingSource As BindingSource
    Friend WithEvents RefulOptionBindingSource As BindingSource
    Friend WithEvents DataTable1BindingSource As BindingSource
    Friend WithEvents FueLevelBindingSource As BindingSource
    Friend WithEvents DataSet1 As DataSet1
    Friend WithEvents FueLevel1BindingSource As BindingSource
    Friend WithEvents AgreementTableAdapter As eCar2011DataSetTableAdapters.AgreementTableAdapter
    Friend WithEvents CanInTableAdapter As eCar2011DataSetTableAdapters.CanInTableAdapter
    Friend WithEvents ChargesTaxTableAdapter As eCar2011DataSetTableAdapters.ChargesTaxTableAdapter
    Friend WithEvents PaymentTableAdapter As eCar2011DataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents VehicleItem2TableAdapter As eCar2011DataSetTableAdapters.VehicleItem2TableAdapter
    Friend WithEvents RefulOptionTableAdapter As eCar2011DataSetTableAdapters.RefulOptionTableAdapter
    Friend WithEvents DataTable1TableAdapter As eCar2011DataSetTableAdapters.DataTable1TableAdapter
    Friend WithEvents FueLevelTableAdapter As DataSet1TableAdapters.FueLevelTableAdapter
    Friend WithEvents FueLevel1TableAdapter As DataSet1TableAdapters.FueLevel1TableAdapter
End Class
