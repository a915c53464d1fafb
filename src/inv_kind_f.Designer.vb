<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class inv_kind_f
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(inv_kind_f))
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.list1 = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.list2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.descr = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(801, 44)
        Me.Panel1.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(471, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(318, 42)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "أنواع وأشكال نماذج الفواتير والسندات"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 21
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(22, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(131, 40)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "حفظ / إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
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
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(547, 70)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(242, 36)
        Me.Label20.TabIndex = 99
        Me.Label20.Text = "اختر السند"
        '
        'list1
        '
        Me.list1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.list1.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.list1.FormattingEnabled = True
        Me.list1.ItemHeight = 24
        Me.list1.Items.AddRange(New Object() {"عرض أسعار", "فاتورة مبيعات", "مردودات مبيعات", "مشتريات", "مردودات مشتريات", "سند جرد", "سند تسوية"})
        Me.list1.Location = New System.Drawing.Point(498, 115)
        Me.list1.Name = "list1"
        Me.list1.Size = New System.Drawing.Size(268, 196)
        Me.list1.TabIndex = 100
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(547, 326)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(242, 31)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "اختر النموذج"
        '
        'Pic1
        '
        Me.Pic1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic1.Location = New System.Drawing.Point(22, 114)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(456, 367)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 105
        Me.Pic1.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(241, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(242, 31)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "شكل النموذج"
        '
        'list2
        '
        Me.list2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.list2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.list2.BackColor = System.Drawing.SystemColors.Window
        Me.list2.CheckBoxes = True
        Me.list2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.list2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.list2.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.list2.FullRowSelect = True
        Me.list2.GridLines = True
        Me.list2.HideSelection = False
        ListViewItem9.StateImageIndex = 0
        Me.list2.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem9})
        Me.list2.Location = New System.Drawing.Point(498, 360)
        Me.list2.MultiSelect = False
        Me.list2.Name = "list2"
        Me.list2.RightToLeftLayout = True
        Me.list2.Size = New System.Drawing.Size(268, 121)
        Me.list2.TabIndex = 107
        Me.list2.UseCompatibleStateImageBehavior = False
        Me.list2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "نوع النموذج"
        Me.ColumnHeader2.Width = 200
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(498, 78)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(100, 20)
        Me.Text1.TabIndex = 108
        Me.Text1.Visible = False
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(498, 52)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(100, 20)
        Me.Text2.TabIndex = 109
        Me.Text2.Visible = False
        '
        'descr
        '
        Me.descr.Location = New System.Drawing.Point(22, 487)
        Me.descr.Multiline = True
        Me.descr.Name = "descr"
        Me.descr.Size = New System.Drawing.Size(744, 40)
        Me.descr.TabIndex = 110
        Me.descr.Text = "0"
        '
        'inv_kind_f
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(801, 539)
        Me.Controls.Add(Me.descr)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.list2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.list1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "inv_kind_f"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اختيار أنواع نماذج الفواتير"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents list1 As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents list2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents descr As System.Windows.Forms.TextBox
End Class
