' Stand-in for SQL Server: one client connection, on its own thread. It answers prelogin (encryption
' not supported), accepts any login, and runs SQL batches, sp_executesql RPCs and transaction manager
' requests (begin, commit, rollback) against the Store.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Friend Class Session
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private ReadOnly Db As Store
    Private InTran As Boolean
    Private TranId As Long
    Private PacketId As Byte

    Public Sub New(client As TcpClient, db As Store)
        Me.Client = client
        Me.Db = db
        Net = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer
                Dim body() As Byte = ReadMessage(type)
                If body Is Nothing Then Exit Do
                Dim w As New TdsWriter
                Try
                    Select Case type
                        Case &H12 : Prelogin(w)
                        ' Any login is accepted and answered with LoginAck alone; SQL Server
                        ' checks the credentials.
                        Case &H10 : w.LoginAck()
                        Case &H1 : Batch(body, w)
                        Case &H3 : Rpc(body, w)
                        Case &HE : Transaction(body, w)
                        Case &H6 : w.Done(&HFD, TdsWriter.DoneAttn, 0, 0)
                        Case Else : Throw New NotSupportedException("stand-in: unsupported request type 0x" & type.ToString("X2"))
                    End Select
                Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is IndexOutOfRangeException
                    w = New TdsWriter
                    w.Error(ex.Message)
                    w.Done(&HFD, TdsWriter.DoneError, 0, 0)
                End Try
                Send(w.ToArray())
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            ' One client's failure closes its connection, not the server.
            Console.Error.WriteLine("SqlServer stand-in: " & ex.ToString())
        Finally
            If InTran Then
                Try
                    Db.Exec("ROLLBACK")
                Catch ex As Exception
                End Try
                Monitor.Exit(Db.Gate)
            End If
            Client.Close()
        End Try
    End Sub

    ''' <summary>One request: packets up to the one whose status has the end-of-message bit.</summary>
    Private Function ReadMessage(ByRef type As Integer) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim h() As Byte = ReadExactly(8)
            If h Is Nothing Then Return Nothing
            type = h(0)
            Dim len As Integer = h(2) * 256 + h(3)
            Dim data() As Byte = ReadExactly(len - 8)
            If data Is Nothing Then Return Nothing
            ms.Write(data, 0, data.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Function ReadExactly(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got As Integer = 0
        While got < n
            Dim k As Integer = Net.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ''' <summary>Sends a reply (type 4) in packets of at most 4096 bytes.</summary>
    Private Sub Send(data() As Byte)
        ' Packets are always 4096 bytes at most; the login's packet size is never read, whereas
        ' SQL Server replies in the size it negotiated.
        Const Size As Integer = 4096 - 8
        Dim offset As Integer = 0
        Do
            Dim n As Integer = Math.Min(Size, data.Length - offset)
            Dim last As Boolean = offset + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4
            p(1) = If(last, 1, 0)
            p(2) = CByte((n + 8) >> 8)
            p(3) = CByte((n + 8) And &HFF)
            ' Bytes 4 and 5, which carry the SPID in SQL Server's replies, stay zero.
            p(6) = PacketId
            PacketId = CByte((PacketId + 1) And &HFF)
            Array.Copy(data, offset, p, 8, n)
            Net.Write(p, 0, p.Length)
            offset += n
            If last Then Exit Do
        Loop
    End Sub

    Private Sub Prelogin(w As TdsWriter)
        ' Options VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS; then their data.
        Dim data()() As Byte = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset As Integer = data.Length * 5 + 1
        For i As Integer = 0 To data.Length - 1
            w.U8(i)
            w.U8(offset >> 8) : w.U8(offset)
            w.U8(data(i).Length >> 8) : w.U8(data(i).Length)
            offset += data(i).Length
        Next
        w.U8(&HFF)
        For Each d In data
            w.Bytes(d)
        Next
    End Sub

    Private Sub Batch(body() As Byte, w As TdsWriter)
        Dim r As New TdsReader(body, 0)
        r.SkipHeaders()
        Dim sql As String = Encoding.Unicode.GetString(body, r.Pos, body.Length - r.Pos)
        Results(Execute(sql, Nothing), w, False)
    End Sub

    Private Sub Rpc(body() As Byte, w As TdsWriter)
        Dim r As New TdsReader(body, 0)
        r.SkipHeaders()
        Dim nameLen As Integer = r.U16()
        Dim procName As String = Nothing
        Dim procId As Integer = 0
        If nameLen = &HFFFF Then procId = r.U16() Else procName = r.Ucs2(nameLen)
        r.U16()
        Dim values As New List(Of Object)
        Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        While Not r.AtEnd
            Dim nameChars As Integer = r.U8()
            If nameChars = &HFF OrElse nameChars = &H80 Then Exit While
            Dim name As String = r.Ucs2(nameChars)
            r.U8()
            Dim v As Object = r.Value()
            If name = "" Then values.Add(v) Else params(name) = v
        End While
        If procId <> 10 OrElse values.Count = 0 Then
            w.Error("Could not find stored procedure '" & If(procName, "#" & procId) & "'. (The stand-in runs only sp_executesql.)")
            w.Done(&HFE, TdsWriter.DoneError, 0, 0)
            Return
        End If
        ' Only the statement text is run; the parameter declaration list that follows it is not
        ' read, so values bind with whatever types they arrived with, while SQL Server checks them
        ' against it.
        Results(Execute(CStr(values(0)), params), w, True)
    End Sub

    Private Function Execute(sql As String, params As Dictionary(Of String, Object)) As List(Of Outcome)
        ' Every statement takes the one shared gate, so a client holding a transaction blocks all
        ' others for up to 30 seconds; SQL Server locks only the rows and tables involved.
        If Not Monitor.TryEnter(Db.Gate, 30000) Then
            Return New List(Of Outcome) From {New Outcome With {.Error = "Lock request time out period exceeded (another connection holds a transaction)."}}
        End If
        Try
            Return Db.Run(sql, params)
        Finally
            Monitor.Exit(Db.Gate)
        End Try
    End Function

    ''' <summary>Each statement's rows and DONE; inside an RPC the counts go on DONEINPROC, then DONEPROC ends it.</summary>
    Private Sub Results(outs As List(Of Outcome), w As TdsWriter, inProc As Boolean)
        Dim failed As Boolean = False
        For i As Integer = 0 To outs.Count - 1
            Dim o As Outcome = outs(i)
            Dim status As UShort = 0
            If o.Error IsNot Nothing Then
                w.Error(o.Error)
                status = TdsWriter.DoneError
                failed = True
            ElseIf o.Names IsNot Nothing Then
                w.ColMetadata(o.Names, o.Types)
                For Each row In o.Rows
                    w.Row(o.Types, row)
                Next
            ElseIf o.Count >= 0 Then
                status = TdsWriter.DoneCount
            End If
            If inProc Then
                w.Done(&HFF, status Or TdsWriter.DoneMore, o.CurCmd, Math.Max(o.Count, 0))
            Else
                If i < outs.Count - 1 Then status = status Or TdsWriter.DoneMore
                w.Done(&HFD, status, o.CurCmd, Math.Max(o.Count, 0))
            End If
        Next
        If inProc Then
            w.U8(&H79)
            w.Bytes(BitConverter.GetBytes(0))
            w.Done(&HFE, If(failed, TdsWriter.DoneError, 0US), &HE0, 0)
        ElseIf outs.Count = 0 Then
            w.Done(&HFD, 0, 0, 0)
        End If
    End Sub

    ''' <summary>Transaction manager request: 5 begin, 7 commit, 8 rollback.</summary>
    Private Sub Transaction(body() As Byte, w As TdsWriter)
        Dim r As New TdsReader(body, 0)
        r.SkipHeaders()
        ' Only the request number is read; a begin request's isolation level and name are ignored,
        ' unlike SQL Server.
        Dim request As Integer = r.U16()
        Try
            Select Case request
                Case 5
                    If Not InTran Then
                        If Not Monitor.TryEnter(Db.Gate, 30000) Then Throw New TimeoutException("Lock request time out period exceeded (another connection holds a transaction).")
                        Try
                            Db.Exec("BEGIN")
                        Catch
                            Monitor.Exit(Db.Gate)
                            Throw
                        End Try
                        InTran = True
                        TranId += 1
                    End If
                    w.EnvChange(8, BitConverter.GetBytes(TranId), {})
                Case 7, 8
                    If InTran Then
                        InTran = False
                        Try
                            Db.Exec(If(request = 7, "COMMIT", "ROLLBACK"))
                        Finally
                            Monitor.Exit(Db.Gate)
                        End Try
                    End If
                    w.EnvChange(If(request = 7, 9, 10), {}, BitConverter.GetBytes(TranId))
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception When TypeOf ex Is TimeoutException OrElse TypeOf ex Is Mono.Data.Sqlite.SqliteException
            w.Error(ex.Message)
            w.Done(&HFD, TdsWriter.DoneError, 0, 0)
        End Try
    End Sub
End Class
