' Stand-in for Microsoft SQL Server: the TDS side. It speaks the part of TDS 7.4 that the SqlClient of
' Mono (the managed SqlClient of .NET Core) uses: PRELOGIN with "encryption not supported", LOGIN7,
' SQL batches, RPC calls (sp_executesql and stored procedures), attention and transaction manager
' requests, and answers with COLMETADATA/ROW, DONE, RETURNSTATUS, ENVCHANGE and ERROR tokens. The
' statements run on Engine.vb.
Imports System.Net.Sockets

''' <summary>
''' Serves one client connection. Run reads each TDS message, gives it by type to a handler that
''' runs it on the Engine session and buffers the reply tokens in _out, and Flush cuts that buffer
''' into packets. Unlike SQL Server, this stub never checks login credentials, always refuses
''' encryption and always uses 4096-byte packets.
''' </summary>
Public Class TdsSession
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _server As Engine
    Private _session As Session
    Private _out As New MemoryStream
    Private _outType As Byte = 4
    Private _tranId As Long
    Private Const PacketSize As Integer = 4096

    Public Sub New(client As TcpClient, server As Engine)
        _stream = client.GetStream()
        _server = server
    End Sub

    Public Sub Run()
        Try
            Do
                Dim status As Byte
                Dim type As Byte
                Dim payload = ReadMessage(type, status)
                If payload Is Nothing Then Exit Do
                If (status And &H8) <> 0 AndAlso _session IsNot Nothing Then _session.Reset()
                Try
                    Select Case type
                        Case &H12 : PreLogin()
                        Case &H10 : Login(payload)
                        Case &H1 : Batch(payload)
                        Case &H3 : Rpc(payload)
                        ' Attention gets an immediate DONE with the attention flag and cancels
                        ' nothing, since each request has already run to its end; SQL Server stops
                        ' the running batch before it answers.
                        Case &H6 : WriteDone(&HFD, &H20, 0, 0) : Flush()
                        Case &HE : TransactionRequest(payload)
                        Case Else : Exit Do
                    End Select
                Catch ex As Exception When type = &H1 OrElse type = &H3 OrElse type = &HE
                    _out = New MemoryStream
                    ' Any failure other than SqlFail is reported as error 50000, and every error
                    ' here has severity 16, whereas SQL Server gives each error its own number and
                    ' severity.
                    WriteError(If(TypeOf ex Is SqlFail, DirectCast(ex, SqlFail).Number, 50000), ex.Message, 16)
                    WriteDone(&HFD, 2, 0, 0)
                    Flush()
                End Try
            Loop
        Finally
            ' The connection has closed: its open transaction is rolled back.
            If _session IsNot Nothing Then _session.Reset()
        End Try
    End Sub

    ' ---------- packets ----------

    Private Function ReadFully(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim r = _stream.Read(b, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return b
    End Function

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim first = True
        Do
            Dim h = ReadFully(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body = ReadFully(len - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Sub Flush()
        Dim data = _out.ToArray()
        Dim pos = 0
        Dim id As Byte = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim h As Byte() = {_outType, If(last, CByte(1), CByte(0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, id, 0}
            _stream.Write(h, 0, 8)
            _stream.Write(data, pos, n)
            pos += n
            id = CByte((id + 1) And &HFF)
            If last Then Exit Do
        Loop
        _out = New MemoryStream
        _outType = 4
    End Sub

    Private Sub B(v As Byte)
        _out.WriteByte(v)
    End Sub

    Private Sub U16(v As Integer)
        B(CByte(v And &HFF)) : B(CByte((v >> 8) And &HFF))
    End Sub

    Private Sub I32(v As Integer)
        _out.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub

    Private Sub I64(v As Long)
        _out.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub

    Private Sub Bytes(v As Byte())
        _out.Write(v, 0, v.Length)
    End Sub

    Private Sub BVarChar(s As String)
        B(CByte(s.Length)) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub UsVarChar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' ---------- login ----------

    Private Sub PreLogin()
        ' Options: VERSION, ENCRYPTION (2 = not supported, so no TLS), INSTOPT, THREADID, MARS.
        Dim opts As Byte() = {0, 1, 2, 3, 4}
        Dim lens As Integer() = {6, 1, 1, 0, 1}
        Dim offset = opts.Length * 5 + 1
        For k = 0 To opts.Length - 1
            B(opts(k)) : B(CByte(offset >> 8)) : B(CByte(offset And &HFF)) : B(0) : B(CByte(lens(k)))
            offset += lens(k)
        Next
        B(&HFF)
        Bytes(New Byte() {15, 0, 7, &HD0, 0, 0})
        B(2) : B(0) : B(0)
        Flush()
    End Sub

    Private Sub Login(p As Byte())
        ' Only the database name is read from LOGIN7. The user name and password are ignored, so
        ' credentials never refuse a login, unlike SQL Server, which authenticates them.
        Dim db = LoginString(p, 68)
        Try
            _session = _server.OpenSession(If(db = "", "master", db))
        Catch ex As Exception
            WriteError(4060, "Cannot open database """ & db & """ requested by the login. " & ex.Message, 11)
            WriteDone(&HFD, 2, 0, 0)
            Flush()
            Return
        End Try
        EnvChange(1, _session.DatabaseName, "master")
        ' Collation SQL_Latin1_General_CP1_CI_AS.
        Dim coll As Byte() = {&H9, &H4, &HD0, 0, &H34}
        B(&HE3) : U16(3 + coll.Length) : B(7) : B(CByte(coll.Length)) : Bytes(coll) : B(0)
        ' The packet size is always announced and used as 4096, whatever size LOGIN7 asked for;
        ' SQL Server takes the client's requested size within its limits.
        EnvChange(4, PacketSize.ToString(), PacketSize.ToString())
        Dim prog = "SQL Server stand-in"
        B(&HAD) : U16(1 + 4 + 1 + prog.Length * 2 + 4) : B(1)
        Bytes(New Byte() {&H74, 0, 0, 4})
        BVarChar(prog)
        Bytes(New Byte() {15, 0, 7, &HD0})
        WriteDone(&HFD, 0, 0, 0)
        Flush()
    End Sub

    Private Shared Function LoginString(p As Byte(), at As Integer) As String
        Dim ib = BitConverter.ToUInt16(p, at)
        Dim cch = BitConverter.ToUInt16(p, at + 2)
        Return Encoding.Unicode.GetString(p, ib, cch * 2)
    End Function

    Private Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        B(&HE3) : U16(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2) : B(type)
        BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    ' ---------- requests ----------

    Private Shared Function SkipHeaders(p As Byte()) As Integer
        If p.Length >= 4 Then
            Dim total = BitConverter.ToInt32(p, 0)
            If total >= 4 AndAlso total <= p.Length Then Return total
        End If
        Return 0
    End Function

    Private Sub Batch(p As Byte())
        Dim start = SkipHeaders(p)
        Dim sql = Encoding.Unicode.GetString(p, start, p.Length - start)
        Dim before = _session.DatabaseName
        Dim results = _session.Execute(sql, Nothing)
        If _session.DatabaseName <> before Then EnvChange(1, _session.DatabaseName, before)
        WriteResults(results, False)
        WriteDone(&HFD, FinalStatus(results), 0, 0)
        Flush()
    End Sub

    Private Sub Rpc(p As Byte())
        Dim r As New PayloadReader(p, SkipHeaders(p))
        Dim nameLen = r.U16()
        Dim name As String
        If nameLen = &HFFFF Then
            Dim id = r.U16()
            ' Only procedure id 10 gets a name. Other well-known ids, such as sp_prepare or
            ' sp_execute, become '#' names, where SQL Server runs those system procedures.
            name = If(id = 10, "sp_executesql", "#" & id)
        Else
            name = r.UcsString(nameLen)
        End If
        r.U16()
        Dim args As New List(Of KeyValuePair(Of String, Object))
        While r.Pos < p.Length
            Dim pn = r.UcsString(r.Byte1())
            r.Byte1()
            args.Add(New KeyValuePair(Of String, Object)(pn, r.TypedValue()))
        End While
        Dim results As List(Of Result)
        Dim returnStatus = 0
        If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            ' The second argument, the parameter declaration list, is skipped, so declared types
            ' are not applied and output parameters never come back as RETURNVALUE tokens, unlike
            ' SQL Server.
            For k = 2 To args.Count - 1
                vars(args(k).Key) = args(k).Value
            Next
            results = _session.Execute(CStr(If(args.Count > 0, args(0).Value, "")), vars)
        Else
            results = _session.ExecuteProcedure(name, args, returnStatus)
        End If
        WriteResults(results, True)
        B(&H79) : I32(returnStatus)
        WriteDone(&HFE, FinalStatus(results), 0, 0)
        Flush()
    End Sub

    ''' <summary>
    ''' SqlTransaction's requests: begin (5), commit (7) and rollback (8), each answered with the
    ''' ENVCHANGE that gives or ends the transaction's descriptor.
    ''' </summary>
    Private Sub TransactionRequest(p As Byte())
        Dim request = BitConverter.ToUInt16(p, SkipHeaders(p))
        ' Only begin, commit and rollback do anything, and begin ignores the isolation level it is
        ' sent. Any other request, such as saving a savepoint, gets just a DONE, while SQL Server
        ' acts on it.
        Select Case request
            Case 5
                _session.BeginTran()
                _session.TranByClient = True
                _tranId += 1
                TranChange(8, BitConverter.GetBytes(_tranId), New Byte() {})
            Case 7, 8
                If request = 7 Then
                    _session.CommitTran()
                    TranChange(9, New Byte() {}, BitConverter.GetBytes(_tranId))
                Else
                    ' A transaction that an error has already rolled back ends quietly.
                    If _session.InTran Then _session.RollbackTran()
                    TranChange(10, New Byte() {}, BitConverter.GetBytes(_tranId))
                End If
        End Select
        WriteDone(&HFD, 0, 0, 0)
        Flush()
    End Sub

    Private Sub TranChange(type As Byte, newValue As Byte(), oldValue As Byte())
        B(&HE3) : U16(3 + newValue.Length + oldValue.Length) : B(type)
        B(CByte(newValue.Length)) : Bytes(newValue) : B(CByte(oldValue.Length)) : Bytes(oldValue)
    End Sub

    Private Shared Function FinalStatus(results As List(Of Result)) As Integer
        Return If(results.Any(Function(x) x.ErrorMessage IsNot Nothing), 2, 0)
    End Function

    ' ---------- results ----------

    Private Sub WriteResults(results As List(Of Result), inProc As Boolean)
        Dim doneToken As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        For Each res In results
            If res.ErrorMessage IsNot Nothing Then
                WriteError(res.ErrorNumber, res.ErrorMessage, 16)
                WriteDone(doneToken, 2 Or 1, 0, 0)
            ElseIf res.Columns IsNot Nothing Then
                WriteRowSet(res)
                WriteDone(doneToken, &H10 Or 1, &HC1, res.Rows.Count)
            ElseIf res.RowCount >= 0 Then
                WriteDone(doneToken, &H10 Or 1, &HC3, res.RowCount)
            End If
        Next
    End Sub

    Private Sub WriteDone(token As Byte, status As Integer, curCmd As Integer, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Private Sub WriteError(number As Integer, message As String, severity As Byte)
        Dim srv = "127.0.0.1"
        B(&HAA)
        U16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + srv.Length * 2 + 1 + 4)
        I32(number) : B(1) : B(severity)
        UsVarChar(message) : BVarChar(srv) : BVarChar("") : I32(1)
    End Sub

    Private Sub WriteRowSet(res As Result)
        Dim n = res.Columns.Count
        Dim big(n - 1) As Boolean
        For c = 0 To n - 1
            Dim col = res.Columns(c)
            ' NVarChar and VarBinary columns are declared with length 8000, or as MAX only when
            ' some value in this result is over 8000 bytes. SQL Server uses each column's declared
            ' size.
            If col.Type = ColType.NVarChar OrElse col.Type = ColType.VarBinary Then
                For Each row In res.Rows
                    If RawBytes(col.Type, row(c)) IsNot Nothing AndAlso RawBytes(col.Type, row(c)).Length > 8000 Then big(c) = True : Exit For
                Next
            End If
        Next
        B(&H81) : U16(n)
        For c = 0 To n - 1
            Dim col = res.Columns(c)
            ' Every column is sent with user type 0 and the nullable flag, and every decimal with
            ' precision 38, where SQL Server describes each column as it is declared.
            I32(0) : U16(1)
            Select Case col.Type
                Case ColType.Int : B(&H26) : B(4)
                Case ColType.BigInt : B(&H26) : B(8)
                Case ColType.Bit : B(&H68) : B(1)
                Case ColType.Float : B(&H6D) : B(8)
                Case ColType.DateTime : B(&H6F) : B(8)
                Case ColType.Guid : B(&H24) : B(16)
                Case ColType.Decimal : B(&H6A) : B(17) : B(38) : B(CByte(col.Scale))
                Case ColType.NVarChar : B(&HE7) : U16(If(big(c), &HFFFF, 8000)) : Bytes(New Byte() {&H9, &H4, &HD0, 0, &H34})
                Case ColType.VarBinary : B(&HA5) : U16(If(big(c), &HFFFF, 8000))
            End Select
            BVarChar(col.Name)
        Next
        For Each row In res.Rows
            B(&HD1)
            For c = 0 To n - 1
                WriteValue(res.Columns(c), row(c), big(c))
            Next
        Next
    End Sub

    Private Shared Function RawBytes(t As ColType, v As Object) As Byte()
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If t = ColType.VarBinary Then
            If TypeOf v Is Byte() Then Return DirectCast(v, Byte())
            Return Encoding.UTF8.GetBytes(CStr(v))
        End If
        Return Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
    End Function

    Private Sub WriteValue(col As Column, v As Object, big As Boolean)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case col.Type
            Case ColType.NVarChar, ColType.VarBinary
                Dim raw = RawBytes(col.Type, v)
                If big Then
                    If raw Is Nothing Then I64(-1) : Return
                    I64(raw.Length)
                    If raw.Length > 0 Then I32(raw.Length) : Bytes(raw)
                    I32(0)
                ElseIf raw Is Nothing Then
                    U16(&HFFFF)
                Else
                    U16(raw.Length) : Bytes(raw)
                End If
                Return
        End Select
        If isNull Then B(0) : Return
        Dim data As Byte()
        Try
            data = FixedBytes(col, v)
        Catch ex As Exception
            ' A value that does not fit the column's type (such as text in a datetime column) reads as NULL.
            data = New Byte() {}
        End Try
        B(CByte(data.Length)) : Bytes(data)
    End Sub

    Private Shared Function FixedBytes(col As Column, v As Object) As Byte()
        Select Case col.Type
            Case ColType.Int : Return BitConverter.GetBytes(CInt(Convert.ToInt64(v)))
            Case ColType.BigInt : Return BitConverter.GetBytes(Convert.ToInt64(v))
            Case ColType.Bit : Return {If(Values.ToBool(v), CByte(1), CByte(0))}
            Case ColType.Float : Return BitConverter.GetBytes(Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture))
            Case ColType.Guid : Return Values.ToGuid(v).ToByteArray()
            Case ColType.DateTime
                Dim d = Values.ToDate(v)
                Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                Dim ticks = CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                Return BitConverter.GetBytes(days).Concat(BitConverter.GetBytes(ticks)).ToArray()
        End Select
        Dim m = Math.Round(Convert.ToDecimal(v, Globalization.CultureInfo.InvariantCulture), col.Scale, MidpointRounding.AwayFromZero)
        Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(m) * CDec(Math.Pow(10, col.Scale))))
        Dim r As New List(Of Byte) From {If(m < 0, CByte(0), CByte(1))}
        For k = 0 To 2 : r.AddRange(BitConverter.GetBytes(bits(k))) : Next
        r.AddRange(BitConverter.GetBytes(0))
        Return r.ToArray()
    End Function
End Class

''' <summary>Reads the parts of a request payload: lengths, names and typed RPC parameter values.</summary>
Public Class PayloadReader
    Private ReadOnly _p As Byte()
    Public Pos As Integer

    Public Sub New(p As Byte(), start As Integer)
        _p = p
        Pos = start
    End Sub

    Public Function Byte1() As Integer
        Pos += 1
        Return _p(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(_p, Pos - 2)
    End Function

    Public Function Take(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(_p, Pos, b, 0, n)
        Pos += n
        Return b
    End Function

    Public Function UcsString(chars As Integer) As String
        Pos += chars * 2
        Return Encoding.Unicode.GetString(_p, Pos - chars * 2, chars * 2)
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(_p, Pos) : Pos += 8
        If total = UInt64.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = BitConverter.ToInt32(_p, Pos) : Pos += 4
            If n = 0 Then Exit Do
            ms.Write(_p, Pos, n) : Pos += n
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>Reads TYPE_INFO and the value that follows it; returns DBNull for NULL.</summary>
    Public Function TypedValue() As Object
        Dim t = Byte1()
        Select Case t
            Case &H30, &H32, &H34, &H38, &H7F, &H3A, &H3B, &H3C, &H3D, &H3E, &H7A
                Dim fixedLen = If(t = &H30 OrElse t = &H32, 1, If(t = &H34, 2, If(t = &H38 OrElse t = &H3A OrElse t = &H3B OrElse t = &H7A, 4, 8)))
                Dim kind = If(t = &H32, &H68, If(t = &H3B OrElse t = &H3E, &H6D, If(t = &H3C OrElse t = &H7A, &H6E, If(t = &H3A OrElse t = &H3D, &H6F, &H26))))
                Return Fixed(kind, Take(fixedLen))
            Case &H1F
                Return DBNull.Value
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Byte1()
                Dim n = Byte1()
                If n = 0 Then Return DBNull.Value
                Return Fixed(t, Take(n))
            Case &H6A, &H6C
                Byte1() : Byte1()
                Dim scale = Byte1()
                Dim n = Byte1()
                If n = 0 Then Return DBNull.Value
                Dim sign = Byte1()
                Dim m = Take(n - 1)
                Dim w(2) As Integer
                For k = 0 To Math.Min(m.Length, 12) - 1
                    w(k \ 4) = w(k \ 4) Or (CInt(m(k)) << (8 * (k Mod 4)))
                Next
                Return New Decimal(w(0), w(1), w(2), sign = 0, CByte(scale))
            Case &H28
                Dim n = Byte1()
                If n = 0 Then Return DBNull.Value
                Dim d = Take(3)
                Return New DateTime(1, 1, 1).AddDays(d(0) Or (CInt(d(1)) << 8) Or (CInt(d(2)) << 16))
            Case &H29, &H2A, &H2B
                Dim scale = Byte1()
                Dim n = Byte1()
                If n = 0 Then Return DBNull.Value
                Dim d = Take(n)
                Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim units As Long = 0
                For k = tlen - 1 To 0 Step -1
                    units = (units << 8) Or d(k)
                Next
                Dim time = TimeSpan.FromTicks(CLng(units * Math.Pow(10, 7 - scale)))
                If t = &H29 Then Return time
                Dim days = d(tlen) Or (CInt(d(tlen + 1)) << 8) Or (CInt(d(tlen + 2)) << 16)
                Return New DateTime(1, 1, 1).AddDays(days).Add(time)
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF
                Dim max = U16()
                If t = &HA7 OrElse t = &HAF OrElse t = &HE7 OrElse t = &HEF Then Take(5)
                Dim data As Byte()
                If max = &HFFFF Then
                    data = Plp()
                Else
                    Dim n = U16()
                    data = If(n = &HFFFF, Nothing, Take(n))
                End If
                Return Chars(t, data)
            Case &H22, &H23, &H63
                Pos += 4
                If t <> &H22 Then Take(5)
                Dim n = BitConverter.ToInt32(_p, Pos) : Pos += 4
                If n = -1 Then Return DBNull.Value
                Return Chars(If(t = &H22, &HA5, If(t = &H23, &HA7, &HE7)), Take(n))
            Case &HF1
                ' XML parameters tied to a schema collection are refused; SQL Server accepts them.
                If Byte1() <> 0 Then Throw New NotSupportedException("xml schema")
                Return Chars(&HE7, Plp())
        End Select
        Throw New NotSupportedException("parameter type 0x" & t.ToString("X2"))
    End Function

    Private Shared Function Chars(t As Integer, data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        If t = &HA5 OrElse t = &HAD Then Return data
        If t = &HE7 OrElse t = &HEF Then Return Encoding.Unicode.GetString(data)
        ' varchar and text values are decoded as ISO-8859-1 whatever collation the skipped bytes
        ' name, while SQL Server uses that collation's code page.
        Return Encoding.GetEncoding(28591).GetString(data)
    End Function

    Private Shared Function Fixed(kind As Integer, d As Byte()) As Object
        Select Case kind
            Case &H26
                Select Case d.Length
                    Case 1 : Return CLng(d(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(d, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(d, 0))
                    Case Else : Return BitConverter.ToInt64(d, 0)
                End Select
            Case &H68 : Return d(0) <> 0
            Case &H6D : Return If(d.Length = 4, CDbl(BitConverter.ToSingle(d, 0)), BitConverter.ToDouble(d, 0))
            Case &H6E
                If d.Length = 4 Then Return BitConverter.ToInt32(d, 0) / 10000D
                Return ((CLng(BitConverter.ToInt32(d, 0)) << 32) Or BitConverter.ToUInt32(d, 4)) / 10000D
            Case &H6F
                If d.Length = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(d, 0)).AddMinutes(BitConverter.ToUInt16(d, 2))
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(d, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(d, 4) / 0.3))
            Case &H24 : Return New Guid(d)
        End Select
        Return DBNull.Value
    End Function
End Class
