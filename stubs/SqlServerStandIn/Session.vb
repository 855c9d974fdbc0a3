' Stand-in for Microsoft SQL Server (not the real server): one client connection speaking TDS 7.x.
Imports System.Net.Sockets

Public Class Session
    Private ReadOnly client As TcpClient, net As NetworkStream
    Private packetSize As Integer = 4096, tds72 As Boolean = True
    Private db As SqliteConnection, dbName As String = "master", loginDb As String = "master"
    Private noCount, fmtOnly, resetPending As Boolean
    Private ReadOnly outBuf As New MemoryStream
    Private pending As Integer() ' token, status, curcmd, count of the last DONE not yet written
    Private doneTok As Integer = &HFD
    Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Shared ReadOnly Ansi As Encoding = GetAnsi()

    Private Enum K
        Int
        Big
        Bit
        Flt
        Dec
        Dat
        Str
        Bin
        Gid
    End Enum

    Public Sub New(c As TcpClient)
        client = c : net = c.GetStream()
    End Sub

    Shared Function GetAnsi() As Encoding
        Try
            Return Encoding.GetEncoding(1252)
        Catch
            Return Encoding.GetEncoding("iso-8859-1")
        End Try
    End Function

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                If Verbose Then Console.Error.WriteLine("standin: packet type " & type & " len " & msg.Length)
                SyncLock DbLock
                    Try
                        Select Case type
                            Case &H12 : PreLogin()
                            Case &H10 : Login(msg)
                            Case &H1 : Batch(msg)
                            Case &H3 : Rpc(msg)
                            Case &HE : TransMgr(msg)
                            Case &H6 : WriteDone(&HFD, &H20, 0, 0)
                            Case Else : Throw New NotSupportedException("TDS packet type " & type)
                        End Select
                    Catch ex As Exception
                        If Verbose Then Console.Error.WriteLine("standin: " & ex.ToString())
                        outBuf.SetLength(0) : pending = Nothing
                        SendError(ex)
                        WriteDone(&HFD, 2, 0, 0)
                    End Try
                End SyncLock
                Flush(If(type = &H12, CByte(4), CByte(4)))
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    '--- packets ---
    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim r = net.Read(b, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return b
    End Function

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            type = h(0)
            If (h(1) And 8) <> 0 Then resetPending = True
            Dim body = ReadExact(h(2) * 256 + h(3) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Sub Flush(type As Byte)
        If pending IsNot Nothing Then WritePending(False)
        If outBuf.Length = 0 Then Return
        Dim data = outBuf.ToArray() : outBuf.SetLength(0)
        Dim max = packetSize - 8, pos = 0, id = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim hdr As Byte() = {type, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, CByte(id And 255), 0}
            net.Write(hdr, 0, 8) : net.Write(data, pos, n)
            pos += n : id += 1
        Loop Until pos >= data.Length
        net.Flush()
    End Sub

    '--- token writing ---
    Private Sub W(ParamArray b As Byte())
        outBuf.Write(b, 0, b.Length)
    End Sub
    Private Sub W2(v As Integer)
        W(CByte(v And 255), CByte((v >> 8) And 255))
    End Sub
    Private Sub W4(v As Integer)
        W(BitConverter.GetBytes(v))
    End Sub
    Private Sub W8(v As Long)
        W(BitConverter.GetBytes(v))
    End Sub
    Private Shared Function BVar(s As String) As Byte()
        If s.Length > 255 Then s = s.Substring(0, 255)
        Dim u = Encoding.Unicode.GetBytes(s), r(u.Length) As Byte
        r(0) = CByte(s.Length) : Buffer.BlockCopy(u, 0, r, 1, u.Length)
        Return r
    End Function
    Private Sub Tok(token As Byte, ParamArray parts As Byte()())
        Dim len = parts.Sum(Function(p) p.Length)
        W(token) : W2(len)
        For Each p In parts : W(p) : Next
    End Sub
    Private Sub EnvChange(type As Byte, newV As Byte(), oldV As Byte())
        Tok(&HE3, {type}, newV, oldV)
    End Sub
    Private Sub WriteDone(token As Integer, status As Integer, cmd As Integer, count As Long)
        W(CByte(token)) : W2(status) : W2(cmd)
        If tds72 Then W8(count) Else W4(CInt(count))
    End Sub
    Private Sub SetDone(status As Integer, cmd As Integer, count As Long)
        If pending IsNot Nothing Then WritePending(True)
        pending = {doneTok, status, cmd, CInt(Math.Min(count, Integer.MaxValue))}
    End Sub
    Private Sub WritePending(more As Boolean)
        Dim p = pending : pending = Nothing
        WriteDone(p(0), p(1) Or If(more, 1, 0), p(2), p(3))
    End Sub
    Private Sub BeforeToken()
        If pending IsNot Nothing Then WritePending(True)
    End Sub

    Private Sub SendError(ex As Exception)
        Dim num = 50000, msg = ex.Message
        If TypeOf ex Is SqlError Then num = DirectCast(ex, SqlError).Number
        If TypeOf ex Is SqliteException Then
            msg = msg.Replace("SQLite error" & vbCrLf, "").Replace("SQLite error" & vbLf, "").Replace(vbLf, " ")
            num = If(msg.Contains("no such table"), 208, If(msg.Contains("no such column"), 207, If(msg.Contains("UNIQUE constraint"), 2627, If(msg.Contains("NOT NULL constraint"), 515, 102))))
        End If
        BeforeToken()
        Dim ms As New MemoryStream
        ms.Write(BitConverter.GetBytes(num), 0, 4) : ms.WriteByte(1) : ms.WriteByte(16)
        Dim u = Encoding.Unicode.GetBytes(msg)
        ms.Write(BitConverter.GetBytes(CShort(msg.Length)), 0, 2) : ms.Write(u, 0, u.Length)
        Dim sv = BVar("STANDIN") : ms.Write(sv, 0, sv.Length) : ms.WriteByte(0)
        If tds72 Then ms.Write(BitConverter.GetBytes(1), 0, 4) Else ms.Write(BitConverter.GetBytes(CShort(1)), 0, 2)
        Tok(&HAA, ms.ToArray())
    End Sub

    Public Class SqlError
        Inherits Exception
        Public Number As Integer
        Public Sub New(n As Integer, m As String)
            MyBase.New(m) : Number = n
        End Sub
    End Class

    '--- pre-login and login ---
    Private Sub PreLogin()
        Dim opts As Byte()() = {New Byte() {12, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim off = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            W(CByte(i), CByte(off >> 8), CByte(off And 255), 0, CByte(opts(i).Length)) : off += opts(i).Length
        Next
        W(&HFF)
        For Each o In opts : W(o) : Next
    End Sub

    Private Sub Login(m As Byte())
        Dim ver = BitConverter.ToUInt32(m, 4)
        tds72 = ver >= &H72090002UI
        Dim str = Function(o As Integer) Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, o), BitConverter.ToUInt16(m, o + 2) * 2)
        Dim user = str(40), want = str(68)
        If want = "" Then want = "master"
        UseDb(want, False)
        loginDb = dbName
        Dim newSize = BitConverter.ToInt32(m, 8)
        If newSize < 512 OrElse newSize > 32767 Then newSize = 4096
        EnvChange(2, BVar("us_english"), BVar(""))
        EnvChange(7, New Byte() {5}.Concat(Collation).ToArray(), {0})
        EnvChange(4, BVar(newSize.ToString()), BVar("4096"))
        Dim tv = If(ver >= &H74000004UI, &H74000004UI, ver)
        Tok(&HAD, {1, CByte(tv >> 24), CByte((tv >> 16) And 255), CByte((tv >> 8) And 255), CByte(tv And 255)}, BVar("SqlServerStandIn"), {12, 0, 7, &HD0})
        WriteDone(&HFD, 0, 0, 0)
        Flush(4)
        packetSize = newSize
        If Verbose Then Console.Error.WriteLine("standin: login " & user & " db " & dbName)
    End Sub

    Private Sub UseDb(name As String, create As Boolean)
        Dim f = DbFile(name)
        If Not File.Exists(f) Then
            If name.ToLowerInvariant() <> "master" Then Throw New SqlError(4060, "Cannot open database """ & name & """ requested by the login. The login failed.")
            CreateDbFile("master")
        End If
        Dim c = OpenDb(f)
        If db IsNot Nothing Then db.Dispose()
        Dim old = dbName
        db = c : dbName = Path.GetFileNameWithoutExtension(f)
        EnvChange(1, BVar(dbName), BVar(old))
    End Sub

    '--- requests ---
    Private Function Headers(m As Byte()) As Integer
        If Not tds72 OrElse m.Length < 4 Then Return 0
        Dim n = BitConverter.ToInt32(m, 0)
        Return If(n >= 4 AndAlso n <= m.Length, n, 0)
    End Function

    Private Sub StartRequest()
        If resetPending Then
            resetPending = False : noCount = False : fmtOnly = False
            EnvChange(18, {0}, {0})
        End If
        doneTok = &HFD
    End Sub

    Private Sub Batch(m As Byte())
        StartRequest()
        Dim p = Headers(m)
        Dim sql = Encoding.Unicode.GetString(m, p, m.Length - p)
        If Verbose Then Console.Error.WriteLine("standin: [" & dbName & "] batch: " & Left(sql.Replace(vbCrLf, " "), 2000))
        RunText(sql, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase))
        If pending Is Nothing Then WriteDone(&HFD, 0, 0, 0)
    End Sub

    Private Sub TransMgr(m As Byte())
        StartRequest()
        Dim p = Headers(m), req = BitConverter.ToUInt16(m, p)
        Dim desc = BitConverter.GetBytes(1L)
        Select Case req
            Case 5 : Exec1("BEGIN TRANSACTION") : EnvChange(8, New Byte() {8}.Concat(desc).ToArray(), {0})
            Case 7 : Exec1("COMMIT") : EnvChange(9, {0}, New Byte() {8}.Concat(desc).ToArray())
            Case 8 : Exec1("ROLLBACK") : EnvChange(10, {0}, New Byte() {8}.Concat(desc).ToArray())
        End Select
        WriteDone(&HFD, 0, 0, 0)
    End Sub

    Private Sub Exec1(sql As String)
        Using c = New SqliteCommand(sql, db) : c.ExecuteNonQuery() : End Using
    End Sub

    Private Sub Rpc(m As Byte())
        StartRequest()
        Dim r As New Rd With {.b = m, .p = Headers(m)}
        While r.p < m.Length
            Dim nl = r.U2(), name As String
            If nl = &HFFFF Then
                Dim id = r.U2()
                name = If(id = 10, "sp_executesql", "sp_procid" & id)
            Else
                name = r.Ucs2(nl)
            End If
            r.U2()
            Dim args As New List(Of KeyValuePair(Of String, Object))
            While r.p < m.Length AndAlso m(r.p) < &H80
                Dim pn = r.Ucs2(r.U1())
                r.U1()
                args.Add(New KeyValuePair(Of String, Object)(pn, ReadValue(r)))
            End While
            If r.p < m.Length Then r.p += 1
            If Verbose Then Console.Error.WriteLine("standin: [" & dbName & "] rpc " & name & ": " & String.Join(", ", args.Select(Function(a) a.Key & "=" & Left(Convert.ToString(a.Value), 200))))
            If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Dim ps As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For i = 2 To args.Count - 1
                    ps(If(args(i).Key.StartsWith("@"), args(i).Key, "@" & args(i).Key)) = args(i).Value
                Next
                doneTok = &HFF
                RunText(CStr(args(0).Value), ps)
                EndProc()
            Else
                CallProc(name, args)
            End If
        End While
        If pending Is Nothing Then WriteDone(&HFD, 0, 0, 0)
    End Sub

    Private Sub EndProc()
        BeforeToken()
        W(&H79) : W4(0)
        doneTok = &HFE
        SetDone(0, 0, 0)
        doneTok = &HFD
    End Sub

    Private Sub CallProc(name As String, args As List(Of KeyValuePair(Of String, Object)))
        name = Regex.Replace(name, "^(\[?\w+\]?\.)*\[?|\]$", "")
        Dim pd As ProcDef = Nothing
        If Not Procs.TryGetValue(name, pd) Then Throw New SqlError(2812, "Could not find stored procedure '" & name & "'.")
        Dim ps As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i = 0 To pd.Params.Count - 1
            Dim pn = pd.Params(i)(0), found = False
            For j = 0 To args.Count - 1
                If args(j).Key.TrimStart("@"c).Equals(pn.TrimStart("@"c), StringComparison.OrdinalIgnoreCase) OrElse (args(j).Key = "" AndAlso j = i) Then
                    ps(pn) = args(j).Value : found = True
                End If
            Next
            If Not found Then
                If pd.Params(i)(1) Is Nothing Then Throw New SqlError(201, "Procedure or function '" & name & "' expects parameter '" & pn & "', which was not supplied.")
                ps(pn) = Scalar(pd.Params(i)(1), ps)
            End If
        Next
        doneTok = &HFF
        RunText(pd.Body, ps)
        EndProc()
    End Sub

    '--- statements ---
    Private Sub RunText(sql As String, ps As Dictionary(Of String, Object))
        Dim saved = doneTok
        For Each st In SplitBatch(ExtractProcs(sql))
            doneTok = saved
            Statement(st, ps)
        Next
        doneTok = saved
    End Sub

    Private Function Rx(s As String, pattern As String) As Match
        Return Regex.Match(s, pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
    End Function

    Private Sub Statement(st As String, ps As Dictionary(Of String, Object))
        Dim m As Match
        m = Rx(st, "^SET\s+(NOCOUNT|FMTONLY)\s+(ON|OFF)\b")
        If m.Success Then
            If m.Groups(1).Value.ToUpper() = "NOCOUNT" Then noCount = m.Groups(2).Value.ToUpper() = "ON" Else fmtOnly = m.Groups(2).Value.ToUpper() = "ON"
            SetDone(0, &HC2, 0) : Return
        End If
        If Rx(st, "^SET\s+(?!@)").Success Then SetDone(0, &HC2, 0) : Return
        m = Rx(st, "^USE\s+\[?(\w+)\]?\s*$")
        If m.Success Then BeforeToken() : UseDb(m.Groups(1).Value, False) : SetDone(0, 0, 0) : Return
        m = Rx(st, "^CREATE\s+DATABASE\s+\[?(\w+)\]?")
        If m.Success Then
            If File.Exists(DbFile(m.Groups(1).Value)) Then Throw New SqlError(1801, "Database '" & m.Groups(1).Value & "' already exists. Choose a different database name.")
            CreateDbFile(m.Groups(1).Value) : SetDone(0, 0, 0) : Return
        End If
        m = Rx(st, "^DROP\s+DATABASE\s+(IF\s+EXISTS\s+)?\[?(\w+)\]?\s*$")
        If m.Success Then
            Dim f = DbFile(m.Groups(2).Value)
            If Not File.Exists(f) AndAlso m.Groups(1).Success Then SetDone(0, 0, 0) : Return
            If Not File.Exists(f) Then Throw New SqlError(3701, "Cannot drop the database '" & m.Groups(2).Value & "', because it does not exist or you do not have permission.")
            If String.Equals(m.Groups(2).Value, dbName, StringComparison.OrdinalIgnoreCase) Then Throw New SqlError(3702, "Cannot drop database """ & dbName & """ because it is currently in use.")
            SqliteConnection.ClearAllPools()
            File.Delete(f) : SetDone(0, 0, 0) : Return
        End If
        m = Rx(st, "^ALTER\s+DATABASE\s+\[?(\w+)\]?")
        If m.Success AndAlso Not File.Exists(DbFile(m.Groups(1).Value)) Then Throw New SqlError(5011, "Cannot alter database '" & m.Groups(1).Value & "': it does not exist.")
        If Rx(st, "^(ALTER\s+DATABASE|(CREATE|DROP|ALTER)\s+(LOGIN|USER|ROLE)|GRANT|DENY|REVOKE|PRINT|(EXEC(UTE)?\s+)?(\w+\.)*(sp_(addlogin|droplogin|grantdbaccess|revokedbaccess|addrolemember|droprolemember|adduser|dropuser|grantlogin|revokelogin|defaultdb|addsrvrolemember|dropsrvrolemember|changedbowner))\b)").Success Then SetDone(0, 0, 0) : Return
        m = Rx(st, "^DROP\s+PROC(EDURE)?\s+(IF\s+EXISTS\s+)?(\[?\w+\]?\.)?\[?(\w+)\]?")
        If m.Success Then
            If Not Procs.Remove(m.Groups(4).Value) AndAlso Not m.Groups(2).Success Then Throw New SqlError(3701, "Cannot drop the procedure '" & m.Groups(4).Value & "'.")
            SetDone(0, 0, 0) : Return
        End If
        m = Rx(st, "^IF\s+")
        If m.Success Then
            Dim cut = TopLevelKeyword(st, m.Length)
            If cut < 0 Then Throw New SqlError(156, "Incorrect syntax near 'IF'.")
            If Convert.ToInt64(Scalar("CASE WHEN " & st.Substring(m.Length, cut - m.Length) & " THEN 1 ELSE 0 END", ps)) = 1 Then Statement(st.Substring(cut), ps)
            Return
        End If
        m = Rx(st, "^EXEC(UTE)?\s+(?!\()([\w\.\[\]]+)\s*(.*)$")
        If m.Success Then
            Dim args As New List(Of KeyValuePair(Of String, Object))
            For Each a In SplitTop(m.Groups(3).Value)
                Dim am = Rx(a.Trim(), "^(?:(@\w+)\s*=\s*)?(.*?)(\s+OUT(PUT)?)?$")
                args.Add(New KeyValuePair(Of String, Object)(am.Groups(1).Value, Scalar(am.Groups(2).Value, ps)))
            Next
            Dim saved = doneTok
            CallProc(m.Groups(2).Value, args)
            doneTok = saved
            Return
        End If
        Dim sql = Rewrite(st)
        If sql.IndexOf("temp.sys_databases", StringComparison.OrdinalIgnoreCase) >= 0 Then RefreshDatabases()
        Dim kind = Rx(sql, "^\(*\s*(\w+)").Groups(1).Value.ToUpperInvariant()
        Dim cmdCode = If(kind = "INSERT", &HC3, If(kind = "UPDATE", &HC5, If(kind = "DELETE", &HC4, If(kind = "SELECT" OrElse kind = "WITH", &HC1, 0))))
        If fmtOnly AndAlso cmdCode <> &HC1 Then Return
        Using cmd = New SqliteCommand(sql, db)
            For Each pm As Match In Regex.Matches(Regex.Replace(sql, "'(?:[^']|'')*'", ""), "(?<!@)@\w+")
                If ps.ContainsKey(pm.Value) AndAlso Not cmd.Parameters.Contains(pm.Value) Then cmd.Parameters.Add(New SqliteParameter(pm.Value, ToSqlite(ps(pm.Value))))
            Next
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount > 0 Then
                    SendResult(rd)
                Else
                    Dim n = rd.RecordsAffected
                    If cmdCode <> 0 AndAlso cmdCode <> &HC1 Then SetDone(If(noCount, 0, &H10), cmdCode, Math.Max(n, 0)) Else SetDone(0, &HC2, 0)
                End If
            End Using
        End Using
    End Sub

    ''' <summary>Position of the first statement keyword at paren depth 0 after an IF condition.</summary>
    Private Function TopLevelKeyword(s As String, start As Integer) As Integer
        Dim depth = 0, i = start
        While i < s.Length
            Dim c = s(i)
            If c = "'"c Then
                i = s.IndexOf("'"c, i + 1) : If i < 0 Then Return -1
            ElseIf c = "("c Then
                depth += 1
            ElseIf c = ")"c Then
                depth -= 1
            ElseIf depth = 0 AndAlso (i = 0 OrElse Not Char.IsLetterOrDigit(s(i - 1))) AndAlso Rx(s.Substring(i), "^(DROP|CREATE|INSERT|UPDATE|DELETE|EXEC|EXECUTE|SELECT|ALTER|PRINT|SET|USE)\b").Success Then
                Return i
            End If
            i += 1
        End While
        Return -1
    End Function

    Private Function SplitTop(s As String) As List(Of String)
        Dim res As New List(Of String), depth = 0, q = False, st = 0
        For i = 0 To s.Length - 1
            Dim c = s(i)
            If c = "'"c Then q = Not q
            If Not q AndAlso c = "("c Then depth += 1
            If Not q AndAlso c = ")"c Then depth -= 1
            If Not q AndAlso depth = 0 AndAlso c = ","c Then res.Add(s.Substring(st, i - st)) : st = i + 1
        Next
        If s.Trim() <> "" Then res.Add(s.Substring(st))
        Return res
    End Function

    ''' <summary>A value computed by SQLite from an expression.</summary>
    Private Function Scalar(expr As String, ps As Dictionary(Of String, Object)) As Object
        Dim sql = Rewrite("SELECT " & expr)
        If sql.IndexOf("temp.sys_databases", StringComparison.OrdinalIgnoreCase) >= 0 Then RefreshDatabases()
        Using cmd = New SqliteCommand(sql, db)
            For Each pm As Match In Regex.Matches(sql, "(?<!@)@\w+")
                If ps.ContainsKey(pm.Value) AndAlso Not cmd.Parameters.Contains(pm.Value) Then cmd.Parameters.Add(New SqliteParameter(pm.Value, ToSqlite(ps(pm.Value))))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Sub RefreshDatabases()
        Exec1("CREATE TEMP TABLE IF NOT EXISTS sys_databases(name TEXT COLLATE NOCASE, database_id INTEGER)")
        Exec1("DELETE FROM temp.sys_databases")
        Dim id = 1
        For Each f In Directory.GetFiles(DbDir, "*.db")
            Using c = New SqliteCommand("INSERT INTO temp.sys_databases VALUES(@n, @i)", db)
                c.Parameters.Add(New SqliteParameter("@n", Path.GetFileNameWithoutExtension(f)))
                c.Parameters.Add(New SqliteParameter("@i", id)) : id += 1
                c.ExecuteNonQuery()
            End Using
        Next
    End Sub

    Private Shared Function ToSqlite(v As Object) As Object
        If TypeOf v Is DateTime Then Return DirectCast(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss.fff")
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        Return v
    End Function

    '--- result sets ---
    Private Sub SendResult(rd As SqliteDataReader)
        Dim n = rd.FieldCount, rows As New List(Of Object())
        While Not fmtOnly AndAlso rd.Read()
            Dim row(n - 1) As Object
            For i = 0 To n - 1
                Try
                    row(i) = rd.GetValue(i)
                Catch
                    Try
                        row(i) = rd.GetString(i)
                    Catch
                        row(i) = DBNull.Value
                    End Try
                End Try
            Next
            rows.Add(row)
        End While
        Dim kinds(n - 1) As K, scales(n - 1) As Integer, isMax(n - 1) As Boolean
        BeforeToken()
        W(&H81) : W2(n)
        For i = 0 To n - 1
            kinds(i) = KindOf(rd.GetDataTypeName(i), rows, i, scales(i))
            If tds72 Then W4(0) Else W2(0)
            W2(1)
            Select Case kinds(i)
                Case K.Int : W(&H26, 4)
                Case K.Big : W(&H26, 8)
                Case K.Bit : W(&H68, 1)
                Case K.Flt : W(&H6D, 8)
                Case K.Dat : W(&H6F, 8)
                Case K.Gid : W(&H24, 16)
                Case K.Dec : W(&H6A, 17, 38, CByte(scales(i)))
                Case K.Str
                    isMax(i) = rows.Any(Function(rw) Not IsDBNull(rw(i)) AndAlso Convert.ToString(rw(i)).Length > 4000)
                    W(&HE7) : W2(If(isMax(i), &HFFFF, 8000)) : W(Collation)
                Case K.Bin
                    isMax(i) = rows.Any(Function(rw) TypeOf rw(i) Is Byte() AndAlso DirectCast(rw(i), Byte()).Length > 8000)
                    W(&HA5) : W2(If(isMax(i), &HFFFF, 8000))
            End Select
            Dim nm = rd.GetName(i)
            If Regex.IsMatch(nm, "[^\w ]") AndAlso rd.GetOrdinal(nm) = i AndAlso nm.Contains("(") Then nm = ""
            W(BVar(nm))
        Next
        For Each row In rows
            W(&HD1)
            For i = 0 To n - 1
                WriteValue(kinds(i), scales(i), isMax(i), row(i))
            Next
        Next
        SetDone(If(noCount, 0, &H10), &HC1, rows.Count)
    End Sub

    Private Shared Function KindOf(decl As String, rows As List(Of Object()), i As Integer, ByRef scale As Integer) As K
        Dim d = If(decl, "").ToUpperInvariant()
        Dim fits = Function() rows.All(Function(r) Not (TypeOf r(i) Is Long) OrElse (CLng(r(i)) >= Integer.MinValue AndAlso CLng(r(i)) <= Integer.MaxValue))
        If d.Contains("BIGINT") Then Return K.Big
        If d.Contains("INT") Then Return If(fits(), K.Int, K.Big)
        If d.StartsWith("BIT") OrElse d.StartsWith("BOOL") Then Return K.Bit
        If d.Contains("MONEY") Then scale = 4 : Return K.Dec
        If d.StartsWith("DECIMAL") OrElse d.StartsWith("NUMERIC") Then
            Dim m = Regex.Match(d, ",\s*(\d+)")
            scale = If(m.Success, CInt(m.Groups(1).Value), 0) : Return K.Dec
        End If
        If d.Contains("FLOA") OrElse d.Contains("REAL") OrElse d.Contains("DOUB") Then Return K.Flt
        If d.Contains("DATE") OrElse d.Contains("TIME") Then Return K.Dat
        If d.Contains("UNIQUEIDENTIFIER") Then Return K.Gid
        If d.Contains("CHAR") OrElse d.Contains("TEXT") OrElse d.Contains("CLOB") Then Return K.Str
        If d.Contains("BLOB") OrElse d.Contains("BINARY") OrElse d.Contains("IMAGE") Then Return K.Bin
        Dim v = rows.Select(Function(r) r(i)).FirstOrDefault(Function(x) Not IsDBNull(x))
        If v Is Nothing OrElse TypeOf v Is Long OrElse TypeOf v Is Integer Then Return If(fits(), K.Int, K.Big)
        If TypeOf v Is Double Then Return K.Flt
        If TypeOf v Is Boolean Then Return K.Bit
        If TypeOf v Is DateTime Then Return K.Dat
        If TypeOf v Is Byte() Then Return K.Bin
        If TypeOf v Is Decimal Then scale = 4 : Return K.Dec
        If rows.All(Function(r) IsDBNull(r(i)) OrElse Regex.IsMatch(Convert.ToString(r(i)), "^\d{4}-\d\d-\d\d( \d\d:\d\d(:\d\d(\.\d+)?)?)?$")) Then Return K.Dat
        Return K.Str
    End Function

    Private Sub WriteValue(kind As K, scale As Integer, isMax As Boolean, v As Object)
        Dim isNull = v Is Nothing OrElse IsDBNull(v)
        Try
            Select Case kind
                Case K.Int : If isNull Then W(0) Else W(4) : W4(CInt(ToLong(v)))
                Case K.Big : If isNull Then W(0) Else W(8) : W8(ToLong(v))
                Case K.Bit : If isNull Then W(0) Else W(1, CByte(If(ToLong(v) <> 0, 1, 0)))
                Case K.Flt : If isNull Then W(0) Else W(8) : W(BitConverter.GetBytes(Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture)))
                Case K.Gid : If isNull Then W(0) Else W(16) : W(If(TypeOf v Is Guid, DirectCast(v, Guid), Guid.Parse(v.ToString())).ToByteArray())
                Case K.Dat
                    If isNull Then W(0) : Return
                    Dim d = If(TypeOf v Is DateTime, DirectCast(v, DateTime), DateTime.Parse(v.ToString(), Globalization.CultureInfo.InvariantCulture))
                    Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                    W(8) : W4(days) : W4(CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                Case K.Dec
                    If isNull Then W(0) : Return
                    Dim dv = Decimal.Round(Convert.ToDecimal(v, Globalization.CultureInfo.InvariantCulture), scale) + New Decimal(0, 0, 0, False, CByte(scale))
                    Dim bits = Decimal.GetBits(dv)
                    W(17, CByte(If(dv < 0, 0, 1))) : W4(bits(0)) : W4(bits(1)) : W4(bits(2)) : W4(0)
                Case K.Str, K.Bin
                    Dim b As Byte() = Nothing
                    If Not isNull Then b = If(kind = K.Bin AndAlso TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))
                    If isMax Then
                        If b Is Nothing Then W8(-1L) : Return
                        W8(b.Length)
                        If b.Length > 0 Then W4(b.Length) : W(b)
                        W4(0)
                    ElseIf b Is Nothing Then
                        W2(&HFFFF)
                    Else
                        W2(b.Length) : W(b)
                    End If
            End Select
        Catch ex As FormatException
            W(0)
        End Try
    End Sub

    Private Shared Function ToLong(v As Object) As Long
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1
            If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0
            Return CLng(Double.Parse(s, Globalization.CultureInfo.InvariantCulture))
        End If
        Return Convert.ToInt64(v)
    End Function

    '--- RPC parameter values ---
    Private Class Rd
        Public b As Byte(), p As Integer
        Function U1() As Integer
            p += 1 : Return b(p - 1)
        End Function
        Function U2() As Integer
            p += 2 : Return BitConverter.ToUInt16(b, p - 2)
        End Function
        Function I4() As Integer
            p += 4 : Return BitConverter.ToInt32(b, p - 4)
        End Function
        Function Bytes(n As Integer) As Byte()
            Dim r(n - 1) As Byte : Buffer.BlockCopy(b, p, r, 0, n) : p += n : Return r
        End Function
        Function Ucs2(chars As Integer) As String
            p += chars * 2 : Return Encoding.Unicode.GetString(b, p - chars * 2, chars * 2)
        End Function
        Function Plp() As Byte()
            Dim total = BitConverter.ToUInt64(b, p) : p += 8
            If total = ULong.MaxValue Then Return Nothing
            Dim ms As New MemoryStream
            Do
                Dim n = I4()
                If n = 0 Then Exit Do
                ms.Write(b, p, n) : p += n
            Loop
            Return ms.ToArray()
        End Function
    End Class

    Private Function ReadValue(r As Rd) As Object
        Dim t = r.U1()
        Select Case t
            Case &H1F : Return DBNull.Value
            Case &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3D, &H3A, &H3C, &H7A
                Dim len = If(t = &H30 OrElse t = &H32, 1, If(t = &H34, 2, If(t = &H38 OrElse t = &H3B OrElse t = &H3A OrElse t = &H7A, 4, 8)))
                Dim ft = If(t = &H32, &H68, If(t = &H3B OrElse t = &H3E, &H6D, If(t = &H3D OrElse t = &H3A, &H6F, If(t = &H3C OrElse t = &H7A, &H6E, &H26))))
                Return Fixed(ft, len, r)
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                r.U1()
                Dim len = r.U1()
                Return If(len = 0, DBNull.Value, Fixed(t, len, r))
            Case &H6A, &H6C
                r.U1() : r.U1()
                Dim scale = r.U1(), len = r.U1()
                If len = 0 Then Return DBNull.Value
                Dim sign = r.U1(), mag = r.Bytes(len - 1)
                Array.Resize(mag, 16)
                Return New Decimal(BitConverter.ToInt32(mag, 0), BitConverter.ToInt32(mag, 4), BitConverter.ToInt32(mag, 8), sign = 0, CByte(scale))
            Case &H28
                Dim len = r.U1()
                If len = 0 Then Return DBNull.Value
                Dim x = r.Bytes(3)
                Return New DateTime(1, 1, 1).AddDays(x(0) + x(1) * 256 + x(2) * 65536)
            Case &H29, &H2A, &H2B
                Dim scale = r.U1(), len = r.U1()
                If len = 0 Then Return DBNull.Value
                Dim tl = If(scale <= 2, 3, If(scale <= 4, 4, 5)), tb = r.Bytes(tl)
                Array.Resize(tb, 8)
                Dim ticks = BitConverter.ToInt64(tb, 0) * CLng(Math.Pow(10, 7 - scale))
                If t = &H29 Then Return New DateTime(ticks)
                Dim x = r.Bytes(3)
                Dim d = New DateTime(1, 1, 1).AddDays(x(0) + x(1) * 256 + x(2) * 65536).AddTicks(ticks)
                If t = &H2B Then d = d.AddMinutes(CShort(r.U2())).ToLocalTime()
                Return d
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF
                Dim max = r.U2()
                If t = &HA7 OrElse t = &HAF OrElse t = &HE7 OrElse t = &HEF Then r.Bytes(5)
                Dim data As Byte()
                If max = &HFFFF Then
                    data = r.Plp()
                Else
                    Dim len = r.U2()
                    data = If(len = &HFFFF, Nothing, r.Bytes(len))
                End If
                If data Is Nothing Then Return DBNull.Value
                If t = &HA5 OrElse t = &HAD Then Return data
                Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode.GetString(data), Ansi.GetString(data))
            Case &H22, &H23, &H63
                r.I4()
                If t <> &H22 Then r.Bytes(5)
                Dim len = r.I4()
                If len = -1 Then Return DBNull.Value
                Dim data = r.Bytes(len)
                Return If(t = &H22, CObj(data), If(t = &H63, Encoding.Unicode.GetString(data), Ansi.GetString(data)))
            Case &HF1
                If r.U1() <> 0 Then Throw New NotSupportedException("xml schema parameters")
                Dim data = r.Plp()
                Return If(data Is Nothing, CObj(DBNull.Value), Encoding.Unicode.GetString(data))
        End Select
        Throw New NotSupportedException("TDS parameter type 0x" & t.ToString("X2"))
    End Function

    Private Shared Function Fixed(t As Integer, len As Integer, r As Rd) As Object
        Dim x = r.Bytes(len)
        Select Case t
            Case &H26 : Return If(len = 1, CLng(x(0)), If(len = 2, CLng(BitConverter.ToInt16(x, 0)), If(len = 4, CLng(BitConverter.ToInt32(x, 0)), BitConverter.ToInt64(x, 0))))
            Case &H68 : Return x(0) <> 0
            Case &H6D : Return If(len = 4, CDbl(BitConverter.ToSingle(x, 0)), BitConverter.ToDouble(x, 0))
            Case &H6E
                If len = 4 Then Return BitConverter.ToInt32(x, 0) / 10000D
                Return ((CLng(BitConverter.ToInt32(x, 0)) << 32) Or BitConverter.ToUInt32(x, 4)) / 10000D
            Case &H6F
                If len = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(x, 0)).AddMinutes(BitConverter.ToUInt16(x, 2))
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(x, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(x, 4) / 0.3))
            Case Else : Return New Guid(x)
        End Select
    End Function
End Class
