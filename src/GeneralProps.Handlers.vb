' Loads, edits and saves the program settings: one props row bound to controls through DataSet1,
' plus the default account codes kept in edahat. It also manages the box, user and unit lists
' shown beside them. t_Open_props fills DataSet1 from GeneralProps, binds the settings controls to
' it, and then calls t_Open_def, which reads edahat and looks up account names through
' LookupValue. Button1 saves in order: update_s writes the bound row, update_def writes edahat,
' and the control values are then copied into variables outside this form. Database steps open and
' close the shared Conn around each command, and the box, store and user handlers check the user
' level and a permission flag before acting.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars.Navigation
Partial Public Class GeneralProps
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DataSet1 from SQLstr_props, which update_s later reuses for its adapter, so this must
    ''' run before any save. Each control is bound to a column of the current row of the props
    ''' table. Binding a property that is already bound throws, so this runs once per form instance.
    ''' Clear comes first so that a refill replaces the earlier rows instead of appending a second
    ''' copy.
    ''' </summary>
    Sub t_Open_props()
        Try
            SQLstr_props = "SELECT * FROM GeneralProps"
            Dim command As New SqlDataAdapter(SQLstr_props, Conn)
            DataSet1.Clear()
            command.Fill(DataSet1, "props")

            oto.DataBindings.Add("Text", DataSet1, "props.oto")
            copmpany_a.DataBindings.Add("text", DataSet1, "props.General_copmpany_a")
            eta.DataBindings.Add("text", DataSet1, "props.General_etA")
            copmpany_e.DataBindings.Add("text", DataSet1, "props.General_copmpany_e")
            ete.DataBindings.Add("text", DataSet1, "props.General_ete")
            acount1.DataBindings.Add("Text", DataSet1, "props.General_acount1")
            acount2.DataBindings.Add("Text", DataSet1, "props.General_acount2")
            acount3.DataBindings.Add("Text", DataSet1, "props.General_acount3")
            acount4.DataBindings.Add("Text", DataSet1, "props.General_acount4")
            lbl_sale1.DataBindings.Add("Text", DataSet1, "props.General_lbl_sale1")
            lbl_sale2.DataBindings.Add("Text", DataSet1, "props.General_lbl_sale2")
            lbl_sale3.DataBindings.Add("Text", DataSet1, "props.General_lbl_sale3")


            ' These editors bind EditValue rather than Text, and Button1 reads EditValue back into
            ' the cost variables after the save.
            p_cost.DataBindings.Add("EditValue", DataSet1, "props.General_p_cost")
            g_cost.DataBindings.Add("EditValue", DataSet1, "props.General_g_cost")
            use_serial.DataBindings.Add("Checked", DataSet1, "props.General_use_serial")
            ent_cost.DataBindings.Add("EditValue", DataSet1, "props.General_ent_cost")

            CRNo.DataBindings.Add("Text", DataSet1, "props.General_CRNo")
            VATID.DataBindings.Add("Text", DataSet1, "props.General_VATID")
            GroupVATID.DataBindings.Add("Text", DataSet1, "props.General_GroupVATID")
            Tel.DataBindings.Add("Text", DataSet1, "props.General_Tel")
            email.DataBindings.Add("Text", DataSet1, "props.General_email")

            separeat.DataBindings.Add("Checked", DataSet1, "props.General_separeat")
            fasl.DataBindings.Add("Checked", DataSet1, "props.General_fasl")
            ' Formatting is enabled so the binding converts between the stored column value and
            ' the Image property in both directions.
            Pic1.DataBindings.Add("Image", DataSet1, "props.General_logo", True)
            bak.DataBindings.Add("Text", DataSet1, "props.General_bak")
            SeparatKinds.DataBindings.Add("Checked", DataSet1, "props.SeparatKinds")
            SeparatCustomar.DataBindings.Add("Checked", DataSet1, "props.SeparatCustomar")
            SeparatInvoice.DataBindings.Add("Checked", DataSet1, "props.SeparatInvoice")
            SeparatMony.DataBindings.Add("Checked", DataSet1, "props.SeparatMony")
            SeparatGornal.DataBindings.Add("Checked", DataSet1, "props.SeparatGornal")
            ' Runs last, after every binding exists, and has its own Try, so a failure while
            ' reading edahat never reaches the message below.
            t_Open_def()

        Catch ex As Exception
            ' Any failure in the fill or in a binding lands here, and Conn is closed so the next
            ' command can open it again.
            msgbox_f0("حدث خطأ غير معروف")
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Writes edits on the bound props row back through an adapter whose commands SqlCommandBuilder
    ''' derives from SQLstr_props. That string must therefore already be set, and the selected table
    ''' must return a key column for UPDATE and DELETE to be built. Changes go out in three passes:
    ''' modified, then added, then deleted rows. GetChanges returns Nothing for a state with no
    ''' rows, and that pass is skipped.
    ''' </summary>
    Sub update_s()
        Try
            Dim Mydataset1 As New DataSet
            Dim Mychangesdataset As New DataSet
            Dim commandBuilder As SqlClient.SqlCommandBuilder
            Dim command As SqlClient.SqlDataAdapter
            command = New SqlClient.SqlDataAdapter(SQLstr_props, Conn)
            commandBuilder = New SqlClient.SqlCommandBuilder(command)
            ' Commits the pending edit of the current row. Without this, a value typed into a
            ' still-focused control stays in the control, and HasChanges can be False.
            Me.BindingContext(DataSet1, "props").EndCurrentEdit()
            If DataSet1.HasChanges = True Then
                ' Example: one edited field gives Mydataset1 one Modified row. The Added and
                ' Deleted passes then get Nothing and send nothing.
                Mydataset1 = DataSet1.GetChanges()
                Mychangesdataset = Mydataset1.GetChanges(DataRowState.Modified)
                If Not Mychangesdataset Is Nothing Then
                    command.Update(Mychangesdataset.Tables(0))
                End If
                Mychangesdataset = Mydataset1.GetChanges(DataRowState.Added)
                If Not Mychangesdataset Is Nothing Then
                    command.Update(Mychangesdataset.Tables(0))
                End If
                Mychangesdataset = Mydataset1.GetChanges(DataRowState.Deleted)
                If Not Mychangesdataset Is Nothing Then
                    command.Update(Mychangesdataset.Tables(0))
                End If
                ' Marks every row unchanged, so a later save with no new edits finds HasChanges
                ' False and writes no audit row.
                DataSet1.AcceptChanges()

                ' The audit entry is written only when something was saved and no pass threw.
                Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "إعدادات البرنامج", "حفظ تعديل", "", "")
            End If
        Catch ex As Exception
            msgbox_f0("قم بتعديل الإعدادات والحفظ مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each listed page is selected in turn, ending on NavigationPage1, and only then do the
        ' two saves run.
        NavigationPane1.SelectedPage = NavigationPage2
        NavigationPane1.SelectedPage = NavigationPage4
        NavigationPane1.SelectedPage = NavigationPage5
        NavigationPane1.SelectedPage = NavigationPage6
        NavigationPane1.SelectedPage = NavigationPage7
        NavigationPane1.SelectedPage = NavigationPage6
        NavigationPane1.SelectedPage = NavigationPage7
        NavigationPane1.SelectedPage = NavigationPage8

        NavigationPane1.SelectedPage = NavigationPage1
        ' update_s and update_def each catch their own errors. A failed props save does not stop
        ' edahat from being written or the form from closing.
        update_s()
        update_def()

        ' After the saves, the control values are copied into variables held outside this form, so
        ' they match what was just written without a reload. The nakd and a07 names come from the
        ' _t boxes that t_Open_def or the account picker filled.
        General_copmpany_a_t = copmpany_a.Text
        General_copmpany_e_t = copmpany_e.Text
        General_eta_t = eta.Text
        General_ete_t = ete.Text
        General_u_use_serial = use_serial.Checked
        General_u_p_cost = p_cost.EditValue
        General_ent_p_cost = ent_cost.EditValue
        General_u_separeat = separeat.Checked
        General_u_fasl = fasl.Checked
        nakd = nakd01.Text
        nakd_t = nakd01_t.Text
        nakd_purch = nakd_purch01.Text
        nakd_purch_t = nakd_purch01_t.Text
        f1_net_code = a07.Text
        f1_net_name = a07_t.Text
        G_SeparatKinds = SeparatKinds.Checked
        G_SeparatCustomar = SeparatCustomar.Checked
        G_SeparatInvoice = SeparatInvoice.Checked
        G_SeparatMony = SeparatMony.Checked
        G_SeparatGornal = SeparatGornal.Checked
        Me.Close()


    End Sub


    ''' <summary>
    ''' Fills the box, user and unit lists on every load. The selection handlers below read their
    ''' items.
    ''' </summary>
    Private Sub props_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        box_list_fill()
        users_list_fill()
        units_list_fill()
    End Sub

    ''' <summary>
    ''' Reads the first edahat row into five account-code boxes, then fills each matching _t box
    ''' with its account name. The result of Read is not checked, so an empty table or a null column
    ''' raises inside the Try, and the boxes not yet reached keep their earlier text.
    ''' </summary>
    Private Sub t_Open_def()
        Try
            Dim r As String
            r = "SELECT * FROM edahat"
            Dim cmd As SqlCommand
            cmd = New SqlCommand(r, Conn)
            Conn.Open()
            Dim reader As SqlDataReader
            reader = cmd.ExecuteReader()
            reader.Read()

            nakd01.Text = reader("nakd")
            re_s_nakd.Text = reader("re_s_nakd")
            nakd_purch01.Text = reader("nakd_purch")
            re_p_nakd.Text = reader("re_p_nakd")
            a07.Text = reader("a07")


            reader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        ' These lookups run outside the Try, after Conn is closed, because LookupValue opens and
        ' closes Conn itself. A code with no acounts match yields DBNull, which goes to NZ.
        nakd01_t.Text = NZ(LookupValue("ac_name", "acounts", "ac_code=@p0", nakd01.Text))
        re_s_nakd_t.Text = NZ(LookupValue("ac_name", "acounts", "ac_code=@p0", re_s_nakd.Text))
        nakd_purch01_t.Text = NZ(LookupValue("ac_name", "acounts", "ac_code=@p0", nakd_purch01.Text))
        re_p_nakd_t.Text = NZ(LookupValue("ac_name", "acounts", "ac_code=@p0", re_p_nakd.Text))
        a07_t.Text = NZ(LookupValue("ac_name", "acounts", "ac_code=@p0", a07.Text))


    End Sub

    Private Function LookupValue(ByVal field As String, ByVal table As String, ByVal criteria As String, ByVal ParamArray args() As String) As Object
        Dim result As Object = DBNull.Value
        Try
            Using cmd As New SqlCommand("SELECT TOP 1 " & field & " FROM " & table & " WHERE " & criteria, Conn)
                For i As Integer = 0 To args.Length - 1
                    ' A Nothing argument is sent as an empty string instead of a parameter with no
                    ' value.
                    cmd.Parameters.AddWithValue("@p" & i, If(args(i), ""))
                Next
                ' Opens Conn only when it is closed, but the Finally always closes it. Callers
                ' must therefore finish any reader on Conn before calling.
                If Conn.State <> ConnectionState.Open Then Conn.Open()
                Dim value As Object = cmd.ExecuteScalar()
                ' ExecuteScalar gives Nothing when no row matches. result then stays DBNull.Value,
                ' which is why callers test with IsDBNull.
                If value IsNot Nothing Then result = value
            End Using
        Catch ex As Exception
        Finally
            Conn.Close()
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Writes the five account-code boxes to edahat. The UPDATE has no WHERE, so every edahat row
    ''' gets these values, while t_Open_def reads only the first row.
    ''' </summary>
    Sub update_def()
        Try
            Dim command As New SqlCommand
            command.Connection = Conn
            command.CommandType = CommandType.Text
            command.CommandText = "UPDATE edahat SET nakd=@nakd,re_s_nakd=@re_s_nakd,nakd_purch=@nakd_purch,re_p_nakd=@re_p_nakd,a07=@a07"
            command.Parameters.AddWithValue("@nakd", nakd01.Text)
            command.Parameters.AddWithValue("@re_s_nakd", re_s_nakd.Text)
            command.Parameters.AddWithValue("@nakd_purch", nakd_purch01.Text)
            command.Parameters.AddWithValue("@re_p_nakd", re_p_nakd.Text)
            command.Parameters.AddWithValue("@a07", a07.Text)

            Conn.Open()
            command.ExecuteNonQuery()
            Conn.Close()
            ' The audit row follows ExecuteNonQuery, so it is written only when the update did not
            ' throw.
            Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "إعدادات البرنامج-الإيضاحات", "حفظ تعديل", "", "")
        Catch ex As Exception
            msgbox_f0("قم بتعديل الإعدادات والحفظ مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Private Sub stors_list_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The item text is the box's id_nom, which edit and delete use to find its acounts row. The
    ''' third column is its account code, used for the sub_acounts lookups and delete.
    ''' </summary>
    Private Sub box_list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles box_list.SelectedIndexChanged
        If box_list.SelectedItems.Count > 0 Then
            a2.Text = box_list.SelectedItems(0).Text
            ac_code0.Text = box_list.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    ''' <summary>
    ''' The item text is the user's oto, which edit and delete use. The third column fills User_ID,
    ''' which Dll_user_rows uses for the user's rows in the other tables.
    ''' </summary>
    Private Sub user_list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles users_list.SelectedIndexChanged
        If users_list.SelectedItems.Count > 0 Then
            a3.Text = users_list.SelectedItems(0).Text
            User_ID.Text = users_list.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' A user at the level in this literal whose u_a04 is False is refused. Any other level
        ' passes without a flag check.
        If u_level = "مستخدم" And u_a04 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        ' The form is shown and set to its new mode before maxid_stor writes the proposed id into
        ' it.
        ad_stor.Show()
        ad_stor.hala.Text = "new"
        ad_stor.hala2.Text = "جديد"
        maxid_stor()
    End Sub

    ''' <summary>
    ''' Proposes the next store id as the largest stor_id plus one. CONVERT makes the comparison
    ''' numeric, so ids 3, 7 and 12 give 13 rather than treating 7 as largest. A stor_id that cannot
    ''' convert to INT makes the query fail, which is caught and leaves the id box unchanged.
    ''' </summary>
    Sub maxid_stor()
        Try
            Dim d As String
            d = "SELECT max(CONVERT(INT, stor_id)) as id FROM stors"
            Dim cmd As SqlCommand
            cmd = New SqlCommand(d, Conn)
            Conn.Open()
            Dim reader As SqlDataReader
            reader = cmd.ExecuteReader()
            reader.Read()
            ad_stor.stor_id.Text = NZ(reader("id")) + 1
            reader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' The same permission rule as Button2, using u_a03.
        If u_level = "مستخدم" And u_a03 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        ad_box.Show()
        ad_box.hala.Text = "new"
        ad_box.hala2.Text = "جديد"
        ' A new box's date starts as today.
        ad_box.ac_r_date.Text = Date.Today
        maxid_boxes()
    End Sub
    ''' <summary>
    ''' Uses the same scheme as maxid_stor, limited to accounts whose ac_kind is the box value, with
    ''' BIGINT so codes beyond the INT range still convert.
    ''' </summary>
    Sub maxid_boxes()
        Dim W As String = ""
        Try
            Dim d As String
            d = "SELECT max(CONVERT(BIGINT, ac_code)) as id FROM acounts  where ac_kind='صندوق'"
            Dim cmd As SqlCommand
            cmd = New SqlCommand(d, Conn)
            Conn.Open()
            Dim reader As SqlDataReader
            reader = cmd.ExecuteReader()
            reader.Read()
            ad_box.ac_code.Text = NZ(reader("id")) + 1
            reader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Opens ad_box in edit mode for the selected box. Name and code come from its acounts row, and
    ''' ac_maden, ac_dayen, ac_r_date and lok come from sub_acounts for this branch.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If u_level = "مستخدم" And u_a03 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(a2.Text) Then
            msgbox_f0("يرجى اختيار صندوق للتعديل عليه ")
            Exit Sub
        End If

        ad_box.Show()
        ad_box.hala.Text = "edit"
        ad_box.hala2.Text = "تعديل"
        ad_box.oto.Text = a2.Text

        ad_box.box_name.Enabled = False
        Try
            ' Closes Conn if an earlier step left it open, so the Open below does not throw.
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Dim SQL As String
            SQL = ""
            SQL = "SELECT * from acounts where id_nom=@id_nom"
            Dim cmd As SqlCommand
            cmd = New SqlCommand(SQL, Conn)
            cmd.Parameters.AddWithValue("@id_nom", a2.Text)
            Conn.Open()
            Dim reader As SqlDataReader
            reader = cmd.ExecuteReader()
            reader.Read()
            ad_box.box_name.Text = reader("ac_name")
            ad_box.ac_code.Text = reader("ac_code")
            ad_box.ac_maden.Text = 0
            ad_box.ac_dayen.Text = 0
            reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
        End Try
        ' General_u_fasl is compared as text. When it reads True, the sub_acounts row is also
        ' matched on yr = curnt_year; otherwise it is matched on code and branch only, taking the
        ' first match.
        If General_u_fasl = "True" Then
            ad_box.ac_maden.Text = NZ(LookupValue("ac_maden", "sub_acounts", "ac_code=@p0 and branch_id=@p1 and yr=@p2", ac_code0.Text, CStr(c_Branch_Id), CStr(curnt_year)))
            ad_box.ac_dayen.Text = NZ(LookupValue("ac_dayen", "sub_acounts", "ac_code=@p0 and branch_id=@p1 and yr=@p2", ac_code0.Text, CStr(c_Branch_Id), CStr(curnt_year)))
            ' ac_r_date is fetched twice: once to test for DBNull and once to use. A missing date
            ' falls back to today.
            If Not IsDBNull(LookupValue("ac_r_date", "sub_acounts", "ac_code=@p0 and branch_id=@p1 and yr=@p2", ac_code0.Text, CStr(c_Branch_Id), CStr(curnt_year))) Then
                ad_box.ac_r_date.Text = LookupValue("ac_r_date", "sub_acounts", "ac_code=@p0 and branch_id=@p1 and yr=@p2", ac_code0.Text, CStr(c_Branch_Id), CStr(curnt_year))
            Else
                ad_box.ac_r_date.Text = Date.Today
            End If
            ' Only lok text equal to True disables the two amount boxes. A missing row gives
            ' DBNull, whose text is not True, so the boxes stay enabled.
            Dim al As String = LookupValue("lok", "sub_acounts", "ac_code=@p0 and branch_id=@p1 and yr=@p2", ac_code0.Text, CStr(c_Branch_Id), CStr(curnt_year)).ToString
            If al = "True" Then
                ad_box.ac_maden.Enabled = False
                ad_box.ac_dayen.Enabled = False
            End If
        Else
            ad_box.ac_maden.Text = NZ(LookupValue("ac_maden", "sub_acounts", "ac_code=@p0 and branch_id=@p1", ac_code0.Text, CStr(c_Branch_Id)))
            ad_box.ac_dayen.Text = NZ(LookupValue("ac_dayen", "sub_acounts", "ac_code=@p0 and branch_id=@p1", ac_code0.Text, CStr(c_Branch_Id)))
            If Not IsDBNull(LookupValue("ac_r_date", "sub_acounts", "ac_code=@p0 and branch_id=@p1", ac_code0.Text, CStr(c_Branch_Id))) Then
                ad_box.ac_r_date.Text = LookupValue("ac_r_date", "sub_acounts", "ac_code=@p0 and branch_id=@p1", ac_code0.Text, CStr(c_Branch_Id))
            Else
                ad_box.ac_r_date.Text = Date.Today
            End If
            Dim al As String = LookupValue("lok", "sub_acounts", "ac_code=@p0 and branch_id=@p1", ac_code0.Text, CStr(c_Branch_Id)).ToString
            If al = "True" Then
                ad_box.ac_maden.Enabled = False
                ad_box.ac_dayen.Enabled = False
            End If
        End If

    End Sub


    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Deletion is refused, in this order, for a user without permission, when nothing is
        ' selected, when this is the only box, and when the box's name is found in un_dell. Only
        ' after these checks is the user asked to confirm.
        If u_level = "مستخدم" And u_a03 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(a2.Text) Then
            msgbox_f0("يرجى اختيار صندوق للحذف ")
            Exit Sub
        End If

        If box_list.Items.Count = 1 Then
            msgbox_f0("لايمكن حذف كل الصناديق : قم بإنشاء صندوق آخر ثم قم بحذف هذا الصندوق ")
            Exit Sub
        End If
        If Not String.IsNullOrEmpty(a2.Text) Then
            ' The inner lookup turns the selected id_nom into the account name. Any un_dell row
            ' with that name blocks the delete.
            If Not IsDBNull(LookupValue("ac_name", "un_dell", "ac_name=@p0", LookupValue("ac_name", "acounts", "id_nom=@p0", a2.Text).ToString)) Then
                msgbox_f0("لا يمكن حذف هذا الصندوق لوجود حركات تمت عليه")
                Exit Sub
            End If
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult <> Windows.Forms.DialogResult.Yes Then Exit Sub

        Try
            Dim SQLdell As String
            SQLdell = ""
            Dim command As New SqlDataAdapter(SQLdell, Conn)
            Dim cmd As SqlCommand
            cmd = New SqlCommand
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text
            ' The acounts row is removed first. The sub_acounts rows for ac_code0 follow in their
            ' own Try, whose failure is swallowed, so the success message still shows.
            cmd.CommandText = "DELETE FROM acounts WHERE id_nom=@id_nom"
            cmd.Parameters.AddWithValue("@id_nom", a2.Text)
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()

            Try
                Dim SQLdell3 As String
                SQLdell3 = ""
                Dim command3 As New SqlDataAdapter(SQLdell3, Conn)
                Dim cmd3 As SqlCommand
                cmd3 = New SqlCommand
                cmd3.Connection = Conn
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "DELETE FROM sub_acounts WHERE ac_code=@ac_code"
                cmd3.Parameters.AddWithValue("@ac_code", ac_code0.Text)
                Conn.Open()
                cmd3.ExecuteNonQuery()
                Conn.Close()

            Catch ex As Exception
                Conn.Close()
            End Try
            msgbox_f0("تم حذف الصندوق الذي اخترته")

            ' The list is refilled from the database, so the deleted box disappears from it.
            box_list_fill()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى " &
            "An unknown error occurred while storing the data. Please check and try again ")
            Conn.Close()
        End Try
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' The same permission rule using u_a09. The last user in the list cannot be removed.
        If u_level = "مستخدم" And u_a09 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If users_list.Items.Count = 1 Then
            msgbox_f0("لايمكن حذف كل المستخدمين : قم بإضافة مستخدم آخر ثم قم بحذف هذا المستخدم ")
            Exit Sub
        End If
        dell_u()
    End Sub
    ''' <summary>
    ''' Deletes the users row whose oto is in a3, then that user's rows in user_year, UserBarnch,
    ''' UserBox and UserStor by User_ID. a3 and User_ID are both set by the same list selection, so
    ''' they describe one user.
    ''' </summary>
    Sub dell_u()
        Dim SQLdell As String
        If String.IsNullOrEmpty(a3.Text) Then
            msgbox_f0("يرجى اختيار مستخدم للحذف ")
            Exit Sub
        End If

        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Try
            Dim command As New SqlDataAdapter(SQLdell, Conn)
            Dim cmd As SqlCommand
            cmd = New SqlCommand
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "DELETE FROM users WHERE oto=@oto"
            cmd.Parameters.AddWithValue("@oto", a3.Text)
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()

            ' The success message comes after the users row is gone but before the child deletes.
            ' Failures in those deletes are swallowed in Dll_user_rows and never reach this Catch.
            msgbox_f0("تم حذف المستخدم الذي اخترته")
            Dll_user_year()
            Dll_UserBarnch()
            Dll_UserBox()
            Dll_UserStor()

            users_list_fill()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى " &
            "An unknown error occurred while storing the data. Please check and try again ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Remove the deleted user's rows (by User_ID, as userscontrol keeps them) from its lists.
    ''' </summary>
    Sub Dll_user_year()
        Dll_user_rows("user_year")
    End Sub
    Sub Dll_UserBarnch()
        Dll_user_rows("UserBarnch")
    End Sub
    Sub Dll_UserBox()
        Dll_user_rows("UserBox")
    End Sub
    Sub Dll_UserStor()
        Dll_user_rows("UserStor")
    End Sub
    ''' <summary>
    ''' tbl is pasted into the SQL, so only the four fixed names above are passed in, while User_ID
    ''' is bound as NVarChar. Each table has its own Try, so one failed delete does not stop the
    ''' others.
    ''' </summary>
    Private Sub Dll_user_rows(tbl As String)
        Try
            Dim cmd As New SqlCommand("DELETE FROM " & tbl & " WHERE User_ID=@User_ID", Conn)
            cmd.Parameters.Add("@User_ID", SqlDbType.NVarChar).Value = User_ID.Text
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ' New user: userscontrol in its "new" mode with the next User_ID.
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If u_level = "مستخدم" And u_a09 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        userscontrol.Show()
        userscontrol.hala.Text = "new"
        userscontrol.hala2.Text = "جديد"
        userscontrol.maxid_User()
    End Sub

    ' Edit user: userscontrol bound to the selected users row (a3 holds its oto).
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If u_level = "مستخدم" And u_a09 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(a3.Text) Then
            msgbox_f0("يرجى اختيار مستخدم للتعديل عليه ")
            Exit Sub
        End If
        userscontrol.Show()
        userscontrol.hala.Text = "edit"
        userscontrol.hala2.Text = "تعديل"
        ' userscontrol saves an edit WHERE U_username, so the name is shown but cannot be changed.
        userscontrol.U_username.Enabled = False
        ' Val reads the leading number of a3, so "12" gives oto=12 and text without leading digits
        ' gives oto=0.
        SQLstr_users = "SELECT * FROM users WHERE oto=" & Val(a3.Text)
        userscontrol.t_Open_users()
    End Sub

    ' User activity (the audit list).
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        users_move.Show()
    End Sub

    ' Load the logo from a picture file into Pic1 and so into General_logo.
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ofd.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        ofd.FileName = ""
        If ofd.ShowDialog() <> DialogResult.OK Then Exit Sub
        Pic1.Image = Image.FromFile(ofd.FileName)
        ' Setting Image in code does not update the bound column on its own. WriteValue copies the
        ' image into General_logo now, so the next update_s sees the row as modified.
        Pic1.DataBindings("Image").WriteValue()
    End Sub

    ' Clear the logo.
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Pic1.Image = Nothing
        ' Writing Nothing through the same binding clears the stored logo.
        Pic1.DataBindings("Image").WriteValue()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Closes without update_s or update_def, so edits on the bound row and the account boxes
        ' are not sent to the database.
        Me.Close()
    End Sub

    ' Backup folder (General_bak).
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim fbd As New FolderBrowserDialog
        ' The dialog opens at the current backup path.
        fbd.SelectedPath = bak.Text
        If fbd.ShowDialog() <> DialogResult.OK Then Exit Sub
        bak.Text = fbd.SelectedPath
        ' Written to the row now: bak is not focused, so it is not validated before the save.
        bak.DataBindings("Text").WriteValue()
    End Sub

    ' Default-account pickers: frms names the code box; acount_in.in_ac fills it and <box>_t.
    Private Sub pick_account(frm As String, kind As String)
        ' s1 is cleared and s2 set before fill_all_acounts runs. ShowDialog blocks until the
        ' picker closes, so the code box is filled when this returns.
        acount_in.frms.Text = frm
        acount_in.s2.Text = kind
        acount_in.s1.Text = ""
        acount_in.fill_all_acounts()
        acount_in.ShowDialog()
    End Sub
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        pick_account("nakd01", "")
    End Sub
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        pick_account("re_s_nakd", "")
    End Sub
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        pick_account("nakd_purch01", "")
    End Sub
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        pick_account("re_p_nakd", "")
    End Sub
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        ' Only this picker passes a kind: the same ac_kind value that maxid_boxes counts.
        pick_account("a07", "صندوق")
    End Sub

    ''' <summary>
    ''' The item text is the unit's oto, which edit and delete use.
    ''' </summary>
    Private Sub units_list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles units_list.SelectedIndexChanged
        If units_list.SelectedItems.Count > 0 Then
            a4.Text = units_list.SelectedItems(0).Text
        End If
    End Sub

    ' New unit.
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' New mode needs no selection, unlike the edit and delete handlers below.
        ad_units.Show()
        ad_units.hala.Text = "new"
        ad_units.hala2.Text = "جديد"
    End Sub

    ' Rename the selected unit.
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If String.IsNullOrEmpty(a4.Text) Then
            msgbox_f0("يرجى اختيار وحدة للتعديل عليها ")
            Exit Sub
        End If
        ad_units.Show()
        ad_units.hala.Text = "edit"
        ad_units.hala2.Text = "تعديل"
        ad_units.oto.Text = a4.Text
        ' The current name is read by the selected oto so the edit form starts with it. A missing
        ' unit gives DBNull, which goes to NZ.
        ad_units.unit_name.Text = NZ(LookupValue("unit_name", "units", "oto=@p0", a4.Text))
    End Sub

    ' Delete the selected unit.
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If String.IsNullOrEmpty(a4.Text) Then
            msgbox_f0("يرجى اختيار وحدة للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Try
            Dim cmd As New SqlCommand("DELETE FROM units WHERE oto=@oto", Conn)
            cmd.Parameters.AddWithValue("@oto", a4.Text)
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
            msgbox_f0("تم حذف الوحدة التي اخترتها")
            ' a4 is cleared so a second click asks for a selection instead of reusing the deleted
            ' oto.
            a4.Text = ""
            units_list_fill()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى " &
            "An unknown error occurred while storing the data. Please check and try again ")
            Conn.Close()
        End Try
    End Sub

End Class
