<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class user21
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(user21))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.uu = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.chk6 = New System.Windows.Forms.CheckBox()
        Me.chk3 = New System.Windows.Forms.CheckBox()
        Me.chk2 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.v_f1 = New System.Windows.Forms.CheckBox()
        Me.chk7 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.v_f_hala = New System.Windows.Forms.CheckBox()
        Me.v_f4 = New System.Windows.Forms.CheckBox()
        Me.v_f5 = New System.Windows.Forms.CheckBox()
        Me.v_f6 = New System.Windows.Forms.CheckBox()
        Me.v_f7 = New System.Windows.Forms.CheckBox()
        Me.v_f2 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chk8 = New System.Windows.Forms.CheckBox()
        Me.tax_view_a = New System.Windows.Forms.CheckBox()
        Me.tax_view = New System.Windows.Forms.CheckBox()
        Me.v_f3 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.end_prog = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.inv_s_kind = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.defult_form = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.else_printer = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.invoice_printer_2 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.p_v = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.invoice_printer = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.print_count = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.par_printer = New System.Windows.Forms.ComboBox()
        Me.nombers = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.am_raseed = New System.Windows.Forms.CheckBox()
        Me.cash = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.h_aten = New System.Windows.Forms.CheckBox()
        Me.cost_view = New System.Windows.Forms.CheckBox()
        Me.reph_view = New System.Windows.Forms.CheckBox()
        Me.v_image = New System.Windows.Forms.CheckBox()
        Me.uv_color = New System.Windows.Forms.CheckBox()
        Me.uv_ed01 = New System.Windows.Forms.CheckBox()
        Me.uv_ed02 = New System.Windows.Forms.CheckBox()
        Me.view_t = New System.Windows.Forms.CheckBox()
        Me.view_shad = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.uu)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(856, 44)
        Me.Panel1.TabIndex = 19
        '
        'uu
        '
        Me.uu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uu.BackColor = System.Drawing.Color.Transparent
        Me.uu.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu.ForeColor = System.Drawing.Color.White
        Me.uu.Location = New System.Drawing.Point(7, 8)
        Me.uu.Name = "uu"
        Me.uu.Size = New System.Drawing.Size(208, 31)
        Me.uu.TabIndex = 98
        Me.uu.Text = "خيارات أخرى"
        Me.uu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(526, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(318, 42)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "إعدادات الفواتير والسندات"
        '
        'chk6
        '
        Me.chk6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk6.AutoSize = True
        Me.chk6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.chk6.Location = New System.Drawing.Point(617, 141)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(197, 21)
        Me.chk6.TabIndex = 93
        Me.chk6.Text = "تفعيل افتراضي لطباعة الفواتير"
        Me.chk6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk6.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk3.AutoSize = True
        Me.chk3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.chk3.Location = New System.Drawing.Point(314, 116)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(500, 21)
        Me.chk3.TabIndex = 90
        Me.chk3.Text = "استخدام سعر بيع الصنف السابق للعمل ، حتى لو  اختلف عن السعر الحالي للصنف"
        Me.chk3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk3.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk2.AutoSize = True
        Me.chk2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.chk2.Location = New System.Drawing.Point(295, 91)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(519, 21)
        Me.chk2.TabIndex = 89
        Me.chk2.Text = "عرض شاشة خيارات الصنف ( خصم الصنف ، رقم السيريال ، الشحنة ) بعد إضافة الصنف"
        Me.chk2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(635, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(208, 41)
        Me.Label8.TabIndex = 97
        Me.Label8.Text = "خيارات أخرى"
        '
        'v_f1
        '
        Me.v_f1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f1.AutoSize = True
        Me.v_f1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f1.Location = New System.Drawing.Point(157, 225)
        Me.v_f1.Name = "v_f1"
        Me.v_f1.Size = New System.Drawing.Size(64, 21)
        Me.v_f1.TabIndex = 88
        Me.v_f1.Text = "الوحدة"
        Me.v_f1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f1.UseVisualStyleBackColor = True
        '
        'chk7
        '
        Me.chk7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk7.AutoSize = True
        Me.chk7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.chk7.Location = New System.Drawing.Point(593, 166)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(221, 21)
        Me.chk7.TabIndex = 107
        Me.chk7.Text = "عدم تكرار نفس الصنف في الفاتورة"
        Me.chk7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk7.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(598, 508)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(242, 41)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "إعدادات الدفع في الفواتير"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(100, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 41)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "حقول في الفاتورة"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(53, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(197, 41)
        Me.Label4.TabIndex = 111
        Me.Label4.Text = "حقول في تفصيل الفاتورة"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.Location = New System.Drawing.Point(255, 42)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(5, 522)
        Me.Panel2.TabIndex = 112
        '
        'v_f_hala
        '
        Me.v_f_hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f_hala.AutoSize = True
        Me.v_f_hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f_hala.Location = New System.Drawing.Point(127, 119)
        Me.v_f_hala.Name = "v_f_hala"
        Me.v_f_hala.Size = New System.Drawing.Size(96, 21)
        Me.v_f_hala.TabIndex = 113
        Me.v_f_hala.Text = "حالة الفاتورة"
        Me.v_f_hala.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f_hala.UseVisualStyleBackColor = True
        '
        'v_f4
        '
        Me.v_f4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f4.AutoSize = True
        Me.v_f4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f4.Location = New System.Drawing.Point(138, 267)
        Me.v_f4.Name = "v_f4"
        Me.v_f4.Size = New System.Drawing.Size(83, 21)
        Me.v_f4.TabIndex = 114
        Me.v_f4.Text = "الخصم %"
        Me.v_f4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f4.UseVisualStyleBackColor = True
        '
        'v_f5
        '
        Me.v_f5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f5.AutoSize = True
        Me.v_f5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f5.Location = New System.Drawing.Point(124, 288)
        Me.v_f5.Name = "v_f5"
        Me.v_f5.Size = New System.Drawing.Size(97, 21)
        Me.v_f5.TabIndex = 115
        Me.v_f5.Text = "الخصم قيمة"
        Me.v_f5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f5.UseVisualStyleBackColor = True
        '
        'v_f6
        '
        Me.v_f6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f6.AutoSize = True
        Me.v_f6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.v_f6.Location = New System.Drawing.Point(8, 309)
        Me.v_f6.Name = "v_f6"
        Me.v_f6.Size = New System.Drawing.Size(213, 17)
        Me.v_f6.TabIndex = 116
        Me.v_f6.Text = "كود سريال ( Serial No )/ شاسيه/تشغيله"
        Me.v_f6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f6.UseVisualStyleBackColor = True
        '
        'v_f7
        '
        Me.v_f7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f7.AutoSize = True
        Me.v_f7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f7.Location = New System.Drawing.Point(125, 326)
        Me.v_f7.Name = "v_f7"
        Me.v_f7.Size = New System.Drawing.Size(96, 21)
        Me.v_f7.TabIndex = 117
        Me.v_f7.Text = "كود الشحنة"
        Me.v_f7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f7.UseVisualStyleBackColor = True
        '
        'v_f2
        '
        Me.v_f2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f2.AutoSize = True
        Me.v_f2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f2.Location = New System.Drawing.Point(151, 246)
        Me.v_f2.Name = "v_f2"
        Me.v_f2.Size = New System.Drawing.Size(70, 21)
        Me.v_f2.TabIndex = 118
        Me.v_f2.Text = "الموديل"
        Me.v_f2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(0, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(238, 41)
        Me.Label5.TabIndex = 119
        Me.Label5.Text = "إخفاء وإظهار حقول في الفواتير"
        '
        'chk8
        '
        Me.chk8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk8.AutoSize = True
        Me.chk8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.chk8.Location = New System.Drawing.Point(587, 191)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(227, 21)
        Me.chk8.TabIndex = 120
        Me.chk8.Text = "إضافة الصنف للفاتورة بمجرد اختياره"
        Me.chk8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk8.UseVisualStyleBackColor = True
        '
        'tax_view_a
        '
        Me.tax_view_a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax_view_a.AutoSize = True
        Me.tax_view_a.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tax_view_a.Location = New System.Drawing.Point(153, 347)
        Me.tax_view_a.Name = "tax_view_a"
        Me.tax_view_a.Size = New System.Drawing.Size(68, 21)
        Me.tax_view_a.TabIndex = 122
        Me.tax_view_a.Text = "الضريبة"
        Me.tax_view_a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tax_view_a.UseVisualStyleBackColor = True
        '
        'tax_view
        '
        Me.tax_view.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax_view.AutoSize = True
        Me.tax_view.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tax_view.Location = New System.Drawing.Point(80, 141)
        Me.tax_view.Name = "tax_view"
        Me.tax_view.Size = New System.Drawing.Size(143, 21)
        Me.tax_view.TabIndex = 123
        Me.tax_view.Text = "الضريبة على الفاتورة"
        Me.tax_view.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tax_view.UseVisualStyleBackColor = True
        '
        'v_f3
        '
        Me.v_f3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f3.AutoSize = True
        Me.v_f3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f3.Location = New System.Drawing.Point(119, 479)
        Me.v_f3.Name = "v_f3"
        Me.v_f3.Size = New System.Drawing.Size(102, 21)
        Me.v_f3.TabIndex = 92
        Me.v_f3.Text = "الرصيد المتاح"
        Me.v_f3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f3.UseVisualStyleBackColor = True
        Me.v_f3.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(820, 87)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(18, 27)
        Me.Button3.TabIndex = 236
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.end_prog)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.inv_s_kind)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.defult_form)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.else_printer)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.invoice_printer_2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.p_v)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.invoice_printer)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.print_count)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.par_printer)
        Me.GroupBox1.Controls.Add(Me.nombers)
        Me.GroupBox1.Location = New System.Drawing.Point(283, 250)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(533, 251)
        Me.GroupBox1.TabIndex = 237
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "إعدادات الطباعة"
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.ImageIndex = 1
        Me.Button6.Location = New System.Drawing.Point(139, 75)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(31, 28)
        Me.Button6.TabIndex = 301
        Me.Button6.UseVisualStyleBackColor = True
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
        Me.Button5.Location = New System.Drawing.Point(200, 219)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 22)
        Me.Button5.TabIndex = 257
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'end_prog
        '
        Me.end_prog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.end_prog.AutoSize = True
        Me.end_prog.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.end_prog.Location = New System.Drawing.Point(12, 223)
        Me.end_prog.Name = "end_prog"
        Me.end_prog.Size = New System.Drawing.Size(184, 18)
        Me.end_prog.TabIndex = 256
        Me.end_prog.Text = "إنهاء البرنامج مع إغلاق الشاشة"
        Me.end_prog.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.end_prog.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(176, 78)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(18, 27)
        Me.Button4.TabIndex = 255
        Me.Button4.Text = "?"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'inv_s_kind
        '
        Me.inv_s_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inv_s_kind.BackColor = System.Drawing.SystemColors.Control
        Me.inv_s_kind.DisplayMember = "العام الحالي"
        Me.inv_s_kind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.inv_s_kind.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.inv_s_kind.FormattingEnabled = True
        Me.inv_s_kind.ItemHeight = 14
        Me.inv_s_kind.Location = New System.Drawing.Point(200, 80)
        Me.inv_s_kind.Name = "inv_s_kind"
        Me.inv_s_kind.Size = New System.Drawing.Size(229, 22)
        Me.inv_s_kind.TabIndex = 253
        Me.inv_s_kind.TabStop = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(435, 81)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 17)
        Me.Label11.TabIndex = 254
        Me.Label11.Text = "نوع الفاتورة"
        '
        'defult_form
        '
        Me.defult_form.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.defult_form.BackColor = System.Drawing.SystemColors.Control
        Me.defult_form.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.defult_form.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.defult_form.FormattingEnabled = True
        Me.defult_form.ItemHeight = 14
        Me.defult_form.Location = New System.Drawing.Point(231, 219)
        Me.defult_form.Name = "defult_form"
        Me.defult_form.Size = New System.Drawing.Size(198, 22)
        Me.defult_form.TabIndex = 251
        Me.defult_form.TabStop = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(435, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 17)
        Me.Label9.TabIndex = 252
        Me.Label9.Text = "شاشة إفتراضة"
        '
        'else_printer
        '
        Me.else_printer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.else_printer.BackColor = System.Drawing.SystemColors.Control
        Me.else_printer.DisplayMember = "العام الحالي"
        Me.else_printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.else_printer.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.else_printer.FormattingEnabled = True
        Me.else_printer.ItemHeight = 14
        Me.else_printer.Location = New System.Drawing.Point(200, 192)
        Me.else_printer.Name = "else_printer"
        Me.else_printer.Size = New System.Drawing.Size(229, 22)
        Me.else_printer.TabIndex = 249
        Me.else_printer.TabStop = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(435, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 17)
        Me.Label7.TabIndex = 250
        Me.Label7.Text = "طابعة التقارير"
        '
        'invoice_printer_2
        '
        Me.invoice_printer_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.invoice_printer_2.BackColor = System.Drawing.SystemColors.Control
        Me.invoice_printer_2.DisplayMember = "العام الحالي"
        Me.invoice_printer_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.invoice_printer_2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.invoice_printer_2.FormattingEnabled = True
        Me.invoice_printer_2.ItemHeight = 14
        Me.invoice_printer_2.Location = New System.Drawing.Point(200, 164)
        Me.invoice_printer_2.Name = "invoice_printer_2"
        Me.invoice_printer_2.Size = New System.Drawing.Size(229, 22)
        Me.invoice_printer_2.TabIndex = 247
        Me.invoice_printer_2.TabStop = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(435, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 17)
        Me.Label6.TabIndex = 248
        Me.Label6.Text = "طابعة الفواتير 2"
        '
        'p_v
        '
        Me.p_v.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p_v.AutoSize = True
        Me.p_v.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.p_v.Location = New System.Drawing.Point(275, 142)
        Me.p_v.Name = "p_v"
        Me.p_v.Size = New System.Drawing.Size(154, 18)
        Me.p_v.TabIndex = 246
        Me.p_v.Text = "عرض الفاتورة قبل طباعتها"
        Me.p_v.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.p_v.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label28.Location = New System.Drawing.Point(435, 117)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 17)
        Me.Label28.TabIndex = 242
        Me.Label28.Text = "عدد النسخ"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'invoice_printer
        '
        Me.invoice_printer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.invoice_printer.BackColor = System.Drawing.SystemColors.Control
        Me.invoice_printer.DisplayMember = "العام الحالي"
        Me.invoice_printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.invoice_printer.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.invoice_printer.FormattingEnabled = True
        Me.invoice_printer.ItemHeight = 14
        Me.invoice_printer.Location = New System.Drawing.Point(200, 52)
        Me.invoice_printer.Name = "invoice_printer"
        Me.invoice_printer.Size = New System.Drawing.Size(229, 22)
        Me.invoice_printer.TabIndex = 239
        Me.invoice_printer.TabStop = False
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label27.Location = New System.Drawing.Point(435, 53)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(82, 17)
        Me.Label27.TabIndex = 241
        Me.Label27.Text = "طابعة الفواتير"
        '
        'print_count
        '
        Me.print_count.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.print_count.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.print_count.Location = New System.Drawing.Point(394, 112)
        Me.print_count.Name = "print_count"
        Me.print_count.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.print_count.Size = New System.Drawing.Size(35, 24)
        Me.print_count.TabIndex = 224
        Me.print_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(435, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 17)
        Me.Label10.TabIndex = 240
        Me.Label10.Text = "طابعة الباركود"
        '
        'par_printer
        '
        Me.par_printer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.par_printer.BackColor = System.Drawing.SystemColors.Control
        Me.par_printer.DisplayMember = "العام الحالي"
        Me.par_printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.par_printer.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.par_printer.FormattingEnabled = True
        Me.par_printer.ItemHeight = 14
        Me.par_printer.Location = New System.Drawing.Point(200, 24)
        Me.par_printer.Name = "par_printer"
        Me.par_printer.Size = New System.Drawing.Size(229, 22)
        Me.par_printer.TabIndex = 238
        Me.par_printer.TabStop = False
        '
        'nombers
        '
        Me.nombers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nombers.BackColor = System.Drawing.SystemColors.Control
        Me.nombers.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.nombers.FormattingEnabled = True
        Me.nombers.Items.AddRange(New Object() {"عربية", "إنجليزية"})
        Me.nombers.Location = New System.Drawing.Point(179, -218)
        Me.nombers.Name = "nombers"
        Me.nombers.Size = New System.Drawing.Size(90, 24)
        Me.nombers.TabIndex = 225
        Me.nombers.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList2
        Me.Button1.Location = New System.Drawing.Point(12, 605)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 40)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "حفظ و إغلاق "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Apply_32x32.png")
        Me.ImageList2.Images.SetKeyName(1, "Undo_32x32.png")
        Me.ImageList2.Images.SetKeyName(2, "Cancel_32x32.png")
        Me.ImageList2.Images.SetKeyName(3, "PublicFix_32x32.png")
        '
        'am_raseed
        '
        Me.am_raseed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.am_raseed.AutoSize = True
        Me.am_raseed.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.am_raseed.Location = New System.Drawing.Point(86, 162)
        Me.am_raseed.Name = "am_raseed"
        Me.am_raseed.Size = New System.Drawing.Size(137, 21)
        Me.am_raseed.TabIndex = 238
        Me.am_raseed.Text = "صافي رصيد العميل"
        Me.am_raseed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.am_raseed.UseVisualStyleBackColor = True
        '
        'cash
        '
        Me.cash.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cash.AutoSize = True
        Me.cash.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cash.Location = New System.Drawing.Point(599, 548)
        Me.cash.Name = "cash"
        Me.cash.Size = New System.Drawing.Size(217, 21)
        Me.cash.TabIndex = 239
        Me.cash.Text = "اجعل الفاتورة مدفوعه بالكامل نقدا"
        Me.cash.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cash.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 3
        Me.Button2.ImageList = Me.ImageList2
        Me.Button2.Location = New System.Drawing.Point(163, 605)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(224, 40)
        Me.Button2.TabIndex = 246
        Me.Button2.Text = "تعديل كلمة المرور للمستخدم الحالي"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'h_aten
        '
        Me.h_aten.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.h_aten.AutoSize = True
        Me.h_aten.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.h_aten.Location = New System.Drawing.Point(30, 554)
        Me.h_aten.Name = "h_aten"
        Me.h_aten.Size = New System.Drawing.Size(191, 21)
        Me.h_aten.TabIndex = 249
        Me.h_aten.Text = "إظهار تنبيه القيود الغير مرحلة"
        Me.h_aten.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.h_aten.UseVisualStyleBackColor = True
        Me.h_aten.Visible = False
        '
        'cost_view
        '
        Me.cost_view.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cost_view.AutoSize = True
        Me.cost_view.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cost_view.Location = New System.Drawing.Point(87, 527)
        Me.cost_view.Name = "cost_view"
        Me.cost_view.Size = New System.Drawing.Size(134, 21)
        Me.cost_view.TabIndex = 248
        Me.cost_view.Text = "إظهار حقول التكلفة"
        Me.cost_view.UseVisualStyleBackColor = True
        Me.cost_view.Visible = False
        '
        'reph_view
        '
        Me.reph_view.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.reph_view.AutoSize = True
        Me.reph_view.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.reph_view.Location = New System.Drawing.Point(99, 500)
        Me.reph_view.Name = "reph_view"
        Me.reph_view.Size = New System.Drawing.Size(122, 21)
        Me.reph_view.TabIndex = 247
        Me.reph_view.Text = "إظهار حقول الربح"
        Me.reph_view.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.reph_view.UseVisualStyleBackColor = True
        Me.reph_view.Visible = False
        '
        'v_image
        '
        Me.v_image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_image.AutoSize = True
        Me.v_image.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_image.Location = New System.Drawing.Point(536, 216)
        Me.v_image.Name = "v_image"
        Me.v_image.Size = New System.Drawing.Size(278, 21)
        Me.v_image.TabIndex = 250
        Me.v_image.Text = "عرض صورة الصنف على الشاشه بعد اختياره"
        Me.v_image.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_image.UseVisualStyleBackColor = True
        '
        'uv_color
        '
        Me.uv_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uv_color.AutoSize = True
        Me.uv_color.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.uv_color.Location = New System.Drawing.Point(167, 368)
        Me.uv_color.Name = "uv_color"
        Me.uv_color.Size = New System.Drawing.Size(54, 21)
        Me.uv_color.TabIndex = 251
        Me.uv_color.Text = "اللون"
        Me.uv_color.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uv_color.UseVisualStyleBackColor = True
        '
        'uv_ed01
        '
        Me.uv_ed01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uv_ed01.AutoSize = True
        Me.uv_ed01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.uv_ed01.Location = New System.Drawing.Point(148, 389)
        Me.uv_ed01.Name = "uv_ed01"
        Me.uv_ed01.Size = New System.Drawing.Size(73, 21)
        Me.uv_ed01.TabIndex = 252
        Me.uv_ed01.Text = "إضافي1"
        Me.uv_ed01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uv_ed01.UseVisualStyleBackColor = True
        '
        'uv_ed02
        '
        Me.uv_ed02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uv_ed02.AutoSize = True
        Me.uv_ed02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.uv_ed02.Location = New System.Drawing.Point(148, 410)
        Me.uv_ed02.Name = "uv_ed02"
        Me.uv_ed02.Size = New System.Drawing.Size(73, 21)
        Me.uv_ed02.TabIndex = 253
        Me.uv_ed02.Text = "إضافي2"
        Me.uv_ed02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uv_ed02.UseVisualStyleBackColor = True
        '
        'view_t
        '
        Me.view_t.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.view_t.AutoSize = True
        Me.view_t.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.view_t.Location = New System.Drawing.Point(160, 432)
        Me.view_t.Name = "view_t"
        Me.view_t.Size = New System.Drawing.Size(61, 21)
        Me.view_t.TabIndex = 254
        Me.view_t.Text = "الأبعاد"
        Me.view_t.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.view_t.UseVisualStyleBackColor = True
        '
        'view_shad
        '
        Me.view_shad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.view_shad.AutoSize = True
        Me.view_shad.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.view_shad.Location = New System.Drawing.Point(164, 455)
        Me.view_shad.Name = "view_shad"
        Me.view_shad.Size = New System.Drawing.Size(57, 21)
        Me.view_shad.TabIndex = 255
        Me.view_shad.Text = "الشد"
        Me.view_shad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.view_shad.UseVisualStyleBackColor = True
        '
        'user21
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(856, 655)
        Me.Controls.Add(Me.view_shad)
        Me.Controls.Add(Me.view_t)
        Me.Controls.Add(Me.uv_ed02)
        Me.Controls.Add(Me.uv_ed01)
        Me.Controls.Add(Me.uv_color)
        Me.Controls.Add(Me.v_image)
        Me.Controls.Add(Me.h_aten)
        Me.Controls.Add(Me.cost_view)
        Me.Controls.Add(Me.reph_view)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cash)
        Me.Controls.Add(Me.am_raseed)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.tax_view)
        Me.Controls.Add(Me.tax_view_a)
        Me.Controls.Add(Me.chk8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.v_f2)
        Me.Controls.Add(Me.v_f7)
        Me.Controls.Add(Me.v_f6)
        Me.Controls.Add(Me.v_f5)
        Me.Controls.Add(Me.v_f4)
        Me.Controls.Add(Me.v_f_hala)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chk7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chk6)
        Me.Controls.Add(Me.v_f3)
        Me.Controls.Add(Me.chk3)
        Me.Controls.Add(Me.chk2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.v_f1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "user21"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إعدادات أخرى للمستخدم"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents ofd As OpenFileDialog
    Friend WithEvents chk6 As CheckBox
    Friend WithEvents chk3 As CheckBox
    Friend WithEvents chk2 As CheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents v_f1 As CheckBox
    Friend WithEvents chk7 As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents v_f_hala As CheckBox
    Friend WithEvents v_f4 As CheckBox
    Friend WithEvents v_f5 As CheckBox
    Friend WithEvents v_f6 As CheckBox
    Friend WithEvents v_f7 As CheckBox
    Friend WithEvents v_f2 As CheckBox
    Friend WithEvents Label5 As Label
    Friend WithEvents chk8 As CheckBox
    Friend WithEvents tax_view_a As CheckBox
    Friend WithEvents tax_view As CheckBox
    Friend WithEvents v_f3 As CheckBox
    Friend WithEvents Button3 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents p_v As CheckBox
    Friend WithEvents Label28 As Label
    Friend WithEvents invoice_printer As ComboBox
    Friend WithEvents Label27 As Label
    Friend WithEvents print_count As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents par_printer As ComboBox
    Friend WithEvents nombers As ComboBox
    Friend WithEvents else_printer As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents invoice_printer_2 As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents uu As Label
    Friend WithEvents defult_form As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents inv_s_kind As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents am_raseed As CheckBox
    Friend WithEvents end_prog As CheckBox
    Friend WithEvents Button5 As Button
    Friend WithEvents cash As CheckBox
    Friend WithEvents Button2 As Button
    Friend WithEvents h_aten As CheckBox
    Friend WithEvents cost_view As CheckBox
    Friend WithEvents reph_view As CheckBox
    Friend WithEvents v_image As CheckBox
    Friend WithEvents uv_color As CheckBox
    Friend WithEvents uv_ed01 As CheckBox
    Friend WithEvents uv_ed02 As CheckBox
    Friend WithEvents Button6 As Button
    Friend WithEvents view_t As CheckBox
    Friend WithEvents ImageList2 As ImageList
    Friend WithEvents view_shad As CheckBox
End Class
