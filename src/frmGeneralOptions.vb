''' <summary>
''' Edits the GeneralOptions table through a binding source: it is filled on open, and Button1
''' writes the changes back, reporting success or the exception's message.
''' </summary>
Public Class frmGeneralOptions

    Private Sub frmGeneralOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.GeneralOptionsTableAdapter.Fill(Me.ECar2011DataSet.GeneralOptions)
        Me.GeneralOptionsTableAdapter.Connection.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.Validate()
            ' Validate and EndEdit push the edit still in the focused control into the row, so
            ' Update sees it.
            Me.GeneralOptionsBindingSource.EndEdit()
            Me.GeneralOptionsTableAdapter.Update(Me.ECar2011DataSet.GeneralOptions)
            MsgBox("设置成功.", vbExclamation, "Message ")
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Message")
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frmGeneralOptions_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
