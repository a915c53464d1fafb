' Sets up a filter form. On load it fills the branch, cash box, sales rep and user combo boxes,
' and hides the tax, net and report controls that the settings turn off. The date range is held as
' text in date_from and date_to. The date pickers, the reng preset combo and manual typing all
' write to these two boxes. A preset fills both boxes and, when year separation is on, pulls them
' back inside curnt_year. Leaving either box with text that is not a date shows a message and puts
' focus back on it.
Imports welnerex.Mod1
Imports welnerex.Mod2
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Partial Public Class day_movment
    Inherits System.Windows.Forms.Form

    Private Sub day_movment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxData_non_fasl_Bransh(BrancheName0, branch_id0)
        ComboBoxData_non(box_name0, "acounts", "ac_name", "ac_kind='صندوق'", "ac_name")
        ComboBoxData(mandop0, "acounts", "ac_name", "ac_kind like'%مندوب مبيعات%'", "ac_name")
        ComboBoxData(user0, "users", "U_username", "U_username like'%%'", "U_username")
        ' Clearing the text after filling the lists means the form opens with no cash box, rep or
        ' user chosen.
        box_name0.Text = ""
        mandop0.Text = ""
        user0.Text = ""
        ' When Branche_tax_ok0 is False, every t, tax and safi control is hidden together.
        If Branche_tax_ok0 = False Then
            t1.Visible = False
            tax1.Visible = False
            tax2.Visible = False
            tax3.Visible = False
            tax4.Visible = False
            t2.Visible = False
            safi1.Visible = False
            safi2.Visible = False
            safi3.Visible = False
            safi4.Visible = False
        End If
        ' When u_reph_view is False, the report buttons and r01 to r05 are hidden.
        If u_reph_view = False Then
            rep_sale.Visible = False
            rep_re_sale.Visible = False
            mas.Visible = False
            rep_safi.Visible = False
            r01.Visible = False
            r02.Visible = False
            r03.Visible = False
            r04.Visible = False
            r05.Visible = False
        End If

    End Sub

    '==============end load =====================================================================

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    '=============================date_change ========================================================================
    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        date_from.Text = DTP1.Text
    End Sub

    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        date_to.Text = DTP2.Text
    End Sub

    Private Sub reng_SelectedIndexChanged(sender As Object, e As EventArgs) Handles reng.SelectedIndexChanged
        Select Case reng.Text
            Case "من تاريخ"
                ' This case changes neither date, so the user types the range by hand.
                reng.Focus()
            Case "اليوم"
                date_from.Text = Date.Today
                date_to.Text = Date.Today
            Case "الأمس"
                date_from.Text = DateAdd(DateInterval.Day, -1, Date.Today)
                date_to.Text = DateAdd(DateInterval.Day, -1, Date.Today)
            Case "الأسبوع الحالي"
                Dim dayOfWeek As Integer = Date.Today.DayOfWeek 'returns 0 for Sunday to 6 for Saturday'
                ' The week runs Saturday to Friday. On a Wednesday (3), (3+1) Mod 7 = 4, so
                ' firstDay is today minus 3, the Sunday. date_from is then one day earlier, the
                ' Saturday.
                Dim firstDay As Date = Date.Today.AddDays(-1 * ((dayOfWeek + 1) Mod 7) + 1)
                Dim lastDay As Date = firstDay.AddDays(7).AddSeconds(-1)
                ' Both ends move back one day, so lastDay (next Saturday at 23:59:59) becomes
                ' Friday. Formatting with dd/MM/yyyy drops the time.
                date_from.Text = Format(DateAdd(DateInterval.Day, -1, firstDay), "dd/MM/yyyy")
                date_to.Text = Format(DateAdd(DateInterval.Day, -1, lastDay), "dd/MM/yyyy")
            Case "الشهر الحالي"
                ' Built from today's year and month, so it holds in any culture. A 30-day month
                ' gives an end day of 30.
                date_from.Text = New Date(Date.Today.Year, Date.Today.Month, 1)
                date_to.Text = New Date(Date.Today.Year, Date.Today.Month, Date.DaysInMonth(Date.Today.Year, Date.Today.Month))
            Case "العام الحالي"
                date_from.Text = CDate("01/01/" & Year(Date.Today))
                date_to.Text = CDate("31/12/" & Year(Date.Today))
            Case "العام السابق"
                ' Subtraction binds tighter than the & operator, so Year(Date.Today) - 1 is
                ' computed before the string is joined. A current year Y gives 01/01/(Y-1).
                date_from.Text = CDate("01/01/" & Year(Date.Today) - 1)
                date_to.Text = CDate("31/12/" & Year(Date.Today) - 1)
            Case "من البداية"
                ' This case sets the same range as the current-year case.
                date_from.Text = CDate("01/01/" & Year(Date.Today))
                date_to.Text = CDate("31/12/" & Year(Date.Today))
            Case "وردية متداخلة"
                ' The shift runs from 17:00 on the day before c_def_date until 05:00 on
                ' c_def_date.
                date_from.Text = DateAdd(DateInterval.Day, -1, c_def_date)
                date_to.Text = c_def_date
                TimeEdit1.EditValue = "17:00:00"
                TimeEdit2.EditValue = "05:00:00"
        End Select
        ' With year separation on, both dates must fall in curnt_year. The message shows once even
        ' if both dates are out. Each out-of-range date is then reset to 1 January or 31 December
        ' of curnt_year.
        If General_u_fasl = "True" Then
            If Not (Year(date_from.Text) = curnt_year) Or Not (Year(date_to.Text) = curnt_year) Then
                msgbox_f0("لقد قمت بإختيار فصل السنوات في إعدادات البرنامج لذلك يجب اختيار تاريخ داخل السنة الحالية")
            End If
            If Not (Year(date_from.Text) = curnt_year) Then
                date_from.Text = CDate("01/01/" & curnt_year)
            End If
            If Not (Year(date_to.Text) = curnt_year) Then
                date_to.Text = CDate("31/12/" & curnt_year)
            End If
        End If
    End Sub

    Private Sub date_from_Leave(sender As Object, e As EventArgs) Handles date_from.Leave
        ' The text is only tested for being a date. The range itself is checked only when a preset
        ' is chosen.
        Dim n1 As Boolean = IsDate(date_from.Text)
        If n1 = False Then
            MsgBox("تاريخ غير صالح")
            date_from.Focus()
        End If
    End Sub

    Private Sub date_to_Leave(sender As Object, e As EventArgs) Handles date_to.Leave
        Dim n1 As Boolean = IsDate(date_to.Text)
        If n1 = False Then
            MsgBox("تاريخ غير صالح")
            date_to.Focus()
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Empties only the cash box text. The list of boxes stays filled.
        box_name0.Text = ""
    End Sub

End Class
