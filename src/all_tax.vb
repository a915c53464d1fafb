' Lists tax-bearing documents for a date range and a set of filters, prints that list, and builds
' a summary tax return from per-category sums. fill_all_tax runs a parameterised query into the
' form-level adapter da and DataSet ds. print_report binds its report to the same ds table
' "Table1", so it shows whatever the last search returned. Button7_Click builds its own criteria
' string and gets every figure through Dsum without touching ds. Both query paths read the date
' fields with CDate, and choose the _m view when the branch property Branche_tax_e reads "True".
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Public Class all_tax
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    ''' <summary>
    ''' Created once in Load, then cleared and refilled by each search. print_report binds to it
    ''' directly, so the printed rows are the rows of the most recent fill.
    ''' </summary>
    Dim ds As DataSet
    Dim CON As New ClassConvertNO
    Private Sub all_tax_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A plain user needs at least one of the three permission flags. Without one, Load stops
        ' here, leaving the branch combo unfilled and no categories checked.
        If u_level = "مستخدم" And Not u_s01 And Not u_s05 And Not u_s17 Then
            msgbox_f0("عفوا يا سيد : " + My.Settings.user_in + "  ليس لديك صلاحية")
            Exit Sub
        End If
        ComboBoxData_non_fasl_Bransh(BrancheName0, branch_id0)
        ' The one DataSet reused by every search; fill_all_tax clears it rather than replacing it.
        ds = New DataSet()

        Dim isChecked As Boolean = True
        ' Every category starts checked, so the first search covers all kinds.
        For i As Integer = 0 To List1.Items.Count - 1
            List1.SetItemChecked(i, isChecked)
        Next i
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds a SELECT from the filters, with account, branch and ex sent as parameters, fills ds
    ''' as "Table1", then copies each row into ListView1 while summing the debit and credit tax
    ''' columns. The shared connection Conn is opened here and closed on both the success path and
    ''' the error path.
    ''' </summary>
    Sub fill_all_tax()

        Try

            Me.ListView1.Items.Clear()
            Conn.Open()
            Dim strSearch As String = String.Empty
            Dim date_f As Date
            ' Parsed with the current culture, then rewritten month/day/year so the literal put
            ' into the SQL does not depend on the user's culture.
            date_f = CDate(date_from.Text)
            Dim date_fString As String = Format((date_f), "MM/dd/yyyy")

            Dim date_t As Date
            date_t = CDate(date_to.Text)
            Dim date_tString As String = Format((date_t), "MM/dd/yyyy")

            strSearch = "Select * from tax_detail_02 "
            ' The same filters run against a different view when the branch property flag is
            ' "True".
            If DLookup2("Branche_tax_e", "Branche_props") = "True" Then strSearch = "Select * from tax_detail_02_m "

            strSearch = strSearch + "where fs_date >='" & date_fString & "' and  fs_date <='" & date_tString & "'"
            strSearch = strSearch + " and ac_code like @ac_code"
            Dim cc As String
            ' An empty branch becomes LIKE '%%', which matches every non-null branch_id. A chosen
            ' branch is compared exactly. The parameter set at the matching branch below must use
            ' the same test.
            If String.IsNullOrEmpty(branch_id0.Text) Then
                strSearch = strSearch + " and branch_id like @branch_id"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                strSearch = strSearch + " and branch_id = @branch_id"
            End If
            ' "All" adds no condition, "collected" keeps rows with a nonzero bal_tax, and "not
            ' collected" keeps rows where it is zero. Any other text also adds nothing.
            If tah.Text = "الكل" Then
            ElseIf tah.Text = "محصلة" Then
                strSearch = strSearch & " and bal_tax <> 0 "
            ElseIf tah.Text = "غير محصلة" Then
                strSearch = strSearch & " and bal_tax = 0 "
            End If
            strSearch = strSearch + " and ex like @ex"
            strSearch = strSearch & " and kind In ("
            cc = ","
            ' Each checked kind is quoted and followed by a comma, and the Substring below trims
            ' the last comma. For example, kinds A and B give " and kind In ('A','B')".
            ' Button9_Click makes sure at least one kind is checked before calling.
            For Each checkedItem In List1.CheckedItems
                strSearch = strSearch & "'" & checkedItem & "'" & cc

            Next
            strSearch = strSearch.Substring(0, strSearch.Length - 1)
            strSearch = strSearch & ")"
            cmd = New SqlCommand(strSearch, Conn)
            cmd.Parameters.AddWithValue("@ac_code", "%" & ac_code0.Text & "%")
            If String.IsNullOrEmpty(branch_id0.Text) Then
                cmd.Parameters.AddWithValue("@branch_id", "%" & branch_id0.Text & "%")
            Else
                cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            End If
            cmd.Parameters.AddWithValue("@ex", "%" & ex0.Text & "%")
            ' A timeout of zero lets the command run without a time limit.
            cmd.CommandTimeout = 0
            da = New SqlDataAdapter(cmd)
            ' Clearing first keeps a repeated search from appending to the earlier rows.
            ' ds.Tables(0) below is the "Table1" that Fill creates.
            ds.Clear()
            da.Fill(ds, "Table1")

            Dim i As Integer = 0
            ' The totals live in text boxes as numbers and are re-read with Val on every row.
            total_maden.Text = 0
            total_dayen.Text = 0
            total_safi.Text = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Slots 0 to 13 map in order to the list view columns, and slot 0 is a running row
                ' number starting at 1.
                Dim arr(19) As String
                arr(0) = i + 1
                arr(1) = ds.Tables(0).Rows(i)("kind").ToString()
                arr(2) = ds.Tables(0).Rows(i)("ex").ToString()
                arr(3) = ds.Tables(0).Rows(i)("oto").ToString()
                ' The date goes through CDate, so it shows in the current culture's short date
                ' form rather than the raw column text.
                arr(4) = CDate(ds.Tables(0).Rows(i)("fs_date").ToString())
                arr(5) = ds.Tables(0).Rows(i)("fs_code").ToString()
                arr(6) = ds.Tables(0).Rows(i)("ac_name").ToString()
                arr(7) = ds.Tables(0).Rows(i)("sf_b_total").ToString()
                arr(8) = ds.Tables(0).Rows(i)("sf_khasm_c").ToString()
                arr(9) = ds.Tables(0).Rows(i)("sf_a_total").ToString()
                arr(10) = ds.Tables(0).Rows(i)("tax_dayen").ToString()
                arr(11) = ds.Tables(0).Rows(i)("tax_maden").ToString()
                arr(12) = ds.Tables(0).Rows(i)("sf_total").ToString()
                arr(13) = ds.Tables(0).Rows(i)("stor_name").ToString()

                ' Running totals with net = credit minus debit. For example, rows with tax_dayen
                ' 150 and 50 and a single tax_maden 30 end as 200, 30 and a net of 170.
                total_dayen.Text = Val(total_dayen.Text) + Val(arr(10))
                total_maden.Text = Val(total_maden.Text) + Val(arr(11))
                total_safi.Text = total_dayen.Text - Val(total_maden.Text)
                Dim itm As New ListViewItem(arr)
                ListView1.Items.Add(itm)
            Next i
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
            MsgBox(ex.ToString)
            Conn.Close()
        End Try


    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Clears these two fields before each search, and refuses to search with no category
        ' checked, since the In list would then be empty.
        oto00.Text = ""
        fs_code0.Text = ""
        If List1.CheckedItems.Count < 1 Then
            msgbox_f0("يجب اختيار فئة سندات واحده على الأقل لعرض التقرير")
            Exit Sub
        End If
        fill_all_tax()
    End Sub

    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        ' The picker's displayed text is copied as is, and date_from_Leave checks it later.
        date_from.Text = DTP1.Text
    End Sub

    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        date_to.Text = DTP2.Text
    End Sub

    Private Sub reng_SelectedIndexChanged(sender As Object, e As EventArgs) Handles reng.SelectedIndexChanged

        ' Each named range writes both date fields. "From date" only moves focus back to the combo
        ' and leaves the fields for manual entry.
        Select Case reng.Text
            Case "من تاريخ"
                reng.Focus()
            Case "اليوم"
                date_from.Text = Date.Today
                date_to.Text = Date.Today
            Case "الأمس"
                ' Yesterday is used for both ends, so the range covers one day.
                date_from.Text = DateAdd(DateInterval.Day, -1, Date.Today)
                date_to.Text = DateAdd(DateInterval.Day, -1, Date.Today)
            Case "الشهر الحالي"
                ' Built from today's year and month, so it holds in any culture. A 30-day month
                ' ends on day 30.
                date_from.Text = New Date(Date.Today.Year, Date.Today.Month, 1)
                date_to.Text = New Date(Date.Today.Year, Date.Today.Month, Date.DaysInMonth(Date.Today.Year, Date.Today.Month))
            Case "العام الحالي"
                date_from.Text = CDate("01/01/" & Year(Date.Today))
                date_to.Text = CDate("31/12/" & Year(Date.Today))
            Case "العام السابق"
                ' Subtraction binds tighter than &, so the previous year's number is appended to
                ' the day/month prefix.
                date_from.Text = CDate("01/01/" & Year(Date.Today) - 1)
                date_to.Text = CDate("31/12/" & Year(Date.Today) - 1)
            ' "From the start" fills the same range as the current year.
            Case "من البداية"
                date_from.Text = CDate("01/01/" & Year(Date.Today))
                date_to.Text = CDate("31/12/" & Year(Date.Today))
        End Select
    End Sub

    Private Sub date_from_Leave(sender As Object, e As EventArgs) Handles date_from.Leave
        ' Keeps focus in the field until its text parses as a date, since both queries pass it to
        ' CDate.
        If IsDate(date_from.Text) = False Then
            MsgBox("تاريخ غير صالح")
            date_from.Focus()
        End If

    End Sub

    Private Sub date_to_Leave(sender As Object, e As EventArgs) Handles date_to.Leave
        If IsDate(date_to.Text) = False Then
            MsgBox("تاريخ غير صالح")
            date_to.Focus()
        End If

    End Sub

    Private Sub btn_k_Click(sender As Object, e As EventArgs) Handles btn_k.Click
        ' frms tells the modal account picker which form opened it. s1 is focused only after
        ' ShowDialog returns.
        acount_in.frms.Text = "all_tax1"

        acount_in.ShowDialog()
        acount_in.s1.Focus()

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' With the code empty, the account filter becomes LIKE '%%' and matches every non-null
        ' code.
        ac_code0.Text = ""
        ac_name0.Text = ""
    End Sub
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)

        ' Runs at the start of every print job of either report and sets the copy count from
        ' c_print.
        e.PrintDocument.PrinterSettings.Copies = c_print

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' An empty ex matches every non-null value through the '%' wildcards.
        ex0.Text = ""
    End Sub


    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        print_report()
    End Sub

    ''' <summary>
    ''' Shows a preview of the tax_rep_01 report, bound to the rows of the last fill_all_tax.
    ''' Running it before any search binds an empty table.
    ''' </summary>
    Sub print_report()
        Dim rep01 = New tax_rep_01
        rep01.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
        '---------------------------------------
        rep01.copmpany.Text = General_copmpany_a_t

        rep01.et1.Text = General_eta_t

        rep01.user.Text = My.Settings.user_in
        '------------------------------------
        rep01.DataAdapter = Nothing
        rep01.DataMember = Nothing
        rep01.DataSource = Nothing
        rep01.DataAdapter = da
        rep01.DataMember = "Table1"
        rep01.DataSource = ds
        '----------------------------------------------
        rep01.from_date.Text = date_from.Text
        rep01.to_date.Text = date_to.Text
        '------------------------------------------
        Dim postb_1 As XRBinding = New XRBinding("Text", ds, "Table1.kind")
        rep01.f_kind.DataBindings.Add(postb_1)
        '-----------------------------
        Dim postb_2 As XRBinding = New XRBinding("Text", ds, "Table1.ex")
        rep01.ex.DataBindings.Add(postb_2)
        '-----------------------------
        Dim postb_3 As XRBinding = New XRBinding("Text", ds, "Table1.fs_code")
        rep01.fs_code.DataBindings.Add(postb_3)
        '-----------------------------
        Dim postb_4 As XRBinding = New XRBinding("Text", ds, "Table1.fs_date", "{0:dd'/'MM'/'yyyy}")
        rep01.fs_date.DataBindings.Add(postb_4)
        '-----------------------------
        Dim postb_5 As XRBinding = New XRBinding("Text", ds, "Table1.ac_name")
        rep01.ac_name.DataBindings.Add(postb_5)

        '-----------------------------
        Dim postb_6 As XRBinding = New XRBinding("Text", ds, "Table1.sf_a_total")
        rep01.fs_total.DataBindings.Add(postb_6)
        '-----------------------------
        Dim postb_7 As XRBinding = New XRBinding("Text", ds, "Table1.tax_dayen")
        rep01.tax_dayen.DataBindings.Add(postb_7)
        '-----------------------------
        Dim postb_8 As XRBinding = New XRBinding("Text", ds, "Table1.tax_maden")
        rep01.tax_maden.DataBindings.Add(postb_8)
        '-----------------------------
        Dim postb_9 As XRBinding = New XRBinding("Text", ds, "Table1.sf_total")
        rep01.fs_safi_a.DataBindings.Add(postb_9)
        '------------------------------------------
        Dim postb_10 As XRBinding = New XRBinding("Text", ds, "Table1.tax_dayen")
        rep01.t_tax_dayen.DataBindings.Add(postb_10)
        '-----------------------------
        Dim postb_11 As XRBinding = New XRBinding("Text", ds, "Table1.tax_maden")
        rep01.t_tax_maden.DataBindings.Add(postb_11)
        '-----------------------------
        Dim postb_12 As XRBinding = New XRBinding("Text", ds, "Table1.sf_a_total")
        rep01.t_fs_total.DataBindings.Add(postb_12)
        '-----------------------------
        Dim postb_13 As XRBinding = New XRBinding("Text", ds, "Table1.sf_total")
        rep01.t_fs_safi_a.DataBindings.Add(postb_13)

        '------------------------------------------
        rep01.PrinterName = u_invoice_printer
        ' Each call creates a new report, so the handler goes onto that report's own printing
        ' system.
        AddHandler rep01.PrintingSystem.StartPrint, New DevExpress.XtraPrinting.PrintDocumentEventHandler(AddressOf ReportOnStartPrint)

        rep01.ShowPreview()
    End Sub

    ''' <summary>
    ''' Builds the summary tax return report. Every figure is a separate Dsum over the same
    ''' criteria, narrowed by the category code k.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If List1.CheckedItems.Count < 1 Then
            msgbox_f0("يجب اختيار فئة سندات واحده على الأقل لعرض التقرير")
            Exit Sub
        End If
        Dim tax = New tax_inv
        tax.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
        '---------------------------------------
        tax.copmpany.Text = General_copmpany_a_t

        tax.et1.Text = General_eta_t

        tax.user.Text = My.Settings.user_in
        Dim strSearch As String = String.Empty
        Dim date_f As Date
        date_f = CDate(date_from.Text)
        Dim date_fString As String = Format((date_f), "MM/dd/yyyy")

        Dim date_t As Date
        date_t = CDate(date_to.Text)
        Dim date_tString As String = Format((date_t), "MM/dd/yyyy")

        ' This is a bare criteria string, with no SELECT or WHERE, passed as Dsum's third
        ' argument.
        strSearch = strSearch + "fs_date >='" & date_fString & "' and  fs_date <='" & date_tString & "'"
        ' Values are inlined into the filter, so single quotes are doubled. An empty branch matches
        ' every branch and a chosen one exactly, as in fill_all_tax.
        strSearch = strSearch + If(branch_id0.Text = "", " and branch_id like '%%'", " and branch_id ='" & branch_id0.Text.Replace("'", "''") & "'")

        strSearch = strSearch + " and ac_code like '%" & ac_code0.Text.Replace("'", "''") & "%'"
        strSearch = strSearch + " and ex like '%" & ex0.Text.Replace("'", "''") & "%'"
        strSearch = strSearch & " and kind In ("
        Dim cc As String = ","
        For Each checkedItem In List1.CheckedItems
            ' The kind list is built the same way as in fill_all_tax, with the last comma trimmed
            ' below.
            strSearch = strSearch & "'" & checkedItem & "'" & cc

        Next
        strSearch = strSearch.Substring(0, strSearch.Length - 1)
        strSearch = strSearch & ")"
        tax.from_date.Text = date_from.Text
        tax.to_date.Text = date_to.Text
        Dim ff As String

        ' Without the flag, this report reads tax_detail_01, while the list reads tax_detail_02.
        If DLookup2("Branche_tax_e", "Branche_props") = "True" Then
            ff = "tax_detail_02_m"
        Else
            ff = "tax_detail_01"
        End If
        ' Codes 1 to 5 give amounts a01 to a05, and a06 is their sum. Val turns each returned
        ' value into a number before storing.
        tax.a01.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='1'"))
        tax.a02.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='2'"))
        tax.a03.Text = Val(Dsum("sf_a_total", ff, strSearch & "  And k='3'"))
        tax.a04.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='4'"))
        tax.a05.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='5'"))
        tax.a06.Text = Val(tax.a01.Text) + Val(tax.a02.Text) + Val(tax.a03.Text) + Val(tax.a04.Text) + Val(tax.a05.Text)

        ' Codes r1 to r5 fill a07 to a11 the same way, and a12 is their sum.
        tax.a07.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='r1'"))
        tax.a08.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='r2'"))
        tax.a09.Text = Val(Dsum("sf_a_total", ff, strSearch & "  And k='r3'"))
        tax.a10.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='r4'"))
        tax.a11.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='r5'"))

        tax.a12.Text = Val(tax.a07.Text) + Val(tax.a08.Text) + Val(tax.a09.Text) + Val(tax.a10.Text) + Val(tax.a11.Text)
        ' Credit tax on code 1 minus debit tax on code r1. For example, 1400 and 200 give 1200,
        ' which t02 repeats.
        tax.t01.Text = Val(Dsum("tax_dayen", ff, strSearch & "  and k='1'")) - Val(Dsum(" tax_maden", ff, strSearch & "  and k='r1'"))
        tax.t02.Text = tax.t01.Text
        ' Code p1 is split on tax_maden: rows carrying tax go to b01 and zero-tax rows to b01_w.
        ' Both are added into b06.
        tax.b01.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='p1' and tax_maden <> '0' "))
        tax.b01_w.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='p1' and tax_maden = '0' "))
        tax.b02.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='p2'"))
        tax.b03.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='p3'"))
        tax.b04.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='p4'"))
        tax.b05.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='p5'"))
        tax.b07.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='16'"))

        ' Debit tax on p1, less credit tax on code 16.
        tax.t03.Text = Val(Dsum("tax_maden", ff, strSearch & "  and k='p1'")) - Val(Dsum("tax_dayen", ff, strSearch & "  and k='16'"))
        tax.t04.Text = Val(Dsum("tax_maden", ff, strSearch & "  and k='p2'"))
        tax.t05.Text = Val(Dsum("tax_maden", ff, strSearch & "  and k='p3'"))
        ' Code sr1 supplies mr1_1 as an amount and mr1_3 as a tax. mr1_2 is fixed at zero.
        tax.mr1_1.Text = Val(Dsum("sf_a_total", ff, strSearch & "  and k='sr1'"))
        tax.mr1_2.Text = 0
        tax.mr1_3.Text = Val(Dsum("tax_maden", ff, strSearch & "  and k='sr1'"))
        tax.b06.Text = Val(tax.b01.Text) + Val(tax.b02.Text) + Val(tax.b03.Text) + Val(tax.b04.Text) + Val(tax.b05.Text) + Val(tax.mr1_1.Text) + Val(tax.b01_w.Text)

        ' Input tax t06 sums t03 to t05 and mr1_3, and t07 is output tax t02 minus t06. For
        ' example, 1200 and 500 give 700.
        tax.t06.Text = Val(tax.t03.Text) + Val(tax.t04.Text) + Val(tax.t05.Text) + Val(tax.mr1_3.Text)
        tax.t07.Text = Val(tax.t02.Text) - Val(tax.t06.Text)
        tax.t10.Text = Val(tax.t07.Text) + Val(tax.t08.Text) + Val(tax.t08.Text)


        tax.b12.Text = Val(tax.b07.Text) + Val(tax.b08.Text) + Val(tax.b09.Text) + Val(tax.b10.Text) + Val(tax.b11.Text) + Val(tax.mr1_2.Text)
        tax.PrinterName = u_invoice_printer
        AddHandler tax.PrintingSystem.StartPrint, New DevExpress.XtraPrinting.PrintDocumentEventHandler(AddressOf ReportOnStartPrint)
        tax.ShowPreview()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Dim url = "https://www.youtube.com/watch?v=1kF-XOFqgYY&t=12s"
        System.Diagnostics.Process.Start(url)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Resets the collection filter to "all", which adds no condition.
        tah.Text = "الكل"
    End Sub
    Private Sub BrancheName0_Leave(sender As Object, e As EventArgs) Handles BrancheName0.Leave
        If Not String.IsNullOrEmpty(BrancheName0.Text) Then
            ' Resolves the branch id from the chosen name, with quotes doubled for the criteria.
            ' An empty name leaves branch_id0 as it is.
            branch_id0.Text = DLookup("branch_id", "Branche_props", "Branche_copmpany_a='" & BrancheName0.Text.Replace("'", "''") & "'")
        End If
    End Sub
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Clearing both makes the next search match every branch.
        branch_id0.Text = ""
        BrancheName0.Text = ""
    End Sub
    Private Sub BrancheName0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BrancheName0.SelectedIndexChanged
    End Sub
End Class
