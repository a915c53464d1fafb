<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class acount_in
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(acount_in))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.s1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.frms = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.S_Mobile = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.branch_id0 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BrancheName0 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.reng = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.oto0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ac_kind = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ac_code = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ac_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ac_tax = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.s2 = New System.Windows.Forms.TextBox()
        Me.ac_kind00 = New System.Windows.Forms.TextBox()
        Me.coo = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.ImageList1.Images.SetKeyName(20, "report.png")
        Me.ImageList1.Images.SetKeyName(21, "barcode.png")
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.ImageIndex = 12
        Me.Button5.Location = New System.Drawing.Point(12, 350)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(106, 29)
        Me.Button5.TabIndex = 8
        Me.Button5.TabStop = False
        Me.Button5.Text = "إخفاء"
        Me.Button5.UseVisualStyleBackColor = False
        '
        's1
        '
        Me.s1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s1.Location = New System.Drawing.Point(432, 34)
        Me.s1.Name = "s1"
        Me.s1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.s1.Size = New System.Drawing.Size(162, 24)
        Me.s1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(403, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(194, 17)
        Me.Label4.TabIndex = 162
        Me.Label4.Text = "ابحث بالاسم"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frms
        '
        Me.frms.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frms.Enabled = False
        Me.frms.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.frms.Location = New System.Drawing.Point(254, 350)
        Me.frms.Name = "frms"
        Me.frms.ReadOnly = True
        Me.frms.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.frms.Size = New System.Drawing.Size(59, 24)
        Me.frms.TabIndex = 1
        Me.frms.TabStop = False
        Me.frms.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.S_Mobile)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.branch_id0)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.BrancheName0)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.reng)
        Me.Panel1.Controls.Add(Me.s1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(709, 65)
        Me.Panel1.TabIndex = 171
        '
        'S_Mobile
        '
        Me.S_Mobile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_Mobile.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.S_Mobile.Location = New System.Drawing.Point(283, 34)
        Me.S_Mobile.Name = "S_Mobile"
        Me.S_Mobile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_Mobile.Size = New System.Drawing.Size(143, 24)
        Me.S_Mobile.TabIndex = 331
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(283, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(146, 17)
        Me.Label2.TabIndex = 332
        Me.Label2.Text = "ابحث برقم الجوال"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'branch_id0
        '
        Me.branch_id0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.branch_id0.Enabled = False
        Me.branch_id0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.branch_id0.Location = New System.Drawing.Point(93, 5)
        Me.branch_id0.Name = "branch_id0"
        Me.branch_id0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.branch_id0.Size = New System.Drawing.Size(25, 20)
        Me.branch_id0.TabIndex = 330
        Me.branch_id0.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label5.Location = New System.Drawing.Point(270, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 329
        Me.Label5.Text = "الفرع"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'BrancheName0
        '
        Me.BrancheName0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrancheName0.BackColor = System.Drawing.SystemColors.Control
        Me.BrancheName0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.BrancheName0.FormattingEnabled = True
        Me.BrancheName0.Items.AddRange(New Object() {"كل الحسابات", "العملاء فقط", "الموردين فقط", "مندوبين المبيعات فقط", "الحسابات الأخرى فقط"})
        Me.BrancheName0.Location = New System.Drawing.Point(124, 5)
        Me.BrancheName0.Name = "BrancheName0"
        Me.BrancheName0.Size = New System.Drawing.Size(140, 21)
        Me.BrancheName0.TabIndex = 328
        Me.BrancheName0.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(621, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(85, 17)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "النوع"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'reng
        '
        Me.reng.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.reng.BackColor = System.Drawing.SystemColors.Control
        Me.reng.DisplayMember = "العام الحالي"
        Me.reng.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.reng.FormattingEnabled = True
        Me.reng.ItemHeight = 13
        Me.reng.Items.AddRange(New Object() {"الكل", "عميل", "مورد", "صندوق", "مندوب مبيعات", "حساب آخر"})
        Me.reng.Location = New System.Drawing.Point(600, 37)
        Me.reng.Name = "reng"
        Me.reng.Size = New System.Drawing.Size(106, 21)
        Me.reng.TabIndex = 176
        Me.reng.TabStop = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.ImageIndex = 12
        Me.Button1.Location = New System.Drawing.Point(12, 29)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 29)
        Me.Button1.TabIndex = 174
        Me.Button1.TabStop = False
        Me.Button1.Text = "جديد"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ListView1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 65)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(709, 279)
        Me.Panel2.TabIndex = 172
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto0, Me.ac_kind, Me.ac_code, Me.ac_name, Me.ac_tax})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(709, 279)
        Me.ListView1.TabIndex = 13
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'oto0
        '
        Me.oto0.Text = ""
        Me.oto0.Width = 0
        '
        'ac_kind
        '
        Me.ac_kind.Text = "النوع"
        Me.ac_kind.Width = 107
        '
        'ac_code
        '
        Me.ac_code.Text = "كود الحساب"
        Me.ac_code.Width = 140
        '
        'ac_name
        '
        Me.ac_name.Text = "اسم الحساب"
        Me.ac_name.Width = 333
        '
        'ac_tax
        '
        Me.ac_tax.Text = "ير خاضع"
        Me.ac_tax.Width = 0
        '
        's2
        '
        Me.s2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s2.Enabled = False
        Me.s2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s2.Location = New System.Drawing.Point(189, 350)
        Me.s2.Name = "s2"
        Me.s2.ReadOnly = True
        Me.s2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.s2.Size = New System.Drawing.Size(59, 24)
        Me.s2.TabIndex = 173
        Me.s2.TabStop = False
        Me.s2.Visible = False
        '
        'ac_kind00
        '
        Me.ac_kind00.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_kind00.Enabled = False
        Me.ac_kind00.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_kind00.Location = New System.Drawing.Point(124, 350)
        Me.ac_kind00.Name = "ac_kind00"
        Me.ac_kind00.ReadOnly = True
        Me.ac_kind00.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_kind00.Size = New System.Drawing.Size(59, 24)
        Me.ac_kind00.TabIndex = 175
        Me.ac_kind00.TabStop = False
        Me.ac_kind00.Visible = False
        '
        'coo
        '
        Me.coo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(646, 350)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(60, 17)
        Me.coo.TabIndex = 183
        Me.coo.Text = "0"
        '
        'acount_in
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button5
        Me.ClientSize = New System.Drawing.Size(709, 387)
        Me.Controls.Add(Me.coo)
        Me.Controls.Add(Me.ac_kind00)
        Me.Controls.Add(Me.s2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.frms)
        Me.Controls.Add(Me.Button5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "acount_in"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الحسابات"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents s1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents frms As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents oto0 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ac_kind As System.Windows.Forms.ColumnHeader
    Friend WithEvents ac_code As System.Windows.Forms.ColumnHeader
    Friend WithEvents ac_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents s2 As System.Windows.Forms.TextBox
    Friend WithEvents ac_tax As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ac_kind00 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents reng As System.Windows.Forms.ComboBox
    Friend WithEvents coo As System.Windows.Forms.Label
    Friend WithEvents branch_id0 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BrancheName0 As System.Windows.Forms.ComboBox
    Friend WithEvents S_Mobile As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
