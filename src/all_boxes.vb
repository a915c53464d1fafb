Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

''' <summary>
''' Treasury movement (الخزينة - حركة النقدية): the lines of view harakat2 for a box (empty for
''' every box) in a date range, optionally for one counter-account (ac_code0/ac_name0, written
''' by acount_in with frms "all_boxes"), with the balance before the range, the totals in and
''' out and the balance at its end. Double-clicking a voucher line opens it in view mode.
''' </summary>
Public Class all_boxes
    ''' <summary>
    ''' dt keeps the lines of the last show so that Button6 can print them; it is Nothing until the
    ''' first show.
    ''' </summary>
    Dim dt As DataTable
    ''' <summary>
    ''' These hold the sums of the last show: incoming (amount0) and outgoing (amount), before the
    ''' range and within it. The print reuses them, so it reflects the last show and not later
    ''' filter changes.
    ''' </summary>
    Dim t_sabek_in, t_sabek_out, t_in, t_out As Decimal

    Private Sub all_boxes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxData_non_fasl_Box(box_name0)
    End Sub

    ''' <summary>
    ''' The range presets of reng (shared with tahlel_kabd and tahlel_sarf). The week runs from
    ''' Saturday to Friday.
    ''' </summary>
    Friend Shared Sub set_range(ByVal reng As String, ByVal date_from As Control, ByVal date_to As Control)
        Dim d As Date = Date.Today
        Select Case reng
            Case "اليوم"
                date_from.Text = d
                date_to.Text = d
            Case "الأمس"
                date_from.Text = d.AddDays(-1)
                date_to.Text = d.AddDays(-1)
            Case "الأسبوع الحالي"
                ' DayOfWeek counts Sunday as 0 and Saturday as 6, so (DayOfWeek+1) Mod 7 is the
                ' number of days since Saturday. A Wednesday (3) steps back 4 days to Saturday,
                ' and the range ends 6 days later on a Friday.
                Dim sat As Date = d.AddDays(-((d.DayOfWeek + 1) Mod 7))
                date_from.Text = sat
                date_to.Text = sat.AddDays(6)
            Case "الشهر الحالي"
                date_from.Text = New Date(d.Year, d.Month, 1)
                date_to.Text = New Date(d.Year, d.Month, Date.DaysInMonth(d.Year, d.Month))
            ' Both presets give the current calendar year; an unknown preset leaves the dates as
            ' they are.
            Case "العام الحالي", "من البداية"
                date_from.Text = New Date(d.Year, 1, 1)
                date_to.Text = New Date(d.Year, 12, 31)
            Case "العام السابق"
                date_from.Text = New Date(d.Year - 1, 1, 1)
                date_to.Text = New Date(d.Year - 1, 12, 31)
        End Select
    End Sub

    Private Sub reng_SelectedIndexChanged(sender As Object, e As EventArgs) Handles reng.SelectedIndexChanged
        set_range(reng.Text, date_from, date_to)
    End Sub

    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        ' Picking a date writes only its date part into the text box that the queries read.
        date_from.Text = DTP1.Value.Date
    End Sub

    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        date_to.Text = DTP2.Value.Date
    End Sub

    ' The counter-account filter.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        acount_in.frms.Text = "all_boxes"
        acount_in.s2.Text = ""
        acount_in.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Clearing the code drops the account filter from the next show.
        ac_code0.Text = ""
        ac_name0.Text = ""
    End Sub

    ' The filters shared by the lines and the balance before the range.
    Private Function filter(ByVal cmd As SqlCommand) As String
        ' The tail is appended to the caller's WHERE and its parameters are added to the same
        ' command, so filter must be given the command that will run. With a box chosen and no
        ' account it adds branch and box_name; yr is added only when General_u_fasl is set.
        Dim w As String = " and branch_id=@branch_id"
        cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
        If box_name0.Text <> "" Then
            w &= " and box_name=@box_name"
            cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
        End If
        If ac_code0.Text <> "" Then
            w &= " and ac_code=@ac_code"
            cmd.Parameters.AddWithValue("@ac_code", ac_code0.Text)
        End If
        If General_u_fasl Then
            w &= " and yr=@yr"
            cmd.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
        End If
        Return w
    End Function

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Not IsDate(date_from.Text) Or Not IsDate(date_to.Text) Then
            msgbox_f0("يجب وضع تاريخ مناسب")
            Exit Sub
        End If
        Try
            Dim cmd As New SqlCommand("", Conn)
            ' The text is built around filter(cmd), which adds its parameters as it builds; both
            ' ends of the range are whole days and are included.
            cmd.CommandText = "SELECT * FROM harakat2 WHERE s_date>=@d1 and s_date<=@d2" & filter(cmd) & " ORDER BY s_date, oto"
            cmd.Parameters.Add("@d1", SqlDbType.DateTime).Value = CDate(date_from.Text).Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime).Value = CDate(date_to.Text).Date
            dt = New DataTable("box")
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(dt)

            ' Before the range: the earlier movements of the same box, branch and account (of the
            ' working year, whose opening balance harakat2 carries, with year separation).
            Dim c2 As New SqlCommand("", Conn)
            ' The same filters over every date before the range give the balance brought forward.
            c2.CommandText = "SELECT sum(amount0) as a, sum(amount) as b FROM harakat2 WHERE s_date<@d1" & filter(c2)
            c2.Parameters.Add("@d1", SqlDbType.DateTime).Value = CDate(date_from.Text).Date
            Conn.Open()
            Dim rd As SqlDataReader = c2.ExecuteReader()
            ' A SUM query returns one row even when nothing matches, so Read needs no check; its
            ' values are NULL in that case.
            rd.Read()
            t_sabek_in = CDec(NZ(rd("a")))
            t_sabek_out = CDec(NZ(rd("b")))
            rd.Close()
            Conn.Close()

            ListView1.Items.Clear()
            t_in = 0 : t_out = 0
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim r As DataRow = dt.Rows(i)
                Dim code(9) As String
                ' The first cell is a running number. The key in cell 1 and the kind in cell 3 are
                ' what the double-click reads.
                code(0) = CStr(i + 1)
                code(1) = r("id_ky").ToString
                code(2) = If(IsDate(r("s_date")), Format(CDate(r("s_date")), "dd/MM/yyyy"), "")
                code(3) = r("ss_kind").ToString
                code(4) = r("s_code").ToString
                code(5) = r("amount0").ToString
                code(6) = r("amount").ToString
                code(7) = r("ac_name").ToString
                code(8) = r("box_name").ToString
                code(9) = r("fs_ref").ToString
                t_in += CDec(NZ(r("amount0")))
                t_out += CDec(NZ(r("amount")))
                ListView1.Items.Add(New ListViewItem(code))
            Next
            ' Example: 500 in and 200 out before the range give 300 brought forward; 1000 in and
            ' 400 out within it give a net of 600 and a closing balance of 900.
            sabek.Text = t_sabek_in - t_sabek_out
            total_in.Text = t_in
            total_out.Text = t_out
            safi.Text = t_in - t_out
            rased.Text = (t_sabek_in - t_sabek_out) + (t_in - t_out)
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the voucher of the line in view mode: receipts in kabd, payments in sarf, transfers
    ''' in trans_to_box. Invoice lines have no screen here.
    ''' </summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        ' Any single quote is doubled so that the key stays inside the quoted literal of the query
        ' strings below.
        Dim ky As String = ListView1.SelectedItems(0).SubItems(1).Text.Replace("'", "''")
        Dim kind As String = ListView1.SelectedItems(0).SubItems(3).Text
        If kind = "قبض" Then
            ' Each screen gets its query strings and view mode before its t_Open_ call, which
            ' comes after them.
            SQLstr_kabd = "SELECT * FROM kabd WHERE id_ky='" & ky & "'"
            SQLsub_kabd = "SELECT * FROM sub_kabd WHERE k_id_ky='" & ky & "'"
            kabd.hala.Text = "view"
            kabd.hala2.Text = "عرض"
            kabd.t_Open_kabd()
            show_child(kabd)
        ElseIf kind = "صرف" Then
            SQLstr_sarf = "SELECT * FROM sarf WHERE id_ky='" & ky & "'"
            sarf.hala.Text = "view"
            sarf.hala2.Text = "عرض"
            sarf.t_Open_sarf()
            show_child(sarf)
        ElseIf kind.StartsWith("تحويل") Then
            SQLstr_trans = "SELECT * FROM trans WHERE id_ky='" & ky & "'"
            trans_to_box.hala.Text = "view"
            trans_to_box.hala2.Text = "عرض"
            trans_to_box.t_Open_trans()
            show_child(trans_to_box)
        End If
    End Sub

    Private Sub show_child(ByVal f As Form)
        ' A form that is already showing keeps its parent and is only brought forward, so the same
        ' form instance is reused.
        If Not f.Visible Then
            f.MdiParent = Me.MdiParent
            f.Show()
        End If
        f.BringToFront()
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        ' c_print sets the number of copies at print time, for prints started from the preview.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    ''' <summary>
    ''' Prints the lines on screen in box_report with the balances.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If dt Is Nothing Then
            msgbox_f0("يجب عرض الحركة أولاً")
            Exit Sub
        End If
        Try
            Dim rpt As New box_report
            rpt.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
            rpt.copmpany_a.Text = Branche_copmpany_a_t
            rpt.eta.Text = Branche_eta_t
            rpt.copmpany_e.Text = Branche_copmpany_e_t
            rpt.ete.Text = Branche_ete_t
            ' An empty box filter means every box and is printed as the all-boxes label.
            rpt.box_name0.Text = If(box_name0.Text = "", "الكل", box_name0.Text)
            rpt.ac_name0.Text = ac_name0.Text
            rpt.band0.Text = ""
            rpt.g_kind0.Text = ""
            rpt.from_date.Text = date_from.Text
            rpt.to_date.Text = date_to.Text
            rpt.sabek_in.Text = t_sabek_in
            rpt.sabek_out.Text = t_sabek_out
            rpt.rased_sabek.Text = t_sabek_in - t_sabek_out
            rpt.safis.Text = t_in - t_out
            rpt.g1.Text = (t_sabek_in - t_sabek_out) + (t_in - t_out)

            Dim ds As New DataSet
            ' A copy is added because a DataTable can belong to only one DataSet; adding dt itself
            ' would make the next print fail when it adds dt again.
            ds.Tables.Add(dt.Copy())
            rpt.DataSource = ds
            rpt.DataMember = "box"
            rpt.s_date.DataBindings.Add(New XRBinding("Text", ds, "box.s_date", "{0:dd'/'MM'/'yyyy}"))
            ' Each label is bound to the column that matches its own Name, so these labels must
            ' keep names that match harakat2's columns.
            For Each l As XRLabel In {rpt.ss_kind, rpt.s_code, rpt.amount0, rpt.amount, rpt.ac_name, rpt.band, rpt.fs_ref}
                l.DataBindings.Add(New XRBinding("Text", ds, "box." & l.Name))
            Next
            ' These two further labels are bound to the same amount columns, separately from the
            ' line labels.
            rpt.amount0s.DataBindings.Add(New XRBinding("Text", ds, "box.amount0"))
            rpt.amounts.DataBindings.Add(New XRBinding("Text", ds, "box.amount"))

            rpt.PrinterName = GlobalVariables.u_invoice_printer
            AddHandler rpt.PrintingSystem.StartPrint, New PrintDocumentEventHandler(AddressOf Me.ReportOnStartPrint)
            rpt.ShowPreview()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

End Class
