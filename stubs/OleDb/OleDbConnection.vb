' Stand-in for System.Data.OleDb.OleDbConnection (the SQLOLEDB provider): Mono's OleDb is not
' implemented, so this hands on to System.Data.SqlClient. It drops Provider= from the connection string.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Implements IDisposable
        Private _connectionString As String
        Friend SqlConnectionString As String
        Friend Sql As SqlConnection
        ''' <summary>The last reader opened on this connection, which SqlClient lets run one at a time.</summary>
        Friend ActiveReader As OleDbDataReader

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
                SqlConnectionString = Regex.Replace(value, "(^|;)\s*Provider\s*=[^;]*;?", "$1", RegexOptions.IgnoreCase)
                Sql = New SqlConnection(SqlConnectionString)
            End Set
        End Property

        Public Sub Open()
            Sql.Open()
        End Sub

        Public Sub Close()
            Sql.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sql.Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class
End Namespace
