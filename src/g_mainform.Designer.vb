<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class g_mainform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(g_mainform))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.إعدادالبرنامجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.إعداداتالفروعToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.عملنسخةاحتياطيةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.استرجاعنسخةاحتياطيةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تغييرشكلفاتورةالمبيعاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تنبيهاتالاشتراكاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تحليلالضريبةوالإقرارالضريبيToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.دروستعليماستخدامالبرنامجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.وظائفأخرىToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.تسجيلخروجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.إنهاءالبرنامجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.الحساباتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.كشفحسابToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.كشفحساببالأصنافToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.كشفحسابموردبالأصنافToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.الخزينةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.سندقبضToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.سندصرفToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تحويلمنخزينةإلىأخرىToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.تحليلالمقبوضاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تحليلالمصروفاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.كشفحسابصندوقمنالحركاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تقاريرإضافيةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تقريرالحركةاليوميةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.كشفمديونياتالعملاءToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.كشفمديونياتالموردينToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.مساعدةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.الدعمالفنيعبرالإنترنتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.موقعالبرنامجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.معلوماتالإتصالبناToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.حولالبرنامجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.c_user = New System.Windows.Forms.ToolStripStatusLabel()
        Me.c_now = New System.Windows.Forms.ToolStripStatusLabel()
        Me.c_branch = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.year_in = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.XTab1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.XTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.ToolsMenu, Me.تقاريرإضافيةToolStripMenuItem, Me.مساعدةToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1151, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.إعدادالبرنامجToolStripMenuItem, Me.إعداداتالفروعToolStripMenuItem, Me.ToolStripSeparator19, Me.وظائفأخرىToolStripMenuItem, Me.ToolStripSeparator11, Me.تسجيلخروجToolStripMenuItem, Me.إنهاءالبرنامجToolStripMenuItem, Me.عملنسخةاحتياطيةToolStripMenuItem, Me.استرجاعنسخةاحتياطيةToolStripMenuItem, Me.المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem, Me.تغييرشكلفاتورةالمبيعاتToolStripMenuItem, Me.معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(143, 20)
        Me.FileMenu.Text = "إعدادات البرنامج الأساسية"
        '
        'إعدادالبرنامجToolStripMenuItem
        '
        Me.إعدادالبرنامجToolStripMenuItem.Name = "إعدادالبرنامجToolStripMenuItem"
        Me.إعدادالبرنامجToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.إعدادالبرنامجToolStripMenuItem.Text = "إعدادات البرنامج"
        '
        'إعداداتالفروعToolStripMenuItem
        '
        Me.إعداداتالفروعToolStripMenuItem.Name = "إعداداتالفروعToolStripMenuItem"
        Me.إعداداتالفروعToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.إعداداتالفروعToolStripMenuItem.Text = "إعدادات الفروع"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(177, 6)
        '
        'وظائفأخرىToolStripMenuItem
        '
        Me.وظائفأخرىToolStripMenuItem.Name = "وظائفأخرىToolStripMenuItem"
        Me.وظائفأخرىToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.وظائفأخرىToolStripMenuItem.Text = "أدوات إدارية"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(177, 6)
        '
        'تسجيلخروجToolStripMenuItem
        '
        Me.تسجيلخروجToolStripMenuItem.Name = "تسجيلخروجToolStripMenuItem"
        Me.تسجيلخروجToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.تسجيلخروجToolStripMenuItem.Text = "تسجيل خروج"
        '
        'إنهاءالبرنامجToolStripMenuItem
        '
        Me.إنهاءالبرنامجToolStripMenuItem.Name = "إنهاءالبرنامجToolStripMenuItem"
        Me.إنهاءالبرنامجToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.إنهاءالبرنامجToolStripMenuItem.Text = "إنهاء البرنامج"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.الحساباتToolStripMenuItem, Me.ToolStripSeparator7, Me.كشفحسابToolStripMenuItem, Me.كشفحساببالأصنافToolStripMenuItem, Me.كشفحسابموردبالأصنافToolStripMenuItem, Me.تنبيهاتالاشتراكاتToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(161, 20)
        Me.ViewMenu.Text = "الحسابات - العملاء - الموردين"
        '
        'الحساباتToolStripMenuItem
        '
        Me.الحساباتToolStripMenuItem.Name = "الحساباتToolStripMenuItem"
        Me.الحساباتToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.الحساباتToolStripMenuItem.Text = "العملاء - الموردون - مناديب المبيعات"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(251, 6)
        '
        'كشفحسابToolStripMenuItem
        '
        Me.كشفحسابToolStripMenuItem.Name = "كشفحسابToolStripMenuItem"
        Me.كشفحسابToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.كشفحسابToolStripMenuItem.Text = "كشف حساب"
        '
        'كشفحساببالأصنافToolStripMenuItem
        '
        Me.كشفحساببالأصنافToolStripMenuItem.Name = "كشفحساببالأصنافToolStripMenuItem"
        Me.كشفحساببالأصنافToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.كشفحساببالأصنافToolStripMenuItem.Text = "كشف حساب عميل بالأصناف"
        '
        'كشفحسابموردبالأصنافToolStripMenuItem
        '
        Me.كشفحسابموردبالأصنافToolStripMenuItem.Name = "كشفحسابموردبالأصنافToolStripMenuItem"
        Me.كشفحسابموردبالأصنافToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.كشفحسابموردبالأصنافToolStripMenuItem.Text = "كشف حساب مورد بالأصناف"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.الخزينةToolStripMenuItem, Me.ToolStripSeparator12, Me.سندقبضToolStripMenuItem, Me.سندصرفToolStripMenuItem, Me.تحويلمنخزينةإلىأخرىToolStripMenuItem, Me.ToolStripSeparator13, Me.تحليلالمقبوضاتToolStripMenuItem, Me.تحليلالمصروفاتToolStripMenuItem, Me.ToolStripSeparator14, Me.كشفحسابصندوقمنالحركاتToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(121, 20)
        Me.ToolsMenu.Text = "الخزينة وحركة النقدية"
        '
        'الخزينةToolStripMenuItem
        '
        Me.الخزينةToolStripMenuItem.Name = "الخزينةToolStripMenuItem"
        Me.الخزينةToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.الخزينةToolStripMenuItem.Text = "الخزينة - حركة النقدية"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(232, 6)
        '
        'سندقبضToolStripMenuItem
        '
        Me.سندقبضToolStripMenuItem.Name = "سندقبضToolStripMenuItem"
        Me.سندقبضToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.سندقبضToolStripMenuItem.Text = "سند قبض جديد"
        '
        'سندصرفToolStripMenuItem
        '
        Me.سندصرفToolStripMenuItem.Name = "سندصرفToolStripMenuItem"
        Me.سندصرفToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.سندصرفToolStripMenuItem.Text = "سند صرف جديد"
        '
        'تحويلمنخزينةإلىأخرىToolStripMenuItem
        '
        Me.تحويلمنخزينةإلىأخرىToolStripMenuItem.Name = "تحويلمنخزينةإلىأخرىToolStripMenuItem"
        Me.تحويلمنخزينةإلىأخرىToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.تحويلمنخزينةإلىأخرىToolStripMenuItem.Text = "تحويل من خزينة إلى أخرى جديد"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(232, 6)
        '
        'تحليلالمقبوضاتToolStripMenuItem
        '
        Me.تحليلالمقبوضاتToolStripMenuItem.Name = "تحليلالمقبوضاتToolStripMenuItem"
        Me.تحليلالمقبوضاتToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.تحليلالمقبوضاتToolStripMenuItem.Text = "تحليل المقبوضات"
        '
        'تحليلالمصروفاتToolStripMenuItem
        '
        Me.تحليلالمصروفاتToolStripMenuItem.Name = "تحليلالمصروفاتToolStripMenuItem"
        Me.تحليلالمصروفاتToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.تحليلالمصروفاتToolStripMenuItem.Text = "تحليل المصروفات"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(232, 6)
        '
        'كشفحسابصندوقمنالحركاتToolStripMenuItem
        '
        Me.كشفحسابصندوقمنالحركاتToolStripMenuItem.Name = "كشفحسابصندوقمنالحركاتToolStripMenuItem"
        Me.كشفحسابصندوقمنالحركاتToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.كشفحسابصندوقمنالحركاتToolStripMenuItem.Text = "كشف حساب صندوق من الحركات"
        '
        'تقاريرإضافيةToolStripMenuItem
        '
        Me.تقاريرإضافيةToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تقريرالحركةاليوميةToolStripMenuItem, Me.ToolStripSeparator26, Me.كشفمديونياتالعملاءToolStripMenuItem, Me.كشفمديونياتالموردينToolStripMenuItem, Me.تحليلالضريبةوالإقرارالضريبيToolStripMenuItem})
        Me.تقاريرإضافيةToolStripMenuItem.Name = "تقاريرإضافيةToolStripMenuItem"
        Me.تقاريرإضافيةToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.تقاريرإضافيةToolStripMenuItem.Text = "تقارير إضافية"
        '
        'تقريرالحركةاليوميةToolStripMenuItem
        '
        Me.تقريرالحركةاليوميةToolStripMenuItem.Name = "تقريرالحركةاليوميةToolStripMenuItem"
        Me.تقريرالحركةاليوميةToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.تقريرالحركةاليوميةToolStripMenuItem.Text = "تقرير الحركة اليومية"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(195, 6)
        '
        'كشفمديونياتالعملاءToolStripMenuItem
        '
        Me.كشفمديونياتالعملاءToolStripMenuItem.Name = "كشفمديونياتالعملاءToolStripMenuItem"
        Me.كشفمديونياتالعملاءToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.كشفمديونياتالعملاءToolStripMenuItem.Text = "كشف مديونيات العملاء"
        '
        'كشفمديونياتالموردينToolStripMenuItem
        '
        Me.كشفمديونياتالموردينToolStripMenuItem.Name = "كشفمديونياتالموردينToolStripMenuItem"
        Me.كشفمديونياتالموردينToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.كشفمديونياتالموردينToolStripMenuItem.Text = "كشف مستحقات الموردين"
        '
        'عملنسخةاحتياطيةToolStripMenuItem
        '
        Me.عملنسخةاحتياطيةToolStripMenuItem.Name = "عملنسخةاحتياطيةToolStripMenuItem"
        Me.عملنسخةاحتياطيةToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.عملنسخةاحتياطيةToolStripMenuItem.Text = "عمل نسخة احتياطية"
        '
        'استرجاعنسخةاحتياطيةToolStripMenuItem
        '
        Me.استرجاعنسخةاحتياطيةToolStripMenuItem.Name = "استرجاعنسخةاحتياطيةToolStripMenuItem"
        Me.استرجاعنسخةاحتياطيةToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.استرجاعنسخةاحتياطيةToolStripMenuItem.Text = "استرجاع نسخة احتياطية"
        '
        'المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem
        '
        Me.المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem.Name = "المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem"
        Me.المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem.Text = "المخزن الافتراضي والصندوق الافتراضي"
        '
        'تغييرشكلفاتورةالمبيعاتToolStripMenuItem
        '
        Me.تغييرشكلفاتورةالمبيعاتToolStripMenuItem.Name = "تغييرشكلفاتورةالمبيعاتToolStripMenuItem"
        Me.تغييرشكلفاتورةالمبيعاتToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.تغييرشكلفاتورةالمبيعاتToolStripMenuItem.Text = "تغيير شكل فاتورة المبيعات"
        '
        'معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem
        '
        Me.معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem.Name = "معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem"
        Me.معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem.Text = "معالج إغلاق السنة المالية وترحيل الأرصدة"
        '
        'تنبيهاتالاشتراكاتToolStripMenuItem
        '
        Me.تنبيهاتالاشتراكاتToolStripMenuItem.Name = "تنبيهاتالاشتراكاتToolStripMenuItem"
        Me.تنبيهاتالاشتراكاتToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.تنبيهاتالاشتراكاتToolStripMenuItem.Text = "تنبيهات الاشتراكات"
        '
        'تحليلالضريبةوالإقرارالضريبيToolStripMenuItem
        '
        Me.تحليلالضريبةوالإقرارالضريبيToolStripMenuItem.Name = "تحليلالضريبةوالإقرارالضريبيToolStripMenuItem"
        Me.تحليلالضريبةوالإقرارالضريبيToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.تحليلالضريبةوالإقرارالضريبيToolStripMenuItem.Text = "تحليل الضريبة والإقرار الضريبي"
        '
        'دروستعليماستخدامالبرنامجToolStripMenuItem
        '
        Me.دروستعليماستخدامالبرنامجToolStripMenuItem.Name = "دروستعليماستخدامالبرنامجToolStripMenuItem"
        Me.دروستعليماستخدامالبرنامجToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.دروستعليماستخدامالبرنامجToolStripMenuItem.Text = "دروس تعليم استخدام البرنامج"
        '
        'مساعدةToolStripMenuItem
        '
        Me.مساعدةToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.الدعمالفنيعبرالإنترنتToolStripMenuItem, Me.ToolStripSeparator16, Me.ToolStripSeparator18, Me.موقعالبرنامجToolStripMenuItem, Me.معلوماتالإتصالبناToolStripMenuItem, Me.ToolStripSeparator17, Me.حولالبرنامجToolStripMenuItem, Me.دروستعليماستخدامالبرنامجToolStripMenuItem})
        Me.مساعدةToolStripMenuItem.Name = "مساعدةToolStripMenuItem"
        Me.مساعدةToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.مساعدةToolStripMenuItem.Text = "مساعدة"
        '
        'الدعمالفنيعبرالإنترنتToolStripMenuItem
        '
        Me.الدعمالفنيعبرالإنترنتToolStripMenuItem.Name = "الدعمالفنيعبرالإنترنتToolStripMenuItem"
        Me.الدعمالفنيعبرالإنترنتToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.الدعمالفنيعبرالإنترنتToolStripMenuItem.Text = "الدعم الفني عبر الإنترنت"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(200, 6)
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(200, 6)
        '
        'موقعالبرنامجToolStripMenuItem
        '
        Me.موقعالبرنامجToolStripMenuItem.Name = "موقعالبرنامجToolStripMenuItem"
        Me.موقعالبرنامجToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.موقعالبرنامجToolStripMenuItem.Text = "موقع البرنامج على الإنترنت"
        '
        'معلوماتالإتصالبناToolStripMenuItem
        '
        Me.معلوماتالإتصالبناToolStripMenuItem.Name = "معلوماتالإتصالبناToolStripMenuItem"
        Me.معلوماتالإتصالبناToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.معلوماتالإتصالبناToolStripMenuItem.Text = "معلومات الإتصال بنا "
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(200, 6)
        '
        'حولالبرنامجToolStripMenuItem
        '
        Me.حولالبرنامجToolStripMenuItem.Name = "حولالبرنامجToolStripMenuItem"
        Me.حولالبرنامجToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.حولالبرنامجToolStripMenuItem.Text = "حول البرنامج"
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel, Me.c_user, Me.c_now, Me.c_branch, Me.ToolStripStatusLabel1, Me.year_in})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 431)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1151, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel.Text = "S"
        '
        'c_user
        '
        Me.c_user.Name = "c_user"
        Me.c_user.Size = New System.Drawing.Size(0, 17)
        '
        'c_now
        '
        Me.c_now.Name = "c_now"
        Me.c_now.Size = New System.Drawing.Size(0, 17)
        '
        'c_branch
        '
        Me.c_branch.Name = "c_branch"
        Me.c_branch.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(127, 17)
        Me.ToolStripStatusLabel1.Text = " --  السنة المالية الحالية :"
        '
        'year_in
        '
        Me.year_in.Name = "year_in"
        Me.year_in.Size = New System.Drawing.Size(0, 17)
        '
        'XTab1
        '
        Me.XTab1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageHeader
        Me.XTab1.HeaderButtons = CType(2055, DevExpress.XtraTab.TabButtons)
        Me.XTab1.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.Always
        Me.XTab1.MdiParent = Me
        Me.XTab1.UseFormIconAsPageImage = DevExpress.Utils.DefaultBoolean.[True]
        '
        'g_mainform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1151, 453)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "g_mainform"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "برنامج حركة الصندوق"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.XTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents FileMenu As ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewMenu As ToolStripMenuItem
    Friend WithEvents ToolsMenu As ToolStripMenuItem
    Friend WithEvents XTab1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents إعدادالبرنامجToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents وظائفأخرىToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents إنهاءالبرنامجToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents الحساباتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents كشفحسابToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents كشفحساببالأصنافToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents الخزينةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents سندقبضToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents سندصرفToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تحويلمنخزينةإلىأخرىToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents تحليلالمقبوضاتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تحليلالمصروفاتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تقاريرإضافيةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تقريرالحركةاليوميةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents مساعدةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents الدعمالفنيعبرالإنترنتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As ToolStripSeparator
    Friend WithEvents موقعالبرنامجToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents معلوماتالإتصالبناToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    Friend WithEvents حولالبرنامجToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents c_user As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents c_now As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents c_branch As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents تسجيلخروجToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents year_in As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents كشفمديونياتالعملاءToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator26 As ToolStripSeparator
    Friend WithEvents كشفمديونياتالموردينToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As ToolStripSeparator
    Friend WithEvents إعداداتالفروعToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents كشفحسابصندوقمنالحركاتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents كشفحسابموردبالأصنافToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents عملنسخةاحتياطيةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents استرجاعنسخةاحتياطيةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents المخزنالافتراضيوالصندوقالافتراضيToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تغييرشكلفاتورةالمبيعاتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents معالجإغلاقالسنةالماليةوترحيلالأرصدةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تنبيهاتالاشتراكاتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تحليلالضريبةوالإقرارالضريبيToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents دروستعليماستخدامالبرنامجToolStripMenuItem As ToolStripMenuItem
End Class
