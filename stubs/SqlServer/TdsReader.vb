' Stand-in for SQL Server: reads the typed values of RPC parameters as Mono's System.Data.SqlClient
' writes them (int, bit, float, money, decimal/numeric, datetime/smalldatetime, (n)(var)char incl.
' max/PLP, ntext/text, varbinary/image).
Imports System.Globalization
Imports System.Text

Friend Class TdsReader
    Private ReadOnly B() As Byte
    Public Pos As Integer

    Public Sub New(b() As Byte, pos As Integer)
        Me.B = b
        Me.Pos = pos
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= B.Length
        End Get
    End Property

    Public Function U8() As Integer
        Pos += 1
        Return B(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(B, Pos - 2)
    End Function

    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(B, Pos - 4)
    End Function

    Public Function U32() As Long
        Pos += 4
        Return BitConverter.ToUInt32(B, Pos - 4)
    End Function

    Public Function Take(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(B, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Public Function Ucs2(chars As Integer) As String
        Return Encoding.Unicode.GetString(Take(chars * 2))
    End Function

    ''' <summary>Skips ALL_HEADERS (its first four bytes give its length).</summary>
    Public Sub SkipHeaders()
        Dim start As Integer = Pos
        Dim total As Long = U32()
        Pos = start + CInt(total)
    End Sub

    ''' <summary>TYPE_INFO then the value, as a .NET value (DBNull for NULL).</summary>
    Public Function Value() As Object
        Dim t As Integer = U8()
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F ' INTN, BITN, FLTN, MONEYN, DATETIMN
                U8()
                Dim len As Integer = U8()
                If len = 0 Then Return DBNull.Value
                Return Fixed(t, len)
            Case &H30 : Return Fixed(&H26, 1)
            Case &H34 : Return Fixed(&H26, 2)
            Case &H38 : Return Fixed(&H26, 4)
            Case &H7F : Return Fixed(&H26, 8)
            Case &H32 : Return Fixed(&H68, 1)
            Case &H3B : Return Fixed(&H6D, 4)
            Case &H3E : Return Fixed(&H6D, 8)
            Case &H7A : Return Fixed(&H6E, 4)
            Case &H3C : Return Fixed(&H6E, 8)
            Case &H3A : Return Fixed(&H6F, 4)
            Case &H3D : Return Fixed(&H6F, 8)
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                U8()
                U8()
                Dim scale As Integer = U8()
                Dim len As Integer = U8()
                If len = 0 Then Return DBNull.Value
                Dim positive As Boolean = U8() = 1
                Dim mag(15) As Byte
                Array.Copy(Take(len - 1), mag, len - 1)
                ' Only the low twelve bytes of the magnitude are used, so a value needing more
                ' than 96 bits loses its high part in this stub, while SQL Server keeps decimals
                ' up to precision 38.
                Return New Decimal(BitConverter.ToInt32(mag, 0), BitConverter.ToInt32(mag, 4), BitConverter.ToInt32(mag, 8), Not positive, CByte(scale))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' (N)VARCHAR, (N)CHAR, VARBINARY, BINARY
                Dim maxLen As Integer = U16()
                Dim enc As Encoding = Nothing
                If t = &HE7 OrElse t = &HEF Then
                    Take(5)
                    enc = Encoding.Unicode
                ElseIf t = &HA7 OrElse t = &HAF Then
                    enc = CodePage(Take(5))
                End If
                Dim data() As Byte
                If maxLen = &HFFFF Then
                    data = Plp()
                Else
                    Dim len As Integer = U16()
                    data = If(len = &HFFFF, Nothing, Take(len))
                End If
                If data Is Nothing Then Return DBNull.Value
                If enc Is Nothing Then Return data
                Return enc.GetString(data)
            Case &H63, &H23, &H22 ' NTEXT, TEXT, IMAGE
                U32()
                Dim enc As Encoding = Nothing
                If t = &H63 Then
                    Take(5)
                    enc = Encoding.Unicode
                ElseIf t = &H23 Then
                    enc = CodePage(Take(5))
                End If
                Dim len As Long = U32()
                If len = &HFFFFFFFFL Then Return DBNull.Value
                Dim data() As Byte = Take(CInt(len))
                If enc Is Nothing Then Return data
                Return enc.GetString(data)
        End Select
        ' Parameter types without a case here, such as uniqueidentifier, date, time or datetime2,
        ' throw in this stub, while SQL Server accepts them.
        Throw New NotSupportedException("stand-in: parameter type 0x" & t.ToString("X2"))
    End Function

    Private Function Fixed(t As Integer, len As Integer) As Object
        Select Case t
            Case &H26
                Select Case len
                    Case 1 : Return CInt(U8())
                    Case 2 : Pos += 2 : Return CInt(BitConverter.ToInt16(B, Pos - 2))
                    Case 4 : Return I32()
                    Case Else : Pos += 8 : Return BitConverter.ToInt64(B, Pos - 8)
                End Select
            Case &H68
                Return U8() <> 0
            Case &H6D
                If len = 4 Then Pos += 4 : Return CDbl(BitConverter.ToSingle(B, Pos - 4))
                Pos += 8
                Return BitConverter.ToDouble(B, Pos - 8)
            Case &H6E
                If len = 4 Then Return I32() / 10000D
                Dim hi As Long = I32()
                Dim lo As Long = U32()
                Return ((hi << 32) Or lo) / 10000D
            Case Else ' DATETIMN
                If len = 4 Then
                    Dim days As Integer = U16()
                    Dim minutes As Integer = U16()
                    Return New Date(1900, 1, 1).AddDays(days).AddMinutes(minutes)
                End If
                Dim d As Integer = I32()
                Dim ticks As Long = U32()
                Return New Date(1900, 1, 1).AddDays(d).AddMilliseconds(Math.Round(ticks / 0.3))
        End Select
    End Function

    ''' <summary>Partially length-prefixed data: total length, then chunks up to a zero length.</summary>
    Private Function Plp() As Byte()
        Dim total As Long = BitConverter.ToInt64(B, Pos)
        Pos += 8
        If total = -1 Then Return Nothing
        Dim ms As New IO.MemoryStream
        Do
            Dim len As Integer = CInt(U32())
            If len = 0 Then Exit Do
            ms.Write(Take(len), 0, len)
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>The code page of a collation: from its LCID, or 1252 for a SQL sort order.</summary>
    Private Shared Function CodePage(collation() As Byte) As Encoding
        Dim lcid As Integer = BitConverter.ToInt32(collation, 0) And &HFFFFF
        ' Every SQL sort order is read as code page 1252 here, while SQL Server takes the code
        ' page from the sort order itself.
        If collation(4) <> 0 OrElse lcid = 0 Then Return Encoding.GetEncoding(1252)
        Return Encoding.GetEncoding(New CultureInfo(lcid).TextInfo.ANSICodePage)
    End Function
End Class
