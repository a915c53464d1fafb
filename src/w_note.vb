''' <summary>
''' Note dialog. The hidden hala, tbl_kind and id_ky boxes are never visible, so the caller must
''' fill them before showing the form; hala picks insert or update, and an update also needs the
''' note's key in n_oto.
''' </summary>
Public Class w_note
    ''' <summary>
    ''' Key of the note being edited. Only the "edit" branch reads it, and it is sent as an Int
    ''' parameter, so text that cannot convert to an integer ends in the catch block.
    ''' </summary>
    Public n_oto As String
    ''' <summary>
    ''' Closes the form without setting DialogResult.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This check only validates the typed text. Both branches store Date.Now as n_datetime,
        ' not the entered value.
        If IsDate(n_datetime.Text) = False Then
            msgbox_f0("يجب وضع تاريخ مناسب")
            Exit Sub
        End If

        ' If hala holds neither "new" nor "edit", nothing is saved, but DialogResult is still set
        ' to OK at the end.
        If hala.Text = "new" Then
            Try
                Dim str As String
                str = "INSERT INTO notes (tbl_kind,id_ky,n_datetime,nots,emplo_name)values (@tbl_kind,@id_ky,@n_datetime,@nots,@emplo_name)"
                Dim cmd As SqlClient.SqlCommand
                cmd = New SqlClient.SqlCommand(str, Conn)
                ' Conn is shared, so a connection left open elsewhere is closed first; otherwise
                ' Open would throw on an already-open connection.
                If Conn.State = ConnectionState.Open Then Conn.Close()

                Conn.Open()
                cmd.Parameters.Add("@tbl_kind", SqlDbType.NVarChar).Value = tbl_kind.Text
                cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                cmd.Parameters.Add("@n_datetime", SqlDbType.DateTime).Value = Date.Now
                cmd.Parameters.Add("@nots", SqlDbType.NVarChar).Value = nots.Text
                cmd.Parameters.Add("@emplo_name", SqlDbType.NVarChar).Value = My.Settings.user_in
                ' ExecuteNonQuery returns the affected row count, and any nonzero count converts
                ' to True. In this insert branch the form closes even when the count is zero.
                If cmd.ExecuteNonQuery Then
                    Conn.Close()
                    msgbox_save2n("تم الحفظ  بنجاح ")
                End If
                Conn.Close()
                Me.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        ElseIf hala.Text = "edit" Then
            Try
                Dim UpdateCmd As String
                UpdateCmd = "UPDATE notes SET tbl_kind=@tbl_kind,id_ky=@id_ky,n_datetime=@n_datetime,nots=@nots,emplo_name=@emplo_name " &
                      " WHERE  n_oto=@n_oto"

                Dim cmd As SqlClient.SqlCommand
                cmd = New SqlClient.SqlCommand(UpdateCmd, Conn)
                cmd.Parameters.Add("@tbl_kind", SqlDbType.NVarChar).Value = tbl_kind.Text
                cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                cmd.Parameters.Add("@n_oto", SqlDbType.Int).Value = n_oto
                cmd.Parameters.Add("@n_datetime", SqlDbType.DateTime).Value = Date.Now
                cmd.Parameters.Add("@nots", SqlDbType.NVarChar).Value = nots.Text
                cmd.Parameters.Add("@emplo_name", SqlDbType.NVarChar).Value = My.Settings.user_in
                Conn.Open()

                ' In the edit branch the form closes only when a row matched n_oto; zero matches
                ' leave the dialog open with no message.
                If cmd.ExecuteNonQuery Then
                    Conn.Close()
                    msgbox_save2n("تم التعديل على الملاحظة بنجاح")
                    Me.Close()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
        ' This is reached after success and after a caught error alike.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


End Class
