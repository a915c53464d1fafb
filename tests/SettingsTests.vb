Imports System.Data.SqlClient
Imports welnerex

''' <summary>
''' Jobs 5, 6, 7, 23 and 24: program settings (GeneralProps with ad_box, userscontrol, Defults_in, ad_units,
''' users_move), branch settings (all_branches, NewBranch, brancheProp), the admin tools (tools, user_edit,
''' ad_box2), invoice templates (inv_kind_f) and this PC's defaults (default_s_b), each opened from the main window.
''' </summary>
<Collection("db")>
Public Class SettingsTests
    Private ReadOnly db As Db

    Public Sub New(db As Db)
        Me.db = db
        ' pass_Load sets the culture once on the program's one UI thread; tests may run on another thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ar-BH")
    End Sub

    ''' <summary>
    ''' Shortcut to the project's default form instances. My.Forms makes a new instance after a form
    ''' has been disposed, which is why the tests read F.ad_box, F.userscontrol and others again
    ''' after reopening them.
    ''' </summary>
    Private Shared ReadOnly Property F As welnerex.My.MyProject.MyForms
        Get
            Return welnerex.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Goes through OnClick followed by Ui.Pump, the path used for the tool-strip-free buttons;
    ''' elsewhere the tests call PerformClick.
    ''' </summary>
    Private Shared Sub Click(c As Control)
        Ui.Raise(c, "OnClick")
        Ui.Pump()
    End Sub

    ''' <summary>Types into a bound box as a person would: its page shown, then the box validated, so the binding writes the row.</summary>
    Private Shared Sub Type(c As Control, text As String)
        ' Validating is raised before Validated, the order WinForms uses when focus leaves a box.
        ' The cancel flag set by a handler is not read afterwards.
        c.Text = text
        Ui.Raise(c, "OnValidating", New ComponentModel.CancelEventArgs())
        Ui.Raise(c, "OnValidated")
    End Sub

    Private Shared Function Denied(user As String) As String
        ' The exact refusal text, with its "msgbox_f: " prefix and the double space before the
        ' last word. Comparisons against it are exact string matches.
        Return "msgbox_f: عفوا يا سيد : " & user & "  ليس لديك صلاحية"
    End Function

    ''' <summary>إعدادات البرنامج from the main menu, on the given page.</summary>
    Private Shared Function OpenSettings(Optional page As Integer = 1) As GeneralProps
        F.g_mainform.إعدادالبرنامجToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim g As GeneralProps = F.GeneralProps
        ' Reads the NavigationPage property named by page number, public or not. For example,
        ' OpenSettings(8) selects NavigationPage8. A number with no such property makes
        ' GetProperty return Nothing, and the GetValue call then throws.
        g.NavigationPane1.SelectedPage = CType(g.GetType().GetProperty("NavigationPage" & page, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(g), DevExpress.XtraBars.Navigation.NavigationPage)
        Ui.Pump()
        Return g
    End Function

    Private Shared Sub SelectRow(lv As ListView, col As Integer, text As String)
        For Each it As ListViewItem In lv.Items
            ' Every item is written, so any earlier selection is cleared. Each match is selected,
            ' and a text that matches no row leaves nothing selected. Column 0 is the item's own
            ' text.
            it.Selected = (it.SubItems(col).Text = text)
        Next
        Ui.Pump()
    End Sub

    ''' <summary>Picks a row of Defults_in (opened by userscontrol) by name, with a double click.</summary>
    Private Shared Sub PickDefault(name As String)
        Dim d As Defults_in = F.Defults_in
        SelectRow(d.ListView1, 1, name)
        ' The double click is what takes the pick; selection alone is not enough.
        Ui.Raise(d.ListView1, "OnDoubleClick")
        Ui.Pump()
    End Sub

    ''' <summary>Answers the main window's InputBox with the code.</summary>
    Private Shared Sub OpenTools(code As String)
        ' Registered under the form type the InputBox appears as before the menu click, because
        ' the prompt is modal and must be answered while the click is still running.
        Ui.Handlers(InputBoxType) = Sub(fm)
                                        ' The first TextBox found anywhere in the dialog receives
                                        ' the code.
                                        AllControls(fm).OfType(Of TextBox)().First().Text = code
                                        ' The button is found by its OK DialogResult or by its
                                        ' "OK" text, whichever comes first in tree order.
                                        AllControls(fm).OfType(Of Button)().First(Function(b) b.DialogResult = DialogResult.OK OrElse b.Text = "OK").PerformClick()
                                    End Sub
        Try
            F.g_mainform.وظائفأخرىToolStripMenuItem.PerformClick()
            Ui.Pump()
        Finally
            ' Removed in Finally because a handler keyed on the plain "Form" type would otherwise
            ' answer unrelated windows in later tests.
            Ui.Handlers.Remove(InputBoxType)
        End Try
    End Sub
    ' Under Mono the InputBox is a plain Form (titled with the program's name).
    Private Const InputBoxType As String = "Form"

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        ' Depth-first: each control comes before its own children, recursing through every nested
        ' container. The control passed in is not itself included.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>Takes rows out of a table for the length of a test (to reach "the last one"), to put back with Unpark.</summary>
    Private Function Park(table As String, where As String) As DataTable
        ' The DataTable is named after the table, and Unpark later uses that name as the INSERT
        ' target.
        Dim dt As New DataTable(table)
        Using da As New SqlDataAdapter("SELECT * FROM " & table & " WHERE " & where, db.ConnectionString)
            da.Fill(dt)
        End Using
        ' The delete uses the same clause as the fill, so the copy holds exactly the rows removed,
        ' as long as nothing changes them in between.
        db.Exec("DELETE FROM " & table & " WHERE " & where)
        Return dt
    End Function

    Private Sub Unpark(dt As DataTable, identity As String)
        For Each r As DataRow In dt.Rows
            ' The identity column and null values are left out of the INSERT. Restored rows
            ' therefore get new identity values, and columns that were null take their defaults.
            Dim cols = dt.Columns.Cast(Of DataColumn)().Where(Function(c) c.ColumnName <> identity AndAlso Not IsDBNull(r(c))).ToList()
            Dim args As New List(Of Object)
            For Each c In cols
                ' args alternates parameter name and value, the same pairs form the other Exec
                ' calls here pass.
                args.Add("@" & c.ColumnName) : args.Add(r(c))
            Next
            ' Column names are bracketed, and one parameter is named after each column.
            db.Exec("INSERT INTO " & dt.TableName & " (" & String.Join(",", cols.Select(Function(c) "[" & c.ColumnName & "]")) & ") VALUES (" &
                    String.Join(",", cols.Select(Function(c) "@" & c.ColumnName)) & ")", args.ToArray())
        Next
    End Sub

    <Fact>
    Public Sub Program_settings_are_saved_and_read_back_at_the_next_login()
        ' The three original values are read before anything changes, and the Finally block writes
        ' them back.
        Dim oldName = db.Scalar("SELECT General_copmpany_a FROM GeneralProps")
        Dim oldTel = db.Scalar("SELECT General_Tel FROM GeneralProps")
        Dim oldNakd = db.Scalar("SELECT nakd FROM edahat")
        LoginTests.Login("admin", "123")
        Try
            Dim g = OpenSettings()
            ' Goes through Type, not a plain Text assignment, so the binding writes the company
            ' name into the settings row.
            Type(g.copmpany_a, "شركة اختبار الإعدادات")
            Type(g.Tel, "0555123")
            ' The box picker button is on page 6, which has to be shown before Button26 is
            ' clicked.
            g.NavigationPane1.SelectedPage = g.NavigationPage6
            Ui.Pump()
            ' When the account picker opens, it selects the row whose column 2 is 1201 and
            ' double-clicks it. The picker is closed by hand if the double click left it open.
            Ui.Handlers("acount_in") = Sub(fm)
                                           Dim p = CType(fm, acount_in)
                                           SelectRow(p.ListView1, 2, "1201")
                                           Ui.Raise(p.ListView1, "OnDoubleClick")
                                           If p.Visible Then p.Close()
                                       End Sub
            g.Button26.PerformClick()
            Ui.Pump()
            Ui.Handlers.Remove("acount_in")
            ' nakd01_t shows the picked box's name, while nakd01 holds the code checked after the
            ' next login.
            Assert.Equal("الصندوق الرئيسي", g.nakd01_t.Text)
            g.Button1.PerformClick()
            Ui.Pump()
            Assert.False(g.Visible)
            ' Button1 both saved and closed the window, so the row now holds the typed values.
            Assert.Equal("شركة اختبار الإعدادات", db.Scalar("SELECT General_copmpany_a FROM GeneralProps"))
            Assert.Equal("0555123", db.Scalar("SELECT General_Tel FROM GeneralProps"))
            Assert.Equal("1201", db.Scalar("SELECT nakd FROM edahat"))
            ' A new login reads the company from the row, and the screen shows what was saved.
            F.g_mainform.Hide()
            ' Cleared first, so the assert after the next login proves the value was reloaded from
            ' the table.
            GlobalVariables.General_copmpany_a_t = ""
            LoginTests.Login("admin", "123")
            Assert.Equal("شركة اختبار الإعدادات", GlobalVariables.General_copmpany_a_t)
            g = OpenSettings()
            Assert.Equal("شركة اختبار الإعدادات", g.copmpany_a.Text)
            Assert.Equal("0555123", g.Tel.Text)
            Assert.Equal("1201", g.nakd01.Text)
            ' Button17 only closes the window; its effect is checked through Visible.
            g.Button17.PerformClick()
            Assert.False(g.Visible)
        Finally
            Ui.Handlers.Remove("acount_in")
            db.Exec("UPDATE GeneralProps SET General_copmpany_a=@a, General_Tel=@t", "@a", oldName, "@t", oldTel)
            db.Exec("UPDATE edahat SET nakd=@n", "@n", oldNakd)
            ' The global is restored as well, so later tests see the original company name.
            GlobalVariables.General_copmpany_a_t = CStr(oldName)
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Box_with_a_fractional_opening_balance_is_added_edited_refused_while_it_has_movements_and_deleted()
        Dim name As String = "صندوق اختبار الإعدادات"
        LoginTests.Login("admin", "123")
        Dim code As String = ""
        Try
            Dim g = OpenSettings(2)
            g.Button8.PerformClick()
            Ui.Pump()
            Dim b As ad_box = F.ad_box
            code = b.ac_code.Text
            ' The new box code is one more than the highest numeric code among accounts of that
            ' kind. CONVERT makes "1202" compare above "999".
            Assert.Equal(CInt(db.Scalar("SELECT max(CONVERT(INT, ac_code)) FROM acounts WHERE ac_kind=N'صندوق'")) + 1, CInt(code))
            b.box_name.Text = name
            ' A fractional amount, to show the opening balance keeps its decimals when stored.
            b.ac_maden.Text = "150.5"
            b.Button3.PerformClick()
            Ui.Pump()
            Assert.Equal(150.5D, CDec(db.Scalar("SELECT ac_maden FROM sub_acounts WHERE ac_code=@c", "@c", code)))
            Assert.Equal(name, db.Scalar("SELECT ac_name FROM acounts WHERE ac_code=@c AND ac_kind=N'صندوق'", "@c", code))
            ' Edit: the stored balance is shown and the credit side saved.
            SelectRow(g.box_list, 2, code)
            g.Button9.PerformClick()
            Ui.Pump()
            b = F.ad_box
            ' The edit form shows the stored ac_maden, parsed here under the ar-BH culture set in
            ' the constructor.
            Assert.Equal(150.5D, CDec(b.ac_maden.Text))
            b.ac_dayen.Text = "20.25"
            b.Button3.PerformClick()
            Ui.Pump()
            Assert.Equal(20.25D, CDec(db.Scalar("SELECT ac_dayen FROM sub_acounts WHERE ac_code=@c", "@c", code)))
            ' A receipt on the box keeps it.
            db.Exec("INSERT INTO kabd (id_ky, s_code, s_date, ac_code, ac_name, box_name, amount0, branch_id, yr) VALUES (N'set-k1', 96101, @d, @c, @n, @n, 5, 1, @y)",
                    "@d", Date.Today, "@c", code, "@n", name, "@y", Year(Date.Today))
            SelectRow(g.box_list, 2, code)
            g.Button10.PerformClick()
            Ui.Pump()
            Assert.Equal("msgbox_f: لا يمكن حذف هذا الصندوق لوجود حركات تمت عليه", Ui.Last())
            ' Also once the selection is cleared: the remembered box is the one checked.
            Ui.Answer3 = DialogResult.Yes
            g.box_list.SelectedItems.Clear()
            ' With nothing selected, the form checks the box it remembered from the earlier
            ' selection, so the refusal must repeat and the account row must survive.
            g.Button10.PerformClick()
            Ui.Pump()
            Assert.Equal("msgbox_f: لا يمكن حذف هذا الصندوق لوجود حركات تمت عليه", Ui.Last())
            Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM acounts WHERE ac_code=@c", "@c", code)))
            ' With the receipt removed, the same box can now be deleted.
            db.Exec("DELETE FROM kabd WHERE id_ky=N'set-k1'")
            SelectRow(g.box_list, 2, code)
            g.Button9.PerformClick()
            Ui.Pump()
            ' Keeps the edit window that is still open on the box, to use after the delete.
            b = F.ad_box
            g.Button10.PerformClick()
            Ui.Pump()
            Assert.Equal("msgbox_f: تم حذف الصندوق الذي اخترته", Ui.Last())
            Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM acounts WHERE ac_code=@c", "@c", code)))
            Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM sub_acounts WHERE ac_code=@c", "@c", code)))
            ' An edit still open on the deleted box saves nothing and leaves the connection usable for the list.
            b.Button3.PerformClick()
            Ui.Pump()
            Assert.DoesNotContain(g.box_list.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = name)
        Finally
            Ui.Answer3 = DialogResult.No
            db.Exec("DELETE FROM kabd WHERE id_ky=N'set-k1'")
            ' Cleanup by name also covers a box whose code was never read.
            db.Exec("DELETE FROM acounts WHERE ac_name=@n", "@n", name)
            If code <> "" Then db.Exec("DELETE FROM sub_acounts WHERE ac_code=@c", "@c", code)
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub The_pickers_open_at_their_designed_width_and_take_the_pick()
        LoginTests.Login("admin", "123")
        Dim width As Integer
        Try
            Dim g = OpenSettings(6)
            Ui.Handlers("acount_in") = Sub(fm)
                                           ' The width is captured inside the handler because the
                                           ' picker closes once the pick is taken.
                                           width = fm.ClientSize.Width
                                           SelectRow(CType(fm, acount_in).ListView1, 2, "1201")
                                           Ui.Raise(CType(fm, acount_in).ListView1, "OnDoubleClick")
                                       End Sub
            g.Button26.PerformClick()
            Ui.Pump()
            ' Lower bound on the picker's client width as it opens.
            Assert.True(width >= 709)
            Assert.Equal("الصندوق الرئيسي", g.nakd01_t.Text)
            g.Close()
            g = OpenSettings(8)
            g.Button11.PerformClick()
            Ui.Pump()
            ' userscontrol's Button3 opens Defults_in for branches, so picking a name adds it to
            ' ListBranch.
            Click(F.userscontrol.Button3)
            Assert.True(F.Defults_in.ClientSize.Width >= 580)
            PickDefault("الفرع الرئيسي")
            Assert.Contains(F.userscontrol.ListBranch.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "الفرع الرئيسي")
        Finally
            Ui.Handlers.Remove("acount_in")
            ' userscontrol is opened from the settings window and is closed explicitly before the
            ' general cleanup.
            F.userscontrol.Close()
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub User_is_added_with_a_branch_box_and_year_logs_in_is_edited_and_deleted_with_its_rows()
        ' The year is kept as a string to compare with the text read from user_year.
        Dim yr As String = CStr(Year(Date.Today))
        LoginTests.Login("admin", "123")
        Try
            Dim g = OpenSettings(8)
            g.Button11.PerformClick()
            Ui.Pump()
            Dim uc As userscontrol = F.userscontrol
            Dim id As String = uc.User_ID.Text
            ' The new user's ID is one more than the highest numeric User_ID.
            Assert.Equal(CInt(db.Scalar("SELECT max(CONVERT(INT, User_ID)) FROM users")) + 1, CInt(id))
            uc.U_username.Text = "set_user"
            uc.U_pasward.Text = "s1"
            uc.u_level.Text = "مستخدم"
            ' OnLeave is raised as if focus had moved on, so the level box's leave handling runs.
            Ui.Raise(uc.u_level, "OnLeave")
            ' The branch, box and year picked here end up in UserBarnch, UserBox and user_year, as
            ' the asserts after the save check.
            Click(uc.Button3)
            PickDefault("الفرع الرئيسي")
            Click(uc.Button4)
            PickDefault("الصندوق الرئيسي")
            uc.yyr.Text = yr
            Click(uc.Button11)
            Click(uc.Button9)
            uc.Branche_Defult.Text = "الفرع الرئيسي"
            ' The defaults are typed by name, and each box's leave handling runs after it.
            Ui.Raise(uc.Branche_Defult, "OnLeave")
            uc.default_box.Text = "الصندوق الرئيسي"
            Ui.Raise(uc.default_box, "OnLeave")
            uc.a04.Checked = True
            uc.h_aten.Checked = True
            ' Cleared so the Contains below can only match messages from this save.
            Ui.Said.Clear()
            Click(uc.Button2)
            ' Exact text, including the double space and the trailing space.
            Assert.Contains("msgbox_save2: تم الحفظ  بنجاح ", Ui.Said)
            Assert.Equal("مستخدم", db.Scalar("SELECT u_level FROM users WHERE U_username='set_user'"))
            Assert.Equal(id, db.Scalar("SELECT User_ID FROM users WHERE U_username='set_user'").ToString)
            Assert.Equal("1", db.Scalar("SELECT BranchID FROM UserBarnch WHERE User_ID=@i", "@i", id).ToString)
            Assert.Equal("1201", db.Scalar("SELECT BoxID FROM UserBox WHERE User_ID=@i", "@i", id).ToString)
            Assert.Equal(yr, db.Scalar("SELECT yr FROM user_year WHERE User_ID=@i", "@i", id).ToString)
            Assert.Contains(g.users_list.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "set_user")
            Assert.True(CBool(db.Scalar("SELECT h_aten FROM users WHERE U_username='set_user'")))
            ' Off again, so that the login below starts no alerts timer in the tests.
            db.Exec("UPDATE users SET h_aten=0 WHERE U_username='set_user'")
            g.Close()
            ' The new user logs in.
            F.g_mainform.Hide()
            LoginTests.Login("set_user", "s1")
            Assert.True(F.g_mainform.Visible)
            Assert.Equal("مستخدم", GlobalVariables.u_level)
            ' The a04 flag checked in the form reaches the logged-in session.
            Assert.True(GlobalVariables.u_a04)
            F.g_mainform.Hide()
            LoginTests.Login("admin", "123")
            ' Edit: a new password; the flags shown are the stored ones and stay as they were.
            g = OpenSettings(8)
            SelectRow(g.users_list, 1, "set_user")
            g.Button12.PerformClick()
            Ui.Pump()
            uc = F.userscontrol
            ' In edit mode the username box is disabled, so the user's key cannot change.
            Assert.False(uc.U_username.Enabled)
            Assert.True(uc.a04.Checked)
            ' The first tab is shown before typing, as Type's summary asks for a shown page.
            uc.TabControl1.SelectedTab = uc.TabPage1
            Ui.Pump()
            Type(uc.U_pasward, "s2")
            Click(uc.Button2)
            Assert.Equal("s2", db.Scalar("SELECT U_pasward FROM users WHERE U_username='set_user'"))
            ' a04 is still set after saving a new password, so editing keeps the stored flags.
            Assert.True(CBool(db.Scalar("SELECT a04 FROM users WHERE U_username='set_user'")))
            ' Delete: the user and its branch, box, year and store rows.
            db.Exec("INSERT INTO UserStor (User_ID, U_username, StorID, StorName) VALUES (@i, 'set_user', 1, N'المخزن الرئيسي')", "@i", id)
            Ui.Answer3 = DialogResult.Yes
            SelectRow(g.users_list, 1, "set_user")
            g.Button13.PerformClick()
            Ui.Pump()
            Assert.Equal("msgbox_f: تم حذف المستخدم الذي اخترته", Ui.Last())
            Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM users WHERE U_username='set_user'")))
            For Each t In {"UserBarnch", "UserBox", "user_year", "UserStor"}
                Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM " & t & " WHERE User_ID=@i", "@i", id)))
            Next
            ' The user_year rows for User_ID 1 remain, so the delete touched only the chosen
            ' user's rows.
            Assert.NotEqual(0, CInt(db.Scalar("SELECT COUNT(*) FROM user_year WHERE User_ID=1")))
        Finally
            Ui.Answer3 = DialogResult.No
            ' Cleanup by name in every table also covers a user that was only partly created.
            For Each t In {"UserBarnch", "UserBox", "user_year", "UserStor", "users"}
                db.Exec("DELETE FROM " & t & " WHERE U_username='set_user'")
            Next
            Ui.CloseAll()
            ' If the test stopped while logged in as set_user, the admin login is restored for the
            ' tests that follow.
            If GlobalVariables.u_level <> "مسؤول" Then LoginTests.Login("admin", "123")
            F.g_mainform.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Unit_is_added_renamed_and_deleted()
        LoginTests.Login("admin", "123")
        Try
            Dim g = OpenSettings(4)
            ' The built-in unit exists before the test starts and must still be there at the end.
            Assert.Contains(g.units_list.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "حبة")
            Click(g.Button4)
            Dim u As ad_units = F.ad_units
            u.unit_name.Text = "كرتون الإعدادات"
            Click(u.Button3)
            ' oto identifies the unit across the rename; column 0 of units_list shows it.
            Dim oto As String = db.Scalar("SELECT oto FROM units WHERE unit_name=N'كرتون الإعدادات'").ToString
            SelectRow(g.units_list, 0, oto)
            Click(g.Button5)
            u = F.ad_units
            Assert.Equal("كرتون الإعدادات", u.unit_name.Text)
            u.unit_name.Text = "كرتونة الإعدادات"
            Click(u.Button3)
            Assert.Equal("كرتونة الإعدادات", db.Scalar("SELECT unit_name FROM units WHERE oto=@o", "@o", oto))
            Assert.Contains(g.units_list.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "كرتونة الإعدادات")
            Ui.Answer3 = DialogResult.Yes
            SelectRow(g.units_list, 0, oto)
            Click(g.Button6)
            Assert.Equal("msgbox_f: تم حذف الوحدة التي اخترتها", Ui.Last())
            Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM units WHERE oto=@o", "@o", oto)))
            ' Exactly one row of the built-in unit remains after the delete.
            Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM units WHERE unit_name=N'حبة'")))
        Finally
            Ui.Answer3 = DialogResult.No
            ' The LIKE suffix catches both the first and the renamed unit name.
            db.Exec("DELETE FROM units WHERE unit_name LIKE N'%الإعدادات'")
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub User_activity_is_listed_for_the_year_and_filtered_by_user()
        LoginTests.Login("admin", "123")
        For Each u In {"set_act1", "set_act2"}
            ' Two audit rows dated today, so the current-year range includes them.
            db.Exec("INSERT INTO audit (o_date, o_time, o_user, o_Branch, o_pc, o_event, o_form, o_kind, o_nom, o_memo) VALUES (@d, @t, @u, '1', 'pc', N'نقر', N'اختبار', N'استعراض', '', '')",
                    "@d", Date.Today, "@t", Date.Now, "@u", u)
        Next
        Try
            Dim g = OpenSettings(8)
            g.Button30.PerformClick()
            Ui.Pump()
            Dim m As users_move = F.users_move
            ' The range is chosen before Button9 fills the list; column 3 of the list is the user.
            m.reng.SelectedItem = "العام الحالي"
            Click(m.Button9)
            Dim users = m.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(3).Text).ToList()
            Assert.Contains("set_act1", users)
            Assert.Contains("set_act2", users)
            m.user0.Text = "set_act1"
            Click(m.Button9)
            ' After filtering on user0, exactly one row is left, and it belongs to set_act1.
            Assert.Equal({"set_act1"}, m.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(3).Text).ToArray())
            ' Button10 closes the activity window; the audit rows are removed in Finally.
            Click(m.Button10)
        Finally
            db.Exec("DELETE FROM audit WHERE o_user LIKE 'set_act%'")
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Branch_is_added_edited_viewed_and_deleted()
        LoginTests.Login("admin", "123")
        ' The expected branch ID is computed before the branch is created: one more than the
        ' highest numeric branch_id.
        Dim id As Integer = CInt(db.Scalar("SELECT max(CONVERT(INT, branch_id)) FROM Branche_props")) + 1
        Try
            F.g_mainform.إعداداتالفروعToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim ab As all_branches = F.all_branches
            ' Button9 and then Button3 bring up NewBranch, which proposes that ID.
            Click(ab.Button9)
            Click(ab.Button3)
            Dim nb As NewBranch = F.NewBranch
            Assert.Equal(CStr(id), nb.branch_id.Text)
            nb.copmpany_a.Text = "فرع الإعدادات"
            nb.copmpany_e.Text = "Settings branch"
            Click(nb.Button1)
            Assert.Equal("فرع الإعدادات", db.Scalar("SELECT Branche_copmpany_a FROM Branche_props WHERE branch_id=@b", "@b", id))
            ' Column 1 of the branch list holds branch_id.
            Assert.Contains(ab.ListView1.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = CStr(id))
            ' Edit the new branch.
            SelectRow(ab.ListView1, 1, CStr(id))
            Click(ab.Button2)
            Dim bp As brancheProp = F.brancheProp
            Assert.Equal("فرع الإعدادات", bp.Branche_copmpany_a.Text)
            bp.Branche_ete.Text = "Settings street"
            bp.Branche_tax_ok.Checked = True
            Click(bp.Button1)
            Assert.Equal("Settings street", db.Scalar("SELECT Branche_ete FROM Branche_props WHERE branch_id=@b", "@b", id))
            Assert.True(CBool(db.Scalar("SELECT Branche_tax_ok FROM Branche_props WHERE branch_id=@b", "@b", id)))
            ' Saving the address and tax flag leaves the branch name unchanged.
            Assert.Equal("فرع الإعدادات", db.Scalar("SELECT Branche_copmpany_a FROM Branche_props WHERE branch_id=@b", "@b", id))
            ' View the first branch: its own row, nothing editable.
            SelectRow(ab.ListView1, 1, "1")
            ' A double click opens the first branch for viewing only, so its save button is
            ' disabled.
            Ui.Raise(ab.ListView1, "OnDoubleClick")
            Ui.Pump()
            bp = F.brancheProp
            Assert.Equal("1", bp.branch_id.Text)
            Assert.Equal(db.Scalar("SELECT Branche_copmpany_a FROM Branche_props WHERE branch_id=1"), bp.Branche_copmpany_a.Text)
            Assert.False(bp.Button1.Enabled)
            Click(bp.Button17)
            ' A receipt in the branch keeps it, also once the selection is cleared.
            Ui.Answer3 = DialogResult.Yes
            db.Exec("INSERT INTO kabd (id_ky, s_code, s_date, ac_code, ac_name, box_name, amount0, branch_id, yr) VALUES (N'set-b1', 96102, @d, N'1201', N'x', N'x', 5, @b, @y)",
                    "@d", Date.Today, "@b", id, "@y", Year(Date.Today))
            SelectRow(ab.ListView1, 1, CStr(id))
            ' The selection is cleared before the delete, so the refusal comes from the branch
            ' remembered from the earlier selection.
            ab.ListView1.SelectedItems.Clear()
            Click(ab.Button1)
            Assert.Equal("msgbox_f: لا يمكن حذف هذا الفرع لوجود حركات تمت عليه", Ui.Last())
            db.Exec("DELETE FROM kabd WHERE id_ky=N'set-b1'")
            ' Delete the new branch.
            SelectRow(ab.ListView1, 1, CStr(id))
            Click(ab.Button1)
            ' This success message is shown under the msgbox_save2 prefix, not msgbox_f.
            Assert.Equal("msgbox_save2: تم حذف الفرع الذي اخترته", Ui.Last())
            Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM Branche_props WHERE branch_id=@b", "@b", id)))
            Assert.DoesNotContain(ab.ListView1.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = CStr(id))
            Click(ab.Button10)
        Finally
            Ui.Answer3 = DialogResult.No
            db.Exec("DELETE FROM kabd WHERE id_ky=N'set-b1'")
            db.Exec("DELETE FROM Branche_props WHERE branch_id=@b", "@b", id)
            ' Any rows for the new branch are also removed from kinds_frist_r.
            db.Exec("DELETE FROM kinds_frist_r WHERE branch_id=@b", "@b", id)
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Admin_tools_change_a_password_after_checking_the_old_one_and_add_a_box()
        ' A second admin-level user with a known old password and a fixed User_ID; it is deleted
        ' in Finally.
        db.Exec("INSERT INTO users (User_ID, U_username, U_pasward, u_level) VALUES (762, 'set_pw', 'old1', N'مسؤول')")
        LoginTests.Login("admin", "123")
        Try
            ' Answers the main window's prompt with the code it asks for.
            OpenTools("23177")
            Dim t As tools = F.tools
            ' On failure, everything recorded so far is shown in the assert message.
            Assert.True(t.Visible, String.Join(" | ", Ui.Said))
            ' The first try uses a wrong old password and must be refused. The second uses the
            ' right one and saves new1.
            Ui.Handlers("user_edit") = Sub(fm)
                                           Dim d = CType(fm, user_edit)
                                           d.user_d.Text = "set_pw"
                                           d.old_pass.Text = "wrong"
                                           d.new_pass.Text = "new1"
                                           d.Button1.PerformClick()
                                           d.old_pass.Text = "old1"
                                           d.Button1.PerformClick()
                                       End Sub
            t.Button1.PerformClick()
            Ui.Pump()
            Assert.Contains(Ui.Said, Function(s) s.EndsWith(": كلمة المرور القديمه غير صحية"))
            Assert.Equal("new1", db.Scalar("SELECT U_pasward FROM users WHERE U_username='set_pw'"))
            ' The admin's password is unchanged, so only the named user was updated.
            Assert.Equal("123", db.Scalar("SELECT U_pasward FROM users WHERE U_username='admin'"))
            Ui.Handlers("ad_box2") = Sub(fm)
                                         Dim d = CType(fm, ad_box2)
                                         d.box_name.Text = "خزنة الإعدادات"
                                         d.Button3.PerformClick()
                                     End Sub
            t.Button2.PerformClick()
            Ui.Pump()
            ' Exactly one box with that name, so the save ran once.
            Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM box WHERE box_name=N'خزنة الإعدادات'")))
            t.Button3.PerformClick()
            Assert.False(t.Visible)
        Finally
            Ui.Handlers.Remove("user_edit")
            Ui.Handlers.Remove("ad_box2")
            db.Exec("DELETE FROM users WHERE U_username='set_pw'")
            db.Exec("DELETE FROM box WHERE box_name=N'خزنة الإعدادات'")
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Invoice_template_chosen_for_a_kind_is_saved_and_shown_again()
        ' TOP 1 is enough because after the save every row of this kind holds the same value; it
        ' is restored to all of them in Finally.
        Dim old = db.Scalar("SELECT TOP 1 defult FROM inv_kind WHERE kind=N'فاتورة مبيعات'")
        Dim oldGlobal As String = GlobalVariables.inv_kind
        LoginTests.Login("admin", "123")
        Try
            F.g_mainform.تغييرشكلفاتورةالمبيعاتToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim k As inv_kind_f = F.inv_kind_f
            ' Choosing the kind in list1 fills list2 with its templates, in the order asserted.
            k.list1.SelectedItem = "فاتورة مبيعات"
            Ui.Pump()
            Assert.Equal({"فاتورة نطاق المملكة", "فاتورة خاصة"}, k.list2.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
            SelectRow(k.list2, 0, "فاتورة خاصة")
            Click(k.Button1)
            ' Every row of the sales kind now holds the chosen template.
            Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM inv_kind WHERE kind=N'فاتورة مبيعات' AND defult<>N'فاتورة خاصة'")))
            ' Another kind's template is left as it was.
            Assert.Equal("فاتورة مشتريات", db.Scalar("SELECT defult FROM inv_kind WHERE kind=N'مشتريات'"))
            ' The global changes at once, without a new login.
            Assert.Equal("فاتورة خاصة", GlobalVariables.inv_kind)
            F.g_mainform.تغييرشكلفاتورةالمبيعاتToolStripMenuItem.PerformClick()
            Ui.Pump()
            k = F.inv_kind_f
            k.list1.SelectedItem = "فاتورة مبيعات"
            Ui.Pump()
            ' Reopening selects the saved template.
            Assert.Equal("فاتورة خاصة", k.list2.SelectedItems(0).Text)
            k.Close()
        Finally
            db.Exec("UPDATE inv_kind SET defult=@d WHERE kind=N'فاتورة مبيعات'", "@d", old)
            GlobalVariables.inv_kind = oldGlobal
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Defaults_of_this_PC_are_kept_in_the_settings_and_shown_again()
        ' Values in My.Settings persist beyond this test, so the originals are kept and saved back
        ' in Finally.
        Dim st = welnerex.My.MySettings.Default
        Dim old = {st.default_stor, st.default_box, st.default_sale}
        ' A store with a fixed ID, so it can be picked by name and deleted afterwards.
        db.Exec("INSERT INTO stors (stor_id, stor_name) VALUES (761, N'مخزن الإعدادات')")
        LoginTests.Login("admin", "123")
        Dim shown As String = ""
        Try
            Ui.Handlers("default_s_b") = Sub(fm)
                                             Dim d = CType(fm, default_s_b)
                                             d.stor_name.Text = "مخزن الإعدادات"
                                             d.box_name.Text = "الصندوق الرئيسي"
                                             d.sale_price.Text = "سعر البيع 2"
                                             ' Button10 saves the three choices into the settings.
                                             d.Button10.PerformClick()
                                         End Sub
            F.g_mainform.المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem.PerformClick()
            Ui.Pump()
            Assert.Equal("مخزن الإعدادات", st.default_stor)
            Assert.Equal("الصندوق الرئيسي", st.default_box)
            Assert.Equal("سعر البيع 2", st.default_sale)
            ' The second handler only reads what the form shows and closes it; shown is captured
            ' outside so it can be asserted.
            Ui.Handlers("default_s_b") = Sub(fm)
                                             Dim d = CType(fm, default_s_b)
                                             shown = d.stor_name.Text & "|" & d.box_name.Text & "|" & d.sale_price.Text
                                             d.Close()
                                         End Sub
            F.g_mainform.المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem.PerformClick()
            Ui.Pump()
            Assert.Equal("مخزن الإعدادات|الصندوق الرئيسي|سعر البيع 2", shown)
        Finally
            Ui.Handlers.Remove("default_s_b")
            st.default_stor = old(0) : st.default_box = old(1) : st.default_sale = old(2)
            ' Save writes the restored values back, so the next run starts from them.
            st.Save()
            db.Exec("DELETE FROM stors WHERE stor_id=761")
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Settings_refuse_empty_names_and_deleting_the_last_box_user_or_branch()
        LoginTests.Login("admin", "123")
        Dim boxes As DataTable = Nothing, users As DataTable = Nothing, branches As DataTable = Nothing
        Try
            Dim g = OpenSettings(2)
            g.Button8.PerformClick()
            Ui.Pump()
            ' An empty box name is refused; Button2 then closes the form without saving.
            F.ad_box.box_name.Text = ""
            F.ad_box.Button3.PerformClick()
            Assert.Equal("msgbox_f: لا يمكن ترك اسم الصندوق فارغا ", Ui.Last())
            F.ad_box.Button2.PerformClick()
            g.NavigationPane1.SelectedPage = g.NavigationPage4
            Ui.Pump()
            Click(g.Button4)
            F.ad_units.unit_name.Text = ""
            Click(F.ad_units.Button3)
            ' The units form's empty-name refusal is matched exactly, trailing space included.
            Assert.Equal("msgbox_f: لا يمكن ترك اسم المخزن / الفرع فارغا ", Ui.Last())
            Click(F.ad_units.Button2)
            g.NavigationPane1.SelectedPage = g.NavigationPage8
            Ui.Pump()
            g.Button11.PerformClick()
            Ui.Pump()
            Dim uc As userscontrol = F.userscontrol
            ' Saving with nothing filled in is refused first.
            Click(uc.Button2)
            Assert.Equal("msgbox_f: يجب كتابة اسم المستخدم وكلمة المرور والمستوى الإداري", Ui.Last())
            uc.U_username.Text = "set_nobranch"
            uc.U_pasward.Text = "1"
            uc.u_level.Text = "مستخدم"
            ' With a name, password and level but no allowed branches, the save is refused as
            ' well.
            Click(uc.Button2)
            Assert.Equal("msgbox_f: لا يمكن حفظ المستخدم بدون تخصيص الفروع المسموح بها ", Ui.Last())
            uc.Close()
            g.Close()
            ' Neither attempt wrote a user row.
            Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM users WHERE U_username='set_nobranch'")))
            ' With one box and one user left, neither is deleted.
            boxes = Park("acounts", "ac_kind=N'صندوق' AND ac_code<>'1201'")
            users = Park("users", "U_username<>'admin'")
            g = OpenSettings(2)
            ' Items(0) is the only box left.
            g.box_list.Items(0).Selected = True
            g.Button10.PerformClick()
            Ui.Pump()
            Assert.Equal("msgbox_f: لايمكن حذف كل الصناديق : قم بإنشاء صندوق آخر ثم قم بحذف هذا الصندوق ", Ui.Last())
            g.NavigationPane1.SelectedPage = g.NavigationPage8
            Ui.Pump()
            g.users_list.Items(0).Selected = True
            g.Button13.PerformClick()
            Ui.Pump()
            Assert.Equal("msgbox_f: لايمكن حذف كل المستخدمين : قم بإضافة مستخدم آخر ثم قم بحذف هذا المستخدم ", Ui.Last())
            g.Close()
            Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM acounts WHERE ac_code='1201'")))
            Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM users WHERE U_username='admin'")))
            ' Branches: a new one needs a name; the last one stays.
            branches = Park("Branche_props", "branch_id<>1")
            F.g_mainform.إعداداتالفروعToolStripMenuItem.PerformClick()
            Ui.Pump()
            Dim ab As all_branches = F.all_branches
            Click(ab.Button9)
            Click(ab.Button3)
            ' A blank name on a new branch is refused.
            F.NewBranch.copmpany_a.Text = ""
            Click(F.NewBranch.Button1)
            Assert.Equal("msgbox_f: يجب كتابة رقم الفرع واسم الفرع", Ui.Last())
            Click(F.NewBranch.Button17)
            SelectRow(ab.ListView1, 1, "1")
            Click(ab.Button1)
            ' The last branch cannot be deleted, and it is still in the table afterwards.
            Assert.Equal("msgbox_f: لايمكن حذف كل الفروع : قم بإنشاء مخزن آخر ثم قم بحذف هذا المخزن ", Ui.Last())
            Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM Branche_props WHERE branch_id=1")))
            Click(ab.Button10)
        Finally
            ' Each table is restored without its own identity column: id_nom for acounts, oto for
            ' users and Branche_props.
            If boxes IsNot Nothing Then Unpark(boxes, "id_nom")
            If users IsNot Nothing Then Unpark(users, "oto")
            If branches IsNot Nothing Then Unpark(branches, "oto")
            Ui.CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub A_plain_user_with_the_settings_flag_only_is_refused_boxes_users_branches_templates_and_tools()
        ' The plain user is created only if absent and is not deleted, so a later run reuses it.
        ' Among the flags, only a01 is set.
        If CInt(db.Scalar("SELECT COUNT(*) FROM users WHERE U_username='set_plain'")) = 0 Then
            db.Exec("INSERT INTO users (User_ID, U_username, U_pasward, u_level, defult_box_name, Defult_BoxID, defult_Branch_Name, Defult_BranchID, Defult_Stor_Name, Defult_StorID, a01) " &
                    "VALUES (763, 'set_plain', '1', N'مستخدم', N'الصندوق الرئيسي', '1201', N'الفرع الرئيسي', 1, N'المخزن الرئيسي', 1, 1)")
            db.Exec("INSERT INTO UserBarnch (User_ID, U_username, BranchID, BarnchName) VALUES (763, 'set_plain', 1, N'الفرع الرئيسي')")
            db.Exec("INSERT INTO user_year (User_ID, U_username, yr) VALUES (763, 'set_plain', @y)", "@y", Year(Date.Today))
        End If
        Try
            LoginTests.Login("set_plain", "1")
            Assert.Equal("مستخدم", GlobalVariables.u_level)
            Dim g = OpenSettings(2)
            ' This user may open the settings window itself, but not the windows behind its
            ' buttons.
            Assert.True(g.Visible)
            g.Button8.PerformClick()
            Ui.Pump()
            Assert.Equal(Denied("set_plain"), Ui.Last())
            Assert.False(F.ad_box.Visible)
            g.NavigationPane1.SelectedPage = g.NavigationPage8
            Ui.Pump()
            g.Button11.PerformClick()
            Ui.Pump()
            Assert.Equal(Denied("set_plain"), Ui.Last())
            Assert.False(F.userscontrol.Visible)
            g.Close()
            ' Cleared so only the three refusals below are counted.
            Ui.Said.Clear()
            F.g_mainform.إعداداتالفروعToolStripMenuItem.PerformClick()
            Ui.Pump()
            F.g_mainform.تغييرشكلفاتورةالمبيعاتToolStripMenuItem.PerformClick()
            Ui.Pump()
            OpenTools("23177")
            ' Exactly three refusals, one each for branches, invoice templates and tools, and no
            ' other msgbox_f output.
            Assert.Equal({Denied("set_plain"), Denied("set_plain"), Denied("set_plain")}, Ui.Said.Where(Function(s) s.StartsWith("msgbox_f:")).ToArray())
            Assert.False(F.all_branches.Visible)
            Assert.False(F.inv_kind_f.Visible)
            Assert.False(F.tools.Visible)
        Finally
            Ui.CloseAll()
            ' Logs back in as admin and hides the main window, so later tests start from the same
            ' state.
            LoginTests.Login("admin", "123")
            F.g_mainform.Hide()
        End Try
    End Sub
End Class
