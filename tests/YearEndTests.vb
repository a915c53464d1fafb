Imports System.IO
Imports welnerex

''' <summary>Job 21: the year-end closing wizard, from the main window's menu item.</summary>
<Collection("db")>
Public Class YearEndTests
    Private ReadOnly db As Db

    ''' <summary>
    ''' xUnit creates a new instance for each test, so this setup runs before every test; the count
    ''' check below keeps the ye_plain rows from being inserted twice into the shared database.
    ''' </summary>
    Public Sub New(db As Db)
        Me.db = db
        ' pass_Load sets the culture once on the program's one UI thread; tests may run on another thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ar-BH")
        ' A plain user without the wizard's permission (k01), in this year and in the year closed below.
        If CInt(db.Scalar("SELECT COUNT(*) FROM users WHERE U_username=N'ye_plain'")) = 0 Then
            ' User 735 gets the level text that the permission test later reads back from
            ' GlobalVariables.u_level, with branch 1 and store 1 as defaults.
            db.Exec("INSERT INTO users (User_ID, U_username, U_pasward, u_level, defult_box_name, Defult_BranchID, Defult_StorID) VALUES (735, N'ye_plain', N'1', N'مستخدم', N'الصندوق الرئيسي', 1, 1)")
            db.Exec("INSERT INTO UserBarnch (User_ID, U_username, BranchID, BarnchName) VALUES (735, N'ye_plain', 1, N'الفرع الرئيسي')")
            ' Years are the current year, so the login can pick it, and 2035, the year the closing
            ' test closes; afterwards that test expects this user to have 2036 and no longer 2035.
            db.Exec("INSERT INTO user_year (User_ID, U_username, yr) VALUES (735, N'ye_plain', @y), (735, N'ye_plain', 2035)", "@y", Year(Date.Today))
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing when the menu refuses to open the wizard, which the permission test relies
    ''' on.
    ''' </summary>
    Private Shared Function OpenWizard() As wizard01
        Dim g As g_mainform = welnerex.My.MyProject.Forms.g_mainform
        g.معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem.PerformClick()
        ' Pumping the message loop lets the wizard show, and lets Ui's timer record and close any
        ' refusal dialog, before OpenForms is searched.
        Ui.Pump()
        Return Application.OpenForms.OfType(Of wizard01)().FirstOrDefault()
    End Function

    ''' <summary>Presses the wizard's Next (or Finish) button.</summary>
    Private Shared Sub NextPage(w As wizard01)
        ' The Next or Finish button is found by its caption inside the wizard control's first
        ' FlowLayoutPanel; First throws if neither caption is present.
        Dim b As Button = w.WizardControl1.Controls.OfType(Of FlowLayoutPanel)().First().Controls.OfType(Of Button)() _
            .First(Function(x) x.Text = w.WizardControl1.NextText OrElse x.Text = w.WizardControl1.FinishText)
        b.PerformClick()
        ' The short pump lets the page change and any dialog it raises be answered before the test
        ' reads the next page.
        Ui.Pump(100)
    End Sub

    <Fact>
    Public Sub The_wizard_opens_on_its_welcome_text_with_the_database_named()
        LoginTests.Login("admin", "123")
        Dim w As wizard01 = OpenWizard()
        Try
            Assert.Same(w.WelcomeWizardPage1, w.WizardControl1.SelectedPage)
            Assert.Contains("معالج إغلاق السنة المالية", w.Label3.Text)
            Assert.Equal("welnerex", w.ComboBox1.Text)
        Finally
            ' Closing in Finally keeps a failed assertion from leaving the wizard open for later
            ' tests.
            w.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Closing_a_year_backs_up_and_carries_balances_stock_and_user_years()
        ' Three accounts of different kinds whose carried balances are checked at the end: ye01
        ' customer, ye02 supplier and ye03 box.
        db.Exec("INSERT INTO acounts (ac_kind, ac_code, ac_name, Branch_Id) VALUES (N'عميل', N'ye01', N'عميل الإقفال', 1), (N'مورد', N'ye02', N'مورد الإقفال', 1), (N'صندوق', N'ye03', N'صندوق الإقفال', 1)")
        db.Exec("INSERT INTO user_year (User_ID, U_username, yr) VALUES (1, N'admin', 2035)")
        db.Exec("INSERT INTO sub_acounts (ac_code, ac_maden, ac_r_date, yr, branch_id) VALUES (N'ye03', 1000, '2035-01-01', 2035, 1)")
        db.Exec("INSERT INTO kinds (k_code, k_name) VALUES (N'ye-k1', N'صنف الإقفال')")
        ' Opening stock in 2035 is 10 pieces with les_count 2.
        db.Exec("INSERT INTO kinds_frist_r (k_code, k_unit_nom, k_unit_name, stor_id, stor_name, first_count, les_count, yr, branch_id) VALUES (N'ye-k1', N'1', N'حبة', 1, N'المخزن الرئيسي', 10, 2, 2035, 1)")
        ' Customer: sale 700 (3 pieces), receipt 250 into the box. Supplier: purchase 400 (5 pieces), payment 100 from the box.
        db.Exec("INSERT INTO f_sale (id_ky, fs_code, fs_date, ac_code, ac_name, fs_safi_a, fs_baki, stor_id, stor_name, branch_id, yr) VALUES (N'ye-s1', 1, '2035-03-01', N'ye01', N'عميل الإقفال', 700, 700, 1, N'المخزن الرئيسي', 1, 2035)")
        db.Exec("INSERT INTO sf_sale (id_ky, fs_code, sf_k_code, sf_k_unit_nom, sf_k_unit_name, sf_count) VALUES (N'ye-s1', 1, N'ye-k1', N'1', N'حبة', 3)")
        db.Exec("INSERT INTO f_purch (id_ky, fs_code, fs_date, ac_code, ac_name, fs_safi_a, fs_baki, stor_id, stor_name, branch_id, yr) VALUES (N'ye-p1', 1, '2035-02-01', N'ye02', N'مورد الإقفال', 400, 400, 1, N'المخزن الرئيسي', 1, 2035)")
        db.Exec("INSERT INTO sub_purch (id_ky, fs_code, sf_k_code, sf_k_unit_nom, sf_k_unit_name, sf_count) VALUES (N'ye-p1', 1, N'ye-k1', N'1', N'حبة', 5)")
        db.Exec("INSERT INTO kabd (id_ky, s_code, s_date, ac_code, ac_name, box_name, amount0, branch_id, yr, lok) VALUES (N'ye-k1', 1, '2035-04-01', N'ye01', N'عميل الإقفال', N'صندوق الإقفال', 250, 1, 2035, 1)")
        db.Exec("INSERT INTO sarf (id_ky, s_code, s_date, ac_code, ac_name, box_name, amount, branch_id, yr, lok) VALUES (N'ye-r1', 1, '2035-04-02', N'ye02', N'مورد الإقفال', N'صندوق الإقفال', 100, 1, 2035, 1)")
        ' A fresh, uniquely named folder, so the single-file check after the backup sees only this
        ' run's file.
        Dim bak As String = Path.Combine(Path.GetTempPath(), "ye-bak-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(bak)
        ' The backup folder setting is saved here and restored in Finally.
        Dim oldBak As Object = db.Scalar("SELECT General_bak FROM GeneralProps")
        db.Exec("UPDATE GeneralProps SET General_bak=@p", "@p", bak)
        Try
            LoginTests.Login("admin", "123")
            Dim w As wizard01 = OpenWizard()
            Assert.NotNull(w)
            NextPage(w)
            Assert.Same(w.WizardPage1, w.WizardControl1.SelectedPage)
            ' Button1 writes the backup into the folder named in General_bak; exactly one
            ' welnerex_*.bak file is expected.
            w.Button1.PerformClick()
            Assert.Single(Directory.GetFiles(bak, "welnerex_*.bak"))
            NextPage(w)
            w.p_year.Text = "2035"
            ' Leaving the year box fills the new year as the closing year plus one: 2035 gives
            ' 2036.
            Ui.Raise(w.p_year, "OnLeave")
            Assert.Equal("2036", w.n_year.Text)
            NextPage(w)
            NextPage(w)
            ' For the 2035 data nothing holds the intermediate pages, so three presses reach
            ' WizardPage5.
            NextPage(w)
            Assert.Same(w.WizardPage5, w.WizardControl1.SelectedPage)
            For Each t As CheckBox In {w.t1, w.t2, w.t3, w.t4, w.t5}
                t.Checked = True
            Next
            NextPage(w)
            ' The last press runs the closing; its completion message is captured by Ui's timer,
            ' and the wizard is then hidden.
            NextPage(w)
            Assert.Contains("تم الإنتهاء من الإقفال", Ui.Last())
            Assert.False(w.Visible)
        Finally
            ' Every wizard is closed, not just w, so none survives a failure partway through.
            For Each f As wizard01 In Application.OpenForms.OfType(Of wizard01)().ToList()
                f.Close()
            Next
            db.Exec("UPDATE GeneralProps SET General_bak=@p", "@p", oldBak)
            Directory.Delete(bak, True)
            welnerex.My.MyProject.Forms.g_mainform.Hide()
        End Try
        ' Checked after Finally, once settings and forms are restored. Customer: sale 700 minus
        ' receipt 250 gives 450 debit.
        Assert.Equal(450D, CDec(db.Scalar("SELECT ac_maden - ac_dayen FROM sub_acounts WHERE ac_code=N'ye01' AND yr=2036 AND branch_id=1")))
        ' Supplier: payment 100 minus purchase 400 gives -300.
        Assert.Equal(-300D, CDec(db.Scalar("SELECT ac_maden - ac_dayen FROM sub_acounts WHERE ac_code=N'ye02' AND yr=2036 AND branch_id=1")))
        ' Box: opening 1000 plus receipt 250 minus payment 100 gives 1150.
        Assert.Equal(1150D, CDec(db.Scalar("SELECT ac_maden - ac_dayen FROM sub_acounts WHERE ac_code=N'ye03' AND yr=2036 AND branch_id=1")))
        ' The carried balance is dated the first day of the new year.
        Assert.Equal(New Date(2036, 1, 1), CDate(db.Scalar("SELECT ac_r_date FROM sub_acounts WHERE ac_code=N'ye01' AND yr=2036")))
        ' Stock: opening 10 plus purchased 5 minus sold 3 gives 12, while les_count carries over
        ' unchanged as 2.
        Assert.Equal(12D, CDec(db.Scalar("SELECT first_count FROM kinds_frist_r WHERE k_code=N'ye-k1' AND yr=2036 AND stor_id=1 AND branch_id=1")))
        Assert.Equal(2D, CDec(db.Scalar("SELECT les_count FROM kinds_frist_r WHERE k_code=N'ye-k1' AND yr=2036")))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM user_year WHERE User_ID=735 AND U_username=N'ye_plain' AND yr=2036")))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM user_year WHERE User_ID=1 AND U_username=N'admin' AND yr=2036")))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM user_year WHERE U_username=N'ye_plain' AND yr=2035")))
        ' Admin keeps 2035, while ye_plain loses it, as asserted just above.
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM user_year WHERE U_username=N'admin' AND yr=2035")))
    End Sub

    <Fact>
    Public Sub Unprocessed_consignment_and_unposted_vouchers_hold_the_wizard_until_skipped()
        ' Year 2037 gets a tasref row and a kabd row without lok, the held items this test expects
        ' to stop the wizard.
        db.Exec("INSERT INTO tasref (id_ky, k_code, tas_count, tas_des, branch_id, yr) VALUES (N'ye-t1', N'ye-k1', 1, N'no', 1, 2037)")
        db.Exec("INSERT INTO kabd (id_ky, s_code, s_date, ac_code, box_name, amount0, branch_id, yr) VALUES (N'ye-k2', 2, '2037-05-01', N'ye01', N'الصندوق الرئيسي', 50, 1, 2037)")
        LoginTests.Login("admin", "123")
        Dim w As wizard01 = OpenWizard()
        Try
            NextPage(w)
            NextPage(w)
            w.p_year.Text = "2037"
            Ui.Raise(w.p_year, "OnLeave")
            NextPage(w)
            Assert.Equal("1", w.coo2.Text)
            NextPage(w)
            ' With those rows present, Next does not get past WizardPage4 until skip1 is ticked.
            Assert.Same(w.WizardPage4, w.WizardControl1.SelectedPage)
            w.skip1.Checked = True
            NextPage(w)
            Assert.Equal("1", w.coo.Text)
            NextPage(w)
            ' The same holds at WizardPage2 until skip2 is ticked; after that, WizardPage5 is
            ' reached.
            Assert.Same(w.WizardPage2, w.WizardControl1.SelectedPage)
            w.skip2.Checked = True
            NextPage(w)
            Assert.Same(w.WizardPage5, w.WizardControl1.SelectedPage)
        Finally
            w.Close()
            welnerex.My.MyProject.Forms.g_mainform.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Menu_refuses_a_trial_connection_and_a_plain_user_without_permission()
        Dim connTxt As String = Application.StartupPath & "\conn.txt"
        ' The connection file's exact bytes are kept so Finally can restore them whatever is
        ' written below.
        Dim saved As Byte() = File.ReadAllBytes(connTxt)
        LoginTests.Login("admin", "123")
        Try
            ' The connection string with this application name is encrypted and written in the
            ' windows-1256 encoding; the menu then refuses and shows its trial message instead of
            ' the wizard.
            File.WriteAllText(connTxt, Mod2.EncryptConnection(db.ConnectionString & ";Application Name=SQL5056"), Text.Encoding.GetEncoding("windows-1256"))
            Assert.Null(OpenWizard())
            Assert.Contains("بعض الخصائص معطله في النسخة التجريبية", Ui.Last())
        Finally
            File.WriteAllBytes(connTxt, saved)
            welnerex.My.MyProject.Forms.g_mainform.Hide()
        End Try
        ' ye_plain lacks the wizard permission, so the menu shows a permission message and opens
        ' nothing.
        LoginTests.Login("ye_plain", "1")
        Try
            Assert.Equal("مستخدم", GlobalVariables.u_level)
            Assert.Null(OpenWizard())
            Assert.Contains("ليس لديك صلاحية", Ui.Last())
        Finally
            welnerex.My.MyProject.Forms.g_mainform.Hide()
        End Try
    End Sub
End Class
