' Stand-in for SQL Server: writes the TDS 7.4 tokens that Mono's System.Data.SqlClient reads
' (COLMETADATA, ROW, DONE family, ERROR, ENVCHANGE, LOGINACK, RETURNSTATUS).
Imports System.IO
Imports System.Text

Friend Class TdsWriter
    ''' <summary>Chinese_PRC_CI_AS: LCID 0x0804, code page 936, so varchar parameters keep Chinese text.</summary>
    Public Shared ReadOnly Collation() As Byte = {&H4, &H8, &HD0, &H0, &H0}

    Public Const DoneMore As UShort = &H1
    Public Const DoneError As UShort = &H2
    Public Const DoneCount As UShort = &H10
    Public Const DoneAttn As UShort = &H20

    Private ReadOnly Buf As New MemoryStream

    Public Function ToArray() As Byte()
        Return Buf.ToArray()
    End Function

    Public Sub U8(v As Integer)
        Buf.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        U8(v)
        U8(v >> 8)
    End Sub

    Public Sub U32(v As Long)
        Bytes(BitConverter.GetBytes(CUInt(v And &HFFFFFFFFL)))
    End Sub

    Public Sub U64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub Bytes(b() As Byte)
        Buf.Write(b, 0, b.Length)
    End Sub

    ''' <summary>B_VARCHAR: a character count byte and UTF-16.</summary>
    Public Sub BVarChar(s As String)
        U8(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>US_VARCHAR: a character count (two bytes) and UTF-16.</summary>
    Public Sub UsVarChar(s As String)
        U16(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub Done(token As Integer, status As UShort, curCmd As UShort, count As Long)
        U8(token)
        U16(status)
        U16(curCmd)
        U64(count)
    End Sub

    Public Sub EnvChange(type As Integer, newValue() As Byte, oldValue() As Byte)
        U8(&HE3)
        U16(3 + newValue.Length + oldValue.Length)
        U8(type)
        U8(newValue.Length)
        Bytes(newValue)
        U8(oldValue.Length)
        Bytes(oldValue)
    End Sub

    ''' <summary>
    ''' A fixed TDS 7.4 version, program name and build go out whatever the client asked, while SQL
    ''' Server answers with the version agreed at prelogin and its own build.
    ''' </summary>
    Public Sub LoginAck()
        EnvChange(7, Collation, {})
        Dim prog As String = "Microsoft SQL Server"
        U8(&HAD)
        U16(1 + 4 + 1 + prog.Length * 2 + 4)
        U8(1)
        Bytes({&H74, &H0, &H0, &H4})
        BVarChar(prog)
        Bytes({15, 0, 7, 208})
        Done(&HFD, 0, 0, 0)
    End Sub

    Public Sub [Error](message As String)
        Dim server As String = "eCar2011-stand-in"
        Dim body As New TdsWriter
        body.Bytes(BitConverter.GetBytes(50000))
        body.U8(1)
        body.U8(16)
        body.UsVarChar(message)
        body.BVarChar(server)
        body.BVarChar("")
        body.Bytes(BitConverter.GetBytes(1))
        Dim b() As Byte = body.ToArray()
        U8(&HAA)
        U16(b.Length)
        Bytes(b)
    End Sub

    Public Sub ColMetadata(names As List(Of String), types As List(Of ColType))
        U8(&H81)
        U16(names.Count)
        For i As Integer = 0 To names.Count - 1
            ' Every column gets user type 0 and flags 1 (nullable), while SQL Server sends each
            ' column's real nullability, identity and updatable flags.
            U32(0)
            U16(1)
            Dim t As ColType = types(i)
            Select Case t.Kind
                Case ColKind.Int : U8(&H26) : U8(4)
                Case ColKind.BigInt : U8(&H26) : U8(8)
                Case ColKind.SmallInt : U8(&H26) : U8(2)
                Case ColKind.TinyInt : U8(&H26) : U8(1)
                Case ColKind.Bit : U8(&H68) : U8(1)
                Case ColKind.Float : U8(&H6D) : U8(8)
                ' Decimal columns always declare 17 bytes, while SQL Server sizes them 5, 9, 13 or
                ' 17 by precision.
                Case ColKind.Decimal : U8(&H6A) : U8(17) : U8(t.Precision) : U8(t.Scale)
                Case ColKind.DateTime : U8(&H6F) : U8(8)
                Case ColKind.Binary : U8(&HA5) : U16(&HFFFF)
                ' Every other column, varchar and char included, goes out as nvarchar with the
                ' fixed collation, while SQL Server keeps the declared type and the column's
                ' collation.
                Case Else
                    U8(&HE7)
                    U16(If(t.IsMax, &HFFFF, 8000))
                    Bytes(Collation)
            End Select
            BVarChar(names(i))
        Next
    End Sub

    Public Sub Row(types As List(Of ColType), values() As Object)
        U8(&HD1)
        For i As Integer = 0 To values.Length - 1
            Dim v As Object = values(i)
            Dim t As ColType = types(i)
            Dim isNull As Boolean = v Is Nothing OrElse v Is DBNull.Value
            Select Case t.Kind
                Case ColKind.Int, ColKind.BigInt, ColKind.SmallInt, ColKind.TinyInt
                    If isNull Then
                        U8(0)
                    ElseIf t.Kind = ColKind.Int Then
                        U8(4) : Bytes(BitConverter.GetBytes(CInt(v)))
                    ElseIf t.Kind = ColKind.BigInt Then
                        U8(8) : Bytes(BitConverter.GetBytes(CLng(v)))
                    ElseIf t.Kind = ColKind.SmallInt Then
                        U8(2) : Bytes(BitConverter.GetBytes(CShort(v)))
                    Else
                        U8(1) : U8(CByte(v))
                    End If
                Case ColKind.Bit
                    If isNull Then U8(0) Else U8(1) : U8(If(CBool(v), 1, 0))
                Case ColKind.Float
                    If isNull Then U8(0) Else U8(8) : Bytes(BitConverter.GetBytes(CDbl(v)))
                Case ColKind.Decimal
                    If isNull Then
                        U8(0)
                    Else
                        Dim d As Decimal = CDec(v)
                        Dim whole As Decimal = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, t.Scale)))
                        Dim bits() As Integer = Decimal.GetBits(whole)
                        U8(17)
                        U8(If(d < 0, 0, 1))
                        Bytes(BitConverter.GetBytes(bits(0)))
                        Bytes(BitConverter.GetBytes(bits(1)))
                        Bytes(BitConverter.GetBytes(bits(2)))
                        U32(0)
                    End If
                Case ColKind.DateTime
                    If isNull Then
                        U8(0)
                    Else
                        Dim d As Date = CDate(v)
                        U8(8)
                        Bytes(BitConverter.GetBytes(CInt((d.Date - New Date(1900, 1, 1)).TotalDays)))
                        U32(CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                    End If
                Case ColKind.Binary
                    Plp(If(isNull, Nothing, CType(v, Byte())))
                Case Else
                    Dim b() As Byte = If(isNull, Nothing, Encoding.Unicode.GetBytes(CStr(v)))
                    If t.IsMax Then
                        Plp(b)
                    ElseIf b Is Nothing Then
                        U16(&HFFFF)
                    Else
                        U16(b.Length)
                        Bytes(b)
                    End If
            End Select
        Next
    End Sub

    ''' <summary>A partially length-prefixed value: total length, one chunk, terminator.</summary>
    Private Sub Plp(b() As Byte)
        If b Is Nothing Then
            U64(-1)
            Return
        End If
        U64(b.Length)
        If b.Length > 0 Then
            U32(b.Length)
            Bytes(b)
        End If
        U32(0)
    End Sub
End Class
