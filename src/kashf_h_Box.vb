' Shows a statement for one box over a date range, built from the harakat2 movements that match
' the box name, the current branch and, when General_u_fasl is "True", curnt_year. Button9 checks
' the criteria and then calls print_list. print_list loads the rows for the period into the
' report, adds opening totals from earlier rows, adds cumulative totals and a net figure, and
' opens a preview. Button1 opens the acount_in dialog, which is expected to fill ac_code and
' ac_name.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Public Class kashf_h_Box
    ''' <summary>
    ''' print_list rebuilds this query text from scratch on each call, so nothing from an earlier
    ''' statement carries over.
    ''' </summary>
    Dim strQ As String = String.Empty
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Slashes are stripped before the emptiness test so that a date field holding only its
        ' separators counts as blank.
        If String.IsNullOrEmpty(ac_code.Text) Or
            String.IsNullOrEmpty(from_date.Text.Replace("/", "").Trim()) Or
            String.IsNullOrEmpty(to_date.Text.Replace("/", "").Trim()) Then
            msgbox_f0("يجب كتابة معايير كشف الحساب")
        Else
            print_list()
        End If
    End Sub
    ''' <summary>
    ''' print_list attaches this handler, so every print from the preview uses c_print as the copy
    ''' count.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Public Sub print_list()
        Try
            Dim rpt1 As New kashf_box
            rpt1.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
            CType(rpt1.Branch_Head1_Ar, XRFieldEmbeddableControl).Text = GlobalVariables.Branche_copmpany_a_t
            CType(rpt1.Branch_Head2_Ar, XRFieldEmbeddableControl).Text = GlobalVariables.Branche_ete_t
            CType(rpt1.ac_code, XRFieldEmbeddableControl).Text = ac_code.Text
            CType(rpt1.ac_name, XRFieldEmbeddableControl).Text = ac_name.Text
            CType(rpt1.from_date, XRFieldEmbeddableControl).Text = from_date.Text
            CType(rpt1.to_date, XRFieldEmbeddableControl).Text = to_date.Text

            Dim from_ddate As String
            ' CDate reads the text using the current culture and throws on an invalid date, which
            ' sends control to the Catch. The date is then rewritten month-first for the SQL
            ' literals in the query and in the Dsum criteria.
            from_ddate = Format(CDate(from_date.Text), "MM/dd/yyyy")
            Dim to_ddate As String
            to_ddate = Format(CDate(to_date.Text), "MM/dd/yyyy")

            strQ = "SELECT * from harakat2 "
            strQ &= "where s_date >='" & from_ddate & "' and  s_date <='" & to_ddate & "'"
            strQ &= " and box_name=@box_name"
            ' The yr clause here and the @yr parameter added below depend on the same test and
            ' must change together, or the command will reference a parameter it does not have.
            If GlobalVariables.General_u_fasl = ("True") Then
                strQ &= " and yr =@yr"
            End If
            strQ &= " and branch_id =@branch_id"
            strQ &= " ORDER BY  s_date "
            Dim ds As New DataSet
            Dim da1 As New SqlDataAdapter(strQ, Conn)
            da1.SelectCommand.Parameters.AddWithValue("@box_name", ac_name.Text)
            If GlobalVariables.General_u_fasl = ("True") Then
                da1.SelectCommand.Parameters.AddWithValue("@yr", CStr(GlobalVariables.curnt_year))
            End If
            da1.SelectCommand.Parameters.AddWithValue("@branch_id", CStr(GlobalVariables.c_Branch_Id))
            ds.Clear()
            da1.Fill(ds, "kashf")

            ' The DataMember must match the "kashf" table name used in Fill, and the bindings
            ' below use the same "kashf." prefix.
            rpt1.DataAdapter = da1
            rpt1.DataMember = "kashf"
            rpt1.DataSource = ds

            Dim calculatedFieldar_r_Date As New CalculatedField()
            calculatedFieldar_r_Date.Name = "ac_r_date"
            calculatedFieldar_r_Date.Expression = "Substring(DateTimeString,0,10)"
            ' The slashes are quoted so they print as literal slashes and are not replaced by the
            ' culture's date separator.
            Dim bindingar_r_Date As XRBinding = New XRBinding("Text", ds, "kashf.s_date", "{0:dd'/'MM'/'yyyy}")
            rpt1.ac_r_date.DataBindings.Add(bindingar_r_Date)

            Dim bindingac_maden As XRBinding = New XRBinding("Text", ds, "kashf.amount0")
            rpt1.ac_maden.DataBindings.Add(bindingac_maden)
            Dim bindingac_dayn As XRBinding = New XRBinding("Text", ds, "kashf.amount")
            rpt1.ac_dayen.DataBindings.Add(bindingac_dayn)
            Dim bindingac_Kind As XRBinding = New XRBinding("Text", ds, "kashf.ss_kind")
            rpt1.kind.DataBindings.Add(bindingac_Kind)
            Dim bindingac_oto As XRBinding = New XRBinding("Text", ds, "kashf.oto")
            rpt1.oto.DataBindings.Add(bindingac_oto)
            Dim bindingac_memo As XRBinding = New XRBinding("Text", ds, "kashf.ac_name")
            rpt1.ac_memo.DataBindings.Add(bindingac_memo)
            ' s1 and s2 are bound to the same columns as ac_maden and ac_dayen.
            Dim bindingsum1 As XRBinding = New XRBinding("Text", ds, "kashf.amount0")
            rpt1.s1.DataBindings.Add(bindingsum1)
            Dim bindingsum2 As XRBinding = New XRBinding("Text", ds, "kashf.amount")
            rpt1.s2.DataBindings.Add(bindingsum2)

            ' n1 and n2 are the amount0 and amount totals inside the period, and t1 and t2 are the
            ' same totals before from_date.
            Dim n1 As Decimal : Dim n2 As Decimal
            Dim t1 As Decimal : Dim t2 As Decimal
            ' Each apostrophe is doubled so that a name containing one can sit inside the quoted
            ' literals of the Dsum criteria.
            Dim box_name As String = ac_name.Text.Replace("'", "''")
            Dim yr_cond As String = ""
            If GlobalVariables.General_u_fasl Then yr_cond = " and yr ='" & GlobalVariables.curnt_year & "'"
            n1 = Dsum("amount0", "harakat2", "box_name= '" & box_name & "' and s_date >='" & from_ddate & "' and  s_date <='" & to_ddate & "' and branch_id ='" & GlobalVariables.c_Branch_Id & "'" & yr_cond)
            n2 = Dsum("amount", "harakat2", "box_name= '" & box_name & "' and s_date >='" & from_ddate & "' and  s_date <='" & to_ddate & "'and branch_id ='" & GlobalVariables.c_Branch_Id & "'" & yr_cond)
            ' Opening totals cover every movement of this box and branch dated before the start
            ' date, within curnt_year when years are kept apart (yr_cond), as the period totals.
            t1 = Dsum("amount0", "harakat2", "box_name= '" & box_name & "' and s_date <'" & from_ddate & "' and branch_id ='" & GlobalVariables.c_Branch_Id & "'" & yr_cond)
            t2 = Dsum("amount", "harakat2", "box_name= '" & box_name & "' and s_date <'" & from_ddate & "' and branch_id ='" & GlobalVariables.c_Branch_Id & "'" & yr_cond)
            ' a1 and a2 show the opening totals, and m1 and m2 show opening plus period. For
            ' example, t1=100, n1=50, t2=30 and n2=40 give m1=150, m2=70 and safi=150−70=80.
            CType(rpt1.a1, XRFieldEmbeddableControl).Text = CStr(t1)
            CType(rpt1.a2, XRFieldEmbeddableControl).Text = CStr(t2)
            CType(rpt1.m1, XRFieldEmbeddableControl).Text = CStr(n1 + t1)
            CType(rpt1.m2, XRFieldEmbeddableControl).Text = CStr(n2 + t2)

            CType(rpt1.safi, XRFieldEmbeddableControl).Text = CStr((n1 + t1) - (n2 + t2))

            rpt1.PrinterName = GlobalVariables.u_invoice_printer
            AddHandler rpt1.PrintingSystem.StartPrint, New PrintDocumentEventHandler(AddressOf Me.ReportOnStartPrint)
            rpt1.ShowPreview()

        Catch ex As Exception
            ' On any failure the full exception text is shown and no preview opens.
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' frms tells acount_in which form called it, and s2 passes the selected ac_kind. s1 gets
        ' focus only after the modal dialog closes.
        acount_in.frms.Text = "kashf_h_box"
        acount_in.s2.Text = ac_kind.Text
        acount_in.ShowDialog()
        acount_in.s1.Focus()
    End Sub

    Private Sub kashf_h_Box_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
