' Stand-in for SQL Server: one client connection. Reads TDS messages (PRELOGIN, LOGIN7, SQL batch,
' RPC sp_executesql, transaction manager requests, attention) and answers them, running the SQL on
' this session's own SQLite connection.
Imports System.Net.Sockets
Imports Mono.Data.Sqlite

' Reads little-endian values from a message payload.
Public Class TdsReader
    Public ReadOnly Data As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), Optional pos As Integer = 0)
        Me.Data = data
        Me.Pos = pos
    End Sub
    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property
    Public Function B() As Integer
        Pos += 1
        Return Data(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2
        Return Data(Pos - 2) Or (CInt(Data(Pos - 1)) << 8)
    End Function
    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(Data, Pos - 4)
    End Function
    Public Function U32() As UInteger
        Pos += 4
        Return BitConverter.ToUInt32(Data, Pos - 4)
    End Function
    Public Function I64() As Long
        Pos += 8
        Return BitConverter.ToInt64(Data, Pos - 8)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(Data, Pos, r, 0, n)
        Pos += n
        Return r
    End Function
    Public Function UInt(n As Integer) As Long ' n-byte unsigned little-endian integer
        Dim v As Long = 0
        For k = 0 To n - 1
            v = v Or (CLng(Data(Pos + k)) << (8 * k))
        Next
        Pos += n
        Return v
    End Function
    Public Function BVarChar() As String
        Dim n = B()
        Return Encoding.Unicode.GetString(Bytes(n * 2))
    End Function
    ' Skips ALL_HEADERS (TDS 7.2+): a DWORD total length that includes itself.
    Public Sub SkipAllHeaders()
        If Data.Length >= 4 Then
            Dim total = BitConverter.ToInt32(Data, Pos)
            If total >= 4 AndAlso total <= Data.Length - Pos Then Pos += total
        End If
    End Sub
End Class

Public Class TdsSession
    Private ReadOnly client As TcpClient
    Private ReadOnly id As Integer
    Private stream As NetworkStream
    Private packetSize As Integer = 4096
    Private db As SqliteConnection
    Private runner As SqlRunner
    Private transactionId As Long = 0   ' descriptor of the open transaction, 0 = none
    Private transactionCounter As Long = 0

    Public Sub New(client As TcpClient, id As Integer)
        Me.client = client
        Me.id = id
    End Sub

    Private Sub Log(text As String)
        text = text.Replace(vbCr, " ").Replace(vbLf, " ")
        If text.Length > 200 Then text = text.Substring(0, 200) & "..."
        Program.Log("[" & id & "] " & text)
    End Sub

    Public Sub Run()
        Try
            client.NoDelay = True
            stream = client.GetStream()
            Do
                Dim type As Integer, status As Integer
                Dim payload = ReadMessage(type, status)
                If payload Is Nothing Then Exit Do
                Select Case type
                    Case 18 : PreLogin(payload)
                    Case 16 : Login(payload)
                    Case 1 : SqlBatch(payload)
                    Case 3 : Rpc(payload)
                    Case 14 : TransactionManager(payload)
                    Case 6
                        ' No statement is running while this message is read, so attention only
                        ' gets the DONE with the attention bit that SQL Server sends after it has
                        ' cancelled a request.
                        Log("attention")
                        Dim w As New TdsWriter()
                        w.Done(&HFD, TdsWriter.DONE_ATTN, 0, 0)
                        Send(w)
                    Case Else
                        Log("unsupported packet type " & type)
                        Dim w As New TdsWriter()
                        w.Error(50000, "The SQL Server stand-in does not support TDS packet type " & type & ".")
                        w.Done(&HFD, TdsWriter.DONE_ERROR, 0, 0)
                        Send(w)
                End Select
            Loop
        Catch ex As Exception
            Log("session ended: " & ex.GetType().Name & ": " & ex.Message)
        Finally
            Try
                If db IsNot Nothing Then
                    If transactionId <> 0 Then runner.Run("ROLLBACK")
                    db.Dispose()
                End If
            Catch
            End Try
            client.Close()
        End Try
        Log("disconnected")
    End Sub

    ' ---- packets ----

    Private Sub ReadExactly(buf As Byte(), offset As Integer, count As Integer)
        Dim got = 0
        While got < count
            Dim n = stream.Read(buf, offset + got, count - got)
            If n <= 0 Then Throw New EndOfStreamException("client closed the connection")
            got += n
        End While
    End Sub

    ' A whole message (all packets up to EOM); Nothing when the client has gone.
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim all As New MemoryStream()
        Dim header(7) As Byte
        Do
            If stream.Read(header, 0, 1) <= 0 Then Return Nothing
            ReadExactly(header, 1, 7)
            type = header(0)
            ' Only the end-of-message bit of the status is used; the reset-connection bit that
            ' SqlClient sets on a pooled connection is ignored, so session state is not reset as
            ' SQL Server would reset it.
            status = header(1)
            Dim length = (CInt(header(2)) << 8) Or header(3)
            If length > 8 Then
                Dim body(length - 9) As Byte
                ReadExactly(body, 0, length - 8)
                all.Write(body, 0, length - 8)
            End If
        Loop Until (status And 1) = 1
        Return all.ToArray()
    End Function

    Private packetNumber As Integer = 1

    Private Sub Send(w As TdsWriter, Optional type As Integer = 4)
        Dim data = w.ToArray()
        Dim maxBody = packetSize - 8
        Dim offset = 0
        Do
            Dim n = Math.Min(maxBody, data.Length - offset)
            Dim last = offset + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = CByte(type)
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            packet(4) = CByte(id >> 8)
            packet(5) = CByte(id And &HFF)
            packet(6) = CByte(packetNumber And &HFF)
            packet(7) = 0
            packetNumber += 1
            Array.Copy(data, offset, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            offset += n
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ' ---- PRELOGIN / LOGIN7 ----

    Private Sub PreLogin(payload As Byte())
        Log("prelogin")
        ' options: VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS; then the data
        Dim options = New(token As Integer, data As Byte())() {
            (0, New Byte() {15, 0, &H7, &HD0, 0, 0}),
            (1, New Byte() {2}),
            (2, New Byte() {0}),
            (3, New Byte() {}),
            (4, New Byte() {0})}
        ' Encryption is always answered as not supported, so no TLS is set up; a client that
        ' demands encryption gets an error, where SQL Server would negotiate TLS.
        Dim w As New TdsWriter()
        Dim offset = options.Length * 5 + 1
        For Each o In options
            w.B(o.token) : w.B(offset >> 8) : w.B(offset And &HFF) : w.B(0) : w.B(o.data.Length)
            offset += o.data.Length
        Next
        w.B(&HFF)
        For Each o In options
            w.Bytes(o.data)
        Next
        Send(w)
    End Sub

    Private Sub Login(payload As Byte())
        Dim r As New TdsReader(payload)
        Dim requestedPacketSize = BitConverter.ToInt32(payload, 8)
        Dim optionFlags3 = payload(27)
        ' No password is read and any user is let in, where SQL Server checks the login and
        ' refuses wrong credentials.
        Dim userName = LoginString(payload, 40)
        Dim database = LoginString(payload, 68)
        If database = "" Then database = "master"
        Log("login user=" & userName & " database=" & database & " packetsize=" & requestedPacketSize)

        db = Program.OpenDb()
        runner = New SqlRunner(db)

        Dim w As New TdsWriter()
        ' Whatever database is named, the session uses the one SQLite file, and SQL Server's check
        ' that the database exists and may be opened is not made.
        w.EnvChangeString(1, database, "master")
        w.Info(5701, "Changed database context to '" & database & "'.", 0)
        w.EnvChangeBytes(7, TdsWriter.Collation, New Byte() {})
        w.EnvChangeString(2, "us_english", "")
        Dim newSize = If(requestedPacketSize >= 512 AndAlso requestedPacketSize <= 32767, requestedPacketSize, 4096)
        w.EnvChangeString(4, newSize.ToString(), packetSize.ToString())
        w.LoginAck()
        If (optionFlags3 And &H10) <> 0 Then w.FeatureExtAck()
        w.Done(&HFD, 0, 0, 0)
        Send(w)
        packetSize = newSize
    End Sub

    Private Shared Function LoginString(payload As Byte(), offsetField As Integer) As String
        Dim ib = payload(offsetField) Or (CInt(payload(offsetField + 1)) << 8)
        Dim cch = payload(offsetField + 2) Or (CInt(payload(offsetField + 3)) << 8)
        If cch = 0 OrElse ib + cch * 2 > payload.Length Then Return ""
        Return Encoding.Unicode.GetString(payload, ib, cch * 2)
    End Function

    ' ---- SQL batch ----

    Private Sub SqlBatch(payload As Byte())
        Dim r As New TdsReader(payload)
        r.SkipAllHeaders()
        Dim text = Encoding.Unicode.GetString(payload, r.Pos, payload.Length - r.Pos)
        Log("batch: " & text)
        Dim w As New TdsWriter()
        RunStatements(w, text, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), False)
        Send(w)
    End Sub

    ' Runs the statements of a batch, writing per statement a result set and DONE (DONEINPROC inside an RPC).
    ' Returns False when a statement failed (an ERROR token has been written, and the rest skipped).
    Private Function RunStatements(w As TdsWriter, text As String, params As Dictionary(Of String, Object), inProc As Boolean) As Boolean
        Dim statements = SqlRunner.SplitStatements(text)
        Dim xact = If(transactionId <> 0, TdsWriter.DONE_INXACT, 0)
        Dim doneToken = If(inProc, &HFF, &HFD)
        For k = 0 To statements.Count - 1
            Dim lastOne = (k = statements.Count - 1)
            Try
                Dim res = runner.Execute(statements(k), params)
                If res.HasRows Then w.ResultSet(res)
                Dim status = xact Or If(res.HasCount, TdsWriter.DONE_COUNT, 0) Or If(lastOne AndAlso Not inProc, 0, TdsWriter.DONE_MORE)
                w.Done(doneToken, status, res.CurCmd, res.Count)
            Catch ex As Exception
                Dim number = 50000
                Dim message = ex.Message
                If TypeOf ex Is StubSqlError Then
                    number = DirectCast(ex, StubSqlError).Number
                ElseIf TypeOf ex Is SqliteException Then
                    ' Mono.Data.Sqlite puts the result code's text ("SQLite error") first, SQLite's message last.
                    message = message.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Last().Trim()
                    ' Only these three SQLite messages get SQL Server's error numbers; every other
                    ' error is 50000, and the message text is SQLite's rather than SQL Server's
                    ' wording.
                    If message.StartsWith("UNIQUE constraint failed") Then number = 2627
                    If message.StartsWith("no such table") Then number = 208
                    If message.StartsWith("no such column") Then number = 207
                End If
                Log("error " & number & ": " & message)
                w.Error(number, message)
                w.Done(doneToken, xact Or TdsWriter.DONE_ERROR Or If(inProc, TdsWriter.DONE_MORE, 0), 0, 0)
                Return False
            End Try
        Next
        If statements.Count = 0 AndAlso Not inProc Then w.Done(&HFD, xact, 0, 0)
        Return True
    End Function

    ' ---- RPC ----

    Private Sub Rpc(payload As Byte())
        Dim r As New TdsReader(payload)
        r.SkipAllHeaders()
        Dim nameLen = r.U16()
        Dim procName As String
        If nameLen = &HFFFF Then
            Dim procId = r.U16()
            procName = If(procId = 10, "sp_executesql", "procid " & procId)
        Else
            procName = Encoding.Unicode.GetString(r.Bytes(nameLen * 2))
        End If
        r.U16() ' option flags
        Dim values As New List(Of Object)
        Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        While Not r.AtEnd
            If r.Data(r.Pos) = &H80 OrElse r.Data(r.Pos) = &HFF Then Exit While ' batch separator: only the first RPC is run
            Dim name = r.BVarChar()
            r.B() ' status flags
            Dim value = ReadParameterValue(r)
            values.Add(value)
            If name <> "" Then params(name) = value
        End While

        Dim w As New TdsWriter()
        Dim xact = If(transactionId <> 0, TdsWriter.DONE_INXACT, 0)
        ' Only sp_executesql is carried out; stored procedure calls and the other built-in
        ' procedure ids all get error 2812, which SQL Server gives only for a procedure that does
        ' not exist.
        If Not String.Equals(procName, "sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            Log("rpc " & procName & ": not supported")
            w.Error(2812, "Could not find stored procedure '" & procName & "'.")
            w.Done(&HFE, xact Or TdsWriter.DONE_ERROR, &HE0, 0)
            Send(w)
            Return
        End If
        Dim text = CStr(values(0))
        Log("rpc: " & text & " | " & String.Join(", ", params.Select(Function(p) p.Key & "=" & If(p.Value Is Nothing, "NULL", CStr(p.Value.ToString())))))
        Dim ok = RunStatements(w, text, params, True)
        w.ReturnStatus(If(ok, 0, -6))
        w.Done(&HFE, If(transactionId <> 0, TdsWriter.DONE_INXACT, 0) Or If(ok, 0, TdsWriter.DONE_ERROR), &HE0, 0)
        Send(w)
    End Sub

    ' Reads TYPE_INFO and the value of an RPC parameter, and gives the value as SQLite should get it:
    ' integers as Long, money/decimal as Double (rounded to 4 places, like a money column), float as Double,
    ' strings as String, date as "yyyy-MM-dd", time as "HH:mm:ss[.fffffff]", bit as 0/1, NULL as Nothing.
    Private Function ReadParameterValue(r As TdsReader) As Object
        Dim type = r.B()
        Select Case type
            ' fixed-length types
            Case &H1F : Return Nothing                          ' NULL
            Case &H30 : Return CLng(r.B())                      ' INT1
            Case &H32 : Return CLng(r.B())                      ' BIT
            Case &H34 : Return CLng(CShort(r.UInt(2) << 48 >> 48)) ' INT2
            Case &H38 : Return CLng(r.I32())                    ' INT4
            Case &H7F : Return r.I64()                          ' INT8
            Case &H3B : Return CDbl(BitConverter.ToSingle(r.Bytes(4), 0)) ' FLT4
            Case &H3E : Return BitConverter.ToDouble(r.Bytes(8), 0)      ' FLT8
            Case &H3C : Return MoneyValue(r, 8)
            Case &H7A : Return MoneyValue(r, 4)
            Case &H3D : Return DateTimeValue(r, 8)
            Case &H3A : Return DateTimeValue(r, 4)
            ' one-byte length types
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 ' INTN, BITN, FLTN, MONEYN, DATETIMN, GUID
                r.B() ' max length
                Dim len = r.B()
                If len = 0 Then Return Nothing
                Select Case type
                    Case &H26
                        Select Case len
                            Case 1 : Return CLng(r.B())
                            Case 2 : Return CLng(CShort(r.UInt(2) << 48 >> 48))
                            Case 4 : Return CLng(r.I32())
                            Case Else : Return r.I64()
                        End Select
                    Case &H68 : Return CLng(If(r.B() <> 0, 1, 0))
                    Case &H6D
                        If len = 4 Then Return CDbl(BitConverter.ToSingle(r.Bytes(4), 0))
                        Return BitConverter.ToDouble(r.Bytes(8), 0)
                    Case &H6E : Return MoneyValue(r, len)
                    Case &H6F : Return DateTimeValue(r, len)
                    Case Else : Return New Guid(r.Bytes(16)).ToString()
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.B() : r.B() ' max length, precision
                Dim scale = r.B()
                Dim len = r.B()
                If len = 0 Then Return Nothing
                Dim sign = r.B()
                Dim mag = r.Bytes(len - 1)
                Dim parts(3) As Integer
                For k = 0 To Math.Min(mag.Length, 12) - 1
                    parts(k \ 4) = parts(k \ 4) Or (CInt(mag(k)) << (8 * (k Mod 4)))
                Next
                Dim d As New Decimal(parts(0), parts(1), parts(2), sign = 0, CByte(scale))
                Return CDbl(Math.Round(d, 4, MidpointRounding.AwayFromZero))
            Case &H28 ' DATEN
                Dim len = r.B()
                If len = 0 Then Return Nothing
                Return New DateTime(1, 1, 1).AddDays(r.UInt(3)).ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
            Case &H29 ' TIMEN
                Dim scale = r.B()
                Dim len = r.B()
                If len = 0 Then Return Nothing
                Return FormatTime(New TimeSpan(r.UInt(len) * CLng(Math.Pow(10, 7 - scale))))
            Case &H2A, &H2B ' DATETIME2N, DATETIMEOFFSETN
                Dim scale = r.B()
                Dim len = r.B()
                If len = 0 Then Return Nothing
                Dim timeLen = len - 3 - If(type = &H2B, 2, 0)
                Dim tod = New TimeSpan(r.UInt(timeLen) * CLng(Math.Pow(10, 7 - scale)))
                Dim dt = New DateTime(1, 1, 1).AddDays(r.UInt(3)).Add(tod)
                If type = &H2B Then r.U16()
                Return FormatDateTime(dt)
            ' two-byte length types (and PLP when the max length is 0xFFFF)
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim maxLen = r.U16()
                Dim isChar = (type = &HA7 OrElse type = &HAF OrElse type = &HE7 OrElse type = &HEF)
                If isChar Then r.Bytes(5) ' collation
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    Dim total = r.I64()
                    If total = -1 Then Return Nothing
                    Dim ms As New MemoryStream()
                    Do
                        Dim chunk = r.I32()
                        If chunk = 0 Then Exit Do
                        Dim b = r.Bytes(chunk)
                        ms.Write(b, 0, b.Length)
                    Loop
                    data = ms.ToArray()
                Else
                    Dim len = r.U16()
                    If len = &HFFFF Then Return Nothing
                    data = r.Bytes(len)
                End If
                Return BytesValue(type, data)
            ' four-byte length types
            Case &H23, &H63, &H22 ' TEXT, NTEXT, IMAGE
                r.I32() ' max length
                If type <> &H22 Then r.Bytes(5)
                Dim len = r.I32()
                If len = -1 Then Return Nothing
                Return BytesValue(type, r.Bytes(len))
            Case Else
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported by the SQL Server stand-in")
        End Select
    End Function

    Private Shared Function BytesValue(type As Integer, data As Byte()) As Object
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23 : Return TdsWriter.Latin1.GetString(data)
            Case Else : Return data
        End Select
    End Function

    Private Shared Function MoneyValue(r As TdsReader, len As Integer) As Object
        Dim units As Long
        If len = 4 Then
            units = r.I32()
        Else
            Dim hi = CLng(r.I32())
            Dim lo = CLng(r.U32())
            units = (hi << 32) Or lo
        End If
        Return CDbl(units / 10000D)
    End Function

    Private Shared Function DateTimeValue(r As TdsReader, len As Integer) As Object
        Dim dt As DateTime
        If len = 4 Then
            Dim days = r.U16()
            Dim minutes = r.U16()
            dt = New DateTime(1900, 1, 1).AddDays(days).AddMinutes(minutes)
        Else
            Dim days = r.I32()
            Dim t300 = r.U32()
            dt = New DateTime(1900, 1, 1).AddDays(days).AddTicks(CLng(Math.Round(t300 * CDbl(TimeSpan.TicksPerSecond) / 300.0)))
        End If
        Return FormatDateTime(dt)
    End Function

    ' Dates and times are stored as text; these are the forms used (also by the scripts).
    Public Shared Function FormatTime(t As TimeSpan) As String
        Dim s = New DateTime(t.Ticks Mod TimeSpan.TicksPerDay).ToString("HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Dim fraction = t.Ticks Mod TimeSpan.TicksPerSecond
        If fraction <> 0 Then s &= "." & fraction.ToString("0000000")
        Return s
    End Function

    Public Shared Function FormatDateTime(dt As DateTime) As String
        If dt.TimeOfDay = TimeSpan.Zero Then Return dt.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        Return dt.ToString("yyyy-MM-dd ", Globalization.CultureInfo.InvariantCulture) & FormatTime(dt.TimeOfDay)
    End Function

    ' ---- transaction manager requests ----

    Private Sub TransactionManager(payload As Byte())
        Dim r As New TdsReader(payload)
        r.SkipAllHeaders()
        Dim request = r.U16()
        Dim w As New TdsWriter()
        Try
            Select Case request
                Case 5 ' TM_BEGIN_XACT
                    Log("begin transaction")
                    ' The isolation level that follows the request type is not read, and SQLite
                    ' takes its write lock here at once, so a second session's BEGIN waits up to
                    ' the busy timeout and then fails, unlike SQL Server's row and page locking.
                    runner.Run("BEGIN IMMEDIATE")
                    transactionCounter += 1
                    transactionId = (CLng(id) << 32) Or transactionCounter
                    w.EnvChangeBytes(8, BitConverter.GetBytes(transactionId), New Byte() {})
                    w.Done(&HFD, TdsWriter.DONE_INXACT, 0, 0)
                Case 7, 8 ' TM_COMMIT_XACT, TM_ROLLBACK_XACT
                    Dim commit = (request = 7)
                    Log(If(commit, "commit", "rollback"))
                    If transactionId <> 0 Then runner.Run(If(commit, "COMMIT", "ROLLBACK"))
                    Dim old = BitConverter.GetBytes(transactionId)
                    transactionId = 0
                    w.EnvChangeBytes(If(commit, 9, 10), New Byte() {}, old)
                    w.Done(&HFD, 0, 0, 0)
                Case Else
                    Log("transaction manager request " & request & ": not supported")
                    w.Error(50000, "The SQL Server stand-in does not support transaction manager request " & request & ".")
                    w.Done(&HFD, TdsWriter.DONE_ERROR, 0, 0)
            End Select
        Catch ex As Exception
            Log("error: " & ex.Message)
            w.Error(50000, ex.Message.Replace("SQLite error" & vbLf, "").Trim())
            w.Done(&HFD, TdsWriter.DONE_ERROR, 0, 0)
        End Try
        Send(w)
    End Sub
End Class
