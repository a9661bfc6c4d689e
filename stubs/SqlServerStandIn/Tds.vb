' Stand-in for SQL Server, used because SQL Server can't be had on this machine. This file speaks
' the part of TDS 7.4 that System.Data.SqlClient uses (PRELOGIN without TLS, LOGIN7, SQL batches,
' sp_executesql RPCs, attention); StandIn.vb hands the SQL to SQLite.
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Mono.Data.Sqlite

' One client connection, with its own SQLite connection.
Class Session
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly spid As Integer
    Private packetSize As Integer = 4096
    Private packetId As Integer = 1
    Private db As SqliteConnection

    Sub New(client As TcpClient, spid As Integer)
        Me.client = client
        Me.stream = client.GetStream()
        Me.spid = spid
    End Sub

    Sub Run()
        Try
            db = OpenDb()
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Dim w As New TdsWriter
                Try
                    Select Case type
                        Case &H12 : Prelogin(w)
                        Case &H10 : Login(message, w)
                        Case &H1 : SqlBatch(message, w)
                        Case &H3 : Rpc(message, w)
                        Case &H6 : w.Done(TdsWriter.TOKEN_DONE, TdsWriter.DONE_ATTN, 0, 0)
                        Case Else : Throw New NotSupportedException("TDS message type " & type & " is not supported by the stand-in")
                    End Select
                Catch ex As Exception
                    Log("error: " & ex.Message)
                    w = New TdsWriter
                    w.ErrorToken(ex.Message)
                    w.Done(TdsWriter.TOKEN_DONE, TdsWriter.DONE_ERROR, 0, 0)
                End Try
                Send(w.Finish())
            Loop
        Catch ex As IOException
            ' the client went away
        Catch ex As Exception
            Log("connection " & spid & " failed: " & ex.ToString())
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    ' Reads one message, joining its packets up to the one with the end-of-message status bit.
    ' Other status bits (reset connection) are ignored.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream
        Do
            Dim header = ReadExact(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim payload = ReadExact(header(2) * 256 + header(3) - 8)
            If payload Is Nothing Then Return Nothing
            body.Write(payload, 0, payload.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExact(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim got = 0
        While got < count
            Dim n = stream.Read(buffer, got, count - got)
            If n <= 0 Then Return Nothing
            got += n
        End While
        Return buffer
    End Function

    ' Sends a reply as tabular-result packets of at most packetSize bytes.
    Private Sub Send(data As Byte())
        Dim offset = 0
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - offset)
            Dim last = offset + n >= data.Length
            Dim header As Byte() = {4, If(last, 1, 0), (n + 8) >> 8, (n + 8) And 255, spid >> 8, spid And 255, packetId, 0}
            packetId = (packetId + 1) Mod 256
            stream.Write(header, 0, 8)
            stream.Write(data, offset, n)
            offset += n
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    Private Sub Prelogin(w As TdsWriter)
        ' Option list (token, big-endian offset and length), then the data.
        Dim options As Byte()() = {
            New Byte() {11, 0, &HC, &H38, 0, 0},   ' 0 VERSION 11.0.3128
            New Byte() {2},                         ' 1 ENCRYPTION: ENCRYPT_NOT_SUP, so no TLS
            New Byte() {0},                         ' 2 INSTOPT
            BitConverter.GetBytes(spid),            ' 3 THREADID
            New Byte() {0}}                         ' 4 MARS off
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            w.Write(CByte(i))
            w.Write(New Byte() {offset >> 8, offset And 255, 0, options(i).Length})
            offset += options(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each o In options
            w.Write(o)
        Next
    End Sub

    ' Accepts any login. Feature extensions the client asks for are simply not acknowledged.
    Private Sub Login(message As Byte(), w As TdsWriter)
        Dim requested = BitConverter.ToInt32(message, 8)
        Dim user = Field(message, 40)
        Dim database = Field(message, 68)
        If database = "" Then database = "master"
        w.EnvChange(1, database, "master")
        w.EnvChangeCollation()
        If requested >= 512 AndAlso requested <= 32767 Then
            w.EnvChange(4, requested.ToString(), packetSize.ToString())
            packetSize = requested
        End If
        Dim program = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) ' LOGINACK
        w.Write(CUShort(1 + 4 + 1 + program.Length * 2 + 4))
        w.Write(CByte(1))                          ' SQL_TSQL
        w.Write(New Byte() {&H74, 0, 0, 4})        ' TDS 7.4
        w.BVarChar(program)
        w.Write(New Byte() {11, 0, &HC, &H38})     ' server version 11.0.3128
        w.Done(TdsWriter.TOKEN_DONE, 0, 0, 0)
        Log("connection " & spid & " from " & client.Client.RemoteEndPoint.ToString() & ": user " & user & ", database " & database)
    End Sub

    ' A LOGIN7 string: offset and length in characters at position at.
    Private Shared Function Field(message As Byte(), at As Integer) As String
        Return Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, at), BitConverter.ToUInt16(message, at + 2) * 2)
    End Function

    Private Sub SqlBatch(message As Byte(), w As TdsWriter)
        Dim headers = BitConverter.ToInt32(message, 0) ' ALL_HEADERS, skipped
        Dim sql = Encoding.Unicode.GetString(message, headers, message.Length - headers)
        RunSql(db, sql, New Dictionary(Of String, Object), w, False)
    End Sub

    ' RPC requests: sp_executesql (by id 10 or by name) with its statement, declarations and values.
    Private Sub Rpc(message As Byte(), w As TdsWriter)
        Dim r As New BinaryReader(New MemoryStream(message))
        r.ReadBytes(r.ReadInt32() - 4) ' ALL_HEADERS
        Do
            Dim nameLength = r.ReadUInt16()
            Dim procedure As String
            If nameLength = &HFFFF Then
                Dim id = r.ReadUInt16()
                procedure = If(id = 10, "sp_executesql", "procedure id " & id)
            Else
                procedure = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
            End If
            r.ReadUInt16() ' option flags
            Dim values As New List(Of Object)
            Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Dim more = False
            While r.BaseStream.Position < r.BaseStream.Length
                Dim b = message(CInt(r.BaseStream.Position))
                If b >= &H80 Then ' batch flag: another RPC follows
                    r.ReadByte()
                    more = True
                    Exit While
                End If
                Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte() ' status flags
                Dim value = TdsValues.ReadParameter(r)
                If values.Count >= 2 AndAlso name <> "" Then
                    params(If(name.StartsWith("@"), name, "@" & name)) = ToSqlite(value)
                End If
                values.Add(value)
            End While

            Dim ok As Boolean
            If procedure.ToLowerInvariant().EndsWith("sp_executesql") AndAlso values.Count > 0 Then
                ok = RunSql(db, CStr(values(0)), params, w, True)
            Else
                Log("error: " & procedure & " is not supported")
                w.ErrorToken(procedure & " is not supported by the SQL Server stand-in")
                ok = False
            End If
            w.Write(CByte(&H79)) ' RETURNSTATUS
            w.Write(If(ok, 0, 1))
            w.Done(TdsWriter.TOKEN_DONEPROC, TdsWriter.DONE_MORE Or If(ok, 0, TdsWriter.DONE_ERROR), &HE0, 0)
            If Not more Then Exit Do
        Loop
    End Sub
