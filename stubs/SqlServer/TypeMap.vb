' Stand-in for SQL Server: maps the schema's declared T-SQL types to the TDS types sent back, so that
' typed DataSets get Int32, Decimal, DateTime, String, Boolean and Byte(). Dates are kept in SQLite as
' sortable text, yyyy-MM-dd HH:mm:ss.
Imports System.Globalization

Friend Enum ColKind
    Int
    BigInt
    SmallInt
    TinyInt
    Bit
    Float
    [Decimal]
    DateTime
    Text
    Binary
End Enum

Friend Class ColType
    Public Kind As ColKind
    Public Precision As Byte = 18
    Public Scale As Byte = 0
    ''' <summary>nvarchar(max), text, image: sent as PLP.</summary>
    Public IsMax As Boolean
End Class

Friend Module TypeMap
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

    Public Function KindOf(decl As String) As ColKind
        Return TypeOf_(decl).Kind
    End Function

    ''' <summary>The TDS type for a declared type such as "decimal(18,2)" or "nvarchar(-1)".</summary>
    Public Function TypeOf_(decl As String) As ColType
        Dim t As New ColType
        Dim d As String = If(decl, "").Trim().ToLowerInvariant()
        Dim args() As String = {}
        Dim p As Integer = d.IndexOf("("c)
        If p >= 0 Then
            args = d.Substring(p + 1).TrimEnd(")"c).Split(","c)
            d = d.Substring(0, p).Trim()
        End If
        Select Case d
            Case "int", "integer" : t.Kind = ColKind.Int
            Case "bigint" : t.Kind = ColKind.BigInt
            Case "smallint" : t.Kind = ColKind.SmallInt
            Case "tinyint" : t.Kind = ColKind.TinyInt
            Case "bit" : t.Kind = ColKind.Bit
            ' Real becomes an 8-byte float here, while SQL Server's real is 4 bytes.
            Case "float", "real", "double" : t.Kind = ColKind.Float
            Case "decimal", "numeric"
                t.Kind = ColKind.Decimal
                If args.Length > 0 Then t.Precision = CByte(Integer.Parse(args(0).Trim(), Inv))
                If args.Length > 1 Then t.Scale = CByte(Integer.Parse(args(1).Trim(), Inv))
            Case "money" : t.Kind = ColKind.Decimal : t.Precision = 19 : t.Scale = 4
            Case "smallmoney" : t.Kind = ColKind.Decimal : t.Precision = 10 : t.Scale = 4
            ' Date and datetime2 go out as datetime, in its 1/300 second steps, while SQL Server
            ' sends them as their own types.
            Case "datetime", "smalldatetime", "date", "datetime2" : t.Kind = ColKind.DateTime
            Case "image", "varbinary", "binary", "blob"
                t.Kind = ColKind.Binary
                t.IsMax = True
            Case Else
                t.Kind = ColKind.Text
                t.IsMax = d = "text" OrElse d = "ntext" OrElse (args.Length > 0 AndAlso args(0).Trim() = "-1")
        End Select
        Return t
    End Function

    ''' <summary>
    ''' Text written to a number column, converted as SQL Server converts it: money takes thousands
    ''' separators ("2,915.00" is 2915), and empty text is 0 but for decimal. Nothing where SQL Server
    ''' refuses the text ("abc", or "2,915.00" for a decimal).
    ''' </summary>
    Public Function TextToNumber(decl As String, s As String) As Object
        Dim kind As ColKind = KindOf(decl)
        Dim isMoney As Boolean = decl.ToLowerInvariant().EndsWith("money")
        s = s.Trim()
        If s = "" Then Return If(kind = ColKind.Decimal AndAlso Not isMoney, Nothing, CObj(0L))
        Dim n As Long, d As Double, m As Decimal
        Select Case kind
            Case ColKind.Float
                If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
            Case ColKind.Decimal
                ' A decimal comes back as a Double here, so digits beyond a double's precision are
                ' lost, while SQL Server keeps the exact value.
                If Decimal.TryParse(s, If(isMoney, NumberStyles.Number, NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint), Inv, m) Then Return CDbl(m)
            Case Else
                If Long.TryParse(s, NumberStyles.AllowLeadingSign, Inv, n) Then Return n
        End Select
        Return Nothing
    End Function

    ''' <summary>The type of an expression column (no declared type), from the values it holds.</summary>
    Public Function Infer(rows As List(Of Object()), col As Integer) As ColType
        Dim t As New ColType With {.Kind = ColKind.Text}
        Dim seen As Boolean = False
        Dim allInt As Boolean = True, allNum As Boolean = True, allDate As Boolean = True, allBin As Boolean = True
        Dim big As Boolean = False
        For Each r In rows
            Dim v As Object = r(col)
            If v Is DBNull.Value Then Continue For
            seen = True
            Dim isInt As Boolean = TypeOf v Is Long OrElse TypeOf v Is Integer
            If isInt AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then big = True
            allInt = allInt AndAlso isInt
            allNum = allNum AndAlso (isInt OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal)
            allDate = allDate AndAlso (TypeOf v Is Date OrElse (TypeOf v Is String AndAlso IsDateText(CStr(v))))
            allBin = allBin AndAlso TypeOf v Is Byte()
        Next
        If Not seen Then Return t
        If allInt Then
            t.Kind = If(big, ColKind.BigInt, ColKind.Int)
        ElseIf allNum Then
            t.Kind = ColKind.Float
        ElseIf allDate Then
            t.Kind = ColKind.DateTime
        ElseIf allBin Then
            t.Kind = ColKind.Binary
            t.IsMax = True
        End If
        Return t
    End Function

    Private Function IsDateText(s As String) As Boolean
        Dim d As Date
        Return s.Length >= 19 AndAlso Date.TryParseExact(s.Substring(0, 19), DateFormat, Inv, DateTimeStyles.None, d)
    End Function

    ''' <summary>A date as it is kept in SQLite.</summary>
    Public Function DateText(d As Date) As String
        Return d.ToString(DateFormat, Inv)
    End Function

    ''' <summary>A stored value read as a date: the sortable text form first, then any form .NET reads.</summary>
    Public Function ToDate(v As Object) As Object
        If TypeOf v Is Date Then Return v
        If TypeOf v Is String Then
            Dim s As String = CStr(v).Trim()
            Dim d As Date
            If Date.TryParseExact(s, {DateFormat, "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss"}, Inv, DateTimeStyles.None, d) Then Return d
            If Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
            If Date.TryParse(s, Inv, DateTimeStyles.None, d) Then Return d
        End If
        Return DBNull.Value
    End Function

    ''' <summary>A stored value converted to what the column's TDS type carries, or DBNull.</summary>
    Public Function Coerce(t As ColType, v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        Try
            Select Case t.Kind
                Case ColKind.Int, ColKind.SmallInt, ColKind.TinyInt, ColKind.BigInt
                    If TypeOf v Is String Then
                        Dim n As Decimal
                        If Not Decimal.TryParse(CStr(v), NumberStyles.Any, Inv, n) Then Return DBNull.Value
                        ' Text with a fraction, such as "2.5", is rounded to even (2) here, while
                        ' SQL Server refuses to convert it to an integer type.
                        v = n
                    End If
                    Select Case t.Kind
                        Case ColKind.Int : Return Convert.ToInt32(v, Inv)
                        Case ColKind.SmallInt : Return Convert.ToInt16(v, Inv)
                        Case ColKind.TinyInt : Return Convert.ToByte(v, Inv)
                        Case Else : Return Convert.ToInt64(v, Inv)
                    End Select
                Case ColKind.Bit
                    If TypeOf v Is Boolean Then Return v
                    If TypeOf v Is String Then
                        Dim s As String = CStr(v).Trim()
                        ' Any other text gives False here, while SQL Server refuses text such as
                        ' "abc" as a bit.
                        Return s = "1" OrElse String.Equals(s, "true", StringComparison.OrdinalIgnoreCase)
                    End If
                    Return Convert.ToDouble(v, Inv) <> 0
                Case ColKind.Float
                    Return Convert.ToDouble(v, Inv)
                Case ColKind.Decimal
                    Return Math.Round(Convert.ToDecimal(v, Inv), t.Scale, MidpointRounding.AwayFromZero)
                Case ColKind.DateTime
                    Return ToDate(v)
                Case ColKind.Binary
                    If TypeOf v Is Byte() Then Return v
                    Return System.Text.Encoding.UTF8.GetBytes(Convert.ToString(v, Inv))
                Case Else
                    If TypeOf v Is Date Then Return DateText(CDate(v))
                    If TypeOf v Is Byte() Then Return System.Text.Encoding.UTF8.GetString(CType(v, Byte()))
                    If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
                    Return Convert.ToString(v, Inv)
            End Select
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            Return DBNull.Value
        End Try
    End Function
End Module
