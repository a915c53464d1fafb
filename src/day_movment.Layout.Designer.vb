Partial Class day_movment
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(day_movment))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.reng = New System.Windows.Forms.ComboBox()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.date_from = New System.Windows.Forms.MaskedTextBox()
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.date_to = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.box_name0 = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.rep_safi = New System.Windows.Forms.MaskedTextBox()
        Me.r05 = New System.Windows.Forms.Label()
        Me.mas = New System.Windows.Forms.MaskedTextBox()
        Me.r04 = New System.Windows.Forms.Label()
        Me.rep_re_sale = New System.Windows.Forms.MaskedTextBox()
        Me.r03 = New System.Windows.Forms.Label()
        Me.rep_sale = New System.Windows.Forms.MaskedTextBox()
        Me.r02 = New System.Windows.Forms.Label()
        Me.r01 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tax_safi = New System.Windows.Forms.MaskedTextBox()
        Me.safi4 = New System.Windows.Forms.MaskedTextBox()
        Me.safi3 = New System.Windows.Forms.MaskedTextBox()
        Me.safi2 = New System.Windows.Forms.MaskedTextBox()
        Me.t2 = New System.Windows.Forms.Label()
        Me.safi1 = New System.Windows.Forms.MaskedTextBox()
        Me.tax4 = New System.Windows.Forms.MaskedTextBox()
        Me.tax3 = New System.Windows.Forms.MaskedTextBox()
        Me.tax2 = New System.Windows.Forms.MaskedTextBox()
        Me.t1 = New System.Windows.Forms.Label()
        Me.tax1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.box8 = New System.Windows.Forms.MaskedTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.box7 = New System.Windows.Forms.MaskedTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.box6 = New System.Windows.Forms.MaskedTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.box5 = New System.Windows.Forms.MaskedTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.box4 = New System.Windows.Forms.MaskedTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.box3 = New System.Windows.Forms.MaskedTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.box2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.box1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.j1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.i1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.h1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.e4 = New System.Windows.Forms.MaskedTextBox()
        Me.c4 = New System.Windows.Forms.MaskedTextBox()
        Me.b4 = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.a4 = New System.Windows.Forms.MaskedTextBox()
        Me.e3 = New System.Windows.Forms.MaskedTextBox()
        Me.c3 = New System.Windows.Forms.MaskedTextBox()
        Me.b3 = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.a3 = New System.Windows.Forms.MaskedTextBox()
        Me.g2 = New System.Windows.Forms.MaskedTextBox()
        Me.f2 = New System.Windows.Forms.MaskedTextBox()
        Me.e2 = New System.Windows.Forms.MaskedTextBox()
        Me.c2 = New System.Windows.Forms.MaskedTextBox()
        Me.b2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.a2 = New System.Windows.Forms.MaskedTextBox()
        Me.g1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.f1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.e1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.c1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.b1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.a1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pp1 = New System.Windows.Forms.Label()
        Me.TimeEdit2 = New DevExpress.XtraEditors.TimeEdit()
        Me.TimeEdit1 = New DevExpress.XtraEditors.TimeEdit()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tahsel_kind = New DevExpress.XtraEditors.RadioGroup()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.mandop0 = New System.Windows.Forms.ComboBox()
        Me.f_kind0 = New DevExpress.XtraEditors.RadioGroup()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.user0 = New System.Windows.Forms.ComboBox()
        Me.branch_id0 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BrancheName0 = New System.Windows.Forms.ComboBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tahsel_kind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f_kind0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Shutdown-482.png")
        Me.ImageList1.Images.SetKeyName(1, "printer.png")
        Me.ImageList1.Images.SetKeyName(2, "Search-52.png")
        Me.ImageList1.Images.SetKeyName(3, "Delete-16.png")
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 1
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(923, 208)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(174, 39)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "طباعة التقرير"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(861, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(381, 50)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "تقرير إجماليات الحركة اليومية "
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageKey = "Search-52.png"
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(1100, 208)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(136, 39)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "عرض التقرير "
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(10, 11)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 44)
        Me.Button10.TabIndex = 13
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'reng
        '
        Me.reng.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.reng.BackColor = System.Drawing.SystemColors.Control
        Me.reng.DisplayMember = "العام الحالي"
        Me.reng.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.reng.FormattingEnabled = True
        Me.reng.ItemHeight = 13
        Me.reng.Items.AddRange(New Object() {"من تاريخ", "اليوم", "الأمس", "وردية متداخلة", "الأسبوع الحالي", "الشهر الحالي", "العام الحالي", "العام السابق", "من البداية"})
        Me.reng.Location = New System.Drawing.Point(1130, 82)
        Me.reng.Name = "reng"
        Me.reng.Size = New System.Drawing.Size(106, 21)
        Me.reng.TabIndex = 172
        Me.reng.TabStop = False
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(990, 83)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 20)
        Me.DTP1.TabIndex = 174
        Me.DTP1.TabStop = False
        '
        'date_from
        '
        Me.date_from.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_from.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.date_from.Location = New System.Drawing.Point(1012, 83)
        Me.date_from.Name = "date_from"
        Me.date_from.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_from.Size = New System.Drawing.Size(113, 20)
        Me.date_from.TabIndex = 0
        Me.date_from.ValidatingType = GetType(Date)
        '
        'DTP2
        '
        Me.DTP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(990, 108)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP2.RightToLeftLayout = True
        Me.DTP2.Size = New System.Drawing.Size(20, 20)
        Me.DTP2.TabIndex = 176
        Me.DTP2.TabStop = False
        '
        'date_to
        '
        Me.date_to.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_to.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.date_to.Location = New System.Drawing.Point(1012, 108)
        Me.date_to.Name = "date_to"
        Me.date_to.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_to.Size = New System.Drawing.Size(113, 20)
        Me.date_to.TabIndex = 1
        Me.date_to.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.Location = New System.Drawing.Point(1130, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 177
        Me.Label2.Text = "إلى تاريخ"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label8.Location = New System.Drawing.Point(897, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 182
        Me.Label8.Text = "الخزينة"
        '
        'box_name0
        '
        Me.box_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box_name0.BackColor = System.Drawing.SystemColors.Control
        Me.box_name0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.box_name0.FormattingEnabled = True
        Me.box_name0.Items.AddRange(New Object() {"كل الحسابات", "العملاء فقط", "الموردين فقط", "مندوبين المبيعات فقط", "الحسابات الأخرى فقط"})
        Me.box_name0.Location = New System.Drawing.Point(745, 108)
        Me.box_name0.Name = "box_name0"
        Me.box_name0.Size = New System.Drawing.Size(147, 21)
        Me.box_name0.TabIndex = 4
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Gainsboro
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 0
        Me.Button4.ImageList = Me.ImageList3
        Me.Button4.Location = New System.Drawing.Point(719, 108)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 21)
        Me.Button4.TabIndex = 183
        Me.Button4.TabStop = False
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Delete-16.png")
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.rep_safi)
        Me.PanelControl1.Controls.Add(Me.r05)
        Me.PanelControl1.Controls.Add(Me.mas)
        Me.PanelControl1.Controls.Add(Me.r04)
        Me.PanelControl1.Controls.Add(Me.rep_re_sale)
        Me.PanelControl1.Controls.Add(Me.r03)
        Me.PanelControl1.Controls.Add(Me.rep_sale)
        Me.PanelControl1.Controls.Add(Me.r02)
        Me.PanelControl1.Controls.Add(Me.r01)
        Me.PanelControl1.Controls.Add(Me.Label18)
        Me.PanelControl1.Controls.Add(Me.tax_safi)
        Me.PanelControl1.Controls.Add(Me.safi4)
        Me.PanelControl1.Controls.Add(Me.safi3)
        Me.PanelControl1.Controls.Add(Me.safi2)
        Me.PanelControl1.Controls.Add(Me.t2)
        Me.PanelControl1.Controls.Add(Me.safi1)
        Me.PanelControl1.Controls.Add(Me.tax4)
        Me.PanelControl1.Controls.Add(Me.tax3)
        Me.PanelControl1.Controls.Add(Me.tax2)
        Me.PanelControl1.Controls.Add(Me.t1)
        Me.PanelControl1.Controls.Add(Me.tax1)
        Me.PanelControl1.Controls.Add(Me.Label28)
        Me.PanelControl1.Controls.Add(Me.box8)
        Me.PanelControl1.Controls.Add(Me.Label19)
        Me.PanelControl1.Controls.Add(Me.box7)
        Me.PanelControl1.Controls.Add(Me.Label20)
        Me.PanelControl1.Controls.Add(Me.box6)
        Me.PanelControl1.Controls.Add(Me.Label21)
        Me.PanelControl1.Controls.Add(Me.box5)
        Me.PanelControl1.Controls.Add(Me.Label22)
        Me.PanelControl1.Controls.Add(Me.box4)
        Me.PanelControl1.Controls.Add(Me.Label23)
        Me.PanelControl1.Controls.Add(Me.box3)
        Me.PanelControl1.Controls.Add(Me.Label24)
        Me.PanelControl1.Controls.Add(Me.box2)
        Me.PanelControl1.Controls.Add(Me.Label25)
        Me.PanelControl1.Controls.Add(Me.Label26)
        Me.PanelControl1.Controls.Add(Me.box1)
        Me.PanelControl1.Controls.Add(Me.Label27)
        Me.PanelControl1.Controls.Add(Me.j1)
        Me.PanelControl1.Controls.Add(Me.Label15)
        Me.PanelControl1.Controls.Add(Me.i1)
        Me.PanelControl1.Controls.Add(Me.Label16)
        Me.PanelControl1.Controls.Add(Me.h1)
        Me.PanelControl1.Controls.Add(Me.Label17)
        Me.PanelControl1.Controls.Add(Me.e4)
        Me.PanelControl1.Controls.Add(Me.c4)
        Me.PanelControl1.Controls.Add(Me.b4)
        Me.PanelControl1.Controls.Add(Me.Label14)
        Me.PanelControl1.Controls.Add(Me.a4)
        Me.PanelControl1.Controls.Add(Me.e3)
        Me.PanelControl1.Controls.Add(Me.c3)
        Me.PanelControl1.Controls.Add(Me.b3)
        Me.PanelControl1.Controls.Add(Me.Label13)
        Me.PanelControl1.Controls.Add(Me.a3)
        Me.PanelControl1.Controls.Add(Me.g2)
        Me.PanelControl1.Controls.Add(Me.f2)
        Me.PanelControl1.Controls.Add(Me.e2)
        Me.PanelControl1.Controls.Add(Me.c2)
        Me.PanelControl1.Controls.Add(Me.b2)
        Me.PanelControl1.Controls.Add(Me.Label12)
        Me.PanelControl1.Controls.Add(Me.a2)
        Me.PanelControl1.Controls.Add(Me.g1)
        Me.PanelControl1.Controls.Add(Me.Label10)
        Me.PanelControl1.Controls.Add(Me.f1)
        Me.PanelControl1.Controls.Add(Me.Label11)
        Me.PanelControl1.Controls.Add(Me.e1)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.c1)
        Me.PanelControl1.Controls.Add(Me.Label7)
        Me.PanelControl1.Controls.Add(Me.b1)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.Label4)
        Me.PanelControl1.Controls.Add(Me.a1)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 253)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1224, 439)
        Me.PanelControl1.TabIndex = 188
        '
        'rep_safi
        '
        Me.rep_safi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rep_safi.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.rep_safi.Location = New System.Drawing.Point(357, 345)
        Me.rep_safi.Name = "rep_safi"
        Me.rep_safi.ReadOnly = True
        Me.rep_safi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rep_safi.Size = New System.Drawing.Size(116, 27)
        Me.rep_safi.TabIndex = 265
        Me.rep_safi.Text = "0"
        Me.rep_safi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rep_safi.ValidatingType = GetType(Date)
        '
        'r05
        '
        Me.r05.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.r05.BackColor = System.Drawing.Color.Transparent
        Me.r05.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.r05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.r05.Location = New System.Drawing.Point(476, 345)
        Me.r05.Name = "r05"
        Me.r05.Size = New System.Drawing.Size(213, 27)
        Me.r05.TabIndex = 264
        Me.r05.Text = "صافي أرباح الفترة"
        Me.r05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mas
        '
        Me.mas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mas.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.mas.Location = New System.Drawing.Point(357, 315)
        Me.mas.Name = "mas"
        Me.mas.ReadOnly = True
        Me.mas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mas.Size = New System.Drawing.Size(116, 27)
        Me.mas.TabIndex = 263
        Me.mas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mas.ValidatingType = GetType(Date)
        '
        'r04
        '
        Me.r04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.r04.BackColor = System.Drawing.Color.Transparent
        Me.r04.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.r04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.r04.Location = New System.Drawing.Point(476, 315)
        Me.r04.Name = "r04"
        Me.r04.Size = New System.Drawing.Size(213, 27)
        Me.r04.TabIndex = 262
        Me.r04.Text = "المصروفات الإدارية"
        Me.r04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rep_re_sale
        '
        Me.rep_re_sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rep_re_sale.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.rep_re_sale.Location = New System.Drawing.Point(357, 285)
        Me.rep_re_sale.Name = "rep_re_sale"
        Me.rep_re_sale.ReadOnly = True
        Me.rep_re_sale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rep_re_sale.Size = New System.Drawing.Size(116, 27)
        Me.rep_re_sale.TabIndex = 261
        Me.rep_re_sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rep_re_sale.ValidatingType = GetType(Date)
        '
        'r03
        '
        Me.r03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.r03.BackColor = System.Drawing.Color.Transparent
        Me.r03.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.r03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.r03.Location = New System.Drawing.Point(476, 285)
        Me.r03.Name = "r03"
        Me.r03.Size = New System.Drawing.Size(213, 27)
        Me.r03.TabIndex = 260
        Me.r03.Text = "أرباح مردودات المبيعات"
        Me.r03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rep_sale
        '
        Me.rep_sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rep_sale.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.rep_sale.Location = New System.Drawing.Point(357, 255)
        Me.rep_sale.Name = "rep_sale"
        Me.rep_sale.ReadOnly = True
        Me.rep_sale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rep_sale.Size = New System.Drawing.Size(116, 27)
        Me.rep_sale.TabIndex = 259
        Me.rep_sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rep_sale.ValidatingType = GetType(Date)
        '
        'r02
        '
        Me.r02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.r02.BackColor = System.Drawing.Color.Transparent
        Me.r02.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.r02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.r02.Location = New System.Drawing.Point(476, 255)
        Me.r02.Name = "r02"
        Me.r02.Size = New System.Drawing.Size(100, 27)
        Me.r02.TabIndex = 258
        Me.r02.Text = "أرباح المبيعات"
        Me.r02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r01
        '
        Me.r01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.r01.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.r01.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.r01.ForeColor = System.Drawing.Color.White
        Me.r01.Location = New System.Drawing.Point(357, 225)
        Me.r01.Name = "r01"
        Me.r01.Size = New System.Drawing.Size(238, 27)
        Me.r01.TabIndex = 257
        Me.r01.Text = "الأرباح التقديرية"
        Me.r01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(843, 347)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(123, 27)
        Me.Label18.TabIndex = 256
        Me.Label18.Text = "صافي ضريبة مستحقة"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tax_safi
        '
        Me.tax_safi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax_safi.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.tax_safi.Location = New System.Drawing.Point(725, 347)
        Me.tax_safi.Name = "tax_safi"
        Me.tax_safi.ReadOnly = True
        Me.tax_safi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tax_safi.Size = New System.Drawing.Size(116, 27)
        Me.tax_safi.TabIndex = 255
        Me.tax_safi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tax_safi.ValidatingType = GetType(Date)
        '
        'safi4
        '
        Me.safi4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.safi4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.safi4.Location = New System.Drawing.Point(603, 177)
        Me.safi4.Name = "safi4"
        Me.safi4.ReadOnly = True
        Me.safi4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.safi4.Size = New System.Drawing.Size(116, 27)
        Me.safi4.TabIndex = 254
        Me.safi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.safi4.ValidatingType = GetType(Date)
        '
        'safi3
        '
        Me.safi3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.safi3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.safi3.Location = New System.Drawing.Point(603, 143)
        Me.safi3.Name = "safi3"
        Me.safi3.ReadOnly = True
        Me.safi3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.safi3.Size = New System.Drawing.Size(116, 27)
        Me.safi3.TabIndex = 253
        Me.safi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.safi3.ValidatingType = GetType(Date)
        '
        'safi2
        '
        Me.safi2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.safi2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.safi2.Location = New System.Drawing.Point(603, 109)
        Me.safi2.Name = "safi2"
        Me.safi2.ReadOnly = True
        Me.safi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.safi2.Size = New System.Drawing.Size(116, 27)
        Me.safi2.TabIndex = 252
        Me.safi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.safi2.ValidatingType = GetType(Date)
        '
        't2
        '
        Me.t2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.t2.ForeColor = System.Drawing.Color.White
        Me.t2.Location = New System.Drawing.Point(603, 40)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(116, 27)
        Me.t2.TabIndex = 251
        Me.t2.Text = "الصافي"
        Me.t2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'safi1
        '
        Me.safi1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.safi1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.safi1.Location = New System.Drawing.Point(603, 75)
        Me.safi1.Name = "safi1"
        Me.safi1.ReadOnly = True
        Me.safi1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.safi1.Size = New System.Drawing.Size(116, 27)
        Me.safi1.TabIndex = 250
        Me.safi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.safi1.ValidatingType = GetType(Date)
        '
        'tax4
        '
        Me.tax4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.tax4.Location = New System.Drawing.Point(725, 177)
        Me.tax4.Name = "tax4"
        Me.tax4.ReadOnly = True
        Me.tax4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tax4.Size = New System.Drawing.Size(116, 27)
        Me.tax4.TabIndex = 249
        Me.tax4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tax4.ValidatingType = GetType(Date)
        '
        'tax3
        '
        Me.tax3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.tax3.Location = New System.Drawing.Point(725, 143)
        Me.tax3.Name = "tax3"
        Me.tax3.ReadOnly = True
        Me.tax3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tax3.Size = New System.Drawing.Size(116, 27)
        Me.tax3.TabIndex = 248
        Me.tax3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tax3.ValidatingType = GetType(Date)
        '
        'tax2
        '
        Me.tax2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.tax2.Location = New System.Drawing.Point(725, 109)
        Me.tax2.Name = "tax2"
        Me.tax2.ReadOnly = True
        Me.tax2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tax2.Size = New System.Drawing.Size(116, 27)
        Me.tax2.TabIndex = 247
        Me.tax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tax2.ValidatingType = GetType(Date)
        '
        't1
        '
        Me.t1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.t1.ForeColor = System.Drawing.Color.White
        Me.t1.Location = New System.Drawing.Point(725, 40)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(116, 27)
        Me.t1.TabIndex = 246
        Me.t1.Text = "ضريبة"
        Me.t1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tax1
        '
        Me.tax1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.tax1.Location = New System.Drawing.Point(725, 75)
        Me.tax1.Name = "tax1"
        Me.tax1.ReadOnly = True
        Me.tax1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tax1.Size = New System.Drawing.Size(116, 27)
        Me.tax1.TabIndex = 245
        Me.tax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tax1.ValidatingType = GetType(Date)
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(97, 346)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(215, 27)
        Me.Label28.TabIndex = 244
        Me.Label28.Text = " "
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'box8
        '
        Me.box8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box8.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.box8.Location = New System.Drawing.Point(97, 312)
        Me.box8.Name = "box8"
        Me.box8.ReadOnly = True
        Me.box8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.box8.Size = New System.Drawing.Size(116, 27)
        Me.box8.TabIndex = 241
        Me.box8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.box8.ValidatingType = GetType(Date)
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(216, 312)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 27)
        Me.Label19.TabIndex = 240
        Me.Label19.Text = "الرصيد النهائي"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'box7
        '
        Me.box7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box7.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.box7.Location = New System.Drawing.Point(97, 278)
        Me.box7.Name = "box7"
        Me.box7.ReadOnly = True
        Me.box7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.box7.Size = New System.Drawing.Size(116, 27)
        Me.box7.TabIndex = 239
        Me.box7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.box7.ValidatingType = GetType(Date)
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(216, 278)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 27)
        Me.Label20.TabIndex = 238
        Me.Label20.Text = "صرف"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'box6
        '
        Me.box6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box6.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.box6.Location = New System.Drawing.Point(97, 244)
        Me.box6.Name = "box6"
        Me.box6.ReadOnly = True
        Me.box6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.box6.Size = New System.Drawing.Size(116, 27)
        Me.box6.TabIndex = 237
        Me.box6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.box6.ValidatingType = GetType(Date)
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(216, 244)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 27)
        Me.Label21.TabIndex = 236
        Me.Label21.Text = "قبض"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'box5
        '
        Me.box5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box5.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.box5.Location = New System.Drawing.Point(97, 210)
        Me.box5.Name = "box5"
        Me.box5.ReadOnly = True
        Me.box5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.box5.Size = New System.Drawing.Size(116, 27)
        Me.box5.TabIndex = 235
        Me.box5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.box5.ValidatingType = GetType(Date)
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(216, 210)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 27)
        Me.Label22.TabIndex = 234
        Me.Label22.Text = "مرتجع شراء نقدي"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'box4
        '
        Me.box4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.box4.Location = New System.Drawing.Point(97, 176)
        Me.box4.Name = "box4"
        Me.box4.ReadOnly = True
        Me.box4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.box4.Size = New System.Drawing.Size(116, 27)
        Me.box4.TabIndex = 233
        Me.box4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.box4.ValidatingType = GetType(Date)
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(216, 176)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 27)
        Me.Label23.TabIndex = 232
        Me.Label23.Text = "شراء نقدي"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'box3
        '
        Me.box3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.box3.Location = New System.Drawing.Point(97, 142)
        Me.box3.Name = "box3"
        Me.box3.ReadOnly = True
        Me.box3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.box3.Size = New System.Drawing.Size(116, 27)
        Me.box3.TabIndex = 231
        Me.box3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.box3.ValidatingType = GetType(Date)
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(216, 142)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 27)
        Me.Label24.TabIndex = 230
        Me.Label24.Text = "مرتجع بيع نقدي"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'box2
        '
        Me.box2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.box2.Location = New System.Drawing.Point(97, 108)
        Me.box2.Name = "box2"
        Me.box2.ReadOnly = True
        Me.box2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.box2.Size = New System.Drawing.Size(116, 27)
        Me.box2.TabIndex = 229
        Me.box2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.box2.ValidatingType = GetType(Date)
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(216, 108)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 27)
        Me.Label25.TabIndex = 228
        Me.Label25.Text = "بيع نقدي"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(97, 39)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(215, 27)
        Me.Label26.TabIndex = 227
        Me.Label26.Text = "ملخص حركة الخزينة"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'box1
        '
        Me.box1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.box1.Location = New System.Drawing.Point(97, 74)
        Me.box1.Name = "box1"
        Me.box1.ReadOnly = True
        Me.box1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.box1.Size = New System.Drawing.Size(116, 27)
        Me.box1.TabIndex = 226
        Me.box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.box1.ValidatingType = GetType(Date)
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(216, 74)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 27)
        Me.Label27.TabIndex = 225
        Me.Label27.Text = "رصيد سابق"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'j1
        '
        Me.j1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.j1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.j1.Location = New System.Drawing.Point(969, 346)
        Me.j1.Name = "j1"
        Me.j1.ReadOnly = True
        Me.j1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.j1.Size = New System.Drawing.Size(116, 27)
        Me.j1.TabIndex = 224
        Me.j1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.j1.ValidatingType = GetType(Date)
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(1088, 346)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 27)
        Me.Label15.TabIndex = 223
        Me.Label15.Text = "تسوية مخزن"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'i1
        '
        Me.i1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.i1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.i1.Location = New System.Drawing.Point(969, 312)
        Me.i1.Name = "i1"
        Me.i1.ReadOnly = True
        Me.i1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.i1.Size = New System.Drawing.Size(116, 27)
        Me.i1.TabIndex = 222
        Me.i1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.i1.ValidatingType = GetType(Date)
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(1088, 312)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 27)
        Me.Label16.TabIndex = 221
        Me.Label16.Text = "تحويل لمخزن"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'h1
        '
        Me.h1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.h1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.h1.Location = New System.Drawing.Point(969, 278)
        Me.h1.Name = "h1"
        Me.h1.ReadOnly = True
        Me.h1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.h1.Size = New System.Drawing.Size(116, 27)
        Me.h1.TabIndex = 220
        Me.h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.h1.ValidatingType = GetType(Date)
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(1088, 278)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 27)
        Me.Label17.TabIndex = 219
        Me.Label17.Text = "جرد مخزن"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'e4
        '
        Me.e4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.e4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.e4.Location = New System.Drawing.Point(357, 177)
        Me.e4.Name = "e4"
        Me.e4.ReadOnly = True
        Me.e4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.e4.Size = New System.Drawing.Size(116, 27)
        Me.e4.TabIndex = 218
        Me.e4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.e4.ValidatingType = GetType(Date)
        '
        'c4
        '
        Me.c4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.c4.Location = New System.Drawing.Point(357, 143)
        Me.c4.Name = "c4"
        Me.c4.ReadOnly = True
        Me.c4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c4.Size = New System.Drawing.Size(116, 27)
        Me.c4.TabIndex = 217
        Me.c4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.c4.ValidatingType = GetType(Date)
        '
        'b4
        '
        Me.b4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.b4.Location = New System.Drawing.Point(357, 109)
        Me.b4.Name = "b4"
        Me.b4.ReadOnly = True
        Me.b4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b4.Size = New System.Drawing.Size(116, 27)
        Me.b4.TabIndex = 216
        Me.b4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.b4.ValidatingType = GetType(Date)
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(357, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(116, 27)
        Me.Label14.TabIndex = 215
        Me.Label14.Text = "آجل"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a4
        '
        Me.a4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.a4.Location = New System.Drawing.Point(357, 75)
        Me.a4.Name = "a4"
        Me.a4.ReadOnly = True
        Me.a4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.a4.Size = New System.Drawing.Size(116, 27)
        Me.a4.TabIndex = 214
        Me.a4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.a4.ValidatingType = GetType(Date)
        '
        'e3
        '
        Me.e3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.e3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.e3.Location = New System.Drawing.Point(479, 177)
        Me.e3.Name = "e3"
        Me.e3.ReadOnly = True
        Me.e3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.e3.Size = New System.Drawing.Size(116, 27)
        Me.e3.TabIndex = 211
        Me.e3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.e3.ValidatingType = GetType(Date)
        '
        'c3
        '
        Me.c3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.c3.Location = New System.Drawing.Point(479, 143)
        Me.c3.Name = "c3"
        Me.c3.ReadOnly = True
        Me.c3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c3.Size = New System.Drawing.Size(116, 27)
        Me.c3.TabIndex = 210
        Me.c3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.c3.ValidatingType = GetType(Date)
        '
        'b3
        '
        Me.b3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.b3.Location = New System.Drawing.Point(479, 109)
        Me.b3.Name = "b3"
        Me.b3.ReadOnly = True
        Me.b3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b3.Size = New System.Drawing.Size(116, 27)
        Me.b3.TabIndex = 209
        Me.b3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.b3.ValidatingType = GetType(Date)
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(479, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(116, 27)
        Me.Label13.TabIndex = 208
        Me.Label13.Text = "نقدي"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a3
        '
        Me.a3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.a3.Location = New System.Drawing.Point(479, 75)
        Me.a3.Name = "a3"
        Me.a3.ReadOnly = True
        Me.a3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.a3.Size = New System.Drawing.Size(116, 27)
        Me.a3.TabIndex = 207
        Me.a3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.a3.ValidatingType = GetType(Date)
        '
        'g2
        '
        Me.g2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.g2.Location = New System.Drawing.Point(846, 244)
        Me.g2.Name = "g2"
        Me.g2.ReadOnly = True
        Me.g2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.g2.Size = New System.Drawing.Size(116, 27)
        Me.g2.TabIndex = 206
        Me.g2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.g2.ValidatingType = GetType(Date)
        '
        'f2
        '
        Me.f2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.f2.Location = New System.Drawing.Point(846, 210)
        Me.f2.Name = "f2"
        Me.f2.ReadOnly = True
        Me.f2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.f2.Size = New System.Drawing.Size(116, 27)
        Me.f2.TabIndex = 205
        Me.f2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.f2.ValidatingType = GetType(Date)
        '
        'e2
        '
        Me.e2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.e2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.e2.Location = New System.Drawing.Point(846, 176)
        Me.e2.Name = "e2"
        Me.e2.ReadOnly = True
        Me.e2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.e2.Size = New System.Drawing.Size(116, 27)
        Me.e2.TabIndex = 204
        Me.e2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.e2.ValidatingType = GetType(Date)
        '
        'c2
        '
        Me.c2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.c2.Location = New System.Drawing.Point(846, 142)
        Me.c2.Name = "c2"
        Me.c2.ReadOnly = True
        Me.c2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c2.Size = New System.Drawing.Size(116, 27)
        Me.c2.TabIndex = 203
        Me.c2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.c2.ValidatingType = GetType(Date)
        '
        'b2
        '
        Me.b2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.b2.Location = New System.Drawing.Point(846, 108)
        Me.b2.Name = "b2"
        Me.b2.ReadOnly = True
        Me.b2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b2.Size = New System.Drawing.Size(116, 27)
        Me.b2.TabIndex = 202
        Me.b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.b2.ValidatingType = GetType(Date)
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(846, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(116, 27)
        Me.Label12.TabIndex = 201
        Me.Label12.Text = "الإجمالي"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a2
        '
        Me.a2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.a2.Location = New System.Drawing.Point(846, 74)
        Me.a2.Name = "a2"
        Me.a2.ReadOnly = True
        Me.a2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.a2.Size = New System.Drawing.Size(116, 27)
        Me.a2.TabIndex = 200
        Me.a2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.a2.ValidatingType = GetType(Date)
        '
        'g1
        '
        Me.g1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.g1.Location = New System.Drawing.Point(969, 244)
        Me.g1.Name = "g1"
        Me.g1.ReadOnly = True
        Me.g1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.g1.Size = New System.Drawing.Size(116, 27)
        Me.g1.TabIndex = 199
        Me.g1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.g1.ValidatingType = GetType(Date)
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1088, 244)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 27)
        Me.Label10.TabIndex = 198
        Me.Label10.Text = "سندات قبض"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'f1
        '
        Me.f1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.f1.Location = New System.Drawing.Point(969, 210)
        Me.f1.Name = "f1"
        Me.f1.ReadOnly = True
        Me.f1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.f1.Size = New System.Drawing.Size(116, 27)
        Me.f1.TabIndex = 197
        Me.f1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.f1.ValidatingType = GetType(Date)
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(1088, 210)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 27)
        Me.Label11.TabIndex = 196
        Me.Label11.Text = "سندات صرف"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'e1
        '
        Me.e1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.e1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.e1.Location = New System.Drawing.Point(969, 176)
        Me.e1.Name = "e1"
        Me.e1.ReadOnly = True
        Me.e1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.e1.Size = New System.Drawing.Size(116, 27)
        Me.e1.TabIndex = 195
        Me.e1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.e1.ValidatingType = GetType(Date)
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(1088, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 27)
        Me.Label6.TabIndex = 194
        Me.Label6.Text = "مرتجع شراء"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'c1
        '
        Me.c1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.c1.Location = New System.Drawing.Point(969, 142)
        Me.c1.Name = "c1"
        Me.c1.ReadOnly = True
        Me.c1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.c1.Size = New System.Drawing.Size(116, 27)
        Me.c1.TabIndex = 193
        Me.c1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.c1.ValidatingType = GetType(Date)
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(1088, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 27)
        Me.Label7.TabIndex = 192
        Me.Label7.Text = "مشتريات"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'b1
        '
        Me.b1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.b1.Location = New System.Drawing.Point(969, 108)
        Me.b1.Name = "b1"
        Me.b1.ReadOnly = True
        Me.b1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b1.Size = New System.Drawing.Size(116, 27)
        Me.b1.TabIndex = 191
        Me.b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.b1.ValidatingType = GetType(Date)
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1088, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 27)
        Me.Label5.TabIndex = 190
        Me.Label5.Text = "مرتجع بيع"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(969, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 27)
        Me.Label4.TabIndex = 189
        Me.Label4.Text = "عدد الفواتير"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a1
        '
        Me.a1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.a1.Location = New System.Drawing.Point(969, 74)
        Me.a1.Name = "a1"
        Me.a1.ReadOnly = True
        Me.a1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.a1.Size = New System.Drawing.Size(116, 27)
        Me.a1.TabIndex = 188
        Me.a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.a1.ValidatingType = GetType(Date)
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1088, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 27)
        Me.Label3.TabIndex = 187
        Me.Label3.Text = "مبيعات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pp1
        '
        Me.pp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pp1.BackColor = System.Drawing.Color.Transparent
        Me.pp1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pp1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pp1.Location = New System.Drawing.Point(652, 220)
        Me.pp1.Name = "pp1"
        Me.pp1.Size = New System.Drawing.Size(265, 27)
        Me.pp1.TabIndex = 189
        Me.pp1.Text = "جاري الحساب .... يرجى الإنتظار  ....."
        Me.pp1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pp1.Visible = False
        '
        'TimeEdit2
        '
        Me.TimeEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TimeEdit2.EditValue = New Date(2022, 5, 23, 0, 0, 0, 0)
        Me.TimeEdit2.Location = New System.Drawing.Point(1041, 154)
        Me.TimeEdit2.Name = "TimeEdit2"
        Me.TimeEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeEdit2.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.TimeEdit2.Size = New System.Drawing.Size(84, 20)
        Me.TimeEdit2.TabIndex = 329
        '
        'TimeEdit1
        '
        Me.TimeEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TimeEdit1.EditValue = New Date(2022, 5, 23, 0, 0, 0, 0)
        Me.TimeEdit1.Location = New System.Drawing.Point(1041, 131)
        Me.TimeEdit1.Name = "TimeEdit1"
        Me.TimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeEdit1.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.TimeEdit1.Size = New System.Drawing.Size(84, 20)
        Me.TimeEdit1.TabIndex = 328
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label29.Location = New System.Drawing.Point(1129, 158)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(61, 13)
        Me.Label29.TabIndex = 327
        Me.Label29.Text = "إلى الساعة"
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label30.Location = New System.Drawing.Point(1129, 137)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 13)
        Me.Label30.TabIndex = 326
        Me.Label30.Text = "من الساعة"
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label31.Location = New System.Drawing.Point(387, 112)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 13)
        Me.Label31.TabIndex = 325
        Me.Label31.Text = "طريقة التحصيل"
        '
        'tahsel_kind
        '
        Me.tahsel_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tahsel_kind.EditValue = "الكل"
        Me.tahsel_kind.Location = New System.Drawing.Point(209, 109)
        Me.tahsel_kind.Name = "tahsel_kind"
        Me.tahsel_kind.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tahsel_kind.Properties.Appearance.Options.UseBackColor = True
        Me.tahsel_kind.Properties.Appearance.Options.UseTextOptions = True
        Me.tahsel_kind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tahsel_kind.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tahsel_kind.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tahsel_kind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("شبكة", "شبكة"), New DevExpress.XtraEditors.Controls.RadioGroupItem("صندوق", "صندوق"), New DevExpress.XtraEditors.Controls.RadioGroupItem("الكل", "الكل")})
        Me.tahsel_kind.Properties.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Column
        Me.tahsel_kind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tahsel_kind.Size = New System.Drawing.Size(173, 24)
        Me.tahsel_kind.TabIndex = 324
        Me.tahsel_kind.TabStop = False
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
        Me.Button11.Location = New System.Drawing.Point(486, 108)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 21)
        Me.Button11.TabIndex = 323
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label32.Location = New System.Drawing.Point(630, 112)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 13)
        Me.Label32.TabIndex = 322
        Me.Label32.Text = "مندوب البيع"
        '
        'mandop0
        '
        Me.mandop0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mandop0.BackColor = System.Drawing.SystemColors.Control
        Me.mandop0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.mandop0.FormattingEnabled = True
        Me.mandop0.Items.AddRange(New Object() {"كل الحسابات", "العملاء فقط", "الموردين فقط", "مندوبين المبيعات فقط", "الحسابات الأخرى فقط"})
        Me.mandop0.Location = New System.Drawing.Point(512, 108)
        Me.mandop0.Name = "mandop0"
        Me.mandop0.Size = New System.Drawing.Size(113, 21)
        Me.mandop0.TabIndex = 320
        '
        'f_kind0
        '
        Me.f_kind0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f_kind0.EditValue = "%"
        Me.f_kind0.Location = New System.Drawing.Point(186, 79)
        Me.f_kind0.Name = "f_kind0"
        Me.f_kind0.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.f_kind0.Properties.Appearance.Options.UseBackColor = True
        Me.f_kind0.Properties.Appearance.Options.UseTextOptions = True
        Me.f_kind0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.f_kind0.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.f_kind0.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.f_kind0.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("جزئي", "جزئي"), New DevExpress.XtraEditors.Controls.RadioGroupItem("آجل", "آجل"), New DevExpress.XtraEditors.Controls.RadioGroupItem("نقدي", "نقدي"), New DevExpress.XtraEditors.Controls.RadioGroupItem("%", "الكل")})
        Me.f_kind0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.f_kind0.Size = New System.Drawing.Size(196, 24)
        Me.f_kind0.TabIndex = 321
        Me.f_kind0.TabStop = False
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label33.Location = New System.Drawing.Point(387, 85)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(57, 13)
        Me.Label33.TabIndex = 330
        Me.Label33.Text = "نوع الفاتورة"
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.Gainsboro
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageIndex = 0
        Me.Button5.ImageList = Me.ImageList3
        Me.Button5.Location = New System.Drawing.Point(486, 83)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 21)
        Me.Button5.TabIndex = 333
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label34.Location = New System.Drawing.Point(630, 85)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 13)
        Me.Label34.TabIndex = 332
        Me.Label34.Text = "اسم المستخدم"
        '
        'user0
        '
        Me.user0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.user0.BackColor = System.Drawing.SystemColors.Control
        Me.user0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.user0.FormattingEnabled = True
        Me.user0.Items.AddRange(New Object() {"كل الحسابات", "العملاء فقط", "الموردين فقط", "مندوبين المبيعات فقط", "الحسابات الأخرى فقط"})
        Me.user0.Location = New System.Drawing.Point(512, 83)
        Me.user0.Name = "user0"
        Me.user0.Size = New System.Drawing.Size(113, 21)
        Me.user0.TabIndex = 331
        '
        'branch_id0
        '
        Me.branch_id0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.branch_id0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.branch_id0.Location = New System.Drawing.Point(721, 55)
        Me.branch_id0.Name = "branch_id0"
        Me.branch_id0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.branch_id0.Size = New System.Drawing.Size(37, 20)
        Me.branch_id0.TabIndex = 336
        Me.branch_id0.Visible = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label9.Location = New System.Drawing.Point(897, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 335
        Me.Label9.Text = "الفرع"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BrancheName0
        '
        Me.BrancheName0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrancheName0.BackColor = System.Drawing.SystemColors.Control
        Me.BrancheName0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.BrancheName0.FormattingEnabled = True
        Me.BrancheName0.Location = New System.Drawing.Point(721, 81)
        Me.BrancheName0.Name = "BrancheName0"
        Me.BrancheName0.Size = New System.Drawing.Size(171, 21)
        Me.BrancheName0.TabIndex = 334
        '
        'day_movment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1249, 702)
        Me.Controls.Add(Me.branch_id0)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.BrancheName0)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.user0)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.TimeEdit2)
        Me.Controls.Add(Me.TimeEdit1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.tahsel_kind)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.mandop0)
        Me.Controls.Add(Me.f_kind0)
        Me.Controls.Add(Me.pp1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.box_name0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DTP2)
        Me.Controls.Add(Me.date_to)
        Me.Controls.Add(Me.DTP1)
        Me.Controls.Add(Me.date_from)
        Me.Controls.Add(Me.reng)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "day_movment"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "إجماليات الحركة اليومة "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TimeEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tahsel_kind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f_kind0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
