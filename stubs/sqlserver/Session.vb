' Stand-in for Microsoft SQL Server: it speaks TDS 7.4 to SqlClient and hands the work to PostgreSQL.
' This part is one client connection: it reads TDS requests, runs them on its own PostgreSQL session
' and answers with TDS tokens.
Imports System.IO

Friend Class Session

    Private ReadOnly _client As TcpClient
    Private ReadOnly _net As NetworkStream
    Private ReadOnly _spid As Integer
    Private _pg As NpgsqlConnection
    Private _packetSize As Integer = 4096
    Private _inTran As Boolean
    Private _tranId As Long
    Private _out As New MemoryStream
    Private _w As BinaryWriter

    ' SQL_Latin1_General_CP1_CI_AS: the collation of every string that goes to the client.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Base1900 As New DateTime(1900, 1, 1)

    Public Sub New(c As TcpClient, spid As Integer)
        _client = c
        _net = c.GetStream()
        _spid = spid
        _w = New BinaryWriter(_out)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' Reset-connection only rolls back an open transaction here. SQL Server's reset
                ' also clears other session state, such as temporary tables and SET options.
                If (status And &H18) <> 0 AndAlso _inTran Then
                    ' A pooled connection is reset: an open transaction ends.
                    RunPg("ROLLBACK") : _inTran = False
                End If
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : Login(msg)
                    Case &H1 : Batch(msg)
                    Case &H3 : Rpc(msg)
                    Case &HE : TranManager(msg)
                    Case &H6 : Done(&HFD, &H20, 0, 0)
                    ' Other TDS message types, such as bulk load, are refused here, while SQL
                    ' Server accepts them.
                    Case Else
                        [Error]("TDS message type " & type & " is not supported by the stand-in")
                        Done(&HFD, 2, 0, 0)
                End Select
                Flush()
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
        Finally
            If _pg IsNot Nothing Then _pg.Dispose()
            _client.Close()
        End Try
    End Sub

#Region "Packets"
    Private Function ReadFully(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = _net.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim all As New MemoryStream
        Dim first = True
        Do
            Dim h = ReadFully(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body = ReadFully(len - 8)
            If body Is Nothing Then Return Nothing
            all.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return all.ToArray()
    End Function

    Private Sub Flush()
        Dim data = _out.ToArray()
        Dim size = _packetSize - 8
        Dim pos = 0
        Dim id As Byte = 1
        Do
            Dim n = Math.Min(size, data.Length - pos)
            Dim last = (pos + n >= data.Length)
            Dim p(n + 7) As Byte
            p(0) = 4 : p(1) = CByte(If(last, 1, 0))
            p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And &HFF)
            p(4) = CByte(_spid >> 8) : p(5) = CByte(_spid And &HFF) : p(6) = id : p(7) = 0
            Array.Copy(data, pos, p, 8, n)
            _net.Write(p, 0, p.Length)
            pos += n : id = CByte((id + 1) And &HFF)
            If last Then Exit Do
        Loop
        _out.SetLength(0)
    End Sub

    Private Sub BVarchar(s As String)
        _w.Write(CByte(s.Length)) : _w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub Token(tok As Byte, body As Byte())
        _w.Write(tok) : _w.Write(CUShort(body.Length)) : _w.Write(body)
    End Sub

    Private Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Dim m As New MemoryStream
        m.WriteByte(type)
        m.WriteByte(CByte(newValue.Length)) : m.Write(newValue, 0, newValue.Length)
        m.WriteByte(CByte(oldValue.Length)) : m.Write(oldValue, 0, oldValue.Length)
        Token(&HE3, m.ToArray())
    End Sub

    Private Sub EnvChangeText(type As Byte, newValue As String, oldValue As String)
        Dim m As New MemoryStream
        m.WriteByte(type)
        Dim b = Encoding.Unicode.GetBytes(newValue)
        m.WriteByte(CByte(newValue.Length)) : m.Write(b, 0, b.Length)
        b = Encoding.Unicode.GetBytes(oldValue)
        m.WriteByte(CByte(oldValue.Length)) : m.Write(b, 0, b.Length)
        Token(&HE3, m.ToArray())
    End Sub

    Private Sub Done(tok As Byte, status As Integer, curCmd As Integer, count As Long)
        _w.Write(tok) : _w.Write(CUShort(status)) : _w.Write(CUShort(curCmd)) : _w.Write(count)
    End Sub

    Private Sub [Error](message As String, Optional number As Integer = 50000)
        Dim m As New MemoryStream
        Dim w As New BinaryWriter(m)
        w.Write(number) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(message.Length)) : w.Write(Encoding.Unicode.GetBytes(message))
        w.Write(CByte(0)) : w.Write(CByte(0)) : w.Write(1)
        Token(&HAA, m.ToArray())
    End Sub
