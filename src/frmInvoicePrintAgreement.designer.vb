<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoicePrintAgreement
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Visual Basic Formdesigner benötigt die folgende Prozedur.
    'Die Prozedur kann mit dem Visual Basic Formdesigner bearbeitet werden.
    'Die Bearbeitung mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.CanInBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.eCar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.CanInTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.CanInTableAdapter()
        Me.InvoiceTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.InvoiceTableAdapter()
        Me.PaymentTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.PaymentTableAdapter()
        CType(Me.CanInBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eCar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CanInBindingSource
        '
        Me.CanInBindingSource.DataMember = "CanIn"
        Me.CanInBindingSource.DataSource = Me.eCar2011DataSet
        '
        'eCar2011DataSet
        '
        Me.eCar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.eCar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.eCar2011DataSet
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "Payment"
        Me.PaymentBindingSource.DataSource = Me.eCar2011DataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CanInBindingSource
        ReportDataSource2.Name = "DataSet3"
        ReportDataSource2.Value = Me.InvoiceBindingSource
        ReportDataSource3.Name = "DataSet2"
        ReportDataSource3.Value = Me.PaymentBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "eCar2011.RepInvoice.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(800, 488)
        Me.ReportViewer1.TabIndex = 0
        '
        'CanInTableAdapter
        '
        Me.CanInTableAdapter.ClearBeforeFill = True
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'frmInvoicePrintAgreement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 488)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmInvoicePrintAgreement"
        Me.ShowIcon = False
        Me.Text = "打印"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CanInBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eCar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CanInBindingSource As BindingSource
    Friend WithEvents eCar2011DataSet As eCar2011.eCar2011DataSet
    Friend WithEvents InvoiceBindingSource As BindingSource
    Friend WithEvents PaymentBindingSource As BindingSource
    Friend WithEvents CanInTableAdapter As eCar2011.eCar2011DataSetTableAdapters.CanInTableAdapter
    Friend WithEvents InvoiceTableAdapter As eCar2011.eCar2011DataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents PaymentTableAdapter As eCar2011.eCar2011DataSetTableAdapters.PaymentTableAdapter
End Class
