' Stand-in for SQL Server (stubs/sqlserver): turns the program's T-SQL into SQL that SQLite runs, and
' holds the SQL Server conversions the translated SQL calls back into (dates in month-first text,
' 'True'/'False' bits, quoted numbers, CONVERT/CAST, DATEDIFF, and the default comparison that ignores
' case and trailing spaces). Only what the program's SQL and its database script use is translated.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>
''' Rewrites T-SQL into SQLite SQL by matching token patterns instead of parsing it as SQL Server
''' does. As a result, values take a column's type only in the shapes Contexts recognises: column
''' compared with value, BETWEEN, IN lists, INSERT VALUES and UPDATE SET. Elsewhere SQLite's own
''' typing applies. The functions registered on each connection stand in for SQL Server's CONVERT,
''' CAST and DATEDIFF and differ from them where noted below.
''' </summary>
Public Enum TK
    Word
    QIdent
    Str
    Num
    Param
    Op
    Raw
End Enum

Public Class Tok
    Public Kind As TK
    Public Text As String
    Public Collate As Boolean

    Public Sub New(k As TK, t As String)
        Kind = k : Text = t
    End Sub

    Public Function IsWord(ParamArray ws() As String) As Boolean
        If Kind <> TK.Word Then Return False
        For Each w In ws
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsOp(o As String) As Boolean
        Return Kind = TK.Op AndAlso Text = o
    End Function

    Public Function Render() As String
        Select Case Kind
            Case TK.QIdent : Return """" & Text.Replace("""", """""") & """"
            Case TK.Str : Return "'" & Text.Replace("'", "''") & "'" & If(Collate, " COLLATE TSQL", "")
            Case Else : Return Text
        End Select
    End Function
End Class

