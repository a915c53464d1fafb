<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Eshtrak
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Eshtrak))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ac_name = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ac_adress = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.fs_memo = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ac_mobil = New System.Windows.Forms.TextBox()
        Me.ac_code = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CustomerID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.fs_code = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sf_k_name = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SubscriptionDateFrom = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SubscriptionDateTo = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.stu = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.betdayes = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.id_ky = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.sf_sale_oto = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(15, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 22)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "اسم العميل"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ac_name
        '
        Me.ac_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_name.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_name.Location = New System.Drawing.Point(136, 139)
        Me.ac_name.Name = "ac_name"
        Me.ac_name.ReadOnly = True
        Me.ac_name.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_name.Size = New System.Drawing.Size(316, 22)
        Me.ac_name.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(539, 36)
        Me.Panel1.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(203, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "معلومات اشتراك وصلاحية"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(15, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(117, 22)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "الهاتف والعنوان"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ac_adress
        '
        Me.ac_adress.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_adress.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_adress.Location = New System.Drawing.Point(136, 220)
        Me.ac_adress.Name = "ac_adress"
        Me.ac_adress.ReadOnly = True
        Me.ac_adress.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_adress.Size = New System.Drawing.Size(316, 22)
        Me.ac_adress.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList4
        Me.Button1.Location = New System.Drawing.Point(410, 502)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 44)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "Shutdown-482.png")
        Me.ImageList4.Images.SetKeyName(1, "icons8-attach-32.png")
        Me.ImageList4.Images.SetKeyName(2, "Cancel_32x32.png")
        Me.ImageList4.Images.SetKeyName(3, "Print_32x32.png")
        Me.ImageList4.Images.SetKeyName(4, "icons8-administrative-tools-64.png")
        Me.ImageList4.Images.SetKeyName(5, "icons8-add-folder-55.png")
        Me.ImageList4.Images.SetKeyName(6, "Properties_32x32.png")
        Me.ImageList4.Images.SetKeyName(7, "CheckBox_32x32.png")
        Me.ImageList4.Images.SetKeyName(8, "Download_32x32.png")
        Me.ImageList4.Images.SetKeyName(9, "Add_32x32.png")
        Me.ImageList4.Images.SetKeyName(10, "Apply_32x32.png")
        Me.ImageList4.Images.SetKeyName(11, "PreviewChart_32x32.png")
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(12, 267)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 24)
        Me.Label11.TabIndex = 87
        Me.Label11.Text = "معلومات الإشتراك"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(15, 460)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 22)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "ملاحظات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fs_memo
        '
        Me.fs_memo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_memo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.fs_memo.Location = New System.Drawing.Point(136, 460)
        Me.fs_memo.Multiline = True
        Me.fs_memo.Name = "fs_memo"
        Me.fs_memo.ReadOnly = True
        Me.fs_memo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_memo.Size = New System.Drawing.Size(381, 22)
        Me.fs_memo.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(15, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 22)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "جوال مراسلة"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ac_mobil
        '
        Me.ac_mobil.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_mobil.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_mobil.Location = New System.Drawing.Point(136, 192)
        Me.ac_mobil.Name = "ac_mobil"
        Me.ac_mobil.ReadOnly = True
        Me.ac_mobil.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_mobil.Size = New System.Drawing.Size(137, 22)
        Me.ac_mobil.TabIndex = 5
        '
        'ac_code
        '
        Me.ac_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_code.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_code.Location = New System.Drawing.Point(136, 111)
        Me.ac_code.Name = "ac_code"
        Me.ac_code.ReadOnly = True
        Me.ac_code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_code.Size = New System.Drawing.Size(137, 22)
        Me.ac_code.TabIndex = 0
        Me.ac_code.TabStop = False
        Me.ac_code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(15, 111)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 22)
        Me.Label12.TabIndex = 96
        Me.Label12.Text = "كود العميل"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(27, 486)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(496, 10)
        Me.GroupBox4.TabIndex = 373
        Me.GroupBox4.TabStop = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(15, 164)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(117, 22)
        Me.Label19.TabIndex = 375
        Me.Label19.Text = "رقم هوية / سجل"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CustomerID
        '
        Me.CustomerID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CustomerID.Location = New System.Drawing.Point(136, 164)
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        Me.CustomerID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CustomerID.Size = New System.Drawing.Size(137, 22)
        Me.CustomerID.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(15, 292)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 22)
        Me.Label4.TabIndex = 377
        Me.Label4.Text = "رقم الفاتورة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fs_code
        '
        Me.fs_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_code.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.fs_code.Location = New System.Drawing.Point(136, 292)
        Me.fs_code.Name = "fs_code"
        Me.fs_code.ReadOnly = True
        Me.fs_code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_code.Size = New System.Drawing.Size(90, 22)
        Me.fs_code.TabIndex = 376
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(15, 320)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 22)
        Me.Label5.TabIndex = 379
        Me.Label5.Text = "نوع الاشترااك"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sf_k_name
        '
        Me.sf_k_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_k_name.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sf_k_name.Location = New System.Drawing.Point(136, 320)
        Me.sf_k_name.Name = "sf_k_name"
        Me.sf_k_name.ReadOnly = True
        Me.sf_k_name.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_k_name.Size = New System.Drawing.Size(316, 22)
        Me.sf_k_name.TabIndex = 378
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(15, 348)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 22)
        Me.Label6.TabIndex = 381
        Me.Label6.Text = "تاريخ البداية"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SubscriptionDateFrom
        '
        Me.SubscriptionDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubscriptionDateFrom.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SubscriptionDateFrom.Location = New System.Drawing.Point(136, 348)
        Me.SubscriptionDateFrom.Name = "SubscriptionDateFrom"
        Me.SubscriptionDateFrom.ReadOnly = True
        Me.SubscriptionDateFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SubscriptionDateFrom.Size = New System.Drawing.Size(90, 22)
        Me.SubscriptionDateFrom.TabIndex = 380
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(15, 376)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(117, 22)
        Me.Label8.TabIndex = 383
        Me.Label8.Text = "تاريخ النهاية"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SubscriptionDateTo
        '
        Me.SubscriptionDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubscriptionDateTo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SubscriptionDateTo.Location = New System.Drawing.Point(136, 376)
        Me.SubscriptionDateTo.Name = "SubscriptionDateTo"
        Me.SubscriptionDateTo.ReadOnly = True
        Me.SubscriptionDateTo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SubscriptionDateTo.Size = New System.Drawing.Size(90, 22)
        Me.SubscriptionDateTo.TabIndex = 382
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(15, 404)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(117, 22)
        Me.Label10.TabIndex = 385
        Me.Label10.Text = "باقي/مضى"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'stu
        '
        Me.stu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stu.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.stu.Location = New System.Drawing.Point(136, 404)
        Me.stu.Name = "stu"
        Me.stu.ReadOnly = True
        Me.stu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.stu.Size = New System.Drawing.Size(90, 22)
        Me.stu.TabIndex = 384
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(15, 432)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 22)
        Me.Label13.TabIndex = 387
        Me.Label13.Text = "عدد الأيام"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'betdayes
        '
        Me.betdayes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.betdayes.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.betdayes.Location = New System.Drawing.Point(136, 432)
        Me.betdayes.Name = "betdayes"
        Me.betdayes.ReadOnly = True
        Me.betdayes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.betdayes.Size = New System.Drawing.Size(90, 22)
        Me.betdayes.TabIndex = 386
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(12, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 24)
        Me.Label14.TabIndex = 388
        Me.Label14.Text = "معلومات العميل"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(111, 64)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(412, 23)
        Me.SeparatorControl1.TabIndex = 389
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(111, 266)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(412, 23)
        Me.SeparatorControl2.TabIndex = 390
        '
        'id_ky
        '
        Me.id_ky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.id_ky.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.id_ky.Location = New System.Drawing.Point(289, 295)
        Me.id_ky.Name = "id_ky"
        Me.id_ky.ReadOnly = True
        Me.id_ky.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.id_ky.Size = New System.Drawing.Size(90, 22)
        Me.id_ky.TabIndex = 391
        Me.id_ky.Visible = False
        '
        'Button2
        '
        Me.Button2.ImageKey = "Send_32x32.png"
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(279, 191)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(51, 23)
        Me.Button2.TabIndex = 392
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Zoom_32x32.png")
        Me.ImageList1.Images.SetKeyName(1, "Send_32x32.png")
        '
        'Button3
        '
        Me.Button3.ImageKey = "Zoom_32x32.png"
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(232, 291)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(51, 23)
        Me.Button3.TabIndex = 393
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 2
        Me.Button4.ImageList = Me.ImageList4
        Me.Button4.Location = New System.Drawing.Point(136, 502)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(137, 44)
        Me.Button4.TabIndex = 394
        Me.Button4.Text = "إيقاف التنبيه"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'sf_sale_oto
        '
        Me.sf_sale_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_sale_oto.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sf_sale_oto.Location = New System.Drawing.Point(385, 295)
        Me.sf_sale_oto.Name = "sf_sale_oto"
        Me.sf_sale_oto.ReadOnly = True
        Me.sf_sale_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_sale_oto.Size = New System.Drawing.Size(79, 22)
        Me.sf_sale_oto.TabIndex = 395
        Me.sf_sale_oto.Visible = False
        '
        'Eshtrak
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(539, 559)
        Me.Controls.Add(Me.sf_sale_oto)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.id_ky)
        Me.Controls.Add(Me.SeparatorControl2)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.betdayes)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.stu)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.SubscriptionDateTo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.SubscriptionDateFrom)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sf_k_name)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.fs_code)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CustomerID)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ac_mobil)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.fs_memo)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ac_code)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ac_adress)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ac_name)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Eshtrak"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "معلومات اشتراك"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ac_name As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ac_adress As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents fs_memo As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ac_mobil As System.Windows.Forms.TextBox
    Friend WithEvents ac_code As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CustomerID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents fs_code As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sf_k_name As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SubscriptionDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SubscriptionDateTo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents stu As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents betdayes As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents id_ky As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents sf_sale_oto As System.Windows.Forms.TextBox
End Class
