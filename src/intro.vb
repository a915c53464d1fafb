Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Connection setup. pass.lood shows it when the database can't be reached: server and port,
''' database, user and password; the test button opens a connection with them, and the save button
''' writes the encrypted connection string into conn.txt (the form that Mod2.DecryptConnection
''' reads), points the shared Conn and My.Settings.contodb at it, and loads the login list again.
''' </summary>
Public Class intro

    Private Sub intro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An existing conn.txt fills the fields, so only what is wrong needs typing.
        Try
            Dim b As New SqlConnectionStringBuilder(conn_string())
            Dim src() As String = b.DataSource.Split(","c)
            t_server.Text = src(0)
            If src.Length > 1 Then t_port.Text = src(1)
            t_db.Text = b.InitialCatalog
            t_user.Text = b.UserID
            t_pass.Text = b.Password
        Catch ex As Exception
        End Try
        If t_db.Text = "" Then t_db.Text = My.Settings.db
    End Sub

    ''' <summary>The connection string of the fields: "server,port" as the data source.</summary>
    Private Function build_cs() As String
        Dim b As New SqlConnectionStringBuilder
        b.DataSource = t_server.Text.Trim & If(t_port.Text.Trim = "", "", "," & t_port.Text.Trim)
        b.InitialCatalog = t_db.Text.Trim
        b.UserID = t_user.Text.Trim
        b.Password = t_pass.Text
        Return b.ConnectionString
    End Function

    ''' <summary>Opens a connection with the fields; "" when it worked, else the error text.</summary>
    Private Function test_cs(cs As String) As String
        Try
            Dim b As New SqlConnectionStringBuilder(cs)
            b.ConnectTimeout = 5
            Using c As New SqlConnection(b.ConnectionString)
                c.Open()
                c.Close()
            End Using
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim err As String = test_cs(build_cs())
        If err = "" Then
            lbl_msg.Text = "تم الاتصال بقاعدة البيانات بنجاح"
        Else
            lbl_msg.Text = "تعذر الاتصال بقاعدة البيانات" & vbCrLf & err
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If t_server.Text.Trim = "" Or t_db.Text.Trim = "" Then
            lbl_msg.Text = "اكتب اسم الخادم واسم قاعدة البيانات"
            Exit Sub
        End If
        Dim cs As String = build_cs()
        Dim err As String = test_cs(cs)
        If err <> "" Then
            lbl_msg.Text = "تعذر الاتصال بقاعدة البيانات" & vbCrLf & err
            Exit Sub
        End If
        File.WriteAllText(Application.StartupPath & "\conn.txt", Mod2.EncryptConnection(cs), System.Text.Encoding.GetEncoding("windows-1256"))
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Conn.ConnectionString = cs
        My.Settings.Item("contodb") = cs
        Me.Close()
        ' The login list loads once this dialog has ended (pass.lood shows it modally).
        pass.BeginInvoke(New MethodInvoker(AddressOf reload_pass))
    End Sub

    Private Shared Sub reload_pass()
        pass.uname.Items.Clear()
        pass.lood()
        pass.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Without a connection the hidden login window can't go on.
        If Not pass.Visible Then End
        Me.Close()
    End Sub
End Class

Namespace ConnectionStringDialogTest
    ''' <summary>The connection setup under the name that pass.Button4_Click_1 uses.</summary>
    Public Class MainForm
        Inherits intro
    End Class
End Namespace
