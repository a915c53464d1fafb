<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class regest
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
        Me.lbl0 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.u_name = New System.Windows.Forms.Label()
        Me.u_lvl = New System.Windows.Forms.Label()
        Me.b_name = New System.Windows.Forms.Label()
        Me.s_name = New System.Windows.Forms.Label()
        Me.y_name = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl0
        '
        Me.lbl0.Font = New System.Drawing.Font("Segoe UI Semilight", 18.0!)
        Me.lbl0.Location = New System.Drawing.Point(1, 10)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(585, 40)
        Me.lbl0.TabIndex = 11
        Me.lbl0.Text = "تم تسجيل الدخول بنجاح"
        Me.lbl0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 28)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "المستخدم :"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 28)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "الصلاحية :"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 28)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "الفرع :"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 28)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "المخزن :"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 28)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "السنة المالية :"
        '
        'u_name
        '
        Me.u_name.Location = New System.Drawing.Point(190, 60)
        Me.u_name.Name = "u_name"
        Me.u_name.Size = New System.Drawing.Size(350, 28)
        Me.u_name.TabIndex = 6
        '
        'u_lvl
        '
        Me.u_lvl.Location = New System.Drawing.Point(190, 90)
        Me.u_lvl.Name = "u_lvl"
        Me.u_lvl.Size = New System.Drawing.Size(350, 28)
        Me.u_lvl.TabIndex = 7
        '
        'b_name
        '
        Me.b_name.Location = New System.Drawing.Point(190, 120)
        Me.b_name.Name = "b_name"
        Me.b_name.Size = New System.Drawing.Size(350, 28)
        Me.b_name.TabIndex = 8
        '
        's_name
        '
        Me.s_name.Location = New System.Drawing.Point(190, 150)
        Me.s_name.Name = "s_name"
        Me.s_name.Size = New System.Drawing.Size(350, 28)
        Me.s_name.TabIndex = 9
        '
        'y_name
        '
        Me.y_name.Location = New System.Drawing.Point(190, 180)
        Me.y_name.Name = "y_name"
        Me.y_name.Size = New System.Drawing.Size(350, 28)
        Me.y_name.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI Semilight", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(235, 220)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(117, 50)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "موافق"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'regest
        '
        Me.AcceptButton = Me.Button3
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.CancelButton = Me.Button3
        Me.ClientSize = New System.Drawing.Size(587, 290)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.y_name)
        Me.Controls.Add(Me.s_name)
        Me.Controls.Add(Me.b_name)
        Me.Controls.Add(Me.u_lvl)
        Me.Controls.Add(Me.u_name)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl0)
        Me.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "regest"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مرحباً"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl0 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents u_name As System.Windows.Forms.Label
    Friend WithEvents u_lvl As System.Windows.Forms.Label
    Friend WithEvents b_name As System.Windows.Forms.Label
    Friend WithEvents s_name As System.Windows.Forms.Label
    Friend WithEvents y_name As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
