<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class brancheProp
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.branch_id = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Branche_copmpany_a = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Branche_copmpany_e = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Branche_eta = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Branche_ete = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Branche_curncy = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Branche_sub_curncy = New System.Windows.Forms.TextBox()
        Me.Branche_tax_ok = New System.Windows.Forms.CheckBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Branche_tax_file = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Branche_tax_valu = New System.Windows.Forms.TextBox()
        Me.Branche_use_server_date = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Branche_v_hed_1 = New System.Windows.Forms.CheckBox()
        Me.Branche_v_hed_2 = New System.Windows.Forms.CheckBox()
        Me.Branche_v_hed_3 = New System.Windows.Forms.CheckBox()
        Me.Branche_rassed = New System.Windows.Forms.CheckBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.DefultMemo = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Branche_ed01 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Branche_ed02 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Branche_BarCodeLenth = New System.Windows.Forms.TextBox()
        Me.Branche_ShamelFroKinds = New System.Windows.Forms.CheckBox()
        Me.Branche_miz_ok = New System.Windows.Forms.CheckBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Branche_miz_tall = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Branche_miz_begn = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Branche_miz_code = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Branche_miz_wzn = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Branche_taz = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.SMS_Geat = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.SMS_UName = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.SMS_Password = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.SMS_Sender = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.SMS_Text_1 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.SMS_Text_2 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.SMS_Text_3 = New System.Windows.Forms.TextBox()
        Me.SMS_Heloo = New System.Windows.Forms.CheckBox()
        Me.SMS_Invoice = New System.Windows.Forms.CheckBox()
        Me.SMS_View = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Branche_CashBoxName = New System.Windows.Forms.ComboBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Branche_CashBoxID = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Branche_visaBoxName = New System.Windows.Forms.ComboBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Branche_visaBoxID = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Branche_doc_path = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.InvoiceToPdfPath = New System.Windows.Forms.TextBox()
        Me.InvoiceToPdfPath_Ok = New System.Windows.Forms.CheckBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.InvoiceToPdfPath_Web = New System.Windows.Forms.TextBox()
        Me.FTPUpLoadTo = New System.Windows.Forms.CheckBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.FTPLike = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.FTPUserName = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.FTPPassword = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(680, 36)
        Me.Panel1.TabIndex = 200
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.hala2)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(415, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(260, 36)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "خصائص الفرع"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(3, 0)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(140, 36)
        Me.hala2.TabIndex = 134
        Me.hala2.Text = "تعديل"
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TabControl1.Location = New System.Drawing.Point(8, 44)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(664, 455)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(656, 428)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "بيانات الفرع"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Controls.Add(Me.Label101)
        Me.TabPage1.Controls.Add(Me.branch_id)
        Me.TabPage1.Controls.Add(Me.Label102)
        Me.TabPage1.Controls.Add(Me.Branche_copmpany_a)
        Me.TabPage1.Controls.Add(Me.Label103)
        Me.TabPage1.Controls.Add(Me.Branche_copmpany_e)
        Me.TabPage1.Controls.Add(Me.Label104)
        Me.TabPage1.Controls.Add(Me.Branche_eta)
        Me.TabPage1.Controls.Add(Me.Label105)
        Me.TabPage1.Controls.Add(Me.Branche_ete)
        Me.TabPage1.Controls.Add(Me.Label106)
        Me.TabPage1.Controls.Add(Me.Branche_curncy)
        Me.TabPage1.Controls.Add(Me.Label107)
        Me.TabPage1.Controls.Add(Me.Branche_sub_curncy)
        Me.TabPage1.Controls.Add(Me.Branche_tax_ok)
        Me.TabPage1.Controls.Add(Me.Label108)
        Me.TabPage1.Controls.Add(Me.Branche_tax_file)
        Me.TabPage1.Controls.Add(Me.Label109)
        Me.TabPage1.Controls.Add(Me.Branche_tax_valu)
        Me.TabPage1.Controls.Add(Me.Branche_use_server_date)
        '
        'Label101
        '
        Me.Label101.AutoSize = False
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label101.Location = New System.Drawing.Point(10, 13)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(175, 16)
        Me.Label101.TabIndex = 301
        Me.Label101.Text = "رقم الفرع"
        '
        'branch_id
        '
        Me.branch_id.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.branch_id.Location = New System.Drawing.Point(190, 10)
        Me.branch_id.Name = "branch_id"
        Me.branch_id.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.branch_id.Size = New System.Drawing.Size(100, 22)
        Me.branch_id.TabIndex = 1
        '
        'Label102
        '
        Me.Label102.AutoSize = False
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label102.Location = New System.Drawing.Point(10, 41)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(175, 16)
        Me.Label102.TabIndex = 302
        Me.Label102.Text = "اسم الفرع (عربي)"
        '
        'Branche_copmpany_a
        '
        Me.Branche_copmpany_a.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_copmpany_a.Location = New System.Drawing.Point(190, 38)
        Me.Branche_copmpany_a.Name = "Branche_copmpany_a"
        Me.Branche_copmpany_a.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_copmpany_a.Size = New System.Drawing.Size(420, 22)
        Me.Branche_copmpany_a.TabIndex = 2
        '
        'Label103
        '
        Me.Label103.AutoSize = False
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label103.Location = New System.Drawing.Point(10, 69)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(175, 16)
        Me.Label103.TabIndex = 303
        Me.Label103.Text = "اسم الفرع (إنجليزي)"
        '
        'Branche_copmpany_e
        '
        Me.Branche_copmpany_e.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_copmpany_e.Location = New System.Drawing.Point(190, 66)
        Me.Branche_copmpany_e.Name = "Branche_copmpany_e"
        Me.Branche_copmpany_e.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_copmpany_e.Size = New System.Drawing.Size(420, 22)
        Me.Branche_copmpany_e.TabIndex = 3
        '
        'Label104
        '
        Me.Label104.AutoSize = False
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label104.Location = New System.Drawing.Point(10, 97)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(175, 16)
        Me.Label104.TabIndex = 304
        Me.Label104.Text = "بيانات الاتصال (عربي)"
        '
        'Branche_eta
        '
        Me.Branche_eta.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_eta.Location = New System.Drawing.Point(190, 94)
        Me.Branche_eta.Multiline = True
        Me.Branche_eta.Name = "Branche_eta"
        Me.Branche_eta.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_eta.Size = New System.Drawing.Size(420, 40)
        Me.Branche_eta.TabIndex = 4
        '
        'Label105
        '
        Me.Label105.AutoSize = False
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label105.Location = New System.Drawing.Point(10, 143)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(175, 16)
        Me.Label105.TabIndex = 305
        Me.Label105.Text = "بيانات الاتصال (إنجليزي)"
        '
        'Branche_ete
        '
        Me.Branche_ete.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_ete.Location = New System.Drawing.Point(190, 140)
        Me.Branche_ete.Multiline = True
        Me.Branche_ete.Name = "Branche_ete"
        Me.Branche_ete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_ete.Size = New System.Drawing.Size(420, 40)
        Me.Branche_ete.TabIndex = 5
        '
        'Label106
        '
        Me.Label106.AutoSize = False
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label106.Location = New System.Drawing.Point(10, 189)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(175, 16)
        Me.Label106.TabIndex = 306
        Me.Label106.Text = "العملة"
        '
        'Branche_curncy
        '
        Me.Branche_curncy.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_curncy.Location = New System.Drawing.Point(190, 186)
        Me.Branche_curncy.Name = "Branche_curncy"
        Me.Branche_curncy.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_curncy.Size = New System.Drawing.Size(160, 22)
        Me.Branche_curncy.TabIndex = 6
        '
        'Label107
        '
        Me.Label107.AutoSize = False
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label107.Location = New System.Drawing.Point(10, 217)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(175, 16)
        Me.Label107.TabIndex = 307
        Me.Label107.Text = "العملة الفرعية"
        '
        'Branche_sub_curncy
        '
        Me.Branche_sub_curncy.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_sub_curncy.Location = New System.Drawing.Point(190, 214)
        Me.Branche_sub_curncy.Name = "Branche_sub_curncy"
        Me.Branche_sub_curncy.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_sub_curncy.Size = New System.Drawing.Size(160, 22)
        Me.Branche_sub_curncy.TabIndex = 7
        '
        'Branche_tax_ok
        '
        Me.Branche_tax_ok.AutoSize = True
        Me.Branche_tax_ok.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_tax_ok.Location = New System.Drawing.Point(190, 242)
        Me.Branche_tax_ok.Name = "Branche_tax_ok"
        Me.Branche_tax_ok.TabIndex = 8
        Me.Branche_tax_ok.Text = "تفعيل ضريبة القيمة المضافة"
        Me.Branche_tax_ok.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = False
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label108.Location = New System.Drawing.Point(10, 271)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(175, 16)
        Me.Label108.TabIndex = 308
        Me.Label108.Text = "الرقم الضريبي"
        '
        'Branche_tax_file
        '
        Me.Branche_tax_file.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_tax_file.Location = New System.Drawing.Point(190, 268)
        Me.Branche_tax_file.Name = "Branche_tax_file"
        Me.Branche_tax_file.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_tax_file.Size = New System.Drawing.Size(200, 22)
        Me.Branche_tax_file.TabIndex = 9
        '
        'Label109
        '
        Me.Label109.AutoSize = False
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label109.Location = New System.Drawing.Point(10, 299)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(175, 16)
        Me.Label109.TabIndex = 309
        Me.Label109.Text = "نسبة الضريبة %"
        '
        'Branche_tax_valu
        '
        Me.Branche_tax_valu.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_tax_valu.Location = New System.Drawing.Point(190, 296)
        Me.Branche_tax_valu.Name = "Branche_tax_valu"
        Me.Branche_tax_valu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_tax_valu.Size = New System.Drawing.Size(100, 22)
        Me.Branche_tax_valu.TabIndex = 10
        '
        'Branche_use_server_date
        '
        Me.Branche_use_server_date.AutoSize = True
        Me.Branche_use_server_date.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_use_server_date.Location = New System.Drawing.Point(190, 324)
        Me.Branche_use_server_date.Name = "Branche_use_server_date"
        Me.Branche_use_server_date.TabIndex = 11
        Me.Branche_use_server_date.Text = "استخدام تاريخ الخادم"
        Me.Branche_use_server_date.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(656, 428)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "الفواتير والباركود"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.Branche_v_hed_1)
        Me.TabPage2.Controls.Add(Me.Branche_v_hed_2)
        Me.TabPage2.Controls.Add(Me.Branche_v_hed_3)
        Me.TabPage2.Controls.Add(Me.Branche_rassed)
        Me.TabPage2.Controls.Add(Me.Label110)
        Me.TabPage2.Controls.Add(Me.DefultMemo)
        Me.TabPage2.Controls.Add(Me.Label111)
        Me.TabPage2.Controls.Add(Me.Branche_ed01)
        Me.TabPage2.Controls.Add(Me.Label112)
        Me.TabPage2.Controls.Add(Me.Branche_ed02)
        Me.TabPage2.Controls.Add(Me.Label113)
        Me.TabPage2.Controls.Add(Me.Branche_BarCodeLenth)
        Me.TabPage2.Controls.Add(Me.Branche_ShamelFroKinds)
        Me.TabPage2.Controls.Add(Me.Branche_miz_ok)
        Me.TabPage2.Controls.Add(Me.Label114)
        Me.TabPage2.Controls.Add(Me.Branche_miz_tall)
        Me.TabPage2.Controls.Add(Me.Label115)
        Me.TabPage2.Controls.Add(Me.Branche_miz_begn)
        Me.TabPage2.Controls.Add(Me.Label116)
        Me.TabPage2.Controls.Add(Me.Branche_miz_code)
        Me.TabPage2.Controls.Add(Me.Label117)
        Me.TabPage2.Controls.Add(Me.Branche_miz_wzn)
        Me.TabPage2.Controls.Add(Me.Label118)
        Me.TabPage2.Controls.Add(Me.Branche_taz)
        '
        'Branche_v_hed_1
        '
        Me.Branche_v_hed_1.AutoSize = True
        Me.Branche_v_hed_1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_v_hed_1.Location = New System.Drawing.Point(190, 10)
        Me.Branche_v_hed_1.Name = "Branche_v_hed_1"
        Me.Branche_v_hed_1.TabIndex = 12
        Me.Branche_v_hed_1.Text = "إظهار سطر الترويسة 1"
        Me.Branche_v_hed_1.UseVisualStyleBackColor = True
        '
        'Branche_v_hed_2
        '
        Me.Branche_v_hed_2.AutoSize = True
        Me.Branche_v_hed_2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_v_hed_2.Location = New System.Drawing.Point(190, 36)
        Me.Branche_v_hed_2.Name = "Branche_v_hed_2"
        Me.Branche_v_hed_2.TabIndex = 13
        Me.Branche_v_hed_2.Text = "إظهار سطر الترويسة 2"
        Me.Branche_v_hed_2.UseVisualStyleBackColor = True
        '
        'Branche_v_hed_3
        '
        Me.Branche_v_hed_3.AutoSize = True
        Me.Branche_v_hed_3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_v_hed_3.Location = New System.Drawing.Point(190, 62)
        Me.Branche_v_hed_3.Name = "Branche_v_hed_3"
        Me.Branche_v_hed_3.TabIndex = 14
        Me.Branche_v_hed_3.Text = "إظهار سطر الترويسة 3"
        Me.Branche_v_hed_3.UseVisualStyleBackColor = True
        '
        'Branche_rassed
        '
        Me.Branche_rassed.AutoSize = True
        Me.Branche_rassed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_rassed.Location = New System.Drawing.Point(190, 88)
        Me.Branche_rassed.Name = "Branche_rassed"
        Me.Branche_rassed.TabIndex = 15
        Me.Branche_rassed.Text = "إظهار رصيد الصنف في الفواتير"
        Me.Branche_rassed.UseVisualStyleBackColor = True
        '
        'Label110
        '
        Me.Label110.AutoSize = False
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label110.Location = New System.Drawing.Point(10, 117)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(175, 16)
        Me.Label110.TabIndex = 310
        Me.Label110.Text = "الملاحظة الافتراضية في الفواتير"
        '
        'DefultMemo
        '
        Me.DefultMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DefultMemo.Location = New System.Drawing.Point(190, 114)
        Me.DefultMemo.Name = "DefultMemo"
        Me.DefultMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DefultMemo.Size = New System.Drawing.Size(420, 22)
        Me.DefultMemo.TabIndex = 16
        '
        'Label111
        '
        Me.Label111.AutoSize = False
        Me.Label111.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label111.Location = New System.Drawing.Point(10, 145)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(175, 16)
        Me.Label111.TabIndex = 311
        Me.Label111.Text = "اسم الحقل الإضافي 1"
        '
        'Branche_ed01
        '
        Me.Branche_ed01.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_ed01.Location = New System.Drawing.Point(190, 142)
        Me.Branche_ed01.Name = "Branche_ed01"
        Me.Branche_ed01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_ed01.Size = New System.Drawing.Size(200, 22)
        Me.Branche_ed01.TabIndex = 17
        '
        'Label112
        '
        Me.Label112.AutoSize = False
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label112.Location = New System.Drawing.Point(10, 173)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(175, 16)
        Me.Label112.TabIndex = 312
        Me.Label112.Text = "اسم الحقل الإضافي 2"
        '
        'Branche_ed02
        '
        Me.Branche_ed02.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_ed02.Location = New System.Drawing.Point(190, 170)
        Me.Branche_ed02.Name = "Branche_ed02"
        Me.Branche_ed02.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_ed02.Size = New System.Drawing.Size(200, 22)
        Me.Branche_ed02.TabIndex = 18
        '
        'Label113
        '
        Me.Label113.AutoSize = False
        Me.Label113.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label113.Location = New System.Drawing.Point(10, 201)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(175, 16)
        Me.Label113.TabIndex = 313
        Me.Label113.Text = "طول باركود الأصناف"
        '
        'Branche_BarCodeLenth
        '
        Me.Branche_BarCodeLenth.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_BarCodeLenth.Location = New System.Drawing.Point(190, 198)
        Me.Branche_BarCodeLenth.Name = "Branche_BarCodeLenth"
        Me.Branche_BarCodeLenth.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_BarCodeLenth.Size = New System.Drawing.Size(100, 22)
        Me.Branche_BarCodeLenth.TabIndex = 19
        '
        'Branche_ShamelFroKinds
        '
        Me.Branche_ShamelFroKinds.AutoSize = True
        Me.Branche_ShamelFroKinds.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_ShamelFroKinds.Location = New System.Drawing.Point(190, 226)
        Me.Branche_ShamelFroKinds.Name = "Branche_ShamelFroKinds"
        Me.Branche_ShamelFroKinds.TabIndex = 20
        Me.Branche_ShamelFroKinds.Text = "الباركود شامل لكل الأصناف"
        Me.Branche_ShamelFroKinds.UseVisualStyleBackColor = True
        '
        'Branche_miz_ok
        '
        Me.Branche_miz_ok.AutoSize = True
        Me.Branche_miz_ok.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_miz_ok.Location = New System.Drawing.Point(190, 252)
        Me.Branche_miz_ok.Name = "Branche_miz_ok"
        Me.Branche_miz_ok.TabIndex = 21
        Me.Branche_miz_ok.Text = "استخدام باركود الميزان"
        Me.Branche_miz_ok.UseVisualStyleBackColor = True
        '
        'Label114
        '
        Me.Label114.AutoSize = False
        Me.Label114.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label114.Location = New System.Drawing.Point(10, 281)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(175, 16)
        Me.Label114.TabIndex = 314
        Me.Label114.Text = "طول باركود الميزان"
        '
        'Branche_miz_tall
        '
        Me.Branche_miz_tall.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_miz_tall.Location = New System.Drawing.Point(190, 278)
        Me.Branche_miz_tall.Name = "Branche_miz_tall"
        Me.Branche_miz_tall.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_miz_tall.Size = New System.Drawing.Size(100, 22)
        Me.Branche_miz_tall.TabIndex = 22
        '
        'Label115
        '
        Me.Label115.AutoSize = False
        Me.Label115.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label115.Location = New System.Drawing.Point(10, 309)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(175, 16)
        Me.Label115.TabIndex = 315
        Me.Label115.Text = "بادئة باركود الميزان"
        '
        'Branche_miz_begn
        '
        Me.Branche_miz_begn.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_miz_begn.Location = New System.Drawing.Point(190, 306)
        Me.Branche_miz_begn.Name = "Branche_miz_begn"
        Me.Branche_miz_begn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_miz_begn.Size = New System.Drawing.Size(100, 22)
        Me.Branche_miz_begn.TabIndex = 23
        '
        'Label116
        '
        Me.Label116.AutoSize = False
        Me.Label116.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label116.Location = New System.Drawing.Point(10, 337)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(175, 16)
        Me.Label116.TabIndex = 316
        Me.Label116.Text = "طول كود الصنف"
        '
        'Branche_miz_code
        '
        Me.Branche_miz_code.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_miz_code.Location = New System.Drawing.Point(190, 334)
        Me.Branche_miz_code.Name = "Branche_miz_code"
        Me.Branche_miz_code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_miz_code.Size = New System.Drawing.Size(100, 22)
        Me.Branche_miz_code.TabIndex = 24
        '
        'Label117
        '
        Me.Label117.AutoSize = False
        Me.Label117.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label117.Location = New System.Drawing.Point(10, 365)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(175, 16)
        Me.Label117.TabIndex = 317
        Me.Label117.Text = "طول الوزن"
        '
        'Branche_miz_wzn
        '
        Me.Branche_miz_wzn.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_miz_wzn.Location = New System.Drawing.Point(190, 362)
        Me.Branche_miz_wzn.Name = "Branche_miz_wzn"
        Me.Branche_miz_wzn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_miz_wzn.Size = New System.Drawing.Size(100, 22)
        Me.Branche_miz_wzn.TabIndex = 25
        '
        'Label118
        '
        Me.Label118.AutoSize = False
        Me.Label118.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label118.Location = New System.Drawing.Point(10, 393)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(175, 16)
        Me.Label118.TabIndex = 318
        Me.Label118.Text = "معامل الوزن"
        '
        'Branche_taz
        '
        Me.Branche_taz.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_taz.Location = New System.Drawing.Point(190, 390)
        Me.Branche_taz.Name = "Branche_taz"
        Me.Branche_taz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_taz.Size = New System.Drawing.Size(100, 22)
        Me.Branche_taz.TabIndex = 26
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(656, 428)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "الرسائل SMS"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.TabPage3.Controls.Add(Me.Label119)
        Me.TabPage3.Controls.Add(Me.SMS_Geat)
        Me.TabPage3.Controls.Add(Me.Label120)
        Me.TabPage3.Controls.Add(Me.SMS_UName)
        Me.TabPage3.Controls.Add(Me.Label121)
        Me.TabPage3.Controls.Add(Me.SMS_Password)
        Me.TabPage3.Controls.Add(Me.Label122)
        Me.TabPage3.Controls.Add(Me.SMS_Sender)
        Me.TabPage3.Controls.Add(Me.Label123)
        Me.TabPage3.Controls.Add(Me.SMS_Text_1)
        Me.TabPage3.Controls.Add(Me.Label124)
        Me.TabPage3.Controls.Add(Me.SMS_Text_2)
        Me.TabPage3.Controls.Add(Me.Label125)
        Me.TabPage3.Controls.Add(Me.SMS_Text_3)
        Me.TabPage3.Controls.Add(Me.SMS_Heloo)
        Me.TabPage3.Controls.Add(Me.SMS_Invoice)
        Me.TabPage3.Controls.Add(Me.SMS_View)
        '
        'Label119
        '
        Me.Label119.AutoSize = False
        Me.Label119.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label119.Location = New System.Drawing.Point(10, 13)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(175, 16)
        Me.Label119.TabIndex = 319
        Me.Label119.Text = "رابط بوابة الرسائل"
        '
        'SMS_Geat
        '
        Me.SMS_Geat.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_Geat.Location = New System.Drawing.Point(190, 10)
        Me.SMS_Geat.Name = "SMS_Geat"
        Me.SMS_Geat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SMS_Geat.Size = New System.Drawing.Size(420, 22)
        Me.SMS_Geat.TabIndex = 27
        '
        'Label120
        '
        Me.Label120.AutoSize = False
        Me.Label120.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label120.Location = New System.Drawing.Point(10, 41)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(175, 16)
        Me.Label120.TabIndex = 320
        Me.Label120.Text = "اسم المستخدم"
        '
        'SMS_UName
        '
        Me.SMS_UName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_UName.Location = New System.Drawing.Point(190, 38)
        Me.SMS_UName.Name = "SMS_UName"
        Me.SMS_UName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SMS_UName.Size = New System.Drawing.Size(200, 22)
        Me.SMS_UName.TabIndex = 28
        '
        'Label121
        '
        Me.Label121.AutoSize = False
        Me.Label121.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label121.Location = New System.Drawing.Point(10, 69)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(175, 16)
        Me.Label121.TabIndex = 321
        Me.Label121.Text = "كلمة المرور"
        '
        'SMS_Password
        '
        Me.SMS_Password.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_Password.Location = New System.Drawing.Point(190, 66)
        Me.SMS_Password.Name = "SMS_Password"
        Me.SMS_Password.PasswordChar = "*"c
        Me.SMS_Password.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SMS_Password.Size = New System.Drawing.Size(200, 22)
        Me.SMS_Password.TabIndex = 29
        '
        'Label122
        '
        Me.Label122.AutoSize = False
        Me.Label122.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label122.Location = New System.Drawing.Point(10, 97)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(175, 16)
        Me.Label122.TabIndex = 322
        Me.Label122.Text = "اسم المرسل"
        '
        'SMS_Sender
        '
        Me.SMS_Sender.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_Sender.Location = New System.Drawing.Point(190, 94)
        Me.SMS_Sender.Name = "SMS_Sender"
        Me.SMS_Sender.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SMS_Sender.Size = New System.Drawing.Size(200, 22)
        Me.SMS_Sender.TabIndex = 30
        '
        'Label123
        '
        Me.Label123.AutoSize = False
        Me.Label123.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label123.Location = New System.Drawing.Point(10, 125)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(175, 16)
        Me.Label123.TabIndex = 323
        Me.Label123.Text = "نص الرسالة 1"
        '
        'SMS_Text_1
        '
        Me.SMS_Text_1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_Text_1.Location = New System.Drawing.Point(190, 122)
        Me.SMS_Text_1.Multiline = True
        Me.SMS_Text_1.Name = "SMS_Text_1"
        Me.SMS_Text_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SMS_Text_1.Size = New System.Drawing.Size(420, 40)
        Me.SMS_Text_1.TabIndex = 31
        '
        'Label124
        '
        Me.Label124.AutoSize = False
        Me.Label124.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label124.Location = New System.Drawing.Point(10, 171)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(175, 16)
        Me.Label124.TabIndex = 324
        Me.Label124.Text = "نص الرسالة 2"
        '
        'SMS_Text_2
        '
        Me.SMS_Text_2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_Text_2.Location = New System.Drawing.Point(190, 168)
        Me.SMS_Text_2.Multiline = True
        Me.SMS_Text_2.Name = "SMS_Text_2"
        Me.SMS_Text_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SMS_Text_2.Size = New System.Drawing.Size(420, 40)
        Me.SMS_Text_2.TabIndex = 32
        '
        'Label125
        '
        Me.Label125.AutoSize = False
        Me.Label125.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label125.Location = New System.Drawing.Point(10, 217)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(175, 16)
        Me.Label125.TabIndex = 325
        Me.Label125.Text = "نص الرسالة 3"
        '
        'SMS_Text_3
        '
        Me.SMS_Text_3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_Text_3.Location = New System.Drawing.Point(190, 214)
        Me.SMS_Text_3.Multiline = True
        Me.SMS_Text_3.Name = "SMS_Text_3"
        Me.SMS_Text_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SMS_Text_3.Size = New System.Drawing.Size(420, 40)
        Me.SMS_Text_3.TabIndex = 33
        '
        'SMS_Heloo
        '
        Me.SMS_Heloo.AutoSize = True
        Me.SMS_Heloo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_Heloo.Location = New System.Drawing.Point(190, 260)
        Me.SMS_Heloo.Name = "SMS_Heloo"
        Me.SMS_Heloo.TabIndex = 34
        Me.SMS_Heloo.Text = "رسالة ترحيب للعميل الجديد"
        Me.SMS_Heloo.UseVisualStyleBackColor = True
        '
        'SMS_Invoice
        '
        Me.SMS_Invoice.AutoSize = True
        Me.SMS_Invoice.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_Invoice.Location = New System.Drawing.Point(190, 286)
        Me.SMS_Invoice.Name = "SMS_Invoice"
        Me.SMS_Invoice.TabIndex = 35
        Me.SMS_Invoice.Text = "رسالة عند إصدار الفاتورة"
        Me.SMS_Invoice.UseVisualStyleBackColor = True
        '
        'SMS_View
        '
        Me.SMS_View.AutoSize = True
        Me.SMS_View.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_View.Location = New System.Drawing.Point(190, 312)
        Me.SMS_View.Name = "SMS_View"
        Me.SMS_View.TabIndex = 36
        Me.SMS_View.Text = "إظهار شاشة الرسائل"
        Me.SMS_View.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(656, 428)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "الصناديق والملفات"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.TabPage4.Controls.Add(Me.Label126)
        Me.TabPage4.Controls.Add(Me.Branche_CashBoxName)
        Me.TabPage4.Controls.Add(Me.Label127)
        Me.TabPage4.Controls.Add(Me.Branche_CashBoxID)
        Me.TabPage4.Controls.Add(Me.Label128)
        Me.TabPage4.Controls.Add(Me.Branche_visaBoxName)
        Me.TabPage4.Controls.Add(Me.Label129)
        Me.TabPage4.Controls.Add(Me.Branche_visaBoxID)
        Me.TabPage4.Controls.Add(Me.Label130)
        Me.TabPage4.Controls.Add(Me.Branche_doc_path)
        Me.TabPage4.Controls.Add(Me.Label131)
        Me.TabPage4.Controls.Add(Me.InvoiceToPdfPath)
        Me.TabPage4.Controls.Add(Me.InvoiceToPdfPath_Ok)
        Me.TabPage4.Controls.Add(Me.Label132)
        Me.TabPage4.Controls.Add(Me.InvoiceToPdfPath_Web)
        Me.TabPage4.Controls.Add(Me.FTPUpLoadTo)
        Me.TabPage4.Controls.Add(Me.Label133)
        Me.TabPage4.Controls.Add(Me.FTPLike)
        Me.TabPage4.Controls.Add(Me.Label134)
        Me.TabPage4.Controls.Add(Me.FTPUserName)
        Me.TabPage4.Controls.Add(Me.Label135)
        Me.TabPage4.Controls.Add(Me.FTPPassword)
        '
        'Label126
        '
        Me.Label126.AutoSize = False
        Me.Label126.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label126.Location = New System.Drawing.Point(10, 13)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(175, 16)
        Me.Label126.TabIndex = 326
        Me.Label126.Text = "الصندوق النقدي"
        '
        'Branche_CashBoxName
        '
        Me.Branche_CashBoxName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_CashBoxName.FormattingEnabled = True
        Me.Branche_CashBoxName.Location = New System.Drawing.Point(190, 10)
        Me.Branche_CashBoxName.Name = "Branche_CashBoxName"
        Me.Branche_CashBoxName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_CashBoxName.Size = New System.Drawing.Size(250, 22)
        Me.Branche_CashBoxName.TabIndex = 37
        '
        'Label127
        '
        Me.Label127.AutoSize = False
        Me.Label127.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label127.Location = New System.Drawing.Point(10, 41)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(175, 16)
        Me.Label127.TabIndex = 327
        Me.Label127.Text = "كود الصندوق النقدي"
        '
        'Branche_CashBoxID
        '
        Me.Branche_CashBoxID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_CashBoxID.Location = New System.Drawing.Point(190, 38)
        Me.Branche_CashBoxID.Name = "Branche_CashBoxID"
        Me.Branche_CashBoxID.ReadOnly = True
        Me.Branche_CashBoxID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_CashBoxID.Size = New System.Drawing.Size(120, 22)
        Me.Branche_CashBoxID.TabIndex = 38
        '
        'Label128
        '
        Me.Label128.AutoSize = False
        Me.Label128.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label128.Location = New System.Drawing.Point(10, 69)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(175, 16)
        Me.Label128.TabIndex = 328
        Me.Label128.Text = "صندوق الشبكة"
        '
        'Branche_visaBoxName
        '
        Me.Branche_visaBoxName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_visaBoxName.FormattingEnabled = True
        Me.Branche_visaBoxName.Location = New System.Drawing.Point(190, 66)
        Me.Branche_visaBoxName.Name = "Branche_visaBoxName"
        Me.Branche_visaBoxName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_visaBoxName.Size = New System.Drawing.Size(250, 22)
        Me.Branche_visaBoxName.TabIndex = 39
        '
        'Label129
        '
        Me.Label129.AutoSize = False
        Me.Label129.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label129.Location = New System.Drawing.Point(10, 97)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(175, 16)
        Me.Label129.TabIndex = 329
        Me.Label129.Text = "كود صندوق الشبكة"
        '
        'Branche_visaBoxID
        '
        Me.Branche_visaBoxID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_visaBoxID.Location = New System.Drawing.Point(190, 94)
        Me.Branche_visaBoxID.Name = "Branche_visaBoxID"
        Me.Branche_visaBoxID.ReadOnly = True
        Me.Branche_visaBoxID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_visaBoxID.Size = New System.Drawing.Size(120, 22)
        Me.Branche_visaBoxID.TabIndex = 40
        '
        'Label130
        '
        Me.Label130.AutoSize = False
        Me.Label130.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label130.Location = New System.Drawing.Point(10, 125)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(175, 16)
        Me.Label130.TabIndex = 330
        Me.Label130.Text = "مجلد المرفقات"
        '
        'Branche_doc_path
        '
        Me.Branche_doc_path.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Branche_doc_path.Location = New System.Drawing.Point(190, 122)
        Me.Branche_doc_path.Name = "Branche_doc_path"
        Me.Branche_doc_path.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Branche_doc_path.Size = New System.Drawing.Size(420, 22)
        Me.Branche_doc_path.TabIndex = 41
        '
        'Label131
        '
        Me.Label131.AutoSize = False
        Me.Label131.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label131.Location = New System.Drawing.Point(10, 153)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(175, 16)
        Me.Label131.TabIndex = 331
        Me.Label131.Text = "مجلد حفظ الفواتير PDF"
        '
        'InvoiceToPdfPath
        '
        Me.InvoiceToPdfPath.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InvoiceToPdfPath.Location = New System.Drawing.Point(190, 150)
        Me.InvoiceToPdfPath.Name = "InvoiceToPdfPath"
        Me.InvoiceToPdfPath.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.InvoiceToPdfPath.Size = New System.Drawing.Size(420, 22)
        Me.InvoiceToPdfPath.TabIndex = 42
        '
        'InvoiceToPdfPath_Ok
        '
        Me.InvoiceToPdfPath_Ok.AutoSize = True
        Me.InvoiceToPdfPath_Ok.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InvoiceToPdfPath_Ok.Location = New System.Drawing.Point(190, 178)
        Me.InvoiceToPdfPath_Ok.Name = "InvoiceToPdfPath_Ok"
        Me.InvoiceToPdfPath_Ok.TabIndex = 43
        Me.InvoiceToPdfPath_Ok.Text = "حفظ الفواتير PDF تلقائيا"
        Me.InvoiceToPdfPath_Ok.UseVisualStyleBackColor = True
        '
        'Label132
        '
        Me.Label132.AutoSize = False
        Me.Label132.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label132.Location = New System.Drawing.Point(10, 207)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(175, 16)
        Me.Label132.TabIndex = 332
        Me.Label132.Text = "رابط الفواتير على الإنترنت"
        '
        'InvoiceToPdfPath_Web
        '
        Me.InvoiceToPdfPath_Web.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InvoiceToPdfPath_Web.Location = New System.Drawing.Point(190, 204)
        Me.InvoiceToPdfPath_Web.Name = "InvoiceToPdfPath_Web"
        Me.InvoiceToPdfPath_Web.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.InvoiceToPdfPath_Web.Size = New System.Drawing.Size(420, 22)
        Me.InvoiceToPdfPath_Web.TabIndex = 44
        '
        'FTPUpLoadTo
        '
        Me.FTPUpLoadTo.AutoSize = True
        Me.FTPUpLoadTo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FTPUpLoadTo.Location = New System.Drawing.Point(190, 232)
        Me.FTPUpLoadTo.Name = "FTPUpLoadTo"
        Me.FTPUpLoadTo.TabIndex = 45
        Me.FTPUpLoadTo.Text = "رفع الفواتير إلى FTP"
        Me.FTPUpLoadTo.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.AutoSize = False
        Me.Label133.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label133.Location = New System.Drawing.Point(10, 261)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(175, 16)
        Me.Label133.TabIndex = 333
        Me.Label133.Text = "عنوان FTP"
        '
        'FTPLike
        '
        Me.FTPLike.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FTPLike.Location = New System.Drawing.Point(190, 258)
        Me.FTPLike.Name = "FTPLike"
        Me.FTPLike.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FTPLike.Size = New System.Drawing.Size(420, 22)
        Me.FTPLike.TabIndex = 46
        '
        'Label134
        '
        Me.Label134.AutoSize = False
        Me.Label134.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label134.Location = New System.Drawing.Point(10, 289)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(175, 16)
        Me.Label134.TabIndex = 334
        Me.Label134.Text = "مستخدم FTP"
        '
        'FTPUserName
        '
        Me.FTPUserName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FTPUserName.Location = New System.Drawing.Point(190, 286)
        Me.FTPUserName.Name = "FTPUserName"
        Me.FTPUserName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FTPUserName.Size = New System.Drawing.Size(200, 22)
        Me.FTPUserName.TabIndex = 47
        '
        'Label135
        '
        Me.Label135.AutoSize = False
        Me.Label135.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label135.Location = New System.Drawing.Point(10, 317)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(175, 16)
        Me.Label135.TabIndex = 335
        Me.Label135.Text = "كلمة مرور FTP"
        '
        'FTPPassword
        '
        Me.FTPPassword.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FTPPassword.Location = New System.Drawing.Point(190, 314)
        Me.FTPPassword.Name = "FTPPassword"
        Me.FTPPassword.PasswordChar = "*"c
        Me.FTPPassword.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FTPPassword.Size = New System.Drawing.Size(200, 22)
        Me.FTPPassword.TabIndex = 48
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button1.Location = New System.Drawing.Point(8, 508)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 36)
        Me.Button1.TabIndex = 200
        Me.Button1.Text = "حفظ و إغلاق"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button17.Location = New System.Drawing.Point(156, 508)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(120, 36)
        Me.Button17.TabIndex = 201
        Me.Button17.Text = "إغلاق"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.hala.Location = New System.Drawing.Point(560, 515)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 22)
        Me.hala.TabIndex = 150
        Me.hala.Text = "edit"
        Me.hala.Visible = False
        '
        'oto
        '
        Me.oto.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.oto.Location = New System.Drawing.Point(610, 515)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(47, 22)
        Me.oto.TabIndex = 151
        Me.oto.Visible = False
        '
        'brancheProp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(680, 560)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "brancheProp"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "خصائص الفرع"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents branch_id As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Branche_copmpany_a As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Branche_copmpany_e As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Branche_eta As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Branche_ete As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Branche_curncy As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Branche_sub_curncy As System.Windows.Forms.TextBox
    Friend WithEvents Branche_tax_ok As System.Windows.Forms.CheckBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Branche_tax_file As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Branche_tax_valu As System.Windows.Forms.TextBox
    Friend WithEvents Branche_use_server_date As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Branche_v_hed_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Branche_v_hed_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Branche_v_hed_3 As System.Windows.Forms.CheckBox
    Friend WithEvents Branche_rassed As System.Windows.Forms.CheckBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents DefultMemo As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Branche_ed01 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Branche_ed02 As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Branche_BarCodeLenth As System.Windows.Forms.TextBox
    Friend WithEvents Branche_ShamelFroKinds As System.Windows.Forms.CheckBox
    Friend WithEvents Branche_miz_ok As System.Windows.Forms.CheckBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Branche_miz_tall As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Branche_miz_begn As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Branche_miz_code As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Branche_miz_wzn As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Branche_taz As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents SMS_Geat As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents SMS_UName As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents SMS_Password As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents SMS_Sender As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents SMS_Text_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents SMS_Text_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents SMS_Text_3 As System.Windows.Forms.TextBox
    Friend WithEvents SMS_Heloo As System.Windows.Forms.CheckBox
    Friend WithEvents SMS_Invoice As System.Windows.Forms.CheckBox
    Friend WithEvents SMS_View As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Branche_CashBoxName As System.Windows.Forms.ComboBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Branche_CashBoxID As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Branche_visaBoxName As System.Windows.Forms.ComboBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Branche_visaBoxID As System.Windows.Forms.TextBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Branche_doc_path As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents InvoiceToPdfPath As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceToPdfPath_Ok As System.Windows.Forms.CheckBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents InvoiceToPdfPath_Web As System.Windows.Forms.TextBox
    Friend WithEvents FTPUpLoadTo As System.Windows.Forms.CheckBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents FTPLike As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents FTPUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents FTPPassword As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
End Class
