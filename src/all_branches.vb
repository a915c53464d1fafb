' Lists rows of Branche_props in a ListView and drives adding, editing, viewing and deleting them
' through the NewBranch and brancheProp forms. Each method opens and closes the shared Conn
' itself, so the connection must be closed again before another method runs. Picking a ListView
' row copies its oto and branch_id into the oto and Branch_Id text boxes. The edit, view and
' delete handlers work only from those two boxes.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Linq
Imports VB = Microsoft.VisualBasic

Public Class all_branches
    Sub maxid_barnch_id()
        Try
            ' CONVERT to INT makes the maximum numeric rather than textual: for ids '9' and '10'
            ' the text maximum would be '9', while the numeric maximum is 10.
            Dim sSQL As String = "SELECT max(CONVERT(INT, branch_id)) as id FROM Branche_props"
            Dim cmd As New SqlCommand(sSQL, Conn)
            Conn.Open()
            Dim rs As SqlClient.SqlDataReader
            rs = (cmd.ExecuteReader)
            rs.Read()
            ' The proposed id is the current maximum plus one, so a highest id of 10 yields 11.
            NewBranch.branch_id.Text = NZ(rs("id")) + 1
            rs.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        NewBranch.hala.Text = "new"
        NewBranch.hala2.Text = "فرع جديد"
        NewBranch.Show()
        ' Runs after NewBranch is shown, so the computed id lands in the form that is already
        ' open.
        maxid_barnch_id()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Public Sub fill_all_Branches()
        ListView1.Items.Clear()
        ' Closing first means Open does not fail if an earlier call left the shared connection
        ' open.
        Conn.Close()
        Conn.Open()
        Dim sSQL As String = String.Empty
        sSQL = "SELECT oto,branch_id,Branche_copmpany_a from Branche_props"
        Dim myCommand As SqlCommand = New SqlCommand(sSQL, Conn)
        'related adapter object
        Dim da As New SqlDataAdapter(myCommand)
        Dim ds As New DataSet
        da.Fill(ds, "Table")
        Dim i As Integer = 0
        Dim count As Integer = 0
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' Only the first three of these fifteen slots are filled. Slot 0 becomes the item text
            ' (oto) and slot 1 becomes SubItems(1) (branch_id), which the selection handler reads
            ' back.
            Dim row(14) As String
            row(0) = ds.Tables(0).Rows(i)("oto").ToString
            row(1) = ds.Tables(0).Rows(i)("branch_id").ToString
            row(2) = ds.Tables(0).Rows(i)("Branche_copmpany_a").ToString

            Dim itm As ListViewItem = New ListViewItem(row)
            ListView1.Items.Add(itm)
        Next
        Conn.Close()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        fill_all_Branches()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        On Error Resume Next
        If ListView1.SelectedItems.Count > 0 Then
            oto.Text = ListView1.SelectedItems(0).Text
            Branch_Id.Text = ListView1.SelectedItems(0).SubItems(1).Text

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If String.IsNullOrEmpty(oto.Text) Then
            msgbox_f0("يرجى اختيار فرع للتعديل عليه ")
        Else
            brancheProp.hala.Text = "edit"
            brancheProp.hala2.Text = "تعديل "
            brancheProp.oto.Text = oto.Text
            brancheProp.branch_id.Enabled = False
            brancheProp.Show()
            ' The oto value is embedded as a quoted literal, so SqlStringLiteral doubles any
            ' quotes inside it.
            SQLstr_branches = "SELECT * FROM Branche_props WHERE oto='" & SqlStringLiteral(oto.Text) & "'"
            brancheProp.t_Open_Branche_props()

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim sSQL As String
        If String.IsNullOrEmpty(oto.Text) Then
            msgbox_f0("يرجى اختيار فرع للحذف ")
        ElseIf ListView1.Items.Count = 1 Then
            msgbox_f0("لايمكن حذف كل الفروع : قم بإنشاء مخزن آخر ثم قم بحذف هذا المخزن ")
        Else
            If Not String.IsNullOrEmpty(oto.Text) Then
                ' A non-null branch_id found in chek_dell means the branch has movements recorded
                ' against it, and the delete stops before any confirmation is asked.
                If Not IsDBNull(DLookup("branch_id", "chek_dell", "branch_id='" & SqlStringLiteral(Branch_Id.Text) & "'")) Then
                    msgbox_f0("لا يمكن حذف هذا الفرع لوجود حركات تمت عليه")
                    Exit Sub
                End If
            End If
            msgbox_30("هل أنت متأكد من هذا الإجراء")

            ' Deletion happens only when the dialog shown by msgbox_30 returns Yes.
            If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                Try
                    Dim da As New SqlDataAdapter(sSQL, Conn)
                    Dim cmd As New SqlCommand()
                    cmd.Connection = Conn
                    cmd.CommandType = CommandType.Text
                    cmd.CommandText = "DELETE FROM Branche_props WHERE oto=@oto"
                    cmd.Parameters.AddWithValue("@oto", oto.Text)
                    Conn.Open()
                    ' A nonzero affected-row count counts as true. The connection is closed before
                    ' Button9 refreshes the list, which reopens it.
                    If cmd.ExecuteNonQuery Then
                        Conn.Close()
                        msgbox_save2n("تم حذف الفرع الذي اخترته")
                        Button9.PerformClick()
                    End If
                    Conn.Close()


                    ' Related kinds_frist_r rows are removed after the branch row, using the
                    ' Branch_Id box value. This step runs even if no branch row was deleted.
                    dell_units()


                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a SQL string literal, e.g. O'Neil becomes
    ''' O''Neil. Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlStringLiteral(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function

    Sub dell_units()

        Try
            Dim cmd As New SqlCommand()
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "DELETE FROM kinds_frist_r WHERE branch_id=@branch_id"
            ' Uses a parameter instead of string concatenation. Conn must already be closed here,
            ' because Open is called next.
            cmd.Parameters.AddWithValue("@branch_id", Branch_Id.Text)
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
        End Try


    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        If String.IsNullOrEmpty(oto.Text) Then
            msgbox_f0("يرجى اختيار فرع للتعديل عليه ")
        Else
            ' Same flow as the edit button, but in "view" mode, and branch_id is not disabled
            ' here.
            brancheProp.hala.Text = "view"
            brancheProp.hala2.Text = "عرض "
            brancheProp.oto.Text = oto.Text
            brancheProp.Show()
            SQLstr_branches = "SELECT * FROM Branche_props WHERE oto='" & SqlStringLiteral(oto.Text) & "'"
            brancheProp.t_Open_Branche_props()

        End If
    End Sub
End Class
