' Saves a new branch from the form's text boxes, then adds one kinds_frist_r row for that branch
' for each row in kinds_units, and refreshes all_branches. Every command shares the Conn
' connection, which is opened just before each command and closed after it, so each step must
' close Conn before the next step opens it. The form closes after every save attempt, whether it
' succeeded or not.
Imports System.Data.SqlClient
Public Class NewBranch
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' The branch id and the Arabic name are required, but the English name may be empty.
        If String.IsNullOrEmpty(branch_id.Text) = True Or String.IsNullOrEmpty(copmpany_a.Text) = True Then
            msgbox_f0("يجب كتابة رقم الفرع واسم الفرع")
            Exit Sub
        End If

        Try

            Dim commandtxt As String

            commandtxt = "INSERT INTO Branche_props (branch_id,Branche_copmpany_a,Branche_copmpany_e)values (@branch_id,@Branche_copmpany_a,@Branche_copmpany_e)"
            Dim comm As New SqlCommand(commandtxt, Conn)

            Conn.Open()
            ' The text is given to an Int parameter and is converted only when the command runs,
            ' so non-numeric text throws there and the Catch below handles it.
            comm.Parameters.Add("@branch_id", SqlDbType.Int).Value = branch_id.Text
            comm.Parameters.Add("@Branche_copmpany_a", SqlDbType.NVarChar).Value = copmpany_a.Text
            comm.Parameters.Add("@Branche_copmpany_e", SqlDbType.NVarChar).Value = copmpany_e.Text

            Dim nou As Integer = comm.ExecuteNonQuery
            ' Conn is closed before add_s_to_k because that method opens Conn itself, and opening
            ' a connection that is already open throws.
            If Not nou = 0 Then
                Conn.Close()
                add_s_to_k()
                all_branches.fill_all_Branches()
            End If
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى " & "An unknown error occurred while storing the data. Please check and try again ")
            Conn.Close()
        End Try
        ' This runs after both success and failure, so the user cannot correct the input and retry
        ' in the same form.
        Me.Close()

    End Sub
    Public Sub add_s_to_k()

        Try
            Conn.Open()

            Dim commad As SqlCommand
            Dim da As SqlDataAdapter
            Dim ds As DataSet
            Dim sql As String = String.Empty

            sql = "SELECT * from kinds_units "
            commad = New SqlCommand(sql, Conn)
            da = New SqlDataAdapter(commad)
            ds = New DataSet
            da.Fill(ds, "Table")
            Conn.Close()
            ' Each kinds_units row gives one insert, and its values are read by column position 1
            ' to 3, so the column order of kinds_units matters here.
            For row = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                Dim kcode As String = ds.Tables(0).Rows(row).Item(1).ToString
                Dim knom As String = ds.Tables(0).Rows(row).Item(2).ToString
                Dim kname As String = ds.Tables(0).Rows(row).Item(3).ToString


                Dim commandtxt As String
                commandtxt = "INSERT INTO kinds_frist_r (k_code,k_unit_nom,k_unit_name,stor_id,stor_name,raseed_f,raseed_date,yr,branch_id,gor_id,gor_id_ky,lok,des,id_ky,raseed_time)values (@k_code,@k_unit_nom,@k_unit_name,@stor_id,@stor_name,@raseed_f,@raseed_date,@yr,@branch_id,@gor_id,@gor_id_ky,@lok,@des,@id_ky,@raseed_time)"
                Dim comm As New SqlCommand(commandtxt, Conn)


                Conn.Open()
                comm.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = kcode
                comm.Parameters.Add("@k_unit_nom", SqlDbType.NVarChar).Value = knom
                comm.Parameters.Add("@k_unit_name", SqlDbType.NVarChar).Value = kname
                comm.Parameters.Add("@stor_id", SqlDbType.Int).Value = branch_id.Text
                comm.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = copmpany_a.Text
                comm.Parameters.Add("@raseed_f", SqlDbType.NVarChar).Value = "kinds"
                comm.Parameters.Add("@raseed_date", SqlDbType.[Date]).Value = DateTime.Now.Date
                comm.Parameters.Add("@raseed_time", SqlDbType.Time).Value = DateTime.Now.TimeOfDay
                comm.Parameters.Add("@yr", SqlDbType.Int).Value = GlobalVariables.curnt_year
                comm.Parameters.Add("@branch_id", SqlDbType.NVarChar).Value = branch_id.Text
                comm.Parameters.Add("@gor_id", SqlDbType.Int).Value = "0"
                comm.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                comm.Parameters.Add("@lok", SqlDbType.Bit).Value = False
                comm.Parameters.Add("@des", SqlDbType.NVarChar).Value = ""
                ' Joins the branch id and the kind code; for example, branch 5 and code A12 give
                ' "5-A12".
                comm.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = branch_id.Text + "-" + kcode
                comm.ExecuteNonQuery()
                Conn.Close()
            Next
        Catch ex As SqlException
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form without saving anything.
    ''' </summary>
    Private Sub Button17_Click_1(sender As Object, e As EventArgs) Handles Button17.Click
        Me.Close()
    End Sub
End Class
