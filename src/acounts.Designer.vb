<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class acounts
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
        Me.ac_kind = New DevExpress.XtraEditors.RadioGroup()
        Me.ac_code = New System.Windows.Forms.TextBox()
        Me.ac_name = New System.Windows.Forms.TextBox()
        Me.ac_grop = New System.Windows.Forms.TextBox()
        Me.ac_mobil = New System.Windows.Forms.TextBox()
        Me.sms_mobile = New System.Windows.Forms.TextBox()
        Me.ac_adress = New System.Windows.Forms.TextBox()
        Me.tax_nom = New System.Windows.Forms.TextBox()
        Me.CustomerID = New System.Windows.Forms.TextBox()
        Me.ac_memo = New System.Windows.Forms.TextBox()
        Me.ac_stop = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ac_maden = New System.Windows.Forms.TextBox()
        Me.ac_dayen = New System.Windows.Forms.TextBox()
        Me.ac_r_date = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.frm_in = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(520, 36)
        Me.Panel1.TabIndex = 200
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.hala2)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(255, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(260, 36)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "بطاقة حساب"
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
        Me.hala2.Text = "حساب جديد"
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ac_kind
        '
        Me.ac_kind.Location = New System.Drawing.Point(130, 46)
        Me.ac_kind.Name = "ac_kind"
        Me.ac_kind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("عميل", "عميل"), New DevExpress.XtraEditors.Controls.RadioGroupItem("مورد", "مورد"), New DevExpress.XtraEditors.Controls.RadioGroupItem("مندوب مبيعات", "مندوب مبيعات")})
        Me.ac_kind.Size = New System.Drawing.Size(360, 28)
        Me.ac_kind.TabIndex = 0
        '
        'ac_code
        '
        Me.ac_code.Enabled = False
        Me.ac_code.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_code.Location = New System.Drawing.Point(130, 85)
        Me.ac_code.Name = "ac_code"
        Me.ac_code.ReadOnly = True
        Me.ac_code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_code.Size = New System.Drawing.Size(150, 22)
        Me.ac_code.TabIndex = 1
        Me.ac_code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ac_name
        '
        Me.ac_name.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_name.Location = New System.Drawing.Point(130, 115)
        Me.ac_name.Name = "ac_name"
        Me.ac_name.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_name.Size = New System.Drawing.Size(360, 22)
        Me.ac_name.TabIndex = 2
        '
        'ac_grop
        '
        Me.ac_grop.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_grop.Location = New System.Drawing.Point(130, 145)
        Me.ac_grop.Name = "ac_grop"
        Me.ac_grop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_grop.Size = New System.Drawing.Size(360, 22)
        Me.ac_grop.TabIndex = 3
        '
        'ac_mobil
        '
        Me.ac_mobil.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_mobil.Location = New System.Drawing.Point(130, 175)
        Me.ac_mobil.Name = "ac_mobil"
        Me.ac_mobil.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_mobil.Size = New System.Drawing.Size(170, 22)
        Me.ac_mobil.TabIndex = 4
        '
        'sms_mobile
        '
        Me.sms_mobile.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sms_mobile.Location = New System.Drawing.Point(130, 205)
        Me.sms_mobile.Name = "sms_mobile"
        Me.sms_mobile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sms_mobile.Size = New System.Drawing.Size(170, 22)
        Me.sms_mobile.TabIndex = 5
        '
        'ac_adress
        '
        Me.ac_adress.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_adress.Location = New System.Drawing.Point(130, 235)
        Me.ac_adress.Name = "ac_adress"
        Me.ac_adress.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_adress.Size = New System.Drawing.Size(360, 22)
        Me.ac_adress.TabIndex = 6
        '
        'tax_nom
        '
        Me.tax_nom.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tax_nom.Location = New System.Drawing.Point(130, 265)
        Me.tax_nom.Name = "tax_nom"
        Me.tax_nom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tax_nom.Size = New System.Drawing.Size(170, 22)
        Me.tax_nom.TabIndex = 7
        '
        'CustomerID
        '
        Me.CustomerID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CustomerID.Location = New System.Drawing.Point(130, 295)
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CustomerID.Size = New System.Drawing.Size(170, 22)
        Me.CustomerID.TabIndex = 8
        '
        'ac_memo
        '
        Me.ac_memo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_memo.Location = New System.Drawing.Point(130, 325)
        Me.ac_memo.Multiline = True
        Me.ac_memo.Name = "ac_memo"
        Me.ac_memo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_memo.Size = New System.Drawing.Size(360, 48)
        Me.ac_memo.TabIndex = 9
        '
        'ac_stop
        '
        Me.ac_stop.AutoSize = True
        Me.ac_stop.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_stop.Location = New System.Drawing.Point(130, 380)
        Me.ac_stop.Name = "ac_stop"
        Me.ac_stop.TabIndex = 10
        Me.ac_stop.Text = "إيقاف الحساب"
        Me.ac_stop.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(15, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 114
        Me.Label1.Text = "نوع الحساب"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(15, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "كود الحساب"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(15, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 116
        Me.Label4.Text = "اسم الحساب"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(15, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 117
        Me.Label5.Text = "التصنيف"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(15, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "رقم الجوال"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(15, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 119
        Me.Label7.Text = "جوال الرسائل"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(15, 238)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 120
        Me.Label8.Text = "العنوان"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(15, 268)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 121
        Me.Label9.Text = "الرقم الضريبي"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(15, 298)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 122
        Me.Label10.Text = "رقم الهوية / السجل"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(15, 328)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "ملاحظات"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(15, 410)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 24)
        Me.Label11.TabIndex = 142
        Me.Label11.Text = "الرصيد الافتتاحي للعام الحالي"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(130, 440)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 143
        Me.Label15.Text = "مدين / عليه"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(250, 440)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 144
        Me.Label16.Text = "دائن / له"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(370, 440)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 145
        Me.Label17.Text = "تاريخ الترصيد"
        '
        'ac_maden
        '
        Me.ac_maden.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_maden.Location = New System.Drawing.Point(130, 458)
        Me.ac_maden.Name = "ac_maden"
        Me.ac_maden.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_maden.Size = New System.Drawing.Size(110, 22)
        Me.ac_maden.TabIndex = 11
        Me.ac_maden.Text = "0"
        Me.ac_maden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ac_dayen
        '
        Me.ac_dayen.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_dayen.Location = New System.Drawing.Point(250, 458)
        Me.ac_dayen.Name = "ac_dayen"
        Me.ac_dayen.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_dayen.Size = New System.Drawing.Size(110, 22)
        Me.ac_dayen.TabIndex = 12
        Me.ac_dayen.Text = "0"
        Me.ac_dayen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ac_r_date
        '
        Me.ac_r_date.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_r_date.Location = New System.Drawing.Point(370, 458)
        Me.ac_r_date.Name = "ac_r_date"
        Me.ac_r_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_r_date.Size = New System.Drawing.Size(120, 22)
        Me.ac_r_date.TabIndex = 13
        Me.ac_r_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button3.Location = New System.Drawing.Point(130, 498)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 36)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "حفظ"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button2.Location = New System.Drawing.Point(260, 498)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 36)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "تراجع"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.hala.Location = New System.Drawing.Point(440, 85)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 22)
        Me.hala.TabIndex = 150
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'frm_in
        '
        Me.frm_in.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.frm_in.Location = New System.Drawing.Point(440, 85)
        Me.frm_in.Name = "frm_in"
        Me.frm_in.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.frm_in.Size = New System.Drawing.Size(47, 22)
        Me.frm_in.TabIndex = 151
        Me.frm_in.Visible = False
        '
        'oto
        '
        Me.oto.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.oto.Location = New System.Drawing.Point(440, 85)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(47, 22)
        Me.oto.TabIndex = 152
        Me.oto.Visible = False
        '
        'acounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 548)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.frm_in)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ac_r_date)
        Me.Controls.Add(Me.ac_dayen)
        Me.Controls.Add(Me.ac_maden)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ac_stop)
        Me.Controls.Add(Me.ac_memo)
        Me.Controls.Add(Me.CustomerID)
        Me.Controls.Add(Me.tax_nom)
        Me.Controls.Add(Me.ac_adress)
        Me.Controls.Add(Me.sms_mobile)
        Me.Controls.Add(Me.ac_mobil)
        Me.Controls.Add(Me.ac_grop)
        Me.Controls.Add(Me.ac_name)
        Me.Controls.Add(Me.ac_code)
        Me.Controls.Add(Me.ac_kind)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "acounts"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بطاقة حساب"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents ac_kind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ac_code As System.Windows.Forms.TextBox
    Friend WithEvents ac_name As System.Windows.Forms.TextBox
    Friend WithEvents ac_grop As System.Windows.Forms.TextBox
    Friend WithEvents ac_mobil As System.Windows.Forms.TextBox
    Friend WithEvents sms_mobile As System.Windows.Forms.TextBox
    Friend WithEvents ac_adress As System.Windows.Forms.TextBox
    Friend WithEvents tax_nom As System.Windows.Forms.TextBox
    Friend WithEvents CustomerID As System.Windows.Forms.TextBox
    Friend WithEvents ac_memo As System.Windows.Forms.TextBox
    Friend WithEvents ac_stop As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ac_maden As System.Windows.Forms.TextBox
    Friend WithEvents ac_dayen As System.Windows.Forms.TextBox
    Friend WithEvents ac_r_date As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents frm_in As System.Windows.Forms.TextBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
End Class
