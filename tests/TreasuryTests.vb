Imports welnerex
Imports DevExpress.XtraReports.UI

''' <summary>
''' Jobs 11 to 16 and 26: the treasury menu of the main window. Receipt (kabd, printkabd, doff), payment (sarf,
''' printsarf), transfer between boxes (trans_to_box, ptranc), treasury movement (all_boxes, box_report), the two
''' analyses (tahlel_kabd, tahlel_sarf), the cash-box statement (kashf_h_Box, kashf_box) and the attachments button
''' (DocsImage). Its rows use two boxes, a customer and an expense account of its own, and keys starting "TR-".
''' </summary>
<Collection("db")>
Public Class TreasuryTests
    ''' <summary>
    ''' Every seed, cleanup and database assertion in this class goes through this field, which the
    ''' constructor receives from the "db" collection.
    ''' </summary>
    Private ReadOnly db As Db
    ''' <summary>
    ''' Fixed when the instance is built, so each date the seeds build from it falls in the current
    ''' year; SeedMovements uses yr - 1 for the row that belongs to last year.
    ''' </summary>
    Private ReadOnly yr As Integer = Year(Date.Today)
    ''' <summary>
    ''' These names are used as box_name on vouchers, and Seed also inserts them as accounts 1271
    ''' and 1272, which is why those codes are in Codes.
    ''' </summary>
    Private Const BoxA As String = "صندوق اختبار الخزينة أ", BoxB As String = "صندوق اختبار الخزينة ب"
    Private Const Cust As String = "1171", CustName As String = "عميل اختبار الخزينة"
    Private Const Cust2 As String = "1172", Cust2Name As String = "عميل اختبار الخزينة الثاني"
    Private Const Expense As String = "5171", ExpenseName As String = "مصروف اختبار الخزينة"
    ''' <summary>
    ''' Pasted as literal SQL into Cleanup's last two deletes. It must name every ac_code Seed
    ''' inserts; a code left out would keep its rows, and the next Seed would insert that account a
    ''' second time.
    ''' </summary>
    Private Const Codes As String = "('1271','1272','1171','1172','5171')"

    ''' <summary>
    ''' Each test gets a new instance, so the culture is set again on whatever thread runs that
    ''' test.
    ''' </summary>
    Public Sub New(db As Db)
        Me.db = db
        ' The program's one UI thread runs in the culture pass_Load sets; a test may run on another thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ar-BH")
    End Sub

    ''' <summary>
    ''' The default instance of the main window. The same object serves every test, so Finish hides
    ''' it and does not close it.
    ''' </summary>
    Private Shared ReadOnly Property Main As g_mainform
        Get
            Return welnerex.My.MyProject.Forms.g_mainform
        End Get
    End Property

    ''' <summary>
    ''' After a menu click, reading a form from here gives the same instance the menu opened, so the
    ''' tests can fill and assert on the screen the user would see.
    ''' </summary>
    Private Shared ReadOnly Property Fm As welnerex.My.MyProject.MyForms
        Get
            Return welnerex.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The two boxes (A with an opening balance of 1000), the customer and the expense account.</summary>
    Private Sub Seed()
        ' Seed starts by clearing, so rows left by a run that stopped part way cannot duplicate
        ' the accounts inserted below.
        Cleanup()
        ' Each triple is kind, code and name. The code is reused for AccID and tot through the
        ' same @c parameter.
        For Each a In {({"صندوق", "1271", BoxA}), ({"صندوق", "1272", BoxB}), ({"عميل", Cust, CustName}), ({"عميل", Cust2, Cust2Name}), ({"حساب آخر", Expense, ExpenseName})}
            db.Exec("INSERT INTO acounts (ac_kind,ac_code,ac_name,AccID,ac_grop,ac_r_date,ParAcc,ParDes,Final,AccLevel,Acctype,Public_ac,tot,Branch_Id) VALUES (@k,@c,@n,@c,N'',@d,N'',N'',1,5,2,1,@c,1)",
                    "@k", a(0), "@c", a(1), "@n", a(2), "@d", New Date(yr, 1, 1))
        Next
        ' Box A's only opening row: 1000 on the debit side, dated 1 January of yr. This is the
        ' 1000 in the balances SeedMovements documents. Box B gets no opening.
        db.Exec("INSERT INTO sub_acounts (ac_code,ac_maden,ac_dayen,ac_r_date,yr,branch_id) VALUES ('1271',1000,0,@d,@y,1)", "@d", New Date(yr, 1, 1), "@y", yr)
    End Sub

    Private Sub Cleanup()
        ' Invoice lines go before receipts because the subquery finds receipt keys in kabd. In the
        ' other order the subquery would find nothing and the lines of receipts saved through the
        ' form would stay behind.
        db.Exec("DELETE FROM sub_kabd WHERE f_id_ky LIKE 'TR-%' OR k_id_ky IN (SELECT id_ky FROM kabd WHERE ac_code=@c OR box_name IN (@a,@b))", "@c", Cust, "@a", BoxA, "@b", BoxB)
        ' Receipts saved through the form don't carry a TR- key, so they are also caught by
        ' customer or box. Cust2's receipts all use box A and fall under the box test.
        db.Exec("DELETE FROM kabd WHERE id_ky LIKE 'TR-%' OR ac_code=@c OR box_name IN (@a,@b)", "@c", Cust, "@a", BoxA, "@b", BoxB)
        ' Same rule for payments, keyed on the expense account. Cust2's payment has a TR- key and
        ' box A.
        db.Exec("DELETE FROM sarf WHERE id_ky LIKE 'TR-%' OR ac_code=@c OR box_name IN (@a,@b)", "@c", Expense, "@a", BoxA, "@b", BoxB)
        ' Transfers made on the screen are found only by their boxes.
        db.Exec("DELETE FROM trans WHERE from_box IN (@a,@b) OR to_box IN (@a,@b)", "@a", BoxA, "@b", BoxB)
        ' Every invoice comes from Invoice with a TR- key, so the prefix is enough.
        db.Exec("DELETE FROM f_sale WHERE id_ky LIKE 'TR-%'")
        ' The attachment test writes 'TR-doc' as its description, which this prefix matches.
        db.Exec("DELETE FROM Tb_Files WHERE Descriptions LIKE 'TR-%'")
        ' Accounts are removed last, after every voucher row that named them.
        db.Exec("DELETE FROM sub_acounts WHERE ac_code IN " & Codes)
        db.Exec("DELETE FROM acounts WHERE ac_code IN " & Codes)
    End Sub

    ''' <summary>Closes every window the test opened (a closed child form is made anew next time) and removes its rows.</summary>
    Private Sub Finish()
        ' The handlers this test set for the picker, doff or DocsImage are dropped, so none can
        ' act on a screen in a later test.
        Ui.Handlers.Clear()
        ' Put back to No after tests that set Yes to confirm a delete.
        Ui.Answer3 = DialogResult.No
        ' ToList copies the matching forms first, because closing a form changes
        ' Application.OpenForms while it would still be enumerated.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is kabd OrElse TypeOf x Is sarf OrElse TypeOf x Is trans_to_box OrElse
                      TypeOf x Is all_boxes OrElse TypeOf x Is tahlel_kabd OrElse TypeOf x Is tahlel_sarf OrElse TypeOf x Is kashf_h_Box OrElse TypeOf x Is ReportPreviewForm).ToList()
            f.Close()
        Next
        Ui.CloseAll()
        ' Hidden rather than closed, since the next test reaches the same default main form
        ' through Main.
        Main.Hide()
        Cleanup()
    End Sub

    ''' <summary>A sales invoice of the customer: net, of which paid in cash into box A.</summary>
    Private Sub Invoice(ky As String, no As Integer, d As Date, net As Decimal, paid As Decimal)
        ' The remaining amount is computed in SQL as net minus paid. For example, net 300 and paid
        ' 100 leaves 200. fs_ref repeats the key, and fs_safi and fs_safi_a both get the net. The
        ' cash always goes into box A.
        db.Exec("INSERT INTO f_sale (id_ky,fs_code,fs_date,ac_code,ac_name,fs_ref,fs_safi,fs_safi_a,fs_madfo,fs_baki,box_name,branch_id,yr,fs_memo) VALUES (@ky,@no,@d,@c,@n,@ky,@s,@s,@p,@s-@p,@b,1,@y,N'')",
                "@ky", ky, "@no", no, "@d", d, "@c", Cust, "@n", CustName, "@s", net, "@p", paid, "@b", BoxA, "@y", yr)
    End Sub

    ''' <summary>A receipt (kabd) paid by code into box.</summary>
    Private Sub Receipt(ky As String, no As Integer, d As Date, code As String, box As String, amount As Decimal, Optional branch As Integer = 1)
        ' The code is also written as ac_name. yr comes from the voucher's own date, so a date in
        ' the previous year files the receipt under that year. The branch is 1 unless given.
        db.Exec("INSERT INTO kabd (id_ky,s_code,s_date,ac_code,ac_name,box_name,amount0,ref,memo,branch_id,yr) VALUES (@k,@s,@d,@c,@c,@b,@a,N'',N'',@br,@y)",
                "@k", ky, "@s", no, "@d", d, "@c", code, "@b", box, "@a", amount, "@br", branch, "@y", Year(d))
    End Sub

    ''' <summary>A payment (sarf) to code out of box, of an expense kind.</summary>
    Private Sub Payment(ky As String, no As Integer, d As Date, code As String, box As String, amount As Decimal, kind As String)
        ' The code fills ac_name and namee too. s_kind is the expense kind that the expenses
        ' analysis groups on.
        db.Exec("INSERT INTO sarf (id_ky,s_code,s_date,ac_code,ac_name,namee,box_name,amount,s_kind,mostalem,memo,branch_id,yr) VALUES (@k,@s,@d,@c,@c,@c,@b,@a,@kd,N'',N'',1,@y)",
                "@k", ky, "@s", no, "@d", d, "@c", code, "@b", box, "@a", amount, "@kd", kind, "@y", Year(d))
    End Sub

    ''' <summary>
    ''' Transfers are always branch 1, and yr again follows the date.
    ''' </summary>
    Private Sub Transfer(ky As String, no As Integer, d As Date, from_box As String, to_box As String, amount As Decimal)
        db.Exec("INSERT INTO trans (id_ky,s_code,s_date,from_box,to_box,amount,memo,branch_id,yr) VALUES (@k,@s,@d,@f,@t,@a,N'',1,@y)",
                "@k", ky, "@s", no, "@d", d, "@f", from_box, "@t", to_box, "@a", amount, "@y", Year(d))
    End Sub

    ''' <summary>
    ''' Box A around the range 5 to 20 February: opening 1000 (Seed) and last year's receipt of 500, whose balance the
    ''' opening carries; before the range a receipt of 50; in it a cash sale of 100, a receipt of 700, a payment of 150
    ''' and a transfer of 250 to box B; a receipt of another branch and one after the range. So: before 1050, in 800,
    ''' out 400, at the end 1450.
    ''' </summary>
    Private Sub SeedMovements()
        ' Both days fall inside the 5 to 20 February range the movement and statement tests ask
        ' for.
        Dim d1 As New Date(yr, 2, 10), d2 As New Date(yr, 2, 11)
        ' Its yr is yr - 1, so it is not part of this year's movement. The opening balance is
        ' expected to carry it.
        Receipt("TR-M0", 97200, New Date(yr - 1, 6, 1), Cust, BoxA, 500)
        ' 1 February is before the range, so it makes the earlier balance 1000 + 50 = 1050.
        Receipt("TR-M1", 97201, New Date(yr, 2, 1), Cust, BoxA, 50)
        ' Dated the 9th with 100 paid in cash into box A, it gives the sale line of 100 in. The
        ' other 200 stays on the invoice and never touches the box.
        Invoice("TR-INV3", 97202, d1.AddDays(-1), 300, 100)
        ' In the range: 100 + 700 = 800 in.
        Receipt("TR-M2", 97203, d1, Cust, BoxA, 700)
        Payment("TR-M3", 97204, d2, Expense, BoxA, 150, "مصروفات عمومية وإدارية")
        ' Payment 150 plus transfer 250 = 400 out, so the end balance is 1050 + 800 - 400 = 1450.
        Transfer("TR-M4", 97205, d2, BoxA, BoxB, 250)
        ' Dated inside the range but in branch 2, so it is expected to be left out of the branch-1
        ' lines.
        Receipt("TR-M5", 97206, d1, Cust, BoxA, 888, 2)
        ' The 25th is after the range and must not change any total.
        Receipt("TR-M6", 97207, New Date(yr, 2, 25), Cust, BoxA, 999)
    End Sub

    ''' <summary>Answers the account picker: searches the name and double-clicks the row of that code.</summary>
    Private Shared Sub PickAccount(code As String, name As String)
        ' The handler runs when the picker opens. It is set before the button that opens the
        ' picker is clicked.
        Ui.Handlers("acount_in") = Sub(f)
                                       Dim p = CType(f, acount_in)
                                       ' Writing "-" first makes sure the next assignment really
                                       ' changes the text even when the box already holds the
                                       ' name. A TextBox raises TextChanged only on a change, so
                                       ' the search runs again.
                                       p.s1.Text = "-"
                                       p.s1.Text = name
                                       ' Rows are matched on the code in column 2, not on the name
                                       ' typed for the search.
                                       Dim it = p.ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(x) x.SubItems(2).Text = code)
                                       If it Is Nothing Then
                                           ' When the code is not listed, the picker closes
                                           ' without a choice, and the caller's assertion on the
                                           ' account fields then fails.
                                           p.Close()
                                       Else
                                           it.Selected = True
                                           ' The double-click on the selected row is how the
                                           ' picker hands the account back.
                                           Ui.Raise(p.ListView1, "OnDoubleClick")
                                       End If
                                   End Sub
    End Sub

    Private Shared Function D(x As Date) As String
        Return Format(x, "dd/MM/yyyy")
    End Function

    ''' <summary>
    ''' Returns the texts in list order, so assertions built on it also check the order of the
    ''' lines.
    ''' </summary>
    Private Shared Function Col(l As ListView, i As Integer) As String()
        Return l.Items.Cast(Of ListViewItem)().Select(Function(x) x.SubItems(i).Text).ToArray()
    End Function

    Private Shared Function Nums(s As IEnumerable(Of String)) As Decimal()
        ' Thousands commas are removed before Val, so "1,450.00" becomes 1450. Val gives 0 for
        ' empty text, so an empty debit or credit cell counts as 0.
        Return s.Select(Function(x) CDec(Val(x.Replace(",", "")))).ToArray()
    End Function

    ''' <summary>Opens the treasury movement from the menu and shows box's lines for the range.</summary>
    Private Shared Function Movement(box As String, d1 As Date, d2 As Date) As all_boxes
        Main.الخزينةToolStripMenuItem.PerformClick()
        ' The form has to finish opening before its box and dates are filled.
        Ui.Pump()
        Dim a = Fm.all_boxes
        a.box_name0.Text = box
        a.date_from.Text = D(d1)
        a.date_to.Text = D(d2)
        ' The search runs only after box and range are set. Button9 is what fills the list and the
        ' totals.
        a.Button9.PerformClick()
        Return a
    End Function

    Private Shared Sub DoubleClickLine(a As all_boxes, kind As String)
        ' Column 3 holds the kind. First throws when no line of that kind exists, which fails the
        ' test at this point.
        Dim li = a.ListView1.Items.Cast(Of ListViewItem)().First(Function(x) x.SubItems(3).Text = kind)
        ' Only this line is selected when the double-click is raised.
        a.ListView1.SelectedItems.Clear()
        li.Selected = True
        Ui.Raise(a.ListView1, "OnDoubleClick")
        Ui.Pump()
    End Sub

    <Fact>
    Public Sub Receipt_settles_two_invoices_is_found_again_in_view_mode_and_printed_with_its_amount_in_words()
        ' Login comes before the Try, so a failed login does not run Finish.
        LoginTests.Login("admin", "123")
        Try
            Seed()
            ' Net 500 with 100 paid leaves 400. The second invoice, net 300, is wholly unpaid.
            Invoice("TR-INV1", 97101, Date.Today.AddDays(-5), 500, 100)
            Invoice("TR-INV2", 97102, Date.Today.AddDays(-3), 300, 0)
            ' An earlier receipt paid 150 of the first invoice.
            db.Exec("INSERT INTO kabd (id_ky,s_code,s_date,ac_code,ac_name,box_name,amount0,ref,memo,branch_id,yr) VALUES ('TR-K0',97100,@d,@c,@n,@b,150,N'',N'',1,@y)",
                    "@d", Date.Today.AddDays(-4), "@c", Cust, "@n", CustName, "@b", BoxA, "@y", yr)
            ' Linking 150 of TR-K0 to the first invoice makes its paid amount 100 + 150 = 250,
            ' with 250 left, as the grid assertions show.
            db.Exec("INSERT INTO sub_kabd (k_id_ky,f_id_ky,fs_code,amount0) VALUES ('TR-K0','TR-INV1',97101,150)")
            ' The next number is the highest branch-1 number of this year plus one. TR-K0 was just
            ' inserted, so the maximum is never empty here.
            Dim expected As Integer = CInt(db.Scalar("SELECT max(s_code) FROM kabd WHERE branch_id=1 AND yr=@y", "@y", yr)) + 1

            ' New from the menu: next number, the customer from the picker, the box; the invoice button lists what is left.
            Main.سندقبضToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim k = Fm.kabd
            Assert.Equal(CStr(expected), k.s_code.Text)
            PickAccount(Cust, CustName)
            ' Button5 opens the picker, which the handler set above answers.
            k.Button5.PerformClick()
            Assert.Equal({Cust, CustName}, {k.ac_code.Text, k.ac_name.Text})
            k.box_name.Text = BoxA
            ' Button3 loads the customer's invoices that still have something left into dg.
            k.Button3.PerformClick()
            ' Reads one named column of every grid row through Val, so blank cells give 0.
            Dim cells = Function(c As String) k.dg.Rows.Cast(Of DataGridViewRow)().Select(Function(g) CDec(Val(CStr(g.Cells(c).Value)))).ToArray()
            Assert.Equal({97101D, 97102D}, cells("fs_code"))
            Assert.Equal({250D, 0D}, cells("fs_madfo"))
            Assert.Equal({250D, 300D}, cells("fs_baki"))
            ' The voucher amount starts as the sum left on all lines: 250 + 300 = 550.
            Assert.Equal(550D, CDec(k.amount0.Text))
            ' The second invoice is paid in part: the voucher amount follows the lines.
            k.dg.Rows(1).Cells("amount0").Value = 200
            ' Setting a cell's Value in code does not raise CellEndEdit, so the event is raised by
            ' hand for column 7 of the second row. The total becomes 250 + 200 = 450.
            Ui.Raise(k.dg, "OnCellEndEdit", New DataGridViewCellEventArgs(7, 1))
            Assert.Equal(450D, CDec(k.amount0.Text))
            k.ref.Text = "TR-REF"
            k.memo.Text = "سداد فاتورتين"
            k.Button6.PerformClick()
            Assert.Contains("تم الحفظ", Ui.Last())
            ' After a save the save button stays disabled until another action.
            Assert.False(k.Button6.Enabled)
            ' The form's key is not known in advance, so the saved row is found by customer and
            ' the number the form proposed.
            Dim ky As String = db.Scalar("SELECT id_ky FROM kabd WHERE ac_code=@c AND s_code=@s", "@c", Cust, "@s", expected)
            Assert.Equal(450D, CDec(db.Scalar("SELECT amount0 FROM kabd WHERE id_ky=@k", "@k", ky)))
            Assert.Equal(BoxA, db.Scalar("SELECT box_name FROM kabd WHERE id_ky=@k", "@k", ky))
            Assert.Equal("admin", db.Scalar("SELECT user_add FROM kabd WHERE id_ky=@k", "@k", ky))
            Assert.Equal(Date.Today, CDate(db.Scalar("SELECT date_add FROM kabd WHERE id_ky=@k", "@k", ky)).Date)
            ' Each invoice line keeps what was left before this receipt and what the receipt paid:
            ' 250 then 250 for the first, 300 then 200 for the second.
            Assert.Equal("TR-INV1:250:250|TR-INV2:300:200", String.Join("|", {"TR-INV1", "TR-INV2"}.Select(Function(f) f & ":" &
                CDec(db.Scalar("SELECT fs_baki FROM sub_kabd WHERE k_id_ky=@k AND f_id_ky=@f", "@k", ky, "@f", f)).ToString("0") & ":" &
                CDec(db.Scalar("SELECT amount0 FROM sub_kabd WHERE k_id_ky=@k AND f_id_ky=@f", "@k", ky, "@f", f)).ToString("0"))))
            k.Close()

            ' Found again: the treasury movement of the box opens it in view mode with its lines.
            DoubleClickLine(Movement(BoxA, Date.Today, Date.Today), "قبض")
            k = Fm.kabd
            Assert.True(k.Visible)
            Assert.Equal({"view", CStr(expected), CustName, BoxA, "TR-REF"}, {k.hala.Text, k.s_code.Text, k.ac_name.Text, k.box_name.Text, k.ref.Text})
            Assert.Equal(450D, CDec(k.amount0.Text))
            ' The lines reloaded in view mode carry the amounts as saved, not what the invoices
            ' have left now.
            Assert.Equal({250D, 200D}, cells("amount0"))
            Assert.False(k.Button6.Enabled)

            ' Printed with the amount in words in the branch's currency, and the two invoice lines as they stood.
            Dim r = ReportsTests.OpenPreview(Sub() k.Button2.PerformClick())
            ' 450 is printed in words with the branch currency.
            Assert.Equal({"فقط أربعمائة وخمسون ريال لا غير"}, r.PrintedTexts("wamount"))
            Assert.Equal({CStr(expected)}, r.PrintedTexts("s_code"))
            Assert.Equal({CustName}, r.PrintedTexts("ac_name"))
            Assert.Equal({BoxA}, r.PrintedTexts("box_name"))
            Assert.Equal({"97101", "97102"}, r.PrintedTexts("fs_code"))
            Assert.Equal({500D, 300D}, Nums(r.PrintedTexts("fs_safi_a")))
            Assert.Equal({250D, 0D}, Nums(r.PrintedTexts("fs_madfo")))
            Assert.Equal({250D, 300D}, Nums(r.PrintedTexts("fs_baki")))
            ' The stamp at meter's width, height, top and left.
            Dim st = CType(r, printkabd).stamp_img
            ' Meter's four values are compared in order with the stamp's width, height, top and
            ' left.
            Assert.Equal({Fm.meter.st01.EditValue, Fm.meter.st02.EditValue, Fm.meter.st03.EditValue, Fm.meter.st04.EditValue}.Select(Function(x) CSng(x)),
                         {st.SizeF.Width, st.SizeF.Height, st.LocationFloat.Y, st.LocationFloat.X})

            ' The first invoice's line opens doff: both receipts, 400 paid, nothing left; the earlier receipt's line shows it.
            Dim seen As String = ""
            Ui.Handlers("doff") = Sub(f)
                                      Dim o = CType(f, doff)
                                      ' Records the number of receipts, the paid amount and what
                                      ' is left, so one assertion outside the handler can check
                                      ' all three.
                                      seen = o.ListView1.Items.Count & ":" & Val(o.madfo.Text) & ":" & Val(o.bak.Text)
                                      ' Picks TR-K0's line by its number in column 2, to see that
                                      ' it opens from doff.
                                      o.ListView1.Items.Cast(Of ListViewItem)().First(Function(x) x.SubItems(2).Text = "97100").Selected = True
                                      Try
                                          Ui.Raise(o.ListView1, "OnDoubleClick")
                                      Catch ex As Exception
                                          ' An exception is added to seen instead of escaping, so
                                          ' a failure shows in the assertion below rather than
                                          ' inside the open window.
                                          seen &= " " & If(ex.InnerException, ex).Message
                                      End Try
                                      o.Close()
                                  End Sub
            ' Column 1 of row 0 is the first invoice's line in the receipt's grid.
            Ui.Raise(k.dg, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
            ' Two receipts paid 150 + 250 = 400, and 500 - 100 cash - 400 = 0 is left.
            Assert.Equal("2:400:0", seen)
            ' Opening TR-K0 from doff reloads the same default receipt form with that voucher.
            Assert.Equal({"view", "97100", "150"}, {k.hala.Text, k.s_code.Text, CDec(k.amount0.Text).ToString("0")})
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub Payment_is_saved_printed_in_words_edited_and_deleted()
        LoginTests.Login("admin", "123")
        Try
            Seed()
            ' The maximum is read through its text and Val, so an empty result counts as 0 and the
            ' first number is 1.
            Dim expected As Integer = CInt(Val(db.Scalar("SELECT max(s_code) FROM sarf WHERE branch_id=1 AND yr=@y", "@y", yr).ToString)) + 1
            Main.سندصرفToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim s = Fm.sarf
            Assert.Equal(CStr(expected), s.s_code.Text)
            PickAccount(Expense, ExpenseName)
            s.Button5.PerformClick()
            ' Picking the account also fills namee with the account name.
            Assert.Equal({Expense, ExpenseName, ExpenseName}, {s.ac_code.Text, s.ac_name.Text, s.namee.Text})
            s.box_name.Text = BoxA
            ' A fractional amount, so the amount in words carries the half as the smaller currency
            ' unit as well.
            s.amount.Text = "1250.5"
            s.s_kind.Text = "مصروفات عمومية وإدارية"
            s.mostalem.Text = "علي"
            s.memo.Text = "كهرباء"
            s.Button6.PerformClick()
            Assert.Contains("تم الحفظ", Ui.Last())
            ' Each column is read by account alone. This works because Cleanup leaves no other
            ' payment to the expense account.
            Dim row = Function() String.Join("|", {"s_code", "s_kind", "namee", "mostalem", "box_name", "user_add"}.Select(
                Function(c) CStr(db.Scalar("SELECT " & c & " FROM sarf WHERE ac_code=@c", "@c", Expense))))
            Dim amount = Function() CDec(db.Scalar("SELECT amount FROM sarf WHERE ac_code=@c", "@c", Expense))
            Assert.Equal(expected & "|مصروفات عمومية وإدارية|" & ExpenseName & "|علي|" & BoxA & "|admin", row())
            Assert.Equal(1250.5D, amount())

            Dim r = ReportsTests.OpenPreview(Sub() s.Button2.PerformClick())
            Assert.Equal({"فقط ألف ومائتان وخمسون ريال وخمسون هللة لا غير"}, r.PrintedTexts("wamount"))
            Assert.Equal({CStr(expected), ExpenseName, "علي", BoxA}, {r.PrintedTexts("s_code").Single(), r.PrintedTexts("namee").Single(), r.PrintedTexts("mostalem").Single(), r.PrintedTexts("box_name").Single()})

            ' Edit changes the saved row; delete, once confirmed, removes it.
            s.Button7.PerformClick()
            s.amount.Text = "300"
            s.Button6.PerformClick()
            Assert.Contains("تم التعديل", Ui.Last())
            Assert.Equal(300D, amount())
            ' The other columns, including user_add, are unchanged by the edit.
            Assert.Equal(expected & "|مصروفات عمومية وإدارية|" & ExpenseName & "|علي|" & BoxA & "|admin", row())
            ' Yes answers the delete confirmation. Finish puts it back to No.
            Ui.Answer3 = DialogResult.Yes
            s.Button8.PerformClick()
            Assert.Contains("تم الحذف", Ui.Last())
            Assert.Equal(0, db.Scalar("SELECT count(*) FROM sarf WHERE ac_code=@c", "@c", Expense))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub Transfer_moves_the_amount_from_one_box_to_the_other_and_is_printed_in_words()
        LoginTests.Login("admin", "123")
        Try
            Seed()
            Main.تحويلمنخزينةإلىأخرىToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim t = Fm.trans_to_box
            ' The transfer form starts with the program's default from box.
            Assert.Equal("الصندوق الرئيسي", t.from_box.Text)
            t.from_box.Text = BoxA
            t.to_box.Text = BoxB
            t.amount.Text = "250"
            t.memo.Text = "تغذية"
            t.Button6.PerformClick()
            Assert.Contains("تم الحفظ", Ui.Last())
            ' The key is found by both boxes and the amount, since the screen does not show it in
            ' advance.
            Dim ky As String = db.Scalar("SELECT id_ky FROM trans WHERE from_box=@a AND to_box=@b AND amount=250", "@a", BoxA, "@b", BoxB)
            ' Inflow minus outflow in harakat2 for one box and this transfer. The transfer gives
            ' box A -250 and box B +250.
            Dim net = Function(box As String) CDec(db.Scalar("SELECT sum(amount0)-sum(amount) FROM harakat2 WHERE box_name=@b AND id_ky=@k", "@b", box, "@k", ky))
            Assert.Equal({-250D, 250D}, {net(BoxA), net(BoxB)})

            Dim r = ReportsTests.OpenPreview(Sub() t.Button2.PerformClick())
            Assert.Equal({"فقط مائتان وخمسون ريال لا غير"}, r.PrintedTexts("wamount"))
            Assert.Equal({BoxA, BoxB, "تغذية"}, {r.PrintedTexts("from_box").Single(), r.PrintedTexts("to_box").Single(), r.PrintedTexts("memo").Single()})
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub Treasury_movement_lists_a_box_in_a_range_with_its_totals_prints_them_and_opens_the_vouchers()
        LoginTests.Login("admin", "123")
        Try
            Seed()
            SeedMovements()
            Dim a = Movement(BoxA, New Date(yr, 2, 5), New Date(yr, 2, 20))
            ' Only the four lines of branch 1 dated inside the range appear, in date order: the
            ' sale on the 9th, the receipt on the 10th, then the payment and the transfer on the
            ' 11th.
            Assert.Equal({"بيع", "قبض", "صرف", "تحويل صادر"}, Col(a.ListView1, 3))
            Assert.Equal({"97202", "97203", "97204", "97205"}, Col(a.ListView1, 4))
            Assert.Equal({100D, 700D, 0D, 0D}, Nums(Col(a.ListView1, 5)))
            Assert.Equal({0D, 0D, 150D, 250D}, Nums(Col(a.ListView1, 6)))
            ' Earlier balance 1050, in 100 + 700 = 800, out 150 + 250 = 400, net 800 - 400 = 400,
            ' end balance 1050 + 400 = 1450.
            Assert.Equal({1050D, 800D, 400D, 400D, 1450D}, Nums({a.sabek.Text, a.total_in.Text, a.total_out.Text, a.safi.Text, a.rased.Text}))

            Dim r = ReportsTests.OpenPreview(Sub() a.Button6.PerformClick())
            Assert.Equal({"بيع", "قبض", "صرف", "تحويل صادر"}, r.PrintedTexts("ss_kind"))
            Assert.Equal(BoxA, r.PrintedTexts("box_name0").Single())
            Assert.Equal({1050D, 400D, 1450D}, Nums({"rased_sabek", "safis", "g1"}.Select(Function(c) r.PrintedTexts(c).Single())))

            ' The counter-account filter keeps the customer's lines.
            PickAccount(Cust, CustName)
            ' Button1 applies the picked customer as the counter account, and Button9 runs the
            ' search again with it.
            a.Button1.PerformClick()
            a.Button9.PerformClick()
            ' Only the sale and the receipt name the customer. The payment is to the expense
            ' account, and the transfer has no account.
            Assert.Equal({"بيع", "قبض"}, Col(a.ListView1, 3))
            ' Button12 and a new search bring back the payment and transfer lines that the
            ' double-clicks below need.
            a.Button12.PerformClick()
            a.Button9.PerformClick()

            ' Double-clicking a line opens its voucher in view mode.
            DoubleClickLine(a, "صرف")
            Assert.Equal({"True", "view", "97204", "150"}, {CStr(Fm.sarf.Visible), Fm.sarf.hala.Text, Fm.sarf.s_code.Text, CDec(Fm.sarf.amount.Text).ToString("0")})
            DoubleClickLine(a, "تحويل صادر")
            Assert.Equal({"True", "view", BoxA, BoxB}, {CStr(Fm.trans_to_box.Visible), Fm.trans_to_box.hala.Text, Fm.trans_to_box.from_box.Text, Fm.trans_to_box.to_box.Text})
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub Receipts_and_expenses_analyses_total_the_range_per_account_and_kind()
        LoginTests.Login("admin", "123")
        Try
            Seed()
            ' The range is the day before to two days after, so the +1 vouchers are in it and the
            ' +10 ones are not.
            Dim day As New Date(yr, 5, 25)
            Receipt("TR-A1", 97301, day, Cust, BoxA, 100)
            Receipt("TR-A2", 97302, day.AddDays(1), Cust, BoxA, 200)
            Receipt("TR-A3", 97303, day, Cust2, BoxA, 50)
            Receipt("TR-A4", 97304, day.AddDays(10), Cust, BoxA, 999)
            ' Branch 2, so it is expected to stay out of the analysis.
            Receipt("TR-A5", 97305, day, Cust, BoxA, 888, 2)
            Payment("TR-A6", 97306, day, Expense, BoxA, 150, "مصروفات عمومية وإدارية")
            Payment("TR-A7", 97307, day.AddDays(1), Expense, BoxA, 60, "مصروفات أخرى")
            Payment("TR-A8", 97308, day, Cust2, BoxA, 40, "سداد مورد")
            Payment("TR-A9", 97309, day.AddDays(10), Expense, BoxA, 999, "مصروفات أخرى")

            Main.تحليلالمقبوضاتToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim k = Fm.tahlel_kabd
            k.date_from.Text = D(day.AddDays(-1))
            k.date_to.Text = D(day.AddDays(2))
            k.Button9.PerformClick()
            Assert.Equal({Cust, Cust2}, Col(k.ListView1, 1))
            Assert.Equal({"2", "1"}, Col(k.ListView1, 3))
            ' Per customer: 100 + 200 = 300 over two receipts, and 50 over one. The total is 350.
            Assert.Equal({300D, 50D}, Nums(Col(k.ListView1, 4)))
            Assert.Equal(350D, CDec(k.total0.Text))
            PickAccount(Cust, CustName)
            k.Button1.PerformClick()
            k.Button9.PerformClick()
            ' With the customer filter only its own row is left, and the total drops to 300.
            Assert.Equal({Cust}, Col(k.ListView1, 1))
            Assert.Equal(300D, CDec(k.total0.Text))

            Main.تحليلالمصروفاتToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim s = Fm.tahlel_sarf
            s.date_from.Text = D(day.AddDays(-1))
            s.date_to.Text = D(day.AddDays(2))
            s.Button9.PerformClick()
            ' Cust2's payment of 40 counts as an account too. The expense account has 150 + 60 =
            ' 210, and the 999 is out of range.
            Assert.Equal({Cust2, Expense}, Col(s.ListView1, 1))
            Assert.Equal({40D, 210D}, Nums(Col(s.ListView1, 4)))
            Assert.Equal(250D, CDec(s.total0.Text))
            ' The per-kind list is sorted here, so only its contents are checked and not its
            ' order.
            Assert.Equal({"سداد مورد", "مصروفات أخرى", "مصروفات عمومية وإدارية"}, Col(s.ListView2, 1).OrderBy(Function(x) x, StringComparer.Ordinal))
            Assert.Equal({40D, 60D, 150D}, Nums(Col(s.ListView2, 3)).OrderBy(Function(x) x))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub Box_statement_shows_the_opening_period_and_closing_balances_of_the_year()
        LoginTests.Login("admin", "123")
        Try
            Seed()
            SeedMovements()
            ' A receipt of last year dated inside the range is left out of the list and of the totals alike.
            Receipt("TR-M7", 97208, New Date(yr, 2, 12), Cust, BoxA, 77)
            db.Exec("UPDATE kabd SET yr=@y WHERE id_ky='TR-M7'", "@y", yr - 1)
            Main.كشفحسابصندوقمنالحركاتToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim h = Fm.kashf_h_Box
            ' Box A is picked through its account code 1271.
            PickAccount("1271", BoxA)
            h.Button1.PerformClick()
            Assert.Equal(BoxA, h.ac_name.Text)
            h.from_date.Text = D(New Date(yr, 2, 5))
            h.to_date.Text = D(New Date(yr, 2, 20))
            Dim r = ReportsTests.OpenPreview(Sub() h.Button9.PerformClick())
            Assert.Equal({"بيع", "قبض", "صرف", "تحويل صادر"}, r.PrintedTexts("kind"))
            Assert.Equal({100D, 700D, 0D, 0D}, Nums(r.PrintedTexts("ac_maden")))
            Assert.Equal({0D, 0D, 150D, 250D}, Nums(r.PrintedTexts("ac_dayen")))
            ' Opening 1000 + 50 (last year's 500 is inside the carried opening), period 800 in and 400 out.
            Assert.Equal({1050D, 0D, 1850D, 400D, 1450D}, Nums({"a1", "a2", "m1", "m2", "safi"}.Select(Function(c) r.PrintedTexts(c).Single())))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub Attachments_button_opens_the_voucher_documents()
        LoginTests.Login("admin", "123")
        Try
            Seed()
            Dim seen As String = ""
            Ui.Handlers("DocsImage") = Sub(f)
                                           Dim o = CType(f, DocsImage)
                                           seen = o.table_name.Text & "|" & String.Join(",", o.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(g) Not g.IsNewRow).Select(Function(g) CStr(g.Cells("FileName").Value)))
                                           o.Close()
                                       End Sub
            ' Both forms are opened from the menu so that each has an id_ky for its new voucher.
            Main.سندقبضToolStripMenuItem.PerformClick()
            Ui.Pump()
            Main.سندصرفToolStripMenuItem.PerformClick()
            Ui.Pump()
            For Each v In {New With {.t = "kabd", .ky = Fm.kabd.id_ky.Text, .b = Fm.kabd.Button1}, New With {.t = "sarf", .ky = Fm.sarf.id_ky.Text, .b = Fm.sarf.Button1}}
                ' Four rows per form: two with this table and key, one with another key, and one
                ' with the same key but another table. Only the first two should be listed.
                For Each x In {({v.t, v.ky, v.t & "-1.pdf"}), ({v.t, v.ky, v.t & "-2.jpg"}), ({v.t, "other", "other.pdf"}), ({"f_sale", v.ky, "sale.pdf"})}
                    ' The 'TR-doc' description lets Cleanup remove these rows.
                    db.Exec("INSERT INTO Tb_Files (table_name,id_ky,Descriptions,FileName,FileNameUnique,exctenseions) VALUES (@t,@k,'TR-doc',@f,@f,N'')", "@t", x(0), "@k", x(1), "@f", x(2))
                Next
                ' seen is reset each time, so a handler that never ran leaves it empty and fails
                ' the comparison.
                seen = ""
                v.b.PerformClick()
                Assert.Equal(v.t & "|" & v.t & "-1.pdf," & v.t & "-2.jpg", seen)
            Next
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub Vouchers_refuse_a_missing_account_amount_or_box_and_a_transfer_to_the_same_box()
        LoginTests.Login("admin", "123")
        Try
            Seed()
            Main.سندقبضToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim k = Fm.kabd
            ' Earlier messages are cleared before the click, so only a message raised by this
            ' click can match.
            Dim says = Sub(b As Button, msg As String)
                           Ui.Pump(100)
                           Ui.Said.Clear()
                           b.PerformClick()
                           Assert.Equal("msgbox_f: " & msg, Ui.Last())
                       End Sub
            ' Asking for invoices before any account is chosen.
            says(k.Button3, "يجب اختيار الحساب أولاً")
            k.amount0.Text = "100"
            says(k.Button6, "يجب اختيار الحساب")
            PickAccount(Cust, CustName)
            k.Button5.PerformClick()
            ' Cleanup removed every invoice of this customer, so none are left to list.
            says(k.Button3, "لا توجد فواتير متبقية لهذا الحساب")
            k.amount0.Text = ""
            says(k.Button6, "يجب كتابة المبلغ")
            k.amount0.Text = "100"
            k.box_name.Text = ""
            ' With account and amount both set, the empty box is the only thing left to be
            ' refused.
            says(k.Button6, "يجب اختيار الصندوق")

            Main.سندصرفToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim s = Fm.sarf
            s.amount.Text = "100"
            says(s.Button6, "يجب اختيار الحساب")
            PickAccount(Expense, ExpenseName)
            s.Button5.PerformClick()
            ' Non-numeric text is refused just like a missing amount.
            s.amount.Text = "abc"
            says(s.Button6, "يجب كتابة المبلغ")

            Main.تحويلمنخزينةإلىأخرىToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim t = Fm.trans_to_box
            t.from_box.Text = BoxA
            t.amount.Text = "100"
            ' The empty destination is checked first, then the same box as the source, then an
            ' amount of 0.
            says(t.Button6, "يجب اختيار الصندوق المحول منه والصندوق المحول إليه")
            t.to_box.Text = BoxA
            says(t.Button6, "لا يمكن التحويل إلى نفس الصندوق")
            t.to_box.Text = BoxB
            t.amount.Text = "0"
            says(t.Button6, "يجب كتابة المبلغ")

            ' None of the refused vouchers reached the database.
            Assert.Equal(0, db.Scalar("SELECT count(*) FROM kabd WHERE ac_code=@c", "@c", Cust))
            Assert.Equal(0, db.Scalar("SELECT count(*) FROM sarf WHERE ac_code=@c", "@c", Expense))
            Assert.Equal(0, db.Scalar("SELECT count(*) FROM trans WHERE from_box=@a", "@a", BoxA))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub Plain_user_without_the_treasury_rights_is_refused_the_screens_edit_and_delete()
        Dim u As String = "t_treasury_user"
        Try
            Seed()
            ' The user's default box is box A. The insert sets no d01, and d01 is set to 1 further
            ' down to allow the treasury movement.
            db.Exec("INSERT INTO users (User_ID, U_username, U_pasward, u_level, defult_box_name, Defult_BoxID, defult_Branch_Name, Defult_BranchID, Defult_Stor_Name, Defult_StorID) " &
                    "VALUES (771, @u, '1', N'مستخدم', @b, '1271', N'الفرع الرئيسي', 1, N'المخزن الرئيسي', 1)", "@u", u, "@b", BoxA)
            db.Exec("INSERT INTO user_year (User_ID, U_username, yr) VALUES (771, @u, @y)", "@u", u, "@y", yr)
            db.Exec("INSERT INTO UserBarnch (User_ID, U_username, BranchID, BarnchName) VALUES (771, @u, 1, N'الفرع الرئيسي')", "@u", u)
            db.Exec("INSERT INTO UserBox (User_ID, U_username, BoxID, BoxName) VALUES (771, @u, '1271', @b)", "@u", u, "@b", BoxA)
            db.Exec("INSERT INTO UserStor (User_ID, U_username, StorID, StorName) VALUES (771, @u, 1, N'المخزن الرئيسي')", "@u", u)
            ' Three vouchers dated today in box A, for the movement screen to show once it is
            ' allowed.
            Receipt("TR-P1", 97401, Date.Today, Cust, BoxA, 10)
            Payment("TR-P2", 97402, Date.Today, Expense, BoxA, 20, "مصروفات أخرى")
            Transfer("TR-P3", 97403, Date.Today, BoxA, BoxB, 30)
            ' The refusal text carries the user's name, followed by two spaces.
            Dim refused As String = "msgbox_f: عفوا يا سيد : " & u & "  ليس لديك صلاحية"
            LoginTests.Login(u, "1")
            Assert.Equal("مستخدم", GlobalVariables.u_level)
            ' Each of the seven treasury menu items must give the refusal.
            For Each item In {Main.الخزينةToolStripMenuItem, Main.سندقبضToolStripMenuItem, Main.سندصرفToolStripMenuItem, Main.تحويلمنخزينةإلىأخرىToolStripMenuItem,
                              Main.تحليلالمقبوضاتToolStripMenuItem, Main.تحليلالمصروفاتToolStripMenuItem, Main.كشفحسابصندوقمنالحركاتToolStripMenuItem}
                Ui.Pump(100)
                Ui.Said.Clear()
                item.PerformClick()
                Assert.Equal(refused, Ui.Last())
            Next
            ' No treasury screen may be left visible after the refusals.
            Assert.Empty(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso (TypeOf f Is kabd OrElse TypeOf f Is sarf OrElse TypeOf f Is trans_to_box OrElse
                         TypeOf f Is all_boxes OrElse TypeOf f Is tahlel_kabd OrElse TypeOf f Is tahlel_sarf OrElse TypeOf f Is kashf_h_Box)))

            ' With the treasury movement allowed, the vouchers open in view mode but edit and delete are refused.
            db.Exec("UPDATE users SET d01=1 WHERE U_username=@u", "@u", u)
            Main.Hide()
            ' The main window is hidden and the user logs in again after the update, before any
            ' screen is opened.
            LoginTests.Login(u, "1")
            ' Yes is given in advance, so the refusal seen below cannot come from a declined
            ' confirmation.
            Ui.Answer3 = DialogResult.Yes
            Dim a = Movement(BoxA, Date.Today, Date.Today)
            For Each v In {New With {.kind = "قبض", .f = CType(Fm.kabd, Form)}, New With {.kind = "صرف", .f = CType(Fm.sarf, Form)}, New With {.kind = "تحويل صادر", .f = CType(Fm.trans_to_box, Form)}}
                DoubleClickLine(a, v.kind)
                For Each b In {"Button7", "Button8"}
                    Ui.Pump(100)
                    Ui.Said.Clear()
                    ' The search includes child controls, so the buttons are found even when they
                    ' sit inside containers. Button7 is edit and Button8 is delete.
                    CType(v.f.Controls.Find(b, True)(0), Button).PerformClick()
                    Assert.Equal(refused, Ui.Last())
                Next
                v.f.Close()
            Next
            ' All three vouchers still have their box A row in harakat2, so no refused delete
            ' removed anything.
            Assert.Equal(3, db.Scalar("SELECT count(*) FROM harakat2 WHERE id_ky IN ('TR-P1','TR-P2','TR-P3') AND box_name=@b", "@b", BoxA))
        Finally
            ' The user's rows are removed here because Cleanup touches only the accounts and
            ' vouchers.
            db.Exec("DELETE FROM users WHERE U_username=@u", "@u", u)
            For Each t In {"user_year", "UserBarnch", "UserBox", "UserStor"}
                db.Exec("DELETE FROM " & t & " WHERE U_username=@u", "@u", u)
            Next
            Finish()
        End Try
    End Sub
End Class
