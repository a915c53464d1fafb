' Builds and previews account reports for one account code over a date range, in one of four
' layouts. Button9 checks the code and both dates, then picks a routine from report_kind, and for
' detail reports also from A_M. Each print routine fills a new report with header text and runs a
' parameterised query over Conn into a DataSet. It then binds report controls to that DataSet's
' columns, sets the printer and attaches ReportOnStartPrint, which applies the copy count from
' c_print. print_list also computes opening and closing debit and credit sums with Dsum over
' all_hesabat2.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports System.Linq

''' <summary>
''' The print routines read the form's ac_code, ac_name, from_date and to_date controls directly, so
''' these must be filled before Button9 runs. acount_in, opened by Button1, is the dialog used to
''' pick the account.
''' </summary>
Public Class kashf_h
    ''' <summary>
    ''' Used by print_list, which reassigns it from scratch on each call.
    ''' </summary>
    Private strQ As String = String.Empty

    ''' <summary>
    ''' Closes the form; any open report preview is a separate window and is not closed here.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Validates the criteria, then sends control to one of the print routines.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        ' Or evaluates all three tests. An empty code, or date text that IsDate rejects, shows a
        ' message and stops here, so the CDate calls in the print routines only receive text that
        ' IsDate accepted.
        If String.IsNullOrEmpty(ac_code.Text) Or Not IsDate(from_date.Text) Or Not IsDate(to_date.Text) Then
            Mod2.msgbox_f0("يجب كتابة معايير كشف الحساب")
            Exit Sub
        End If


        ' Matching is exact and case-sensitive. A report_kind other than master, detail or mandob
        ' does nothing and shows no message.
        If report_kind.Text = "master" Then
            print_list()
        ElseIf report_kind.Text = "detail" Then
            ' Only the exact text Moared selects the purchase tables. Any other A_M value,
            ' including empty, falls through to the sales detail.
            If A_M.Text = "Moared" Then
                print_list2_moared()
            Else
                print_list2()
            End If
        ElseIf report_kind.Text = "mandob" Then
            print_Man()
        End If


    End Sub
    ''' <summary>
    ''' Master statement: the ledger rows for the account in the period, plus opening sums and
    ''' closing totals computed from separate Dsum calls.
    ''' </summary>
    Public Sub print_list()

        Try

            Dim Rpt As kashf = New kashf
            ' A failed logo lookup is swallowed, so the report still shows without an image.
            Try
                Rpt.Pic.Image = Mod2.DLookup2streem("Branche_logo", "Branche_props")
            Catch
            End Try

            Rpt.Branch_Head1_Ar.Text = Branche_copmpany_a_t
            Rpt.Branch_Head2_Ar.Text = Branche_eta_t
            Rpt.ac_code.Text = Me.ac_code.Text
            Rpt.ac_name.Text = Me.ac_name.Text

            Rpt.from_date.Text = Me.from_date.Text
            Rpt.to_date.Text = Me.to_date.Text

            ' The report header keeps the form's own date text. Only the query values are
            ' rewritten as month/day/four-digit-year strings, and both the SQL parameters and the
            ' Dsum criteria compare against these strings.
            Dim from_d As String = Format(CDate(from_date.Text), "MM/dd/yyyy")
            Dim to_d As String = Format(CDate(to_date.Text), "MM/dd/yyyy")

            'SQL
            strQ = "SELECT * from all_hesabat3 "
            strQ &= "where ac_r_date >=@from_d and  ac_r_date <=@to_d"
            strQ &= " and ac_code=@ac_code"

            ' The yr condition is added only when General_u_fasl is the exact string True. The @yr
            ' parameter is added under the same test further down, so both tests must change
            ' together or the command refers to an undeclared parameter.
            If General_u_fasl = "True" Then
                strQ = strQ & " and yr =@yr"
            End If
            strQ = strQ & " and branch_id =@branch_id"

            ' Sorting by ac_r_date keeps the rows in date order, the order the report prints them.
            strQ = strQ & " ORDER BY  ac_r_date "

            'SQL


            Dim ds As New DataSet
            ' The adapter is given Conn without opening it. Fill opens a closed connection itself
            ' and closes it again afterwards.
            Dim da As New SqlDataAdapter(strQ, Conn)
            da.SelectCommand.Parameters.AddWithValue("@from_d", from_d)
            da.SelectCommand.Parameters.AddWithValue("@to_d", to_d)
            da.SelectCommand.Parameters.AddWithValue("@ac_code", Me.ac_code.Text)
            If General_u_fasl = "True" Then
                da.SelectCommand.Parameters.AddWithValue("@yr", CStr(curnt_year))
            End If
            da.SelectCommand.Parameters.AddWithValue("@branch_id", CStr(c_Branch_Id))
            ds.Clear()
            ' The table name kashf must match DataMember and the kashf. prefix of every binding
            ' below. Renaming one without the others leaves the controls unbound.
            da.Fill(ds, "kashf")
            Rpt.DataAdapter = da
            Rpt.DataMember = "kashf"
            Rpt.DataSource = ds

            Dim localParameter = New DevExpress.XtraReports.UI.CalculatedField() With {.Name = "ac_r_date", .Expression = "Substring(DateTimeString,0,10)"}

            ' The quoted slashes in the format make each separator a literal slash, whatever date
            ' separator the current culture uses.
            Dim binding As New XRBinding("Text", ds, "kashf.ac_r_date", "{0:dd'/'MM'/'yyyy}")
            Rpt.ac_r_date.DataBindings.Add(binding)

            Dim binding1 As New XRBinding("Text", ds, "kashf.ac_maden")
            Rpt.ac_maden.DataBindings.Add(binding1)

            Dim binding2 As New XRBinding("Text", ds, "kashf.ac_dayen")
            Rpt.ac_dayen.DataBindings.Add(binding2)

            Dim binding3 As New XRBinding("Text", ds, "kashf.kind")
            Rpt.kind.DataBindings.Add(binding3)

            Dim binding4 As New XRBinding("Text", ds, "kashf.oto")
            Rpt.oto.DataBindings.Add(binding4)

            Dim binding5 As New XRBinding("Text", ds, "kashf.ac_memo")
            Rpt.ac_memo.DataBindings.Add(binding5)

            ' s1 and s2 receive the same debit and credit columns as the detail cells ac_maden and
            ' ac_dayen.
            Dim binding6 As New XRBinding("Text", ds, "kashf.ac_maden")
            Rpt.s1.DataBindings.Add(binding6)

            Dim binding7 As New XRBinding("Text", ds, "kashf.ac_dayen")
            Rpt.s2.DataBindings.Add(binding7)

            ' yb repeats the query's year and branch filters as literal criteria text for Dsum. It
            ' starts with " and " so it can follow the date condition directly.
            Dim yb As String = If(General_u_fasl = "True", " and yr ='" & curnt_year & "'", "") & " and branch_id ='" & c_Branch_Id & "'"
            ' inv1 and in2 are the debit and credit sums for the period, inclusive of both end
            ' dates. Apostrophes in the code are doubled so that a quote inside ac_code stays
            ' within the string literal.
            Dim inv1 As Decimal = Dsum("ac_maden", "all_hesabat2", "ac_code= '" & Replace(Me.ac_code.Text, "'", "''") & "' and ac_r_date >='" & CStr(from_d) & "' and  ac_r_date <='" & CStr(to_d) & "' " & yb)
            Dim in2 As Decimal = Dsum("ac_dayen", "all_hesabat2", "ac_code= '" & Replace(Me.ac_code.Text, "'", "''") & "' and ac_r_date >='" & CStr(from_d) & "' and  ac_r_date <='" & CStr(to_d) & "'" & yb)

            ' The opening balance is every debit and credit in all_hesabat2 for this account, branch (and year) dated
            ' strictly before from_d. Entries on from_d itself count in the period, not the
            ' opening.
            Dim in0 As Decimal = Dsum("ac_maden", "all_hesabat2", "ac_code= '" & Replace(Me.ac_code.Text, "'", "''") & "' and ac_r_date <'" & CStr(from_d) & "' " & yb)
            ' The opening credit sum uses the same criteria as the opening debit sum above.
            Dim in00 As Decimal = Dsum("ac_dayen", "all_hesabat2", "ac_code= '" & Replace(Me.ac_code.Text, "'", "''") & "' and ac_r_date <'" & CStr(from_d) & "' " & yb)


            ' a1 and a2 receive the opening debit and credit sums.
            Rpt.a1.Text = in0
            Rpt.a2.Text = in00

            ' m1 and m2 receive the closing totals, period plus opening, for debit and credit
            ' respectively.
            Rpt.m1.Text = inv1 + in0
            Rpt.m2.Text = in2 + in00

            Dim t1 As Decimal = inv1 + in0
            Dim t2 As Decimal = in2 + in00

            ' safi is the closing debit total minus the closing credit total. For example, an
            ' opening debit of 100 and credit of 40, with a period debit of 300 and credit of 200,
            ' gives t1 = 400, t2 = 240 and safi = 160. The result is negative when credits exceed
            ' debits.
            Rpt.safi.Text = t1 - t2

            Rpt.PrinterName = u_invoice_printer
            ' The handler runs each time printing starts from the preview, so the copy count is
            ' applied at print time rather than when the report is built.
            AddHandler Rpt.PrintingSystem.StartPrint, New DevExpress.XtraPrinting.PrintDocumentEventHandler(AddressOf ReportOnStartPrint)
            Rpt.ShowPreview()

        Catch ex As Exception
            ' Any failure, such as a date conversion, query or binding error, shows the full
            ' exception text, and no preview opens.
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the number of copies for the print job from c_print whenever printing from a preview
    ''' begins.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub
    '------------------------

    Public Sub print_Man()

        ' Lists the sales invoices in the period whose mandop column equals the form's ac_name
        ' text, with each invoice's totals and the buyer's tax_nom.
        Try

            Dim Rpt As report_mandob = New report_mandob
            Try
                Rpt.Pic.Image = Mod2.DLookup2streem("Branche_logo", "Branche_props")
            Catch
            End Try

            Rpt.copmpany.Text = Branche_copmpany_a_t
            Rpt.et1.Text = Branche_eta_t
            Rpt.copmpany_e.Text = Branche_copmpany_e_t
            Rpt.ete.Text = Branche_ete_t
            Rpt.man_code.Text = Me.ac_code.Text
            Rpt.man_name.Text = Me.ac_name.Text

            Rpt.from_date.Text = Me.from_date.Text
            Rpt.to_date.Text = Me.to_date.Text

            ' Conn is opened explicitly here. Fill therefore leaves it open, and it is closed
            ' after Fill and again in the Catch block.
            Conn.Open()
            Dim strSQL As String = String.Empty

            Dim from_d As String = Format(CDate(from_date.Text), "MM/dd/yyyy")
            Dim to_d As String = Format(CDate(to_date.Text), "MM/dd/yyyy")

            'SQL
            strSQL = "SELECT f_sale.*, acounts.tax_nom FROM f_sale LEFT OUTER JOIN acounts ON f_sale.ac_code = acounts.ac_code "
            strSQL &= " where fs_date >=@from_d and  fs_date <=@to_d"
            ' The filter matches mandop against the account name, not the code. Unlike print_list,
            ' no year or branch condition is applied here.
            strSQL &= " and f_sale.mandop =@mandop"

            ' Rows print in fs_code order rather than date order.
            strSQL &= "  ORDER BY fs_code  "
            'SQL


            Dim ds As New DataSet
            Dim da As New SqlDataAdapter(strSQL, Conn)
            da.SelectCommand.Parameters.AddWithValue("@from_d", from_d)
            da.SelectCommand.Parameters.AddWithValue("@to_d", to_d)
            da.SelectCommand.Parameters.AddWithValue("@mandop", Me.ac_name.Text)
            ds.Clear()
            da.Fill(ds, "kashf")
            ' Closed straight after Fill so the shared connection is not left open while the
            ' preview is shown.
            Conn.Close()
            Rpt.DataAdapter = da
            Rpt.DataMember = "kashf"
            Rpt.DataSource = ds

            Dim binding2 As New XRBinding("Text", ds, "kashf.fs_code")
            Rpt.fs_code.DataBindings.Add(binding2)

            Dim binding As New XRBinding("Text", ds, "kashf.fs_date", "{0:dd'/'MM'/'yyyy}")
            Rpt.fs_date.DataBindings.Add(binding)

            Dim binding1 As New XRBinding("Text", ds, "kashf.ac_name")
            Rpt.ac_name.DataBindings.Add(binding1)

            Dim binding3 As New XRBinding("Text", ds, "kashf.fs_memo")
            Rpt.fs_memo.DataBindings.Add(binding3)


            Dim binding4 As New XRBinding("Text", ds, "kashf.fs_total")
            Rpt.fs_total.DataBindings.Add(binding4)

            Dim binding5 As New XRBinding("Text", ds, "kashf.fs_khasm_c")
            Rpt.fs_khasm_c.DataBindings.Add(binding5)

            Dim binding6 As New XRBinding("Text", ds, "kashf.fs_safi")
            Rpt.fs_safi.DataBindings.Add(binding6)

            Dim binding7 As New XRBinding("Text", ds, "kashf.f_tax")
            Rpt.f_tax.DataBindings.Add(binding7)

            Dim binding8 As New XRBinding("Text", ds, "kashf.fs_safi_a")
            Rpt.fs_safi_a.DataBindings.Add(binding8)

            Dim binding9 As New XRBinding("Text", ds, "kashf.fs_ref")
            Rpt.fs_ref.DataBindings.Add(binding9)
            Dim binding10 As New XRBinding("Text", ds, "kashf.fs_madfo")
            Rpt.fs_madfo.DataBindings.Add(binding10)

            Dim binding11 As New XRBinding("Text", ds, "kashf.fs_baki")
            Rpt.fs_baki.DataBindings.Add(binding11)

            ' The t_ controls bind the same columns as the matching detail controls above.
            Dim binding12 As New XRBinding("Text", ds, "kashf.fs_total")
            Rpt.t_fs_total.DataBindings.Add(binding12)

            Dim binding13 As New XRBinding("Text", ds, "kashf.fs_khasm_c")
            Rpt.t_fs_khasm_c.DataBindings.Add(binding13)

            Dim binding14 As New XRBinding("Text", ds, "kashf.fs_safi")
            Rpt.t_fs_safi.DataBindings.Add(binding14)

            Dim binding15 As New XRBinding("Text", ds, "kashf.f_tax")
            Rpt.t_f_tax.DataBindings.Add(binding15)

            Dim binding16 As New XRBinding("Text", ds, "kashf.fs_safi_a")
            Rpt.t_fs_safi_a.DataBindings.Add(binding16)

            Dim binding17 As New XRBinding("Text", ds, "kashf.fs_madfo")
            Rpt.t_fs_madfo.DataBindings.Add(binding17)

            Dim binding18 As New XRBinding("Text", ds, "kashf.fs_baki")
            Rpt.t_fs_baki.DataBindings.Add(binding18)

            ' tax_nom is the only column taken from acounts.
            Dim binding19 As New XRBinding("Text", ds, "kashf.tax_nom")
            Rpt.tax_nom.DataBindings.Add(binding19)

            Rpt.PrinterName = u_invoice_printer
            AddHandler Rpt.PrintingSystem.StartPrint, New DevExpress.XtraPrinting.PrintDocumentEventHandler(AddressOf ReportOnStartPrint)
            Rpt.ShowPreview()

        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Closing here keeps Conn closed when a failure occurs after the Open call.
            Conn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Sales detail statement: one report row per invoice line for the account in the period, in
    ''' date order.
    ''' </summary>
    Public Sub print_list2()

        Try

            Dim Rpt As kashf_d = New kashf_d
            Try
                Rpt.Pic.Image = Mod2.DLookup2streem("Branche_logo", "Branche_props")
            Catch
            End Try

            Rpt.ac_code.Text = Me.ac_code.Text
            Rpt.ac_name.Text = Me.ac_name.Text
            Rpt.from_date.Text = Me.from_date.Text
            Rpt.to_date.Text = Me.to_date.Text

            Rpt.ac_code.Text = Me.ac_code.Text
            Rpt.ac_name.Text = Me.ac_name.Text
            Rpt.from_date.Text = Me.from_date.Text
            Rpt.to_date.Text = Me.to_date.Text

            Dim from_d As String = Format(CDate(from_date.Text), "MM/dd/yyyy")
            Dim to_d As String = Format(CDate(to_date.Text), "MM/dd/yyyy")

            Dim strSQL As String = ""


            Dim ds1 As New DataSet
            'SQL
            strSQL = " SELECT f_sale.*, sf_sale.* From f_sale INNER Join sf_sale ON f_sale.id_ky = sf_sale.id_ky "
            strSQL &= " where f_sale.fs_date >=@from_d and  f_sale.fs_date <=@to_d"
            strSQL &= " and f_sale.ac_code=@ac_code"
            If General_u_fasl = "True" Then
                ' Here the year and branch go into the SQL as literal text, while the dates and
                ' account code stay parameters. The year test uses the same General_u_fasl rule as
                ' print_list.
                strSQL = strSQL & " and f_sale.yr ='" & curnt_year & "'"
            End If
            strSQL = strSQL & " and f_sale.branch_id ='" & c_Branch_Id & "'"

            strSQL = strSQL & " ORDER BY  f_sale.fs_date "
            'SQL

            Dim da As New SqlDataAdapter(strSQL, Conn)
            da.SelectCommand.Parameters.AddWithValue("@from_d", from_d)
            da.SelectCommand.Parameters.AddWithValue("@to_d", to_d)
            da.SelectCommand.Parameters.AddWithValue("@ac_code", Me.ac_code.Text)
            ds1.Clear()
            ' The table name inv must match DataMember and the inv. prefix of every binding below.
            da.Fill(ds1, "inv")
            Rpt.DataAdapter = da
            Rpt.DataMember = "inv"
            Rpt.DataSource = ds1


            Dim binding As New XRBinding("Text", ds1, "inv.fs_date", "{0:dd'/'MM'/'yyyy}")
            Rpt.inv_date.DataBindings.Add(binding)

            Dim binding2 As New XRBinding("Text", ds1, "inv.fs_code")
            Rpt.fs_code.DataBindings.Add(binding2)

            Dim binding3 As New XRBinding("Text", ds1, "inv.sf_k_unit_name")
            Rpt.sf_k_unit_name.DataBindings.Add(binding3)

            Dim binding31 As New XRBinding("Text", ds1, "inv.sf_k_name")
            Rpt.sf_k_name.DataBindings.Add(binding31)

            Dim binding4 As New XRBinding("Text", ds1, "inv.sf_count")
            Rpt.sf_count.DataBindings.Add(binding4)

            Dim binding5 As New XRBinding("Text", ds1, "inv.sf_sale")
            Rpt.sf_sale.DataBindings.Add(binding5)

            Dim binding6 As New XRBinding("Text", ds1, "inv.sf_khasm_c")
            Rpt.sf_khasm_c.DataBindings.Add(binding6)

            Dim binding7 As New XRBinding("Text", ds1, "inv.sf_a_total")
            Rpt.sf_a_total.DataBindings.Add(binding7)

            Dim binding8 As New XRBinding("Text", ds1, "inv.sf_tax")
            Rpt.sf_tax.DataBindings.Add(binding8)

            Dim binding9 As New XRBinding("Text", ds1, "inv.sf_total")
            Rpt.sf_total.DataBindings.Add(binding9)


            Dim bindingx As New XRBinding("Text", ds1, "inv.wasf")
            Rpt.wasf.DataBindings.Add(bindingx)

            ' s1 receives sf_total, the same column as the sf_total detail cell.
            Dim binding0 As New XRBinding("Text", ds1, "inv.sf_total")
            Rpt.s1.DataBindings.Add(binding0)

            Rpt.PrinterName = u_invoice_printer
            AddHandler Rpt.PrintingSystem.StartPrint, New DevExpress.XtraPrinting.PrintDocumentEventHandler(AddressOf ReportOnStartPrint)

            Rpt.ShowPreview()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        '------------------------
    End Sub
    ''' <summary>
    ''' Opens the account picker dialog, passing this form's name and the current ac_kind text in
    ''' its frms and s2 controls.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        acount_in.frms.Text = "kashf_h"
        acount_in.s2.Text = ac_kind.Text
        ' ShowDialog blocks until acount_in closes. Only after that does focus move to its s1
        ' control.
        acount_in.ShowDialog()

        acount_in.s1.Focus()
    End Sub
    '-----------------------
    Public Sub print_list2_moared()

        ' Purchase detail statement: the same layout and steps as print_list2, but reading f_purch
        ' joined with sub_purch.
        Try

            Dim Rpt As kashf_d = New kashf_d
            Try
                Rpt.Pic.Image = Mod2.DLookup2streem("Branche_logo", "Branche_props")
            Catch
            End Try

            Rpt.ac_code.Text = Me.ac_code.Text
            Rpt.ac_name.Text = Me.ac_name.Text
            Rpt.from_date.Text = Me.from_date.Text
            Rpt.to_date.Text = Me.to_date.Text

            Rpt.ac_code.Text = Me.ac_code.Text
            Rpt.ac_name.Text = Me.ac_name.Text
            Rpt.from_date.Text = Me.from_date.Text
            Rpt.to_date.Text = Me.to_date.Text

            Dim from_d As String = Format(CDate(from_date.Text), "MM/dd/yyyy")
            Dim to_d As String = Format(CDate(to_date.Text), "MM/dd/yyyy")

            Dim strSQL As String = ""


            Dim ds1 As New DataSet
            'SQL
            strSQL = " SELECT f_purch.*, sub_purch.* From f_purch INNER Join sub_purch ON f_purch.id_ky = sub_purch.id_ky "
            strSQL &= " where f_purch.fs_date >=@from_d and  f_purch.fs_date <=@to_d"
            strSQL &= " and f_purch.ac_code=@ac_code"
            If General_u_fasl = "True" Then
                strSQL = strSQL & " and f_purch.yr ='" & curnt_year & "'"
            End If
            strSQL = strSQL & " and f_purch.branch_id ='" & c_Branch_Id & "'"

            strSQL = strSQL & " ORDER BY  f_purch.fs_date "
            'SQL

            Dim da As New SqlDataAdapter(strSQL, Conn)
            da.SelectCommand.Parameters.AddWithValue("@from_d", from_d)
            da.SelectCommand.Parameters.AddWithValue("@to_d", to_d)
            da.SelectCommand.Parameters.AddWithValue("@ac_code", Me.ac_code.Text)
            ds1.Clear()
            ' The table name inv must stay in step with DataMember and the binding paths, as in
            ' print_list2.
            da.Fill(ds1, "inv")
            Rpt.DataAdapter = da
            Rpt.DataMember = "inv"
            Rpt.DataSource = ds1


            Dim binding As New XRBinding("Text", ds1, "inv.fs_date", "{0:dd'/'MM'/'yyyy}")
            Rpt.inv_date.DataBindings.Add(binding)

            Dim binding2 As New XRBinding("Text", ds1, "inv.fs_code")
            Rpt.fs_code.DataBindings.Add(binding2)

            Dim binding3 As New XRBinding("Text", ds1, "inv.sf_k_unit_name")
            Rpt.sf_k_unit_name.DataBindings.Add(binding3)

            Dim binding31 As New XRBinding("Text", ds1, "inv.sf_k_name")
            Rpt.sf_k_name.DataBindings.Add(binding31)

            Dim binding4 As New XRBinding("Text", ds1, "inv.sf_count")
            Rpt.sf_count.DataBindings.Add(binding4)

            Dim binding5 As New XRBinding("Text", ds1, "inv.sf_sale")
            Rpt.sf_sale.DataBindings.Add(binding5)

            Dim binding6 As New XRBinding("Text", ds1, "inv.sf_khasm_c")
            Rpt.sf_khasm_c.DataBindings.Add(binding6)

            Dim binding7 As New XRBinding("Text", ds1, "inv.sf_a_total")
            Rpt.sf_a_total.DataBindings.Add(binding7)

            Dim binding8 As New XRBinding("Text", ds1, "inv.sf_tax")
            Rpt.sf_tax.DataBindings.Add(binding8)

            Dim binding9 As New XRBinding("Text", ds1, "inv.sf_total")
            Rpt.sf_total.DataBindings.Add(binding9)


            Dim bindingx As New XRBinding("Text", ds1, "inv.wasf")
            Rpt.wasf.DataBindings.Add(bindingx)

            Dim binding0 As New XRBinding("Text", ds1, "inv.sf_total")
            ' As in print_list2, s1 receives sf_total for each row.
            Rpt.s1.DataBindings.Add(binding0)

            Rpt.PrinterName = u_invoice_printer
            AddHandler Rpt.PrintingSystem.StartPrint, New DevExpress.XtraPrinting.PrintDocumentEventHandler(AddressOf ReportOnStartPrint)

            Rpt.ShowPreview()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        '------------------------
    End Sub
End Class
