Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
''' <summary>
''' Customers, suppliers and sales reps of the current branch: the accounts of the kind in reng
''' whose name holds s1. New, edit and delete go through the account card (acounts); print
''' through ac_list.
''' </summary>
Public Class all_acounts

    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Choosing the first kind fills the list.
        reng.SelectedIndex = 0
        s1.Focus()
    End Sub

    ''' <summary>The query of the list and of its print, with its parameters.</summary>
    Private Function list_command() As SqlCommand
        ' The list and the print share this one command, so the report shows the same kind, name
        ' filter and branch as the screen. The name is matched anywhere inside ac_name, and an
        ' empty s1 matches every name.
        Dim cmd As New SqlCommand("SELECT id_nom,ac_kind,ac_code,ac_name,ac_grop,ac_mobil,sms_mobile FROM acounts WHERE ac_kind=@ac_kind and ac_name like '%' + @ac_name + '%' and branch_id=@branch_id ORDER BY ac_code", Conn)
        cmd.Parameters.Add("@ac_kind", SqlDbType.NVarChar).Value = reng.Text
        cmd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = s1.Text
        cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
        Return cmd
    End Function

    Public Sub fill_all_acounts()
        ListView1.Items.Clear()
        Try
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter(list_command())
            da.Fill(ds, "acounts")
            For Each r As DataRow In ds.Tables(0).Rows
                ' There are six cells. id_nom comes first as the item's Text, which edit and
                ' delete read back; the code and name sit at SubItems 2 and 3. sms_mobile is
                ' selected only for the print.
                Dim row(5) As String
                row(0) = r("id_nom").ToString
                row(1) = r("ac_kind").ToString
                row(2) = r("ac_code").ToString
                row(3) = r("ac_name").ToString
                row(4) = r("ac_grop").ToString
                row(5) = r("ac_mobil").ToString
                ListView1.Items.Add(New ListViewItem(row))
            Next
            coo.Text = ds.Tables(0).Rows.Count
        Catch ex As Exception
            ' A failed fill leaves the list empty after the Clear above.
            Conn.Close()
        End Try
    End Sub

    Private Sub reng_SelectedIndexChanged(sender As Object, e As EventArgs) Handles reng.SelectedIndexChanged
        fill_all_acounts()
    End Sub

    Private Sub s1_TextChanged(sender As Object, e As EventArgs) Handles s1.TextChanged
        fill_all_acounts()
    End Sub

    ''' <summary>New account of the kind shown, with the next code of that kind.</summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A user at the level named here needs the u_c02 right to add; other levels pass. u_c03
        ' and u_c04 guard edit and delete in the same way.
        If u_level = "مستخدم" And u_c02 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' A fresh card is made each time, so nothing is left over from an earlier use.
        Dim f As New acounts
        f.hala.Text = "new"
        f.hala2.Text = "حساب جديد"
        f.frm_in.Text = "all_acounts"
        f.ac_r_date.Text = Date.Today
        ' hala is already "new", so setting the kind raises EditValueChanged and numbers the card
        ' when the value changes. The explicit maxid_acounts call numbers it even if no change
        ' event fires.
        f.ac_kind.EditValue = reng.Text
        f.maxid_acounts()
        f.ShowDialog()
        ' The list is refilled however the card was closed.
        fill_all_acounts()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If u_level = "مستخدم" And u_c03 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If ListView1.SelectedItems.Count = 0 Then
            msgbox_f0("يرجى اختيار حساب للتعديل عليه ")
            Exit Sub
        End If
        Dim f As New acounts
        f.hala.Text = "edit"
        f.hala2.Text = "تعديل"
        f.frm_in.Text = "all_acounts"
        ' The card loads by id_nom, the item's first cell. hala must be "edit" before
        ' t_Open_acounts sets the kind, so that the change event does not renumber the account.
        f.oto.Text = ListView1.SelectedItems(0).Text
        f.t_Open_acounts()
        f.ShowDialog()
        fill_all_acounts()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        ' A double-click goes through Button2, so the same right check and selection check apply.
        Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' Deletes the chosen account and its opening balances, unless view un_dell lists it (it has
    ''' movements).
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If u_level = "مستخدم" And u_c04 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If ListView1.SelectedItems.Count = 0 Then
            msgbox_f0("يرجى اختيار حساب للحذف ")
            Exit Sub
        End If
        Dim id_nom As String = ListView1.SelectedItems(0).Text
        Dim code As String = ListView1.SelectedItems(0).SubItems(2).Text
        Dim name As String = ListView1.SelectedItems(0).SubItems(3).Text
        Try
            ' Any un_dell row with this code blocks the delete before the user is even asked, and
            ' a failed check also stops it.
            Dim cmd As New SqlCommand("SELECT count(*) FROM un_dell WHERE ac_code=@ac_code", Conn)
            cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = code
            Conn.Open()
            Dim n As Integer = cmd.ExecuteScalar()
            Conn.Close()
            If n > 0 Then
                msgbox_f0("لا يمكن حذف هذا الحساب لوجود حركات تمت عليه")
                Exit Sub
            End If
        Catch ex As Exception
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف")
            Exit Sub
        End Try

        msgbox_30("هل أنت متأكد من هذا الإجراء")
        ' msgbox_30 asks the question, the answer is read from msgbox_3's DialogResult, and
        ' anything but Yes cancels.
        If msgbox_3.DialogResult <> Windows.Forms.DialogResult.Yes Then Exit Sub

        Try
            ' The account row is deleted by id_nom. Its opening rows go only if that delete
            ' removed a row, and they go by code across every branch and year, since the second
            ' WHERE holds only ac_code.
            Dim cmd As New SqlCommand("DELETE FROM acounts WHERE id_nom=@id_nom", Conn)
            cmd.Parameters.Add("@id_nom", SqlDbType.Int).Value = Val(id_nom)
            Conn.Open()
            Dim n As Integer = cmd.ExecuteNonQuery()
            Conn.Close()
            If n > 0 Then
                Dim cmd2 As New SqlCommand("DELETE FROM sub_acounts WHERE ac_code=@ac_code", Conn)
                cmd2.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = code
                Conn.Open()
                cmd2.ExecuteNonQuery()
                Conn.Close()
                cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "حذف حساب", "حذف", code, name)
                msgbox_save2n("تم حذف الحساب الذي اخترته")
            End If
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
        ' The list is refilled after a delete, whether it succeeded or failed, but not after the
        ' early exits above.
        fill_all_acounts()
    End Sub

    ''' <summary>Prints the accounts listed (same kind, name and branch) through ac_list.</summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            Dim rpt As New ac_list
            Try
                ' Reading the logo may fail; the empty catch lets the report print without it.
                rpt.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
            Catch
            End Try
            rpt.Branch_Head1_Ar.Text = Branche_copmpany_a_t
            rpt.Branch_Head2_Ar.Text = Branche_eta_t
            rpt.Branch_Head1_En.Text = Branche_copmpany_e_t
            rpt.Branch_Head2_En.Text = Branche_ete_t

            Dim ds As New DataSet
            Dim da As New SqlDataAdapter(list_command())
            da.Fill(ds, "acounts")
            rpt.DataAdapter = da
            rpt.DataMember = "acounts"
            ' DataMember must match the table name that Fill gave above.
            rpt.DataSource = ds

            ' m (the row number, a RecordNumber summary) is private to the report; it is found by
            ' name and bound to a column so that its summary counts the rows.
            Dim m As XRControl = rpt.FindControl("m", True)
            If m IsNot Nothing Then m.DataBindings.Add(New XRBinding("Text", ds, "acounts.ac_code"))
            rpt.ac_kind.DataBindings.Add(New XRBinding("Text", ds, "acounts.ac_kind"))
            rpt.ac_code.DataBindings.Add(New XRBinding("Text", ds, "acounts.ac_code"))
            rpt.ac_name.DataBindings.Add(New XRBinding("Text", ds, "acounts.ac_name"))
            rpt.ac_grop.DataBindings.Add(New XRBinding("Text", ds, "acounts.ac_grop"))
            rpt.sms_mobile.DataBindings.Add(New XRBinding("Text", ds, "acounts.sms_mobile"))
            rpt.ShowPreview()
        Catch ex As Exception
            ' Any error while building the report is shown in full instead of the preview.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
End Class
