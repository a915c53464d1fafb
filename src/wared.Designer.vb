<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wared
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(wared))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNote = New System.Windows.Forms.Button()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.id_ky0 = New System.Windows.Forms.TextBox()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "arrow_turn_right.png")
        Me.ImageList1.Images.SetKeyName(1, "arrow_left.png")
        Me.ImageList1.Images.SetKeyName(2, "bullet_arrow_right.png")
        Me.ImageList1.Images.SetKeyName(3, "add2.png")
        Me.ImageList1.Images.SetKeyName(4, "tick.png")
        Me.ImageList1.Images.SetKeyName(5, "printer.png")
        Me.ImageList1.Images.SetKeyName(6, "delete2.png")
        Me.ImageList1.Images.SetKeyName(7, "barcode.png")
        Me.ImageList1.Images.SetKeyName(8, "tag_blue_edit.png")
        Me.ImageList1.Images.SetKeyName(9, "hand_property.png")
        Me.ImageList1.Images.SetKeyName(10, "Shutdown-48.png")
        Me.ImageList1.Images.SetKeyName(11, "Shutdown-482.png")
        Me.ImageList1.Images.SetKeyName(12, "row_add_before.png")
        Me.ImageList1.Images.SetKeyName(13, "Save as-100.png")
        Me.ImageList1.Images.SetKeyName(14, "skins.png")
        Me.ImageList1.Images.SetKeyName(15, "Refund-48.png")
        Me.ImageList1.Images.SetKeyName(16, "Banknotes-48.png")
        Me.ImageList1.Images.SetKeyName(17, "Extras-1-(52).png")
        Me.ImageList1.Images.SetKeyName(18, "gear.png")
        Me.ImageList1.Images.SetKeyName(19, "icons8-Cash in Hand-50.png")
        Me.ImageList1.Images.SetKeyName(20, "emotion_grin.png")
        Me.ImageList1.Images.SetKeyName(21, "icons8-Receive Cash-64.png")
        Me.ImageList1.Images.SetKeyName(22, "Map Pin-64cc.png")
        Me.ImageList1.Images.SetKeyName(23, "navigate_right.png")
        Me.ImageList1.Images.SetKeyName(24, "ADateOccurring_32x32.png")
        Me.ImageList1.Images.SetKeyName(25, "One Way Transition-32.png")
        Me.ImageList1.Images.SetKeyName(26, "tab_edit.png")
        Me.ImageList1.Images.SetKeyName(27, "tag_blue_edit.png")
        Me.ImageList1.Images.SetKeyName(28, "Convert_32x32.png")
        Me.ImageList1.Images.SetKeyName(29, "Barcode_32x32.png")
        Me.ImageList1.Images.SetKeyName(30, "icons8-health-book-64.png")
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "arrow_turn_right.png")
        Me.ImageList4.Images.SetKeyName(1, "arrow_left.png")
        Me.ImageList4.Images.SetKeyName(2, "bullet_arrow_right.png")
        Me.ImageList4.Images.SetKeyName(3, "add2.png")
        Me.ImageList4.Images.SetKeyName(4, "tick.png")
        Me.ImageList4.Images.SetKeyName(5, "printer.png")
        Me.ImageList4.Images.SetKeyName(6, "delete2.png")
        Me.ImageList4.Images.SetKeyName(7, "barcode.png")
        Me.ImageList4.Images.SetKeyName(8, "tag_blue_edit.png")
        Me.ImageList4.Images.SetKeyName(9, "hand_property.png")
        Me.ImageList4.Images.SetKeyName(10, "Shutdown-48.png")
        Me.ImageList4.Images.SetKeyName(11, "Shutdown-482.png")
        Me.ImageList4.Images.SetKeyName(12, "row_add_before.png")
        Me.ImageList4.Images.SetKeyName(13, "Save as-100.png")
        Me.ImageList4.Images.SetKeyName(14, "skins.png")
        Me.ImageList4.Images.SetKeyName(15, "Refund-48.png")
        Me.ImageList4.Images.SetKeyName(16, "Banknotes-48.png")
        Me.ImageList4.Images.SetKeyName(17, "Extras-1-(52).png")
        Me.ImageList4.Images.SetKeyName(18, "gear.png")
        Me.ImageList4.Images.SetKeyName(19, "icons8-Cash in Hand-50.png")
        Me.ImageList4.Images.SetKeyName(20, "emotion_grin.png")
        Me.ImageList4.Images.SetKeyName(21, "icons8-Receive Cash-64.png")
        Me.ImageList4.Images.SetKeyName(22, "Map Pin-64cc.png")
        Me.ImageList4.Images.SetKeyName(23, "navigate_right.png")
        Me.ImageList4.Images.SetKeyName(24, "ADateOccurring_32x32.png")
        Me.ImageList4.Images.SetKeyName(25, "One Way Transition-32.png")
        Me.ImageList4.Images.SetKeyName(26, "tab_edit.png")
        Me.ImageList4.Images.SetKeyName(27, "tag_blue_edit.png")
        Me.ImageList4.Images.SetKeyName(28, "Convert_32x32.png")
        Me.ImageList4.Images.SetKeyName(29, "icons8-speech-bubble-64.png")
        Me.ImageList4.Images.SetKeyName(30, "BOFolder_16x16.png")
        Me.ImageList4.Images.SetKeyName(31, "icons8-comments-64.png")
        Me.ImageList4.Images.SetKeyName(32, "printer.png")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Pin-50.png")
        Me.ImageList2.Images.SetKeyName(1, "Pin Filled-50.png")
        Me.ImageList2.Images.SetKeyName(2, "row_add_before4.png")
        Me.ImageList2.Images.SetKeyName(3, "DoubleNext_16x16.png")
        Me.ImageList2.Images.SetKeyName(4, "AddNewDataSource_32x32.png")
        Me.ImageList2.Images.SetKeyName(5, "ZoomIn_32x32.png")
        Me.ImageList2.Images.SetKeyName(6, "Inbox_32x32.png")
        Me.ImageList2.Images.SetKeyName(7, "Available Updates-80.png")
        Me.ImageList2.Images.SetKeyName(8, "icons8-sync-64.png")
        Me.ImageList2.Images.SetKeyName(9, "icons8-available-updates-48.png")
        Me.ImageList2.Images.SetKeyName(10, "Article_32x32.png")
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 331)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(891, 54)
        Me.Panel3.TabIndex = 156
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageKey = "Shutdown-482.png"
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(13, 8)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(115, 37)
        Me.Button10.TabIndex = 36
        Me.Button10.TabStop = False
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel2.Controls.Add(Me.hala2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(891, 30)
        Me.Panel2.TabIndex = 154
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(12, 0)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(133, 32)
        Me.hala2.TabIndex = 175
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(700, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "سجل الوارد"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(891, 30)
        Me.Panel1.TabIndex = 154
        '
        'Button27
        '
        Me.Button27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button27.ImageIndex = 32
        Me.Button27.ImageList = Me.ImageList4
        Me.Button27.Location = New System.Drawing.Point(15, 122)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(82, 31)
        Me.Button27.TabIndex = 269
        Me.Button27.Text = "طباعة"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button21.BackColor = System.Drawing.SystemColors.Control
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.Enabled = False
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button21.ImageIndex = 6
        Me.Button21.ImageList = Me.ImageList4
        Me.Button21.Location = New System.Drawing.Point(15, 85)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(82, 31)
        Me.Button21.TabIndex = 268
        Me.Button21.Text = "حذف"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.UseVisualStyleBackColor = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.SimpleButton4.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton4.ImageOptions.ImageIndex = 28
        Me.SimpleButton4.ImageOptions.ImageList = Me.ImageList1
        Me.SimpleButton4.Location = New System.Drawing.Point(242, 42)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(39, 38)
        Me.SimpleButton4.TabIndex = 267
        '
        'BtnNote
        '
        Me.BtnNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnNote.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNote.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnNote.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.BtnNote.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.BtnNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNote.Image = CType(resources.GetObject("BtnNote.Image"), System.Drawing.Image)
        Me.BtnNote.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnNote.Location = New System.Drawing.Point(103, 41)
        Me.BtnNote.Name = "BtnNote"
        Me.BtnNote.Size = New System.Drawing.Size(133, 39)
        Me.BtnNote.TabIndex = 266
        Me.BtnNote.Text = "إضافة ملاحظة"
        Me.BtnNote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnNote.UseVisualStyleBackColor = False
        '
        'ListView2
        '
        Me.ListView2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView2.BackColor = System.Drawing.SystemColors.Window
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView2.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.ListView2.Location = New System.Drawing.Point(104, 85)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.RightToLeftLayout = True
        Me.ListView2.Size = New System.Drawing.Size(775, 241)
        Me.ListView2.TabIndex = 265
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = ""
        Me.ColumnHeader10.Width = 0
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "id_ky_sub"
        Me.ColumnHeader11.Width = 0
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "تاريخ الملاحظة"
        Me.ColumnHeader12.Width = 159
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "الملاحظة"
        Me.ColumnHeader14.Width = 459
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "بواسطة"
        Me.ColumnHeader15.Width = 138
        '
        'id_ky0
        '
        Me.id_ky0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.id_ky0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.id_ky0.Location = New System.Drawing.Point(342, 51)
        Me.id_ky0.Name = "id_ky0"
        Me.id_ky0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.id_ky0.Size = New System.Drawing.Size(67, 20)
        Me.id_ky0.TabIndex = 270
        Me.id_ky0.Visible = False
        '
        'wared
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(891, 385)
        Me.Controls.Add(Me.id_ky0)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.BtnNote)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "wared"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "وارد"
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnNote As System.Windows.Forms.Button
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents id_ky0 As System.Windows.Forms.TextBox
End Class
