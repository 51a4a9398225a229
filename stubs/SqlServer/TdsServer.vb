' Stand-in for Microsoft SQL Server (a server that can't be had here): a small TDS listener on
' 127.0.0.1 that speaks what System.Data.SqlClient sends (PRELOGIN without encryption, LOGIN7 with
' SQL logins from its own login table, SQL batches, RPC with sp_executesql, transactions) and runs
' each statement on SQLite after SqlRewriter has turned the program's T-SQL into SQLite's dialect.
' Start: mono SqlServer.exe <port> [database file] [schema script]
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Namespace SqlServerStandIn

    ''' <summary>
    ''' Accepts loopback TCP clients and runs each on its own background thread as a TdsSession,
    ''' which reads whole TDS messages, dispatches them by packet type and sends back whatever
    ''' tokens the handlers wrote. Every handler writes through one BinaryWriter over a shared
    ''' MemoryStream, so a reply is assembled in full before Send splits it into packets of the
    ''' negotiated size. Batches and RPCs use a ResultWriter that holds back each DONE token until
    ''' the next token, or the end of the request, shows whether more follows. Result columns get
    ''' their TDS types from ColumnType, chosen from SQLite declared types or, when those are
    ''' missing, from the returned values.
    ''' </summary>
    Public Module Program
        Public Sub Main(ByVal args() As String)
            Dim port As Integer = If(args.Length > 0, CInt(args(0)), 14330)
            Dim root As String = AppDomain.CurrentDomain.BaseDirectory
            Dim repo As String = Path.GetFullPath(Path.Combine(root, "..", "..", "..", "..", ".."))
            Dim dbFile As String = If(args.Length > 1, args(1), Path.Combine(repo, "stubs", "SqlServer", "data", "pallicare.db"))
            Dim schema As String = If(args.Length > 2, args(2), Path.Combine(repo, "src", "Datenbank", "schema.sql"))
            Database.Open(dbFile, schema)
            Dim listener As New TcpListener(IPAddress.Loopback, port)
            listener.Start()
            Console.WriteLine("SQL Server stand-in on 127.0.0.1," & port & " with " & dbFile)
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim t As New Thread(AddressOf New TdsSession(client).Run)
                t.IsBackground = True
                t.Start()
            Loop
        End Sub
    End Module

    ''' <summary>A SQL Server error that goes back to the client as an ERROR token.</summary>
    Public Class SqlError
        Inherits Exception
        Public Number As Integer
        Public Sub New(ByVal number As Integer, ByVal message As String)
            MyBase.New(message)
            Me.Number = number
        End Sub
    End Class

    ''' <summary>One client connection.</summary>
    Public Class TdsSession
        Private ReadOnly client As TcpClient
        Private ReadOnly stream As NetworkStream
        Private packetSize As Integer = 4096
        Private ReadOnly outBuf As New MemoryStream
        Private ReadOnly w As New BinaryWriter(outBuf, Encoding.Unicode)
        Public UserName As String = ""
        Public NoCount As Boolean
        Public Shared ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}

        Public Sub New(ByVal c As TcpClient)
            client = c
            stream = c.GetStream()
        End Sub

        Public Sub Run()
            Try
                Do
                    Dim type As Integer, status As Integer
                    Dim payload() As Byte = ReadMessage(type, status)
                    If payload Is Nothing Then Exit Do
                    If (status And &H18) <> 0 Then
                        ' RESETCONNECTION: a pooled connection is handed on, as sp_reset_connection would.
                        NoCount = False
                        Database.RollbackTran(Me)
                    End If
                    Select Case type
                        Case &H12 : PreLogin()
                        Case &H10 : Login(payload)
                        Case &H1 : Batch(payload)
                        Case &H3 : Rpc(payload)
                        Case &HE : TransactionRequest(payload)
                        Case &H6 : Done(&H20, 0, 0)
                        Case Else : Done(&H2, 0, 0)
                    End Select
                    If outBuf.Length > 0 Then Send(&H4)
                Loop
            Catch ex As IOException
            Catch ex As ObjectDisposedException
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
            Finally
                Database.EndSession(Me)
                client.Close()
            End Try
        End Sub

        Private Function ReadExact(ByVal n As Integer) As Byte()
            Dim b(n - 1) As Byte
            Dim got As Integer = 0
            While got < n
                Dim r As Integer = stream.Read(b, got, n - got)
                If r <= 0 Then Return Nothing
                got += r
            End While
            Return b
        End Function

        Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
            Dim all As New MemoryStream
            Do
                Dim h() As Byte = ReadExact(8)
                If h Is Nothing Then Return Nothing
                type = h(0)
                status = h(1)
                Dim len As Integer = h(2) * 256 + h(3)
                Dim body() As Byte = ReadExact(len - 8)
                If body Is Nothing Then Return Nothing
                all.Write(body, 0, body.Length)
                If (status And 1) = 1 Then Return all.ToArray
            Loop
        End Function

        Private Sub Send(ByVal type As Byte)
            Dim data() As Byte = outBuf.ToArray
            outBuf.SetLength(0)
            Dim pos As Integer = 0
            Dim id As Byte = 1
            Do
                Dim n As Integer = Math.Min(packetSize - 8, data.Length - pos)
                Dim last As Boolean = pos + n >= data.Length
                Dim h() As Byte = {type, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, id, 0}
                stream.Write(h, 0, 8)
                stream.Write(data, pos, n)
                pos += n
                id = CByte((id + 1) Mod 256)
                If last Then Exit Do
            Loop
        End Sub

        ' ---------- token writers ----------
        Private Sub BVarChar(ByVal s As String)
            w.Write(CByte(s.Length))
            w.Write(Encoding.Unicode.GetBytes(s))
        End Sub

        Private Sub UsVarChar(ByVal s As String)
            w.Write(CUShort(s.Length))
            w.Write(Encoding.Unicode.GetBytes(s))
        End Sub

        Private Sub EnvChange(ByVal type As Byte, ByVal newValue() As Byte, ByVal oldValue() As Byte)
            w.Write(CByte(&HE3))
            w.Write(CUShort(3 + newValue.Length + oldValue.Length))
            w.Write(type)
            w.Write(CByte(newValue.Length))
            w.Write(newValue)
            w.Write(CByte(oldValue.Length))
            w.Write(oldValue)
        End Sub

        Private Sub EnvChangeText(ByVal type As Byte, ByVal newValue As String, ByVal oldValue As String)
            w.Write(CByte(&HE3))
            w.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
            w.Write(type)
            BVarChar(newValue)
            BVarChar(oldValue)
        End Sub

        Public Sub Done(ByVal status As Integer, ByVal curCmd As Integer, ByVal count As Long, Optional ByVal token As Byte = &HFD)
            w.Write(token)
            w.Write(CUShort(status))
            w.Write(CUShort(curCmd))
            w.Write(count)
        End Sub

        Public Sub ErrorToken(ByVal number As Integer, ByVal message As String, Optional ByVal severity As Byte = 16)
            ' The server name, the state 1 and the line number 1 are fixed here, whereas SQL
            ' Server reports its instance name and the line of the batch where the error arose.
            Dim server As String = "SQLSTANDIN"
            w.Write(CByte(&HAA))
            w.Write(CUShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4))
            w.Write(number)
            w.Write(CByte(1))
            w.Write(severity)
            UsVarChar(message)
            BVarChar(server)
            w.Write(CByte(0))
            w.Write(1)
        End Sub

        ' ---------- PRELOGIN / LOGIN7 ----------
        Private Sub PreLogin()
            ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, terminator.
            Dim opts(,) As Integer = {{0, 6}, {1, 1}, {2, 1}, {3, 4}, {4, 1}}
            Dim offset As Integer = 5 * 5 + 1
            For i As Integer = 0 To 4
                w.Write(CByte(opts(i, 0)))
                w.Write(CByte(offset >> 8)) : w.Write(CByte(offset And 255))
                w.Write(CByte(0)) : w.Write(CByte(opts(i, 1)))
                offset += opts(i, 1)
            Next
            w.Write(CByte(&HFF))
            w.Write(New Byte() {11, 0, 8, 52, 0, 0})
            w.Write(CByte(2))
            w.Write(CByte(0))
            w.Write(0)
            w.Write(CByte(0))
        End Sub

        Private Shared Function LoginString(ByVal p() As Byte, ByVal at As Integer, Optional ByVal password As Boolean = False) As String
            Dim off As Integer = BitConverter.ToUInt16(p, at)
            Dim len As Integer = BitConverter.ToUInt16(p, at + 2)
            If len = 0 OrElse off + 2 * len > p.Length Then Return ""
            Dim b(2 * len - 1) As Byte
            Array.Copy(p, off, b, 0, b.Length)
            If password Then
                For i As Integer = 0 To b.Length - 1
                    Dim x As Integer = b(i) Xor &HA5
                    b(i) = CByte(((x And 15) << 4) Or (x >> 4))
                Next
            End If
            Return Encoding.Unicode.GetString(b)
        End Function

        Private Sub Login(ByVal p() As Byte)
            Dim tdsVersion As UInteger = BitConverter.ToUInt32(p, 4)
            Dim requested As Integer = BitConverter.ToInt32(p, 8)
            If requested >= 512 AndAlso requested <= 32767 Then packetSize = requested
            UserName = LoginString(p, 40)
            Dim pwd As String = LoginString(p, 44, True)
            Dim dbName As String = LoginString(p, 68)
            Dim newPwd As String = ""
            If (p(27) And 1) = 1 AndAlso p.Length > 90 Then newPwd = LoginString(p, 86, True)
            If Not Database.CheckLogin(UserName, pwd, newPwd) Then
                ErrorToken(18456, "Login failed for user '" & UserName & "'.", 14)
                Done(&H2, 0, 0)
                Return
            End If
            ' Any database name is accepted and reported back as current, whereas SQL Server
            ' refuses a login that names a database which does not exist.
            EnvChangeText(1, If(dbName = "", "pallicare", dbName), "master")
            EnvChange(7, Collation, New Byte() {})
            EnvChangeText(2, "us_english", "")
            ' LOGINACK: interface, TDS version (big-endian), program name, program version.
            Dim prog As String = "Microsoft SQL Server"
            w.Write(CByte(&HAD))
            w.Write(CUShort(1 + 4 + 1 + 2 * prog.Length + 4))
            w.Write(CByte(1))
            ' The client's own requested TDS version is echoed back whatever it is, whereas SQL
            ' Server answers with the version it agrees to speak.
            w.Write(CByte(tdsVersion >> 24)) : w.Write(CByte((tdsVersion >> 16) And 255))
            w.Write(CByte((tdsVersion >> 8) And 255)) : w.Write(CByte(tdsVersion And 255))
            BVarChar(prog)
            w.Write(New Byte() {11, 0, 8, 52})
            EnvChangeText(4, packetSize.ToString, packetSize.ToString)
            Done(0, 0, 0)
        End Sub

        ' ---------- requests ----------
        Private Shared Function SkipAllHeaders(ByVal p() As Byte) As Integer
            If p.Length >= 4 Then
                Dim total As Integer = BitConverter.ToInt32(p, 0)
                If total >= 4 AndAlso total <= p.Length AndAlso total < 1024 Then Return total
            End If
            Return 0
        End Function

        Private Sub Batch(ByVal p() As Byte)
            Dim start As Integer = SkipAllHeaders(p)
            Dim sql As String = Encoding.Unicode.GetString(p, start, p.Length - start)
            Dim results As New ResultWriter(Me, w)
            Database.Execute(Me, sql, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), results)
            results.Finish(&HFD)
        End Sub

        Private Sub Rpc(ByVal p() As Byte)
            Dim r As New TdsReader(p)
            r.Pos = SkipAllHeaders(p)
            Do While r.Pos < p.Length
                Dim nameLen As Integer = r.UInt16()
                Dim name As String
                If nameLen = &HFFFF Then
                    Dim id As Integer = r.UInt16()
                    name = If(id = 10, "sp_executesql", If(id = 13, "sp_prepexec", "proc" & id))
                Else
                    name = r.Chars(nameLen)
                End If
                r.UInt16()
                Dim values As New List(Of KeyValuePair(Of String, Object))
                Do While r.Pos < p.Length AndAlso p(r.Pos) <> &HFF AndAlso p(r.Pos) <> &H80
                    Dim pname As String = r.Chars(r.Byte1())
                    ' The parameter status byte is read past, so output parameters are treated as
                    ' input and no RETURNVALUE tokens are ever sent, unlike SQL Server.
                    r.Byte1()
                    values.Add(New KeyValuePair(Of String, Object)(pname, r.TypedValue()))
                Loop
                If r.Pos < p.Length Then r.Pos += 1
                Dim results As New ResultWriter(Me, w)
                Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                If name.ToLower = "sp_executesql" Then
                    ' The parameter declaration string, the second sp_executesql argument, is
                    ' skipped, so arguments are not checked or converted against it as SQL Server
                    ' would do.
                    For i As Integer = 2 To values.Count - 1
                        args(values(i).Key) = values(i).Value
                    Next
                    Database.Execute(Me, CStr(values(0).Value), args, results)
                Else
                    Dim ordered As New List(Of Object)
                    For Each kv In values
                        ordered.Add(kv.Value)
                        If kv.Key <> "" Then args(kv.Key) = kv.Value
                    Next
                    Try
                        Procedures.Run(Me, name, ordered, results)
                    Catch ex As Exception
                        results.Fail(ex)
                    End Try
                End If
                results.Finish(&HFF)
                w.Write(CByte(&H79))
                w.Write(If(results.Failed, 1, 0))
                Done(If(results.Failed, 2, 0) Or If(r.Pos < p.Length, 1, 0), 0, 0, &HFE)
            Loop
        End Sub

        Private Sub TransactionRequest(ByVal p() As Byte)
            Dim r As New TdsReader(p)
            r.Pos = SkipAllHeaders(p)
            Dim kind As Integer = r.UInt16()
            ' Every transaction in a session gets the same descriptor, built from the session's
            ' hash code, whereas SQL Server issues a new descriptor for each transaction.
            Dim descriptor() As Byte = BitConverter.GetBytes(CLng(Me.GetHashCode) + 1)
            ' Only begin, commit and rollback requests act here; other request kinds, such as save
            ' points, fall through to a plain DONE and change nothing, where SQL Server would
            ' carry them out.
            Select Case kind
                Case 5
                    Database.BeginTran(Me)
                    EnvChange(8, descriptor, New Byte() {})
                Case 7, 8
                    r.Chars(r.Byte1())
                    Dim flags As Integer = If(r.Pos < p.Length, r.Byte1(), 0)
                    If kind = 7 Then Database.CommitTran(Me) Else Database.RollbackTran(Me)
                    EnvChange(CByte(If(kind = 7, 9, 10)), New Byte() {}, descriptor)
                    If (flags And 1) = 1 Then
                        Database.BeginTran(Me)
                        EnvChange(8, descriptor, New Byte() {})
                    End If
            End Select
            Done(0, 0, 0)
        End Sub
    End Class

    ''' <summary>Reads RPC parameters: TYPE_INFO followed by the value.</summary>
    Public Class TdsReader
        Private ReadOnly p() As Byte
        Public Pos As Integer
        Public Sub New(ByVal data() As Byte)
            p = data
        End Sub
        Public Function Byte1() As Integer
            Pos += 1
            Return p(Pos - 1)
        End Function
        Public Function UInt16() As Integer
            Pos += 2
            Return BitConverter.ToUInt16(p, Pos - 2)
        End Function
        Public Function Int4() As Integer
            Pos += 4
            Return BitConverter.ToInt32(p, Pos - 4)
        End Function
        Public Function Bytes(ByVal n As Integer) As Byte()
            Dim b(n - 1) As Byte
            Array.Copy(p, Pos, b, 0, n)
            Pos += n
            Return b
        End Function
        Public Function Chars(ByVal n As Integer) As String
            Return Encoding.Unicode.GetString(Bytes(2 * n))
        End Function

        Private Function Plp() As Byte()
            Dim total As ULong = BitConverter.ToUInt64(p, Pos)
            Pos += 8
            If total = ULong.MaxValue Then Return Nothing
            Dim ms As New MemoryStream
            Do
                Dim n As Integer = Int4()
                If n = 0 Then Exit Do
                ms.Write(p, Pos, n)
                Pos += n
            Loop
            Return ms.ToArray
        End Function

        Public Function TypedValue() As Object
            Dim t As Integer = Byte1()
            Select Case t
                Case &H1F : Return Nothing
                Case &H30 : Return Byte1()
                Case &H32 : Return Byte1() <> 0
                Case &H34 : Return BitConverter.ToInt16(Bytes(2), 0)
                Case &H38 : Return Int4()
                Case &H7F : Return BitConverter.ToInt64(Bytes(8), 0)
                Case &H3E : Return BitConverter.ToDouble(Bytes(8), 0)
                Case &H3B : Return CDbl(BitConverter.ToSingle(Bytes(4), 0))
                Case &H3D : Return FixedValue(&H6F, 8)
                Case &H3A : Return FixedValue(&H6F, 4)
                Case &H3C : Return FixedValue(&H6E, 8)
                Case &H7A : Return FixedValue(&H6E, 4)
                Case &H24, &H26, &H68, &H6D, &H6E, &H6F
                    Byte1()
                    Dim n As Integer = Byte1()
                    If n = 0 Then Return Nothing
                    Return FixedValue(t, n)
                Case &H6A, &H6C
                    Byte1() : Byte1()
                    Dim scale As Integer = Byte1()
                    Dim n As Integer = Byte1()
                    If n = 0 Then Return Nothing
                    Dim sign As Integer = Byte1()
                    Dim mag() As Byte = Bytes(n - 1)
                    Dim bits(3) As Integer
                    For i As Integer = 0 To Math.Min(3, (n - 1) \ 4 - 1)
                        bits(i) = BitConverter.ToInt32(mag, 4 * i)
                    Next
                    Return New Decimal(bits(0), bits(1), bits(2), sign = 0, CByte(scale))
                Case &H28
                    Dim n As Integer = Byte1()
                    If n = 0 Then Return Nothing
                    Dim b() As Byte = Bytes(3)
                    Return New DateTime(1, 1, 1).AddDays(b(0) + b(1) * 256 + b(2) * 65536)
                Case &H29, &H2A, &H2B
                    Dim scale As Integer = Byte1()
                    Dim n As Integer = Byte1()
                    If n = 0 Then Return Nothing
                    Dim b() As Byte = Bytes(n)
                    Dim timeLen As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                    Dim ticks As Long = 0
                    For i As Integer = timeLen - 1 To 0 Step -1
                        ticks = ticks * 256 + b(i)
                    Next
                    For i As Integer = scale To 6
                        ticks *= 10
                    Next
                    If t = &H29 Then Return New TimeSpan(ticks)
                    Dim days As Integer = b(timeLen) + b(timeLen + 1) * 256 + b(timeLen + 2) * 65536
                    Return New DateTime(1, 1, 1).AddDays(days).AddTicks(ticks)
                Case &HA5, &HA7, &HAD, &HAF, &HE7, &HEF
                    Dim maxLen As Integer = UInt16()
                    If t = &HA7 OrElse t = &HAF OrElse t = &HE7 OrElse t = &HEF Then Bytes(5)
                    Dim b() As Byte
                    If maxLen = &HFFFF Then
                        b = Plp()
                    Else
                        Dim n As Integer = UInt16()
                        b = If(n = &HFFFF, Nothing, Bytes(n))
                    End If
                    If b Is Nothing Then Return Nothing
                    If t = &HE7 OrElse t = &HEF Then Return Encoding.Unicode.GetString(b)
                    ' Single-byte string parameters are decoded as code page 1252 after their
                    ' collation bytes are skipped, whereas SQL Server uses the code page the
                    ' collation names.
                    If t = &HA7 OrElse t = &HAF Then Return Encoding.GetEncoding(1252).GetString(b)
                    Return b
                Case &H22, &H23, &H63
                    Int4()
                    If t <> &H22 Then Bytes(5)
                    Dim n As Integer = Int4()
                    If n = -1 Then Return Nothing
                    Dim b() As Byte = Bytes(n)
                    If t = &H63 Then Return Encoding.Unicode.GetString(b)
                    If t = &H23 Then Return Encoding.GetEncoding(1252).GetString(b)
                    Return b
            End Select
            Throw New SqlError(8016, "Parameter type 0x" & t.ToString("X2") & " is not supported by the stand-in.")
        End Function

        Private Function FixedValue(ByVal t As Integer, ByVal n As Integer) As Object
            Dim b() As Byte = Bytes(n)
            Select Case t
                Case &H24 : Return New Guid(b)
                Case &H26
                    Select Case n
                        Case 1 : Return CInt(b(0))
                        Case 2 : Return BitConverter.ToInt16(b, 0)
                        Case 4 : Return BitConverter.ToInt32(b, 0)
                        Case Else : Return BitConverter.ToInt64(b, 0)
                    End Select
                Case &H68 : Return b(0) <> 0
                Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                Case &H6E
                    If n = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                    Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                Case Else
                    If n = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                    Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3))
            End Select
        End Function
    End Class

    ''' <summary>Writes result sets (COLMETADATA, ROW, DONE) and errors for one request.</summary>
    Public Class ResultWriter
        Private ReadOnly session As TdsSession
        Private ReadOnly w As BinaryWriter
        Private pendingStatus As Integer = -1, pendingCmd As Integer, pendingCount As Long
        Public Failed As Boolean

        Public Sub New(ByVal s As TdsSession, ByVal writer As BinaryWriter)
            session = s
            w = writer
        End Sub

        Private Sub Flush(ByVal more As Boolean, ByVal token As Byte)
            If pendingStatus < 0 Then Return
            session.Done(pendingStatus Or If(more, 1, 0), pendingCmd, pendingCount, token)
            pendingStatus = -1
        End Sub

        ''' <summary>A statement that changed rows (curCmd 0xC3 insert, 0xC4 delete, 0xC5 update).</summary>
        Public Sub Count(ByVal curCmd As Integer, ByVal n As Long)
            Flush(True, &HFF)
            pendingStatus = If(session.NoCount, 0, &H10)
            pendingCmd = curCmd
            pendingCount = n
        End Sub

        Public Sub Fail(ByVal ex As Exception)
            Flush(True, &HFF)
            Dim number As Integer = If(TypeOf ex Is SqlError, DirectCast(ex, SqlError).Number, 50000)
            session.ErrorToken(number, ex.Message)
            Failed = True
            pendingStatus = 2
            pendingCmd = 0
            pendingCount = 0
        End Sub

        Public Sub Finish(ByVal token As Byte)
            If pendingStatus < 0 AndAlso token = &HFD Then pendingStatus = 0
            Flush(False, token)
        End Sub

        ''' <summary>A result set: names, declared types (may be empty) and the rows.</summary>
        Public Sub Rows(ByVal names As List(Of String), ByVal declared As List(Of String), ByVal data As List(Of Object()))
            Flush(True, &HFF)
            Dim cols As New List(Of ColumnType)
            For i As Integer = 0 To names.Count - 1
                cols.Add(ColumnType.Choose(declared(i), data, i))
            Next
            w.Write(CByte(&H81))
            w.Write(CUShort(cols.Count))
            For i As Integer = 0 To cols.Count - 1
                ' Every column is sent with user type 0 and the nullable flag set, whatever the
                ' table schema declares, unlike SQL Server, which reports each column's real
                ' nullability.
                w.Write(0)
                w.Write(CUShort(&H9))
                cols(i).WriteTypeInfo(w)
                w.Write(CByte(names(i).Length))
                w.Write(Encoding.Unicode.GetBytes(names(i)))
            Next
            For Each row In data
                w.Write(CByte(&HD1))
                For i As Integer = 0 To cols.Count - 1
                    cols(i).WriteValue(w, row(i))
                Next
            Next
            pendingStatus = &H10
            pendingCmd = &HC1
            pendingCount = data.Count
        End Sub
    End Class

    ''' <summary>The TDS type a result column is sent as, from its declared SQLite type.</summary>
    Public Class ColumnType
        Public Kind As String
        Public Size As Integer
        Public Precision As Integer = 18, Scale As Integer

        Public Shared Function Choose(ByVal declared As String, ByVal data As List(Of Object()), ByVal col As Integer) As ColumnType
            Dim c As New ColumnType
            Dim d As String = If(declared, "").ToLower.Trim
            Dim args() As String = {}
            If d.Contains("(") Then
                args = d.Substring(d.IndexOf("(") + 1).TrimEnd(")"c).Split(","c)
                d = d.Substring(0, d.IndexOf("(")).Trim
            End If
            Select Case d
                Case "int", "integer" : c.Kind = "int" : c.Size = 4
                Case "bigint" : c.Kind = "int" : c.Size = 8
                Case "smallint" : c.Kind = "int" : c.Size = 2
                Case "tinyint" : c.Kind = "int" : c.Size = 1
                Case "bit", "boolean" : c.Kind = "bit"
                Case "decimal", "numeric"
                    c.Kind = "decimal"
                    If args.Length > 0 Then Integer.TryParse(args(0), c.Precision)
                    If args.Length > 1 Then Integer.TryParse(args(1), c.Scale)
                Case "money", "smallmoney" : c.Kind = "decimal" : c.Precision = 19 : c.Scale = 4
                Case "float", "double" : c.Kind = "float" : c.Size = 8
                Case "real" : c.Kind = "float" : c.Size = 4
                ' date, datetime2 and smalldatetime columns all go out as 8-byte datetime, so
                ' datetime2 loses precision; SQL Server sends each of these as its own TDS type.
                Case "datetime", "smalldatetime", "date", "datetime2" : c.Kind = "datetime"
                Case "uniqueidentifier" : c.Kind = "guid"
                Case "varbinary", "binary", "image", "timestamp", "blob" : c.Kind = "binary"
                ' varchar, char and text columns are sent as UTF-16 nvarchar, where SQL Server
                ' would send them as single-byte character types with their collation's code page.
                Case "nvarchar", "varchar", "nchar", "char", "ntext", "text", "sysname", "xml"
                    c.Kind = "string"
                    Dim n As Integer
                    If args.Length > 0 AndAlso Integer.TryParse(args(0), n) AndAlso n <= 4000 Then c.Size = n
                Case Else
                    c.Kind = "string"
                    For Each row In data
                        Dim v As Object = row(col)
                        If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                        If TypeOf v Is Long OrElse TypeOf v Is Integer Then
                            c.Kind = "int"
                            c.Size = 4
                            For Each r2 In data
                                If r2(col) IsNot Nothing AndAlso Not TypeOf r2(col) Is DBNull AndAlso TypeOf r2(col) Is Long AndAlso Math.Abs(CLng(r2(col))) > Integer.MaxValue Then c.Size = 8
                            Next
                        ElseIf TypeOf v Is Double Then
                            c.Kind = "float" : c.Size = 8
                        ElseIf TypeOf v Is Byte() Then
                            c.Kind = "binary"
                        ElseIf data.All(Function(r2) r2(col) Is Nothing OrElse TypeOf r2(col) Is DBNull OrElse Text.RegularExpressions.Regex.IsMatch(r2(col).ToString, "^\d{4}-\d\d-\d\d( \d\d:\d\d:\d\d(\.\d+)?)?$")) Then
                            c.Kind = "datetime"
                        End If
                        Exit For
                    Next
            End Select
            If c.Kind = "decimal" Then
                ' SQLite keeps what it was given: the scale grows so that stored values come back unrounded.
                For Each row In data
                    If row(col) Is Nothing OrElse TypeOf row(col) Is DBNull Then Continue For
                    Dim m As Decimal
                    If Not Decimal.TryParse(Convert.ToString(row(col), Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, m) Then Continue For
                    m /= 1.0000000000000000000000000000D
                    c.Scale = Math.Min(Math.Max(c.Scale, (Decimal.GetBits(m)(3) >> 16) And 255), 10)
                    c.Precision = Math.Min(Math.Max(c.Precision, c.Scale + Decimal.Truncate(Math.Abs(m)).ToString.Length), 38)
                Next
            End If
            Return c
        End Function

        Public Sub WriteTypeInfo(ByVal w As BinaryWriter)
            Select Case Kind
                Case "int" : w.Write(CByte(&H26)) : w.Write(CByte(Size))
                Case "bit" : w.Write(CByte(&H68)) : w.Write(CByte(1))
                Case "decimal" : w.Write(CByte(&H6A)) : w.Write(CByte(17)) : w.Write(CByte(Precision)) : w.Write(CByte(Scale))
                Case "float" : w.Write(CByte(&H6D)) : w.Write(CByte(Size))
                Case "datetime" : w.Write(CByte(&H6F)) : w.Write(CByte(8))
                Case "guid" : w.Write(CByte(&H24)) : w.Write(CByte(16))
                Case "binary" : w.Write(CByte(&HA5)) : w.Write(CUShort(&HFFFF))
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(If(Size > 0, 2 * Size, &HFFFF)))
                    w.Write(TdsSession.Collation)
            End Select
        End Sub

        Private Shared Sub WritePlp(ByVal w As BinaryWriter, ByVal b() As Byte)
            w.Write(CULng(b.Length))
            If b.Length > 0 Then
                w.Write(b.Length)
                w.Write(b)
            End If
            w.Write(0)
        End Sub

        Public Sub WriteValue(ByVal w As BinaryWriter, ByVal v As Object)
            Dim isNull As Boolean = v Is Nothing OrElse TypeOf v Is DBNull
            Try
                Select Case Kind
                    Case "int"
                        If isNull Then w.Write(CByte(0)) : Return
                        ' SQL Server truncates to int (AVG over int, a fraction stored in an int column).
                        Dim n As Long = If(TypeOf v Is Long, CLng(v), CLng(Math.Truncate(Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture))))
                        w.Write(CByte(Size))
                        Select Case Size
                            Case 1 : w.Write(CByte(n And 255))
                            Case 2 : w.Write(CShort(n))
                            Case 4 : w.Write(CInt(n))
                            Case Else : w.Write(n)
                        End Select
                        Return
                    Case "bit"
                        If isNull Then w.Write(CByte(0)) : Return
                        Dim b As Boolean = If(TypeOf v Is String, CStr(v) = "1" OrElse CStr(v).ToLower = "true", Convert.ToDouble(v) <> 0)
                        w.Write(CByte(1)) : w.Write(CByte(If(b, 1, 0)))
                        Return
                    Case "decimal"
                        If isNull Then w.Write(CByte(0)) : Return
                        Dim m As Decimal = Decimal.Round(Convert.ToDecimal(v, Globalization.CultureInfo.InvariantCulture), Scale)
                        Dim scaled As Decimal = Decimal.Truncate(m * CDec(Math.Pow(10, Scale)))
                        Dim bits() As Integer = Decimal.GetBits(Math.Abs(scaled))
                        w.Write(CByte(17)) : w.Write(CByte(If(scaled < 0, 0, 1)))
                        w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
                        Return
                    Case "float"
                        If isNull Then w.Write(CByte(0)) : Return
                        Dim d As Double = Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture)
                        w.Write(CByte(Size))
                        If Size = 4 Then w.Write(CSng(d)) Else w.Write(d)
                        Return
                    Case "datetime"
                        If isNull Then w.Write(CByte(0)) : Return
                        Dim d As DateTime = Database.ToDate(v)
                        Dim days As Integer = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                        Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                        If ticks >= 25920000 Then days += 1 : ticks = 0
                        w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
                        Return
                    Case "guid"
                        If isNull Then w.Write(CByte(0)) : Return
                        Dim g As Guid = If(TypeOf v Is Guid, DirectCast(v, Guid), If(TypeOf v Is Byte(), New Guid(DirectCast(v, Byte())), New Guid(CStr(v))))
                        w.Write(CByte(16)) : w.Write(g.ToByteArray)
                        Return
                    Case "binary"
                        If isNull Then w.Write(ULong.MaxValue) : Return
                        WritePlp(w, If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.UTF8.GetBytes(Database.ToText(v))))
                        Return
                End Select
            Catch ex As Exception When Not isNull
                ' A value that fails conversion to the column's type is sent as NULL here, where
                ' SQL Server would end the statement with a conversion error.
                WriteValue(w, Nothing)
                Return
            End Try
            Dim s() As Byte = If(isNull, Nothing, Encoding.Unicode.GetBytes(Database.ToText(v)))
            If Size > 0 Then
                If isNull Then w.Write(CUShort(&HFFFF)) : Return
                If s.Length > 2 * Size Then ReDim Preserve s(2 * Size - 1)
                w.Write(CUShort(s.Length)) : w.Write(s)
            ElseIf isNull Then
                w.Write(ULong.MaxValue)
            Else
                WritePlp(w, s)
            End If
        End Sub
    End Class
End Namespace
