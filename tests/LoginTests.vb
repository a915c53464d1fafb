Imports welnerex

''' <summary>Job 1 and 2: the login window, as the program starts it, and the connection file it reads.</summary>
<Collection("db")>
Public Class LoginTests
    Private ReadOnly db As Db

    Public Sub New(db As Db)
        Me.db = db
    End Sub

    ''' <summary>Opens the login window, picks the user as a person would (the list, then leaving it) and logs in.</summary>
    Public Shared Function Login(user As String, password As String, Optional yr As String = Nothing) As pass
        Dim p As pass = welnerex.My.MyProject.Forms.pass
        ' The program's one UI thread keeps the culture that pass_Load sets; a test may run on another thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ar-BH")
        If Not p.Visible Then p.Show()
        Ui.Pump()
        p.uname.Text = user
        Ui.Raise(p.uname, "OnLeave")
        If p.Branche_Name.Items.Count > 0 AndAlso p.Branche_Name.Text = "" Then p.Branche_Name.SelectedIndex = 0
        p.yr_in.Text = If(yr, CStr(Year(Date.Today)))
        p.inpass.Text = password
        p.Button3.PerformClick()
        Ui.Pump()
        Return p
    End Function

    <Fact>
    Public Sub Conn_txt_written_by_EncryptConnection_reads_back()
        Dim cs As String = "Data Source=127.0.0.1,1433;Initial Catalog=x;User ID=sa;Password=p"
        Assert.NotEqual(cs, Mod2.EncryptConnection(cs))
        Assert.Equal(cs, Mod2.DecryptConnection(Mod2.EncryptConnection(cs)))
    End Sub

    <Fact>
    Public Sub Good_login_fills_the_globals_and_opens_the_main_window()
        Dim logs As Integer = db.Scalar("SELECT COUNT(*) FROM logs")
        Dim p As pass = Login("admin", "123")
        Assert.Contains(Ui.Said, Function(s) s.StartsWith("regest"))
        Assert.True(welnerex.My.MyProject.Forms.g_mainform.Visible)
        Assert.Equal("admin", welnerex.My.MySettings.Default.user_in)
        Assert.Equal("مسؤول", GlobalVariables.u_level)
        Assert.Equal(Year(Date.Today), GlobalVariables.curnt_year)
        Assert.Equal(1, GlobalVariables.c_Branch_Id)
        Assert.Contains("الفرع الحالي", welnerex.My.MyProject.Forms.g_mainform.Text)
        Assert.Equal(logs + 1, db.Scalar("SELECT COUNT(*) FROM logs"))
        ' Logging out and in again keeps one branch text in the title.
        welnerex.My.MyProject.Forms.g_mainform.Hide()
        Login("admin", "123")
        Dim t As String = welnerex.My.MyProject.Forms.g_mainform.Text
        Assert.Equal(t.IndexOf("الفرع الحالي"), t.LastIndexOf("الفرع الحالي"))
        welnerex.My.MyProject.Forms.g_mainform.Hide()
    End Sub

    <Fact>
    Public Sub Each_wrong_field_is_refused_with_its_message()
        Dim main As g_mainform = welnerex.My.MyProject.Forms.g_mainform
        If main.Visible Then main.تسجيلخروجToolStripMenuItem.PerformClick()
        Dim p As pass = Login("", "123")
        Assert.Equal("اسم المستخدم غير صحيح", p.IncCrect.Text)
        p = Login("admin", "")
        Assert.Equal("اكتب كلمة المرور", p.IncCrect.Text)
        p = Login("admin", "999")
        Assert.Equal("كلمة المرور غير صحيحة", p.IncCrect.Text)
        Login("admin", "123", "1990")
        Assert.Contains("السنة المالية المحددة غير متاحة للمستخدم", Ui.Last())
        db.Exec("UPDATE users SET stop=1 WHERE U_username='admin'")
        Try
            Login("admin", "123")
            Assert.Contains("هذا المستخدم موقوف موقتاً", Ui.Last())
        Finally
            db.Exec("UPDATE users SET stop=0 WHERE U_username='admin'")
        End Try
        Assert.False(welnerex.My.MyProject.Forms.g_mainform.Visible)
    End Sub
End Class
