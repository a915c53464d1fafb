Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

''' <summary>
''' The payment voucher (سند صرف), table sarf. hala is "new", "edit" or "view". The main window
''' opens it new and calls maxid_sarf; all_boxes opens a saved one through SQLstr_sarf and
''' t_Open_sarf. s_kind 'مصروفات عمومية وإدارية' is what day_movment counts as admin expenses.
''' </summary>
Public Class sarf
    ''' <summary>
    ''' Used only by Button2_Click, to write the amount in words on the print.
    ''' </summary>
    Dim CON As New ClassConvertNO

    Private Sub sarf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Boxes are filled on load unless maxid_sarf or t_Open_sarf has already filled them.
        fill_boxes()
    End Sub

    Private Sub fill_boxes()
        If box_name.Items.Count > 0 Then Exit Sub
        ' The box already in the text is kept across the fill and put back.
        Dim b As String = box_name.Text
        ComboBoxData_non_fasl_Box(box_name)
        box_name.Text = b
    End Sub

    ''' <summary>
    ''' A new voucher: the next number of this branch (and year, with year separation), a new key
    ''' and empty fields. The caller has already set s_date and s_time.
    ''' </summary>
    Public Sub maxid_sarf()
        ' The list is built before box_name takes the branch's cash box, since Button6_Click
        ' accepts only a box present in Items.
        fill_boxes()
        ' next_code proposes the next number; it is checked again when the voucher is saved.
        s_code.Text = next_code("sarf")
        ' A new GUID keys the voucher and its attachments.
        id_ky.Text = System.Guid.NewGuid.ToString
        oto.Text = ""
        ac_code.Text = ""
        ac_name.Text = ""
        namee.Text = ""
        amount.Text = ""
        s_kind.Text = ""
        mostalem.Text = ""
        memo.Text = ""
        box_name.Text = Branch_Branche_CashBoxName
        set_edit(True)
    End Sub

    ''' <summary>
    ''' Shows the voucher that SQLstr_sarf selects, in view mode.
    ''' </summary>
    Public Sub t_Open_sarf()
        fill_boxes()
        Dim dt As New DataTable
        ' SQLstr_sarf is a shared query set by the caller. Only the first row is shown, and with
        ' none the fields stay as they were.
        Dim da As New SqlDataAdapter(SQLstr_sarf, Conn)
        da.Fill(dt)
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        oto.Text = r("oto").ToString
        s_code.Text = r("s_code").ToString
        ' Non-date values leave the date and time controls unchanged.
        If IsDate(r("s_date")) Then s_date.EditValue = CDate(r("s_date"))
        If IsDate(r("s_time")) Then s_time.EditValue = CDate(r("s_time"))
        ac_code.Text = r("ac_code").ToString
        ac_name.Text = r("ac_name").ToString
        namee.Text = r("namee").ToString
        box_name.Text = r("box_name").ToString
        amount.Text = r("amount").ToString
        s_kind.Text = r("s_kind").ToString
        mostalem.Text = r("mostalem").ToString
        memo.Text = r("memo").ToString
        id_ky.Text = r("id_ky").ToString
        user_add.Text = r("user_add").ToString
        date_add.Text = r("date_add").ToString
        ' set_edit reads hala, so its value at this point decides whether edit and delete are
        ' enabled.
        set_edit(False)
    End Sub

    Private Sub set_edit(ByVal ok As Boolean)
        s_code.Enabled = ok
        s_date.Enabled = ok
        s_time.Enabled = ok
        Button5.Enabled = ok
        box_name.Enabled = ok
        s_kind.Enabled = ok
        amount.ReadOnly = Not ok
        namee.ReadOnly = Not ok
        mostalem.ReadOnly = Not ok
        memo.ReadOnly = Not ok
        Button6.Enabled = ok
        ' Edit needs hala "view" and delete needs any hala but "new", whatever ok says; hala must
        ' therefore be set before the call.
        Button7.Enabled = (hala.Text = "view")
        Button8.Enabled = (hala.Text <> "new")
    End Sub

    ' The beneficiary's account.
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        acount_in.frms.Text = "sarf"
        acount_in.s2.Text = ""
        acount_in.ShowDialog()
        ' After the dialog, an empty payee name takes the account name, so a name already typed in
        ' namee is kept.
        If namee.Text = "" Then namee.Text = ac_name.Text
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Checks run in the order account, amount, box, date, year; the first failure stops the
        ' save with its message.
        If ac_code.Text = "" Then
            msgbox_f0("يجب اختيار الحساب")
            Exit Sub
        End If
        If Not IsNumeric(amount.Text) OrElse CDec(amount.Text) <= 0 Then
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
        ' With year separation, the date's Year must equal curnt_year.
        If General_u_fasl And Year(CDate(s_date.EditValue)) <> curnt_year Then
            msgbox_f0("لقد قمت بإختيار فصل السنوات في إعدادات البرنامج لذلك يجب اختيار تاريخ داخل السنة الحالية")
            Exit Sub
        End If
        Try
            Dim cmd As SqlCommand
            If hala.Text = "new" Then
                ' The proposed number is replaced when it is below 1 or another voucher has taken
                ' it since the form was prepared.
                If CInt(Val(s_code.Text)) < 1 Or code_taken("sarf", CInt(Val(s_code.Text))) Then s_code.Text = next_code("sarf")
                ' add_params leaves @user_add, @date_add, @lok, @gor_id and @gor_id_ky unset; the
                ' command goes to save_voucher with the new flag and the creator fields.
                cmd = New SqlCommand("INSERT INTO sarf (s_code,s_date,s_time,ac_code,ac_name,namee,box_name,amount,s_kind,mostalem,memo,id_ky,yr,branch_id,user_add,date_add,lok,gor_id,gor_id_ky) values (@s_code,@s_date,@s_time,@ac_code,@ac_name,@namee,@box_name,@amount,@s_kind,@mostalem,@memo,@id_ky,@yr,@branch_id,@user_add,@date_add,@lok,@gor_id,@gor_id_ky)", Conn)
                add_params(cmd)
            Else
                ' The update keys on id_ky and leaves the creator and creation date as stored.
                cmd = New SqlCommand("UPDATE sarf SET s_code=@s_code,s_date=@s_date,s_time=@s_time,ac_code=@ac_code,ac_name=@ac_name,namee=@namee,box_name=@box_name,amount=@amount,s_kind=@s_kind,mostalem=@mostalem,memo=@memo,yr=@yr,branch_id=@branch_id WHERE id_ky=@id_ky", Conn)
                add_params(cmd)
            End If
            ' This voucher has no line table, so saving ends with this row; save_voucher's result
            ' is shown in oto.
            oto.Text = save_voucher(cmd, "sarf", id_ky.Text, hala.Text = "new", user_add.Text, date_add.Text)
            Dim kind As String = If(hala.Text = "new", "حفظ جديد", "حفظ تعديل")
            cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "سند صرف", kind, s_code.Text, "")
            If hala.Text = "new" Then
                msgbox_save2n("تم الحفظ  بنجاح ")
            Else
                msgbox_save2n("تم التعديل بنجاح  ")
            End If
            hala.Text = "view"
            hala2.Text = "عرض"
            ' hala is already "view", so edit and delete turn on for the saved voucher.
            set_edit(False)
        Catch ex As Exception
            ' Conn is closed so that later Opens don't find it still open.
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
        End Try
    End Sub

    Private Sub add_params(ByVal cmd As SqlCommand)
        cmd.Parameters.Add("@s_code", SqlDbType.Int).Value = CInt(Val(s_code.Text))
        ' .Date keeps only the day; the time goes into @s_time, or NULL when s_time holds no date.
        cmd.Parameters.Add("@s_date", SqlDbType.DateTime).Value = CDate(s_date.EditValue).Date
        cmd.Parameters.Add("@s_time", SqlDbType.DateTime).Value = If(IsDate(s_time.EditValue), CObj(CDate(s_time.EditValue)), DBNull.Value)
        cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
        cmd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name.Text
        cmd.Parameters.Add("@namee", SqlDbType.NVarChar).Value = namee.Text
        cmd.Parameters.Add("@box_name", SqlDbType.NVarChar).Value = box_name.Text
        cmd.Parameters.Add("@amount", SqlDbType.Decimal).Value = CDec(amount.Text)
        cmd.Parameters.Add("@s_kind", SqlDbType.NVarChar).Value = s_kind.Text
        cmd.Parameters.Add("@mostalem", SqlDbType.NVarChar).Value = mostalem.Text
        cmd.Parameters.Add("@memo", SqlDbType.NVarChar).Value = memo.Text
        cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
        ' yr is the session's curnt_year, whatever the year of s_date.
        cmd.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
        cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
    End Sub

    ' Edit [d22].
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Only the level "مستخدم" is held to u_d22; other levels always pass.
        If u_level = "مستخدم" And u_d22 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        hala.Text = "edit"
        hala2.Text = "تعديل"
        set_edit(True)
    End Sub

    ' Delete [d23].
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Only the level "مستخدم" is held to u_d23; other levels always pass.
        If u_level = "مستخدم" And u_d23 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult <> DialogResult.Yes Then Exit Sub
        Try
            ' Only the sarf row is deleted, since this voucher has no lines.
            Dim cmd As New SqlCommand("DELETE FROM sarf WHERE id_ky=@id_ky", Conn)
            cmd.Parameters.AddWithValue("@id_ky", id_ky.Text)
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
            cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "سند صرف", "حذف", s_code.Text, "")
            msgbox_save2n("تم الحذف بنجاح")
            ' The form closes because the voucher is gone.
            Me.Close()
        Catch ex As Exception
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
        End Try
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        ' c_print is read when printing starts, not when the preview opens.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim rpt As New printsarf
            rpt.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
            rpt.copmpany_a.Text = Branche_copmpany_a_t
            rpt.eta.Text = Branche_eta_t
            rpt.copmpany_e.Text = Branche_copmpany_e_t
            rpt.ete.Text = Branche_ete_t
            rpt.s_code.Text = s_code.Text
            rpt.s_date.Text = Format(CDate(s_date.EditValue), "dd/MM/yyyy")
            rpt.amount.Text = amount.Text
            rpt.wamount.Text = CON.NoToTxt(Val(amount.Text), Branche_gcurncy, Branche_gsub_curncy)
            rpt.ac_code.Text = ac_code.Text
            rpt.ac_name.Text = ac_name.Text
            rpt.namee.Text = namee.Text
            rpt.memo.Text = memo.Text
            rpt.mostalem.Text = mostalem.Text
            rpt.box_name.Text = box_name.Text
            ' The preview prints to the invoice printer, and copies come from the StartPrint
            ' handler.
            rpt.PrinterName = GlobalVariables.u_invoice_printer
            AddHandler rpt.PrintingSystem.StartPrint, New PrintDocumentEventHandler(AddressOf Me.ReportOnStartPrint)
            rpt.ShowPreview()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim d As New DocsImage
        d.table_name.Text = "sarf"
        d.id_ky.Text = id_ky.Text
        d.hala.Text = hala.Text
        ' The attachment filter is a shared string set before t_open_docs runs; quotes in the key
        ' are doubled.
        SQLstr_docs_for_all = "SELECT * FROM Tb_Files WHERE table_name='sarf' and id_ky='" & id_ky.Text.Replace("'", "''") & "'"
        d.t_open_docs()
        d.ShowDialog()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

End Class
