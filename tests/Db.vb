Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts the SQL Server stand-in on a free local port with a fresh database made from the
''' program's script, and points the program at it: conn.txt beside the test host, mod_main.Conn
''' and My.Settings.contodb.
''' </summary>
Public Class Db
    Implements IDisposable

    ''' <summary>
    ''' Shared rather than per instance, so other test classes can find the repository root.
    ''' ReportsMenuTests reads it to locate the SMS gateway build. It holds a value only after the
    ''' constructor has run.
    ''' </summary>
    Public Shared Repo As String
    ''' <summary>
    ''' A new folder under the system temp path for each run, made unique by a GUID. It is given to
    ''' the server as its data folder, and tests also use it for scratch files such as backups and
    ''' the SMS log.
    ''' </summary>
    Public ReadOnly Data As String
    Public ReadOnly ConnectionString As String
    ''' <summary>
    ''' The started server process. It is kept so that Dispose can kill it.
    ''' </summary>
    Private ReadOnly server As Process

    Public Sub New()
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test host's folder until it reaches a folder that holds "stubs", and
        ' takes that folder as the repository root. The loop has no other exit, so the tests must
        ' run from somewhere below that root.
        Do Until Directory.Exists(Path.Combine(d, "stubs"))
            ' The trailing "/" is trimmed so that each step reaches the real parent. For
            ' "/r/tests/bin/", GetDirectoryName without the trim would only drop the slash and
            ' return "/r/tests/bin".
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        Loop
        Repo = d
        ' Binding to port 0 makes the system pick a free port. The listener is stopped at once so
        ' the server can bind that port itself.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Data = Path.Combine(Path.GetTempPath(), "welnerex-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Data)
        Dim dll As String = Directory.GetFiles(Path.Combine(Repo, "stubs", "sqlserver", "bin"), "sqlserver.dll", SearchOption.AllDirectories)(0)
        ' The server is given the port, the data folder and the program's schema script. Each run
        ' therefore starts from a database built fresh from that script.
        Dim psi As New ProcessStartInfo("dotnet", """" & dll & """ --port " & port & " --data """ & Data & """ --script """ & Path.Combine(Repo, "src", "Database", "welnerex.sql") & """")
        psi.UseShellExecute = False
        server = Process.Start(psi)
        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=welnerex;User ID=sa;Password=welnerex"
        ' Polls up to 300 times, 100 ms apart (about 30 seconds), until a TCP connect succeeds. If
        ' none succeeds, the loop simply ends and the first query fails instead.
        For i As Integer = 1 To 300
            Try
                Using c As New TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        ' The program reads its database from three places, so all three are set: the encrypted
        ' conn.txt, the shared connection and the saved setting. The file uses windows-1256, the
        ' same encoding the tests use when they read it back.
        File.WriteAllText(Application.StartupPath & "\conn.txt", welnerex.Mod2.EncryptConnection(ConnectionString), Text.Encoding.GetEncoding("windows-1256"))
        welnerex.mod_main.Conn.ConnectionString = ConnectionString
        welnerex.My.MySettings.Default.Item("contodb") = ConnectionString
    End Sub

    ''' <summary>Runs a statement with parameters given as name, value pairs.</summary>
    Public Function Exec(sql As String, ParamArray p() As Object) As Integer
        ' Parameters arrive as one flat array of name, value pairs. Exec(sql, "@u", "x", "@y",
        ' 2026) adds @u = "x" and @y = 2026, so each name at an even index must be followed by its
        ' value.
        Using c As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, c)
            For i As Integer = 0 To p.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(p(i)), p(i + 1))
            Next
            ' Each call opens its own connection, after the parameters are added, and Using closes
            ' it. The result is ExecuteNonQuery's count of affected rows.
            c.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The first column of the first row, or Nothing.</summary>
    Public Function Scalar(sql As String, ParamArray p() As Object) As Object
        ' Builds its parameters the same way as Exec.
        Using c As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, c)
            For i As Integer = 0 To p.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(p(i)), p(i + 1))
            Next
            c.Open()
            ' ExecuteScalar returns Nothing when there is no row, and DBNull when the first value
            ' is NULL.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            ' The error is swallowed so that disposal still finishes if the server has already
            ' exited.
            server.Kill()
        Catch
        End Try
    End Sub
End Class

''' <summary>
''' xUnit creates one Db for every class marked Collection("db"). It runs those classes one after
''' another and disposes the Db after the last one, so all of them share one server and one
''' database.
''' </summary>
<CollectionDefinition("db")>
Public Class DbCollection
    Implements ICollectionFixture(Of Db)
End Class
