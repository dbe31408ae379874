''' <summary>
''' Refills the YCD table whenever the number box text changes, then closes the adapter's connection
''' after each fill.
''' </summary>
Public Class frmYanCheDan1

    Private Sub BHTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        ' This runs on every keystroke, so partially typed numbers are queried too.
        YcdTableAdapter1.FillByHTBH(ECar2011DataSet1.YCD, BHTextBox.Text)
        YcdTableAdapter1.Connection.Close()
    End Sub

    Private Sub frmYanCheDan1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
