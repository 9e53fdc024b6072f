' SQL Server stand-in: a TDS endpoint on 127.0.0.1:51922 (and :51933 for Local_ databases) that hands every statement to MariaDB.
' Express's SQLEXPRESS instance: the SQL Browser (UDP 127.0.0.1:1434) names tcp 51922; a login that asks for a user instance
' is told the named pipe <temp>/sqlserver-standin-<pid>/tsql/query, served too. AttachDbFilename's file X.mdf is MariaDB mdf_X
' (DataStore.mdf: mdf_DatastoreV1, CTC2DataAnalysis.mdf: mdf_CTC2DataAnalysis; start.sh loads them from src/Database).
Imports System.Collections.Generic
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading
Imports MySqlConnector

Module Program
    Public Cert As X509Certificate2
    Public MyConn As String = "Server=127.0.0.1;Port=3306;User ID=tds;Password=tds;CharacterSet=utf8mb4;ConvertZeroDateTime=True;GuidFormat=None;SslMode=None;Pooling=False"
    Public LogSql As Boolean = Environment.GetEnvironmentVariable("TDS_LOG") = "1"
    ' Mono's client takes \\.\pipe\\tmp\x\tsql\query, lowercased, as the pipe /tmp/x/tsql/query (a Unix socket)
    Public PipeName As String = Path.Combine(Path.GetTempPath(), "sqlserver-standin-" & Process.GetCurrentProcess().Id, "tsql", "query").ToLowerInvariant()

    Sub Main()
        Dim pfx = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tds.pfx")
        If Not File.Exists(pfx) Then
            Dim t = Path.GetTempPath()
            Process.Start("openssl", "req -x509 -newkey rsa:2048 -nodes -keyout " & t & "tdsk.pem -out " & t & "tdsc.pem -days 3650 -subj /CN=localhost").WaitForExit()
            Process.Start("openssl", "pkcs12 -export -in " & t & "tdsc.pem -inkey " & t & "tdsk.pem -out " & pfx & " -passout pass:tds -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1").WaitForExit()
            File.Delete(t & "tdsk.pem") : File.Delete(t & "tdsc.pem")
        End If
        Cert = New X509Certificate2(pfx, "tds")
        Dim ports = {51922, 51933}
        For Each p In ports
            Dim l As New TcpListener(IPAddress.Loopback, p) : l.Start()
            Dim prefix = If(p = 51933, "Local_", "")
            Dim th As New Thread(Sub()
                                     Do
                                         Dim c = l.AcceptTcpClient()
                                         Dim s As New Session(c.GetStream(), prefix)
                                         Dim w As New Thread(AddressOf s.Run) With {.IsBackground = True} : w.Start()
                                     Loop
                                 End Sub)
            th.Start()
        Next
        Directory.CreateDirectory(Path.GetDirectoryName(PipeName))
        Dim np As New Thread(Sub()
                                 Do
                                     Dim ps As New IO.Pipes.NamedPipeServerStream(PipeName, IO.Pipes.PipeDirection.InOut, IO.Pipes.NamedPipeServerStream.MaxAllowedServerInstances)
                                     ps.WaitForConnection()
                                     Dim s As New Session(ps, "")
                                     Dim w As New Thread(AddressOf s.Run) With {.IsBackground = True} : w.Start()
                                 Loop
                             End Sub)
        np.Start()
        Dim browser As New Thread(AddressOf Ssrp) : browser.Start()
        Console.WriteLine("TDS stand-in listening on 127.0.0.1:51922 and :51933, SQL Browser on UDP 1434, pipe " & PipeName)
    End Sub

    ' SQL Browser: CLNT_UCAST_INST (0x04, instance name) for SQLEXPRESS is answered with SVR_RESP naming tcp 51922.
    Sub Ssrp()
        Dim u As New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434)), from As IPEndPoint = Nothing
        Do
            Dim q = u.Receive(from)
            ' Only a CLNT_UCAST_INST request naming SQLEXPRESS gets a reply. Any other request
            ' type or instance name is dropped without an answer, whereas the real SQL Browser
            ' also answers instance-enumeration requests.
            If q.Length < 2 OrElse q(0) <> 4 OrElse Not Encoding.ASCII.GetString(q, 1, q.Length - 1).TrimEnd(ChrW(0)).Equals("SQLEXPRESS", StringComparison.OrdinalIgnoreCase) Then Continue Do
            Dim a = Encoding.ASCII.GetBytes("ServerName;" & Dns.GetHostName() & ";InstanceName;SQLEXPRESS;IsClustered;No;Version;11.0.2100.60;tcp;51922;;")
            Dim r = New Byte() {5, CByte(a.Length And 255), CByte(a.Length >> 8)}.Concat(a).ToArray()
            u.Send(r, r.Length, from)
        Loop
    End Sub
End Module

