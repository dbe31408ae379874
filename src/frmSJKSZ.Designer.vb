<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSJKSZ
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
        Me.TBCopy = New System.Windows.Forms.TextBox()
        Me.TBCompany = New System.Windows.Forms.TextBox()
        Me.TBComUrl = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TBCopy
        '
        Me.TBCopy.Location = New System.Drawing.Point(60, 22)
        Me.TBCopy.Name = "TBCopy"
        Me.TBCopy.Size = New System.Drawing.Size(100, 21)
        Me.TBCopy.TabIndex = 0
        '
        'TBCompany
        '
        Me.TBCompany.Location = New System.Drawing.Point(60, 100)
        Me.TBCompany.Name = "TBCompany"
        Me.TBCompany.Size = New System.Drawing.Size(100, 21)
        Me.TBCompany.TabIndex = 1
        '
        'TBComUrl
        '
        Me.TBComUrl.Location = New System.Drawing.Point(149, 214)
        Me.TBComUrl.Name = "TBComUrl"
        Me.TBComUrl.Size = New System.Drawing.Size(100, 21)
        Me.TBComUrl.TabIndex = 2
        '
        'frmSJKSZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TBComUrl)
        Me.Controls.Add(Me.TBCompany)
        Me.Controls.Add(Me.TBCopy)
        Me.Name = "frmSJKSZ"
        Me.Text = "数据库设置"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TBCopy As System.Windows.Forms.TextBox
    Friend WithEvents TBCompany As System.Windows.Forms.TextBox
    Friend WithEvents TBComUrl As System.Windows.Forms.TextBox
End Class
