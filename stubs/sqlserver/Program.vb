' Stand-in for SQL Server (stubs/sqlserver): a small TDS server on 127.0.0.1 for the program's
' System.Data.SqlClient. Each database (Initial Catalog) is one SQLite file DIR/<name>.db, made from the
' database script on first use; every statement is translated (Translator.vb) and SQLite does the work.
'   sqlserver --port N --data DIR [--script PATH]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

''' <summary>What one statement gave: a result set, a row count, or a change of database.</summary>
Public Class StmtResult
    Public Kind As String
    Public Cols As List(Of ColDesc)
    Public Rows As New List(Of Object())
    Public Count As Long
    Public HasCount As Boolean
    Public NewDb As String
    Public OldDb As String
    Public Browse As Boolean
End Class

''' <summary>The state a batch runs in: the open database and the SET options.</summary>
Public Class Ctx
    Public Db As String
    Public Conn As SqliteConnection
    Public FmtOnly As Boolean
    Public Browse As Boolean
    Public NoCount As Boolean

    Public Sub UseDb(name As String)
        If Conn IsNot Nothing AndAlso String.Equals(name, Db, StringComparison.OrdinalIgnoreCase) Then Return
        Dim c = Program.OpenDb(name)
        If Conn IsNot Nothing Then Conn.Dispose()
        Conn = c : Db = name
    End Sub

    ''' <summary>The connection, opened again if a RESTORE closed it.</summary>
    Public Function Open() As SqliteConnection
        If Conn Is Nothing Then Conn = Program.OpenDb(Db)
        Return Conn
    End Function
End Class

Public Module Program
    Public DataDir As String
    Public ScriptPath As String
    ''' <summary>One request at a time, over all connections.</summary>
    Public ReadOnly Gate As New Object()
    Public ReadOnly Sessions As New List(Of Session)
    Private ReadOnly Catalogues As New Dictionary(Of String, Catalogue)(StringComparer.OrdinalIgnoreCase)

    Public Function Main(args As String()) As Integer
        Dim port = 0
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--data" : DataDir = Path.GetFullPath(args(i + 1))
                Case "--script" : ScriptPath = Path.GetFullPath(args(i + 1))
            End Select
        Next
        If port = 0 OrElse DataDir Is Nothing Then
            Console.Error.WriteLine("usage: sqlserver --port N --data DIR [--script PATH]")
            Return 2
        End If
        If ScriptPath Is Nothing Then ScriptPath = FindScript()
        Directory.CreateDirectory(DataDir)
        Text.Encoding.RegisterProvider(Text.CodePagesEncodingProvider.Instance)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data " & DataDir & ", script " & ScriptPath)
        Do
            Dim s As New Session(listener.AcceptTcpClient())
            Dim t As New Thread(AddressOf s.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    ''' <summary>src/Database/welnerex.sql of the repository: from the current folder or the program's, upwards.</summary>
    Private Function FindScript() As String
        For Each start In {Directory.GetCurrentDirectory(), AppContext.BaseDirectory}
            Dim d = New DirectoryInfo(start)
            While d IsNot Nothing
                Dim p = Path.Combine(d.FullName, "src", "Database", "welnerex.sql")
                If File.Exists(p) Then Return p
                d = d.Parent
            End While
        Next
        Return Path.GetFullPath(Path.Combine("src", "Database", "welnerex.sql"))
    End Function

    Public Function DbPath(name As String) As String
        Return Path.Combine(DataDir, name & ".db")
    End Function

    Private Function OpenFile(p As String) As SqliteConnection
        Dim c As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = p, .Pooling = False}.ToString())
        c.Open()
        Translator.Register(c)
        Return c
    End Function

    ''' <summary>Opens a database; one that does not exist yet is made by running the database script.</summary>
    Public Function OpenDb(name As String) As SqliteConnection
        If name.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse name = "" Then Throw New SqlFail(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
        Dim p = DbPath(name)
        ' A database with no file yet is built here from the script on first use, whereas SQL
        ' Server refuses a login or USE for a database that was never created.
        If Not File.Exists(p) Then
            Dim tmp = p & ".new"
            If File.Exists(tmp) Then File.Delete(tmp)
            Dim c = OpenFile(tmp)
            Try
                If Not name.Equals("master", StringComparison.OrdinalIgnoreCase) Then
                    If Not File.Exists(ScriptPath) Then Throw New SqlFail(4060, "Cannot open database """ & name & """: the database script " & ScriptPath & " is missing.")
                    Dim ctx As New Ctx With {.Db = name, .Conn = c}
                    Execute(c, "BEGIN")
                    Dim batches = Text.RegularExpressions.Regex.Split(File.ReadAllText(ScriptPath), "^[ \t]*GO[ \t]*\r?$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
                    For Each b In batches
                        If b.Trim() = "" Then Continue For
                        Try
                            RunBatch(ctx, b, Nothing, Sub(r)
                                                      End Sub)
                        Catch ex As Exception
                            Throw New SqlFail(4060, "Cannot open database """ & name & """: the database script failed: " & ex.Message & vbLf & b.Trim())
                        End Try
                    Next
                    Execute(c, "COMMIT")
                End If
            Finally
                c.Dispose()
                Catalogues.Remove(name)
            End Try
            File.Move(tmp, p)
            Console.WriteLine("created database " & name & " in " & p)
        End If
        Return OpenFile(p)
    End Function

    Private Sub Execute(c As SqliteConnection, sql As String)
        Using cmd = c.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function GetCatalogue(ctx As Ctx) As Catalogue
        Dim cat As Catalogue = Nothing
        If Not Catalogues.TryGetValue(ctx.Db, cat) Then
            cat = New Catalogue(ctx.Open())
            Catalogues(ctx.Db) = cat
        End If
        Return cat
    End Function

    ''' <summary>Runs a batch statement by statement; each result goes to emit. A failing statement throws SqlFail.</summary>
    Public Sub RunBatch(ctx As Ctx, sql As String, params As Dictionary(Of String, RpcParam), emit As Action(Of StmtResult))
        ' The first failing statement ends the batch, whereas SQL Server goes on to the next
        ' statement after a statement-level error such as a duplicate key.
        For Each st In Translator.Split(Translator.Tokenize(sql))
            emit(RunStatement(ctx, st, params))
        Next
    End Sub

    ''' <summary>The text of a name or value token: a database name, a path, or a parameter's value.</summary>
    Private Function ValueOf(t As Tok, params As Dictionary(Of String, RpcParam)) As String
        If t.Kind = TK.Param Then
            If params Is Nothing OrElse Not params.ContainsKey(t.Text) Then Throw New SqlFail(137, "Must declare the scalar variable """ & t.Text & """.")
            Return CStr(params(t.Text).Value)
        End If
        Return t.Text
    End Function

    ''' <summary>A path as given to BACKUP/RESTORE, with Windows separators turned into this system's.</summary>
    Private Function DiskPath(toks As List(Of Tok), params As Dictionary(Of String, RpcParam)) As String
        Dim k = toks.FindIndex(Function(x) x.IsWord("DISK"))
        If k < 0 OrElse k + 2 >= toks.Count Then Throw New SqlFail(102, "Incorrect syntax near 'DISK'.")
        Dim p = ValueOf(toks(k + 2), params)
        If Path.DirectorySeparatorChar <> "\"c Then p = p.Replace("\"c, Path.DirectorySeparatorChar)
        Return p
    End Function

    Private Function RunStatement(ctx As Ctx, toks As List(Of Tok), params As Dictionary(Of String, RpcParam)) As StmtResult
        Dim kind = If(toks(0).Kind = TK.Word, toks(0).Text.ToUpperInvariant(), "")
        Dim res As New StmtResult With {.Kind = kind, .Browse = ctx.Browse}
        Select Case kind
            Case "SET"
                Dim opt = If(toks.Count > 2, toks(1).Text.ToUpperInvariant(), "")
                Dim onOff = toks(toks.Count - 1).IsWord("ON")
                Select Case opt
                    Case "FMTONLY" : ctx.FmtOnly = onOff
                    Case "NO_BROWSETABLE" : ctx.Browse = onOff
                    Case "NOCOUNT" : ctx.NoCount = onOff
                End Select
                Return res
            Case "USE"
                res.OldDb = ctx.Db
                ctx.UseDb(ValueOf(toks(1), params))
                res.NewDb = ctx.Db
                Return res
            Case "BACKUP"
                If ctx.FmtOnly Then Return res
                Dim name = ValueOf(toks(2), params), target = DiskPath(toks, params)
                If Not File.Exists(DbPath(name)) Then Throw New SqlFail(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
                Dim dir = Path.GetDirectoryName(Path.GetFullPath(target))
                If Not Directory.Exists(dir) Then Throw New SqlFail(3201, "Cannot open backup device '" & target & "'. Operating system error 3(The system cannot find the path specified.).")
                ' The copy is the SQLite file itself, not a SQL Server backup set, so only files
                ' written by this BACKUP can be restored here and a real server cannot read them.
                File.Copy(DbPath(name), target, True)
                Console.WriteLine("backed up " & name & " to " & target)
                Return res
            Case "RESTORE"
                If ctx.FmtOnly Then Return res
                Dim name = ValueOf(toks(2), params), source = DiskPath(toks, params)
                If Not File.Exists(source) Then Throw New SqlFail(3201, "Cannot open backup device '" & source & "'. Operating system error 2(The system cannot find the file specified.).")
                ' Other sessions' connections to the database are closed without notice, whereas
                ' SQL Server fails a RESTORE while other sessions use the database, because it
                ' needs exclusive access.
                SyncLock Sessions
                    For Each s In Sessions
                        If s.Ctx.Conn IsNot Nothing AndAlso String.Equals(s.Ctx.Db, name, StringComparison.OrdinalIgnoreCase) Then
                            s.Ctx.Conn.Dispose()
                            s.Ctx.Conn = Nothing
                        End If
                    Next
                End SyncLock
                If ctx.Conn IsNot Nothing AndAlso String.Equals(ctx.Db, name, StringComparison.OrdinalIgnoreCase) Then ctx.Conn.Dispose() : ctx.Conn = Nothing
                File.Copy(source, DbPath(name), True)
                Catalogues.Remove(name)
                Console.WriteLine("restored " & name & " from " & source)
                Return res
            Case "SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "DROP", "ALTER"
            Case Else
                ' Statements outside the kinds listed above (EXEC, DECLARE, IF, BEGIN TRANSACTION
                ' and so on) are rejected with error 156, although SQL Server runs them.
                Throw New SqlFail(156, "Incorrect syntax near the keyword '" & toks(0).Text & "' (not supported by the SQL Server stand-in).")
        End Select
        If ctx.FmtOnly AndAlso kind <> "SELECT" Then Return res

        Dim conn = ctx.Open()
        Dim cat = GetCatalogue(ctx)
        Dim p = Translator.Prepare(toks, params, cat)
        If p.SysDb Then
            Using cmd = conn.CreateCommand()
                ' This sys_databases table has only a name column, filled from the .db files in
                ' the data folder, whereas SQL Server's sys.databases has many more columns.
                cmd.CommandText = "CREATE TEMP TABLE IF NOT EXISTS sys_databases (name nvarchar(128) COLLATE TSQL); DELETE FROM temp.sys_databases"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "INSERT INTO temp.sys_databases VALUES (@n)"
                Dim prm = cmd.Parameters.Add("@n", SqliteType.Text)
                For Each f In Directory.GetFiles(DataDir, "*.db").OrderBy(Function(x) x)
                    prm.Value = Path.GetFileNameWithoutExtension(f)
                    cmd.ExecuteNonQuery()
                Next
            End Using
        End If
        Using cmd = conn.CreateCommand()
            cmd.CommandText = p.Sql
            For Each kv In p.Binds
                cmd.Parameters.AddWithValue(kv.Key, If(kv.Value, DBNull.Value))
            Next
            Try
                Using r = cmd.ExecuteReader()
                    If r.FieldCount > 0 Then
                        res.Cols = Columns(r, cat, p)
                        If Not ctx.FmtOnly Then
                            While r.Read()
                                Dim vals(r.FieldCount - 1) As Object
                                r.GetValues(vals)
                                res.Rows.Add(vals)
                            End While
                        End If
                        TypeExpressions(r, cat, res)
                        res.Count = res.Rows.Count
                        res.HasCount = True
                    Else
                        While r.Read() : End While
                        res.Count = Math.Max(r.RecordsAffected, 0)
                        res.HasCount = kind = "INSERT" OrElse kind = "UPDATE" OrElse kind = "DELETE"
                    End If
                End Using
            Catch ex As SqliteException
                Throw MapError(ex)
            Catch ex As InvalidOperationException When ex.Message.Contains("Must add values for the following parameters:")
                Throw New SqlFail(137, "Must declare the scalar variable """ & ex.Message.Substring(ex.Message.LastIndexOf(":"c) + 1).Trim().TrimEnd("."c) & """.")
            End Try
        End Using
        If kind = "CREATE" OrElse kind = "DROP" OrElse kind = "ALTER" Then Catalogues.Remove(ctx.Db)
        Return res
    End Function

    ''' <summary>The result columns typed from the declared types of the columns they come from
    ''' (Nothing for an expression), with the base table, key and identity that browse mode reports.</summary>
    Private Function Columns(r As SqliteDataReader, cat As Catalogue, p As Prepared) As List(Of ColDesc)
        Dim cols As New List(Of ColDesc)
        Dim st = r.GetSchemaTable()
        For i = 0 To r.FieldCount - 1
            Dim row = st.Rows(i)
            Dim baseT = TryCast(row("BaseTableName"), String), baseC = TryCast(row("BaseColumnName"), String)
            Dim name = r.GetName(i)
            Dim decl As String = Nothing
            If baseT IsNot Nothing Then
                decl = If(cat.Decl(baseT, baseC), TryCast(row("DataTypeName"), String))
            Else
                ' a column of a view with UNION ALL: the view's declared type (from its first SELECT) of that name
                Dim found = p.Tables.Select(Function(t) cat.Decl(t, name)).Where(Function(x) Not String.IsNullOrEmpty(x)).Distinct().ToList()
                If found.Count = 1 Then decl = found(0)
            End If
            Dim c = ColDesc.FromDecl(name, decl)
            If c IsNot Nothing AndAlso baseT IsNot Nothing AndAlso cat.Cols.ContainsKey(baseT) Then
                c.BaseTable = baseT
                c.BaseColumn = baseC
                c.Key = row("IsKey") IsNot DBNull.Value AndAlso CBool(row("IsKey"))
                c.Identity = row("IsAutoIncrement") IsNot DBNull.Value AndAlso CBool(row("IsAutoIncrement"))
                c.Nullable = row("AllowDBNull") Is DBNull.Value OrElse CBool(row("AllowDBNull"))
            End If
            cols.Add(c)
        Next
        Return cols
    End Function

    ''' <summary>Types the expression columns (the type of a table column of the same name where the values fit it,
    ''' else what the values are) and puts every value into its column's type.</summary>
    Private Sub TypeExpressions(r As SqliteDataReader, cat As Catalogue, res As StmtResult)
        For i = 0 To res.Cols.Count - 1
            Dim k = i
            Dim vals = res.Rows.Select(Function(x) x(k)).ToList()
            Dim name = r.GetName(i)
            If res.Cols(i) Is Nothing Then
                Dim g As String = Nothing, cls As TC
                If cat.GlobalDecls.TryGetValue(name, g) AndAlso cat.Globals.TryGetValue(name, cls) AndAlso cls <> TC.Conflict Then
                    Dim c = ColDesc.FromDecl(name, g)
                    If c IsNot Nothing AndAlso vals.All(Function(v) c.Fits(v)) Then res.Cols(i) = c
                End If
                If res.Cols(i) Is Nothing Then res.Cols(i) = ColDesc.Infer(name, vals)
            End If
            For Each row In res.Rows
                row(i) = res.Cols(i).Coerce(row(i))
            Next
            ' SQLite names an expression without alias by its text; SQL Server leaves it unnamed
            If Not Text.RegularExpressions.Regex.IsMatch(name, "^[\p{L}_#@][\p{L}\p{N}_#@$ ]*$") Then res.Cols(i).Name = ""
        Next
    End Sub

    ''' <summary>A SQLite error in SQL Server's words (number and message), so that the program sees a SqlException.</summary>
    Private Function MapError(ex As SqliteException) As SqlFail
        Dim m = ex.Message
        Dim q = m.IndexOf("'"c)
        If q >= 0 AndAlso m.EndsWith("'.") Then m = m.Substring(q + 1, m.Length - q - 3)
        Dim g = Function(prefix As String) m.Substring(m.IndexOf(prefix) + prefix.Length).Trim()
        If m.Contains("Conversion failed when converting date") Then Return New SqlFail(241, m)
        If m.Contains("Conversion failed") Then Return New SqlFail(245, m)
        If m.Contains("no such table:") Then Return New SqlFail(208, "Invalid object name '" & g("no such table:") & "'.")
        If m.Contains("no such column:") Then Return New SqlFail(207, "Invalid column name '" & g("no such column:") & "'.")
        If m.Contains("UNIQUE constraint failed:") Then Return New SqlFail(2627, "Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key (" & g("UNIQUE constraint failed:") & ").")
        If m.Contains("NOT NULL constraint failed:") Then Return New SqlFail(515, "Cannot insert the value NULL into column '" & g("NOT NULL constraint failed:") & "'; column does not allow nulls.")
        If m.EndsWith("already exists") Then Return New SqlFail(2714, "There is already an object named '" & m.Split(" "c)(1) & "' in the database.")
        If m.Contains("syntax error") Then Return New SqlFail(102, "Incorrect syntax: " & m)
        ' Only the SQLite messages matched above get SQL Server's error numbers, so any other
        ' failure reaches the client as error 50000, whatever number SQL Server would give it.
        Return New SqlFail(50000, m)
    End Function
End Module

''' <summary>One client connection: login, then requests until it goes.</summary>
Public Class Session
    Private ReadOnly client As TcpClient
    Private ReadOnly io As TdsStream
    Public Ctx As New Ctx()
    Private loginDb As String

    Public Sub New(c As TcpClient)
        client = c
        io = New TdsStream(c.GetStream())
    End Sub

    Public Sub Run()
        SyncLock Program.Sessions
            Program.Sessions.Add(Me)
        End SyncLock
        Try
            Do
                Dim type As Byte, status As Byte
                Dim data = io.Read(type, status)
                If data Is Nothing Then Exit Do
                SyncLock Program.Gate
                    Select Case type
                        Case &H12 : PreLogin()
                        ' Login reads only the packet size and the database name, so any user name
                        ' and password are accepted, whereas SQL Server checks them and refuses a
                        ' bad login with error 18456.
                        Case &H10 : If Not Login(data) Then Exit Do
                        Case &H1 : Batch(TdsRead.BatchText(data), Nothing, (status And &H18) <> 0)
                        Case &H3 : Rpc(data, (status And &H18) <> 0)
                        ' An attention only gets its acknowledgement: requests run to the end
                        ' under the gate, so there is never a running request left for it to
                        ' cancel, unlike in SQL Server.
                        Case &H6
                            Dim w As New TokenWriter()
                            w.Done(&HFD, &H20, 0, 0)
                            io.Send(4, w.ToArray())
                        Case Else
                            Dim w As New TokenWriter()
                            w.Message(&HAA, 40000, 16, "Request type " & type & " is not supported by the SQL Server stand-in.")
                            w.Done(&HFD, 2, 0, 0)
                            io.Send(4, w.ToArray())
                    End Select
                End SyncLock
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("session error: " & ex.ToString())
        Finally
            SyncLock Program.Sessions
                Program.Sessions.Remove(Me)
            End SyncLock
            If Ctx.Conn IsNot Nothing Then Ctx.Conn.Dispose()
            client.Close()
        End Try
    End Sub

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, terminator
        Dim data As Byte() = {
            0, 0, 26, 0, 6,
            1, 0, 32, 0, 1,
            2, 0, 33, 0, 1,
            3, 0, 34, 0, 0,
            4, 0, 34, 0, 1,
            &HFF,
            16, 0, 7, &HD0, 0, 0,
            2,
            0,
            0}
        io.Send(4, data)
    End Sub

    Private Function Login(d As Byte()) As Boolean
        Dim packet = BitConverter.ToInt32(d, 8)
        Dim db = TdsRead.LoginField(d, 68)
        If db = "" Then db = "master"
        Dim w As New TokenWriter()
        Try
            Ctx.UseDb(db)
        Catch ex As SqlFail
            w.Message(&HAA, ex.Number, 14, ex.Message)
            w.Done(&HFD, 2, 0, 0)
            io.Send(4, w.ToArray())
            Console.Error.WriteLine("login to " & db & " failed: " & ex.Message)
            Return False
        End Try
        loginDb = db
        w.EnvChange(1, db, "master")
        w.Message(&HAB, 5701, 0, "Changed database context to '" & db & "'.")
        w.EnvChangeBytes(7, TokenWriter.Collation, New Byte() {})
        w.EnvChange(2, "us_english", "")
        w.LoginAck()
        If packet < 512 OrElse packet > 32767 Then packet = 4096
        w.EnvChange(4, packet.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
        io.Send(4, w.ToArray())
        io.PacketSize = packet
        Return True
    End Function

    Private Sub Rpc(d As Byte(), reset As Boolean)
        Dim proc As String = Nothing
        Dim ps = TdsRead.ReadRpc(d, proc)
        ' Only sp_executesql is run; a call to any other procedure gets error 2812, although SQL
        ' Server runs every stored procedure that exists.
        If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse ps.Count = 0 Then
            Dim w As New TokenWriter()
            w.Message(&HAA, 2812, 16, "Could not find stored procedure '" & proc & "'.")
            w.Done(&HFE, 2, 0, 0)
            io.Send(4, w.ToArray())
            Return
        End If
        Dim params As New Dictionary(Of String, RpcParam)
        For Each p In ps.Skip(2)
            params(p.Name) = p
        Next
        Batch(CStr(ps(0).Value), params, reset)
    End Sub

    ''' <summary>Runs a batch (or the statement of an sp_executesql call) and sends its tokens.</summary>
    Private Sub Batch(sql As String, params As Dictionary(Of String, RpcParam), reset As Boolean)
        Dim rpc = params IsNot Nothing
        Dim w As New TokenWriter()
        Dim results As New List(Of StmtResult)
        Dim fail As SqlFail = Nothing
        Try
            If reset Then
                Ctx.FmtOnly = False : Ctx.Browse = False : Ctx.NoCount = False
                Ctx.UseDb(loginDb)
                w.EnvChangeBytes(18, New Byte() {}, New Byte() {})
            End If
            Program.RunBatch(Ctx, sql, params, Sub(r) results.Add(r))
        Catch ex As SqlFail
            fail = ex
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
            fail = New SqlFail(50000, ex.Message)
        End Try
        For n = 0 To results.Count - 1
            Dim r = results(n)
            Dim final = Not rpc AndAlso fail Is Nothing AndAlso n = results.Count - 1
            If r.NewDb IsNot Nothing Then
                w.EnvChange(1, r.NewDb, r.OldDb)
                w.Message(&HAB, 5701, 0, "Changed database context to '" & r.NewDb & "'.")
            End If
            If r.Cols IsNot Nothing Then
                w.ColMetadata(r.Cols)
                If r.Browse Then w.BrowseInfo(r.Cols)
                For Each row In r.Rows
                    w.Row(r.Cols, row)
                Next
            End If
            Dim cmd = 0
            Select Case r.Kind
                Case "SELECT" : cmd = &HC1
                Case "INSERT" : cmd = &HC3
                Case "DELETE" : cmd = &HC4
                Case "UPDATE" : cmd = &HC5
            End Select
            w.Done(If(rpc, &HFF, &HFD), If(final, 0, 1) Or If(r.HasCount AndAlso Not Ctx.NoCount, &H10, 0), cmd, r.Count)
        Next
        If fail IsNot Nothing Then
            Console.Error.WriteLine("error " & fail.Number & ": " & fail.Message & " [" & sql.Replace(vbCr, " ").Replace(vbLf, " ") & "]")
            w.Message(&HAA, fail.Number, 16, fail.Message)
        End If
        If rpc Then
            w.ReturnStatus(If(fail Is Nothing, 0, -6))
            w.Done(&HFE, If(fail Is Nothing, 0, 2), 0, 0)
        ElseIf fail IsNot Nothing OrElse results.Count = 0 Then
            w.Done(&HFD, If(fail Is Nothing, 0, 2), 0, 0)
        End If
        io.Send(4, w.ToArray())
    End Sub
End Class
