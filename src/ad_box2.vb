' Saves a cash box record, made of a name and an account code, to the box table, inserting or
' updating according to whether hala.Text is "new" or "edit". Each path opens the shared Conn only
' around its own command and closes it on both success and failure. After a save it writes an
' audit entry and closes the form.
Imports System.Data.SqlClient
Public Class ad_box2
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' A null, empty or whitespace-only name is refused.
        If String.IsNullOrWhiteSpace(box_name.Text) Then
            msgbox_f0("لا يمكن ترك اسم الصندوق فارغا ")
        Else
            ' Any hala value other than "new" or "edit" saves nothing and leaves the form open.
            If hala.Text = "new" Then
                Try
                    Dim s_str2 As String = "INSERT INTO box (box_name,AccID)values (@box_name,@AccID)"
                    Dim s_cmd2 As New SqlCommand(s_str2, Conn)
                    Conn.Open()
                    s_cmd2.Parameters.Add("@box_name", SqlDbType.NVarChar).Value = box_name.Text
                    s_cmd2.Parameters.Add("@AccID", SqlDbType.NVarChar).Value = ac_code.Text
                    Dim newsave2 As Integer = s_cmd2.ExecuteNonQuery
                    ' When no row is affected the message is skipped, yet the form still closes
                    ' and the audit entry is still written.
                    If newsave2 <> 0 Then
                        msgbox_save2n("تم الحفظ  بنجاح ")
                    End If
                    Conn.Close()
                    Me.Close()
                    cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, GlobalVariables.c_Branch_Id, SystemInformation.ComputerName, "نقر", "إضافة صندوق", "حفظ جديد", "", "")
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
                    ' Closing here keeps the shared connection from staying open for the next
                    ' command after a failure.
                    Conn.Close()
                End Try
            ElseIf hala.Text = "edit" Then
                Try
                    Dim cmd = New SqlCommand
                    cmd.Connection = Conn
                    cmd.CommandType = CommandType.Text
                    cmd.CommandText = "UPDATE box SET box_name=@box_name,AccID=@AccID WHERE oto=@oto"
                    cmd.Parameters.Add("@box_name", SqlDbType.NVarChar).Value = box_name.Text
                    cmd.Parameters.Add("@AccID", SqlDbType.NVarChar).Value = ac_code.Text
                    ' The row is matched by oto, so oto.Text must hold the existing key; if
                    ' nothing matches, success is still reported.
                    cmd.Parameters.Add("@oto", SqlDbType.NVarChar).Value = oto.Text
                    Conn.Open()
                    cmd.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم التعديل بنجاح  ")
                    cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, GlobalVariables.c_Branch_Id, SystemInformation.ComputerName, "نقر", "إضافة صندوق", "حفظ تعديل", "", "")
                    Me.Close()
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
                    Conn.Close()
                End Try
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ad_box_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        acount_search.Show()
        ' kin is set after Show and marks the search as one made for a box.
        acount_search.kin.Text = "box"
    End Sub
End Class
