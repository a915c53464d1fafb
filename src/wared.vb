' Lists the notes for the record whose key is in id_ky0, limited to rows whose tbl_kind is
' 'wared'. Users add a note through the w_note dialog, after which the list is reloaded. Each load
' opens Conn and closes it in Finally.
Imports System.Data.SqlClient


Public Class wared
    Private Sub wared_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton4_Click_1(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        fill_sub_not()
    End Sub
    Sub fill_sub_not()
        Dim sqlCmd1 As SqlCommand
        Dim da1 As SqlDataAdapter
        Dim ds1 As DataSet
        ' Clearing first makes every reload replace the list instead of appending duplicate rows.
        ListView2.Items.Clear()
        Conn.Open()
        Try
            Dim Sql1 As String = String.Empty
            Dim Itmex As ListViewItem
            Sql1 = "SELECT * from notes where id_ky = @id_ky and tbl_kind='wared'"
            sqlCmd1 = New SqlCommand(Sql1, Conn)
            sqlCmd1.Parameters.AddWithValue("@id_ky", id_ky0.Text)
            da1 = New SqlDataAdapter(sqlCmd1)
            ds1 = New DataSet
            da1.Fill(ds1, "Table")
            Dim n As Integer = 0
            For n = 0 To ds1.Tables(0).Rows.Count - 1
                Dim items(10) As String
                ' Fills the ListView columns in order: n_oto, id_ky, n_datetime, nots, emplo_name.
                items(0) = ds1.Tables(0).Rows(n)("n_oto").ToString
                items(1) = ds1.Tables(0).Rows(n)("id_ky").ToString
                items(2) = ds1.Tables(0).Rows(n)("n_datetime").ToString
                items(3) = ds1.Tables(0).Rows(n)("nots").ToString
                items(4) = ds1.Tables(0).Rows(n)("emplo_name").ToString
                Itmex = New ListViewItem(items)
                ListView2.Items.Add(Itmex)
            Next
        Finally
            Conn.Close()
        End Try
    End Sub


    Private Sub BtnNote_Click(sender As Object, e As EventArgs) Handles BtnNote.Click
        Dim f As New w_note
        f.id_ky.Text = id_ky0.Text
        ' The dialog gets this record's key and tbl_kind 'wared', matching the filter in
        ' fill_sub_not, so the saved note shows after reload.
        f.tbl_kind.Text = "wared"
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.n_datetime.Text = Date.Now
        ' The list is requeried only when the dialog returns OK.
        If f.ShowDialog() = DialogResult.OK Then
            fill_sub_not()
        End If
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

End Class
