' Lets a user search the audit table by date range plus optional user, branch, form, kind and
' number filters, and lists the matching rows in ListView1. On load, three filter combo boxes are
' passed with audit column names to Mod2.ComboBoxData_non2, and then every filter is blanked.
' fill_audit builds the query, adding one clause per non-empty filter, and turns each returned row
' into a ListViewItem whose text is the oto value. Selecting a row copies that oto into oto00. The
' date boxes are set by the two pickers or the reng presets, and the Leave handlers send focus
' back while a box holds no valid date.
Imports System.Data
Imports System.Data.SqlClient
Public Class users_move
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    Dim ds As DataSet
    Private Sub users_move_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' o_Branch0 holds "1" only while the combo boxes load and is blanked again below, so the
        ' form opens with every filter empty.
        o_Branch0.Text = "1"
        Mod2.ComboBoxData_non2(user0, "audit", "o_user", "o_user")
        Mod2.ComboBoxData_non2(o_form0, "audit", "o_form", "o_form")
        Mod2.ComboBoxData_non2(o_kind0, "audit", "o_kind", "o_kind")
        o_Branch0.Text = ""
        user0.Text = ""
        o_form0.Text = ""
        o_kind0.Text = ""
        ListView1.Items.Clear()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
    Public Sub fill_audit()
        ListView1.Items.Clear()
        ' The list is cleared first, so an invalid date leaves it empty and no query runs.
        If Not IsDate(date_from.Text) OrElse Not IsDate(date_to.Text) Then
            MsgBox("تاريخ غير صالح")
            Exit Sub
        End If
        ' Closing before opening keeps Open from failing if an earlier call left the shared
        ' connection open.
        mod_main.Conn.Close()
        mod_main.Conn.Open()
        Dim sf1 As String = String.Empty
        ' Dates go into the SQL text month-first whatever the culture, e.g. 5 March 2024 becomes
        ' "03/05/2024"; both bounds are inclusive.
        Dim sd1 As String = Format(CDate(date_from.Text), "MM/dd/yyyy")
        Dim sd2 As String = Format(CDate(date_to.Text), "MM/dd/yyyy")
        sf1 = "Select * FROM audit  "
        sf1 = sf1 & " where o_date >='" & sd1 & "' and  o_date <='" & sd2 & "'"
        ' Each filled filter appends one AND clause, e.g. user and kind filled gives "... and
        ' o_user =@o_user and o_kind =@o_kind".
        If Not String.IsNullOrEmpty(user0.Text) Then
            sf1 = sf1 & " and o_user =@o_user"
        End If
        If Not String.IsNullOrEmpty(o_Branch0.Text) Then
            sf1 = sf1 & " and o_Branch =@o_Branch"
        End If
        If Not String.IsNullOrEmpty(o_form0.Text) Then
            sf1 = sf1 & " and o_form =@o_form"
        End If
        If Not String.IsNullOrEmpty(o_kind0.Text) Then
            sf1 = sf1 & " and o_kind =@o_kind"
        End If
        If Not String.IsNullOrEmpty(o_nom0.Text) Then
            sf1 = sf1 & " and o_nom =@o_nom"
        End If : sf1 = sf1 & "  ORDER BY audit.oto DESC "


        cmd = New SqlCommand(sf1, mod_main.Conn)
        ' All five parameters are bound even when their clause was not appended; the query text
        ' simply never refers to those.
        cmd.Parameters.AddWithValue("@o_user", user0.Text)
        cmd.Parameters.AddWithValue("@o_Branch", o_Branch0.Text)
        cmd.Parameters.AddWithValue("@o_form", o_form0.Text)
        cmd.Parameters.AddWithValue("@o_kind", o_kind0.Text)
        cmd.Parameters.AddWithValue("@o_nom", o_nom0.Text)
        da = New SqlDataAdapter(cmd)
        ds = New DataSet()
        da.Fill(ds, "Table")
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            ' Slot 0 holds oto and becomes the item's Text, which the selection handlers read;
            ' slot 1 is a 1-based running row number; slots 10 to 16 are never filled.
            Dim itemD(16) As String

            itemD(0) = ds.Tables(0).Rows(i).Item("oto").ToString
            itemD(1) = CStr(i + 1)
            ' o_time is parsed and re-rendered in the current culture's date format.
            itemD(2) = CStr(CDate(ds.Tables(0).Rows(i).Item("o_time").ToString))
            itemD(3) = ds.Tables(0).Rows(i).Item("o_user").ToString
            itemD(4) = ds.Tables(0).Rows(i).Item("o_Branch").ToString
            itemD(5) = ds.Tables(0).Rows(i).Item("o_pc").ToString
            itemD(6) = ds.Tables(0).Rows(i).Item("o_form").ToString
            itemD(7) = ds.Tables(0).Rows(i).Item("o_kind").ToString
            itemD(8) = ds.Tables(0).Rows(i).Item("o_nom").ToString
            itemD(9) = (ds.Tables(0).Rows(i).Item("o_memo")).ToString
            Dim lvi As New ListViewItem(itemD)
            ListView1.Items.Add(lvi)

        Next i

        mod_main.Conn.Close()
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        fill_audit()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        If ListView1.SelectedItems.Count > 0 Then
            oto00.Text = ListView1.SelectedItems(0).Text
        End If
    End Sub

    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        date_from.Text = DTP1.Text
    End Sub
    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        date_to.Text = DTP2.Text
    End Sub

    Private Sub reng_SelectedIndexChanged(sender As Object, e As EventArgs) Handles reng.SelectedIndexChanged
        ' Each preset writes both date boxes; the first case leaves them unchanged.
        Select Case reng.Text
            Case "من تاريخ"
                reng.Focus()
            Case "اليوم"
                date_from.Text = CStr(Date.Today)
                date_to.Text = CStr(Date.Today)
            Case "الأمس"
                date_from.Text = CStr(DateAdd(DateInterval.Day, -1, Date.Today))
                date_to.Text = CStr(DateAdd(DateInterval.Day, -1, Date.Today))
            Case "الشهر الحالي"
                ' The first of this month, in any culture. The year presets below are built
                ' day-first, e.g. "01/01/" plus the year, and CDate reads them correctly only under
                ' a day-first culture.
                date_from.Text = CStr(New Date(Date.Today.Year, Date.Today.Month, 1))
                ' The last day comes from DaysInMonth, e.g. February 2024 gives 29.
                date_to.Text = CStr(New Date(Date.Today.Year, Date.Today.Month, Date.DaysInMonth(Date.Today.Year, Date.Today.Month)))
            Case "العام الحالي"
                date_from.Text = CStr(CDate("01/01/" & CStr(Year(Date.Today))))
                date_to.Text = CStr(CDate("31/12/" & CStr(Year(Date.Today))))
            Case "العام السابق"
                date_from.Text = CStr(CDate("01/01/" & CStr(Year(Date.Today) - 1)))
                date_to.Text = CStr(CDate("31/12/" & CStr(Year(Date.Today) - 1)))
            Case "من البداية"
                ' The lower bound is the Branche_mindate value returned by Mod2.DLookup2; the
                ' upper bound is 31 December of this year.
                date_from.Text = CStr(CDate(Mod2.DLookup2("Branche_mindate", "Branche_props").ToString))
                date_to.Text = CStr(CDate("31/12/" & CStr(Year(Date.Today))))
        End Select

    End Sub

    Private Sub date_from_Leave(sender As Object, e As EventArgs) Handles date_from.Leave
        ' Returning focus keeps the user in the box until it parses as a date.
        If Not IsDate(date_from.Text) Then
            MsgBox("تاريخ غير صالح")
            date_from.Focus()
        End If
    End Sub

    Private Sub date_to_Leave(sender As Object, e As EventArgs) Handles date_to.Leave
        If Not IsDate(date_to.Text) Then
            MsgBox("تاريخ غير صالح")
            date_to.Focus()
        End If
    End Sub

    Private Sub btn_k_Click(sender As Object, e As EventArgs)
        My.Forms.acount_in.frms.Text = "all_f_sale"
        ' ShowDialog blocks, so the Focus call below runs only after the dialog closes.
        My.Forms.acount_in.ShowDialog()
        My.Forms.acount_in.s1.Focus()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' A blanked filter drops its clause on the next fill_audit call.
        user0.Text = ""

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        If ListView1.SelectedItems.Count > 0 Then
            oto00.Text = ListView1.SelectedItems(0).Text
        End If
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        o_Branch0.Text = ""
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        o_form0.Text = ""

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        o_kind0.Text = ""
    End Sub
End Class
