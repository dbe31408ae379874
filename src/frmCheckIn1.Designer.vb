<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckIn1
    Inherits eCar2011.frmCheckIn

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmCheckIn1
        '
        Me.Name = "frmCheckIn1"
        Me.Text = "车辆归还"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