' Carries the TLS handshake inside PRELOGIN packets; afterwards passes bytes straight through.
Class TlsWrap
    Inherits Stream
    Public Raw As Stream, Through As Boolean
    Dim buf() As Byte = {}, pos As Integer
    Sub New(s As Stream)
        Raw = s
    End Sub
    Public Overrides Function Read(b() As Byte, off As Integer, cnt As Integer) As Integer
        If Through Then Return Raw.Read(b, off, cnt)
        If pos >= buf.Length Then
            Dim h = Session.ReadFull(Raw, 8)
            buf = Session.ReadFull(Raw, (h(2) * 256 + h(3)) - 8) : pos = 0
        End If
        Dim n = Math.Min(cnt, buf.Length - pos)
        Array.Copy(buf, pos, b, off, n) : pos += n
        Return n
    End Function
    Public Overrides Sub Write(b() As Byte, off As Integer, cnt As Integer)
        If Through Then Raw.Write(b, off, cnt) : Return
        Dim h() As Byte = {&H12, 1, CByte((cnt + 8) >> 8), CByte((cnt + 8) And 255), 0, 0, 0, 0}
        Raw.Write(h, 0, 8) : Raw.Write(b, off, cnt)
    End Sub
    Public Overrides Sub Flush()
        Raw.Flush()
    End Sub
    Public Overrides ReadOnly Property CanRead As Boolean = True
    Public Overrides ReadOnly Property CanWrite As Boolean = True
    Public Overrides ReadOnly Property CanSeek As Boolean = False
    Public Overrides ReadOnly Property Length As Long
        Get
            Throw New NotSupportedException()
        End Get
    End Property
    Public Overrides Property Position As Long
        Get
            Throw New NotSupportedException()
        End Get
        Set(value As Long)
            Throw New NotSupportedException()
        End Set
    End Property
    Public Overrides Function Seek(o As Long, so As SeekOrigin) As Long
        Throw New NotSupportedException()
    End Function
    Public Overrides Sub SetLength(v As Long)
        Throw New NotSupportedException()
    End Sub
End Class

Class Col
    Public Name As String, Typ As Byte, Len As Integer, Prec As Byte, Scale As Byte, Plp As Boolean, Fixed As Boolean
    Public Nullable As Boolean = True, Ident As Boolean, BaseTable As String, BaseCol As String, Key As Boolean
End Class

