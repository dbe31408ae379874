<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDBPrint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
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
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.VehicleItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dashboard = New eCar2011.Dashboard()
        Me.AgreementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Agreement1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Agreement2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Agreement3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Agreement4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Agreement5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Agreement6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.VehicleItemTableAdapter = New eCar2011.DashboardTableAdapters.VehicleItemTableAdapter()
        Me.AgreementTableAdapter = New eCar2011.DashboardTableAdapters.AgreementTableAdapter()
        Me.DataTable1TableAdapter = New eCar2011.DashboardTableAdapters.DataTable1TableAdapter()
        Me.Agreement1TableAdapter = New eCar2011.DashboardTableAdapters.Agreement1TableAdapter()
        Me.Agreement2TableAdapter = New eCar2011.DashboardTableAdapters.Agreement2TableAdapter()
        Me.Agreement3TableAdapter = New eCar2011.DashboardTableAdapters.Agreement3TableAdapter()
        Me.Agreement4TableAdapter = New eCar2011.DashboardTableAdapters.Agreement4TableAdapter()
        Me.Agreement5TableAdapter = New eCar2011.DashboardTableAdapters.Agreement5TableAdapter()
        Me.DataTable2TableAdapter = New eCar2011.DashboardTableAdapters.DataTable2TableAdapter()
        Me.DataTable3TableAdapter = New eCar2011.DashboardTableAdapters.DataTable3TableAdapter()
        Me.DataTable4TableAdapter = New eCar2011.DashboardTableAdapters.DataTable4TableAdapter()
        Me.Agreement6TableAdapter = New eCar2011.DashboardTableAdapters.Agreement6TableAdapter()
        CType(Me.VehicleItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dashboard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agreement1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agreement2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agreement3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agreement4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agreement5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agreement6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VehicleItemBindingSource
        '
        Me.VehicleItemBindingSource.DataMember = "VehicleItem"
        Me.VehicleItemBindingSource.DataSource = Me.Dashboard
        '
        'Dashboard
        '
        Me.Dashboard.DataSetName = "Dashboard"
        Me.Dashboard.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AgreementBindingSource
        '
        Me.AgreementBindingSource.DataMember = "Agreement"
        Me.AgreementBindingSource.DataSource = Me.Dashboard
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.Dashboard
        '
        'Agreement1BindingSource
        '
        Me.Agreement1BindingSource.DataMember = "Agreement1"
        Me.Agreement1BindingSource.DataSource = Me.Dashboard
        '
        'Agreement2BindingSource
        '
        Me.Agreement2BindingSource.DataMember = "Agreement2"
        Me.Agreement2BindingSource.DataSource = Me.Dashboard
        '
        'Agreement3BindingSource
        '
        Me.Agreement3BindingSource.DataMember = "Agreement3"
        Me.Agreement3BindingSource.DataSource = Me.Dashboard
        '
        'Agreement4BindingSource
        '
        Me.Agreement4BindingSource.DataMember = "Agreement4"
        Me.Agreement4BindingSource.DataSource = Me.Dashboard
        '
        'Agreement5BindingSource
        '
        Me.Agreement5BindingSource.DataMember = "Agreement5"
        Me.Agreement5BindingSource.DataSource = Me.Dashboard
        '
        'DataTable2BindingSource
        '
        Me.DataTable2BindingSource.DataMember = "DataTable2"
        Me.DataTable2BindingSource.DataSource = Me.Dashboard
        '
        'DataTable3BindingSource
        '
        Me.DataTable3BindingSource.DataMember = "DataTable3"
        Me.DataTable3BindingSource.DataSource = Me.Dashboard
        '
        'DataTable4BindingSource
        '
        Me.DataTable4BindingSource.DataMember = "DataTable4"
        Me.DataTable4BindingSource.DataSource = Me.Dashboard
        '
        'Agreement6BindingSource
        '
        Me.Agreement6BindingSource.DataMember = "Agreement6"
        Me.Agreement6BindingSource.DataSource = Me.Dashboard
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.VehicleItemBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.AgreementBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.DataTable1BindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.Agreement1BindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.Agreement2BindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.Agreement3BindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.Agreement4BindingSource
        ReportDataSource8.Name = "DataSet8"
        ReportDataSource8.Value = Me.Agreement5BindingSource
        ReportDataSource9.Name = "DataSet9"
        ReportDataSource9.Value = Me.DataTable2BindingSource
        ReportDataSource10.Name = "DataSet10"
        ReportDataSource10.Value = Me.DataTable3BindingSource
        ReportDataSource11.Name = "DataSet11"
        ReportDataSource11.Value = Me.DataTable4BindingSource
        ReportDataSource12.Name = "DataSet12"
        ReportDataSource12.Value = Me.Agreement6BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "eCar2011.RepDB.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(958, 523)
        Me.ReportViewer1.TabIndex = 0
        '
        'VehicleItemTableAdapter
        '
        Me.VehicleItemTableAdapter.ClearBeforeFill = True
        '
        'AgreementTableAdapter
        '
        Me.AgreementTableAdapter.ClearBeforeFill = True
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'Agreement1TableAdapter
        '
        Me.Agreement1TableAdapter.ClearBeforeFill = True
        '
        'Agreement2TableAdapter
        '
        Me.Agreement2TableAdapter.ClearBeforeFill = True
        '
        'Agreement3TableAdapter
        '
        Me.Agreement3TableAdapter.ClearBeforeFill = True
        '
        'Agreement4TableAdapter
        '
        Me.Agreement4TableAdapter.ClearBeforeFill = True
        '
        'Agreement5TableAdapter
        '
        Me.Agreement5TableAdapter.ClearBeforeFill = True
        '
        'DataTable2TableAdapter
        '
        Me.DataTable2TableAdapter.ClearBeforeFill = True
        '
        'DataTable3TableAdapter
        '
        Me.DataTable3TableAdapter.ClearBeforeFill = True
        '
        'DataTable4TableAdapter
        '
        Me.DataTable4TableAdapter.ClearBeforeFill = True
        '
        'Agreement6TableAdapter
        '
        Me.Agreement6TableAdapter.ClearBeforeFill = True
        '
        'frmDBPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(958, 523)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmDBPrint"
        Me.ShowIcon = False
        Me.Text = "打印"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.VehicleItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dashboard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgreementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agreement1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agreement2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agreement3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agreement4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agreement5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agreement6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents VehicleItemBindingSource As BindingSource
    Friend WithEvents Dashboard As Dashboard
    Friend WithEvents AgreementBindingSource As BindingSource
    Friend WithEvents DataTable1BindingSource As BindingSource
    Friend WithEvents Agreement1BindingSource As BindingSource
    Friend WithEvents Agreement2BindingSource As BindingSource
    Friend WithEvents Agreement3BindingSource As BindingSource
    Friend WithEvents Agreement4BindingSource As BindingSource
    Friend WithEvents Agreement5BindingSource As BindingSource
    Friend WithEvents DataTable2BindingSource As BindingSource
    Friend WithEvents DataTable3BindingSource As BindingSource
    Friend WithEvents DataTable4BindingSource As BindingSource
    Friend WithEvents Agreement6BindingSource As BindingSource
    Friend WithEvents VehicleItemTableAdapter As DashboardTableAdapters.VehicleItemTableAdapter
    Friend WithEvents AgreementTableAdapter As DashboardTableAdapters.AgreementTableAdapter
    Friend WithEvents DataTable1TableAdapter As DashboardTableAdapters.DataTable1TableAdapter
    Friend WithEvents Agreement1TableAdapter As DashboardTableAdapters.Agreement1TableAdapter
    Friend WithEvents Agreement2TableAdapter As DashboardTableAdapters.Agreement2TableAdapter
    Friend WithEvents Agreement3TableAdapter As DashboardTableAdapters.Agreement3TableAdapter
    Friend WithEvents Agreement4TableAdapter As DashboardTableAdapters.Agreement4TableAdapter
    Friend WithEvents Agreement5TableAdapter As DashboardTableAdapters.Agreement5TableAdapter
    Friend WithEvents DataTable2TableAdapter As DashboardTableAdapters.DataTable2TableAdapter
    Friend WithEvents DataTable3TableAdapter As DashboardTableAdapters.DataTable3TableAdapter
    Friend WithEvents DataTable4TableAdapter As DashboardTableAdapters.DataTable4TableAdapter
    Friend WithEvents Agreement6TableAdapter As DashboardTableAdapters.Agreement6TableAdapter
End Class
