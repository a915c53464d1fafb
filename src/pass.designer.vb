<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pass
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pass))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.inpass = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.yr_in = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Branche_Name = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.branch_id = New System.Windows.Forms.TextBox()
        Me.default_stor = New System.Windows.Forms.TextBox()
        Me.IncCrect = New System.Windows.Forms.Label()
        Me.uname = New System.Windows.Forms.ComboBox()
        Me.User_ID = New System.Windows.Forms.TextBox()
        Me.test = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(553, 118)
        Me.Panel1.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(412, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(130, 103)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(5, 118)
        Me.Panel4.TabIndex = 118
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(309, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 16)
        Me.Label3.TabIndex = 117
        Me.Label3.Text = "قبض - صرف - أرصدة"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(254, 115)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 116
        Me.PictureBox2.TabStop = False
        '
        'inpass
        '
        Me.inpass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.inpass.Location = New System.Drawing.Point(17, 244)
        Me.inpass.Name = "inpass"
        Me.inpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.inpass.Size = New System.Drawing.Size(266, 26)
        Me.inpass.TabIndex = 1
        Me.inpass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel2.Controls.Add(Me.yr_in)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 354)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(553, 54)
        Me.Panel2.TabIndex = 14
        '
        'yr_in
        '
        Me.yr_in.BackColor = System.Drawing.Color.Transparent
        Me.yr_in.Font = New System.Drawing.Font("justagain DIN", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yr_in.ForeColor = System.Drawing.Color.White
        Me.yr_in.Location = New System.Drawing.Point(250, 10)
        Me.yr_in.Name = "yr_in"
        Me.yr_in.Size = New System.Drawing.Size(75, 37)
        Me.yr_in.TabIndex = 13
        Me.yr_in.Text = "0"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(328, 7)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 40)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "السنة المالية     Year of entry"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(434, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 40)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "الدعم الفني Support"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(13, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "خروج Exit"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(17, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(266, 27)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "أدخل كلمة المرور"
        '
        'Branche_Name
        '
        Me.Branche_Name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Branche_Name.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Branche_Name.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.Branche_Name.FormattingEnabled = True
        Me.Branche_Name.ItemHeight = 21
        Me.Branche_Name.Location = New System.Drawing.Point(17, 303)
        Me.Branche_Name.Name = "Branche_Name"
        Me.Branche_Name.Size = New System.Drawing.Size(266, 29)
        Me.Branche_Name.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(17, 155)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 27)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "اختر اسم المستخدم"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("justagain DIN", 20.0!)
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(341, 145)
        Me.Button3.Name = "Button3"
        Me.Button3.Padding = New System.Windows.Forms.Padding(0, 15, 0, 0)
        Me.Button3.Size = New System.Drawing.Size(199, 187)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "دخول Login"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button26.BackgroundImage = CType(resources.GetObject("Button26.BackgroundImage"), System.Drawing.Image)
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button26.ForeColor = System.Drawing.Color.Black
        Me.Button26.Location = New System.Drawing.Point(288, 303)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(47, 28)
        Me.Button26.TabIndex = 115
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button26.UseVisualStyleBackColor = False
        Me.Button26.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(553, 5)
        Me.Panel3.TabIndex = 116
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(17, 273)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(266, 27)
        Me.Label4.TabIndex = 118
        Me.Label4.Text = "اختر اسم  الفرع"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(181, 276)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 24)
        Me.Label5.TabIndex = 121
        Me.Label5.Text = "Branch Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(197, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 24)
        Me.Label6.TabIndex = 119
        Me.Label6.Text = "User Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(146, 219)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 24)
        Me.Label7.TabIndex = 120
        Me.Label7.Text = "Type the password"
        '
        'branch_id
        '
        Me.branch_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.branch_id.Location = New System.Drawing.Point(288, 244)
        Me.branch_id.Name = "branch_id"
        Me.branch_id.Size = New System.Drawing.Size(37, 26)
        Me.branch_id.TabIndex = 122
        Me.branch_id.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.branch_id.Visible = False
        '
        'default_stor
        '
        Me.default_stor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.default_stor.Location = New System.Drawing.Point(393, 124)
        Me.default_stor.Name = "default_stor"
        Me.default_stor.Size = New System.Drawing.Size(59, 26)
        Me.default_stor.TabIndex = 123
        Me.default_stor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.default_stor.Visible = False
        '
        'IncCrect
        '
        Me.IncCrect.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.IncCrect.ForeColor = System.Drawing.Color.Red
        Me.IncCrect.Location = New System.Drawing.Point(17, 128)
        Me.IncCrect.Name = "IncCrect"
        Me.IncCrect.Size = New System.Drawing.Size(266, 27)
        Me.IncCrect.TabIndex = 124
        Me.IncCrect.Text = "اسم المستخدم غير صحيح"
        Me.IncCrect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IncCrect.Visible = False
        '
        'uname
        '
        Me.uname.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uname.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.uname.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.uname.FormattingEnabled = True
        Me.uname.ItemHeight = 21
        Me.uname.Location = New System.Drawing.Point(17, 184)
        Me.uname.Name = "uname"
        Me.uname.Size = New System.Drawing.Size(266, 29)
        Me.uname.TabIndex = 0
        '
        'User_ID
        '
        Me.User_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.User_ID.Location = New System.Drawing.Point(288, 185)
        Me.User_ID.Name = "User_ID"
        Me.User_ID.Size = New System.Drawing.Size(37, 26)
        Me.User_ID.TabIndex = 126
        Me.User_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.User_ID.Visible = False
        '
        'test
        '
        Me.test.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.test.AutoSize = True
        Me.test.BackColor = System.Drawing.Color.Transparent
        Me.test.Font = New System.Drawing.Font("justagain Segoe UI", 8.0!)
        Me.test.ForeColor = System.Drawing.Color.Red
        Me.test.Location = New System.Drawing.Point(285, 124)
        Me.test.Name = "test"
        Me.test.Size = New System.Drawing.Size(112, 39)
        Me.test.TabIndex = 265
        Me.test.Text = "في النسخة التجريبية :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "اسم المستخد = admin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "بدون كلمة مرور"
        '
        'pass
        '
        Me.AcceptButton = Me.Button3
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(553, 408)
        Me.Controls.Add(Me.test)
        Me.Controls.Add(Me.User_ID)
        Me.Controls.Add(Me.uname)
        Me.Controls.Add(Me.default_stor)
        Me.Controls.Add(Me.branch_id)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Branche_Name)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.inpass)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.IncCrect)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "pass"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "شاشة الدخول"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents inpass As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Branche_Name As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents yr_in As System.Windows.Forms.Label
    Friend WithEvents Button26 As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents branch_id As TextBox
    Friend WithEvents default_stor As TextBox
    Friend WithEvents IncCrect As Label
    Friend WithEvents uname As ComboBox
    Friend WithEvents User_ID As TextBox
    Friend WithEvents test As Label
End Class
