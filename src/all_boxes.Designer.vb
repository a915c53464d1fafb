<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class all_boxes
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.box_name0 = New System.Windows.Forms.ComboBox()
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
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.h_m = New System.Windows.Forms.ColumnHeader()
        Me.h_id_ky = New System.Windows.Forms.ColumnHeader()
        Me.h_s_date = New System.Windows.Forms.ColumnHeader()
        Me.h_ss_kind = New System.Windows.Forms.ColumnHeader()
        Me.h_s_code = New System.Windows.Forms.ColumnHeader()
        Me.h_amount0 = New System.Windows.Forms.ColumnHeader()
        Me.h_amount = New System.Windows.Forms.ColumnHeader()
        Me.h_ac_name = New System.Windows.Forms.ColumnHeader()
        Me.h_box_name = New System.Windows.Forms.ColumnHeader()
        Me.h_fs_ref = New System.Windows.Forms.ColumnHeader()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sabek = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.total_in = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.total_out = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.safi = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rased = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label0)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 36)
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
        Me.Label0.Text = "الخزينة - حركة النقدية"
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(20, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "الخزينة"
        '
        'box_name0
        '
        Me.box_name0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.box_name0.FormattingEnabled = True
        Me.box_name0.Location = New System.Drawing.Point(105, 50)
        Me.box_name0.Name = "box_name0"
        Me.box_name0.Size = New System.Drawing.Size(200, 24)
        Me.box_name0.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(320, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 24)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "الحساب"
        '
        'ac_code0
        '
        Me.ac_code0.Enabled = False
        Me.ac_code0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_code0.Location = New System.Drawing.Point(385, 50)
        Me.ac_code0.Name = "ac_code0"
        Me.ac_code0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ac_code0.Size = New System.Drawing.Size(90, 24)
        Me.ac_code0.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(480, 50)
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
        Me.ac_name0.Location = New System.Drawing.Point(517, 50)
        Me.ac_name0.Name = "ac_name0"
        Me.ac_name0.Size = New System.Drawing.Size(230, 24)
        Me.ac_name0.TabIndex = 3
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(752, 50)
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
        Me.Button9.Location = New System.Drawing.Point(600, 82)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(90, 30)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "عرض"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button6.Location = New System.Drawing.Point(695, 82)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 30)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "طباعة"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button10.Location = New System.Drawing.Point(790, 82)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(90, 30)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "إغلاق"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.h_m, Me.h_id_ky, Me.h_s_date, Me.h_ss_kind, Me.h_s_code, Me.h_amount0, Me.h_amount, Me.h_ac_name, Me.h_box_name, Me.h_fs_ref})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(20, 120)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(960, 380)
        Me.ListView1.TabIndex = 13
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'h_m
        '
        Me.h_m.Text = "م"
        Me.h_m.Width = 40
        '
        'h_id_ky
        '
        Me.h_id_ky.Text = "id_ky"
        Me.h_id_ky.Width = 0
        '
        'h_s_date
        '
        Me.h_s_date.Text = "التاريخ"
        Me.h_s_date.Width = 90
        '
        'h_ss_kind
        '
        Me.h_ss_kind.Text = "الحركة"
        Me.h_ss_kind.Width = 100
        '
        'h_s_code
        '
        Me.h_s_code.Text = "رقم"
        Me.h_s_code.Width = 70
        '
        'h_amount0
        '
        Me.h_amount0.Text = "وارد"
        Me.h_amount0.Width = 100
        '
        'h_amount
        '
        Me.h_amount.Text = "منصرف"
        Me.h_amount.Width = 100
        '
        'h_ac_name
        '
        Me.h_ac_name.Text = "الحساب"
        Me.h_ac_name.Width = 220
        '
        'h_box_name
        '
        Me.h_box_name.Text = "الخزينة"
        Me.h_box_name.Width = 130
        '
        'h_fs_ref
        '
        Me.h_fs_ref.Text = "مرجع"
        Me.h_fs_ref.Width = 100
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(20, 512)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 22)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "رصيد سابق"
        '
        'sabek
        '
        Me.sabek.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sabek.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sabek.Location = New System.Drawing.Point(95, 512)
        Me.sabek.Name = "sabek"
        Me.sabek.ReadOnly = True
        Me.sabek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sabek.Size = New System.Drawing.Size(100, 22)
        Me.sabek.TabStop = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(205, 512)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 22)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "إجمالي الوارد"
        '
        'total_in
        '
        Me.total_in.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.total_in.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.total_in.Location = New System.Drawing.Point(290, 512)
        Me.total_in.Name = "total_in"
        Me.total_in.ReadOnly = True
        Me.total_in.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.total_in.Size = New System.Drawing.Size(100, 22)
        Me.total_in.TabStop = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(400, 512)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 22)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "إجمالي المنصرف"
        '
        'total_out
        '
        Me.total_out.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.total_out.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.total_out.Location = New System.Drawing.Point(495, 512)
        Me.total_out.Name = "total_out"
        Me.total_out.ReadOnly = True
        Me.total_out.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.total_out.Size = New System.Drawing.Size(100, 22)
        Me.total_out.TabStop = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(605, 512)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 22)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "صافي الفترة"
        '
        'safi
        '
        Me.safi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.safi.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.safi.Location = New System.Drawing.Point(680, 512)
        Me.safi.Name = "safi"
        Me.safi.ReadOnly = True
        Me.safi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.safi.Size = New System.Drawing.Size(100, 22)
        Me.safi.TabStop = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(790, 512)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 22)
        Me.Label10.TabIndex = 110
        Me.Label10.Text = "الرصيد الحالي"
        '
        'rased
        '
        Me.rased.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rased.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rased.Location = New System.Drawing.Point(875, 512)
        Me.rased.Name = "rased"
        Me.rased.ReadOnly = True
        Me.rased.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rased.Size = New System.Drawing.Size(105, 22)
        Me.rased.TabStop = False
        '
        'all_boxes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1000, 550)
        Me.Controls.Add(Me.rased)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.safi)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.total_out)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.total_in)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.sabek)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button6)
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
        Me.Controls.Add(Me.box_name0)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "all_boxes"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "الخزينة - حركة النقدية"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label0 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents box_name0 As ComboBox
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
    Friend WithEvents Button6 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents ListView1 As ListView
    Friend WithEvents h_m As ColumnHeader
    Friend WithEvents h_id_ky As ColumnHeader
    Friend WithEvents h_s_date As ColumnHeader
    Friend WithEvents h_ss_kind As ColumnHeader
    Friend WithEvents h_s_code As ColumnHeader
    Friend WithEvents h_amount0 As ColumnHeader
    Friend WithEvents h_amount As ColumnHeader
    Friend WithEvents h_ac_name As ColumnHeader
    Friend WithEvents h_box_name As ColumnHeader
    Friend WithEvents h_fs_ref As ColumnHeader
    Friend WithEvents Label6 As Label
    Friend WithEvents sabek As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents total_in As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents total_out As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents safi As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents rased As TextBox
End Class
