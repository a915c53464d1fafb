Partial Class GeneralProps
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GeneralProps))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.a2 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.box_list = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ac_code = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.NavigationPane1 = New DevExpress.XtraBars.Navigation.NavigationPane()
        Me.NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.email = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Tel = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.CRNo = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupVATID = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.VATID = New System.Windows.Forms.TextBox()
        Me.Txte_image = New System.Windows.Forms.TextBox()
        Me.copmpany_e = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.ete = New System.Windows.Forms.TextBox()
        Me.copmpany_a = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.eta = New System.Windows.Forms.TextBox()
        Me.NavigationPage7 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SeparatGornal = New System.Windows.Forms.CheckBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SeparatMony = New System.Windows.Forms.CheckBox()
        Me.SeparatInvoice = New System.Windows.Forms.CheckBox()
        Me.SeparatCustomar = New System.Windows.Forms.CheckBox()
        Me.SeparatKinds = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.bak = New System.Windows.Forms.TextBox()
        Me.separeat = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.fasl = New System.Windows.Forms.CheckBox()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.ac_code0 = New System.Windows.Forms.TextBox()
        Me.NavigationPage8 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.User_ID = New System.Windows.Forms.TextBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.a3 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.users_list = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LUser_ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.NavigationPage5 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.use_serial = New System.Windows.Forms.CheckBox()
        Me.g_cost = New DevExpress.XtraEditors.RadioGroup()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.p_cost = New DevExpress.XtraEditors.RadioGroup()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lbl_sale3 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lbl_sale2 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lbl_sale1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ent_cost = New DevExpress.XtraEditors.RadioGroup()
        Me.NavigationPage6 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.acount1 = New System.Windows.Forms.TextBox()
        Me.acount4 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.acount2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.acount3 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.a07_t = New System.Windows.Forms.TextBox()
        Me.re_p_nakd_t = New System.Windows.Forms.TextBox()
        Me.nakd_purch01_t = New System.Windows.Forms.TextBox()
        Me.re_s_nakd_t = New System.Windows.Forms.TextBox()
        Me.nakd01_t = New System.Windows.Forms.TextBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.a07 = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.re_p_nakd = New System.Windows.Forms.TextBox()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.nakd_purch01 = New System.Windows.Forms.TextBox()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.re_s_nakd = New System.Windows.Forms.TextBox()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.nakd01 = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.NavigationPage4 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.a4 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.units_list = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavigationPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPane1.SuspendLayout()
        Me.NavigationPage1.SuspendLayout()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage7.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage2.SuspendLayout()
        Me.NavigationPage8.SuspendLayout()
        Me.NavigationPage5.SuspendLayout()
        CType(Me.g_cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ent_cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.NavigationPage4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.hala)
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1031, 43)
        Me.Panel1.TabIndex = 19
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(165, 19)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 135
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(12, 7)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(80, 32)
        Me.hala2.TabIndex = 136
        Me.hala2.Text = "جديد"
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(729, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(290, 36)
        Me.Label20.TabIndex = 89
        Me.Label20.Text = "الإعدادات الأساسية للبرنامج "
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
        Me.ImageList1.Images.SetKeyName(20, "breakpoint_selection_delete.png")
        Me.ImageList1.Images.SetKeyName(21, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(22, "gear.png")
        Me.ImageList1.Images.SetKeyName(23, "barcode.png")
        Me.ImageList1.Images.SetKeyName(24, "icons8-People-64.png")
        Me.ImageList1.Images.SetKeyName(25, "Add_32x32.png")
        Me.ImageList1.Images.SetKeyName(26, "Apply_32x32.png")
        Me.ImageList1.Images.SetKeyName(27, "Cancel_32x32.png")
        Me.ImageList1.Images.SetKeyName(28, "LoadFrom_32x32.png")
        Me.ImageList1.Images.SetKeyName(29, "Add_32x32.png")
        Me.ImageList1.Images.SetKeyName(30, "Apply_32x32.png")
        Me.ImageList1.Images.SetKeyName(31, "Cancel_32x32.png")
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 2
        Me.Button1.ImageList = Me.ImageList3
        Me.Button1.Location = New System.Drawing.Point(149, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 39)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "حفظ و إغلاق "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Shutdown-4823.png")
        Me.ImageList3.Images.SetKeyName(1, "Add_32x32.png")
        Me.ImageList3.Images.SetKeyName(2, "Apply_32x32.png")
        Me.ImageList3.Images.SetKeyName(3, "Cancel_32x32.png")
        Me.ImageList3.Images.SetKeyName(4, "LoadFrom_32x32.png")
        Me.ImageList3.Images.SetKeyName(5, "Up_32x32.png")
        Me.ImageList3.Images.SetKeyName(6, "Barcode_32x32.png")
        Me.ImageList3.Images.SetKeyName(7, "Delete_16x16.png")
        Me.ImageList3.Images.SetKeyName(8, "SaveTo_32x32.png")
        Me.ImageList3.Images.SetKeyName(9, "icons8-pencil-32.png")
        '
        'a2
        '
        Me.a2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a2.Location = New System.Drawing.Point(164, 20)
        Me.a2.Name = "a2"
        Me.a2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a2.Size = New System.Drawing.Size(58, 24)
        Me.a2.TabIndex = 86
        Me.a2.Visible = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.ImageIndex = 1
        Me.Button8.ImageList = Me.ImageList3
        Me.Button8.Location = New System.Drawing.Point(701, 20)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(113, 39)
        Me.Button8.TabIndex = 77
        Me.Button8.Text = "جديد"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.SystemColors.Control
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 9
        Me.Button9.ImageList = Me.ImageList3
        Me.Button9.Location = New System.Drawing.Point(701, 64)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(113, 39)
        Me.Button9.TabIndex = 78
        Me.Button9.Text = "تعديل"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 3
        Me.Button10.ImageList = Me.ImageList3
        Me.Button10.Location = New System.Drawing.Point(701, 108)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 39)
        Me.Button10.TabIndex = 79
        Me.Button10.Text = "حذف"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 1
        Me.Button2.ImageList = Me.ImageList3
        Me.Button2.Location = New System.Drawing.Point(701, 152)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 39)
        Me.Button2.TabIndex = 80
        Me.Button2.Text = "مخزن جديد"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'box_list
        '
        Me.box_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box_list.BackColor = System.Drawing.SystemColors.Window
        Me.box_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1, Me.ac_code})
        Me.box_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.box_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.box_list.FullRowSelect = True
        Me.box_list.GridLines = True
        Me.box_list.HideSelection = False
        Me.box_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.box_list.Location = New System.Drawing.Point(228, 20)
        Me.box_list.MultiSelect = False
        Me.box_list.Name = "box_list"
        Me.box_list.RightToLeftLayout = True
        Me.box_list.Size = New System.Drawing.Size(467, 494)
        Me.box_list.TabIndex = 4
        Me.box_list.UseCompatibleStateImageBehavior = False
        Me.box_list.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "اسم الخزينة"
        Me.ColumnHeader1.Width = 439
        '
        'ac_code
        '
        Me.ac_code.Width = 0
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.oto.Location = New System.Drawing.Point(295, 3)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(58, 16)
        Me.oto.TabIndex = 96
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("justagain DIN", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(810, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(208, 41)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "بيانات المحل أو المنشأة"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1031, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 700)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1031, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 700)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1031, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 700)
        '
        'NavigationPane1
        '
        Me.NavigationPane1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.NavigationPane1.Appearance.Options.UseFont = True
        Me.NavigationPane1.AppearanceButton.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavigationPane1.AppearanceButton.Hovered.Options.UseFont = True
        Me.NavigationPane1.AppearanceButton.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavigationPane1.AppearanceButton.Normal.Options.UseFont = True
        Me.NavigationPane1.AppearanceButton.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavigationPane1.AppearanceButton.Pressed.ForeColor = System.Drawing.Color.Maroon
        Me.NavigationPane1.AppearanceButton.Pressed.Options.UseFont = True
        Me.NavigationPane1.AppearanceButton.Pressed.Options.UseForeColor = True
        Me.NavigationPane1.Controls.Add(Me.NavigationPage1)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage7)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage2)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage8)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage5)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage6)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage4)
        Me.NavigationPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPane1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.NavigationPane1.Location = New System.Drawing.Point(0, 43)
        Me.NavigationPane1.LookAndFeel.SkinName = "DevExpress Style"
        Me.NavigationPane1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavigationPane1.Name = "NavigationPane1"
        Me.NavigationPane1.PageProperties.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavigationPane1.PageProperties.AppearanceCaption.Options.UseFont = True
        Me.NavigationPane1.PageProperties.ShowCollapseButton = False
        Me.NavigationPane1.PageProperties.ShowExpandButton = False
        Me.NavigationPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage1, Me.NavigationPage2, Me.NavigationPage4, Me.NavigationPage5, Me.NavigationPage6, Me.NavigationPage7, Me.NavigationPage8})
        Me.NavigationPane1.RegularSize = New System.Drawing.Size(1031, 601)
        Me.NavigationPane1.SelectedPage = Me.NavigationPage1
        Me.NavigationPane1.Size = New System.Drawing.Size(1031, 601)
        Me.NavigationPane1.TabIndex = 253
        Me.NavigationPane1.Text = "NavigationPane1"
        '
        'NavigationPage1
        '
        Me.NavigationPage1.Caption = "اسم الشركة"
        Me.NavigationPage1.Controls.Add(Me.Label48)
        Me.NavigationPage1.Controls.Add(Me.email)
        Me.NavigationPage1.Controls.Add(Me.Label46)
        Me.NavigationPage1.Controls.Add(Me.Tel)
        Me.NavigationPage1.Controls.Add(Me.Label47)
        Me.NavigationPage1.Controls.Add(Me.CRNo)
        Me.NavigationPage1.Controls.Add(Me.Label45)
        Me.NavigationPage1.Controls.Add(Me.GroupVATID)
        Me.NavigationPage1.Controls.Add(Me.Label44)
        Me.NavigationPage1.Controls.Add(Me.VATID)
        Me.NavigationPage1.Controls.Add(Me.Txte_image)
        Me.NavigationPage1.Controls.Add(Me.copmpany_e)
        Me.NavigationPage1.Controls.Add(Me.Label4)
        Me.NavigationPage1.Controls.Add(Me.Label19)
        Me.NavigationPage1.Controls.Add(Me.Label3)
        Me.NavigationPage1.Controls.Add(Me.Pic1)
        Me.NavigationPage1.Controls.Add(Me.ete)
        Me.NavigationPage1.Controls.Add(Me.copmpany_a)
        Me.NavigationPage1.Controls.Add(Me.Button14)
        Me.NavigationPage1.Controls.Add(Me.Label1)
        Me.NavigationPage1.Controls.Add(Me.Button15)
        Me.NavigationPage1.Controls.Add(Me.Label17)
        Me.NavigationPage1.Controls.Add(Me.eta)
        Me.NavigationPage1.ImageOptions.SvgImage = CType(resources.GetObject("NavigationPage1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavigationPage1.Name = "NavigationPage1"
        Me.NavigationPage1.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage1.Size = New System.Drawing.Size(827, 549)
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label48.Location = New System.Drawing.Point(682, 374)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(118, 17)
        Me.Label48.TabIndex = 307
        Me.Label48.Text = "بريد إلكتروني"
        '
        'email
        '
        Me.email.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.email.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.email.Location = New System.Drawing.Point(556, 394)
        Me.email.Name = "email"
        Me.email.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.email.Size = New System.Drawing.Size(241, 24)
        Me.email.TabIndex = 306
        Me.email.Text = "sdcsdc"
        Me.email.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label46.Location = New System.Drawing.Point(436, 328)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(118, 17)
        Me.Label46.TabIndex = 305
        Me.Label46.Text = "تلفون"
        '
        'Tel
        '
        Me.Tel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Tel.Location = New System.Drawing.Point(311, 348)
        Me.Tel.Name = "Tel"
        Me.Tel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tel.Size = New System.Drawing.Size(240, 24)
        Me.Tel.TabIndex = 304
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label47.Location = New System.Drawing.Point(436, 281)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(118, 17)
        Me.Label47.TabIndex = 303
        Me.Label47.Text = "سجل تجاري"
        '
        'CRNo
        '
        Me.CRNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CRNo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CRNo.Location = New System.Drawing.Point(311, 301)
        Me.CRNo.Name = "CRNo"
        Me.CRNo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CRNo.Size = New System.Drawing.Size(240, 24)
        Me.CRNo.TabIndex = 302
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label45.Location = New System.Drawing.Point(655, 328)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(144, 17)
        Me.Label45.TabIndex = 301
        Me.Label45.Text = "رقم ضريبي المجموعة"
        '
        'GroupVATID
        '
        Me.GroupVATID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupVATID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupVATID.Location = New System.Drawing.Point(557, 348)
        Me.GroupVATID.Name = "GroupVATID"
        Me.GroupVATID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupVATID.Size = New System.Drawing.Size(239, 24)
        Me.GroupVATID.TabIndex = 300
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label44.Location = New System.Drawing.Point(655, 281)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(144, 17)
        Me.Label44.TabIndex = 299
        Me.Label44.Text = "رقم ضريبي"
        '
        'VATID
        '
        Me.VATID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VATID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VATID.Location = New System.Drawing.Point(557, 301)
        Me.VATID.Name = "VATID"
        Me.VATID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VATID.Size = New System.Drawing.Size(239, 24)
        Me.VATID.TabIndex = 298
        '
        'Txte_image
        '
        Me.Txte_image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txte_image.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Txte_image.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txte_image.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Txte_image.Location = New System.Drawing.Point(588, 138)
        Me.Txte_image.Multiline = True
        Me.Txte_image.Name = "Txte_image"
        Me.Txte_image.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txte_image.Size = New System.Drawing.Size(205, 20)
        Me.Txte_image.TabIndex = 274
        '
        'copmpany_e
        '
        Me.copmpany_e.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.copmpany_e.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.copmpany_e.Location = New System.Drawing.Point(311, 183)
        Me.copmpany_e.Multiline = True
        Me.copmpany_e.Name = "copmpany_e"
        Me.copmpany_e.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.copmpany_e.Size = New System.Drawing.Size(240, 24)
        Me.copmpany_e.TabIndex = 250
        Me.copmpany_e.Text = "0"
        Me.copmpany_e.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(556, 212)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(244, 17)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "بيانات الاتصال ( مثل العنوان والتلفون...."
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(588, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 27)
        Me.Label19.TabIndex = 103
        Me.Label19.Text = "الشعار"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(725, 166)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 17)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "الاسم "
        '
        'Pic1
        '
        Me.Pic1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic1.Location = New System.Drawing.Point(638, 14)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(155, 118)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 104
        Me.Pic1.TabStop = False
        '
        'ete
        '
        Me.ete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ete.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ete.Location = New System.Drawing.Point(311, 231)
        Me.ete.Multiline = True
        Me.ete.Name = "ete"
        Me.ete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ete.Size = New System.Drawing.Size(240, 47)
        Me.ete.TabIndex = 252
        Me.ete.Text = "0"
        Me.ete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'copmpany_a
        '
        Me.copmpany_a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.copmpany_a.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.copmpany_a.Location = New System.Drawing.Point(557, 183)
        Me.copmpany_a.Multiline = True
        Me.copmpany_a.Name = "copmpany_a"
        Me.copmpany_a.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.copmpany_a.Size = New System.Drawing.Size(240, 24)
        Me.copmpany_a.TabIndex = 0
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button14.ImageIndex = 28
        Me.Button14.ImageList = Me.ImageList1
        Me.Button14.Location = New System.Drawing.Point(597, 97)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(35, 35)
        Me.Button14.TabIndex = 105
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(307, 166)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 17)
        Me.Label1.TabIndex = 251
        Me.Label1.Text = "Company name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.ImageIndex = 27
        Me.Button15.ImageList = Me.ImageList1
        Me.Button15.Location = New System.Drawing.Point(597, 15)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(35, 35)
        Me.Button15.TabIndex = 106
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(311, 212)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(240, 17)
        Me.Label17.TabIndex = 253
        Me.Label17.Text = "Details"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'eta
        '
        Me.eta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eta.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.eta.Location = New System.Drawing.Point(557, 231)
        Me.eta.Multiline = True
        Me.eta.Name = "eta"
        Me.eta.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.eta.Size = New System.Drawing.Size(240, 47)
        Me.eta.TabIndex = 66
        '
        'NavigationPage7
        '
        Me.NavigationPage7.Caption = "إعدادات أخرى"
        Me.NavigationPage7.Controls.Add(Me.GroupControl1)
        Me.NavigationPage7.ImageOptions.SvgImage = CType(resources.GetObject("NavigationPage7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavigationPage7.Name = "NavigationPage7"
        Me.NavigationPage7.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage7.Size = New System.Drawing.Size(827, 549)
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.SeparatGornal)
        Me.GroupControl1.Controls.Add(Me.PanelControl2)
        Me.GroupControl1.Controls.Add(Me.PanelControl1)
        Me.GroupControl1.Controls.Add(Me.SeparatMony)
        Me.GroupControl1.Controls.Add(Me.SeparatInvoice)
        Me.GroupControl1.Controls.Add(Me.SeparatCustomar)
        Me.GroupControl1.Controls.Add(Me.SeparatKinds)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.Button18)
        Me.GroupControl1.Controls.Add(Me.bak)
        Me.GroupControl1.Controls.Add(Me.separeat)
        Me.GroupControl1.Controls.Add(Me.Label38)
        Me.GroupControl1.Controls.Add(Me.fasl)
        Me.GroupControl1.Location = New System.Drawing.Point(221, 16)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(572, 345)
        Me.GroupControl1.TabIndex = 272
        Me.GroupControl1.Text = "إعدادات متنوعة"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(139, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(205, 20)
        Me.Label5.TabIndex = 283
        Me.Label5.Text = "التسلسل متصل وخاضع لدليل الحسابات"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(182, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 20)
        Me.Label2.TabIndex = 282
        Me.Label2.Text = "ترقيم الأصناف متصل في جميع الحالات"
        Me.Label2.Visible = False
        '
        'SeparatGornal
        '
        Me.SeparatGornal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatGornal.AutoSize = True
        Me.SeparatGornal.Enabled = False
        Me.SeparatGornal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SeparatGornal.Location = New System.Drawing.Point(226, 130)
        Me.SeparatGornal.Name = "SeparatGornal"
        Me.SeparatGornal.Size = New System.Drawing.Size(329, 18)
        Me.SeparatGornal.TabIndex = 281
        Me.SeparatGornal.Text = "فصل تسلسل قيود اليومية الآلية واليدوية حسب حسب الفروع"
        Me.SeparatGornal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SeparatGornal.UseVisualStyleBackColor = True
        Me.SeparatGornal.Visible = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Location = New System.Drawing.Point(135, 264)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(420, 2)
        Me.PanelControl2.TabIndex = 280
        '
        'PanelControl1
        '
        Me.PanelControl1.Location = New System.Drawing.Point(135, 164)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 2)
        Me.PanelControl1.TabIndex = 279
        '
        'SeparatMony
        '
        Me.SeparatMony.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatMony.AutoSize = True
        Me.SeparatMony.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SeparatMony.Location = New System.Drawing.Point(199, 106)
        Me.SeparatMony.Name = "SeparatMony"
        Me.SeparatMony.Size = New System.Drawing.Size(356, 18)
        Me.SeparatMony.TabIndex = 278
        Me.SeparatMony.Text = "فصل تسلسل سندات القبض والصرف والتحويل المالية حسب الفروع"
        Me.SeparatMony.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SeparatMony.UseVisualStyleBackColor = True
        '
        'SeparatInvoice
        '
        Me.SeparatInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatInvoice.AutoSize = True
        Me.SeparatInvoice.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SeparatInvoice.Location = New System.Drawing.Point(355, 82)
        Me.SeparatInvoice.Name = "SeparatInvoice"
        Me.SeparatInvoice.Size = New System.Drawing.Size(200, 18)
        Me.SeparatInvoice.TabIndex = 277
        Me.SeparatInvoice.Text = "فصل تسلسل الفواتير حسب الفروع"
        Me.SeparatInvoice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SeparatInvoice.UseVisualStyleBackColor = True
        Me.SeparatInvoice.Visible = False
        '
        'SeparatCustomar
        '
        Me.SeparatCustomar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatCustomar.AutoSize = True
        Me.SeparatCustomar.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SeparatCustomar.Location = New System.Drawing.Point(350, 58)
        Me.SeparatCustomar.Name = "SeparatCustomar"
        Me.SeparatCustomar.Size = New System.Drawing.Size(205, 18)
        Me.SeparatCustomar.TabIndex = 276
        Me.SeparatCustomar.Text = "فصل العملاء والموردون حسب الفروع"
        Me.SeparatCustomar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SeparatCustomar.UseVisualStyleBackColor = True
        '
        'SeparatKinds
        '
        Me.SeparatKinds.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatKinds.AutoSize = True
        Me.SeparatKinds.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SeparatKinds.Location = New System.Drawing.Point(396, 34)
        Me.SeparatKinds.Name = "SeparatKinds"
        Me.SeparatKinds.Size = New System.Drawing.Size(159, 18)
        Me.SeparatKinds.TabIndex = 275
        Me.SeparatKinds.Text = "فصل الأصناف حسب الفروع"
        Me.SeparatKinds.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SeparatKinds.UseVisualStyleBackColor = True
        Me.SeparatKinds.Visible = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(460, 276)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 14)
        Me.Label10.TabIndex = 274
        Me.Label10.Text = "النسخة الإحتياطية"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button18
        '
        Me.Button18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button18.ImageList = Me.ImageList1
        Me.Button18.Location = New System.Drawing.Point(137, 292)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(30, 24)
        Me.Button18.TabIndex = 273
        Me.Button18.Text = "......"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'bak
        '
        Me.bak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bak.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.bak.Location = New System.Drawing.Point(173, 293)
        Me.bak.Name = "bak"
        Me.bak.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bak.Size = New System.Drawing.Size(382, 24)
        Me.bak.TabIndex = 272
        Me.bak.Text = "ddd."
        '
        'separeat
        '
        Me.separeat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.separeat.AutoSize = True
        Me.separeat.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.separeat.Location = New System.Drawing.Point(271, 178)
        Me.separeat.Name = "separeat"
        Me.separeat.Size = New System.Drawing.Size(284, 18)
        Me.separeat.TabIndex = 269
        Me.separeat.Text = "إعادة الترقيم أليا مع بداية كل سنة  لجميع السندات "
        Me.separeat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.separeat.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(118, 223)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(316, 30)
        Me.Label38.TabIndex = 271
        Me.Label38.Text = "هذا الاختيار ليس له تأثير على ترصيد المحاسبة العامة"
        '
        'fasl
        '
        Me.fasl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fasl.AutoSize = True
        Me.fasl.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.fasl.Location = New System.Drawing.Point(137, 202)
        Me.fasl.Name = "fasl"
        Me.fasl.Size = New System.Drawing.Size(418, 18)
        Me.fasl.TabIndex = 270
        Me.fasl.Text = "فصل السنوات ( يتم ترصيد العملاء والموردون والبضاعة في بداية كل سنة مالية )"
        Me.fasl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fasl.UseVisualStyleBackColor = True
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Caption = "الصناديق - البنوك"
        Me.NavigationPage2.Controls.Add(Me.ac_code0)
        Me.NavigationPage2.Controls.Add(Me.Button8)
        Me.NavigationPage2.Controls.Add(Me.box_list)
        Me.NavigationPage2.Controls.Add(Me.Button9)
        Me.NavigationPage2.Controls.Add(Me.Button10)
        Me.NavigationPage2.Controls.Add(Me.Button2)
        Me.NavigationPage2.Controls.Add(Me.a2)
        Me.NavigationPage2.ImageOptions.SvgImage = CType(resources.GetObject("NavigationPage2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage2.Size = New System.Drawing.Size(827, 549)
        '
        'ac_code0
        '
        Me.ac_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_code0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_code0.Location = New System.Drawing.Point(164, 50)
        Me.ac_code0.Name = "ac_code0"
        Me.ac_code0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_code0.Size = New System.Drawing.Size(58, 24)
        Me.ac_code0.TabIndex = 268
        Me.ac_code0.Visible = False
        '
        'NavigationPage8
        '
        Me.NavigationPage8.Caption = "المستخدمين والصلاحيات"
        Me.NavigationPage8.Controls.Add(Me.User_ID)
        Me.NavigationPage8.Controls.Add(Me.Button30)
        Me.NavigationPage8.Controls.Add(Me.a3)
        Me.NavigationPage8.Controls.Add(Me.Button11)
        Me.NavigationPage8.Controls.Add(Me.Button12)
        Me.NavigationPage8.Controls.Add(Me.Button13)
        Me.NavigationPage8.Controls.Add(Me.users_list)
        Me.NavigationPage8.ImageOptions.SvgImage = CType(resources.GetObject("NavigationPage8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavigationPage8.Name = "NavigationPage8"
        Me.NavigationPage8.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage8.Size = New System.Drawing.Size(1031, 601)
        '
        'User_ID
        '
        Me.User_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.User_ID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.User_ID.Location = New System.Drawing.Point(530, 42)
        Me.User_ID.Name = "User_ID"
        Me.User_ID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.User_ID.Size = New System.Drawing.Size(58, 24)
        Me.User_ID.TabIndex = 241
        Me.User_ID.Visible = False
        '
        'Button30
        '
        Me.Button30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button30.BackColor = System.Drawing.SystemColors.Control
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button30.ImageIndex = 24
        Me.Button30.ImageList = Me.ImageList1
        Me.Button30.Location = New System.Drawing.Point(392, 543)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(315, 39)
        Me.Button30.TabIndex = 240
        Me.Button30.Text = "تتبع عمليات المستخدمين"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        '
        'a3
        '
        Me.a3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a3.Location = New System.Drawing.Point(530, 12)
        Me.a3.Name = "a3"
        Me.a3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a3.Size = New System.Drawing.Size(58, 24)
        Me.a3.TabIndex = 93
        Me.a3.Visible = False
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.ImageIndex = 1
        Me.Button11.ImageList = Me.ImageList3
        Me.Button11.Location = New System.Drawing.Point(594, 12)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(113, 39)
        Me.Button11.TabIndex = 90
        Me.Button11.Text = "جديد"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.ImageIndex = 9
        Me.Button12.ImageList = Me.ImageList3
        Me.Button12.Location = New System.Drawing.Point(594, 56)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(113, 39)
        Me.Button12.TabIndex = 91
        Me.Button12.Text = "تعديل"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.ImageIndex = 3
        Me.Button13.ImageList = Me.ImageList3
        Me.Button13.Location = New System.Drawing.Point(594, 100)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(113, 39)
        Me.Button13.TabIndex = 92
        Me.Button13.Text = "حذف"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'users_list
        '
        Me.users_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.users_list.BackColor = System.Drawing.SystemColors.Window
        Me.users_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader2, Me.LUser_ID})
        Me.users_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.users_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.users_list.FullRowSelect = True
        Me.users_list.GridLines = True
        Me.users_list.HideSelection = False
        Me.users_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem2})
        Me.users_list.Location = New System.Drawing.Point(713, 12)
        Me.users_list.MultiSelect = False
        Me.users_list.Name = "users_list"
        Me.users_list.RightToLeftLayout = True
        Me.users_list.Size = New System.Drawing.Size(315, 518)
        Me.users_list.TabIndex = 88
        Me.users_list.UseCompatibleStateImageBehavior = False
        Me.users_list.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "اسم المستخدم"
        Me.ColumnHeader2.Width = 274
        '
        'LUser_ID
        '
        Me.LUser_ID.Width = 0
        '
        'NavigationPage5
        '
        Me.NavigationPage5.Appearance.Options.UseBackColor = True
        Me.NavigationPage5.Appearance.Options.UseFont = True
        Me.NavigationPage5.Caption = "التكلفة والتسعير"
        Me.NavigationPage5.Controls.Add(Me.Label43)
        Me.NavigationPage5.Controls.Add(Me.Label39)
        Me.NavigationPage5.Controls.Add(Me.use_serial)
        Me.NavigationPage5.Controls.Add(Me.g_cost)
        Me.NavigationPage5.Controls.Add(Me.Label30)
        Me.NavigationPage5.Controls.Add(Me.p_cost)
        Me.NavigationPage5.Controls.Add(Me.Label31)
        Me.NavigationPage5.Controls.Add(Me.Label32)
        Me.NavigationPage5.Controls.Add(Me.lbl_sale3)
        Me.NavigationPage5.Controls.Add(Me.Label33)
        Me.NavigationPage5.Controls.Add(Me.lbl_sale2)
        Me.NavigationPage5.Controls.Add(Me.Label34)
        Me.NavigationPage5.Controls.Add(Me.Label35)
        Me.NavigationPage5.Controls.Add(Me.lbl_sale1)
        Me.NavigationPage5.Controls.Add(Me.GroupBox4)
        Me.NavigationPage5.ImageOptions.SvgImage = CType(resources.GetObject("NavigationPage5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavigationPage5.Name = "NavigationPage5"
        Me.NavigationPage5.PageVisible = False
        Me.NavigationPage5.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage5.Size = New System.Drawing.Size(1031, 601)
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(690, 392)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(310, 24)
        Me.Label43.TabIndex = 256
        Me.Label43.Text = "يتم حساب تكلفة البضاعة المباعة بسعر الشراء بدون الضريبة"
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(296, 106)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(233, 41)
        Me.Label39.TabIndex = 253
        Me.Label39.Text = "سعر التكلفة في أوامر الإنتاج"
        '
        'use_serial
        '
        Me.use_serial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.use_serial.AutoSize = True
        Me.use_serial.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.use_serial.Location = New System.Drawing.Point(774, 236)
        Me.use_serial.Name = "use_serial"
        Me.use_serial.Size = New System.Drawing.Size(203, 18)
        Me.use_serial.TabIndex = 252
        Me.use_serial.Text = "استخدام السريال في تحديد التكلفة"
        Me.use_serial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.use_serial.UseVisualStyleBackColor = True
        '
        'g_cost
        '
        Me.g_cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_cost.EditValue = "1"
        Me.g_cost.Location = New System.Drawing.Point(807, 297)
        Me.g_cost.Name = "g_cost"
        Me.g_cost.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.g_cost.Properties.Appearance.Options.UseBackColor = True
        Me.g_cost.Properties.Appearance.Options.UseTextOptions = True
        Me.g_cost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.g_cost.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.g_cost.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.g_cost.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "سعر الشراء في تكويد الصنف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "آخر سعر شراء للصنف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "متوسط سعر الشراء للصنف")})
        Me.g_cost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.g_cost.Size = New System.Drawing.Size(175, 92)
        Me.g_cost.TabIndex = 117
        Me.g_cost.TabStop = False
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(593, 267)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(418, 41)
        Me.Label30.TabIndex = 116
        Me.Label30.Text = "سعر الشراء الافتراضي المستخدم في الجرد والتسوية"
        '
        'p_cost
        '
        Me.p_cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p_cost.EditValue = "1"
        Me.p_cost.Location = New System.Drawing.Point(718, 138)
        Me.p_cost.Name = "p_cost"
        Me.p_cost.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.p_cost.Properties.Appearance.Options.UseBackColor = True
        Me.p_cost.Properties.Appearance.Options.UseTextOptions = True
        Me.p_cost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.p_cost.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.p_cost.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.p_cost.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "سعر الشراء في تكويد الصنف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "آخر سعر شراء للصنف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "متوسط سعر الشراء للصنف للكمية المتوفرة")})
        Me.p_cost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p_cost.Size = New System.Drawing.Size(264, 92)
        Me.p_cost.TabIndex = 115
        Me.p_cost.TabStop = False
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(562, 106)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(449, 41)
        Me.Label31.TabIndex = 114
        Me.Label31.Text = "سعر التكلفة الذي يتم به حساب ربح بيع الصنف في المبيعات"
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label32.Location = New System.Drawing.Point(639, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(111, 17)
        Me.Label32.TabIndex = 113
        Me.Label32.Text = "سعر البيع 3"
        '
        'lbl_sale3
        '
        Me.lbl_sale3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_sale3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_sale3.Location = New System.Drawing.Point(639, 76)
        Me.lbl_sale3.Name = "lbl_sale3"
        Me.lbl_sale3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_sale3.Size = New System.Drawing.Size(109, 24)
        Me.lbl_sale3.TabIndex = 109
        Me.lbl_sale3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label33.Location = New System.Drawing.Point(754, 56)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(111, 17)
        Me.Label33.TabIndex = 112
        Me.Label33.Text = "سعر البيع 2"
        '
        'lbl_sale2
        '
        Me.lbl_sale2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_sale2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_sale2.Location = New System.Drawing.Point(754, 76)
        Me.lbl_sale2.Name = "lbl_sale2"
        Me.lbl_sale2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_sale2.Size = New System.Drawing.Size(109, 24)
        Me.lbl_sale2.TabIndex = 108
        Me.lbl_sale2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label34.Location = New System.Drawing.Point(869, 56)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(111, 17)
        Me.Label34.TabIndex = 111
        Me.Label34.Text = "سعر البيع 1"
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Maroon
        Me.Label35.Location = New System.Drawing.Point(769, 17)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(242, 41)
        Me.Label35.TabIndex = 110
        Me.Label35.Text = "تسمية أسعار البيع المختلفة"
        '
        'lbl_sale1
        '
        Me.lbl_sale1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_sale1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lbl_sale1.Location = New System.Drawing.Point(869, 76)
        Me.lbl_sale1.Name = "lbl_sale1"
        Me.lbl_sale1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_sale1.Size = New System.Drawing.Size(109, 24)
        Me.lbl_sale1.TabIndex = 107
        Me.lbl_sale1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.ent_cost)
        Me.GroupBox4.Location = New System.Drawing.Point(257, 117)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(299, 137)
        Me.GroupBox4.TabIndex = 255
        Me.GroupBox4.TabStop = False
        '
        'ent_cost
        '
        Me.ent_cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ent_cost.EditValue = "1"
        Me.ent_cost.Location = New System.Drawing.Point(39, 33)
        Me.ent_cost.Name = "ent_cost"
        Me.ent_cost.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.ent_cost.Properties.Appearance.Options.UseBackColor = True
        Me.ent_cost.Properties.Appearance.Options.UseTextOptions = True
        Me.ent_cost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ent_cost.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ent_cost.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ent_cost.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "سعر الشراء في تكويد الصنف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "آخر سعر شراء للصنف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "متوسط سعر الشراء للصنف للكمية المتوفرة")})
        Me.ent_cost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ent_cost.Size = New System.Drawing.Size(237, 92)
        Me.ent_cost.TabIndex = 254
        Me.ent_cost.TabStop = False
        '
        'NavigationPage6
        '
        Me.NavigationPage6.Caption = "الحسابات الافتراضية"
        Me.NavigationPage6.Controls.Add(Me.GroupBox1)
        Me.NavigationPage6.Controls.Add(Me.GroupBox8)
        Me.NavigationPage6.ImageOptions.SvgImage = CType(resources.GetObject("NavigationPage6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavigationPage6.Name = "NavigationPage6"
        Me.NavigationPage6.PageVisible = False
        Me.NavigationPage6.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage6.Size = New System.Drawing.Size(1031, 601)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.acount1)
        Me.GroupBox1.Controls.Add(Me.acount4)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.acount2)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.acount3)
        Me.GroupBox1.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(253, 200)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(764, 154)
        Me.GroupBox1.TabIndex = 289
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "افتراضيات ترقيم"
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.Font = New System.Drawing.Font("justagain DIN", 14.25!)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(6, 110)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(380, 41)
        Me.Label29.TabIndex = 288
        Me.Label29.Text = "لا تقم بتغير التكويد إذا كنت تستخدم الدليل المحاسبي"
        '
        'acount1
        '
        Me.acount1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.acount1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.acount1.Location = New System.Drawing.Point(635, 34)
        Me.acount1.Name = "acount1"
        Me.acount1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.acount1.Size = New System.Drawing.Size(104, 24)
        Me.acount1.TabIndex = 280
        Me.acount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'acount4
        '
        Me.acount4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.acount4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.acount4.Location = New System.Drawing.Point(635, 115)
        Me.acount4.Name = "acount4"
        Me.acount4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.acount4.Size = New System.Drawing.Size(104, 24)
        Me.acount4.TabIndex = 286
        Me.acount4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(481, 121)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(143, 14)
        Me.Label15.TabIndex = 287
        Me.Label15.Text = "بداية ترقيم الصناديق والبنوك"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(533, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 14)
        Me.Label12.TabIndex = 281
        Me.Label12.Text = "بداية ترقيم العملاء"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'acount2
        '
        Me.acount2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.acount2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.acount2.Location = New System.Drawing.Point(635, 61)
        Me.acount2.Name = "acount2"
        Me.acount2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.acount2.Size = New System.Drawing.Size(104, 24)
        Me.acount2.TabIndex = 282
        Me.acount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(484, 94)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(145, 14)
        Me.Label14.TabIndex = 285
        Me.Label14.Text = "بداية ترقيم مندوبي المبيعات"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(526, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 14)
        Me.Label13.TabIndex = 283
        Me.Label13.Text = "بداية ترقيم الموردين"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'acount3
        '
        Me.acount3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.acount3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.acount3.Location = New System.Drawing.Point(635, 88)
        Me.acount3.Name = "acount3"
        Me.acount3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.acount3.Size = New System.Drawing.Size(104, 24)
        Me.acount3.TabIndex = 284
        Me.acount3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.a07_t)
        Me.GroupBox8.Controls.Add(Me.re_p_nakd_t)
        Me.GroupBox8.Controls.Add(Me.nakd_purch01_t)
        Me.GroupBox8.Controls.Add(Me.re_s_nakd_t)
        Me.GroupBox8.Controls.Add(Me.nakd01_t)
        Me.GroupBox8.Controls.Add(Me.Button27)
        Me.GroupBox8.Controls.Add(Me.a07)
        Me.GroupBox8.Controls.Add(Me.LabelControl3)
        Me.GroupBox8.Controls.Add(Me.Button23)
        Me.GroupBox8.Controls.Add(Me.Button24)
        Me.GroupBox8.Controls.Add(Me.Button25)
        Me.GroupBox8.Controls.Add(Me.Button26)
        Me.GroupBox8.Controls.Add(Me.re_p_nakd)
        Me.GroupBox8.Controls.Add(Me.LabelControl32)
        Me.GroupBox8.Controls.Add(Me.nakd_purch01)
        Me.GroupBox8.Controls.Add(Me.LabelControl25)
        Me.GroupBox8.Controls.Add(Me.re_s_nakd)
        Me.GroupBox8.Controls.Add(Me.LabelControl28)
        Me.GroupBox8.Controls.Add(Me.nakd01)
        Me.GroupBox8.Controls.Add(Me.LabelControl18)
        Me.GroupBox8.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox8.Location = New System.Drawing.Point(253, 18)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(764, 176)
        Me.GroupBox8.TabIndex = 253
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "إفتراضيات إنشاء السندات"
        '
        'a07_t
        '
        Me.a07_t.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a07_t.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.a07_t.Location = New System.Drawing.Point(27, 138)
        Me.a07_t.Name = "a07_t"
        Me.a07_t.ReadOnly = True
        Me.a07_t.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.a07_t.Size = New System.Drawing.Size(324, 22)
        Me.a07_t.TabIndex = 278
        Me.a07_t.Text = "0"
        Me.a07_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        're_p_nakd_t
        '
        Me.re_p_nakd_t.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_p_nakd_t.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_p_nakd_t.Location = New System.Drawing.Point(27, 111)
        Me.re_p_nakd_t.Name = "re_p_nakd_t"
        Me.re_p_nakd_t.ReadOnly = True
        Me.re_p_nakd_t.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_p_nakd_t.Size = New System.Drawing.Size(324, 22)
        Me.re_p_nakd_t.TabIndex = 277
        Me.re_p_nakd_t.Text = "0"
        Me.re_p_nakd_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nakd_purch01_t
        '
        Me.nakd_purch01_t.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nakd_purch01_t.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.nakd_purch01_t.Location = New System.Drawing.Point(27, 83)
        Me.nakd_purch01_t.Name = "nakd_purch01_t"
        Me.nakd_purch01_t.ReadOnly = True
        Me.nakd_purch01_t.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nakd_purch01_t.Size = New System.Drawing.Size(324, 22)
        Me.nakd_purch01_t.TabIndex = 276
        Me.nakd_purch01_t.Text = "0"
        Me.nakd_purch01_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        're_s_nakd_t
        '
        Me.re_s_nakd_t.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_s_nakd_t.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_s_nakd_t.Location = New System.Drawing.Point(27, 55)
        Me.re_s_nakd_t.Name = "re_s_nakd_t"
        Me.re_s_nakd_t.ReadOnly = True
        Me.re_s_nakd_t.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_s_nakd_t.Size = New System.Drawing.Size(324, 22)
        Me.re_s_nakd_t.TabIndex = 275
        Me.re_s_nakd_t.Text = "0"
        Me.re_s_nakd_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nakd01_t
        '
        Me.nakd01_t.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nakd01_t.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.nakd01_t.Location = New System.Drawing.Point(27, 27)
        Me.nakd01_t.Name = "nakd01_t"
        Me.nakd01_t.ReadOnly = True
        Me.nakd01_t.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nakd01_t.Size = New System.Drawing.Size(324, 22)
        Me.nakd01_t.TabIndex = 274
        Me.nakd01_t.Text = "0"
        Me.nakd01_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button27
        '
        Me.Button27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.ImageIndex = 22
        Me.Button27.ImageList = Me.ImageList2
        Me.Button27.Location = New System.Drawing.Point(357, 138)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(32, 22)
        Me.Button27.TabIndex = 273
        Me.Button27.TabStop = False
        Me.Button27.UseVisualStyleBackColor = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "arrow_turn_right.png")
        Me.ImageList2.Images.SetKeyName(1, "arrow_left.png")
        Me.ImageList2.Images.SetKeyName(2, "bullet_arrow_right.png")
        Me.ImageList2.Images.SetKeyName(3, "add2.png")
        Me.ImageList2.Images.SetKeyName(4, "tick.png")
        Me.ImageList2.Images.SetKeyName(5, "printer.png")
        Me.ImageList2.Images.SetKeyName(6, "delete2.png")
        Me.ImageList2.Images.SetKeyName(7, "barcode.png")
        Me.ImageList2.Images.SetKeyName(8, "tag_blue_edit.png")
        Me.ImageList2.Images.SetKeyName(9, "hand_property.png")
        Me.ImageList2.Images.SetKeyName(10, "Shutdown-48.png")
        Me.ImageList2.Images.SetKeyName(11, "Shutdown-482.png")
        Me.ImageList2.Images.SetKeyName(12, "row_add_before.png")
        Me.ImageList2.Images.SetKeyName(13, "Save as-100.png")
        Me.ImageList2.Images.SetKeyName(14, "skins.png")
        Me.ImageList2.Images.SetKeyName(15, "Refund-48.png")
        Me.ImageList2.Images.SetKeyName(16, "Banknotes-48.png")
        Me.ImageList2.Images.SetKeyName(17, "Extras-1-(52).png")
        Me.ImageList2.Images.SetKeyName(18, "gear.png")
        Me.ImageList2.Images.SetKeyName(19, "icons8-Cash in Hand-50.png")
        Me.ImageList2.Images.SetKeyName(20, "emotion_grin.png")
        Me.ImageList2.Images.SetKeyName(21, "icons8-Receive Cash-64.png")
        Me.ImageList2.Images.SetKeyName(22, "Zoom_32x32.png")
        '
        'a07
        '
        Me.a07.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a07.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.a07.Location = New System.Drawing.Point(390, 138)
        Me.a07.Name = "a07"
        Me.a07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.a07.Size = New System.Drawing.Size(150, 22)
        Me.a07.TabIndex = 271
        Me.a07.Text = "0"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Location = New System.Drawing.Point(548, 144)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(161, 14)
        Me.LabelControl3.TabIndex = 272
        Me.LabelControl3.Text = "حساب الصندوق المرتبط بالشبكة"
        '
        'Button23
        '
        Me.Button23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ImageIndex = 22
        Me.Button23.ImageList = Me.ImageList2
        Me.Button23.Location = New System.Drawing.Point(357, 111)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(32, 22)
        Me.Button23.TabIndex = 270
        Me.Button23.TabStop = False
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.ImageIndex = 22
        Me.Button24.ImageList = Me.ImageList2
        Me.Button24.Location = New System.Drawing.Point(357, 83)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(32, 22)
        Me.Button24.TabIndex = 269
        Me.Button24.TabStop = False
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.ImageIndex = 22
        Me.Button25.ImageList = Me.ImageList2
        Me.Button25.Location = New System.Drawing.Point(357, 55)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(32, 22)
        Me.Button25.TabIndex = 268
        Me.Button25.TabStop = False
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button26.BackColor = System.Drawing.SystemColors.Control
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.ImageIndex = 22
        Me.Button26.ImageList = Me.ImageList2
        Me.Button26.Location = New System.Drawing.Point(357, 27)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(32, 22)
        Me.Button26.TabIndex = 267
        Me.Button26.TabStop = False
        Me.Button26.UseVisualStyleBackColor = False
        '
        're_p_nakd
        '
        Me.re_p_nakd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_p_nakd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_p_nakd.Location = New System.Drawing.Point(390, 111)
        Me.re_p_nakd.Name = "re_p_nakd"
        Me.re_p_nakd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_p_nakd.Size = New System.Drawing.Size(150, 22)
        Me.re_p_nakd.TabIndex = 240
        Me.re_p_nakd.Text = "0"
        '
        'LabelControl32
        '
        Me.LabelControl32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl32.Location = New System.Drawing.Point(548, 117)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(187, 14)
        Me.LabelControl32.TabIndex = 242
        Me.LabelControl32.Text = "الحساب الافتراضي للمردودات الجديدة"
        '
        'nakd_purch01
        '
        Me.nakd_purch01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nakd_purch01.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.nakd_purch01.Location = New System.Drawing.Point(390, 83)
        Me.nakd_purch01.Name = "nakd_purch01"
        Me.nakd_purch01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nakd_purch01.Size = New System.Drawing.Size(150, 22)
        Me.nakd_purch01.TabIndex = 240
        Me.nakd_purch01.Text = "0"
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl25.Location = New System.Drawing.Point(548, 89)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(191, 14)
        Me.LabelControl25.TabIndex = 242
        Me.LabelControl25.Text = "الحساب الافتراضي للمشتريات الجديدة"
        '
        're_s_nakd
        '
        Me.re_s_nakd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_s_nakd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_s_nakd.Location = New System.Drawing.Point(390, 55)
        Me.re_s_nakd.Name = "re_s_nakd"
        Me.re_s_nakd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_s_nakd.Size = New System.Drawing.Size(150, 22)
        Me.re_s_nakd.TabIndex = 240
        Me.re_s_nakd.Text = "0"
        '
        'LabelControl28
        '
        Me.LabelControl28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl28.Location = New System.Drawing.Point(548, 61)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(188, 14)
        Me.LabelControl28.TabIndex = 242
        Me.LabelControl28.Text = "الحساب الافتراضي للمرتجعات الجديدة"
        '
        'nakd01
        '
        Me.nakd01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nakd01.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.nakd01.Location = New System.Drawing.Point(390, 27)
        Me.nakd01.Name = "nakd01"
        Me.nakd01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nakd01.Size = New System.Drawing.Size(150, 22)
        Me.nakd01.TabIndex = 240
        Me.nakd01.Text = "0"
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl18.Location = New System.Drawing.Point(548, 33)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(180, 14)
        Me.LabelControl18.TabIndex = 242
        Me.LabelControl18.Text = "الحساب الافتراضي للمبيعات الجديدة"
        '
        'NavigationPage4
        '
        Me.NavigationPage4.Caption = "الوحدات"
        Me.NavigationPage4.Controls.Add(Me.a4)
        Me.NavigationPage4.Controls.Add(Me.Button4)
        Me.NavigationPage4.Controls.Add(Me.Button5)
        Me.NavigationPage4.Controls.Add(Me.Button6)
        Me.NavigationPage4.Controls.Add(Me.units_list)
        Me.NavigationPage4.ImageOptions.SvgImage = CType(resources.GetObject("NavigationPage4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavigationPage4.Name = "NavigationPage4"
        Me.NavigationPage4.PageVisible = False
        Me.NavigationPage4.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage4.Size = New System.Drawing.Size(1031, 601)
        '
        'a4
        '
        Me.a4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a4.Location = New System.Drawing.Point(603, 14)
        Me.a4.Name = "a4"
        Me.a4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a4.Size = New System.Drawing.Size(58, 24)
        Me.a4.TabIndex = 108
        Me.a4.Visible = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 1
        Me.Button4.ImageList = Me.ImageList3
        Me.Button4.Location = New System.Drawing.Point(906, 14)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(113, 39)
        Me.Button4.TabIndex = 105
        Me.Button4.Text = "جديد"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageIndex = 9
        Me.Button5.ImageList = Me.ImageList3
        Me.Button5.Location = New System.Drawing.Point(906, 58)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(113, 39)
        Me.Button5.TabIndex = 106
        Me.Button5.Text = "تعديل"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 3
        Me.Button6.ImageList = Me.ImageList3
        Me.Button6.Location = New System.Drawing.Point(906, 102)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(113, 39)
        Me.Button6.TabIndex = 107
        Me.Button6.Text = "حذف"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'units_list
        '
        Me.units_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.units_list.BackColor = System.Drawing.SystemColors.Window
        Me.units_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6})
        Me.units_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.units_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.units_list.FullRowSelect = True
        Me.units_list.GridLines = True
        Me.units_list.HideSelection = False
        Me.units_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem3})
        Me.units_list.Location = New System.Drawing.Point(667, 14)
        Me.units_list.MultiSelect = False
        Me.units_list.Name = "units_list"
        Me.units_list.RightToLeftLayout = True
        Me.units_list.Size = New System.Drawing.Size(233, 507)
        Me.units_list.TabIndex = 103
        Me.units_list.UseCompatibleStateImageBehavior = False
        Me.units_list.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = ""
        Me.ColumnHeader5.Width = 0
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "اسم الوحدة"
        Me.ColumnHeader6.Width = 209
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.Controls.Add(Me.Button35)
        Me.Panel2.Controls.Add(Me.Button17)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 644)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1031, 56)
        Me.Panel2.TabIndex = 263
        '
        'Button35
        '
        Me.Button35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button35.BackColor = System.Drawing.SystemColors.Control
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button35.ImageIndex = 23
        Me.Button35.ImageList = Me.ImageList1
        Me.Button35.Location = New System.Drawing.Point(824, 8)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(195, 39)
        Me.Button35.TabIndex = 270
        Me.Button35.Text = "تصميم ملصقات الباركود"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.UseVisualStyleBackColor = False
        Me.Button35.Visible = False
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.ImageIndex = 0
        Me.Button17.ImageList = Me.ImageList3
        Me.Button17.Location = New System.Drawing.Point(12, 8)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(121, 39)
        Me.Button17.TabIndex = 269
        Me.Button17.Text = "إغلاق"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.Font = New System.Drawing.Font("justagain DIN", 13.0!)
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label37.Location = New System.Drawing.Point(346, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(437, 41)
        Me.Label37.TabIndex = 268
        Me.Label37.Text = "ملاحظة :: بعد ضبط الإعدادات قم بإغلاق البرنامج وإعادة تشغيله."
        '
        'GeneralProps
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Button17
        Me.ClientSize = New System.Drawing.Size(1031, 700)
        Me.Controls.Add(Me.NavigationPane1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GeneralProps"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavigationPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPane1.ResumeLayout(False)
        Me.NavigationPage1.ResumeLayout(False)
        Me.NavigationPage1.PerformLayout()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage7.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage2.ResumeLayout(False)
        Me.NavigationPage2.PerformLayout()
        Me.NavigationPage8.ResumeLayout(False)
        Me.NavigationPage8.PerformLayout()
        Me.NavigationPage5.ResumeLayout(False)
        Me.NavigationPage5.PerformLayout()
        CType(Me.g_cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.ent_cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage6.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.NavigationPage4.ResumeLayout(False)
        Me.NavigationPage4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
