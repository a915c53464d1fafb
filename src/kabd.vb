Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

''' <summary>
''' The receipt voucher (سند قبض): kabd holds the voucher, sub_kabd the invoices it settles
''' (k_id_ky = kabd.id_ky). hala is "new", "edit" or "view". The main window opens it new and
''' calls maxid_kabd; doff and all_boxes open a saved one through SQLstr_kabd, SQLsub_kabd and
''' t_Open_kabd.
''' </summary>
Public Class kabd
    ''' <summary>
    ''' CON is used only by Button2_Click, to write the voucher amount in words on the print in the
    ''' branch's main and sub currency.
    ''' </summary>
    Dim CON As New ClassConvertNO

    Private Sub kabd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Boxes are also filled on load, for a form that neither maxid_kabd nor t_Open_kabd
        ' prepared; fill_boxes returns at once when either of them has already filled the list.
        fill_boxes()
    End Sub

    ' The boxes this user may use. Only filled once, so a voucher that t_Open_kabd loaded before
    ' the form was shown keeps its box.
    Private Sub fill_boxes()
        If box_name.Items.Count > 0 Then Exit Sub
        ' The box already in the text is kept across the fill and written back afterwards, so a
        ' loaded or default box survives the list being built.
        Dim b As String = box_name.Text
        ComboBoxData_non_fasl_Box(box_name)
        box_name.Text = b
    End Sub

    ''' <summary>
    ''' A new voucher: the next number of this branch (and year, with year separation), a new key
    ''' and empty fields. The caller has already set s_date and s_time.
    ''' </summary>
    Public Sub maxid_kabd()
        ' The list is built before box_name takes the branch's cash box below, because
        ' Button6_Click only accepts a box that is present in Items.
        fill_boxes()
        ' next_code only proposes the number; it is not reserved, so Button6_Click checks it again
        ' at save time.
        s_code.Text = next_code("kabd")
        ' A fresh GUID keys the voucher. sub_kabd lines, attachments and paid_before all match on
        ' it, and because no saved line carries it yet, paid_before counts every earlier receipt
        ' on an invoice.
        id_ky.Text = System.Guid.NewGuid.ToString
        oto.Text = ""
        ac_code.Text = ""
        ac_name.Text = ""
        amount0.Text = ""
        ref.Text = ""
        memo.Text = ""
        fs_code_0.Text = ""
        ' Lines left over from a voucher shown earlier are dropped, so the grid starts empty.
        dg.Rows.Clear()
        box_name.Text = Branch_Branche_CashBoxName
        ' set_edit reads hala, so hala must already say "new" here; edit and delete then both stay
        ' disabled.
        set_edit(True)
    End Sub

    ''' <summary>
    ''' Shows the voucher that SQLstr_kabd selects and its invoice lines from SQLsub_kabd, in view
    ''' mode.
    ''' </summary>
    Public Sub t_Open_kabd()
        fill_boxes()
        Dim ds As New DataSet
        ' SQLstr_kabd is a shared query string set by the caller. Only its first row is used, and
        ' when there is none the form keeps whatever it showed before.
        Dim da As New SqlDataAdapter(SQLstr_kabd, Conn)
        da.Fill(ds, "kabd")
        If ds.Tables("kabd").Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = ds.Tables("kabd").Rows(0)
        oto.Text = r("oto").ToString
        s_code.Text = r("s_code").ToString
        ' Null or non-date values leave the date and time controls as they were, instead of
        ' failing in CDate.
        If IsDate(r("s_date")) Then s_date.EditValue = CDate(r("s_date"))
        If IsDate(r("s_time")) Then s_time.EditValue = CDate(r("s_time"))
        ac_code.Text = r("ac_code").ToString
        ac_name.Text = r("ac_name").ToString
        box_name.Text = r("box_name").ToString
        amount0.Text = r("amount0").ToString
        ref.Text = r("ref").ToString
        memo.Text = r("memo").ToString
        id_ky.Text = r("id_ky").ToString
        user_add.Text = r("user_add").ToString
        date_add.Text = r("date_add").ToString

        ' The lines come from the shared SQLsub_kabd into a second table of the same DataSet. Grid
        ' cells are filled in the order key, number, date, reference, net, paid, remaining and
        ' amount.
        Dim da2 As New SqlDataAdapter(SQLsub_kabd, Conn)
        da2.Fill(ds, "sub")
        dg.Rows.Clear()
        For Each l As DataRow In ds.Tables("sub").Rows
            Dim fs_date As Object = Nothing
            ' A missing invoice date stays Nothing in the grid rather than becoming a default
            ' date.
            If IsDate(l("fs_date")) Then fs_date = CDate(l("fs_date"))
            dg.Rows.Add(l("f_id_ky").ToString, l("fs_code").ToString, fs_date, l("fs_ref").ToString,
                        l("fs_safi_a").ToString, l("fs_madfo").ToString, l("fs_baki").ToString, l("amount0").ToString)
        Next
        ' With hala at "view", this leaves edit and delete enabled; any other hala sets those two
        ' buttons from that value instead.
        set_edit(False)
    End Sub

    ' Editable for new and edit; view mode leaves print, attachments, edit and delete. The
    ' invoice grid stays enabled (read-only) so that a double-click still opens doff.
    Private Sub set_edit(ByVal ok As Boolean)
        s_code.Enabled = ok
        s_date.Enabled = ok
        s_time.Enabled = ok
        Button5.Enabled = ok
        box_name.Enabled = ok
        amount0.ReadOnly = Not ok
        ref.ReadOnly = Not ok
        memo.ReadOnly = Not ok
        fs_code_0.Enabled = ok
        Button3.Enabled = ok
        dg.ReadOnly = Not ok
        dg.AllowUserToDeleteRows = ok
        Button6.Enabled = ok
        ' Edit and delete follow hala, not ok, so hala must hold the new mode before the call.
        ' "view" enables both, "edit" enables delete only, and "new" enables neither.
        Button7.Enabled = (hala.Text = "view")
        Button8.Enabled = (hala.Text <> "new")
        Button2.Enabled = True
    End Sub

    ' The paying account.
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' frms tells acount_in which form asked for an account, and s2 is cleared before the
        ' dialog opens.
        acount_in.frms.Text = "kabd"
        acount_in.s2.Text = ""
        acount_in.ShowDialog()
    End Sub

    ''' <summary>
    ''' Adds the payer's sales invoices that still have something to pay: the one numbered in
    ''' fs_code_0, or all of them when it is empty. Each line keeps the invoice's net, paid and
    ''' remaining as they stand now (receipts before this one included), and proposes the
    ''' remaining as the amount this voucher pays.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Invoices are looked up by account, so an account has to be chosen first.
        If ac_code.Text = "" Then
            msgbox_f0("يجب اختيار الحساب أولاً")
            Exit Sub
        End If
        Dim sql As String = "SELECT id_ky, fs_code, fs_date, fs_ref, fs_safi_a, fs_madfo, fs_baki FROM f_sale WHERE ac_code=@ac_code and branch_id=@branch_id"
        If fs_code_0.Text <> "" Then sql &= " and fs_code=@fs_code"
        sql &= " ORDER BY fs_date"
        Dim da As New SqlDataAdapter(sql, Conn)
        da.SelectCommand.Parameters.AddWithValue("@ac_code", ac_code.Text)
        ' Only invoices of the current branch (c_Branch_Id) are offered.
        da.SelectCommand.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
        ' @fs_code is added every time; without the appended filter the query simply doesn't use
        ' it. Val turns empty or non-numeric text into 0.
        da.SelectCommand.Parameters.Add("@fs_code", SqlDbType.Int).Value = CInt(Val(fs_code_0.Text))
        Dim dt As New DataTable
        da.Fill(dt)
        Dim added As Integer = 0
        For Each r As DataRow In dt.Rows
            Dim f_id As String = r("id_ky").ToString
            Dim found As Boolean = False
            For Each g As DataGridViewRow In dg.Rows
                ' An invoice that is already on a line is skipped, so pressing the button again,
                ' or after an edited voucher was loaded, adds only the missing invoices.
                If g.Cells("f_id_ky").Value = f_id Then found = True
            Next
            If found Then Continue For
            Dim before As Decimal = paid_before(f_id)
            ' Worked example: fs_baki 500 with 200 already received on other saved vouchers gives
            ' baki 300. The line then shows paid as fs_madfo + 200 and proposes 300. An invoice
            ' whose receipts reach or pass fs_baki (baki ≤ 0) is not offered.
            Dim baki As Decimal = CDec(NZ(r("fs_baki"))) - before
            If baki <= 0 Then Continue For
            Dim fs_date As Object = Nothing
            If IsDate(r("fs_date")) Then fs_date = CDate(r("fs_date"))
            dg.Rows.Add(f_id, r("fs_code").ToString, fs_date, r("fs_ref").ToString, CDec(NZ(r("fs_safi_a"))),
                        CDec(NZ(r("fs_madfo"))) + before, baki, baki)
            ' added counts only new lines. When it stays 0 the amount is left alone and a message
            ' says nothing remains to be paid.
            added += 1
        Next
        If added = 0 Then
            msgbox_f0("لا توجد فواتير متبقية لهذا الحساب")
        Else
            sum_lines()
        End If
    End Sub

    ' What the saved receipts other than this one have paid on an invoice.
    Private Function paid_before(ByVal f_id_ky As String) As Decimal
        ' Receipts are summed over the sub_kabd lines of every other voucher (k_id_ky differs), so
        ' when editing, this voucher's own saved lines don't reduce what it may pay.
        Dim cmd As New SqlCommand("SELECT sum(amount0) as id FROM sub_kabd WHERE f_id_ky=@f_id_ky and k_id_ky<>@k_id_ky", Conn)
        cmd.Parameters.AddWithValue("@f_id_ky", f_id_ky)
        cmd.Parameters.AddWithValue("@k_id_ky", id_ky.Text)
        ' Conn is shared by the whole program and opened only around this scalar; it must be
        ' closed on entry, because Open on an open connection throws.
        Conn.Open()
        Dim v As Object = cmd.ExecuteScalar()
        Conn.Close()
        Return CDec(NZ(v))
    End Function

    ' The voucher amount follows the lines while there are any.
    Private Sub sum_lines()
        ' amount0 becomes the total of the lines' amount0 column. With no lines left, the last
        ' amount stays, and a voucher can also be saved with a typed amount and no invoices.
        If dg.Rows.Count > 0 Then amount0.Text = gerTotal_name(dg, "amount0")
    End Sub

    ''' <summary>
    ''' Editing a line's amount, or deleting a line (below), sums the voucher amount again.
    ''' </summary>
    Private Sub dg_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellEndEdit
        sum_lines()
    End Sub

    Private Sub dg_UserDeletedRow(sender As Object, e As DataGridViewRowEventArgs) Handles dg.UserDeletedRow
        sum_lines()
    End Sub

    ''' <summary>
    ''' The receipts that paid the invoice of the line, and what remains of it.
    ''' </summary>
    Private Sub dg_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellDoubleClick
        ' Header clicks (row index -1) are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim f_id As String = dg.Rows(e.RowIndex).Cells("f_id_ky").Value
        Dim cmd As New SqlCommand("SELECT fs_baki FROM f_sale WHERE id_ky=@id_ky", Conn)
        cmd.Parameters.AddWithValue("@id_ky", f_id)
        Conn.Open()
        Dim v As Object = cmd.ExecuteScalar()
        Conn.Close()
        ' f_id_ky and the invoice's stored fs_baki are set on doff before t_Open_doff and
        ' ShowDialog, so both are in place when it loads the invoice's receipts.
        Dim f As New doff
        f.f_id_ky.Text = f_id
        f.fs_baki.Text = CDec(NZ(v))
        f.t_Open_doff()
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Save: a new voucher is inserted, an edited one updated; its lines are written again.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Checks run in the order account, amount, box, date, year; the first failure shows its
        ' message and nothing is written. The box must be one of the listed boxes, not free text.
        If ac_code.Text = "" Then
            msgbox_f0("يجب اختيار الحساب")
            Exit Sub
        End If
        If Not IsNumeric(amount0.Text) OrElse CDec(amount0.Text) <= 0 Then
            msgbox_f0("يجب كتابة المبلغ")
            Exit Sub
        End If
        If box_name.Text = "" Or Not box_name.Items.Contains(box_name.Text) Then
            msgbox_f0("يجب اختيار الصندوق")
            Exit Sub
        End If
        If s_date.EditValue Is Nothing OrElse Not IsDate(s_date.EditValue) Then
            msgbox_f0("يجب وضع تاريخ مناسب")
            Exit Sub
        End If
        ' With year separation (General_u_fasl), a date whose Year differs from curnt_year is
        ' refused.
        If General_u_fasl And Year(CDate(s_date.EditValue)) <> curnt_year Then
            msgbox_f0("لقد قمت بإختيار فصل السنوات في إعدادات البرنامج لذلك يجب اختيار تاريخ داخل السنة الحالية")
            Exit Sub
        End If
        Try
            Dim cmd As SqlCommand
            If hala.Text = "new" Then
                ' Another user may have taken the number meanwhile.
                If CInt(Val(s_code.Text)) < 1 Or code_taken("kabd", CInt(Val(s_code.Text))) Then s_code.Text = next_code("kabd")
                ' add_params sets the voucher fields but not @user_add, @date_add, @lok, @gor_id
                ' or @gor_id_ky. The command goes to save_voucher with the new flag, user_add and
                ' date_add.
                cmd = New SqlCommand("INSERT INTO kabd (s_code,s_date,s_time,ac_code,ac_name,box_name,amount0,ref,memo,id_ky,yr,branch_id,user_add,date_add,lok,gor_id,gor_id_ky) values (@s_code,@s_date,@s_time,@ac_code,@ac_name,@box_name,@amount0,@ref,@memo,@id_ky,@yr,@branch_id,@user_add,@date_add,@lok,@gor_id,@gor_id_ky)", Conn)
                add_params(cmd)
            Else
                ' The update keys on id_ky and leaves the creator and creation date as stored.
                cmd = New SqlCommand("UPDATE kabd SET s_code=@s_code,s_date=@s_date,s_time=@s_time,ac_code=@ac_code,ac_name=@ac_name,box_name=@box_name,amount0=@amount0,ref=@ref,memo=@memo,yr=@yr,branch_id=@branch_id WHERE id_ky=@id_ky", Conn)
                add_params(cmd)
            End If
            ' The voucher row is written before its lines, and save_voucher's result is shown in
            ' oto.
            oto.Text = save_voucher(cmd, "kabd", id_ky.Text, hala.Text = "new", user_add.Text, date_add.Text)
            ' An exception in save_voucher skips the lines, the audit entry and the switch to view
            ' mode.
            save_lines()
            Dim kind As String = If(hala.Text = "new", "حفظ جديد", "حفظ تعديل")
            cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "سند قبض", kind, s_code.Text, "")
            If hala.Text = "new" Then
                msgbox_save2n("تم الحفظ  بنجاح ")
            Else
                msgbox_save2n("تم التعديل بنجاح  ")
            End If
            ' The saved voucher stays on screen in view mode, ready to print.
            hala.Text = "view"
            hala2.Text = "عرض"
            ' hala is already "view" here, so set_edit enables edit and delete for the saved
            ' voucher.
            set_edit(False)
        Catch ex As Exception
            ' Conn is closed on failure so that the next Open elsewhere doesn't find it still
            ' open.
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
        End Try
    End Sub

    Private Sub add_params(ByVal cmd As SqlCommand)
        cmd.Parameters.Add("@s_code", SqlDbType.Int).Value = CInt(Val(s_code.Text))
        ' .Date drops any time part; the time goes separately into @s_time, or NULL when s_time
        ' holds no date.
        cmd.Parameters.Add("@s_date", SqlDbType.DateTime).Value = CDate(s_date.EditValue).Date
        cmd.Parameters.Add("@s_time", SqlDbType.DateTime).Value = If(IsDate(s_time.EditValue), CObj(CDate(s_time.EditValue)), DBNull.Value)
        cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
        cmd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name.Text
        cmd.Parameters.Add("@box_name", SqlDbType.NVarChar).Value = box_name.Text
        cmd.Parameters.Add("@amount0", SqlDbType.Decimal).Value = CDec(amount0.Text)
        cmd.Parameters.Add("@ref", SqlDbType.NVarChar).Value = ref.Text
        cmd.Parameters.Add("@memo", SqlDbType.NVarChar).Value = memo.Text
        cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
        ' yr is always the session's curnt_year, not the year of s_date; without year separation
        ' the two can differ.
        cmd.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
        cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
    End Sub

    Private Sub save_lines()
        ' Lines are replaced, not merged. All lines of this voucher are deleted first and then
        ' each grid row is inserted, so rows removed from the grid disappear from sub_kabd.
        Dim del As New SqlCommand("DELETE FROM sub_kabd WHERE k_id_ky=@k_id_ky", Conn)
        del.Parameters.AddWithValue("@k_id_ky", id_ky.Text)
        Conn.Open()
        del.ExecuteNonQuery()
        Conn.Close()
        For Each g As DataGridViewRow In dg.Rows
            Dim cmd As New SqlCommand("INSERT INTO sub_kabd (k_id_ky,f_id_ky,fs_code,fs_date,fs_ref,fs_safi_a,fs_madfo,fs_baki,amount0) values (@k_id_ky,@f_id_ky,@fs_code,@fs_date,@fs_ref,@fs_safi_a,@fs_madfo,@fs_baki,@amount0)", Conn)
            cmd.Parameters.Add("@k_id_ky", SqlDbType.NVarChar).Value = id_ky.Text
            cmd.Parameters.Add("@f_id_ky", SqlDbType.NVarChar).Value = g.Cells("f_id_ky").Value.ToString
            cmd.Parameters.Add("@fs_code", SqlDbType.Int).Value = CInt(Val(g.Cells("fs_code").Value))
            If IsDate(g.Cells("fs_date").Value) Then
                cmd.Parameters.Add("@fs_date", SqlDbType.DateTime).Value = CDate(g.Cells("fs_date").Value)
            Else
                cmd.Parameters.Add("@fs_date", SqlDbType.DateTime).Value = DBNull.Value
            End If
            cmd.Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = g.Cells("fs_ref").Value.ToString
            ' Val reads the amounts as numbers and gives 0 where a cell is empty or not numeric.
            cmd.Parameters.Add("@fs_safi_a", SqlDbType.Decimal).Value = Val(g.Cells("fs_safi_a").Value)
            cmd.Parameters.Add("@fs_madfo", SqlDbType.Decimal).Value = Val(g.Cells("fs_madfo").Value)
            cmd.Parameters.Add("@fs_baki", SqlDbType.Decimal).Value = Val(g.Cells("fs_baki").Value)
            cmd.Parameters.Add("@amount0", SqlDbType.Decimal).Value = Val(g.Cells("amount0").Value)
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
        Next
    End Sub

    ' Edit [d12].
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Only the level "مستخدم" is held to its u_d12 flag; any other level may always edit.
        If u_level = "مستخدم" And u_d12 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        hala.Text = "edit"
        hala2.Text = "تعديل"
        set_edit(True)
    End Sub

    ' Delete [d13]: the voucher and its lines.
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Only the level "مستخدم" is held to u_d13; any other level may delete.
        If u_level = "مستخدم" And u_d13 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult <> DialogResult.Yes Then Exit Sub
        Try
            ' Lines are deleted before the voucher on one open connection, and the same @id_ky
            ' parameter serves both statements.
            Dim cmd As New SqlCommand("DELETE FROM sub_kabd WHERE k_id_ky=@id_ky", Conn)
            cmd.Parameters.AddWithValue("@id_ky", id_ky.Text)
            Conn.Open()
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM kabd WHERE id_ky=@id_ky"
            cmd.ExecuteNonQuery()
            Conn.Close()
            cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "سند قبض", "حذف", s_code.Text, "")
            msgbox_save2n("تم الحذف بنجاح")
            ' The form closes because the voucher it shows no longer exists.
            Me.Close()
        Catch ex As Exception
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
        End Try
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        ' c_print is read when printing starts, so the copy count in force at that moment applies,
        ' not the one at preview time.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    ''' <summary>
    ''' Prints the voucher on screen: company header and logo, the fields, the amount in words in
    ''' the branch's currency, the invoice lines, and the stamp at meter's size and place.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim rpt As New printkabd
            rpt.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
            rpt.copmpany_a.Text = Branche_copmpany_a_t
            rpt.eta.Text = Branche_eta_t
            rpt.copmpany_e.Text = Branche_copmpany_e_t
            rpt.ete.Text = Branche_ete_t
            rpt.s_code.Text = s_code.Text
            rpt.s_date.Text = Format(CDate(s_date.EditValue), "dd/MM/yyyy")
            rpt.amount.Text = amount0.Text
            rpt.wamount.Text = CON.NoToTxt(Val(amount0.Text), Branche_gcurncy, Branche_gsub_curncy)
            rpt.ac_code.Text = ac_code.Text
            rpt.ac_name.Text = ac_name.Text
            rpt.memo.Text = memo.Text
            rpt.box_name.Text = box_name.Text

            Dim ds As New DataSet
            Dim t As DataTable = ds.Tables.Add("sub")
            ' fs_date is typed Date so that the binding's format string applies to it; the other
            ' columns carry the grid values as they are.
            For Each c As String In {"fs_code", "fs_date", "fs_ref", "fs_safi_a", "fs_madfo", "fs_baki"}
                t.Columns.Add(c, If(c = "fs_date", GetType(Date), GetType(String)))
            Next
            For Each g As DataGridViewRow In dg.Rows
                ' A non-date cell becomes DBNull, which the Date column accepts.
                t.Rows.Add(g.Cells("fs_code").Value, If(IsDate(g.Cells("fs_date").Value), g.Cells("fs_date").Value, DBNull.Value), g.Cells("fs_ref").Value,
                           g.Cells("fs_safi_a").Value, g.Cells("fs_madfo").Value, g.Cells("fs_baki").Value)
            Next
            rpt.DataSource = ds
            rpt.DataMember = "sub"
            rpt.fs_code.DataBindings.Add(New XRBinding("Text", ds, "sub.fs_code"))
            ' The quoted slashes print '/' whatever the culture's date separator is.
            rpt.fs_date.DataBindings.Add(New XRBinding("Text", ds, "sub.fs_date", "{0:dd'/'MM'/'yyyy}"))
            rpt.fs_ref.DataBindings.Add(New XRBinding("Text", ds, "sub.fs_ref"))
            rpt.fs_safi_a.DataBindings.Add(New XRBinding("Text", ds, "sub.fs_safi_a"))
            rpt.fs_madfo.DataBindings.Add(New XRBinding("Text", ds, "sub.fs_madfo"))
            rpt.fs_baki.DataBindings.Add(New XRBinding("Text", ds, "sub.fs_baki"))

            ' meter's values are in the report's unit (tenths of a millimetre): width, height,
            ' distance from the top, distance from the left.
            rpt.stamp_img.Image = meter.stamp_img.Image
            ' Width st01 and height st02 set the size. For the location, X comes from st04 (left)
            ' and Y from st03 (top), which is why they appear in that order.
            rpt.stamp_img.SizeF = New SizeF(CSng(meter.st01.EditValue), CSng(meter.st02.EditValue))
            rpt.stamp_img.LocationFloat = New DevExpress.Utils.PointFloat(CSng(meter.st04.EditValue), CSng(meter.st03.EditValue))

            ' The preview prints to the invoice printer, and the StartPrint handler then sets the
            ' number of copies.
            rpt.PrinterName = GlobalVariables.u_invoice_printer
            AddHandler rpt.PrintingSystem.StartPrint, New PrintDocumentEventHandler(AddressOf Me.ReportOnStartPrint)
            rpt.ShowPreview()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ' The stamp's size and place on the print.
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        meter.ShowDialog()
    End Sub

    ' The voucher's attachments.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' DocsImage receives the table name, the key and the current hala, so the attachment
        ' screen follows the voucher's mode.
        Dim d As New DocsImage
        d.table_name.Text = "kabd"
        d.id_ky.Text = id_ky.Text
        d.hala.Text = hala.Text
        ' The filter is handed over as a shared string before t_open_docs runs; quotes in the key
        ' are doubled.
        SQLstr_docs_for_all = "SELECT * FROM Tb_Files WHERE table_name='kabd' and id_ky='" & id_ky.Text.Replace("'", "''") & "'"
        d.t_open_docs()
        d.ShowDialog()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

End Class
