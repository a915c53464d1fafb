<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class doff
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(doff))
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.fs_baki = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.m = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ref = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.s_date = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.amount0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.box_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.memo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.id_ky = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.f_id_ky = New System.Windows.Forms.TextBox()
        Me.madfo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.bak = New System.Windows.Forms.TextBox()
        Me.oto00 = New System.Windows.Forms.TextBox()
        Me.id_ky0 = New System.Windows.Forms.TextBox()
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
        Me.ImageList1.Images.SetKeyName(3, "bullet_arrow_right.png")
        Me.ImageList1.Images.SetKeyName(4, "Delete-16.png")
        Me.ImageList1.Images.SetKeyName(5, "tick.png")
        Me.ImageList1.Images.SetKeyName(6, "Shutdown-482.png")
        Me.ImageList1.Images.SetKeyName(7, "printer.png")
        Me.ImageList1.Images.SetKeyName(8, "Extras-1-(52).png")
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Delete-16.png")
        '
        'fs_baki
        '
        Me.fs_baki.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_baki.BackColor = System.Drawing.SystemColors.Control
        Me.fs_baki.Enabled = False
        Me.fs_baki.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.fs_baki.Location = New System.Drawing.Point(634, 20)
        Me.fs_baki.Name = "fs_baki"
        Me.fs_baki.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_baki.Size = New System.Drawing.Size(131, 27)
        Me.fs_baki.TabIndex = 8
        Me.fs_baki.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(645, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(123, 17)
        Me.Label11.TabIndex = 195
        Me.Label11.Text = "المتبقي في الفاتورة"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.bak)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.madfo)
        Me.Panel2.Controls.Add(Me.fs_baki)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Location = New System.Drawing.Point(12, 20)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(768, 49)
        Me.Panel2.TabIndex = 205
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(792, 14)
        Me.Panel4.TabIndex = 207
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Extras-1-(38).png")
        Me.ImageList2.Images.SetKeyName(1, "add2.png")
        Me.ImageList2.Images.SetKeyName(2, "check2.png")
        Me.ImageList2.Images.SetKeyName(3, "bullet_arrow_right.png")
        Me.ImageList2.Images.SetKeyName(4, "Delete-16.png")
        Me.ImageList2.Images.SetKeyName(5, "tick.png")
        Me.ImageList2.Images.SetKeyName(6, "Shutdown-482.png")
        Me.ImageList2.Images.SetKeyName(7, "printer.png")
        Me.ImageList2.Images.SetKeyName(8, "Extras-1-(52).png")
        Me.ImageList2.Images.SetKeyName(9, "arrow_turn_right.png")
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 6
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(10, 241)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 44)
        Me.Button10.TabIndex = 8
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.m, Me.oto, Me.ColumnHeader1, Me.ref, Me.s_date, Me.amount0, Me.box_name, Me.memo, Me.id_ky})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem3})
        Me.ListView1.Location = New System.Drawing.Point(10, 72)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(770, 164)
        Me.ListView1.TabIndex = 208
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'm
        '
        Me.m.Text = "م"
        Me.m.Width = 30
        '
        'oto
        '
        Me.oto.Text = "oto"
        Me.oto.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "رقم السند"
        Me.ColumnHeader1.Width = 70
        '
        'ref
        '
        Me.ref.Text = "المرجع"
        '
        's_date
        '
        Me.s_date.Text = "التاريخ"
        Me.s_date.Width = 80
        '
        'amount0
        '
        Me.amount0.Text = "المبلغ"
        Me.amount0.Width = 70
        '
        'box_name
        '
        Me.box_name.Text = "الخزينة"
        Me.box_name.Width = 178
        '
        'memo
        '
        Me.memo.Text = "ملاحظات"
        Me.memo.Width = 252
        '
        'id_ky
        '
        Me.id_ky.Width = 0
        '
        'f_id_ky
        '
        Me.f_id_ky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f_id_ky.BackColor = System.Drawing.SystemColors.Control
        Me.f_id_ky.Enabled = False
        Me.f_id_ky.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.f_id_ky.Location = New System.Drawing.Point(376, 253)
        Me.f_id_ky.Name = "f_id_ky"
        Me.f_id_ky.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f_id_ky.Size = New System.Drawing.Size(131, 24)
        Me.f_id_ky.TabIndex = 209
        Me.f_id_ky.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.f_id_ky.Visible = False
        '
        'madfo
        '
        Me.madfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.madfo.BackColor = System.Drawing.SystemColors.Control
        Me.madfo.Enabled = False
        Me.madfo.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.madfo.Location = New System.Drawing.Point(497, 20)
        Me.madfo.Name = "madfo"
        Me.madfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.madfo.Size = New System.Drawing.Size(131, 27)
        Me.madfo.TabIndex = 196
        Me.madfo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(496, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 17)
        Me.Label1.TabIndex = 197
        Me.Label1.Text = "المسدد بسندات قبض"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(387, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 17)
        Me.Label2.TabIndex = 199
        Me.Label2.Text = "المبلغ المتبقي"
        '
        'bak
        '
        Me.bak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bak.BackColor = System.Drawing.SystemColors.Control
        Me.bak.Enabled = False
        Me.bak.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.bak.Location = New System.Drawing.Point(364, 20)
        Me.bak.Name = "bak"
        Me.bak.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.bak.Size = New System.Drawing.Size(131, 27)
        Me.bak.TabIndex = 198
        Me.bak.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'oto00
        '
        Me.oto00.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto00.BackColor = System.Drawing.SystemColors.Control
        Me.oto00.Enabled = False
        Me.oto00.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.oto00.Location = New System.Drawing.Point(509, 253)
        Me.oto00.Name = "oto00"
        Me.oto00.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto00.Size = New System.Drawing.Size(131, 24)
        Me.oto00.TabIndex = 210
        Me.oto00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.oto00.Visible = False
        '
        'id_ky0
        '
        Me.id_ky0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.id_ky0.BackColor = System.Drawing.SystemColors.Control
        Me.id_ky0.Enabled = False
        Me.id_ky0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.id_ky0.Location = New System.Drawing.Point(646, 253)
        Me.id_ky0.Name = "id_ky0"
        Me.id_ky0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.id_ky0.Size = New System.Drawing.Size(131, 24)
        Me.id_ky0.TabIndex = 211
        Me.id_ky0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.id_ky0.Visible = False
        '
        'doff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(792, 297)
        Me.Controls.Add(Me.id_ky0)
        Me.Controls.Add(Me.oto00)
        Me.Controls.Add(Me.f_id_ky)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "doff"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "دفعات السداد"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents fs_baki As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents m As System.Windows.Forms.ColumnHeader
    Friend WithEvents oto As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ref As System.Windows.Forms.ColumnHeader
    Friend WithEvents s_date As System.Windows.Forms.ColumnHeader
    Friend WithEvents amount0 As System.Windows.Forms.ColumnHeader
    Friend WithEvents box_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents memo As System.Windows.Forms.ColumnHeader
    Friend WithEvents id_ky As System.Windows.Forms.ColumnHeader
    Friend WithEvents f_id_ky As System.Windows.Forms.TextBox
    Friend WithEvents madfo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bak As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents oto00 As System.Windows.Forms.TextBox
    Friend WithEvents id_ky0 As System.Windows.Forms.TextBox
End Class
