' Shows a searchable list of rows from the acounts table and hands the chosen account's code and
' name back to whichever screen frms.Text names. On load the branch combo is filled, then
' fill_all_acounts builds the list. Any change to s1, S_Mobile or reng runs that query again,
' rebuilding ListView1 and putting the row count in coo. A double-click or Enter calls in_ac to
' write the choice back, then closes. Button1 opens the acounts form with a new code from
' maxid_acounts. Every method opens and closes the shared Conn itself.
Imports System.Drawing.Printing
Imports System.Security.Permissions
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.Sql
Public Class acount_in


    Private Sub acount_in_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before the first fill, so branch_id0 already holds whatever this call leaves in it.
        ' An empty branch_id0 later means "any branch".
        Mod2.ComboBoxData_non_fasl_Bransh(BrancheName0, branch_id0)
        Call fill_all_acounts()
        s1.Focus()
    End Sub
    ''' <summary>
    ''' Builds one of several queries, chosen by frms.Text, s2, branch_id0 and S_Mobile. All four
    ''' parameters are added every time, and a query that does not use one ignores it.
    ''' </summary>
    Sub fill_all_acounts()
        Dim sql As String = ""
        Dim CMD As SqlClient.SqlCommand
        Dim da As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim r As Integer = 0
        Dim c As Integer = 0
        ListView1.Items.Clear()
        ' Conn is shared with maxid_acounts and must be closed on entry, because opening an
        ' already open SqlConnection throws.
        Conn.Open()

        ' The report callers see accounts of every type and level. The Acctype and AccLevel
        ' filters are applied only in the Else branch.
        If frms.Text = "mezan" Or frms.Text = "kashf_h_ac" Or frms.Text = "kashf_h_box" Then
            ' With an empty branch, the pattern becomes '%' + '' + '%' = '%%'. That matches any
            ' non-null branch_id, while rows with a NULL branch_id drop out.
            If String.IsNullOrEmpty(branch_id0.Text) Then
                sql = ("SELECT * from acounts where ac_name like '%' + @s1 + '%' and ac_kind like '%' + @s2 + '%' ")
                sql += " and branch_id like '%' + @branch + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                sql = ("SELECT * from acounts where ac_name like '%' + @s1 + '%' and ac_kind like '%' + @s2 + '%' ")
                sql += " and branch_id = @branch"
            End If
        Else
            ' The customer kind is matched literally, and sales-representative accounts are
            ' included alongside customers in the same result.
            If s2.Text = "عميل" Then
                If String.IsNullOrEmpty(branch_id0.Text) Then
                    ' A non-empty S_Mobile takes precedence: the search then matches ac_mobil and
                    ' ignores the name typed in s1.
                    If String.IsNullOrEmpty(S_Mobile.Text) Then
                        sql = ("SELECT * from acounts where ( ac_name like '%' + @s1 + '%' and ac_kind like 'عميل' and Acctype='2' and AccLevel='5' and branch_id like '%' + @branch + '%') ")
                        sql += (" or ( ac_name Like '%' + @s1 + '%' and ac_kind like 'مندوب مبيعات' and Acctype='2' and AccLevel='5' and branch_id like '%' + @branch + '%') ")
                    Else
                        sql = ("SELECT * from acounts where ( ac_mobil like '%' + @mobile + '%' and ac_kind like 'عميل' and Acctype='2' and AccLevel='5' and branch_id like '%' + @branch + '%') ")
                        sql += (" or ( ac_mobil Like '%' + @mobile + '%' and ac_kind like 'مندوب مبيعات' and Acctype='2' and AccLevel='5' and branch_id like '%' + @branch + '%') ")
                    End If
                ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                    If String.IsNullOrEmpty(S_Mobile.Text) Then
                        sql = ("SELECT * from acounts where ( ac_name like '%' + @s1 + '%' and ac_kind like 'عميل' and Acctype='2' and AccLevel='5'  and branch_id = @branch) ")
                        sql += (" or ( ac_name Like '%' + @s1 + '%' and ac_kind like 'مندوب مبيعات' and Acctype='2' and AccLevel='5'  and branch_id = @branch) ")
                    Else
                        sql = ("SELECT * from acounts where ( ac_mobil like '%' + @mobile + '%' and ac_kind like 'عميل' and Acctype='2' and AccLevel='5'  and branch_id = @branch) ")
                        sql += (" or ( ac_mobil Like '%' + @mobile + '%' and ac_kind like 'مندوب مبيعات' and Acctype='2' and AccLevel='5'  and branch_id = @branch) ")
                    End If
                End If
            Else
                ' For other kinds, s2 goes into a LIKE pattern. The "%%" that reng sets for "all"
                ' gives '%%%%', which matches any kind.
                If String.IsNullOrEmpty(branch_id0.Text) Then
                    sql = ("SELECT * from acounts where ac_name like '%' + @s1 + '%' and ac_kind like '%' + @s2 + '%' and Acctype='2' and AccLevel='5'")
                    sql += " and branch_id like '%' + @branch + '%'"
                ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                    sql = ("SELECT * from acounts where ac_name like '%' + @s1 + '%' and ac_kind like '%' + @s2 + '%' and Acctype='2' and AccLevel='5'")
                    sql += " and branch_id = @branch"
                End If
            End If
        End If

        CMD = New SqlClient.SqlCommand(sql, Conn)
        CMD.Parameters.AddWithValue("@s1", s1.Text)
        CMD.Parameters.AddWithValue("@s2", s2.Text)
        CMD.Parameters.AddWithValue("@branch", branch_id0.Text)
        CMD.Parameters.AddWithValue("@mobile", S_Mobile.Text)

        da = New SqlClient.SqlDataAdapter(CMD)

        ds = New DataSet

        da.Fill(ds, "Table")

        For r = 0 To ds.Tables(0).Rows.Count - 1

            ' The array is declared with upper bound 4, so it holds five cells. in_ac reads
            ' SubItems(2) as the code and SubItems(3) as the name. Because SELECT * is read by
            ' position, the table's column order must keep those fields, and field 36, where they
            ' are.
            Dim oarrr(4) As String

            oarrr(0) = ds.Tables(0).Rows(r).Item(0).ToString

            oarrr(1) = ds.Tables(0).Rows(r).Item(1).ToString
            oarrr(2) = ds.Tables(0).Rows(r).Item(2).ToString
            oarrr(3) = ds.Tables(0).Rows(r).Item(3).ToString
            oarrr(4) = ds.Tables(0).Rows(r).Item(36).ToString
            Dim slit As New ListViewItem(oarrr)
            ListView1.Items.Add(slit)


        Next
        ' After the loop r equals Rows.Count. With 3 rows it ends at 3; with none, the loop never
        ' runs and r stays 0.
        coo.Text = r

        Conn.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every keystroke runs a new database query.
    ''' </summary>
    Private Sub s1_TextChanged(sender As Object, e As EventArgs) Handles s1.TextChanged
        Call fill_all_acounts()
    End Sub

    ''' <summary>
    ''' DialogResult is set before in_ac, so a double-click reports OK to the caller even if in_ac
    ''' writes nothing.
    ''' </summary>
    Private Sub ListView1_DoubleClick_1(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Me.DialogResult = DialogResult.OK
        Call in_ac()
        Me.Close()
    End Sub

    Private Sub ListView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ListView1.KeyPress
        ' ChrW(13) is Enter. Unlike the double-click, this path leaves DialogResult at OK only
        ' when in_ac finds a selected item.
        If e.KeyChar = ChrW(13) Then
            Call in_ac()
            Me.Close()
        End If
    End Sub
    Sub in_ac()

        ' With nothing selected, the method returns silently and the caller's fields stay
        ' unchanged.
        If (ListView1.SelectedItems.Count > 0) Then
            Me.DialogResult = DialogResult.OK
            ' frms.Text names the calling screen. Callers not listed here, such as mezan and
            ' kashf_h_ac, get nothing written back, yet DialogResult is still OK. GeneralProps's
            ' default-account pickers pass the name of their code box; the name goes into <box>_t.
            If frms.Text = "sarf" Then
                sarf.ac_code.Text = ListView1.SelectedItems(0).SubItems(2).Text
                sarf.ac_name.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "all_boxes" Then
                all_boxes.ac_code0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                all_boxes.ac_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "kabd" Then
                kabd.ac_code.Text = ListView1.SelectedItems(0).SubItems(2).Text
                kabd.ac_name.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "tahlel_kabd" Then
                tahlel_kabd.ac_code0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                tahlel_kabd.ac_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "tahlel_sarf" Then
                tahlel_sarf.ac_code0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                tahlel_sarf.ac_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "kashf_h" Then
                kashf_h.ac_code.Text = ListView1.SelectedItems(0).SubItems(2).Text
                kashf_h.ac_name.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "kashf_h_box" Then
                kashf_h_Box.ac_code.Text = ListView1.SelectedItems(0).SubItems(2).Text
                kashf_h_Box.ac_name.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "all_tax1" Then
                all_tax.ac_code0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                all_tax.ac_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "nakd01" Or frms.Text = "re_s_nakd" Or frms.Text = "nakd_purch01" Or frms.Text = "re_p_nakd" Or frms.Text = "a07" Then
                ' Controls.Find with True also searches nested containers. Indexing (0) expects a
                ' control with exactly that name, and one named name & "_t", to exist on
                ' GeneralProps.
                GeneralProps.Controls.Find(frms.Text, True)(0).Text = ListView1.SelectedItems(0).SubItems(2).Text
                GeneralProps.Controls.Find(frms.Text & "_t", True)(0).Text = ListView1.SelectedItems(0).SubItems(3).Text
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' A plain user is let through only when the u_c02 flag is set.
        If u_level = "مستخدم" And Not u_c02 Then
            Mod2.msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        ' Only the sale, purchase and ard callers get the new-account form; for any other caller
        ' the click does nothing.
        If frms.Text = "f_sale" Or frms.Text = "f_purch" Or frms.Text = "ard" Then
            acounts.ac_grop.Text = ""
            acounts.hala.Text = "new"
            acounts.frm_in.Text = "ac_in"
            ' The search text is carried over as the new account's name, so the user need not type
            ' it again.
            acounts.ac_name.Text = s1.Text
            acounts.hala2.Text = "حساب جديد"
            acounts.ac_r_date.Text = DateTime.Today
            acounts.ac_kind.EditValue = ac_kind00.Text
            ' This must run after ac_kind.EditValue is set, because maxid_acounts reads that value
            ' for its fallback.
            Call maxid_acounts()
            acounts.ShowDialog()
            s1.Focus()
            ' Refilling after the dialog closes makes the newly saved account appear in the list.
            Call fill_all_acounts()
            ListView1.SelectedItems.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Proposes the next code for ac_kind00's kind as the highest existing code plus one. For
    ''' example, codes 1001 and 1002 give 1003. CONVERT to BIGINT compares numerically, so 999 ranks
    ''' below 1000, and any non-numeric ac_code makes the query fail.
    ''' </summary>
    Public Sub maxid_acounts()
        Dim cmd4 As SqlCommand
        Dim sql4 As String
        Dim dr4 As SqlDataReader

        Try
            sql4 = ("SELECT max(CONVERT(BIGINT, ac_code)) as id FROM acounts where ac_kind=@kind")


            cmd4 = New SqlClient.SqlCommand(sql4, Conn)
            cmd4.Parameters.AddWithValue("@kind", ac_kind00.Text)
            Conn.Open()
            dr4 = cmd4.ExecuteReader
            dr4.Read()

            acounts.ac_code.Text = (NZ(dr4.Item("id")) + 1)
            dr4.Close()
            Conn.Close()
        Catch ex As Exception
            ' On any failure only Conn is closed, and acounts.ac_code keeps whatever text it had
            ' before.
            Conn.Close()
        End Try


        ' A result of exactly 1 is replaced by the kind's base value from GeneralProps plus one;
        ' for example, a base of 120000 gives 120001. Kinds not listed keep 1. CDbl throws if
        ' ac_code holds non-numeric text.
        If CDbl(acounts.ac_code.Text) = 1 Then


            Select Case acounts.ac_kind.EditValue

                Case "عميل"
                    ' Val returns 0 for empty or non-numeric text, so a missing base gives 1.
                    acounts.ac_code.Text = Val(Mod2.DLookup2("General_acount1", "GeneralProps")) + 1
                Case "مورد"
                    acounts.ac_code.Text = Val(Mod2.DLookup2("General_acount2", "GeneralProps")) + 1
                Case "مندوب مبيعات"
                    acounts.ac_code.Text = Val(Mod2.DLookup2("General_acount3", "GeneralProps")) + 1
            End Select
        End If
    End Sub
    Private Sub s1_KeyDown(sender As Object, e As KeyEventArgs) Handles s1.KeyDown
        ' The Down arrow moves from the search box into the list and selects the first row, so
        ' Enter can pick it at once.
        If (e.KeyCode = Keys.Down) Then
            If (ListView1.Items.Count > 0) Then

                ListView1.Focus()
                ListView1.Items(0).Selected = True
                ListView1.Items(0).Focused = True

            End If
        End If
    End Sub

    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        If (e.KeyCode = Keys.Up) Then

            ' The Up arrow on the first row returns to s1 and selects its text, ready for
            ' retyping.
            If (ListView1.FocusedItem IsNot Nothing AndAlso ListView1.FocusedItem.Index = 0) Then
                s1.Focus()
                s1.SelectAll()

            End If
        End If
    End Sub

    Private Sub reng_SelectedIndexChanged(sender As Object, e As EventArgs) Handles reng.SelectedIndexChanged

        ' Text not in this list leaves s2 unchanged, but the list is still refilled.
        Select Case reng.Text
            Case "الكل"
                s2.Text = "%%"
            Case "عميل"
                s2.Text = "عميل"
            Case "مورد"
                s2.Text = "مورد"
            Case "صندوق"
                s2.Text = "صندوق"
            Case "مندوب مبيعات"
                s2.Text = "مندوب مبيعات"
            Case "حساب آخر"
                s2.Text = "حساب آخر"


        End Select
        Call fill_all_acounts()

    End Sub


    ''' <summary>
    ''' Clearing the mobile box switches the search back to matching on s1.
    ''' </summary>
    Private Sub S_Mobile_TextChanged(sender As Object, e As EventArgs) Handles S_Mobile.TextChanged
        fill_all_acounts()
    End Sub
End Class
