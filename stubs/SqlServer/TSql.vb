' Stand-in for SQL Server: turns the T-SQL that eCar2011 sends into SQLite's dialect.
' Only what the program sends is handled: [brackets] (SQLite reads them), dbo. names, N'' literals,
' DELETE without FROM, the column name Limit, DATEPART/DATENAME(part, d), YEAR/MONTH/DAY(d), + between
' strings, and in the schema script CREATE TABLE with T-SQL types and IDENTITY columns. CREATE VIEW
' goes to SQLite as it is; a view's columns carry the declared types of the columns they name.
Imports System.Text

Friend Enum TokKind
    Space
    Word
    Quoted
    Str
    Num
    Param
    Sym
End Enum

Friend Class Tok
    Public Kind As TokKind
    Public Text As String

    Public Sub New(kind As TokKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    Public ReadOnly Property Up As String
        Get
            Return Text.ToUpperInvariant()
        End Get
    End Property

    ''' <summary>The name without [ ] or " ".</summary>
    Public ReadOnly Property Name As String
        Get
            If Kind = TokKind.Quoted Then Return Text.Substring(1, Text.Length - 2)
            Return Text
        End Get
    End Property

    Public Function Is_(s As String) As Boolean
        Return (Kind = TokKind.Word OrElse Kind = TokKind.Sym) AndAlso String.Equals(Text, s, StringComparison.OrdinalIgnoreCase)
    End Function
End Class

Friend Module TSql

    Public Function Tokenize(s As String) As List(Of Tok)
        Dim list As New List(Of Tok)
        Dim i As Integer = 0
        While i < s.Length
            Dim c As Char = s(i)
            Dim start As Integer = i
            If Char.IsWhiteSpace(c) Then
                While i < s.Length AndAlso Char.IsWhiteSpace(s(i))
                    i += 1
                End While
                list.Add(New Tok(TokKind.Space, s.Substring(start, i - start)))
            ElseIf c = "-"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "-"c Then
                While i < s.Length AndAlso s(i) <> ControlChars.Lf
                    i += 1
                End While
                list.Add(New Tok(TokKind.Space, " "))
            ElseIf c = "/"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "*"c Then
                Dim e As Integer = s.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, s.Length, e + 2)
                list.Add(New Tok(TokKind.Space, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < s.Length AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1 : start = i
                i += 1
                While i < s.Length
                    If s(i) = "'"c Then
                        If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then
                            i += 2
                            Continue While
                        End If
                        i += 1
                        Exit While
                    End If
                    i += 1
                End While
                list.Add(New Tok(TokKind.Str, s.Substring(start, i - start)))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close As Char = If(c = "["c, "]"c, """"c)
                i += 1
                ' A ] closes the name at once; SQL Server reads ]] inside brackets as one ] in the
                ' name.
                While i < s.Length AndAlso s(i) <> close
                    i += 1
                End While
                i = Math.Min(i + 1, s.Length)
                list.Add(New Tok(TokKind.Quoted, s.Substring(start, i - start)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                While i < s.Length AndAlso (Char.IsLetterOrDigit(s(i)) OrElse s(i) = "_"c OrElse s(i) = "#"c OrElse s(i) = "$"c)
                    i += 1
                End While
                list.Add(New Tok(TokKind.Word, s.Substring(start, i - start)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                While i < s.Length AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c)
                    i += 1
                End While
                list.Add(New Tok(TokKind.Num, s.Substring(start, i - start)))
            ElseIf c = "@"c Then
                i += 1
                While i < s.Length AndAlso (Char.IsLetterOrDigit(s(i)) OrElse s(i) = "_"c OrElse s(i) = "@"c)
                    i += 1
                End While
                list.Add(New Tok(TokKind.Param, s.Substring(start, i - start)))
            Else
                Dim two As String = If(i + 1 < s.Length, s.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" Then
                    i += 2
                Else
                    i += 1
                End If
                list.Add(New Tok(TokKind.Sym, s.Substring(start, i - start)))
            End If
        End While
        Return list
    End Function

    ''' <summary>Splits a token list at ; (T-SQL's statement separator) and at GO lines.</summary>
    Public Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        For i As Integer = 0 To toks.Count - 1
            Dim t As Tok = toks(i)
            ' GO on its own line ends a statement here; SQL Server itself does not know GO, which
            ' only client tools treat as a batch separator.
            Dim isGo As Boolean = t.Is_("GO") AndAlso (i = 0 OrElse toks(i - 1).Kind = TokKind.Space AndAlso toks(i - 1).Text.Contains(vbLf)) AndAlso
                                  (i = toks.Count - 1 OrElse toks(i + 1).Kind = TokKind.Space AndAlso toks(i + 1).Text.Contains(vbLf))
            If t.Is_(";") OrElse isGo Then
                If cur.Exists(Function(x) x.Kind <> TokKind.Space) Then result.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(t)
            End If
        Next
        If cur.Exists(Function(x) x.Kind <> TokKind.Space) Then result.Add(cur)
        Return result
    End Function

    Public Function FirstWord(st As List(Of Tok)) As String
        Dim i As Integer = NextSig(st, -1)
        Return If(i < 0, "", st(i).Up)
    End Function

    Private Function NextSig(st As List(Of Tok), i As Integer) As Integer
        For j As Integer = i + 1 To st.Count - 1
            If st(j).Kind <> TokKind.Space AndAlso st(j).Text <> "" Then Return j
        Next
        Return -1
    End Function

    Private Function PrevSig(st As List(Of Tok), i As Integer) As Integer
        For j As Integer = i - 1 To 0 Step -1
            If st(j).Kind <> TokKind.Space AndAlso st(j).Text <> "" Then Return j
        Next
        Return -1
    End Function

    Private Function MatchingClose(st As List(Of Tok), open As Integer) As Integer
        Dim depth As Integer = 0
        For j As Integer = open To st.Count - 1
            If st(j).Is_("(") Then depth += 1
            If st(j).Is_(")") Then
                depth -= 1
                If depth = 0 Then Return j
            End If
        Next
        Return st.Count - 1
    End Function

    ''' <summary>
    ''' Rewrites one statement for SQLite. isText tells whether a column name or a parameter holds
    ''' text, which decides whether + joins strings.
    ''' </summary>
    Public Function Translate(st As List(Of Tok), isText As Func(Of Tok, Boolean)) As String
        ' dbo. names
        For i As Integer = 0 To st.Count - 1
            If (st(i).Kind = TokKind.Word OrElse st(i).Kind = TokKind.Quoted) AndAlso String.Equals(st(i).Name, "dbo", StringComparison.OrdinalIgnoreCase) Then
                Dim d As Integer = NextSig(st, i)
                If d > 0 AndAlso st(d).Is_(".") Then
                    st(i).Text = ""
                    st(d).Text = ""
                End If
            End If
        Next
        ' DELETE without FROM
        Dim first As Integer = NextSig(st, -1)
        If first >= 0 AndAlso st(first).Is_("DELETE") Then
            Dim n As Integer = NextSig(st, first)
            If n > 0 AndAlso Not st(n).Is_("FROM") Then st(first).Text = "DELETE FROM"
        End If
        For i As Integer = 0 To st.Count - 1
            Dim t As Tok = st(i)
            If t.Kind = TokKind.Word Then
                ' T-SQL has no LIMIT clause: the word is Vehicle's column Limit, a keyword in SQLite.
                If t.Up = "LIMIT" Then t.Text = "[" & t.Text & "]"
                Dim open As Integer = NextSig(st, i)
                If open < 0 OrElse Not st(open).Is_("(") Then Continue For
                Select Case t.Up
                    Case "DATEPART", "DATENAME"
                        Dim part As Integer = NextSig(st, open)
                        If part > 0 AndAlso st(part).Kind = TokKind.Word Then st(part).Text = "'" & st(part).Text & "'"
                End Select
                Select Case t.Up
                    Case "YEAR", "MONTH", "DAY", "DATEPART"
                        ' CAST gives the result numeric affinity, so year(d) > '2008' compares numbers.
                        t.Text = "CAST(" & t.Text
                        Dim close As Integer = MatchingClose(st, open)
                        st(close).Text &= " AS INTEGER)"
                End Select
            ElseIf t.Is_("+") Then
                ' Either neighbour being text makes + join strings, so '1' + 1 gives '11' here,
                ' where SQL Server converts the text to a number and gives 2.
                If IsTextOperand(st, PrevSig(st, i), isText) OrElse IsTextOperand(st, NextSig(st, i), isText) Then t.Text = "||"
            End If
        Next
        Dim sb As New StringBuilder
        For Each t As Tok In st
            sb.Append(t.Text)
        Next
        Return sb.ToString()
    End Function

    Private Function IsTextOperand(st As List(Of Tok), i As Integer, isText As Func(Of Tok, Boolean)) As Boolean
        If i < 0 Then Return False
        Dim t As Tok = st(i)
        If t.Kind = TokKind.Str Then Return True
        If t.Kind = TokKind.Word OrElse t.Kind = TokKind.Quoted Then
            ' For a qualified name on the right (Table.Column) look at the column.
            Dim d As Integer = NextSig(st, i)
            If d > 0 AndAlso st(d).Is_(".") Then
                Dim c As Integer = NextSig(st, d)
                If c > 0 Then t = st(c)
            End If
            Return isText(t)
        End If
        If t.Kind = TokKind.Param Then Return isText(t)
        Return False
    End Function

    ''' <summary>Parameter names (with @) that a statement uses.</summary>
    Public Function ParamNames(st As List(Of Tok)) As List(Of String)
        Dim names As New List(Of String)
        For Each t As Tok In st
            If t.Kind = TokKind.Param AndAlso Not names.Contains(t.Text, StringComparer.OrdinalIgnoreCase) Then names.Add(t.Text)
        Next
        Return names
    End Function

    ''' <summary>
    ''' CREATE TABLE of the schema script. T-SQL types are kept as SQLite's declared types, so results
    ''' carry them. An IDENTITY column keeps its type and gets the next number of its table's count in
    ''' standin_identity through a trigger, so that, as in SQL Server, no number is handed out twice,
    ''' even after the highest row is deleted; SCOPE_IDENTITY() gives the last one. Its key constraint
    ''' goes, since the trigger fills it in. Dates written as text in any form are turned into the
    ''' sortable form by triggers, as SQL Server converts them on the way in; so is text written to a
    ''' number column (TypeMap.TextToNumber), and text SQL Server refuses there is an error. Text
    ''' columns compare without case, as under Chinese_PRC_CI_AS.
    ''' </summary>
    Public Function CreateTable(st As List(Of Tok)) As List(Of String)
        Dim open As Integer = st.FindIndex(Function(x) x.Is_("("))
        Dim close As Integer = MatchingClose(st, open)
        Dim nameToks = st.GetRange(0, open).FindAll(Function(x) x.Kind <> TokKind.Space)
        Dim tableName As String = nameToks(nameToks.Count - 1).Name
        ' Elements between the outer parentheses, split at top-level commas.
        Dim elements As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth As Integer = 0
        For j As Integer = open + 1 To close - 1
            Dim t As Tok = st(j)
            If t.Is_("(") Then depth += 1
            If t.Is_(")") Then depth -= 1
            If depth = 0 AndAlso t.Is_(",") Then
                elements.Add(cur)
                cur = New List(Of Tok)
            ElseIf t.Kind <> TokKind.Space Then
                cur.Add(t)
            End If
        Next
        elements.Add(cur)

        Dim identity As String = Nothing
        Dim dates As New List(Of String)
        Dim numbers As New List(Of String), numberTexts As New List(Of String)
        Dim cols As New List(Of String)
        Dim constraints As New List(Of List(Of Tok))
        For Each el In elements
            If el.Count = 0 Then Continue For
            If el(0).Is_("CONSTRAINT") OrElse el(0).Is_("PRIMARY") OrElse el(0).Is_("UNIQUE") OrElse el(0).Is_("FOREIGN") OrElse el(0).Is_("CHECK") Then
                constraints.Add(el)
                Continue For
            End If
            Dim colName As String = el(0).Name
            Dim k As Integer = 1
            Dim typeName As String = If(el.Count > 1, el(1).Name, "")
            k = 2
            If k < el.Count AndAlso el(k).Is_("(") Then
                Dim args As New StringBuilder
                k += 1
                While k < el.Count AndAlso Not el(k).Is_(")")
                    args.Append(If(el(k).Is_("MAX"), "-1", el(k).Text))
                    k += 1
                End While
                k += 1
                typeName &= "(" & args.ToString() & ")"
            End If
            Dim rest As New List(Of String)
            Dim isIdentity As Boolean = False
            While k < el.Count
                Dim t As Tok = el(k)
                If t.Is_("IDENTITY") Then
                    isIdentity = True
                    ' The seed and increment in parentheses are skipped, so numbering always
                    ' starts at 1 and steps by 1, where SQL Server would follow IDENTITY(seed,
                    ' increment).
                    If k + 1 < el.Count AndAlso el(k + 1).Is_("(") Then
                        While k < el.Count AndAlso Not el(k).Is_(")")
                            k += 1
                        End While
                    End If
                ElseIf t.Is_("CLUSTERED") OrElse t.Is_("NONCLUSTERED") Then
                ElseIf t.Is_("COLLATE") Then
                    k += 1
                Else
                    rest.Add(t.Text)
                End If
                k += 1
            End While
            Dim restText As String = String.Join(" ", rest)
            If isIdentity Then
                identity = colName
                ' Other attributes of the identity column, such as NOT NULL or an inline PRIMARY
                ' KEY, are dropped, and nothing stops an UPDATE of it, which SQL Server refuses.
                restText = ""
            End If
            If TypeMap.KindOf(typeName) = ColKind.DateTime Then dates.Add("[" & colName & "] = STANDIN_DATE([" & colName & "])")
            If {ColKind.Int, ColKind.BigInt, ColKind.SmallInt, ColKind.TinyInt, ColKind.Float, ColKind.Decimal}.Contains(TypeMap.KindOf(typeName)) Then
                numberTexts.Add("typeof(NEW.[" & colName & "]) = 'text'")
                numbers.Add("[" & colName & "] = CASE WHEN typeof([" & colName & "]) = 'text' THEN coalesce(STANDIN_NUMBER([" & colName & "], '" & typeName &
                            "'), RAISE(ABORT, 'Error converting data type nvarchar to " & typeName & ".')) ELSE [" & colName & "] END")
            End If
            Dim isTextType As Boolean = TypeMap.KindOf(typeName) = ColKind.Text
            ' COLLATE NOCASE folds only ASCII letters, while SQL Server's case-insensitive
            ' collations also fold other letters, and the declared COLLATE name is dropped.
            cols.Add("[" & colName & "] " & typeName & If(restText = "", "", " " & restText) & If(isTextType, " COLLATE NOCASE", ""))
        Next
        For Each c In constraints
            Dim texts As New List(Of String)
            Dim names As New List(Of String)
            Dim inCols As Boolean = False
            Dim skipWith As Boolean = False
            For Each t In c
                If t.Is_("CLUSTERED") OrElse t.Is_("NONCLUSTERED") Then Continue For
                If t.Is_("WITH") Then skipWith = True
                If skipWith Then Continue For
                If t.Is_("(") Then inCols = True
                If inCols AndAlso (t.Kind = TokKind.Word OrElse t.Kind = TokKind.Quoted) AndAlso Not t.Is_("ASC") AndAlso Not t.Is_("DESC") Then names.Add(t.Name)
                texts.Add(t.Text)
            Next
            Dim isPk As Boolean = c.Exists(Function(x) x.Is_("PRIMARY"))
            ' The primary key on the identity column alone is left out, so a value inserted
            ' explicitly there is not checked for duplicates, unlike SQL Server.
            If isPk AndAlso identity IsNot Nothing AndAlso names.Count = 1 AndAlso String.Equals(names(0), identity, StringComparison.OrdinalIgnoreCase) Then Continue For
            cols.Add(String.Join(" ", texts))
        Next
        Dim result As New List(Of String)
        result.Add("CREATE TABLE [" & tableName & "] (" & String.Join(", ", cols) & ")")
        If identity IsNot Nothing Then
            result.Add("CREATE TABLE IF NOT EXISTS standin_identity (standin_table PRIMARY KEY, standin_last)")
            ' The trigger fills the column only when the insert left it NULL, so an explicit value
            ' is kept, where SQL Server refuses one unless IDENTITY_INSERT is on.
            result.Add("CREATE TRIGGER [" & tableName & "_identity] AFTER INSERT ON [" & tableName & "] FOR EACH ROW WHEN NEW.[" & identity &
                       "] IS NULL BEGIN INSERT INTO standin_identity VALUES ('" & tableName & "', 1) ON CONFLICT (standin_table) DO UPDATE SET standin_last = standin_last + 1; " &
                       "UPDATE [" & tableName & "] SET [" & identity & "] = STANDIN_IDENTITY((SELECT standin_last FROM standin_identity WHERE standin_table = '" & tableName &
                       "')) WHERE rowid = NEW.rowid; END")
        End If
        If dates.Count > 0 Then
            For Each e In {"INSERT", "UPDATE"}
                result.Add("CREATE TRIGGER [" & tableName & "_dates_" & e.ToLowerInvariant() & "] AFTER " & e & " ON [" & tableName & "] FOR EACH ROW BEGIN UPDATE [" &
                           tableName & "] SET " & String.Join(", ", dates) & " WHERE rowid = NEW.rowid; END")
            Next
        End If
        If numbers.Count > 0 Then
            For Each e In {"INSERT", "UPDATE"}
                result.Add("CREATE TRIGGER [" & tableName & "_numbers_" & e.ToLowerInvariant() & "] AFTER " & e & " ON [" & tableName & "] FOR EACH ROW WHEN " &
                           String.Join(" OR ", numberTexts) & " BEGIN UPDATE [" & tableName & "] SET " & String.Join(", ", numbers) & " WHERE rowid = NEW.rowid; END")
            Next
        End If
        Return result
    End Function
End Module