#End Region

#Region "Login"
    Private Sub PreLogin()
        ' Options VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS.
        Dim data As Byte() = {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF,
                              10, 0, 6, &H40, 0, 0, 2, 0, 0}
        _w.Write(data)
    End Sub

    Private Sub Login(msg As Byte())
        ' The login's user name and password are never read, so any credentials succeed once
        ' PostgreSQL opens. The requested database is echoed back without a check. SQL Server
        ' rejects a wrong login or an unknown database.
        _packetSize = BitConverter.ToInt32(msg, 8)
        Dim dbOff = BitConverter.ToUInt16(msg, 68), dbLen = BitConverter.ToUInt16(msg, 70)
        Dim db = If(dbLen > 0, Encoding.Unicode.GetString(msg, dbOff, dbLen * 2), "quatanex")
        Try
            _pg = New NpgsqlConnection(PgConn)
            _pg.Open()
        Catch ex As Exception
            [Error]("Login failed: " & ex.Message, 18456)
            Done(&HFD, 2, 0, 0)
            Return
        End Try
        EnvChangeText(1, db, "master")
        EnvChange(7, Collation, {})
        EnvChangeText(2, "us_english", "")
        EnvChangeText(4, _packetSize.ToString(), "4096")
        Dim m As New MemoryStream
        Dim w As New BinaryWriter(m)
        Dim prog = "Microsoft SQL Server"
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4})
        w.Write(CByte(prog.Length)) : w.Write(Encoding.Unicode.GetBytes(prog))
        w.Write(New Byte() {10, 0, 6, &H40})
        Token(&HAD, m.ToArray())
        Done(&HFD, 0, 0, 0)
    End Sub
#End Region

