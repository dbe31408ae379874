' Stand-in for SQL Server: the database itself, one SQLite file through Mono.Data.Sqlite. On an empty
' file it first runs the schema script. Each statement is translated (TSql) and run; results come back
' typed by the schema's declared types (TypeMap).
Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>What one statement gave: a result set, a row count, or an error.</summary>
Friend Class Outcome
    Public Names As List(Of String)
    Public Types As List(Of ColType)
    Public Rows As List(Of Object())
    Public Count As Long = -1
    ''' <summary>TDS CurCmd: &HC1 SELECT, &HC3 INSERT, &HC4 DELETE, &HC5 UPDATE.</summary>
    Public CurCmd As UShort
    Public [Error] As String
End Class

Friend Class Store
    ''' <summary>Serialises SQLite access; a client in a transaction holds it until commit or rollback.</summary>
    Public ReadOnly Gate As New Object
    Private ReadOnly Con As SqliteConnection
    Private ReadOnly TextColumns As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(dbPath As String, schemaPath As String)
        Functions.Register()
        Con = New SqliteConnection("Data Source=" & dbPath & ";Version=3")
        Con.Open()
        If CLng(Scalar("SELECT count(*) FROM sqlite_master WHERE type = 'table'")) = 0 Then
            Exec("BEGIN")
            For Each o In Run(File.ReadAllText(schemaPath), Nothing)
                If o.Error IsNot Nothing Then
                    Exec("ROLLBACK")
                    Throw New InvalidDataException(schemaPath & ": " & o.Error)
                End If
            Next
            Exec("COMMIT")
        End If
        LoadColumns()
    End Sub

    Public Sub Exec(sql As String)
        Using cmd As New SqliteCommand(sql, Con)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Scalar(sql As String) As Object
        Using cmd As New SqliteCommand(sql, Con)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Names of the columns declared as text, which decide whether + joins strings.</summary>
    Private Sub LoadColumns()
        TextColumns.Clear()
        Dim tables As New List(Of String)
        Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type IN ('table', 'view')", Con)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    tables.Add(r.GetString(0))
                End While
            End Using
        End Using
        For Each t In tables
            Using cmd As New SqliteCommand("PRAGMA table_info([" & t & "])", Con)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        If TypeMap.KindOf(Convert.ToString(r("type"))) = ColKind.Text Then TextColumns.Add(Convert.ToString(r("name")))
                    End While
                End Using
            End Using
        Next
    End Sub

    ''' <summary>Runs a batch; params maps "@name" to its value. Stops at the first error.</summary>
    Public Function Run(sql As String, params As Dictionary(Of String, Object)) As List(Of Outcome)
        Dim outs As New List(Of Outcome)
        Dim isText As Func(Of Tok, Boolean) =
            Function(t)
                If t.Kind = TokKind.Param Then Return params IsNot Nothing AndAlso params.ContainsKey(t.Text) AndAlso TypeOf params(t.Text) Is String
                Return TextColumns.Contains(t.Name)
            End Function
        For Each st In TSql.SplitStatements(TSql.Tokenize(sql))
            Dim first As String = TSql.FirstWord(st)
            If first = "SET" Then Continue For
            Dim o As New Outcome
            Try
                If first = "CREATE" AndAlso st.Exists(Function(x) x.Is_("TABLE")) Then
                    For Each s In TSql.CreateTable(st)
                        Exec(s)
                    Next
                    LoadColumns()
                Else
                    Dim names As List(Of String) = TSql.ParamNames(st)
                    Using cmd As New SqliteCommand(TSql.Translate(st, isText), Con)
                        For Each n In names
                            If params Is Nothing OrElse Not params.ContainsKey(n) Then Throw New SqliteException("Must declare the scalar variable """ & n & """.")
                            cmd.Parameters.Add(New SqliteParameter(n, ToSqlite(params(n))))
                        Next
                        Select Case first
                            Case "SELECT", "WITH"
                                Query(cmd, o)
                            Case "INSERT", "UPDATE", "DELETE"
                                o.Count = cmd.ExecuteNonQuery()
                                o.CurCmd = If(first = "INSERT", &HC3US, If(first = "DELETE", &HC4US, &HC5US))
                            Case Else
                                cmd.ExecuteNonQuery()
                                LoadColumns()
                        End Select
                    End Using
                End If
            Catch ex As SqliteException
                ' Mono words it as the error code's text ("SQLite error", or "Abort due to constraint
                ' violation" for a trigger's RAISE) & newline & SQLite's own message.
                o.Error = ex.Message.Substring(ex.Message.IndexOf(vbLf) + 1)
            End Try
            outs.Add(o)
            If o.Error IsNot Nothing Then Exit For
        Next
        Return outs
    End Function

    Private Sub Query(cmd As SqliteCommand, o As Outcome)
        o.CurCmd = &HC1US
        o.Names = New List(Of String)
        o.Types = New List(Of ColType)
        o.Rows = New List(Of Object())
        Using r = cmd.ExecuteReader()
            Dim decls As New List(Of String)
            For i As Integer = 0 To r.FieldCount - 1
                ' SQL Server leaves a column without an alias unnamed; SQLite names it by its text.
                Dim name As String = r.GetName(i)
                o.Names.Add(If(name.IndexOfAny({"("c, " "c, "'"c}) >= 0, "", name))
                decls.Add(r.GetDataTypeName(i))
            Next
            While r.Read()
                Dim row(r.FieldCount - 1) As Object
                For i As Integer = 0 To r.FieldCount - 1
                    row(i) = Cell(r, i)
                Next
                o.Rows.Add(row)
            End While
            For i As Integer = 0 To decls.Count - 1
                o.Types.Add(If(String.IsNullOrEmpty(decls(i)), TypeMap.Infer(o.Rows, i), TypeMap.TypeOf_(decls(i))))
            Next
        End Using
        For Each row In o.Rows
            For i As Integer = 0 To row.Length - 1
                row(i) = TypeMap.Coerce(o.Types(i), row(i))
            Next
        Next
    End Sub

    ''' <summary>A cell as Mono.Data.Sqlite reads it for its declared type, or as text where that fails.</summary>
    Private Shared Function Cell(r As SqliteDataReader, i As Integer) As Object
        Try
            Return r.GetValue(i)
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
            Try
                Return r.GetString(i)
            Catch ex2 As InvalidCastException
                Return DBNull.Value
            End Try
        End Try
    End Function

    ''' <summary>A parameter value as SQLite keeps it: dates as sortable text, bit as 0/1, decimals as reals.</summary>
    Private Shared Function ToSqlite(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is Date Then Return TypeMap.DateText(CDate(v))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        If TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is Guid Then Return v.ToString()
        Return v
    End Function
End Class
