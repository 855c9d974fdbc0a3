' Stand-in for Microsoft SQL Server: listens on 127.0.0.1, speaks enough TDS for System.Data.SqlClient and hands
' the statements to SQLite (Mono.Data.Sqlite), rewriting only the T-SQL forms the project sends. Not the real server.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Public Verbose As Boolean
    Public DbDir As String
    Public DefaultDb As String = "AMDBv3"
    Public SchemaTables As New List(Of String)
    Public Procs As New Dictionary(Of String, ProcDef)(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly DbLock As New Object

    Public Class ProcDef
        Public Name As String
        Public Params As New List(Of String())   ' name (with @), default literal or Nothing
        Public Body As String
    End Class

    Function Main(args As String()) As Integer
        Dim port = 1433, db = "AMDBv3.db", schema As String = Nothing
        For i = 0 To args.Length - 1
            Select Case args(i)
                Case "--port" : i += 1 : port = CInt(args(i))
                Case "--db" : i += 1 : db = args(i)
                Case "--schema" : i += 1 : schema = args(i)
                Case "--verbose" : Verbose = True
            End Select
        Next
        If schema Is Nothing OrElse Not File.Exists(schema) Then schema = FindSchema(If(schema, "schema/AMDBv3.sql"))
        If db.EndsWith(".db", StringComparison.OrdinalIgnoreCase) Then
            DbDir = Path.GetDirectoryName(Path.GetFullPath(db)) : DefaultDb = Path.GetFileNameWithoutExtension(db)
        Else
            DbDir = Path.GetFullPath(db)
        End If
        Directory.CreateDirectory(DbDir)
        If schema IsNot Nothing Then LoadSchema(File.ReadAllText(schema)) Else Console.Error.WriteLine("standin: no schema file found")
        If Not File.Exists(DbFile(DefaultDb)) Then CreateDbFile(DefaultDb)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.Error.WriteLine("standin: listening on 127.0.0.1:" & port & ", databases in " & DbDir & ", schema " & schema)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New Session(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Function

    Function FindSchema(rel As String) As String
        For Each start In {Environment.CurrentDirectory, AppDomain.CurrentDomain.BaseDirectory}
            Dim d = New DirectoryInfo(start)
            While d IsNot Nothing
                If File.Exists(Path.Combine(d.FullName, rel)) Then Return Path.Combine(d.FullName, rel)
                d = d.Parent
            End While
        Next
        Return Nothing
    End Function

    ''' <summary>The file of a database name (names are case-insensitive as on SQL Server).</summary>
    Function DbFile(name As String) As String
        For Each f In Directory.GetFiles(DbDir, "*.db")
            If String.Equals(Path.GetFileNameWithoutExtension(f), name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Path.Combine(DbDir, name & ".db")
    End Function

    Function OpenDb(file As String) As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & file & ";Version=3")
        c.Open()
        Using cmd = New SqliteCommand("PRAGMA busy_timeout=3000", c) : cmd.ExecuteNonQuery() : End Using
        Return c
    End Function

    ''' <summary>A new database file holding the schema's tables (master stays empty).</summary>
    Sub CreateDbFile(name As String)
        Using c = OpenDb(DbFile(name))
            If name.ToLowerInvariant() = "master" Then Return
            For Each s In SchemaTables
                Try
                    Using cmd = New SqliteCommand(Rewrite(s), c) : cmd.ExecuteNonQuery() : End Using
                Catch ex As Exception
                    Console.Error.WriteLine("standin: schema statement failed: " & ex.Message & vbLf & s)
                End Try
            Next
        End Using
    End Sub

    Sub LoadSchema(text As String)
        For Each s In SplitBatch(ExtractProcs(text))
            SchemaTables.Add(s)
        Next
    End Sub

    ''' <summary>Takes CREATE PROCEDURE name @p type [= default], ... AS BEGIN ... END blocks out of the text and keeps them.</summary>
    Function ExtractProcs(text As String) As String
        Dim rx As New Regex("CREATE\s+PROC(?:EDURE)?\s+((?:\[?dbo\]?\.)?\[?(\w+)\]?)(.*?)\bAS\s+BEGIN\b", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Do
            Dim m = rx.Match(text)
            If Not m.Success Then Return text
            Dim depth = 1, pos = m.Index + m.Length, bodyStart = pos
            Dim words As New Regex("'(?:[^']|'')*'|--[^\n]*|\b(BEGIN|CASE|END)\b", RegexOptions.IgnoreCase)
            Dim wm = words.Match(text, pos)
            While wm.Success
                Select Case wm.Groups(1).Value.ToUpperInvariant()
                    Case "BEGIN", "CASE" : depth += 1
                    Case "END" : depth -= 1
                End Select
                If depth = 0 Then Exit While
                wm = words.Match(text, wm.Index + wm.Length)
            End While
            Dim p As New ProcDef With {.Name = m.Groups(2).Value}
            Dim bodyEnd = If(wm.Success, wm.Index, text.Length)
            p.Body = text.Substring(bodyStart, bodyEnd - bodyStart)
            For Each pm As Match In Regex.Matches(m.Groups(3).Value, "(@\w+)\s+\w+(?:\s*\([^)]*\))?(?:\s*=\s*(N?'(?:[^']|'')*'|[-\w\.]+))?", RegexOptions.IgnoreCase)
                p.Params.Add({pm.Groups(1).Value, If(pm.Groups(2).Success, pm.Groups(2).Value, Nothing)})
            Next
            Procs(p.Name) = p
            Dim after = If(wm.Success, wm.Index + 3, text.Length)
            If after < text.Length AndAlso text(after) = ";"c Then after += 1
            text = text.Substring(0, m.Index) & ";" & text.Substring(after)
        Loop
    End Function

    ''' <summary>Splits on GO lines and on ';' outside quotes, brackets and comments.</summary>
    Function SplitBatch(sql As String) As List(Of String)
        Dim res As New List(Of String), sb As New StringBuilder
        sql = Regex.Replace(sql, "^\s*GO\s*$", ";", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
        Dim i = 0
        While i < sql.Length
            Dim ch = sql(i)
            If ch = "'"c OrElse ch = """"c OrElse ch = "["c Then
                Dim close = If(ch = "["c, "]"c, ch)
                Dim j = i + 1
                Do While j < sql.Length
                    If sql(j) = close Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = close Then j += 2 : Continue Do
                        Exit Do
                    End If
                    j += 1
                Loop
                j = Math.Min(j, sql.Length - 1)
                sb.Append(sql, i, j - i + 1) : i = j + 1 : Continue While
            ElseIf ch = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                Dim j = sql.IndexOf(vbLf, i) : If j < 0 Then j = sql.Length
                i = j : Continue While
            ElseIf ch = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2) : i = If(j < 0, sql.Length, j + 2) : Continue While
            ElseIf ch = ";"c Then
                If sb.ToString().Trim() <> "" Then res.Add(sb.ToString().Trim())
                sb.Clear() : i += 1 : Continue While
            End If
            sb.Append(ch) : i += 1
        End While
        If sb.ToString().Trim() <> "" Then res.Add(sb.ToString().Trim())
        Return res
    End Function

    Private Function Ci(pattern As String) As Regex
        Return New Regex(pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline)
    End Function

    Const Catalog As String = "(SELECT name, name AS TABLE_NAME, 'U' AS type, 'U' AS xtype, rowid AS object_id, rowid AS id FROM sqlite_master WHERE type='table')"

    ''' <summary>Rewrites the T-SQL forms of one statement into SQLite's.</summary>
    Function Rewrite(stmt As String) As String
        Dim s = stmt.Trim()
        Dim limit As String = Nothing
        Dim m = Ci("^(SELECT\s+(?:DISTINCT\s+)?)TOP\s*\(?\s*(\d+)\s*\)?\s*").Match(s)
        If m.Success Then s = m.Groups(1).Value & s.Substring(m.Length) : limit = m.Groups(2).Value
        s = Ci("IDENT_CURRENT\s*\(\s*N?'[^']*'\s*\)").Replace(s, "last_insert_rowid()")
        s = Ci("OBJECT_ID\s*\(\s*N?'(?:\[?\w+\]?\.)*\[?(\w+)\]?'\s*(?:,\s*N?'\w*'\s*)?\)").Replace(s, "(SELECT rowid FROM sqlite_master WHERE name='$1' COLLATE NOCASE)")
        s = Ci("DB_ID\s*\(\s*N?'(\w+)'\s*\)").Replace(s, "(SELECT database_id FROM temp.sys_databases WHERE name='$1' COLLATE NOCASE)")
        ' rewrite outside string literals only
        Dim sb As New StringBuilder, parts = Regex.Split(s, "('(?:[^']|'')*')")
        For k = 0 To parts.Length - 1
            Dim p = parts(k)
            If k Mod 2 = 1 Then sb.Append(p) : Continue For
            If k + 1 < parts.Length Then p = Regex.Replace(p, "(^|\W)N$", "$1")
            p = Regex.Replace(p, "\[([^\]]*)\]", """$1""")
            p = Ci("(?:\b\w+\s*\.\s*)?(?:\bdbo\b|""dbo"")\s*\.\s*").Replace(p, "")
            p = Ci("\b\w+\.\.").Replace(p, "")
            p = Ci("@@IDENTITY\b|\bSCOPE_IDENTITY\s*\(\s*\)").Replace(p, "last_insert_rowid()")
            p = Ci("@@ROWCOUNT\b").Replace(p, "changes()")
            p = Ci("\bGETDATE\s*\(\s*\)").Replace(p, "strftime('%Y-%m-%d %H:%M:%f','now','localtime')")
            p = Ci("\bGETUTCDATE\s*\(\s*\)").Replace(p, "strftime('%Y-%m-%d %H:%M:%f','now')")
            p = Ci("\bISNULL\s*\(").Replace(p, "IFNULL(")
            p = Ci("\bLEN\s*\(").Replace(p, "LENGTH(")
            p = Ci("\bWITH\s*\(\s*NOLOCK\s*\)").Replace(p, "")
            p = Ci("\b(BEGIN|COMMIT|ROLLBACK)\s+TRAN(SACTION)?\b").Replace(p, "$1 TRANSACTION")
            p = Ci("(?:master\.)?sys\.databases\b|""?sysdatabases""?").Replace(p, "temp.sys_databases")
            p = Ci("\bsys\.(tables|objects)\b|\bINFORMATION_SCHEMA\.TABLES\b|""?\bsysobjects\b""?").Replace(p, Catalog)
            sb.Append(p)
        Next
        s = sb.ToString()
        If Ci("^CREATE\s+TABLE\b").IsMatch(s) Then
            Dim ident = Ci("(?:""?\b(?:big)?int(?:eger)?\b""?)\s+IDENTITY\s*(?:\(\s*-?\d+\s*,\s*-?\d+\s*\))?")
            If ident.IsMatch(s) Then
                s = ident.Replace(s, "INTEGER PRIMARY KEY AUTOINCREMENT")
                s = Ci(",\s*(CONSTRAINT\s+""?\w+""?\s+)?PRIMARY\s+KEY\s*(NON)?(CLUSTERED)?\s*\([^)]*\)").Replace(s, "")
                s = Ci("(AUTOINCREMENT[^,]*?)\s+PRIMARY\s+KEY").Replace(s, "$1")
            End If
            s = Ci("\b(NON)?CLUSTERED\b|\bWITH\s*\(\s*PAD_INDEX[^)]*\)|\b(TEXTIMAGE_)?ON\s+""PRIMARY""").Replace(s, "")
            s = Ci("\(\s*MAX\s*\)").Replace(s, "")
            s = Ci("(?<=[\w""]\s+)((?>""?\bn?(var)?char\b""?(\s*\(\s*\d+\s*\))?)|""?\bn?text\b""?)(?!\s+COLLATE)").Replace(s, "$1 COLLATE NOCASE")
        End If
        If limit IsNot Nothing Then s &= " LIMIT " & limit
        Return s
    End Function
End Module
