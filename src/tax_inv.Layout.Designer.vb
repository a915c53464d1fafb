Partial Class tax_inv
    Inherits DevExpress.XtraReports.UI.XtraReport

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tax_inv))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.a01 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.to_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t09 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t02 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t06 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t05 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t04 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t03 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t07 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t08 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t01 = New DevExpress.XtraReports.UI.XRLabel()
        Me.t10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a07 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a08 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a09 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b09 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b08 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b07 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b01 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b02 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b03 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b04 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b05 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b06 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a06 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a05 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a04 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a03 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a02 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.from_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.et1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.copmpany = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Pic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.mr1_2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.mr1_1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.mr1_3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.user = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.b01_w = New DevExpress.XtraReports.UI.XRLabel()
        Me.b07_w = New DevExpress.XtraReports.UI.XRLabel()
        Me.t03_w = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 0.0!
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.LockedInUserDesigner = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'a01
        '
        Me.a01.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a01.BorderWidth = 0.5!
        Me.a01.Dpi = 254.0!
        Me.a01.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a01.KeepTogether = True
        Me.a01.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 705.6376!)
        Me.a01.Name = "a01"
        Me.a01.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a01.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a01.StylePriority.UseBorders = False
        Me.a01.StylePriority.UseBorderWidth = False
        Me.a01.StylePriority.UseFont = False
        Me.a01.StylePriority.UsePadding = False
        Me.a01.StylePriority.UseTextAlignment = False
        Me.a01.Text = "0"
        Me.a01.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 100.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 100.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel39, Me.XrLabel40, Me.b01_w, Me.b07_w, Me.t03_w, Me.to_date, Me.XrLabel64, Me.XrLabel50, Me.XrLabel49, Me.XrLabel48, Me.t09, Me.t02, Me.t06, Me.t05, Me.t04, Me.t03, Me.t07, Me.t08, Me.t01, Me.t10, Me.a07, Me.a08, Me.a09, Me.a10, Me.a11, Me.a12, Me.b12, Me.b11, Me.b10, Me.b09, Me.b08, Me.b07, Me.b01, Me.b02, Me.b03, Me.b04, Me.b05, Me.b06, Me.a06, Me.a05, Me.a04, Me.a03, Me.a02, Me.XrLabel19, Me.XrLabel20, Me.XrLabel21, Me.XrLabel22, Me.XrLabel23, Me.XrLabel24, Me.XrLabel25, Me.XrLabel26, Me.XrLabel27, Me.XrLabel28, Me.XrLabel29, Me.XrLabel30, Me.XrLabel31, Me.XrLabel34, Me.XrLabel35, Me.XrLabel36, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16, Me.XrLabel18, Me.XrLabel7, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel8, Me.from_date, Me.et1, Me.copmpany, Me.xrLabel1, Me.xrLabel17, Me.Pic, Me.a01, Me.mr1_2, Me.mr1_1, Me.XrLabel38, Me.XrLabel37, Me.mr1_3})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 2310.293!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'to_date
        '
        Me.to_date.CanGrow = False
        Me.to_date.Dpi = 254.0!
        Me.to_date.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.to_date.LocationFloat = New DevExpress.Utils.PointFloat(1382.23!, 542.1928!)
        Me.to_date.Name = "to_date"
        Me.to_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.to_date.SizeF = New System.Drawing.SizeF(294.1655!, 69.0033!)
        Me.to_date.StylePriority.UseFont = False
        Me.to_date.StylePriority.UsePadding = False
        Me.to_date.StylePriority.UseTextAlignment = False
        Me.to_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel64
        '
        Me.XrLabel64.Dpi = 254.0!
        Me.XrLabel64.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(1692.271!, 542.0347!)
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel64.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel64.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel64.StylePriority.UseFont = False
        Me.XrLabel64.StylePriority.UsePadding = False
        Me.XrLabel64.StylePriority.UseTextAlignment = False
        Me.XrLabel64.Text = "إلى :"
        Me.XrLabel64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel50
        '
        Me.XrLabel50.Dpi = 254.0!
        Me.XrLabel50.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 616.8356!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel50.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(277.1725!, 68.55933!)
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UsePadding = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        Me.XrLabel50.Text = "الضريبة"
        Me.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel49
        '
        Me.XrLabel49.Dpi = 254.0!
        Me.XrLabel49.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(378.1429!, 616.8356!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel49.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(277.1725!, 68.55933!)
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UsePadding = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = "التعديلات ( المرتجعات)"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel48
        '
        Me.XrLabel48.Dpi = 254.0!
        Me.XrLabel48.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 616.8356!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel48.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(277.1725!, 68.55933!)
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UsePadding = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        Me.XrLabel48.Text = "المبلغ"
        Me.XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't09
        '
        Me.t09.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t09.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t09.BorderWidth = 0.5!
        Me.t09.Dpi = 254.0!
        Me.t09.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t09.ForeColor = System.Drawing.Color.Black
        Me.t09.KeepTogether = True
        Me.t09.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 2122.229!)
        Me.t09.Name = "t09"
        Me.t09.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t09.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t09.StylePriority.UseBackColor = False
        Me.t09.StylePriority.UseBorders = False
        Me.t09.StylePriority.UseBorderWidth = False
        Me.t09.StylePriority.UseFont = False
        Me.t09.StylePriority.UseForeColor = False
        Me.t09.StylePriority.UsePadding = False
        Me.t09.StylePriority.UseTextAlignment = False
        Me.t09.Text = "0"
        Me.t09.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.t09.Visible = False
        '
        't02
        '
        Me.t02.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t02.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t02.BorderWidth = 0.5!
        Me.t02.Dpi = 254.0!
        Me.t02.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t02.ForeColor = System.Drawing.Color.Black
        Me.t02.KeepTogether = True
        Me.t02.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 1121.537!)
        Me.t02.Name = "t02"
        Me.t02.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t02.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t02.StylePriority.UseBackColor = False
        Me.t02.StylePriority.UseBorders = False
        Me.t02.StylePriority.UseBorderWidth = False
        Me.t02.StylePriority.UseFont = False
        Me.t02.StylePriority.UseForeColor = False
        Me.t02.StylePriority.UsePadding = False
        Me.t02.StylePriority.UseTextAlignment = False
        Me.t02.Text = "0"
        Me.t02.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't06
        '
        Me.t06.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t06.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t06.BorderWidth = 0.5!
        Me.t06.Dpi = 254.0!
        Me.t06.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t06.ForeColor = System.Drawing.Color.Black
        Me.t06.KeepTogether = True
        Me.t06.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 1848.086!)
        Me.t06.Name = "t06"
        Me.t06.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t06.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t06.StylePriority.UseBackColor = False
        Me.t06.StylePriority.UseBorders = False
        Me.t06.StylePriority.UseBorderWidth = False
        Me.t06.StylePriority.UseFont = False
        Me.t06.StylePriority.UseForeColor = False
        Me.t06.StylePriority.UsePadding = False
        Me.t06.StylePriority.UseTextAlignment = False
        Me.t06.Text = "0"
        Me.t06.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't05
        '
        Me.t05.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t05.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t05.BorderWidth = 0.5!
        Me.t05.Dpi = 254.0!
        Me.t05.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t05.ForeColor = System.Drawing.Color.Black
        Me.t05.KeepTogether = True
        Me.t05.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 1513.081!)
        Me.t05.Name = "t05"
        Me.t05.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t05.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t05.StylePriority.UseBackColor = False
        Me.t05.StylePriority.UseBorders = False
        Me.t05.StylePriority.UseBorderWidth = False
        Me.t05.StylePriority.UseFont = False
        Me.t05.StylePriority.UseForeColor = False
        Me.t05.StylePriority.UsePadding = False
        Me.t05.StylePriority.UseTextAlignment = False
        Me.t05.Text = "0"
        Me.t05.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't04
        '
        Me.t04.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t04.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t04.BorderWidth = 0.5!
        Me.t04.Dpi = 254.0!
        Me.t04.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t04.ForeColor = System.Drawing.Color.Black
        Me.t04.KeepTogether = True
        Me.t04.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 1429.413!)
        Me.t04.Name = "t04"
        Me.t04.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t04.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t04.StylePriority.UseBackColor = False
        Me.t04.StylePriority.UseBorders = False
        Me.t04.StylePriority.UseBorderWidth = False
        Me.t04.StylePriority.UseFont = False
        Me.t04.StylePriority.UseForeColor = False
        Me.t04.StylePriority.UsePadding = False
        Me.t04.StylePriority.UseTextAlignment = False
        Me.t04.Text = "0"
        Me.t04.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't03
        '
        Me.t03.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t03.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t03.BorderWidth = 0.5!
        Me.t03.Dpi = 254.0!
        Me.t03.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t03.ForeColor = System.Drawing.Color.Black
        Me.t03.KeepTogether = True
        Me.t03.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 1260.186!)
        Me.t03.Name = "t03"
        Me.t03.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t03.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t03.StylePriority.UseBackColor = False
        Me.t03.StylePriority.UseBorders = False
        Me.t03.StylePriority.UseBorderWidth = False
        Me.t03.StylePriority.UseFont = False
        Me.t03.StylePriority.UseForeColor = False
        Me.t03.StylePriority.UsePadding = False
        Me.t03.StylePriority.UseTextAlignment = False
        Me.t03.Text = "0"
        Me.t03.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't07
        '
        Me.t07.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t07.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t07.BorderWidth = 0.5!
        Me.t07.Dpi = 254.0!
        Me.t07.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t07.ForeColor = System.Drawing.Color.Black
        Me.t07.KeepTogether = True
        Me.t07.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 1954.892!)
        Me.t07.Name = "t07"
        Me.t07.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t07.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t07.StylePriority.UseBackColor = False
        Me.t07.StylePriority.UseBorders = False
        Me.t07.StylePriority.UseBorderWidth = False
        Me.t07.StylePriority.UseFont = False
        Me.t07.StylePriority.UseForeColor = False
        Me.t07.StylePriority.UsePadding = False
        Me.t07.StylePriority.UseTextAlignment = False
        Me.t07.Text = "0"
        Me.t07.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't08
        '
        Me.t08.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t08.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t08.BorderWidth = 0.5!
        Me.t08.Dpi = 254.0!
        Me.t08.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t08.ForeColor = System.Drawing.Color.Black
        Me.t08.KeepTogether = True
        Me.t08.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 2038.561!)
        Me.t08.Name = "t08"
        Me.t08.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t08.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t08.StylePriority.UseBackColor = False
        Me.t08.StylePriority.UseBorders = False
        Me.t08.StylePriority.UseBorderWidth = False
        Me.t08.StylePriority.UseFont = False
        Me.t08.StylePriority.UseForeColor = False
        Me.t08.StylePriority.UsePadding = False
        Me.t08.StylePriority.UseTextAlignment = False
        Me.t08.Text = "0"
        Me.t08.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.t08.Visible = False
        '
        't01
        '
        Me.t01.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t01.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t01.BorderWidth = 0.5!
        Me.t01.Dpi = 254.0!
        Me.t01.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t01.ForeColor = System.Drawing.Color.Black
        Me.t01.KeepTogether = True
        Me.t01.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 705.6375!)
        Me.t01.Name = "t01"
        Me.t01.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t01.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t01.StylePriority.UseBackColor = False
        Me.t01.StylePriority.UseBorders = False
        Me.t01.StylePriority.UseBorderWidth = False
        Me.t01.StylePriority.UseFont = False
        Me.t01.StylePriority.UseForeColor = False
        Me.t01.StylePriority.UsePadding = False
        Me.t01.StylePriority.UseTextAlignment = False
        Me.t01.Text = "0"
        Me.t01.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't10
        '
        Me.t10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t10.BorderWidth = 0.5!
        Me.t10.Dpi = 254.0!
        Me.t10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t10.ForeColor = System.Drawing.Color.Black
        Me.t10.KeepTogether = True
        Me.t10.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 2205.897!)
        Me.t10.Name = "t10"
        Me.t10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t10.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t10.StylePriority.UseBackColor = False
        Me.t10.StylePriority.UseBorders = False
        Me.t10.StylePriority.UseBorderWidth = False
        Me.t10.StylePriority.UseFont = False
        Me.t10.StylePriority.UseForeColor = False
        Me.t10.StylePriority.UsePadding = False
        Me.t10.StylePriority.UseTextAlignment = False
        Me.t10.Text = "0"
        Me.t10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.t10.Visible = False
        '
        'a07
        '
        Me.a07.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a07.BorderWidth = 0.5!
        Me.a07.Dpi = 254.0!
        Me.a07.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a07.KeepTogether = True
        Me.a07.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 708.0787!)
        Me.a07.Name = "a07"
        Me.a07.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a07.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a07.StylePriority.UseBorders = False
        Me.a07.StylePriority.UseBorderWidth = False
        Me.a07.StylePriority.UseFont = False
        Me.a07.StylePriority.UsePadding = False
        Me.a07.StylePriority.UseTextAlignment = False
        Me.a07.Text = "0"
        Me.a07.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a08
        '
        Me.a08.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a08.BorderWidth = 0.5!
        Me.a08.Dpi = 254.0!
        Me.a08.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a08.KeepTogether = True
        Me.a08.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 789.306!)
        Me.a08.Name = "a08"
        Me.a08.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a08.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a08.StylePriority.UseBorders = False
        Me.a08.StylePriority.UseBorderWidth = False
        Me.a08.StylePriority.UseFont = False
        Me.a08.StylePriority.UsePadding = False
        Me.a08.StylePriority.UseTextAlignment = False
        Me.a08.Text = "0"
        Me.a08.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a09
        '
        Me.a09.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a09.BorderWidth = 0.5!
        Me.a09.Dpi = 254.0!
        Me.a09.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a09.KeepTogether = True
        Me.a09.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 872.9742!)
        Me.a09.Name = "a09"
        Me.a09.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a09.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a09.StylePriority.UseBorders = False
        Me.a09.StylePriority.UseBorderWidth = False
        Me.a09.StylePriority.UseFont = False
        Me.a09.StylePriority.UsePadding = False
        Me.a09.StylePriority.UseTextAlignment = False
        Me.a09.Text = "0"
        Me.a09.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a10
        '
        Me.a10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a10.BorderWidth = 0.5!
        Me.a10.Dpi = 254.0!
        Me.a10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a10.KeepTogether = True
        Me.a10.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 956.6425!)
        Me.a10.Name = "a10"
        Me.a10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a10.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a10.StylePriority.UseBorders = False
        Me.a10.StylePriority.UseBorderWidth = False
        Me.a10.StylePriority.UseFont = False
        Me.a10.StylePriority.UsePadding = False
        Me.a10.StylePriority.UseTextAlignment = False
        Me.a10.Text = "0"
        Me.a10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a11
        '
        Me.a11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a11.BorderWidth = 0.5!
        Me.a11.Dpi = 254.0!
        Me.a11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a11.KeepTogether = True
        Me.a11.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 1040.31!)
        Me.a11.Name = "a11"
        Me.a11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a11.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a11.StylePriority.UseBorders = False
        Me.a11.StylePriority.UseBorderWidth = False
        Me.a11.StylePriority.UseFont = False
        Me.a11.StylePriority.UsePadding = False
        Me.a11.StylePriority.UseTextAlignment = False
        Me.a11.Text = "0"
        Me.a11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a12
        '
        Me.a12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.a12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a12.BorderWidth = 0.5!
        Me.a12.Dpi = 254.0!
        Me.a12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a12.KeepTogether = True
        Me.a12.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 1123.978!)
        Me.a12.Name = "a12"
        Me.a12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a12.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a12.StylePriority.UseBackColor = False
        Me.a12.StylePriority.UseBorders = False
        Me.a12.StylePriority.UseBorderWidth = False
        Me.a12.StylePriority.UseFont = False
        Me.a12.StylePriority.UsePadding = False
        Me.a12.StylePriority.UseTextAlignment = False
        Me.a12.Text = "0"
        Me.a12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.b12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b12.BorderWidth = 0.5!
        Me.b12.Dpi = 254.0!
        Me.b12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b12.KeepTogether = True
        Me.b12.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 1850.527!)
        Me.b12.Name = "b12"
        Me.b12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b12.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b12.StylePriority.UseBackColor = False
        Me.b12.StylePriority.UseBorders = False
        Me.b12.StylePriority.UseBorderWidth = False
        Me.b12.StylePriority.UseFont = False
        Me.b12.StylePriority.UsePadding = False
        Me.b12.StylePriority.UseTextAlignment = False
        Me.b12.Text = "0"
        Me.b12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b11
        '
        Me.b11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b11.BorderWidth = 0.5!
        Me.b11.Dpi = 254.0!
        Me.b11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b11.KeepTogether = True
        Me.b11.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 1682.859!)
        Me.b11.Name = "b11"
        Me.b11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b11.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b11.StylePriority.UseBorders = False
        Me.b11.StylePriority.UseBorderWidth = False
        Me.b11.StylePriority.UseFont = False
        Me.b11.StylePriority.UsePadding = False
        Me.b11.StylePriority.UseTextAlignment = False
        Me.b11.Text = "0"
        Me.b11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b10
        '
        Me.b10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b10.BorderWidth = 0.5!
        Me.b10.Dpi = 254.0!
        Me.b10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b10.KeepTogether = True
        Me.b10.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 1599.191!)
        Me.b10.Name = "b10"
        Me.b10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b10.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b10.StylePriority.UseBorders = False
        Me.b10.StylePriority.UseBorderWidth = False
        Me.b10.StylePriority.UseFont = False
        Me.b10.StylePriority.UsePadding = False
        Me.b10.StylePriority.UseTextAlignment = False
        Me.b10.Text = "0"
        Me.b10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b09
        '
        Me.b09.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b09.BorderWidth = 0.5!
        Me.b09.Dpi = 254.0!
        Me.b09.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b09.KeepTogether = True
        Me.b09.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 1515.523!)
        Me.b09.Name = "b09"
        Me.b09.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b09.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b09.StylePriority.UseBorders = False
        Me.b09.StylePriority.UseBorderWidth = False
        Me.b09.StylePriority.UseFont = False
        Me.b09.StylePriority.UsePadding = False
        Me.b09.StylePriority.UseTextAlignment = False
        Me.b09.Text = "0"
        Me.b09.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b08
        '
        Me.b08.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b08.BorderWidth = 0.5!
        Me.b08.Dpi = 254.0!
        Me.b08.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b08.KeepTogether = True
        Me.b08.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 1431.854!)
        Me.b08.Name = "b08"
        Me.b08.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b08.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b08.StylePriority.UseBorders = False
        Me.b08.StylePriority.UseBorderWidth = False
        Me.b08.StylePriority.UseFont = False
        Me.b08.StylePriority.UsePadding = False
        Me.b08.StylePriority.UseTextAlignment = False
        Me.b08.Text = "0"
        Me.b08.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b07
        '
        Me.b07.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b07.BorderWidth = 0.5!
        Me.b07.Dpi = 254.0!
        Me.b07.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b07.KeepTogether = True
        Me.b07.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 1262.627!)
        Me.b07.Name = "b07"
        Me.b07.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b07.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b07.StylePriority.UseBorders = False
        Me.b07.StylePriority.UseBorderWidth = False
        Me.b07.StylePriority.UseFont = False
        Me.b07.StylePriority.UsePadding = False
        Me.b07.StylePriority.UseTextAlignment = False
        Me.b07.Text = "0"
        Me.b07.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b01
        '
        Me.b01.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b01.BorderWidth = 0.5!
        Me.b01.Dpi = 254.0!
        Me.b01.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b01.KeepTogether = True
        Me.b01.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 1260.186!)
        Me.b01.Name = "b01"
        Me.b01.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b01.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b01.StylePriority.UseBorders = False
        Me.b01.StylePriority.UseBorderWidth = False
        Me.b01.StylePriority.UseFont = False
        Me.b01.StylePriority.UsePadding = False
        Me.b01.StylePriority.UseTextAlignment = False
        Me.b01.Text = "0"
        Me.b01.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b02
        '
        Me.b02.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b02.BorderWidth = 0.5!
        Me.b02.Dpi = 254.0!
        Me.b02.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b02.KeepTogether = True
        Me.b02.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 1429.413!)
        Me.b02.Name = "b02"
        Me.b02.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b02.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b02.StylePriority.UseBorders = False
        Me.b02.StylePriority.UseBorderWidth = False
        Me.b02.StylePriority.UseFont = False
        Me.b02.StylePriority.UsePadding = False
        Me.b02.StylePriority.UseTextAlignment = False
        Me.b02.Text = "0"
        Me.b02.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b03
        '
        Me.b03.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b03.BorderWidth = 0.5!
        Me.b03.Dpi = 254.0!
        Me.b03.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b03.KeepTogether = True
        Me.b03.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 1513.081!)
        Me.b03.Name = "b03"
        Me.b03.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b03.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b03.StylePriority.UseBorders = False
        Me.b03.StylePriority.UseBorderWidth = False
        Me.b03.StylePriority.UseFont = False
        Me.b03.StylePriority.UsePadding = False
        Me.b03.StylePriority.UseTextAlignment = False
        Me.b03.Text = "0"
        Me.b03.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b04
        '
        Me.b04.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b04.BorderWidth = 0.5!
        Me.b04.Dpi = 254.0!
        Me.b04.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b04.KeepTogether = True
        Me.b04.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 1596.75!)
        Me.b04.Name = "b04"
        Me.b04.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b04.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b04.StylePriority.UseBorders = False
        Me.b04.StylePriority.UseBorderWidth = False
        Me.b04.StylePriority.UseFont = False
        Me.b04.StylePriority.UsePadding = False
        Me.b04.StylePriority.UseTextAlignment = False
        Me.b04.Text = "0"
        Me.b04.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b05
        '
        Me.b05.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b05.BorderWidth = 0.5!
        Me.b05.Dpi = 254.0!
        Me.b05.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b05.KeepTogether = True
        Me.b05.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 1680.418!)
        Me.b05.Name = "b05"
        Me.b05.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b05.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b05.StylePriority.UseBorders = False
        Me.b05.StylePriority.UseBorderWidth = False
        Me.b05.StylePriority.UseFont = False
        Me.b05.StylePriority.UsePadding = False
        Me.b05.StylePriority.UseTextAlignment = False
        Me.b05.Text = "0"
        Me.b05.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b06
        '
        Me.b06.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.b06.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b06.BorderWidth = 0.5!
        Me.b06.Dpi = 254.0!
        Me.b06.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b06.KeepTogether = True
        Me.b06.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 1848.086!)
        Me.b06.Name = "b06"
        Me.b06.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b06.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b06.StylePriority.UseBackColor = False
        Me.b06.StylePriority.UseBorders = False
        Me.b06.StylePriority.UseBorderWidth = False
        Me.b06.StylePriority.UseFont = False
        Me.b06.StylePriority.UsePadding = False
        Me.b06.StylePriority.UseTextAlignment = False
        Me.b06.Text = "0"
        Me.b06.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a06
        '
        Me.a06.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.a06.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a06.BorderWidth = 0.5!
        Me.a06.Dpi = 254.0!
        Me.a06.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a06.KeepTogether = True
        Me.a06.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 1121.537!)
        Me.a06.Name = "a06"
        Me.a06.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a06.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a06.StylePriority.UseBackColor = False
        Me.a06.StylePriority.UseBorders = False
        Me.a06.StylePriority.UseBorderWidth = False
        Me.a06.StylePriority.UseFont = False
        Me.a06.StylePriority.UsePadding = False
        Me.a06.StylePriority.UseTextAlignment = False
        Me.a06.Text = "0"
        Me.a06.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a05
        '
        Me.a05.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a05.BorderWidth = 0.5!
        Me.a05.Dpi = 254.0!
        Me.a05.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a05.KeepTogether = True
        Me.a05.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 1037.869!)
        Me.a05.Name = "a05"
        Me.a05.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a05.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a05.StylePriority.UseBorders = False
        Me.a05.StylePriority.UseBorderWidth = False
        Me.a05.StylePriority.UseFont = False
        Me.a05.StylePriority.UsePadding = False
        Me.a05.StylePriority.UseTextAlignment = False
        Me.a05.Text = "0"
        Me.a05.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a04
        '
        Me.a04.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a04.BorderWidth = 0.5!
        Me.a04.Dpi = 254.0!
        Me.a04.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a04.KeepTogether = True
        Me.a04.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 954.2013!)
        Me.a04.Name = "a04"
        Me.a04.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a04.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a04.StylePriority.UseBorders = False
        Me.a04.StylePriority.UseBorderWidth = False
        Me.a04.StylePriority.UseFont = False
        Me.a04.StylePriority.UsePadding = False
        Me.a04.StylePriority.UseTextAlignment = False
        Me.a04.Text = "0"
        Me.a04.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a03
        '
        Me.a03.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a03.BorderWidth = 0.5!
        Me.a03.Dpi = 254.0!
        Me.a03.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a03.KeepTogether = True
        Me.a03.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 870.5331!)
        Me.a03.Name = "a03"
        Me.a03.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a03.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a03.StylePriority.UseBorders = False
        Me.a03.StylePriority.UseBorderWidth = False
        Me.a03.StylePriority.UseFont = False
        Me.a03.StylePriority.UsePadding = False
        Me.a03.StylePriority.UseTextAlignment = False
        Me.a03.Text = "0"
        Me.a03.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a02
        '
        Me.a02.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.a02.BorderWidth = 0.5!
        Me.a02.Dpi = 254.0!
        Me.a02.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.a02.KeepTogether = True
        Me.a02.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 786.8649!)
        Me.a02.Name = "a02"
        Me.a02.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a02.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.a02.StylePriority.UseBorders = False
        Me.a02.StylePriority.UseBorderWidth = False
        Me.a02.StylePriority.UseFont = False
        Me.a02.StylePriority.UsePadding = False
        Me.a02.StylePriority.UseTextAlignment = False
        Me.a02.Text = "0"
        Me.a02.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(1806.041!, 1850.526!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel19.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(87.3125!, 68.5592!)
        Me.XrLabel19.StylePriority.UseBackColor = False
        Me.XrLabel19.StylePriority.UseBorderColor = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UsePadding = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "14-"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel20
        '
        Me.XrLabel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(1806.041!, 1682.858!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel20.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(87.3125!, 68.55933!)
        Me.XrLabel20.StylePriority.UseBackColor = False
        Me.XrLabel20.StylePriority.UseBorderColor = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UsePadding = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "12-"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel21
        '
        Me.XrLabel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(1806.041!, 1599.19!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel21.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(87.3125!, 68.55933!)
        Me.XrLabel21.StylePriority.UseBackColor = False
        Me.XrLabel21.StylePriority.UseBorderColor = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UsePadding = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "11-"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel22
        '
        Me.XrLabel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(1806.041!, 1515.522!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel22.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(87.3125!, 68.55933!)
        Me.XrLabel22.StylePriority.UseBackColor = False
        Me.XrLabel22.StylePriority.UseBorderColor = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UsePadding = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "10-"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel23
        '
        Me.XrLabel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(1806.041!, 1431.854!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel23.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(87.3125!, 68.55933!)
        Me.XrLabel23.StylePriority.UseBackColor = False
        Me.XrLabel23.StylePriority.UseBorderColor = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UsePadding = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "9-"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel24
        '
        Me.XrLabel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(1806.041!, 1260.186!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel24.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(87.3125!, 68.55933!)
        Me.XrLabel24.StylePriority.UseBackColor = False
        Me.XrLabel24.StylePriority.UseBorderColor = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UsePadding = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "7-"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel25
        '
        Me.XrLabel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(1806.042!, 1957.333!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel25.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(87.31248!, 68.5592!)
        Me.XrLabel25.StylePriority.UseBackColor = False
        Me.XrLabel25.StylePriority.UseBorderColor = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UsePadding = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "15-"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel26
        '
        Me.XrLabel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel26.Dpi = 254.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(1806.042!, 2041.001!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel26.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(87.31248!, 68.55933!)
        Me.XrLabel26.StylePriority.UseBackColor = False
        Me.XrLabel26.StylePriority.UseBorderColor = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UsePadding = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "16-"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel26.Visible = False
        '
        'XrLabel27
        '
        Me.XrLabel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel27.Dpi = 254.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(1806.042!, 2124.67!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel27.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(87.31248!, 68.55945!)
        Me.XrLabel27.StylePriority.UseBackColor = False
        Me.XrLabel27.StylePriority.UseBorderColor = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UsePadding = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "17-"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel27.Visible = False
        '
        'XrLabel28
        '
        Me.XrLabel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel28.Dpi = 254.0!
        Me.XrLabel28.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(1806.042!, 2208.338!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel28.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(87.31248!, 68.55945!)
        Me.XrLabel28.StylePriority.UseBackColor = False
        Me.XrLabel28.StylePriority.UseBorderColor = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UsePadding = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "18-"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel28.Visible = False
        '
        'XrLabel29
        '
        Me.XrLabel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel29.Dpi = 254.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(1806.042!, 1123.978!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel29.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(87.31248!, 68.55933!)
        Me.XrLabel29.StylePriority.UseBackColor = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UsePadding = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "6-"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel30
        '
        Me.XrLabel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel30.Dpi = 254.0!
        Me.XrLabel30.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(1806.042!, 1040.31!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel30.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(87.31248!, 68.55933!)
        Me.XrLabel30.StylePriority.UseBackColor = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UsePadding = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "5-"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel31
        '
        Me.XrLabel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel31.Dpi = 254.0!
        Me.XrLabel31.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(1806.042!, 956.642!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel31.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(87.31248!, 68.55939!)
        Me.XrLabel31.StylePriority.UseBackColor = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UsePadding = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "4-"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel34
        '
        Me.XrLabel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel34.Dpi = 254.0!
        Me.XrLabel34.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(1806.042!, 872.9737!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel34.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(87.31248!, 68.55945!)
        Me.XrLabel34.StylePriority.UseBackColor = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UsePadding = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "3-"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel35
        '
        Me.XrLabel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel35.Dpi = 254.0!
        Me.XrLabel35.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(1806.042!, 789.3057!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel35.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(87.31248!, 68.55933!)
        Me.XrLabel35.StylePriority.UseBackColor = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UsePadding = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "2-"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel36
        '
        Me.XrLabel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel36.Dpi = 254.0!
        Me.XrLabel36.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(1806.042!, 705.6375!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel36.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(87.31248!, 68.55936!)
        Me.XrLabel36.StylePriority.UseBackColor = False
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UsePadding = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "1-"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel14
        '
        Me.XrLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 2208.338!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel14.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel14.StylePriority.UseBackColor = False
        Me.XrLabel14.StylePriority.UseBorderColor = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UsePadding = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "صافي الضريبة المستحقة ( أو المستردة )"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel14.Visible = False
        '
        'XrLabel15
        '
        Me.XrLabel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 2124.67!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel15.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel15.StylePriority.UseBackColor = False
        Me.XrLabel15.StylePriority.UseBorderColor = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UsePadding = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "مرحل من الفترات السابقة"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel15.Visible = False
        '
        'XrLabel16
        '
        Me.XrLabel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 2041.002!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel16.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel16.StylePriority.UseBackColor = False
        Me.XrLabel16.StylePriority.UseBorderColor = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UsePadding = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "تصحيحات من الفترات السابقة"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel16.Visible = False
        '
        'XrLabel18
        '
        Me.XrLabel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1957.333!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel18.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel18.StylePriority.UseBackColor = False
        Me.XrLabel18.StylePriority.UseBorderColor = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UsePadding = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "إجمالي الضريبة المستحقة عن الفترة"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1260.186!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel7.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseBorderColor = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UsePadding = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "المشتريات الخاضعة للنسبة الأساسية"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Traditional Arabic", 12.5!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1431.854!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel9.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseBorderColor = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UsePadding = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "الاستيرادات الخاضعة لضريبة القيمة المضافة الت تدفع في الجمارك"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel10
        '
        Me.XrLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1515.522!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel10.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel10.StylePriority.UseBackColor = False
        Me.XrLabel10.StylePriority.UseBorderColor = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UsePadding = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "الاستيرادات الخاصعة لآلية الاحتساب العكسي"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel11
        '
        Me.XrLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1599.191!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel11.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel11.StylePriority.UseBackColor = False
        Me.XrLabel11.StylePriority.UseBorderColor = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UsePadding = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "المشتريات الخاضعة للنسبة الصفرية"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1682.859!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel12.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel12.StylePriority.UseBackColor = False
        Me.XrLabel12.StylePriority.UseBorderColor = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "المشتريات المعفاه"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel13
        '
        Me.XrLabel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1850.526!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel13.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel13.StylePriority.UseBackColor = False
        Me.XrLabel13.StylePriority.UseBorderColor = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UsePadding = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "إجمالي المشتريات"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1123.978!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel6.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "إجمالي المبيعات ( بدون خصم إجمالي الفاتورة )"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1040.31!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel5.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UsePadding = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "المبيعات المعفاه"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 956.642!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel4.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "الصادرات"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 872.9739!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel3.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "المبيعات المحلية الخاصعة للنسبة الصفرية"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 789.3058!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel2.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "مبيعات للعملاء في دول مجلس التعاون الخليجي"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1692.271!, 464.9012!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel8.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UsePadding = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "الفترة من :"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'from_date
        '
        Me.from_date.CanGrow = False
        Me.from_date.Dpi = 254.0!
        Me.from_date.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.from_date.LocationFloat = New DevExpress.Utils.PointFloat(1382.23!, 465.0592!)
        Me.from_date.Name = "from_date"
        Me.from_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.from_date.SizeF = New System.Drawing.SizeF(294.1655!, 69.0033!)
        Me.from_date.StylePriority.UseFont = False
        Me.from_date.StylePriority.UsePadding = False
        Me.from_date.StylePriority.UseTextAlignment = False
        Me.from_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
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
        'xrLabel1
        '
        Me.xrLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.xrLabel1.Dpi = 254.0!
        Me.xrLabel1.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 705.6376!)
        Me.xrLabel1.Name = "xrLabel1"
        Me.xrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel1.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.xrLabel1.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.xrLabel1.StylePriority.UseBackColor = False
        Me.xrLabel1.StylePriority.UseFont = False
        Me.xrLabel1.StylePriority.UsePadding = False
        Me.xrLabel1.StylePriority.UseTextAlignment = False
        Me.xrLabel1.Text = "المبيعات الخاضعة للنسبة الأساسية ( بدون الخصم )"
        Me.xrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrLabel17
        '
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("Monotype Koufi", 13.0!)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(757.1447!, 366.125!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(429.333!, 74.29498!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "إقرار ضريبي"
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
        'mr1_2
        '
        Me.mr1_2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.mr1_2.BorderWidth = 0.5!
        Me.mr1_2.Dpi = 254.0!
        Me.mr1_2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mr1_2.KeepTogether = True
        Me.mr1_2.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 1766.859!)
        Me.mr1_2.Name = "mr1_2"
        Me.mr1_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.mr1_2.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.mr1_2.StylePriority.UseBorders = False
        Me.mr1_2.StylePriority.UseBorderWidth = False
        Me.mr1_2.StylePriority.UseFont = False
        Me.mr1_2.StylePriority.UsePadding = False
        Me.mr1_2.StylePriority.UseTextAlignment = False
        Me.mr1_2.Text = "0"
        Me.mr1_2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'mr1_1
        '
        Me.mr1_1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.mr1_1.BorderWidth = 0.5!
        Me.mr1_1.Dpi = 254.0!
        Me.mr1_1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mr1_1.KeepTogether = True
        Me.mr1_1.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 1764.418!)
        Me.mr1_1.Name = "mr1_1"
        Me.mr1_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.mr1_1.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.mr1_1.StylePriority.UseBorders = False
        Me.mr1_1.StylePriority.UseBorderWidth = False
        Me.mr1_1.StylePriority.UseFont = False
        Me.mr1_1.StylePriority.UsePadding = False
        Me.mr1_1.StylePriority.UseTextAlignment = False
        Me.mr1_1.Text = "0"
        Me.mr1_1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel38
        '
        Me.XrLabel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel38.Dpi = 254.0!
        Me.XrLabel38.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1766.859!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel38.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel38.StylePriority.UseBackColor = False
        Me.XrLabel38.StylePriority.UseBorderColor = False
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UsePadding = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "مصروفات ذات ضريبة"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel37
        '
        Me.XrLabel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel37.Dpi = 254.0!
        Me.XrLabel37.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(1806.041!, 1766.858!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel37.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(87.3125!, 68.55933!)
        Me.XrLabel37.StylePriority.UseBackColor = False
        Me.XrLabel37.StylePriority.UseBorderColor = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UsePadding = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "13-"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'mr1_3
        '
        Me.mr1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.mr1_3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.mr1_3.BorderWidth = 0.5!
        Me.mr1_3.Dpi = 254.0!
        Me.mr1_3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mr1_3.ForeColor = System.Drawing.Color.Black
        Me.mr1_3.KeepTogether = True
        Me.mr1_3.LocationFloat = New DevExpress.Utils.PointFloat(54.62558!, 1766.859!)
        Me.mr1_3.Name = "mr1_3"
        Me.mr1_3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.mr1_3.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.mr1_3.StylePriority.UseBackColor = False
        Me.mr1_3.StylePriority.UseBorders = False
        Me.mr1_3.StylePriority.UseBorderWidth = False
        Me.mr1_3.StylePriority.UseFont = False
        Me.mr1_3.StylePriority.UseForeColor = False
        Me.mr1_3.StylePriority.UsePadding = False
        Me.mr1_3.StylePriority.UseTextAlignment = False
        Me.mr1_3.Text = "0"
        Me.mr1_3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel33, Me.user, Me.XrLabel32})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 140.6758!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel33
        '
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(430.6877!, 36.0!)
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
        'user
        '
        Me.user.CanGrow = False
        Me.user.Dpi = 254.0!
        Me.user.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.user.LocationFloat = New DevExpress.Utils.PointFloat(1242.001!, 43.55591!)
        Me.user.Name = "user"
        Me.user.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.user.SizeF = New System.Drawing.SizeF(434.3949!, 69.0033!)
        Me.user.StylePriority.UseFont = False
        Me.user.StylePriority.UsePadding = False
        Me.user.StylePriority.UseTextAlignment = False
        Me.user.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(1676.396!, 36.0!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel32.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(219.604!, 68.55933!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UsePadding = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "أعده/"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "SERVERPC\SQLEXPRESS_stor1Connection"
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
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'XrLabel39
        '
        Me.XrLabel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel39.Dpi = 254.0!
        Me.XrLabel39.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(1806.041!, 1340.745!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel39.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(87.3125!, 68.55933!)
        Me.XrLabel39.StylePriority.UseBackColor = False
        Me.XrLabel39.StylePriority.UseBorderColor = False
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UsePadding = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.Text = "8-"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel40
        '
        Me.XrLabel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel40.Dpi = 254.0!
        Me.XrLabel40.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(1002.604!, 1340.745!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel40.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(793.75!, 68.55936!)
        Me.XrLabel40.StylePriority.UseBackColor = False
        Me.XrLabel40.StylePriority.UseBorderColor = False
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UsePadding = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "المشتريات الخاضعة بدون ضربة"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'b01_w
        '
        Me.b01_w.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b01_w.BorderWidth = 0.5!
        Me.b01_w.Dpi = 254.0!
        Me.b01_w.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b01_w.KeepTogether = True
        Me.b01_w.LocationFloat = New DevExpress.Utils.PointFloat(703.4717!, 1340.745!)
        Me.b01_w.Name = "b01_w"
        Me.b01_w.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b01_w.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b01_w.StylePriority.UseBorders = False
        Me.b01_w.StylePriority.UseBorderWidth = False
        Me.b01_w.StylePriority.UseFont = False
        Me.b01_w.StylePriority.UsePadding = False
        Me.b01_w.StylePriority.UseTextAlignment = False
        Me.b01_w.Text = "0"
        Me.b01_w.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b07_w
        '
        Me.b07_w.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.b07_w.BorderWidth = 0.5!
        Me.b07_w.Dpi = 254.0!
        Me.b07_w.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.b07_w.KeepTogether = True
        Me.b07_w.LocationFloat = New DevExpress.Utils.PointFloat(378.1428!, 1343.186!)
        Me.b07_w.Name = "b07_w"
        Me.b07_w.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b07_w.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.b07_w.StylePriority.UseBorders = False
        Me.b07_w.StylePriority.UseBorderWidth = False
        Me.b07_w.StylePriority.UseFont = False
        Me.b07_w.StylePriority.UsePadding = False
        Me.b07_w.StylePriority.UseTextAlignment = False
        Me.b07_w.Text = "0"
        Me.b07_w.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't03_w
        '
        Me.t03_w.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.t03_w.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t03_w.BorderWidth = 0.5!
        Me.t03_w.Dpi = 254.0!
        Me.t03_w.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t03_w.ForeColor = System.Drawing.Color.Black
        Me.t03_w.KeepTogether = True
        Me.t03_w.LocationFloat = New DevExpress.Utils.PointFloat(54.62555!, 1340.745!)
        Me.t03_w.Name = "t03_w"
        Me.t03_w.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t03_w.SizeF = New System.Drawing.SizeF(277.1725!, 71.00003!)
        Me.t03_w.StylePriority.UseBackColor = False
        Me.t03_w.StylePriority.UseBorders = False
        Me.t03_w.StylePriority.UseBorderWidth = False
        Me.t03_w.StylePriority.UseFont = False
        Me.t03_w.StylePriority.UseForeColor = False
        Me.t03_w.StylePriority.UsePadding = False
        Me.t03_w.StylePriority.UseTextAlignment = False
        Me.t03_w.Text = "0"
        Me.t03_w.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tax_inv
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(101, 98, 100, 100)
        Me.PageHeight = 2969
        Me.PageWidth = 2096
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "16.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
