''' <summary>
''' Lists the doff rows whose f_id_ky matches the form's f_id_ky box, ordered by s_date, in
''' ListView1, sums their amount0 into madfo and sets bak to fs_baki minus that sum. Selecting a row
''' copies its oto and id_ky into oto00 and id_ky0. Double-clicking builds the kabd and sub_kabd
''' queries from those two boxes and opens kabd with most of its controls disabled.
''' </summary>
Public Class doff
    Private Sub doff_Load(ByVal s As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Public Sub t_Open_doff()
        ListView1.Items.Clear()
        Dim i As Integer
        Dim str As String = ""
        str = "SELECT * from doff "
        str &= " where f_id_ky = @f_id_ky"
        str &= " ORDER BY s_date "
        Dim dbCommand As New SqlClient.SqlCommand(str, Conn)
        dbCommand.Parameters.AddWithValue("@f_id_ky", f_id_ky.Text)
        Dim dbAdapter As New SqlClient.SqlDataAdapter(dbCommand)
        Dim ds As New DataSet
        dbAdapter.Fill(ds, "Table")
        ' Resetting madfo restarts the running total on each reload; with no rows it stays 0, so
        ' bak equals fs_baki.
        madfo.Text = 0
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' The positions here set the ListView column order that SelectedIndexChanged relies
            ' on: oto at 1, id_ky at 8.
            Dim code(8) As String
            code(0) = CStr(i + 1)
            code(1) = ds.Tables(0).Rows(i).Item("oto").ToString
            code(2) = ds.Tables(0).Rows(i).Item("s_code").ToString
            code(3) = ds.Tables(0).Rows(i).Item("ref").ToString
            code(4) = CStr(CDate(ds.Tables(0).Rows(i).Item("s_date").ToString))
            code(5) = ds.Tables(0).Rows(i).Item("amount0").ToString
            code(7) = ds.Tables(0).Rows(i).Item("memo").ToString
            code(6) = ds.Tables(0).Rows(i).Item("box_name").ToString
            code(8) = ds.Tables(0).Rows(i).Item("id_ky").ToString
            ' For example, amounts 100 and 50.5 give madfo 150.5, and with fs_baki 200, bak
            ' becomes 49.5.
            madfo.Text = CDbl(madfo.Text) + CDbl(code(5))
            Dim LvI As New ListViewItem(code)
            ListView1.Items.Add(LvI)
        Next

        bak.Text = CDbl(fs_baki.Text) - CDbl(madfo.Text)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.DoubleClick
        kabd.hala.Text = "view"
        kabd.hala2.Text = "عرض"
        ' Doubling single quotes keeps each value inside its SQL string literal.
        SQLstr_kabd = "SELECT * FROM kabd WHERE oto='" & oto00.Text.Replace("'", "''") & "'"
        SQLsub_kabd = "SELECT * FROM sub_kabd WHERE k_id_ky='" & id_ky0.Text.Replace("'", "''") & "'"
        kabd.t_Open_kabd()
        kabd.Button6.Enabled = False
        kabd.s_date.Enabled = False
        kabd.s_time.Enabled = False
        kabd.Button2.Enabled = True
        kabd.s_code.Enabled = False
        kabd.Button5.Enabled = False
        kabd.fs_code_0.Enabled = False
        kabd.Button3.Enabled = False
        kabd.dg.Enabled = False
        If kabd.Visible Then kabd.BringToFront() Else kabd.ShowDialog()
    End Sub
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        If ListView1.SelectedItems.Count > 0 Then
            ' SubItem indexes 1 and 8 match the code array positions filled in t_Open_doff.
            oto00.Text = ListView1.SelectedItems(0).SubItems(1).Text
            id_ky0.Text = ListView1.SelectedItems(0).SubItems(8).Text
        End If
    End Sub

End Class
