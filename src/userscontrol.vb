Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Text
Imports System.DirectoryServices
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Public Class userscontrol
    ''' <summary>
    ''' Holds the "users" table filled by t_Open_users; every control on the form is data-bound to
    ''' it, so the bound controls show the current row of this table.
    ''' </summary>
    Dim DataSet1 As New DataSet
    Dim DSetL As New DataSet
    Sub fil_comp()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Proposes the next user number by reading the largest existing User_ID and adding one. Uses
    ''' the shared Conn, which must be closed on entry, because Open on an already open connection
    ''' throws. Any failure, including a closed or unreachable server, is swallowed and only closes
    ''' the connection, leaving User_ID.Text as it was.
    ''' </summary>
    Sub maxid_User()
        Try
            ' CONVERT to INT makes MAX compare numerically rather than as text: with ids '9' and
            ' '10', a text MAX would return '9', while this returns 10, so the proposal is 11.
            Dim smSelect As String = "SELECT max(CONVERT(INT, User_ID)) as User_ID FROM users"
            Dim cmd1 As New SqlCommand(smSelect, Conn)
            Conn.Open()
            Dim dt As SqlDataReader
            dt = cmd1.ExecuteReader()
            dt.Read()
            ' Adds 1 to the result of NZ on the read value and writes it to User_ID.Text through
            ' implicit conversion.
            Me.User_ID.Text = NZ(dt("User_ID")) + 1
            dt.Close()

            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Loads the users rows selected by GlobalVariables.SQLstr_users into DataSet1 and binds each
    ''' control to its column. The permission checkboxes bind their Checked property and the other
    ''' controls bind Text. It then loads the allowed years, branches and boxes, all of which key on
    ''' User_ID.Text. Call it only once per form instance: adding a second binding to the same
    ''' control property throws, and the catch would then show the error message.
    ''' </summary>
    Sub t_Open_users()
        Try
            Dim Ss As New SqlClient.SqlDataAdapter(GlobalVariables.SQLstr_users, Conn)
            ' Clearing before Fill keeps rows from an earlier load from staying in the table next
            ' to the new ones.
            DataSet1.Clear()
            Ss.Fill(DataSet1, "users")

            Me.oto.DataBindings.Add("Text", DataSet1, "users." & "oto")
            Me.User_ID.DataBindings.Add("Text", DataSet1, "users." & "User_ID")
            Me.U_username.DataBindings.Add("Text", DataSet1, "users." & "U_username")
            Me.U_pasward.DataBindings.Add("Text", DataSet1, "users." & "U_pasward")
            Me.stop1.DataBindings.Add("Checked", DataSet1, "users." & "stop")
            Me.Defult_BranchID.DataBindings.Add("Text", DataSet1, "users." & "Defult_BranchID")
            Me.Branche_Defult.DataBindings.Add("Text", DataSet1, "users." & "defult_Branch_Name")
            Me.Defult_BoxID.DataBindings.Add("Text", DataSet1, "users." & "Defult_BoxID")
            Me.default_box.DataBindings.Add("Text", DataSet1, "users." & "defult_box_name")
            Me.u_email.DataBindings.Add("Text", DataSet1, "users." & "u_email")
            Me.u_mobile.DataBindings.Add("Text", DataSet1, "users." & "u_mobile")
            Me.u_level.DataBindings.Add("Text", DataSet1, "users." & "u_level")

            Me.a01.DataBindings.Add("Checked", DataSet1, "users." & "a01")
            Me.a03.DataBindings.Add("Checked", DataSet1, "users." & "a03")
            Me.a04.DataBindings.Add("Checked", DataSet1, "users." & "a04")
            Me.a08.DataBindings.Add("Checked", DataSet1, "users." & "a08")
            Me.a09.DataBindings.Add("Checked", DataSet1, "users." & "a09")

            Me.c01.DataBindings.Add("Checked", DataSet1, "users." & "c01")
            Me.c02.DataBindings.Add("Checked", DataSet1, "users." & "c02")
            Me.c03.DataBindings.Add("Checked", DataSet1, "users." & "c03")
            Me.c04.DataBindings.Add("Checked", DataSet1, "users." & "c04")
            Me.c05.DataBindings.Add("Checked", DataSet1, "users." & "c05")

            Me.d01.DataBindings.Add("Checked", DataSet1, "users." & "d01")
            Me.d11.DataBindings.Add("Checked", DataSet1, "users." & "d11")
            Me.d12.DataBindings.Add("Checked", DataSet1, "users." & "d12")
            Me.d13.DataBindings.Add("Checked", DataSet1, "users." & "d13")
            Me.d21.DataBindings.Add("Checked", DataSet1, "users." & "d21")
            Me.d22.DataBindings.Add("Checked", DataSet1, "users." & "d22")
            Me.d23.DataBindings.Add("Checked", DataSet1, "users." & "d23")
            Me.d31.DataBindings.Add("Checked", DataSet1, "users." & "d31")
            Me.d32.DataBindings.Add("Checked", DataSet1, "users." & "d32")
            Me.d33.DataBindings.Add("Checked", DataSet1, "users." & "d33")
            Me.d41.DataBindings.Add("Checked", DataSet1, "users." & "d41")
            Me.d51.DataBindings.Add("Checked", DataSet1, "users." & "d51")

            Me.f01.DataBindings.Add("Checked", DataSet1, "users." & "f01")
            Me.f11.DataBindings.Add("Checked", DataSet1, "users." & "f11")
            Me.f21.DataBindings.Add("Checked", DataSet1, "users." & "f21")
            Me.f31.DataBindings.Add("Checked", DataSet1, "users." & "f31")
            Me.view_user2.DataBindings.Add("Checked", DataSet1, "users." & "view_user2")
            Me.cost_view.DataBindings.Add("Checked", DataSet1, "users." & "cost_view")
            Me.reph_view.DataBindings.Add("Checked", DataSet1, "users." & "reph_view")
            Me.h_aten.DataBindings.Add("Checked", DataSet1, "users." & "h_aten")

            Me.rep03.DataBindings.Add("Checked", DataSet1, "users." & "rep03")
            Me.rep04.DataBindings.Add("Checked", DataSet1, "users." & "rep04")
            Me.eshtrak.DataBindings.Add("Checked", DataSet1, "users." & "eshtrak")

            ' These three loaders run after the bindings because they read User_ID.Text, which
            ' only holds the current row's id once the binding above has pushed it into the
            ' control.
            user_yr_list()

            Fill_ListBranch()
            Fill_LisBox()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs)


    End Sub
    ''' <summary>
    ''' Saves the user shown on the form. In "new" mode it inserts a users row; in "edit" mode it
    ''' updates the row keyed by U_username. After either succeeds it rewrites the changed branch,
    ''' box and year lists, refreshes the shared user list and closes the form. Any validation
    ''' failure or storage error exits early, so the lists are not rewritten and the form stays
    ''' open.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        ' Username, password and level are required for every level. The Or operators evaluate all
        ' three tests, which is harmless here.
        If String.IsNullOrEmpty(U_username.Text) Or String.IsNullOrEmpty(U_pasward.Text) Or String.IsNullOrEmpty(u_level.Text) Then
            msgbox_f0("يجب كتابة اسم المستخدم وكلمة المرور والمستوى الإداري")
            Exit Sub
        End If

        ' Extra rules apply only to the level "مستخدم": each default must be one of the allowed
        ' list entries, and every allowed list must be non-empty.
        If u_level.Text = "مستخدم" Then
            Dim exist_f As Integer = 0
            ' Compares against column 1, the name, because the default combo holds names. For
            ' example, with allowed branches A and B and a default of C, no row matches, the
            ' default is cleared, and the check below then stops the save.
            For i = 0 To Me.ListBranch.Items.Count - 1

                If Me.ListBranch.Items(i).SubItems(1).Text = Branche_Defult.Text Then
                    exist_f = 1
                End If
            Next
            If exist_f = 0 Then
                Branche_Defult.Text = ""
            End If

            Dim exist_f_b As Integer = 0
            For k = 0 To Me.LisBox.Items.Count - 1

                If Me.LisBox.Items(k).SubItems(1).Text = default_box.Text Then
                    exist_f_b = 1
                End If
            Next
            If exist_f_b = 0 Then
                default_box.Text = ""
            End If

            If Me.ListBranch.Items.Count = 0 Then
                msgbox_f0("لا يمكن حفظ المستخدم بدون تخصيص الفروع المسموح بها ")

                Exit Sub
            End If
            If Me.LisBox.Items.Count = 0 Then
                msgbox_f0("لا يمكن حفظ المستخدم بدون تخصيص الصناديق المسموح بها ")

                Exit Sub
            End If
            If Me.yr_List.Items.Count = 0 Then
                msgbox_f0("لا يمكن حفظ المستخدم بدون تخصيص السنوات المسموح بها ")

                Exit Sub
            End If
        End If

        ' This check runs for every level. For "مستخدم" it also catches defaults cleared by the
        ' loops above.
        If String.IsNullOrEmpty(default_box.Text) Or String.IsNullOrEmpty(Branche_Defult.Text) Then
            msgbox_f0("يرجى اختيار الفرع الافتراضي و الصندوق الافتراضي")
            Exit Sub
        End If


        ' Reads conn.txt from the application folder with the windows-1256 code page, strips CRLF
        ' pairs and passes the text to DecryptConnection. The password text is emptied before
        ' saving when the result contains "SQL5056". Missing or unreadable files throw here,
        ' outside any Try.
        Dim path As String = Application.StartupPath & "\conn.txt"
        Dim tests_Conn As String = File.ReadAllText(path, System.Text.Encoding.GetEncoding("windows-1256")).Replace(vbCrLf, "")

        tests_Conn = DecryptConnection(tests_Conn)
        If tests_Conn.Contains("SQL5056") Then
            U_pasward.Text = ""
        End If
        ' Selects each tab in turn and leaves TabPage9 selected before any control values are read
        ' for the save.
        Me.TabControl1.SelectedTab = Me.TabPage1
        Me.TabControl1.SelectedTab = Me.TabPage5
        Me.TabControl1.SelectedTab = Me.TabPage6
        Me.TabControl1.SelectedTab = Me.TabPage8
        Me.TabControl1.SelectedTab = Me.TabPage9

        ' hala.Text selects the mode. Any value other than "new" or "edit" skips both statements
        ' and goes straight to the list saves below.
        If hala.Text = "new" Then

            ' Rejects a duplicate username before inserting. Single quotes are doubled so a name
            ' such as O'Neil stays inside the string literal of the lookup criteria.
            If Not IsDBNull(DLookup("U_username", "users", "U_username='" & U_username.Text.Replace("'", "''") & "'")) Then
                msgbox_f0("اسم المستخدم موجود مسبقا ،، يرجى استخدام اسم آخر")
                Exit Sub
            End If
            Try
                ' Columns that this form does not edit are given fixed starting values: printers
                ' are empty, print_count is 1, cash is True, view_t is 1, and most option flags
                ' are False. Other screens are left to change them.
                Dim saveSt0 As String = "INSERT INTO users (U_username,U_pasward,stop,defult_box_name,defult_Branch_Name,Defult_Stor_Name,u_email
                                                ,u_mobile,u_level,a01,a03,a04,a08,a09
                                                ,c01,c02,c03,c04,c05, d01,d11,d12,d13,d21,d22,d23,d31,d32,d33,d41,d51,f01,f11,f21,f31
                                                ,reph_view,par_printer,invoice_printer,invoice_printer_2,else_printer,p_v,chk1,chk2,chk3
                                                ,chk4,chk5,chk6,chk7,chk8,print_count,v_f_hala,tax_view,tax_view_a,v_f1,v_f2,v_f3,v_f4,v_f5
                                                ,v_f6,v_f7,v_f8,cost_view,defult_form,view_user2,inv_s_kind,h_aten,l01,m01,rep03,rep04
                                                ,am_raseed,end_prog,cash,v_image,view_t,User_ID
                                                ,kinds_units,uv_color,uv_ed01,uv_ed02,Defult_BranchID,Defult_BoxID,Defult_StorID,eshtrak
                                                )values (@U_username,@U_pasward,@stop,@defult_box_name,@defult_Branch_Name,@Defult_Stor_Name,@u_email
                                                ,@u_mobile,@u_level,@a01,@a03,@a04,@a08,@a09
                                                ,@c01,@c02,@c03,@c04,@c05,@d01,@d11,@d12,@d13,@d21,@d22,@d23,@d31,@d32,@d33,@d41
                                                ,@d51,@f01,@f11,@f21,@f31
                                                ,@reph_view,@par_printer,@invoice_printer
                                                ,@invoice_printer_2,@else_printer,@p_v,@chk1,@chk2,@chk3,@chk4,@chk5,@chk6,@chk7,@chk8,@print_count
                                                ,@v_f_hala,@tax_view,@tax_view_a,@v_f1,@v_f2,@v_f3,@v_f4,@v_f5,@v_f6,@v_f7,@v_f8,@cost_view
                                                ,@defult_form,@view_user2,@inv_s_kind,@h_aten,@l01,@m01,@rep03,@rep04,@am_raseed,@end_prog
                                                ,@cash,@v_image,@view_t,@User_ID,@kinds_units
                                                ,@uv_color,@uv_ed01,@uv_ed02,@Defult_BranchID,@Defult_BoxID,@Defult_StorID,@eshtrak
                                                )"


                Dim cmds As New SqlCommand(saveSt0, Conn)
                Conn.Open()
                ' User_ID, Defult_BranchID and the other Int parameters receive control text. The
                ' conversion happens when the command runs, so non-numeric text fails there and
                ' lands in the catch.
                cmds.Parameters.Add("@User_ID", SqlDbType.Int).Value = Me.User_ID.Text
                cmds.Parameters.Add("@U_username", SqlDbType.NVarChar).Value = Me.U_username.Text
                cmds.Parameters.Add("@U_pasward", SqlDbType.NVarChar).Value = Me.U_pasward.Text
                cmds.Parameters.Add("@stop", SqlDbType.Bit).Value = Me.stop1.Checked
                cmds.Parameters.Add("@defult_Branch_Name", SqlDbType.NVarChar).Value = Me.Branche_Defult.Text
                cmds.Parameters.Add("@defult_box_name", SqlDbType.NVarChar).Value = Me.default_box.Text
                cmds.Parameters.Add("@Defult_Stor_Name", SqlDbType.NVarChar).Value = Me.Branche_Defult.Text

                cmds.Parameters.Add("@Defult_BranchID", SqlDbType.Int).Value = Me.Defult_BranchID.Text
                cmds.Parameters.Add("@Defult_BoxID", SqlDbType.NVarChar).Value = Me.Defult_BoxID.Text
                cmds.Parameters.Add("@Defult_StorID", SqlDbType.Int).Value = Me.Defult_BranchID.Text

                cmds.Parameters.Add("@u_email", SqlDbType.NVarChar).Value = Me.u_email.Text
                cmds.Parameters.Add("@u_mobile", SqlDbType.NVarChar).Value = Me.u_mobile.Text
                cmds.Parameters.Add("@u_level", SqlDbType.NVarChar).Value = Me.u_level.Text

                cmds.Parameters.Add("@a01", SqlDbType.Bit).Value = Me.a01.Checked
                cmds.Parameters.Add("@a03", SqlDbType.Bit).Value = Me.a03.Checked
                cmds.Parameters.Add("@a04", SqlDbType.Bit).Value = Me.a04.Checked
                cmds.Parameters.Add("@a08", SqlDbType.Bit).Value = Me.a08.Checked
                cmds.Parameters.Add("@a09", SqlDbType.Bit).Value = Me.a09.Checked

                cmds.Parameters.Add("@c01", SqlDbType.Bit).Value = Me.c01.Checked
                cmds.Parameters.Add("@c02", SqlDbType.Bit).Value = Me.c02.Checked
                cmds.Parameters.Add("@c03", SqlDbType.Bit).Value = Me.c03.Checked
                cmds.Parameters.Add("@c04", SqlDbType.Bit).Value = Me.c04.Checked
                cmds.Parameters.Add("@c05", SqlDbType.Bit).Value = Me.c05.Checked

                cmds.Parameters.Add("@d01", SqlDbType.Bit).Value = Me.d01.Checked
                cmds.Parameters.Add("@d11", SqlDbType.Bit).Value = Me.d11.Checked
                cmds.Parameters.Add("@d12", SqlDbType.Bit).Value = Me.d12.Checked
                cmds.Parameters.Add("@d13", SqlDbType.Bit).Value = Me.d13.Checked
                cmds.Parameters.Add("@d21", SqlDbType.Bit).Value = Me.d21.Checked
                cmds.Parameters.Add("@d22", SqlDbType.Bit).Value = Me.d22.Checked
                cmds.Parameters.Add("@d23", SqlDbType.Bit).Value = Me.d23.Checked
                cmds.Parameters.Add("@d31", SqlDbType.Bit).Value = Me.d31.Checked
                cmds.Parameters.Add("@d32", SqlDbType.Bit).Value = Me.d32.Checked
                cmds.Parameters.Add("@d33", SqlDbType.Bit).Value = Me.d33.Checked
                cmds.Parameters.Add("@d41", SqlDbType.Bit).Value = Me.d41.Checked
                cmds.Parameters.Add("@d51", SqlDbType.Bit).Value = Me.d51.Checked

                cmds.Parameters.Add("@f01", SqlDbType.Bit).Value = Me.f01.Checked
                cmds.Parameters.Add("@f11", SqlDbType.Bit).Value = Me.f11.Checked
                cmds.Parameters.Add("@f21", SqlDbType.Bit).Value = Me.f21.Checked
                cmds.Parameters.Add("@f31", SqlDbType.Bit).Value = Me.f31.Checked

                cmds.Parameters.Add("@l01", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@m01", SqlDbType.Bit).Value = False

                cmds.Parameters.Add("@reph_view", SqlDbType.Bit).Value = reph_view.Checked
                cmds.Parameters.Add("@cost_view", SqlDbType.Bit).Value = cost_view.Checked

                cmds.Parameters.Add("@par_printer", SqlDbType.NVarChar).Value = ""
                cmds.Parameters.Add("@invoice_printer", SqlDbType.NVarChar).Value = ""
                cmds.Parameters.Add("@invoice_printer_2", SqlDbType.NVarChar).Value = ""
                cmds.Parameters.Add("@else_printer", SqlDbType.NVarChar).Value = ""
                cmds.Parameters.Add("@p_v", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@chk1", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@chk2", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@chk3", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@chk4", SqlDbType.NVarChar).Value = "1"
                cmds.Parameters.Add("@chk5", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@chk6", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@chk7", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@chk8", SqlDbType.Bit).Value = False

                cmds.Parameters.Add("@print_count", SqlDbType.Int).Value = 1
                cmds.Parameters.Add("@v_f_hala", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@tax_view", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@tax_view_a", SqlDbType.Bit).Value = False

                cmds.Parameters.Add("@v_f1", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@v_f2", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@v_f3", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@v_f4", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@v_f5", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@v_f6", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@v_f7", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@v_f8", SqlDbType.Bit).Value = False

                cmds.Parameters.Add("@view_user2", SqlDbType.Bit).Value = view_user2.Checked
                cmds.Parameters.Add("@h_aten", SqlDbType.Bit).Value = h_aten.Checked
                cmds.Parameters.Add("@rep03", SqlDbType.Bit).Value = rep03.Checked
                cmds.Parameters.Add("@rep04", SqlDbType.Bit).Value = rep04.Checked
                cmds.Parameters.Add("@defult_form", SqlDbType.NVarChar).Value = "بلا"
                cmds.Parameters.Add("@inv_s_kind", SqlDbType.NVarChar).Value = "فاتورة نطاق المملكة"
                cmds.Parameters.Add("@am_raseed", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@end_prog", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@cash", SqlDbType.Bit).Value = True
                cmds.Parameters.Add("@v_image", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@view_t", SqlDbType.Bit).Value = 1
                cmds.Parameters.Add("@kinds_units", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@uv_color", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@uv_ed01", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@uv_ed02", SqlDbType.Bit).Value = False
                cmds.Parameters.Add("@eshtrak", SqlDbType.Bit).Value = eshtrak.Checked

                Dim maxid As Integer
                ' ExecuteNonQuery returns the number of affected rows. The If treats any non-zero
                ' count as True, so one inserted row takes the success branch.
                maxid = cmds.ExecuteNonQuery()
                If maxid Then
                    Conn.Close()
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    ' Switching to "edit" means a second click on save updates this same row
                    ' instead of inserting it again. Button17, which opens the per-user detail
                    ' form, becomes available only after the row exists.
                    Me.hala.Text = "edit"
                    Button17.Enabled = True
                    cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, GlobalVariables.c_Branch_Id, SystemInformation.ComputerName, "نقر", "صلاحيات المستخدمين", "حفظ جديد", "", "")
                End If
                ' Closing again is harmless: Close on an already closed SqlConnection does
                ' nothing. It covers the zero-row case, where the success branch did not run.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى " & _
                               "An unknown error occurred while storing the data. Please check and try again ")
                Conn.Close()
                ' Leaves before the list saves, so a failed insert writes no branch, box or year
                ' rows.
                Exit Sub
            End Try

        ElseIf hala.Text = "edit" Then

            Try
                Dim commandSql As New SqlCommand
                commandSql.Connection = Conn
                commandSql.CommandType = CommandType.Text
                ' The WHERE clause uses U_username as the key, so the username itself is never
                ' changed here. If the name is altered in edit mode, the statement matches no row,
                ' or another user's row with that name.
                commandSql.CommandText = "UPDATE users SET U_pasward=@U_pasward,stop=@stop,defult_Branch_Name=@defult_Branch_Name,u_email=@u_email,defult_box_name=@defult_box_name,u_mobile=@u_mobile,u_level=@u_level,a01=@a01,a03=@a03,a04=@a04,a08=@a08,a09=@a09,c01=@c01,c02=@c02,c03=@c03,c04=@c04,c05=@c05,d01=@d01,d11=@d11,d12=@d12,d13=@d13, d21=@d21,d22=@d22,d23=@d23,d31=@d31,d32=@d32,d33=@d33,d41=@d41,d51=@d51,f01=@f01,f11=@f11,f21=@f21,f31=@f31,a81=@a81,reph_view=@reph_view,cost_view=@cost_view,rep03=@rep03,rep04=@rep04,view_user2=@view_user2,h_aten=@h_aten,Defult_BranchID=@Defult_BranchID,Defult_BoxID=@Defult_BoxID,eshtrak=@eshtrak WHERE U_username=@U_username"
                commandSql.Parameters.Add("@U_pasward", SqlDbType.NVarChar).Value = Me.U_pasward.Text
                commandSql.Parameters.Add("@stop", SqlDbType.Bit).Value = Me.stop1.Checked
                commandSql.Parameters.Add("@defult_Branch_Name", SqlDbType.NVarChar).Value = Me.Branche_Defult.Text
                commandSql.Parameters.Add("@u_email", SqlDbType.NVarChar).Value = Me.u_email.Text
                commandSql.Parameters.Add("@defult_box_name", SqlDbType.NVarChar).Value = Me.default_box.Text
                commandSql.Parameters.Add("@u_mobile", SqlDbType.NVarChar).Value = Me.u_mobile.Text
                commandSql.Parameters.Add("@u_level", SqlDbType.NVarChar).Value = Me.u_level.Text
                commandSql.Parameters.Add("@a01", SqlDbType.Bit).Value = Me.a01.Checked
                commandSql.Parameters.Add("@a03", SqlDbType.Bit).Value = Me.a03.Checked
                commandSql.Parameters.Add("@a04", SqlDbType.Bit).Value = Me.a04.Checked
                commandSql.Parameters.Add("@a08", SqlDbType.Bit).Value = Me.a08.Checked
                commandSql.Parameters.Add("@a09", SqlDbType.Bit).Value = Me.a09.Checked
                commandSql.Parameters.Add("@c01", SqlDbType.Bit).Value = Me.c01.Checked
                commandSql.Parameters.Add("@c02", SqlDbType.Bit).Value = Me.c02.Checked
                commandSql.Parameters.Add("@c03", SqlDbType.Bit).Value = Me.c03.Checked
                commandSql.Parameters.Add("@c04", SqlDbType.Bit).Value = Me.c04.Checked
                commandSql.Parameters.Add("@c05", SqlDbType.Bit).Value = Me.c05.Checked
                commandSql.Parameters.Add("@d01", SqlDbType.Bit).Value = Me.d01.Checked
                commandSql.Parameters.Add("@d11", SqlDbType.Bit).Value = Me.d11.Checked
                commandSql.Parameters.Add("@d12", SqlDbType.Bit).Value = Me.d12.Checked
                commandSql.Parameters.Add("@d13", SqlDbType.Bit).Value = Me.d13.Checked
                commandSql.Parameters.Add("@d21", SqlDbType.Bit).Value = Me.d21.Checked
                commandSql.Parameters.Add("@d22", SqlDbType.Bit).Value = Me.d22.Checked
                commandSql.Parameters.Add("@d23", SqlDbType.Bit).Value = Me.d23.Checked
                commandSql.Parameters.Add("@d31", SqlDbType.Bit).Value = Me.d31.Checked
                commandSql.Parameters.Add("@d32", SqlDbType.Bit).Value = Me.d32.Checked
                commandSql.Parameters.Add("@d33", SqlDbType.Bit).Value = Me.d33.Checked
                commandSql.Parameters.Add("@d41", SqlDbType.Bit).Value = Me.d41.Checked
                commandSql.Parameters.Add("@d51", SqlDbType.Bit).Value = Me.d51.Checked
                commandSql.Parameters.Add("@f01", SqlDbType.Bit).Value = Me.f01.Checked
                commandSql.Parameters.Add("@f11", SqlDbType.Bit).Value = Me.f11.Checked
                commandSql.Parameters.Add("@f21", SqlDbType.Bit).Value = Me.f21.Checked
                commandSql.Parameters.Add("@f31", SqlDbType.Bit).Value = Me.f31.Checked
                commandSql.Parameters.Add("@a81", SqlDbType.Bit).Value = Me.a09.Checked
                commandSql.Parameters.Add("@reph_view", SqlDbType.Bit).Value = Me.reph_view.Checked
                commandSql.Parameters.Add("@cost_view", SqlDbType.Bit).Value = Me.cost_view.Checked
                commandSql.Parameters.Add("@rep03", SqlDbType.Bit).Value = Me.rep03.Checked
                commandSql.Parameters.Add("@rep04", SqlDbType.Bit).Value = Me.rep04.Checked
                commandSql.Parameters.Add("@view_user2", SqlDbType.Bit).Value = Me.view_user2.Checked
                commandSql.Parameters.Add("@h_aten", SqlDbType.Bit).Value = Me.h_aten.Checked
                commandSql.Parameters.Add("@Defult_BranchID", SqlDbType.NVarChar).Value = Me.Defult_BranchID.Text
                commandSql.Parameters.Add("@Defult_BoxID", SqlDbType.NVarChar).Value = Me.Defult_BoxID.Text
                commandSql.Parameters.Add("@eshtrak", SqlDbType.Bit).Value = Me.eshtrak.Checked
                commandSql.Parameters.Add("@U_username", SqlDbType.NVarChar).Value = Me.U_username.Text
                Conn.Open()
                Dim ra As Integer = commandSql.ExecuteNonQuery
                ' Zero affected rows gives no message, but execution still continues to the list
                ' saves below.
                If ra Then
                    Conn.Close()
                    msgbox_save2n("تم التعديل على المستخدم بنجاح  ")
                    cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, GlobalVariables.c_Branch_Id, SystemInformation.ComputerName, "نقر", "صلاحيات المستخدمين", "حفظ تعديل", "", "")
                End If
                Conn.Close()

            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى " & _
                               "An unknown error occurred while storing the data. Please check and try again ")
                Conn.Close()
                Exit Sub
            End Try
        End If
        ' These three calls each act only when their Lis flag is "1", so lists left untouched keep
        ' their stored rows.
        Save_Barnches()
        Save_Boxes()
        Save_Years()
        GeneralProps.users_list_fill()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reloads the allowed-branch list from UserBarnch for the current User_ID.Text. Column 0 holds
    ''' BranchID and column 1 holds BarnchName. The name column is what save validation and
    ''' fill_defults compare against. Conn must be closed on entry, and any database error
    ''' propagates to the caller.
    ''' </summary>
    Sub Fill_ListBranch()
        Me.ListBranch.Items.Clear()
        Dim ss As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim sql As String
        Dim i As Integer

        Conn.Open()
        sql = String.Empty
        sql = "SELECT * from UserBarnch WHERE User_ID=@User_ID"
        Dim cmd As System.Data.SqlClient.SqlCommand
        cmd = New System.Data.SqlClient.SqlCommand(sql, Conn)
        cmd.Parameters.Add("@User_ID", SqlDbType.NVarChar).Value = Me.User_ID.Text
        ss = New System.Data.SqlClient.SqlDataAdapter(cmd)
        ds = New DataSet

        ss.Fill(ds, "Table")
        Dim itm() As String
        Dim row As ListViewItem

        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' Each row array has five slots, but only the first two are filled.
            ReDim itm(4)
            itm(0) = ds.Tables(0).Rows(i).Item("BranchID").ToString
            itm(1) = ds.Tables(0).Rows(i).Item("BarnchName").ToString
            row = New ListViewItem(itm)
            Me.ListBranch.Items.Add(row)
        Next
        Conn.Close()
    End Sub
    'fill ListView lisbox
    Sub Fill_LisBox()

        Me.LisBox.Items.Clear()
        Dim ss As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim sql As String
        Dim i As Integer

        Conn.Open()
        sql = String.Empty
        sql = "SELECT * from UserBox WHERE User_ID=@User_ID"
        Dim cmd As System.Data.SqlClient.SqlCommand
        cmd = New System.Data.SqlClient.SqlCommand(sql, Conn)
        cmd.Parameters.Add("@User_ID", SqlDbType.NVarChar).Value = Me.User_ID.Text
        ss = New System.Data.SqlClient.SqlDataAdapter(cmd)
        ds = New DataSet

        ss.Fill(ds, "Table")
        Dim itm() As String
        Dim row As ListViewItem

        For i = 0 To ds.Tables(0).Rows.Count - 1
            ReDim itm(4)
            itm(0) = ds.Tables(0).Rows(i).Item("BoxID").ToString
            itm(1) = ds.Tables(0).Rows(i).Item("BoxName").ToString
            row = New ListViewItem(itm)
            Me.LisBox.Items.Add(row)
        Next
        Conn.Close()
    End Sub
    ''' <summary>
    ''' When Lis01 is "1", replaces the user's stored branches with the current list contents in two
    ''' steps: it deletes every UserBarnch row for User_ID, then inserts one row per list item. The
    ''' steps run as separate commands with no transaction. A failed delete stops before any insert.
    ''' An insert that fails partway leaves the rows already inserted and skips the rest, then shows
    ''' the error message.
    ''' </summary>
    Sub Save_Barnches()
        Dim SQLstrroom1 As String
        If Lis01.Text = "1" Then
            Try
                Dim ss As New SqlClient.SqlDataAdapter(SQLstrroom1, Conn)
                Dim commandSql As New SqlCommand
                commandSql.Connection = Conn
                commandSql.CommandType = CommandType.Text
                commandSql.CommandText = "DELETE FROM UserBarnch WHERE User_ID=@User_ID"
                commandSql.Parameters.Add("@User_ID", SqlDbType.NVarChar).Value = User_ID.Text
                Conn.Open()
                commandSql.ExecuteNonQuery()
                Conn.Close()
            Catch
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Exit Sub
            End Try

            Try
                ' Opens and closes Conn around each insert, so the shared connection is closed
                ' between rows and on normal exit.
                For c As Integer = 0 To Me.ListBranch.Items.Count - 1
                    Dim clmNames As String = " INSERT INTO UserBarnch (User_ID,U_username,BranchID,BarnchName) VALUES (@User_ID, @U_username,@BranchID,@BarnchName)"


                    Dim cmd As New SqlCommand(clmNames.ToString, Conn)
                    cmd.Parameters.Add("@User_ID", SqlDbType.Int).Value = Me.User_ID.Text
                    cmd.Parameters.Add("@U_username", SqlDbType.NVarChar).Value = Me.U_username.Text
                    ' Val reads the leading number of the id text, so "12" becomes 12, and text
                    ' with no leading digits becomes 0.
                    cmd.Parameters.Add("@BranchID", SqlDbType.Int).Value = Val(Me.ListBranch.Items(c).SubItems(0).Text)
                    cmd.Parameters.Add("@BarnchName", SqlDbType.NVarChar).Value = Me.ListBranch.Items(c).SubItems(1).Text
                    Conn.Open()
                    cmd.ExecuteNonQuery()
                    Conn.Close()
                Next
            Catch ex As Exception
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The box counterpart of Save_Barnches, gated by Lis02. It deletes all UserBox rows for the
    ''' user and inserts one row per LisBox item, taking the id from column 0 and the name from
    ''' column 1. Failure behaves the same way: a failed delete stops early, and a failed insert
    ''' keeps the rows written so far.
    ''' </summary>
    Sub Save_Boxes()
        Dim SQLstrroom1 As String
        If Lis02.Text = "1" Then
            Try
                Dim ss As New SqlClient.SqlDataAdapter(SQLstrroom1, Conn)
                Dim commandSql As New SqlCommand
                commandSql.Connection = Conn
                commandSql.CommandType = CommandType.Text
                commandSql.CommandText = "DELETE FROM UserBox WHERE User_ID=@User_ID"
                commandSql.Parameters.Add("@User_ID", SqlDbType.NVarChar).Value = User_ID.Text
                Conn.Open()
                commandSql.ExecuteNonQuery()
                Conn.Close()
            Catch
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Exit Sub
            End Try

            Try
                For c As Integer = 0 To Me.LisBox.Items.Count - 1
                    Dim clmNames As String = " INSERT INTO UserBox (User_ID,U_username,BoxID,BoxName) VALUES (@User_ID, @U_username,@BoxID,@BoxName)"


                    Dim cmd As New SqlCommand(clmNames.ToString, Conn)
                    cmd.Parameters.Add("@User_ID", SqlDbType.Int).Value = Me.User_ID.Text
                    cmd.Parameters.Add("@U_username", SqlDbType.NVarChar).Value = Me.U_username.Text
                    cmd.Parameters.Add("@BoxID", SqlDbType.NVarChar).Value = Val(Me.LisBox.Items(c).SubItems(0).Text)
                    cmd.Parameters.Add("@BoxName", SqlDbType.NVarChar).Value = Me.LisBox.Items(c).SubItems(1).Text
                    Conn.Open()
                    cmd.ExecuteNonQuery()
                    Conn.Close()
                Next
            Catch ex As Exception
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' The year counterpart, gated by Lis04. It deletes all user_year rows for the user and inserts
    ''' one row per entry in yr_List.
    ''' </summary>
    Sub Save_Years()
        Dim SQLstrroom1 As String
        If Lis04.Text = "1" Then
            Try
                Dim ss As New SqlClient.SqlDataAdapter(SQLstrroom1, Conn)
                Dim commandSql As New SqlCommand
                commandSql.Connection = Conn
                commandSql.CommandType = CommandType.Text
                commandSql.CommandText = "DELETE FROM user_year WHERE User_ID=@User_ID"
                commandSql.Parameters.Add("@User_ID", SqlDbType.NVarChar).Value = User_ID.Text
                Conn.Open()
                commandSql.ExecuteNonQuery()
                Conn.Close()
            Catch
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Exit Sub
            End Try

            Try
                For c As Integer = 0 To Me.yr_List.Items.Count - 1
                    Dim clmNames As String = " INSERT INTO user_year (User_ID,U_username,yr) VALUES (@User_ID, @U_username,@yr)"


                    Dim cmd As New SqlCommand(clmNames.ToString, Conn)
                    cmd.Parameters.Add("@User_ID", SqlDbType.Int).Value = Me.User_ID.Text
                    cmd.Parameters.Add("@U_username", SqlDbType.NVarChar).Value = Me.U_username.Text
                    ' yr_List holds strings such as "2024". The Int parameter converts the value
                    ' when the command runs.
                    cmd.Parameters.Add("@yr", SqlDbType.Int).Value = Me.yr_List.Items(c)
                    Conn.Open()
                    cmd.ExecuteNonQuery()
                    Conn.Close()
                Next
            Catch ex As Exception
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Fills yr_List with the yr values stored for User_ID.Text, converted to strings, so that
    ''' Button11 can compare them with typed text. Conn must be closed on entry.
    ''' </summary>
    Sub user_yr_list()
        Me.yr_List.Items.Clear()
        Conn.Open()
        Dim sql As String = String.Empty
        sql = "SELECT * from user_year WHERE User_ID=@User_ID"
        Dim cmd As System.Data.SqlClient.SqlCommand
        cmd = New System.Data.SqlClient.SqlCommand(sql, Conn)
        cmd.Parameters.Add("@User_ID", SqlDbType.NVarChar).Value = User_ID.Text

        Dim ss As System.Data.SqlClient.SqlDataAdapter
        ss = New System.Data.SqlClient.SqlDataAdapter(cmd)
        Dim ds As DataSet
        ds = New DataSet
        ss.Fill(ds, "Table")
        Dim i As Integer = 0
        For i = 0 To ds.Tables(0).Rows.Count - 1
            Me.yr_List.Items.Add(ds.Tables(0).Rows(i).Item("yr").ToString)
        Next
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Fills the default-branch and default-box choices from the current level and lists.
    ''' </summary>
    Private Sub userscontrol_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fill_defults()

    End Sub

    ''' <summary>
    ''' Closes the form without saving. When the shown user is the signed-in one, the report-view
    ''' and cost-view checkbox states are copied into GlobalVariables as "True" or "False" text, so
    ''' the current session picks them up.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If U_username.Text = My.Settings.user_in Then
            GlobalVariables.u_reph_view = reph_view.Checked.ToString()
            GlobalVariables.u_cost_view = cost_view.Checked.ToString()
        End If

        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Opens user21 for this username. It sets both the shown name and the query text that
    ''' t_Open_user21 uses. Quotes in the name are doubled to keep the literal intact. Show is
    ''' called before the load call.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        user21.uu.Text = U_username.Text
        GlobalVariables.uu_ss = U_username.Text
        GlobalVariables.SQLstr_users2 = "SELECT * FROM users WHERE U_username='" & GlobalVariables.uu_ss.Replace("'", "''") & "'"
        user21.Show()
        user21.t_Open_user21()
        cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, GlobalVariables.c_Branch_Id, SystemInformation.ComputerName, "نقر", "تعديل بيانات مستخدم", "استعراض", "", "")

    End Sub

    ''' <summary>
    ''' Sets the form's result to OK on every close.
    ''' </summary>
    Private Sub userscontrol_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Removes the selected year only while more than one remains, so the list cannot be emptied
    ''' through this button. Setting Lis04 marks the years for rewriting on save.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If yr_List.Items.Count > 1 Then
            Me.yr_List.Items.Remove(yr_List.SelectedItem)
            Me.Lis04.Text = "1"
        Else
            msgbox_f0("لا يمكن حذف جميع السنوات")
        End If
    End Sub

    ''' <summary>
    ''' Accepts text that is numeric and exactly four characters long, such as "2024", and rejects
    ''' "24" or "abcd". A duplicate is detected by exact string match against the existing entries.
    ''' Lis04 marks the list for rewriting.
    ''' </summary>
    Private Sub Button11_Click_1(sender As Object, e As EventArgs) Handles Button11.Click
        If IsNumeric(yyr.Text) And yyr.TextLength = 4 Then
            For k = 0 To Me.yr_List.Items.Count - 1

                If Me.yr_List.Items(k).ToString = yyr.Text Then

                    msgbox_f0("موجود مسبقاً")
                    Exit Sub
                End If
            Next
            Me.yr_List.Items.Add(yyr.Text)
            Me.Lis04.Text = "1"
        Else
            msgbox_f0("رقم غير صالح")
        End If
    End Sub

    ''' <summary>
    ''' Sets Tkind to "Branch" before fill_choices, so the chooser form loads branch options before
    ''' it is shown.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Defults_in.Tkind.Text = "Branch"
        Defults_in.fill_choices()
        Defults_in.Show()
    End Sub

    ''' <summary>
    ''' Same sequence as Button3, with Tkind set to "Box".
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Defults_in.Tkind.Text = "Box"
        Defults_in.fill_choices()
        Defults_in.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Defults_in.Tkind.Text = "Stor"
        Defults_in.fill_choices()
        Defults_in.Show()
    End Sub

    ''' <summary>
    ''' Removes the selected branches and sets Lis01, so the next save rewrites UserBarnch for this
    ''' user.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim item As ListViewItem
        For Each item In Me.ListBranch.SelectedItems
            Me.ListBranch.Items.Remove(item)
            Lis01.Text = "1"
        Next
    End Sub

    ''' <summary>
    ''' Removes the selected boxes and sets Lis02, so the next save rewrites UserBox for this user.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim item As ListViewItem
        For Each item In Me.LisBox.SelectedItems
            Me.LisBox.Items.Remove(item)
            Lis02.Text = "1"
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the default-branch and default-box combo lists. For "مستخدم" they hold only the
    ''' names in the allowed lists, which matches the membership check done on save. Every other
    ''' level gets choices filled by ComboBoxData_non from Branche_props and from acounts rows whose
    ''' ac_kind is 'صندوق'.
    ''' </summary>
    Sub fill_defults()
        If u_level.Text = "مستخدم" Then
            Branche_Defult.Items.Clear()
            For k = 0 To Me.ListBranch.Items.Count - 1
                Branche_Defult.Items.Add(Me.ListBranch.Items(k).SubItems(1).Text)
            Next

            default_box.Items.Clear()
            For k = 0 To Me.LisBox.Items.Count - 1
                default_box.Items.Add(Me.LisBox.Items(k).SubItems(1).Text)
            Next
        Else
            ' Like '%%' matches every non-null name, so all branches are offered.
            ComboBoxData_non(Me.Branche_Defult, "Branche_props", "Branche_copmpany_a", "Branche_copmpany_a Like '%%'", "Branche_copmpany_a")
            ComboBoxData_non(Me.default_box, "acounts", "ac_name", "ac_kind='صندوق'", "ac_name")
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the default choices on demand, for example after the allowed lists have changed.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        fill_defults()

    End Sub

    ''' <summary>
    ''' Changing the level changes which defaults are allowed, so both selections are cleared before
    ''' the choices are rebuilt.
    ''' </summary>
    Private Sub u_level_Leave(sender As Object, e As EventArgs) Handles u_level.Leave
        Branche_Defult.Text = ""
        default_box.Text = ""
        fill_defults()

    End Sub

    ''' <summary>
    ''' Shows the branch name (column 1) of the first selected row.
    ''' </summary>
    Private Sub ListBranch_DoubleClick(sender As Object, e As EventArgs) Handles ListBranch.DoubleClick
        MsgBox(Me.ListBranch.SelectedItems(0).SubItems(1).Text)
    End Sub

    ''' <summary>
    ''' Turns the chosen branch name into its branch_id, which is saved as Defult_BranchID. The id
    ''' updates only here, on leaving the combo. On Error Resume Next means a failed lookup leaves
    ''' the previous id in place. An empty name also leaves the id untouched, and a name with no
    ''' match clears it.
    ''' </summary>
    Private Sub Branche_Defult_Leave(sender As Object, e As EventArgs) Handles Branche_Defult.Leave
        On Error Resume Next
        If Not String.IsNullOrEmpty(Branche_Defult.Text) Then

            Dim branchId As Object = DLookup("branch_id", "Branche_props", "Branche_copmpany_a='" & Branche_Defult.Text.Replace("'", "''") & "'")
            If branchId Is Nothing OrElse IsDBNull(branchId) Then Defult_BranchID.Text = "" Else Defult_BranchID.Text = branchId.ToString
        End If
    End Sub

    ''' <summary>
    ''' Turns the chosen box name into its ac_code, searching only acounts rows of kind 'صندوق'. A
    ''' match sets Defult_BoxID, no match clears it, and an empty name leaves it unchanged. There is
    ''' no error trap here, so lookup errors propagate.
    ''' </summary>
    Private Sub default_box_Leave(sender As Object, e As EventArgs) Handles default_box.Leave
        If Not String.IsNullOrEmpty(default_box.Text) Then
            Dim boxId As Object = DLookup("ac_code", "acounts", "ac_name ='" & default_box.Text.Replace("'", "''") & "' and ac_kind='صندوق'")
            If boxId Is Nothing OrElse IsDBNull(boxId) Then Defult_BoxID.Text = "" Else Defult_BoxID.Text = boxId.ToString
        End If
    End Sub
End Class
