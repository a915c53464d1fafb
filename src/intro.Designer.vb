<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class intro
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.t_server = New System.Windows.Forms.TextBox()
        Me.t_port = New System.Windows.Forms.TextBox()
        Me.t_db = New System.Windows.Forms.TextBox()
        Me.t_user = New System.Windows.Forms.TextBox()
        Me.t_pass = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lbl_msg = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 24)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "اسم الخادم Server"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 24)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "المنفذ Port"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 24)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "قاعدة البيانات Database"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 24)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "اسم المستخدم User"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 24)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "كلمة المرور Password"
        '
        't_server
        '
        Me.t_server.Location = New System.Drawing.Point(150, 17)
        Me.t_server.Name = "t_server"
        Me.t_server.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t_server.Size = New System.Drawing.Size(280, 24)
        Me.t_server.TabIndex = 0
        Me.t_server.Text = "127.0.0.1"
        '
        't_port
        '
        Me.t_port.Location = New System.Drawing.Point(150, 52)
        Me.t_port.Name = "t_port"
        Me.t_port.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t_port.Size = New System.Drawing.Size(100, 24)
        Me.t_port.TabIndex = 1
        Me.t_port.Text = "1433"
        '
        't_db
        '
        Me.t_db.Location = New System.Drawing.Point(150, 87)
        Me.t_db.Name = "t_db"
        Me.t_db.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t_db.Size = New System.Drawing.Size(280, 24)
        Me.t_db.TabIndex = 2
        '
        't_user
        '
        Me.t_user.Location = New System.Drawing.Point(150, 122)
        Me.t_user.Name = "t_user"
        Me.t_user.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t_user.Size = New System.Drawing.Size(280, 24)
        Me.t_user.TabIndex = 3
        Me.t_user.Text = "sa"
        '
        't_pass
        '
        Me.t_pass.Location = New System.Drawing.Point(150, 157)
        Me.t_pass.Name = "t_pass"
        Me.t_pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.t_pass.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t_pass.Size = New System.Drawing.Size(280, 24)
        Me.t_pass.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(12, 200)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 38)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "اختبار الاتصال"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(160, 200)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 38)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "حفظ Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(308, 200)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(122, 38)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "خروج Exit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbl_msg
        '
        Me.lbl_msg.ForeColor = System.Drawing.Color.Maroon
        Me.lbl_msg.Location = New System.Drawing.Point(12, 250)
        Me.lbl_msg.Name = "lbl_msg"
        Me.lbl_msg.Size = New System.Drawing.Size(418, 60)
        Me.lbl_msg.TabIndex = 15
        '
        'intro
        '
        Me.AcceptButton = Me.Button2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(444, 320)
        Me.Controls.Add(Me.lbl_msg)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.t_pass)
        Me.Controls.Add(Me.t_user)
        Me.Controls.Add(Me.t_db)
        Me.Controls.Add(Me.t_port)
        Me.Controls.Add(Me.t_server)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "intro"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إعداد الاتصال بقاعدة البيانات"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents t_server As System.Windows.Forms.TextBox
    Friend WithEvents t_port As System.Windows.Forms.TextBox
    Friend WithEvents t_db As System.Windows.Forms.TextBox
    Friend WithEvents t_user As System.Windows.Forms.TextBox
    Friend WithEvents t_pass As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lbl_msg As System.Windows.Forms.Label
End Class
