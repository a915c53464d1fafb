<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class userscontrol
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userscontrol))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.a3 = New System.Windows.Forms.TextBox()
        Me.a01 = New System.Windows.Forms.CheckBox()
        Me.stop1 = New System.Windows.Forms.CheckBox()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.U_username = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.U_pasward = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.u_mobile = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.u_email = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Lis02 = New System.Windows.Forms.TextBox()
        Me.Lis01 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ListBranch = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LisBox = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Lis04 = New System.Windows.Forms.TextBox()
        Me.yr_List = New System.Windows.Forms.ListBox()
        Me.yyr = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.a09 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.a08 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.a04 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.a03 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.eshtrak = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.c05 = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.c04 = New System.Windows.Forms.CheckBox()
        Me.c03 = New System.Windows.Forms.CheckBox()
        Me.c01 = New System.Windows.Forms.CheckBox()
        Me.c02 = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.d51 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.d41 = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.d33 = New System.Windows.Forms.CheckBox()
        Me.d32 = New System.Windows.Forms.CheckBox()
        Me.d31 = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.d23 = New System.Windows.Forms.CheckBox()
        Me.d22 = New System.Windows.Forms.CheckBox()
        Me.d21 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.d13 = New System.Windows.Forms.CheckBox()
        Me.d12 = New System.Windows.Forms.CheckBox()
        Me.d11 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.d01 = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.rep04 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.rep03 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.f31 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.f21 = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.f11 = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.f01 = New System.Windows.Forms.CheckBox()
        Me.u_level = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.default_box = New System.Windows.Forms.ComboBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.view_user2 = New System.Windows.Forms.CheckBox()
        Me.h_aten = New System.Windows.Forms.CheckBox()
        Me.User_ID = New System.Windows.Forms.TextBox()
        Me.Branche_Defult = New System.Windows.Forms.ComboBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Defult_BoxID = New System.Windows.Forms.TextBox()
        Me.Defult_BranchID = New System.Windows.Forms.TextBox()
        Me.cost_view = New System.Windows.Forms.CheckBox()
        Me.reph_view = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1206, 51)
        Me.Panel1.TabIndex = 19
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(12, 9)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(133, 32)
        Me.hala2.TabIndex = 172
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 21.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(942, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(259, 61)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "صلاحيات المستخدمين"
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
        '
        'a3
        '
        Me.a3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a3.Location = New System.Drawing.Point(1129, 57)
        Me.a3.Name = "a3"
        Me.a3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a3.Size = New System.Drawing.Size(58, 24)
        Me.a3.TabIndex = 87
        Me.a3.Visible = False
        '
        'a01
        '
        Me.a01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a01.AutoSize = True
        Me.a01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a01.Location = New System.Drawing.Point(637, 19)
        Me.a01.Name = "a01"
        Me.a01.Size = New System.Drawing.Size(63, 21)
        Me.a01.TabIndex = 3
        Me.a01.Text = "تمكين"
        Me.a01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.a01.UseVisualStyleBackColor = True
        '
        'stop1
        '
        Me.stop1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stop1.AutoSize = True
        Me.stop1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stop1.Location = New System.Drawing.Point(1051, 446)
        Me.stop1.Name = "stop1"
        Me.stop1.Size = New System.Drawing.Size(123, 21)
        Me.stop1.TabIndex = 1
        Me.stop1.Text = "إيقاف المستخدم"
        Me.stop1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stop1.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(20, 83)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(206, 17)
        Me.Label21.TabIndex = 89
        Me.Label21.Text = "اسم المستخدم"
        '
        'U_username
        '
        Me.U_username.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.U_username.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.U_username.Location = New System.Drawing.Point(20, 103)
        Me.U_username.Name = "U_username"
        Me.U_username.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.U_username.Size = New System.Drawing.Size(206, 24)
        Me.U_username.TabIndex = 0
        Me.U_username.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(20, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 17)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "كلمة المرور"
        '
        'U_pasward
        '
        Me.U_pasward.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.U_pasward.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.U_pasward.Location = New System.Drawing.Point(20, 149)
        Me.U_pasward.Name = "U_pasward"
        Me.U_pasward.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.U_pasward.Size = New System.Drawing.Size(206, 24)
        Me.U_pasward.TabIndex = 1
        Me.U_pasward.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.oto.Location = New System.Drawing.Point(1065, 57)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(58, 24)
        Me.oto.TabIndex = 92
        Me.oto.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 2
        Me.Button2.ImageList = Me.ImageList3
        Me.Button2.Location = New System.Drawing.Point(942, 493)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 40)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "حفظ"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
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
        Me.ImageList3.Images.SetKeyName(10, "DrillDown_32x32.png")
        Me.ImageList3.Images.SetKeyName(11, "DrillDownOnSeries_Chart_32x32.png")
        Me.ImageList3.Images.SetKeyName(12, "Next_32x32.png")
        Me.ImageList3.Images.SetKeyName(13, "Properties_32x32.png")
        Me.ImageList3.Images.SetKeyName(14, "Refresh_32x32.png")
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 21
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(1061, 493)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 40)
        Me.Button1.TabIndex = 94
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(948, 57)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(43, 24)
        Me.hala.TabIndex = 173
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(20, 269)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(206, 17)
        Me.Label3.TabIndex = 231
        Me.Label3.Text = "جوال"
        '
        'u_mobile
        '
        Me.u_mobile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.u_mobile.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.u_mobile.Location = New System.Drawing.Point(20, 289)
        Me.u_mobile.Name = "u_mobile"
        Me.u_mobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.u_mobile.Size = New System.Drawing.Size(206, 24)
        Me.u_mobile.TabIndex = 4
        Me.u_mobile.Tag = ""
        Me.u_mobile.Text = "966"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(20, 223)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(206, 17)
        Me.Label4.TabIndex = 229
        Me.Label4.Text = "بريد إلكتروني"
        '
        'u_email
        '
        Me.u_email.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.u_email.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.u_email.Location = New System.Drawing.Point(20, 243)
        Me.u_email.Name = "u_email"
        Me.u_email.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.u_email.Size = New System.Drawing.Size(206, 24)
        Me.u_email.TabIndex = 3
        Me.u_email.Text = "@"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.ItemSize = New System.Drawing.Size(134, 30)
        Me.TabControl1.Location = New System.Drawing.Point(273, 115)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(901, 314)
        Me.TabControl1.TabIndex = 233
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Lis02)
        Me.TabPage9.Controls.Add(Me.Lis01)
        Me.TabPage9.Controls.Add(Me.Button7)
        Me.TabPage9.Controls.Add(Me.Button6)
        Me.TabPage9.Controls.Add(Me.Button4)
        Me.TabPage9.Controls.Add(Me.Button3)
        Me.TabPage9.Controls.Add(Me.ListBranch)
        Me.TabPage9.Controls.Add(Me.LisBox)
        Me.TabPage9.Location = New System.Drawing.Point(4, 34)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(893, 276)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = "صلاحية العمل"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Lis02
        '
        Me.Lis02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lis02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lis02.Location = New System.Drawing.Point(205, 15)
        Me.Lis02.Name = "Lis02"
        Me.Lis02.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lis02.Size = New System.Drawing.Size(40, 24)
        Me.Lis02.TabIndex = 269
        Me.Lis02.Visible = False
        '
        'Lis01
        '
        Me.Lis01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lis01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lis01.Location = New System.Drawing.Point(653, 21)
        Me.Lis01.Name = "Lis01"
        Me.Lis01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lis01.Size = New System.Drawing.Size(40, 24)
        Me.Lis01.TabIndex = 268
        Me.Lis01.Visible = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.ImageIndex = 3
        Me.Button7.ImageList = Me.ImageList3
        Me.Button7.Location = New System.Drawing.Point(124, 5)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 40)
        Me.Button7.TabIndex = 266
        Me.Button7.Text = "حذف"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 3
        Me.Button6.ImageList = Me.ImageList3
        Me.Button6.Location = New System.Drawing.Point(572, 10)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 40)
        Me.Button6.TabIndex = 265
        Me.Button6.Text = "حذف"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 12
        Me.Button4.ImageList = Me.ImageList3
        Me.Button4.Location = New System.Drawing.Point(431, 10)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(135, 40)
        Me.Button4.TabIndex = 263
        Me.Button4.Text = "إضافة صندوق"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 12
        Me.Button3.ImageList = Me.ImageList3
        Me.Button3.Location = New System.Drawing.Point(744, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 40)
        Me.Button3.TabIndex = 262
        Me.Button3.Text = "إضافة فرع"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ListBranch
        '
        Me.ListBranch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBranch.BackColor = System.Drawing.SystemColors.Window
        Me.ListBranch.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader4})
        Me.ListBranch.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ListBranch.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListBranch.FullRowSelect = True
        Me.ListBranch.GridLines = True
        Me.ListBranch.HideSelection = False
        Me.ListBranch.Location = New System.Drawing.Point(572, 51)
        Me.ListBranch.MultiSelect = False
        Me.ListBranch.Name = "ListBranch"
        Me.ListBranch.RightToLeftLayout = True
        Me.ListBranch.Size = New System.Drawing.Size(307, 209)
        Me.ListBranch.TabIndex = 261
        Me.ListBranch.UseCompatibleStateImageBehavior = False
        Me.ListBranch.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 0
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "اسم الفرع"
        Me.ColumnHeader4.Width = 285
        '
        'LisBox
        '
        Me.LisBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LisBox.BackColor = System.Drawing.SystemColors.Window
        Me.LisBox.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1})
        Me.LisBox.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LisBox.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LisBox.FullRowSelect = True
        Me.LisBox.GridLines = True
        Me.LisBox.HideSelection = False
        Me.LisBox.Location = New System.Drawing.Point(124, 51)
        Me.LisBox.MultiSelect = False
        Me.LisBox.Name = "LisBox"
        Me.LisBox.RightToLeftLayout = True
        Me.LisBox.Size = New System.Drawing.Size(442, 209)
        Me.LisBox.TabIndex = 5
        Me.LisBox.UseCompatibleStateImageBehavior = False
        Me.LisBox.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "اسم الخزينة / الصندوق"
        Me.ColumnHeader1.Width = 423
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Lis04)
        Me.TabPage1.Controls.Add(Me.yr_List)
        Me.TabPage1.Controls.Add(Me.yyr)
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.Button13)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.a09)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.a08)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.a04)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.a03)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.a01)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TabPage1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(893, 276)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "إعدادات البرنامج الأساسية"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Lis04
        '
        Me.Lis04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lis04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lis04.Location = New System.Drawing.Point(326, 64)
        Me.Lis04.Name = "Lis04"
        Me.Lis04.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lis04.Size = New System.Drawing.Size(40, 24)
        Me.Lis04.TabIndex = 271
        Me.Lis04.Visible = False
        '
        'yr_List
        '
        Me.yr_List.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.yr_List.FormattingEnabled = True
        Me.yr_List.ItemHeight = 21
        Me.yr_List.Location = New System.Drawing.Point(464, 96)
        Me.yr_List.Name = "yr_List"
        Me.yr_List.Size = New System.Drawing.Size(148, 151)
        Me.yr_List.TabIndex = 235
        '
        'yyr
        '
        Me.yyr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.yyr.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.yyr.Location = New System.Drawing.Point(372, 137)
        Me.yyr.Name = "yyr"
        Me.yyr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yyr.Size = New System.Drawing.Size(83, 22)
        Me.yyr.TabIndex = 233
        Me.yyr.Text = "0"
        Me.yyr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.ImageIndex = 1
        Me.Button11.ImageList = Me.ImageList3
        Me.Button11.Location = New System.Drawing.Point(372, 95)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(83, 34)
        Me.Button11.TabIndex = 231
        Me.Button11.Text = "إضافة"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.ImageIndex = 3
        Me.Button13.ImageList = Me.ImageList3
        Me.Button13.Location = New System.Drawing.Point(372, 211)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(83, 34)
        Me.Button13.TabIndex = 232
        Me.Button13.Text = "حذف"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label26.ForeColor = System.Drawing.Color.DarkRed
        Me.Label26.Location = New System.Drawing.Point(328, 161)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(83, 44)
        Me.Label26.TabIndex = 234
        Me.Label26.Text = "اكتب في الحقل ثم إضافة"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label20.Location = New System.Drawing.Point(372, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(240, 27)
        Me.Label20.TabIndex = 128
        Me.Label20.Text = "السنوات المسموح العمل فيها"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label37.Location = New System.Drawing.Point(722, 137)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(155, 27)
        Me.Label37.TabIndex = 127
        Me.Label37.Text = "المستخدمين والصلاحيات"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'a09
        '
        Me.a09.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a09.AutoSize = True
        Me.a09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a09.Location = New System.Drawing.Point(637, 143)
        Me.a09.Name = "a09"
        Me.a09.Size = New System.Drawing.Size(63, 21)
        Me.a09.TabIndex = 126
        Me.a09.Text = "تمكين"
        Me.a09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.a09.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(722, 106)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(155, 27)
        Me.Label13.TabIndex = 125
        Me.Label13.Text = "أدوات إدارية"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'a08
        '
        Me.a08.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a08.AutoSize = True
        Me.a08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a08.Location = New System.Drawing.Point(637, 112)
        Me.a08.Name = "a08"
        Me.a08.Size = New System.Drawing.Size(63, 21)
        Me.a08.TabIndex = 122
        Me.a08.Text = "تمكين"
        Me.a08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.a08.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(722, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 27)
        Me.Label9.TabIndex = 105
        Me.Label9.Text = "تكويد المخازن والفروع"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'a04
        '
        Me.a04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a04.AutoSize = True
        Me.a04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a04.Location = New System.Drawing.Point(637, 81)
        Me.a04.Name = "a04"
        Me.a04.Size = New System.Drawing.Size(63, 21)
        Me.a04.TabIndex = 101
        Me.a04.Text = "تمكين"
        Me.a04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.a04.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(722, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 27)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "تكويد الخزائن والبنوك"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'a03
        '
        Me.a03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a03.AutoSize = True
        Me.a03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a03.Location = New System.Drawing.Point(637, 50)
        Me.a03.Name = "a03"
        Me.a03.Size = New System.Drawing.Size(63, 21)
        Me.a03.TabIndex = 96
        Me.a03.Text = "تمكين"
        Me.a03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.a03.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(722, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 27)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "إعدادات البرنامج الأساسية"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label46)
        Me.TabPage8.Controls.Add(Me.eshtrak)
        Me.TabPage8.Controls.Add(Me.Label48)
        Me.TabPage8.Controls.Add(Me.c05)
        Me.TabPage8.Controls.Add(Me.Label49)
        Me.TabPage8.Controls.Add(Me.c04)
        Me.TabPage8.Controls.Add(Me.c03)
        Me.TabPage8.Controls.Add(Me.c01)
        Me.TabPage8.Controls.Add(Me.c02)
        Me.TabPage8.Location = New System.Drawing.Point(4, 34)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(893, 276)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "العملاء والموردون"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label46.Location = New System.Drawing.Point(718, 92)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(155, 27)
        Me.Label46.TabIndex = 109
        Me.Label46.Text = "الاشتراكات بتاريخ"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'eshtrak
        '
        Me.eshtrak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eshtrak.AutoSize = True
        Me.eshtrak.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.eshtrak.Location = New System.Drawing.Point(615, 98)
        Me.eshtrak.Name = "eshtrak"
        Me.eshtrak.Size = New System.Drawing.Size(81, 21)
        Me.eshtrak.TabIndex = 108
        Me.eshtrak.Text = "استعراض"
        Me.eshtrak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.eshtrak.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label48.Location = New System.Drawing.Point(718, 58)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(155, 27)
        Me.Label48.TabIndex = 107
        Me.Label48.Text = "تقرير كشف الحساب"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'c05
        '
        Me.c05.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c05.AutoSize = True
        Me.c05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.c05.Location = New System.Drawing.Point(615, 64)
        Me.c05.Name = "c05"
        Me.c05.Size = New System.Drawing.Size(81, 21)
        Me.c05.TabIndex = 106
        Me.c05.Text = "استعراض"
        Me.c05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c05.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label49.Location = New System.Drawing.Point(718, 25)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(155, 27)
        Me.Label49.TabIndex = 105
        Me.Label49.Text = "عملاء-موردون-مناديب بيع"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'c04
        '
        Me.c04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c04.AutoSize = True
        Me.c04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.c04.Location = New System.Drawing.Point(386, 31)
        Me.c04.Name = "c04"
        Me.c04.Size = New System.Drawing.Size(56, 21)
        Me.c04.TabIndex = 104
        Me.c04.Text = "حذف"
        Me.c04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c04.UseVisualStyleBackColor = True
        '
        'c03
        '
        Me.c03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c03.AutoSize = True
        Me.c03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.c03.Location = New System.Drawing.Point(460, 31)
        Me.c03.Name = "c03"
        Me.c03.Size = New System.Drawing.Size(60, 21)
        Me.c03.TabIndex = 103
        Me.c03.Text = "تعديل"
        Me.c03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c03.UseVisualStyleBackColor = True
        '
        'c01
        '
        Me.c01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c01.AutoSize = True
        Me.c01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.c01.Location = New System.Drawing.Point(615, 31)
        Me.c01.Name = "c01"
        Me.c01.Size = New System.Drawing.Size(81, 21)
        Me.c01.TabIndex = 101
        Me.c01.Text = "استعراض"
        Me.c01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c01.UseVisualStyleBackColor = True
        '
        'c02
        '
        Me.c02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c02.AutoSize = True
        Me.c02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.c02.Location = New System.Drawing.Point(538, 31)
        Me.c02.Name = "c02"
        Me.c02.Size = New System.Drawing.Size(59, 21)
        Me.c02.TabIndex = 102
        Me.c02.Text = "إضافة"
        Me.c02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.c02.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label19)
        Me.TabPage6.Controls.Add(Me.d51)
        Me.TabPage6.Controls.Add(Me.Label30)
        Me.TabPage6.Controls.Add(Me.d41)
        Me.TabPage6.Controls.Add(Me.Label33)
        Me.TabPage6.Controls.Add(Me.d33)
        Me.TabPage6.Controls.Add(Me.d32)
        Me.TabPage6.Controls.Add(Me.d31)
        Me.TabPage6.Controls.Add(Me.Label34)
        Me.TabPage6.Controls.Add(Me.d23)
        Me.TabPage6.Controls.Add(Me.d22)
        Me.TabPage6.Controls.Add(Me.d21)
        Me.TabPage6.Controls.Add(Me.Label35)
        Me.TabPage6.Controls.Add(Me.d13)
        Me.TabPage6.Controls.Add(Me.d12)
        Me.TabPage6.Controls.Add(Me.d11)
        Me.TabPage6.Controls.Add(Me.Label36)
        Me.TabPage6.Controls.Add(Me.d01)
        Me.TabPage6.Location = New System.Drawing.Point(4, 34)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(893, 276)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "الخزينة والصناديق"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label19.Location = New System.Drawing.Point(672, 174)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(155, 27)
        Me.Label19.TabIndex = 155
        Me.Label19.Text = "تحليل المقبوضات"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'd51
        '
        Me.d51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d51.AutoSize = True
        Me.d51.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d51.Location = New System.Drawing.Point(569, 180)
        Me.d51.Name = "d51"
        Me.d51.Size = New System.Drawing.Size(81, 21)
        Me.d51.TabIndex = 151
        Me.d51.Text = "استعراض"
        Me.d51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d51.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label30.Location = New System.Drawing.Point(672, 144)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(155, 27)
        Me.Label30.TabIndex = 150
        Me.Label30.Text = "تحليل المصروفات"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'd41
        '
        Me.d41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d41.AutoSize = True
        Me.d41.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d41.Location = New System.Drawing.Point(569, 150)
        Me.d41.Name = "d41"
        Me.d41.Size = New System.Drawing.Size(81, 21)
        Me.d41.TabIndex = 146
        Me.d41.Text = "استعراض"
        Me.d41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d41.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label33.Location = New System.Drawing.Point(672, 114)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(155, 27)
        Me.Label33.TabIndex = 145
        Me.Label33.Text = "التحويل بين الصناديق"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'd33
        '
        Me.d33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d33.AutoSize = True
        Me.d33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d33.Location = New System.Drawing.Point(439, 120)
        Me.d33.Name = "d33"
        Me.d33.Size = New System.Drawing.Size(56, 21)
        Me.d33.TabIndex = 144
        Me.d33.Text = "حذف"
        Me.d33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d33.UseVisualStyleBackColor = True
        '
        'd32
        '
        Me.d32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d32.AutoSize = True
        Me.d32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d32.Location = New System.Drawing.Point(513, 120)
        Me.d32.Name = "d32"
        Me.d32.Size = New System.Drawing.Size(60, 21)
        Me.d32.TabIndex = 143
        Me.d32.Text = "تعديل"
        Me.d32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d32.UseVisualStyleBackColor = True
        '
        'd31
        '
        Me.d31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d31.AutoSize = True
        Me.d31.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d31.Location = New System.Drawing.Point(591, 120)
        Me.d31.Name = "d31"
        Me.d31.Size = New System.Drawing.Size(59, 21)
        Me.d31.TabIndex = 142
        Me.d31.Text = "إضافة"
        Me.d31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d31.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label34.Location = New System.Drawing.Point(672, 84)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(155, 27)
        Me.Label34.TabIndex = 140
        Me.Label34.Text = "سندات الصرف"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'd23
        '
        Me.d23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d23.AutoSize = True
        Me.d23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d23.Location = New System.Drawing.Point(439, 90)
        Me.d23.Name = "d23"
        Me.d23.Size = New System.Drawing.Size(56, 21)
        Me.d23.TabIndex = 139
        Me.d23.Text = "حذف"
        Me.d23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d23.UseVisualStyleBackColor = True
        '
        'd22
        '
        Me.d22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d22.AutoSize = True
        Me.d22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d22.Location = New System.Drawing.Point(513, 90)
        Me.d22.Name = "d22"
        Me.d22.Size = New System.Drawing.Size(60, 21)
        Me.d22.TabIndex = 138
        Me.d22.Text = "تعديل"
        Me.d22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d22.UseVisualStyleBackColor = True
        '
        'd21
        '
        Me.d21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d21.AutoSize = True
        Me.d21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d21.Location = New System.Drawing.Point(591, 90)
        Me.d21.Name = "d21"
        Me.d21.Size = New System.Drawing.Size(59, 21)
        Me.d21.TabIndex = 137
        Me.d21.Text = "إضافة"
        Me.d21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d21.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label35.Location = New System.Drawing.Point(672, 54)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(155, 27)
        Me.Label35.TabIndex = 135
        Me.Label35.Text = "سندات القبض"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'd13
        '
        Me.d13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d13.AutoSize = True
        Me.d13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d13.Location = New System.Drawing.Point(439, 60)
        Me.d13.Name = "d13"
        Me.d13.Size = New System.Drawing.Size(56, 21)
        Me.d13.TabIndex = 134
        Me.d13.Text = "حذف"
        Me.d13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d13.UseVisualStyleBackColor = True
        '
        'd12
        '
        Me.d12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d12.AutoSize = True
        Me.d12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d12.Location = New System.Drawing.Point(513, 60)
        Me.d12.Name = "d12"
        Me.d12.Size = New System.Drawing.Size(60, 21)
        Me.d12.TabIndex = 133
        Me.d12.Text = "تعديل"
        Me.d12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d12.UseVisualStyleBackColor = True
        '
        'd11
        '
        Me.d11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d11.AutoSize = True
        Me.d11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d11.Location = New System.Drawing.Point(591, 60)
        Me.d11.Name = "d11"
        Me.d11.Size = New System.Drawing.Size(59, 21)
        Me.d11.TabIndex = 132
        Me.d11.Text = "إضافة"
        Me.d11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d11.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label36.Location = New System.Drawing.Point(672, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(155, 27)
        Me.Label36.TabIndex = 130
        Me.Label36.Text = "حركة الخزينة"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'd01
        '
        Me.d01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.d01.AutoSize = True
        Me.d01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.d01.Location = New System.Drawing.Point(569, 30)
        Me.d01.Name = "d01"
        Me.d01.Size = New System.Drawing.Size(81, 21)
        Me.d01.TabIndex = 126
        Me.d01.Text = "استعراض"
        Me.d01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.d01.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.rep04)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Controls.Add(Me.rep03)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.f31)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.f21)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.f11)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.f01)
        Me.TabPage5.Location = New System.Drawing.Point(4, 34)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(893, 276)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "التقارير الإضافية"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label28.Location = New System.Drawing.Point(675, 188)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(155, 27)
        Me.Label28.TabIndex = 183
        Me.Label28.Text = "كشف مديونيات الموردين"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rep04
        '
        Me.rep04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rep04.AutoSize = True
        Me.rep04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rep04.Location = New System.Drawing.Point(572, 194)
        Me.rep04.Name = "rep04"
        Me.rep04.Size = New System.Drawing.Size(81, 21)
        Me.rep04.TabIndex = 182
        Me.rep04.Text = "استعراض"
        Me.rep04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rep04.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label27.Location = New System.Drawing.Point(675, 158)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(155, 27)
        Me.Label27.TabIndex = 181
        Me.Label27.Text = "كشف مديونيات العملاء"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rep03
        '
        Me.rep03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rep03.AutoSize = True
        Me.rep03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rep03.Location = New System.Drawing.Point(572, 164)
        Me.rep03.Name = "rep03"
        Me.rep03.Size = New System.Drawing.Size(81, 21)
        Me.rep03.TabIndex = 180
        Me.rep03.Text = "استعراض"
        Me.rep03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rep03.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label18.Location = New System.Drawing.Point(675, 126)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(155, 27)
        Me.Label18.TabIndex = 179
        Me.Label18.Text = "تحليل الضريبة"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'f31
        '
        Me.f31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f31.AutoSize = True
        Me.f31.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.f31.Location = New System.Drawing.Point(572, 132)
        Me.f31.Name = "f31"
        Me.f31.Size = New System.Drawing.Size(81, 21)
        Me.f31.TabIndex = 178
        Me.f31.Text = "استعراض"
        Me.f31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f31.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label40.Location = New System.Drawing.Point(675, 95)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(155, 27)
        Me.Label40.TabIndex = 177
        Me.Label40.Text = "تحليل المشتريات"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'f21
        '
        Me.f21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f21.AutoSize = True
        Me.f21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.f21.Location = New System.Drawing.Point(572, 101)
        Me.f21.Name = "f21"
        Me.f21.Size = New System.Drawing.Size(81, 21)
        Me.f21.TabIndex = 176
        Me.f21.Text = "استعراض"
        Me.f21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f21.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label31.Location = New System.Drawing.Point(675, 65)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(155, 27)
        Me.Label31.TabIndex = 175
        Me.Label31.Text = "تحليل المبيعات"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'f11
        '
        Me.f11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f11.AutoSize = True
        Me.f11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.f11.Location = New System.Drawing.Point(572, 71)
        Me.f11.Name = "f11"
        Me.f11.Size = New System.Drawing.Size(81, 21)
        Me.f11.TabIndex = 171
        Me.f11.Text = "استعراض"
        Me.f11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f11.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label32.Location = New System.Drawing.Point(675, 35)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(155, 27)
        Me.Label32.TabIndex = 170
        Me.Label32.Text = "الحركة اليومية"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'f01
        '
        Me.f01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f01.AutoSize = True
        Me.f01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.f01.Location = New System.Drawing.Point(572, 41)
        Me.f01.Name = "f01"
        Me.f01.Size = New System.Drawing.Size(81, 21)
        Me.f01.TabIndex = 166
        Me.f01.Text = "استعراض"
        Me.f01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f01.UseVisualStyleBackColor = True
        '
        'u_level
        '
        Me.u_level.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.u_level.BackColor = System.Drawing.SystemColors.Control
        Me.u_level.DisplayMember = "بدون"
        Me.u_level.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.u_level.FormattingEnabled = True
        Me.u_level.ItemHeight = 16
        Me.u_level.Items.AddRange(New Object() {"مستخدم", "مسؤول"})
        Me.u_level.Location = New System.Drawing.Point(20, 197)
        Me.u_level.Name = "u_level"
        Me.u_level.Size = New System.Drawing.Size(206, 24)
        Me.u_level.TabIndex = 2
        Me.u_level.TabStop = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label17.Location = New System.Drawing.Point(20, 177)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(116, 17)
        Me.Label17.TabIndex = 235
        Me.Label17.Text = "المستودى الإدارية"
        '
        'default_box
        '
        Me.default_box.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.default_box.BackColor = System.Drawing.SystemColors.Control
        Me.default_box.DisplayMember = "بدون"
        Me.default_box.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.default_box.FormattingEnabled = True
        Me.default_box.ItemHeight = 14
        Me.default_box.Location = New System.Drawing.Point(20, 405)
        Me.default_box.Name = "default_box"
        Me.default_box.Size = New System.Drawing.Size(206, 22)
        Me.default_box.TabIndex = 6
        Me.default_box.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(20, 388)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(93, 14)
        Me.LabelControl2.TabIndex = 237
        Me.LabelControl2.Text = "الصندوق الافتراضي"
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.Enabled = False
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.ImageIndex = 13
        Me.Button17.ImageList = Me.ImageList3
        Me.Button17.Location = New System.Drawing.Point(20, 495)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(206, 39)
        Me.Button17.TabIndex = 240
        Me.Button17.Text = "صلاحيات أخرى للفواتير"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        Me.Button17.Visible = False
        '
        'view_user2
        '
        Me.view_user2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.view_user2.AutoSize = True
        Me.view_user2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.view_user2.Location = New System.Drawing.Point(273, 484)
        Me.view_user2.Name = "view_user2"
        Me.view_user2.Size = New System.Drawing.Size(281, 21)
        Me.view_user2.TabIndex = 242
        Me.view_user2.Text = "السماح بتغيير الإعدادات الإضافية للمستخدم"
        Me.view_user2.UseVisualStyleBackColor = True
        Me.view_user2.Visible = False
        '
        'h_aten
        '
        Me.h_aten.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.h_aten.AutoSize = True
        Me.h_aten.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.h_aten.Location = New System.Drawing.Point(273, 508)
        Me.h_aten.Name = "h_aten"
        Me.h_aten.Size = New System.Drawing.Size(417, 21)
        Me.h_aten.TabIndex = 243
        Me.h_aten.Text = "إظهار إشعارات التنبيه ( القيود ، اصناف تحت التصريف ، الإنتاج الفوري )"
        Me.h_aten.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.h_aten.UseVisualStyleBackColor = True
        Me.h_aten.Visible = False
        '
        'User_ID
        '
        Me.User_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.User_ID.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.User_ID.Location = New System.Drawing.Point(174, 109)
        Me.User_ID.Name = "User_ID"
        Me.User_ID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.User_ID.Size = New System.Drawing.Size(25, 16)
        Me.User_ID.TabIndex = 244
        Me.User_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Branche_Defult
        '
        Me.Branche_Defult.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Branche_Defult.BackColor = System.Drawing.SystemColors.Control
        Me.Branche_Defult.DisplayMember = "بدون"
        Me.Branche_Defult.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_Defult.FormattingEnabled = True
        Me.Branche_Defult.ItemHeight = 14
        Me.Branche_Defult.Location = New System.Drawing.Point(20, 364)
        Me.Branche_Defult.Name = "Branche_Defult"
        Me.Branche_Defult.Size = New System.Drawing.Size(206, 22)
        Me.Branche_Defult.TabIndex = 5
        Me.Branche_Defult.TabStop = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(20, 347)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 14)
        Me.LabelControl3.TabIndex = 245
        Me.LabelControl3.Text = "الفرع الافتراضي"
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageIndex = 14
        Me.Button9.ImageList = Me.ImageList3
        Me.Button9.Location = New System.Drawing.Point(187, 328)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(39, 33)
        Me.Button9.TabIndex = 266
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Defult_BoxID
        '
        Me.Defult_BoxID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Defult_BoxID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Defult_BoxID.Location = New System.Drawing.Point(228, 405)
        Me.Defult_BoxID.Name = "Defult_BoxID"
        Me.Defult_BoxID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Defult_BoxID.Size = New System.Drawing.Size(18, 22)
        Me.Defult_BoxID.TabIndex = 267
        Me.Defult_BoxID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Defult_BranchID
        '
        Me.Defult_BranchID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Defult_BranchID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Defult_BranchID.Location = New System.Drawing.Point(228, 364)
        Me.Defult_BranchID.Name = "Defult_BranchID"
        Me.Defult_BranchID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Defult_BranchID.Size = New System.Drawing.Size(18, 22)
        Me.Defult_BranchID.TabIndex = 269
        Me.Defult_BranchID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cost_view
        '
        Me.cost_view.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cost_view.AutoSize = True
        Me.cost_view.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cost_view.Location = New System.Drawing.Point(273, 458)
        Me.cost_view.Name = "cost_view"
        Me.cost_view.Size = New System.Drawing.Size(134, 21)
        Me.cost_view.TabIndex = 241
        Me.cost_view.Text = "إظهار حقول التكلفة"
        Me.cost_view.UseVisualStyleBackColor = True
        Me.cost_view.Visible = False
        '
        'reph_view
        '
        Me.reph_view.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.reph_view.AutoSize = True
        Me.reph_view.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.reph_view.Location = New System.Drawing.Point(273, 432)
        Me.reph_view.Name = "reph_view"
        Me.reph_view.Size = New System.Drawing.Size(122, 21)
        Me.reph_view.TabIndex = 239
        Me.reph_view.Text = "إظهار حقول الربح"
        Me.reph_view.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.reph_view.UseVisualStyleBackColor = True
        Me.reph_view.Visible = False
        '
        'userscontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1206, 547)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.h_aten)
        Me.Controls.Add(Me.view_user2)
        Me.Controls.Add(Me.cost_view)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.reph_view)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.u_level)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.u_mobile)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.u_email)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.U_pasward)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.U_username)
        Me.Controls.Add(Me.a3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.stop1)
        Me.Controls.Add(Me.User_ID)
        Me.Controls.Add(Me.Defult_BranchID)
        Me.Controls.Add(Me.Defult_BoxID)
        Me.Controls.Add(Me.Branche_Defult)
        Me.Controls.Add(Me.default_box)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "userscontrol"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "صلاحيات المستخدمين"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents a01 As CheckBox
    Friend WithEvents stop1 As CheckBox
    Friend WithEvents a3 As TextBox
    Friend WithEvents ofd As OpenFileDialog
    Friend WithEvents Label21 As Label
    Friend WithEvents U_username As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents U_pasward As TextBox
    Friend WithEvents oto As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents hala2 As Label
    Friend WithEvents hala As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents u_mobile As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents u_email As TextBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Label5 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents a03 As CheckBox
    Friend WithEvents Label13 As Label
    Friend WithEvents a08 As CheckBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Label31 As Label
    Friend WithEvents f11 As CheckBox
    Friend WithEvents Label32 As Label
    Friend WithEvents f01 As CheckBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Label19 As Label
    Friend WithEvents d51 As CheckBox
    Friend WithEvents Label30 As Label
    Friend WithEvents d41 As CheckBox
    Friend WithEvents Label33 As Label
    Friend WithEvents d33 As CheckBox
    Friend WithEvents d32 As CheckBox
    Friend WithEvents d31 As CheckBox
    Friend WithEvents Label34 As Label
    Friend WithEvents d23 As CheckBox
    Friend WithEvents d22 As CheckBox
    Friend WithEvents d21 As CheckBox
    Friend WithEvents Label35 As Label
    Friend WithEvents d13 As CheckBox
    Friend WithEvents d12 As CheckBox
    Friend WithEvents d11 As CheckBox
    Friend WithEvents Label36 As Label
    Friend WithEvents d01 As CheckBox
    Friend WithEvents u_level As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents a09 As CheckBox
    Friend WithEvents Label40 As Label
    Friend WithEvents f21 As CheckBox
    Friend WithEvents default_box As ComboBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Label48 As Label
    Friend WithEvents c05 As CheckBox
    Friend WithEvents Label49 As Label
    Friend WithEvents c04 As CheckBox
    Friend WithEvents c03 As CheckBox
    Friend WithEvents c01 As CheckBox
    Friend WithEvents c02 As CheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents f31 As CheckBox
    Friend WithEvents Button17 As Button
    Friend WithEvents view_user2 As CheckBox
    Friend WithEvents Label20 As Label
    Friend WithEvents yyr As TextBox
    Friend WithEvents Button11 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Label26 As Label
    Friend WithEvents yr_List As ListBox
    Friend WithEvents h_aten As CheckBox
    Friend WithEvents Label28 As Label
    Friend WithEvents rep04 As CheckBox
    Friend WithEvents Label27 As Label
    Friend WithEvents rep03 As CheckBox
    Friend WithEvents User_ID As TextBox
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents LisBox As ListView
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ListBranch As ListView
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents Button3 As Button
    Friend WithEvents ImageList3 As ImageList
    Friend WithEvents Button4 As Button
    Friend WithEvents Branche_Defult As ComboBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Lis02 As TextBox
    Friend WithEvents Lis01 As TextBox
    Friend WithEvents Lis04 As TextBox
    Friend WithEvents Defult_BoxID As TextBox
    Friend WithEvents Defult_BranchID As TextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents eshtrak As CheckBox
    Friend WithEvents cost_view As CheckBox
    Friend WithEvents reph_view As CheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents a04 As CheckBox
End Class