Class Session
    Shared ReadOnly Coll() As Byte = {&H9, &H4, &HD0, &H0, &H34}
    Dim client As Stream, io As Stream, prefix As String
    Dim db As MySqlConnection, ts As New TSql
    Dim o As New MemoryStream, pktSize As Integer = 4096, pktId As Byte
    Dim fmtOnly, browse As Boolean, bulkTable As String
    Dim pks As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)

    Sub New(c As Stream, p As String)
        client = c : prefix = p
    End Sub

    Public Shared Function ReadFull(s As Stream, n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim k = s.Read(b, got, n - got)
            If k <= 0 Then Throw New EndOfStreamException()
            got += k
        End While
        Return b
    End Function

    Function ReadMsg(ByRef typ As Byte) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim h = ReadFull(io, 8)
            typ = h(0)
            Dim body = ReadFull(io, (h(2) * 256 + h(3)) - 8)
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) = 1 Then Return ms.ToArray()
        Loop
    End Function

    Sub Pump(final As Boolean, Optional typ As Byte = 4)
        Dim data = o.ToArray(), pos = 0, max = pktSize - 8
        Do
            Dim n = Math.Min(max, data.Length - pos), last = final AndAlso pos + n = data.Length
            If Not last AndAlso data.Length - pos <= max Then Exit Do
            ' Every session's packets carry SPID 51 in the header, whereas SQL Server puts each
            ' session's own id there.
            Dim h() As Byte = {typ, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 51, pktId, 0}
            pktId = CByte((pktId + 1) And 255)
            io.Write(h, 0, 8) : io.Write(data, pos, n) : pos += n
            If last Then Exit Do
        Loop
        o = New MemoryStream : o.Write(data, pos, data.Length - pos)
        If final Then io.Flush()
    End Sub

    ' ---- token writing ----
    Sub U8(v As Integer)
        o.WriteByte(CByte(v And 255))
    End Sub
    Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub
    Sub Bytes(b() As Byte)
        o.Write(b, 0, b.Length)
    End Sub
    Sub BStr(s As String)
        U8(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub UStr(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    ' token with a 2-byte length: writes the body through f
    Sub Tok(t As Byte, f As Action)
        U8(t)
        Dim start = o.Position : U16(0) : f()
        Dim e = o.Position, len = CInt(e - start - 2)
        o.Position = start : U16(len) : o.Position = e
    End Sub
    Sub Env(t As Integer, nv As String, ov As String)
        Tok(&HE3, Sub()
                      U8(t) : BStr(nv) : BStr(ov)
                  End Sub)
    End Sub
    Sub Done(tok As Byte, status As Integer, cmd As Integer, rows As Long)
        U8(tok) : U16(status) : U16(cmd) : Bytes(BitConverter.GetBytes(rows))
    End Sub
    Sub Err(msg As String, num As Integer)
        Tok(&HAA, Sub()
                      Bytes(BitConverter.GetBytes(num)) : U8(1) : U8(16) : UStr(msg) : BStr("SqlServer") : BStr("") : Bytes(BitConverter.GetBytes(1))
                  End Sub)
    End Sub

    Sub Run()
        Try
            io = client
            Dim typ As Byte, m = ReadMsg(typ)
            Dim enc = PreloginOption(m, 1)
            ' A client that sends ENCRYPT_OFF (0) is answered ENCRYPT_NOT_SUP (2), so nothing is
            ' encrypted, not even the login. SQL Server would answer ENCRYPT_OFF and still encrypt
            ' the login packet. ON (1) or REQ (3) puts the whole session under TLS.
            Dim ans = If(enc = 1 OrElse enc = 3, 1, 2)
            Tok0Prelogin(ans) : Pump(True, 4)
            If ans = 1 Then
                Dim w As New TlsWrap(io)
                Dim ssl As New SslStream(w, True)
                ssl.AuthenticateAsServer(Program.Cert, False, System.Security.Authentication.SslProtocols.Tls12 Or System.Security.Authentication.SslProtocols.Tls11 Or System.Security.Authentication.SslProtocols.Tls, False)
                w.Through = True : io = ssl
            End If
            m = ReadMsg(typ)
            Login(m)
            Do
                m = ReadMsg(typ)
                Select Case typ
                    Case 1 : Batch(Encoding.Unicode.GetString(m, Hdrs(m), m.Length - Hdrs(m)), Nothing, False)
                    Case 3 : Rpc(m)
                    Case 7 : BulkLoad(m)
                    Case 14 : Tm(m)
                    ' An attention only gets a DONE with the attention bit (0x20), and nothing is
                    ' cancelled. Each request has already run to completion before the next
                    ' message is read, unlike SQL Server, which stops the running batch.
                    Case 6 : Done(&HFD, &H20, 0, 0)
                End Select
                Pump(True)
            Loop
        Catch ex As EndOfStreamException
        Catch ex As IOException
        Catch ex As Exception
            Console.WriteLine(ex.ToString())
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    Shared Function PreloginOption(m() As Byte, opt As Integer) As Integer
        Dim i = 0
        While m(i) <> &HFF
            If m(i) = opt Then Return m((m(i + 1) << 8) + m(i + 2))
            i += 5
        End While
        Return 0
    End Function

    Sub Tok0Prelogin(enc As Integer)
        ' options: version(0), encryption(1), instopt(2), threadid(3), mars(4)
        Dim data()() As Byte = {New Byte() {11, 0, 8, &H34, 0, 0}, New Byte() {CByte(enc)}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim off = data.Length * 5 + 1
        For k = 0 To data.Length - 1
            U8(k) : U8(off >> 8) : U8(off) : U8(0) : U8(data(k).Length) : off += data(k).Length
        Next
        U8(&HFF)
        For Each d In data : Bytes(d) : Next
    End Sub

    Shared Function Hdrs(m() As Byte) As Integer
        Return BitConverter.ToInt32(m, 0)
    End Function

    Sub Login(m() As Byte)
        ' The user name and password are never read, so a login succeeds whenever the database is
        ' found, unlike SQL Server, which checks them. An empty database name falls back to
        ' DatastoreV1 rather than to the login's default database.
        pktSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(m, 8)))
        Dim dbOff = BitConverter.ToUInt16(m, 68), dbLen = BitConverter.ToUInt16(m, 70)
        Dim cat = Encoding.Unicode.GetString(m, dbOff, dbLen * 2)
        If cat = "" Then cat = "DatastoreV1"
        Dim mdf = Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 82), BitConverter.ToUInt16(m, 84) * 2).Trim()
        If mdf <> "" Then cat = Path.GetFileNameWithoutExtension(mdf.Replace("\"c, "/"c))
        If cat.Equals("Datastore", StringComparison.OrdinalIgnoreCase) Then cat = "DatastoreV1"
        Dim want = If(mdf <> "", "mdf_", prefix) & cat, found As String = Nothing
        Try
            db = New MySqlConnection(Program.MyConn) : db.Open()
            Using r = New MySqlCommand("SHOW DATABASES", db).ExecuteReader()
                While r.Read()
                    If String.Equals(r.GetString(0), want, StringComparison.OrdinalIgnoreCase) Then found = r.GetString(0)
                End While
            End Using
            If found Is Nothing Then Throw New Exception("Cannot open database """ & want & """ requested by the login. The login failed.")
            db.ChangeDatabase(found)
            Call New MySqlCommand("SET SESSION sql_mode='ANSI_QUOTES,NO_ENGINE_SUBSTITUTION'", db).ExecuteNonQuery()
            Using r = New MySqlCommand("SELECT TABLE_NAME, COLUMN_NAME FROM information_schema.KEY_COLUMN_USAGE WHERE TABLE_SCHEMA=DATABASE() AND CONSTRAINT_NAME='PRIMARY'", db).ExecuteReader()
                While r.Read()
                    If Not pks.ContainsKey(r.GetString(0)) Then pks(r.GetString(0)) = New List(Of String)
                    pks(r.GetString(0)).Add(r.GetString(1))
                End While
            End Using
            Using r = New MySqlCommand("SELECT COLUMN_NAME FROM information_schema.COLUMNS WHERE TABLE_SCHEMA=DATABASE() GROUP BY COLUMN_NAME HAVING MIN(DATA_TYPE IN ('char','varchar','text','tinytext','mediumtext','longtext'))=1", db).ExecuteReader()
                While r.Read() : ts.TextCols.Add(r.GetString(0)) : End While
            End Using
        Catch ex As Exception
            Err(ex.Message, 4060) : Done(&HFD, 2, 0, 0) : Pump(True)
            Throw New EndOfStreamException()
        End Try
        Env(1, cat, "master")
        If (m(27) And 4) = 4 Then Env(19, "\\.\pipe\" & Program.PipeName.Replace("/"c, "\"c), "") ' fUserInstance: the user instance's pipe, before LOGINACK
        Tok(&HE3, Sub()
                      U8(7) : U8(5) : Bytes(Coll) : U8(0)
                  End Sub)
        Tok(&HAD, Sub()
                      ' LOGINACK always claims TDS 7.4 (0x74000004) whatever version the client
                      ' sent, while SQL Server answers with the version it negotiated.
                      U8(1) : Bytes(New Byte() {&H74, 0, 0, 4}) : BStr("SqlServer stand-in") : Bytes(New Byte() {11, 0, 8, &H34})
                  End Sub)
        Env(4, pktSize.ToString(), "4096")
        Done(&HFD, 0, 0, 0)
        Pump(True)
    End Sub

    Sub Tm(m() As Byte)
        Dim p = Hdrs(m), req = BitConverter.ToUInt16(m, p)
        ' Only begin (5), commit (7) and rollback (8) reach MariaDB. Any other request, such as a
        ' save point, is answered with a bare DONE and has no effect, and the begin request's
        ' isolation level is not applied, unlike SQL Server.
        Dim sql = If(req = 5, "START TRANSACTION", If(req = 7, "COMMIT", If(req = 8, "ROLLBACK", Nothing)))
        If sql IsNot Nothing Then Call New MySqlCommand(sql, db).ExecuteNonQuery()
        ' Every transaction is given the same descriptor, 1, whereas SQL Server hands out a
        ' distinct descriptor per transaction.
        Dim d As Byte() = {1, 0, 0, 0, 0, 0, 0, 0}
        If req = 5 Then
            Tok(&HE3, Sub()
                          U8(8) : U8(8) : Bytes(d) : U8(0)
                      End Sub)
        ElseIf req = 7 OrElse req = 8 Then
            Tok(&HE3, Sub()
                          U8(If(req = 7, 9, 10)) : U8(0) : U8(8) : Bytes(d)
                      End Sub)
        End If
        Done(&HFD, 0, 0, 0)
    End Sub

    ' ---- reading typed values (RPC parameters, bulk rows) ----
    Class TI
        Public Typ As Byte, Len As Integer, Prec As Byte, Scale As Byte, Plp As Boolean
    End Class

    Shared Function ReadTI(r As BinaryReader) As TI
        Dim t As New TI With {.Typ = r.ReadByte()}
        Select Case t.Typ
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24 : t.Len = r.ReadByte()
            Case &H6A, &H6C : t.Len = r.ReadByte() : t.Prec = r.ReadByte() : t.Scale = r.ReadByte()
            Case &H29, &H2A, &H2B : t.Scale = r.ReadByte()
            Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD
                t.Len = r.ReadUInt16() : t.Plp = t.Len = &HFFFF
                If t.Typ <> &HA5 AndAlso t.Typ <> &HAD Then r.ReadBytes(5)
            Case &H30, &H32 : t.Len = 1
            Case &H34 : t.Len = 2
            Case &H38, &H3A, &H3B, &H7A : t.Len = 4
            Case &H3C, &H3D, &H3E, &H7F : t.Len = 8
        End Select
        Return t
    End Function

    Shared Function ReadVal(r As BinaryReader, t As TI) As Object
        Dim b() As Byte
        If t.Plp Then
            If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return DBNull.Value
            Dim ms As New MemoryStream
            Do
                Dim n = r.ReadInt32()
                If n = 0 Then Exit Do
                Dim c = r.ReadBytes(n) : ms.Write(c, 0, n)
            Loop
            b = ms.ToArray()
        ElseIf t.Typ >= &HA5 Then
            Dim n = r.ReadUInt16()
            If n = &HFFFF Then Return DBNull.Value
            b = r.ReadBytes(n)
        ElseIf t.Typ = &H30 OrElse t.Typ = &H32 OrElse t.Typ = &H34 OrElse t.Typ = &H38 OrElse t.Typ = &H3A OrElse t.Typ = &H3B OrElse t.Typ = &H3C OrElse t.Typ = &H3D OrElse t.Typ = &H3E OrElse t.Typ = &H7A OrElse t.Typ = &H7F Then
            b = r.ReadBytes(t.Len)
        Else
            Dim n = r.ReadByte()
            If n = 0 Then Return DBNull.Value
            b = r.ReadBytes(n)
        End If
        Select Case t.Typ
            Case &HE7, &HEF : Return Encoding.Unicode.GetString(b)
            Case &HA7, &HAF : Return Encoding.GetEncoding(1252).GetString(b)
            Case &HA5, &HAD : Return b
            Case &H32, &H68 : Return b(0) <> 0
            Case &H30, &H34, &H38, &H7F, &H26
                Dim v As Long = 0
                For k = b.Length - 1 To 0 Step -1 : v = (v << 8) Or b(k) : Next
                If b.Length = 2 Then Return CShort(v)
                If b.Length = 4 Then Return CInt(v)
                Return v
            Case &H3B, &H3E, &H6D : Return If(b.Length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case &H3C, &H7A, &H6E
                Dim v = If(b.Length = 4, CLng(BitConverter.ToInt32(b, 0)), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4))
                Return CDec(v) / 10000D
            Case &H3A, &H3D, &H6F
                If b.Length = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
            Case &H6A, &H6C
                Dim mag As New BigInteger(b.Skip(1).Concat({CByte(0)}).ToArray())
                Dim d = CDec(mag) / CDec(BigInteger.Pow(10, t.Scale))
                Return If(b(0) = 1, d, -d)
            Case &H24 : Return New Guid(b)
            Case &H28 : Return New DateTime(1, 1, 1).AddDays(b(0) Or (b(1) << 8) Or (b(2) << 16))
            Case &H2A
                Dim tl = b.Length - 3, ticks As Long = 0
                For k = tl - 1 To 0 Step -1 : ticks = (ticks << 8) Or b(k) : Next
                Return New DateTime(1, 1, 1).AddDays(b(tl) Or (b(tl + 1) << 8) Or (b(tl + 2) << 16)).AddTicks(ticks * CLng(Math.Pow(10, 7 - t.Scale)))
        End Select
        Return Encoding.Unicode.GetString(b)
    End Function

    Sub Rpc(m() As Byte)
        Dim r As New BinaryReader(New MemoryStream(m))
        r.BaseStream.Position = Hdrs(m)
        ' several RPCs in one message (SqlDataAdapter.UpdateBatchSize) are separated by &HFF (&H80 before TDS 7.2)
        Do
            Dim nl = r.ReadUInt16(), proc As String
            If nl = &HFFFF Then proc = "#" & r.ReadUInt16() Else proc = Encoding.Unicode.GetString(r.ReadBytes(nl * 2))
            r.ReadUInt16()
            Dim vals As New List(Of KeyValuePair(Of String, Object))
            While r.BaseStream.Position < m.Length AndAlso m(CInt(r.BaseStream.Position)) <> &HFF AndAlso m(CInt(r.BaseStream.Position)) <> &H80
                Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()
                Dim t = ReadTI(r)
                vals.Add(New KeyValuePair(Of String, Object)(name, ReadVal(r, t)))
            End While
            rpcMore = r.BaseStream.Position < m.Length
            If rpcMore Then r.ReadByte()
            ' Any procedure other than sp_executesql, whether called by name or by id 10, is
            ' refused with error 2812 instead of being run as SQL Server would.
            If proc <> "#10" AndAlso Not proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Err("Only sp_executesql is served: " & proc, 2812) : Done(&HFE, If(rpcMore, 3, 2), 0, 0)
            Else
                Batch(CStr(vals(0).Value), vals.Skip(2).ToList(), True)
            End If
        Loop While rpcMore
    End Sub
    Dim rpcMore As Boolean

    Sub Batch(sql As String, prms As List(Of KeyValuePair(Of String, Object)), rpc As Boolean)
        Dim dn As Byte = If(rpc, &HFF, &HFD), fmt0 = fmtOnly, browse0 = browse
        Try
            For Each st In TSql.SplitBatch(TSql.Parse(sql))
                ' Apart from FMTONLY and NO_BROWSETABLE, a SET of three or more tokens is dropped
                ' without effect, where SQL Server would apply the option. A SET of two tokens or
                ' fewer goes on to the rewrite below.
                If st(0).W("SET") AndAlso st.Count > 2 Then
                    If st(1).W("FMTONLY") Then
                        fmtOnly = st(2).W("ON")
                        Call New MySqlCommand("SET sql_select_limit=" & If(fmtOnly, "0", "DEFAULT"), db).ExecuteNonQuery()
                    End If
                    If st(1).W("NO_BROWSETABLE") Then browse = st(2).W("ON")
                ElseIf st(0).W("INSERT") AndAlso st.Count > 2 AndAlso st(1).W("BULK") Then
                    ' Only the target table of INSERT BULK is kept. Its WITH options, such as
                    ' KEEP_IDENTITY or CHECK_CONSTRAINTS, are not applied, unlike SQL Server.
                    bulkTable = st.TakeWhile(Function(x) x.K <> "g"c).Last(Function(x) x.IsName).T
                ElseIf (st(0).W("EXEC") OrElse st(0).W("EXECUTE")) AndAlso st.Any(Function(x) x.T.StartsWith("sp_tablecollations", StringComparison.OrdinalIgnoreCase)) Then
                    Collations(TSql.Parse(st.Last().T).Last().T, dn)
                Else
                    For Each x In ts.Rewrite(st)
                        If fmtOnly AndAlso (x.Silent OrElse Not x.Sql.StartsWith("SELECT", StringComparison.OrdinalIgnoreCase)) Then Continue For
                        Exec(x, prms, dn)
                    Next
                End If
            Next
            If rpc Then
                U8(&H79) : Bytes(BitConverter.GetBytes(0)) : Done(&HFE, If(rpcMore, 1, 0), 0, 0)
            Else
                Done(&HFD, 0, 0, 0)
            End If
        Catch ex As Exception
            If Program.LogSql Then Console.WriteLine("  error: " & ex.Message)
            ' Every failure in a batch is sent as error 50000 with MariaDB's message text, so
            ' clients see neither SQL Server's error numbers nor its wording.
            Err(ex.Message, 50000)
            Done(If(rpc, &HFE, &HFD), If(rpc AndAlso rpcMore, 3, 2), 0, 0)
        End Try
        ' SET options inside sp_executesql end with it
        If rpc AndAlso fmtOnly <> fmt0 Then Call New MySqlCommand("SET sql_select_limit=" & If(fmt0, "0", "DEFAULT"), db).ExecuteNonQuery()
        If rpc Then fmtOnly = fmt0 : browse = browse0
    End Sub

    Sub Exec(x As Stmt, prms As List(Of KeyValuePair(Of String, Object)), dn As Byte)
        If Program.LogSql Then Console.WriteLine(If(x.Silent, "(silent) ", "") & x.Sql)
        Using cmd As New MySqlCommand(x.Sql, db)
            cmd.CommandTimeout = 0
            If prms IsNot Nothing Then
                For Each p In prms
                    If x.Sql.IndexOf(p.Key, StringComparison.OrdinalIgnoreCase) >= 0 Then cmd.Parameters.AddWithValue(p.Key, p.Value)
                Next
            End If
            If x.Silent Then cmd.ExecuteNonQuery() : Return
            Using rd = cmd.ExecuteReader()
                Dim any = False
                Do
                    If rd.FieldCount > 0 Then
                        any = True
                        Dim n = Result(rd)
                        Done(dn, &H11, &HC1, n)
                    End If
                Loop While rd.NextResult()
                If Not any Then
                    Dim w = x.Sql.Split(" "c)(0).ToUpperInvariant()
                    Done(dn, &H11, If(w = "INSERT", &HC3, If(w = "DELETE", &HC4, If(w = "UPDATE", &HC5, 0))), Math.Max(0, rd.RecordsAffected))
                End If
            End Using
        End Using
    End Sub

    Function PrimaryKey(t As String) As List(Of String)
        Return If(pks.ContainsKey(t), pks(t), New List(Of String))
    End Function

    Function Result(rd As MySqlDataReader) As Long
        Dim sch = rd.GetSchemaTable(), cols As New List(Of Col)
        For i = 0 To rd.FieldCount - 1
            Dim s = sch.Rows(i), ft = rd.GetFieldType(i)
            Dim c As New Col With {.Name = rd.GetName(i)}
            Dim size = If(IsDBNull(s("ColumnSize")), -1, CLng(s("ColumnSize")))
            c.BaseTable = If(IsDBNull(s("BaseTableName")), "", CStr(s("BaseTableName")))
            c.BaseCol = If(IsDBNull(s("BaseColumnName")), "", CStr(s("BaseColumnName")))
            c.Nullable = Not (s("AllowDBNull") IsNot DBNull.Value AndAlso Not CBool(s("AllowDBNull")))
            c.Ident = s("IsAutoIncrement") IsNot DBNull.Value AndAlso CBool(s("IsAutoIncrement"))
            If ft Is GetType(Boolean) OrElse CInt(s("ProviderType")) = MySqlDbType.Bit Then
                c.Typ = &H68 : c.Len = 1
            ElseIf ft Is GetType(Integer) OrElse ft Is GetType(Short) OrElse ft Is GetType(SByte) OrElse ft Is GetType(Byte) OrElse ft Is GetType(UShort) Then
                c.Typ = &H26 : c.Len = 4
            ElseIf ft Is GetType(Long) OrElse ft Is GetType(UInteger) OrElse ft Is GetType(ULong) Then
                c.Typ = &H26 : c.Len = 8
            ElseIf ft Is GetType(Decimal) Then
                c.Typ = &H6A : c.Len = 17 : c.Prec = 38 : c.Scale = CByte(Math.Min(38, If(IsDBNull(s("NumericScale")), 0, CInt(s("NumericScale")))))
            ElseIf ft Is GetType(Double) OrElse ft Is GetType(Single) Then
                c.Typ = &H6D : c.Len = 8
            ElseIf ft Is GetType(DateTime) Then
                c.Typ = &H6F : c.Len = 8
            ElseIf ft Is GetType(Byte()) Then
                c.Typ = &HA5 : c.Len = CInt(Math.Min(size, 8000)) : c.Plp = size <= 0 OrElse size > 8000
            Else
                c.Typ = &HE7 : c.Len = CInt(Math.Min(size, 4000)) * 2 : c.Plp = size <= 0 OrElse size > 4000
            End If
            cols.Add(c)
        Next
        Dim tables = cols.Where(Function(c) c.BaseTable <> "").Select(Function(c) c.BaseTable).Distinct(StringComparer.OrdinalIgnoreCase).ToList()
        For Each t In tables
            Dim pk = PrimaryKey(t)
            Dim mine = cols.Where(Function(c) String.Equals(c.BaseTable, t, StringComparison.OrdinalIgnoreCase)).ToList()
            If pk.Count > 0 AndAlso pk.All(Function(k) mine.Any(Function(c) String.Equals(c.BaseCol, k, StringComparison.OrdinalIgnoreCase))) Then
                For Each c In mine : c.Key = pk.Contains(c.BaseCol, StringComparer.OrdinalIgnoreCase) : Next
            End If
        Next
        ColMeta(cols)
        If browse Then
            Tok(&HA4, Sub()
                          For Each t In tables : U8(1) : UStr(t) : Next
                      End Sub)
            Tok(&HA5, Sub()
                          For i = 0 To cols.Count - 1
                              Dim c = cols(i), ti = tables.FindIndex(Function(t) String.Equals(t, c.BaseTable, StringComparison.OrdinalIgnoreCase)) + 1
                              Dim diff = ti > 0 AndAlso c.BaseCol <> c.Name
                              U8(i + 1) : U8(ti) : U8(If(ti = 0, 4, 0) Or If(c.Key, 8, 0) Or If(diff, &H20, 0))
                              If diff Then BStr(c.BaseCol)
                          Next
                      End Sub)
        End If
        Dim n As Long = 0
        While rd.Read()
            U8(&HD1)
            For i = 0 To cols.Count - 1 : Value(cols(i), rd.GetValue(i)) : Next
            n += 1
            If o.Length > 32768 Then Pump(False)
        End While
        Return n
    End Function

    Sub ColMeta(cols As List(Of Col))
        U8(&H81) : U16(cols.Count)
        For Each c In cols
            Bytes(New Byte() {0, 0, 0, 0})
            U16(If(c.Nullable, 1, 0) Or If(c.Ident, &H10, If(c.BaseTable <> "", 8, 0)))
            ' a NOT NULL int/bit/float/datetime goes as the fixed-length type, as the client expects
            c.Fixed = Not c.Nullable AndAlso (c.Typ = &H26 OrElse c.Typ = &H68 OrElse c.Typ = &H6D OrElse c.Typ = &H6F)
            If c.Fixed Then U8(If(c.Typ = &H68, &H32, If(c.Typ = &H6D, &H3E, If(c.Typ = &H6F, &H3D, If(c.Len = 4, &H38, &H7F))))) : BStr(c.Name) : Continue For
            U8(c.Typ)
            Select Case c.Typ
                Case &H6A : U8(c.Len) : U8(c.Prec) : U8(c.Scale)
                Case &HE7 : U16(If(c.Plp, &HFFFF, Math.Max(2, c.Len))) : Bytes(Coll)
                Case &HA5 : U16(If(c.Plp, &HFFFF, Math.Max(1, c.Len)))
                Case Else : U8(c.Len)
            End Select
            BStr(c.Name)
        Next
    End Sub

    Sub Value(c As Col, v As Object)
        Dim isNull = v Is Nothing OrElse IsDBNull(v)
        If c.Typ = &H6F AndAlso Not isNull AndAlso CDate(v).Year < 1753 Then isNull = True
        If c.Fixed AndAlso isNull Then v = If(c.Typ = &H6F, New DateTime(1900, 1, 1), 0) : isNull = False
        If isNull Then
            If c.Plp Then
                Bytes(BitConverter.GetBytes(&HFFFFFFFFFFFFFFFFUL))
            ElseIf c.Typ = &HE7 OrElse c.Typ = &HA5 Then
                U16(&HFFFF)
            Else
                U8(0)
            End If
            Return
        End If
        Select Case c.Typ
            Case &H68 : Ln(c, 1) : U8(If(Convert.ToBoolean(v), 1, 0))
            Case &H26 : Ln(c, c.Len) : Bytes(If(c.Len = 4, BitConverter.GetBytes(Convert.ToInt32(v)), BitConverter.GetBytes(Convert.ToInt64(v))))
            Case &H6D : Ln(c, 8) : Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case &H6F
                Dim d = CDate(v), days = (d.Date - New DateTime(1900, 1, 1)).Days
                Ln(c, 8) : Bytes(BitConverter.GetBytes(days)) : Bytes(BitConverter.GetBytes(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))))
            Case &H6A
                Dim d = Decimal.Round(Convert.ToDecimal(v), c.Scale), bits = Decimal.GetBits(d), sc = (bits(3) >> 16) And 255
                Dim mag = New BigInteger(CULng(CUInt(bits(1))) << 32 Or CUInt(bits(0))) + (New BigInteger(CUInt(bits(2))) << 64)
                mag = If(sc <= c.Scale, mag * BigInteger.Pow(10, c.Scale - sc), mag / BigInteger.Pow(10, sc - c.Scale))
                Dim mb = mag.ToByteArray(), fix(15) As Byte
                Array.Copy(mb, fix, Math.Min(16, mb.Length))
                U8(17) : U8(If(d < 0, 0, 1)) : Bytes(fix)
            Case Else
                Dim b = If(c.Typ = &HA5, CType(v, Byte()), Encoding.Unicode.GetBytes(If(TypeOf v Is DateTime, CDate(v).ToString("yyyy-MM-dd HH:mm:ss"), Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))))
                If c.Plp Then
                    Bytes(BitConverter.GetBytes(CULng(b.Length)))
                    If b.Length > 0 Then Bytes(BitConverter.GetBytes(b.Length)) : Bytes(b)
                    Bytes(BitConverter.GetBytes(0))
                Else
                    U16(b.Length) : Bytes(b)
                End If
        End Select
    End Sub

    Sub Ln(c As Col, n As Integer)
        If Not c.Fixed Then U8(n)
    End Sub

    ' SqlBulkCopy asks for the collation of each target column; NULL makes it send none.
    Sub Collations(table As String, dn As Byte)
        Dim cols As New List(Of String)
        Using c As New MySqlCommand("SELECT COLUMN_NAME FROM information_schema.COLUMNS WHERE TABLE_SCHEMA=DATABASE() AND TABLE_NAME=@t ORDER BY ORDINAL_POSITION", db)
            c.Parameters.AddWithValue("@t", table)
            Using r = c.ExecuteReader()
                While r.Read() : cols.Add(r.GetString(0)) : End While
            End Using
        End Using
        Dim meta As New List(Of Col) From {New Col With {.Name = "colid", .Typ = &H26, .Len = 4}, New Col With {.Name = "name", .Typ = &HE7, .Len = 256}, New Col With {.Name = "tds_collation", .Typ = &HA5, .Len = 5}, New Col With {.Name = "collation", .Typ = &HE7, .Len = 256}}
        ColMeta(meta)
        For i = 0 To cols.Count - 1
            U8(&HD1) : Value(meta(0), i + 1) : Value(meta(1), cols(i)) : Value(meta(2), Nothing) : Value(meta(3), Nothing)
        Next
        Done(dn, &H11, &HC1, cols.Count)
    End Sub

    Sub BulkLoad(m() As Byte)
        Dim r As New BinaryReader(New MemoryStream(m))
        Dim tis As New List(Of TI), names As New List(Of String), rows As New List(Of Object())
        Try
            While r.BaseStream.Position < m.Length
                Dim t = r.ReadByte()
                If t = &H81 Then
                    Dim n = r.ReadUInt16()
                    If n = &HFFFF Then Continue While
                    For k = 1 To n
                        r.ReadUInt32() : r.ReadUInt16()
                        tis.Add(ReadTI(r))
                        names.Add(Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2)))
                    Next
                ElseIf t = &HD1 Then
                    rows.Add(tis.Select(Function(ti) ReadVal(r, ti)).ToArray())
                Else
                    Exit While
                End If
            End While
            Dim colList = String.Join(",", names.Select(Function(x) "`" & x & "`"))
            For start = 0 To rows.Count - 1 Step 200
                Using cmd As New MySqlCommand("", db)
                    Dim sb As New StringBuilder("INSERT INTO `" & bulkTable & "` (" & colList & ") VALUES ")
                    For i = start To Math.Min(rows.Count, start + 200) - 1
                        sb.Append(If(i > start, ",(", "("))
                        For k = 0 To names.Count - 1
                            sb.Append(If(k > 0, ",", "") & "@v" & i & "_" & k)
                            cmd.Parameters.AddWithValue("@v" & i & "_" & k, rows(i)(k))
                        Next
                        sb.Append(")")
                    Next
                    cmd.CommandText = sb.ToString() : cmd.CommandTimeout = 0
                    cmd.ExecuteNonQuery()
                End Using
            Next
            Done(&HFD, &H10, 0, rows.Count)
        Catch ex As MySqlException
            ' Only MariaDB errors become an error token here, numbered 50000 plus the MariaDB
            ' error number, so the numbers do not match SQL Server's. Any other exception leaves
            ' this method without a reply being written.
            Err(ex.Message, 50000 + ex.Number) : Done(&HFD, 2, 0, 0)
        End Try
    End Sub
End Class
