''' <summary>
''' Loads the dataset's Agreement4 table through its table adapter when the form opens, and disposes
''' the form as it closes.
''' </summary>
Public Class frmBookingSummary

    Private Sub frmBookingSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Agreement4TableAdapter.Fill(Me.ECar2011DataSet1.Agreement4)
        ' Closes the adapter's connection so it stays closed once the table is filled.
        Me.Agreement4TableAdapter.Connection.Close()
    End Sub

    Private Sub frmBookingSummary_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MyBase.Dispose()
    End Sub

End Class
