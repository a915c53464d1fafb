Imports System.IO
Imports welnerex

''' <summary>Jobs 2, 3, 4, 7, 8, 19, 25, 27: the main window and its menu, the login helpers, the connection setup and the backup.</summary>
<Collection("db")>
Public Class MainWindowTests
    ''' <summary>
    ''' The fixture shared across the "db" collection. Rows added here stay visible to the other
    ''' test classes.
    ''' </summary>
    Private ReadOnly db As Db

    Public Sub New(db As Db)
        Me.db = db
        ' pass_Load sets this culture on the program's one thread; xunit starts each test on the invariant one.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ar-BH")
    End Sub

    ''' <summary>
    ''' The program's default main window instance, the same one the login opens. Its state
    ''' therefore carries over from one test to the next.
    ''' </summary>
    Private Shared ReadOnly Property Main As g_mainform
        Get
            Return welnerex.My.MyProject.Forms.g_mainform
        End Get
    End Property

    ''' <summary>The forms that are shown now.</summary>
    Private Shared Function Shown() As List(Of Form)
        ' Only visible forms count. Tests compare this list before and after a click to find what
        ' the click opened.
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
    End Function

    ''' <summary>Every leaf item of the main menu, in menu order.</summary>
    Private Shared Function Leaves(items As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        ' Depth-first: an item that has drop-down children is replaced by its own leaves, so only
        ' entries that act when clicked are returned. OfType skips separators and other non-menu
        ' items.
        Dim r As New List(Of ToolStripMenuItem)
        For Each m As ToolStripMenuItem In items.OfType(Of ToolStripMenuItem)()
            If m.DropDownItems.Count = 0 Then r.Add(m) Else r.AddRange(Leaves(m.DropDownItems))
        Next
        Return r
    End Function

    <Fact>
    Public Sub After_login_the_main_window_shows_its_status_and_every_menu_entry_opens_its_screen()
        LoginTests.Login("admin", "123")
        Assert.Contains("admin", Main.c_user.Text)
        ' CStr formats today's date in the current culture, so this check relies on the ar-BH
        ' culture the constructor sets.
        Assert.Contains(CStr(Date.Today), Main.c_now.Text)
        Assert.Contains("المخزن الرئيسي", Main.c_branch.Text)
        Assert.Equal(CStr(Year(Date.Today)), Main.year_in.Text)
        Dim cf As contorolform = welnerex.My.MyProject.Forms.contorolform
        Assert.True(cf.Visible)
        Assert.Same(Main, cf.MdiParent)
        Assert.Equal(Format(Date.Today, "dd/MM/yyyy"), cf.date_def.Text)
        ' Picking a working date changes c_def_date.
        cf.DTP1.Value = Date.Today.AddDays(-1)
        ' Changing the picker must update the shared working date at once, with no other step.
        Assert.Equal(Date.Today.AddDays(-1), GlobalVariables.c_def_date)
        ' Restored to today so the menu entries below, and later tests, work on the current date.
        cf.DTP1.Value = Date.Today

        ' The tools entry asks for a code in Mono's InputBox, a plain Form with one TextBox.
        Ui.Handlers("Form") = Sub(f)
                                  ' The first TextBox receives the code, and setting DialogResult
                                  ' to OK closes the modal form as an OK click would.
                                  f.Controls.OfType(Of TextBox)().First().Text = "23177"
                                  f.DialogResult = DialogResult.OK
                              End Sub
        ' Problems are collected rather than asserted at once, so one run reports every broken
        ' entry instead of stopping at the first.
        Dim failed As New List(Of String)
        Try
            ' The exit entries end the process; the site entry hands a link to the system browser.
            For Each m As ToolStripMenuItem In Leaves(Main.MenuStrip.Items)
                If {"تسجيل خروج", "إنهاء البرنامج", "موقع البرنامج على الإنترنت"}.Contains(m.Text) Then Continue For
                ' Snapshots the visible forms and the number of recorded lines, so only what this
                ' click produced is examined.
                Dim before As List(Of Form) = Shown()
                Dim said As Integer = Ui.Said.Count
                Try
                    m.PerformClick()
                    Ui.Pump(300)
                Catch ex As Exception
                    failed.Add(m.Text & ": " & ex.ToString())
                End Try
                ' Forms visible now that were not visible before the click, which means this click
                ' opened them.
                Dim opened As List(Of Form) = Shown().Except(before).ToList()
                ' Modal screens are closed by Ui and leave what they said; message boxes don't count.
                Dim dialogs As List(Of String) = Ui.Said.Skip(said).ToList()
                ' A line such as "backup..." counts as a modal screen. Lines from msgbox_f,
                ' MessageBox or the "Form:" input box do not.
                Dim modal As Boolean = dialogs.Any(Function(s) Not s.StartsWith("msgbox_f") AndAlso Not s.StartsWith("MessageBox") AndAlso Not s.StartsWith("Form:"))
                ' The entry fails when nothing new is visible and no modal was recorded. The
                ' recorded lines are added to help find the cause.
                If opened.Count = 0 AndAlso Not modal Then failed.Add(m.Text & ": no screen opened " & String.Join(" | ", dialogs))
                ' Any recorded line that mentions an exception counts as a failure, even when a
                ' screen did open.
                For Each s As String In dialogs.Where(Function(x) x.Contains("Exception"))
                    failed.Add(m.Text & ": " & s)
                Next
                For Each f As Form In opened
                    ' contorolform is left open because the login shows it as the main window's
                    ' MDI child. Closing every other form keeps the next entry's before-and-after
                    ' comparison clean.
                    If f IsNot welnerex.My.MyProject.Forms.contorolform Then f.Close()
                Next
            Next
        Finally
            ' Removed in Finally so that plain forms in later tests are not answered
            ' automatically.
            Ui.Handlers.Remove("Form")
            Main.Hide()
        End Try
        ' Asserted only after the cleanup, so the main window is hidden even when entries failed.
        Assert.Empty(failed)
    End Sub

    <Fact>
    Public Sub Backup_writes_the_bak_file_into_the_chosen_folder()
        LoginTests.Login("admin", "123")
        Dim dir As String = Path.Combine(db.Data, "t_main_bak")
        Directory.CreateDirectory(dir)
        Dim said As New List(Of String)
        ' The handler runs while the backup form is shown. It first tries a folder that does not
        ' exist, keeping the refusal in said(0), then the real folder, keeping the result label in
        ' said(1).
        Ui.Handlers("backup") = Sub(f)
                                    Dim b As backup = CType(f, backup)
                                    b.math.Text = Path.Combine(db.Data, "no_such_folder")
                                    b.Button1.PerformClick()
                                    said.Add(Ui.Last())
                                    b.math.Text = dir
                                    b.Button1.PerformClick()
                                    said.Add(b.Label2.Text)
                                    b.Close()
                                End Sub
        Try
            Main.عملنسخةاحتياطيةToolStripMenuItem.PerformClick()
            Ui.Pump()
        Finally
            Ui.Handlers.Remove("backup")
            Main.Hide()
        End Try
        Assert.Equal("msgbox_f: المسار الذي تم تحديده للنسخ الاحتياطي غير متوفر أو للقراءة فقط", said(0))
        ' Single requires exactly one .bak file, which proves the refused first attempt wrote
        ' nothing into the real folder.
        Dim bak As String = Directory.GetFiles(dir, "*.bak").Single()
        Assert.StartsWith("welnerex_", Path.GetFileName(bak))
        Assert.Contains(Path.GetFileName(bak), said(1))
    End Sub

    ''' <summary>A plain user (level مستخدم) with the accounts flag only, allowed this year and two years back.</summary>
    Private Sub AddPlainUser()
        ' Several tests call this against the one shared database, so the user is added only once.
        If CInt(db.Scalar("SELECT COUNT(*) FROM users WHERE U_username=@u", "@u", "t_main_user")) > 0 Then Exit Sub
        ' User 71 has password '71' and c01 = 1. This is the only permission flag set, so the
        ' entry tested below must refuse this user.
        db.Exec("INSERT INTO users (User_ID, U_username, U_pasward, u_level, defult_box_name, Defult_BoxID, defult_Branch_Name, Defult_BranchID, Defult_Stor_Name, Defult_StorID, c01) " &
                "VALUES (71, @u, '71', N'مستخدم', N'الصندوق الرئيسي', '1201', N'الفرع الرئيسي', 1, N'المخزن الرئيسي', 1, 1)", "@u", "t_main_user")
        db.Exec("INSERT INTO UserBarnch (User_ID, U_username, BranchID, BarnchName) VALUES (71, @u, 1, N'الفرع الرئيسي')", "@u", "t_main_user")
        ' Adds this year and the year two back, skipping the year between. In 2026 that gives 2024
        ' and 2026, which is the list the year picker test expects.
        For Each y As Integer In {Year(Date.Today) - 2, Year(Date.Today)}
            db.Exec("INSERT INTO user_year (User_ID, U_username, yr) VALUES (71, @u, @y)", "@u", "t_main_user", "@y", y)
        Next
    End Sub

    <Fact>
    Public Sub A_plain_user_is_refused_an_entry_without_its_flag()
        AddPlainUser()
        Try
            LoginTests.Login("t_main_user", "71")
            Assert.Equal("مستخدم", GlobalVariables.u_level)
            Main.إعدادالبرنامجToolStripMenuItem.PerformClick()
            Ui.Pump()
            Assert.Equal("msgbox_f: عفوا يا سيد : t_main_user  ليس لديك صلاحية", Ui.Last())
            Assert.False(welnerex.My.MyProject.Forms.GeneralProps.Visible)
            ' The accounts flag is on: its entry opens.
            Main.الحساباتToolStripMenuItem.PerformClick()
            ' Single also checks that exactly one accounts screen opened.
            Application.OpenForms.OfType(Of all_acounts)().Single().Close()
            Main.تسجيلخروجToolStripMenuItem.PerformClick()
            ' Logging out must bring the login window back.
            Assert.True(welnerex.My.MyProject.Forms.pass.Visible)
        Finally
            ' Logs admin back in so the shared globals belong to admin again for later tests, even
            ' when an assert above failed.
            LoginTests.Login("admin", "123")
            Main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Login_helpers_pick_the_year_and_type_the_password()
        AddPlainUser()
        ' Uses the login window directly rather than LoginTests.Login, so the year and password
        ' are set only by the two helper screens.
        Dim p As pass = welnerex.My.MyProject.Forms.pass
        If Not p.Visible Then p.Show()
        p.uname.Text = "t_main_user"
        Dim listed As New List(Of String)
        ' Records every year the picker lists and then picks the first, the older year, as the
        ' year check below expects.
        Ui.Handlers("years") = Sub(f)
                                   Dim y As years = CType(f, years)
                                   listed.AddRange(y.lst.Items.Cast(Of Object)().Select(Function(x) x.ToString()))
                                   y.lst.SelectedIndex = 0
                                   y.Button1.PerformClick()
                               End Sub
        ' Presses the keypad buttons labelled 7, 1 and x, then Button3 and Button1. The password
        ' is expected to end up as "71", with the keypad's own text box empty.
        Ui.Handlers("tch") = Sub(f)
                                 Dim t As tch = CType(f, tch)
                                 For Each k As String In {"7", "1", "x"}
                                     t.keys.Controls.OfType(Of Button)().First(Function(b) b.Text = k).PerformClick()
                                 Next
                                 t.Button3.PerformClick()
                                 t.Button1.PerformClick()
                             End Sub
        Try
            p.Button4.PerformClick()
            Ui.Raise(p.Button26, "OnClick")
        Finally
            Ui.Handlers.Remove("years")
            Ui.Handlers.Remove("tch")
        End Try
        ' The order matters: the older year comes first. In 2026 the list is {"2024", "2026"}.
        Assert.Equal({CStr(Year(Date.Today) - 2), CStr(Year(Date.Today))}, listed)
        Assert.Equal(CStr(Year(Date.Today) - 2), p.yr_in.Text)
        Assert.Equal("71", p.inpass.Text)
        Assert.Equal("", welnerex.My.MyProject.Forms.tch.Tex.Text)
    End Sub

    <Fact>
    Public Sub An_unreachable_database_opens_intro_which_saves_a_conn_txt_that_loads_the_login_list()
        Dim file As String = Application.StartupPath & "\conn.txt"
        ' The file's exact bytes are kept so that Finally can restore them unchanged.
        Dim good As Byte() = IO.File.ReadAllBytes(file)
        ' Takes a free port and releases it, so nothing listens there and connecting fails.
        ' Connect Timeout=1 keeps that failure short.
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim closed As Integer = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        IO.File.WriteAllText(file, Mod2.EncryptConnection("Data Source=127.0.0.1," & closed & ";Initial Catalog=welnerex;User ID=sa;Password=welnerex;Connect Timeout=1"), Text.Encoding.GetEncoding("windows-1256"))
        Dim port As String = New SqlClient.SqlConnectionStringBuilder(db.ConnectionString).DataSource.Split(","c)(1)
        Dim refused As String = Nothing
        ' The first save uses the unreachable connection and must be refused. The fields are then
        ' filled with the fixture's server and saved again.
        Ui.Handlers("intro") = Sub(f)
                                   Dim i As intro = CType(f, intro)
                                   ' Saving the unreachable connection that it opened with is refused.
                                   i.Button2.PerformClick()
                                   refused = i.lbl_msg.Text
                                   i.t_server.Text = "127.0.0.1"
                                   i.t_port.Text = port
                                   i.t_db.Text = "welnerex"
                                   i.t_user.Text = "sa"
                                   i.t_pass.Text = "welnerex"
                                   i.Button2.PerformClick()
                               End Sub
        Dim p As pass = welnerex.My.MyProject.Forms.pass
        Try
            ' Emptied first, so finding admin later proves that lood filled the list again through
            ' the connection intro saved.
            p.uname.Items.Clear()
            p.lood()
            Ui.Pump(500)
            Assert.StartsWith("تعذر الاتصال بقاعدة البيانات", refused)
            ' Decrypts the file intro wrote to confirm that it now points at the fixture's server
            ' and catalog.
            Dim b As New SqlClient.SqlConnectionStringBuilder(Mod2.DecryptConnection(IO.File.ReadAllText(file, Text.Encoding.GetEncoding("windows-1256"))))
            Assert.Equal("127.0.0.1," & port, b.DataSource)
            Assert.Equal("welnerex", b.InitialCatalog)
            Assert.True(p.Visible)
            Assert.Contains("admin", p.uname.Items.Cast(Of Object)().Select(Function(x) x.ToString()))
        Finally
            Ui.Handlers.Remove("intro")
            ' Restores the original file and the shared connection, because intro may have changed
            ' both.
            IO.File.WriteAllBytes(file, good)
            mod_main.Conn.ConnectionString = db.ConnectionString
        End Try
    End Sub
End Class
