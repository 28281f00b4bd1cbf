' Stand-in for SQL Server: speaks TDS on a loopback port and hands the SQL to SQLite.
' This file: one client connection's TDS 7.4 side (PRELOGIN without TLS, LOGIN7, SQL batches,
' RPC sp_executesql, transaction manager requests, ATTENTION) and the tokens it answers with.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Public Class TdsConnection

    ' Packet types
    Private Const SqlBatch As Byte = 1, RpcRequest As Byte = 3, Attention As Byte = 6
    Private Const TransactionManager As Byte = 14, Login7 As Byte = &H10, PreLogin As Byte = &H12
    ' DONE tokens and status bits
    Private Const DoneToken As Integer = &HFD, DoneProc As Integer = &HFE, DoneInProc As Integer = &HFF
    Private Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneCount As Integer = &H10, DoneAttn As Integer = &H20

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly folder As String
    Private session As SqlSession
    Private loginDatabase As String = "master"
    Private packetSize As Integer = 4096
    Private transactionId As Long

    Public Sub New(client As TcpClient, folder As String)
        Me.client = client
        Me.folder = folder
        stream = client.GetStream()
    End Sub

    ''' <summary>Answers the client's messages until it disconnects.</summary>
    Public Sub Run()
        Try
            Do
                Dim type, status As Byte
                Dim payload = ReadMessage(type, status)
                If payload Is Nothing Then Exit Do
                ' Status 0x08 / 0x10: a pooled connection is being reused.
                If (status And &H18) <> 0 AndAlso session IsNot Nothing Then session.Reset(loginDatabase)
                Select Case type
                    Case PreLogin : Send(PreLoginAnswer())
                    Case Login7 : Send(LoginAnswer(payload))
                    Case SqlBatch : Send(BatchAnswer(payload))
                    Case RpcRequest : Send(RpcAnswer(payload))
                    Case TransactionManager : Send(TransactionAnswer(payload))
                    Case Attention
                        Dim w As New TdsWriter
                        ' Each request is answered in full before the next message is read. An
                        ' attention therefore only arrives after the request has finished, and it
                        ' is just acknowledged, whereas SQL Server cancels the request that is
                        ' still running.
                        w.Done(DoneToken, DoneAttn, 0, 0)
                        Send(w)
                    Case Else : Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("connection: " & ex.ToString())
        Finally
            session?.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream
        Dim first = True
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            If first Then type = header(0) : status = header(1) : first = False
            Dim data = ReadExactly(header(2) * 256 + header(3) - 8)
            If data Is Nothing Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim n = stream.Read(buffer, done, count - done)
            If n <= 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    ''' <summary>Sends the tokens as tabular-result packets (type 4) of the negotiated size.</summary>
    Private Sub Send(w As TdsWriter)
        Dim data = w.ToArray()
        Dim offset = 0, id = 1
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - offset)
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = If(offset + n >= data.Length, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            ' Bytes 4 and 5 (SPID) and byte 7 (window) stay zero, whereas SQL Server puts the
            ' session's process id in its packets.
            packet(6) = CByte(id And &HFF)
            Array.Copy(data, offset, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            offset += n
            id += 1
        Loop While offset < data.Length
    End Sub

    ' ---- PRELOGIN and LOGIN7 ----

    Private Function PreLoginAnswer() As TdsWriter
        ' VERSION 11.0, ENCRYPTION 0x02 (not supported: no TLS), INSTOPT 0 (instance ok), MARS off
        Dim options = {(0, New Byte() {11, 0, 12, 56, 0, 0}), (1, New Byte() {2}), (2, New Byte() {0}), (4, New Byte() {0})}
        Dim w As New TdsWriter
        Dim offset = options.Length * 5 + 1
        For Each o In options
            w.U8(o.Item1) : w.U8(offset >> 8) : w.U8(offset) : w.U8(0) : w.U8(o.Item2.Length)
            offset += o.Item2.Length
        Next
        w.U8(&HFF)
        For Each o In options
            w.Bytes(o.Item2)
        Next
        Return w
    End Function

    Private Function LoginAnswer(login As Byte()) As TdsWriter
        packetSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(login, 8)))
        ' Only the database name is taken from the login, and the user name and password are never
        ' checked. SQL Server refuses a login whose credentials fail.
        Dim name = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), BitConverter.ToUInt16(login, 70) * 2)
        If name = "" Then name = "master"
        Dim w As New TdsWriter
        Try
            session = New SqlSession(folder, name)
        Catch ex As Exception
            w.ErrorToken($"Cannot open database ""{name}"" requested by the login. {ex.Message}", 4060, 11)
            w.Done(DoneToken, DoneError, 0, 0)
            Return w
        End Try
        loginDatabase = name
        w.EnvChangeText(1, name, "master")
        w.EnvChangeBytes(7, TdsWriter.Collation, {})
        w.EnvChangeText(4, packetSize.ToString(), "4096")
        w.LoginAck()
        w.Done(DoneToken, 0, 0, 0)
        Return w
    End Function

    ' ---- SQL batches and sp_executesql ----

    Private Function BatchAnswer(payload As Byte()) As TdsWriter
        Dim r As New TdsReader(payload)
        r.SkipAllHeaders()
        Return Answer(Encoding.Unicode.GetString(payload, r.Pos, payload.Length - r.Pos), Nothing, False)
    End Function

    Private Function RpcAnswer(payload As Byte()) As TdsWriter
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            Dim r As New TdsReader(payload)
            r.SkipAllHeaders()
            Dim nameLength = r.U16()
            Dim proc = If(nameLength = &HFFFF, If(r.U16() = 10, "sp_executesql", "?"), r.Unicode(nameLength))
            ' Only sp_executesql is run, whether given by name or by procedure id 10. SQL Server
            ' runs any stored procedure.
            If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then Throw New SqlFailure($"Could not find stored procedure '{proc}'.")
            r.U16() ' option flags
            While r.Pos < payload.Length AndAlso payload(r.Pos) <> &H80 AndAlso payload(r.Pos) <> &HFF
                Dim name = r.BVarChar()
                r.U8() ' status flags
                values.Add(New KeyValuePair(Of String, Object)(name, r.Value()))
            End While
        Catch ex As Exception
            Dim w As New TdsWriter
            w.ErrorToken(ex.Message)
            w.Done(DoneProc, DoneError, 0, 0)
            Return w
        End Try
        ' @stmt, @params (the declarations, not needed: SQLite takes the values by name), then the values
        Return Answer(CStr(values(0).Value), values.Skip(2).ToList(), True)
    End Function

    ''' <summary>Result sets as COLMETADATA / ROW / DONE, then the row count; a failure as ERROR + DONE(error).
    ''' Inside sp_executesql the DONEs are DONEINPROC, closed by RETURNSTATUS and DONEPROC.</summary>
    Private Function Answer(sql As String, parameters As IList(Of KeyValuePair(Of String, Object)), rpc As Boolean) As TdsWriter
        Dim w As New TdsWriter
        Dim token = If(rpc, DoneInProc, DoneToken)
        Try
            Dim oldDatabase = session.Database
            Dim result = session.Execute(sql, parameters)
            If result.NewDatabase IsNot Nothing Then w.EnvChangeText(1, result.NewDatabase, oldDatabase)
            Dim remaining = result.ResultSets.Count + If(result.RowsAffected >= 0, 1, 0)
            For Each rs In result.ResultSets
                remaining -= 1
                w.ColMetadata(rs.Columns)
                For Each row In rs.Rows
                    w.Row(rs.Columns, row)
                Next
                w.Done(token, DoneCount Or If(rpc OrElse remaining > 0, DoneMore, 0), &HC1, rs.Rows.Count)
            Next
            If result.RowsAffected >= 0 Then w.Done(token, DoneCount Or If(rpc, DoneMore, 0), result.Command, result.RowsAffected)
            If rpc Then
                w.ReturnStatus(0)
                w.Done(DoneProc, 0, 0, 0)
            ElseIf result.ResultSets.Count = 0 AndAlso result.RowsAffected < 0 Then
                w.Done(DoneToken, 0, 0, 0)
            End If
        Catch ex As Exception
            w = New TdsWriter
            w.ErrorToken(ex.Message)
            w.Done(If(rpc, DoneProc, DoneToken), DoneError, 0, 0)
        End Try
        Return w
    End Function

    ' ---- transaction manager: 5 begin, 7 commit, 8 rollback ----

    Private Function TransactionAnswer(payload As Byte()) As TdsWriter
        Dim w As New TdsWriter
        Try
            Dim r As New TdsReader(payload)
            r.SkipAllHeaders()
            ' The isolation level and transaction name that follow the request type are not read.
            ' A commit's or rollback's flag asking for a new transaction is also ignored, whereas
            ' SQL Server honours both. Save points and other request types end in an error.
            Select Case r.U16()
                Case 5
                    session.BeginTransaction()
                    transactionId += 1
                    w.EnvChangeBytes(8, BitConverter.GetBytes(transactionId), {})
                Case 7
                    session.Commit()
                    w.EnvChangeBytes(9, {}, BitConverter.GetBytes(transactionId))
                Case 8
                    session.Rollback()
                    w.EnvChangeBytes(10, {}, BitConverter.GetBytes(transactionId))
                Case Else
                    Throw New SqlFailure("Transaction request not supported by the stand-in.")
            End Select
            w.Done(DoneToken, 0, 0, 0)
        Catch ex As Exception
            w = New TdsWriter
            w.ErrorToken(ex.Message)
            w.Done(DoneToken, DoneError, 0, 0)
        End Try
        Return w
    End Function

