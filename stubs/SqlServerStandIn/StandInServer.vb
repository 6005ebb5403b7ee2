' Stand-in for SQL Server: speaks SQL Server's wire protocol (TDS 7.4) on loopback and hands each
' statement to SQLite (see SqliteSession.vb). Written for this project; no sign-in check, no encryption.
' Command line: SqlServerStandIn.exe <port> <database file> <schema script>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' Answers SQL Server clients over TDS on the loopback address and runs what they send on a SQLite
''' file through SqliteSession. When the database file is missing, it is first built from the schema
''' script. The server then listens on the given port and sleeps forever while background threads
''' serve clients. Each accepted client gets its own thread and its own SqliteSession, opened at
''' login, and each reply is built in memory as tokens and then split into packets. A SQL batch runs
''' as text, and an RPC is accepted only as sp_executesql, whose statement and named parameters go
''' to the session.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim srv As New StandInServer(args(1), args(2))
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & srv.Start(CInt(args(0))))
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module

Public Class StandInServer
    Private ReadOnly _dbFile As String
    Private _listener As TcpListener
    Private ReadOnly _clients As New List(Of TcpClient)
    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, 0, &H34}

    ''' <summary>Opens the database file; a file that does not exist is built from the schema script.</summary>
    Public Sub New(dbFile As String, schemaFile As String)
        _dbFile = dbFile
        If File.Exists(dbFile) Then Return
        Dim errText As String = Nothing
        Using s As New SqliteSession(dbFile)
            For Each r In s.Run(File.ReadAllText(schemaFile), Nothing)
                If r.Err IsNot Nothing Then errText = r.Err
            Next
        End Using
        If errText IsNot Nothing Then
            File.Delete(dbFile)
            Throw New InvalidDataException(schemaFile & ": " & errText)
        End If
    End Sub

    ''' <summary>Listens on 127.0.0.1:port (0 picks a free port) and returns the port.</summary>
    Public Function Start(port As Integer) As Integer
        _listener = New TcpListener(IPAddress.Loopback, port)
        _listener.Start()
        Dim t As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        t.Start()
        Return CType(_listener.LocalEndpoint, IPEndPoint).Port
    End Function

    Public Sub [Stop]()
        _listener.Stop()
        SyncLock _clients
            For Each c In _clients.ToArray()
                c.Close()
            Next
        End SyncLock
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim c = _listener.AcceptTcpClient()
                SyncLock _clients
                    _clients.Add(c)
                End SyncLock
                Dim t As New Thread(Sub() Serve(c)) With {.IsBackground = True}
                t.Start()
            Loop
        Catch ex As Exception ' the listener was stopped
        End Try
    End Sub

    Private Sub Serve(c As TcpClient)
        Dim db As SqliteSession = Nothing
        Try
            Dim s = c.GetStream()
            Do
                Dim type, status As Byte
                Dim msg = ReadMessage(s, type, status)
                If msg Is Nothing Then Exit Do
                Dim ms As New MemoryStream
                Dim w As New BinaryWriter(ms)
                ' A reset request is only acknowledged and the session is kept as it was, whereas
                ' SQL Server clears the connection's session state on reset.
                If (status And &H18) <> 0 Then Sized(w, &HE3, Sub(b) b.Write(New Byte() {18, 0, 0})) ' reset connection ack
                Select Case type
                    Case 18 ' PRELOGIN: version 11.0, encryption not supported, no instance check, no MARS
                        ' The reply says encryption is not supported, whereas SQL Server itself
                        ' can negotiate encryption at this step.
                        w.Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                                            11, 0, 0, 0, 0, 0, 2, 0, 0})
                    Case 16 ' LOGIN7: the database name's offset and length sit at bytes 68 and 70
                        ' Any login name and password are accepted without a check, unlike SQL
                        ' Server, which refuses a failed sign-in.
                        db = New SqliteSession(_dbFile)
                        Dim dbName = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), BitConverter.ToUInt16(msg, 70) * 2)
                        Sized(w, &HAD, Sub(b)
                                            b.Write(CByte(1))
                                            b.Write(New Byte() {&H74, 0, 0, 4})
                                            BVarChar(b, "SqlServerStandIn")
                                            b.Write(New Byte() {11, 0, 0, 0})
                                        End Sub)
                        EnvChange(w, 1, If(dbName = "", "master", dbName))
                        Sized(w, &HE3, Sub(b)
                                            b.Write(New Byte() {7, 5})
                                            b.Write(Collation)
                                            b.Write(CByte(0))
                                        End Sub)
                        ' The packet size is always reported as 4096 whatever the client asked
                        ' for, whereas SQL Server grants the requested size within its limits.
                        EnvChange(w, 4, "4096")
                        Done(w, &HFD, 0, 0)
                    Case 1 ' SQL batch, after ALL_HEADERS
                        Dim skip = BitConverter.ToInt32(msg, 0)
                        WriteResults(w, db.Run(Encoding.Unicode.GetString(msg, skip, msg.Length - skip), Nothing), False)
                    Case 3 ' RPC
                        Dim sql As String = Nothing, params As New List(Of KeyValuePair(Of String, Object))
                        Try
                            sql = ReadRpc(msg, params)
                        Catch ex As Exception
                            WriteResults(w, New List(Of StmtResult) From {New StmtResult With {.Err = ex.Message}}, True)
                        End Try
                        If sql IsNot Nothing Then WriteResults(w, db.Run(sql, params), True)
                    Case 6 ' attention
                        ' Nothing is cancelled, because each request has already been answered in
                        ' full; the attention is only acknowledged, whereas SQL Server stops the
                        ' running request.
                        Done(w, &HFD, &H20, 0)
                    Case Else
                        WriteResults(w, New List(Of StmtResult) From {New StmtResult With {.Err = "TDS packet type " & type & " is not supported."}}, False)
                End Select
                w.Flush()
                Send(s, ms.ToArray())
            Loop
        Catch ex As Exception ' the client went away or the server stopped
        Finally
            If db IsNot Nothing Then db.Dispose()
            c.Close()
            SyncLock _clients
                _clients.Remove(c)
            End SyncLock
        End Try
    End Sub