#Region "Requests"
    Private Shared Function SkipHeaders(msg As Byte()) As Integer
        Return BitConverter.ToInt32(msg, 0)
    End Function

    Private Sub Batch(msg As Byte())
        Dim p = SkipHeaders(msg)
        Dim sql = Encoding.Unicode.GetString(msg, p, msg.Length - p)
        RunBatch(sql, New Dictionary(Of String, NpgsqlParameter)(StringComparer.OrdinalIgnoreCase), False)
    End Sub

    Private Sub Rpc(msg As Byte())
        Dim r As New TdsReader(msg)
        r.Pos = SkipHeaders(msg)
        Dim nameLen = r.U16()
        Dim proc As String
        If nameLen = &HFFFF Then
            proc = If(r.U16() = 10, "sp_executesql", "?")
        Else
            proc = r.UStr(nameLen)
        End If
        r.U16() ' option flags
        Dim sql As String = Nothing
        Dim ps As New Dictionary(Of String, NpgsqlParameter)(StringComparer.OrdinalIgnoreCase)
        Dim n = 0
        Try
            While r.Pos < msg.Length
                Dim pname = r.UStr(r.U8())
                r.U8() ' status flags
                Dim p = r.Param()
                If n = 0 Then
                    sql = CStr(p.Value)
                ElseIf n > 1 Then
                    ps(pname) = p
                End If
                n += 1
            End While
        Catch ex As Exception
            [Error]("The stand-in could not read the RPC parameters: " & ex.Message)
            Done(&HFE, 2, 0, 0)
            Return
        End Try
        ' Only sp_executesql is run, named either directly or by procedure id 10. SQL Server also
        ' runs its other system procedures, such as sp_prepare and sp_execute, and user
        ' procedures.
        If Not proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            [Error]("Could not find stored procedure '" & proc & "'.", 2812)
            Done(&HFE, 2, 0, 0)
            Return
        End If
        RunBatch(sql, ps, True)
    End Sub

    Private Sub TranManager(msg As Byte())
        Dim p = SkipHeaders(msg)
        Dim req = BitConverter.ToUInt16(msg, p)
        Try
            Select Case req
                Case 5
                    RunPg("BEGIN")
                    _inTran = True : _tranId += 1
                    EnvChange(8, BitConverter.GetBytes(_tranId), {})
                Case 7, 8
                    RunPg(If(req = 7, "COMMIT", "ROLLBACK"))
                    _inTran = False
                    EnvChange(CByte(If(req = 7, 9, 10)), {}, BitConverter.GetBytes(_tranId))
                ' Only begin, commit and rollback requests are handled, and the isolation level
                ' and transaction name in a begin request are ignored. SQL Server also handles
                ' requests such as save transaction and applies the requested isolation level.
                Case Else
                    [Error]("Transaction request " & req & " is not supported by the stand-in")
                    Done(&HFD, 2, 0, 0)
                    Return
            End Select
            Done(&HFD, 0, 0, 0)
        Catch ex As NpgsqlException
            [Error](ex.Message)
            Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Private Sub RunPg(sql As String)
        Using cmd As New NpgsqlCommand(sql, _pg)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub RunBatch(sql As String, ps As Dictionary(Of String, NpgsqlParameter), rpc As Boolean)
        Dim stmts = Rewriter.Split(sql)
        Dim inner As Byte = If(rpc, CByte(&HFF), CByte(&HFD))
        Dim failed = 0
        For k = 0 To stmts.Count - 1
            Dim more = If(k < stmts.Count - 1 OrElse rpc, 1, 0)
            Dim st As PgStatement = Nothing
            Try
                st = Rewriter.Translate(stmts(k))
                If st.Sql Is Nothing Then
                    Done(inner, more, 0, 0)
                    Continue For
                End If
                Using cmd As New NpgsqlCommand(st.Sql, _pg)
                    For Each name In st.Params
                        Dim p As NpgsqlParameter = Nothing
                        If Not ps.TryGetValue(name, p) Then Throw New ApplicationException("Must declare the scalar variable """ & name & """.")
                        cmd.Parameters.Add(p.Clone())
                    Next
                    Using rd = cmd.ExecuteReader()
                        If rd.FieldCount > 0 Then
                            Dim rows = SendRows(rd, st)
                            Done(inner, more Or &H10, &HC1, rows)
                        ElseIf rd.RecordsAffected >= 0 Then
                            Done(inner, more Or &H10, 0, rd.RecordsAffected)
                        Else
                            Done(inner, more, 0, 0)
                        End If
                    End Using
                End Using
                If st.Sql = "BEGIN" Then _inTran = True
                If st.Sql = "COMMIT" OrElse st.Sql = "ROLLBACK" Then _inTran = False
            Catch ex As Exception When TypeOf ex Is NpgsqlException OrElse TypeOf ex Is ApplicationException OrElse TypeOf ex Is InvalidCastException
                Dim m = If(TypeOf ex Is PostgresException, CType(ex, PostgresException).MessageText, ex.Message)
                Console.Error.WriteLine("error: " & m & vbLf & "  T-SQL: " & sql & vbLf & "  PostgreSQL: " & If(st Is Nothing, "", st.Sql))
                Dim state = If(TypeOf ex Is PostgresException, CType(ex, PostgresException).SqlState, "")
                ' Only PostgreSQL unique and foreign-key violations get SQL Server numbers (2627
                ' and 547). Every other failure is reported as 50000, where SQL Server gives each
                ' error its own number.
                [Error](m, If(state = "23505", 2627, If(state = "23503", 547, 50000)))
                ' A failed statement ends the whole batch here. In SQL Server many errors, such as
                ' a key violation, end only that statement, and the batch goes on.
                If Not rpc Then
                    Done(&HFD, 2, 0, 0)
                    Return
                End If
                failed = 2
                Exit For
            End Try
        Next
        If rpc Then
            _w.Write(CByte(&H79)) : _w.Write(0)
            Done(&HFE, failed, &HE0, 0)
        End If
    End Sub
#End Region

#Region "Results"
    Private Enum Col
        Int
        Bit
        Float
        Real
        Dec
        DateTime
        Str
        Bin
        Guid
    End Enum

    Private Function SendRows(rd As NpgsqlDataReader, st As PgStatement) As Long
        Dim n = rd.FieldCount
        Dim kinds(n - 1) As Col
        For i = 0 To n - 1
            Dim t = rd.GetFieldType(i)
            ' Column types come from the .NET type PostgreSQL returns, not from a declared column
            ' type. So 16-bit values go out as bit, 64-bit ones as a 4-byte int, dates as datetime
            ' and decimals always with precision 38. SQL Server describes each column by its
            ' declared type, such as smallint, bigint or date.
            kinds(i) = If(t Is GetType(Int16) OrElse t Is GetType(Boolean), Col.Bit,
                       If(t Is GetType(Int32) OrElse t Is GetType(Int64), Col.Int,
                       If(t Is GetType(Double), Col.Float, If(t Is GetType(Single), Col.Real,
                       If(t Is GetType(Decimal), Col.Dec, If(t Is GetType(DateTime) OrElse t Is GetType(DateOnly), Col.DateTime,
                       If(t Is GetType(Byte()), Col.Bin, If(t Is GetType(Guid), Col.Guid, Col.Str))))))))
        Next
        Dim rows As New List(Of Object())
        While rd.Read()
            Dim v(n - 1) As Object
            rd.GetValues(v)
            rows.Add(v)
        End While
        ' Widths and scales come from the values, which are all read first.
        Dim wide(n - 1) As Boolean, scale(n - 1) As Integer
        For Each v In rows
            For i = 0 To n - 1
                If v(i) Is DBNull.Value Then Continue For
                Select Case kinds(i)
                    Case Col.Str
                        If TypeOf v(i) IsNot String Then v(i) = If(TypeOf v(i) Is IFormattable, CType(v(i), IFormattable).ToString(Nothing, Globalization.CultureInfo.InvariantCulture), v(i).ToString())
                        If CStr(v(i)).Length > 4000 Then wide(i) = True
                    Case Col.Bin
                        If CType(v(i), Byte()).Length > 8000 Then wide(i) = True
                    Case Col.Dec
                        scale(i) = Math.Max(scale(i), (Decimal.GetBits(CDec(v(i)))(3) >> 16) And &HFF)
                End Select
            Next
        Next
        ' COLMETADATA
        _w.Write(CByte(&H81)) : _w.Write(CUShort(n))
        For i = 0 To n - 1
            _w.Write(0) : _w.Write(CUShort(&H9))
            Select Case kinds(i)
                Case Col.Int : _w.Write(New Byte() {&H26, 4})
                Case Col.Bit : _w.Write(New Byte() {&H68, 1})
                Case Col.Float : _w.Write(New Byte() {&H6D, 8})
                Case Col.Real : _w.Write(New Byte() {&H6D, 4})
                Case Col.Dec : _w.Write(New Byte() {&H6A, 17, 38, CByte(scale(i))})
                Case Col.DateTime : _w.Write(New Byte() {&H6F, 8})
                Case Col.Guid : _w.Write(New Byte() {&H24, 16})
                Case Col.Bin : _w.Write(CByte(&HA5)) : _w.Write(CUShort(If(wide(i), &HFFFF, 8000)))
                Case Else : _w.Write(CByte(&HE7)) : _w.Write(CUShort(If(wide(i), &HFFFF, 8000))) : _w.Write(Collation)
            End Select
            BVarchar(Rewriter.Spell(st, rd.GetName(i)))
        Next
        For Each v In rows
            _w.Write(CByte(&HD1))
            For i = 0 To n - 1
                WriteValue(kinds(i), wide(i), scale(i), v(i))
            Next
        Next
        Return rows.Count
    End Function

    Private Sub WriteValue(kind As Col, wide As Boolean, scale As Integer, v As Object)
        Dim isNull = v Is DBNull.Value
        Select Case kind
            Case Col.Int
                If isNull Then _w.Write(CByte(0)) Else _w.Write(CByte(4)) : _w.Write(CInt(v))
            Case Col.Bit
                If isNull Then _w.Write(CByte(0)) Else _w.Write(CByte(1)) : _w.Write(CByte(If(CInt(v) <> 0, 1, 0)))
            Case Col.Float
                If isNull Then _w.Write(CByte(0)) Else _w.Write(CByte(8)) : _w.Write(CDbl(v))
            Case Col.Real
                If isNull Then _w.Write(CByte(0)) Else _w.Write(CByte(4)) : _w.Write(CSng(v))
            Case Col.Dec
                If isNull Then
                    _w.Write(CByte(0))
                Else
                    Dim d = CDec(v)
                    Dim bits = Decimal.GetBits(d)
                    Dim mant = (New BigInteger(CUInt(bits(2))) << 64) + (New BigInteger(CUInt(bits(1))) << 32) + New BigInteger(CUInt(bits(0)))
                    mant *= BigInteger.Pow(10, scale - ((bits(3) >> 16) And &HFF))
                    Dim mb = mant.ToByteArray()
                    Dim buf(15) As Byte
                    Array.Copy(mb, buf, Math.Min(16, mb.Length))
                    _w.Write(CByte(17)) : _w.Write(CByte(If(d < 0, 0, 1))) : _w.Write(buf)
                End If
            Case Col.DateTime
                If isNull Then
                    _w.Write(CByte(0))
                Else
                    Dim dt = If(TypeOf v Is DateOnly, CType(v, DateOnly).ToDateTime(TimeOnly.MinValue), CDate(v))
                    Dim days = (dt.Date - Base1900).Days
                    Dim ticks = CLng(Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                    If ticks >= 25920000 Then days += 1 : ticks = 0
                    _w.Write(CByte(8)) : _w.Write(days) : _w.Write(CUInt(ticks))
                End If
            Case Col.Guid
                If isNull Then _w.Write(CByte(0)) Else _w.Write(CByte(16)) : _w.Write(CType(v, Guid).ToByteArray())
            Case Else
                Dim b As Byte() = Nothing
                If Not isNull Then b = If(kind = Col.Bin, CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                If wide Then
                    If isNull Then
                        _w.Write(ULong.MaxValue)
                    Else
                        _w.Write(CULng(b.Length))
                        If b.Length > 0 Then _w.Write(b.Length) : _w.Write(b)
                        _w.Write(0)
                    End If
                ElseIf isNull Then
                    _w.Write(UShort.MaxValue)
                Else
                    _w.Write(CUShort(b.Length)) : _w.Write(b)
                End If
        End Select
    End Sub
#End Region

End Class

''' <summary>Reads the values of a TDS request, above all the typed parameters of an RPC.</summary>
Friend Class TdsReader
    Public Pos As Integer
    Private ReadOnly _b As Byte()
    Private Shared ReadOnly Base1900 As New DateTime(1900, 1, 1)

    Public Sub New(b As Byte())
        _b = b
    End Sub

    Public Function U8() As Integer
        Pos += 1 : Return _b(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(_b, Pos - 2)
    End Function
    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(_b, Pos - 4)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(_b, Pos, r, 0, n) : Pos += n
        Return r
    End Function
    Public Function UStr(chars As Integer) As String
        Pos += chars * 2 : Return Encoding.Unicode.GetString(_b, Pos - chars * 2, chars * 2)
    End Function

    Private Function UInt(n As Integer) As Long
        Dim v As Long = 0
        For k = n - 1 To 0 Step -1
            v = (v << 8) Or _b(Pos + k)
        Next
        Pos += n
        Return v
    End Function

    ''' <summary>Reads TYPE_INFO and value of one parameter.</summary>
    Public Function Param() As NpgsqlParameter
        Dim type = U8()
        Dim p As New NpgsqlParameter()
        Dim len As Integer
        Select Case type
            Case &H26, &H30, &H34, &H38, &H7F ' INTN and fixed ints
                len = If(type = &H26, U8(), If(type = &H30, 1, If(type = &H34, 2, If(type = &H38, 4, 8))))
                Dim vl = If(type = &H26, U8(), len)
                p.NpgsqlDbType = If(len = 8, NpgsqlDbType.Bigint, NpgsqlDbType.Integer)
                If vl = 0 Then
                    p.Value = DBNull.Value
                Else
                    Dim v = UInt(vl)
                    If vl = 2 Then v = CShort(v And &HFFFF) Else If vl = 4 Then v = CInt(v And &HFFFFFFFFL)
                    p.Value = If(len = 8, CObj(v), CObj(CInt(v)))
                End If
            Case &H68, &H32 ' BITN, BIT
                If type = &H68 Then U8()
                Dim vl = If(type = &H68, U8(), 1)
                p.NpgsqlDbType = NpgsqlDbType.Smallint
                p.Value = If(vl = 0, DBNull.Value, CObj(CShort(If(U8() <> 0, 1, 0))))
            Case &H6D, &H3E, &H3B ' FLTN, FLT8, FLT4
                len = If(type = &H6D, U8(), If(type = &H3E, 8, 4))
                Dim vl = If(type = &H6D, U8(), len)
                p.NpgsqlDbType = NpgsqlDbType.Double
                If vl = 0 Then
                    p.Value = DBNull.Value
                Else
                    p.Value = If(vl = 8, BitConverter.ToDouble(_b, Pos), CDbl(BitConverter.ToSingle(_b, Pos)))
                    Pos += vl
                End If
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                U8()
                U8()
                Dim sc = U8()
                Dim vl = U8()
                p.NpgsqlDbType = NpgsqlDbType.Numeric
                If vl = 0 Then
                    p.Value = DBNull.Value
                Else
                    Dim sign = U8()
                    Dim mag = New BigInteger(Bytes(vl - 1).Concat(New Byte() {0}).ToArray())
                    Dim d = CDec(mag) / CDec(BigInteger.Pow(10, sc))
                    p.Value = If(sign = 0, -d, d)
                End If
            Case &H6E ' MONEYN
                U8()
                Dim vl = U8()
                p.NpgsqlDbType = NpgsqlDbType.Numeric
                If vl = 0 Then
                    p.Value = DBNull.Value
                ElseIf vl = 4 Then
                    p.Value = CDec(I32()) / 10000D
                Else
                    Dim hi = CLng(I32()), lo = CLng(CUInt(I32()))
                    p.Value = CDec((hi << 32) Or lo) / 10000D
                End If
            Case &H6F, &H3D ' DATETIMN, DATETIME
                If type = &H6F Then U8()
                Dim vl = If(type = &H6F, U8(), 8)
                p.NpgsqlDbType = NpgsqlDbType.Timestamp
                If vl = 0 Then
                    p.Value = DBNull.Value
                ElseIf vl = 4 Then
                    Dim days = U16(), mins = U16()
                    p.Value = Base1900.AddDays(days).AddMinutes(mins)
                Else
                    Dim days = I32()
                    Dim ticks = CLng(CUInt(I32()))
                    ' Kept to the microsecond, so that the value goes back to the client as the same 1/300 second.
                    p.Value = Base1900.AddDays(days).AddTicks(CLng(Math.Round(ticks * 1000000.0 / 300.0)) * 10L)
                End If
            Case &H28, &H29, &H2A ' DATEN, TIMEN, DATETIME2N
                Dim sc = If(type = &H28, 0, U8())
                Dim vl = U8()
                p.NpgsqlDbType = If(type = &H29, NpgsqlDbType.Time, If(type = &H28, NpgsqlDbType.Date, NpgsqlDbType.Timestamp))
                If vl = 0 Then
                    p.Value = DBNull.Value
                Else
                    Dim tl = If(type = &H28, 0, If(sc <= 2, 3, If(sc <= 4, 4, 5)))
                    Dim t = If(tl > 0, UInt(tl) * CLng(Math.Pow(10, 7 - sc)), 0L)
                    If type = &H29 Then
                        p.Value = New TimeSpan(t)
                    Else
                        Dim d = New DateTime(1, 1, 1).AddDays(UInt(3))
                        p.Value = If(type = &H28, CObj(d), CObj(d.AddTicks(t)))
                    End If
                End If
            Case &H24 ' GUID
                U8()
                Dim vl = U8()
                p.NpgsqlDbType = NpgsqlDbType.Uuid
                p.Value = If(vl = 0, DBNull.Value, CObj(New Guid(Bytes(16))))
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' varchar, char, nvarchar, nchar, varbinary, binary
                Dim maxLen = U16()
                Dim coll As Byte() = If(type = &HA5 OrElse type = &HAD, Nothing, Bytes(5))
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    Dim total = BitConverter.ToUInt64(_b, Pos) : Pos += 8
                    If total = ULong.MaxValue Then
                        data = Nothing
                    Else
                        Dim m As New MemoryStream
                        Do
                            Dim cl = I32()
                            If cl = 0 Then Exit Do
                            m.Write(_b, Pos, cl) : Pos += cl
                        Loop
                        data = m.ToArray()
                    End If
                Else
                    Dim vl = U16()
                    data = If(vl = &HFFFF, Nothing, Bytes(vl))
                End If
                p.Value = Decode(type, coll, data)
                p.NpgsqlDbType = If(coll Is Nothing, NpgsqlDbType.Bytea, NpgsqlDbType.Text)
            Case &H23, &H63, &H22 ' TEXT, NTEXT, IMAGE
                I32()
                Dim coll As Byte() = If(type = &H22, Nothing, Bytes(5))
                Dim vl = I32()
                p.Value = Decode(type, coll, If(vl = -1, Nothing, Bytes(vl)))
                p.NpgsqlDbType = If(coll Is Nothing, NpgsqlDbType.Bytea, NpgsqlDbType.Text)
            ' Other parameter types, such as datetimeoffset, xml or table-valued ones, are
            ' refused, though SQL Server accepts them.
            Case Else
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2"))
        End Select
        Return p
    End Function

    Private Shared Function Decode(type As Integer, coll As Byte(), data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        If coll Is Nothing Then Return data
        If type = &HE7 OrElse type = &HEF OrElse type = &H63 Then Return Encoding.Unicode.GetString(data)
        ' Single-byte strings come in the code page of their collation; this stand-in sends Latin1 ones.
        Return Encoding.GetEncoding(1252).GetString(data)
    End Function
End Class
