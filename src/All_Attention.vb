' Lists subscription sales flagged for attention whose end date falls in a chosen range for the
' current branch, optionally narrowed by customer ID, account code and mobile, and shows them in
' ListView1 with colours set by the sign of the days left. Selecting a row stores its sale key and
' account code in id_ky0 and m_GID; Button2 and Button3 open detail forms from that selection.
' Button6 copies the visible list into a DataTable held in dsa, and print_report binds a report to
' it. The atoz button toggles its ImageIndex between 1 and 2, which fill_alle_cust reads to choose
' the sort direction on the next search.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports welnerex.Mod2
Imports welnerex.mod_main
Public Class All_Attention
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    ''' <summary>
    ''' Receives the query result in fill_alle_cust; it is cleared and refilled under the table name
    ''' Table1 on each search.
    ''' </summary>
    Dim ds As DataSet
    Dim CON As New ClassConvertNO
    ''' <summary>
    ''' Holds only the table copied from the list for printing; print_report binds the report to
    ''' this dataset, not to ds.
    ''' </summary>
    Dim dsa As New DataSet
    Private Sub All_Attention_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds = New DataSet
        dsa = New DataSet
    End Sub
    Private Sub Button10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds and runs the query, maps each row into a string array whose index order is the column
    ''' order that Button2 and the colouring loop rely on, then colours the rows. Any failure while
    ''' querying or mapping shows a generic message and closes the connection, but the colouring
    ''' loop still runs over whatever rows were added.
    ''' </summary>
    Public Sub fill_alle_cust()
        Try
            Me.ListView1.Items.Clear()
            ' The text is converted to Date using the current culture, then rewritten month-first
            ' for the SQL literal.
            Dim date_from As Date = DateFrom.Text
            Dim date_from1 As String = Format(date_from, "MM/dd/yyyy")
            Dim date_to As Date = DateTo.Text
            Dim date_to1 As String = Format(date_to, "MM/dd/yyyy")
            Conn.Open()
            Dim strSQL As String = String.Empty
            strSQL = " Select sf_sale.SubscriptionAttention, sf_sale.wasf, sf_sale.sf_total, acounts.ac_code, acounts.ac_name,acounts.CustomerID, acounts.ac_mobil, f_sale.fs_code, "
            strSQL = strSQL & " f_sale.id_ky, sf_sale.sf_k_name,sf_sale.oto as sf_sale_oto,sf_sale.SubscriptionDateFrom,sf_sale.SubscriptionDateTo "
            ' betdayes is the number of days from today to the end date, so an end date three days
            ' ahead gives 3 and yesterday gives -1.
            strSQL = strSQL & " ,DATEDIFF(Day, GETDATE(), dbo.sf_sale.SubscriptionDateTo) AS betdayes ,SubscriptionAttentionAmount"
            strSQL = strSQL & " From sf_sale INNER Join f_sale ON sf_sale.id_ky = f_sale.id_ky INNER Join acounts ON f_sale.ac_code = dbo.acounts.ac_code "
            ' Both bounds are inclusive and apply to the end date only, not the start date.
            strSQL = strSQL & " Where SubscriptionDateTo >='" & date_from1 & "' and  SubscriptionDateTo <='" & date_to1 & "' "
            strSQL = strSQL & " and f_sale.branch_id ='" & c_Branch_Id & "' "
            strSQL = strSQL & " and sf_sale.SubscriptionAttention = '1' "
            ' Partial match: the parameter is wrapped in % on the server, so any CustomerID
            ' containing the typed text qualifies.
            If Not (String.IsNullOrEmpty(CustomerID0.Text)) Then
                strSQL = strSQL & " and acounts.CustomerID like '%' + @CustomerID + '%'"
            End If
            If Not (String.IsNullOrEmpty(ac_code0.Text)) Then
                strSQL = strSQL & " and acounts.ac_code = @ac_code"
            End If
            If Not (String.IsNullOrEmpty(enta.Text)) Then

            End If
            ' Added on every search; with an empty box the pattern becomes '%%', which matches any
            ' non-null mobile, so rows with a NULL mobile are still excluded.
            strSQL = strSQL & " and ac_mobil like '%' + @ac_mobil + '%'"
            ' Only image indexes 1 and 2 add an ORDER BY; any other value leaves the order to the
            ' server.
            If atoz.ImageIndex = 2 Then
                strSQL = strSQL & "  ORDER BY SubscriptionDateTo DESC "
            ElseIf atoz.ImageIndex = 1 Then
                strSQL = strSQL & "  ORDER BY SubscriptionDateTo  "
            End If
            cmd = New SqlCommand(strSQL, Conn)
            ' All three parameters are declared whether or not their clause was appended.
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID0.Text)
            cmd.Parameters.AddWithValue("@ac_code", ac_code0.Text)
            cmd.Parameters.AddWithValue("@ac_mobil", ac_mobil0.Text)
            da = New SqlDataAdapter(cmd)
            ds.Clear()
            da.Fill(ds, "Table1")
            Dim a As Integer = 0
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' Sixteen slots are allocated but only 0 to 13 are filled; index 3 holds wasf, and
                ' 10 holds the raw day count used for colouring.
                Dim str(15) As String

                str(0) = ds.Tables(0).Rows(i).Item("id_ky").ToString
                str(1) = ds.Tables(0).Rows(i).Item("ac_code").ToString
                str(2) = ds.Tables(0).Rows(i).Item("ac_name").ToString
                str(3) = ds.Tables(0).Rows(i).Item("wasf").ToString
                str(4) = ds.Tables(0).Rows(i).Item("ac_mobil").ToString
                str(5) = ds.Tables(0).Rows(i).Item("fs_code").ToString
                str(6) = ds.Tables(0).Rows(i).Item("sf_k_name").ToString
                ' A non-null date is shortened to its culture date form; a null date converts to
                ' an empty string and is shown blank.
                If Not (String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("SubscriptionDateFrom").ToString)) Then
                    str(7) = ds.Tables(0).Rows(i).Item("SubscriptionDateFrom").ToShortDateString
                Else
                    str(7) = ds.Tables(0).Rows(i).Item("SubscriptionDateFrom").ToString
                End If
                If Not (String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("SubscriptionDateTo").ToString)) Then
                    str(8) = ds.Tables(0).Rows(i).Item("SubscriptionDateTo").ToShortDateString
                Else
                    str(8) = ds.Tables(0).Rows(i).Item("SubscriptionDateTo").ToString
                End If
                ' Val of an empty string is 0, so a null day count would get the zero-day label,
                ' but such a row is dropped below.
                If Val(ds.Tables(0).Rows(i).Item("betdayes").ToString) < 0 Then
                    str(9) = "مضى"
                ElseIf Val(ds.Tables(0).Rows(i).Item("betdayes").ToString) > 0 Then
                    str(9) = "متبقى"
                ElseIf Val(ds.Tables(0).Rows(i).Item("betdayes").ToString) = 0 Then
                    str(9) = "اليوم"
                End If
                str(10) = ds.Tables(0).Rows(i).Item("betdayes").ToString
                str(11) = ds.Tables(0).Rows(i).Item("sf_sale_oto").ToString
                str(12) = ds.Tables(0).Rows(i).Item("sf_total").ToString
                str(13) = ds.Tables(0).Rows(i).Item("SubscriptionAttentionAmount").ToString
                Dim lvt As New ListViewItem(str)
                ' Rows without a day count (no end date) are not added, yet the counter below
                ' still advances for them.
                If Not (String.IsNullOrEmpty(ds.Tables(0).Rows(i).Item("betdayes").ToString)) Then
                    ListView1.Items.Add(lvt)
                End If

                ListView1.EndUpdate()
                ' Shows rows processed so far; Button9 later replaces it with the real item count.
                coo.Text = i + 1
            Next
            Conn.Close()
        Catch ex As Exception
            Mod2.msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
        ' UseItemStyleForSubItems must be False or the per-subitem colours are ignored. Subitems 8
        ' to 10 turn blue when the day count is 0, green when positive and red when negative, e.g.
        ' "-2" gives red.
        For u As Integer = 0 To ListView1.Items.Count - 1
            ListView1.Items(u).UseItemStyleForSubItems = False
            If ListView1.Items(u).SubItems.Count > 1 Then

                If ListView1.Items(u).SubItems(10).Text = 0 Then
                    ListView1.Items(u).SubItems(10).BackColor = Color.RoyalBlue
                    ListView1.Items(u).SubItems(10).ForeColor = Color.White
                    ListView1.Items(u).SubItems(9).BackColor = Color.RoyalBlue
                    ListView1.Items(u).SubItems(9).ForeColor = Color.White
                    ListView1.Items(u).SubItems(8).BackColor = Color.RoyalBlue
                    ListView1.Items(u).SubItems(8).ForeColor = Color.White
                ElseIf ListView1.Items(u).SubItems(10).Text > 0 Then
                    ListView1.Items(u).SubItems(10).BackColor = Color.SeaGreen
                    ListView1.Items(u).SubItems(10).ForeColor = Color.White
                    ListView1.Items(u).SubItems(9).BackColor = Color.SeaGreen
                    ListView1.Items(u).SubItems(9).ForeColor = Color.White
                    ListView1.Items(u).SubItems(8).BackColor = Color.SeaGreen
                    ListView1.Items(u).SubItems(8).ForeColor = Color.White
                ElseIf ListView1.Items(u).SubItems(10).Text < 0 Then
                    ListView1.Items(u).SubItems(10).BackColor = Color.IndianRed
                    ListView1.Items(u).SubItems(10).ForeColor = Color.White
                    ListView1.Items(u).SubItems(9).BackColor = Color.IndianRed
                    ListView1.Items(u).SubItems(9).ForeColor = Color.White
                    ListView1.Items(u).SubItems(8).BackColor = Color.IndianRed
                    ListView1.Items(u).SubItems(8).ForeColor = Color.White
                End If

            End If
        Next
    End Sub
    ''' <summary>
    ''' Clears the stored selection first so Button2 and Button3 cannot act on a key from the
    ''' previous result.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        id_ky0.Text = ""
        m_GID.Text = ""
        fill_alle_cust()
        coo.Text = ListView1.Items.Count
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        On Error Resume Next
        If Me.ListView1.SelectedItems.Count > 0 Then

            ' The item text is id_ky and subitem 1 is ac_code, matching the indexes filled in
            ' fill_alle_cust.
            Me.id_ky0.Text = Me.ListView1.SelectedItems(0).Text
            Me.m_GID.Text = Me.ListView1.SelectedItems(0).SubItems(1).Text
        End If

    End Sub
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Needs both a stored key and a live selection, since the values are read from the
        ' selected item.
        If String.IsNullOrEmpty(id_ky0.Text) OrElse ListView1.SelectedItems.Count = 0 Then
            Mod2.msgbox_f0("يرجى اختيار ملف اشتراك لعرض معلوماته ")
        Else
            ' Copies columns by index into the Eshtrak form, so the indexes here must follow the
            ' array layout in fill_alle_cust.
            Dim ss As New Eshtrak
            ss.id_ky.Text = ListView1.SelectedItems(0).Text
            ss.ac_code.Text = ListView1.SelectedItems(0).SubItems(1).Text
            ss.ac_name.Text = ListView1.SelectedItems(0).SubItems(2).Text
            ss.CustomerID.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ss.ac_mobil.Text = ListView1.SelectedItems(0).SubItems(4).Text
            ss.fs_code.Text = ListView1.SelectedItems(0).SubItems(5).Text
            ss.sf_k_name.Text = ListView1.SelectedItems(0).SubItems(6).Text
            ss.SubscriptionDateFrom.Text = ListView1.SelectedItems(0).SubItems(7).Text
            ss.SubscriptionDateTo.Text = ListView1.SelectedItems(0).SubItems(8).Text
            ss.stu.Text = ListView1.SelectedItems(0).SubItems(9).Text
            ss.betdayes.Text = ListView1.SelectedItems(0).SubItems(10).Text
            ss.sf_sale_oto.Text = ListView1.SelectedItems(0).SubItems(11).Text
            ss.Show()

        End If
    End Sub
    ''' <summary>
    ''' Copies a ListView into a DataTable, naming each column by its header's Tag and taking one
    ''' cell per header from each item's subitems. Clear removes rows only, so a reused table would
    ''' gain duplicate columns. On Error Resume Next lets a failing column or row be skipped
    ''' silently while the rest continue.
    ''' </summary>
    Public Shared Sub FromListView(table As DataTable, lvw As ListView)
        On Error Resume Next
        table.Clear()

        ' Grab number of columns.
        Dim count As Integer = lvw.Columns.Count

        ' Add the columns to the DataTable.
        For i As Integer = 0 To lvw.Columns.Count - 1
            With lvw.Columns(i)
                table.Columns.Add(.Tag)
            End With
        Next

        ' Add the rows.
        For Each item As ListViewItem In lvw.Items
            ' Create a new row.
            Dim row(count - 1) As Object
            For i As Integer = 0 To count - 1
                row(i) = item.SubItems(i).Text
            Next
            table.Rows.Add(row)
        Next


    End Sub
    ''' <summary>
    ''' A new unnamed DataTable gets the default name Table1 when added to a dataset; clearing dsa
    ''' first keeps it from being named Table2, which the report's "table1" paths expect.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim tablee As New DataTable
        FromListView(tablee, ListView1)
        dsa.Tables.Clear()
        dsa.Tables.Add(tablee)
        print_report()
    End Sub
    Sub print_report()
        ' Failure to load the branch logo is ignored and the report prints without it.
        Dim dta1 = New CustomerAtten
        Try
            dta1.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
        Catch
        End Try

        dta1.copmpany.Text = Branche_copmpany_a_t
        dta1.et1.Text = Branche_eta_t
        dta1.copmpany_e.Text = Branche_copmpany_e_t
        dta1.ete.Text = Branche_ete_t
        ' Sources are reset to Nothing before the new ones are assigned.
        dta1.DataAdapter = Nothing
        dta1.DataMember = Nothing
        dta1.DataSource = Nothing
        dta1.DataAdapter = da
        dta1.DataMember = "table1"
        dta1.DataSource = dsa
        ' Each binding path is "table1." plus a column name, which must equal the Tag of a
        ' ListView header for the field to show data.
        Dim strBinding1 As New XRBinding("Text", dsa, "table1.ac_code")
        dta1.ac_code.DataBindings.Add(strBinding1)
        Dim strBinding2 As New XRBinding("Text", dsa, "table1.ac_name")
        dta1.ac_name.DataBindings.Add(strBinding2)
        Dim strBinding3 As New XRBinding("Text", dsa, "table1.sms_mobile")
        dta1.sms_mobile.DataBindings.Add(strBinding3)
        Dim strBinding4 As New XRBinding("Text", dsa, "table1.fs_code")
        dta1.fs_code.DataBindings.Add(strBinding4)
        Dim strBinding5 As New XRBinding("Text", dsa, "table1.sf_k_name")
        dta1.sf_k_name.DataBindings.Add(strBinding5)
        ' Dates are printed day-first, unlike the month-first text used in the query.
        Dim strBinding6 As New XRBinding("Text", dsa, "table1.SubscriptionDateFrom", "{0:dd'/'MM'/'yyyy}")
        dta1.SubscriptionDateFrom.DataBindings.Add(strBinding6)
        Dim strBinding7 As New XRBinding("Text", dsa, "table1.SubscriptionDateTo", "{0:dd'/'MM'/'yyyy}")
        dta1.SubscriptionDateTo.DataBindings.Add(strBinding7)
        Dim strBinding8 As New XRBinding("Text", dsa, "table1.Steu")
        dta1.Steu.DataBindings.Add(strBinding8)
        Dim strBinding9 As New XRBinding("Text", dsa, "table1.betdayes")
        dta1.betdayes.DataBindings.Add(strBinding9)
        dta1.ShowPreview()
    End Sub
    Private Sub ReportOnStartPrint(sender As Object, e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub
    ''' <summary>
    ''' Only switches between 1 and 2; the change takes effect on the next search.
    ''' </summary>
    Private Sub atoz_Click_1(sender As Object, e As EventArgs) Handles atoz.Click
        If atoz.ImageIndex = 1 Then
            atoz.ImageIndex = 2
        ElseIf atoz.ImageIndex = 2 Then
            atoz.ImageIndex = 1
        End If
    End Sub
    ''' <summary>
    ''' Opens the account picker preset to customer accounts; on OK, subitems 2 and 3 of its
    ''' selection become the code and name filter.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim f As New acount_in
        f.ac_kind00.Text = "عميل"
        f.s2.Text = "عميل"
        f.s1.Text = ""
        f.s1.Focus()
        f.reng.Text = "عميل"
        f.fill_all_acounts()
        f.s1.Focus()
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ac_code0.Text = f.ListView1.SelectedItems(0).SubItems(2).Text
            ac_name0.Text = f.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub
    ''' <summary>
    ''' Errors during the date check are ignored so leaving the field never raises.
    ''' </summary>
    Private Sub DateFrom_Leave(sender As Object, e As EventArgs) Handles DateFrom.Leave
        On Error Resume Next
        ChekDateFildAndConvert(sender)
    End Sub
    Private Sub DateTo_Leave(sender As Object, e As EventArgs) Handles DateTo.Leave
        On Error Resume Next
        ChekDateFildAndConvert(sender)
    End Sub

    ''' <summary>
    ''' The picker value is written day-first into DateFrom, then given the same check as leaving
    ''' the field.
    ''' </summary>
    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        DateFrom.Text = Format(CDate(DTP1.Text), "dd/MM/yyyy")
        ChekDateFildAndConvert(DateFrom)

    End Sub
    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        DateTo.Text = Format(CDate(DTP2.Text), "dd/MM/yyyy")
        ChekDateFildAndConvert(DateTo)
    End Sub
    ''' <summary>
    ''' Clearing the code removes the ac_code filter from the next search.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ac_name0.Text = ""
        ac_code0.Text = ""
    End Sub

    ''' <summary>
    ''' Unlike Button2, only the stored key is required, so it works after the list selection is
    ''' lost; the key is set before fill_sub_not runs.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If String.IsNullOrEmpty(id_ky0.Text) Then
            Mod2.msgbox_f0("يرجى اختيار ملف اشتراك لعرض معلوماته ")
        Else
            Dim ss As New wared
            ss.id_ky0.Text = id_ky0.Text
            ss.fill_sub_not()
            ss.Show()

        End If
    End Sub

End Class
