Imports System.Data.SqlClient

''' <summary>
''' "السنة المالية": the years that user_year allows the user chosen in pass; the one picked goes
''' into pass.yr_in. The list is read again each time the dialog is shown.
''' </summary>
Public Class years

    Private Sub years_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Me.Visible Then Exit Sub
        lst.Items.Clear()
        Try
            Dim cmd As New SqlCommand("SELECT yr FROM user_year WHERE U_username=@U_username ORDER BY yr", Conn)
            cmd.Parameters.Add("@U_username", SqlDbType.NVarChar).Value = pass.uname.Text
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Conn.Open()
            Dim rea As SqlDataReader = cmd.ExecuteReader()
            While rea.Read()
                lst.Items.Add(rea("yr").ToString)
            End While
            rea.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        lst.SelectedItem = pass.yr_in.Text
        If lst.Items.Count = 0 Then
            lbl1.Text = "لا توجد سنوات مالية متاحة للمستخدم الذي اخترته"
        Else
            lbl1.Text = "اختر السنة المالية"
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, lst.DoubleClick
        If lst.SelectedItem Is Nothing Then Exit Sub
        pass.yr_in.Text = lst.SelectedItem.ToString
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
