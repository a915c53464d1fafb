Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports DevExpress.XtraReports.UI
Imports welnerex

''' <summary>Jobs 17, 20 and 22: the daily movement, the tax analysis and VAT return, the subscription alerts.</summary>
<Collection("db")>
Public Class ReportsMenuTests
    ''' <summary>
    ''' The shared fixture. All rows added here are removed again by CleanUp.
    ''' </summary>
    Private ReadOnly db As Db
    ''' <summary>
    ''' The test box. A second box named with this name plus " 2" is used to check that only this
    ''' exact name is counted.
    ''' </summary>
    Private Const Box As String = "صندوق الحركة اليومية"
    Private Const Customer As String = "مشترك التنبيهات"

    Public Sub New(db As Db)
        Me.db = db
        ' The program's one UI thread runs in the culture pass_Load sets; a test may run on another thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ar-BH")
    End Sub

    Private Shared ReadOnly Property Main As g_mainform
        Get
            Return welnerex.My.MyProject.Forms.g_mainform
        End Get
    End Property

    ''' <summary>
    ''' The one printed value of the named report field, as a Decimal. Single throws if that field
    ''' printed no value or several.
    ''' </summary>
    Private Shared Function One(r As XtraReport, name As String) As Decimal
        Return CDec(ReportsTests.Printed(r, name).Single())
    End Function

    ''' <summary>An invoice header in f_sale, re_sale, f_purch or f_re_purch.</summary>
    Private Sub Invoice(table As String, ky As String, d As Date, code As String, safi As Decimal, tax As Decimal, paid As Decimal, branch As Integer, Optional ex As Integer = 1, Optional box As String = "الصندوق الرئيسي")
        ' Writes a header with totals derived from the arguments: fs_safi_a = safi + tax and
        ' fs_baki = safi + tax - paid. With 200, 30 and 230 that gives 230 and 0. Every header
        ' gets fs_code 96001 and year 2026, which is why the test dates lie in 2026.
        db.Exec("INSERT INTO " & table & " (id_ky, fs_code, fs_date, ac_code, ac_name, fs_total, fs_safi, f_tax, fs_safi_a, fs_madfo, fs_baki, ex_nom, box_name, stor_name, branch_id, yr) " &
                "VALUES (@ky, 96001, @d, @c, @c, @s, @s, @t, @s + @t, @p, @s + @t - @p, @ex, @box, N'المخزن الرئيسي', @b, 2026)",
                "@ky", ky, "@d", d, "@c", code, "@s", safi, "@t", tax, "@p", paid, "@ex", ex, "@box", box, "@b", branch)
    End Sub

    ''' <summary>
    ''' Test rows are recognised by account codes starting with 096, keys starting with R9- and
    ''' branches 10 and 11. The screens are closed so that the next test opens fresh ones, and the
    ''' SMS settings of branch 1 are cleared.
    ''' </summary>
    Private Sub CleanUp()
        For Each t In {"acounts", "sub_acounts", "f_sale", "re_sale", "f_purch", "f_re_purch", "kabd", "sarf"}
            db.Exec("DELETE FROM " & t & " WHERE ac_code LIKE '096%'")
        Next
        db.Exec("DELETE FROM sf_sale WHERE id_ky LIKE 'R9-%'")
        db.Exec("DELETE FROM sub_re_sale WHERE id_ky LIKE 'R9-%'")
        db.Exec("DELETE FROM notes WHERE id_ky LIKE 'R9-%'")
        db.Exec("DELETE FROM Branche_props WHERE branch_id IN (10, 11)")
        ' ToList copies the list first, because closing forms changes Application.OpenForms while
        ' it would otherwise be read.
        For Each x In Application.OpenForms.Cast(Of Form)().Where(Function(o) TypeOf o Is day_movment OrElse TypeOf o Is all_tax OrElse TypeOf o Is All_Attention OrElse TypeOf o Is Eshtrak OrElse TypeOf o Is wared OrElse TypeOf o Is sendsms).ToList()
            x.Close()
        Next
        db.Exec("UPDATE Branche_props SET SMS_Geat = NULL, SMS_UName = NULL, SMS_Password = NULL, SMS_Sender = NULL WHERE branch_id = 1")
    End Sub

    <Fact>
    Public Sub Daily_movement_gives_the_day_figures_and_prints_them()
        Dim day As New Date(2026, 4, 14)
        Try
            ' The test box's account, with an opening debit of 1000 added on the next line. That
            ' is the opening balance the box check expects.
            db.Exec("INSERT INTO acounts (ac_kind, ac_code, ac_name, AccID, ac_r_date, Branch_Id) VALUES (N'صندوق', '09600', @n, '09600', '2026-01-01', 1)", "@n", Box)
            db.Exec("INSERT INTO sub_acounts (ac_code, ac_maden, ac_dayen, ac_r_date, yr, branch_id) VALUES ('09600', 1000, 0, '2026-01-01', 2026, 1)")
            ' A 200 sale with 30 tax, fully paid into the box. Its item line's sf_reph of 50 is
            ' the value expected in rep_sale.
            Invoice("f_sale", "R9-D1", day, "09601", 200, 30, 230, 1, box:=Box)
            db.Exec("INSERT INTO sf_sale (id_ky, sf_k_name, sf_count, sf_reph) VALUES ('R9-D1', N'صنف', 1, 50)")
            Invoice("re_sale", "R9-D2", day, "09601", 40, 6, 46, 1, box:=Box)
            db.Exec("INSERT INTO sub_re_sale (id_ky, sf_k_name, sf_count, sf_reph) VALUES ('R9-D2', N'صنف', 1, 10)")
            Invoice("f_purch", "R9-D3", day, "09602", 100, 15, 115, 1, box:=Box)
            db.Exec("INSERT INTO kabd (id_ky, s_code, s_date, ac_code, ac_name, box_name, amount0, branch_id, yr) VALUES ('R9-D4', 96001, @d, '09601', N'عميل', @box, 70, 1, 2026)", "@d", day, "@box", Box)
            db.Exec("INSERT INTO sarf (id_ky, s_code, s_date, ac_code, ac_name, box_name, amount, s_kind, branch_id, yr) VALUES ('R9-D5', 96001, @d, '09602', N'مورد', @box, 25, N'مصروفات عمومية وإدارية', 1, 2026)", "@d", day, "@box", Box)
            ' The same day in other boxes does not count, nor in one whose name holds this box's name.
            Invoice("f_sale", "R9-D6", day, "09601", 999, 0, 999, 1)
            ' This box's name starts with the test box's name, so its 888 must stay out of every
            ' figure.
            Invoice("f_sale", "R9-D7", day, "09601", 888, 0, 888, 1, box:=Box & " 2")

            LoginTests.Login("admin", "123")
            Main.تقريرالحركةاليوميةToolStripMenuItem.PerformClick()
            Dim f = welnerex.My.MyProject.Forms.day_movment
            Assert.Contains(Box, f.box_name0.Items.Cast(Of Object).Select(Function(x) x.ToString()))
            f.box_name0.Text = Box
            f.date_from.Text = day
            f.date_to.Text = day
            ' Button9 runs the query. Every figure below comes from this one click.
            f.Button9.PerformClick()

            Assert.Equal({1D, 200D, 230D, 0D}, {CDec(f.a1.Text), CDec(f.a2.Text), CDec(f.a3.Text), CDec(f.a4.Text)})
            Assert.Equal({1D, 40D, 46D}, {CDec(f.b1.Text), CDec(f.b2.Text), CDec(f.b3.Text)})
            Assert.Equal({1D, 100D, 115D}, {CDec(f.c1.Text), CDec(f.c2.Text), CDec(f.c3.Text)})
            Assert.Equal({1D, 70D, 1D, 25D}, {CDec(f.g1.Text), CDec(f.g2.Text), CDec(f.f1.Text), CDec(f.f2.Text)})
            ' tax_safi 9 = 30 on the sale - 6 on its return - 15 on the purchase.
            Assert.Equal({30D, 6D, 15D, 9D}, {CDec(f.tax1.Text), CDec(f.tax2.Text), CDec(f.tax3.Text), CDec(f.tax_safi.Text)})
            ' Box: opening 1000, sale +230, return -46, purchase -115, receipt +70, payment -25.
            Assert.Equal({1000D, 230D, -46D, -115D, 70D, -25D}, {CDec(f.box1.Text), CDec(f.box2.Text), CDec(f.box3.Text), CDec(f.box4.Text), CDec(f.box6.Text), CDec(f.box7.Text)})
            ' 1000 + 230 - 46 - 115 + 70 - 25 = 1114, shown with two decimals.
            Assert.Equal("1114.00", f.box8.Text)
            ' rep_safi 15 = 50 (sale) - 10 (return) - 25 (mas).
            Assert.Equal({50D, 10D, 25D, 15D}, {CDec(f.rep_sale.Text), CDec(f.rep_re_sale.Text), CDec(f.mas.Text), CDec(f.rep_safi.Text)})

            ' OpenPreview runs the click and returns the report it opened. Printed then reads the
            ' values a named control printed.
            Dim r = ReportsTests.OpenPreview(Sub() f.Button6.PerformClick())
            Assert.Equal(200D, One(r, "a2"))
            Assert.Equal(9D, One(r, "tax_safi"))
            Assert.Equal("1114.00", ReportsTests.Printed(r, "box8").Single())
            Assert.Equal(Box, ReportsTests.Printed(r, "box_name").Single())
        Finally
            CleanUp()
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Daily_movement_opens_from_the_menu_on_today_without_a_message()
        LoginTests.Login("admin", "123")
        Try
            ' Cleared first, so an empty list proves that opening the entry showed no message.
            Ui.Said.Clear()
            Main.تقريرالحركةاليوميةToolStripMenuItem.PerformClick()
            Ui.Pump(500)
            Dim f = welnerex.My.MyProject.Forms.day_movment
            Assert.Empty(Ui.Said)
            ' With no dates chosen, both range boxes must hold today.
            Assert.Equal({Date.Today, Date.Today}, {CDate(f.date_from.Text), CDate(f.date_to.Text)})
        Finally
            CleanUp()
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Tax_list_and_both_prints_take_the_chosen_branch_only()
        Try
            ' Branches 10 and 11 are given rows so they exist. Their invoices, T7 and T8, must not
            ' count when branch 1 is chosen.
            db.Exec("INSERT INTO Branche_props (branch_id, Branche_copmpany_a) VALUES (10, N'فرع الضريبة 10')")
            db.Exec("INSERT INTO Branche_props (branch_id, Branche_copmpany_a) VALUES (11, N'فرع الضريبة 11')")
            Dim d As New Date(2026, 5, 12)
            Invoice("f_sale", "R9-T1", d, "09611", 1000, 150, 1150, 1)          ' k 1
            Invoice("f_sale", "R9-T2", d, "09611", 300, 0, 0, 1, ex:=3)         ' k 3, not collected
            Invoice("re_sale", "R9-T3", d, "09611", 200, 30, 230, 1)            ' k r1
            Invoice("f_purch", "R9-T4", d, "09612", 600, 90, 690, 1)            ' k p1
            Invoice("f_re_purch", "R9-T5", d, "09612", 100, 15, 115, 1)         ' k 16
            db.Exec("INSERT INTO sarf (id_ky, s_code, s_date, ac_code, ac_name, box_name, amount, s_tax, branch_id, yr) VALUES ('R9-T6', 96001, @d, '09612', N'مورد', N'الصندوق الرئيسي', 115, 15, 1, 2026)", "@d", d)
            Invoice("f_sale", "R9-T7", d, "09611", 5000, 750, 5750, 10)
            Invoice("re_sale", "R9-T8", d, "09611", 700, 105, 805, 11)
            ' Dated in June, outside the May range chosen below.
            Invoice("f_sale", "R9-T9", New Date(2026, 6, 1), "09611", 400, 60, 460, 1)

            LoginTests.Login("admin", "123")
            Main.تحليلالضريبةوالإقرارالضريبيToolStripMenuItem.PerformClick()
            Dim f = welnerex.My.MyProject.Forms.all_tax
            f.date_from.Text = New Date(2026, 5, 1)
            f.date_to.Text = New Date(2026, 5, 31)
            ' All six expected rows belong to 09611 or 09612, so this value must let both accounts
            ' through.
            f.ac_code0.Text = "0961"
            f.BrancheName0.Text = "الفرع الرئيسي"
            ' OnLeave is raised so that the form handles the branch name as it does when a person
            ' leaves the box.
            Ui.Raise(f.BrancheName0, "OnLeave")
            f.Button9.PerformClick()

            ' The six May rows of branch 1 are T1 to T6. T7, T8 and T9 are excluded by branch or
            ' date.
            Assert.Equal(6, f.ListView1.Items.Count)
            ' The 165 is 150 on the sale plus 15 on the purchase return. The 135 is 30 on the sale
            ' return + 90 on the purchase + 15 on the payment. The difference is 30.
            Assert.Equal({165D, 135D, 30D}, {CDec(f.total_dayen.Text), CDec(f.total_maden.Text), CDec(f.total_safi.Text)})
            Dim ret = f.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text.Trim() = "مرتجع البيع")
            Assert.Equal(30D, CDec(ret.SubItems(11).Text))

            Dim r = ReportsTests.OpenPreview(Sub() f.Button6.PerformClick())
            Assert.Equal(6, ReportsTests.Printed(r, "f_kind").Count)
            Assert.Equal({165D, 135D}, {One(r, "t_tax_dayen"), One(r, "t_tax_maden")})
            Assert.Contains("المبيعات الخاضعة للنسبة صفر", ReportsTests.Printed(r, "ex"))

            r = ReportsTests.OpenPreview(Sub() f.Button7.PerformClick())
            ' a06 1300 = 1000 + 300 zero-rated; a07 200 is the sale return; t01 120 = 150 - 30.
            Assert.Equal({1000D, 300D, 1300D, 200D, 120D}, {One(r, "a01"), One(r, "a03"), One(r, "a06"), One(r, "a07"), One(r, "t01")})
            ' mr1_1 100 is the payment's 115 less its 15 tax. t03 75 = 90 - 15, and t06 90 = 75 +
            ' 15.
            Assert.Equal({600D, 100D, 75D, 100D, 15D, 90D}, {One(r, "b01"), One(r, "b07"), One(r, "t03"), One(r, "mr1_1"), One(r, "mr1_3"), One(r, "t06")})
            ' t07 30 = t01 120 - t06 90, matching total_safi in the list.
            Assert.Equal(30D, One(r, "t07"))

            ' Only what was not collected: the zero-rated sale paid nothing.
            f.tah.Text = "غير محصلة"
            f.Button9.PerformClick()
            ' Only T2 has paid 0, so it is the one row left.
            Assert.Equal({"المبيعات الخاضعة للنسبة صفر"}, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text))

            ' No document kind chosen: the list and the return are refused with the code's message.
            For i = 0 To f.List1.Items.Count - 1
                ' Unchecking every document kind must make both the list and the return refuse to
                ' run.
                f.List1.SetItemChecked(i, False)
            Next
            f.Button7.PerformClick()
            Ui.Pump()
            ' The refused return must not open a preview.
            Assert.Empty(Application.OpenForms.OfType(Of ReportPreviewForm)())
            Assert.Equal("msgbox_f: يجب اختيار فئة سندات واحده على الأقل لعرض التقرير", Ui.Last())
            ' Cleared so that the next check reads Button9's own message rather than the one from
            ' Button7.
            Ui.Said.Clear()
            f.Button9.PerformClick()
            Assert.Equal("msgbox_f: يجب اختيار فئة سندات واحده على الأقل لعرض التقرير", Ui.Last())
            ' An invalid date is refused when the box is left.
            f.date_to.Text = "45/13/2026"
            ' The date is only checked when the box is left, so OnLeave is raised for it.
            Ui.Raise(f.date_to, "OnLeave")
            Ui.Pump()
            Assert.EndsWith("تاريخ غير صالح", Ui.Last())
        Finally
            CleanUp()
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Alerts_list_stop_notes_print_and_sms()
        Dim port As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        ' The gateway appends each request it receives to this file. The test reads it to see what
        ' was sent.
        Dim log As String = Path.Combine(db.Data, "sms.log")
        Dim dll As String = Directory.GetFiles(Path.Combine(Db.Repo, "stubs", "smsgateway", "bin"), "smsgateway.dll", SearchOption.AllDirectories)(0)
        ' Started like the database server in Db: a free port is picked and released, then passed
        ' to the gateway together with the log path.
        Dim gateway = Process.Start(New ProcessStartInfo("dotnet", """" & dll & """ " & port & " """ & log & """") With {.UseShellExecute = False})
        ' Waits up to about 10 seconds, 100 tries 100 ms apart, for the gateway to accept
        ' connections.
        For i = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Dim t = Date.Today
        Try
            ' Points branch 1's SMS settings at the local gateway's /send path with known
            ' credentials. CleanUp clears them again.
            db.Exec("UPDATE Branche_props SET SMS_Geat = @g, SMS_UName = 'u1', SMS_Password = 'p1', SMS_Sender = 'SHOP' WHERE branch_id = 1", "@g", "http://127.0.0.1:" & port & "/send")
            db.Exec("INSERT INTO acounts (ac_kind, ac_code, ac_name, AccID, ac_r_date, Branch_Id, ac_mobil, CustomerID) VALUES (N'عميل', '09621', @n, '09621', '2026-01-01', 1, '0599000961', 'R9ID')", "@n", Customer)
            db.Exec("INSERT INTO f_sale (id_ky, fs_code, fs_date, ac_code, ac_name, branch_id, yr) VALUES ('R9-S1', 96021, @d, '09621', @n, 1, 2026)", "@d", t.AddDays(-20), "@n", Customer)
            ' One statement is used for four lines, which differ only in item name, alert flag and
            ' date range.
            Dim line = "INSERT INTO sf_sale (id_ky, fs_code, sf_k_name, sf_total, wasf, SubscriptionAttention, SubscriptionDateFrom, SubscriptionDateTo, SubscriptionAttentionAmount) VALUES ('R9-S1', 96021, @k, 100, N'ملاحظة', @a, @f, @t, 90)"
            ' Monthly: started 20 days ago, ends in 10 days, alert on, so it is expected in the
            ' list.
            db.Exec(line, "@k", "اشتراك شهري", "@a", True, "@f", t.AddDays(-20), "@t", t.AddDays(10))
            ' Yearly: ended 5 days ago, alert on, so it is expected with -5.
            db.Exec(line, "@k", "اشتراك سنوي", "@a", True, "@f", t.AddDays(-370), "@t", t.AddDays(-5))
            ' The alert is off, so this line is expected to stay out of the list.
            db.Exec(line, "@k", "اشتراك موقوف", "@a", False, "@f", t.AddDays(-20), "@t", t.AddDays(3))
            ' Ends in 60 days, beyond the +30 window set below, and is expected to stay out of the
            ' list.
            db.Exec(line, "@k", "اشتراك بعيد", "@a", True, "@f", t, "@t", t.AddDays(60))

            LoginTests.Login("admin", "123")
            Main.تنبيهاتالاشتراكاتToolStripMenuItem.PerformClick()
            Dim f = Application.OpenForms.OfType(Of All_Attention)().Last()
            f.DateFrom.Text = t.AddDays(-30).ToString("dd/MM/yyyy")
            f.DateTo.Text = t.AddDays(30).ToString("dd/MM/yyyy")
            f.ac_mobil0.Text = "0599000961"
            ' The expected order, yearly (-5) before monthly (10), is checked with this setting in
            ' place.
            f.atoz.ImageIndex = 1
            f.Button9.PerformClick()
            Dim rows = f.ListView1.Items.Cast(Of ListViewItem).ToList()
            Assert.Equal({"اشتراك سنوي", "اشتراك شهري"}, rows.Select(Function(i) i.SubItems(6).Text))
            Assert.Equal({"مضى", "متبقى"}, rows.Select(Function(i) i.SubItems(9).Text))
            ' The days left: -5 for the yearly line, which has ended, and 10 for the monthly one.
            Assert.Equal({"-5", "10"}, rows.Select(Function(i) i.SubItems(10).Text))

            ' No subscription chosen.
            f.Button2.PerformClick()
            ' The message is compared exactly, including its trailing space.
            Assert.Equal("msgbox_f: يرجى اختيار ملف اشتراك لعرض معلوماته ", Ui.Last())
            Ui.Pump()
            f.Button3.PerformClick()
            Assert.Equal("msgbox_f: يرجى اختيار ملف اشتراك لعرض معلوماته ", Ui.Last())

            ' The print holds the rows.
            Dim r = ReportsTests.OpenPreview(Sub() f.Button6.PerformClick())
            Assert.Equal({"اشتراك سنوي", "اشتراك شهري"}, ReportsTests.Printed(r, "sf_k_name"))
            Assert.Equal({Customer, Customer}, ReportsTests.Printed(r, "ac_name"))
            Assert.Equal({"-5", "10"}, ReportsTests.Printed(r, "betdayes"))

            ' The monthly subscription: its details, then an SMS to its mobile.
            rows(1).Selected = True
            ' Pumps messages so the selection change is handled before the button reads it.
            Ui.Pump()
            f.Button2.PerformClick()
            Dim es = Application.OpenForms.OfType(Of Eshtrak)().Last()
            ' ToShortDateString uses the ar-BH culture set in the constructor.
            Assert.Equal(t.AddDays(-20).ToShortDateString(), es.SubscriptionDateFrom.Text)
            Assert.Equal(t.AddDays(10).ToShortDateString(), es.SubscriptionDateTo.Text)
            es.Button2.PerformClick()
            Dim sms = Application.OpenForms.OfType(Of sendsms)().Last()
            Assert.Equal("0599000961", sms.txtNumbers.Text)
            sms.txtMessage.Text = "اشتراكك ينتهي قريباً"
            sms.Button1.PerformClick()
            Assert.Contains("تم إرسال الرسالة بنجاح", Ui.Last())
            ' The log holds exactly one line: a single request went out. Its text is URL-decoded
            ' before the checks below.
            Dim sent = Uri.UnescapeDataString(File.ReadAllLines(log).Single())
            Assert.StartsWith("GET" & vbTab & "/send?", sent)
            Assert.Contains("numbers=0599000961", sent)
            Assert.Contains("message=اشتراكك ينتهي قريباً", sent)
            Assert.Contains("username=u1", sent)
            Assert.Contains("sender=SHOP", sent)

            ' Stop its alert: it leaves the list.
            Ui.Answer3 = DialogResult.Yes
            ' Answer3 = Yes answers the stop confirmation.
            es.Button4.PerformClick()
            ' Reset to No at once, so later prompts are not confirmed automatically.
            Ui.Answer3 = DialogResult.No
            Assert.Contains("تم إيقاف التنبيه", Ui.Last())
            ' The monthly line's alert flag must now be stored as false.
            Assert.Equal(False, db.Scalar("SELECT SubscriptionAttention FROM sf_sale WHERE id_ky = 'R9-S1' AND sf_k_name = N'اشتراك شهري'"))
            f.Button9.PerformClick()
            Assert.Equal({"اشتراك سنوي"}, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(6).Text))

            ' A note on the yearly one, added through wared and edited through w_note.
            f.ListView1.Items(0).Selected = True
            ' Pumps so the yearly row's selection is handled before Button3 reads it.
            Ui.Pump()
            ' Runs when wared's note button opens w_note. It types the note and saves it.
            Ui.Handlers("w_note") = Sub(w)
                                        CType(w, w_note).nots.Text = "اتصلنا بالمشترك"
                                        CType(w, w_note).Button1.PerformClick()
                                    End Sub
            f.Button3.PerformClick()
            Dim wr = Application.OpenForms.OfType(Of wared)().Last()
            wr.BtnNote.PerformClick()
            Ui.Handlers.Remove("w_note")
            Assert.Equal({"اتصلنا بالمشترك"}, wr.ListView2.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(3).Text))
            ' A note form opened directly in edit mode. n_oto takes the first column of the note
            ' just added, so saving changes that note rather than adding another.
            Dim n As New w_note
            n.hala.Text = "edit"
            n.tbl_kind.Text = "wared"
            n.id_ky.Text = "R9-S1"
            n.n_oto = wr.ListView2.Items(0).SubItems(0).Text
            n.n_datetime.Text = Date.Now
            Ui.Handlers("w_note") = Sub(w)
                                        CType(w, w_note).nots.Text = "سيجدد الأسبوع القادم"
                                        CType(w, w_note).Button1.PerformClick()
                                    End Sub
            n.ShowDialog()
            Ui.Handlers.Remove("w_note")
            Assert.Contains("تم التعديل على الملاحظة بنجاح", Ui.Last())
            ' After SimpleButton4 the list is expected to show the edited text in place of the
            ' first one.
            wr.SimpleButton4.PerformClick()
            Assert.Equal({"سيجدد الأسبوع القادم"}, wr.ListView2.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(3).Text))
            ' Exactly one note row: the edit replaced the note rather than adding a second.
            Assert.Equal(1, db.Scalar("SELECT COUNT(*) FROM notes WHERE id_ky = 'R9-S1' AND tbl_kind = 'wared'"))

            ' An invalid range: the list stays empty and the code's error shows.
            f.DateFrom.Text = "45/13/2026"
            ' An impossible date must leave the list empty and show the program's error message.
            f.Button9.PerformClick()
            Assert.Empty(f.ListView1.Items)
            Assert.StartsWith("msgbox_f: حدث خطأ غير معروف", Ui.Last())
        Finally
            Try
                ' Killed in Finally whatever the outcome. The error is ignored if the gateway has
                ' already exited.
                gateway.Kill()
            Catch
            End Try
            CleanUp()
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub A_plain_user_is_refused_the_three_screens_and_sees_no_profit_figures()
        Try
            ' r9user is a plain user with no permission flags, plus one year, branch, box and
            ' store row each, so all three screens should refuse it.
            db.Exec("INSERT INTO users (User_ID, U_username, U_pasward, u_level, defult_box_name, Defult_BoxID, defult_Branch_Name, Defult_BranchID, Defult_Stor_Name, Defult_StorID) " &
                    "VALUES (961, 'r9user', '1', N'مستخدم', N'الصندوق الرئيسي', '1201', N'الفرع الرئيسي', 1, N'المخزن الرئيسي', 1)")
            db.Exec("INSERT INTO user_year (User_ID, U_username, yr) VALUES (961, 'r9user', @y)", "@y", Year(Date.Today))
            db.Exec("INSERT INTO UserBarnch (User_ID, U_username, BranchID, BarnchName) VALUES (961, 'r9user', 1, N'الفرع الرئيسي')")
            db.Exec("INSERT INTO UserBox (User_ID, U_username, BoxID, BoxName) VALUES (961, 'r9user', '1201', N'الصندوق الرئيسي')")
            db.Exec("INSERT INTO UserStor (User_ID, U_username, StorID, StorName) VALUES (961, 'r9user', 1, N'المخزن الرئيسي')")

            LoginTests.Login("r9user", "1")
            Dim refused = "msgbox_f: عفوا يا سيد : r9user  ليس لديك صلاحية"
            Main.تقريرالحركةاليوميةToolStripMenuItem.PerformClick()
            Assert.Equal(refused, Ui.Last())
            Ui.Pump()
            Main.تحليلالضريبةوالإقرارالضريبيToolStripMenuItem.PerformClick()
            Assert.Equal(refused, Ui.Last())
            Ui.Pump()
            ' The alerts screen is counted before and after the click, so an unchanged count shows
            ' that nothing opened.
            Dim alerts = Application.OpenForms.OfType(Of All_Attention)().Count()
            Main.تنبيهاتالاشتراكاتToolStripMenuItem.PerformClick()
            Assert.Equal(refused, Ui.Last())
            Ui.Pump()
            Assert.Equal(alerts, Application.OpenForms.OfType(Of All_Attention)().Count())

            ' With the daily report allowed but not the profit figures, those stay hidden.
            db.Exec("UPDATE users SET f01 = 1 WHERE U_username = 'r9user'")
            ' The main window is hidden and the user logs in again, so that the login reads the
            ' row now holding f01 = 1.
            Main.Hide()
            LoginTests.Login("r9user", "1")
            Main.تقريرالحركةاليوميةToolStripMenuItem.PerformClick()
            Dim f = welnerex.My.MyProject.Forms.day_movment
            Assert.True(f.Visible)
            Assert.False(f.rep_sale.Visible)
            Assert.False(f.rep_safi.Visible)
            f.Close()
        Finally
            ' Removes every row added for r9user, then logs admin back in so later tests start as
            ' admin.
            db.Exec("DELETE FROM users WHERE U_username = 'r9user'")
            For Each t In {"user_year", "UserBarnch", "UserBox", "UserStor"}
                db.Exec("DELETE FROM " & t & " WHERE U_username = 'r9user'")
            Next
            Ui.CloseAll()
            LoginTests.Login("admin", "123")
            Main.Hide()
        End Try
    End Sub
End Class
