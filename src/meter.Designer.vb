<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class meter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(meter))
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.st04 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.st03 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.st02 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.st01 = New DevExpress.XtraEditors.SpinEdit()
        Me.stamp_img = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.sign_img = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.si04 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.si03 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.si02 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.si01 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.st04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stamp_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sign_img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.si04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.si03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.si02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.si01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(12, 364)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 39)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "موفق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "check2.png")
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.st04)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.st03)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.st02)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.st01)
        Me.GroupBox1.Controls.Add(Me.stamp_img)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(488, 154)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "الختم"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(186, 97)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 308
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'st04
        '
        Me.st04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.st04.EditValue = New Decimal(New Integer() {49023, 0, 0, 131072})
        Me.st04.Location = New System.Drawing.Point(292, 100)
        Me.st04.Name = "st04"
        Me.st04.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.st04.Properties.Appearance.Options.UseFont = True
        Me.st04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.st04.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.st04.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.st04.Size = New System.Drawing.Size(87, 24)
        Me.st04.TabIndex = 307
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(385, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 17)
        Me.Label4.TabIndex = 306
        Me.Label4.Text = "المسافة من اليسار"
        '
        'st03
        '
        Me.st03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.st03.EditValue = New Decimal(New Integer() {28993, 0, 0, 131072})
        Me.st03.Location = New System.Drawing.Point(292, 74)
        Me.st03.Name = "st03"
        Me.st03.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.st03.Properties.Appearance.Options.UseFont = True
        Me.st03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.st03.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.st03.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.st03.Size = New System.Drawing.Size(87, 24)
        Me.st03.TabIndex = 305
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(385, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 17)
        Me.Label3.TabIndex = 304
        Me.Label3.Text = "المسافة من أعلى"
        '
        'st02
        '
        Me.st02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.st02.EditValue = New Decimal(New Integer() {3404256, 0, 0, 262144})
        Me.st02.Location = New System.Drawing.Point(292, 48)
        Me.st02.Name = "st02"
        Me.st02.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.st02.Properties.Appearance.Options.UseFont = True
        Me.st02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.st02.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.st02.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.st02.Size = New System.Drawing.Size(87, 24)
        Me.st02.TabIndex = 303
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(385, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 17)
        Me.Label2.TabIndex = 302
        Me.Label2.Text = "الارتفاع"
        '
        'st01
        '
        Me.st01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.st01.EditValue = New Decimal(New Integer() {4005861, 0, 0, 262144})
        Me.st01.Location = New System.Drawing.Point(292, 22)
        Me.st01.Name = "st01"
        Me.st01.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.st01.Properties.Appearance.Options.UseFont = True
        Me.st01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.st01.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.st01.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.st01.Size = New System.Drawing.Size(87, 24)
        Me.st01.TabIndex = 301
        '
        'stamp_img
        '
        Me.stamp_img.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stamp_img.ErrorImage = CType(resources.GetObject("stamp_img.ErrorImage"), System.Drawing.Image)
        Me.stamp_img.Location = New System.Drawing.Point(15, 19)
        Me.stamp_img.Name = "stamp_img"
        Me.stamp_img.Size = New System.Drawing.Size(127, 105)
        Me.stamp_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.stamp_img.TabIndex = 299
        Me.stamp_img.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(385, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 17)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "العرض"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(512, 20)
        Me.Panel1.TabIndex = 179
        '
        'sign_img
        '
        Me.sign_img.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sign_img.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sign_img.ErrorImage = CType(resources.GetObject("sign_img.ErrorImage"), System.Drawing.Image)
        Me.sign_img.Location = New System.Drawing.Point(15, 25)
        Me.sign_img.Name = "sign_img"
        Me.sign_img.Size = New System.Drawing.Size(127, 105)
        Me.sign_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.sign_img.TabIndex = 300
        Me.sign_img.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.si04)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.si03)
        Me.GroupBox2.Controls.Add(Me.sign_img)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.si02)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.si01)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 193)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(488, 154)
        Me.GroupBox2.TabIndex = 301
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "التوقيع"
        '
        'si04
        '
        Me.si04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.si04.EditValue = New Decimal(New Integer() {91079, 0, 0, 131072})
        Me.si04.Location = New System.Drawing.Point(292, 100)
        Me.si04.Name = "si04"
        Me.si04.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.si04.Properties.Appearance.Options.UseFont = True
        Me.si04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.si04.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.si04.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.si04.Size = New System.Drawing.Size(87, 24)
        Me.si04.TabIndex = 307
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(385, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 17)
        Me.Label5.TabIndex = 306
        Me.Label5.Text = "المسافة من اليسار"
        '
        'si03
        '
        Me.si03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.si03.EditValue = New Decimal(New Integer() {38378, 0, 0, 131072})
        Me.si03.Location = New System.Drawing.Point(292, 74)
        Me.si03.Name = "si03"
        Me.si03.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.si03.Properties.Appearance.Options.UseFont = True
        Me.si03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.si03.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.si03.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.si03.Size = New System.Drawing.Size(87, 24)
        Me.si03.TabIndex = 305
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(385, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 17)
        Me.Label6.TabIndex = 304
        Me.Label6.Text = "المسافة من أعلى"
        '
        'si02
        '
        Me.si02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.si02.EditValue = New Decimal(New Integer() {2465768, 0, 0, 262144})
        Me.si02.Location = New System.Drawing.Point(292, 48)
        Me.si02.Name = "si02"
        Me.si02.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.si02.Properties.Appearance.Options.UseFont = True
        Me.si02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.si02.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.si02.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.si02.Size = New System.Drawing.Size(87, 24)
        Me.si02.TabIndex = 303
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(385, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 17)
        Me.Label7.TabIndex = 302
        Me.Label7.Text = "الارتفاع"
        '
        'si01
        '
        Me.si01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.si01.EditValue = New Decimal(New Integer() {4614402, 0, 0, 262144})
        Me.si01.Location = New System.Drawing.Point(292, 22)
        Me.si01.Name = "si01"
        Me.si01.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.si01.Properties.Appearance.Options.UseFont = True
        Me.si01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.si01.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.si01.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.si01.Size = New System.Drawing.Size(87, 24)
        Me.si01.TabIndex = 301
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(385, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 17)
        Me.Label8.TabIndex = 177
        Me.Label8.Text = "العرض"
        '
        'meter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(512, 415)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "meter"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مقاسات"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.st04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stamp_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sign_img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.si04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.si03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.si02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.si01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button10 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents sign_img As PictureBox
    Friend WithEvents stamp_img As PictureBox
    Friend WithEvents st04 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label4 As Label
    Friend WithEvents st03 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents st02 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label2 As Label
    Friend WithEvents st01 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents si04 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label5 As Label
    Friend WithEvents si03 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label6 As Label
    Friend WithEvents si02 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label7 As Label
    Friend WithEvents si01 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label8 As Label
    Friend WithEvents Button1 As Button
End Class
