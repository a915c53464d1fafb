Imports welnerex
Imports DevExpress.XtraReports.UI

''' <summary>
''' Jobs 9 and 10: customers, suppliers and sales reps (all_acounts, the account card acounts, the list print
''' ac_list) and the account statements (kashf_h with the picker acount_in, kashf, kashf_d).
''' </summary>
<Collection("db")>
Public Class AccountsTests
    ''' <summary>
    ''' Collection fixture that xUnit passes to the constructor. Every test here uses it to seed
    ''' rows, read them back and remove them.
    ''' </summary>
    Private ReadOnly db As Db
    ''' <summary>
    ''' Taken once per test instance. It supplies the yr column of seeded rows and the year part of
    ''' the "dd/MM/" &amp; yr date strings typed into the statement screen.
    ''' </summary>
    Private ReadOnly yr As Integer = Year(Date.Today)

    Public Sub New(db As Db)
        Me.db = db
        ' pass_Load sets the culture once on the program's one UI thread; tests may run on another thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ar-BH")
    End Sub

    ''' <summary>
    ''' Default instance from My.Forms. Each read returns the same main form while it is alive, so
    ''' menu items are clicked on the form the login opened.
    ''' </summary>
    Private Shared ReadOnly Property Main As g_mainform
        Get
            Return welnerex.My.MyProject.Forms.g_mainform
        End Get
    End Property

    ''' <summary>Opens the customers/suppliers window from the main menu.</summary>
    Private Shared Function OpenAccounts() As all_acounts
        ' The window appears through the main menu rather than by constructing it, so the menu's
        ' own opening code runs.
        Main.الحساباتToolStripMenuItem.PerformClick()
        Ui.Pump()
        ' Last() picks the newest instance if an earlier accounts window is still open, and it
        ' throws if the menu opened none.
        Return Application.OpenForms.OfType(Of all_acounts)().Last()
    End Function

    ''' <summary>Answers the account card: fills it through fill, saves, and leaves with تراجع if it stayed open.</summary>
    Private Shared Sub OnCard(fill As Action(Of acounts))
        ' Registering under "acounts" again replaces the lambda an earlier OnCard call stored.
        ' Each button press in a test therefore answers the card with its own fill.
        Ui.Handlers("acounts") = Sub(f)
                                     Dim c = CType(f, acounts)
                                     fill(c)
                                     c.Button3.PerformClick()
                                     ' After a refused save (empty or repeated name) the card is
                                     ' still visible. The second button is pressed then, so the
                                     ' next step does not find a card left open.
                                     If c.Visible Then c.Button2.PerformClick()
                                 End Sub
    End Sub

    ''' <summary>Answers the picker: searches the name, selects the row of that code, types a letter in the list (the
    ''' picker stays open) and presses Enter.</summary>
    Private Shared Sub PickAccount(code As String, name As String)
        Ui.Handlers("acount_in") = Sub(f)
                                       Dim p = CType(f, acount_in)
                                       p.s1.Text = name
                                       ' The row is matched on the third column (the code) rather
                                       ' than on the name. A name search may list several
                                       ' accounts, and only the row with the expected code must be
                                       ' chosen.
                                       Dim it = p.ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(x) x.SubItems(2).Text = code)
                                       If it Is Nothing Then
                                           ' When no row matches, as with the empty code in the
                                           ' refusal test, the picker is closed without a choice.
                                           ' The statement screen then keeps an empty account.
                                           p.Close()
                                       Else
                                           it.Selected = True
                                           Dim closing As Boolean = False
                                           ' The flag records whether the typed letter already
                                           ' closed the picker. In that case Enter is not sent to
                                           ' a form that is closing.
                                           AddHandler p.FormClosing, Sub() closing = True
                                           Ui.Raise(p.ListView1, "OnKeyPress", New KeyPressEventArgs("a"c))
                                           If Not closing Then Ui.Raise(p.ListView1, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                                       End If
                                   End Sub
    End Sub

    ''' <summary>The preview opened last; its report's pages are read, then every preview is closed.</summary>
    Private Shared Function TakePreview() As XtraReport
        Ui.Pump()
        Dim pf = Application.OpenForms.OfType(Of ReportPreviewForm)().LastOrDefault()
        Assert.NotNull(pf)
        ' The report is taken before its window closes. Closing every preview means the next
        ' TakePreview's LastOrDefault can only find a preview opened after this call.
        Dim r = pf.Report
        For Each x In Application.OpenForms.OfType(Of ReportPreviewForm)().ToList()
            x.Close()
        Next
        Return r
    End Function

    Private Shared Function Num(s As String) As Decimal
        ' Thousands separators are removed first because Val stops at a comma, so "1,200.00" gives
        ' 1200 instead of 1. Val reads a period as the decimal point whatever the culture.
        Return CDec(Val(s.Replace(",", "")))
    End Function

    <Fact>
    Public Sub Account_is_added_edited_listed_printed_and_deleted_through_its_card()
        LoginTests.Login("admin", "123")
        Dim name As String = "عميل اختبار الحسابات"
        Try
            Dim f = OpenAccounts()
            Assert.Equal("عميل", f.reng.Text)
            ' The expected code is the kind's largest code plus one. On an empty table, Scalar's
            ' null gives "" and Val gives 0, so the 1100 base is used and the first card shows
            ' 1101.
            Dim expected As Integer = Val(db.Scalar("SELECT max(ac_code) FROM acounts WHERE ac_kind=N'عميل'").ToString)
            If expected = 0 Then expected = 1100
            expected += 1

            ' New: the card opens with the next code of the kind; name, mobile, group and opening balance are saved.
            Dim code As String = ""
            OnCard(Sub(c)
                       code = c.ac_code.Text
                       c.ac_name.Text = name
                       c.ac_grop.Text = "تجزئة"
                       c.ac_mobil.Text = "0500000001"
                       c.sms_mobile.Text = "0500000002"
                       c.ac_maden.Text = "500"
                   End Sub)
            ' The first button opens the card. The OnCard lambda fills and saves it, capturing the
            ' code the card proposed.
            f.Button1.PerformClick()
            Assert.Equal(CStr(expected), code)
            Assert.Contains("تم الحفظ", Ui.Last())
            Assert.Equal("عميل", db.Scalar("SELECT ac_kind FROM acounts WHERE ac_name=@n", "@n", name))
            Assert.Equal(code, db.Scalar("SELECT ac_code FROM acounts WHERE ac_name=@n", "@n", name))
            ' The opening balance lands in sub_acounts for branch 1 and the current year, not in
            ' acounts itself.
            Assert.Equal(500D, CDec(db.Scalar("SELECT ac_maden FROM sub_acounts WHERE ac_code=@c AND branch_id=1 AND yr=@y", "@c", code, "@y", yr)))

            ' Listed: the name search shows it; edit changes the group and the opening balance (no second row).
            f.s1.Text = "اختبار الحسابات"
            ' Typing into s1 filters the list, and this test's name is unique, so exactly one row
            ' is expected.
            Assert.Equal(1, f.ListView1.Items.Count)
            Assert.Equal(code, f.ListView1.Items(0).SubItems(2).Text)
            f.ListView1.Items(0).Selected = True
            Dim shown As String = ""
            OnCard(Sub(c)
                       ' The loaded name and balance are captured before they are overwritten. Val
                       ' turns a formatted "500.00" into 500, which is what the assertion expects.
                       shown = c.ac_name.Text & "|" & Val(c.ac_maden.Text)
                       c.ac_grop.Text = "جملة"
                       c.ac_maden.Text = "700"
                   End Sub)
            f.Button2.PerformClick()
            Assert.Equal(name & "|500", shown)
            Assert.Contains("تم التعديل", Ui.Last())
            ' The fifth column shows the group, and the list is expected to show the new group
            ' once the edit is saved.
            Assert.Equal("جملة", f.ListView1.Items(0).SubItems(4).Text)
            Assert.Equal(700D, CDec(db.Scalar("SELECT sum(ac_maden) FROM sub_acounts WHERE ac_code=@c", "@c", code)))
            ' A sum of 700 together with a count of 1 shows the edit changed the existing balance
            ' row in place. An added row would give a count of 2 and a sum of 1200.
            Assert.Equal(1, db.Scalar("SELECT count(*) FROM sub_acounts WHERE ac_code=@c", "@c", code))

            ' Printed: the list's print holds the account.
            f.Button4.PerformClick()
            Dim r = TakePreview()
            ' Each array holds one element, so the print shows exactly this one account, which is
            ' the only one the search left in the list.
            Assert.Equal({name}, r.PrintedTexts("ac_name"))
            Assert.Equal({code}, r.PrintedTexts("ac_code"))
            Assert.Equal({"جملة"}, r.PrintedTexts("ac_grop"))
            Assert.Equal({"0500000002"}, r.PrintedTexts("sms_mobile"))

            ' Deleted after the question, with its opening balance.
            f.ListView1.Items(0).Selected = True
            ' Answers the delete question with Yes. The Finally block sets it back to No so later
            ' tests are not answered Yes by default.
            Ui.Answer3 = DialogResult.Yes
            f.Button3.PerformClick()
            Assert.Contains("تم حذف الحساب", Ui.Last())
            Assert.Equal(0, db.Scalar("SELECT count(*) FROM acounts WHERE ac_code=@c", "@c", code))
            Assert.Equal(0, db.Scalar("SELECT count(*) FROM sub_acounts WHERE ac_code=@c", "@c", code))
            Assert.Equal(0, f.ListView1.Items.Count)
            f.Close()
        Finally
            ' Runs on failure too. It resets the answer, drops the card lambda and closes windows,
            ' so one failing test leaves nothing for the next one.
            Ui.Answer3 = DialogResult.No
            Ui.Handlers.Remove("acounts")
            Ui.CloseAll()
            Main.Hide()
        End Try
    End Sub

    ''' <summary>A statement account of kind, code and name in branch 1, removed again by Cleanup.</summary>
    Private Sub AddAccount(kind As String, code As String, name As String)
        ' The code is reused as AccID and tot, and branch 1 is fixed. Cleanup can therefore find
        ' every seeded row by that code alone.
        db.Exec("INSERT INTO acounts (ac_kind,ac_code,ac_name,AccID,ac_grop,ParAcc,ParDes,Final,AccLevel,Acctype,Public_ac,tot,Branch_Id) VALUES (@k,@c,@n,@c,N'',N'',N'',1,5,2,1,@c,1)", "@k", kind, "@c", code, "@n", name)
    End Sub

    ''' <summary>
    ''' Line rows carry no ac_code. They are removed by the "code-" prefix of the id_ky that
    ''' AddInvoice builds, and headers, balances and receipts are removed by ac_code.
    ''' </summary>
    Private Sub Cleanup(ParamArray codes() As String)
        For Each c In codes
            For Each t In {"sf_sale", "sub_purch"}
                ' For code 10T2 the pattern "10T2-%" matches both "10T2-9201" and "10T2-9203", so
                ' all of that account's invoice lines go.
                db.Exec("DELETE FROM " & t & " WHERE id_ky LIKE @k", "@k", c & "-%")
            Next
            For Each t In {"acounts", "sub_acounts", "f_sale", "f_purch", "kabd"}
                db.Exec("DELETE FROM " & t & " WHERE ac_code=@c", "@c", c)
            Next
        Next
    End Sub

    ''' <summary>An invoice header (f_sale or f_purch) with its lines (name, count, price, total, description).</summary>
    Private Sub AddInvoice(table As String, code As String, no As Integer, d As Date, branch As Integer, y As Integer, safi_a As Decimal, madfo As Decimal, ParamArray lines()() As Object)
        ' The key joins code and number, for example "10T1" and 9102 give "10T1-9102". The lines
        ' use the same key to belong to the header.
        Dim ky As String = code & "-" & no
        ' fs_safi and fs_safi_a both receive safi_a, and the remaining amount is computed in SQL
        ' as safi_a − madfo. A 400 sale with 0 paid leaves 400.
        db.Exec("INSERT INTO " & table & " (id_ky,fs_code,fs_date,ac_code,fs_safi,fs_safi_a,fs_madfo,fs_baki,branch_id,yr,fs_memo) VALUES (@ky,@no,@d,@c,@s,@s,@m,@s-@m,@b,@y,N'')",
                "@ky", ky, "@no", no, "@d", d, "@c", code, "@s", safi_a, "@m", madfo, "@b", branch, "@y", y)
        For Each l In lines
            ' Each line array holds name, count, price, total and description in that order. The
            ' total fills both total columns, the unit is fixed, and lines go to sf_sale or
            ' sub_purch to match the header table.
            db.Exec("INSERT INTO " & If(table = "f_sale", "sf_sale", "sub_purch") & " (id_ky,fs_code,sf_k_name,sf_k_unit_name,sf_count,sf_sale,sf_a_total,sf_total,wasf) VALUES (@ky,@no,@n,N'حبة',@q,@p,@t,@t,@w)",
                    "@ky", ky, "@no", no, "@n", l(0), "@q", l(1), "@p", l(2), "@t", l(3), "@w", l(4))
        Next
    End Sub

    ''' <summary>Opens the statement screen from its menu item, picks the account and the range, and shows it.</summary>
    Private Shared Sub ShowStatement(item As ToolStripMenuItem, code As String, name As String, from_d As String, to_d As String)
        ' The menu click opens the screen. After Ui.Pump the default kashf_h instance is the one
        ' being driven.
        item.PerformClick()
        Ui.Pump()
        Dim k = welnerex.My.MyProject.Forms.kashf_h
        ' The lambda is registered before Button1 opens the picker, so the picker is answered as
        ' soon as it appears.
        PickAccount(code, name)
        k.Button1.PerformClick()
        ' The dates are typed after the account is picked, and Button9 is pressed last to show the
        ' statement for that account and range.
        k.from_date.Text = from_d
        k.to_date.Text = to_d
        k.Button9.PerformClick()
    End Sub

    <Fact>
    Public Sub Customer_statement_shows_opening_period_and_closing_balances()
        LoginTests.Login("admin", "123")
        Dim code As String = "10T1", name As String = "عميل كشف الحساب"
        Try
            AddAccount("عميل", code, name)
            ' Last year: opening 600 and a sale of 400, carried into this year as an opening of 1000 (as the year-end wizard does).
            db.Exec("INSERT INTO sub_acounts (ac_code,ac_maden,ac_dayen,ac_r_date,yr,branch_id) VALUES (@c,600,0,@d,@y,1)", "@c", code, "@d", New Date(yr - 1, 1, 1), "@y", yr - 1)
            AddInvoice("f_sale", code, 9100, New Date(yr - 1, 6, 1), 1, yr - 1, 400, 0)
            db.Exec("INSERT INTO sub_acounts (ac_code,ac_maden,ac_dayen,ac_r_date,yr,branch_id,lok) VALUES (@c,1000,0,@d,@y,1,1)", "@c", code, "@d", New Date(yr, 1, 1), "@y", yr)
            ' For the February range the opening is 1000 plus this January sale of 200, which is
            ' the 1200 asserted as a1.
            AddInvoice("f_sale", code, 9101, New Date(yr, 1, 15), 1, yr, 200, 0)      ' before the range: in the opening
            AddInvoice("f_sale", code, 9102, New Date(yr, 2, 10), 1, yr, 300, 0)      ' a credit sale in the range
            db.Exec("INSERT INTO kabd (id_ky,s_code,s_date,ac_code,ac_name,box_name,amount0,memo,branch_id,yr) VALUES (@ky,9103,@d,@c,@n,N'الصندوق الرئيسي',250,N'دفعة',1,@y)",
                    "@ky", code & "-9103", "@d", New Date(yr, 2, 20), "@c", code, "@n", name, "@y", yr)
            ' Dated in March, outside the range, so it must appear neither in the rows nor in the
            ' totals.
            AddInvoice("f_sale", code, 9104, New Date(yr, 3, 5), 1, yr, 99, 0)        ' after the range

            ShowStatement(Main.كشفحسابToolStripMenuItem, code, name, "01/02/" & yr, "28/02/" & yr)
            Assert.Equal(code, welnerex.My.MyProject.Forms.kashf_h.ac_code.Text)
            Dim r = TakePreview()
            ' The rows come in date order: the 10 February sale, then the 20 February receipt.
            Assert.Equal({"فاتورة مبيعات", "سند قبض"}, r.PrintedTexts("kind"))
            Assert.Equal({"9102", "9103"}, r.PrintedTexts("oto"))
            Assert.Equal({1200D, 0D}, {Num(r.PrintedTexts("a1")(0)), Num(r.PrintedTexts("a2")(0))})
            Assert.Equal({300D, 250D}, {Num(r.PrintedTexts("s1").Last()), Num(r.PrintedTexts("s2").Last())})
            ' Closing debit 1500 is the 1200 opening plus 300 in the period. Closing credit is the
            ' 250 receipt, and safi is 1500 − 250 = 1250.
            Assert.Equal({1500D, 250D}, {Num(r.PrintedTexts("m1")(0)), Num(r.PrintedTexts("m2")(0))})
            Assert.Equal(1250D, Num(r.PrintedTexts("safi")(0)))
        Finally
            Ui.Handlers.Remove("acount_in")
            welnerex.My.MyProject.Forms.kashf_h.Button10.PerformClick()   ' إغلاق: the next menu click opens a new one
            Cleanup(code)
            Ui.CloseAll()
            Main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Item_statements_of_a_customer_and_a_supplier_keep_to_the_branch_and_year()
        LoginTests.Login("admin", "123")
        Dim cust As String = "10T2", supp As String = "10T3"
        Try
            AddAccount("عميل", cust, "عميل كشف الأصناف")
            AddAccount("مورد", supp, "مورد كشف الأصناف")
            ' Both lines total 115, so the statement's last s1 value is expected to be 230.
            AddInvoice("f_sale", cust, 9201, New Date(yr, 4, 10), 1, yr, 230, 0,
                       New Object() {"صنف أ", 2, 50, 115, "وصف أ"}, New Object() {"صنف ب", 1, 100, 115, "وصف ب"})
            ' Branch 2 in the current year: the customer statement must leave it out.
            AddInvoice("f_sale", cust, 9202, New Date(yr, 4, 11), 2, yr, 50, 0, New Object() {"صنف فرع آخر", 1, 50, 50, ""})
            ' Dated in April of this year but stored with last year's yr. Excluding it shows the
            ' filter follows the yr column, not the date.
            AddInvoice("f_sale", cust, 9203, New Date(yr, 4, 12), 1, yr - 1, 60, 0, New Object() {"صنف سنة أخرى", 1, 60, 60, ""})
            AddInvoice("f_purch", supp, 9204, New Date(yr, 4, 13), 1, yr, 70, 0, New Object() {"صنف شراء", 7, 10, 70, "وصف شراء"})
            ' The supplier's branch 2 purchase must be excluded, leaving only the 70 purchase in
            ' branch 1.
            AddInvoice("f_purch", supp, 9205, New Date(yr, 4, 14), 2, yr, 80, 0, New Object() {"صنف شراء فرع آخر", 8, 10, 80, ""})

            ShowStatement(Main.كشفحساببالأصنافToolStripMenuItem, cust, "عميل كشف الأصناف", "01/04/" & yr, "30/04/" & yr)
            Dim r = TakePreview()
            Assert.Equal({"صنف أ", "صنف ب"}, r.PrintedTexts("sf_k_name"))
            Assert.Equal({"وصف أ", "وصف ب"}, r.PrintedTexts("wasf"))
            Assert.Equal(230D, Num(r.PrintedTexts("s1").Last()))

            ShowStatement(Main.كشفحسابموردبالأصنافToolStripMenuItem, supp, "مورد كشف الأصناف", "01/04/" & yr, "30/04/" & yr)
            r = TakePreview()
            Assert.Equal({"صنف شراء"}, r.PrintedTexts("sf_k_name"))
            Assert.Equal({"وصف شراء"}, r.PrintedTexts("wasf"))
            Assert.Equal(70D, Num(r.PrintedTexts("s1").Last()))
        Finally
            Ui.Handlers.Remove("acount_in")
            welnerex.My.MyProject.Forms.kashf_h.Button10.PerformClick()   ' إغلاق: the next menu click opens a new one
            Cleanup(cust, supp)
            Ui.CloseAll()
            Main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Card_and_list_refuse_an_empty_or_used_name_no_choice_and_deleting_an_account_with_movements()
        LoginTests.Login("admin", "123")
        Dim code As String = "10T4", name As String = "عميل له حركات"
        Try
            AddAccount("عميل", code, name)
            ' A receipt against the account is the movement that later makes the delete refuse.
            db.Exec("INSERT INTO kabd (id_ky,s_code,s_date,ac_code,ac_name,box_name,amount0,branch_id,yr) VALUES (@ky,9401,@d,@c,@n,N'الصندوق الرئيسي',10,1,@y)",
                    "@ky", code & "-9401", "@d", Date.Today, "@c", code, "@n", name, "@y", yr)
            Dim f = OpenAccounts()
            ' A name of two spaces is refused as empty, so the blank is judged after trimming.
            OnCard(Sub(c) c.ac_name.Text = "  ")
            f.Button1.PerformClick()
            Ui.Pump()
            Assert.Contains("msgbox_f: لا يمكن ترك اسم الحساب فارغا ", Ui.Said)
            OnCard(Sub(c) c.ac_name.Text = name)
            f.Button1.PerformClick()
            Ui.Pump()
            Assert.Contains("msgbox_f: هذا الحساب مسجل من قبل", Ui.Said)
            ' A count of 1 proves that neither the blank card nor the second card with the same
            ' name was stored.
            Assert.Equal(1, db.Scalar("SELECT count(*) FROM acounts WHERE ac_name=@n OR ac_name=N'  '", "@n", name))

            f.s1.Text = name
            ' The search fills the list but selects nothing. Both edit and delete are therefore
            ' refused for lack of a choice.
            f.Button2.PerformClick()
            Ui.Pump()   ' msgbox_f is one instance: let Ui see it hidden before it shows again
            Assert.Contains("يرجى اختيار حساب للتعديل عليه", Ui.Last())
            f.Button3.PerformClick()
            Ui.Pump()
            Assert.Contains("يرجى اختيار حساب للحذف", Ui.Last())
            f.ListView1.Items(0).Selected = True
            Ui.Answer3 = DialogResult.Yes
            f.Button3.PerformClick()
            Assert.Contains("لا يمكن حذف هذا الحساب لوجود حركات تمت عليه", Ui.Last())
            ' The account row is still there after the refused delete.
            Assert.Equal(1, db.Scalar("SELECT count(*) FROM acounts WHERE ac_code=@c", "@c", code))
            f.Close()
        Finally
            Ui.Answer3 = DialogResult.No
            Ui.Handlers.Remove("acounts")
            Cleanup(code)
            Ui.CloseAll()
            Main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Statement_without_an_account_or_dates_is_refused()
        LoginTests.Login("admin", "123")
        Dim code As String = "10T5", name As String = "عميل بلا تواريخ"
        Try
            AddAccount("عميل", code, name)
            ' An empty code makes PickAccount close the picker without a choice, so the statement
            ' is refused even though the dates are filled.
            ShowStatement(Main.كشفحسابToolStripMenuItem, "", "", "01/02/" & yr, "28/02/" & yr)
            Ui.Pump()
            Assert.Contains("يجب كتابة معايير كشف الحساب", Ui.Last())
            ' Here the account is picked but the start date is empty, and the same refusal text is
            ' expected.
            ShowStatement(Main.كشفحسابToolStripMenuItem, code, name, "", "28/02/" & yr)
            Assert.Equal(code, welnerex.My.MyProject.Forms.kashf_h.ac_code.Text)
            Assert.Contains("يجب كتابة معايير كشف الحساب", Ui.Last())
            ' Neither refused attempt may leave a report preview open.
            Assert.Empty(Application.OpenForms.OfType(Of ReportPreviewForm)())
        Finally
            Ui.Handlers.Remove("acount_in")
            welnerex.My.MyProject.Forms.kashf_h.Button10.PerformClick()   ' إغلاق: the next menu click opens a new one
            Cleanup(code)
            Ui.CloseAll()
            Main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Plain_user_without_the_rights_is_refused_new_edit_delete_and_statements()
        ' The plain user is created only if missing and is not removed afterwards, so later runs
        ' reuse user 736 with its branch and year rows.
        If CInt(db.Scalar("SELECT count(*) FROM users WHERE U_username=N'acc_plain'")) = 0 Then
            db.Exec("INSERT INTO users (User_ID, U_username, U_pasward, u_level, defult_box_name, Defult_BranchID, Defult_StorID, c01) VALUES (736, N'acc_plain', N'1', N'مستخدم', N'الصندوق الرئيسي', 1, 1, 1)")
            db.Exec("INSERT INTO UserBarnch (User_ID, U_username, BranchID, BarnchName) VALUES (736, N'acc_plain', 1, N'الفرع الرئيسي')")
            db.Exec("INSERT INTO user_year (User_ID, U_username, yr) VALUES (736, N'acc_plain', @y)", "@y", yr)
        End If
        LoginTests.Login("acc_plain", "1")
        Try
            Assert.Equal("مستخدم", GlobalVariables.u_level)
            Dim f = OpenAccounts()
            ' Said is cleared before each button, so each refusal is read on its own and must
            ' match the same text for all three buttons.
            For Each b In {f.Button1, f.Button2, f.Button3}
                Ui.Said.Clear()
                b.PerformClick()
                Ui.Pump()   ' msgbox_f is one instance: let Ui see it hidden before it shows again
                Assert.Equal("msgbox_f: عفوا يا سيد : acc_plain  ليس لديك صلاحية", Ui.Last())
            Next
            f.Close()
            ' The three statement menus must each refuse, and because no kashf_h opens, none of
            ' them needs an account picked.
            For Each item In {Main.كشفحسابToolStripMenuItem, Main.كشفحساببالأصنافToolStripMenuItem, Main.كشفحسابموردبالأصنافToolStripMenuItem}
                Ui.Said.Clear()
                item.PerformClick()
                Ui.Pump()
                Assert.Contains("ليس لديك صلاحية", Ui.Last())
            Next
            Assert.Empty(Application.OpenForms.OfType(Of kashf_h)())
        Finally
            Ui.CloseAll()
            Main.Hide()
            ' The plain user's login replaced the admin's rights in the globals. Logging in as
            ' admin again restores them for the tests that follow.
            LoginTests.Login("admin", "123")   ' leave the admin's rights in the globals
            Main.Hide()
        End Try
    End Sub
End Class
