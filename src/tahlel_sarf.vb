Imports System.Data.SqlClient

''' <summary>
''' Analysis of expenses (تحليل المصروفات): the payment vouchers of the range totalled per
''' beneficiary account (ListView1) and per expense kind s_kind (ListView2), or for the one
''' account in ac_code0/ac_name0 (written by acount_in with frms "tahlel_sarf").
''' </summary>
Public Class tahlel_sarf

    Private Sub reng_SelectedIndexChanged(sender As Object, e As EventArgs) Handles reng.SelectedIndexChanged
        ' set_range writes the chosen range into date_from and date_to, the only fields that
        ' totals reads.
        all_boxes.set_range(reng.Text, date_from, date_to)
    End Sub

    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        date_from.Text = DTP1.Value.Date
    End Sub

    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        date_to.Text = DTP2.Value.Date
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' frms makes acount_in write the picked account into ac_code0 and ac_name0, which limits
        ' both groupings to that account.
        acount_in.frms.Text = "tahlel_sarf"
        acount_in.s2.Text = ""
        acount_in.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Clearing both fields removes the account filter from the next totals call.
        ac_code0.Text = ""
        ac_name0.Text = ""
    End Sub

    ' The totals of the range grouped by the given columns.
    Private Function totals(ByVal cols As String) As DataTable
        ' cols is pasted into SELECT, GROUP BY and ORDER BY alike, so it must be a comma list of
        ' sarf column names. Every call applies the same date, branch, year and account filters.
        ' Callers must check the dates first, because CDate below throws on text that isn't a
        ' date.
        Dim sql As String = "SELECT " & cols & ", count(oto) as coo, sum(amount) as tot FROM sarf WHERE s_date>=@d1 and s_date<=@d2 and branch_id=@branch_id"
        If General_u_fasl Then sql &= " and yr=@yr"
        If ac_code0.Text <> "" Then sql &= " and ac_code=@ac_code"
        sql &= " GROUP BY " & cols & " ORDER BY " & cols
        Dim da As New SqlDataAdapter(sql, Conn)
        da.SelectCommand.Parameters.Add("@d1", SqlDbType.DateTime).Value = CDate(date_from.Text).Date
        da.SelectCommand.Parameters.Add("@d2", SqlDbType.DateTime).Value = CDate(date_to.Text).Date
        da.SelectCommand.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
        da.SelectCommand.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
        ' @ac_code and @yr are added on every call, whether or not the filters above put them in
        ' the text.
        da.SelectCommand.Parameters.AddWithValue("@ac_code", ac_code0.Text)
        Dim dt As New DataTable
        da.Fill(dt)
        Return dt
    End Function

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Not IsDate(date_from.Text) Or Not IsDate(date_to.Text) Then
            msgbox_f0("يجب وضع تاريخ مناسب")
            Exit Sub
        End If
        Try
            ' First grouping: one row per beneficiary account, numbered from 1 in the first
            ' column.
            Dim dt As DataTable = totals("ac_code, ac_name")
            ListView1.Items.Clear()
            Dim total As Decimal = 0
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim r As DataRow = dt.Rows(i)
                ListView1.Items.Add(New ListViewItem(New String() {CStr(i + 1), r("ac_code").ToString, r("ac_name").ToString, r("coo").ToString, r("tot").ToString}))
                total += CDec(NZ(r("tot")))
            Next
            ' total0 is summed from the account grouping only. Both groupings cover the same
            ' filtered rows, so the s_kind totals in ListView2 add up to the same figure.
            total0.Text = total

            ' Second query over the same rows, regrouped by expense kind. ListView2 gets no total
            ' of its own.
            Dim dt2 As DataTable = totals("s_kind")
            ListView2.Items.Clear()
            For i As Integer = 0 To dt2.Rows.Count - 1
                Dim r As DataRow = dt2.Rows(i)
                ListView2.Items.Add(New ListViewItem(New String() {CStr(i + 1), r("s_kind").ToString, r("coo").ToString, r("tot").ToString}))
            Next
        Catch ex As Exception
            ' Closes the shared connection so that later Open calls elsewhere don't fail on one
            ' left open.
            Conn.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

End Class