#Region "Packets"
    Private Shared Function ReadMessage(s As Stream, ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream, first = True
        Do
            Dim h = ReadExact(s, 8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim body = ReadExact(s, h(2) * 256 + h(3) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) = 1 Then Return ms.ToArray()
        Loop
    End Function

    Private Shared Function ReadExact(s As Stream, n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim k = s.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ''' <summary>Sends a reply as tabular-result packets of at most 4096 bytes.</summary>
    Private Shared Sub Send(s As Stream, data As Byte())
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(4096 - 8, data.Length - pos)
            Dim last = pos + n = data.Length
            s.Write(New Byte() {4, If(last, 1, 0), (n + 8) >> 8, (n + 8) And 255, 0, 0, id And 255, 0}, 0, 8)
            s.Write(data, pos, n)
            pos += n : id += 1
        Loop Until pos >= data.Length
    End Sub
#End Region

#Region "RPC requests"
    ''' <summary>Reads an sp_executesql call: returns the statement and fills the named parameters.</summary>
    Private Shared Function ReadRpc(m As Byte(), params As List(Of KeyValuePair(Of String, Object))) As String
        Dim p = BitConverter.ToInt32(m, 0)
        Dim nameLen = BitConverter.ToUInt16(m, p) : p += 2
        Dim proc As String
        If nameLen = &HFFFF Then
            proc = If(BitConverter.ToUInt16(m, p) = 10, "sp_executesql", "procedure id " & BitConverter.ToUInt16(m, p)) : p += 2
        Else
            proc = Encoding.Unicode.GetString(m, p, nameLen * 2) : p += nameLen * 2
        End If
        ' Only sp_executesql runs here, and any other procedure gives the not-found error, even
        ' the ones SQL Server provides itself.
        If Not proc.ToLowerInvariant().EndsWith("sp_executesql") Then Throw New NotSupportedException("Could not find stored procedure '" & proc & "'.")
        p += 2 ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While p < m.Length AndAlso m(p) <> &HFF AndAlso m(p) <> &H80
            Dim name = Encoding.Unicode.GetString(m, p + 1, m(p) * 2)
            p += 2 + m(p) * 2 ' name and status flags
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(m, p)))
        End While
        params.AddRange(values.Skip(2)) ' after @stmt and @params
        Return CStr(values(0).Value)
    End Function

    Private Shared Function ReadValue(m As Byte(), ByRef p As Integer) As Object
        Dim t = m(p), n As Integer
        p += 1
        Select Case t
            Case &HE7, &HEF ' NVARCHAR, NCHAR
                Dim max = BitConverter.ToUInt16(m, p) : p += 7
                If max = &HFFFF Then ' PLP chunks
                    If BitConverter.ToUInt64(m, p) = UInt64.MaxValue Then p += 8 : Return DBNull.Value
                    p += 8
                    Dim sb As New StringBuilder
                    Do
                        n = BitConverter.ToInt32(m, p) : p += 4
                        If n = 0 Then Return sb.ToString()
                        sb.Append(Encoding.Unicode.GetString(m, p, n)) : p += n
                    Loop
                End If
                n = BitConverter.ToUInt16(m, p) : p += 2
                If n = &HFFFF Then Return DBNull.Value
            Case &H63 ' NTEXT
                p += 9
                n = BitConverter.ToInt32(m, p) : p += 4
                If n < 0 Then Return DBNull.Value
            Case &H26, &H68, &H6D, &H6F, &H6A, &H6C ' INTN, BITN, FLTN, DATETIMN, DECIMALN, NUMERICN
                Dim scale = If(t = &H6A OrElse t = &H6C, m(p + 2), 0)
                p += If(t = &H6A OrElse t = &H6C, 3, 1)
                n = m(p) : p += 1
                If n = 0 Then Return DBNull.Value
                p += n
                Dim v = p - n
                Select Case t
                    Case &H26 : Return If(n = 1, CLng(m(v)), If(n = 2, BitConverter.ToInt16(m, v), If(n = 4, CLng(BitConverter.ToInt32(m, v)), BitConverter.ToInt64(m, v))))
                    Case &H68 : Return m(v) <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(m, v)), BitConverter.ToDouble(m, v))
                    Case &H6F
                        If n = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(m, v)).AddMinutes(BitConverter.ToUInt16(m, v + 2))
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(m, v)).AddMilliseconds(BitConverter.ToUInt32(m, v + 4) * 10.0 / 3.0)
                    Case Else
                        Dim b(15) As Byte
                        Array.Copy(m, v + 1, b, 0, Math.Min(12, n - 1))
                        Return New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), m(v) = 0, scale)
                End Select
            Case Else
                Throw New NotSupportedException("Parameter type 0x" & Hex(t) & " is not supported by the stand-in.")
        End Select
        p += n
        Return Encoding.Unicode.GetString(m, p - n, n)
    End Function
