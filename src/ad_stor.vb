' A dialog that adds or edits one row of the stors table, depending on whether the hala text box
' holds "new" or "edit". Button3_Click validates the name and then either inserts or updates a row
' through the shared Conn connection. After the save it closes the form and writes an audit entry.
' The load handler fills the two combo boxes that feed default_box and default_sale. up_old_etor
' repeats the update path without the audit step.
Imports System.Data.SqlClient
Public Class ad_stor
    ''' <summary>
    ''' An empty name stops here with a message. Any hala value other than "new" or "edit" falls
    ''' through and saves nothing.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        If String.IsNullOrEmpty(stor_name.Text) = True Then
            msgbox_f0("لا يمكن ترك اسم المخزن / الفرع فارغا ")
        ElseIf hala.Text = "new" Then
            Try
                Dim m1 As String = "INSERT INTO stors (stor_id,stor_name,AccID,default_box,default_sale)values (@stor_id,@stor_name,@AccID,@default_box,@default_sale)"
                Dim ccm As New SqlClient.SqlCommand(m1, Conn)
                Conn.Open()
                ' stor_id is typed in the text box and converted to Int by the parameter.
                ' Non-numeric text throws at execution, which ends in the Catch branch without
                ' inserting a row.
                ccm.Parameters.Add("@stor_id", SqlDbType.Int).Value = stor_id.Text
                ccm.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                ccm.Parameters.Add("@AccID", SqlDbType.NVarChar).Value = AccID.Text
                ccm.Parameters.Add("@default_box", SqlDbType.NVarChar).Value = default_box.Text
                ccm.Parameters.Add("@default_sale", SqlDbType.NVarChar).Value = default_sale.Text
                ' ExecuteNonQuery returns the affected row count, which converts to Boolean. The
                ' success message therefore shows only when the count is nonzero, for example 1
                ' after a single-row insert.
                If ccm.ExecuteNonQuery Then
                    msgbox_save2n("تم الحفظ  بنجاح ")
                End If
                Conn.Close()
                ' Close does not leave the Sub, so the audit call below still runs after the form
                ' is closed.
                Me.Close()
                'audit
                Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "إضافة مخزن", "حفظ جديد", "", "")
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
                ' Conn is shared by every method here. Closing it on failure lets the next Open
                ' succeed, because opening an already open connection throws.
                Conn.Close()
            End Try
        ElseIf hala.Text = "edit" Then
            Try
                Dim command As New SqlCommand
                command.Connection = Conn
                command.CommandType = CommandType.Text
                ' The row is matched by oto, not stor_id, so stor_id is never changed by an edit.
                command.CommandText = "UPDATE stors SET stor_name=@stor_name,AccID=@AccID,default_box=@default_box,default_sale=@default_sale WHERE oto=@oto"
                command.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                command.Parameters.Add("@AccID", SqlDbType.NVarChar).Value = AccID.Text
                command.Parameters.Add("@default_box", SqlDbType.NVarChar).Value = default_box.Text
                command.Parameters.Add("@default_sale", SqlDbType.NVarChar).Value = default_sale.Text
                command.Parameters.Add("@oto", SqlDbType.NVarChar).Value = oto.Text
                Conn.Open()
                command.ExecuteNonQuery()
                Conn.Close()
                msgbox_save2n("تم التعديل بنجاح  ")
                Me.Close()
                'audit
                Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "إضافة مخزن", "حفظ تعديل", "", "")
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
                Conn.Close()
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
    End Sub

    Private Sub ChkB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Holds stor_name as it stood when the form loaded, so a value set by the caller before
    ''' showing the form is captured.
    ''' </summary>
    Dim old_stor As String = ""
    Private Sub ad_stor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'defualt_box
        ComboBoxData_non(default_box, "acounts", "ac_name", "ac_kind='صندوق'", "ac_name")
        default_sale.Items.Add(DLookup2("General_lbl_sale1", "GeneralProps"))
        default_sale.Items.Add(DLookup2("General_lbl_sale2", "GeneralProps"))
        default_sale.Items.Add(DLookup2("General_lbl_sale3", "GeneralProps"))
        ' Preselects the first of the three sale labels read from GeneralProps.
        default_sale.Text = DLookup2("General_lbl_sale1", "GeneralProps")
        old_stor = stor_name.Text
    End Sub
    ''' <summary>
    ''' Runs the same UPDATE as the edit branch, keyed by oto, but checks neither hala nor the name
    ''' and writes no audit entry.
    ''' </summary>
    Sub up_old_etor()
        Try
            Dim command As New SqlCommand
            command.Connection = Conn
            command.CommandType = CommandType.Text
            command.CommandText = "UPDATE stors SET stor_name=@stor_name,AccID=@AccID,default_box=@default_box,default_sale=@default_sale WHERE oto=@oto"
            command.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
            command.Parameters.Add("@AccID", SqlDbType.NVarChar).Value = AccID.Text
            command.Parameters.Add("@default_box", SqlDbType.NVarChar).Value = default_box.Text
            command.Parameters.Add("@default_sale", SqlDbType.NVarChar).Value = default_sale.Text
            command.Parameters.Add("@oto", SqlDbType.NVarChar).Value = oto.Text
            Conn.Open()
            command.ExecuteNonQuery()
            Conn.Close()
            msgbox_save2n("تم التعديل بنجاح  ")
            Me.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
            Conn.Close()
        End Try
    End Sub
End Class
