' Loads the Agreement2 table into the form's dataset when the form opens, and disposes the form
' once closing begins.
Imports System.ComponentModel

Public Class frmReturnSummary

    Private Sub frmReturnSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Agreement2TableAdapter.Fill(Me.ECar2011DataSet.Agreement2)
        Agreement2TableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' CancelEventArgs comes from System.ComponentModel, which is why that namespace is imported.
    ''' </summary>
    Private Sub frmReturnSummary_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        Dispose()
    End Sub

End Class
