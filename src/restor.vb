Imports System.Data.SqlClient

''' <summary>
''' Restore: choose a .bak file, RESTORE DATABASE over the connection's database from it, then the
''' program must be started again, since every open screen holds data of the old database.
''' </summary>
Public Class restor

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim f As New OpenFileDialog
        f.Filter = "Backup (*.bak)|*.bak|All Files (*.*)|*.*"
        If f.ShowDialog() = DialogResult.OK Then math.Text = f.FileName
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If math.Text.Trim = "" Then
            msgbox_f0("اختر ملف النسخة الاحتياطية")
            Exit Sub
        End If
        msgbox_30("سيتم استبدال البيانات الحالية بالنسخة الاحتياطية المختارة، هل تريد المتابعة؟")
        If msgbox_3.DialogResult <> DialogResult.Yes Then Exit Sub
        Dim db As String = Conn.Database
        If db = "" Then db = My.Settings.db
        ' The restore runs from master, with no pooled session left open on the database.
        Dim b As New SqlConnectionStringBuilder(Conn.ConnectionString)
        b.InitialCatalog = "master"
        Try
            Conn.Close()
            SqlConnection.ClearAllPools()
            Using c As New SqlConnection(b.ConnectionString)
                Dim cmd As New SqlCommand("RESTORE DATABASE @db FROM DISK=@path WITH REPLACE", c)
                cmd.Parameters.AddWithValue("@db", db)
                cmd.Parameters.AddWithValue("@path", math.Text.Trim)
                c.Open()
                cmd.ExecuteNonQuery()
                c.Close()
            End Using
        Catch ex As Exception
            msgbox_f0("تعذر استرجاع النسخة الاحتياطية" & vbCrLf & ex.Message)
            Exit Sub
        End Try
        msgbox_f0("تم استرجاع النسخة الاحتياطية بنجاح" & vbCrLf & "يجب إعادة تشغيل البرنامج، سيتم إغلاقه الآن")
        End
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
