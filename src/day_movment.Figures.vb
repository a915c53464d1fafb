' Loads a day-movement summary of counts and totals from SQL Server for the date range, branch and
' box chosen on the form. One click handler runs a fixed sequence of single-value queries over the
' shared Conn. Each query opens the connection, reads one aggregate row into a label and closes it
' again, so the next query starts with Conn closed. The kabd and sarf figures go through the
' Dcount and Dsum helpers with their filters written into the text. The other figures use
' parameterized SqlCommand queries that share the same branch rule and the box clause from
' box_param. A failing query is recorded and the run goes on, and two derived figures are computed
' at the end from label text that the earlier queries filled.
Imports System.Data.SqlClient
Partial Public Class day_movment
    Inherits Form

    ''' <summary>
    ''' Runs every query in a fixed order from top to bottom. The tax_safi and rep_safi lines read
    ''' the text of labels written earlier in this handler, so the blocks that fill tax1 to tax4,
    ''' rep_sale, rep_re_sale and mas must stay ahead of those lines. Any query that fails leaves
    ''' its label's previous text in place, and that text is what the derived figures then use.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        pp1.Visible = True
        ' Making pp1 visible only sets a flag; DoEvents pumps the message loop so the panel is
        ' actually painted before the synchronous queries below hold the UI thread until the
        ' handler returns.
        Application.DoEvents()
        Dim S_DATE, E_DATE As String

        ' CType throws if the box text does not parse as a date in the current culture. This runs
        ' outside any Try, so an unparsable start or end date ends the handler before any query
        ' runs and before failed is ever set.
        Dim day_m As Date = CType(date_from.Text, Date)
        ' Both bounds are rewritten month-first and spliced as quoted literals into every date
        ' filter below, which the server converts back to dates. The filters use >= and <=, so
        ' rows on the start date and on the end date are both included.
        S_DATE = Format(day_m, "MM/dd/yyyy")
        Dim day_m2 As Date = CType(date_to.Text, Date)
        E_DATE = Format(day_m2, "MM/dd/yyyy")
        ' txt_b1 holds the branch clause for the Dcount and Dsum calls. Those calls receive the
        ' whole filter as text rather than as parameters, so the branch value is embedded directly
        ' with its quotes doubled.
        Dim txt_b1 As String = ""
        ' Holds the message of the most recent failing query block. If it is still empty at the
        ' end, every block succeeded and no message box is shown.
        Dim failed As String = ""
        ' When branch_id0 is empty, the clause becomes like '%%', which matches every non-null
        ' branch_id: all branches are counted and rows with a NULL branch_id are left out.
        ' Otherwise branch_id must equal the box text exactly. The ElseIf test is the exact
        ' complement, so one of the two clauses is always added.
        If String.IsNullOrEmpty(branch_id0.Text) Then
            txt_b1 = txt_b1 & " and branch_id like '%" & branch_id0.Text.Replace("'", "''") & "%'"
        ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
            ' Doubling each single quote keeps the literal closed. A branch text of a'b is written
            ' as 'a''b', and the server compares it as a'b.
            txt_b1 = txt_b1 & " and branch_id ='" & branch_id0.Text.Replace("'", "''") & "'"
        End If

        ' An empty box name selects every box with a non-null box_name; a filled box name must
        ' match exactly. The same rule holds for every box_name filter below.
        Dim txt_box As String = box_criteria()
        ' box_q is built once and appended unchanged to every invoice, return, purchase, tax and
        ' detail query. Every command that appends it also binds @box_name from box_name0. The
        ' gard, stor_trans and tas commands skip box_q and bind only @branch_id.
        Dim box_q As String = box_param("box_name")
        ' kabd and sarf filter on s_date rather than the fs_date used by the invoice tables. g1
        ' and f1 count oto, g2 sums amount0 from kabd, and f2 sums amount from sarf, all under the
        ' same date, branch and box filter text.
        g1.Text = Dcount("oto", "kabd", "s_date >='" & S_DATE & "' and  s_date <='" & E_DATE & "'" & txt_b1 & txt_box)
        g2.Text = Dsum("amount0", "kabd", "s_date >='" & S_DATE & "' and  s_date <='" & E_DATE & "'" & txt_b1 & txt_box)

        f1.Text = Dcount("oto", "sarf", "s_date >='" & S_DATE & "' and  s_date <='" & E_DATE & "'" & txt_b1 & txt_box)
        f2.Text = Dsum("amount", "sarf", "s_date >='" & S_DATE & "' and  s_date <='" & E_DATE & "'" & txt_b1 & txt_box)
        Try
            Dim q As String
            ' Every Try block below follows one pattern: build the query, bind the parameters,
            ' open Conn, read one row, write it to a label and close. An aggregate with no GROUP
            ' BY always returns exactly one row, so the single Read finds a row even when nothing
            ' matches. In that case count gives 0 and sum gives NULL, and the value goes through
            ' NZ before it reaches the label.
            q = "SELECT count(oto) as id from f_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                ' Unlike txt_b1, the branch value is bound as @branch_id and the wildcards are
                ' concatenated on the server. An empty box therefore still yields '%%', with the
                ' same effect of matching every non-null branch.
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            ' @branch_id is bound in both branch cases because both clauses reference it.
            ' AddWithValue infers the parameter type from the String value, so it is sent as a
            ' Unicode string.
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            ' SqlConnection.Open throws if the connection is already open. The catch then closes
            ' it, so a connection left open on entry costs only the figure of the block that finds
            ' it open, and later blocks open it normally.
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            ' a1 receives the f_sale row count for the filtered range.
            a1.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            ' Closing here lets the following blocks open Conn again. The last exception's message
            ' is shown once at the end, since a failed figure keeps whatever text its label
            ' already held, including a value from an earlier click.
            Conn.Close()
            failed = ex.Message
        End Try

        '###############################################################################################################
        Try
            Dim q As String
            ' a2, a3 and a4 sum fs_safi, fs_madfo and fs_baki of f_sale under the same filter as
            ' a1. The count plus these three sums form one set of four figures per table, and the
            ' b, c and e label rows repeat that set for re_sale, f_purch and f_re_purch.
            q = "SELECT sum(fs_safi) as id from f_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            a2.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            q = "SELECT sum(fs_madfo) as id from f_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            a3.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            q = "SELECT sum(fs_baki) as id from f_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            a4.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try


        Try
            Dim q As String
            ' The b row reads re_sale with the same column names and the same fs_date field as
            ' f_sale, so only the table name differs from the a row.
            q = "SELECT count(oto) as id from re_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            ' b1 receives the re_sale row count. b2 to b4 below hold its fs_safi, fs_madfo and
            ' fs_baki sums.
            b1.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try

        Try
            Dim q As String
            q = "SELECT sum(fs_safi) as id from re_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            b2.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            q = "SELECT sum(fs_madfo) as id from re_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q

            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            b3.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        Try
            Dim q As String
            q = "SELECT sum(fs_baki) as id from re_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            b4.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            ' The c row applies the same four aggregates to f_purch, writing c1 to c4.
            q = "SELECT count(oto) as id from f_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            ' c1 receives the f_purch row count under the shared date, branch and box filters.
            c1.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            q = "SELECT sum(fs_safi) as id from f_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            c2.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            q = "SELECT sum(fs_madfo) as id from f_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            c3.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            q = "SELECT sum(fs_baki) as id from f_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            c4.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try


        Try
            Dim q As String
            ' The e row applies the same four aggregates to f_re_purch, writing e1 to e4.
            q = "SELECT count(oto) as id from f_re_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            ' e1 receives the f_re_purch row count.
            e1.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            q = "SELECT sum(fs_safi) as id from f_re_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            e2.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            q = "SELECT sum(fs_madfo) as id from f_re_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            e3.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            q = "SELECT sum(fs_baki) as id from f_re_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            e4.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            ' gard, stor_trans and tas are counted with only the date and branch filters. Their
            ' queries neither append box_q nor bind @box_name, so the box chosen on the form does
            ' not change h1, i1 or j1.
            q = "SELECT count(oto) as id from gard "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If

            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            h1.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################

        Try
            Dim q As String
            ' i1 counts stor_trans rows under the same date and branch rule as h1, filtering on
            ' fs_date.
            q = "SELECT count(oto) as id from stor_trans "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If

            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            i1.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################
        Try
            Dim q As String
            ' j1 counts tas rows the same way. Like h1 and i1, it ignores the box filter.
            q = "SELECT count(oto) as id from tas "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If

            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            j1.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '###############################################################################################################

        Try
            Dim q As String
            ' tax1 to tax4 sum f_tax over f_sale, re_sale, f_purch and f_re_purch in that order,
            ' the same order as the a, b, c and e rows. The signs in the tax_safi formula depend
            ' on that order.
            q = "SELECT sum(f_tax) as id from f_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            tax1.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try

        '################################
        Try
            Dim q As String
            q = "SELECT sum(f_tax) as id from re_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            ' tax2 holds the re_sale tax total, which tax_safi subtracts.
            tax2.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '################################
        Try
            Dim q As String
            q = "SELECT sum(f_tax) as id from f_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            ' tax3 holds the f_purch tax total, which tax_safi also subtracts.
            tax3.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '################################
        Try
            Dim q As String
            q = "SELECT sum(f_tax) as id from f_re_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            ' tax4 holds the f_re_purch tax total, which tax_safi adds back.
            tax4.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '################################
        Try
            Dim q As String
            ' safi1 to safi4 sum fs_safi_a, a column separate from the fs_safi summed into a2, b2,
            ' c2 and e2. No later line in this handler reads these four labels.
            q = "SELECT sum(fs_safi_a) as id from f_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            safi1.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '################################
        Try
            Dim q As String
            q = "SELECT sum(fs_safi_a) as id from re_sale "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            safi2.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '################################
        Try
            Dim q As String
            q = "SELECT sum(fs_safi_a) as id from f_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            safi3.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '################################
        Try
            Dim q As String
            q = "SELECT sum(fs_safi_a) as id from f_re_purch "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            safi4.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        ' Adds the f_sale and f_re_purch tax and subtracts the re_sale and f_purch tax. With tax1
        ' = 100, tax2 = 10, tax3 = 60 and tax4 = 5, the label shows 100 - 10 - 60 + 5 = 35. Each
        ' label's text must convert to Double; this line is outside any Try, so non-numeric text
        ' ends the handler here, before boxes runs and before any recorded message is shown.
        tax_safi.Text = CType(tax1.Text, Double) - CType(tax2.Text, Double) - CType(tax3.Text, Double) + CType(tax4.Text, Double)

        '############################################################################################################
        boxes()
        '############################################################################################################################
        pp1.Visible = False
        '############################################################################################################
        '################################
        Try
            Dim q As String
            ' Joins each f_sale header to its sf_sale rows on id_ky and sums sf_reph across the
            ' detail rows. A header with three detail rows contributes three sf_reph values.
            ' fs_date, branch_id and box_name are unqualified, so each must resolve to exactly one
            ' of the two tables; otherwise SQL Server rejects the query and the catch records its
            ' message.
            q = "SELECT sum(sf_reph) as id from f_sale INNER JOIN sf_sale ON f_sale.id_ky = sf_sale.id_ky "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q
            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            ' This query and the next two run after pp1 has been hidden, so the panel is no longer
            ' shown while they execute.
            rep_sale.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        '################################
        Try
            Dim q As String
            ' Mirrors the rep_sale query for re_sale: it joins to sub_re_sale on id_ky and sums
            ' sf_reph, with the same filters and the same need for unqualified columns to resolve
            ' to a single table.
            q = "SELECT sum(sf_reph) as id from re_sale INNER JOIN sub_re_sale ON re_sale.id_ky = sub_re_sale.id_ky "
            q &= "where fs_date >='" & S_DATE & "' and  fs_date <='" & E_DATE & "'"
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If
            q &= box_q


            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            rep_re_sale.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        Try
            Dim q As String
            ' mas sums sarf.amount only for rows whose s_kind equals the single fixed value on the
            ' next line. Every other s_kind in sarf is left out of mas and so out of rep_safi. The
            ' date columns carry the sarf prefix, unlike in the invoice queries.
            q = "SELECT sum(amount) as id from sarf  "
            q &= "where sarf.s_date >='" & S_DATE & "' and  sarf.s_date <='" & E_DATE & "'"
            q &= " and s_kind ='مصروفات عمومية وإدارية'"
            ' The column is passed to box_param as sarf.box_name here, so a separate clause is
            ' built for this query instead of reusing box_q. @box_name is bound below as in the
            ' other box-filtered queries.
            q &= box_param("sarf.box_name")
            If String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id like '%' + @branch_id + '%'"
            ElseIf Not String.IsNullOrEmpty(branch_id0.Text) Then
                q = q & " and branch_id = @branch_id"
            End If

            Dim Cmd As New SqlCommand(q, Conn)
            Cmd.Parameters.AddWithValue("@branch_id", branch_id0.Text)
            Cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            Conn.Open()
            Dim Reader As SqlDataReader
            Reader = Cmd.ExecuteReader
            Reader.Read()
            mas.Text = NZ(Reader("id"))
            Reader.Close()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            failed = ex.Message
        End Try
        ' Computes rep_sale minus rep_re_sale minus mas. For example, 500 - 50 - 120 = 330 before
        ' the result passes through NZ. As with tax_safi, the three labels must hold numeric text,
        ' because a failed conversion throws outside any Try.
        rep_safi.Text = NZ(CType(rep_sale.Text, Double) - CType(rep_re_sale.Text, Double) - CType(mas.Text, Double))
        ' Only the last recorded message is shown. When several blocks fail, the earlier messages
        ' are overwritten, and one failure or many produces a single box.
        If failed <> "" Then MsgBox(failed)
        '###############################################################################################################
    End Sub
End Class
