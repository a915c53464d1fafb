Imports System.Data.SqlClient

''' <summary>
''' The MDI child that the main window keeps open: the working date (date_def, DTP1; picking a
''' date changes c_def_date) and Timer1, which pass enables for users with h_aten. Each tick counts
''' the vouchers of the current year and branch not yet posted to the journal (view sand_gor01,
''' the rows that wizard01 counts as unposted) and shows a notice when there are any.
''' </summary>
Public Class contorolform

    Private Sub contorolform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The main window closes and reopens this form on every visibility change, so a new
        ' instance takes the working date that is already set.
        If c_def_date <> Date.MinValue Then DTP1.Value = c_def_date
        date_def.Text = Format(DTP1.Value, "dd/MM/yyyy")
    End Sub

    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        c_def_date = DTP1.Value.Date
        date_def.Text = Format(DTP1.Value, "dd/MM/yyyy")
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim n As Integer = 0
        Try
            Dim cmd As New SqlCommand("SELECT count(snd_kind) as id FROM sand_gor01 WHERE yr=@yr and branch_id=@branch_id and lok=@lok and gor_id=@gor_id and gor_id_ky=@gor_id_ky", Conn)
            cmd.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
            cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
            cmd.Parameters.Add("@lok", SqlDbType.Bit).Value = False
            cmd.Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
            cmd.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Conn.Open()
            n = CInt(NZ(cmd.ExecuteScalar()))
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        If n > 0 Then
            aten.Text = "تنبيه : يوجد " & n & " سند غير مرحل إلى القيود"
            aten.Visible = True
        Else
            aten.Visible = False
        End If
    End Sub
End Class
