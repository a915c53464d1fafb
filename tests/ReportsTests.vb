Imports DevExpress.XtraReports.UI

''' <summary>Job 18: the customers' debts and the suppliers' dues (safi_maden) from the main window's menu.</summary>
<Collection("db")>
Public Class ReportsTests
    Private ReadOnly db As Db

    Public Sub New(db As Db)
        Me.db = db
        ' The program's one UI thread runs in the culture pass_Load sets; a test may run on another thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ar-BH")
    End Sub

    ''' <summary>Clicks a menu item (or button) and returns the report of the preview it opened, closing the window.</summary>
    Public Shared Function OpenPreview(click As Action) As XtraReport
        ' Snapshot of the previews already open, so the Except below leaves only the window this
        ' click opened, even if an earlier test left one behind.
        Dim before = Application.OpenForms.OfType(Of ReportPreviewForm)().ToList()
        click()
        Ui.Pump()
        ' Single fails the test when the click opened no preview or more than one, rather than
        ' reading the wrong report.
        Dim f = Application.OpenForms.OfType(Of ReportPreviewForm)().Except(before).Single()
        ' The window is closed before its Report is handed back, and callers go on to read that
        ' report's pages after this.
        f.Close()
        Return f.Report
    End Function

    ''' <summary>The texts printed by the control of that name, page after page, row after row.</summary>
    Public Shared Function Printed(r As XtraReport, name As String) As List(Of String)
        ' Flattens the items of every page in page order and keeps those whose control has the
        ' given Name. A detail control gives one text per printed row, and a band printed once
        ' gives a single text, which is why the header and footer checks use Single.
        Return r.Pages.SelectMany(Function(p) p.Items).Where(Function(i) i.Control.Name = name).Select(Function(i) i.Text).ToList()
    End Function

    ''' <summary>The row of the report (detail controls by name) whose ac_code is code.</summary>
    Private Shared Function Row(r As XtraReport, code As String) As Dictionary(Of String, String)
        ' The row is located by the position of code among all printed ac_code texts. For example,
        ' if "0951" is the third ac_code text, the third ac_name, ac_maden, ac_dayen and rased
        ' texts belong to it. This only holds while each of those detail controls prints exactly
        ' once per row.
        Dim i As Integer = Printed(r, "ac_code").IndexOf(code)
        ' Nothing means the report printed no row for that account; the tests assert this to prove
        ' an account is left out.
        If i < 0 Then Return Nothing
        ' IndexOf takes the first match only, so a code printed twice would return its first row.
        Return {"ac_name", "ac_maden", "ac_dayen", "rased"}.ToDictionary(Function(n) n, Function(n) Printed(r, n)(i))
    End Function

    ''' <summary>
    ''' Inserts a bare account whose AccID equals its code. The kind text decides whether it counts
    ''' as a customer or a supplier in the reports, and branch fills Branch_Id.
    ''' </summary>
    Private Sub Account(code As String, name As String, kind As String, branch As Integer)
        db.Exec("INSERT INTO acounts (ac_kind, ac_code, ac_name, AccID, ac_r_date, Branch_Id, sms_mobile) VALUES (@k, @c, @n, @c, '2026-01-01', @b, '0500000000')",
                "@k", kind, "@c", code, "@n", name, "@b", branch)
    End Sub

    ''' <summary>
    ''' One sale invoice per account. fs_total, fs_safi and fs_safi_a all get net, fs_madfo gets
    ''' paid, and fs_baki is computed in SQL as net minus paid (500 and 100 give 400). Every sale
    ''' shares fs_code 95101, and only the id_ky "R5-" &amp; code tells them apart.
    ''' </summary>
    Private Sub Sale(code As String, name As String, net As Decimal, paid As Decimal, branch As Integer)
        db.Exec("INSERT INTO f_sale (id_ky, fs_code, fs_date, ac_code, ac_name, fs_total, fs_safi, fs_safi_a, fs_madfo, fs_baki, box_name, branch_id, yr) " &
                "VALUES (@ky, 95101, '2026-03-11', @c, @n, @t, @t, @t, @p, @t - @p, N'الصندوق الرئيسي', @b, 2026)",
                "@ky", "R5-" & code, "@c", code, "@n", name, "@t", net, "@p", paid, "@b", branch)
    End Sub

    ''' <summary>
    ''' Every test account here uses a code starting with 095, so this prefix removes all of their
    ''' rows from the five tables the tests write to. It does not undo the login.
    ''' </summary>
    Private Sub CleanUp()
        For Each t In {"acounts", "sub_acounts", "f_sale", "f_purch", "kabd"}
            db.Exec("DELETE FROM " & t & " WHERE ac_code LIKE '095%'")
        Next
    End Sub

    <Fact>
    Public Sub Debts_list_the_branch_customers_that_owe_with_debit_credit_and_balance()
        ' Try/Finally so the rows and open windows go away even when an assert fails.
        Try
            ' Four accounts, each kept or dropped by the report for a different reason: one owing
            ' customer, one settled customer, one customer in branch 2 and one supplier.
            Account("0951", "عميل مدين للتقرير", "عميل", 1)
            Account("0952", "عميل مسدد للتقرير", "عميل", 1)
            Account("0953", "عميل فرع آخر للتقرير", "عميل", 2)
            Account("0954", "مورد في كشف العملاء", "مورد", 1)
            ' 0951: opening 100, sale 500 of which 100 paid, receipt 150 -> debit 600, credit 250, balance 350.
            db.Exec("INSERT INTO sub_acounts (ac_code, ac_maden, ac_dayen, ac_r_date, yr, branch_id) VALUES ('0951', 100, 0, '2026-01-01', 2026, 1)")
            ' 500 sold with 100 paid leaves fs_baki 400 for 0951.
            Sale("0951", "عميل مدين للتقرير", 500, 100, 1)
            ' The 150 receipt is posted on the day after the sale, to the same account and year.
            db.Exec("INSERT INTO kabd (id_ky, s_code, s_date, ac_code, ac_name, box_name, amount0, branch_id, yr) VALUES ('R5-K1', 95101, '2026-03-12', '0951', N'عميل مدين للتقرير', N'الصندوق الرئيسي', 150, 1, 2026)")
            ' 0952 paid its sale in full (balance 0); 0953 owes in branch 2; 0954 is a supplier.
            Sale("0952", "عميل مسدد للتقرير", 200, 200, 1)
            Sale("0953", "عميل فرع آخر للتقرير", 300, 0, 2)
            db.Exec("INSERT INTO sub_acounts (ac_code, ac_maden, ac_dayen, ac_r_date, yr, branch_id) VALUES ('0954', 70, 0, '2026-01-01', 2026, 1)")

            LoginTests.Login("admin", "123")
            Dim g = welnerex.My.MyProject.Forms.g_mainform
            ' Opens the debts report from the main window's menu as the logged-in admin.
            Dim r = OpenPreview(Sub() g.كشفمديونياتالعملاءToolStripMenuItem.PerformClick())

            Assert.Equal("كشف مديونيات العملاء", Printed(r, "desc").Single())
            ' A single branch name appears in the header, while the branch 2 customer is asserted
            ' absent below.
            Assert.Equal("الفرع الرئيسي", Printed(r, "copmpany_a").Single())
            Dim a = Row(r, "0951")
            Assert.NotNull(a)
            Assert.Equal("عميل مدين للتقرير", a("ac_name"))
            ' 600 is the opening 100 plus the sale 500.
            Assert.Equal(600D, CDec(a("ac_maden")))
            ' 250 is the 100 paid on the invoice plus the 150 receipt.
            Assert.Equal(250D, CDec(a("ac_dayen")))
            ' 350 is 600 minus 250.
            Assert.Equal(350D, CDec(a("rased")))
            ' 0952 sold 200 and paid 200, so its balance is 0 and it must not be listed.
            Assert.Null(Row(r, "0952"))
            Assert.Null(Row(r, "0953"))
            Assert.Null(Row(r, "0954"))
            ' Checks every printed balance, not only this test's rows, so any zero-balance
            ' customer in the database would fail this.
            Assert.DoesNotContain(Printed(r, "rased"), Function(x) CDec(x) = 0D)
        Finally
            ' Cleanup runs before the windows close, and both run whether or not the asserts
            ' passed.
            CleanUp()
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Dues_list_the_suppliers_with_zero_balances_and_total_the_balances()
        Try
            ' 0956 has no movements at all, yet unlike the debts report it must still be listed,
            ' with a balance of 0.
            Account("0955", "مورد دائن للتقرير", "مورد", 1)
            Account("0956", "مورد بلا رصيد للتقرير", "مورد", 1)
            Account("0957", "عميل في كشف الموردين", "عميل", 1)
            ' 0955: purchase 800 of which 300 paid -> debit 300, credit 800, balance -500.
            db.Exec("INSERT INTO f_purch (id_ky, fs_code, fs_date, ac_code, ac_name, fs_total, fs_safi, fs_safi_a, fs_madfo, fs_baki, box_name, branch_id, yr) " &
                    "VALUES ('R5-P1', 95101, '2026-03-11', '0955', N'مورد دائن للتقرير', 800, 800, 800, 300, 500, N'الصندوق الرئيسي', 1, 2026)")
            ' A customer with an opening amount in branch 1; the supplier report must leave it
            ' out.
            db.Exec("INSERT INTO sub_acounts (ac_code, ac_maden, ac_dayen, ac_r_date, yr, branch_id) VALUES ('0957', 40, 0, '2026-01-01', 2026, 1)")

            LoginTests.Login("admin", "123")
            Dim g = welnerex.My.MyProject.Forms.g_mainform
            Dim r = OpenPreview(Sub() g.كشفمديونياتالموردينToolStripMenuItem.PerformClick())

            Assert.Equal("كشف مستحقات الموردين", Printed(r, "desc").Single())
            Dim a = Row(r, "0955")
            Assert.NotNull(a)
            ' 300 is the amount paid on the purchase.
            Assert.Equal(300D, CDec(a("ac_maden")))
            ' 800 is the purchase total.
            Assert.Equal(800D, CDec(a("ac_dayen")))
            ' -500 is 300 minus 800, so rased here is ac_maden minus ac_dayen.
            Assert.Equal(-500D, CDec(a("rased")))
            Dim z = Row(r, "0956")
            Assert.NotNull(z)
            Assert.Equal("مورد بلا رصيد للتقرير", z("ac_name"))
            Assert.Equal(0D, CDec(z("rased")))
            Assert.Null(Row(r, "0957"))
            ' The footer total raseds must equal the sum of every printed rased. That sum includes
            ' any other suppliers already in the database, not just -500 and 0.
            Assert.Equal(Printed(r, "rased").Sum(Function(x) CDec(x)), CDec(Printed(r, "raseds").Single()))
        Finally
            CleanUp()
            Ui.CloseAll()
        End Try
    End Sub
End Class
