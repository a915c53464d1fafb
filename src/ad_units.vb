' Saves a unit name to the units table. When hala holds "new" it inserts a row, and when it holds
' "edit" it updates the row whose oto matches. Each branch opens the shared Conn, runs one
' parameterised command, closes the connection and the form, then writes an audit entry. Any
' exception shows an error message and closes the connection.
Imports System.Data.SqlClient
Public Class ad_units
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim SQL As String
        Dim Cmd As SqlClient.SqlCommand
        ' A name of only spaces is rejected by this check.
        If String.IsNullOrWhiteSpace(unit_name.Text) Then

            msgbox_f0("لا يمكن ترك اسم المخزن / الفرع فارغا ")
            Exit Sub
        End If


        ' Any other hala value skips both branches, but the units list is still refilled below.
        If hala.Text = "new" Then
            Try

                SQL = "INSERT INTO units (unit_name)values (@unit_name)"
                Cmd = New SqlClient.SqlCommand(SQL, Conn)
                Conn.Open()
                Cmd.Parameters.Add("@unit_name", SqlDbType.NVarChar).Value = unit_name.Text
                ' ExecuteNonQuery returns the row count, which converts to Boolean, so the success
                ' message appears only when at least one row was inserted. The form closes either
                ' way.
                If Cmd.ExecuteNonQuery Then
                    msgbox_save2n("تم الحفظ  بنجاح ")
                End If
                Conn.Close()
                Me.Close()
                cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, GlobalVariables.c_Branch_Id, SystemInformation.ComputerName, "نقر", "إضافة وحدة", "حفظ جديد", "", "")
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
                Conn.Close()
            End Try

            'insert
        ElseIf hala.Text = "edit" Then
            Try
                Dim Cmd2 As New SqlCommand With {
                    .Connection = Conn,
                    .CommandType = CommandType.Text,
                    .CommandText = "UPDATE units SET unit_name=@unit_name WHERE oto=@oto"
                }
                Cmd2.Parameters.Add("@unit_name", SqlDbType.NVarChar).Value = unit_name.Text
                ' The row count is not checked, so the success message shows even when no row has
                ' this oto.
                Cmd2.Parameters.AddWithValue("@oto", oto.Text)
                Conn.Open()
                Cmd2.ExecuteNonQuery()
                Conn.Close()
                msgbox_save2n("تم التعديل بنجاح  ")
                Me.Close()
                cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, GlobalVariables.c_Branch_Id, SystemInformation.ComputerName, "نقر", "إضافة وحدة", "حفظ تعديل", "", "")
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
                Conn.Close()
            End Try
        End If
        ' Runs after either branch, including after a caught error.
        GeneralProps.units_list_fill()

    End Sub

    ''' <summary>
    ''' Closes the form without saving.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ad_units_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
