<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class contorolform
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.date_def = New System.Windows.Forms.Label()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.aten = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "تاريخ العمل :"
        '
        'date_def
        '
        Me.date_def.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.date_def.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.date_def.Location = New System.Drawing.Point(135, 13)
        Me.date_def.Name = "date_def"
        Me.date_def.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_def.Size = New System.Drawing.Size(120, 26)
        Me.date_def.TabIndex = 2
        '
        'DTP1
        '
        Me.DTP1.CustomFormat = "dd/MM/yyyy"
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP1.Location = New System.Drawing.Point(265, 12)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(140, 24)
        Me.DTP1.TabIndex = 0
        '
        'aten
        '
        Me.aten.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.aten.Location = New System.Drawing.Point(12, 50)
        Me.aten.Name = "aten"
        Me.aten.Size = New System.Drawing.Size(393, 26)
        Me.aten.TabIndex = 3
        Me.aten.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aten.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'contorolform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 90)
        Me.ControlBox = False
        Me.Controls.Add(Me.aten)
        Me.Controls.Add(Me.DTP1)
        Me.Controls.Add(Me.date_def)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "contorolform"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.Text = "لوحة التحكم"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents date_def As System.Windows.Forms.Label
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents aten As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