End Class

' Builds the tokens of one reply.
Class TdsWriter
    Inherits BinaryWriter

    Public Const TOKEN_DONE As Byte = &HFD, TOKEN_DONEPROC As Byte = &HFE, TOKEN_DONEINPROC As Byte = &HFF
    Public Const DONE_MORE = 1, DONE_ERROR = 2, DONE_COUNT = &H10, DONE_ATTN = &H20
    ' Chinese_PRC_CI_AS: LCID 0x0804, ignore case, kana and width, sort id 0, so code page 936.
    Public Shared ReadOnly Collation As Byte() = {&H4, &H8, &HD0, 0, 0}
    Private lastDone As Long = -1

    Sub New()
        MyBase.New(New MemoryStream())
    End Sub

    ' The reply's bytes, with the MORE bit taken off its last DONE (or DONEPROC).
    Function Finish() As Byte()
        If lastDone < 0 Then Done(TOKEN_DONE, 0, 0, 0)
        Dim bytes = CType(BaseStream, MemoryStream).ToArray()
        bytes(CInt(lastDone)) = bytes(CInt(lastDone)) And Not CByte(DONE_MORE)
        Return bytes
    End Function

    Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        Write(token)
        If token <> TOKEN_DONEINPROC Then lastDone = BaseStream.Position
        Write(CUShort(status))
        Write(CUShort(curCmd))
        Write(count)
    End Sub

    Sub BVarChar(s As String)
        Write(CByte(s.Length))
        Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Write(CByte(&HE3))
        Write(CUShort(3 + (newValue.Length + oldValue.Length) * 2))
        Write(type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Sub EnvChangeCollation()
        Write(CByte(&HE3))
        Write(CUShort(3 + Collation.Length))
        Write(CByte(7))
        Write(CByte(Collation.Length))
        Write(Collation)
        Write(CByte(0))
    End Sub

    ' ERROR: number 50000, state 1, class 16, line 1.
    Sub ErrorToken(message As String)
        If message.Length > 2000 Then message = message.Substring(0, 2000)
        Dim server = "SqlServerStandIn"
        Write(CByte(&HAA))
        Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        Write(50000)
        Write(CByte(1))
        Write(CByte(16))
        Write(CUShort(message.Length))
        Write(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        BVarChar("")
        Write(1)
    End Sub

    Sub ColMetadata(columns As List(Of Column))
        Write(CByte(&H81))
        Write(CUShort(columns.Count))
        For Each c In columns
            Write(0)            ' user type
            Write(CUShort(1))   ' flags: nullable
            Select Case c.Kind
                Case "int" : Write(New Byte() {&H26, c.Size})
                Case "bit" : Write(New Byte() {&H68, 1})
                Case "float" : Write(New Byte() {&H6D, c.Size})
                Case "money" : Write(New Byte() {&H6E, 8})
                Case "decimal" : Write(New Byte() {&H6A, 17, c.Precision, c.Scale})
                Case "datetime" : Write(New Byte() {&H6F, 8})
                Case "date" : Write(CByte(&H28))
                Case Else ' varchar(max) or nvarchar(max), sent as PLP
                    Write(CByte(If(c.Kind = "varchar", &HA7, &HE7)))
                    Write(CUShort(&HFFFF))
                    Write(Collation)
            End Select
            BVarChar(If(c.Name.Length > 128, c.Name.Substring(0, 128), c.Name))
        Next
    End Sub

    Sub Row(columns As List(Of Column), values As Object())
        Write(CByte(&HD1))
        For i = 0 To columns.Count - 1
            Dim c = columns(i)
            Dim v = TdsValues.Normalize(c, values(i))
            If v Is Nothing Then
                If c.Kind = "varchar" OrElse c.Kind = "nvarchar" Then Write(ULong.MaxValue) Else Write(CByte(0))
                Continue For
            End If
            Select Case c.Kind
                Case "int"
                    Write(CByte(c.Size))
                    Select Case c.Size
                        Case 1 : Write(CByte(v))
                        Case 2 : Write(CShort(v))
                        Case 4 : Write(CInt(v))
                        Case Else : Write(CLng(v))
                    End Select
                Case "bit" : Write(New Byte() {1, If(CBool(v), 1, 0)})
                Case "float"
                    Write(CByte(c.Size))
                    If c.Size = 4 Then Write(CSng(v)) Else Write(CDbl(v))
                Case "money"
                    Dim n = CLng(CDec(v) * 10000D)
                    Write(CByte(8))
                    Write(CInt(n >> 32))
                    Write(CUInt(n And &HFFFFFFFFL))
                Case "decimal"
                    Dim d = CDec(v)
                    Write(CByte(17))
                    Write(CByte(If(d < 0, 0, 1)))
                    Write(CLng(Math.Abs(d) * CDec(Math.Pow(10, c.Scale)))) ' magnitude, little-endian
                    Write(0L)
                Case "datetime"
                    ' days since 1900-01-01 and 1/300 seconds since midnight
                    Dim ticks = CLng(Math.Round((CDate(v) - TdsValues.Base1900).Ticks * 3 / 100000.0))
                    Dim days = CLng(Math.Floor(ticks / 25920000.0))
                    Write(CByte(8))
                    Write(CInt(days))
                    Write(CUInt(ticks - days * 25920000L))
                Case "date"
                    Dim days = CInt((CDate(v).Date - DateTime.MinValue).TotalDays)
                    Write(New Byte() {3, days And 255, (days >> 8) And 255, days >> 16})
                Case Else
                    Dim bytes = If(c.Kind = "varchar", TdsValues.Chinese, Encoding.Unicode).GetBytes(CStr(v))
                    Write(CULng(bytes.Length))
                    If bytes.Length > 0 Then
                        Write(bytes.Length)
                        Write(bytes)
                    End If
                    Write(0) ' PLP terminator
            End Select
        Next
    End Sub
End Class

' Reading parameter values, and shaping result values for their column.
Module TdsValues
    Public ReadOnly Base1900 As New DateTime(1900, 1, 1)
    ' varchar travels in the server collation's code page, 936 (GBK), which Mono has in I18N.CJK.
    Public ReadOnly Chinese As Encoding = Encoding.GetEncoding(936)

    ' One RPC parameter: TYPE_INFO then the value. NULL comes back as DBNull.
    Function ReadParameter(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H30 : Return CInt(r.ReadByte())       ' tinyint
            Case &H32 : Return r.ReadByte() <> 0         ' bit
            Case &H34 : Return CInt(r.ReadInt16())       ' smallint
            Case &H38 : Return r.ReadInt32()             ' int
            Case &H7F : Return r.ReadInt64()             ' bigint
            Case &H3B : Return CDbl(r.ReadSingle())      ' real
            Case &H3E : Return r.ReadDouble()            ' float
            Case &H3C : Return ReadMoney(r, 8)           ' money
            Case &H7A : Return ReadMoney(r, 4)           ' smallmoney
            Case &H3D : Return ReadDateTime(r, 8)        ' datetime
            Case &H3A : Return ReadDateTime(r, 4)        ' smalldatetime
            Case &H26, &H68, &H6D, &H6E, &H6F            ' INTN, BITN, FLTN, MONEYN, DATETIMN
                r.ReadByte() ' maximum length
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26
                        Select Case n
                            Case 1 : Return CInt(r.ReadByte())
                            Case 2 : Return CInt(r.ReadInt16())
                            Case 4 : Return r.ReadInt32()
                            Case Else : Return r.ReadInt64()
                        End Select
                    Case &H68 : Return r.ReadByte() <> 0
                    Case &H6D : Return If(n = 4, CDbl(r.ReadSingle()), r.ReadDouble())
                    Case &H6E : Return ReadMoney(r, n)
                    Case Else : Return ReadDateTime(r, n)
                End Select
            Case &H6A, &H6C                              ' DECIMALN, NUMERICN
                r.ReadByte() ' maximum length
                r.ReadByte() ' precision
                Dim scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim negative = r.ReadByte() = 0
                Dim magnitude(15) As Byte
                Array.Copy(r.ReadBytes(n - 1), magnitude, n - 1)
                Return New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), negative, scale)
            Case &H28                                    ' DATEN
                If r.ReadByte() = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(3)
                Return DateTime.MinValue.AddDays(b(0) + b(1) * 256 + b(2) * 65536)
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD      ' varchar, char, nvarchar, nchar, varbinary, binary
                Dim maxLength = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5) ' collation
                If maxLength = &HFFFF Then Return Decode(type, ReadPlp(r)) ' (max)
                Dim n = r.ReadUInt16()
                Return Decode(type, If(n = &HFFFF, Nothing, r.ReadBytes(n)))
            Case &H23, &H63, &H22                        ' text, ntext, image
                r.ReadInt32() ' maximum length
                If type <> &H22 Then r.ReadBytes(5) ' collation
                Dim n = r.ReadInt32()
                Return Decode(type, If(n = -1, Nothing, r.ReadBytes(n)))
            Case Else
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported by the SQL Server stand-in")
        End Select
    End Function

    Private Function Decode(type As Byte, bytes As Byte()) As Object
        If bytes Is Nothing Then Return DBNull.Value
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(bytes)
            Case &HA5, &HAD, &H22 : Return bytes
            Case Else : Return Chinese.GetString(bytes)
        End Select
    End Function

    ' Partially length-prefixed bytes: total length (all ones for NULL), chunks, a zero chunk length.
    Private Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim n = r.ReadInt32()
            If n = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(n), 0, n)
        Loop
    End Function

    Private Function ReadMoney(r As BinaryReader, n As Integer) As Decimal
        If n = 4 Then Return r.ReadInt32() / 10000D
        Dim high As Long = r.ReadInt32()
        Dim low As Long = r.ReadUInt32()
        Return ((high << 32) Or low) / 10000D
    End Function

    Private Function ReadDateTime(r As BinaryReader, n As Integer) As DateTime
        If n = 4 Then Return Base1900.AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())
        Dim days = r.ReadInt32()
        Dim ticks = r.ReadUInt32()
        ' whole milliseconds, rounded as SqlClient rounds them
        Return Base1900.AddDays(days).AddMilliseconds(Math.Floor(ticks / 0.3 + 0.5))
    End Function

    ' A result value as its column sends it, or Nothing for NULL (and for what does not convert).
    Function Normalize(c As Column, v As Object) As Object
        If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
        Dim inv = CultureInfo.InvariantCulture
        Try
            Select Case c.Kind
                Case "int"
                    Dim n = Convert.ToInt64(v, inv)
                    Select Case c.Size
                        Case 1 : Return Convert.ToByte(n)
                        Case 2 : Return Convert.ToInt16(n)
                        Case 4 : Return Convert.ToInt32(n)
                        Case Else : Return n
                    End Select
                Case "bit" : Return Convert.ToBoolean(v, inv)
                Case "float" : Return Convert.ToDouble(v, inv)
                Case "money" : Return Math.Round(Convert.ToDecimal(v, inv), 4)
                Case "decimal" : Return Math.Round(Convert.ToDecimal(v, inv), c.Scale)
                Case "datetime", "date"
                    If TypeOf v Is DateTime Then Return v
                    If TypeOf v Is String AndAlso CStr(v).Trim() <> "" Then Return DateTime.Parse(CStr(v), inv)
                    Return Nothing
                Case Else
                    If TypeOf v Is DateTime Then Return ToSqlite(v)
                    If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
                    Return Convert.ToString(v, inv)
            End Select
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Module
