<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class wizard01
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(wizard01))
        Me.WizardControl1 = New DevExpress.XtraWizard.WizardControl()
        Me.WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.WizardPage1 = New DevExpress.XtraWizard.WizardPage()
        Me.math = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.WizardPage2 = New DevExpress.XtraWizard.WizardPage()
        Me.skip2 = New System.Windows.Forms.CheckBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.coo = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.WizardPage3 = New DevExpress.XtraWizard.WizardPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.date_2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.date_1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.n_year = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.p_year = New System.Windows.Forms.TextBox()
        Me.WizardPage4 = New DevExpress.XtraWizard.WizardPage()
        Me.skip1 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.coo2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.WizardPage5 = New DevExpress.XtraWizard.WizardPage()
        Me.t5 = New System.Windows.Forms.CheckBox()
        Me.t4 = New System.Windows.Forms.CheckBox()
        Me.t3 = New System.Windows.Forms.CheckBox()
        Me.t1 = New System.Windows.Forms.CheckBox()
        Me.t2 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardControl1.SuspendLayout()
        Me.WelcomeWizardPage1.SuspendLayout()
        Me.WizardPage1.SuspendLayout()
        Me.CompletionWizardPage1.SuspendLayout()
        Me.WizardPage2.SuspendLayout()
        Me.WizardPage3.SuspendLayout()
        Me.WizardPage4.SuspendLayout()
        Me.WizardPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'WizardControl1
        '
        Me.WizardControl1.CancelText = "إلغاء المهمة"
        Me.WizardControl1.Controls.Add(Me.WelcomeWizardPage1)
        Me.WizardControl1.Controls.Add(Me.WizardPage1)
        Me.WizardControl1.Controls.Add(Me.CompletionWizardPage1)
        Me.WizardControl1.Controls.Add(Me.WizardPage2)
        Me.WizardControl1.Controls.Add(Me.WizardPage3)
        Me.WizardControl1.Controls.Add(Me.WizardPage4)
        Me.WizardControl1.Controls.Add(Me.WizardPage5)
        Me.WizardControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardControl1.FinishText = "&إنهاء"
        Me.WizardControl1.Location = New System.Drawing.Point(0, 0)
        Me.WizardControl1.Name = "WizardControl1"
        Me.WizardControl1.NextText = "&التالي >"
        Me.WizardControl1.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizardPage1, Me.WizardPage1, Me.WizardPage3, Me.WizardPage4, Me.WizardPage2, Me.WizardPage5, Me.CompletionWizardPage1})
        Me.WizardControl1.PreviousText = "< &السابق"
        Me.WizardControl1.Size = New System.Drawing.Size(594, 383)
        Me.WizardControl1.Text = "معالج إغلاق السنة المالية"
        Me.WizardControl1.WizardStyle = DevExpress.XtraWizard.WizardStyle.WizardAero
        '
        'WelcomeWizardPage1
        '
        Me.WelcomeWizardPage1.Controls.Add(Me.Label3)
        Me.WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        Me.WelcomeWizardPage1.Size = New System.Drawing.Size(534, 215)
        Me.WelcomeWizardPage1.Text = "مرحبا .. "
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(17, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(512, 194)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'WizardPage1
        '
        Me.WizardPage1.Controls.Add(Me.math)
        Me.WizardPage1.Controls.Add(Me.Button1)
        Me.WizardPage1.Controls.Add(Me.Label1)
        Me.WizardPage1.Controls.Add(Me.ComboBox1)
        Me.WizardPage1.Controls.Add(Me.Label2)
        Me.WizardPage1.Name = "WizardPage1"
        Me.WizardPage1.Size = New System.Drawing.Size(534, 215)
        Me.WizardPage1.Text = "1 : نسخ إحتياطي لقاعدة البيانات"
        '
        'math
        '
        Me.math.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.math.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.math.Location = New System.Drawing.Point(255, 59)
        Me.math.Name = "math"
        Me.math.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.math.Size = New System.Drawing.Size(266, 24)
        Me.math.TabIndex = 160
        '
        'Button1
        '
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(255, 93)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(266, 64)
        Me.Button1.TabIndex = 158
        Me.Button1.Text = "ابدأ النسخ الاحتياطي"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Data Protection-96.png")
        Me.ImageList1.Images.SetKeyName(1, "Data Backup-96.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(349, 13)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 13)
        Me.Label1.TabIndex = 156
        Me.Label1.Text = "اختر قاعدة البيانات أو اترك الافتراضية"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(255, 31)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(266, 21)
        Me.ComboBox1.TabIndex = 157
        Me.ComboBox1.Text = "stor1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label2.Location = New System.Drawing.Point(0, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(534, 47)
        Me.Label2.TabIndex = 8
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.Controls.Add(Me.Label9)
        Me.CompletionWizardPage1.FinishText = "تم إنهاء المعالجة"
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.ProceedText = "لإغلاق هذا المعالج ، الضغط على إنهاء"
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(534, 215)
        Me.CompletionWizardPage1.Text = "انهاء"
        '
        'WizardPage2
        '
        Me.WizardPage2.Controls.Add(Me.skip2)
        Me.WizardPage2.Controls.Add(Me.Button9)
        Me.WizardPage2.Controls.Add(Me.coo)
        Me.WizardPage2.Controls.Add(Me.Label11)
        Me.WizardPage2.Name = "WizardPage2"
        Me.WizardPage2.Size = New System.Drawing.Size(534, 215)
        Me.WizardPage2.Text = "4 : التأكد من ترحيل كافة السندات"
        '
        'skip2
        '
        Me.skip2.AutoSize = True
        Me.skip2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.skip2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.skip2.Location = New System.Drawing.Point(337, 158)
        Me.skip2.Name = "skip2"
        Me.skip2.Size = New System.Drawing.Size(137, 21)
        Me.skip2.TabIndex = 249
        Me.skip2.Text = "تخطي هذه الخطوة"
        Me.skip2.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 0
        Me.Button9.Location = New System.Drawing.Point(299, 89)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(175, 32)
        Me.Button9.TabIndex = 244
        Me.Button9.Text = "معالج إنشاء القيود الآلية"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'coo
        '
        Me.coo.AutoSize = True
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(386, 57)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(16, 17)
        Me.coo.TabIndex = 243
        Me.coo.Text = "0"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(289, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(231, 17)
        Me.Label11.TabIndex = 242
        Me.Label11.Text = "عدد السندات الغير مرحلة  لقيود اليومية"
        '
        'WizardPage3
        '
        Me.WizardPage3.Controls.Add(Me.Label8)
        Me.WizardPage3.Controls.Add(Me.Label6)
        Me.WizardPage3.Controls.Add(Me.date_2)
        Me.WizardPage3.Controls.Add(Me.Label7)
        Me.WizardPage3.Controls.Add(Me.date_1)
        Me.WizardPage3.Controls.Add(Me.Label5)
        Me.WizardPage3.Controls.Add(Me.n_year)
        Me.WizardPage3.Controls.Add(Me.Label4)
        Me.WizardPage3.Controls.Add(Me.p_year)
        Me.WizardPage3.Name = "WizardPage3"
        Me.WizardPage3.Size = New System.Drawing.Size(534, 215)
        Me.WizardPage3.Text = "2 : تحديد تاريخ الإغلاق وتاريخ الإفتتاح للسنة التالية"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(305, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(222, 30)
        Me.Label8.TabIndex = 252
        Me.Label8.Text = "حدد سنة وتاريخ  الإقفال والافتتاح"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(276, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 17)
        Me.Label6.TabIndex = 251
        Me.Label6.Text = "تاريخ الافتتاح"
        '
        'date_2
        '
        Me.date_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.date_2.Location = New System.Drawing.Point(177, 126)
        Me.date_2.Name = "date_2"
        Me.date_2.ReadOnly = True
        Me.date_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.date_2.Size = New System.Drawing.Size(96, 24)
        Me.date_2.TabIndex = 250
        Me.date_2.ValidatingType = GetType(Date)
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(276, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 17)
        Me.Label7.TabIndex = 249
        Me.Label7.Text = "تاريخ الإقفال"
        '
        'date_1
        '
        Me.date_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.date_1.Location = New System.Drawing.Point(177, 94)
        Me.date_1.Name = "date_1"
        Me.date_1.ReadOnly = True
        Me.date_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.date_1.Size = New System.Drawing.Size(96, 24)
        Me.date_1.TabIndex = 248
        Me.date_1.ValidatingType = GetType(Date)
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(433, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 17)
        Me.Label5.TabIndex = 196
        Me.Label5.Text = "سنة الإفتتاح"
        '
        'n_year
        '
        Me.n_year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.n_year.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.n_year.Location = New System.Drawing.Point(364, 126)
        Me.n_year.Name = "n_year"
        Me.n_year.ReadOnly = True
        Me.n_year.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_year.Size = New System.Drawing.Size(63, 24)
        Me.n_year.TabIndex = 195
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(433, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 17)
        Me.Label4.TabIndex = 194
        Me.Label4.Text = "سنة الإقفال"
        '
        'p_year
        '
        Me.p_year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p_year.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.p_year.Location = New System.Drawing.Point(364, 96)
        Me.p_year.Name = "p_year"
        Me.p_year.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.p_year.Size = New System.Drawing.Size(63, 24)
        Me.p_year.TabIndex = 193
        '
        'WizardPage4
        '
        Me.WizardPage4.Controls.Add(Me.skip1)
        Me.WizardPage4.Controls.Add(Me.Button2)
        Me.WizardPage4.Controls.Add(Me.coo2)
        Me.WizardPage4.Controls.Add(Me.Label10)
        Me.WizardPage4.Name = "WizardPage4"
        Me.WizardPage4.Size = New System.Drawing.Size(534, 215)
        Me.WizardPage4.Text = "3 :التأكد من معالجة الأصناف تحت التصريف"
        '
        'skip1
        '
        Me.skip1.AutoSize = True
        Me.skip1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.skip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.skip1.Location = New System.Drawing.Point(333, 171)
        Me.skip1.Name = "skip1"
        Me.skip1.Size = New System.Drawing.Size(137, 21)
        Me.skip1.TabIndex = 248
        Me.skip1.Text = "تخطي هذه الخطوة"
        Me.skip1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 0
        Me.Button2.Location = New System.Drawing.Point(286, 83)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(184, 32)
        Me.Button2.TabIndex = 247
        Me.Button2.Text = "معالج الأصناف تحت التصريف"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'coo2
        '
        Me.coo2.AutoSize = True
        Me.coo2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo2.Location = New System.Drawing.Point(372, 51)
        Me.coo2.Name = "coo2"
        Me.coo2.Size = New System.Drawing.Size(16, 17)
        Me.coo2.TabIndex = 246
        Me.coo2.Text = "0"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(251, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(279, 17)
        Me.Label10.TabIndex = 245
        Me.Label10.Text = "عدد عمليات الأصناف تحت التصريف الغير معالجة"
        '
        'WizardPage5
        '
        Me.WizardPage5.Controls.Add(Me.t5)
        Me.WizardPage5.Controls.Add(Me.t4)
        Me.WizardPage5.Controls.Add(Me.t3)
        Me.WizardPage5.Controls.Add(Me.t1)
        Me.WizardPage5.Controls.Add(Me.t2)
        Me.WizardPage5.Name = "WizardPage5"
        Me.WizardPage5.Size = New System.Drawing.Size(534, 215)
        Me.WizardPage5.Text = "5 : خيارات الإغلاق"
        '
        't5
        '
        Me.t5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t5.AutoSize = True
        Me.t5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.t5.Location = New System.Drawing.Point(156, 122)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(365, 21)
        Me.t5.TabIndex = 4
        Me.t5.Text = "إغلاق السنة السابقة للمستخدمين والإبقاء عليها للمسؤول"
        Me.t5.UseVisualStyleBackColor = True
        '
        't4
        '
        Me.t4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t4.AutoSize = True
        Me.t4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.t4.Location = New System.Drawing.Point(269, 95)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(252, 21)
        Me.t4.TabIndex = 3
        Me.t4.Text = "فتح سنة جديده للمستخدمين الحاليين"
        Me.t4.UseVisualStyleBackColor = True
        '
        't3
        '
        Me.t3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t3.AutoSize = True
        Me.t3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.t3.Location = New System.Drawing.Point(306, 68)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(215, 21)
        Me.t3.TabIndex = 2
        Me.t3.Text = "ترصيد الصناديق ( الكاش والبنوك )"
        Me.t3.UseVisualStyleBackColor = True
        '
        't1
        '
        Me.t1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t1.AutoSize = True
        Me.t1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.t1.Location = New System.Drawing.Point(52, 14)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(469, 21)
        Me.t1.TabIndex = 1
        Me.t1.Text = "ترصيد البضاعة ( تحويل الختامي للسنة السابقة إلى افتتاحي للسنة الجديده )"
        Me.t1.UseVisualStyleBackColor = True
        '
        't2
        '
        Me.t2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t2.AutoSize = True
        Me.t2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.t2.Location = New System.Drawing.Point(356, 41)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(165, 21)
        Me.t2.TabIndex = 0
        Me.t2.Text = "ترصيد العملاء ، الموردون"
        Me.t2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(11, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(512, 194)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = vbCrLf & "ملاحظات :" & vbCrLf & "1-  ربما يتطلب بعض الوقت لعمليات الإقفال .. فلا تقوم بإغلاق أي نافذه حتى يتم الإنتهاء " & vbCrLf & "2- الوقت المطلوب حسب كمية الفواتير والعمليات وكمية الأصناف ." & vbCrLf & vbCrLf & "إضغط على إنهاء لبدء عملية الإغلاق"
        '
        'wizard01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 383)
        Me.Controls.Add(Me.WizardControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "wizard01"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "معالج إغلاق السنة المالية"
        Me.TopMost = True
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardControl1.ResumeLayout(False)
        Me.WelcomeWizardPage1.ResumeLayout(False)
        Me.WizardPage1.ResumeLayout(False)
        Me.WizardPage1.PerformLayout()
        Me.CompletionWizardPage1.ResumeLayout(False)
        Me.WizardPage2.ResumeLayout(False)
        Me.WizardPage2.PerformLayout()
        Me.WizardPage3.ResumeLayout(False)
        Me.WizardPage3.PerformLayout()
        Me.WizardPage4.ResumeLayout(False)
        Me.WizardPage4.PerformLayout()
        Me.WizardPage5.ResumeLayout(False)
        Me.WizardPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WizardControl1 As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage1 As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents WizardPage1 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents math As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WizardPage2 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents WizardPage3 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents WizardPage4 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents n_year As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents p_year As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents date_2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents date_1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents coo As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents coo2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents skip2 As System.Windows.Forms.CheckBox
    Friend WithEvents skip1 As System.Windows.Forms.CheckBox
    Friend WithEvents WizardPage5 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents t5 As System.Windows.Forms.CheckBox
    Friend WithEvents t4 As System.Windows.Forms.CheckBox
    Friend WithEvents t3 As System.Windows.Forms.CheckBox
    Friend WithEvents t1 As System.Windows.Forms.CheckBox
    Friend WithEvents t2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
