<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tahlel_sarf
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ac_code0 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ac_name0 = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.reng = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.date_from = New System.Windows.Forms.MaskedTextBox()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.date_to = New System.Windows.Forms.MaskedTextBox()
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.h_m = New System.Windows.Forms.ColumnHeader()
        Me.h_ac_code = New System.Windows.Forms.ColumnHeader()
        Me.h_ac_name = New System.Windows.Forms.ColumnHeader()
        Me.h_coo = New System.Windows.Forms.ColumnHeader()
        Me.h_total = New System.Windows.Forms.ColumnHeader()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.h2_m = New System.Windows.Forms.ColumnHeader()
        Me.h2_s_kind = New System.Windows.Forms.ColumnHeader()
        Me.h2_coo = New System.Windows.Forms.ColumnHeader()
        Me.h2_total = New System.Windows.Forms.ColumnHeader()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.total0 = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label0)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(785, 36)
        Me.Panel1.TabIndex = 100
        '
        'Label0
        '
        Me.Label0.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Label0.ForeColor = System.Drawing.Color.White
        Me.Label0.Location = New System.Drawing.Point(3, 0)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(300, 32)
        Me.Label0.TabIndex = 0
        Me.Label0.Text = "تحليل المصروفات"
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(20, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "الحساب"
        '
        'ac_code0
        '
        Me.ac_code0.Enabled = False
        Me.ac_code0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_code0.Location = New System.Drawing.Point(105, 50)
        Me.ac_code0.Name = "ac_code0"
        Me.ac_code0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ac_code0.Size = New System.Drawing.Size(90, 24)
        Me.ac_code0.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(200, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 24)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ac_name0
        '
        Me.ac_name0.Enabled = False
        Me.ac_name0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_name0.Location = New System.Drawing.Point(237, 50)
        Me.ac_name0.Name = "ac_name0"
        Me.ac_name0.Size = New System.Drawing.Size(260, 24)
        Me.ac_name0.TabIndex = 3
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(502, 50)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(28, 24)
        Me.Button12.TabIndex = 4
        Me.Button12.Text = "×"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(20, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "الفترة"
        '
        'reng
        '
        Me.reng.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.reng.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.reng.FormattingEnabled = True
        Me.reng.Items.AddRange(New Object() {"من تاريخ", "اليوم", "الأمس", "الأسبوع الحالي", "الشهر الحالي", "العام الحالي", "العام السابق", "من البداية"})
        Me.reng.Location = New System.Drawing.Point(105, 85)
        Me.reng.Name = "reng"
        Me.reng.Size = New System.Drawing.Size(130, 22)
        Me.reng.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(245, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 24)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "من"
        '
        'date_from
        '
        Me.date_from.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.date_from.Location = New System.Drawing.Point(280, 85)
        Me.date_from.Name = "date_from"
        Me.date_from.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_from.Size = New System.Drawing.Size(100, 22)
        Me.date_from.TabIndex = 6
        Me.date_from.ValidatingType = GetType(Date)
        '
        'DTP1
        '
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(382, 85)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.Size = New System.Drawing.Size(20, 22)
        Me.DTP1.TabIndex = 7
        Me.DTP1.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(410, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 24)
        Me.Label5.TabIndex = 105
        Me.Label5.Text = "إلى"
        '
        'date_to
        '
        Me.date_to.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.date_to.Location = New System.Drawing.Point(445, 85)
        Me.date_to.Name = "date_to"
        Me.date_to.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_to.Size = New System.Drawing.Size(100, 22)
        Me.date_to.TabIndex = 8
        Me.date_to.ValidatingType = GetType(Date)
        '
        'DTP2
        '
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(547, 85)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP2.Size = New System.Drawing.Size(20, 22)
        Me.DTP2.TabIndex = 9
        Me.DTP2.TabStop = False
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button9.Location = New System.Drawing.Point(580, 82)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(90, 30)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "عرض"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button10.Location = New System.Drawing.Point(675, 82)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(90, 30)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "إغلاق"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.h_m, Me.h_ac_code, Me.h_ac_name, Me.h_coo, Me.h_total})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(20, 120)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(480, 330)
        Me.ListView1.TabIndex = 12
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'h_m
        '
        Me.h_m.Text = "م"
        Me.h_m.Width = 40
        '
        'h_ac_code
        '
        Me.h_ac_code.Text = "كود الحساب"
        Me.h_ac_code.Width = 100
        '
        'h_ac_name
        '
        Me.h_ac_name.Text = "اسم الحساب"
        Me.h_ac_name.Width = 180
        '
        'h_coo
        '
        Me.h_coo.Text = "عدد السندات"
        Me.h_coo.Width = 60
        '
        'h_total
        '
        Me.h_total.Text = "الإجمالي"
        Me.h_total.Width = 90
        '
        'ListView2
        '
        Me.ListView2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.h2_m, Me.h2_s_kind, Me.h2_coo, Me.h2_total})
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(510, 120)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.RightToLeftLayout = True
        Me.ListView2.Size = New System.Drawing.Size(255, 330)
        Me.ListView2.TabIndex = 13
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'h2_m
        '
        Me.h2_m.Text = "م"
        Me.h2_m.Width = 30
        '
        'h2_s_kind
        '
        Me.h2_s_kind.Text = "نوع الصرف"
        Me.h2_s_kind.Width = 120
        '
        'h2_coo
        '
        Me.h2_coo.Text = "العدد"
        Me.h2_coo.Width = 40
        '
        'h2_total
        '
        Me.h2_total.Text = "الإجمالي"
        Me.h2_total.Width = 60
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(20, 462)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 24)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "إجمالي المصروفات"
        '
        'total0
        '
        Me.total0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.total0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.total0.Location = New System.Drawing.Point(135, 462)
        Me.total0.Name = "total0"
        Me.total0.ReadOnly = True
        Me.total0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.total0.Size = New System.Drawing.Size(140, 24)
        Me.total0.TabStop = False
        '
        'tahlel_sarf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(785, 500)
        Me.Controls.Add(Me.total0)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.DTP2)
        Me.Controls.Add(Me.date_to)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DTP1)
        Me.Controls.Add(Me.date_from)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.reng)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.ac_name0)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ac_code0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "tahlel_sarf"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "تحليل المصروفات"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label0 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ac_code0 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents ac_name0 As TextBox
    Friend WithEvents Button12 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents reng As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents date_from As MaskedTextBox
    Friend WithEvents DTP1 As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents date_to As MaskedTextBox
    Friend WithEvents DTP2 As DateTimePicker
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents ListView1 As ListView
    Friend WithEvents h_m As ColumnHeader
    Friend WithEvents h_ac_code As ColumnHeader
    Friend WithEvents h_ac_name As ColumnHeader
    Friend WithEvents h_coo As ColumnHeader
    Friend WithEvents h_total As ColumnHeader
    Friend WithEvents ListView2 As ListView
    Friend WithEvents h2_m As ColumnHeader
    Friend WithEvents h2_s_kind As ColumnHeader
    Friend WithEvents h2_coo As ColumnHeader
    Friend WithEvents h2_total As ColumnHeader
    Friend WithEvents Label6 As Label
    Friend WithEvents total0 As TextBox
End Class
