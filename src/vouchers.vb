Imports System.Data.SqlClient

''' <summary>
''' What the receipt (kabd), payment (sarf) and transfer (trans) vouchers share: numbers run per branch,
''' and per year with year separation; a voucher is saved by its key id_ky.
''' </summary>
Module vouchers

    ' sql over the branch's vouchers, kept to the current year with year separation.
    Private Function in_branch(sql As String) As SqlCommand
        If General_u_fasl Then sql &= " and yr=@yr"
        Dim cmd As New SqlCommand(sql, Conn)
        cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
        cmd.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
        Return cmd
    End Function

    ''' <summary>The number after the branch's highest in table.</summary>
    Public Function next_code(table As String) As Integer
        Dim cmd As SqlCommand = in_branch("SELECT max(s_code) as id FROM " & table & " WHERE branch_id=@branch_id")
        Conn.Open()
        Dim v As Object = cmd.ExecuteScalar()
        Conn.Close()
        Return CInt(NZ(v)) + 1
    End Function

    ''' <summary>Whether the branch already has the number code in table.</summary>
    Public Function code_taken(table As String, code As Integer) As Boolean
        Dim cmd As SqlCommand = in_branch("SELECT count(oto) as id FROM " & table & " WHERE s_code=@s_code and branch_id=@branch_id")
        cmd.Parameters.Add("@s_code", SqlDbType.Int).Value = code
        Conn.Open()
        Dim n As Integer = CInt(NZ(cmd.ExecuteScalar()))
        Conn.Close()
        Return n > 0
    End Function

    ''' <summary>
    ''' Runs a voucher's INSERT (is_new) or UPDATE, whose own columns cmd already holds. A new voucher also
    ''' gets who added it and when, unlocked and not yet posted. Returns the saved row's oto.
    ''' </summary>
    Public Function save_voucher(cmd As SqlCommand, table As String, id_ky As String, is_new As Boolean, user_add As String, date_add As String) As String
        If is_new Then
            cmd.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = user_add
            cmd.Parameters.Add("@date_add", SqlDbType.DateTime).Value = If(IsDate(date_add), CDate(date_add), Date.Now)
            cmd.Parameters.Add("@lok", SqlDbType.Bit).Value = False
            cmd.Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
            cmd.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
        End If
        Dim c As New SqlCommand("SELECT oto FROM " & table & " WHERE id_ky=@id_ky", Conn)
        c.Parameters.AddWithValue("@id_ky", id_ky)
        Conn.Open()
        cmd.ExecuteNonQuery()
        Dim oto As String = NZ(c.ExecuteScalar()).ToString
        Conn.Close()
        Return oto
    End Function

End Module
