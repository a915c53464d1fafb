Imports System.Data.SqlClient

''' <summary>
''' Analysis of receipts (تحليل المقبوضات): the receipt vouchers of the range totalled per paying
''' account, or for the one account in ac_code0/ac_name0 (written by acount_in with frms
''' "tahlel_kabd").
''' </summary>
Public Class tahlel_kabd

    Private Sub reng_SelectedIndexChanged(sender As Object, e As EventArgs) Handles reng.SelectedIndexChanged
        ' set_range fills date_from and date_to from the range chosen in reng. Button9 reads only
        ' those two text boxes, so the range list and the date pickers both feed the same fields.
        all_boxes.set_range(reng.Text, date_from, date_to)
    End Sub

    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        date_from.Text = DTP1.Value.Date
    End Sub

    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        date_to.Text = DTP2.Value.Date
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' frms tells acount_in which form to write the picked account into. Here it fills ac_code0
        ' and ac_name0, which narrow Button9's query to that one account. s2 is cleared before the
        ' dialog opens.
        acount_in.frms.Text = "tahlel_kabd"
        acount_in.s2.Text = ""
        acount_in.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' With ac_code0 empty, Button9 drops the ac_code filter and lists every paying account.
        ac_code0.Text = ""
        ac_name0.Text = ""
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Not IsDate(date_from.Text) Or Not IsDate(date_to.Text) Then
            msgbox_f0("يجب وضع تاريخ مناسب")
            Exit Sub
        End If
        Try
            ' Gives one row per account: coo counts the vouchers and tot sums amount0 over the
            ' inclusive range. The year and account filters are appended only when they apply, but
            ' @yr and @ac_code are added below either way.
            Dim sql As String = "SELECT ac_code, ac_name, count(oto) as coo, sum(amount0) as tot FROM kabd WHERE s_date>=@d1 and s_date<=@d2 and branch_id=@branch_id"
            If General_u_fasl Then sql &= " and yr=@yr"
            If ac_code0.Text <> "" Then sql &= " and ac_code=@ac_code"
            sql &= " GROUP BY ac_code, ac_name ORDER BY ac_code"
            Dim da As New SqlDataAdapter(sql, Conn)
            da.SelectCommand.Parameters.Add("@d1", SqlDbType.DateTime).Value = CDate(date_from.Text).Date
            da.SelectCommand.Parameters.Add("@d2", SqlDbType.DateTime).Value = CDate(date_to.Text).Date
            da.SelectCommand.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
            da.SelectCommand.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
            da.SelectCommand.Parameters.AddWithValue("@ac_code", ac_code0.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            ListView1.Items.Clear()
            Dim total As Decimal = 0
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim r As DataRow = dt.Rows(i)
                ListView1.Items.Add(New ListViewItem(New String() {CStr(i + 1), r("ac_code").ToString, r("ac_name").ToString, r("coo").ToString, r("tot").ToString}))
                ' NZ turns a null sum into zero before CDec. For example, rows totalling 150 and
                ' 50 make total0 show 200.
                total += CDec(NZ(r("tot")))
            Next
            total0.Text = total
        Catch ex As Exception
            ' Closes the shared connection so that later Open calls on Conn don't throw on one
            ' left open.
            Conn.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

End Class
