' Stand-in for System.Data.OleDb.OleDbCommand, over System.Data.SqlClient. Each ? marker becomes a
' positional parameter @p0, @p1... in order. Like the OLE DB provider, it runs a command on a second
' connection while a reader is still open on the first.
Imports System.Data.SqlClient
Imports System.Text

Namespace Global.System.Data.OleDb
    Public Class OleDbCommand
        Implements IDisposable
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' Dispose does nothing in this stub, unlike the real OleDbCommand, which releases the
        ''' command's resources.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Dim own As Boolean
            Dim cmd As SqlCommand = ToSql(own)
            Dim r As New OleDbDataReader(cmd.ExecuteReader(If(own, CommandBehavior.CloseConnection, CommandBehavior.Default)))
            If Not own Then Connection.ActiveReader = r
            Return r
        End Function

        Public Function ExecuteNonQuery() As Integer
            Dim own As Boolean
            Dim cmd As SqlCommand = ToSql(own)
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                If own Then cmd.Connection.Close()
            End Try
        End Function

        Public Function ExecuteScalar() As Object
            Dim own As Boolean
            Dim cmd As SqlCommand = ToSql(own)
            Try
                Return cmd.ExecuteScalar()
            Finally
                If own Then cmd.Connection.Close()
            End Try
        End Function

        ''' <summary>The SqlClient command; own tells that it runs on a connection of its own.</summary>
        Private Function ToSql(ByRef own As Boolean) As SqlCommand
            ' If Connection was never set, this line throws a NullReferenceException, unlike the
            ' real OleDbCommand, which throws InvalidOperationException when its Connection is not
            ' initialized.
            Dim con As SqlConnection = Connection.Sql
            own = False
            Dim active As OleDbDataReader = Connection.ActiveReader
            If active IsNot Nothing AndAlso Not active.IsClosed Then
                If active.Exhausted Then
                    active.Close()
                Else
                    own = True
                    con = New SqlConnection(Connection.SqlConnectionString)
                    con.Open()
                End If
            End If
            Dim cmd As New SqlCommand(CommandText, con) With {.CommandType = CommandType}
            If CommandType = CommandType.Text Then
                Dim count As Integer
                cmd.CommandText = Positional(CommandText, count)
                For i As Integer = 0 To count - 1
                    cmd.Parameters.AddWithValue("@p" & i, If(Parameters.ByIndex(i).Value, DBNull.Value))
                Next
            Else
                For i As Integer = 0 To Parameters.Count - 1
                    cmd.Parameters.AddWithValue(Parameters.ByIndex(i).ParameterName, If(Parameters.ByIndex(i).Value, DBNull.Value))
                Next
            End If
            Return cmd
        End Function

        ''' <summary>The text with each ? outside quotes, brackets and comments numbered @p0, @p1...</summary>
        Private Shared Function Positional(text As String, ByRef count As Integer) As String
            Dim sb As New StringBuilder
            count = 0
            Dim i As Integer = 0
            While i < text.Length
                Dim c As Char = text(i)
                Dim close As String = Nothing
                If c = "'"c Then
                    close = "'"
                ElseIf c = "["c Then
                    close = "]"
                ElseIf c = """"c Then
                    close = """"
                ElseIf c = "-"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = "-"c Then
                    close = vbLf
                ElseIf c = "/"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = "*"c Then
                    close = "*/"
                End If
                If close IsNot Nothing Then
                    Dim e As Integer = text.IndexOf(close, i + 1, StringComparison.Ordinal)
                    Dim stop_ As Integer = If(e < 0, text.Length, e + close.Length)
                    sb.Append(text, i, stop_ - i)
                    i = stop_
                ElseIf c = "?"c Then
                    sb.Append("@p").Append(count)
                    count += 1
                    i += 1
                Else
                    sb.Append(c)
                    i += 1
                End If
            End While
            Return sb.ToString()
        End Function
    End Class
End Namespace
