' Lets the user choose, for each document kind, which template in table inv_kind is the default.
' Picking a kind in list1 fills list2 with that kind's template names and selects the stored
' default. Picking a template in list2 saves it as the default through update_s, then shows its
' picture and description. Button1 closes the form and reloads five defaults into GlobalVariables.
' All queries share Conn, and each one opens and closes it.
Imports System.Data
Imports System.Data.SqlClient


Public Class inv_kind_f


    Sub update_s()
        Try
            Dim cmd As New SqlCommand
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "UPDATE inv_kind SET defult=@defult WHERE kind=@kind"
            cmd.Parameters.AddWithValue("@defult", list2.SelectedItems(0).Text)
            cmd.Parameters.AddWithValue("@kind", Convert.ToString(list1.SelectedItem))
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
            ' inv_kind is the sales-invoice template; other kinds are reloaded by Button1.
            If Convert.ToString(list1.SelectedItem) = "فاتورة مبيعات" Then GlobalVariables.inv_kind = list2.SelectedItems(0).Text

        Catch ex As Exception
            ' With no row selected in list2, reading SelectedItems(0) throws, so nothing is saved
            ' and the connection is just closed.
            Conn.Close()
        End Try
    End Sub
    Private Sub list1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list1.SelectedIndexChanged

        ' Any failing step, such as a lookup, is skipped and the handler carries on with the next
        ' line.
        On Error Resume Next
        Text1.Text = DLookup("oto", "inv_kind", "kind='" & list1.SelectedItem & "'")
        list2.Items.Clear()
        Conn.Open()
        Dim sqlstring As String = String.Empty
        sqlstring = "SELECT k_name  from inv_kind where kind=@kind"
        Dim command As New SqlCommand(sqlstring, Conn)
        command.Parameters.AddWithValue("@kind", Convert.ToString(list1.SelectedItem))
        Dim adapter As New SqlDataAdapter(command)
        Dim dataSet As New DataSet()

        adapter.Fill(dataSet, "Table")
        Dim i As Integer = 0
        For i = 0 To dataSet.Tables(0).Rows.Count - 1
            Dim arr(1) As String
            arr(0) = dataSet.Tables(0).Rows(i).Item(0).ToString
            arr(1) = dataSet.Tables(0).Rows(i).Item(1).ToString()

            Dim item As New ListViewItem(arr)
            list2.Items.Add(item)
        Next
        Conn.Close()
        Dim b As Integer = 0
        For b = 0 To list2.Items.Count - 1
            ' Selecting the matching row fires list2_SelectedIndexChanged, which writes the same
            ' default back through update_s.
            If list2.Items(b).Text = DLookup("defult", "inv_kind", "kind='" & list1.SelectedItem & "'") Then
                list2.Focus()
                list2.Items(b).Checked = True
                list2.Items(b).Selected = True

            End If
        Next


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
        GlobalVariables.inv_kind = DLookup("defult", "inv_kind", "kind='فاتورة مبيعات'")
        GlobalVariables.ard_kind = DLookup("defult", "inv_kind", "kind='عرض أسعار'")
        GlobalVariables.re_sale_kind = DLookup("defult", "inv_kind", "kind='مردودات مبيعات'")
        GlobalVariables.purch_kind = DLookup("defult", "inv_kind", "kind='مشتريات'")
        GlobalVariables.re_purch_kind = DLookup("defult", "inv_kind", "kind='مردودات مشتريات'")
    End Sub

    Private Sub list2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list2.SelectedIndexChanged
        ' Runs before On Error Resume Next, so update_s relies on its own Try block.
        update_s()
        On Error Resume Next
        ' Text2 receives the oto key of the chosen template, which the image lookup below uses.
        Text2.Text = DLookup("oto", "inv_kind", "kind='" & list1.SelectedItem & "' and k_name='" & list2.SelectedItems(0).Text & "'")

        ' The old image is disposed before loading the next one, because Image.FromFile keeps its
        ' file locked until the image is disposed.
        Dim oldImg As Image = Pic1.Image
        Pic1.Image = Nothing
        If oldImg IsNot Nothing Then oldImg.Dispose()
        Pic1.Image = Image.FromFile(Application.StartupPath & "\inv_kind_imag\" & DLookup("img_name", "inv_kind", "oto='" & Text2.Text & "'"))
        descr.Text = DLookup("descr", "inv_kind", "kind='" & list1.SelectedItem & "' and k_name='" & list2.SelectedItems(0).Text & "'")
    End Sub



End Class
