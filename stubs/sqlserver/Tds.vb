' Stand-in for SQL Server (stubs/sqlserver): the TDS side (MS-TDS, version 7.4 without encryption).
' Reads the client's packets (PRELOGIN, LOGIN7, SQL batch, RPC sp_executesql with typed parameters) and
' writes the server's tokens (LOGINACK, ENVCHANGE, INFO/ERROR, COLMETADATA, TABNAME/COLINFO, ROW, DONE).
Imports System.Globalization
Imports System.IO
Imports System.Numerics
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>Packets in and out of one connection.</summary>
Public Class TdsStream
    Private ReadOnly s As Stream
    Private packetId As Byte
    Public PacketSize As Integer = 4096

    Public Sub New(st As Stream)
        s = st
    End Sub

    Private Function Fill(buf As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim k = s.Read(buf, got, n - got)
            If k <= 0 Then Return False
            got += k
        End While
        Return True
    End Function

    ''' <summary>One whole message (all its packets); Nothing when the client has gone.</summary>
    Public Function Read(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim hdr(7) As Byte
        Dim first = True
        Do
            If Not Fill(hdr, 8) Then Return Nothing
            If first Then type = hdr(0) : status = hdr(1) : first = False
            Dim len = (CInt(hdr(2)) << 8) Or hdr(3)
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not Fill(body, len - 8) Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (hdr(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Public Sub Send(type As Byte, data As Byte())
        Dim max = PacketSize - 8, pos = 0
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            ' Bytes four and five of the header carry the session id, which is 51 in every packet
            ' this stub sends, unlike SQL Server, which puts the connection's own session id
            ' there.
            Dim hdr As Byte() = {type, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 51, packetId, 0}
            packetId = CByte((packetId + 1) And 255)
            s.Write(hdr, 0, 8)
            s.Write(data, pos, n)
            pos += n
            If last Then Exit Do
        Loop
        s.Flush()
    End Sub
End Class

''' <summary>A result column as the client sees it: TDS type, size, and the browse-mode facts.</summary>
Public Class ColDesc
    Public Name As String
    Public Type As Byte            ' &H26 INTN, &H68 BITN, &H6A DECIMALN, &H6E MONEYN, &H6D FLTN, &H6F DATETIMN,
    '                                &H28 DATEN, &H29 TIMEN, &HE7 NVARCHAR, &HA5 BIGVARBINARY
    Public Size As Integer         ' fixed types: bytes; NVARCHAR/BIGVARBINARY: max bytes, &HFFFF = (max)
    Public Prec As Byte = 38
    Public Scale As Byte
    Public Nullable As Boolean = True
    Public Identity As Boolean
    Public Key As Boolean
    Public BaseTable As String
    Public BaseColumn As String

    ''' <summary>The fixed-length type that SQL Server sends for a NOT NULL column (the client reads such
    ''' values without a length byte); 0 when the column is nullable or has no fixed-length type.</summary>
    Public ReadOnly Property Fixed As Byte
        Get
            If Nullable Then Return 0
            Select Case Type
                Case &H26 : Return If(Size = 1, &H30, If(Size = 2, &H34, If(Size = 4, &H38, &H7F)))
                Case &H68 : Return &H32
                Case &H6D : Return If(Size = 4, &H3B, &H3E)
                Case &H6E : Return &H3C
                Case &H6F : Return &H3D
            End Select
            Return 0
        End Get
    End Property

    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Private Shared Function Make(name As String, type As Byte, size As Integer) As ColDesc
        Return New ColDesc With {.Name = name, .Type = type, .Size = size}
    End Function

    ''' <summary>The column for a declared SQL Server type; Nothing when the type says nothing.</summary>
    Public Shared Function FromDecl(name As String, decl As String) As ColDesc
        If String.IsNullOrEmpty(decl) Then Return Nothing
        Dim d = decl.ToLowerInvariant().Replace(" ", "")
        Dim tn = d, args As String() = {}
        If d.Contains("(") Then
            tn = d.Substring(0, d.IndexOf("("c))
            args = d.Substring(d.IndexOf("("c) + 1).TrimEnd(")"c).Split(","c)
        End If
        Dim n As Integer = -1
        If args.Length > 0 Then Integer.TryParse(args(0), n)
        Select Case tn
            Case "bit" : Return Make(name, &H68, 1)
            Case "tinyint" : Return Make(name, &H26, 1)
            Case "smallint" : Return Make(name, &H26, 2)
            Case "int", "integer" : Return Make(name, &H26, 4)
            Case "bigint" : Return Make(name, &H26, 8)
            Case "decimal", "numeric"
                Dim c = Make(name, &H6A, 17)
                c.Prec = CByte(If(n > 0, n, 18))
                c.Scale = CByte(If(args.Length > 1, CInt(args(1)), 0))
                Return c
            Case "money", "smallmoney" : Return Make(name, &H6E, 8)
            Case "float", "double" : Return Make(name, &H6D, 8)
            Case "real" : Return Make(name, &H6D, 4)
            ' smalldatetime, datetime2 and datetimeoffset columns all go out as an 8-byte DATETIMN
            ' here, unlike SQL Server, which describes them with their own TDS types, so
            ' fractional seconds beyond datetime precision and offsets are not carried.
            Case "datetime", "smalldatetime", "datetime2", "datetimeoffset" : Return Make(name, &H6F, 8)
            Case "date" : Return Make(name, &H28, 3)
            Case "time" : Return Make(name, &H29, 5)
            ' varchar and char columns are described as NVARCHAR here, unlike SQL Server, which
            ' sends them as BIGVARCHR and BIGCHAR in the collation's code page and keeps nchar as
            ' NCHAR.
            Case "nvarchar", "varchar", "nchar", "char", "sysname"
                Return Make(name, &HE7, If(n > 0 AndAlso n <= 4000, n * 2, &HFFFF))
            ' text, ntext and xml columns become nvarchar(max) here, and image becomes
            ' varbinary(max) below, unlike SQL Server, which sends the TEXT, NTEXT, XML and IMAGE
            ' types.
            Case "ntext", "text", "xml" : Return Make(name, &HE7, &HFFFF)
            Case "varbinary", "binary"
                Return Make(name, &HA5, If(n > 0 AndAlso n <= 8000, n, &HFFFF))
            Case "image", "blob" : Return Make(name, &HA5, &HFFFF)
        End Select
        Return Nothing
    End Function

    Private Shared ReadOnly StoredDate As New Regex("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$")

    ''' <summary>The column for an expression, from the values it holds.</summary>
    Public Shared Function Infer(name As String, values As IEnumerable(Of Object)) As ColDesc
        Dim hasInt = False, hasReal = False, hasStr = False, hasBlob = False, allDates = True, wide = False, big = False
        Dim scale = 0
        For Each v In values
            If TypeOf v Is Long Then
                hasInt = True
                If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then big = True
            ElseIf TypeOf v Is Double Then
                hasReal = True
                scale = Math.Max(scale, (Decimal.GetBits(CDec(CDbl(v)))(3) >> 16) And 255)
            ElseIf TypeOf v Is String Then
                hasStr = True
                If Not StoredDate.IsMatch(CStr(v)) Then allDates = False
                If CStr(v).Length > 4000 Then wide = True
            ElseIf TypeOf v Is Byte() Then
                hasBlob = True
            End If
        Next
        If hasStr Then
            If allDates AndAlso Not hasInt AndAlso Not hasReal AndAlso Not hasBlob Then Return Make(name, &H6F, 8)
            Return Make(name, &HE7, If(wide, &HFFFF, 8000))
        End If
        If hasBlob Then Return Make(name, &HA5, &HFFFF)
        If hasReal Then
            Dim c = Make(name, &H6A, 17)
            c.Scale = CByte(Math.Min(scale, 10))
            Return c
        End If
        If hasInt Then Return Make(name, &H26, If(big, 8, 4))
        Return Make(name, &HE7, 8000)
    End Function

    ''' <summary>Whether a value converts to this column's type without loss (an expression typed by its name).</summary>
    Public Function Fits(v As Object) As Boolean
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return True
        Try
            Select Case Type
                Case &H26, &H68
                    Dim x = Translator.ToNumber(v, Type = &H68)
                    Return TypeOf x Is Long OrElse CDbl(x) = Math.Truncate(CDbl(x))
                Case &H6A, &H6E, &H6D
                    Return Not TypeOf Translator.ToNumber(v, False) Is Byte()
                Case &H6F, &H28, &H29
                    Return TypeOf v Is String AndAlso Coerce(v) IsNot Nothing
                Case &HE7
                    Return Not TypeOf v Is Byte()
                Case Else
                    Return TypeOf v Is Byte()
            End Select
        Catch ex As SqlFail
            Return False
        End Try
    End Function

    ''' <summary>A value read from SQLite, in the .NET type that this column sends.</summary>
    Public Function Coerce(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Select Case Type
            Case &H26
                Dim x = Translator.ToNumber(v, False)
                If TypeOf x Is Double Then Return CLng(Math.Truncate(CDbl(x)))
                Return CLng(x)
            Case &H68
                Return CLng(Translator.ToNumber(v, True)) <> 0
            Case &H6A, &H6E
                Dim x = Translator.ToNumber(v, False)
                Dim m = If(TypeOf x Is Double, CDec(CDbl(x)), CDec(CLng(x)))
                Return Math.Round(m, If(Type = &H6E, 4, CInt(Scale)), MidpointRounding.AwayFromZero)
            Case &H6D
                Return CDbl(Translator.ToNumber(v, False))
            Case &H6F, &H28
                Return DateTime.ParseExact(CStr(Translator.ToDateText(v, Type = &H28)), Translator.DtFmt, Inv)
            Case &H29
                Return TimeSpan.ParseExact(CStr(Translator.ToTimeText(If(TypeOf v Is String, v, CStr(v)))), "hh\:mm\:ss", Inv)
            Case &HE7
                If TypeOf v Is Double Then Return CDbl(v).ToString(Inv)
                If TypeOf v Is Byte() Then Return Encoding.Unicode.GetString(CType(v, Byte()))
                Return Convert.ToString(v, Inv)
            Case Else
                If TypeOf v Is String Then Return Encoding.Unicode.GetBytes(CStr(v))
                If TypeOf v Is Byte() Then Return v
                Return Encoding.Unicode.GetBytes(Convert.ToString(v, Inv))
        End Select
    End Function
End Class

''' <summary>Builds the token stream of one reply.</summary>
Public Class TokenWriter
    Private ReadOnly ms As New MemoryStream()
    Private ReadOnly w As New BinaryWriter(ms)
    ' Arabic_CI_AS: LCID 0x0401, ignore case, width and kana
    Public Shared ReadOnly Collation As Byte() = {&H1, &H4, &HD0, &H0, &H0}

    Public Function ToArray() As Byte()
        w.Flush()
        Return ms.ToArray()
    End Function

    Private Shared Sub BVarChar(b As BinaryWriter, s As String)
        s = If(s, "")
        b.Write(CByte(s.Length))
        b.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub Token(type As Byte, body As Action(Of BinaryWriter))
        Dim m As New MemoryStream()
        Dim b As New BinaryWriter(m)
        body(b)
        b.Flush()
        w.Write(type)
        w.Write(CUShort(m.Length))
        w.Write(m.ToArray())
    End Sub

    Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Token(&HE3, Sub(b)
                        b.Write(type)
                        BVarChar(b, newValue)
                        BVarChar(b, oldValue)
                    End Sub)
    End Sub

    Public Sub EnvChangeBytes(type As Byte, newValue As Byte(), oldValue As Byte())
        Token(&HE3, Sub(b)
                        b.Write(type)
                        b.Write(CByte(newValue.Length)) : b.Write(newValue)
                        b.Write(CByte(oldValue.Length)) : b.Write(oldValue)
                    End Sub)
    End Sub

    ''' <summary>INFO (&HAB) or ERROR (&HAA).</summary>
    Public Sub Message(tokenType As Byte, number As Integer, cls As Byte, text As String)
        Token(tokenType, Sub(b)
                         b.Write(number)
                         ' The state, server name, procedure name and line number written here are
                         ' fixed (1, "sqlserver", empty, 1), unlike SQL Server, which reports the
                         ' actual state, its own server name, the procedure if any and the batch
                         ' line that raised the message.
                         b.Write(CByte(1))
                         b.Write(cls)
                         b.Write(CUShort(text.Length))
                         b.Write(Encoding.Unicode.GetBytes(text))
                         BVarChar(b, "sqlserver")
                         BVarChar(b, "")
                         b.Write(1)
                     End Sub)
    End Sub

    Public Sub LoginAck()
        Token(&HAD, Sub(b)
                        b.Write(CByte(1))
                        b.Write(New Byte() {&H74, 0, 0, 4})
                        BVarChar(b, "Microsoft SQL Server")
                        b.Write(New Byte() {16, 0, 7, &HD0})
                    End Sub)
    End Sub

    Public Sub Done(tokenType As Byte, status As Integer, curCmd As Integer, count As Long)
        w.Write(tokenType)
        w.Write(CUShort(status))
        w.Write(CUShort(curCmd))
        w.Write(count)
    End Sub

    Public Sub ReturnStatus(v As Integer)
        w.Write(CByte(&H79))
        w.Write(v)
    End Sub

    Public Sub ColMetadata(cols As List(Of ColDesc))
        w.Write(CByte(&H81))
        w.Write(CUShort(cols.Count))
        For Each c In cols
            w.Write(0)
            Dim flags = If(c.Nullable, 1, 0) Or If(c.BaseTable IsNot Nothing, 8, 0) Or If(c.Identity, &H10, 0)
            w.Write(CUShort(flags))
            If c.Fixed <> 0 Then
                w.Write(c.Fixed)
                BVarChar(w, c.Name)
                Continue For
            End If
            w.Write(c.Type)
            Select Case c.Type
                Case &H26, &H68, &H6E, &H6D, &H6F
                    w.Write(CByte(c.Size))
                Case &H6A
                    ' The value length is always 17 whatever the precision, and row values in
                    ' Value likewise always take 17 bytes, unlike SQL Server, which uses 5, 9, 13
                    ' or 17 bytes according to the precision.
                    w.Write(CByte(17)) : w.Write(c.Prec) : w.Write(c.Scale)
                Case &H29
                    w.Write(CByte(7))
                Case &HE7
                    ' Every NVARCHAR column carries the same fixed collation, unlike SQL Server,
                    ' which sends each column's own collation.
                    w.Write(CUShort(c.Size)) : w.Write(Collation)
                Case &HA5
                    w.Write(CUShort(c.Size))
            End Select
            BVarChar(w, c.Name)
        Next
    End Sub

    ''' <summary>Browse mode (NO_BROWSETABLE ON): base tables, then for each column its table, key and base name.</summary>
    Public Sub BrowseInfo(cols As List(Of ColDesc))
        Dim tables = cols.Where(Function(c) c.BaseTable IsNot Nothing).Select(Function(c) c.BaseTable).Distinct(StringComparer.OrdinalIgnoreCase).ToList()
        Token(&HA4, Sub(b)
                        For Each t In tables
                            b.Write(CByte(1))
                            b.Write(CUShort(t.Length))
                            b.Write(Encoding.Unicode.GetBytes(t))
                        Next
                    End Sub)
        Token(&HA5, Sub(b)
                        For k = 0 To cols.Count - 1
                            Dim c = cols(k)
                            b.Write(CByte(k + 1))
                            If c.BaseTable Is Nothing Then
                                b.Write(CByte(0)) : b.Write(CByte(4))
                            Else
                                b.Write(CByte(tables.FindIndex(Function(t) t.Equals(c.BaseTable, StringComparison.OrdinalIgnoreCase)) + 1))
                                Dim different = c.BaseColumn IsNot Nothing AndAlso c.BaseColumn <> c.Name
                                b.Write(CByte(If(c.Key, 8, 0) Or If(different, &H20, 0)))
                                If different Then BVarChar(b, c.BaseColumn)
                            End If
                        Next
                    End Sub)
    End Sub

    Public Sub Row(cols As List(Of ColDesc), values As Object())
        w.Write(CByte(&HD1))
        For k = 0 To cols.Count - 1
            Value(cols(k), values(k))
        Next
    End Sub

    Friend Sub Value(c As ColDesc, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        If c.Fixed <> 0 Then
            ' a NOT NULL column of a fixed-length type: the value without its length byte
            Dim inner As New TokenWriter()
            inner.Value(New ColDesc With {.Type = c.Type, .Size = c.Size, .Scale = c.Scale}, v)
            Dim b = inner.ToArray()
            w.Write(b, 1, b.Length - 1)
            Return
        End If
        Select Case c.Type
            Case &H26
                If isNull Then w.Write(CByte(0)) : Return
                w.Write(CByte(c.Size))
                Select Case c.Size
                    Case 1 : w.Write(CByte(CLng(v) And 255))
                    Case 2 : w.Write(CShort(v))
                    Case 4 : w.Write(CInt(v))
                    Case Else : w.Write(CLng(v))
                End Select
            Case &H68
                If isNull Then w.Write(CByte(0)) : Return
                w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
            Case &H6D
                If isNull Then w.Write(CByte(0)) : Return
                w.Write(CByte(c.Size))
                If c.Size = 4 Then w.Write(CSng(v)) Else w.Write(CDbl(v))
            Case &H6E
                If isNull Then w.Write(CByte(0)) : Return
                Dim x = CLng(Decimal.Round(CDec(v) * 10000D))
                w.Write(CByte(8)) : w.Write(CInt(x >> 32)) : w.Write(CUInt(x And &HFFFFFFFFL))
            Case &H6A
                If isNull Then w.Write(CByte(0)) : Return
                Dim m = Decimal.Round(CDec(v), c.Scale, MidpointRounding.AwayFromZero)
                Dim unscaled = Decimal.Truncate(Math.Abs(m) * CDec(Math.Pow(10, c.Scale)))
                Dim bits = Decimal.GetBits(unscaled)
                w.Write(CByte(17)) : w.Write(CByte(If(m >= 0, 1, 0)))
                w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
            Case &H6F
                If isNull Then w.Write(CByte(0)) : Return
                Dim d = CDate(v)
                w.Write(CByte(8))
                w.Write(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays))
                w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
            Case &H28
                If isNull Then w.Write(CByte(0)) : Return
                Dim days = CInt((CDate(v).Date - DateTime.MinValue).TotalDays)
                w.Write(CByte(3)) : w.Write(CByte(days And 255)) : w.Write(CByte((days >> 8) And 255)) : w.Write(CByte((days >> 16) And 255))
            Case &H29
                If isNull Then w.Write(CByte(0)) : Return
                Dim t = CType(v, TimeSpan).Ticks
                w.Write(CByte(5))
                For k = 0 To 4 : w.Write(CByte((t >> (8 * k)) And 255)) : Next
            Case &HE7, &HA5
                Dim data As Byte() = Nothing
                If Not isNull Then data = If(c.Type = &HE7, Encoding.Unicode.GetBytes(CStr(v)), CType(v, Byte()))
                If c.Size <> &HFFFF Then
                    If isNull Then w.Write(CUShort(&HFFFF)) : Return
                    w.Write(CUShort(data.Length)) : w.Write(data)
                Else
                    If isNull Then w.Write(ULong.MaxValue) : Return
                    w.Write(CULng(data.Length))
                    If data.Length > 0 Then w.Write(data.Length) : w.Write(data)
                    w.Write(0)
                End If
        End Select
    End Sub
End Class

''' <summary>Reads LOGIN7 and RPC requests.</summary>
Public Module TdsRead
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    ''' <summary>A string field of LOGIN7 (offset and length in characters at pos).</summary>
    Public Function LoginField(d As Byte(), pos As Integer) As String
        Dim off = BitConverter.ToUInt16(d, pos), len = BitConverter.ToUInt16(d, pos + 2)
        Return Encoding.Unicode.GetString(d, off, len * 2)
    End Function

    ''' <summary>The text of a SQL batch (after ALL_HEADERS).</summary>
    Public Function BatchText(d As Byte()) As String
        Dim skip = If(d.Length >= 4, BitConverter.ToInt32(d, 0), 0)
        If skip < 4 OrElse skip > d.Length Then skip = 0
        Return Encoding.Unicode.GetString(d, skip, d.Length - skip)
    End Function

    ''' <summary>An RPC request: procedure name and parameters.</summary>
    Public Function ReadRpc(d As Byte(), ByRef proc As String) As List(Of RpcParam)
        Dim pos = BitConverter.ToInt32(d, 0)
        Dim nameLen = BitConverter.ToUInt16(d, pos) : pos += 2
        If nameLen = &HFFFF Then
            Dim id = BitConverter.ToUInt16(d, pos) : pos += 2
            proc = If(id = 10, "sp_executesql", "proc " & id)
        Else
            proc = Encoding.Unicode.GetString(d, pos, nameLen * 2) : pos += nameLen * 2
        End If
        pos += 2
        Dim res As New List(Of RpcParam)
        ' Reading stops at the first batch separator byte (0x80 or 0xFF), so only the first of
        ' several RPCs sent in one request is parsed, unlike SQL Server, which runs each of them.
        While pos < d.Length AndAlso d(pos) <> &H80 AndAlso d(pos) <> &HFF
            Dim p As New RpcParam()
            Dim n = d(pos) : pos += 1
            p.Name = Encoding.Unicode.GetString(d, pos, n * 2).ToLowerInvariant() : pos += n * 2
            ' The parameter's status flags byte is skipped unread, so a by-reference (output)
            ' parameter is taken like an input one here, whereas SQL Server honours that flag.
            pos += 1
            p.Value = ReadValue(d, pos, p.TypeName)
            res.Add(p)
        End While
        Return res
    End Function

    Private Function U16(d As Byte(), ByRef pos As Integer) As Integer
        pos += 2
        Return BitConverter.ToUInt16(d, pos - 2)
    End Function

    Private Function Bytes(d As Byte(), ByRef pos As Integer, n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(d, pos, b, 0, n)
        pos += n
        Return b
    End Function

    Private Function Plp(d As Byte(), ByRef pos As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(d, pos) : pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = BitConverter.ToInt32(d, pos) : pos += 4
            If n = 0 Then Exit Do
            ms.Write(d, pos, n) : pos += n
        Loop
        Return ms.ToArray()
    End Function

    Private Function Uint(b As Byte()) As BigInteger
        Return New BigInteger(b.Concat(New Byte() {0}).ToArray())
    End Function

    Private Function DateOf(b As Byte(), from As Integer) As DateTime
        Return DateTime.MinValue.AddDays(b(from) Or (CInt(b(from + 1)) << 8) Or (CInt(b(from + 2)) << 16))
    End Function

    ''' <summary>TYPE_INFO and value of one parameter; the value in the form SQLite stores (numbers, text,
    ''' 'yyyy-MM-dd HH:mm:ss' dates, 'HH:mm:ss' times, bytes), Nothing for NULL.</summary>
    Private Function ReadValue(d As Byte(), ByRef pos As Integer, ByRef typeName As String) As Object
        Dim t = d(pos) : pos += 1
        Select Case t
            Case &H26, &H30, &H34, &H38, &H7F ' int types
                Dim n = If(t = &H26, d(pos), If(t = &H30, 1, If(t = &H34, 2, If(t = &H38, 4, 8))))
                If t = &H26 Then pos += 1 : n = d(pos) : pos += 1
                typeName = "int"
                If n = 0 Then Return Nothing
                Dim b = Bytes(d, pos, n)
                Select Case n
                    Case 1 : Return CLng(b(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case &H68, &H32 ' bit
                If t = &H68 Then pos += 1
                Dim n = If(t = &H68, d(pos), 1)
                If t = &H68 Then pos += 1
                typeName = "bit"
                If n = 0 Then Return Nothing
                pos += 1
                Return If(d(pos - 1) <> 0, 1L, 0L)
            Case &H6D, &H3B, &H3E ' float
                Dim n = If(t = &H3B, 4, 8)
                If t = &H6D Then pos += 1 : n = d(pos) : pos += 1
                typeName = "float"
                If n = 0 Then Return Nothing
                pos += n
                Return If(n = 4, CDbl(BitConverter.ToSingle(d, pos - 4)), BitConverter.ToDouble(d, pos - 8))
            Case &H6E, &H3C, &H7A ' money
                Dim n = If(t = &H7A, 4, 8)
                If t = &H6E Then pos += 1 : n = d(pos) : pos += 1
                typeName = "money"
                If n = 0 Then Return Nothing
                pos += n
                If n = 4 Then Return BitConverter.ToInt32(d, pos - 4) / 10000.0
                Dim x = (CLng(BitConverter.ToInt32(d, pos - 8)) << 32) Or BitConverter.ToUInt32(d, pos - 4)
                Return CDbl(x / 10000D)
            Case &H6A, &H6C, &H37, &H3F ' decimal / numeric
                pos += 1
                Dim prec = d(pos), scale = d(pos + 1)
                pos += 2
                Dim n = d(pos) : pos += 1
                typeName = "decimal"
                If n = 0 Then Return Nothing
                Dim sign = d(pos)
                Dim mag = Uint(Bytes(d, pos + 1, n - 1))
                pos += n
                Dim v = CDbl(mag) / Math.Pow(10, scale)
                Return If(sign = 0, -v, v)
            Case &H6F, &H3D, &H3A ' datetime / smalldatetime
                Dim n = If(t = &H3A, 4, 8)
                If t = &H6F Then pos += 1 : n = d(pos) : pos += 1
                typeName = "datetime"
                If n = 0 Then Return Nothing
                Dim dt As DateTime
                If n = 4 Then
                    dt = New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(d, pos)).AddMinutes(BitConverter.ToUInt16(d, pos + 2))
                Else
                    dt = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(d, pos)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(d, pos + 4) / 0.3))
                End If
                pos += n
                Return dt.ToString(Translator.DtFmt, Inv)
            Case &H28 ' date
                typeName = "date"
                Dim n = d(pos) : pos += 1
                If n = 0 Then Return Nothing
                pos += 3
                Return DateOf(d, pos - 3).ToString(Translator.DtFmt, Inv)
            Case &H29, &H2A, &H2B ' time, datetime2, datetimeoffset
                Dim scale = d(pos) : pos += 1
                Dim n = d(pos) : pos += 1
                typeName = If(t = &H29, "time", "datetime")
                If n = 0 Then Return Nothing
                Dim b = Bytes(d, pos, n)
                Dim tl = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim units As Long = 0
                For k = tl - 1 To 0 Step -1 : units = (units << 8) Or b(k) : Next
                Dim time = TimeSpan.FromTicks(units * CLng(Math.Pow(10, 7 - scale)))
                If t = &H29 Then Return New DateTime(time.Ticks).ToString("HH:mm:ss", Inv)
                Dim dt = DateOf(b, tl).Add(time)
                If t = &H2B Then dt = dt.AddMinutes(BitConverter.ToInt16(b, tl + 3))
                Return dt.ToString(Translator.DtFmt, Inv)
            Case &H24 ' uniqueidentifier
                pos += 1
                Dim n = d(pos) : pos += 1
                typeName = "uniqueidentifier"
                If n = 0 Then Return Nothing
                Return New Guid(Bytes(d, pos, 16)).ToString()
            Case &HE7, &HEF, &HA7, &HAF ' nvarchar, nchar, varchar, char
                Dim max = U16(d, pos)
                Dim lcid = BitConverter.ToInt32(d, pos) And &HFFFFF
                pos += 5
                Dim uni = t = &HE7 OrElse t = &HEF
                typeName = If(uni, "nvarchar", "varchar")
                Dim b As Byte()
                If max = &HFFFF Then
                    b = Plp(d, pos)
                Else
                    Dim n = U16(d, pos)
                    If n = &HFFFF Then Return Nothing
                    b = Bytes(d, pos, n)
                End If
                If b Is Nothing Then Return Nothing
                If uni Then Return Encoding.Unicode.GetString(b)
                ' Non-Unicode text is decoded with code page 1256 only for LCID 0x0401 and with
                ' 1252 for every other LCID, the sort id being ignored, unlike SQL Server, which
                ' takes the code page from the full collation.
                Return Encoding.GetEncoding(If(lcid = &H401, 1256, 1252)).GetString(b)
            Case &HA5, &HAD ' varbinary, binary
                Dim max = U16(d, pos)
                typeName = "varbinary"
                If max = &HFFFF Then Return Plp(d, pos)
                Dim n = U16(d, pos)
                If n = &HFFFF Then Return Nothing
                Return Bytes(d, pos, n)
            Case &H22, &H23, &H63 ' image, text, ntext
                pos += 4
                If t <> &H22 Then pos += 5
                typeName = If(t = &H22, "image", If(t = &H63, "ntext", "text"))
                Dim n = BitConverter.ToInt32(d, pos) : pos += 4
                If n = -1 Then Return Nothing
                Dim b = Bytes(d, pos, n)
                If t = &H22 Then Return b
                ' text parameters are always decoded as code page 1256, their collation bytes
                ' being skipped unread, unlike SQL Server, which uses the collation sent with
                ' them.
                Return If(t = &H63, Encoding.Unicode.GetString(b), Encoding.GetEncoding(1256).GetString(b))
        End Select
        ' Types with no case above, such as xml, sql_variant, table-valued and CLR user-defined
        ' parameters, fail here, whereas SQL Server accepts them.
        Throw New SqlFail(8009, "The parameter type 0x" & t.ToString("X2") & " is not supported by this server.")
    End Function
End Module
