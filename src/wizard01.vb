' Runs a year-end closing wizard against SQL Server for the current branch. On load it lists the
' server's databases for an optional backup and derives the closing year, the next year and the
' boundary dates from today's date. While the user moves through the wizard pages, it counts
' outstanding records and blocks Next until none remain or a skip box is ticked. Finish runs the
' ticked closing steps in a fixed order. Those steps carry stock balances and net account balances
' into the new year and open or close user access per year, each through the shared Conn
' connection.
Imports System.ComponentModel
Imports System.Data.SqlClient
Public Class wizard01
    Private Sub WizardControl1_CancelClick(sender As Object, e As CancelEventArgs) Handles WizardControl1.CancelClick
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Set on load to the same connection object as the shared Conn, so opening or closing either
    ''' one affects the other.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Private Sub wizard01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must come before load_db_method, which opens con and would fail on a Nothing reference.
        con = Conn
        load_db_method()
        ' Pre-fills the backup folder from GeneralProps. The folder and the database chosen in
        ' ComboBox1 together make the path used by Button1_Click.
        Me.math.Text = DLookup2("General_bak", "GeneralProps")
        Me.ComboBox1.Text = My.Settings.db
        ' Only months 11 and 12 count as the end of the current year. In month 11 of year Y the
        ' closing year is Y, while in month 3 of year Y it is Y-1.
        If DateAndTime.Month(Date.Today) > 10 Then

            Me.p_year.Text = Year(Date.Today)
        Else
            Me.p_year.Text = Year(Date.Today) - 1
        End If
        ' The new year is always the closing year plus one. Both date fields below are built from
        ' these two values, and later steps read them as the dates of the new opening balances.
        Me.n_year.Text = Val(Me.p_year.Text) + 1
        ' The string is built day-first, so CDate relies on the current culture reading day before
        ' month.
        Me.date_1.Text = CDate("31/12/" + Me.p_year.Text)
        Me.date_2.Text = CDate("01/01/" + Me.n_year.Text)

    End Sub
    ''' <summary>
    ''' Fills ComboBox1 with every database name on the server that con points to. The connection is
    ''' opened and closed around the read so it is left closed for later callers.
    ''' </summary>
    Public Sub load_db_method()
        con.Open()
        ComboBox1.Items.Clear()
        Using command As New SqlCommand("SELECT name from sys.databases", con)
            Using dr As IDataReader = command.ExecuteReader()
                While dr.Read()
                    ComboBox1.Items.Add(dr(0).ToString())
                End While
            End Using
        End Using
        con.Close()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Hour, minute and second are not zero-padded, so 14:03:09 gives "14_3_9".
            Dim n_H As String = Date.Now().Hour.ToString() + "_" + Date.Now().Minute.ToString() + "_" + Date.Now().Second.ToString
            Dim d As String = Date.Now().Day.ToString()
            Dim m As String = Date.Now().Month.ToString()
            Dim y As String = Date.Now().Year.ToString
            ' With day 5 and month 7 this gives "5-7-<year>-14_3_9". The timestamp makes each
            ' backup file name unique down to the second.
            Dim [cdate] As String = d + "-" + m + "-" + y + "-" + n_H

            ' The database name and the target path are passed as parameters to BACKUP DATABASE.
            ' The path is resolved on the SQL Server machine, not on the client.
            cmd = New SqlCommand("backup database @db to disk=@path", con)
            cmd.Parameters.AddWithValue("@db", Me.ComboBox1.Text.Trim)
            cmd.Parameters.AddWithValue("@path", math.Text.Trim + "\" + Me.ComboBox1.Text.Trim + "_" + [cdate] + ".bak")
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Label2.Text = "تم إنشاء النسخة الإحتياطية بنجاح" + Chr(13) + Chr(10) + "تم وضع النسخة في المسار " + math.Text.Trim + "\" + Me.ComboBox1.Text.Trim + "_" + [cdate] + ".bak"
            ' Disabled after a successful backup so the same wizard run doesn't create a second
            ' file.
            Button1.Enabled = False
        Catch ex As Exception
            ' Any exception, not only a bad path, ends up with this one message. Closing con
            ' afterwards keeps the next Open from failing on a connection that is already open.
            MsgBox("المسار الذي تم تحديده للنسخ الاحتياطي غير متوفر أو للقراءة فقط")
            con.Close()
        End Try
    End Sub

    Private Sub WizardControl1_NextClick(sender As Object, e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles WizardControl1.NextClick
        ' Leaving page 3 checks what page 4 allows. If tasref still has rows marked 'no' for the
        ' closing year and branch, Next on page 4 is blocked.
        If WizardControl1.SelectedPage.Name = "WizardPage3" Then
            coo2.Text = Dcount_conn("oto", "tasref", "yr ='" + sql_literal(Me.p_year.Text) + "' and branch_id ='" & c_Branch_Id & "' and tas_des ='no'  ")
            ' Val of a non-numeric count gives 0, which leads to the allowing branch.
            If Val(coo2.Text) > 0 Then
                Me.WizardPage4.AllowNext = False

            ElseIf (Val(coo2.Text) < 1) Then
                Me.WizardPage4.AllowNext = True

            End If

        End If
        ' Leaving page 4 works the same way for page 2. Unlocked and unassigned sand_gor01 rows
        ' for the closing year and branch block Next there.
        If WizardControl1.SelectedPage.Name = "WizardPage4" Then
            coo.Text = Dcount_conn("snd_kind", "sand_gor01", "yr ='" + sql_literal(Me.p_year.Text) + "' and branch_id ='" & c_Branch_Id & "' and lok ='False' and gor_id = '0' and gor_id_ky = '' ")
            If Val(coo.Text) > 0 Then
                Me.WizardPage2.AllowNext = False

            ElseIf (Val(coo.Text) < 1) Then
                Me.WizardPage2.AllowNext = True

            End If

        End If


    End Sub

    ''' <summary>
    ''' Keeps the derived year and dates in step when the user edits the closing year by hand.
    ''' </summary>
    Private Sub p_year_Leave(sender As Object, e As EventArgs) Handles p_year.Leave
        Try
            Me.n_year.Text = Val(Me.p_year.Text) + 1
            Me.date_1.Text = CDate("31/12/" + Me.p_year.Text)
            ' For input "abc", Val gives 0, so the new year becomes 1 before CDate("31/12/abc")
            ' throws. The exception is swallowed, so the date fields keep their previous values
            ' while the new year does not.
            Me.date_2.Text = CDate("01/01/" + Me.n_year.Text)
        Catch ex As InvalidCastException
        End Try
    End Sub

    Private Sub skip1_CheckedChanged(sender As Object, e As EventArgs) Handles skip1.CheckedChanged
        If skip1.Checked = True Then
            ' Ticking the box overrides the block set in NextClick. Unticking it does not re-block
            ' the page.
            Me.WizardPage4.AllowNext = True
        End If

    End Sub

    Private Sub skip2_CheckedChanged(sender As Object, e As EventArgs) Handles skip2.CheckedChanged
        If skip2.Checked = True Then
            Me.WizardPage2.AllowNext = True
        End If

    End Sub
    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal; "a'b" becomes
    ''' "a''b". Each string-built filter below passes its values through this.
    ''' </summary>
    Private Function sql_literal(ByVal value As String) As String
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Carries every stock row for the closing year and branch from f_in_2 into kinds_frist_r as an
    ''' opening balance for the new year. All source rows are loaded into a DataSet first and the
    ''' connection is closed before the inserts start.
    ''' </summary>
    Sub stor_end()

        Try
            Conn.Open()

            Dim strf As String = String.Empty
            strf = "SELECT * from f_in_2 "
            strf = strf + " where yr =@p_yr"
            strf = strf + " and branch_id =@p_branch"
            Dim cmdf As New SqlClient.SqlCommand(strf, Conn)
            cmdf.Parameters.AddWithValue("@p_yr", Me.p_year.Text)
            cmdf.Parameters.AddWithValue("@p_branch", CStr(c_Branch_Id))
            Dim daf As New SqlClient.SqlDataAdapter(cmdf)

            Dim dsf As New DataSet
            dsf.Clear()
            daf.Fill(dsf, "Table1")
            Conn.Close()

            For c As Integer = 0 To dsf.Tables(0).Rows.Count - 1

                ' Each insert opens and closes Conn on its own, with no transaction. If a row
                ' fails, the rows inserted before it stay and the rest of the loop is skipped.
                Dim Addx As String = "INSERT INTO kinds_frist_r (k_code,k_unit_nom,k_unit_name,stor_id,stor_name,raseed_f,raseed_date,first_count,gor_id,gor_id_ky,lok,des,raseed_time,yr,branch_id,les_count)values (@k_code,@k_unit_nom,@k_unit_name,@stor_id,@stor_name,@raseed_f,@raseed_date,@first_count,@gor_id,@gor_id_ky,@lok,@des,@raseed_time,@yr,@branch_id,@les_count)"
                Dim cmddx As New SqlClient.SqlCommand(Addx, Conn)
                Conn.Open()
                cmddx.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = dsf.Tables(0).Rows(c).Item("k_code").ToString()
                cmddx.Parameters.Add("@k_unit_nom", SqlDbType.NVarChar).Value = dsf.Tables(0).Rows(c).Item("k_unit_nom").ToString()
                cmddx.Parameters.Add("@k_unit_name", SqlDbType.NVarChar).Value = dsf.Tables(0).Rows(c).Item("k_unit_name").ToString()
                cmddx.Parameters.Add("@stor_id", SqlDbType.Int).Value = dsf.Tables(0).Rows(c).Item("stor_id").ToString()
                cmddx.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = dsf.Tables(0).Rows(c).Item("stor_name").ToString()
                cmddx.Parameters.Add("@raseed_f", SqlDbType.NVarChar).Value = "kinds"
                ' The opening balance is dated on the first day of the new year and recorded under
                ' n_year.
                cmddx.Parameters.Add("@raseed_date", SqlDbType.Date).Value = CDate(Me.date_2.Text)
                ' The closing quantity "raseed" becomes the new year's first_count.
                cmddx.Parameters.Add("@first_count", SqlDbType.Decimal).Value = dsf.Tables(0).Rows(c).Item("raseed").ToString()
                cmddx.Parameters.Add("@raseed_time", SqlDbType.Time).Value = Date.Now.TimeOfDay
                cmddx.Parameters.Add("@yr", SqlDbType.Int).Value = Me.n_year.Text
                cmddx.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
                cmddx.Parameters.Add("@gor_id", SqlDbType.Int).Value = "0"
                cmddx.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                cmddx.Parameters.Add("@lok", SqlDbType.Bit).Value = "False"
                cmddx.Parameters.Add("@des", SqlDbType.NVarChar).Value = ""
                ' Copies les_count from an existing kinds_frist_r row with the same store, code
                ' and unit number. The lookup filter does not include the year.
                cmddx.Parameters.Add("@les_count", SqlDbType.NVarChar).Value = NZ(Val(DLookup("les_count", "kinds_frist_r", "stor_id='" + sql_literal(dsf.Tables(0).Rows(c).Item("stor_id").ToString()) + "' and k_code='" + sql_literal(dsf.Tables(0).Rows(c).Item("k_code").ToString()) + "' and k_unit_nom='" + sql_literal(dsf.Tables(0).Rows(c).Item("k_unit_nom").ToString()) + "'")))
                cmddx.ExecuteNonQuery()
                Conn.Close()
            Next

        Catch ex As Exception

            msgbox_f0("حدث خطأ غير معروف أثناء ترصيد البضاعة والأصناف ")
            ' The full exception text is shown as well, after the general message.
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The ticked steps run in a fixed order: stock, the two account kinds, the cash-box kind,
    ''' adding the new year for users, then removing the closing year. Each step catches its own
    ''' errors, so a failed step does not stop the next one, and the form closes either way.
    ''' </summary>
    Private Sub WizardControl1_FinishClick(sender As System.Object, e As CancelEventArgs) Handles WizardControl1.FinishClick
        If t1.Checked = True Then stor_end()
        If t2.Checked = True Then am_mr_end()
        If t3.Checked = True Then box_end()
        If t4.Checked = True Then add_year()
        If t5.Checked = True Then dell_year()
        msgbox_f0("تم الإنتهاء من الإقفال يجب إغلاق البرنامج الآن  ")
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs dell_year on its own, outside the Finish sequence.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        dell_year()
    End Sub
    ''' <summary>
    ''' Gives every user in users a user_year row for the new year.
    ''' </summary>
    Sub add_year()
        Try
            Conn.Open()

            Dim strf As String = String.Empty
            strf = "SELECT * from users "
            Dim cmdf As New SqlClient.SqlCommand(strf, Conn)
            Dim daf As New SqlClient.SqlDataAdapter(cmdf)

            Dim dsf As New DataSet
            dsf.Clear()
            daf.Fill(dsf, "users")
            Conn.Close()

            For c As Integer = 0 To dsf.Tables(0).Rows.Count - 1

                Dim frist As String = "INSERT INTO user_year (User_ID,U_username,yr)values (@User_ID,@U_username,@yr)"
                Dim cmddx As New SqlClient.SqlCommand(frist, Conn)
                Conn.Open()

                cmddx.Parameters.Add("@User_ID", SqlDbType.Int).Value = dsf.Tables(0).Rows(c).Item("User_ID")
                cmddx.Parameters.Add("@U_username", SqlDbType.NVarChar).Value = dsf.Tables(0).Rows(c).Item("U_username").ToString()
                cmddx.Parameters.Add("@yr", SqlDbType.Int).Value = Me.n_year.Text

                cmddx.ExecuteNonQuery()
                Conn.Close()
            Next

        Catch ex As Exception

            msgbox_f0("واجه البرنامج مشكله عند فتح السنة الجديده للمستخدمين")
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the closing year's user_year row only for users whose u_level equals the given level
    ''' value. Users at other levels keep access to the closing year.
    ''' </summary>
    Sub dell_year()
        Try
            Conn.Open()

            Dim strf As String = String.Empty
            Dim dt As String
            strf = "SELECT * from users "
            Dim cmdf As New SqlClient.SqlCommand(strf, Conn)
            Dim daf As New SqlClient.SqlDataAdapter(cmdf)

            Dim dsf As New DataSet
            dsf.Clear()
            daf.Fill(dsf, "users")
            Conn.Close()

            For c As Integer = 0 To dsf.Tables(0).Rows.Count - 1

                If dsf.Tables(0).Rows(c).Item("u_level").ToString() = "مستخدم" Then
                    Dim da As SqlDataAdapter = New SqlDataAdapter(dt, Conn)
                    Dim cmdus As New SqlCommand
                    cmdus.Connection = Conn
                    cmdus.CommandType = CommandType.Text
                    cmdus.CommandText = "DELETE FROM user_year WHERE U_username=@U_username and yr=@yr"
                    cmdus.Parameters.AddWithValue("@U_username", dsf.Tables(0).Rows(c).Item("U_username").ToString())
                    ' Filters on p_year, the year being closed, while add_year inserts rows for
                    ' n_year.
                    cmdus.Parameters.AddWithValue("@yr", Me.p_year.Text)
                    Conn.Open()
                    cmdus.ExecuteNonQuery()
                    Conn.Close()
                End If

            Next

        Catch ex As Exception

            msgbox_f0("واجه البرنامج مشكله عند خطوة إغلاق السنوات السابقة للمستخدمين ")

            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs box_end on its own, outside the Finish sequence.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs)
        box_end()
    End Sub
    ''' <summary>
    ''' Carries the net balance of each account of the two listed account kinds into sub_acounts as
    ''' an opening entry for the new year.
    ''' </summary>
    Sub am_mr_end()

        Try
            Conn.Open()

            Dim strf As String = String.Empty
            strf = "SELECT * from all_hesabat_end_yr2 "
            strf = strf + " where "
            strf = strf + " yr =@p_yr"
            strf = strf + " and branch_id =@p_branch"
            ' AND binds tighter than OR, so the filter reads as (year and branch and first kind)
            ' OR (year and branch and second kind), and both kinds are restricted to the same year
            ' and branch.
            strf = strf + " and ac_kind ='عميل'"
            strf = strf + " or "
            strf = strf + " yr =@p_yr"
            strf = strf + " and branch_id =@p_branch"
            strf = strf + " and ac_kind ='مورد'"
            Dim cmdf As New SqlClient.SqlCommand(strf, Conn)
            cmdf.Parameters.AddWithValue("@p_yr", Me.p_year.Text)
            cmdf.Parameters.AddWithValue("@p_branch", CStr(c_Branch_Id))
            Dim daf As New SqlClient.SqlDataAdapter(cmdf)

            Dim dsf As New DataSet
            dsf.Clear()
            daf.Fill(dsf, "end_am")
            Conn.Close()

            For c As Integer = 0 To dsf.Tables(0).Rows.Count - 1

                Dim frist As String = "INSERT INTO sub_acounts (ac_code,ac_maden,ac_dayen,ac_r_date,yr,lok,branch_id,gor_id,gor_id_ky)values (@ac_code,@ac_maden,@ac_dayen,@ac_r_date,@yr,@lok,@branch_id,@gor_id,@gor_id_ky)"
                Dim cmddx As New SqlClient.SqlCommand(frist, Conn)
                Conn.Open()

                cmddx.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = dsf.Tables(0).Rows(c).Item("ac_code").ToString()
                Dim m_r As Decimal = 0
                Dim d_r As Decimal = 0
                ' The debit and credit totals are looked up again by account, year and branch
                ' rather than read from the loaded row.
                m_r = NZ(DLookup("ac_maden", "all_hesabat_end_yr2", "ac_code ='" + sql_literal(dsf.Tables(0).Rows(c).Item("ac_code").ToString()) + "' and yr= '" + sql_literal(Me.p_year.Text) + "' and branch_id ='" & c_Branch_Id & "'"))
                d_r = NZ(DLookup("ac_dayen", "all_hesabat_end_yr2", "ac_code ='" + sql_literal(dsf.Tables(0).Rows(c).Item("ac_code").ToString()) + "' and yr= '" + sql_literal(Me.p_year.Text) + "' and branch_id ='" & c_Branch_Id & "'"))

                ' The three tests exclude each other, so each insert gets exactly one pair of
                ' amount parameters. For debit 500 and credit 200, the new row has debit 300 and
                ' credit 0. Equal totals give 0 and 0.
                If m_r = d_r Then
                    cmddx.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = 0
                    cmddx.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = 0
                End If
                If m_r > d_r Then
                    cmddx.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = m_r - d_r
                    cmddx.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = 0

                End If
                If m_r < d_r Then
                    cmddx.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = 0
                    cmddx.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = d_r - m_r
                End If
                cmddx.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = CDate(Me.date_2.Text)
                cmddx.Parameters.Add("@yr", SqlDbType.Int).Value = Me.n_year.Text
                cmddx.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
                ' New entries are marked unassigned (gor_id 0, empty gor_id_ky) and unlocked.
                cmddx.Parameters.Add("@gor_id", SqlDbType.Int).Value = "0"
                cmddx.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                cmddx.Parameters.Add("@lok", SqlDbType.Bit).Value = "False"
                cmddx.ExecuteNonQuery()
                Conn.Close()
            Next

        Catch ex As Exception

            msgbox_f0("واجه البرنامج مشكله عند ترحيل العملاء والموردين")
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Works like am_mr_end, but for the single cash-box account kind. It inserts the net debit or
    ''' net credit into sub_acounts dated on the first day of the new year.
    ''' </summary>
    Sub box_end()
        Try
            Conn.Open()

            Dim strf As String = String.Empty
            strf = "SELECT * from all_hesabat_end_yr2 "
            strf = strf + " where "
            strf = strf + " yr =@p_yr"
            strf = strf + " and branch_id =@p_branch"
            strf = strf + " and ac_kind ='صندوق'"

            Dim cmdf As New SqlClient.SqlCommand(strf, Conn)
            cmdf.Parameters.AddWithValue("@p_yr", Me.p_year.Text)
            cmdf.Parameters.AddWithValue("@p_branch", CStr(c_Branch_Id))
            Dim daf As New SqlClient.SqlDataAdapter(cmdf)

            Dim dsf As New DataSet
            dsf.Clear()
            daf.Fill(dsf, "end_box")
            Conn.Close()

            For c As Integer = 0 To dsf.Tables(0).Rows.Count - 1

                Dim frist As String = "INSERT INTO sub_acounts (ac_code,ac_maden,ac_dayen,ac_r_date,yr,lok,branch_id,gor_id,gor_id_ky)values (@ac_code,@ac_maden,@ac_dayen,@ac_r_date,@yr,@lok,@branch_id,@gor_id,@gor_id_ky)"
                Dim cmddx As New SqlClient.SqlCommand(frist, Conn)
                Conn.Open()

                cmddx.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = dsf.Tables(0).Rows(c).Item("ac_code").ToString()
                Dim m_r As Decimal = 0
                Dim d_r As Decimal = 0
                m_r = NZ(DLookup("ac_maden", "all_hesabat_end_yr2", "ac_code ='" + sql_literal(dsf.Tables(0).Rows(c).Item("ac_code").ToString()) + "' and yr= '" + sql_literal(Me.p_year.Text) + "' and branch_id ='" & c_Branch_Id & "'"))
                d_r = NZ(DLookup("ac_dayen", "all_hesabat_end_yr2", "ac_code ='" + sql_literal(dsf.Tables(0).Rows(c).Item("ac_code").ToString()) + "' and yr= '" + sql_literal(Me.p_year.Text) + "' and branch_id ='" & c_Branch_Id & "'"))

                ' As in am_mr_end, only one of the three branches runs. Debit 150 and credit 400
                ' give debit 0 and credit 250.
                If m_r = d_r Then
                    cmddx.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = 0
                    cmddx.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = 0
                End If
                If m_r > d_r Then
                    cmddx.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = Val(m_r - d_r)
                    cmddx.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = 0

                End If
                If m_r < d_r Then
                    cmddx.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = 0
                    cmddx.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = d_r - m_r
                End If
                cmddx.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = CDate(Me.date_2.Text)
                cmddx.Parameters.Add("@yr", SqlDbType.Int).Value = Me.n_year.Text
                cmddx.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
                cmddx.Parameters.Add("@gor_id", SqlDbType.Int).Value = "0"
                cmddx.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                cmddx.Parameters.Add("@lok", SqlDbType.Bit).Value = "False"

                cmddx.ExecuteNonQuery()
                Conn.Close()
            Next

        Catch ex As Exception
            msgbox_f0("واجه البرنامج مشكله عند ترحيل الصناديق")

            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub


End Class