''' <summary>A SQL Server error (number and message) that goes back to the client as an ERROR token.</summary>
Public Class SqlFail
    Inherits Exception
    Public Number As Integer
    Public Sub New(num As Integer, msg As String)
        MyBase.New(msg)
        Number = num
    End Sub
End Class

''' <summary>A parameter of an sp_executesql call: its value (already in SQLite's form) and SQL type.</summary>
Public Class RpcParam
    Public Name As String
    Public Value As Object
    Public TypeName As String
End Class

Public Enum TC
    Unknown
    Text
    Num
    Bit
    DateTime
    DateOnly
    Time
    Blob
    Conflict
End Enum

''' <summary>Declared column types of the tables and views of one database, read from SQLite.</summary>
Public Class Catalogue
    Public Cols As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    Public Order As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
    Public Globals As New Dictionary(Of String, TC)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Column name -> its declared type where every table that has the name agrees on its kind.</summary>
    Public GlobalDecls As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(conn As SqliteConnection)
        Dim names As New List(Of String)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite_%'"
            Using r = cmd.ExecuteReader()
                While r.Read() : names.Add(r.GetString(0)) : End While
            End Using
            cmd.CommandText = "SELECT name, type, pk FROM pragma_table_info(@t)"
            Dim p = cmd.Parameters.Add("@t", SqliteType.Text)
            For Each t In names
                p.Value = t
                Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Dim o As New List(Of String)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        d(r.GetString(0)) = r.GetString(1)
                        ' an identity key (INTEGER PRIMARY KEY) takes no value in an INSERT without a column list
                        If Not (r.GetInt64(2) = 1 AndAlso r.GetString(1) = "INTEGER") Then o.Add(r.GetString(0))
                        Dim c = Translator.ClassOf(r.GetString(1))
                        If c <> TC.Unknown Then
                            Dim old As TC
                            Globals(r.GetString(0)) = If(Globals.TryGetValue(r.GetString(0), old), Translator.Merge(old, c), c)
                            If Not GlobalDecls.ContainsKey(r.GetString(0)) Then GlobalDecls(r.GetString(0)) = r.GetString(1)
                        End If
                    End While
                End Using
                Cols(t) = d
                Order(t) = o
            Next
        End Using
    End Sub

    Public Function Decl(table As String, col As String) As String
        Dim d As Dictionary(Of String, String) = Nothing, s As String = Nothing
        If table IsNot Nothing AndAlso Cols.TryGetValue(table, d) AndAlso d.TryGetValue(col, s) Then Return s
        Return Nothing
    End Function
End Class

''' <summary>One statement made ready for SQLite.</summary>
Public Class Prepared
    Public Kind As String
    Public Sql As String
    Public Binds As New Dictionary(Of String, Object)
    Public Tables As New List(Of String)
    Public SysDb As Boolean
End Class

Public Module Translator
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Const DtFmt As String = "yyyy-MM-dd HH:mm:ss"

    Private ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "NULL", "IS", "IN", "LIKE", "BETWEEN", "ON", "AS", "CASE", "WHEN",
        "THEN", "ELSE", "END", "SET", "VALUES", "INTO", "INSERT", "UPDATE", "DELETE", "JOIN", "INNER", "LEFT", "RIGHT",
        "OUTER", "CROSS", "FULL", "GROUP", "ORDER", "BY", "HAVING", "UNION", "ALL", "DISTINCT", "TOP", "PERCENT", "EXISTS",
        "ASC", "DESC", "LIMIT", "COLLATE", "ESCAPE", "WITH", "EXCEPT", "INTERSECT"}

    ' ---------------------------------------------------------------- SQLite functions and collation

    ''' <summary>Registers on a new connection the collation and the functions that translated SQL calls.</summary>
    Public Sub Register(c As SqliteConnection)
        ' SQL Server's default comparison: case-insensitive, trailing spaces ignored
        c.CreateCollation("TSQL", Function(a As String, b As String) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        c.CreateFunction("tsql_convert", Function(t As String, v As Object) ConvertTo(t, v, Nothing), True)
        c.CreateFunction("tsql_convert", Function(t As String, v As Object, style As Object) ConvertTo(t, v, style), True)
        c.CreateFunction("tsql_datediff", Function(part As String, a As Object, b As Object) DateDiff(part, a, b), True)
    End Sub

    Public Function ClassOf(decl As String) As TC
        Dim d = If(decl, "").ToLowerInvariant()
        If d = "" Then Return TC.Unknown
        If d.Contains("datetime") Then Return TC.DateTime
        If d.StartsWith("date") Then Return TC.DateOnly
        If d.StartsWith("time") Then Return TC.Time
        If d.StartsWith("bit") Then Return TC.Bit
        If d.Contains("int") OrElse d.StartsWith("dec") OrElse d.StartsWith("num") OrElse d.Contains("money") OrElse d.StartsWith("float") OrElse d.StartsWith("real") Then Return TC.Num
        If d.Contains("char") OrElse d.Contains("text") OrElse d.StartsWith("xml") OrElse d = "sysname" Then Return TC.Text
        If d.Contains("binary") OrElse d.StartsWith("image") Then Return TC.Blob
        Return TC.Unknown
    End Function

    Public Function Merge(a As TC, b As TC) As TC
        If a = b Then Return a
        If (a = TC.DateTime OrElse a = TC.DateOnly) AndAlso (b = TC.DateTime OrElse b = TC.DateOnly) Then Return TC.DateTime
        If (a = TC.Num OrElse a = TC.Bit) AndAlso (b = TC.Num OrElse b = TC.Bit) Then Return TC.Bit
        Return TC.Conflict
    End Function

    Private ReadOnly DateFormats As String() = {
        "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF",
        "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyy/M/d", "yyyy/M/d H:mm:ss",
        "M/d/yyyy", "M/d/yyyy H:mm", "M/d/yyyy H:mm:ss", "M/d/yyyy H:mm:ss.FFF", "M/d/yyyy h:mm tt", "M/d/yyyy h:mm:ss tt",
        "M/d/yyyy h:mmtt", "M-d-yyyy", "M-d-yyyy H:mm:ss", "M.d.yyyy", "MMM d yyyy h:mmtt", "MMM d yyyy"}

    ''' <summary>Reads a date written as SQL Server reads it under a us_english login (month first), or ISO.</summary>
    Public Function TryDate(s As String, ByRef d As DateTime) As Boolean
        Return DateTime.TryParseExact(s.Trim(), DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces, d)
    End Function

    ''' <summary>A value going into or compared with a datetime/date column, in the stored form 'yyyy-MM-dd HH:mm:ss'.</summary>
    Public Function ToDateText(v As Object, dateOnly As Boolean) As Object
        Dim d As DateTime
        If TypeOf v Is String Then
            If CStr(v).Trim() = "" Then
                d = New DateTime(1900, 1, 1)
            ElseIf Not TryDate(CStr(v), d) Then
                Throw New SqlFail(241, "Conversion failed when converting date and/or time from character string.")
            End If
        ElseIf TypeOf v Is Long OrElse TypeOf v Is Double Then
            ' For datetime, SQL Server also reads a number as days from 1900-01-01. It refuses an
            ' explicit conversion of an int to date, but here both date types accept it.
            d = New DateTime(1900, 1, 1).AddDays(CDbl(v))
        Else
            Return v
        End If
        If dateOnly Then d = d.Date
        ' Fractional seconds are dropped here, whereas SQL Server's datetime keeps them to about 3
        ' ms and datetime2 keeps them to 100 ns.
        Return d.ToString(DtFmt, Inv)
    End Function

    ''' <summary>A value for a time column, stored as 'HH:mm:ss'.</summary>
    Public Function ToTimeText(v As Object) As Object
        If Not TypeOf v Is String Then Return v
        Dim d As DateTime, t As TimeSpan
        ' Only whole seconds are kept, whereas SQL Server's time type keeps fractions down to 100
        ' ns.
        If TryDate(CStr(v), d) Then Return d.ToString("HH:mm:ss", Inv)
        If DateTime.TryParseExact(CStr(v).Trim(), {"H:mm:ss.FFFFFFF", "H:mm", "h:mm:ss tt", "h:mm tt"}, Inv, DateTimeStyles.None, d) Then Return d.ToString("HH:mm:ss", Inv)
        If TimeSpan.TryParse(CStr(v), Inv, t) Then Return New DateTime(t.Ticks Mod TimeSpan.TicksPerDay).ToString("HH:mm:ss", Inv)
        Throw New SqlFail(241, "Conversion failed when converting date and/or time from character string.")
    End Function

    ''' <summary>A value going into or compared with a numeric or bit column: quoted numbers become numbers.</summary>
    Public Function ToNumber(v As Object, bit As Boolean) As Object
        If Not TypeOf v Is String Then
            If bit AndAlso (TypeOf v Is Long OrElse TypeOf v Is Double) Then Return If(CDbl(v) <> 0, 1L, 0L)
            Return v
        End If
        Dim s = CStr(v).Trim()
        If s = "" Then Return 0L
        If bit AndAlso s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1L
        If bit AndAlso s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0L
        Dim l As Long, dbl As Double
        If Long.TryParse(s, NumberStyles.AllowLeadingSign, Inv, l) Then Return If(bit, If(l <> 0, 1L, 0L), l)
        If Double.TryParse(s, NumberStyles.Float, Inv, dbl) Then Return If(bit, If(dbl <> 0, 1L, 0L), CObj(dbl))
        Throw New SqlFail(245, "Conversion failed when converting the nvarchar value '" & s & "' to data type " & If(bit, "bit", "int") & ".")
    End Function

    Private Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    ''' <summary>CONVERT(type, value [, style]) and CAST(value AS type).</summary>
    Public Function ConvertTo(type As String, v As Object, style As Object) As Object
        If IsNull(v) Then Return Nothing
        Dim t = type.ToLowerInvariant().Replace(" ", "")
        Dim name = t, args As String() = {}
        If t.Contains("(") Then
            name = t.Substring(0, t.IndexOf("("c))
            args = t.Substring(t.IndexOf("("c) + 1).TrimEnd(")"c).Split(","c)
        End If
        Select Case name
            Case "int", "bigint", "smallint", "tinyint"
                Dim n = ToNumber(v, False)
                ' A quoted decimal such as '2.7' is parsed as a double and truncated to 2 here.
                ' SQL Server truncates a numeric 2.7 the same way, but it fails to convert the
                ' string '2.7' to int.
                If TypeOf n Is Double Then Return CLng(Math.Truncate(CDbl(n)))
                Return n
            Case "bit"
                Return ToNumber(v, True)
            Case "decimal", "numeric", "money", "smallmoney", "float", "real"
                Dim n = CDbl(ToNumber(v, False))
                ' Math.Round rounds halves to even by default, so 2.5 into decimal(18,0) gives 2
                ' here but 3 in SQL Server, which rounds halves away from zero. Money at four
                ' places behaves the same way.
                If name.EndsWith("money") Then Return Math.Round(n, 4)
                If name = "decimal" OrElse name = "numeric" Then Return Math.Round(n, If(args.Length > 1, CInt(args(1)), 0))
                Return n
            Case "date"
                Return ToDateText(v, True)
            Case "datetime", "smalldatetime", "datetime2"
                Return ToDateText(v, False)
            Case "time"
                Return ToTimeText(v)
            Case "varchar", "nvarchar", "char", "nchar", "text", "ntext"
                Dim s As String
                If TypeOf v Is Double Then
                    ' A float becomes its shortest round-trip text here, while SQL Server's
                    ' default style for float gives at most six significant digits and switches to
                    ' exponent form for large values.
                    s = CDbl(v).ToString(Inv)
                ElseIf TypeOf v Is Byte() Then
                    ' Bytes are always read as UTF-16 here. SQL Server reads varbinary as UTF-16
                    ' only for nvarchar targets and as single-byte code-page text for varchar.
                    s = Encoding.Unicode.GetString(CType(v, Byte()))
                Else
                    s = Convert.ToString(v, Inv)
                End If
                Dim d As DateTime
                If Not IsNull(style) AndAlso Regex.IsMatch(s, "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$") AndAlso TryDate(s, d) Then
                    Select Case CInt(style)
                        Case 101 : s = d.ToString("MM/dd/yyyy", Inv)
                        Case 103 : s = d.ToString("dd/MM/yyyy", Inv)
                        Case 108 : s = d.ToString("HH:mm:ss", Inv)
                        Case 111 : s = d.ToString("yyyy/MM/dd", Inv)
                        Case 112 : s = d.ToString("yyyyMMdd", Inv)
                        Case 23 : s = d.ToString("yyyy-MM-dd", Inv)
                    End Select
                End If
                Dim n As Integer
                ' Without a length nothing is cut here, whereas SQL Server gives varchar,
                ' nvarchar, char and nchar a default length of 30 in CONVERT and CAST.
                If args.Length = 1 AndAlso Integer.TryParse(args(0), n) AndAlso n > 0 AndAlso s.Length > n Then s = s.Substring(0, n)
                Return s
            Case "varbinary", "binary", "image"
                ' Strings always become UTF-16 bytes here, while SQL Server converts a varchar
                ' value to one byte per character.
                If TypeOf v Is String Then Return Encoding.Unicode.GetBytes(CStr(v))
                Return v
        End Select
        Return v
    End Function

    ''' <summary>DATEDIFF(part, a, b): the number of part boundaries crossed from a to b.</summary>
    Public Function DateDiff(part As String, a As Object, b As Object) As Object
        If IsNull(a) OrElse IsNull(b) Then Return Nothing
        Dim x = DateTime.ParseExact(CStr(ToDateText(a, False)), DtFmt, Inv)
        Dim y = DateTime.ParseExact(CStr(ToDateText(b, False)), DtFmt, Inv)
        Select Case part.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return CLng(y.Year - x.Year)
            Case "month", "mm", "m" : Return CLng((y.Year * 12 + y.Month) - (x.Year * 12 + x.Month))
            Case "day", "dd", "d", "dayofyear", "dy", "y" : Return CLng((y.Date - x.Date).TotalDays)
            Case "week", "wk", "ww" : Return CLng((y.Date.AddDays(-CInt(y.DayOfWeek)) - x.Date.AddDays(-CInt(x.DayOfWeek))).TotalDays / 7)
            Case "hour", "hh" : Return CLng(Math.Floor((y - x.Date).TotalHours) - Math.Floor((x - x.Date).TotalHours))
            Case "minute", "mi", "n" : Return CLng(Math.Floor((y - x.Date).TotalMinutes) - Math.Floor((x - x.Date).TotalMinutes))
            ' Any other part, such as quarter or millisecond, is counted in seconds here, while
            ' SQL Server counts quarters or milliseconds. The result is a 64-bit count, whereas
            ' SQL Server's int result fails with an overflow once a second count passes about 68
            ' years.
            Case Else : Return CLng(Math.Floor((y - x.Date).TotalSeconds) - Math.Floor((x - x.Date).TotalSeconds))
        End Select
    End Function

    ' ---------------------------------------------------------------- tokens and statements

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim toks As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2
                        Else
                            Exit While
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                End While
                i += 1
                toks.Add(New Tok(TK.Str, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then
                            sb.Append(close) : i += 2
                        Else
                            Exit While
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                End While
                i += 1
                toks.Add(New Tok(TK.QIdent, sb.ToString()))
            ElseIf c = "@"c Then
                Dim s = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".Contains(sql(i))) : i += 1 : End While
                toks.Add(New Tok(TK.Param, sql.Substring(s, i - s).ToLowerInvariant()))
            ElseIf c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                Dim s = i + 2
                i += 2
                While i < n AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                toks.Add(New Tok(TK.Raw, "X'" & sql.Substring(s, i - s) & "'"))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim s = i
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) Then
                    i += 1
                    If i < n AndAlso (sql(i) = "+"c OrElse sql(i) = "-"c) Then i += 1
                    While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                toks.Add(New Tok(TK.Num, sql.Substring(s, i - s)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim s = i
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_#$".Contains(sql(i))) : i += 1 : End While
                toks.Add(New Tok(TK.Word, sql.Substring(s, i - s)))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                    toks.Add(New Tok(TK.Op, two)) : i += 2
                Else
                    toks.Add(New Tok(TK.Op, c.ToString())) : i += 1
                End If
            End If
        End While
        Return toks
    End Function

    ''' <summary>Cuts a batch into statements: at ';' and where a new statement begins without one.</summary>
    Public Function Split(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim res As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0, kind = "", sawSet = False, sawValues = False, whole = False
        For Each t In toks
            If t.IsOp("(") Then depth += 1
            If t.IsOp(")") Then depth -= 1
            If depth = 0 AndAlso t.IsOp(";") AndAlso Not whole Then
                If cur.Count > 0 Then res.Add(cur)
                cur = New List(Of Tok) : kind = ""
                Continue For
            End If
            If depth = 0 AndAlso cur.Count > 0 AndAlso t.Kind = TK.Word AndAlso Not whole Then
                Dim prev = cur(cur.Count - 1)
                Dim w = t.Text.ToUpperInvariant()
                ' ON DELETE / ON UPDATE [SET NULL] of a foreign key in CREATE or ALTER TABLE
                Dim fkAction = (kind = "CREATE" OrElse kind = "ALTER") AndAlso prev.IsWord("ON", "DELETE", "UPDATE")
                Dim starts = False
                Select Case w
                    Case "INSERT", "DELETE", "UPDATE"
                        starts = Not fkAction
                    Case "USE", "BACKUP", "RESTORE", "DECLARE", "EXEC", "EXECUTE", "DROP", "ALTER", "CREATE", "PRINT", "IF", "TRUNCATE"
                        starts = True
                    Case "SELECT"
                        starts = Not prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT") AndAlso Not (kind = "INSERT" AndAlso Not sawValues)
                    Case "SET"
                        starts = Not (kind = "UPDATE" AndAlso Not sawSet) AndAlso Not fkAction
                End Select
                If starts Then
                    res.Add(cur)
                    cur = New List(Of Tok) : kind = ""
                End If
            End If
            If cur.Count = 0 Then
                kind = t.Text.ToUpperInvariant() : sawSet = False : sawValues = False
            ElseIf cur.Count = 1 AndAlso kind = "CREATE" AndAlso t.IsWord("VIEW", "PROCEDURE", "PROC", "FUNCTION", "TRIGGER") Then
                whole = True
            End If
            If t.IsWord("SET") Then sawSet = True
            If t.IsWord("VALUES") Then sawValues = True
            cur.Add(t)
        Next
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    Private Function Match(toks As List(Of Tok), open As Integer) As Integer
        Dim depth = 0
        For k = open To toks.Count - 1
            If toks(k).IsOp("(") Then depth += 1
            If toks(k).IsOp(")") Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Throw New SqlFail(102, "Incorrect syntax near '('.")
    End Function

    Private Function Join(toks As IEnumerable(Of Tok)) As String
        Dim sb As New StringBuilder()
        Dim prev As Tok = Nothing
        For Each t In toks
            If prev IsNot Nothing AndAlso Not t.IsOp(".") AndAlso Not prev.IsOp(".") Then sb.Append(" "c)
            sb.Append(t.Render())
            prev = t
        Next
        Return sb.ToString()
    End Function

    Private Function IsIdent(t As Tok) As Boolean
        Return t.Kind = TK.QIdent OrElse (t.Kind = TK.Word AndAlso Not Keywords.Contains(t.Text))
    End Function

    Private Function IsCmp(t As Tok) As Boolean
        Return t.Kind = TK.Op AndAlso (t.Text = "=" OrElse t.Text = "<>" OrElse t.Text = "!=" OrElse t.Text = "<" OrElse t.Text = ">" OrElse t.Text = "<=" OrElse t.Text = ">=")
    End Function

    ' ---------------------------------------------------------------- translation

    Public Function Prepare(stmt As List(Of Tok), params As Dictionary(Of String, RpcParam), cat As Catalogue) As Prepared
        Dim p As New Prepared()
        Dim toks As New List(Of Tok)(stmt)
        p.Kind = toks(0).Text.ToUpperInvariant()
        Cleanup(toks, p)
        Functions(toks)
        Dim percent = Top(toks)
        If p.Kind = "CREATE" AndAlso toks.Count > 1 AndAlso toks(1).IsWord("TABLE") Then
            p.Sql = CreateTable(toks)
            Return p
        End If
        Dim aliases = FindTables(toks, p.Tables)
        Dim look = Function(i As Integer) As TC
                       ' the type class of the column named by the identifier at i (qualified by the one before the dot)
                       Dim col = toks(i).Text, qual As String = Nothing
                       If i >= 2 AndAlso toks(i - 1).IsOp(".") Then qual = toks(i - 2).Text
                       Return Lookup(cat, col, qual, p.Tables, aliases)
                   End Function
        Concat(toks, params, look)
        Contexts(toks, params, look, p, cat)
        For Each t In toks
            ' The TSQL collation compares by code point after upper-casing. It ignores case and
            ' trailing spaces as SQL Server's default does, but it orders punctuation and
            ' non-English letters differently from SQL Server's linguistic sort.
            If t.Kind = TK.Str Then t.Collate = True
        Next
        p.Sql = Join(toks)
        If percent IsNot Nothing Then p.Sql = p.Sql & " LIMIT (SELECT (COUNT(*) * " & percent & " + 99) / 100 FROM (" & p.Sql & "))"
        Return p
    End Function

    ''' <summary>dbo. prefixes, sys.databases and @@IDENTITY.</summary>
    Private Sub Cleanup(toks As List(Of Tok), p As Prepared)
        Dim i = 0
        While i < toks.Count
            Dim t = toks(i)
            If (t.IsWord("dbo") OrElse (t.Kind = TK.QIdent AndAlso t.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase))) AndAlso i + 1 < toks.Count AndAlso toks(i + 1).IsOp(".") Then
                toks.RemoveRange(i, 2)
                Continue While
            End If
            If t.IsWord("sys") AndAlso i + 2 < toks.Count AndAlso toks(i + 1).IsOp(".") AndAlso toks(i + 2).IsWord("databases") Then
                toks.RemoveRange(i, 3)
                toks.Insert(i, New Tok(TK.Raw, "temp.sys_databases"))
                p.SysDb = True
            End If
            ' Both @@IDENTITY and SCOPE_IDENTITY() become last_insert_rowid(). Once a trigger
            ' finishes, SQLite's value no longer reflects rows that trigger inserted, which
            ' matches SCOPE_IDENTITY, but SQL Server's @@IDENTITY does report them. With no insert
            ' yet on the connection, SQLite gives 0 where SQL Server gives NULL.
            If t.Kind = TK.Param AndAlso t.Text = "@@identity" Then toks(i) = New Tok(TK.Raw, "last_insert_rowid()")
            i += 1
        End While
    End Sub

    ''' <summary>ISNULL, GETDATE(), SCOPE_IDENTITY(), DATEDIFF, CONVERT and CAST.</summary>
    Private Sub Functions(toks As List(Of Tok))
        Dim i = 0
        While i < toks.Count - 1
            Dim t = toks(i)
            If t.Kind = TK.Word AndAlso toks(i + 1).IsOp("(") Then
                Select Case t.Text.ToUpperInvariant()
                    Case "ISNULL"
                        ' IFNULL returns whichever value is not null unchanged. SQL Server's
                        ' ISNULL converts the replacement to the type of the first argument,
                        ' cutting a longer string to that argument's length.
                        t.Text = "IFNULL"
                    Case "GETDATE", "SCOPE_IDENTITY"
                        If i + 2 < toks.Count AndAlso toks(i + 2).IsOp(")") Then
                            toks.RemoveRange(i, 3)
                            ' datetime('now','localtime') is in whole seconds, while GETDATE() in
                            ' SQL Server carries milliseconds.
                            toks.Insert(i, New Tok(TK.Raw, If(t.IsWord("GETDATE"), "datetime('now','localtime')", "last_insert_rowid()")))
                        End If
                    Case "DATEDIFF"
                        t.Text = "tsql_datediff"
                        toks(i + 2) = New Tok(TK.Raw, "'" & toks(i + 2).Text & "'")
                    Case "CONVERT"
                        Dim close = Match(toks, i + 1), k = i + 2, depth = 0
                        While k < close AndAlso Not (depth = 0 AndAlso toks(k).IsOp(","))
                            If toks(k).IsOp("(") Then depth += 1
                            If toks(k).IsOp(")") Then depth -= 1
                            k += 1
                        End While
                        Dim typ = String.Concat(toks.GetRange(i + 2, k - i - 2).Select(Function(x) x.Text))
                        toks.RemoveRange(i + 2, k - i - 2)
                        toks.Insert(i + 2, New Tok(TK.Raw, "'" & typ & "'"))
                        t.Text = "tsql_convert"
                    Case "CAST"
                        Dim close = Match(toks, i + 1), asAt = -1, depth = 0
                        For k = i + 2 To close - 1
                            If toks(k).IsOp("(") Then depth += 1
                            If toks(k).IsOp(")") Then depth -= 1
                            If depth = 0 AndAlso toks(k).IsWord("AS") Then asAt = k
                        Next
                        If asAt > 0 Then
                            Dim typ = String.Concat(toks.GetRange(asAt + 1, close - asAt - 1).Select(Function(x) x.Text))
                            toks.RemoveRange(asAt, close - asAt)
                            toks.Insert(i + 2, New Tok(TK.Raw, "'" & typ & "'"))
                            toks.Insert(i + 3, New Tok(TK.Op, ","))
                            t.Text = "tsql_convert"
                        End If
                End Select
            End If
            i += 1
        End While
    End Sub

    ''' <summary>TOP n / TOP (n) become LIMIT n at the end of their SELECT; TOP (n) PERCENT of a whole
    ''' statement is returned for a LIMIT of ceiling(rows * n / 100).</summary>
    Private Function Top(toks As List(Of Tok)) As String
        Dim percent As String = Nothing
        Dim i = 0
        While i < toks.Count - 2
            Dim j = i + 1
            If toks(i).IsWord("SELECT") AndAlso toks(j).IsWord("DISTINCT", "ALL") Then j += 1
            If Not toks(i).IsWord("SELECT") OrElse Not toks(j).IsWord("TOP") OrElse j + 1 >= toks.Count Then
                i += 1
                Continue While
            End If
            Dim k As Integer, n As Tok
            If toks(j + 1).IsOp("(") Then
                n = toks(j + 2) : k = Match(toks, j + 1) + 1
            Else
                n = toks(j + 1) : k = j + 2
            End If
            Dim isPercent = k < toks.Count AndAlso toks(k).IsWord("PERCENT")
            If isPercent Then k += 1
            toks.RemoveRange(j, k - j)
            If isPercent Then
                If n.Text <> "100" AndAlso i = 0 Then percent = n.Render()
            Else
                Dim e = i + 1, depth = 0
                While e < toks.Count
                    If toks(e).IsOp("(") Then depth += 1
                    If toks(e).IsOp(")") Then
                        If depth = 0 Then Exit While
                        depth -= 1
                    End If
                    e += 1
                End While
                toks.Insert(e, New Tok(TK.Word, "LIMIT"))
                toks.Insert(e + 1, n)
            End If
            i += 1
        End While
        Return percent
    End Function

    ''' <summary>The tables and views the statement names, and its aliases (alias -> table).</summary>
    Private Function FindTables(toks As List(Of Tok), tables As List(Of String)) As Dictionary(Of String, String)
        Dim aliases As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For i = 0 To toks.Count - 2
            If Not toks(i).IsWord("FROM", "JOIN", "UPDATE", "INTO") Then Continue For
            Dim k = i + 1
            Do
                If k >= toks.Count OrElse Not (IsIdent(toks(k)) OrElse toks(k).Kind = TK.Raw) Then Exit Do
                Dim name = toks(k).Text
                k += 1
                If k + 1 < toks.Count AndAlso toks(k).IsOp(".") Then
                    name = toks(k + 1).Text : k += 2
                End If
                tables.Add(name)
                If k < toks.Count AndAlso toks(k).IsWord("AS") Then k += 1
                If k < toks.Count AndAlso IsIdent(toks(k)) AndAlso Not toks(k).IsWord("SET") Then
                    aliases(toks(k).Text) = name : k += 1
                End If
                If k < toks.Count AndAlso toks(k).IsOp(",") AndAlso toks(i).IsWord("FROM") Then k += 1 Else Exit Do
            Loop
        Next
        Return aliases
    End Function

    Private Function Lookup(cat As Catalogue, col As String, qual As String, tables As List(Of String), aliases As Dictionary(Of String, String)) As TC
        Dim res = TC.Unknown
        If qual IsNot Nothing Then
            Dim t As String = Nothing
            If Not aliases.TryGetValue(qual, t) Then t = qual
            res = ClassOf(cat.Decl(t, col))
        Else
            For Each t In tables
                Dim c = ClassOf(cat.Decl(t, col))
                If c <> TC.Unknown Then res = If(res = TC.Unknown, c, Merge(res, c))
            Next
        End If
        If res = TC.Unknown Then cat.Globals.TryGetValue(col, res)
        Return res
    End Function

    ''' <summary>'+' between strings becomes '||' (SQLite's '+' only adds numbers).</summary>
    Private Sub Concat(toks As List(Of Tok), params As Dictionary(Of String, RpcParam), look As Func(Of Integer, TC))
        Dim stringy = Function(i As Integer) As Boolean
                          Dim t = toks(i)
                          If t.Kind = TK.Str Then Return True
                          If t.Kind = TK.Param Then
                              Dim rp As RpcParam = Nothing
                              If params Is Nothing OrElse Not params.TryGetValue(t.Text, rp) Then Return False
                              Return rp.TypeName.Contains("char") OrElse rp.TypeName.Contains("text")
                          End If
                          If IsIdent(t) AndAlso Not (i + 1 < toks.Count AndAlso toks(i + 1).IsOp("(")) Then Return look(i) = TC.Text
                          Return False
                      End Function
        For i = 1 To toks.Count - 2
            If Not toks(i).IsOp("+") OrElse toks(i - 1).Kind = TK.Num OrElse toks(i + 1).Kind = TK.Num Then Continue For
            Dim r = i + 1
            If r + 2 < toks.Count AndAlso toks(r + 1).IsOp(".") Then r += 2
            If stringy(i - 1) OrElse stringy(r) Then toks(i).Text = "||"
        Next
    End Sub

    ''' <summary>Values compared with or stored into a column take that column's type, as SQL Server converts
    ''' them: dates in text to the stored form, 'True'/'False' to 1/0, quoted numbers to numbers.</summary>
    Private Sub Contexts(toks As List(Of Tok), params As Dictionary(Of String, RpcParam), look As Func(Of Integer, TC), p As Prepared, cat As Catalogue)
        Dim n = toks.Count
        ' INSERT INTO t (cols) VALUES (...): value index -> column name
        Dim insertCols As New Dictionary(Of Integer, String)
        Dim insertTable As String = Nothing
        If p.Kind = "INSERT" Then
            Dim k = 1
            If toks(k).IsWord("INTO") Then k += 1
            insertTable = toks(k).Text
            k += 1
            Dim cols As New List(Of String)
            If k < n AndAlso toks(k).IsOp("(") Then
                Dim close = Match(toks, k)
                For m = k + 1 To close - 1
                    If IsIdent(toks(m)) Then cols.Add(toks(m).Text)
                Next
                k = close + 1
            ElseIf cat.Order.ContainsKey(insertTable) Then
                cols.AddRange(cat.Order(insertTable))
            End If
            If k < n AndAlso toks(k).IsWord("VALUES") Then
                k += 1
                While k < n AndAlso toks(k).IsOp("(")
                    Dim close = Match(toks, k), item = 0, start = k + 1, depth = 0
                    For m = k + 1 To close
                        If toks(m).IsOp("(") Then depth += 1
                        If toks(m).IsOp(")") AndAlso m < close Then depth -= 1
                        If depth = 0 AndAlso (toks(m).IsOp(",") OrElse m = close) Then
                            If m - start = 1 AndAlso item < cols.Count Then insertCols(start) = cols(item)
                            item += 1 : start = m + 1
                        End If
                    Next
                    k = close + 1
                    If k < n AndAlso toks(k).IsOp(",") Then k += 1
                End While
            End If
        End If
        ' UPDATE ... SET region
        Dim setFrom = -1, setTo = n
        If p.Kind = "UPDATE" Then
            For k = 0 To n - 1
                If setFrom < 0 AndAlso toks(k).IsWord("SET") Then setFrom = k
                If setFrom >= 0 AndAlso toks(k).IsWord("WHERE", "FROM") Then setTo = k : Exit For
            Next
        End If

        For i = 0 To n - 1
            Dim t = toks(i)
            If t.Kind <> TK.Str AndAlso t.Kind <> TK.Param Then Continue For
            Dim cls = TC.Unknown, assign = False
            If i >= 2 AndAlso IsCmp(toks(i - 1)) AndAlso IsIdent(toks(i - 2)) Then
                cls = look(i - 2)
                assign = toks(i - 1).IsOp("=") AndAlso i > setFrom AndAlso i < setTo AndAlso setFrom >= 0
            ElseIf i + 2 < n AndAlso IsCmp(toks(i + 1)) AndAlso IsIdent(toks(i + 2)) AndAlso Not (i + 3 < n AndAlso toks(i + 3).IsOp("(")) Then
                cls = If(i + 4 < n AndAlso toks(i + 3).IsOp("."), look(i + 4), look(i + 2))
            ElseIf i >= 2 AndAlso toks(i - 1).IsWord("BETWEEN") AndAlso IsIdent(toks(i - 2)) Then
                cls = look(i - 2)
            ElseIf i >= 4 AndAlso toks(i - 1).IsWord("AND") AndAlso toks(i - 3).IsWord("BETWEEN") AndAlso IsIdent(toks(i - 4)) Then
                cls = look(i - 4)
            ElseIf insertCols.ContainsKey(i) Then
                cls = Lookup(cat, insertCols(i), insertTable, p.Tables, New Dictionary(Of String, String))
                assign = True
            Else
                ' col [NOT] IN (v, v, ...)
                Dim k = i - 1
                While k >= 1 AndAlso toks(k).IsOp(",") AndAlso (toks(k - 1).Kind = TK.Str OrElse toks(k - 1).Kind = TK.Param OrElse toks(k - 1).Kind = TK.Num)
                    k -= 2
                End While
                If k >= 2 AndAlso toks(k).IsOp("(") AndAlso toks(k - 1).IsWord("IN") Then
                    Dim c = k - 2
                    If toks(c).IsWord("NOT") Then c -= 1
                    If c >= 0 AndAlso IsIdent(toks(c)) Then cls = look(c)
                End If
            End If
            If cls = TC.Unknown OrElse cls = TC.Text OrElse cls = TC.Conflict OrElse cls = TC.Blob Then Continue For
            Dim conv As Func(Of Object, Object)
            Select Case cls
                Case TC.DateTime, TC.DateOnly
                    Dim dateOnly = cls = TC.DateOnly AndAlso assign
                    conv = Function(v) ToDateText(v, dateOnly)
                Case TC.Time : conv = AddressOf ToTimeText
                Case TC.Bit : conv = Function(v) ToNumber(v, True)
                Case Else : conv = Function(v) ToNumber(v, False)
            End Select
            If t.Kind = TK.Str Then
                Dim v = conv(t.Text)
                If TypeOf v Is String Then
                    toks(i) = New Tok(TK.Str, CStr(v))
                Else
                    toks(i) = New Tok(TK.Num, Convert.ToString(v, Inv))
                End If
            ElseIf params IsNot Nothing AndAlso params.ContainsKey(t.Text) Then
                Dim v = params(t.Text).Value
                If IsNull(v) Then Continue For
                Dim name = t.Text & "__" & i
                p.Binds(name) = conv(v)
                toks(i) = New Tok(TK.Param, name)
            End If
        Next
        If params IsNot Nothing Then
            For Each kv In params
                p.Binds(kv.Key) = kv.Value.Value
            Next
        End If
    End Sub

    ''' <summary>CREATE TABLE: IDENTITY keys become INTEGER PRIMARY KEY AUTOINCREMENT, (max) lengths -1,
    ''' text columns take the TSQL collation, and SQL Server's storage clauses go.</summary>
    Private Function CreateTable(toks As List(Of Tok)) As String
        Dim open = 2
        While Not toks(open).IsOp("(") : open += 1 : End While
        Dim close = Match(toks, open)
        Dim items As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok), depth = 0
        For k = open + 1 To close - 1
            If toks(k).IsOp("(") Then depth += 1
            If toks(k).IsOp(")") Then depth -= 1
            If depth = 0 AndAlso toks(k).IsOp(",") Then
                items.Add(cur) : cur = New List(Of Tok)
            Else
                cur.Add(toks(k))
            End If
        Next
        items.Add(cur)
        ' the columns of a table-level PRIMARY KEY
        Dim pkCols As New List(Of String), pkItem As List(Of Tok) = Nothing
        For Each it In items
            Dim at = it.FindIndex(Function(x) x.IsWord("PRIMARY"))
            If at >= 0 AndAlso (it(0).IsWord("CONSTRAINT") OrElse at = 0) Then
                pkItem = it
                Dim o = it.FindIndex(Function(x) x.IsOp("("))
                For k = o + 1 To Match(it, o) - 1
                    If IsIdent(it(k)) AndAlso Not it(k).IsWord("ASC", "DESC") Then pkCols.Add(it(k).Text)
                Next
            End If
        Next
        Dim outItems As New List(Of String)
        Dim identityKey As String = Nothing
        For Each it In items
            If it.Count = 0 Then Continue For
            ' storage options: CLUSTERED, WITH (...), ON [PRIMARY]
            it.RemoveAll(Function(x) x.IsWord("CLUSTERED", "NONCLUSTERED"))
            Dim w = it.FindIndex(Function(x) x.IsWord("WITH"))
            If w >= 0 AndAlso w + 1 < it.Count AndAlso it(w + 1).IsOp("(") Then it.RemoveRange(w, Match(it, w + 1) - w + 1)
            Dim onAt = it.FindIndex(Function(x) x.IsWord("ON"))
            If onAt >= 0 AndAlso onAt + 1 < it.Count AndAlso it(onAt + 1).Kind = TK.QIdent Then it.RemoveRange(onAt, 2)
            If it(0).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
                If it IsNot pkItem OrElse pkCols.Count <> 1 OrElse identityKey Is Nothing OrElse Not pkCols(0).Equals(identityKey, StringComparison.OrdinalIgnoreCase) Then outItems.Add(Join(it))
                Continue For
            End If
            ' column: name, type [ (args) ], rest
            Dim k = 2
            If k < it.Count AndAlso it(k).IsOp("(") Then k = Match(it, k) + 1
            Dim typeToks = it.GetRange(1, k - 1)
            For Each x In typeToks
                If x.IsWord("max") Then x.Kind = TK.Num : x.Text = "-1"
            Next
            Dim rest = it.GetRange(k, it.Count - k)
            Dim ident = rest.FindIndex(Function(x) x.IsWord("IDENTITY"))
            If ident >= 0 Then
                Dim e = ident
                If ident + 1 < rest.Count AndAlso rest(ident + 1).IsOp("(") Then e = Match(rest, ident + 1)
                rest.RemoveRange(ident, e - ident + 1)
            End If
            Dim pkAt = rest.FindIndex(Function(x) x.IsWord("PRIMARY"))
            Dim name = it(0).Text
            If ident >= 0 AndAlso (pkAt >= 0 OrElse pkCols.Count = 0 OrElse (pkCols.Count = 1 AndAlso pkCols(0).Equals(name, StringComparison.OrdinalIgnoreCase))) Then
                If pkAt >= 0 Then rest.RemoveRange(pkAt, 2)
                identityKey = name
                outItems.Add(New Tok(TK.QIdent, name).Render() & " INTEGER PRIMARY KEY AUTOINCREMENT " & Join(rest))
                Continue For
            End If
            Dim typ = Join(typeToks)
            Dim col = New Tok(TK.QIdent, name).Render() & " " & typ & " " & Join(rest)
            Dim coll = rest.FindIndex(Function(x) x.IsWord("COLLATE"))
            If coll >= 0 Then
                rest(coll + 1) = New Tok(TK.Word, "TSQL")
                col = New Tok(TK.QIdent, name).Render() & " " & typ & " " & Join(rest)
            ElseIf ClassOf(typ) = TC.Text Then
                col &= " COLLATE TSQL"
            End If
            outItems.Add(col)
        Next
        ' a PRIMARY KEY constraint that came before its identity column was not yet known to be dropped
        If identityKey IsNot Nothing AndAlso pkItem IsNot Nothing AndAlso pkCols.Count = 1 Then outItems.Remove(Join(pkItem))
        Return Join(toks.GetRange(0, open)) & " (" & String.Join(", ", outItems) & ")"
    End Function
End Module
