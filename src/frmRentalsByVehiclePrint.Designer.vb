<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRentalsByVehiclePrint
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Agreement1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New eCar2011.DataSet1()
        Me.Agreement2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Agreement3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Agreement4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Agreement1TableAdapter = New eCar2011.DataSet1TableAdapters.Agreement1TableAdapter()
        Me.Agreement2TableAdapter = New eCar2011.DataSet1TableAdapters.Agreement2TableAdapter()
        Me.Agreement3TableAdapter = New eCar2011.DataSet1TableAdapters.Agreement3TableAdapter()
        Me.Agreement4TableAdapter = New eCar2011.DataSet1TableAdapters.Agreement4TableAdapter()
        CType(Me.Agreement1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agreement2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agreement3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Agreement4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Agreement1BindingSource
        '
        Me.Agreement1BindingSource.DataMember = "Agreement1"
        Me.Agreement1BindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Agreement2BindingSource
        '
        Me.Agreement2BindingSource.DataMember = "Agreement2"
        Me.Agreement2BindingSource.DataSource = Me.DataSet1
        '
        'Agreement3BindingSource
        '
        Me.Agreement3BindingSource.DataMember = "Agreement3"
        Me.Agreement3BindingSource.DataSource = Me.DataSet1
        '
        'Agreement4BindingSource
        '
        Me.Agreement4BindingSource.DataMember = "Agreement4"
        Me.Agreement4BindingSource.DataSource = Me.DataSet1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.RadioButton2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.RadioButton1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1274, 861)
        Me.SplitContainer1.SplitterDistance = 56
        Me.SplitContainer1.SplitterWidth = 6
        Me.SplitContainer1.TabIndex = 0
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(461, 17)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(124, 23)
        Me.DateTimePicker2.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(399, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "截至时间"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(267, 18)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(124, 23)
        Me.DateTimePicker1.TabIndex = 7
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(190, 20)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(74, 21)
        Me.RadioButton2.TabIndex = 6
        Me.RadioButton2.Text = "开始时间"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(24, 22)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton1.TabIndex = 5
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "全部"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Agreement1BindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.Agreement2BindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.Agreement3BindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.Agreement4BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "eCar2011.RepRentalsByVehicle.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(1274, 799)
        Me.ReportViewer1.TabIndex = 0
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
        'frmRentalsByVehiclePrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1274, 861)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Name = "frmRentalsByVehiclePrint"
        Me.ShowIcon = False
        Me.Text = "打印"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Agreement1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agreement2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agreement3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Agreement4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Agreement1BindingSource As BindingSource
    Friend WithEvents DataSet1 As DataSet1
    Friend WithEvents Agreement2BindingSource As BindingSource
    Friend WithEvents Agreement3BindingSource As BindingSource
    Friend WithEvents Agreement4BindingSource As BindingSource
    Friend WithEvents Agreement1TableAdapter As DataSet1TableAdapters.Agreement1TableAdapter
    Friend WithEvents Agreement2TableAdapter As DataSet1TableAdapters.Agreement2TableAdapter
    Friend WithEvents Agreement3TableAdapter As DataSet1TableAdapters.Agreement3TableAdapter
    Friend WithEvents Agreement4TableAdapter As DataSet1TableAdapters.Agreement4TableAdapter
End Class