End Class

''' <summary>Reads the little-endian fields of a client message.</summary>
Public Class TdsReader
    Private ReadOnly data As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte())
        Me.data = data
    End Sub

    Public Function U8() As Integer
        Pos += 1
        Return data(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(data, Pos - 2)
    End Function

    Public Function Bytes(count As Integer) As Byte()
        Dim b(count - 1) As Byte
        Array.Copy(data, Pos, b, 0, count)
        Pos += count
        Return b
    End Function

    Public Function Unicode(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    Public Function BVarChar() As String
        Return Unicode(U8())
    End Function

    Public Sub SkipAllHeaders()
        Pos += BitConverter.ToInt32(data, Pos)
    End Sub

    ''' <summary>A typed RPC parameter value (TYPE_INFO then the value) as .NET value; Nothing for NULL.</summary>
    Public Function Value() As Object
        Dim type = U8()
        Select Case type
            Case &HE7, &HEF ' NVARCHAR, NCHAR: max length, collation, then the text
                Dim max = U16()
                Bytes(5)
                If max = &HFFFF Then Return Plp()
                Dim length = U16()
                If length = &HFFFF Then Return Nothing
                Return Encoding.Unicode.GetString(Bytes(length))
            Case &H26 ' INTN
                U8()
                Select Case U8()
                    Case 0 : Return Nothing
                    Case 1 : Return CLng(U8())
                    Case 2 : Return CLng(BitConverter.ToInt16(Bytes(2), 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(Bytes(4), 0))
                    Case Else : Return BitConverter.ToInt64(Bytes(8), 0)
                End Select
            Case &H68 ' BITN
                U8()
                If U8() = 0 Then Return Nothing
                Return U8() <> 0
            Case &H6D ' FLTN
                U8()
                Select Case U8()
                    Case 0 : Return Nothing
                    Case 4 : Return CDbl(BitConverter.ToSingle(Bytes(4), 0))
                    Case Else : Return BitConverter.ToDouble(Bytes(8), 0)
                End Select
            Case &H6F ' DATETIMEN: days since 1900-01-01 and 1/300 s (smalldatetime: days and minutes)
                U8()
                Select Case U8()
                    Case 0 : Return Nothing
                    Case 4 : Return New Date(1900, 1, 1).AddDays(U16()).AddMinutes(U16())
                    Case Else
                        Dim days = BitConverter.ToInt32(Bytes(4), 0)
                        Dim ticks = BitConverter.ToUInt32(Bytes(4), 0)
                        Return New Date(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0))
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN: length, precision, scale, then sign and magnitude
                U8() : U8()
                Dim scale = U8()
                Dim length = U8()
                If length = 0 Then Return Nothing
                Dim positive = U8() = 1
                Dim magnitude = Bytes(length - 1)
                Dim v = 0D
                For i = magnitude.Length - 1 To 0 Step -1
                    v = v * 256D + magnitude(i)
                Next
                For i = 1 To scale
                    v /= 10D
                Next
                Return If(positive, v, -v)
            Case Else
                Throw New SqlFailure($"Parameter type 0x{type:X2} is not supported by the stand-in.")
        End Select
    End Function

    ''' <summary>NVARCHAR(MAX): total length, then chunks ending with a zero-length one.</summary>
    Private Function Plp() As Object
        Dim total = BitConverter.ToUInt64(Bytes(8), 0)
        If total = UInt64.MaxValue Then Return Nothing
        Dim text As New MemoryStream
        Do
            Dim chunk = BitConverter.ToInt32(Bytes(4), 0)
            If chunk = 0 Then Exit Do
            text.Write(Bytes(chunk), 0, chunk)
        Loop
        Return Encoding.Unicode.GetString(text.ToArray())
    End Function
End Class

''' <summary>Writes the server's tokens, little-endian.</summary>
Public Class TdsWriter
    ''' <summary>SQL collation sent for the server and every NVARCHAR column (LCID 0x0409, sort 52).</summary>
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly ms As New MemoryStream

    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function

    Public Sub U8(v As Integer)
        ms.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub

    Public Sub U32(v As Long)
        Bytes(BitConverter.GetBytes(CUInt(v And &HFFFFFFFFL)))
    End Sub

    Public Sub Bytes(b As Byte())
        ms.Write(b, 0, b.Length)
    End Sub

    Public Sub BVarChar(s As String)
        U8(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub EnvChangeText(type As Integer, newValue As String, oldValue As String)
        U8(&HE3) : U16(3 + 2 * (newValue.Length + oldValue.Length)) : U8(type)
        BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        U8(&HE3) : U16(3 + newValue.Length + oldValue.Length) : U8(type)
        U8(newValue.Length) : Bytes(newValue) : U8(oldValue.Length) : Bytes(oldValue)
    End Sub

    Public Sub LoginAck()
        Dim program = "Microsoft SQL Server"
        U8(&HAD) : U16(1 + 4 + 1 + program.Length * 2 + 4)
        U8(1) : Bytes({&H74, 0, 0, 4}) : BVarChar(program) : Bytes({11, 0, 12, 56})
    End Sub

    Public Sub Done(token As Integer, status As Integer, command As Integer, count As Long)
        U8(token) : U16(status) : U16(command) : Bytes(BitConverter.GetBytes(count))
    End Sub

    Public Sub ReturnStatus(value As Integer)
        U8(&H79) : U32(value)
    End Sub

    Public Sub ErrorToken(message As String, Optional number As Integer = 50000, Optional severity As Integer = 16)
        Dim server = "SqlServerStub"
        U8(&HAA) : U16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        U32(number) : U8(1) : U8(severity)
        U16(message.Length) : Bytes(Encoding.Unicode.GetBytes(message))
        BVarChar(server) : BVarChar("") : U32(1)
    End Sub

    Public Sub ColMetadata(columns As List(Of ColumnInfo))
        U8(&H81) : U16(columns.Count)
        For Each c In columns
            ' Every column is flagged nullable, with no identity or updatable bits, whereas SQL
            ' Server sets these flags per column.
            U32(0) : U16(1) ' user type, flags: nullable
            Select Case c.Type
                Case SqlType.Int : U8(&H26) : U8(c.Size)
                Case SqlType.NVarChar : U8(&HE7) : U16(c.Size) : Bytes(Collation)
                Case SqlType.DateTime : U8(&H6F) : U8(8)
                Case SqlType.Float : U8(&H6D) : U8(8)
                Case SqlType.Decimal : U8(&H6A) : U8(DecimalLength(c.Precision)) : U8(c.Precision) : U8(c.Scale)
                Case SqlType.Bit : U8(&H68) : U8(1)
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    Public Sub Row(columns As List(Of ColumnInfo), values As Object())
        U8(&HD1)
        For i = 0 To columns.Count - 1
            Dim c = columns(i), v = values(i)
            If v Is Nothing Then
                If c.Type = SqlType.NVarChar Then U16(&HFFFF) Else U8(0)
                Continue For
            End If
            Select Case c.Type
                Case SqlType.Int
                    U8(c.Size)
                    Dim b = BitConverter.GetBytes(CLng(v))
                    ms.Write(b, 0, c.Size)
                Case SqlType.NVarChar
                    Dim b = Encoding.Unicode.GetBytes(CStr(v))
                    U16(b.Length) : Bytes(b)
                Case SqlType.DateTime
                    Dim d = CDate(v)
                    Dim days = (d.Date - New Date(1900, 1, 1)).Days
                    Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                    If ticks >= 300L * 86400 Then days += 1 : ticks -= 300L * 86400
                    U8(8) : Bytes(BitConverter.GetBytes(days)) : U32(ticks)
                Case SqlType.Float
                    U8(8) : Bytes(BitConverter.GetBytes(CDbl(v)))
                Case SqlType.Decimal
                    Dim length = DecimalLength(c.Precision)
                    Dim d = Math.Round(CDec(v), Math.Min(c.Scale, 28), MidpointRounding.AwayFromZero)
                    Dim magnitude = Math.Abs(d)
                    For s = 1 To c.Scale
                        magnitude *= 10D
                    Next
                    magnitude = Decimal.Truncate(magnitude)
                    U8(length) : U8(If(d < 0, 0, 1))
                    For k = 1 To length - 1
                        Dim low = magnitude Mod 256D
                        U8(CInt(low))
                        magnitude = (magnitude - low) / 256D
                    Next
                Case SqlType.Bit
                    U8(1) : U8(If(CBool(v), 1, 0))
            End Select
        Next
    End Sub

    Private Shared Function DecimalLength(precision As Integer) As Integer
        If precision <= 9 Then Return 5
        If precision <= 19 Then Return 9
        If precision <= 28 Then Return 13
        Return 17
    End Function
End Class
