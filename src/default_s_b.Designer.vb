<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class default_s_b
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(default_s_b))
        Me.box_name = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sale_price = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.stor_name = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'box_name
        '
        Me.box_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.box_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.box_name.FormattingEnabled = True
        Me.box_name.Location = New System.Drawing.Point(85, 62)
        Me.box_name.Name = "box_name"
        Me.box_name.Size = New System.Drawing.Size(134, 24)
        Me.box_name.TabIndex = 149
        Me.box_name.TabStop = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(31, 65)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 17)
        Me.Label13.TabIndex = 148
        Me.Label13.Text = "الحزينة"
        '
        'sale_price
        '
        Me.sale_price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sale_price.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sale_price.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sale_price.FormattingEnabled = True
        Me.sale_price.Location = New System.Drawing.Point(85, 100)
        Me.sale_price.Name = "sale_price"
        Me.sale_price.Size = New System.Drawing.Size(134, 24)
        Me.sale_price.TabIndex = 147
        Me.sale_price.TabStop = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(15, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 17)
        Me.Label4.TabIndex = 146
        Me.Label4.Text = "سعر البيع"
        '
        'stor_name
        '
        Me.stor_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stor_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_name.FormattingEnabled = True
        Me.stor_name.Location = New System.Drawing.Point(85, 26)
        Me.stor_name.Name = "stor_name"
        Me.stor_name.Size = New System.Drawing.Size(134, 24)
        Me.stor_name.TabIndex = 145
        Me.stor_name.TabStop = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(30, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 17)
        Me.Label6.TabIndex = 144
        Me.Label6.Text = "المخزن"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(202, 164)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(94, 38)
        Me.Button10.TabIndex = 150
        Me.Button10.Text = "موافق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Apply_32x32.png")
        Me.ImageList1.Images.SetKeyName(1, "Undo_32x32.png")
        '
        'default_s_b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(308, 214)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.stor_name)
        Me.Controls.Add(Me.box_name)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sale_price)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "default_s_b"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "افتراضيات"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents stor_name As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sale_price As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents box_name As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
