Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

''' <summary>
''' Moving cash from one box to another, table trans. hala is "new", "edit" or "view". The main
''' window opens it new and calls maxid_trans; all_boxes opens a saved one through SQLstr_trans
''' and t_Open_trans.
''' </summary>
Public Class trans_to_box
    ''' <summary>
    ''' Turns the amount into words for the printed voucher in Button2.
    ''' </summary>
    Dim CON As New ClassConvertNO

    Private Sub trans_to_box_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the box lists when the form loads; fill_boxes skips the work if maxid_trans or
        ' t_Open_trans already filled them.
        fill_boxes()
    End Sub

    ' From: the boxes this user may use. To: every box.
    Private Sub fill_boxes()
        ' Returns early once from_box has items, so the several callers fill the lists at most
        ' once. If the user has no boxes, from_box stays empty and the lists are rebuilt on every
        ' call.
        If from_box.Items.Count > 0 Then Exit Sub
        ' Keeps the typed texts, because refilling the combo lists can reset them; they are put
        ' back afterwards.
        Dim b1 As String = from_box.Text
        Dim b2 As String = to_box.Text
        ComboBoxData_non_fasl_Box(from_box)
        ComboBoxData_non(to_box, "acounts", "ac_name", "ac_kind='صندوق'", "ac_name")
        from_box.Text = b1
        to_box.Text = b2
    End Sub

    ''' <summary>
    ''' A new transfer: the next number of this branch (and year, with year separation), a new
    ''' key and empty fields. The caller has already set s_date and s_time.
    ''' </summary>
    Public Sub maxid_trans()
        fill_boxes()
        ' next_code gives the branch's highest s_code plus one, so 14 saved vouchers give 15.
        ' Button6 checks this number again just before inserting.
        s_code.Text = next_code("trans")
        ' id_ky is the key that save_voucher, UPDATE and DELETE look the row up by. It is fixed
        ' here, before the first save.
        id_ky.Text = System.Guid.NewGuid.ToString
        oto.Text = ""
        ' The source box defaults to the branch's cash box name, which Button6 accepts only if
        ' that name is in from_box's list.
        from_box.Text = Branch_Branche_CashBoxName
        to_box.Text = ""
        amount.Text = ""
        memo.Text = ""
        set_edit(True)
    End Sub

    ''' <summary>
    ''' Shows the transfer that SQLstr_trans selects, in view mode.
    ''' </summary>
    Public Sub t_Open_trans()
        fill_boxes()
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter(SQLstr_trans, Conn)
        da.Fill(dt)
        ' When no row matches, the form keeps whatever it showed before.
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        oto.Text = r("oto").ToString
        s_code.Text = r("s_code").ToString
        ' The IsDate checks leave the date and time editors unchanged when the stored value is
        ' null or not a date.
        If IsDate(r("s_date")) Then s_date.EditValue = CDate(r("s_date"))
        If IsDate(r("s_time")) Then s_time.EditValue = CDate(r("s_time"))
        from_box.Text = r("from_box").ToString
        to_box.Text = r("to_box").ToString
        amount.Text = r("amount").ToString
        memo.Text = r("memo").ToString
        id_ky.Text = r("id_ky").ToString
        user_add.Text = r("user_add").ToString
        date_add.Text = r("date_add").ToString
        set_edit(False)
    End Sub

    Private Sub set_edit(ByVal ok As Boolean)
        s_code.Enabled = ok
        s_date.Enabled = ok
        s_time.Enabled = ok
        from_box.Enabled = ok
        to_box.Enabled = ok
        amount.ReadOnly = Not ok
        memo.ReadOnly = Not ok
        Button6.Enabled = ok
        ' Reads hala, so callers set hala before calling. Edit is offered only in view mode, and
        ' delete in every mode except new, because a new transfer has no saved row to delete yet.
        Button7.Enabled = (hala.Text = "view")
        Button8.Enabled = (hala.Text <> "new")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The box names must match list entries, so a typed name that isn't a box is rejected.
        If from_box.Text = "" Or Not from_box.Items.Contains(from_box.Text) Or to_box.Text = "" Or Not to_box.Items.Contains(to_box.Text) Then
            msgbox_f0("يجب اختيار الصندوق المحول منه والصندوق المحول إليه")
            Exit Sub
        End If
        If from_box.Text = to_box.Text Then
            msgbox_f0("لا يمكن التحويل إلى نفس الصندوق")
            Exit Sub
        End If
        If Not IsNumeric(amount.Text) OrElse CDec(amount.Text) <= 0 Then
            msgbox_f0("يجب كتابة المبلغ")
            Exit Sub
        End If
        If s_date.EditValue Is Nothing OrElse Not IsDate(s_date.EditValue) Then
            msgbox_f0("يجب وضع تاريخ مناسب")
            Exit Sub
        End If
        ' With year separation on, a date in any other year is refused, because yr is stored as
        ' curnt_year and next_code counts numbers only within that year.
        If General_u_fasl And Year(CDate(s_date.EditValue)) <> curnt_year Then
            msgbox_f0("لقد قمت بإختيار فصل السنوات في إعدادات البرنامج لذلك يجب اختيار تاريخ داخل السنة الحالية")
            Exit Sub
        End If
        Try
            Dim cmd As SqlCommand
            If hala.Text = "new" Then
                ' Takes a fresh number when the shown one is below 1 or was saved meanwhile, for
                ' example by another station. If 15 is already taken, s_code becomes the current
                ' highest plus one.
                If CInt(Val(s_code.Text)) < 1 Or code_taken("trans", CInt(Val(s_code.Text))) Then s_code.Text = next_code("trans")
                ' save_voucher supplies @user_add, @date_add, @lok, @gor_id and @gor_id_ky for
                ' this INSERT only. The UPDATE below leaves those columns and id_ky untouched.
                cmd = New SqlCommand("INSERT INTO trans (s_code,s_date,s_time,from_box,to_box,amount,memo,id_ky,yr,branch_id,user_add,date_add,lok,gor_id,gor_id_ky) values (@s_code,@s_date,@s_time,@from_box,@to_box,@amount,@memo,@id_ky,@yr,@branch_id,@user_add,@date_add,@lok,@gor_id,@gor_id_ky)", Conn)
                add_params(cmd)
            Else
                cmd = New SqlCommand("UPDATE trans SET s_code=@s_code,s_date=@s_date,s_time=@s_time,from_box=@from_box,to_box=@to_box,amount=@amount,memo=@memo,yr=@yr,branch_id=@branch_id WHERE id_ky=@id_ky", Conn)
                add_params(cmd)
            End If
            ' save_voucher runs the command, then reads back oto by id_ky, which also fills oto
            ' for a new row.
            oto.Text = save_voucher(cmd, "trans", id_ky.Text, hala.Text = "new", user_add.Text, date_add.Text)
            Dim kind As String = If(hala.Text = "new", "حفظ جديد", "حفظ تعديل")
            cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "تحويل بين الصناديق", kind, s_code.Text, "")
            If hala.Text = "new" Then
                msgbox_save2n("تم الحفظ  بنجاح ")
            Else
                msgbox_save2n("تم التعديل بنجاح  ")
            End If
            ' Switching to view mode before set_edit makes the edit and delete buttons available
            ' for the saved row.
            hala.Text = "view"
            hala2.Text = "عرض"
            set_edit(False)
        Catch ex As Exception
            Conn.Close()
            ' Any failure, including one from CDec or CDate in add_params, lands here with the
            ' shared connection closed.
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
        End Try
    End Sub

    Private Sub add_params(ByVal cmd As SqlCommand)
        cmd.Parameters.Add("@s_code", SqlDbType.Int).Value = CInt(Val(s_code.Text))
        ' Only the date part is stored in s_date; the time goes separately into s_time, or null
        ' when the editor holds no valid time.
        cmd.Parameters.Add("@s_date", SqlDbType.DateTime).Value = CDate(s_date.EditValue).Date
        cmd.Parameters.Add("@s_time", SqlDbType.DateTime).Value = If(IsDate(s_time.EditValue), CObj(CDate(s_time.EditValue)), DBNull.Value)
        cmd.Parameters.Add("@from_box", SqlDbType.NVarChar).Value = from_box.Text
        cmd.Parameters.Add("@to_box", SqlDbType.NVarChar).Value = to_box.Text
        ' CDec is safe to call here because Button6 has already checked that the amount is numeric
        ' and positive.
        cmd.Parameters.Add("@amount", SqlDbType.Decimal).Value = CDec(amount.Text)
        cmd.Parameters.Add("@memo", SqlDbType.NVarChar).Value = memo.Text
        cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
        cmd.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
        cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
    End Sub

    ' Edit [d32].
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Only users at the restricted level need the u_d32 flag; any other level passes.
        If u_level = "مستخدم" And u_d32 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' Setting hala to edit before set_edit disables the edit button and leaves delete enabled;
        ' Button6 then runs the UPDATE.
        hala.Text = "edit"
        hala2.Text = "تعديل"
        set_edit(True)
    End Sub

    ' Delete [d33].
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Same level rule as editing, checked against u_d33.
        If u_level = "مستخدم" And u_d33 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        ' Anything but Yes in the confirmation dialog cancels the delete.
        If msgbox_3.DialogResult <> DialogResult.Yes Then Exit Sub
        Try
            ' The row is removed by id_ky alone, without a branch filter.
            Dim cmd As New SqlCommand("DELETE FROM trans WHERE id_ky=@id_ky", Conn)
            cmd.Parameters.AddWithValue("@id_ky", id_ky.Text)
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
            cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "تحويل بين الصناديق", "حذف", s_code.Text, "")
            msgbox_save2n("تم الحذف بنجاح")
            Me.Close()
        Catch ex As Exception
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
        End Try
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        ' Runs when printing starts from the preview and sets the number of copies to c_print.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim rpt As New ptranc
            rpt.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
            rpt.copmpany_a.Text = Branche_copmpany_a_t
            rpt.eta.Text = Branche_eta_t
            rpt.copmpany_e.Text = Branche_copmpany_e_t
            rpt.ete.Text = Branche_ete_t
            rpt.s_code.Text = s_code.Text
            ' CDate throws when the date editor is empty, and the Catch below reports that.
            rpt.s_date.Text = Format(CDate(s_date.EditValue), "dd/MM/yyyy")
            rpt.amount.Text = amount.Text
            ' Val makes non-numeric text 0, so the amount in words is that of zero rather than an
            ' error.
            rpt.wamount.Text = CON.NoToTxt(Val(amount.Text), Branche_gcurncy, Branche_gsub_curncy)
            rpt.from_box.Text = from_box.Text
            rpt.to_box.Text = to_box.Text
            rpt.memo.Text = memo.Text
            rpt.PrinterName = GlobalVariables.u_invoice_printer
            ' The handler is attached to this report instance only, so each preview gets its own
            ' copy count.
            AddHandler rpt.PrintingSystem.StartPrint, New PrintDocumentEventHandler(AddressOf Me.ReportOnStartPrint)
            rpt.ShowPreview()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

End Class
