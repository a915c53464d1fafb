<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class All_Attention
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(All_Attention))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CustomerID0 = New System.Windows.Forms.TextBox()
        Me.id_ky = New System.Windows.Forms.ColumnHeader()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ac_code = New System.Windows.Forms.ColumnHeader()
        Me.ac_name = New System.Windows.Forms.ColumnHeader()
        Me.CustomerID = New System.Windows.Forms.ColumnHeader()
        Me.sms_mobile = New System.Windows.Forms.ColumnHeader()
        Me.fs_code = New System.Windows.Forms.ColumnHeader()
        Me.sf_k_name = New System.Windows.Forms.ColumnHeader()
        Me.SubscriptionDateFrom = New System.Windows.Forms.ColumnHeader()
        Me.EndDate = New System.Windows.Forms.ColumnHeader()
        Me.Steu = New System.Windows.Forms.ColumnHeader()
        Me.Dayes = New System.Windows.Forms.ColumnHeader()
        Me.oto = New System.Windows.Forms.ColumnHeader()
        Me.sf_total = New System.Windows.Forms.ColumnHeader()
        Me.SubscriptionAttentionAmount = New System.Windows.Forms.ColumnHeader()
        Me.id_ky0 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.coo = New System.Windows.Forms.Label()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList5 = New System.Windows.Forms.ImageList(Me.components)
        Me.atoz = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.m_GID = New System.Windows.Forms.TextBox()
        Me.ac_code0 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ac_name0 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTo = New System.Windows.Forms.MaskedTextBox()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.DateFrom = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.enta = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ac_mobil0 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Extras-1-(38).png")
        Me.ImageList1.Images.SetKeyName(1, "add2.png")
        Me.ImageList1.Images.SetKeyName(2, "check2.png")
        Me.ImageList1.Images.SetKeyName(3, "disk.png")
        Me.ImageList1.Images.SetKeyName(4, "edit_add.png")
        Me.ImageList1.Images.SetKeyName(5, "Extras-1-(52).png")
        Me.ImageList1.Images.SetKeyName(6, "Currency Exchange.png")
        Me.ImageList1.Images.SetKeyName(7, "edit_remove.png")
        Me.ImageList1.Images.SetKeyName(8, "Sell Property.png")
        Me.ImageList1.Images.SetKeyName(9, "Currency Exchange.png")
        Me.ImageList1.Images.SetKeyName(10, "delete2.png")
        Me.ImageList1.Images.SetKeyName(11, "edit_remove.png")
        Me.ImageList1.Images.SetKeyName(12, "money.png")
        Me.ImageList1.Images.SetKeyName(13, "My Money XP.png")
        Me.ImageList1.Images.SetKeyName(14, "note_edit (2).png")
        Me.ImageList1.Images.SetKeyName(15, "pencil_delete.png")
        Me.ImageList1.Images.SetKeyName(16, "richtext_editor.png")
        Me.ImageList1.Images.SetKeyName(17, "Sell Property.png")
        Me.ImageList1.Images.SetKeyName(18, "printer.png")
        Me.ImageList1.Images.SetKeyName(19, "folder_explore.png")
        Me.ImageList1.Images.SetKeyName(20, "report.png")
        Me.ImageList1.Images.SetKeyName(21, "barcode.png")
        Me.ImageList1.Images.SetKeyName(22, "Search-52.png")
        Me.ImageList1.Images.SetKeyName(23, "Search-523232.png")
        Me.ImageList1.Images.SetKeyName(24, "Search-522525.png")
        Me.ImageList1.Images.SetKeyName(25, "icons8-add-32.png")
        Me.ImageList1.Images.SetKeyName(26, "icons8-compose-32.png")
        Me.ImageList1.Images.SetKeyName(27, "icons8-garbage-can-32.png")
        Me.ImageList1.Images.SetKeyName(28, "icons8-pencil-32.png")
        Me.ImageList1.Images.SetKeyName(29, "icons8-garbage-can-30.png")
        Me.ImageList1.Images.SetKeyName(30, "Cancel_32x32.png")
        Me.ImageList1.Images.SetKeyName(31, "Add_32x32.png")
        Me.ImageList1.Images.SetKeyName(32, "PictureShapeOutlineColor_32x32.png")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1249, 36)
        Me.Panel1.TabIndex = 151
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(948, -4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(301, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "تنبيهات الاشتراكات"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Search-522525.png")
        Me.ImageList2.Images.SetKeyName(1, "SortAsc_32x32.png")
        Me.ImageList2.Images.SetKeyName(2, "SortDesc_32x32.png")
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Delete-16.png")
        Me.ImageList3.Images.SetKeyName(1, "MoveDown_32x32.png")
        Me.ImageList3.Images.SetKeyName(2, "MoveUp_32x32.png")
        Me.ImageList3.Images.SetKeyName(3, "Previous_16x16.png")
        Me.ImageList3.Images.SetKeyName(4, "Next_16x16.png")
        Me.ImageList3.Images.SetKeyName(5, "Download_32x32.png")
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label14.Location = New System.Drawing.Point(798, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(117, 13)
        Me.Label14.TabIndex = 198
        Me.Label14.Text = "بحث برقم الهوية/السجل"
        '
        'CustomerID0
        '
        Me.CustomerID0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerID0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.CustomerID0.Location = New System.Drawing.Point(696, 56)
        Me.CustomerID0.Name = "CustomerID0"
        Me.CustomerID0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CustomerID0.Size = New System.Drawing.Size(96, 20)
        Me.CustomerID0.TabIndex = 0
        '
        'id_ky
        '
        Me.id_ky.Tag = "id_ky"
        Me.id_ky.Text = ""
        Me.id_ky.Width = 0
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.id_ky, Me.ac_code, Me.ac_name, Me.CustomerID, Me.sms_mobile, Me.fs_code, Me.sf_k_name, Me.SubscriptionDateFrom, Me.EndDate, Me.Steu, Me.Dayes, Me.oto, Me.sf_total, Me.SubscriptionAttentionAmount})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.ListView1.Location = New System.Drawing.Point(5, 194)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(1062, 439)
        Me.ListView1.TabIndex = 12
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ac_code
        '
        Me.ac_code.Tag = "ac_code"
        Me.ac_code.Text = "رقم المشترك"
        Me.ac_code.Width = 106
        '
        'ac_name
        '
        Me.ac_name.Tag = "ac_name"
        Me.ac_name.Text = "اسم المشترك"
        Me.ac_name.Width = 217
        '
        'CustomerID
        '
        Me.CustomerID.Tag = "CustomerID"
        Me.CustomerID.Text = "الملاحظات"
        Me.CustomerID.Width = 112
        '
        'sms_mobile
        '
        Me.sms_mobile.Tag = "sms_mobile"
        Me.sms_mobile.Text = "جوال"
        Me.sms_mobile.Width = 134
        '
        'fs_code
        '
        Me.fs_code.Tag = "fs_code"
        Me.fs_code.Text = "رقم الفاتورة"
        Me.fs_code.Width = 72
        '
        'sf_k_name
        '
        Me.sf_k_name.Tag = "sf_k_name"
        Me.sf_k_name.Text = "نوع الاشتراك"
        Me.sf_k_name.Width = 192
        '
        'SubscriptionDateFrom
        '
        Me.SubscriptionDateFrom.Tag = "SubscriptionDateFrom"
        Me.SubscriptionDateFrom.Text = "بداية الاشتراك"
        Me.SubscriptionDateFrom.Width = 87
        '
        'EndDate
        '
        Me.EndDate.Tag = "SubscriptionDateTo"
        Me.EndDate.Text = "نهاية الاشتراك"
        Me.EndDate.Width = 93
        '
        'Steu
        '
        Me.Steu.Tag = "Steu"
        Me.Steu.Text = "متبقي/مضي"
        Me.Steu.Width = 91
        '
        'Dayes
        '
        Me.Dayes.Tag = "betdayes"
        Me.Dayes.Text = "أيام"
        Me.Dayes.Width = 82
        '
        'oto
        '
        Me.oto.Tag = "sf_sale_oto"
        Me.oto.Text = "oto_sub"
        Me.oto.Width = 0
        '
        'sf_total
        '
        Me.sf_total.Tag = "sf_total"
        Me.sf_total.Text = "المبلغ"
        Me.sf_total.Width = 80
        '
        'SubscriptionAttentionAmount
        '
        Me.SubscriptionAttentionAmount.Tag = "SubscriptionAttentionAmount"
        Me.SubscriptionAttentionAmount.Text = "قيمة التجديد"
        Me.SubscriptionAttentionAmount.Width = 120
        '
        'id_ky0
        '
        Me.id_ky0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.id_ky0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.id_ky0.Location = New System.Drawing.Point(686, 171)
        Me.id_ky0.Name = "id_ky0"
        Me.id_ky0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.id_ky0.Size = New System.Drawing.Size(67, 20)
        Me.id_ky0.TabIndex = 11
        Me.id_ky0.Visible = False
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(5, 39)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 44)
        Me.Button10.TabIndex = 16
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.ImageList2
        Me.Button9.Location = New System.Drawing.Point(928, 159)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(136, 32)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "عرض التنبيهات"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 18
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(1072, 258)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(175, 39)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "طباعة نتيجة البحث"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'coo
        '
        Me.coo.AutoSize = True
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(5, 174)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(16, 17)
        Me.coo.TabIndex = 239
        Me.coo.Text = "0"
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "attache.png")
        Me.ImageList4.Images.SetKeyName(1, "icons8-Barcode-64.png")
        Me.ImageList4.Images.SetKeyName(2, "icons8-borrow-book-64.png")
        Me.ImageList4.Images.SetKeyName(3, "icons8-lock-64.png")
        Me.ImageList4.Images.SetKeyName(4, "icons8-microsoft-word-64.png")
        Me.ImageList4.Images.SetKeyName(5, "icons8-Paste-64.png")
        Me.ImageList4.Images.SetKeyName(6, "icons8-construction-mail-open-64.png")
        '
        'ImageList5
        '
        Me.ImageList5.ImageStream = CType(resources.GetObject("ImageList5.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList5.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList5.Images.SetKeyName(0, "icons8-genealogy-64.png")
        Me.ImageList5.Images.SetKeyName(1, "icons8-genealogy-64 co2py.png")
        Me.ImageList5.Images.SetKeyName(2, "icons8-genealogy-64 c3opy 2.png")
        Me.ImageList5.Images.SetKeyName(3, "icons8-genealogy-64 co3py 3.png")
        '
        'atoz
        '
        Me.atoz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.atoz.BackColor = System.Drawing.Color.Transparent
        Me.atoz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.atoz.FlatAppearance.BorderSize = 0
        Me.atoz.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.atoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.atoz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.atoz.ImageIndex = 1
        Me.atoz.ImageList = Me.ImageList2
        Me.atoz.Location = New System.Drawing.Point(879, 158)
        Me.atoz.Name = "atoz"
        Me.atoz.Size = New System.Drawing.Size(43, 32)
        Me.atoz.TabIndex = 294
        Me.atoz.TabStop = False
        Me.atoz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.atoz.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.BackColor = System.Drawing.Color.Gainsboro
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.ImageIndex = 5
        Me.Button16.ImageList = Me.ImageList3
        Me.Button16.Location = New System.Drawing.Point(558, 106)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(25, 21)
        Me.Button16.TabIndex = 311
        Me.Button16.TabStop = False
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label17.Location = New System.Drawing.Point(798, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(109, 13)
        Me.Label17.TabIndex = 310
        Me.Label17.Text = "اسم العميل/المشترك"
        '
        'm_GID
        '
        Me.m_GID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m_GID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.m_GID.Location = New System.Drawing.Point(613, 168)
        Me.m_GID.Name = "m_GID"
        Me.m_GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.m_GID.Size = New System.Drawing.Size(67, 20)
        Me.m_GID.TabIndex = 333
        Me.m_GID.Visible = False
        '
        'ac_code0
        '
        Me.ac_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_code0.Enabled = False
        Me.ac_code0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ac_code0.Location = New System.Drawing.Point(466, 107)
        Me.ac_code0.Name = "ac_code0"
        Me.ac_code0.ReadOnly = True
        Me.ac_code0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_code0.Size = New System.Drawing.Size(90, 20)
        Me.ac_code0.TabIndex = 334
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.Color.Gainsboro
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.ImageIndex = 0
        Me.Button11.ImageList = Me.ImageList3
        Me.Button11.Location = New System.Drawing.Point(440, 106)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 21)
        Me.Button11.TabIndex = 335
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'ac_name0
        '
        Me.ac_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_name0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ac_name0.Location = New System.Drawing.Point(585, 107)
        Me.ac_name0.Name = "ac_name0"
        Me.ac_name0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_name0.Size = New System.Drawing.Size(207, 20)
        Me.ac_name0.TabIndex = 12
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.ImageIndex = 32
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(1072, 194)
        Me.Button2.Name = "Button2"
        Me.Button2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Button2.Size = New System.Drawing.Size(113, 61)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "معلومات الاشتراك"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label5.Location = New System.Drawing.Point(1071, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 345
        Me.Label5.Text = "إلى تاريخ"
        '
        'DTP2
        '
        Me.DTP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(948, 81)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP2.RightToLeftLayout = True
        Me.DTP2.Size = New System.Drawing.Size(20, 20)
        Me.DTP2.TabIndex = 344
        Me.DTP2.TabStop = False
        '
        'DateTo
        '
        Me.DateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTo.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DateTo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DateTo.Location = New System.Drawing.Point(970, 81)
        Me.DateTo.Mask = "00/00/0000"
        Me.DateTo.Name = "DateTo"
        Me.DateTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTo.Size = New System.Drawing.Size(97, 20)
        Me.DateTo.TabIndex = 341
        Me.DateTo.ValidatingType = GetType(Date)
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(948, 57)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 20)
        Me.DTP1.TabIndex = 343
        Me.DTP1.TabStop = False
        '
        'DateFrom
        '
        Me.DateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateFrom.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DateFrom.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DateFrom.Location = New System.Drawing.Point(970, 57)
        Me.DateFrom.Mask = "00/00/0000"
        Me.DateFrom.Name = "DateFrom"
        Me.DateFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateFrom.Size = New System.Drawing.Size(97, 20)
        Me.DateFrom.TabIndex = 340
        Me.DateFrom.ValidatingType = GetType(Date)
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label6.Location = New System.Drawing.Point(1071, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 354
        Me.Label6.Text = "تنتهي من  تاريخ"
        '
        'enta
        '
        Me.enta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.enta.BackColor = System.Drawing.SystemColors.Control
        Me.enta.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.enta.FormattingEnabled = True
        Me.enta.Items.AddRange(New Object() {"لم ينتهي بعد", "ينتهي اليوم", "انتهي بالفعل"})
        Me.enta.Location = New System.Drawing.Point(948, 106)
        Me.enta.Name = "enta"
        Me.enta.Size = New System.Drawing.Size(119, 21)
        Me.enta.TabIndex = 336
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label4.Location = New System.Drawing.Point(1071, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 337
        Me.Label4.Text = "فترة الإنتهاء"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList3
        Me.Button1.Location = New System.Drawing.Point(920, 106)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 21)
        Me.Button1.TabIndex = 338
        Me.Button1.TabStop = False
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.Location = New System.Drawing.Point(798, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 356
        Me.Label2.Text = "بحث برقم الجوال"
        '
        'ac_mobil0
        '
        Me.ac_mobil0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_mobil0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ac_mobil0.Location = New System.Drawing.Point(696, 81)
        Me.ac_mobil0.Name = "ac_mobil0"
        Me.ac_mobil0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_mobil0.Size = New System.Drawing.Size(96, 20)
        Me.ac_mobil0.TabIndex = 355
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 20
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(1072, 303)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(175, 39)
        Me.Button3.TabIndex = 357
        Me.Button3.Text = "ملاحظات الاشتراك"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'All_Attention
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1249, 639)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ac_mobil0)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DTP2)
        Me.Controls.Add(Me.DateTo)
        Me.Controls.Add(Me.DTP1)
        Me.Controls.Add(Me.DateFrom)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.enta)
        Me.Controls.Add(Me.ac_name0)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.ac_code0)
        Me.Controls.Add(Me.m_GID)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.atoz)
        Me.Controls.Add(Me.coo)
        Me.Controls.Add(Me.id_ky0)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.CustomerID0)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ListView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "All_Attention"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "التنبيهات"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CustomerID0 As System.Windows.Forms.TextBox
    Friend WithEvents id_ky As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents id_ky0 As System.Windows.Forms.TextBox
    Friend WithEvents coo As System.Windows.Forms.Label
    Friend WithEvents ac_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents sms_mobile As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_code As System.Windows.Forms.ColumnHeader
    Friend WithEvents CustomerID As System.Windows.Forms.ColumnHeader
    Friend WithEvents ac_code As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList5 As System.Windows.Forms.ImageList
    Friend WithEvents atoz As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents m_GID As System.Windows.Forms.TextBox
    Friend WithEvents ac_code0 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents ac_name0 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents EndDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents Steu As System.Windows.Forms.ColumnHeader
    Friend WithEvents Dayes As System.Windows.Forms.ColumnHeader
    Friend WithEvents SubscriptionDateFrom As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DTP2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTo As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateFrom As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents enta As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents sf_k_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents oto As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ac_mobil0 As System.Windows.Forms.TextBox
    Friend WithEvents sf_total As System.Windows.Forms.ColumnHeader
    Friend WithEvents SubscriptionAttentionAmount As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
