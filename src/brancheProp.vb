Imports System.Data.SqlClient
''' <summary>
''' One row of Branche_props: the branch settings that pass reads at login. all_branches sets hala
''' ("edit" or "view"), oto and SQLstr_branches, then calls t_Open_Branche_props. Each setting's
''' control is named after its column.
''' </summary>
Public Class brancheProp

    ''' <summary>Text columns (TextBox or ComboBox .Text).</summary>
    Private ReadOnly text_cols As String() = {"Branche_copmpany_a", "Branche_copmpany_e", "Branche_eta", "Branche_ete", "Branche_curncy", "Branche_sub_curncy", "Branche_tax_file", "Branche_tax_valu", "DefultMemo", "Branche_ed01", "Branche_ed02", "Branche_BarCodeLenth", "Branche_miz_tall", "Branche_miz_begn", "Branche_miz_code", "Branche_miz_wzn", "Branche_taz", "SMS_Geat", "SMS_UName", "SMS_Password", "SMS_Sender", "SMS_Text_1", "SMS_Text_2", "SMS_Text_3", "Branche_CashBoxName", "Branche_CashBoxID", "Branche_visaBoxName", "Branche_visaBoxID", "Branche_doc_path", "InvoiceToPdfPath", "InvoiceToPdfPath_Web", "FTPLike", "FTPUserName", "FTPPassword"}
    ''' <summary>Number columns among text_cols (Branche_tax_valu is decimal, these int); an empty box saves 0.</summary>
    Private ReadOnly int_cols As String() = {"Branche_BarCodeLenth", "Branche_miz_tall", "Branche_miz_begn", "Branche_miz_code", "Branche_miz_wzn"}
    ''' <summary>Bit columns (CheckBox .Checked); pass reads them with CBool, so they are never saved NULL.</summary>
    Private ReadOnly bit_cols As String() = {"Branche_tax_ok", "Branche_use_server_date", "Branche_v_hed_1", "Branche_v_hed_2", "Branche_v_hed_3", "Branche_rassed", "Branche_ShamelFroKinds", "Branche_miz_ok", "SMS_Heloo", "SMS_Invoice", "SMS_View", "InvoiceToPdfPath_Ok", "FTPUpLoadTo"}

    ''' <summary>
    ''' Controls.Find with True also searches nested containers, and the (0) throws when no control
    ''' carries the name, so every name in the three arrays must match a control on the form.
    ''' </summary>
    Private Function fld(col As String) As Control
        Return Me.Controls.Find(col, True)(0)
    End Function

    ''' <summary>Reads the row that SQLstr_branches selects into the controls.</summary>
    Public Sub t_Open_Branche_props()
        Try
            ComboBoxData_non(Branche_CashBoxName, "acounts", "ac_name", "ac_kind='صندوق'", "ac_name")
            ComboBoxData_non(Branche_visaBoxName, "acounts", "ac_name", "ac_kind='صندوق'", "ac_name")
            Dim dt As New DataTable
            ' SQLstr_branches is set by all_branches before this call; only its first row is used,
            ' and with no row the controls keep their current values and no message is shown.
            Dim da As New SqlDataAdapter(SQLstr_branches, Conn)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim r As DataRow = dt.Rows(0)
                oto.Text = r("oto").ToString
                branch_id.Text = r("branch_id").ToString
                ' In text_cols each box ID column follows its box name column, so the stored ID is
                ' written after the name.
                For Each col In text_cols
                    ' A NULL column becomes an empty box, and the invariant culture keeps a
                    ' decimal point in Branche_tax_valu so Val reads it back on save: 15.5 stays
                    ' "15.5", while "15,5" would be read by Val as 15.
                    fld(col).Text = Convert.ToString(r(col), Globalization.CultureInfo.InvariantCulture)
                Next
                For Each col In bit_cols
                    ' Both NULL and False leave the box unchecked.
                    CType(fld(col), CheckBox).Checked = (r(col).ToString = "True")
                Next
            End If
        Catch ex As Exception
            ' After a failure the mode check below still runs, so view mode still locks the form.
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف")
        End Try

        ' In view mode nothing can be changed or saved.
        Dim can_edit As Boolean = (hala.Text <> "view")
        For Each col In text_cols.Concat(bit_cols)
            fld(col).Enabled = can_edit
        Next
        ' branch_id is outside the arrays, so in edit mode it keeps whatever Enabled state it
        ' already had.
        If Not can_edit Then branch_id.Enabled = False
        Button1.Enabled = can_edit
    End Sub

    ''' <summary>The code of the box chosen by name goes beside it.</summary>
    Private Sub box_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Branche_CashBoxName.SelectedIndexChanged, Branche_visaBoxName.SelectedIndexChanged
        Dim code As TextBox = If(sender Is Branche_CashBoxName, Branche_CashBoxID, Branche_visaBoxID)
        Try
            Dim cmd As New SqlCommand("SELECT ac_code FROM acounts WHERE ac_name=@ac_name and ac_kind=@ac_kind", Conn)
            cmd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = CType(sender, ComboBox).Text
            cmd.Parameters.Add("@ac_kind", SqlDbType.NVarChar).Value = "صندوق"
            ' Conn is opened without a state check; if it is already open the Open throws, the
            ' Catch closes it, and the code box keeps its old text.
            Conn.Open()
            code.Text = NZ(cmd.ExecuteScalar()).ToString
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>Saves every setting back into the row of oto.</summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A name made only of spaces is rejected as well.
        If String.IsNullOrEmpty(Trim(Branche_copmpany_a.Text)) Then
            msgbox_f0("يجب إدخال اسم الفرع")
            Exit Sub
        End If
        Try
            Dim sets As New List(Of String)
            Dim cmd As New SqlCommand()
            cmd.Connection = Conn
            For Each col In text_cols
                sets.Add(col & "=@" & col)
                If col = "Branche_tax_valu" Then
                    ' Val reads the leading number and ignores the rest, so "12abc" saves 12 and
                    ' an empty box saves 0.
                    cmd.Parameters.Add("@" & col, SqlDbType.Decimal).Value = CDec(Val(fld(col).Text))
                ElseIf int_cols.Contains(col) Then
                    ' CInt rounds half to even: "7.5" saves 8 and "6.5" saves 6; a value past the
                    ' Int range throws and ends in the error message.
                    cmd.Parameters.Add("@" & col, SqlDbType.Int).Value = CInt(Val(fld(col).Text))
                Else
                    cmd.Parameters.Add("@" & col, SqlDbType.NVarChar).Value = fld(col).Text
                End If
            Next
            For Each col In bit_cols
                sets.Add(col & "=@" & col)
                cmd.Parameters.Add("@" & col, SqlDbType.Bit).Value = CType(fld(col), CheckBox).Checked
            Next
            ' Column names come only from the fixed arrays; every value travels as a parameter.
            cmd.CommandText = "UPDATE Branche_props SET " & String.Join(",", sets) & " WHERE oto=@oto"
            ' An empty oto gives 0, which makes n hold the number of rows whose oto is 0.
            cmd.Parameters.Add("@oto", SqlDbType.Int).Value = Val(oto.Text)
            Conn.Open()
            Dim n As Integer = cmd.ExecuteNonQuery()
            Conn.Close()
            ' When no row matches, nothing is shown and the form stays open.
            If n > 0 Then
                cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "إعدادات الفروع", "حفظ تعديل", branch_id.Text, "")
                msgbox_save2n("تم التعديل بنجاح  ")
                ' The branch list is refilled before closing so it shows the saved values.
                all_branches.fill_all_Branches()
                Me.Close()
            End If
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Closing discards the edits; nothing is written.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Me.Close()
    End Sub
End Class
