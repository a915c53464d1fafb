Imports System.Data.SqlClient
''' <summary>
''' Finds an account of the kind in kin ("box" is a cash box, otherwise kin is the ac_kind itself)
''' by name, and hands the chosen code and name back to the caller: ad_box2 sets kin to "box"
''' after Show, so the list is filled when kin changes.
''' </summary>
Public Class acount_search

    Sub fill_acounts()
        ListView1.Items.Clear()
        Dim kind As String = If(kin.Text = "box", "صندوق", kin.Text)
        Try
            Dim cmd As New SqlCommand("SELECT ac_code,ac_name FROM acounts WHERE ac_kind=@ac_kind and ac_name like '%' + @ac_name + '%' ORDER BY ac_code", Conn)
            cmd.Parameters.Add("@ac_kind", SqlDbType.NVarChar).Value = kind
            cmd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = s1.Text
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds, "acounts")
            For Each r As DataRow In ds.Tables(0).Rows
                ListView1.Items.Add(New ListViewItem(New String() {r("ac_code").ToString, r("ac_name").ToString}))
            Next
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub kin_TextChanged(sender As Object, e As EventArgs) Handles kin.TextChanged
        fill_acounts()
    End Sub

    Private Sub s1_TextChanged(sender As Object, e As EventArgs) Handles s1.TextChanged
        fill_acounts()
    End Sub

    ''' <summary>Writes the chosen account into the caller named by kin, then closes.</summary>
    Sub in_ac()
        If ListView1.SelectedItems.Count = 0 Then
            msgbox_f0("يرجى اختيار حساب")
            Exit Sub
        End If
        If kin.Text = "box" Then
            ad_box2.ac_code.Text = ListView1.SelectedItems(0).SubItems(0).Text
            ad_box2.box_name.Text = ListView1.SelectedItems(0).SubItems(1).Text
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        in_ac()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        in_ac()
    End Sub

    Private Sub ListView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ListView1.KeyPress
        If e.KeyChar = ChrW(13) Then in_ac()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
