' Stand-in for System.Data.OleDb.OleDbDataReader, over a SqlDataReader.
Imports System.Data.SqlClient

Namespace Global.System.Data.OleDb
    Public Class OleDbDataReader
        Implements IDisposable
        Private ReadOnly R As SqlDataReader
        ''' <summary>Read has returned False, so the reader can be closed for the next command.</summary>
        Friend Exhausted As Boolean

        Friend Sub New(r As SqlDataReader)
            Me.R = r
        End Sub

        Public Function Read() As Boolean
            Dim more As Boolean = R.Read()
            ' Unlike the real OleDbDataReader, Read here also records, through Exhausted, the
            ' first time it returns False.
            If Not more Then Exhausted = True
            Return more
        End Function

        Public Function GetValue(ordinal As Integer) As Object
            Return R.GetValue(ordinal)
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return R(name)
            End Get
        End Property

        Public Function IsDBNull(ordinal As Integer) As Boolean
            Return R.IsDBNull(ordinal)
        End Function

        Public Sub Close()
            R.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            R.Close()
        End Sub

        Friend ReadOnly Property IsClosed As Boolean
            Get
                Return R.IsClosed
            End Get
        End Property
    End Class
End Namespace
