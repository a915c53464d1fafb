' Loads one row of the users table, picked by the name in uu_ss, into DataSet12 as table "props"
' and binds check boxes and combo boxes to its columns so edits go straight into that row. On
' load, the form fills its combo lists with form names, sales invoice kinds and installed
' printers. t_Open_user21 must run before update_s, because it sets the shared query string
' SQLstr_props2 that update_s reuses to build write-back commands. Button1 saves, writes an audit
' record, copies the values into global settings when the edited user is the signed-in one, and
' closes the form. p_user separately reads three view flags for the signed-in user.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.IO
Imports System.Text
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraPrinting


Public Class user21
    Private DataSet12 As DataSet = New DataSet
    Dim DSetL2 As New DataSet

    Sub t_Open_user21()
        Try
            ' Doubling each single quote keeps the name inside the SQL literal, so a name like
            ' O'Neil becomes O''Neil. SQLstr_props2 is kept for update_s.
            SQLstr_props2 = "SELECT * FROM users WHERE U_username='" & Replace(uu_ss, "'", "''") & "'"
            Dim SQLda_props As New SqlDataAdapter(SQLstr_props2, Conn)
            ' Clearing first stops a repeated fill from appending a second copy of the user's
            ' rows.
            DataSet12.Clear()
            ' The table name "props" is the prefix every binding below uses, as in "props.chk2".
            SQLda_props.Fill(DataSet12, "props")
            chk2.DataBindings.Add("Checked", DataSet12, "props.chk2")
            chk3.DataBindings.Add("Checked", DataSet12, "props.chk3")
            chk6.DataBindings.Add("Checked", DataSet12, "props.chk6")
            chk7.DataBindings.Add("Checked", DataSet12, "props.chk7")
            chk8.DataBindings.Add("Checked", DataSet12, "props.chk8")
            v_f_hala.DataBindings.Add("Checked", DataSet12, "props.v_f_hala")
            ' The tax_view box binds to column tax_view_a, and tax_view_a binds to column
            ' tax_view. Button1 copies them to tax_view0 and tax_view_a0 in the same crossed way.
            tax_view.DataBindings.Add("Checked", DataSet12, "props.tax_view_a")

            v_f1.DataBindings.Add("Checked", DataSet12, "props.v_f1")
            v_f2.DataBindings.Add("Checked", DataSet12, "props.v_f2")
            v_f4.DataBindings.Add("Checked", DataSet12, "props.v_f4")
            v_f5.DataBindings.Add("Checked", DataSet12, "props.v_f5")
            v_f6.DataBindings.Add("Checked", DataSet12, "props.v_f6")
            v_f7.DataBindings.Add("Checked", DataSet12, "props.v_f7")
            tax_view_a.DataBindings.Add("Checked", DataSet12, "props.tax_view")

            ' The printer, form and kind combos and print_count bind their Text, so the stored
            ' column holds the shown string.
            par_printer.DataBindings.Add("text", DataSet12, "props.par_printer")
            invoice_printer.DataBindings.Add("text", DataSet12, "props.invoice_printer")
            invoice_printer_2.DataBindings.Add("text", DataSet12, "props.invoice_printer_2")
            else_printer.DataBindings.Add("text", DataSet12, "props.else_printer")
            print_count.DataBindings.Add("text", DataSet12, "props.print_count")
            p_v.DataBindings.Add("Checked", DataSet12, "props.p_v")

            defult_form.DataBindings.Add("text", DataSet12, "props.defult_form")
            inv_s_kind.DataBindings.Add("text", DataSet12, "props.inv_s_kind")
            am_raseed.DataBindings.Add("Checked", DataSet12, "props.am_raseed")
            end_prog.DataBindings.Add("Checked", DataSet12, "props.end_prog")
            cash.DataBindings.Add("Checked", DataSet12, "props.cash")
            v_image.DataBindings.Add("Checked", DataSet12, "props.v_image")

            uv_color.DataBindings.Add("Checked", DataSet12, "props.uv_color")
            uv_ed01.DataBindings.Add("Checked", DataSet12, "props.uv_ed01")
            uv_ed02.DataBindings.Add("Checked", DataSet12, "props.uv_ed02")
            view_t.DataBindings.Add("Checked", DataSet12, "props.view_t")
            view_shad.DataBindings.Add("Checked", DataSet12, "props.view_shad")

        Catch ex As Exception
            ' The user sees a generic notice first, then the full exception text.
            msgbox_f0("حدث خطأ غير معروف")
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
        ' p_user sits outside the Try, so the three view flags still load when binding fails.
        p_user()
    End Sub

    Sub update_s()
        Try
            Dim rec_nn1 As New DataSet
            Dim rec_nn2 As New DataSet

            ' The command builder derives UPDATE, INSERT and DELETE commands from the same SELECT
            ' used to fill the table. That requires the selected columns to include a key.
            Dim SQLda_props As New SqlDataAdapter(SQLstr_props2, Conn)
            Dim SQLCB3 As New SqlCommandBuilder(SQLda_props)
            ' Pushes the value still being edited in a bound control into the row; without it the
            ' last change may not count in HasChanges.
            Me.BindingContext(DataSet12, "props").EndCurrentEdit()
            If DataSet12.HasChanges Then
                ' Changes are applied in order: modified, then added, then deleted, each on its
                ' own copy. The adapter updates only those copies, so DataSet12 keeps its pending
                ' flags until AcceptChanges.
                rec_nn1 = DataSet12.GetChanges()
                rec_nn2 = rec_nn1.GetChanges(DataRowState.Modified)
                If (Not rec_nn2 Is Nothing) Then
                    SQLda_props.Update(rec_nn2.Tables(0))
                End If
                rec_nn2 = rec_nn1.GetChanges(DataRowState.Added)
                If (Not rec_nn2 Is Nothing) Then
                    SQLda_props.Update(rec_nn2.Tables(0))
                End If
                rec_nn2 = rec_nn1.GetChanges(DataRowState.Deleted)
                If (Not rec_nn2 Is Nothing) Then
                    SQLda_props.Update(rec_nn2.Tables(0))
                End If
                ' AcceptChanges is reached only when every Update succeeded. After a failure the
                ' Catch skips it, and Button1 then sees pending changes.
                DataSet12.AcceptChanges()
            End If
            ' Disables a button on the userscontrol form once the save finishes, including when
            ' nothing was changed.
            userscontrol.Button2.Enabled = False
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
            Conn.Close()
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        update_s()
        ' Pending changes here mean update_s failed, so the audit, the global refresh and the
        ' close are all skipped and the form stays open.
        If DataSet12.HasChanges Then Exit Sub
        cls_audit.Insert_audit(DateTime.Today, DateTime.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "إعدادات إضافية للمستخدم", "حفظ تعديل", "", "")
        ' The globals change only when the edited user is the signed-in one. Save, audit and close
        ' still happen for other users.
        If uu.Text = My.Settings.user_in Then
            u_v_f1 = v_f1.Checked
            u_v_f2 = v_f2.Checked
            u_v_f3 = v_f3.Checked
            u_v_f4 = v_f4.Checked
            u_v_f5 = v_f5.Checked
            u_v_f6 = v_f6.Checked
            u_v_f7 = v_f7.Checked
            u_v_f_hala = v_f_hala.Checked
            v_chk2 = chk2.Checked
            v_chk3 = chk3.Checked
            v_chk6 = chk6.Checked
            v_chk7 = chk7.Checked
            v_chk8 = chk8.Checked
            ' repet and v_chk7 both take chk7's value.
            repet = chk7.Checked
            tax_view0 = tax_view.Checked
            tax_view_a0 = tax_view_a.Checked

            p_v_t = p_v.Checked
            u_par_printer = par_printer.Text
            u_invoice_printer = invoice_printer.Text
            u_invoice_printer_2 = invoice_printer_2.Text
            u_else_printer = else_printer.Text
            u_defult_form = defult_form.Text
            u_print_count = print_count.Text
            u_print_kind = inv_s_kind.Text
            u_am_raseed = am_raseed.Checked
            u_end_prog = end_prog.Checked
            u_cash = cash.Checked
            u_v_image = v_image.Checked
            u_color = uv_color.Checked
            u_ed01 = uv_ed01.Checked
            u_ed02 = uv_ed02.Checked
            u_view_t = view_t.Checked
            u_view_shad = view_shad.Checked
        End If
        Me.Close()
    End Sub

    Private Sub props_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A pattern of '%%' matches every non-null name_a, so all forms are listed.
        ComboBoxData_non(defult_form, "form_s", "name_a", "name_a Like'%%'", "name_a")
        ' Lists only invoice kinds whose kind column contains the sales-invoice phrase.
        ComboBoxData_non3(inv_s_kind, "inv_kind", "k_name", "kind Like'%فاتورة مبيعات%'")
        ' All four printer combos get the same installed-printer list. Only p_list1 reports a
        ' failure.
        p_list1()
        p_list2()
        p_list3()
        p_list4()

        ' These two boxes take their captions from the branch values Branche_prop_ed01 and
        ' Branche_prop_ed02.
        uv_ed01.Text = Branche_prop_ed01.ToString()
        uv_ed02.Text = Branche_prop_ed02.ToString()
    End Sub

    Sub p_user()
        Try
            ' This query uses the signed-in user, not uu_ss, so these three boxes show that user's
            ' flags even while another user is being edited.
            Dim SQLstr3 = "SELECT  * FROM users  where U_username= @user"
            Dim SQLCmd3 As New SqlCommand(SQLstr3, Conn)
            SQLCmd3.Parameters.AddWithValue("@user", My.Settings.user_in)
            Conn.Open()
            Dim objReader3 As SqlDataReader
            objReader3 = SQLCmd3.ExecuteReader
            ' The result of Read is not checked. With no matching row, the first column read
            ' throws, and the Catch closes the connection.
            objReader3.Read()
            ' Each string converts to Boolean. A null or odd value throws, the Catch
            ' swallows it, and any remaining boxes keep their designer state.
            cost_view.Checked = objReader3("cost_view").ToString()
            reph_view.Checked = objReader3("reph_view").ToString()
            h_aten.Checked = objReader3("h_aten").ToString()
            objReader3.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Sub p_list1()
        Try
            ' If enumerating the installed printers throws, the message asks for a default Windows
            ' printer, and the list keeps whatever was added.
            For Each item4 As String In Printing.PrinterSettings.InstalledPrinters
                par_printer.Items.Add(item4)
            Next
        Catch ex As Exception
            msgbox_f0("يجب تحديد طابعة إفتراضة في الويندوز لقرائة الطابعات ")
            Conn.Close()
        End Try
    End Sub
    Sub p_list2()
        ' Any error skips to the next statement, so a failing printer name is left out and the
        ' loop goes on.
        On Error Resume Next
        For Each item4 As String In Printing.PrinterSettings.InstalledPrinters
            invoice_printer.Items.Add(item4)
        Next
    End Sub
    Sub p_list3()
        On Error Resume Next
        For Each item4 As String In Printing.PrinterSettings.InstalledPrinters
            invoice_printer_2.Items.Add(item4)
        Next
    End Sub
    Sub p_list4()
        On Error Resume Next
        For Each item4 As String In Printing.PrinterSettings.InstalledPrinters
            else_printer.Items.Add(item4)
        Next
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        inv_kind_f.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Resets the default form to the fixed "none" entry and clears the end_prog option.
        defult_form.Text = "بلا"
        end_prog.Checked = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' conn.txt is read as Windows-1256 text, its line breaks are removed, and it is decrypted.
        ' A connection string containing the marker gets only a notice, and the edit dialog is not
        ' opened.
        Dim con_str = DecryptConnection(File.ReadAllText(Application.StartupPath & "\conn.txt", System.Text.Encoding.GetEncoding("windows-1256")).Replace(vbCrLf, ""))
        If con_str.Contains("SQL5056") Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & " بعض الخصائص معطله في النسخة التجريبية")
        Else
            ' The signed-in user's name is locked in the edit dialog. The audit row is written
            ' after the modal dialog closes.
            user_edit.user_d.Text = My.Settings.user_in
            user_edit.user_d.Enabled = False
            user_edit.ShowDialog()
            cls_audit.Insert_audit(DateTime.Today, DateTime.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "تعديل بيانات مستخدم", "استعراض", "", "")
        End If
    End Sub

    Private Sub inv_s_kind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles inv_s_kind.SelectedIndexChanged
        ' Button6 is shown only while the selected kind equals the special invoice kind text.
        If (inv_s_kind.Text = "فاتورة خاصة") Then
            Button6.Visible = True
        Else
            Button6.Visible = False
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click


    End Sub
End Class
