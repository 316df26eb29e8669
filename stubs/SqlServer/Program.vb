' Stand-in for Microsoft SQL Server, so that the program runs on Linux without it: a small TDS server on
' 127.0.0.1 that answers Mono's own System.Data.SqlClient (PRELOGIN without encryption, LOGIN7 with any
' SQL login, SQL batches and RPC calls) and does the real work in SQLite through Mono.Data.Sqlite.
' Usage: mono SqlServerStandIn.exe <database file> <schema script> [port]   (port 14330 when left out)
' A database file that does not exist yet is created and the schema script (batches split on GO) runs first.
Module Program
    Public Db As SqliteConnection
    Public ReadOnly DbLock As New Object

    Sub Main(args() As String)
        Dim port As Integer = If(args.Length > 2, CInt(args(2)), 14330)
        Dim isNew As Boolean = Not File.Exists(args(0))
        SqliteFunction.RegisterFunction(GetType(NoCaseCollation))
        Db = New SqliteConnection("Data Source=" & args(0))
        Db.Open()
        If isNew Then RunScript(File.ReadAllText(args(1)))
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Do
            Dim client As Net.Sockets.TcpClient = listener.AcceptTcpClient()
            Dim t As New Threading.Thread(AddressOf New Session(client.GetStream()).Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    ' Runs the schema script: T-SQL batches split on lines that hold only GO.
    Sub RunScript(script As String)
        Dim s As New Session(Nothing)
        For Each batch As String In Regex.Split(script, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            If batch.Trim() = "" Then Continue For
            SyncLock DbLock
                s.RunBatch(batch, New Dictionary(Of String, Object))
            End SyncLock
            If s.LastError IsNot Nothing Then Console.WriteLine("schema script: " & s.LastError)
            s.Tokens.Clear()
        Next
    End Sub
End Module

' One client connection: reads TDS messages and answers them with token streams.
Partial Class Session
    Private ReadOnly Stream As IO.Stream
    Public ReadOnly Tokens As New List(Of Byte())
    Private PacketSize As Integer = 4096

    Sub New(stream As IO.Stream)
        Me.Stream = stream
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Integer
                Dim msg() As Byte = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                Tokens.Clear()
                Try
                    Select Case type
                        Case &H12 : SendPrelogin() : Continue Do
                        Case &H10 : Login(msg)
                        Case &H1 : SqlBatch(msg)
                        Case &H3 : Rpc(msg)
                        Case &H6 : AddDone(&HFD, &H20, 0, 0)
                        Case Else : AddDone(&HFD, 0, 0, 0)
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    Tokens.Clear()
                    Fail(ex.Message, &HFD)
                End Try
                Send(&H4, Finish())
            Loop
        Catch ex As Exception
            If Not TypeOf ex Is IOException Then Console.WriteLine(ex.ToString())
        Finally
            Stream.Close()
        End Try
    End Sub

    ' Reads one message (all packets up to the one marked end-of-message).
    Private Function ReadMessage(ByRef type As Integer) As Byte()
        Dim data As New MemoryStream
        Do
            Dim head() As Byte = ReadExactly(8)
            If head Is Nothing Then Return Nothing
            type = head(0)
            If (head(1) And &H8) <> 0 Then Browse = False : FmtOnly = False
            Dim body() As Byte = ReadExactly(head(2) * 256 + head(3) - 8)
            If body Is Nothing Then Return Nothing
            data.Write(body, 0, body.Length)
            If (head(1) And 1) <> 0 Then Return data.ToArray()
        Loop
    End Function

    Private Function ReadExactly(n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got As Integer = 0
        While got < n
            Dim k As Integer = Stream.Read(buf, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return buf
    End Function

    Private Sub Send(type As Byte, data() As Byte)
        Dim pos As Integer = 0, id As Integer = 1
        Do
            Dim n As Integer = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last As Boolean = pos + n >= data.Length
            Dim head() As Byte = {type, If(last, CByte(1), CByte(0)), CByte((n + 8) \ 256), CByte((n + 8) Mod 256), 0, 0, CByte(id Mod 256), 0}
            Stream.Write(head, 0, 8)
            Stream.Write(data, pos, n)
            pos += n : id += 1
            If last Then Exit Do
        Loop
        Stream.Flush()
    End Sub

    ' PRELOGIN answer: version, no encryption, instance ok, thread id, no MARS.
    Private Sub SendPrelogin()
        Dim opts()() As Byte = {New Byte() {11, 0, 12, 56, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim m As New MemoryStream
        Dim offset As Integer = opts.Length * 5 + 1
        For i As Integer = 0 To opts.Length - 1
            m.Write(New Byte() {CByte(i), CByte(offset \ 256), CByte(offset Mod 256), 0, CByte(opts(i).Length)}, 0, 5)
            offset += opts(i).Length
        Next
        m.WriteByte(&HFF)
        For Each o As Byte() In opts
            m.Write(o, 0, o.Length)
        Next
        Send(&H4, m.ToArray())
    End Sub

    ' LOGIN7: any login is accepted. Answers the database, language, collation and packet size, then LOGINACK.
    Private Sub Login(msg() As Byte)
        Dim requested As Integer = BitConverter.ToInt32(msg, 8)
        Dim database As String = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), BitConverter.ToUInt16(msg, 70) * 2)
        ' Any database name is accepted and only echoed back in ENVCHANGE, while all work goes to
        ' the one SQLite file; real SQL Server refuses a login to a database that does not exist
        ' and keeps each database apart.
        If database = "" Then database = "master"
        Dim w As New TdsWriter
        w.Byte1(1) : w.BVarchar(database) : w.BVarchar("master")
        AddToken(&HE3, w)
        w = New TdsWriter : w.Byte1(2) : w.BVarchar("us_english") : w.BVarchar("")
        AddToken(&HE3, w)
        w = New TdsWriter : w.Byte1(7) : w.Byte1(5) : w.Bytes(Collation) : w.Byte1(0)
        AddToken(&HE3, w)
        If requested >= 512 AndAlso requested <= 32767 Then PacketSize = requested
        w = New TdsWriter : w.Byte1(4) : w.BVarchar(PacketSize.ToString()) : w.BVarchar("4096")
        AddToken(&HE3, w)
        ' LOGINACK always reports these fixed version bytes and this server name, whatever runs
        ' behind it; real SQL Server reports its own version.
        w = New TdsWriter : w.Byte1(1) : w.Bytes(New Byte() {&H74, 0, 0, 4}) : w.BVarchar("Microsoft SQL Server") : w.Bytes(New Byte() {11, 0, 12, 56})
        AddToken(&HAD, w)
        AddDone(&HFD, 0, 0, 0)
    End Sub

    ' SQL batch: ALL_HEADERS, then the text.
    Private Sub SqlBatch(msg() As Byte)
        Dim skip As Integer = BitConverter.ToInt32(msg, 0)
        Dim sql As String = Encoding.Unicode.GetString(msg, skip, msg.Length - skip)
        ' All sessions share DbLock, so batches from different connections run one after another;
        ' real SQL Server runs connections side by side and locks only what each one touches.
        SyncLock DbLock
            RunBatch(sql, New Dictionary(Of String, Object))
        End SyncLock
    End Sub

    ' RPC: sp_executesql (procedure id 10) or a stored procedure by name, with its parameters.
    Private Sub Rpc(msg() As Byte)
        Dim r As New TdsReader(msg)
        r.Pos = BitConverter.ToInt32(msg, 0)
        Dim nameLen As Integer = r.UShort2()
        Dim procName As String = If(nameLen = &HFFFF, "#" & r.UShort2(), r.Chars(nameLen))
        r.UShort2()
        Dim names As New List(Of String), values As New List(Of Object)
        While r.Pos < msg.Length
            names.Add(r.Chars(r.Byte1()).TrimStart("@"c).ToLowerInvariant())
            r.Byte1()
            values.Add(r.Value())
        End While
        SyncLock DbLock
            If procName = "#10" Then
                Dim prms As New Dictionary(Of String, Object)
                For i As Integer = 2 To names.Count - 1
                    prms(names(i)) = values(i)
                Next
                RunProcedureBody(CStr(values(0)), prms)
            Else
                CallProcedure(procName, names, values)
            End If
        End SyncLock
    End Sub

    ' Collation SQL_Latin1_General_CP1_CI_AS
    Public Shared ReadOnly Collation() As Byte = {9, 4, &HD0, 0, &H34}

    Public Sub AddToken(type As Byte, w As TdsWriter)
        Dim body() As Byte = w.ToArray()
        Dim t(body.Length + 2) As Byte
        t(0) = type
        t(1) = CByte(body.Length Mod 256) : t(2) = CByte(body.Length \ 256)
        Array.Copy(body, 0, t, 3, body.Length)
        Tokens.Add(t)
    End Sub

    ' DONE (FD), DONEPROC (FE) or DONEINPROC (FF); the "more" bit is set in Finish.
    Public Sub AddDone(type As Byte, status As Integer, curCmd As Integer, count As Long)
        Dim w As New TdsWriter
        w.Byte1(type) : w.UShort2(status) : w.UShort2(curCmd) : w.Bytes(BitConverter.GetBytes(count))
        Tokens.Add(w.ToArray())
    End Sub

    Private Function Finish() As Byte()
        Dim lastDone As Integer = Tokens.FindLastIndex(Function(t) t(0) >= &HFD)
        Dim m As New MemoryStream
        For i As Integer = 0 To Tokens.Count - 1
            If Tokens(i)(0) >= &HFD AndAlso i <> lastDone AndAlso Tokens(i).Length = 13 Then Tokens(i)(1) = Tokens(i)(1) Or CByte(1)
            m.Write(Tokens(i), 0, Tokens(i).Length)
        Next
        Return m.ToArray()
    End Function

    Public Sub AddError(message As String)
        Dim w As New TdsWriter
        w.Bytes(BitConverter.GetBytes(50000)) : w.Byte1(1) : w.Byte1(16)
        w.UShort2(message.Length) : w.Bytes(Encoding.Unicode.GetBytes(message))
        w.BVarchar("SqlServerStandIn") : w.BVarchar("") : w.Bytes(BitConverter.GetBytes(1))
        AddToken(&HAA, w)
    End Sub
End Class

' Little-endian writer for token bodies.
Public Class TdsWriter
    Private ReadOnly M As New MemoryStream
    Sub Byte1(b As Integer)
        M.WriteByte(CByte(b))
    End Sub
    Sub UShort2(v As Integer)
        M.WriteByte(CByte(v And &HFF)) : M.WriteByte(CByte((v >> 8) And &HFF))
    End Sub
    Sub Bytes(b() As Byte)
        M.Write(b, 0, b.Length)
    End Sub
    Sub BVarchar(s As String)
        Byte1(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Function ToArray() As Byte()
        Return M.ToArray()
    End Function
End Class

' Reads RPC parameters: TYPE_INFO and value of the types the client sends.
Public Class TdsReader
    Private ReadOnly B() As Byte
    Public Pos As Integer
    Sub New(b() As Byte)
        Me.B = b
    End Sub
    Function Byte1() As Integer
        Pos += 1
        Return B(Pos - 1)
    End Function
    Function UShort2() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(B, Pos - 2)
    End Function
    Function Chars(n As Integer) As String
        Pos += n * 2
        Return Encoding.Unicode.GetString(B, Pos - n * 2, n * 2)
    End Function
    Function Take(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(B, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Function Value() As Object
        Dim type As Integer = Byte1()
        Select Case type
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                Byte1()
                Dim n As Integer = Byte1()
                If n = 0 Then Return DBNull.Value
                Dim d() As Byte = Take(n)
                Select Case type
                    Case &H26 : Return If(n = 1, CLng(d(0)), If(n = 2, CLng(BitConverter.ToInt16(d, 0)), If(n = 4, CLng(BitConverter.ToInt32(d, 0)), BitConverter.ToInt64(d, 0))))
                    Case &H68 : Return CLng(d(0))
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(d, 0)), BitConverter.ToDouble(d, 0))
                    Case Else
                        If n = 4 Then Return DateText(New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(d, 0)).AddMinutes(BitConverter.ToUInt16(d, 2)))
                        Return DateText(New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(d, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(d, 4) / 0.3)))
                End Select
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim max As Integer = UShort2()
                Take(5)
                Dim d() As Byte
                If max = &HFFFF Then
                    d = Plp()
                Else
                    Dim n As Integer = UShort2()
                    d = If(n = &HFFFF, Nothing, Take(n))
                End If
                If d Is Nothing Then Return DBNull.Value
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(d)
                Return Encoding.GetEncoding(1252).GetString(d)
            Case Else
                ' Parameters of any other type, such as decimal, uniqueidentifier or varbinary,
                ' fail here; real SQL Server accepts them.
                Throw New NotSupportedException("parameter type 0x" & Hex(type))
        End Select
    End Function

    ' Partially length-prefixed value (nvarchar(max) and the like).
    Private Function Plp() As Byte()
        Dim total As Long = BitConverter.ToInt64(Take(8), 0)
        If total = -1 Then Return Nothing
        Dim m As New MemoryStream
        Do
            Dim n As Integer = BitConverter.ToInt32(Take(4), 0)
            If n = 0 Then Exit Do
            m.Write(Take(n), 0, n)
        Loop
        Return m.ToArray()
    End Function

    Public Shared Function DateText(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
