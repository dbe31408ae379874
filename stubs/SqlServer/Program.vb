' Stand-in for SQL Server: eCar2011 talks to SQL Server; here this small program answers in its place.
' It listens on 127.0.0.1 and speaks the part of TDS 7.4 that Mono's System.Data.SqlClient uses, and
' hands each statement to SQLite (Mono.Data.Sqlite) on one database file. On an empty file it first
' runs the schema, src/eCar2011.sql.
'   mono SqlServer.exe [port (1433)] [database file (eCar2011.db)] [schema file (src/eCar2011.sql)]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args() As String) As Integer
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim dbPath As String = If(args.Length > 1, args(1), "eCar2011.db")
        Dim schemaPath As String = If(args.Length > 2, args(2), FindSchema())
        Dim db As Store
        Try
            db = New Store(Path.GetFullPath(dbPath), schemaPath)
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is Mono.Data.Sqlite.SqliteException
            Console.Error.WriteLine("SqlServer stand-in: " & ex.Message)
            Return 1
        End Try
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SqlServer stand-in listening on 127.0.0.1," & port & ", database " & Path.GetFullPath(dbPath))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim t As New Thread(AddressOf New Session(client, db).Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Function

    ''' <summary>src/eCar2011.sql in the first folder upward from here (or from this program) that has one.</summary>
    Private Function FindSchema() As String
        For Each start In {Directory.GetCurrentDirectory(), AppDomain.CurrentDomain.BaseDirectory}
            Dim d As DirectoryInfo = New DirectoryInfo(start)
            While d IsNot Nothing
                Dim f As String = Path.Combine(d.FullName, "src", "eCar2011.sql")
                If File.Exists(f) Then Return f
                d = d.Parent
            End While
        Next
        Return Path.Combine("src", "eCar2011.sql")
    End Function
End Module
