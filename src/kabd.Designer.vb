<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kabd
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
        Me.Label0 = New System.Windows.Forms.Label()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.s_code = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.s_date = New DevExpress.XtraEditors.DateEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.s_time = New DevExpress.XtraEditors.TimeEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ac_code = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ac_name = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.box_name = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.amount0 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ref = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.memo = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.fs_code_0 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.c_f_id_ky = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_fs_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_fs_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_fs_ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_fs_safi_a = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_fs_madfo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_fs_baki = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_amount0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.user_add = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.date_add = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.id_ky = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label0)
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(860, 36)
        Me.Panel1.TabIndex = 100
        '
        'Label0
        '
        Me.Label0.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Label0.ForeColor = System.Drawing.Color.White
        Me.Label0.Location = New System.Drawing.Point(3, 0)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(150, 32)
        Me.Label0.TabIndex = 0
        Me.Label0.Text = "سند قبض"
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(160, 0)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(100, 32)
        Me.hala2.TabIndex = 1
        Me.hala2.Text = "جديد"
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(20, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 24)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "رقم السند"
        '
        's_code
        '
        Me.s_code.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_code.Location = New System.Drawing.Point(115, 50)
        Me.s_code.Name = "s_code"
        Me.s_code.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.s_code.Size = New System.Drawing.Size(120, 24)
        Me.s_code.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(260, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 24)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "التاريخ"
        '
        's_date
        '
        Me.s_date.EditValue = Nothing
        Me.s_date.Location = New System.Drawing.Point(330, 50)
        Me.s_date.Name = "s_date"
        Me.s_date.Size = New System.Drawing.Size(130, 24)
        Me.s_date.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(480, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 24)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "الوقت"
        '
        's_time
        '
        Me.s_time.EditValue = Nothing
        Me.s_time.Location = New System.Drawing.Point(535, 50)
        Me.s_time.Name = "s_time"
        Me.s_time.Size = New System.Drawing.Size(110, 24)
        Me.s_time.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(20, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 24)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "مقبوض من"
        '
        'ac_code
        '
        Me.ac_code.Enabled = False
        Me.ac_code.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_code.Location = New System.Drawing.Point(115, 85)
        Me.ac_code.Name = "ac_code"
        Me.ac_code.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ac_code.Size = New System.Drawing.Size(120, 24)
        Me.ac_code.TabIndex = 3
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(240, 85)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 24)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ac_name
        '
        Me.ac_name.Enabled = False
        Me.ac_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_name.Location = New System.Drawing.Point(277, 85)
        Me.ac_name.Name = "ac_name"
        Me.ac_name.Size = New System.Drawing.Size(368, 24)
        Me.ac_name.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(20, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 24)
        Me.Label5.TabIndex = 105
        Me.Label5.Text = "الصندوق"
        '
        'box_name
        '
        Me.box_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.box_name.FormattingEnabled = True
        Me.box_name.Location = New System.Drawing.Point(115, 120)
        Me.box_name.Name = "box_name"
        Me.box_name.Size = New System.Drawing.Size(200, 24)
        Me.box_name.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(330, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 24)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "المبلغ"
        '
        'amount0
        '
        Me.amount0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.amount0.Location = New System.Drawing.Point(400, 120)
        Me.amount0.Name = "amount0"
        Me.amount0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.amount0.Size = New System.Drawing.Size(150, 24)
        Me.amount0.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(20, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 24)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "المرجع"
        '
        'ref
        '
        Me.ref.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ref.Location = New System.Drawing.Point(115, 155)
        Me.ref.Name = "ref"
        Me.ref.Size = New System.Drawing.Size(200, 24)
        Me.ref.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(20, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 24)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "البيان"
        '
        'memo
        '
        Me.memo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.memo.Location = New System.Drawing.Point(115, 190)
        Me.memo.Name = "memo"
        Me.memo.Size = New System.Drawing.Size(530, 24)
        Me.memo.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(20, 230)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 24)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "رقم الفاتورة"
        '
        'fs_code_0
        '
        Me.fs_code_0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_code_0.Location = New System.Drawing.Point(115, 230)
        Me.fs_code_0.Name = "fs_code_0"
        Me.fs_code_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fs_code_0.Size = New System.Drawing.Size(120, 24)
        Me.fs_code_0.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button3.Location = New System.Drawing.Point(240, 228)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(180, 28)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "إضافة فواتير الحساب"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.c_f_id_ky, Me.c_fs_code, Me.c_fs_date, Me.c_fs_ref, Me.c_fs_safi_a, Me.c_fs_madfo, Me.c_fs_baki, Me.c_amount0})
        Me.dg.Location = New System.Drawing.Point(20, 265)
        Me.dg.Name = "dg"
        Me.dg.RowHeadersWidth = 30
        Me.dg.Size = New System.Drawing.Size(820, 250)
        Me.dg.TabIndex = 12
        '
        'c_f_id_ky
        '
        Me.c_f_id_ky.HeaderText = "f_id_ky"
        Me.c_f_id_ky.Name = "f_id_ky"
        Me.c_f_id_ky.Visible = False
        '
        'c_fs_code
        '
        Me.c_fs_code.HeaderText = "رقم الفاتورة"
        Me.c_fs_code.Name = "fs_code"
        Me.c_fs_code.ReadOnly = True
        '
        'c_fs_date
        '
        Me.c_fs_date.HeaderText = "التاريخ"
        Me.c_fs_date.DefaultCellStyle.Format = "dd/MM/yyyy"
        Me.c_fs_date.Name = "fs_date"
        Me.c_fs_date.ReadOnly = True
        '
        'c_fs_ref
        '
        Me.c_fs_ref.HeaderText = "المرجع"
        Me.c_fs_ref.Name = "fs_ref"
        Me.c_fs_ref.ReadOnly = True
        '
        'c_fs_safi_a
        '
        Me.c_fs_safi_a.HeaderText = "الصافي وقتها"
        Me.c_fs_safi_a.Name = "fs_safi_a"
        Me.c_fs_safi_a.ReadOnly = True
        '
        'c_fs_madfo
        '
        Me.c_fs_madfo.HeaderText = "المدفوع وقتها"
        Me.c_fs_madfo.Name = "fs_madfo"
        Me.c_fs_madfo.ReadOnly = True
        '
        'c_fs_baki
        '
        Me.c_fs_baki.HeaderText = "الباقي وقتها"
        Me.c_fs_baki.Name = "fs_baki"
        Me.c_fs_baki.ReadOnly = True
        '
        'c_amount0
        '
        Me.c_amount0.HeaderText = "المسدد بهذا السند"
        Me.c_amount0.Name = "amount0"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(20, 525)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 22)
        Me.Label11.TabIndex = 111
        Me.Label11.Text = "أضيف بواسطة"
        '
        'user_add
        '
        Me.user_add.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.user_add.Location = New System.Drawing.Point(115, 525)
        Me.user_add.Name = "user_add"
        Me.user_add.ReadOnly = True
        Me.user_add.Size = New System.Drawing.Size(150, 22)
        Me.user_add.TabStop = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(280, 525)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 22)
        Me.Label12.TabIndex = 112
        Me.Label12.Text = "وقت الإضافة"
        '
        'date_add
        '
        Me.date_add.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.date_add.Location = New System.Drawing.Point(370, 525)
        Me.date_add.Name = "date_add"
        Me.date_add.ReadOnly = True
        Me.date_add.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_add.Size = New System.Drawing.Size(170, 22)
        Me.date_add.TabStop = False
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button6.Location = New System.Drawing.Point(20, 560)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 36)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "حفظ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button7.Location = New System.Drawing.Point(125, 560)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 36)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "تعديل"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button8.Location = New System.Drawing.Point(230, 560)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 36)
        Me.Button8.TabIndex = 15
        Me.Button8.Text = "حذف"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button2.Location = New System.Drawing.Point(335, 560)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 36)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "طباعة"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button4.Location = New System.Drawing.Point(440, 560)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 36)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "مقاسات الختم"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button1.Location = New System.Drawing.Point(565, 560)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 36)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "المرفقات"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button10.Location = New System.Drawing.Point(740, 560)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 36)
        Me.Button10.TabIndex = 19
        Me.Button10.Text = "إغلاق"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'hala
        '
        Me.hala.Location = New System.Drawing.Point(700, 50)
        Me.hala.Name = "hala"
        Me.hala.Size = New System.Drawing.Size(45, 20)
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'oto
        '
        Me.oto.Location = New System.Drawing.Point(700, 85)
        Me.oto.Name = "oto"
        Me.oto.Size = New System.Drawing.Size(45, 20)
        Me.oto.Visible = False
        '
        'id_ky
        '
        Me.id_ky.Location = New System.Drawing.Point(700, 120)
        Me.id_ky.Name = "id_ky"
        Me.id_ky.Size = New System.Drawing.Size(45, 20)
        Me.id_ky.Visible = False
        '
        'kabd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(860, 610)
        Me.Controls.Add(Me.id_ky)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.date_add)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.user_add)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.fs_code_0)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.memo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ref)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.amount0)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.box_name)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ac_name)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ac_code)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.s_time)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.s_date)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.s_code)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "kabd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "سند قبض"
        Me.Panel1.ResumeLayout(False)
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label0 As Label
    Friend WithEvents hala2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents s_code As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents s_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents s_time As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label4 As Label
    Friend WithEvents ac_code As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents ac_name As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents box_name As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents amount0 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents ref As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents memo As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents fs_code_0 As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents dg As DataGridView
    Friend WithEvents c_f_id_ky As DataGridViewTextBoxColumn
    Friend WithEvents c_fs_code As DataGridViewTextBoxColumn
    Friend WithEvents c_fs_date As DataGridViewTextBoxColumn
    Friend WithEvents c_fs_ref As DataGridViewTextBoxColumn
    Friend WithEvents c_fs_safi_a As DataGridViewTextBoxColumn
    Friend WithEvents c_fs_madfo As DataGridViewTextBoxColumn
    Friend WithEvents c_fs_baki As DataGridViewTextBoxColumn
    Friend WithEvents c_amount0 As DataGridViewTextBoxColumn
    Friend WithEvents Label11 As Label
    Friend WithEvents user_add As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents date_add As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents hala As TextBox
    Friend WithEvents oto As TextBox
    Friend WithEvents id_ky As TextBox
End Class
