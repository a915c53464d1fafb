<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class trans_to_box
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
        Me.from_box = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.to_box = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.amount = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.memo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.user_add = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.date_add = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.id_ky = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label0)
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(670, 36)
        Me.Panel1.TabIndex = 100
        '
        'Label0
        '
        Me.Label0.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Label0.ForeColor = System.Drawing.Color.White
        Me.Label0.Location = New System.Drawing.Point(3, 0)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(250, 32)
        Me.Label0.TabIndex = 0
        Me.Label0.Text = "تحويل من خزينة إلى أخرى"
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(260, 0)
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
        Me.Label4.Text = "محول من"
        '
        'from_box
        '
        Me.from_box.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.from_box.FormattingEnabled = True
        Me.from_box.Location = New System.Drawing.Point(115, 85)
        Me.from_box.Name = "from_box"
        Me.from_box.Size = New System.Drawing.Size(200, 24)
        Me.from_box.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(330, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 24)
        Me.Label5.TabIndex = 105
        Me.Label5.Text = "محول إلى"
        '
        'to_box
        '
        Me.to_box.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.to_box.FormattingEnabled = True
        Me.to_box.Location = New System.Drawing.Point(410, 85)
        Me.to_box.Name = "to_box"
        Me.to_box.Size = New System.Drawing.Size(235, 24)
        Me.to_box.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(20, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 24)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "المبلغ"
        '
        'amount
        '
        Me.amount.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.amount.Location = New System.Drawing.Point(115, 120)
        Me.amount.Name = "amount"
        Me.amount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.amount.Size = New System.Drawing.Size(150, 24)
        Me.amount.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(20, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 24)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "البيان"
        '
        'memo
        '
        Me.memo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.memo.Location = New System.Drawing.Point(115, 155)
        Me.memo.Name = "memo"
        Me.memo.Size = New System.Drawing.Size(530, 24)
        Me.memo.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(20, 195)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 22)
        Me.Label11.TabIndex = 111
        Me.Label11.Text = "أضيف بواسطة"
        '
        'user_add
        '
        Me.user_add.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.user_add.Location = New System.Drawing.Point(115, 195)
        Me.user_add.Name = "user_add"
        Me.user_add.ReadOnly = True
        Me.user_add.Size = New System.Drawing.Size(150, 22)
        Me.user_add.TabStop = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(280, 195)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 22)
        Me.Label12.TabIndex = 112
        Me.Label12.Text = "وقت الإضافة"
        '
        'date_add
        '
        Me.date_add.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.date_add.Location = New System.Drawing.Point(370, 195)
        Me.date_add.Name = "date_add"
        Me.date_add.ReadOnly = True
        Me.date_add.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_add.Size = New System.Drawing.Size(170, 22)
        Me.date_add.TabStop = False
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button6.Location = New System.Drawing.Point(20, 230)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 36)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "حفظ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button7.Location = New System.Drawing.Point(125, 230)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 36)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "تعديل"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button8.Location = New System.Drawing.Point(230, 230)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 36)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "حذف"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button2.Location = New System.Drawing.Point(335, 230)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 36)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "طباعة"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button10.Location = New System.Drawing.Point(545, 230)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 36)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "إغلاق"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'hala
        '
        Me.hala.Location = New System.Drawing.Point(600, 120)
        Me.hala.Name = "hala"
        Me.hala.Size = New System.Drawing.Size(45, 20)
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'oto
        '
        Me.oto.Location = New System.Drawing.Point(550, 120)
        Me.oto.Name = "oto"
        Me.oto.Size = New System.Drawing.Size(45, 20)
        Me.oto.Visible = False
        '
        'id_ky
        '
        Me.id_ky.Location = New System.Drawing.Point(500, 120)
        Me.id_ky.Name = "id_ky"
        Me.id_ky.Size = New System.Drawing.Size(45, 20)
        Me.id_ky.Visible = False
        '
        'trans_to_box
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(670, 285)
        Me.Controls.Add(Me.id_ky)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.date_add)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.user_add)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.memo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.amount)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.to_box)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.from_box)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.s_time)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.s_date)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.s_code)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "trans_to_box"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تحويل من خزينة إلى أخرى"
        Me.Panel1.ResumeLayout(False)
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
    Friend WithEvents from_box As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents to_box As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents amount As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents memo As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents user_add As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents date_add As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents hala As TextBox
    Friend WithEvents oto As TextBox
    Friend WithEvents id_ky As TextBox
End Class
