Imports System.Data.SqlClient

''' <summary>
''' Backup: the target folder (GeneralProps.General_bak, as wizard01 reads it) and a button that
''' runs wizard01's "backup database @db to disk=@path" for the connection's database, then says
''' which file it wrote. The main window's exit question shows it modally.
''' </summary>
Public Class backup

    Private Sub backup_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Me.Visible Then Exit Sub
        math.Text = ""
        Try
            Dim bak = DLookup2("General_bak", "GeneralProps")
            If Not IsDBNull(bak) AndAlso bak IsNot Nothing Then math.Text = bak.ToString
        Catch ex As Exception
            Conn.Close()
        End Try
        ' With no folder in the settings the backup goes beside the program.
        If math.Text.Trim = "" Then math.Text = Application.StartupPath
        Label2.Text = ""
        Button1.Enabled = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The database of conn.txt; My.Settings.db where the connection names none.
        Dim db As String = Conn.Database
        If db = "" Then db = My.Settings.db
        ' The same file name as wizard01: <db>_<d>-<m>-<yyyy>-<h>_<m>_<s>.bak
        Dim n_H As String = Date.Now().Hour.ToString() + "_" + Date.Now().Minute.ToString() + "_" + Date.Now().Second.ToString
        Dim [cdate] As String = Date.Now().Day.ToString() + "-" + Date.Now().Month.ToString() + "-" + Date.Now().Year.ToString + "-" + n_H
        Dim path As String = math.Text.Trim + "\" + db + "_" + [cdate] + ".bak"
        Try
            Dim cmd As New SqlCommand("backup database @db to disk=@path", Conn)
            cmd.Parameters.AddWithValue("@db", db)
            cmd.Parameters.AddWithValue("@path", path)
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
            Label2.Text = "تم إنشاء النسخة الإحتياطية بنجاح" + vbCrLf + "تم وضع النسخة في المسار " + path
            Button1.Enabled = False
        Catch ex As Exception
            Conn.Close()
            msgbox_f0("المسار الذي تم تحديده للنسخ الاحتياطي غير متوفر أو للقراءة فقط")
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
