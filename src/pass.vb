Imports System.Globalization
Imports System.Data.SqlClient

''' <summary>
''' Login form: it checks the user name, password, branch and fiscal year against the database, and
''' then copies that user's permissions and the branch and general settings into shared variables
''' before it opens the main form.
''' </summary>
Public Class pass

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        End
    End Sub

    ''' <summary>
    ''' Ends the whole application at once. No cleanup or confirmation runs first.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        End
    End Sub

    ''' <summary>
    ''' Runs before the form is shown. It fixes the thread culture, stores the current digit-shape
    ''' registry value in cr_nom, and prefills test credentials when the decrypted connection string
    ''' marks a test database. It then fills the user list through lood.
    ''' </summary>
    Private Sub pass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every later Year, Format and CDate call on this thread uses this culture. That includes
        ' the dd/MM/yyyy round trips in Button3_Click.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("ar-BH")
        ' GetValue returns the supplied default "" when the NumShape value does not exist, so
        ' cr_nom is never left unset by a missing value.
        cr_nom = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "NumShape", "")

        ' conn.txt is decoded as Windows-1256 text, and CRLFs are removed so a line-wrapped file
        ' becomes one encrypted string before Mod2.DecryptConnection runs.
        Dim content = System.IO.File.ReadAllText(Application.StartupPath & "\conn.txt", System.Text.Encoding.GetEncoding("windows-1256")).Replace(ControlChars.CrLf, "")
        Dim mstrConnection = Mod2.DecryptConnection(content)
        ' A plain substring test on the decrypted connection string. When it matches, the test
        ' label is shown and both the user and password boxes get "1" so login can be clicked
        ' straight away.
        If mstrConnection.Contains("TestNet") Then
            test.Visible = True
            uname.Text = "1"
            uname.Focus()
            inpass.Text = "1"
        Else
            test.Visible = False
        End If

        ' Keeps the login window above other windows while the user types.
        Me.TopMost = True
        ' Fills the user list after the test prefill. The prefilled uname text stays as typed even
        ' if no item matches it.
        lood()
    End Sub

    ''' <summary>
    ''' Fills the user-name list from the users table. It opens its own SqlConnection from conn.txt
    ''' rather than the shared Conn. Any failure, whether reading the file, decrypting it,
    ''' connecting or querying, hides this form and shows intro modally instead of the login.
    ''' </summary>
    Public Sub lood()

        Dim content = System.IO.File.ReadAllText(Application.StartupPath & "\conn.txt", System.Text.Encoding.GetEncoding("windows-1256")).Replace(ControlChars.CrLf, "")
        Dim mstrConnection = Mod2.DecryptConnection(content)
        Try
            Using mobjConnection = New SqlConnection(mstrConnection)
                If mobjConnection.State = ConnectionState.Open Then mobjConnection.Close()
                mobjConnection.Open()
                Dim cmd2 As SqlCommand = mobjConnection.CreateCommand
                ' The oto column sets the display order of user names in the drop-down.
                cmd2.CommandText = "SELECT U_username FROM users order by oto"
                Using objReader2 As SqlDataReader = cmd2.ExecuteReader
                    While objReader2.Read
                        ' Items are added without clearing the list first, so each call to lood
                        ' appends the names again.
                        uname.Items.Add(objReader2("U_username"))
                    End While
                End Using
                mobjConnection.Close()
            End Using
            ' The branch fields start empty, so Button3_Click refuses to log in until a branch is
            ' chosen here or filled in by the uname Leave handler.
            Branche_Name.Text = ""
            branch_id.Text = ""
            ' The fiscal year defaults to the current calendar year. Button4 opens the years
            ' dialog, which is another way to pick one.
            yr_in.Text = Year(Date.Today)
        Catch ex As Exception
            ' The connection failed or the query failed, so the login is hidden and intro takes
            ' over as a modal dialog. Code after ShowDialog runs only when intro closes.
            Me.Hide()
            intro.ShowDialog()
        End Try
    End Sub
    ''' <summary>
    ''' Main login path. It validates the inputs in order (user, password, branch), checks the
    ''' fiscal year and the stop flag, then compares the password. On a match it loads the user row,
    ''' the branch row and the GeneralProps row into shared variables, writes a log row, and hands
    ''' over to loc, regest and g_mainform. Any failed step returns early and leaves the main form
    ''' closed.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim content = System.IO.File.ReadAllText(Application.StartupPath & "\conn.txt", System.Text.Encoding.GetEncoding("windows-1256")).Replace(ControlChars.CrLf, "")
        Dim mstrConnection = Mod2.DecryptConnection(content)
        ' Only emptiness is checked here. Whether the user actually exists is checked when uname
        ' loses focus.
        If String.IsNullOrEmpty(uname.Text) Then
            IncCrect.Text = "اسم المستخدم غير صحيح"
            IncCrect.Visible = True
            uname.Focus()
            Exit Sub

        End If
        If String.IsNullOrEmpty(inpass.Text) Then
            IncCrect.Text = "اكتب كلمة المرور"
            IncCrect.Visible = True
            inpass.Focus()
            Exit Sub
        End If

        If String.IsNullOrEmpty(Branche_Name.Text) Then
            IncCrect.Text = "اختر اسم الفرع"
            IncCrect.Visible = True
            Branche_Name.Focus()
            Exit Sub
        End If

        ' Single quotes are doubled so the name can sit inside the string criteria passed to
        ' DLookup. For example, O'Neil becomes O''Neil.
        Dim safeName As String = uname.Text.Replace("'", "''")

        Try
            ' The user must have a user_year row for the chosen year. An empty result from CStr
            ' shows the message with prefix 0. A value CStr cannot convert, such as DBNull, throws
            ' and lands in the catch, which shows prefix 1. The digit shows which path refused the
            ' login.
            If String.IsNullOrEmpty(CStr(DLookup("yr", "user_year", "U_username='" & safeName & "' and yr='" & yr_in.Text.Replace("'", "''") & "'"))) Then
                Mod2.msgbox_f0("0السنة المالية المحددة غير متاحة للمستخدم الذي اخترته")
                ' Conn is the shared connection used throughout this form. It is closed here so
                ' the next Open call does not fail.
                Conn.Close()
                Return

            End If
        Catch ex As Exception
            Mod2.msgbox_f0("1السنة المالية المحددة غير متاحة للمستخدم الذي اخترته")
            Conn.Close()
            Return
        End Try
        ' A true stop flag refuses the login and clears the password even when the password was
        ' right.
        If DLookup("stop", "users", "U_username= '" & safeName & "'") = True Then
            MsgBox("هذا المستخدم موقوف موقتاً", MsgBoxStyle.Information)
            inpass.Text = ""
            inpass.Focus()
            Exit Sub
        Else

            ' The stored password is compared as exact text with =, so case and any trailing
            ' spaces must match.
            If DLookup("U_pasward", "users", "U_username= '" & safeName & "'").ToString = (inpass.Text) Then
                ' These settings are saved before the user row is loaded. They persist even if a
                ' later step exits early.
                My.Settings.user_in = uname.Text
                My.Settings.default_stor = default_stor.Text
                My.Settings.Branch_Id = branch_id.Text
                My.Settings.Branch_Name = Branche_Name.Text
                ' The store id is always reset to "1" at login. It does not come from
                ' default_stor.
                My.Settings.stor_id = "1"
                My.Settings.Save()

                Try

                    ' The user row is read with a parameter, not concatenated. The return value of
                    ' Read is not checked, so a missing row makes the first column access throw,
                    ' and the catch below handles it.
                    Dim sql_select_Cur As String = "SELECT  * FROM users  where U_username= @U_username"
                    Dim cmdr As New SqlCommand(sql_select_Cur, Conn)
                    cmdr.Parameters.AddWithValue("@U_username", uname.Text)
                    Conn.Open()
                    Dim rea As SqlDataReader = cmdr.ExecuteReader()
                    rea.Read()

                    ' The values go into shared variables declared outside this form. Other forms
                    ' presumably read them after login.
                    u_User_ID = rea("User_ID").ToString
                    u_level = rea("u_level").ToString
                    def_box = rea("defult_box_name").ToString

                    ' Each flag is converted through its text. A bit of 1 gives "True" and then
                    ' True, and 0 gives False. A NULL gives "", which CBool rejects with an
                    ' exception, so one NULL flag aborts the whole login through the catch.
                    u_a01 = CBool(rea("a01").ToString)
                    u_a02 = CBool(rea("a02").ToString)
                    u_a03 = CBool(rea("a03").ToString)
                    u_a04 = CBool(rea("a04").ToString)
                    u_a05 = CBool(rea("a05").ToString)
                    u_a06 = CBool(rea("a06").ToString)
                    u_a07 = CBool(rea("a07").ToString)
                    u_a08 = CBool(rea("a08").ToString)
                    u_a09 = CBool(rea("a09").ToString)
                    u_b01 = CBool(rea("b01").ToString)
                    u_b02 = CBool(rea("b02").ToString)
                    u_b03 = CBool(rea("b03").ToString)
                    u_b04 = CBool(rea("b04").ToString)
                    u_b05 = CBool(rea("b05").ToString)
                    u_b06 = CBool(rea("b06").ToString)
                    u_b07 = CBool(rea("b07").ToString)
                    u_b08 = CBool(rea("b08").ToString)
                    u_b09 = CBool(rea("b09").ToString)
                    u_c01 = CBool(rea("c01").ToString)
                    u_c02 = CBool(rea("c02").ToString)
                    u_c03 = CBool(rea("c03").ToString)
                    u_c04 = CBool(rea("c04").ToString)
                    u_c05 = CBool(rea("c05").ToString)
                    u_s01 = CBool(rea("s01").ToString)
                    u_s02 = CBool(rea("s02").ToString)
                    u_s03 = CBool(rea("s03").ToString)
                    u_s04 = CBool(rea("s04").ToString)
                    u_s05 = CBool(rea("s05").ToString)
                    u_s06 = CBool(rea("s06").ToString)
                    u_s07 = CBool(rea("s07").ToString)
                    u_s08 = CBool(rea("s08").ToString)
                    u_s09 = CBool(rea("s09").ToString)
                    u_s10 = CBool(rea("s10").ToString)
                    u_s11 = CBool(rea("s11").ToString)
                    u_s12 = CBool(rea("s12").ToString)
                    u_s13 = CBool(rea("s13").ToString)
                    u_s14 = CBool(rea("s14").ToString)
                    u_s15 = CBool(rea("s15").ToString)
                    u_s16 = CBool(rea("s16").ToString)
                    u_s17 = CBool(rea("s17").ToString)
                    u_s18 = CBool(rea("s18").ToString)
                    u_s19 = CBool(rea("s19").ToString)
                    u_s20 = CBool(rea("s20").ToString)
                    u_s21 = CBool(rea("s21").ToString)
                    u_s22 = CBool(rea("s22").ToString)
                    u_s23 = CBool(rea("s23").ToString)
                    u_s24 = CBool(rea("s24").ToString)
                    u_s25 = CBool(rea("s25").ToString)
                    u_s26 = CBool(rea("s26").ToString)
                    u_s27 = CBool(rea("s27").ToString)
                    u_s28 = CBool(rea("s28").ToString)
                    u_s29 = CBool(rea("s29").ToString)
                    u_s30 = CBool(rea("s30").ToString)
                    u_s31 = CBool(rea("s31").ToString)
                    u_d01 = CBool(rea("d01").ToString)
                    u_d11 = CBool(rea("d11").ToString)
                    u_d12 = CBool(rea("d12").ToString)
                    u_d13 = CBool(rea("d13").ToString)
                    u_d21 = CBool(rea("d21").ToString)
                    u_d22 = CBool(rea("d22").ToString)
                    u_d23 = CBool(rea("d23").ToString)
                    u_d31 = CBool(rea("d31").ToString)
                    u_d32 = CBool(rea("d32").ToString)
                    u_d33 = CBool(rea("d33").ToString)
                    u_d41 = CBool(rea("d41").ToString)
                    u_d51 = CBool(rea("d51").ToString)
                    u_f01 = CBool(rea("f01").ToString)
                    u_f11 = CBool(rea("f11").ToString)
                    u_f21 = CBool(rea("f21").ToString)
                    u_f31 = CBool(rea("f31").ToString)
                    u_g01 = CBool(rea("g01").ToString)
                    u_g02 = CBool(rea("g02").ToString)
                    u_g03 = CBool(rea("g03").ToString)
                    u_g04 = CBool(rea("g04").ToString)
                    u_h01 = CBool(rea("h01").ToString)
                    u_i01 = CBool(rea("i01").ToString)
                    u_j01 = CBool(rea("j01").ToString)
                    u_j02 = CBool(rea("j02").ToString)
                    u_j03 = CBool(rea("j03").ToString)
                    u_j04 = CBool(rea("j04").ToString)
                    u_k01 = CBool(rea("k01").ToString)
                    u_l01 = CBool(rea("l01").ToString)
                    u_m01 = CBool(rea("m01").ToString)

                    ' These are kept as strings. NULL columns become "" here instead of throwing.
                    u_v_f1 = rea("v_f1").ToString
                    u_v_f2 = rea("v_f2").ToString
                    u_v_f3 = rea("v_f3").ToString
                    u_v_f4 = rea("v_f4").ToString
                    u_v_f5 = rea("v_f5").ToString
                    u_v_f6 = rea("v_f6").ToString
                    u_v_f7 = rea("v_f7").ToString
                    u_v_f8 = rea("v_f8").ToString
                    u_cost_view = rea("cost_view").ToString
                    u_reph_view = rea("reph_view").ToString
                    u_v_f_hala = rea("v_f_hala").ToString
                    view_user2 = rea("view_user2").ToString
                    v_chk1 = rea("chk1").ToString
                    v_chk2 = rea("chk2").ToString
                    v_chk3 = rea("chk3").ToString
                    v_chk4 = rea("chk4").ToString
                    v_chk5 = rea("chk5").ToString
                    v_chk6 = rea("chk6").ToString
                    v_chk7 = rea("chk7").ToString
                    v_chk8 = rea("chk8").ToString
                    ' repet is the Boolean form of the same chk7 column that v_chk7 holds as text.
                    repet = CBool(rea("chk7").ToString)
                    tax_view0 = CBool(rea("tax_view").ToString)
                    tax_view_a0 = CBool(rea("tax_view_a").ToString)
                    p_v_t = CBool(rea("p_v").ToString)
                    u_par_printer = rea("par_printer").ToString
                    u_invoice_printer = rea("invoice_printer").ToString
                    u_invoice_printer_2 = rea("invoice_printer_2").ToString
                    u_else_printer = rea("else_printer").ToString
                    u_defult_form = rea("defult_form").ToString
                    u_print_count = rea("print_count").ToString
                    u_print_kind = rea("inv_s_kind").ToString
                    u_h_aten = CBool(rea("h_aten").ToString)

                    u_ent_open = CBool(rea("ent_open").ToString)
                    u_ent_add = CBool(rea("ent_add").ToString)
                    u_ent_edit = CBool(rea("ent_edit").ToString)
                    u_ent_dell = CBool(rea("ent_dell").ToString)
                    u_ent_tas = CBool(rea("ent_tas").ToString)
                    u_tar = CBool(rea("tar").ToString)
                    u_rep03 = rea("rep03").ToString
                    u_rep04 = rea("rep04").ToString

                    u_am_raseed = rea("am_raseed").ToString
                    u_end_prog = rea("end_prog").ToString


                    u_cash = rea("cash").ToString
                    u_v_image = rea("v_image").ToString
                    u_h_aten = CBool(rea("h_aten").ToString)
                    u_color = CBool(rea("uv_color").ToString)
                    u_ed01 = CBool(rea("uv_ed01").ToString)
                    u_ed02 = CBool(rea("uv_ed02").ToString)
                    u_view_t = CBool(rea("view_t").ToString)
                    u_view_shad = CBool(rea("view_shad").ToString)
                    u_eshtrak = CBool(rea("eshtrak").ToString)
                    ' When u_level equals the level literal, reph_view is forced True whatever the
                    ' column says. Otherwise the reph_view column is converted like the other
                    ' flags. u_reph_view above holds the same column as text.
                    If u_level = "مسؤول" Then
                        reph_view = True
                    Else
                        reph_view = CBool(rea("reph_view").ToString)
                    End If
                    ' Closing the reader before the connection frees Conn for the next Open call.
                    rea.Close()
                    Conn.Close()
                Catch ex As Exception
                    ' Any read or conversion failure closes Conn, shows a general message plus the
                    ' full exception text, and stops before the branch data or the main form load.
                    Conn.Close()
                    Mod2.msgbox_f0("بعد إعادة الربط ربما تحتاج إغلاق البرنامج وفتحه مره أخرى ")
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try

                Try
                    ' The branch row is chosen by branch_id. That value comes from the
                    ' Branche_Name selection handler or from the user's default branch loaded on
                    ' uname Leave.
                    Dim sql_select_Curr As String = "SELECT  * FROM Branche_props where branch_id= '" & branch_id.Text & "'"
                    Dim cmdr As New SqlCommand(sql_select_Curr, Conn)
                    Conn.Open()
                    Dim rea As SqlDataReader = cmdr.ExecuteReader()
                    ' Only the first matching row is used. With no row, the first column access
                    ' throws into the catch.
                    rea.Read()
                    Branche_copmpany_a_t = rea("Branche_copmpany_a").ToString
                    Branche_copmpany_e_t = rea("Branche_copmpany_e").ToString
                    Branche_eta_t = rea("Branche_eta").ToString
                    Branche_ete_t = rea("Branche_ete").ToString
                    Branche_gcurncy = rea("Branche_curncy").ToString
                    Branche_gsub_curncy = rea("Branche_sub_curncy").ToString
                    ' Branch flags use the same text-then-CBool conversion, so a NULL in any of
                    ' them aborts the login.
                    Branche_tax_ok0 = CBool(rea("Branche_tax_ok").ToString)
                    Branche_tax_file0 = rea("Branche_tax_file").ToString
                    Branche_tax_valu0 = rea("Branche_tax_valu").ToString

                    Branche_v_hed_1_t = CBool(rea("Branche_v_hed_1").ToString)
                    Branche_v_hed_2_t = CBool(rea("Branche_v_hed_2").ToString)
                    Branche_v_hed_3_t = CBool(rea("Branche_v_hed_3").ToString)
                    Branche_u_miz_ok = CBool(rea("Branche_miz_ok").ToString)
                    Branche_u_miz_tall = rea("Branche_miz_tall").ToString
                    Branche_u_miz_begn = rea("Branche_miz_begn").ToString
                    Branche_u_miz_code = rea("Branche_miz_code").ToString
                    Branche_u_miz_wzn = rea("Branche_miz_wzn").ToString
                    Branche_taz_t = rea("Branche_taz").ToString
                    Branche_p_rassed = CBool(rea("Branche_rassed").ToString)
                    Branche_prop_ed01 = rea("Branche_ed01").ToString
                    Branche_prop_ed02 = rea("Branche_ed02").ToString
                    Branche_doc_path = rea("Branche_doc_path").ToString
                    Branche_u_use_server_date = CBool(rea("Branche_use_server_date").ToString)
                    B_Branche_BarCodeLenth = rea("Branche_BarCodeLenth").ToString
                    B_Branche_ShamelFroKinds = CBool(rea("Branche_ShamelFroKinds").ToString)
                    Branche_DefultMemo = rea("DefultMemo").ToString
                    Branch_SMS_Sender = rea("SMS_Sender").ToString
                    Branch_SMS_UName = rea("SMS_UName").ToString
                    Branch_SMS_Password = rea("SMS_Password").ToString
                    Branch_SMS_Geat = rea("SMS_Geat").ToString
                    Branch_SMS_Text_1 = rea("SMS_Text_1").ToString
                    Branch_SMS_Text_2 = rea("SMS_Text_2").ToString
                    Branch_SMS_Text_3 = rea("SMS_Text_3").ToString
                    Branch_SMS_Heloo = CBool(rea("SMS_Heloo").ToString)
                    Branch_SMS_Invoice = CBool(rea("SMS_Invoice").ToString)
                    Branch_SMS_View = CBool(rea("SMS_View").ToString)
                    Branch_InvoiceToPdfPath = rea("InvoiceToPdfPath").ToString
                    Branch_InvoiceToPdfPath_Ok = CBool(rea("InvoiceToPdfPath_Ok").ToString)
                    Branch_InvoiceToPdfPath_Web = rea("InvoiceToPdfPath_Web").ToString
                    Branch_FTPUpLoadTo = CBool(rea("FTPUpLoadTo").ToString)
                    Branch_FTPLike = rea("FTPLike").ToString
                    Branch_FTPUserName = rea("FTPUserName").ToString
                    Branch_FTPPassword = rea("FTPPassword").ToString
                    Branch_Branche_CashBoxID = rea("Branche_CashBoxID").ToString
                    Branch_Branche_CashBoxName = rea("Branche_CashBoxName").ToString
                    Branch_Branche_visaBoxID = rea("Branche_visaBoxID").ToString
                    Branch_Branche_visaBoxName = rea("Branche_visaBoxName").ToString

                    rea.Close()
                    Conn.Close()
                Catch ex As Exception
                    Conn.Close()
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try

                Try
                    ' GeneralProps is read without a filter, and only its first row is used.
                    Dim sql_select_Curr1 As String = "SELECT  * FROM GeneralProps "
                    Dim cmdr1 As New SqlCommand(sql_select_Curr1, Conn)
                    Conn.Open()
                    Dim rea1 As SqlDataReader = cmdr1.ExecuteReader()
                    rea1.Read()

                    General_copmpany_a_t = rea1("General_copmpany_a").ToString
                    General_copmpany_e_t = rea1("General_copmpany_e").ToString
                    General_eta_t = rea1("General_eta").ToString
                    General_ete_t = rea1("General_ete").ToString
                    General_u_use_serial = CBool(rea1("General_use_serial").ToString)
                    General_u_p_cost = rea1("General_p_cost").ToString
                    General_ent_p_cost = rea1("General_ent_cost").ToString
                    General_u_fasl = CBool(rea1("General_fasl").ToString)
                    General_u_separeat = CBool(rea1("General_separeat").ToString)
                    General_u_VATID = rea1("General_VATID").ToString
                    General_u_GroupVATID = rea1("General_GroupVATID").ToString
                    G_SeparatKinds = CBool(rea1("SeparatKinds").ToString)
                    G_SeparatCustomar = CBool(rea1("SeparatCustomar").ToString)
                    G_SeparatInvoice = CBool(rea1("SeparatInvoice").ToString)
                    G_SeparatMony = CBool(rea1("SeparatMony").ToString)
                    G_SeparatGornal = CBool(rea1("SeparatGornal").ToString)

                    Try
                        ' The nombers column picks the Windows digit-shape setting for the current
                        ' user: "2" when it equals the literal, "1" for any other value. Registry
                        ' errors are swallowed so the login continues.
                        If rea1("nombers").ToString = "عربية" Then
                            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "NumShape", "2")
                        Else
                            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "NumShape", "1")

                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        ' Calendar type and short date format are written to the current user's
                        ' international settings. Failures here are ignored.
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "iCalendarType", "1")
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

                    Catch ex As Exception
                    End Try
                    ' Reader and connection are closed only when every GeneralProps read
                    ' succeeded. Any earlier failure goes to the outer catch.
                    rea1.Close()
                    Conn.Close()

                Catch ex As Exception
                    Conn.Close()
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try
                Try
                    ' The sales and purchase kind variables are cleared on every successful login,
                    ' so values from an earlier session in the same process are not reused.
                    inv_kind = ""
                    ard_kind = ""
                    re_sale_kind = ""
                    purch_kind = ""
                    re_purch_kind = ""
                    nakd = ""
                    nakd_t = ""
                    nakd_tax = False
                    nakd_purch = ""
                    nakd_purch_t = ""
                    nakd_purch_tax = False

                Catch ex As Exception
                    Conn.Close()
                End Try
                ' Saves the settings again. Nothing in this handler changed them since the earlier
                ' save.
                f1_net_name = ""
                My.Settings.Save()

                ' Writes one logs row with the machine name and the current time. ip and msg are
                ' empty and both bit columns are false. If the insert fails, Conn is closed and
                ' the insert is tried once more. A second failure is ignored, so logging never
                ' blocks the login.
                Try

                    Dim sqluser As String = "INSERT INTO logs (ip,m_name,date_time,msg,apr,loc)values (@ip,@m_name,@date_time,@msg,@apr,@loc)"
                    Dim cmd8 As New SqlCommand(sqluser, Conn)
                    Conn.Open()
                    cmd8.Parameters.Add("@ip", SqlDbType.NVarChar).Value = ("")
                    cmd8.Parameters.Add("@m_name", SqlDbType.NVarChar).Value = My.Computer.Name
                    cmd8.Parameters.Add("@date_time", SqlDbType.DateTime).Value = DateTime.Now
                    cmd8.Parameters.Add("@msg", SqlDbType.NVarChar).Value = ""
                    cmd8.Parameters.Add("@apr", SqlDbType.Bit).Value = False
                    cmd8.Parameters.Add("@loc", SqlDbType.Bit).Value = False
                    cmd8.ExecuteNonQuery()
                    Conn.Close()

                Catch ex As Exception
                    Conn.Close()
                    Try
                        Dim sqluser As String = "INSERT INTO logs (ip,m_name,date_time,msg,apr,loc)values (@ip,@m_name,@date_time,@msg,@apr,@loc)"
                        Dim cmd8 As New SqlCommand(sqluser, Conn)
                        Conn.Open()
                        cmd8.Parameters.Add("@ip", SqlDbType.NVarChar).Value = ("")
                        cmd8.Parameters.Add("@m_name", SqlDbType.NVarChar).Value = My.Computer.Name
                        cmd8.Parameters.Add("@date_time", SqlDbType.DateTime).Value = DateTime.Now
                        cmd8.Parameters.Add("@msg", SqlDbType.NVarChar).Value = ""
                        cmd8.Parameters.Add("@apr", SqlDbType.Bit).Value = False
                        cmd8.Parameters.Add("@loc", SqlDbType.Bit).Value = False
                        cmd8.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex2 As Exception
                        Conn.Close()
                    End Try
                End Try
                ' Hand-off order: the login hides, loc is shown without blocking, then regest runs
                ' modally. loc closes only after regest returns, and then the main form is shown.
                Me.Hide()
                loc.Show()
                regest.ShowDialog()
                loc.Close()
                g_mainform.Show()
                ' The title is split on the branch separator text, and only the part before its
                ' first occurrence is kept before the branch, store and year are appended. A
                ' second login therefore replaces the suffix instead of adding another one.
                g_mainform.Text = g_mainform.Text.Split(New String() {" : الفرع الحالي : "}, StringSplitOptions.None)(0) + " : " + "الفرع الحالي : " + Branche_Name.Text + " : " + "المخزن الحالي : " + default_stor.Text + " --- " + "السنة المالية : " + yr_in.Text
                g_mainform.c_user.Text = " المستخدم الحالي : " + My.Settings.user_in
                g_mainform.c_now.Text = " تاريخ اليوم : " & Date.Today
                g_mainform.c_branch.Text = " -- المخزن الحالي : " + default_stor.Text
                g_mainform.year_in.Text = yr_in.Text
                ' curnt_year is set from the text box, so later checks see the year exactly as
                ' chosen on this form.
                curnt_year = yr_in.Text
                c_Branch_Id = My.Settings.Branch_Id
                c_Branch_name = My.Settings.Branch_Name
            Else
                ' Wrong password: the box is cleared, the message shown, and the handler exits
                ' before any shared state changes.
                inpass.Text = ""
                inpass.Focus()
                IncCrect.Text = "كلمة المرور غير صحيحة"
                IncCrect.Visible = True
                inpass.Focus()
                Exit Sub
            End If
            ' Reached only after a successful login. u_h_aten turns on Timer1 on contorolform.
            If u_h_aten = True Then
                contorolform.Timer1.Enabled = True
            End If
            u_par_kind = ""
            ' When the chosen year is the current year, the default date is today, or the server's
            ' date if the branch flag asks for it. Otherwise it is the first of January of the
            ' chosen year.
            If curnt_year = Year(Date.Today) Then

                If Branche_u_use_server_date Then
                    c_def_date = Mod2.server_date()
                    ' The date is formatted as dd/MM/yyyy and parsed back with CDate under the
                    ' thread culture set in pass_Load, then copied to the date picker.
                    contorolform.date_def.Text = Format(CDate(c_def_date), "dd/MM/yyyy")
                    contorolform.DTP1.Value = CDate(contorolform.date_def.Text)
                Else
                    c_def_date = Date.Today
                    contorolform.date_def.Text = Format(Date.Today, "dd/MM/yyyy")
                    contorolform.DTP1.Value = CDate(contorolform.date_def.Text)

                End If
            Else
                ' For a past or future year Y, the default date becomes the text 01/01/Y. Day and
                ' month are both 1, so the result does not depend on whether the culture reads day
                ' or month first.
                c_def_date = ("01/01/" & curnt_year)
                contorolform.date_def.Text = CDate("01/01/" & curnt_year)
                contorolform.DTP1.Value = CDate(contorolform.date_def.Text)
            End If
        End If

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs)

        ' Opens a separate connection-string dialog form without blocking this form.
        Dim bbb = New ConnectionStringDialogTest.MainForm
        bbb.Show()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Errors while creating or showing the support dialog are suppressed, so the login form
        ' keeps running.
        On Error Resume Next
        Dim ddd = New suport
        ddd.ShowDialog()
    End Sub

    Private Sub stor_name_Resize(sender As Object, e As EventArgs) Handles Branche_Name.Resize
        ' Clears the text highlight that a resize leaves in the branch combo box.
        Branche_Name.SelectionLength = 0
    End Sub


    Private Sub Button4_Click_2(sender As Object, e As EventArgs) Handles Button4.Click
        ' Opens the fiscal years dialog modally.
        years.ShowDialog()
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs)
        ' Shows the largest yr value in user_year for the typed user, with the name's quotes
        ' doubled as in the criteria strings above.
        MsgBox(Dmax2("yr", "user_year", "U_username='" & uname.Text.Replace("'", "''") & "'"))
    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button5_Click_2(sender As Object, e As EventArgs)
        Dim hostname As String
        Dim ip As String

        ' Shows the first address DNS returns for this machine's host name. That may be an IPv6 or
        ' an IPv4 address, depending on resolution order.
        hostname = System.Net.Dns.GetHostName
        ip = System.Net.Dns.GetHostAddresses(hostname).GetValue(0).ToString
        MessageBox.Show(ip.ToString)

    End Sub
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click

        ' When tch closes with OK, its Tex text becomes the password. Tex is then cleared so the
        ' next use of tch starts empty.
        If tch.ShowDialog() = DialogResult.OK Then
            inpass.Text = tch.Tex.Text
            tch.Tex.Text = ""
        End If
    End Sub

    Private Sub Button5_Click_3(sender As Object, e As EventArgs)
        ' Writes the same calendar and short date registry values as the login path, but with a
        ' different date pattern string.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "iCalendarType", "1")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyy")

    End Sub

    Private Sub Branche_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Branche_Name.SelectedIndexChanged

        ' The branch id is looked up by the Arabic company-name column. Two branches with the same
        ' name would give whichever row DLookup returns.
        If Not String.IsNullOrEmpty(Branche_Name.Text) Then
            branch_id.Text = DLookup("branch_id", "Branche_props", "Branche_copmpany_a='" & Branche_Name.Text.Replace("'", "''") & "'")

        End If

    End Sub

    ''' <summary>
    ''' Same steps as the uname Leave handler below, except that the user-level branch filter uses
    ''' branch_id.Text and User_ID is not filled.
    ''' </summary>
    Private Sub uname_Leave(sender As Object, e As EventArgs)
        If Not String.IsNullOrEmpty(uname.Text) Then
            If IsDBNull(DLookup("User_ID", "users", "U_username='" & uname.Text.Replace("'", "''") & "'")) Then
                IncCrect.Text = "اسم المستخدم غير صحيح"
                IncCrect.Visible = True
                uname.Focus()

                Exit Sub
            End If


            Dim u_level As String = ""
            Try
                Dim sqlStr As String = "SELECT * FROM users where U_username=@U_username"
                Dim cmd As SqlCommand = New SqlCommand(sqlStr, Conn)
                cmd.Parameters.AddWithValue("@U_username", uname.Text)
                Conn.Open()
                Dim rea As SqlDataReader = cmd.ExecuteReader
                rea.Read()
                branch_id.Text = rea("Defult_BranchID").ToString
                Branche_Name.Text = rea("defult_Branch_Name").ToString
                default_stor.Text = rea("Defult_Stor_Name").ToString
                u_level = rea("u_level").ToString
                rea.Close()
                Conn.Close()

            Catch ex As Exception
                Conn.Close()
            End Try


            If u_level = "مستخدم" Then
                Mod2.ComboBoxData_non(Branche_Name, "UserBarnch", "BarnchName", "User_ID = '" & branch_id.Text & "'", "BarnchName")
            Else
                Mod2.ComboBoxData_non(Branche_Name, "Branche_props", "Branche_copmpany_a", "Branche_copmpany_a Like '%%'", "Branche_copmpany_a")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs when the user box loses focus. It rejects unknown names, loads the user's default
    ''' branch, store and id, and then refills the branch list according to the user's level.
    ''' </summary>
    Private Sub ComboBox1_Leave(sender As Object, e As EventArgs) Handles uname.Leave

        If Not String.IsNullOrEmpty(uname.Text) Then
            ' Relies on DLookup returning DBNull when no users row matches. In that case the
            ' message is shown and focus goes back to the user box.
            If IsDBNull(DLookup("User_ID", "users", "U_username='" & uname.Text.Replace("'", "''") & "'")) Then
                IncCrect.Text = "اسم المستخدم غير صحيح"
                IncCrect.Visible = True
                uname.Focus()

                Exit Sub
            End If


            ' A local u_level shadows the shared variable of the same name. If the read below
            ' fails, it stays "" and the all-branches list is used.
            Dim u_level As String = ""
            Try
                Dim sqlStr As String = "SELECT * FROM users where U_username=@U_username"
                Dim cmd As SqlCommand = New SqlCommand(sqlStr, Conn)
                cmd.Parameters.AddWithValue("@U_username", uname.Text)
                Conn.Open()
                Dim rea As SqlDataReader = cmd.ExecuteReader
                rea.Read()
                branch_id.Text = rea("Defult_BranchID").ToString
                ' User_ID is a control on this form. It supplies the key used to restrict the
                ' branch list for users at the ordinary level.
                User_ID.Text = rea("User_ID").ToString
                Branche_Name.Text = rea("defult_Branch_Name").ToString
                default_stor.Text = rea("Defult_Stor_Name").ToString
                u_level = rea("u_level").ToString
                rea.Close()
                Conn.Close()

            Catch ex As Exception
                Conn.Close()
            End Try


            ' Users whose level equals the literal see only the branches linked to them in
            ' UserBarnch. Every other level sees all branch names, because Like '%%' matches any
            ' non-null name.
            If u_level = "مستخدم" Then
                Mod2.ComboBoxData_non(Branche_Name, "UserBarnch", "BarnchName", "User_ID = '" & User_ID.Text & "'", "BarnchName")
            Else
                Mod2.ComboBoxData_non(Branche_Name, "Branche_props", "Branche_copmpany_a", "Branche_copmpany_a Like '%%'", "Branche_copmpany_a")
            End If
        End If

    End Sub

End Class
