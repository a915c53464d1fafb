Imports System.Data.SqlClient
Imports System.IO
Public Class user_edit

    Private Sub user_edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxData_non2(user_d, "users", "U_username", "U_username")
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub user_d_EditValueChanged(sender As Object, e As EventArgs)
        old_pass.Properties.ReadOnly = False
        old_pass.Enabled = True
        old_pass.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Quotes are doubled so that a name such as O'Neil is matched literally as O''Neil. The
        ' old password is accepted only if this lookup gives a non-empty string.
        Dim result = DLookup("U_username", "users", "U_username= '" & CStr(user_d.Text).Replace("'", "''") & "'and U_pasward='" & CStr(old_pass.Text).Replace("'", "''") & "'")
        If result.ToString = "" Then
            MsgBox("كلمة المرور القديمه غير صحية", vbExclamation, "خطأ")
        ElseIf new_pass.Text = "" Then
            MsgBox("يجب كتابة كلمة المرور الجديدة", vbExclamation, "خطأ")
        Else
            ' The connection file is read as windows-1256 text, and its line breaks are removed so
            ' that DecryptConnection receives one continuous string.
            Dim fileReader As String = File.ReadAllText(Application.StartupPath & "\conn.txt", System.Text.Encoding.GetEncoding("windows-1256"))
            fileReader = fileReader.Replace(vbCrLf, "")
            Dim reader As String = DecryptConnection(fileReader)
            ' If the decrypted connection text contains this marker, a message is shown and no
            ' update is attempted.
            If reader.Contains("SQL5056") Then
                msgbox_f0(" لا يمكن استخدام هذه الخاصية في النسخة التجريبية")
            Else
                Try
                    ' The user confirms only after both checks pass; answering No leaves without
                    ' touching the database.
                    If MsgBox("هل تريد تغيير كلمة المرور الحالية؟", MsgBoxStyle.Critical + MsgBoxStyle.YesNo) = vbNo Then
                        Exit Sub
                    End If
                    Dim Comm As New SqlCommand
                    Comm.Connection = Conn
                    Comm.CommandType = CommandType.Text
                    ' The new password and the user name are bound as parameters, so they need no
                    ' quote escaping, unlike the lookup above.
                    Comm.CommandText = "UPDATE users SET U_pasward=@new_pass WHERE U_username=@user_name"
                    Comm.Parameters.AddWithValue("@new_pass", CStr(new_pass.Text))
                    Comm.Parameters.AddWithValue("@user_name", CStr(user_d.Text))
                    ' The shared Conn is opened just for this statement; the Catch also closes it,
                    ' so a failed update does not leave it open.
                    Conn.Open()
                    Comm.ExecuteNonQuery()
                    Conn.Close()
                    MsgBox("تم التعديل بنجاح")
                    ' The audit row is written only after the update succeeds, and before the form
                    ' closes.
                    Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "تعديل بيانات مستخدم", "حفظ تعديل", "", "")
                    Me.Close()
                    Exit Sub
                Catch ex As Exception
                    MsgBox(Err.Description, MsgBoxStyle.Critical)
                    Conn.Close()
                    Exit Sub
                End Try
            End If

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
