' Writes one row to the [audit] table per call: Insert_audit builds a parameterized INSERT for ten
' columns, reopens Conn, executes the insert and closes Conn whether it succeeds or fails.
Imports System.Data.Sql
Imports System.Data.SqlClient

Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors.Controls

Module cls_audit

    ''' <summary>
    ''' Each argument fills the column of the same name; o_date goes in as a SQL date, so any time
    ''' part is dropped, and the time travels separately as the text o_time.
    ''' </summary>
    Public Sub Insert_audit(ByVal o_date As Date, ByVal o_time As String, ByVal o_user As String, ByVal o_Branch As String, ByVal o_pc As String _
                        , ByVal o_event As String, ByVal o_form As String, ByVal o_kind As String, ByVal o_nom As String _
                       , ByVal o_memo As String)
        Try
            Dim myQuery As String = ""
            myQuery = myQuery & " "
            myQuery = myQuery & " INSERT INTO [audit]"
            myQuery = myQuery & " ([o_date]"
            myQuery = myQuery & " ,[o_time]"
            myQuery = myQuery & " ,[o_user]"
            myQuery = myQuery & " ,[o_Branch]"
            myQuery = myQuery & " ,[o_pc]"
            myQuery = myQuery & " ,[o_event]"
            myQuery = myQuery & " ,[o_form]"
            myQuery = myQuery & " ,[o_kind]"
            myQuery = myQuery & " ,[o_nom]"
            myQuery = myQuery & " ,[o_memo]"
            myQuery = myQuery & "   )"
            myQuery = myQuery & "  VALUES "
            myQuery = myQuery & " (@o_date"
            myQuery = myQuery & " ,@o_time"
            myQuery = myQuery & " ,@o_user"
            myQuery = myQuery & " ,@o_Branch"
            myQuery = myQuery & " ,@o_pc"
            myQuery = myQuery & " ,@o_event"
            myQuery = myQuery & " ,@o_form"
            myQuery = myQuery & " ,@o_kind"
            myQuery = myQuery & " ,@o_nom"
            myQuery = myQuery & " ,@o_memo"
            myQuery = myQuery & " )"
            Dim cmd As New SqlCommand(myQuery, Conn)
            cmd.Parameters.Clear()
            ' Closing first lets Open below succeed even if Conn was left open, since Open on an
            ' open connection throws and Close on a closed one does nothing.
            Conn.Close()
            Conn.Open()
            ' The names must match the @ placeholders in the query; only o_date is sent as Date,
            ' and the other nine values are sent as NVarChar.
            cmd.Parameters.Add("@o_date", SqlDbType.Date).Value = o_date
            cmd.Parameters.Add("@o_time", SqlDbType.NVarChar).Value = o_time
            cmd.Parameters.Add("@o_user", SqlDbType.NVarChar).Value = o_user
            cmd.Parameters.Add("@o_Branch", SqlDbType.NVarChar).Value = o_Branch
            cmd.Parameters.Add("@o_pc", SqlDbType.NVarChar).Value = o_pc
            cmd.Parameters.Add("@o_event", SqlDbType.NVarChar).Value = o_event
            cmd.Parameters.Add("@o_form", SqlDbType.NVarChar).Value = o_form
            cmd.Parameters.Add("@o_kind", SqlDbType.NVarChar).Value = o_kind
            cmd.Parameters.Add("@o_nom", SqlDbType.NVarChar).Value = o_nom
            cmd.Parameters.Add("@o_memo", SqlDbType.NVarChar).Value = o_memo
            cmd.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            ' Any failure here, while opening or executing, ends with Conn closed and the
            ' exception discarded, so the caller gets no sign that the row was not written.
            Conn.Close()
        End Try
    End Sub
End Module
