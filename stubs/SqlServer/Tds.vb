' The TDS side of SqlServerStub: one session per client connection, from the MS-TDS specification
' (TDS 7.4): packets, PRELOGIN, LOGIN7, SQL batches, RPC (sp_executesql), attention and transaction
' manager requests, and the response tokens for them.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Serves one client connection for a SQL Server imitation. It reads whole TDS messages and builds
''' a single reply for each one in out, then splits that reply into packets. SQL runs through a
''' SqlEngine that opens on dbFile at login.
''' </summary>
Public Class TdsSession
    ' Packet types
    Private Const SqlBatch As Byte = 1, Rpc As Byte = 3, Reply As Byte = 4, Attention As Byte = 6
    Private Const TransactionManager As Byte = 14, Login7 As Byte = 16, PreLogin As Byte = 18
    ' DONE status bits
    Private Const DoneMore As UShort = &H1, DoneError As UShort = &H2, DoneCount As UShort = &H10, DoneAttn As UShort = &H20
    ' Tokens
    Private Const TokDone As Byte = &HFD, TokDoneProc As Byte = &HFE, TokDoneInProc As Byte = &HFF

    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, CI/AI-insensitive flags, sort id 52 (code page 1252)
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly dbFile As String
    Private engine As SqlEngine
    Private packetSize As Integer = 4096
    Private resetRequested As Boolean
    Private transactionId As Long
    Private out As BinaryWriter ' the reply being built (little-endian token stream)

    Public Sub New(client As TcpClient, dbFile As String)
        Me.client = client
        Me.stream = client.GetStream()
        Me.dbFile = dbFile
    End Sub

    Public Sub Run()
        Try
            Do
                Dim status As Byte
                Dim type As Byte
                Dim payload = ReadMessage(type, status)
                If payload Is Nothing Then Exit Do
                If (status And &H2) <> 0 Then Continue Do ' IGNORE: the client abandoned this message
                resetRequested = (status And &H8) <> 0 OrElse (status And &H10) <> 0
                out = New BinaryWriter(New MemoryStream(), Encoding.Unicode)
                Select Case type
                    Case PreLogin : WritePreLogin()
                    Case Login7 : HandleLogin(payload)
                    Case SqlBatch, Rpc, TransactionManager
                        If resetRequested Then ResetSession()
                        Dim rd As New Reader(payload)
                        rd.Skip(rd.I32() - 4) ' ALL_HEADERS
                        If type = SqlBatch Then
                            RunBatch(rd.UStr((payload.Length - rd.Pos) \ 2), New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), TokDone)
                        ElseIf type = Rpc Then
                            HandleRpc(rd)
                        Else
                            HandleTransaction(rd)
                        End If
                    Case Attention : WriteDone(TokDone, DoneAttn, 0, 0)
                    Case Else
                        WriteError($"Unsupported TDS packet type {type}.")
                        WriteDone(TokDone, DoneError, 0, 0)
                End Select
                Send(DirectCast(out.BaseStream, MemoryStream).ToArray())
            Loop
        Catch ex As IOException
            ' the client went away
        Catch ex As Exception
            Console.Error.WriteLine("session ended: " & ex.ToString())
        Finally
            engine?.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---- packets ---------------------------------------------------------------------------------
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim message As New MemoryStream()
        status = 0
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            status = status Or header(1)
            Dim length = header(2) * 256 + header(3)
            Dim body = ReadExactly(length - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim n = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    Private Sub Send(data As Byte())
        Dim chunk = packetSize - 8, pos = 0, packetId = 1
        Do
            Dim n = Math.Min(chunk, data.Length - pos)
            Dim packet(n + 7) As Byte
            packet(0) = Reply
            packet(1) = If(pos + n >= data.Length, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And &HFF)
            ' Every session reports SPID 51. SQL Server gives each connection its own session id.
            packet(4) = 0 : packet(5) = 51 ' SPID
            packet(6) = CByte(packetId And &HFF)
            Array.Copy(data, pos, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            pos += n : packetId += 1
        Loop While pos < data.Length
    End Sub

    ' ---- login ------------------------------------------------------------------------------------
    Private Sub WritePreLogin()
        ' VERSION 13.0.4001, ENCRYPTION = not supported, INSTOPT = 0 (instance matches), MARS off
        Dim options = {(CByte(0), New Byte() {13, 0, &HF, &HA1, 0, 0}), (CByte(1), New Byte() {2}),
                       (CByte(2), New Byte() {0}), (CByte(4), New Byte() {0})}
        Dim offset = options.Length * 5 + 1
        For Each o In options
            out.Write(o.Item1) : WriteBE(offset) : WriteBE(o.Item2.Length)
            offset += o.Item2.Length
        Next
        out.Write(CByte(&HFF))
        For Each o In options : out.Write(o.Item2) : Next
    End Sub

    Private Sub HandleLogin(payload As Byte())
        ' No user name or password is read or checked, so any login succeeds. SQL Server
        ' authenticates the login and refuses a bad one.
        Dim rd As New Reader(payload)
        rd.Pos = 8
        Dim requested = rd.I32()
        If requested >= 512 AndAlso requested <= 32767 Then packetSize = requested
        rd.Pos = 68
        Dim dbOffset = rd.U16(), dbLength = rd.U16()
        rd.Pos = dbOffset
        Dim database = rd.UStr(dbLength)
        If database = "" Then database = "master"
        ' The database named in the login only appears in the ENVCHANGE reply, and the engine
        ' always opens dbFile. SQL Server switches to the named database, or fails the login when
        ' that database does not exist.
        engine = New SqlEngine(dbFile)

        WriteEnvChange(1, database, "master")
        out.Write(CByte(&HE3)) : out.Write(CUShort(3 + Collation.Length)) : out.Write(CByte(7))
        out.Write(CByte(Collation.Length)) : out.Write(Collation) : out.Write(CByte(0))
        Const progName = "SqlServerStub"
        out.Write(CByte(&HAD)) : out.Write(CUShort(1 + 4 + 1 + progName.Length * 2 + 4))
        out.Write(CByte(1)) ' SQL_TSQL
        out.Write(New Byte() {&H74, 0, 0, &H4}) ' TDS 7.4
        WriteBVarChar(progName)
        out.Write(New Byte() {13, 0, &HF, &HA1})
        WriteEnvChange(4, packetSize.ToString(), "4096")
        WriteDone(TokDone, 0, 0, 0)
    End Sub

    ' A pooled connection handed out again (RESETCONNECTION status bit): drop an open transaction.
    Private Sub ResetSession()
        engine.Execute("ROLLBACK", New Dictionary(Of String, Object), New List(Of StatementResult))
        out.Write(CByte(&HE3)) : out.Write(CUShort(3)) : out.Write(CByte(18)) : out.Write(CByte(0)) : out.Write(CByte(0))
    End Sub

    ' ---- requests ---------------------------------------------------------------------------------
    ' Runs SQL and writes each statement's result, ending each with doneToken (DONE in a batch,
    ' DONEINPROC inside an RPC). Returns False when an error stopped it.
    Private Function RunBatch(sql As String, params As Dictionary(Of String, Object), doneToken As Byte) As Boolean
        Dim results As New List(Of StatementResult)
        Dim failure = engine.Execute(sql, params, results)
        Dim lastDone = -1L
        For Each res In results
            If res.Columns IsNot Nothing Then
                Dim start = out.BaseStream.Position
                Try
                    WriteResultSet(res)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                    out.BaseStream.SetLength(start) ' drop the half-written result set
                    failure = "Conversion failed when reading a value of the result: " & ex.Message
                    Exit For
                End Try
            End If
            lastDone = out.BaseStream.Position
            WriteDone(doneToken, DoneMore Or If(res.Count >= 0, DoneCount, 0US), res.CurCmd, Math.Max(res.Count, 0))
        Next
        If failure IsNot Nothing Then
            WriteError(failure)
            If doneToken = TokDone Then WriteDone(TokDone, DoneError, 0, 0)
            Return False
        End If
        If doneToken = TokDone Then
            If lastDone < 0 Then
                WriteDone(TokDone, 0, 0, 0)
            Else ' clear DONE_MORE on the batch's last DONE
                out.Flush()
                Dim ms = DirectCast(out.BaseStream, MemoryStream)
                ms.GetBuffer()(CInt(lastDone) + 1) = CByte(ms.GetBuffer()(CInt(lastDone) + 1) And Not DoneMore)
            End If
        End If
        Return True
    End Function

    Private Sub HandleRpc(rd As Reader)
        While rd.Pos < rd.Length
            Dim nameLength = rd.U16()
            Dim name = If(nameLength = &HFFFF, "#" & rd.U16(), rd.UStr(nameLength))
            rd.U16() ' option flags
            Dim args As New List(Of (Name As String, Value As Object))
            Dim failure As String = Nothing
            Try
                While rd.Pos < rd.Length AndAlso rd.Peek() <> &HFF AndAlso rd.Peek() <> &H80
                    Dim pname = rd.UStr(rd.U8())
                    rd.U8() ' status flags
                    args.Add((pname, ReadValue(rd)))
                End While
            Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is IndexOutOfRangeException
                failure = "Could not read the RPC parameters: " & ex.Message
                rd.Pos = rd.Length
            End Try
            Dim more = rd.Pos < rd.Length
            If more Then rd.U8() ' batch separator
            Dim ok = False
            If failure IsNot Nothing Then
                WriteError(failure)
            ElseIf (name = "#10" OrElse name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase)) AndAlso args.Count > 0 Then
                Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                ' The parameter declaration string that sp_executesql takes as its second argument
                ' is skipped, so values keep the types they were sent with. SQL Server uses those
                ' declarations to type the parameters.
                For Each a In args.Skip(2)
                    params(a.Name) = a.Value
                Next
                ok = RunBatch(CStr(args(0).Value), params, TokDoneInProc)
                If ok Then out.Write(CByte(&H79)) : out.Write(0) ' RETURNSTATUS 0
            Else
                ' Only sp_executesql, by name or by id 10, is run. Any other procedure gets this
                ' not-found error, whereas SQL Server runs a procedure that exists.
                WriteError($"Could not find stored procedure '{name}'.")
            End If
            WriteDone(TokDoneProc, If(more, DoneMore, 0US) Or If(ok, 0US, DoneError), &HE0, 0)
        End While
    End Sub

    ' TM_BEGIN_XACT (5), TM_COMMIT_XACT (7) and TM_ROLLBACK_XACT (8) map to SQLite's own.
    Private Sub HandleTransaction(rd As Reader)
        Dim request = rd.U16()
        ' Only begin, commit and rollback are mapped. SQL Server also serves other transaction
        ' manager requests, such as save points.
        Dim sql = If(request = 5, "BEGIN", If(request = 7, "COMMIT", If(request = 8, "ROLLBACK", Nothing)))
        If sql Is Nothing Then
            WriteError($"Transaction manager request {request} is not supported.")
            WriteDone(TokDone, DoneError, 0, 0)
            Return
        End If
        Dim failure = engine.Execute(sql, New Dictionary(Of String, Object), New List(Of StatementResult))
        If failure IsNot Nothing Then
            WriteError(failure)
            WriteDone(TokDone, DoneError, 0, 0)
            Return
        End If
        Dim id = BitConverter.GetBytes(If(request = 5, Threading.Interlocked.Increment(transactionId), transactionId))
        out.Write(CByte(&HE3)) : out.Write(CUShort(11))
        out.Write(CByte(If(request = 5, 8, If(request = 7, 9, 10))))
        If request = 5 Then
            out.Write(CByte(8)) : out.Write(id) : out.Write(CByte(0))
        Else
            out.Write(CByte(0)) : out.Write(CByte(8)) : out.Write(id)
        End If
        WriteDone(TokDone, 0, 0, 0)
    End Sub

    ' A typed RPC parameter value (TYPE_INFO + value) as Long, Double, String, Byte() or Nothing.
    Private Function ReadValue(rd As Reader) As Object
        Dim type = rd.U8()
        Select Case type
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                rd.U8()
                Dim n = rd.U8()
                If n = 0 Then Return Nothing
                Dim b = rd.Bytes(n)
                Select Case type
                    Case &H26 : Return If(n = 1, CLng(b(0)), If(n = 2, CLng(BitConverter.ToInt16(b, 0)), If(n = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
                    Case &H68 : Return CLng(b(0))
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case Else
                        If n = 4 Then Return SqlEngine.DateText(BitConverter.ToUInt16(b, 0), BitConverter.ToUInt16(b, 2) * 18000L)
                        Return SqlEngine.DateText(BitConverter.ToInt32(b, 0), BitConverter.ToUInt32(b, 4))
                End Select
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' NVARCHAR, NCHAR, BIGVARCHR, BIGCHAR, BIGVARBIN, BIGBINARY
                Dim maxLength = rd.U16()
                If type <> &HA5 AndAlso type <> &HAD Then rd.Skip(5) ' collation
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = rd.Plp()
                Else
                    Dim n = rd.U16()
                    data = If(n = &HFFFF, Nothing, rd.Bytes(n))
                End If
                Dim value = Decode(type, data)
                ' nchar/char: stored without the padding, which reads add back (SQL Server compares
                ' ignoring trailing spaces, so a padded original value still matches)
                If (type = &HEF OrElse type = &HAF) AndAlso value IsNot Nothing Then value = CStr(value).TrimEnd(" "c)
                Return value
            Case &H6A, &H6C ' DECIMALN, NUMERICN: precision, scale, then sign and magnitude
                rd.U8() : rd.U8()
                Dim scale = rd.U8()
                Dim n = rd.U8()
                If n = 0 Then Return Nothing
                Dim positive = rd.U8() = 1
                Dim magnitude = New Numerics.BigInteger(rd.Bytes(n - 1).Concat({CByte(0)}).ToArray())
                If Not positive Then magnitude = -magnitude
                If scale = 0 AndAlso magnitude >= Long.MinValue AndAlso magnitude <= Long.MaxValue Then Return CLng(magnitude)
                Return CDbl(magnitude) / Math.Pow(10, scale)
            Case &H23, &H63, &H22 ' TEXT, NTEXT, IMAGE
                rd.I32()
                If type <> &H22 Then rd.Skip(5)
                Dim n = rd.I32()
                Return Decode(type, If(n < 0, Nothing, rd.Bytes(n)))
        End Select
        Throw New NotSupportedException($"parameter type 0x{type:X2}")
    End Function

    Private Shared Function Decode(type As Byte, data As Byte()) As Object
        If data Is Nothing Then Return Nothing
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23 : Return Ansi.GetString(data)
        End Select
        Return data
    End Function

    ' ---- response tokens --------------------------------------------------------------------------
    Private Sub WriteResultSet(res As StatementResult)
        out.Write(CByte(&H81)) : out.Write(CUShort(res.Columns.Count)) ' COLMETADATA
        For Each c In res.Columns
            out.Write(0UI) ' user type
            out.Write(CUShort(&H9)) ' nullable, updateability unknown
            Select Case c.Kind
                Case ColKind.Int : out.Write(CByte(&H26)) : out.Write(CByte(c.Size))
                Case ColKind.Bit : out.Write(CByte(&H68)) : out.Write(CByte(1))
                Case ColKind.Float : out.Write(CByte(&H6D)) : out.Write(CByte(8))
                Case ColKind.DateTime : out.Write(CByte(&H6F)) : out.Write(CByte(8))
                Case ColKind.NVarChar, ColKind.NChar
                    out.Write(CByte(If(c.Kind = ColKind.NVarChar, &HE7, &HEF)))
                    out.Write(CUShort(If(c.Size < 0, &HFFFF, c.Size * 2))) : out.Write(Collation)
                Case ColKind.VarChar, ColKind.Char
                    out.Write(CByte(If(c.Kind = ColKind.VarChar, &HA7, &HAF)))
                    out.Write(CUShort(If(c.Size < 0, &HFFFF, c.Size))) : out.Write(Collation)
                Case ColKind.Binary : out.Write(CByte(&HA5)) : out.Write(CUShort(If(c.Size < 0, &HFFFF, c.Size)))
                Case ColKind.Text, ColKind.NText
                    out.Write(CByte(If(c.Kind = ColKind.Text, &H23, &H63)))
                    out.Write(If(c.Kind = ColKind.Text, &H7FFFFFFF, &H7FFFFFFE)) : out.Write(Collation)
                    out.Write(CByte(1)) : out.Write(CUShort(c.Table.Length)) : out.Write(Encoding.Unicode.GetBytes(c.Table))
            End Select
            WriteBVarChar(c.Name)
        Next
        For Each row In res.Rows
            out.Write(CByte(&HD1)) ' ROW
            For i = 0 To row.Length - 1
                WriteValue(res.Columns(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteValue(c As ColumnInfo, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Kind
            Case ColKind.Int
                If isNull Then out.Write(CByte(0)) : Return
                Dim n = Convert.ToInt64(v, Globalization.CultureInfo.InvariantCulture)
                out.Write(CByte(c.Size))
                Select Case c.Size
                    Case 1 : out.Write(CByte(n))
                    Case 2 : out.Write(CShort(n))
                    Case 4 : out.Write(CInt(n))
                    Case Else : out.Write(n)
                End Select
            Case ColKind.Bit
                If isNull Then out.Write(CByte(0)) Else out.Write(CByte(1)) : out.Write(CByte(If(Convert.ToInt64(v) <> 0, 1, 0)))
            Case ColKind.Float
                If isNull Then out.Write(CByte(0)) Else out.Write(CByte(8)) : out.Write(Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture))
            Case ColKind.DateTime
                If isNull Then out.Write(CByte(0)) : Return
                Dim dt = SqlEngine.DaysTicks(v)
                out.Write(CByte(8)) : out.Write(dt.Days) : out.Write(dt.Ticks)
            Case ColKind.Text, ColKind.NText
                If isNull Then out.Write(CByte(0)) : Return
                Dim data = Encode(c.Kind, v)
                out.Write(CByte(16)) : out.Write(New Byte(15) {}) : out.Write(New Byte(7) {}) ' text pointer, timestamp
                out.Write(data.Length) : out.Write(data)
            Case Else ' (N)VARCHAR, (N)CHAR, VARBINARY
                If Not isNull AndAlso (c.Kind = ColKind.NChar OrElse c.Kind = ColKind.Char) Then v = CStr(v).PadRight(c.Size)
                Dim data = If(isNull, Nothing, Encode(c.Kind, v))
                If c.Size >= 0 Then
                    If isNull Then out.Write(&HFFFFUS) Else out.Write(CUShort(data.Length)) : out.Write(data)
                ElseIf isNull Then
                    out.Write(ULong.MaxValue) ' PLP NULL
                Else
                    out.Write(CULng(data.Length))
                    If data.Length > 0 Then out.Write(data.Length) : out.Write(data)
                    out.Write(0) ' PLP terminator
                End If
        End Select
    End Sub

    Private Shared Function Encode(kind As ColKind, v As Object) As Byte()
        If TypeOf v Is Byte() Then Return DirectCast(v, Byte())
        Dim s = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
        Select Case kind
            Case ColKind.VarChar, ColKind.Char, ColKind.Text : Return Ansi.GetBytes(s)
            Case ColKind.Binary : Return Encoding.UTF8.GetBytes(s)
        End Select
        Return Encoding.Unicode.GetBytes(s)
    End Function

    Private Sub WriteDone(token As Byte, status As UShort, curCmd As UShort, count As Long)
        out.Write(token) : out.Write(status) : out.Write(curCmd) : out.Write(count)
    End Sub

    Private Sub WriteError(message As String)
        Const server = "SqlServerStub"
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        out.Write(CByte(&HAA))
        out.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        out.Write(50000) : out.Write(CByte(1)) : out.Write(CByte(16)) ' number, state, class
        out.Write(CUShort(message.Length)) : out.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(server) : WriteBVarChar("") : out.Write(1) ' server, procedure, line
    End Sub

    Private Sub WriteEnvChange(type As Byte, newValue As String, oldValue As String)
        out.Write(CByte(&HE3)) : out.Write(CUShort(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2))
        out.Write(type) : WriteBVarChar(newValue) : WriteBVarChar(oldValue)
    End Sub

    Private Sub WriteBVarChar(s As String)
        out.Write(CByte(s.Length)) : out.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub WriteBE(n As Integer)
        out.Write(CByte(n >> 8)) : out.Write(CByte(n And &HFF))
    End Sub

    ' Reads the little-endian request payload.
    Private Class Reader
        Public Pos As Integer
        Private ReadOnly data As Byte()
        Public Sub New(data As Byte())
            Me.data = data
        End Sub
        Public ReadOnly Property Length As Integer
            Get
                Return data.Length
            End Get
        End Property
        Public Function Peek() As Byte
            Return data(Pos)
        End Function
        Public Sub Skip(n As Integer)
            Pos += n
        End Sub
        Public Function Bytes(n As Integer) As Byte()
            If Pos + n > data.Length Then Throw New IndexOutOfRangeException("message too short")
            Dim b(n - 1) As Byte
            Array.Copy(data, Pos, b, 0, n)
            Pos += n
            Return b
        End Function
        Public Function U8() As Byte
            Pos += 1
            Return data(Pos - 1)
        End Function
        Public Function U16() As Integer
            Return BitConverter.ToUInt16(Bytes(2), 0)
        End Function
        Public Function I32() As Integer
            Return BitConverter.ToInt32(Bytes(4), 0)
        End Function
        Public Function UStr(chars As Integer) As String
            Return Encoding.Unicode.GetString(Bytes(chars * 2))
        End Function
        ' A partially length-prefixed value: total length (or all ones for NULL), chunks, a 0 terminator.
        Public Function Plp() As Byte()
            Dim total = BitConverter.ToUInt64(Bytes(8), 0)
            If total = ULong.MaxValue Then Return Nothing
            Dim ms As New MemoryStream()
            Do
                Dim n = I32()
                If n = 0 Then Return ms.ToArray()
                ms.Write(Bytes(n), 0, n)
            Loop
        End Function
    End Class
End Class