#End Region

#Region "Tokens"
    Private Shared Sub WriteResults(w As BinaryWriter, results As List(Of StmtResult), rpc As Boolean)
        Dim failed = False
        For i = 0 To results.Count - 1
            Dim r = results(i)
            If r.Err IsNot Nothing Then
                failed = True
                Sized(w, &HAA, Sub(b)
                                   ' Every error goes out with number 50000, state 1 and severity
                                   ' 16, whereas SQL Server reports each error's own number, state
                                   ' and severity.
                                   b.Write(50000) : b.Write(CByte(1)) : b.Write(CByte(16))
                                   b.Write(CUShort(r.Err.Length)) : b.Write(Encoding.Unicode.GetBytes(r.Err))
                                   BVarChar(b, "SqlServerStandIn") : BVarChar(b, "") : b.Write(1)
                               End Sub)
            ElseIf r.Cols IsNot Nothing Then
                WriteRows(w, r)
            End If
            Dim status = If(rpc OrElse i < results.Count - 1, 1, 0) Or If(r.Counted, &H10, 0) Or If(r.Err IsNot Nothing, 2, 0)
            Done(w, If(rpc, &HFF, &HFD), status, r.Count)
        Next
        If rpc Then
            w.Write(CByte(&H79)) : w.Write(If(failed, -6, 0)) ' return status
            Done(w, &HFE, If(failed, 2, 0), 0)
        ElseIf results.Count = 0 Then
            Done(w, &HFD, 0, 0)
        End If
    End Sub

    Private Shared Sub WriteRows(w As BinaryWriter, r As StmtResult)
        w.Write(CByte(&H81)) : w.Write(CUShort(r.Cols.Count))
        For Each c In r.Cols
            w.Write(0) : w.Write(CUShort(1)) ' user type, flags: nullable
            Select Case c.Kind
                Case "I"c : w.Write(New Byte() {&H26, 4})
                Case "L"c : w.Write(New Byte() {&H26, 8})
                Case "B"c : w.Write(New Byte() {&H68, 1})
                Case "F"c : w.Write(New Byte() {&H6D, 8})
                Case "D"c : w.Write(New Byte() {&H6F, 8})
                Case "M"c : w.Write(New Byte() {&H6A, 17, c.Prec, c.Scale})
                Case Else
                    w.Write(CByte(&HE7)) : w.Write(CUShort(If(c.Max, &HFFFF, 8000))) : w.Write(Collation)
            End Select
            BVarChar(w, c.Name)
        Next
        For Each row In r.Rows
            w.Write(CByte(&HD1))
            For i = 0 To r.Cols.Count - 1
                Dim c = r.Cols(i), v = row(i)
                If IsDBNull(v) Then
                    If c.Kind <> "S"c Then
                        w.Write(CByte(0))
                    ElseIf c.Max Then
                        w.Write(UInt64.MaxValue)
                    Else
                        w.Write(UShort.MaxValue)
                    End If
                    Continue For
                End If
                Select Case c.Kind
                    Case "I"c : w.Write(CByte(4)) : w.Write(CInt(v))
                    Case "L"c : w.Write(CByte(8)) : w.Write(CLng(v))
                    Case "B"c : w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
                    Case "F"c : w.Write(CByte(8)) : w.Write(CDbl(v))
                    Case "D"c
                        Dim d As Date = v
                        w.Write(CByte(8)) : w.Write((d.Date - New Date(1900, 1, 1)).Days)
                        w.Write(CInt(Math.Round(d.TimeOfDay.Ticks * 3.0 / 100000.0)))
                    Case "M"c
                        Dim m = Decimal.Round(CDec(v), c.Scale, MidpointRounding.AwayFromZero)
                        Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(m) * CDec(10 ^ c.Scale)))
                        w.Write(CByte(17)) : w.Write(CByte(If(m < 0, 0, 1)))
                        w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
                    Case Else
                        Dim b = Encoding.Unicode.GetBytes(CStr(v))
                        If c.Max Then
                            w.Write(CULng(b.Length)) : w.Write(b.Length) : w.Write(b) : w.Write(0)
                        Else
                            w.Write(CUShort(b.Length)) : w.Write(b)
                        End If
                End Select
            Next
        Next
    End Sub

    Private Shared Sub Done(w As BinaryWriter, token As Byte, status As Integer, count As Long)
        w.Write(token) : w.Write(CUShort(status)) : w.Write(CUShort(0)) : w.Write(count)
    End Sub

    Private Shared Sub EnvChange(w As BinaryWriter, type As Byte, value As String)
        Sized(w, &HE3, Sub(b)
                           b.Write(type) : BVarChar(b, value) : BVarChar(b, "")
                       End Sub)
    End Sub

    ''' <summary>Writes a token whose body is preceded by its USHORT length.</summary>
    Private Shared Sub Sized(w As BinaryWriter, token As Byte, body As Action(Of BinaryWriter))
        Dim ms As New MemoryStream, b As New BinaryWriter(ms)
        body(b) : b.Flush()
        w.Write(token) : w.Write(CUShort(ms.Length)) : w.Write(ms.ToArray())
    End Sub

    Private Shared Sub BVarChar(w As BinaryWriter, s As String)
        w.Write(CByte(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub
#End Region
End Class
