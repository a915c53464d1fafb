Partial Class mov_rep
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mov_rep))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.r02 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rep_sale = New DevExpress.XtraReports.UI.XRLabel()
        Me.rep_re_sale = New DevExpress.XtraReports.UI.XRLabel()
        Me.r03 = New DevExpress.XtraReports.UI.XRLabel()
        Me.r04 = New DevExpress.XtraReports.UI.XRLabel()
        Me.mas = New DevExpress.XtraReports.UI.XRLabel()
        Me.r05 = New DevExpress.XtraReports.UI.XRLabel()
        Me.rep_safi = New DevExpress.XtraReports.UI.XRLabel()
        Me.r01 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tax_safi = New DevExpress.XtraReports.UI.XRLabel()
        Me.tax4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tax3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tax2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tax1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.safi4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.safi3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.safi2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.safi1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.box8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.box1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.box2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.box3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.box6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.box5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.box4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.box7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.e4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.e3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.g2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.f2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.e2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.i1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.j1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.e1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.f1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.g1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.c1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.stor_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.box_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.date_to = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.date_from = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.et1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.copmpany = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Pic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.user_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.r02, Me.rep_sale, Me.rep_re_sale, Me.r03, Me.r04, Me.mas, Me.r05, Me.rep_safi, Me.r01, Me.XrLabel2, Me.tax_safi, Me.tax4, Me.tax3, Me.tax2, Me.t1, Me.tax1, Me.safi4, Me.safi3, Me.safi2, Me.t2, Me.safi1, Me.box8, Me.XrLabel64, Me.box1, Me.XrLabel38, Me.XrLabel44, Me.box2, Me.XrLabel47, Me.box3, Me.box6, Me.XrLabel54, Me.box5, Me.XrLabel57, Me.XrLabel58, Me.box4, Me.XrLabel60, Me.box7, Me.XrLabel62, Me.XrLabel36, Me.a4, Me.XrLabel50, Me.b4, Me.c4, Me.e4, Me.a3, Me.XrLabel40, Me.b3, Me.c3, Me.e3, Me.a2, Me.XrLabel28, Me.b2, Me.c2, Me.g2, Me.f2, Me.e2, Me.h1, Me.XrLabel22, Me.XrLabel23, Me.i1, Me.XrLabel25, Me.j1, Me.e1, Me.XrLabel15, Me.XrLabel16, Me.f1, Me.XrLabel19, Me.g1, Me.c1, Me.XrLabel13, Me.b1, Me.XrLabel11, Me.XrLabel9, Me.XrLabel6, Me.a1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 1837.757!
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.LockedInUserDesigner = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'r02
        '
        Me.r02.Dpi = 254.0!
        Me.r02.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.r02.LocationFloat = New DevExpress.Utils.PointFloat(950.7682!, 1115.03!)
        Me.r02.Name = "r02"
        Me.r02.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.r02.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.r02.SizeF = New System.Drawing.SizeF(224.8956!, 68.55933!)
        Me.r02.StylePriority.UseFont = False
        Me.r02.StylePriority.UsePadding = False
        Me.r02.StylePriority.UseTextAlignment = False
        Me.r02.Text = "أرباح المبيعات"
        Me.r02.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rep_sale
        '
        Me.rep_sale.BackColor = System.Drawing.Color.WhiteSmoke
        Me.rep_sale.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.rep_sale.CanGrow = False
        Me.rep_sale.Dpi = 254.0!
        Me.rep_sale.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.rep_sale.LocationFloat = New DevExpress.Utils.PointFloat(683.0612!, 1115.189!)
        Me.rep_sale.Name = "rep_sale"
        Me.rep_sale.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.rep_sale.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.rep_sale.StylePriority.UseBackColor = False
        Me.rep_sale.StylePriority.UseBorderColor = False
        Me.rep_sale.StylePriority.UseBorders = False
        Me.rep_sale.StylePriority.UseFont = False
        Me.rep_sale.StylePriority.UsePadding = False
        Me.rep_sale.StylePriority.UseTextAlignment = False
        Me.rep_sale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rep_re_sale
        '
        Me.rep_re_sale.BackColor = System.Drawing.Color.WhiteSmoke
        Me.rep_re_sale.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.rep_re_sale.CanGrow = False
        Me.rep_re_sale.Dpi = 254.0!
        Me.rep_re_sale.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.rep_re_sale.LocationFloat = New DevExpress.Utils.PointFloat(683.0612!, 1194.476!)
        Me.rep_re_sale.Name = "rep_re_sale"
        Me.rep_re_sale.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.rep_re_sale.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.rep_re_sale.StylePriority.UseBackColor = False
        Me.rep_re_sale.StylePriority.UseBorderColor = False
        Me.rep_re_sale.StylePriority.UseBorders = False
        Me.rep_re_sale.StylePriority.UseFont = False
        Me.rep_re_sale.StylePriority.UsePadding = False
        Me.rep_re_sale.StylePriority.UseTextAlignment = False
        Me.rep_re_sale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'r03
        '
        Me.r03.Dpi = 254.0!
        Me.r03.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.r03.LocationFloat = New DevExpress.Utils.PointFloat(950.7682!, 1194.318!)
        Me.r03.Name = "r03"
        Me.r03.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.r03.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.r03.SizeF = New System.Drawing.SizeF(340.2515!, 68.55933!)
        Me.r03.StylePriority.UseFont = False
        Me.r03.StylePriority.UsePadding = False
        Me.r03.StylePriority.UseTextAlignment = False
        Me.r03.Text = "أرباح مردودات المبيعات"
        Me.r03.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'r04
        '
        Me.r04.Dpi = 254.0!
        Me.r04.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.r04.LocationFloat = New DevExpress.Utils.PointFloat(950.7682!, 1273.605!)
        Me.r04.Name = "r04"
        Me.r04.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.r04.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.r04.SizeF = New System.Drawing.SizeF(421.2403!, 68.55933!)
        Me.r04.StylePriority.UseFont = False
        Me.r04.StylePriority.UsePadding = False
        Me.r04.StylePriority.UseTextAlignment = False
        Me.r04.Text = "المصروفات العمومية والإدارية"
        Me.r04.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'mas
        '
        Me.mas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mas.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.mas.CanGrow = False
        Me.mas.Dpi = 254.0!
        Me.mas.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.mas.LocationFloat = New DevExpress.Utils.PointFloat(683.0612!, 1273.763!)
        Me.mas.Name = "mas"
        Me.mas.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.mas.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.mas.StylePriority.UseBackColor = False
        Me.mas.StylePriority.UseBorderColor = False
        Me.mas.StylePriority.UseBorders = False
        Me.mas.StylePriority.UseFont = False
        Me.mas.StylePriority.UsePadding = False
        Me.mas.StylePriority.UseTextAlignment = False
        Me.mas.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'r05
        '
        Me.r05.Dpi = 254.0!
        Me.r05.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.r05.LocationFloat = New DevExpress.Utils.PointFloat(950.7682!, 1352.893!)
        Me.r05.Name = "r05"
        Me.r05.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.r05.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.r05.SizeF = New System.Drawing.SizeF(224.8956!, 68.5593!)
        Me.r05.StylePriority.UseFont = False
        Me.r05.StylePriority.UsePadding = False
        Me.r05.StylePriority.UseTextAlignment = False
        Me.r05.Text = "صافي ربح الفترة"
        Me.r05.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rep_safi
        '
        Me.rep_safi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.rep_safi.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.rep_safi.CanGrow = False
        Me.rep_safi.Dpi = 254.0!
        Me.rep_safi.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.rep_safi.LocationFloat = New DevExpress.Utils.PointFloat(683.0612!, 1353.051!)
        Me.rep_safi.Name = "rep_safi"
        Me.rep_safi.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.rep_safi.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.rep_safi.StylePriority.UseBackColor = False
        Me.rep_safi.StylePriority.UseBorderColor = False
        Me.rep_safi.StylePriority.UseBorders = False
        Me.rep_safi.StylePriority.UseFont = False
        Me.rep_safi.StylePriority.UsePadding = False
        Me.rep_safi.StylePriority.UseTextAlignment = False
        Me.rep_safi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'r01
        '
        Me.r01.BackColor = System.Drawing.Color.LightGray
        Me.r01.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.r01.Dpi = 254.0!
        Me.r01.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.r01.LocationFloat = New DevExpress.Utils.PointFloat(683.0612!, 1019.274!)
        Me.r01.Name = "r01"
        Me.r01.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.r01.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.r01.SizeF = New System.Drawing.SizeF(682.584!, 68.5592!)
        Me.r01.StylePriority.UseBackColor = False
        Me.r01.StylePriority.UseBorderColor = False
        Me.r01.StylePriority.UseBorders = False
        Me.r01.StylePriority.UseFont = False
        Me.r01.StylePriority.UsePadding = False
        Me.r01.StylePriority.UseTextAlignment = False
        Me.r01.Text = "الأرباح التقديرية"
        Me.r01.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 916.0481!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel2.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(224.8956!, 68.55939!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "صافي ضريبة"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tax_safi
        '
        Me.tax_safi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tax_safi.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tax_safi.CanGrow = False
        Me.tax_safi.Dpi = 254.0!
        Me.tax_safi.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.tax_safi.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 916.2062!)
        Me.tax_safi.Name = "tax_safi"
        Me.tax_safi.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tax_safi.SizeF = New System.Drawing.SizeF(251.8322!, 69.00317!)
        Me.tax_safi.StylePriority.UseBackColor = False
        Me.tax_safi.StylePriority.UseBorderColor = False
        Me.tax_safi.StylePriority.UseBorders = False
        Me.tax_safi.StylePriority.UseFont = False
        Me.tax_safi.StylePriority.UsePadding = False
        Me.tax_safi.StylePriority.UseTextAlignment = False
        Me.tax_safi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tax4
        '
        Me.tax4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tax4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tax4.CanGrow = False
        Me.tax4.Dpi = 254.0!
        Me.tax4.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.tax4.LocationFloat = New DevExpress.Utils.PointFloat(846.0421!, 427.2654!)
        Me.tax4.Name = "tax4"
        Me.tax4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tax4.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.tax4.StylePriority.UseBackColor = False
        Me.tax4.StylePriority.UseBorderColor = False
        Me.tax4.StylePriority.UseBorders = False
        Me.tax4.StylePriority.UseFont = False
        Me.tax4.StylePriority.UsePadding = False
        Me.tax4.StylePriority.UseTextAlignment = False
        Me.tax4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tax3
        '
        Me.tax3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tax3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tax3.CanGrow = False
        Me.tax3.Dpi = 254.0!
        Me.tax3.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.tax3.LocationFloat = New DevExpress.Utils.PointFloat(846.0421!, 346.3444!)
        Me.tax3.Name = "tax3"
        Me.tax3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tax3.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.tax3.StylePriority.UseBackColor = False
        Me.tax3.StylePriority.UseBorderColor = False
        Me.tax3.StylePriority.UseBorders = False
        Me.tax3.StylePriority.UseFont = False
        Me.tax3.StylePriority.UsePadding = False
        Me.tax3.StylePriority.UseTextAlignment = False
        Me.tax3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tax2
        '
        Me.tax2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tax2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tax2.CanGrow = False
        Me.tax2.Dpi = 254.0!
        Me.tax2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.tax2.LocationFloat = New DevExpress.Utils.PointFloat(846.0421!, 265.4235!)
        Me.tax2.Name = "tax2"
        Me.tax2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tax2.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.tax2.StylePriority.UseBackColor = False
        Me.tax2.StylePriority.UseBorderColor = False
        Me.tax2.StylePriority.UseBorders = False
        Me.tax2.StylePriority.UseFont = False
        Me.tax2.StylePriority.UsePadding = False
        Me.tax2.StylePriority.UseTextAlignment = False
        Me.tax2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.Color.LightGray
        Me.t1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t1.Dpi = 254.0!
        Me.t1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.t1.LocationFloat = New DevExpress.Utils.PointFloat(846.0421!, 102.6246!)
        Me.t1.Name = "t1"
        Me.t1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t1.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.t1.SizeF = New System.Drawing.SizeF(251.8322!, 68.55933!)
        Me.t1.StylePriority.UseBackColor = False
        Me.t1.StylePriority.UseBorderColor = False
        Me.t1.StylePriority.UseBorders = False
        Me.t1.StylePriority.UseFont = False
        Me.t1.StylePriority.UsePadding = False
        Me.t1.StylePriority.UseTextAlignment = False
        Me.t1.Text = "ضريبة"
        Me.t1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tax1
        '
        Me.tax1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tax1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tax1.CanGrow = False
        Me.tax1.Dpi = 254.0!
        Me.tax1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.tax1.LocationFloat = New DevExpress.Utils.PointFloat(846.0421!, 184.5025!)
        Me.tax1.Name = "tax1"
        Me.tax1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tax1.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.tax1.StylePriority.UseBackColor = False
        Me.tax1.StylePriority.UseBorderColor = False
        Me.tax1.StylePriority.UseBorders = False
        Me.tax1.StylePriority.UseFont = False
        Me.tax1.StylePriority.UsePadding = False
        Me.tax1.StylePriority.UseTextAlignment = False
        Me.tax1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'safi4
        '
        Me.safi4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.safi4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.safi4.CanGrow = False
        Me.safi4.Dpi = 254.0!
        Me.safi4.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.safi4.LocationFloat = New DevExpress.Utils.PointFloat(575.1765!, 427.2654!)
        Me.safi4.Name = "safi4"
        Me.safi4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.safi4.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.safi4.StylePriority.UseBackColor = False
        Me.safi4.StylePriority.UseBorderColor = False
        Me.safi4.StylePriority.UseBorders = False
        Me.safi4.StylePriority.UseFont = False
        Me.safi4.StylePriority.UsePadding = False
        Me.safi4.StylePriority.UseTextAlignment = False
        Me.safi4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'safi3
        '
        Me.safi3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.safi3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.safi3.CanGrow = False
        Me.safi3.Dpi = 254.0!
        Me.safi3.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.safi3.LocationFloat = New DevExpress.Utils.PointFloat(575.1765!, 346.1437!)
        Me.safi3.Name = "safi3"
        Me.safi3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.safi3.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.safi3.StylePriority.UseBackColor = False
        Me.safi3.StylePriority.UseBorderColor = False
        Me.safi3.StylePriority.UseBorders = False
        Me.safi3.StylePriority.UseFont = False
        Me.safi3.StylePriority.UsePadding = False
        Me.safi3.StylePriority.UseTextAlignment = False
        Me.safi3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'safi2
        '
        Me.safi2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.safi2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.safi2.CanGrow = False
        Me.safi2.Dpi = 254.0!
        Me.safi2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.safi2.LocationFloat = New DevExpress.Utils.PointFloat(575.1765!, 265.022!)
        Me.safi2.Name = "safi2"
        Me.safi2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.safi2.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.safi2.StylePriority.UseBackColor = False
        Me.safi2.StylePriority.UseBorderColor = False
        Me.safi2.StylePriority.UseBorders = False
        Me.safi2.StylePriority.UseFont = False
        Me.safi2.StylePriority.UsePadding = False
        Me.safi2.StylePriority.UseTextAlignment = False
        Me.safi2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't2
        '
        Me.t2.BackColor = System.Drawing.Color.LightGray
        Me.t2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t2.Dpi = 254.0!
        Me.t2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.t2.LocationFloat = New DevExpress.Utils.PointFloat(575.1765!, 102.0226!)
        Me.t2.Name = "t2"
        Me.t2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t2.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.t2.SizeF = New System.Drawing.SizeF(251.8322!, 68.55933!)
        Me.t2.StylePriority.UseBackColor = False
        Me.t2.StylePriority.UseBorderColor = False
        Me.t2.StylePriority.UseBorders = False
        Me.t2.StylePriority.UseFont = False
        Me.t2.StylePriority.UsePadding = False
        Me.t2.StylePriority.UseTextAlignment = False
        Me.t2.Text = "الصافي"
        Me.t2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'safi1
        '
        Me.safi1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.safi1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.safi1.CanGrow = False
        Me.safi1.Dpi = 254.0!
        Me.safi1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.safi1.LocationFloat = New DevExpress.Utils.PointFloat(575.1765!, 183.9004!)
        Me.safi1.Name = "safi1"
        Me.safi1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.safi1.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.safi1.StylePriority.UseBackColor = False
        Me.safi1.StylePriority.UseBorderColor = False
        Me.safi1.StylePriority.UseBorders = False
        Me.safi1.StylePriority.UseFont = False
        Me.safi1.StylePriority.UsePadding = False
        Me.safi1.StylePriority.UseTextAlignment = False
        Me.safi1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'box8
        '
        Me.box8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.box8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.box8.CanGrow = False
        Me.box8.Dpi = 254.0!
        Me.box8.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.box8.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 1670.2!)
        Me.box8.Name = "box8"
        Me.box8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.box8.SizeF = New System.Drawing.SizeF(251.8322!, 69.00317!)
        Me.box8.StylePriority.UseBackColor = False
        Me.box8.StylePriority.UseBorderColor = False
        Me.box8.StylePriority.UseBorders = False
        Me.box8.StylePriority.UseFont = False
        Me.box8.StylePriority.UsePadding = False
        Me.box8.StylePriority.UseTextAlignment = False
        Me.box8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel64
        '
        Me.XrLabel64.Dpi = 254.0!
        Me.XrLabel64.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 1670.042!)
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel64.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel64.SizeF = New System.Drawing.SizeF(224.8956!, 68.55933!)
        Me.XrLabel64.StylePriority.UseFont = False
        Me.XrLabel64.StylePriority.UsePadding = False
        Me.XrLabel64.StylePriority.UseTextAlignment = False
        Me.XrLabel64.Text = "الرصيد النهائي"
        Me.XrLabel64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'box1
        '
        Me.box1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.box1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.box1.CanGrow = False
        Me.box1.Dpi = 254.0!
        Me.box1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.box1.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 1115.189!)
        Me.box1.Name = "box1"
        Me.box1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.box1.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.box1.StylePriority.UseBackColor = False
        Me.box1.StylePriority.UseBorderColor = False
        Me.box1.StylePriority.UseBorders = False
        Me.box1.StylePriority.UseFont = False
        Me.box1.StylePriority.UsePadding = False
        Me.box1.StylePriority.UseTextAlignment = False
        Me.box1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel38
        '
        Me.XrLabel38.Dpi = 254.0!
        Me.XrLabel38.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 1115.03!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel38.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(224.8956!, 68.55933!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UsePadding = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "رصيد سابق"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel44
        '
        Me.XrLabel44.Dpi = 254.0!
        Me.XrLabel44.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 1194.318!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel44.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(224.8956!, 68.5593!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UsePadding = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        Me.XrLabel44.Text = "بيع نقدي"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'box2
        '
        Me.box2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.box2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.box2.CanGrow = False
        Me.box2.Dpi = 254.0!
        Me.box2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.box2.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 1194.476!)
        Me.box2.Name = "box2"
        Me.box2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.box2.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.box2.StylePriority.UseBackColor = False
        Me.box2.StylePriority.UseBorderColor = False
        Me.box2.StylePriority.UseBorders = False
        Me.box2.StylePriority.UseFont = False
        Me.box2.StylePriority.UsePadding = False
        Me.box2.StylePriority.UseTextAlignment = False
        Me.box2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel47
        '
        Me.XrLabel47.Dpi = 254.0!
        Me.XrLabel47.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 1273.605!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel47.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(224.8956!, 68.55933!)
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UsePadding = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        Me.XrLabel47.Text = "مرتجع بيع نقدي"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'box3
        '
        Me.box3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.box3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.box3.CanGrow = False
        Me.box3.Dpi = 254.0!
        Me.box3.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.box3.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 1273.763!)
        Me.box3.Name = "box3"
        Me.box3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.box3.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.box3.StylePriority.UseBackColor = False
        Me.box3.StylePriority.UseBorderColor = False
        Me.box3.StylePriority.UseBorders = False
        Me.box3.StylePriority.UseFont = False
        Me.box3.StylePriority.UsePadding = False
        Me.box3.StylePriority.UseTextAlignment = False
        Me.box3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'box6
        '
        Me.box6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.box6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.box6.CanGrow = False
        Me.box6.Dpi = 254.0!
        Me.box6.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.box6.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 1511.625!)
        Me.box6.Name = "box6"
        Me.box6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.box6.SizeF = New System.Drawing.SizeF(251.8322!, 69.00342!)
        Me.box6.StylePriority.UseBackColor = False
        Me.box6.StylePriority.UseBorderColor = False
        Me.box6.StylePriority.UseBorders = False
        Me.box6.StylePriority.UseFont = False
        Me.box6.StylePriority.UsePadding = False
        Me.box6.StylePriority.UseTextAlignment = False
        Me.box6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel54
        '
        Me.XrLabel54.Dpi = 254.0!
        Me.XrLabel54.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 1511.467!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel54.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(224.8956!, 68.55927!)
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.StylePriority.UsePadding = False
        Me.XrLabel54.StylePriority.UseTextAlignment = False
        Me.XrLabel54.Text = "قبض"
        Me.XrLabel54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'box5
        '
        Me.box5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.box5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.box5.CanGrow = False
        Me.box5.Dpi = 254.0!
        Me.box5.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.box5.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 1432.338!)
        Me.box5.Name = "box5"
        Me.box5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.box5.SizeF = New System.Drawing.SizeF(251.8322!, 69.00342!)
        Me.box5.StylePriority.UseBackColor = False
        Me.box5.StylePriority.UseBorderColor = False
        Me.box5.StylePriority.UseBorders = False
        Me.box5.StylePriority.UseFont = False
        Me.box5.StylePriority.UsePadding = False
        Me.box5.StylePriority.UseTextAlignment = False
        Me.box5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel57
        '
        Me.XrLabel57.Dpi = 254.0!
        Me.XrLabel57.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 1432.18!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel57.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(246.0621!, 68.55933!)
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.StylePriority.UsePadding = False
        Me.XrLabel57.StylePriority.UseTextAlignment = False
        Me.XrLabel57.Text = "مرتجع شراء نقدي"
        Me.XrLabel57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel58
        '
        Me.XrLabel58.Dpi = 254.0!
        Me.XrLabel58.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 1352.893!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel58.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(224.8956!, 68.5593!)
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.StylePriority.UsePadding = False
        Me.XrLabel58.StylePriority.UseTextAlignment = False
        Me.XrLabel58.Text = "شراء نقدي"
        Me.XrLabel58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'box4
        '
        Me.box4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.box4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.box4.CanGrow = False
        Me.box4.Dpi = 254.0!
        Me.box4.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.box4.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 1353.051!)
        Me.box4.Name = "box4"
        Me.box4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.box4.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.box4.StylePriority.UseBackColor = False
        Me.box4.StylePriority.UseBorderColor = False
        Me.box4.StylePriority.UseBorders = False
        Me.box4.StylePriority.UseFont = False
        Me.box4.StylePriority.UsePadding = False
        Me.box4.StylePriority.UseTextAlignment = False
        Me.box4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel60
        '
        Me.XrLabel60.Dpi = 254.0!
        Me.XrLabel60.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 1590.755!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel60.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(224.8956!, 68.55933!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.StylePriority.UsePadding = False
        Me.XrLabel60.StylePriority.UseTextAlignment = False
        Me.XrLabel60.Text = "صرف"
        Me.XrLabel60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'box7
        '
        Me.box7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.box7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.box7.CanGrow = False
        Me.box7.Dpi = 254.0!
        Me.box7.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.box7.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 1590.913!)
        Me.box7.Name = "box7"
        Me.box7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.box7.SizeF = New System.Drawing.SizeF(251.8322!, 69.00317!)
        Me.box7.StylePriority.UseBackColor = False
        Me.box7.StylePriority.UseBorderColor = False
        Me.box7.StylePriority.UseBorders = False
        Me.box7.StylePriority.UseFont = False
        Me.box7.StylePriority.UsePadding = False
        Me.box7.StylePriority.UseTextAlignment = False
        Me.box7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel62
        '
        Me.XrLabel62.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel62.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel62.Dpi = 254.0!
        Me.XrLabel62.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel62.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 1018.672!)
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel62.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel62.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel62.SizeF = New System.Drawing.SizeF(513.77!, 68.55927!)
        Me.XrLabel62.StylePriority.UseBackColor = False
        Me.XrLabel62.StylePriority.UseBorderColor = False
        Me.XrLabel62.StylePriority.UseBorders = False
        Me.XrLabel62.StylePriority.UseFont = False
        Me.XrLabel62.StylePriority.UsePadding = False
        Me.XrLabel62.StylePriority.UseTextAlignment = False
        Me.XrLabel62.Text = "ملخص حركة الخزينة"
        Me.XrLabel62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel36
        '
        Me.XrLabel36.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel36.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel36.Dpi = 254.0!
        Me.XrLabel36.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(36.25146!, 8.095517!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel36.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(1857.79!, 68.55932!)
        Me.XrLabel36.StylePriority.UseBackColor = False
        Me.XrLabel36.StylePriority.UseBorderColor = False
        Me.XrLabel36.StylePriority.UseBorders = False
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UsePadding = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "حركة الفواتير والسندات"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a4
        '
        Me.a4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.a4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a4.CanGrow = False
        Me.a4.Dpi = 254.0!
        Me.a4.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.a4.LocationFloat = New DevExpress.Utils.PointFloat(36.25143!, 184.5025!)
        Me.a4.Name = "a4"
        Me.a4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a4.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.a4.StylePriority.UseBackColor = False
        Me.a4.StylePriority.UseBorderColor = False
        Me.a4.StylePriority.UseBorders = False
        Me.a4.StylePriority.UseFont = False
        Me.a4.StylePriority.UsePadding = False
        Me.a4.StylePriority.UseTextAlignment = False
        Me.a4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel50
        '
        Me.XrLabel50.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel50.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel50.Dpi = 254.0!
        Me.XrLabel50.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(36.25143!, 102.6246!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel50.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(251.8322!, 68.55933!)
        Me.XrLabel50.StylePriority.UseBackColor = False
        Me.XrLabel50.StylePriority.UseBorderColor = False
        Me.XrLabel50.StylePriority.UseBorders = False
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UsePadding = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        Me.XrLabel50.Text = "آجل"
        Me.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b4.CanGrow = False
        Me.b4.Dpi = 254.0!
        Me.b4.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.b4.LocationFloat = New DevExpress.Utils.PointFloat(36.25143!, 265.6241!)
        Me.b4.Name = "b4"
        Me.b4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b4.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.b4.StylePriority.UseBackColor = False
        Me.b4.StylePriority.UseBorderColor = False
        Me.b4.StylePriority.UseBorders = False
        Me.b4.StylePriority.UseFont = False
        Me.b4.StylePriority.UsePadding = False
        Me.b4.StylePriority.UseTextAlignment = False
        Me.b4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'c4
        '
        Me.c4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.c4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.c4.CanGrow = False
        Me.c4.Dpi = 254.0!
        Me.c4.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.c4.LocationFloat = New DevExpress.Utils.PointFloat(36.25143!, 346.7459!)
        Me.c4.Name = "c4"
        Me.c4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.c4.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.c4.StylePriority.UseBackColor = False
        Me.c4.StylePriority.UseBorderColor = False
        Me.c4.StylePriority.UseBorders = False
        Me.c4.StylePriority.UseFont = False
        Me.c4.StylePriority.UsePadding = False
        Me.c4.StylePriority.UseTextAlignment = False
        Me.c4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'e4
        '
        Me.e4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.e4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.e4.CanGrow = False
        Me.e4.Dpi = 254.0!
        Me.e4.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.e4.LocationFloat = New DevExpress.Utils.PointFloat(36.25143!, 427.8675!)
        Me.e4.Name = "e4"
        Me.e4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.e4.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.e4.StylePriority.UseBackColor = False
        Me.e4.StylePriority.UseBorderColor = False
        Me.e4.StylePriority.UseBorders = False
        Me.e4.StylePriority.UseFont = False
        Me.e4.StylePriority.UsePadding = False
        Me.e4.StylePriority.UseTextAlignment = False
        Me.e4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a3
        '
        Me.a3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.a3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a3.CanGrow = False
        Me.a3.Dpi = 254.0!
        Me.a3.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.a3.LocationFloat = New DevExpress.Utils.PointFloat(308.3444!, 183.2983!)
        Me.a3.Name = "a3"
        Me.a3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a3.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.a3.StylePriority.UseBackColor = False
        Me.a3.StylePriority.UseBorderColor = False
        Me.a3.StylePriority.UseBorders = False
        Me.a3.StylePriority.UseFont = False
        Me.a3.StylePriority.UsePadding = False
        Me.a3.StylePriority.UseTextAlignment = False
        Me.a3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel40
        '
        Me.XrLabel40.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel40.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel40.Dpi = 254.0!
        Me.XrLabel40.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(308.3444!, 101.4205!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel40.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(251.8322!, 68.55933!)
        Me.XrLabel40.StylePriority.UseBackColor = False
        Me.XrLabel40.StylePriority.UseBorderColor = False
        Me.XrLabel40.StylePriority.UseBorders = False
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UsePadding = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "نقدي"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b3.CanGrow = False
        Me.b3.Dpi = 254.0!
        Me.b3.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.b3.LocationFloat = New DevExpress.Utils.PointFloat(308.3444!, 264.2193!)
        Me.b3.Name = "b3"
        Me.b3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b3.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.b3.StylePriority.UseBackColor = False
        Me.b3.StylePriority.UseBorderColor = False
        Me.b3.StylePriority.UseBorders = False
        Me.b3.StylePriority.UseFont = False
        Me.b3.StylePriority.UsePadding = False
        Me.b3.StylePriority.UseTextAlignment = False
        Me.b3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'c3
        '
        Me.c3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.c3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.c3.CanGrow = False
        Me.c3.Dpi = 254.0!
        Me.c3.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.c3.LocationFloat = New DevExpress.Utils.PointFloat(308.3444!, 345.1403!)
        Me.c3.Name = "c3"
        Me.c3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.c3.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.c3.StylePriority.UseBackColor = False
        Me.c3.StylePriority.UseBorderColor = False
        Me.c3.StylePriority.UseBorders = False
        Me.c3.StylePriority.UseFont = False
        Me.c3.StylePriority.UsePadding = False
        Me.c3.StylePriority.UseTextAlignment = False
        Me.c3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'e3
        '
        Me.e3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.e3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.e3.CanGrow = False
        Me.e3.Dpi = 254.0!
        Me.e3.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.e3.LocationFloat = New DevExpress.Utils.PointFloat(308.3444!, 426.0613!)
        Me.e3.Name = "e3"
        Me.e3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.e3.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.e3.StylePriority.UseBackColor = False
        Me.e3.StylePriority.UseBorderColor = False
        Me.e3.StylePriority.UseBorders = False
        Me.e3.StylePriority.UseFont = False
        Me.e3.StylePriority.UsePadding = False
        Me.e3.StylePriority.UseTextAlignment = False
        Me.e3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a2
        '
        Me.a2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.a2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a2.CanGrow = False
        Me.a2.Dpi = 254.0!
        Me.a2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.a2.LocationFloat = New DevExpress.Utils.PointFloat(1113.813!, 183.9004!)
        Me.a2.Name = "a2"
        Me.a2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a2.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.a2.StylePriority.UseBackColor = False
        Me.a2.StylePriority.UseBorderColor = False
        Me.a2.StylePriority.UseBorders = False
        Me.a2.StylePriority.UseFont = False
        Me.a2.StylePriority.UsePadding = False
        Me.a2.StylePriority.UseTextAlignment = False
        Me.a2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel28
        '
        Me.XrLabel28.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel28.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel28.Dpi = 254.0!
        Me.XrLabel28.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(1113.813!, 102.0226!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel28.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(251.8322!, 68.55933!)
        Me.XrLabel28.StylePriority.UseBackColor = False
        Me.XrLabel28.StylePriority.UseBorderColor = False
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UsePadding = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "الإجمالي"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b2.CanGrow = False
        Me.b2.Dpi = 254.0!
        Me.b2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.b2.LocationFloat = New DevExpress.Utils.PointFloat(1113.813!, 265.0221!)
        Me.b2.Name = "b2"
        Me.b2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b2.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.b2.StylePriority.UseBackColor = False
        Me.b2.StylePriority.UseBorderColor = False
        Me.b2.StylePriority.UseBorders = False
        Me.b2.StylePriority.UseFont = False
        Me.b2.StylePriority.UsePadding = False
        Me.b2.StylePriority.UseTextAlignment = False
        Me.b2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'c2
        '
        Me.c2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.c2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.c2.CanGrow = False
        Me.c2.Dpi = 254.0!
        Me.c2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.c2.LocationFloat = New DevExpress.Utils.PointFloat(1113.813!, 346.1438!)
        Me.c2.Name = "c2"
        Me.c2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.c2.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.c2.StylePriority.UseBackColor = False
        Me.c2.StylePriority.UseBorderColor = False
        Me.c2.StylePriority.UseBorders = False
        Me.c2.StylePriority.UseFont = False
        Me.c2.StylePriority.UsePadding = False
        Me.c2.StylePriority.UseTextAlignment = False
        Me.c2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'g2
        '
        Me.g2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.g2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.g2.CanGrow = False
        Me.g2.Dpi = 254.0!
        Me.g2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.g2.LocationFloat = New DevExpress.Utils.PointFloat(1113.813!, 589.509!)
        Me.g2.Name = "g2"
        Me.g2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.g2.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.g2.StylePriority.UseBackColor = False
        Me.g2.StylePriority.UseBorderColor = False
        Me.g2.StylePriority.UseBorders = False
        Me.g2.StylePriority.UseFont = False
        Me.g2.StylePriority.UsePadding = False
        Me.g2.StylePriority.UseTextAlignment = False
        Me.g2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'f2
        '
        Me.f2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.f2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.f2.CanGrow = False
        Me.f2.Dpi = 254.0!
        Me.f2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.f2.LocationFloat = New DevExpress.Utils.PointFloat(1113.813!, 508.3872!)
        Me.f2.Name = "f2"
        Me.f2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.f2.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.f2.StylePriority.UseBackColor = False
        Me.f2.StylePriority.UseBorderColor = False
        Me.f2.StylePriority.UseBorders = False
        Me.f2.StylePriority.UseFont = False
        Me.f2.StylePriority.UsePadding = False
        Me.f2.StylePriority.UseTextAlignment = False
        Me.f2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'e2
        '
        Me.e2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.e2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.e2.CanGrow = False
        Me.e2.Dpi = 254.0!
        Me.e2.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.e2.LocationFloat = New DevExpress.Utils.PointFloat(1113.813!, 427.2655!)
        Me.e2.Name = "e2"
        Me.e2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.e2.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.e2.StylePriority.UseBackColor = False
        Me.e2.StylePriority.UseBorderColor = False
        Me.e2.StylePriority.UseBorders = False
        Me.e2.StylePriority.UseFont = False
        Me.e2.StylePriority.UsePadding = False
        Me.e2.StylePriority.UseTextAlignment = False
        Me.e2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'h1
        '
        Me.h1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.h1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.h1.CanGrow = False
        Me.h1.Dpi = 254.0!
        Me.h1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.h1.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 669.9081!)
        Me.h1.Name = "h1"
        Me.h1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.h1.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.h1.StylePriority.UseBackColor = False
        Me.h1.StylePriority.UseBorderColor = False
        Me.h1.StylePriority.UseBorders = False
        Me.h1.StylePriority.UseFont = False
        Me.h1.StylePriority.UsePadding = False
        Me.h1.StylePriority.UseTextAlignment = False
        Me.h1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 669.7499!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel22.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(224.8956!, 68.55933!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UsePadding = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "جرد مخزن"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel23
        '
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 750.7512!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel23.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(224.8956!, 68.55939!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UsePadding = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "تحويل لمخزن"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'i1
        '
        Me.i1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.i1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.i1.CanGrow = False
        Me.i1.Dpi = 254.0!
        Me.i1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.i1.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 750.9094!)
        Me.i1.Name = "i1"
        Me.i1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.i1.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.i1.StylePriority.UseBackColor = False
        Me.i1.StylePriority.UseBorderColor = False
        Me.i1.StylePriority.UseBorders = False
        Me.i1.StylePriority.UseFont = False
        Me.i1.StylePriority.UsePadding = False
        Me.i1.StylePriority.UseTextAlignment = False
        Me.i1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel25
        '
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 831.7525!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel25.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(224.8956!, 68.55939!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UsePadding = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "تسوية مخزن"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'j1
        '
        Me.j1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.j1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.j1.CanGrow = False
        Me.j1.Dpi = 254.0!
        Me.j1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.j1.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 831.9106!)
        Me.j1.Name = "j1"
        Me.j1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.j1.SizeF = New System.Drawing.SizeF(251.8322!, 69.00317!)
        Me.j1.StylePriority.UseBackColor = False
        Me.j1.StylePriority.UseBorderColor = False
        Me.j1.StylePriority.UseBorders = False
        Me.j1.StylePriority.UseFont = False
        Me.j1.StylePriority.UsePadding = False
        Me.j1.StylePriority.UseTextAlignment = False
        Me.j1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'e1
        '
        Me.e1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.e1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.e1.CanGrow = False
        Me.e1.Dpi = 254.0!
        Me.e1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.e1.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 426.9042!)
        Me.e1.Name = "e1"
        Me.e1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.e1.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.e1.StylePriority.UseBackColor = False
        Me.e1.StylePriority.UseBorderColor = False
        Me.e1.StylePriority.UseBorders = False
        Me.e1.StylePriority.UseFont = False
        Me.e1.StylePriority.UsePadding = False
        Me.e1.StylePriority.UseTextAlignment = False
        Me.e1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 426.7461!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel15.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(224.8956!, 68.5593!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UsePadding = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "مرتجع شراء"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 507.7474!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel16.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(224.8956!, 68.55933!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UsePadding = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "صرف"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'f1
        '
        Me.f1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.f1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.f1.CanGrow = False
        Me.f1.Dpi = 254.0!
        Me.f1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.f1.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 507.9055!)
        Me.f1.Name = "f1"
        Me.f1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.f1.SizeF = New System.Drawing.SizeF(251.8322!, 69.00336!)
        Me.f1.StylePriority.UseBackColor = False
        Me.f1.StylePriority.UseBorderColor = False
        Me.f1.StylePriority.UseBorders = False
        Me.f1.StylePriority.UseFont = False
        Me.f1.StylePriority.UsePadding = False
        Me.f1.StylePriority.UseTextAlignment = False
        Me.f1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 588.7487!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel19.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(224.8956!, 68.55927!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UsePadding = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "قبض"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'g1
        '
        Me.g1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.g1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.g1.CanGrow = False
        Me.g1.Dpi = 254.0!
        Me.g1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.g1.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 588.9069!)
        Me.g1.Name = "g1"
        Me.g1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.g1.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.g1.StylePriority.UseBackColor = False
        Me.g1.StylePriority.UseBorderColor = False
        Me.g1.StylePriority.UseBorders = False
        Me.g1.StylePriority.UseFont = False
        Me.g1.StylePriority.UsePadding = False
        Me.g1.StylePriority.UseTextAlignment = False
        Me.g1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'c1
        '
        Me.c1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.c1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.c1.CanGrow = False
        Me.c1.Dpi = 254.0!
        Me.c1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.c1.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 345.903!)
        Me.c1.Name = "c1"
        Me.c1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.c1.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.c1.StylePriority.UseBackColor = False
        Me.c1.StylePriority.UseBorderColor = False
        Me.c1.StylePriority.UseBorders = False
        Me.c1.StylePriority.UseFont = False
        Me.c1.StylePriority.UsePadding = False
        Me.c1.StylePriority.UseTextAlignment = False
        Me.c1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel13
        '
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 345.7448!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel13.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(224.8956!, 68.55933!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UsePadding = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "شراء"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b1.CanGrow = False
        Me.b1.Dpi = 254.0!
        Me.b1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.b1.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 264.9017!)
        Me.b1.Name = "b1"
        Me.b1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b1.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.b1.StylePriority.UseBackColor = False
        Me.b1.StylePriority.UseBorderColor = False
        Me.b1.StylePriority.UseBorders = False
        Me.b1.StylePriority.UseFont = False
        Me.b1.StylePriority.UsePadding = False
        Me.b1.StylePriority.UseTextAlignment = False
        Me.b1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 264.7436!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel11.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(224.8956!, 68.5593!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UsePadding = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "مرتجع بيع"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.LightGray
        Me.XrLabel9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 102.0226!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel9.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(251.8322!, 68.55934!)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseBorderColor = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UsePadding = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "عدد الفواتير"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1647.979!, 183.7423!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel6.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(224.8956!, 68.55933!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "بيع"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'a1
        '
        Me.a1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.a1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a1.CanGrow = False
        Me.a1.Dpi = 254.0!
        Me.a1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.a1.LocationFloat = New DevExpress.Utils.PointFloat(1380.272!, 183.9004!)
        Me.a1.Name = "a1"
        Me.a1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a1.SizeF = New System.Drawing.SizeF(251.8322!, 69.0033!)
        Me.a1.StylePriority.UseBackColor = False
        Me.a1.StylePriority.UseBorderColor = False
        Me.a1.StylePriority.UseBorders = False
        Me.a1.StylePriority.UseFont = False
        Me.a1.StylePriority.UsePadding = False
        Me.a1.StylePriority.UseTextAlignment = False
        Me.a1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.stor_name, Me.XrLabel3, Me.box_name, Me.date_to, Me.XrLabel8, Me.date_from, Me.XrLabel4, Me.et1, Me.copmpany, Me.xrLabel17, Me.Pic})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 549.4879!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(506.3849!, 392.1828!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel1.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "الفرع :"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'stor_name
        '
        Me.stor_name.CanGrow = False
        Me.stor_name.Dpi = 254.0!
        Me.stor_name.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.stor_name.LocationFloat = New DevExpress.Utils.PointFloat(7.000743!, 392.3409!)
        Me.stor_name.Name = "stor_name"
        Me.stor_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.stor_name.SizeF = New System.Drawing.SizeF(483.5091!, 69.0033!)
        Me.stor_name.StylePriority.UseFont = False
        Me.stor_name.StylePriority.UsePadding = False
        Me.stor_name.StylePriority.UseTextAlignment = False
        Me.stor_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(506.3849!, 472.1619!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel3.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "الخزينة :"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'box_name
        '
        Me.box_name.CanGrow = False
        Me.box_name.Dpi = 254.0!
        Me.box_name.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.box_name.LocationFloat = New DevExpress.Utils.PointFloat(7.000743!, 472.32!)
        Me.box_name.Name = "box_name"
        Me.box_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.box_name.SizeF = New System.Drawing.SizeF(483.5091!, 69.0033!)
        Me.box_name.StylePriority.UseFont = False
        Me.box_name.StylePriority.UsePadding = False
        Me.box_name.StylePriority.UseTextAlignment = False
        Me.box_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'date_to
        '
        Me.date_to.CanGrow = False
        Me.date_to.Dpi = 254.0!
        Me.date_to.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.date_to.LocationFloat = New DevExpress.Utils.PointFloat(1397.553!, 472.9221!)
        Me.date_to.Name = "date_to"
        Me.date_to.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.date_to.SizeF = New System.Drawing.SizeF(294.1655!, 69.0033!)
        Me.date_to.StylePriority.UseFont = False
        Me.date_to.StylePriority.UsePadding = False
        Me.date_to.StylePriority.UseTextAlignment = False
        Me.date_to.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1707.593!, 472.764!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel8.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UsePadding = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "إلى تاريخ"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'date_from
        '
        Me.date_from.CanGrow = False
        Me.date_from.Dpi = 254.0!
        Me.date_from.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.date_from.LocationFloat = New DevExpress.Utils.PointFloat(1397.553!, 392.9429!)
        Me.date_from.Name = "date_from"
        Me.date_from.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.date_from.SizeF = New System.Drawing.SizeF(294.1655!, 69.0033!)
        Me.date_from.StylePriority.UseFont = False
        Me.date_from.StylePriority.UsePadding = False
        Me.date_from.StylePriority.UseTextAlignment = False
        Me.date_from.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1707.593!, 392.7848!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel4.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "من تاريخ :"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'et1
        '
        Me.et1.CanGrow = False
        Me.et1.Dpi = 254.0!
        Me.et1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.et1.LocationFloat = New DevExpress.Utils.PointFloat(1202.792!, 91.47916!)
        Me.et1.Multiline = True
        Me.et1.Name = "et1"
        Me.et1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.et1.SizeF = New System.Drawing.SizeF(693.208!, 187.6458!)
        Me.et1.StylePriority.UseFont = False
        Me.et1.StylePriority.UsePadding = False
        Me.et1.StylePriority.UseTextAlignment = False
        Me.et1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'copmpany
        '
        Me.copmpany.CanGrow = False
        Me.copmpany.Dpi = 254.0!
        Me.copmpany.Font = New System.Drawing.Font("Times New Roman", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.copmpany.LocationFloat = New DevExpress.Utils.PointFloat(1202.792!, 17.18419!)
        Me.copmpany.Name = "copmpany"
        Me.copmpany.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.copmpany.SizeF = New System.Drawing.SizeF(693.208!, 74.29497!)
        Me.copmpany.StylePriority.UseFont = False
        Me.copmpany.StylePriority.UseTextAlignment = False
        Me.copmpany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrLabel17
        '
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("Monotype Koufi", 13.0!)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(683.0613!, 298.1249!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(603.9579!, 74.29498!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "تقرير الحركة اليومية - ملخص"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Pic
        '
        Me.Pic.Dpi = 254.0!
        Me.Pic.LocationFloat = New DevExpress.Utils.PointFloat(790.7843!, 20.47921!)
        Me.Pic.Name = "Pic"
        Me.Pic.SizeF = New System.Drawing.SizeF(349.25!, 251.6458!)
        Me.Pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel33, Me.user_name, Me.XrLabel32})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 119.4468!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel33
        '
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(425.3961!, 32.7086!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel33.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UsePadding = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "التوقيع /"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'user_name
        '
        Me.user_name.CanGrow = False
        Me.user_name.Dpi = 254.0!
        Me.user_name.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.user_name.LocationFloat = New DevExpress.Utils.PointFloat(1236.709!, 40.26466!)
        Me.user_name.Name = "user_name"
        Me.user_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.user_name.SizeF = New System.Drawing.SizeF(434.3949!, 69.0033!)
        Me.user_name.StylePriority.UseFont = False
        Me.user_name.StylePriority.UsePadding = False
        Me.user_name.StylePriority.UseTextAlignment = False
        Me.user_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(1671.104!, 32.7086!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel32.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(219.604!, 68.55933!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UsePadding = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "أعده"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "DEVPC\SQLEXPRESS_stor1Connection"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "oto"
        Table1.Name = "sf_sale"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "fs_code"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "sf_k_code"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "sf_k_name"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "sf_k_unit_name"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "sf_raseed"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "sf_count"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "sf_sale"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "sf_khasm_p"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "sf_khasm_c"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "sf_total"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "sf_cost"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "sf_reph"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "serials"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "shohna"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "tot"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "wasf"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "dateTimeIn"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Columns.Add(Column13)
        SelectQuery1.Columns.Add(Column14)
        SelectQuery1.Columns.Add(Column15)
        SelectQuery1.Columns.Add(Column16)
        SelectQuery1.Columns.Add(Column17)
        SelectQuery1.Columns.Add(Column18)
        SelectQuery1.Name = "sf_sale"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = ComponentResourceManager.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'mov_rep
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2970
        Me.PageWidth = 2096
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
