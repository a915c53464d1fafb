Imports System.Data.SqlClient
''' <summary>
''' The account card of a customer, supplier or sales rep: one row of acounts and its opening
''' balance for the current branch and year in sub_acounts. hala is "new" or "edit" (oto holds the
''' id_nom being edited). acount_in and all_acounts open it with ShowDialog.
''' </summary>
Public Class acounts

    ''' <summary>
    ''' Next code of the kind, computed as acount_in.maxid_acounts does: max(ac_code)+1, or for the
    ''' first account of a kind its base code in GeneralProps + 1.
    ''' </summary>
    Public Sub maxid_acounts()
        ' EditValue can be Nothing before a kind is chosen, so it becomes "" and the query and
        ' base_code still get a string.
        Dim kind As String = CStr(If(ac_kind.EditValue, ""))
        Dim code As Double = 0
        Try
            ' ac_code is converted to BIGINT so that the max is numeric; compared as text, "999"
            ' would rank above "1000".
            Dim cmd As New SqlCommand("SELECT max(CONVERT(BIGINT, ac_code)) as id FROM acounts where ac_kind=@kind", Conn)
            cmd.Parameters.AddWithValue("@kind", kind)
            ' Conn is one shared connection. Each command opens it just before running and closes
            ' it right after, and every catch closes it too, because opening a SqlConnection that
            ' is already open throws and would break the next call.
            Conn.Open()
            code = Val(NZ(cmd.ExecuteScalar()))
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        ' code is still 0 when the query failed or returned nothing that Val reads as a number,
        ' and the kind's base code is used instead. With a base code of 3000 the first account
        ' gets 3001; with a max of 3007 the next one gets 3008.
        If code = 0 Then code = Val(NZ(base_code(kind)))
        ac_code.Text = code + 1
    End Sub

    ''' <summary>The base code of a kind in GeneralProps (General_acount1/2/3).</summary>
    Private Function base_code(kind As String) As Object
        ' Only the three kinds listed have a base code; any other kind, including an empty one,
        ' gets "".
        Select Case kind
            Case "عميل"
                Return DLookup2("General_acount1", "GeneralProps")
            Case "مورد"
                Return DLookup2("General_acount2", "GeneralProps")
            Case "مندوب مبيعات"
                Return DLookup2("General_acount3", "GeneralProps")
        End Select
        Return ""
    End Function

    ''' <summary>Reads the acounts row whose id_nom is in oto, and its opening balance.</summary>
    Public Sub t_Open_acounts()
        Try
            Dim cmd As New SqlCommand("SELECT * FROM acounts WHERE id_nom=@id_nom", Conn)
            ' Val turns an empty or non-numeric oto into 0, which matches no row unless one has
            ' id_nom 0, and the fields then keep what they held.
            cmd.Parameters.Add("@id_nom", SqlDbType.Int).Value = Val(oto.Text)
            Conn.Open()
            ' id_nom picks a single account, so only the first row is read.
            Dim rd As SqlDataReader = cmd.ExecuteReader()
            If rd.Read() Then
                ac_kind.EditValue = rd("ac_kind").ToString
                ac_code.Text = rd("ac_code").ToString
                ac_name.Text = rd("ac_name").ToString
                ac_grop.Text = rd("ac_grop").ToString
                ac_mobil.Text = rd("ac_mobil").ToString
                sms_mobile.Text = rd("sms_mobile").ToString
                ac_adress.Text = rd("ac_adress").ToString
                tax_nom.Text = rd("tax_nom").ToString
                CustomerID.Text = rd("CustomerID").ToString
                ac_memo.Text = rd("ac_memo").ToString
                ' A bit column reads back as a Boolean whose text is "True"; a NULL gives "" and
                ' leaves the box unchecked.
                ac_stop.Checked = (rd("ac_stop").ToString = "True")
            End If
            rd.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try

        ' The defaults are set first. An account with no opening row for this branch and year, or
        ' a failed read, shows zero balances dated today that can still be edited.
        ac_maden.Text = 0
        ac_dayen.Text = 0
        ac_r_date.Text = Date.Today
        ac_maden.Enabled = True
        ac_dayen.Enabled = True
        Try
            ' This query is keyed on ac_code, which the first read has just filled, so the two
            ' reads must stay in this order.
            Dim cmd As New SqlCommand("SELECT ac_maden,ac_dayen,ac_r_date,lok FROM sub_acounts WHERE ac_code=@ac_code and branch_id=@branch_id and yr=@yr", Conn)
            cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
            cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
            cmd.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
            Conn.Open()
            Dim rd As SqlDataReader = cmd.ExecuteReader()
            If rd.Read() Then
                ac_maden.Text = NZ(rd("ac_maden"))
                ac_dayen.Text = NZ(rd("ac_dayen"))
                If Not IsDBNull(rd("ac_r_date")) Then ac_r_date.Text = CDate(rd("ac_r_date"))
                ' A locked opening balance (carried by the year-end wizard) cannot be changed here.
                If rd("lok").ToString = "True" Then
                    ac_maden.Enabled = False
                    ac_dayen.Enabled = False
                End If
            End If
            rd.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the opening balance of this account for the current branch and year: the existing
    ''' sub_acounts row is updated, otherwise one is added (as ad_box writes a box's).
    ''' </summary>
    Sub save_eft()
        Try
            ' The opening row is keyed by account code, branch and year together, so an account
            ' keeps one opening row per branch and year.
            Dim cmd As New SqlCommand("SELECT count(*) FROM sub_acounts WHERE ac_code=@ac_code and branch_id=@branch_id and yr=@yr", Conn)
            cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
            cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
            cmd.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
            Conn.Open()
            Dim found As Integer = cmd.ExecuteScalar()
            Conn.Close()

            If found > 0 Then
                cmd = New SqlCommand("UPDATE sub_acounts SET ac_maden=@ac_maden,ac_dayen=@ac_dayen,ac_r_date=@ac_r_date WHERE ac_code=@ac_code and branch_id=@branch_id and yr=@yr", Conn)
            Else
                ' Only a new row gets lok, gor_id and gor_id_ky. The update leaves an existing
                ' row's lock and these fields as they are.
                cmd = New SqlCommand("INSERT INTO sub_acounts (ac_code,ac_maden,ac_dayen,ac_r_date,yr,lok,branch_id,gor_id,gor_id_ky)values (@ac_code,@ac_maden,@ac_dayen,@ac_r_date,@yr,@lok,@branch_id,@gor_id,@gor_id_ky)", Conn)
                cmd.Parameters.Add("@lok", SqlDbType.Bit).Value = False
                cmd.Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
                cmd.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
            End If
            cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
            ' CDec and CDate depend on Button3 having already replaced non-numeric balances with 0
            ' and a non-date with today.
            cmd.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = CDec(ac_maden.Text)
            cmd.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = CDec(ac_dayen.Text)
            cmd.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = CDate(ac_r_date.Text)
            cmd.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
            cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            ' A failure here is caught and only closes Conn, so Button3 goes on to its success
            ' message for the account row.
            Conn.Close()
        End Try
    End Sub

    ''' <summary>True when another account already has this name.</summary>
    Function name_used() As Boolean
        Try
            ' id_nom<>@id_nom skips the account being edited. For a new card oto is empty, Val
            ' gives 0, and every account with the name counts. Editing id 17 while id 9 has the
            ' same name gives a count of 1, so the result is True.
            Dim cmd As New SqlCommand("SELECT count(*) FROM acounts WHERE ac_name=@ac_name and id_nom<>@id_nom", Conn)
            cmd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name.Text
            cmd.Parameters.Add("@id_nom", SqlDbType.Int).Value = Val(oto.Text)
            Conn.Open()
            Dim n As Integer = cmd.ExecuteScalar()
            Conn.Close()
            Return n > 0
        Catch ex As Exception
            Conn.Close()
            ' A failed query reports the name as free, so the save goes on.
            Return False
        End Try
    End Function

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The checks run in this order: name, then kind, then the balances and date are normalised
        ' before the duplicate-name query, so the later CDec and CDate calls get text they can
        ' convert.
        Dim kind As String = CStr(If(ac_kind.EditValue, ""))
        If String.IsNullOrEmpty(Trim(ac_name.Text)) Then
            msgbox_f0("لا يمكن ترك اسم الحساب فارغا ")
            Exit Sub
        End If
        If String.IsNullOrEmpty(kind) Then
            msgbox_f0("يرجى اختيار نوع الحساب")
            Exit Sub
        End If
        If Not IsNumeric(ac_maden.Text) Then ac_maden.Text = 0
        If Not IsNumeric(ac_dayen.Text) Then ac_dayen.Text = 0
        If Not IsDate(ac_r_date.Text) Then ac_r_date.Text = Date.Today
        ' The duplicate check covers both new and edit, and it stops the save with a message.
        If name_used() Then
            msgbox_f0("هذا الحساب مسجل من قبل")
            Exit Sub
        End If

        ' hala picks the statement: "new" inserts a full acounts row, "edit" updates by id_nom,
        ' and any other value does nothing.
        If hala.Text = "new" Then
            Try
                Dim sel As String = "INSERT INTO acounts (ac_kind,ac_code,AccID,ac_name,ac_grop,ac_maden,ac_dayen,ac_r_date,ac_adress,ac_mobil,ac_memo,ac_khasm,ac_stop,Public_ac,showintelphon,wakel_sh_mobile,masool_mobile,sms_mobile,iid,tot,ParAcc,ParDes,Final,AccLevel,Recordable,printable,Acctype,TabAccID,Notes,pic,tak,tax,place,tax_nom,Branch_Id,CustomerID)values (@ac_kind,@ac_code,@AccID,@ac_name,@ac_grop,@ac_maden,@ac_dayen,@ac_r_date,@ac_adress,@ac_mobil,@ac_memo,@ac_khasm,@ac_stop,@Public_ac,@showintelphon,@wakel_sh_mobile,@masool_mobile,@sms_mobile,@iid,@tot,@ParAcc,@ParDes,@Final,@AccLevel,@Recordable,@printable,@Acctype,@TabAccID,@Notes,@pic,@tak,@tax,@place,@tax_nom,@Branch_Id,@CustomerID)"
                Dim cmd As New SqlCommand(sel, Conn)
                ' The parent is the kind's base account; its name is looked up before the insert.
                Dim dad As String = NZ(base_code(kind)).ToString
                Dim par As New SqlCommand("SELECT ac_name FROM acounts WHERE ac_code=@ac_code", Conn)
                par.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = dad
                Conn.Open()
                Dim dads As String = NZ(par.ExecuteScalar()).ToString
                Conn.Close()
                ' When the parent lookup gives "0" rather than a name, the kind itself is stored
                ' as the parent description.
                If dads = "0" Then dads = kind
                cmd.Parameters.Add("@ac_kind", SqlDbType.NVarChar).Value = kind
                cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
                ' AccID repeats ac_code for an account made here.
                cmd.Parameters.Add("@AccID", SqlDbType.NVarChar).Value = ac_code.Text
                cmd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name.Text
                cmd.Parameters.Add("@ac_grop", SqlDbType.NVarChar).Value = ac_grop.Text
                ' The balances are also stored on the acounts row itself, besides the branch-year
                ' opening row that save_eft writes.
                cmd.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = CDec(ac_maden.Text)
                cmd.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = CDec(ac_dayen.Text)
                cmd.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = CDate(ac_r_date.Text)
                cmd.Parameters.Add("@ac_adress", SqlDbType.NVarChar).Value = ac_adress.Text
                cmd.Parameters.Add("@ac_mobil", SqlDbType.NVarChar).Value = ac_mobil.Text
                cmd.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ac_memo.Text
                cmd.Parameters.Add("@ac_khasm", SqlDbType.Decimal).Value = 0
                cmd.Parameters.Add("@ac_stop", SqlDbType.Bit).Value = ac_stop.Checked
                cmd.Parameters.Add("@Public_ac", SqlDbType.Bit).Value = True
                cmd.Parameters.Add("@showintelphon", SqlDbType.Bit).Value = False
                cmd.Parameters.Add("@wakel_sh_mobile", SqlDbType.NVarChar).Value = ""
                cmd.Parameters.Add("@masool_mobile", SqlDbType.NVarChar).Value = ""
                cmd.Parameters.Add("@sms_mobile", SqlDbType.NVarChar).Value = sms_mobile.Text
                cmd.Parameters.Add("@iid", SqlDbType.NVarChar).Value = ""
                ' tot joins the code and the name, so code 3008 with name Store gives
                ' "3008:Store". The edit branch rebuilds it, so a renamed account keeps it in
                ' step.
                cmd.Parameters.Add("@tot", SqlDbType.NVarChar).Value = ac_code.Text & ":" & ac_name.Text
                cmd.Parameters.Add("@ParAcc", SqlDbType.NVarChar).Value = dad
                cmd.Parameters.Add("@ParDes", SqlDbType.NVarChar).Value = dads
                ' These flags, levels and type values are fixed for every account made here; only
                ' the fields on the card vary.
                cmd.Parameters.Add("@Final", SqlDbType.Int).Value = 1
                ' acount_in lists only Acctype 2, AccLevel 5 for the invoice and voucher screens.
                cmd.Parameters.Add("@AccLevel", SqlDbType.Int).Value = 5
                cmd.Parameters.Add("@Recordable", SqlDbType.Bit).Value = True
                cmd.Parameters.Add("@printable", SqlDbType.Bit).Value = True
                cmd.Parameters.Add("@Acctype", SqlDbType.Int).Value = 2
                cmd.Parameters.Add("@TabAccID", SqlDbType.Int).Value = 1
                cmd.Parameters.Add("@Notes", SqlDbType.NVarChar).Value = ""
                cmd.Parameters.Add("@pic", SqlDbType.Int).Value = 1
                cmd.Parameters.Add("@tak", SqlDbType.Bit).Value = False
                cmd.Parameters.Add("@tax", SqlDbType.Bit).Value = False
                cmd.Parameters.Add("@place", SqlDbType.NVarChar).Value = ""
                cmd.Parameters.Add("@tax_nom", SqlDbType.NVarChar).Value = tax_nom.Text
                cmd.Parameters.Add("@Branch_Id", SqlDbType.Int).Value = c_Branch_Id
                cmd.Parameters.Add("@CustomerID", SqlDbType.NVarChar).Value = CustomerID.Text
                Conn.Open()
                Dim n As Integer = cmd.ExecuteNonQuery()
                Conn.Close()
                ' Only when the row was written is the opening balance saved to sub_acounts, the
                ' audit line written and the dialog closed with OK; otherwise the card stays open.
                If n > 0 Then
                    save_eft()
                    cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "إضافة حساب", "حفظ جديد", ac_code.Text, ac_name.Text)
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    Me.DialogResult = DialogResult.OK
                    Me.Close()
                End If
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            Try
                ' The edit leaves ac_kind and ac_code unchanged, so tot is rebuilt from the code
                ' already shown. The balances are written both here and, through save_eft, to the
                ' branch-year row.
                Dim cmd As New SqlCommand("UPDATE acounts SET ac_name=@ac_name,ac_grop=@ac_grop,ac_mobil=@ac_mobil,sms_mobile=@sms_mobile,ac_adress=@ac_adress,tax_nom=@tax_nom,CustomerID=@CustomerID,ac_memo=@ac_memo,ac_stop=@ac_stop,ac_maden=@ac_maden,ac_dayen=@ac_dayen,ac_r_date=@ac_r_date,tot=@tot WHERE id_nom=@id_nom", Conn)
                cmd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name.Text
                cmd.Parameters.Add("@ac_grop", SqlDbType.NVarChar).Value = ac_grop.Text
                cmd.Parameters.Add("@ac_mobil", SqlDbType.NVarChar).Value = ac_mobil.Text
                cmd.Parameters.Add("@sms_mobile", SqlDbType.NVarChar).Value = sms_mobile.Text
                cmd.Parameters.Add("@ac_adress", SqlDbType.NVarChar).Value = ac_adress.Text
                cmd.Parameters.Add("@tax_nom", SqlDbType.NVarChar).Value = tax_nom.Text
                cmd.Parameters.Add("@CustomerID", SqlDbType.NVarChar).Value = CustomerID.Text
                cmd.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ac_memo.Text
                cmd.Parameters.Add("@ac_stop", SqlDbType.Bit).Value = ac_stop.Checked
                cmd.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = CDec(ac_maden.Text)
                cmd.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = CDec(ac_dayen.Text)
                cmd.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = CDate(ac_r_date.Text)
                cmd.Parameters.Add("@tot", SqlDbType.NVarChar).Value = ac_code.Text & ":" & ac_name.Text
                cmd.Parameters.Add("@id_nom", SqlDbType.Int).Value = Val(oto.Text)
                Conn.Open()
                Dim n As Integer = cmd.ExecuteNonQuery()
                Conn.Close()
                ' n is 0 when no row has this id_nom, and the card then stays open with no
                ' message.
                If n > 0 Then
                    save_eft()
                    cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "تعديل حساب", "حفظ تعديل", ac_code.Text, ac_name.Text)
                    msgbox_save2n("تم التعديل بنجاح  ")
                    Me.DialogResult = DialogResult.OK
                    Me.Close()
                End If
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
                Conn.Close()
            End Try
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>A new account takes the next code of the kind chosen.</summary>
    Private Sub ac_kind_EditValueChanged(sender As Object, e As EventArgs) Handles ac_kind.EditValueChanged
        ' Only a new card is renumbered, so the stored code of an edited account does not change
        ' when t_Open_acounts sets its kind.
        If hala.Text = "new" Then maxid_acounts()
    End Sub

    ''' <summary>
    ''' acount_in reuses the default instance: on show the kind can be changed only for a new
    ''' account; on hide the fields are cleared so the next caller starts from an empty card.
    ''' </summary>
    Private Sub acounts_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            ' The kind is locked on edit because ac_code, which is numbered per kind and ties the
            ' account to sub_acounts, is not rewritten by the update.
            ac_kind.Enabled = (hala.Text = "new")
            ac_name.Focus()
        Else
            ' ac_kind is not in this list, so a reused card keeps the last kind. hala goes back to
            ' "new", so a caller opening an edit must set hala and oto again before showing the
            ' card.
            For Each t As TextBox In New TextBox() {ac_code, ac_name, ac_grop, ac_mobil, sms_mobile, ac_adress, tax_nom, CustomerID, ac_memo, ac_r_date, oto, frm_in}
                t.Text = ""
            Next
            ac_maden.Text = 0
            ac_dayen.Text = 0
            ac_maden.Enabled = True
            ac_dayen.Enabled = True
            ac_stop.Checked = False
            hala.Text = "new"
        End If
    End Sub
End Class
