' Fills a day-movement summary form and prints it as a report. boxes builds SQL filter text from
' the date range and the chosen box, then fills box1 through box8 with sums over harakat.
' box_criteria and box_param supply the box condition. Button6_Click copies the form's figures
' into a mov_rep report, hides sections by branch and user flags, and opens a preview whose
' printing uses the c_print copy count.
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataFormats
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.Design

Partial Public Class day_movment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills box1 with the balance before the start date, box2 to box7 with period sums per
    ''' ss_kind, and box8 with their total. For example, box1 = 100, box2 = 50 and the rest 0 gives
    ''' "150.00"; a zero total shows as ".00" because of the "#.00" format.
    ''' </summary>
    Public Sub boxes()


        Dim filter As String = String.Empty
        Dim d As Date = CDate(date_from.Text)
        ' Dates go into the filter as month/day/year literals, whatever the form's display format;
        ' CDate throws if the text is not a date.
        Dim f_date As String = Strings.Format(d, "MM/dd/yyyy")
        Dim dd As Date = CDate(date_to.Text)
        Dim t_date As String = Strings.Format(dd, "MM/dd/yyyy")

        ' CBool("True") is True, so when General_u_fasl is set, the opening balance counts only
        ' rows of curnt_year.
        If General_u_fasl = CBool("True") Then
            filter += "s_date <'" + f_date + "' and yr='" & curnt_year & "'"

        Else
            filter += "s_date <'" + f_date + "'"
        End If
        ' The chosen box only, as in the figures of Button9 (box_criteria).
        filter += box_criteria()

        ' Every raseed row dated before the start date is summed here, so box1 is a running
        ' balance carried into the period.
        box1.Text = Dsum("raseed", "harakat", filter)

        Dim filter2 As String = String.Empty
        ' Both ends are inclusive, and this filter has no year condition, unlike the
        ' opening-balance filter.
        filter2 += " s_date >='" + f_date + "' and  s_date <='" + t_date + "'"

        filter2 += box_criteria()
        ' Each of these six sums adds one ss_kind value's condition to the same period and box
        ' filter.
        box2.Text = NZ(Dsum("raseed", "harakat", filter2 & " and ss_kind ='بيع' "))
        box3.Text = NZ(Dsum("raseed", "harakat", filter2 & " and ss_kind ='مرتجع بيع' "))


        box4.Text = NZ(Dsum("raseed", "harakat", filter2 & " and ss_kind ='شراء' "))
        box5.Text = NZ(Dsum("raseed", "harakat", filter2 & " and ss_kind ='مرتجع شراء' "))

        box6.Text = NZ(Dsum("raseed", "harakat", filter2 & " and ss_kind ='قبض' "))
        box7.Text = NZ(Dsum("raseed", "harakat", filter2 & " and ss_kind ='صرف' "))

        ' Val reads non-numeric or empty text as 0, so a box with no value adds nothing to the
        ' total.
        box8.Text = (Val(box1.Text) + Val(box2.Text) + Val(box3.Text) + Val(box4.Text) + Val(box5.Text) + Val(box6.Text) + Val(box7.Text)).ToString("#.00")
    End Sub

    ''' <summary>
    ''' The box_name criterion as literal text for Dcount and Dsum: every box when box_name0 is
    ''' empty, else that box exactly. Quotes are doubled so a name containing an apostrophe still
    ''' gives a valid filter.
    ''' </summary>
    Private Function box_criteria() As String
        Return If(box_name0.Text = "", " and box_name like '%%'", " and box_name ='" & box_name0.Text.Replace("'", "''") & "'")
    End Function

    ''' <summary>The same criterion on column col, against the @box_name parameter.</summary>
    Private Function box_param(col As String) As String
        ' col is joined into the SQL unquoted, so it must be a column name from code. When no box
        ' is chosen, '%' + @box_name + '%' with an empty parameter matches any non-null value.
        Return If(box_name0.Text = "", " and " & col & " like '%' + @box_name + '%'", " and " & col & " = @box_name")
    End Function

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim rep As New mov_rep
        ' On Error Resume Next skips any failing assignment and goes on, so a missing logo or
        ' field still lets the preview open.
        On Error Resume Next
        rep.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
        rep.copmpany.Text = Branche_copmpany_a_t
        rep.et1.Text = Branche_eta_t
        rep.date_from.Text = date_from.Text
        rep.date_to.Text = date_to.Text
        rep.user_name.Text = My.Settings.user_in
        rep.stor_name.Text = BrancheName0.Text
        rep.box_name.Text = box_name0.Text
        rep.a1.Text = a1.Text
        rep.a2.Text = a2.Text
        rep.a3.Text = a3.Text
        rep.a4.Text = a4.Text

        rep.b1.Text = b1.Text
        rep.b2.Text = b2.Text
        rep.b3.Text = b3.Text
        rep.b4.Text = b4.Text

        rep.c1.Text = c1.Text
        rep.c2.Text = c2.Text
        rep.c3.Text = c3.Text
        rep.c4.Text = c4.Text

        rep.e1.Text = e1.Text
        rep.e2.Text = e2.Text
        rep.e3.Text = e3.Text
        rep.e4.Text = e4.Text

        rep.f1.Text = f1.Text
        rep.f2.Text = f2.Text

        rep.g1.Text = g1.Text
        rep.g2.Text = g2.Text

        rep.h1.Text = h1.Text
        rep.i1.Text = i1.Text

        rep.j1.Text = j1.Text

        rep.box1.Text = box1.Text
        rep.box2.Text = box2.Text
        rep.box3.Text = box3.Text
        rep.box4.Text = box4.Text
        rep.box5.Text = box5.Text
        rep.box6.Text = box6.Text
        rep.box7.Text = box7.Text
        rep.box8.Text = box8.Text

        rep.tax1.Text = tax1.Text
        rep.tax2.Text = tax2.Text
        rep.tax3.Text = tax3.Text
        rep.tax4.Text = tax4.Text

        rep.safi1.Text = safi1.Text
        rep.safi2.Text = safi2.Text
        rep.safi3.Text = safi3.Text
        rep.safi4.Text = safi4.Text

        rep.tax_safi.Text = tax_safi.Text
        ' Without branch tax, both tax and net rows are hidden, including their labels t1 and t2.
        If Branche_tax_ok0 = False Then
            rep.t1.Visible = False
            rep.tax1.Visible = False
            rep.tax2.Visible = False
            rep.tax3.Visible = False
            rep.tax4.Visible = False

            rep.t2.Visible = False
            rep.safi1.Visible = False
            rep.safi2.Visible = False
            rep.safi3.Visible = False
            rep.safi4.Visible = False
            rep.tax_safi.Visible = False
        End If


        rep.rep_sale.Text = rep_sale.Text
        rep.rep_re_sale.Text = rep_re_sale.Text
        rep.mas.Text = mas.Text
        rep.rep_safi.Text = rep_safi.Text

        ' Users without u_reph_view see no sale, return or net report figures, nor the r01 to r05
        ' labels.
        If u_reph_view = False Then
            rep.rep_sale.Visible = False
            rep.rep_re_sale.Visible = False
            rep.mas.Visible = False
            rep.rep_safi.Visible = False
            rep.r01.Visible = False
            rep.r02.Visible = False
            rep.r03.Visible = False
            rep.r04.Visible = False
            rep.r05.Visible = False


        End If

        rep.PrinterName = u_invoice_printer
        ' The handler runs when printing starts from the preview and sets the copy count there.
        AddHandler rep.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
        rep.ShowPreview()
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        ' c_print is read at each print start, not when the report is built.
        e.PrintDocument.PrinterSettings.Copies = c_print ' You can set your desired value
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Clears the user filter field.
        user0.Text = ""
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Clears the mandop filter field.
        mandop0.Text = ""
    End Sub

    Private Sub BrancheName0_Leave(sender As System.Object, e As System.EventArgs) Handles BrancheName0.Leave
        If String.IsNullOrEmpty(BrancheName0.Text) = False Then
            ' Apostrophes are doubled so the branch name stays a valid literal; the branch id is
            ' looked up only when a name was entered.
            branch_id0.Text = DLookup("branch_id", "Branche_props", "Branche_copmpany_a='" + BrancheName0.Text.Replace("'", "''") + "'")
        End If
    End Sub
End Class
