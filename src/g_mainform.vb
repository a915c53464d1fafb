''' <summary>
''' Main MDI window of the program. Its menu handlers check the user's rights, may write an audit
''' record, preset a child form's date range or mode, and then show that form. Load attaches the
''' fixed child forms and, when the decrypted connection text holds a marker, compares the local
''' version text with text fetched over HTTP. The three print_list methods each fill one table from
''' the safi_maden view and bind it to a preview report. Closing through the exit menu or
''' FormClosing asks about a backup first, then ends the process or cancels the close. Most handlers
''' share the global permission flags, u_level, My.Settings.user_in and c_Branch_Id.
''' </summary>
Public Class g_mainform


    ''' <summary>
    ''' Not wired to any event by a Handles clause. The dialog opens in the user's Documents folder,
    ''' with a two-entry filter where .txt is the first and default choice.
    ''' </summary>
    Private Sub OpenFile(sender As System.Object, e As System.EventArgs)
        Dim OpenFileDialog As New OpenFileDialog()
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"

        ' Passing Me makes this form the dialog's owner, so the dialog stays above it while open.
        If OpenFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim fileName As String = OpenFileDialog.FileName
        End If
    End Sub

    ''' <summary>
    ''' Set up the same way as OpenFile: Documents folder, .txt filter first, this form as owner.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Dim SaveFileDialog As New SaveFileDialog()
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"

        If SaveFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim fileName As String = SaveFileDialog.FileName
        End If
    End Sub

    ''' <summary>
    ''' Startup sequence: attach and show the fixed child forms, then decide from the connection
    ''' text whether to run the version check.
    ''' </summary>
    Private Sub mainform_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' XTab1 is only attached as a child here; contorolform is also shown.
        ' g_mainform_VisibleChanged closes and shows contorolform again on every visibility
        ' change.
        XTab1.MdiParent = Me
        contorolform.MdiParent = Me
        contorolform.Show()
        Dim conn0 As String
        ' conn.txt is read as Windows-1256 text and every CR+LF pair is removed before decryption.
        ' A missing file raises an exception that nothing in this handler catches.
        conn0 = DecryptConnection(System.IO.File.ReadAllText(Application.StartupPath & "\conn.txt", System.Text.Encoding.GetEncoding("windows-1256")).Replace(vbCrLf, ""))
        ' The version check runs only when the decrypted text contains this marker. Any other
        ' connection text skips straight to the end of Load.
        If conn0.Contains("SQL5056") Then

            Dim vers
            Dim webversion As String
            ' ver.txt is read with the same Windows-1256 encoding as conn.txt.
            vers = System.IO.File.ReadAllText(Application.StartupPath & "\ver.txt", System.Text.Encoding.GetEncoding("windows-1256")).Replace(vbCrLf, "")
            Dim link As String = "http://www.vendor.example/tager/ver.txt"
            Dim client As System.Net.WebClient = New System.Net.WebClient
            ' OpenRead blocks until the response stream is available, so Load waits on the
            ' network. A failed request throws from here and ends the handler before the
            ' comparison.
            Dim sr As New System.IO.StreamReader(client.OpenRead(link))
            ' Both CR+LF pairs and bare LF characters are removed from the downloaded text before
            ' it is compared.
            webversion = sr.ReadToEnd().Replace(vbCrLf, "").Replace(vbLf, "")
            sr.Close()
            client.Dispose()
            ' This is an exact text comparison, so any difference counts as a newer release, not
            ' only a higher number. Line breaks are removed from both the web text and the local
            ' text.
            If vers <> webversion Then
                ' When the texts differ, the message is shown first and the hawel form is opened
                ' as a child afterwards.
                msgbox_f0("يوجد إصدار أحدث على الموقع وتم تحديث قاعدة البيانات .. يفضل التحديث لأخر إصدار" & vbCrLf & "سيتم نقلك إلى شاشة التحديثات")
                Dim fo As New hawel
                fo.MdiParent = Me
                fo.Show()
            End If

        End If
    End Sub

    Private Sub mainform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub

    ''' <summary>
    ''' Every guarded handler in this form uses the same test. It blocks only when u_level equals
    ''' the fixed level string and that handler's flag is False, so any other level passes whatever
    ''' its flag is. And is not short-circuited, so both sides are always evaluated.
    ''' </summary>
    Private Sub إعدادالبرنامجToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles إعدادالبرنامجToolStripMenuItem.Click
        If u_level = "مستخدم" And u_a01 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' The audit row is written only after the rights check passes and before the settings form
        ' opens. It records today's date, the current time, the user, the branch, the machine name
        ' and fixed action labels.
        cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "إعدادات البرنامج", "استعراض", "", "")
        ' Show comes before t_Open_props, so the form is already visible when it loads its
        ' properties. Focus then brings it forward if it was already open.
        GeneralProps.Show()
        GeneralProps.t_Open_props()
        GeneralProps.Focus()
    End Sub

    Private Sub الحساباتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles الحساباتToolStripMenuItem.Click
        If u_level = "مستخدم" And u_c01 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        ' A new all_acounts instance is made on each click, so repeated clicks open separate
        ' windows. Forms used by their class name elsewhere in this file are single shared
        ' instances.
        Dim fo As New all_acounts
        fo.MdiParent = Me
        fo.Show()
    End Sub

    Private Sub تسجيلخروجToolStripMenuItem_Click(sender As Object, e As EventArgs)
        pass.ShowDialog()
    End Sub

    Private Sub عملنسخةاحتياطيةToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles عملنسخةاحتياطيةToolStripMenuItem.Click

        ' Backup, default store and restore each open as modal dialogs, so the main form waits
        ' until they are closed.
        backup.ShowDialog()

    End Sub

    Private Sub المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem.Click

        default_s_b.ShowDialog()
    End Sub

    Private Sub استرجاعنسخةاحتياطيةToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles استرجاعنسخةاحتياطيةToolStripMenuItem.Click
        restor.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the tools form only when the entered value converts to 23177 and the rights check
    ''' passes.
    ''' </summary>
    Private Sub وظائفأخرىToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles وظائفأخرىToolStripMenuItem.Click
        Try

            ' Assigning the InputBox text to an Integer converts it. Cancel or empty input,
            ' non-numeric text, or a value outside Integer range throws and reaches the Catch. A
            ' decimal entry is rounded, so "23177.4" gives 23177 and passes.
            Dim r As Integer = InputBox("Please input a whole number.")
            ' Any other whole number closes the handler silently, without a message.
            If r = 23177 Then

                If u_level = "مستخدم" And u_a08 = False Then
                    msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                    Exit Sub

                End If
                ' The audit row is written only after both the code and the rights check pass.
                cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "أدوات إدارية", "استعراض", "", "")
                tools.MdiParent = Me
                tools.Show()
            End If

        Catch
            MsgBox("Please input a whole number.")
        End Try
    End Sub

    Private Sub إنهاءالبرنامجToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles إنهاءالبرنامجToolStripMenuItem.Click

        ' msgbox_30 shows the question, and the answer is then read from msgbox_3.DialogResult.
        ' Yes runs a modal backup and No skips it; both then end the process. Cancel does nothing
        ' and leaves the program running.
        msgbox_30("هل تريد أخذ نسخة احتياطية قبل الخروج من البرنامج ")


        ' End stops the process at once without running further Visual Basic code. So
        ' g_mainform_FormClosing does not ask the backup question a second time on this path.
        If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
            backup.ShowDialog()

            End
        ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.No Then
            End
        ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.Cancel Then

        End If
    End Sub

    Private Sub تقريرالحركةاليوميةToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تقريرالحركةاليوميةToolStripMenuItem.Click
        If u_level = "مستخدم" And u_f01 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        ' The range is set to today at both ends before Show, so that the dates' Leave checks find them filled.
        day_movment.MdiParent = Me
        day_movment.reng.Text = "اليوم"
        day_movment.date_from.Text = Date.Today
        day_movment.date_to.Text = Date.Today
        day_movment.Show()

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The audit row is written before inv_kind_f opens, and no MdiParent is assigned to that form.
    ''' </summary>
    Private Sub تغييرشكلفاتورةالمبيعاتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تغييرشكلفاتورةالمبيعاتToolStripMenuItem.Click
        If u_level = "مستخدم" And u_a07 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "أشكال الفاتورة", "استعراض", "", "")
        inv_kind_f.Show()
    End Sub

    ''' <summary>
    ''' Not wired to any event by a Handles clause. After the rights check passes, nothing else
    ''' happens.
    ''' </summary>
    Private Sub تقريرالمخرونالواردوالمنصرفToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If u_level = "مستخدم" And u_b07 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' The kashf_h and kashf_h_Box handlers call Show first and then fill the fields, so the values
    ''' land on a form that is already visible.
    ''' </summary>
    Private Sub كشفحسابToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles كشفحسابToolStripMenuItem.Click

        If u_level = "مستخدم" And u_c05 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If

        kashf_h.Show()
        ' The start date is built from today's year and month, so it is the first of the month in
        ' any culture.
        kashf_h.from_date.Text = New Date(Date.Today.Year, Date.Today.Month, 1)
        kashf_h.to_date.Text = Date.Today
        ' A_M is not reset here. A value left by the detail handlers stays on the shared kashf_h
        ' instance when the master report is chosen.
        kashf_h.report_kind.Text = "master"

    End Sub

    ''' <summary>
    ''' Same range as the master statement, but A_M is cleared and report_kind set to "detail". The
    ''' supplier handler differs only by setting A_M to "Moared".
    ''' </summary>
    Private Sub كشفحساببالأصنافToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles كشفحساببالأصنافToolStripMenuItem.Click
        If u_level = "مستخدم" And u_c05 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        kashf_h.Show()
        kashf_h.from_date.Text = New Date(Date.Today.Year, Date.Today.Month, 1)
        kashf_h.to_date.Text = Date.Today
        kashf_h.A_M.Text = ""
        kashf_h.report_kind.Text = "detail"
    End Sub

    Private Sub الخزينةToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles الخزينةToolStripMenuItem.Click
        If u_level = "مستخدم" And u_d01 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        ' Both ends of the range use c_def_date, not today. They are set after Show.
        all_boxes.MdiParent = Me
        all_boxes.Show()
        all_boxes.reng.Text = "اليوم"
        all_boxes.date_from.Text = c_def_date
        all_boxes.date_to.Text = c_def_date
    End Sub

    Private Sub سندقبضToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles سندقبضToolStripMenuItem.Click
        If u_level = "مستخدم" And u_d11 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        ' Date and time are preset before Show. maxid_kabd runs only after Show, and the creator
        ' and creation time are filled last. The same order is used for sarf and trans_to_box.
        kabd.s_date.EditValue = c_def_date
        kabd.s_time.EditValue = Date.Now()
        kabd.hala.Text = "new"
        kabd.hala2.Text = "جديد"
        kabd.MdiParent = Me
        kabd.Show()
        kabd.maxid_kabd()
        kabd.user_add.Text = My.Settings.user_in
        kabd.date_add.Text = Date.Now
    End Sub

    Private Sub سندصرفToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles سندصرفToolStripMenuItem.Click
        If u_level = "مستخدم" And u_d21 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        ' Same setup as the receipt voucher, except that no MdiParent is assigned to sarf here.
        sarf.s_date.EditValue = c_def_date
        sarf.s_time.EditValue = Date.Now()
        sarf.hala.Text = "new"
        sarf.hala2.Text = "جديد"
        sarf.Show()
        sarf.maxid_sarf()
        sarf.user_add.Text = My.Settings.user_in
        sarf.date_add.Text = Date.Now
    End Sub

    Private Sub تحويلمنخزينةإلىأخرىToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تحويلمنخزينةإلىأخرىToolStripMenuItem.Click
        If u_level = "مستخدم" And u_d31 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        ' The transfer form follows the receipt voucher's order: values first, then MdiParent,
        ' then Show, then maxid_trans, then creator fields.
        trans_to_box.s_date.EditValue = c_def_date
        trans_to_box.s_time.EditValue = Date.Now()
        trans_to_box.hala.Text = "new"
        trans_to_box.hala2.Text = "جديد"
        trans_to_box.MdiParent = Me
        trans_to_box.Show()
        trans_to_box.maxid_trans()
        trans_to_box.user_add.Text = My.Settings.user_in
        trans_to_box.date_add.Text = Date.Now
    End Sub


    Private Sub تحليلالمصروفاتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تحليلالمصروفاتToolStripMenuItem.Click
        If u_level = "مستخدم" And u_d41 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If

        ' The range runs from c_def_date to today, not today to today as for all_boxes, even
        ' though reng shows the same label. The receipts analysis below uses the same setup.
        tahlel_sarf.MdiParent = Me
        tahlel_sarf.Show()
        tahlel_sarf.reng.Text = "اليوم"
        tahlel_sarf.date_from.Text = c_def_date
        tahlel_sarf.date_to.Text = Date.Today
    End Sub

    Private Sub تحليلالمقبوضاتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تحليلالمقبوضاتToolStripMenuItem.Click
        If u_level = "مستخدم" And u_d51 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        tahlel_kabd.MdiParent = Me
        tahlel_kabd.Show()
        tahlel_kabd.reng.Text = "اليوم"
        tahlel_kabd.date_from.Text = c_def_date
        tahlel_kabd.date_to.Text = Date.Today
    End Sub

    ''' <summary>
    ''' Not wired to any event by a Handles clause. Like the purchases handler below it, it does
    ''' nothing beyond the rights check.
    ''' </summary>
    Private Sub تقريرتحليلالمبيعاتToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If u_level = "مستخدم" And u_f11 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If

    End Sub

    Private Sub تقريرتحليلالمشترياتToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If u_level = "مستخدم" And u_f21 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If

    End Sub

    Private Sub الدعمالفنيعبرالإنترنتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles الدعمالفنيعبرالإنترنتToolStripMenuItem.Click
        ' Support, tutorial, about and contact each create a new form instance per click. About
        ' and contact both open hawel.
        Dim fo As New suport
        fo.MdiParent = Me
        fo.Show()
    End Sub

    Private Sub دروستعليماستخدامالبرنامجToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles دروستعليماستخدامالبرنامجToolStripMenuItem.Click
        Dim fo As New gawla
        fo.MdiParent = Me
        fo.Show()
    End Sub

    Private Sub حولالبرنامجToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles حولالبرنامجToolStripMenuItem.Click
        Dim fo As New hawel
        fo.MdiParent = Me
        fo.Show()
    End Sub

    Private Sub معلوماتالإتصالبناToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles معلوماتالإتصالبناToolStripMenuItem.Click
        Dim fo As New hawel
        fo.MdiParent = Me
        fo.Show()
    End Sub

    Private Sub موقعالبرنامجToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles موقعالبرنامجToolStripMenuItem.Click
        ' Process.Start is given an http URL, so the system's default handler for web addresses
        ' opens it.
        System.Diagnostics.Process.Start("http://www.vendor.example/")
    End Sub

    ''' <summary>
    ''' The logout path hides this form, shows pass without a modal wait, and clears inpass after
    ''' pass is shown. Hiding fires g_mainform_VisibleChanged.
    ''' </summary>
    Private Sub تسجيلخروجToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles تسجيلخروجToolStripMenuItem.Click
        Me.Hide()
        pass.Show()
        pass.inpass.Text = ""
    End Sub

    ''' <summary>
    ''' Runs when the form is shown and also when it is hidden by logout. Each time, contorolform is
    ''' closed and shown again as a child. Closing a default-instance form disposes it, so the next
    ''' use of the name gets a fresh instance.
    ''' </summary>
    Private Sub g_mainform_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        ' Errors are ignored line by line, so a failed Close still lets MdiParent and Show run.
        On Error Resume Next
        contorolform.Close()
        contorolform.MdiParent = Me
        contorolform.Show()
    End Sub

    Private Sub تحليلالضريبةوالإقرارالضريبيToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تحليلالضريبةوالإقرارالضريبيToolStripMenuItem.Click
        If u_level = "مستخدم" And u_f31 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        all_tax.MdiParent = Me
        ' reng and both dates are set before Show. For a 30-day month DaysInMonth returns 30, so
        ' date_to is day 30; for February of a leap year it returns 29.
        all_tax.reng.Text = "الشهر الحالي"
        ' This covers the first to the last day of the current month, in any culture.
        all_tax.date_from.Text = New Date(Date.Today.Year, Date.Today.Month, 1)
        all_tax.date_to.Text = New Date(Date.Today.Year, Date.Today.Month, Date.DaysInMonth(Date.Today.Year, Date.Today.Month))
        all_tax.Show()
    End Sub

    Private Sub معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem.Click
        If u_level = "مستخدم" And u_k01 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        Dim conn0 As String
        ' Reads and decrypts conn.txt exactly as Load does. When the marker is present, the
        ' message is shown and the wizard never opens.
        conn0 = DecryptConnection(System.IO.File.ReadAllText(Application.StartupPath & "\conn.txt", System.Text.Encoding.GetEncoding("windows-1256")).Replace(vbCrLf, ""))
        If conn0.Contains("SQL5056") Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & " بعض الخصائص معطله في النسخة التجريبية")
            Exit Sub
        End If
        wizard01.Show()


    End Sub

    Private Sub كشفمديونياتالعملاءToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles كشفمديونياتالعملاءToolStripMenuItem.Click
        If u_level = "مستخدم" And u_rep03 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        ' The rights check is done here, so print_list itself does no permission test and may be
        ' called directly.
        print_list()
    End Sub


    ''' <summary>
    ''' Builds and previews the customer balances report. It sets the header controls, builds the
    ''' query text, fills the "safi" table, binds each column, and then opens the preview.
    ''' </summary>
    Public Sub print_list()
        Try

            Dim Ds As New DataSet
            Dim Ad As SqlClient.SqlDataAdapter
            Dim st As String = ""
            Dim rpt As New safi_maden
            ' The logo comes from DLookup2streem on Branche_props. Company names and the two
            ' eta/ete texts come from global branch values.
            rpt.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
            CType(rpt.copmpany_a, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_copmpany_a_t
            CType(rpt.copmpany_e, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_copmpany_e_t
            CType(rpt.eta, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_eta_t
            CType(rpt.ete, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_ete_t
            CType(rpt.desc, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "كشف مديونيات العملاء"

            st = "SELECT * from safi_maden "
            ' General_u_fasl is compared as the string "True". Only then is the year filter added,
            ' so the rows are limited to curnt_year as well as the branch.
            If General_u_fasl = "True" Then
                ' Rows with a zero rased are excluded here, and only accounts whose ac_kind is the
                ' customer label are kept.
                st = st & "where  rased <> 0 and Branch_Id=@Branch_Id and  yr=@yr and ac_kind = 'عميل'"
            Else
                st = st & "where   rased <> 0 and Branch_Id=@Branch_Id and  ac_kind = 'عميل'"
            End If
            ' With the year filter on, the final text is: SELECT * from safi_maden where rased <>
            ' 0 and Branch_Id=@Branch_Id and yr=@yr and ac_kind = 'عميل' ORDER BY ac_code.
            st = st & " ORDER BY  ac_code "

            Ds.Clear()
            Ad = New SqlClient.SqlDataAdapter(st, Conn)
            ' Both parameters are added as strings. @yr is added even when the query text has no
            ' @yr, and SQL Server ignores the extra parameter.
            Ad.SelectCommand.Parameters.AddWithValue("@Branch_Id", CStr(c_Branch_Id))
            Ad.SelectCommand.Parameters.AddWithValue("@yr", CStr(curnt_year))
            ' Fill opens the connection for the call if it is closed and closes it again
            ' afterwards. The rows land in a table named "safi", which the "safi.column" binding
            ' paths below rely on.
            Ad.Fill(Ds, "safi")
            rpt.DataAdapter = Ad
            rpt.DataMember = "safi"
            rpt.DataSource = Ds

            Dim _ac_code As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_code")
            rpt.ac_code.DataBindings.Add(_ac_code)
            Dim _ac_name As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_name")
            rpt.ac_name.DataBindings.Add(_ac_name)
            Dim _sms_mobile As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.sms_mobile")
            rpt.sms_mobile.DataBindings.Add(_sms_mobile)
            Dim _ac_maden As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_maden")
            rpt.ac_maden.DataBindings.Add(_ac_maden)
            Dim _ac_dayen As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_dayen")
            rpt.ac_dayen.DataBindings.Add(_ac_dayen)
            ' rased is bound to two controls, rased and raseds, each with its own XRBinding,
            ' because one binding object is added to one control's collection.
            Dim _rased As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.rased")
            rpt.rased.DataBindings.Add(_rased)
            Dim _rasedx As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.rased")
            rpt.raseds.DataBindings.Add(_rasedx)
            DevExpress.XtraReports.UI.XtraReportPreviewExtensions.ShowPreview(rpt)
        Catch ex As Exception
            ' Any failure, from the logo lookup through the preview, is shown as the full
            ' exception text and no report opens.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same layout and bindings as print_list, filtered to accounts whose ac_kind is the supplier
    ''' label.
    ''' </summary>
    Public Sub print_list2()
        Try

            Dim Ds As New DataSet
            Dim Ad As SqlClient.SqlDataAdapter
            Dim st As String = ""
            Dim rpt As New safi_maden
            rpt.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
            CType(rpt.copmpany_a, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_copmpany_a_t
            CType(rpt.copmpany_e, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_copmpany_e_t
            CType(rpt.eta, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_eta_t
            CType(rpt.ete, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_ete_t
            CType(rpt.desc, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "كشف مستحقات الموردين"

            ' This query has no rased <> 0 condition, so supplier accounts with a zero balance are
            ' listed too.
            st = "SELECT * from safi_maden "
            If General_u_fasl = "True" Then
                st = st & "where  Branch_Id=@Branch_Id and  yr=@yr and ac_kind = 'مورد'"
            Else
                st = st & "where  Branch_Id=@Branch_Id and ac_kind = 'مورد'"
            End If
            st = st & " ORDER BY  ac_code "

            Ds.Clear()
            Ad = New SqlClient.SqlDataAdapter(st, Conn)
            Ad.SelectCommand.Parameters.AddWithValue("@Branch_Id", CStr(c_Branch_Id))
            Ad.SelectCommand.Parameters.AddWithValue("@yr", CStr(curnt_year))
            Ad.Fill(Ds, "safi")
            rpt.DataAdapter = Ad
            rpt.DataMember = "safi"
            rpt.DataSource = Ds

            Dim _ac_code As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_code")
            rpt.ac_code.DataBindings.Add(_ac_code)
            Dim _ac_name As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_name")
            rpt.ac_name.DataBindings.Add(_ac_name)
            Dim _sms_mobile As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.sms_mobile")
            rpt.sms_mobile.DataBindings.Add(_sms_mobile)
            Dim _ac_maden As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_maden")
            rpt.ac_maden.DataBindings.Add(_ac_maden)
            Dim _ac_dayen As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_dayen")
            rpt.ac_dayen.DataBindings.Add(_ac_dayen)
            Dim _rased As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.rased")
            rpt.rased.DataBindings.Add(_rased)
            Dim _rasedx As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.rased")
            rpt.raseds.DataBindings.Add(_rasedx)
            DevExpress.XtraReports.UI.XtraReportPreviewExtensions.ShowPreview(rpt)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same bindings as print_list2, over the sales representatives' accounts.
    ''' </summary>
    Public Sub print_list3()
        Try

            Dim Ds As New DataSet
            Dim Ad As SqlClient.SqlDataAdapter
            Dim st As String = ""
            Dim rpt As New safi_maden
            rpt.Pic.Image = DLookup2streem("Branche_logo", "Branche_props")
            CType(rpt.copmpany_a, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_copmpany_a_t
            CType(rpt.copmpany_e, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_copmpany_e_t
            CType(rpt.eta, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_eta_t
            CType(rpt.ete, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Branche_ete_t
            CType(rpt.desc, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "كشف مديونيات مندوبي المبيعات"

            ' Like print_list2, this query has no rased <> 0 condition, and only the ac_kind label
            ' differs.
            st = "SELECT * from safi_maden "
            If General_u_fasl = "True" Then
                st = st & "where  Branch_Id=@Branch_Id and  yr=@yr and ac_kind = 'مندوب مبيعات'"
            Else
                st = st & "where  Branch_Id=@Branch_Id and ac_kind = 'مندوب مبيعات'"
            End If
            st = st & " ORDER BY  ac_code "

            Ds.Clear()
            Ad = New SqlClient.SqlDataAdapter(st, Conn)
            Ad.SelectCommand.Parameters.AddWithValue("@Branch_Id", CStr(c_Branch_Id))
            Ad.SelectCommand.Parameters.AddWithValue("@yr", CStr(curnt_year))
            Ad.Fill(Ds, "safi")
            rpt.DataAdapter = Ad
            rpt.DataMember = "safi"
            rpt.DataSource = Ds

            Dim _ac_code As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_code")
            rpt.ac_code.DataBindings.Add(_ac_code)
            Dim _ac_name As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_name")
            rpt.ac_name.DataBindings.Add(_ac_name)
            Dim _sms_mobile As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.sms_mobile")
            rpt.sms_mobile.DataBindings.Add(_sms_mobile)
            Dim _ac_maden As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_maden")
            rpt.ac_maden.DataBindings.Add(_ac_maden)
            Dim _ac_dayen As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.ac_dayen")
            rpt.ac_dayen.DataBindings.Add(_ac_dayen)
            Dim _rased As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.rased")
            rpt.rased.DataBindings.Add(_rased)
            Dim _rasedx As New DevExpress.XtraReports.UI.XRBinding("Text", Ds, "safi.rased")
            rpt.raseds.DataBindings.Add(_rasedx)
            DevExpress.XtraReports.UI.XtraReportPreviewExtensions.ShowPreview(rpt)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub كشفمديونياتالموردينToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles كشفمديونياتالموردينToolStripMenuItem.Click
        If u_level = "مستخدم" And u_rep04 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        print_list2()

    End Sub

    ''' <summary>
    ''' Runs for every close of the main window except after End. The same backup question is asked,
    ''' and Yes and No close the other forms before ending.
    ''' </summary>
    Private Sub g_mainform_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Errors are ignored line by line, so a failing backup or form close does not stop End
        ' from being reached.
        On Error Resume Next
        msgbox_30("هل تريد أخذ نسخة احتياطية قبل الخروج من البرنامج ")
        If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
            backup.ShowDialog()
            ' The loop runs from the last index to the first because each Close removes a form
            ' from OpenForms and shifts the later indices. Forms named g_mainform are skipped as
            ' well as Me.
            For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1 'Loop through all the open forms
                If Not Application.OpenForms.Item(i) Is Me And Not Application.OpenForms.Item(i).Name = "g_mainform" Then 'If one of the open forms isn't this one, then...
                    Application.OpenForms.Item(i).Close() 'Close the form
                End If
            Next
            End
        ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.No Then

            For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1 'Loop through all the open forms
                If Not Application.OpenForms.Item(i) Is Me And Not Application.OpenForms.Item(i).Name = "g_mainform" Then 'If one of the open forms isn't this one, then...
                    Application.OpenForms.Item(i).Close() 'Close the form
                End If
            Next
            End
        ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.Cancel Then
            ' On Cancel, a Windows shutdown or an Application.Exit call is still allowed to close
            ' the form.
            If e.CloseReason = CloseReason.WindowsShutDown Then Return
            If e.CloseReason = CloseReason.ApplicationExitCall Then Return
            ' Any other close reason, such as the user's close button, is cancelled, so the main
            ' window stays open.
            e.Cancel = True
        End If
    End Sub

    Private Sub إعداداتالفروعToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles إعداداتالفروعToolStripMenuItem.Click
        ' No permission flag is checked here: every user at this level is refused, and only other
        ' levels reach the branch settings.
        If u_level = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        cls_audit.Insert_audit(Date.Today, Date.Now, My.Settings.user_in, c_Branch_Id, SystemInformation.ComputerName, "نقر", "إعدادات الفروع", "استعراض", "", "")
        all_branches.Show()
        all_branches.Focus()
    End Sub

    Private Sub كشفحسابصندوقمنالحركاتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles كشفحسابصندوقمنالحركاتToolStripMenuItem.Click
        If u_level = "مستخدم" And u_d01 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        ' The cash-box statement defaults to today at both ends and sets report_kind to "box" on
        ' the kashf_h_Box instance.
        kashf_h_Box.Show()
        kashf_h_Box.from_date.Text = Date.Today
        kashf_h_Box.to_date.Text = Date.Today
        kashf_h_Box.report_kind.Text = "box"
    End Sub

    Private Sub كشفحسابموردبالأصنافToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles كشفحسابموردبالأصنافToolStripMenuItem.Click
        If u_level = "مستخدم" And u_c05 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        kashf_h.Show()
        kashf_h.from_date.Text = New Date(Date.Today.Year, Date.Today.Month, 1)
        kashf_h.to_date.Text = Date.Today
        kashf_h.report_kind.Text = "detail"
        ' A_M set to "Moared" is what separates this supplier detail view from the customer detail
        ' view, which clears A_M.
        kashf_h.A_M.Text = "Moared"
    End Sub
    Private Sub تنبيهاتالاشتراكاتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تنبيهاتالاشتراكاتToolStripMenuItem.Click
        If u_level = "مستخدم" And u_eshtrak = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub

        End If
        ' A new All_Attention instance is created per click, so each click opens another window.
        Dim fo As New All_Attention
        fo.MdiParent = Me
        fo.Show()
    End Sub
End Class
