''' <summary>
''' Enables visual styles, then runs the message loop with frmLogin as the main form.
''' </summary>
Module Program
    <STAThread()>
    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(frmLogin)
    End Sub

End Module
