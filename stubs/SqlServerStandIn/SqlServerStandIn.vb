' SqlServerStandIn: a small stand-in for SQL Server Express, written only for the Sea Angling
' Tick List program and its tests. It is NOT SQL Server. It speaks just enough of the TDS protocol
' for the managed SqlClient (Mono / corefx) - PRELOGIN without encryption, LOGIN7, SQL batches and
' RPC sp_executesql - and hands the statements, lightly translated from T-SQL, to SQLite.
' Database NAME is the SQLite file <datafolder>/NAME.mdf.
'
' Usage: dotnet SqlServerStandIn.dll <port> <datafolder> [<NAME.sql> ...]
Option Strict On

''' <summary>
''' Serves SQL Server's TDS wire protocol on the loopback port and runs what clients send against
''' SQLite files in a data folder. Main first builds each missing database from a script named on
''' the command line, then gives every accepted connection its own background Session thread. A
''' session answers PRELOGIN and LOGIN7 and ties the login to one database file. For each SQL batch
''' or sp_executesql call it splits the text into statements, rewrites each through Translate, runs
''' it on SQLite and writes the result sets and DONE tokens back. The module's T-SQL helpers are
''' shared by database creation and by the sessions.
''' </summary>
Module Program

    Friend DataFolder As String

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServerStandIn <port> <datafolder> [<NAME.sql> ...]")
            Return 2
        End If
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = Integer.Parse(args(0), CultureInfo.InvariantCulture)
        DataFolder = Path.GetFullPath(args(1))
        Directory.CreateDirectory(DataFolder)
        For i = 2 To args.Length - 1
            CreateDatabase(args(i))
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port.ToString(CultureInfo.InvariantCulture))
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New Session(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Function

    ''' <summary>Creates NAME.mdf from NAME.sql (and an empty NAME_log.ldf) unless the .mdf exists.</summary>
    Sub CreateDatabase(script As String)
        Dim name = Path.GetFileNameWithoutExtension(script)
        Dim mdf = Path.Combine(DataFolder, name & ".mdf")
        Dim ldf = Path.Combine(DataFolder, name & "_log.ldf")
        If File.Exists(mdf) Then Return
        Dim tmp = mdf & ".creating"
        If File.Exists(tmp) Then File.Delete(tmp)
        Using conn As New SqliteConnection("Data Source=" & tmp & ";Mode=ReadWriteCreate;Pooling=False")
            conn.Open()
            For Each stmt In SplitStatements(File.ReadAllText(script))
                Dim sql = Translate(stmt)
                If sql.Length = 0 Then Continue For
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = sql
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        File.Move(tmp, mdf)
        If Not File.Exists(ldf) Then File.WriteAllBytes(ldf, Array.Empty(Of Byte)())
    End Sub

    ''' <summary>The .mdf for a database name, matched without regard to case; Nothing if none.</summary>
    Function FindDatabase(name As String) As String
        If String.IsNullOrEmpty(name) OrElse name.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then Return Nothing
        For Each f In Directory.GetFiles(DataFolder, "*.mdf")
            If String.Equals(Path.GetFileNameWithoutExtension(f), name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Nothing
    End Function

    ' ---------------------------------------------------------------- T-SQL to SQLite

    ''' <summary>Splits T-SQL text into pieces: code, 'literals', [names] and "names".</summary>
    Function Pieces(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Dim i = 0
        Dim start = 0
        While i < sql.Length
            Dim c = sql(i)
            If c = "'"c OrElse c = "["c OrElse c = """"c Then
                If i > start Then result.Add(sql.Substring(start, i - start))
                Dim close = If(c = "["c, "]"c, c)
                Dim j = i + 1
                Do While j < sql.Length
                    If sql(j) = close Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = close Then
                            j += 2
                            Continue Do
                        End If
                        Exit Do
                    End If
                    j += 1
                Loop
                j = Math.Min(j + 1, sql.Length)
                result.Add(sql.Substring(i, j - i))
                i = j
                start = j
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                If i > start Then result.Add(sql.Substring(start, i - start))
                Dim j = sql.IndexOf(ControlChars.Lf, i)
                If j < 0 Then j = sql.Length
                i = j
                start = j
            Else
                i += 1
            End If
        End While
        If start < sql.Length Then result.Add(sql.Substring(start))
        Return result
    End Function

    Function IsCode(piece As String) As Boolean
        Return piece.Length = 0 OrElse (piece(0) <> "'"c AndAlso piece(0) <> "["c AndAlso piece(0) <> """"c)
    End Function

    ''' <summary>Splits a batch on semicolons and GO lines outside literals and names.</summary>
    Function SplitStatements(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Dim current As New StringBuilder
        For Each p In Pieces(sql)
            If IsCode(p) Then
                ' GO is split on here, by the server. SQL Server itself does not know GO, which
                ' only client tools treat as a batch separator, and it reports a syntax error for
                ' it.
                Dim parts = Regex.Split(p, ";|^\s*GO\s*$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
                For k = 0 To parts.Length - 1
                    If k > 0 Then
                        If current.ToString().Trim().Length > 0 Then result.Add(current.ToString().Trim())
                        current.Clear()
                    End If
                    current.Append(parts(k))
                Next
            Else
                current.Append(p)
            End If
        Next
        If current.ToString().Trim().Length > 0 Then result.Add(current.ToString().Trim())
        Return result
    End Function

    ''' <summary>Translates one T-SQL statement to SQLite; "" for a statement to skip.</summary>
    Function Translate(stmt As String) As String
        ' SET NOCOUNT is dropped, so DONE tokens still carry row counts. SQL Server leaves the
        ' count out while NOCOUNT is ON.
        If Regex.IsMatch(stmt, "^\s*SET\s+NOCOUNT\s+(ON|OFF)\s*$", RegexOptions.IgnoreCase) Then Return ""
        Dim ps = Pieces(stmt)
        Dim isCreate = Regex.IsMatch(stmt, "^\s*CREATE\s+TABLE\b", RegexOptions.IgnoreCase)
        Dim sb As New StringBuilder
        For k = 0 To ps.Count - 1
            Dim p = ps(k)
            If Not IsCode(p) Then
                ' [dbo].X -> X
                If String.Equals(p, "[dbo]", StringComparison.OrdinalIgnoreCase) AndAlso k + 1 < ps.Count AndAlso
                   IsCode(ps(k + 1)) AndAlso ps(k + 1).TrimStart().StartsWith(".") Then
                    ps(k + 1) = ps(k + 1).TrimStart().Substring(1).TrimStart()
                    Continue For
                End If
                sb.Append(p)
                Continue For
            End If
            ' N'text' -> 'text'
            If k + 1 < ps.Count AndAlso ps(k + 1).StartsWith("'") Then p = Regex.Replace(p, "(?<![\w\]@])N$", "", RegexOptions.IgnoreCase)
            p = Regex.Replace(p, "\bdbo\s*\.\s*", "", RegexOptions.IgnoreCase)
            p = Regex.Replace(p, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", RegexOptions.IgnoreCase)
            If isCreate Then
                ' The seed and increment are dropped, so SQLite's AUTOINCREMENT numbers rows from
                ' 1 upward. SQL Server's IDENTITY(seed, increment) starts at the seed and steps by
                ' the increment.
                p = Regex.Replace(p, "\b(?:INT|INTEGER|BIGINT)\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)([^,]*?)\s*\bPRIMARY\s+KEY(\s+(NON)?CLUSTERED)?",
                                  "INTEGER PRIMARY KEY AUTOINCREMENT$1", RegexOptions.IgnoreCase)
                p = Regex.Replace(p, "\b(?:INT|INTEGER|BIGINT)\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
                p = Regex.Replace(p, "\s*\(\s*MAX\s*\)", "", RegexOptions.IgnoreCase)
                p = Regex.Replace(p, "\b(NON)?CLUSTERED\b", "", RegexOptions.IgnoreCase)
                p = Regex.Replace(p, "\s+COLLATE\s+\w+", "", RegexOptions.IgnoreCase)
                ' Declared lengths stay in the text, but SQLite does not enforce them, so a value
                ' longer than VARCHAR(n) is stored whole. SQL Server, with its default settings,
                ' rejects it with a truncation error.
                p = Regex.Replace(p, "\b(N?TEXT|N?VARCHAR|N?CHAR)\b(\s*\(\s*\d+\s*\))?", "$0 COLLATE NOCASE", RegexOptions.IgnoreCase)
                ' DECIMAL(p,s) -> DECIMAL_p_s: SQLite keeps the name whole (NUMERIC affinity), so the scale is known on reading
                p = Regex.Replace(p, "\b(DECIMAL|NUMERIC)\s*\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\)",
                                  Function(m) m.Groups(1).Value.ToUpperInvariant() & "_" & m.Groups(2).Value & "_" & If(m.Groups(3).Success, m.Groups(3).Value, "0"),
                                  RegexOptions.IgnoreCase)
            End If
            sb.Append(p)
        Next
        Return sb.ToString().Trim()
    End Function

    ''' <summary>The @names used in a statement, outside literals and names.</summary>
    Function ParameterNames(stmt As String) As List(Of String)
        Dim result As New List(Of String)
        For Each p In Pieces(stmt)
            If Not IsCode(p) Then Continue For
            For Each m As Match In Regex.Matches(p, "(?<![@\w])@\w+")
                If Not result.Contains(m.Value) Then result.Add(m.Value)
            Next
        Next
        Return result
    End Function

    ''' <summary>How a SmallDateTime/DateTime is stored and bound: text that sorts and compares as dates.</summary>
    Function DateText(d As DateTime) As String
        If d.Millisecond = 0 Then Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

End Module

''' <summary>One client connection: reads TDS messages and answers them.</summary>
Class Session

    Const TokColMetadata As Byte = &H81, TokRow As Byte = &HD1, TokError As Byte = &HAA, TokLoginAck As Byte = &HAD
    Const TokEnvChange As Byte = &HE3, TokDone As Byte = &HFD, TokDoneProc As Byte = &HFE, TokDoneInProc As Byte = &HFF
    Const TokReturnStatus As Byte = &H79
    Const DoneMore As UShort = 1, DoneError As UShort = 2, DoneCount As UShort = &H10, DoneAttn As UShort = &H20
    ' SQL_Latin1_General_CP1_CI_AS
    Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Shared ReadOnly Latin1252 As Encoding = Encoding.GetEncoding(1252)

    ReadOnly client As TcpClient
    ReadOnly stream As NetworkStream
    Private packetSize As Integer = 4096
    Private packetId As Byte
    Private database As String
    Private dbFile As String

    Sub New(c As TcpClient)
        client = c
        stream = c.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim payload = ReadMessage(type)
                If payload Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : SendPreLoginReply()
                    Case &H10 : If Not Login(payload) Then Exit Do
                    Case &H1 : Send(RunBatch(payload))
                    Case &H3 : Send(RunRpc(payload))
                    Case &H6
                        Dim w = NewWriter()
                        WriteDone(w, TokDone, DoneAttn, 0, 0)
                        Send(w)
                    Case Else
                        Dim w = NewWriter()
                        WriteError(w, 50000, 16, "This stand-in does not handle TDS message type " & type.ToString(CultureInfo.InvariantCulture))
                        WriteDone(w, TokDone, DoneError, 0, 0)
                        Send(w)
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("stand-in session failed: " & ex.ToString())
        Finally
            client.Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------- packets

    Function ReadExactly(n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim r = stream.Read(buf, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return buf
    End Function

    ''' <summary>Reads packets up to end-of-message; Nothing when the client has gone.</summary>
    Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length = (CInt(header(2)) << 8) Or header(3)
            If length < 8 Then Return Nothing
            If length > 8 Then
                Dim body = ReadExactly(length - 8)
                If body Is Nothing Then Return Nothing
                ms.Write(body, 0, body.Length)
            End If
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Function NewWriter() As BinaryWriter
        Return New BinaryWriter(New MemoryStream, Encoding.Unicode)
    End Function

    ''' <summary>Sends the writer's bytes as a tabular-result message, split to the packet size.</summary>
    Sub Send(w As BinaryWriter)
        w.Flush()
        Dim data = DirectCast(w.BaseStream, MemoryStream).ToArray()
        Dim room = packetSize - 8
        Dim pos = 0
        Do
            Dim n = Math.Min(room, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            packet(5) = 51
            packetId = CByte((packetId + 1) Mod 256)
            packet(6) = packetId
            Buffer.BlockCopy(data, pos, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            pos += n
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ' ---------------------------------------------------------------- login

    Sub SendPreLoginReply()
        ' options: VERSION (6), ENCRYPTION (1) = NOT_SUP, INSTOPT (1), MARS (1)
        Dim w = NewWriter()
        Dim offset = 4 * 5 + 1
        Dim opts = {New Byte() {0, 6}, New Byte() {1, 1}, New Byte() {2, 1}, New Byte() {4, 1}}
        For Each o In opts
            w.Write(o(0))
            w.Write(CByte(offset >> 8)) : w.Write(CByte(offset And &HFF))
            w.Write(CByte(0)) : w.Write(o(1))
            offset += o(1)
        Next
        w.Write(CByte(&HFF))
        w.Write(New Byte() {15, 0, &H7, &HD0, 0, 0}) ' 15.0.2000
        w.Write(CByte(2))                            ' encryption not supported
        w.Write(CByte(0))                            ' instance ok
        w.Write(CByte(0))                            ' no MARS
        Send(w)
    End Sub

    Function Login(p As Byte()) As Boolean
        Dim requested = BitConverter.ToInt32(p, 8)
        If requested >= 512 AndAlso requested <= 32767 Then packetSize = requested
        ' No user name or password is read or checked here: any login that names an existing
        ' database file succeeds. SQL Server authenticates the login before it opens the database.
        Dim ib = BitConverter.ToUInt16(p, 68)
        Dim cch = BitConverter.ToUInt16(p, 70)
        database = Encoding.Unicode.GetString(p, ib, cch * 2)
        dbFile = FindDatabase(database)
        Dim w = NewWriter()
        If dbFile Is Nothing Then
            WriteError(w, 4060, 11, "Cannot open database """ & database & """ requested by the login. The login failed.")
            WriteError(w, 18456, 14, "Login failed for user. (stand-in: no " & database & ".mdf in " & DataFolder & ")")
            WriteDone(w, TokDone, DoneError, 0, 0)
            Send(w)
            Return False
        End If
        database = Path.GetFileNameWithoutExtension(dbFile)
        WriteEnvChange(w, 1, database, "master")
        ' collation
        w.Write(TokEnvChange) : w.Write(CUShort(1 + 1 + 5 + 1)) : w.Write(CByte(7))
        w.Write(CByte(5)) : w.Write(Collation) : w.Write(CByte(0))
        ' LOGINACK: TDS 7.4, "Microsoft SQL Server", 15.0.2000
        Dim prog = "Microsoft SQL Server"
        w.Write(TokLoginAck) : w.Write(CUShort(1 + 4 + 1 + prog.Length * 2 + 4))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4})
        WriteBVarChar(w, prog)
        w.Write(New Byte() {15, 0, &H7, &HD0})
        WriteEnvChange(w, 4, packetSize.ToString(CultureInfo.InvariantCulture), "4096")
        WriteDone(w, TokDone, 0, 0, 0)
        Send(w)
        Return True
    End Function

    ' ---------------------------------------------------------------- token writing

    Shared Sub WriteBVarChar(w As BinaryWriter, s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, newValue As String, oldValue As String)
        w.Write(TokEnvChange)
        w.Write(CUShort(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2))
        w.Write(type)
        WriteBVarChar(w, newValue)
        WriteBVarChar(w, oldValue)
    End Sub

    Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As UShort, curCmd As UShort, count As Long)
        w.Write(token) : w.Write(status) : w.Write(curCmd) : w.Write(count)
    End Sub

    Shared Sub WriteError(w As BinaryWriter, number As Integer, severity As Byte, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Dim server = "SqlServerStandIn"
        w.Write(TokError)
        w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(number) : w.Write(CByte(1)) : w.Write(severity)
        w.Write(CUShort(message.Length)) : w.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(w, server)
        WriteBVarChar(w, "")
        w.Write(1)
    End Sub

    ' ---------------------------------------------------------------- requests

    ''' <summary>Where the request proper starts, past the ALL_HEADERS block.</summary>
    Shared Function SkipHeaders(p As Byte()) As Integer
        If p.Length >= 4 Then
            Dim total = BitConverter.ToInt32(p, 0)
            If total >= 4 AndAlso total <= p.Length Then Return total
        End If
        Return 0
    End Function

    Function RunBatch(p As Byte()) As BinaryWriter
        Dim start = SkipHeaders(p)
        Dim sql = Encoding.Unicode.GetString(p, start, p.Length - start)
        Dim w = NewWriter()
        Execute(w, sql, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), False)
        Return w
    End Function

    Function RunRpc(p As Byte()) As BinaryWriter
        Dim w = NewWriter()
        Dim r As New BinaryReader(New MemoryStream(p), Encoding.Unicode)
        r.BaseStream.Position = SkipHeaders(p)
        Dim nameLen = r.ReadUInt16()
        Dim isExecuteSql As Boolean
        If nameLen = &HFFFF Then
            isExecuteSql = r.ReadUInt16() = 10
        Else
            Dim procName = Encoding.Unicode.GetString(r.ReadBytes(nameLen * 2))
            isExecuteSql = procName.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase)
        End If
        r.ReadUInt16() ' option flags
        Dim values As New List(Of Object)
        Dim names As New List(Of String)
        Try
            While r.BaseStream.Position < p.Length
                Dim len = r.ReadByte()
                If len = &H80 OrElse len = &HFF Then Exit While ' next RPC of a batch: not handled
                names.Add(Encoding.Unicode.GetString(r.ReadBytes(len * 2)))
                r.ReadByte() ' status flags
                values.Add(ReadParamValue(r))
            End While
        Catch ex As NotSupportedException
            WriteError(w, 50000, 16, ex.Message)
            WriteDone(w, TokDoneProc, DoneError, 0, 0)
            Return w
        End Try
        If Not isExecuteSql OrElse values.Count = 0 OrElse Not TypeOf values(0) Is String Then
            WriteError(w, 2812, 16, "This stand-in runs only sp_executesql.")
            WriteDone(w, TokDoneProc, DoneError, 0, 0)
            Return w
        End If
        Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i = 2 To values.Count - 1
            Dim n = names(i)
            If Not n.StartsWith("@") Then n = "@" & n
            params(n) = values(i)
        Next
        Execute(w, CStr(values(0)), params, True)
        Return w
    End Function

    ''' <summary>Reads an RPC parameter's TYPE_INFO and value, as a value SQLite can bind.</summary>
    Function ReadParamValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F, &H6E ' INTN, BITN, FLTN, DATETIMN, MONEYN
                r.ReadByte()
                Dim len = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Return FixedValue(type, len, r)
            Case &H30, &H34, &H38, &H7F : Return FixedValue(&H26, CByte(If(type = &H30, 1, If(type = &H34, 2, If(type = &H38, 4, 8)))), r)
            Case &H32 : Return FixedValue(&H68, 1, r)
            Case &H3B, &H3E : Return FixedValue(&H6D, CByte(If(type = &H3B, 4, 8)), r)
            Case &H3A, &H3D : Return FixedValue(&H6F, CByte(If(type = &H3A, 4, 8)), r)
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadByte() : r.ReadByte()
                Dim scale = r.ReadByte()
                Dim len = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim positive = r.ReadByte() = 1
                Dim mag = r.ReadBytes(len - 1)
                Dim big As New System.Numerics.BigInteger(mag, isUnsigned:=True)
                ' DECIMAL and NUMERIC parameters pass through a Double, so digits beyond a
                ' Double's precision are lost. SQL Server keeps the exact decimal value.
                Dim d = CDbl(big) / Math.Pow(10, scale)
                Return If(positive, d, -d)
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' varchar, char, nvarchar, nchar, varbinary, binary
                Dim maxLen = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5)
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim len = r.ReadUInt16()
                    data = If(len = &HFFFF, Nothing, r.ReadBytes(len))
                End If
                Return BytesValue(type, data)
            Case &H23, &H63, &H22 ' text, ntext, image
                r.ReadInt32()
                If type <> &H22 Then r.ReadBytes(5)
                Dim len = r.ReadInt32()
                Return BytesValue(type, If(len = -1, Nothing, r.ReadBytes(len)))
            Case Else
                Throw New NotSupportedException("This stand-in does not take parameters of TDS type 0x" & type.ToString("X2"))
        End Select
    End Function

    Shared Function FixedValue(type As Byte, len As Byte, r As BinaryReader) As Object
        Select Case type
            Case &H26
                Select Case len
                    Case 1 : Return CLng(r.ReadByte())
                    Case 2 : Return CLng(r.ReadInt16())
                    Case 4 : Return CLng(r.ReadInt32())
                    Case Else : Return r.ReadInt64()
                End Select
            Case &H68 : Return CLng(If(r.ReadByte() <> 0, 1, 0))
            Case &H6D : Return If(len = 4, CDbl(r.ReadSingle()), r.ReadDouble())
            Case &H6E
                If len = 4 Then Return r.ReadInt32() / 10000.0
                Dim hi = CLng(r.ReadInt32()), lo = CLng(r.ReadUInt32())
                Return ((hi << 32) Or lo) / 10000.0
            Case Else ' &H6F
                Dim baseDate As New DateTime(1900, 1, 1)
                If len = 4 Then
                    Dim days = r.ReadUInt16(), minutes = r.ReadUInt16()
                    Return DateText(baseDate.AddDays(days).AddMinutes(minutes))
                End If
                Dim d = r.ReadInt32(), t = r.ReadUInt32()
                Return DateText(baseDate.AddDays(d).AddMilliseconds(Math.Round(t / 0.3)))
        End Select
    End Function

    Shared Function BytesValue(type As Byte, data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23 : Return Latin1252.GetString(data)
            Case Else : Return data
        End Select
    End Function

    Shared Function ReadPlp(r As BinaryReader) As Byte()
        Dim total = r.ReadUInt64()
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim chunk = r.ReadUInt32()
            If chunk = 0 Then Exit Do
            ms.Write(r.ReadBytes(CInt(chunk)), 0, CInt(chunk))
        Loop
        Return ms.ToArray()
    End Function

    ' ---------------------------------------------------------------- execution

    ''' <summary>Runs each statement of the batch on a fresh SQLite connection and writes the tokens.</summary>
    Sub Execute(w As BinaryWriter, sql As String, params As Dictionary(Of String, Object), inProc As Boolean)
        Dim doneToken = If(inProc, TokDoneInProc, TokDone)
        Dim failed = False
        Try
            ' A connection lasts only for this one batch or call, so a transaction or temporary
            ' table begun here is gone by the next batch. In SQL Server it would last for the
            ' whole session.
            Using conn As New SqliteConnection("Data Source=" & dbFile & ";Mode=ReadWrite;Pooling=False")
                conn.Open()
                For Each stmt In SplitStatements(sql)
                    Dim text = Translate(stmt)
                    If text.Length = 0 Then Continue For
                    Dim verb = Regex.Match(text, "^\s*\(*\s*(\w+)").Groups(1).Value.ToUpperInvariant()
                    Dim curCmd As UShort = CUShort(CurCmdFor(verb))
                    Try
                        Using cmd = conn.CreateCommand()
                            cmd.CommandText = text
                            For Each n In ParameterNames(text)
                                Dim v As Object = Nothing
                                If params.TryGetValue(n, v) Then cmd.Parameters.AddWithValue(n, v)
                            Next
                            Using rd = cmd.ExecuteReader()
                                If rd.FieldCount > 0 Then
                                    Dim rows = WriteResult(w, rd)
                                    WriteDone(w, doneToken, DoneMore Or DoneCount, &HC1, rows)
                                Else
                                    While rd.Read() : End While
                                    Dim changed = rd.RecordsAffected
                                    If curCmd <> 0 AndAlso changed >= 0 Then
                                        WriteDone(w, doneToken, DoneMore Or DoneCount, curCmd, changed)
                                    Else
                                        WriteDone(w, doneToken, DoneMore, curCmd, 0)
                                    End If
                                End If
                            End Using
                        End Using
                    Catch ex As SqliteException
                        WriteError(w, 50000, 16, ex.Message)
                        WriteDone(w, doneToken, DoneMore Or DoneError, curCmd, 0)
                        failed = True
                        ' The first failing statement ends the rest of the batch. In SQL Server,
                        ' whether later statements still run depends on the error.
                        Exit For
                    Catch ex As InvalidOperationException ' e.g. a parameter that was not sent
                        WriteError(w, 137, 16, ex.Message)
                        WriteDone(w, doneToken, DoneMore Or DoneError, curCmd, 0)
                        failed = True
                        Exit For
                    End Try
                Next
            End Using
        Catch ex As SqliteException ' the database file itself
            WriteError(w, 50000, 16, ex.Message)
            failed = True
        End Try
        If inProc Then
            w.Write(TokReturnStatus) : w.Write(If(failed, 1, 0))
            WriteDone(w, TokDoneProc, If(failed, DoneError, 0US), &HE0, 0)
        Else
            WriteDone(w, TokDone, If(failed, DoneError, 0US), 0, 0)
        End If
    End Sub

    Shared Function CurCmdFor(verb As String) As Integer
        Select Case verb
            Case "SELECT", "WITH" : Return &HC1
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function

    Enum Kind
        Int
        BigInt
        DateTime
        Dec
        Float
        Bit
        Text
        Binary
    End Enum

    ''' <summary>Writes COLMETADATA and the ROWs of one result set; returns the row count.</summary>
    Function WriteResult(target As BinaryWriter, rd As SqliteDataReader) As Integer
        Dim w = NewWriter() ' written whole to the target only once every value could be sent
        Dim n = rd.FieldCount
        Dim rows As New List(Of Object())
        Dim declared(n - 1) As String
        For i = 0 To n - 1
            declared(i) = DeclaredType(rd, i)
        Next
        While rd.Read()
            Dim row(n - 1) As Object
            For i = 0 To n - 1
                row(i) = rd.GetValue(i)
                If declared(i) Is Nothing AndAlso Not row(i) Is DBNull.Value Then declared(i) = DeclaredType(rd, i)
            Next
            rows.Add(row)
        End While
        Dim kinds(n - 1) As Kind
        Dim scales(n - 1) As Integer
        For i = 0 To n - 1
            Dim t = If(declared(i), "").ToUpperInvariant()
            If t.Contains("DATE") Then
                kinds(i) = Kind.DateTime
            ElseIf t.StartsWith("DECIMAL") OrElse t.StartsWith("NUMERIC") OrElse t.Contains("MONEY") Then
                kinds(i) = Kind.Dec
                Dim m = Regex.Match(t, "_\d+_(\d+)$")
                scales(i) = If(m.Success, Integer.Parse(m.Groups(1).Value, CultureInfo.InvariantCulture), If(t.Contains("MONEY"), 4, 0))
            ElseIf t = "BIT" Then
                kinds(i) = Kind.Bit
            ElseIf t.Contains("INT") Then
                kinds(i) = If(t = "BIGINT", Kind.BigInt, Kind.Int)
                For Each row In rows
                    ' An INT column is widened to BIGINT when any stored value lies outside Int32.
                    ' SQL Server would have refused to store such a value in an INT column in the
                    ' first place.
                    If TypeOf row(i) Is Long AndAlso (CLng(row(i)) > Integer.MaxValue OrElse CLng(row(i)) < Integer.MinValue) Then kinds(i) = Kind.BigInt
                Next
            ElseIf t.Contains("REAL") OrElse t.Contains("FLOA") OrElse t.Contains("DOUB") Then
                kinds(i) = Kind.Float
            ElseIf t.Contains("IMAGE") OrElse t.Contains("BINARY") OrElse t.Contains("BLOB") Then
                kinds(i) = Kind.Binary
            Else
                kinds(i) = Kind.Text
            End If
        Next
        w.Write(TokColMetadata)
        w.Write(CUShort(n))
        For i = 0 To n - 1
            w.Write(0) ' user type
            ' Every column is reported as nullable. SQL Server reports each column's own
            ' nullability.
            w.Write(CUShort(1)) ' nullable
            ' Columns are sent by kind, not by declared type: every text column goes out as
            ' NVARCHAR(MAX) whatever its declared type and length, and MONEY goes out as
            ' DECIMAL(38, 4). SQL Server sends each column's declared type.
            Select Case kinds(i)
                Case Kind.Int : w.Write(CByte(&H26)) : w.Write(CByte(4))
                Case Kind.BigInt : w.Write(CByte(&H26)) : w.Write(CByte(8))
                Case Kind.DateTime : w.Write(CByte(&H6F)) : w.Write(CByte(8))
                Case Kind.Dec : w.Write(CByte(&H6A)) : w.Write(CByte(17)) : w.Write(CByte(38)) : w.Write(CByte(scales(i)))
                Case Kind.Float : w.Write(CByte(&H6D)) : w.Write(CByte(8))
                Case Kind.Bit : w.Write(CByte(&H68)) : w.Write(CByte(1))
                Case Kind.Text : w.Write(CByte(&HE7)) : w.Write(CUShort(&HFFFF)) : w.Write(Collation)
                Case Kind.Binary : w.Write(CByte(&HA5)) : w.Write(CUShort(&HFFFF))
            End Select
            Dim name = rd.GetName(i)
            If name.Length > 128 Then name = name.Substring(0, 128)
            WriteBVarChar(w, name)
        Next
        For Each row In rows
            w.Write(TokRow)
            For i = 0 To n - 1
                WriteValue(w, kinds(i), scales(i), row(i))
            Next
        Next
        w.Flush()
        target.Write(DirectCast(w.BaseStream, MemoryStream).ToArray())
        Return rows.Count
    End Function

    ''' <summary>The column's declared type; for an expression, SQLite's storage class of its value.</summary>
    Shared Function DeclaredType(rd As SqliteDataReader, i As Integer) As String
        Try
            Return rd.GetDataTypeName(i)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Shared Sub WriteValue(w As BinaryWriter, k As Kind, scale As Integer, v As Object)
        Dim inv = CultureInfo.InvariantCulture
        Dim isNull = v Is Nothing OrElse v Is DBNull.Value
        Select Case k
            Case Kind.Text, Kind.Binary
                If isNull Then
                    w.Write(&HFFFFFFFFFFFFFFFFUL)
                    Return
                End If
                Dim data As Byte()
                If k = Kind.Binary Then
                    data = If(TryCast(v, Byte()), Encoding.UTF8.GetBytes(Convert.ToString(v, inv)))
                ElseIf TypeOf v Is Byte() Then
                    data = Encoding.Unicode.GetBytes(Encoding.UTF8.GetString(DirectCast(v, Byte())))
                Else
                    data = Encoding.Unicode.GetBytes(Convert.ToString(v, inv))
                End If
                w.Write(CULng(data.Length))
                If data.Length > 0 Then
                    w.Write(CUInt(data.Length))
                    w.Write(data)
                End If
                w.Write(0UI)
                Return
        End Select
        If isNull Then
            w.Write(CByte(0))
            Return
        End If
        Try
            Select Case k
                Case Kind.Int : w.Write(CByte(4)) : w.Write(Convert.ToInt32(v, inv))
                Case Kind.BigInt : w.Write(CByte(8)) : w.Write(Convert.ToInt64(v, inv))
                Case Kind.Float : w.Write(CByte(8)) : w.Write(Convert.ToDouble(v, inv))
                Case Kind.Bit : w.Write(CByte(1)) : w.Write(CByte(If(Convert.ToDouble(v, inv) <> 0, 1, 0)))
                Case Kind.Dec
                    Dim d = Math.Round(Convert.ToDecimal(v, inv), scale, MidpointRounding.AwayFromZero)
                    Dim whole = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, scale)))
                    Dim bits = Decimal.GetBits(whole)
                    w.Write(CByte(17)) : w.Write(CByte(If(d < 0, 0, 1)))
                    w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
                Case Kind.DateTime
                    Dim d As DateTime
                    If TypeOf v Is String Then
                        d = DateTime.Parse(CStr(v), inv)
                    Else
                        d = New DateTime(1899, 12, 30).AddDays(Convert.ToDouble(v, inv)) ' a number: OLE date
                    End If
                    Dim baseDate As New DateTime(1900, 1, 1)
                    w.Write(CByte(8))
                    w.Write(CInt((d.Date - baseDate).TotalDays))
                    w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
            End Select
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is InvalidCastException
            Throw New InvalidOperationException("The stand-in cannot send the value '" & Convert.ToString(v, inv) & "' as " & k.ToString())
        End Try
    End Sub

End Class
