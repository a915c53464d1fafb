<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class report_mandob
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(report_mandob))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.tax_nom = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_memo = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_ref = New DevExpress.XtraReports.UI.XRLabel()
        Me.f_tax = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_safi = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_total = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_baki = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_madfo = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_safi_a = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_khasm_c = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_code = New DevExpress.XtraReports.UI.XRLabel()
        Me.m = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.copmpany = New DevExpress.XtraReports.UI.XRLabel()
        Me.et1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Pic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.copmpany_e = New DevExpress.XtraReports.UI.XRLabel()
        Me.ete = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.t_f_tax = New DevExpress.XtraReports.UI.XRLabel()
        Me.t_fs_safi = New DevExpress.XtraReports.UI.XRLabel()
        Me.t_fs_total = New DevExpress.XtraReports.UI.XRLabel()
        Me.t_fs_khasm_c = New DevExpress.XtraReports.UI.XRLabel()
        Me.t_fs_safi_a = New DevExpress.XtraReports.UI.XRLabel()
        Me.t_fs_madfo = New DevExpress.XtraReports.UI.XRLabel()
        Me.t_fs_baki = New DevExpress.XtraReports.UI.XRLabel()
        Me.user = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Xrl9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.man_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.from_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.man_code = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.to_date = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tax_nom, Me.fs_memo, Me.fs_ref, Me.f_tax, Me.fs_safi, Me.fs_total, Me.fs_baki, Me.fs_madfo, Me.fs_safi_a, Me.fs_khasm_c, Me.ac_name, Me.fs_date, Me.fs_code, Me.m})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 145.0834!
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.LockedInUserDesigner = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tax_nom
        '
        Me.tax_nom.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tax_nom.BorderWidth = 0.5!
        Me.tax_nom.Dpi = 254.0!
        Me.tax_nom.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.tax_nom.KeepTogether = True
        Me.tax_nom.LocationFloat = New DevExpress.Utils.PointFloat(1224.921!, 0.0!)
        Me.tax_nom.Multiline = True
        Me.tax_nom.Name = "tax_nom"
        Me.tax_nom.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tax_nom.SizeF = New System.Drawing.SizeF(287.3953!, 71.0!)
        Me.tax_nom.StylePriority.UseBorders = False
        Me.tax_nom.StylePriority.UseBorderWidth = False
        Me.tax_nom.StylePriority.UseFont = False
        Me.tax_nom.StylePriority.UsePadding = False
        Me.tax_nom.StylePriority.UseTextAlignment = False
        Me.tax_nom.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fs_memo
        '
        Me.fs_memo.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fs_memo.BorderWidth = 0.5!
        Me.fs_memo.CanShrink = True
        Me.fs_memo.Dpi = 254.0!
        Me.fs_memo.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.fs_memo.KeepTogether = True
        Me.fs_memo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 74.08334!)
        Me.fs_memo.Multiline = True
        Me.fs_memo.Name = "fs_memo"
        Me.fs_memo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_memo.SizeF = New System.Drawing.SizeF(2696.248!, 71.00001!)
        Me.fs_memo.StylePriority.UseBorders = False
        Me.fs_memo.StylePriority.UseBorderWidth = False
        Me.fs_memo.StylePriority.UseFont = False
        Me.fs_memo.StylePriority.UsePadding = False
        Me.fs_memo.StylePriority.UseTextAlignment = False
        Me.fs_memo.Text = "تا3منى"
        Me.fs_memo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fs_ref
        '
        Me.fs_ref.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fs_ref.BorderWidth = 0.5!
        Me.fs_ref.Dpi = 254.0!
        Me.fs_ref.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.fs_ref.KeepTogether = True
        Me.fs_ref.LocationFloat = New DevExpress.Utils.PointFloat(2176.832!, 0.0!)
        Me.fs_ref.Multiline = True
        Me.fs_ref.Name = "fs_ref"
        Me.fs_ref.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_ref.SizeF = New System.Drawing.SizeF(160.252!, 71.0!)
        Me.fs_ref.StylePriority.UseBorders = False
        Me.fs_ref.StylePriority.UseBorderWidth = False
        Me.fs_ref.StylePriority.UseFont = False
        Me.fs_ref.StylePriority.UsePadding = False
        Me.fs_ref.StylePriority.UseTextAlignment = False
        Me.fs_ref.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'f_tax
        '
        Me.f_tax.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.f_tax.BorderWidth = 0.5!
        Me.f_tax.Dpi = 254.0!
        Me.f_tax.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.f_tax.KeepTogether = True
        Me.f_tax.LocationFloat = New DevExpress.Utils.PointFloat(558.0519!, 0.0!)
        Me.f_tax.Multiline = True
        Me.f_tax.Name = "f_tax"
        Me.f_tax.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.f_tax.SizeF = New System.Drawing.SizeF(148.608!, 71.0!)
        Me.f_tax.StylePriority.UseBorders = False
        Me.f_tax.StylePriority.UseBorderWidth = False
        Me.f_tax.StylePriority.UseFont = False
        Me.f_tax.StylePriority.UsePadding = False
        Me.f_tax.StylePriority.UseTextAlignment = False
        Me.f_tax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fs_safi
        '
        Me.fs_safi.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fs_safi.BorderWidth = 0.5!
        Me.fs_safi.Dpi = 254.0!
        Me.fs_safi.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.fs_safi.KeepTogether = True
        Me.fs_safi.LocationFloat = New DevExpress.Utils.PointFloat(706.66!, 0.0!)
        Me.fs_safi.Multiline = True
        Me.fs_safi.Name = "fs_safi"
        Me.fs_safi.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_safi.SizeF = New System.Drawing.SizeF(177.7122!, 71.0!)
        Me.fs_safi.StylePriority.UseBorders = False
        Me.fs_safi.StylePriority.UseBorderWidth = False
        Me.fs_safi.StylePriority.UseFont = False
        Me.fs_safi.StylePriority.UsePadding = False
        Me.fs_safi.StylePriority.UseTextAlignment = False
        Me.fs_safi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fs_total
        '
        Me.fs_total.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fs_total.BorderWidth = 0.5!
        Me.fs_total.Dpi = 254.0!
        Me.fs_total.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.fs_total.KeepTogether = True
        Me.fs_total.LocationFloat = New DevExpress.Utils.PointFloat(1027.688!, 0.0!)
        Me.fs_total.Multiline = True
        Me.fs_total.Name = "fs_total"
        Me.fs_total.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_total.SizeF = New System.Drawing.SizeF(196.2329!, 71.0!)
        Me.fs_total.StylePriority.UseBorders = False
        Me.fs_total.StylePriority.UseBorderWidth = False
        Me.fs_total.StylePriority.UseFont = False
        Me.fs_total.StylePriority.UsePadding = False
        Me.fs_total.StylePriority.UseTextAlignment = False
        Me.fs_total.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fs_baki
        '
        Me.fs_baki.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fs_baki.BorderWidth = 0.5!
        Me.fs_baki.Dpi = 254.0!
        Me.fs_baki.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.fs_baki.KeepTogether = True
        Me.fs_baki.LocationFloat = New DevExpress.Utils.PointFloat(1.103009!, 0.0!)
        Me.fs_baki.Multiline = True
        Me.fs_baki.Name = "fs_baki"
        Me.fs_baki.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_baki.SizeF = New System.Drawing.SizeF(185.6498!, 71.0!)
        Me.fs_baki.StylePriority.UseBorders = False
        Me.fs_baki.StylePriority.UseBorderWidth = False
        Me.fs_baki.StylePriority.UseFont = False
        Me.fs_baki.StylePriority.UsePadding = False
        Me.fs_baki.StylePriority.UseTextAlignment = False
        Me.fs_baki.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fs_madfo
        '
        Me.fs_madfo.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fs_madfo.BorderWidth = 0.5!
        Me.fs_madfo.Dpi = 254.0!
        Me.fs_madfo.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.fs_madfo.KeepTogether = True
        Me.fs_madfo.LocationFloat = New DevExpress.Utils.PointFloat(186.7529!, 0.0!)
        Me.fs_madfo.Multiline = True
        Me.fs_madfo.Name = "fs_madfo"
        Me.fs_madfo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_madfo.SizeF = New System.Drawing.SizeF(185.6497!, 71.0!)
        Me.fs_madfo.StylePriority.UseBorders = False
        Me.fs_madfo.StylePriority.UseBorderWidth = False
        Me.fs_madfo.StylePriority.UseFont = False
        Me.fs_madfo.StylePriority.UsePadding = False
        Me.fs_madfo.StylePriority.UseTextAlignment = False
        Me.fs_madfo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fs_safi_a
        '
        Me.fs_safi_a.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fs_safi_a.BorderWidth = 0.5!
        Me.fs_safi_a.Dpi = 254.0!
        Me.fs_safi_a.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.fs_safi_a.KeepTogether = True
        Me.fs_safi_a.LocationFloat = New DevExpress.Utils.PointFloat(372.4028!, 0.0!)
        Me.fs_safi_a.Multiline = True
        Me.fs_safi_a.Name = "fs_safi_a"
        Me.fs_safi_a.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_safi_a.SizeF = New System.Drawing.SizeF(185.6497!, 71.0!)
        Me.fs_safi_a.StylePriority.UseBorders = False
        Me.fs_safi_a.StylePriority.UseBorderWidth = False
        Me.fs_safi_a.StylePriority.UseFont = False
        Me.fs_safi_a.StylePriority.UsePadding = False
        Me.fs_safi_a.StylePriority.UseTextAlignment = False
        Me.fs_safi_a.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fs_khasm_c
        '
        Me.fs_khasm_c.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fs_khasm_c.BorderWidth = 0.5!
        Me.fs_khasm_c.Dpi = 254.0!
        Me.fs_khasm_c.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.fs_khasm_c.KeepTogether = True
        Me.fs_khasm_c.LocationFloat = New DevExpress.Utils.PointFloat(884.3724!, 0.0!)
        Me.fs_khasm_c.Multiline = True
        Me.fs_khasm_c.Name = "fs_khasm_c"
        Me.fs_khasm_c.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_khasm_c.SizeF = New System.Drawing.SizeF(143.3163!, 71.0!)
        Me.fs_khasm_c.StylePriority.UseBorders = False
        Me.fs_khasm_c.StylePriority.UseBorderWidth = False
        Me.fs_khasm_c.StylePriority.UseFont = False
        Me.fs_khasm_c.StylePriority.UsePadding = False
        Me.fs_khasm_c.StylePriority.UseTextAlignment = False
        Me.fs_khasm_c.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ac_name
        '
        Me.ac_name.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ac_name.BorderWidth = 0.5!
        Me.ac_name.Dpi = 254.0!
        Me.ac_name.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.ac_name.KeepTogether = True
        Me.ac_name.LocationFloat = New DevExpress.Utils.PointFloat(1512.316!, 0.0!)
        Me.ac_name.Multiline = True
        Me.ac_name.Name = "ac_name"
        Me.ac_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_name.SizeF = New System.Drawing.SizeF(664.5155!, 71.0!)
        Me.ac_name.StylePriority.UseBorders = False
        Me.ac_name.StylePriority.UseBorderWidth = False
        Me.ac_name.StylePriority.UseFont = False
        Me.ac_name.StylePriority.UsePadding = False
        Me.ac_name.StylePriority.UseTextAlignment = False
        Me.ac_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fs_date
        '
        Me.fs_date.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fs_date.BorderWidth = 0.5!
        Me.fs_date.Dpi = 254.0!
        Me.fs_date.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.fs_date.KeepTogether = True
        Me.fs_date.LocationFloat = New DevExpress.Utils.PointFloat(2493.158!, 0.0!)
        Me.fs_date.Name = "fs_date"
        Me.fs_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_date.SizeF = New System.Drawing.SizeF(203.0896!, 71.00001!)
        Me.fs_date.StylePriority.UseBorders = False
        Me.fs_date.StylePriority.UseBorderWidth = False
        Me.fs_date.StylePriority.UseFont = False
        Me.fs_date.StylePriority.UsePadding = False
        Me.fs_date.StylePriority.UseTextAlignment = False
        Me.fs_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fs_code
        '
        Me.fs_code.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fs_code.BorderWidth = 0.5!
        Me.fs_code.Dpi = 254.0!
        Me.fs_code.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.fs_code.KeepTogether = True
        Me.fs_code.LocationFloat = New DevExpress.Utils.PointFloat(2337.084!, 0.0!)
        Me.fs_code.Multiline = True
        Me.fs_code.Name = "fs_code"
        Me.fs_code.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_code.SizeF = New System.Drawing.SizeF(156.0742!, 71.0!)
        Me.fs_code.StylePriority.UseBorders = False
        Me.fs_code.StylePriority.UseBorderWidth = False
        Me.fs_code.StylePriority.UseFont = False
        Me.fs_code.StylePriority.UsePadding = False
        Me.fs_code.StylePriority.UseTextAlignment = False
        Me.fs_code.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'm
        '
        Me.m.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.m.BorderWidth = 0.5!
        Me.m.Dpi = 254.0!
        Me.m.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.m.KeepTogether = True
        Me.m.LocationFloat = New DevExpress.Utils.PointFloat(2696.249!, 0.0!)
        Me.m.Name = "m"
        Me.m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.m.SizeF = New System.Drawing.SizeF(73.75098!, 71.0!)
        Me.m.StylePriority.UseBorders = False
        Me.m.StylePriority.UseBorderWidth = False
        Me.m.StylePriority.UseFont = False
        Me.m.StylePriority.UsePadding = False
        Me.m.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.m.Summary = XrSummary1
        Me.m.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.man_name, Me.XrLabel12, Me.from_date, Me.XrLabel15, Me.man_code, Me.XrLabel16, Me.XrLabel18, Me.to_date, Me.copmpany, Me.et1, Me.Pic, Me.copmpany_e, Me.ete, Me.xrLabel17})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 516.7517!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'copmpany
        '
        Me.copmpany.CanGrow = False
        Me.copmpany.Dpi = 254.0!
        Me.copmpany.Font = New System.Drawing.Font("justagain DIN", 12.75!)
        Me.copmpany.LocationFloat = New DevExpress.Utils.PointFloat(1999.867!, 0.0!)
        Me.copmpany.Name = "copmpany"
        Me.copmpany.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.copmpany.SizeF = New System.Drawing.SizeF(770.1328!, 74.29496!)
        Me.copmpany.StylePriority.UseFont = False
        Me.copmpany.StylePriority.UseTextAlignment = False
        Me.copmpany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'et1
        '
        Me.et1.CanGrow = False
        Me.et1.Dpi = 254.0!
        Me.et1.Font = New System.Drawing.Font("justagain DIN", 12.75!)
        Me.et1.LocationFloat = New DevExpress.Utils.PointFloat(1999.867!, 84.87831!)
        Me.et1.Multiline = True
        Me.et1.Name = "et1"
        Me.et1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.et1.SizeF = New System.Drawing.SizeF(770.1328!, 222.0415!)
        Me.et1.StylePriority.UseFont = False
        Me.et1.StylePriority.UsePadding = False
        Me.et1.StylePriority.UseTextAlignment = False
        Me.et1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Pic
        '
        Me.Pic.Dpi = 254.0!
        Me.Pic.LocationFloat = New DevExpress.Utils.PointFloat(1117.063!, 0.2950439!)
        Me.Pic.Name = "Pic"
        Me.Pic.SizeF = New System.Drawing.SizeF(484.1875!, 306.6248!)
        Me.Pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'copmpany_e
        '
        Me.copmpany_e.CanGrow = False
        Me.copmpany_e.Dpi = 254.0!
        Me.copmpany_e.Font = New System.Drawing.Font("justagain DIN", 12.75!)
        Me.copmpany_e.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.copmpany_e.Name = "copmpany_e"
        Me.copmpany_e.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.copmpany_e.SizeF = New System.Drawing.SizeF(717.0205!, 74.29497!)
        Me.copmpany_e.StylePriority.UseFont = False
        Me.copmpany_e.StylePriority.UseTextAlignment = False
        Me.copmpany_e.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ete
        '
        Me.ete.CanGrow = False
        Me.ete.Dpi = 254.0!
        Me.ete.Font = New System.Drawing.Font("justagain DIN", 12.75!)
        Me.ete.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 84.87831!)
        Me.ete.Multiline = True
        Me.ete.Name = "ete"
        Me.ete.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ete.SizeF = New System.Drawing.SizeF(717.0205!, 222.0416!)
        Me.ete.StylePriority.UseFont = False
        Me.ete.StylePriority.UsePadding = False
        Me.ete.StylePriority.UseTextAlignment = False
        Me.ete.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrLabel17
        '
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("justagain DIN", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(1001.986!, 306.9199!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.No
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(701.8537!, 74.29498!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "كشف حساب مندوب - قائم بالعمل"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel13
        '
        Me.xrLabel13.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel13.BorderWidth = 0.5!
        Me.xrLabel13.Dpi = 254.0!
        Me.xrLabel13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(2696.249!, 0.0!)
        Me.xrLabel13.Name = "xrLabel13"
        Me.xrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel13.SizeF = New System.Drawing.SizeF(73.75098!, 76.94086!)
        Me.xrLabel13.StylePriority.UseBackColor = False
        Me.xrLabel13.StylePriority.UseBorders = False
        Me.xrLabel13.StylePriority.UseBorderWidth = False
        Me.xrLabel13.StylePriority.UseFont = False
        Me.xrLabel13.StylePriority.UseForeColor = False
        Me.xrLabel13.StylePriority.UsePadding = False
        Me.xrLabel13.StylePriority.UseTextAlignment = False
        Me.xrLabel13.Text = "م"
        Me.xrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel11
        '
        Me.xrLabel11.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel11.BorderWidth = 0.5!
        Me.xrLabel11.Dpi = 254.0!
        Me.xrLabel11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(2337.084!, 0.0!)
        Me.xrLabel11.Name = "xrLabel11"
        Me.xrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel11.SizeF = New System.Drawing.SizeF(156.0742!, 76.94067!)
        Me.xrLabel11.StylePriority.UseBackColor = False
        Me.xrLabel11.StylePriority.UseBorders = False
        Me.xrLabel11.StylePriority.UseBorderWidth = False
        Me.xrLabel11.StylePriority.UseFont = False
        Me.xrLabel11.StylePriority.UseForeColor = False
        Me.xrLabel11.StylePriority.UsePadding = False
        Me.xrLabel11.StylePriority.UseTextAlignment = False
        Me.xrLabel11.Text = "فاتورة"
        Me.xrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel10
        '
        Me.xrLabel10.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel10.BorderWidth = 0.5!
        Me.xrLabel10.Dpi = 254.0!
        Me.xrLabel10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(2493.158!, 0.0!)
        Me.xrLabel10.Name = "xrLabel10"
        Me.xrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel10.SizeF = New System.Drawing.SizeF(203.0896!, 76.94086!)
        Me.xrLabel10.StylePriority.UseBackColor = False
        Me.xrLabel10.StylePriority.UseBorders = False
        Me.xrLabel10.StylePriority.UseBorderWidth = False
        Me.xrLabel10.StylePriority.UseFont = False
        Me.xrLabel10.StylePriority.UseForeColor = False
        Me.xrLabel10.StylePriority.UsePadding = False
        Me.xrLabel10.StylePriority.UseTextAlignment = False
        Me.xrLabel10.Text = "التاريخ"
        Me.xrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.t_f_tax, Me.t_fs_safi, Me.t_fs_total, Me.t_fs_khasm_c, Me.t_fs_safi_a, Me.t_fs_madfo, Me.t_fs_baki, Me.user, Me.XrLabel32})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 172.3636!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        't_f_tax
        '
        Me.t_f_tax.BackColor = System.Drawing.Color.Gainsboro
        Me.t_f_tax.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t_f_tax.BorderWidth = 0.5!
        Me.t_f_tax.Dpi = 254.0!
        Me.t_f_tax.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.t_f_tax.KeepTogether = True
        Me.t_f_tax.LocationFloat = New DevExpress.Utils.PointFloat(558.0519!, 0.0!)
        Me.t_f_tax.Multiline = True
        Me.t_f_tax.Name = "t_f_tax"
        Me.t_f_tax.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t_f_tax.SizeF = New System.Drawing.SizeF(148.608!, 71.0!)
        Me.t_f_tax.StylePriority.UseBackColor = False
        Me.t_f_tax.StylePriority.UseBorders = False
        Me.t_f_tax.StylePriority.UseBorderWidth = False
        Me.t_f_tax.StylePriority.UseFont = False
        Me.t_f_tax.StylePriority.UsePadding = False
        Me.t_f_tax.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.t_f_tax.Summary = XrSummary2
        Me.t_f_tax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't_fs_safi
        '
        Me.t_fs_safi.BackColor = System.Drawing.Color.Gainsboro
        Me.t_fs_safi.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t_fs_safi.BorderWidth = 0.5!
        Me.t_fs_safi.Dpi = 254.0!
        Me.t_fs_safi.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.t_fs_safi.KeepTogether = True
        Me.t_fs_safi.LocationFloat = New DevExpress.Utils.PointFloat(706.66!, 0.0!)
        Me.t_fs_safi.Multiline = True
        Me.t_fs_safi.Name = "t_fs_safi"
        Me.t_fs_safi.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t_fs_safi.SizeF = New System.Drawing.SizeF(177.7122!, 71.0!)
        Me.t_fs_safi.StylePriority.UseBackColor = False
        Me.t_fs_safi.StylePriority.UseBorders = False
        Me.t_fs_safi.StylePriority.UseBorderWidth = False
        Me.t_fs_safi.StylePriority.UseFont = False
        Me.t_fs_safi.StylePriority.UsePadding = False
        Me.t_fs_safi.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.t_fs_safi.Summary = XrSummary3
        Me.t_fs_safi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't_fs_total
        '
        Me.t_fs_total.BackColor = System.Drawing.Color.Gainsboro
        Me.t_fs_total.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t_fs_total.BorderWidth = 0.5!
        Me.t_fs_total.Dpi = 254.0!
        Me.t_fs_total.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.t_fs_total.KeepTogether = True
        Me.t_fs_total.LocationFloat = New DevExpress.Utils.PointFloat(1027.688!, 0.0!)
        Me.t_fs_total.Multiline = True
        Me.t_fs_total.Name = "t_fs_total"
        Me.t_fs_total.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t_fs_total.SizeF = New System.Drawing.SizeF(196.2329!, 71.0!)
        Me.t_fs_total.StylePriority.UseBackColor = False
        Me.t_fs_total.StylePriority.UseBorders = False
        Me.t_fs_total.StylePriority.UseBorderWidth = False
        Me.t_fs_total.StylePriority.UseFont = False
        Me.t_fs_total.StylePriority.UsePadding = False
        Me.t_fs_total.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.t_fs_total.Summary = XrSummary4
        Me.t_fs_total.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't_fs_khasm_c
        '
        Me.t_fs_khasm_c.BackColor = System.Drawing.Color.Gainsboro
        Me.t_fs_khasm_c.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t_fs_khasm_c.BorderWidth = 0.5!
        Me.t_fs_khasm_c.Dpi = 254.0!
        Me.t_fs_khasm_c.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.t_fs_khasm_c.KeepTogether = True
        Me.t_fs_khasm_c.LocationFloat = New DevExpress.Utils.PointFloat(884.3724!, 0.0!)
        Me.t_fs_khasm_c.Multiline = True
        Me.t_fs_khasm_c.Name = "t_fs_khasm_c"
        Me.t_fs_khasm_c.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t_fs_khasm_c.SizeF = New System.Drawing.SizeF(143.3163!, 71.0!)
        Me.t_fs_khasm_c.StylePriority.UseBackColor = False
        Me.t_fs_khasm_c.StylePriority.UseBorders = False
        Me.t_fs_khasm_c.StylePriority.UseBorderWidth = False
        Me.t_fs_khasm_c.StylePriority.UseFont = False
        Me.t_fs_khasm_c.StylePriority.UsePadding = False
        Me.t_fs_khasm_c.StylePriority.UseTextAlignment = False
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.t_fs_khasm_c.Summary = XrSummary5
        Me.t_fs_khasm_c.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't_fs_safi_a
        '
        Me.t_fs_safi_a.BackColor = System.Drawing.Color.Gainsboro
        Me.t_fs_safi_a.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t_fs_safi_a.BorderWidth = 0.5!
        Me.t_fs_safi_a.Dpi = 254.0!
        Me.t_fs_safi_a.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.t_fs_safi_a.KeepTogether = True
        Me.t_fs_safi_a.LocationFloat = New DevExpress.Utils.PointFloat(372.4028!, 0.0!)
        Me.t_fs_safi_a.Multiline = True
        Me.t_fs_safi_a.Name = "t_fs_safi_a"
        Me.t_fs_safi_a.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t_fs_safi_a.SizeF = New System.Drawing.SizeF(185.6497!, 71.0!)
        Me.t_fs_safi_a.StylePriority.UseBackColor = False
        Me.t_fs_safi_a.StylePriority.UseBorders = False
        Me.t_fs_safi_a.StylePriority.UseBorderWidth = False
        Me.t_fs_safi_a.StylePriority.UseFont = False
        Me.t_fs_safi_a.StylePriority.UsePadding = False
        Me.t_fs_safi_a.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.t_fs_safi_a.Summary = XrSummary6
        Me.t_fs_safi_a.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't_fs_madfo
        '
        Me.t_fs_madfo.BackColor = System.Drawing.Color.Gainsboro
        Me.t_fs_madfo.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t_fs_madfo.BorderWidth = 0.5!
        Me.t_fs_madfo.Dpi = 254.0!
        Me.t_fs_madfo.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.t_fs_madfo.KeepTogether = True
        Me.t_fs_madfo.LocationFloat = New DevExpress.Utils.PointFloat(186.7529!, 0.0!)
        Me.t_fs_madfo.Multiline = True
        Me.t_fs_madfo.Name = "t_fs_madfo"
        Me.t_fs_madfo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t_fs_madfo.SizeF = New System.Drawing.SizeF(185.6497!, 71.0!)
        Me.t_fs_madfo.StylePriority.UseBackColor = False
        Me.t_fs_madfo.StylePriority.UseBorders = False
        Me.t_fs_madfo.StylePriority.UseBorderWidth = False
        Me.t_fs_madfo.StylePriority.UseFont = False
        Me.t_fs_madfo.StylePriority.UsePadding = False
        Me.t_fs_madfo.StylePriority.UseTextAlignment = False
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.t_fs_madfo.Summary = XrSummary7
        Me.t_fs_madfo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't_fs_baki
        '
        Me.t_fs_baki.BackColor = System.Drawing.Color.Gainsboro
        Me.t_fs_baki.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t_fs_baki.BorderWidth = 0.5!
        Me.t_fs_baki.Dpi = 254.0!
        Me.t_fs_baki.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.t_fs_baki.KeepTogether = True
        Me.t_fs_baki.LocationFloat = New DevExpress.Utils.PointFloat(1.103009!, 0.0!)
        Me.t_fs_baki.Multiline = True
        Me.t_fs_baki.Name = "t_fs_baki"
        Me.t_fs_baki.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t_fs_baki.SizeF = New System.Drawing.SizeF(185.6498!, 71.0!)
        Me.t_fs_baki.StylePriority.UseBackColor = False
        Me.t_fs_baki.StylePriority.UseBorders = False
        Me.t_fs_baki.StylePriority.UseBorderWidth = False
        Me.t_fs_baki.StylePriority.UseFont = False
        Me.t_fs_baki.StylePriority.UsePadding = False
        Me.t_fs_baki.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.t_fs_baki.Summary = XrSummary8
        Me.t_fs_baki.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'user
        '
        Me.user.CanGrow = False
        Me.user.Dpi = 254.0!
        Me.user.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.user.LocationFloat = New DevExpress.Utils.PointFloat(2096.001!, 55.7855!)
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
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(2550.396!, 51.22959!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel32.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(219.604!, 68.55933!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UsePadding = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "أعده :"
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
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLabel2, Me.XrLabel8, Me.XrLabel1, Me.XrLabel14, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel3, Me.xrLabel11, Me.xrLabel10, Me.xrLabel13, Me.Xrl9})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 76.9409!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.BorderWidth = 0.5!
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1224.921!, 8.074442E-05!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(287.3953!, 76.94067!)
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "رقم ضريبي"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.BorderWidth = 0.5!
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(2176.832!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(160.252!, 76.94067!)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseBorderWidth = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "مرجع"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel8.BorderWidth = 0.5!
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(706.66!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(177.7122!, 76.94067!)
        Me.XrLabel8.StylePriority.UseBackColor = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseBorderWidth = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        Me.XrLabel8.StylePriority.UsePadding = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "بعد الخصم"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.BorderWidth = 0.5!
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1027.688!, 0.0001614888!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(196.2329!, 76.94067!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "الإجمالي"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.BorderWidth = 0.5!
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1.103009!, 0.0001614888!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(185.6498!, 76.94067!)
        Me.XrLabel14.StylePriority.UseBackColor = False
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseBorderWidth = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.StylePriority.UsePadding = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "الباقي"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.BorderWidth = 0.5!
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(186.7528!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(185.6498!, 76.94067!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseBorderWidth = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UsePadding = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "المدفوع"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.BorderWidth = 0.5!
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(372.4025!, 0.0001614888!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(185.6496!, 76.94067!)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseBorderWidth = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "الصافي"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel5.BorderWidth = 0.5!
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(884.3724!, 0.0001614888!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(143.3163!, 76.94067!)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseBorderWidth = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UsePadding = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "خصم"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.BorderWidth = 0.5!
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1512.316!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(664.5155!, 76.94067!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseBorderWidth = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "اسم العميل"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Xrl9
        '
        Me.Xrl9.BackColor = System.Drawing.Color.Gainsboro
        Me.Xrl9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Xrl9.BorderWidth = 0.5!
        Me.Xrl9.Dpi = 254.0!
        Me.Xrl9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Xrl9.LocationFloat = New DevExpress.Utils.PointFloat(558.0521!, 0.0!)
        Me.Xrl9.Name = "Xrl9"
        Me.Xrl9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Xrl9.SizeF = New System.Drawing.SizeF(148.6078!, 76.94067!)
        Me.Xrl9.StylePriority.UseBackColor = False
        Me.Xrl9.StylePriority.UseBorders = False
        Me.Xrl9.StylePriority.UseBorderWidth = False
        Me.Xrl9.StylePriority.UseFont = False
        Me.Xrl9.StylePriority.UseForeColor = False
        Me.Xrl9.StylePriority.UsePadding = False
        Me.Xrl9.StylePriority.UseTextAlignment = False
        Me.Xrl9.Text = "ضريبة"
        Me.Xrl9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 124.3542!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(7.000703!, 65.93416!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(795.02!, 58.42001!)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(1974.98!, 65.93416!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(795.02!, 58.42001!)
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrPageInfo2.TextFormatString = "Page {0} of {1}"
        '
        'man_name
        '
        Me.man_name.CanGrow = False
        Me.man_name.Dpi = 254.0!
        Me.man_name.Font = New System.Drawing.Font("justagain DIN", 11.0!)
        Me.man_name.LocationFloat = New DevExpress.Utils.PointFloat(1875.167!, 444.1923!)
        Me.man_name.Name = "man_name"
        Me.man_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.man_name.SizeF = New System.Drawing.SizeF(667.2285!, 69.0033!)
        Me.man_name.StylePriority.UseFont = False
        Me.man_name.StylePriority.UsePadding = False
        Me.man_name.StylePriority.UseTextAlignment = False
        Me.man_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("justagain DIN", 11.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(2554.396!, 448.1924!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel12.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(215.6045!, 68.55933!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "اسم المندوب :"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'from_date
        '
        Me.from_date.CanGrow = False
        Me.from_date.Dpi = 254.0!
        Me.from_date.Font = New System.Drawing.Font("justagain DIN", 11.0!)
        Me.from_date.LocationFloat = New DevExpress.Utils.PointFloat(6.583222!, 365.1891!)
        Me.from_date.Name = "from_date"
        Me.from_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.from_date.SizeF = New System.Drawing.SizeF(294.1655!, 69.0033!)
        Me.from_date.StylePriority.UseFont = False
        Me.from_date.StylePriority.UsePadding = False
        Me.from_date.StylePriority.UseTextAlignment = False
        Me.from_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("justagain DIN", 11.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(316.6237!, 365.0311!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel15.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UsePadding = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "من تاريخ :"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'man_code
        '
        Me.man_code.CanGrow = False
        Me.man_code.Dpi = 254.0!
        Me.man_code.Font = New System.Drawing.Font("justagain DIN", 11.0!)
        Me.man_code.LocationFloat = New DevExpress.Utils.PointFloat(2277.333!, 375.1891!)
        Me.man_code.Name = "man_code"
        Me.man_code.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.man_code.SizeF = New System.Drawing.SizeF(265.0618!, 69.00333!)
        Me.man_code.StylePriority.UseFont = False
        Me.man_code.StylePriority.UsePadding = False
        Me.man_code.StylePriority.UseTextAlignment = False
        Me.man_code.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("justagain DIN", 11.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(2554.396!, 368.0311!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel16.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(215.6045!, 68.55933!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UsePadding = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "كود الحساب :"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("justagain DIN", 11.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(316.6238!, 444.0343!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel18.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UsePadding = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "إلى تاريخ :"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'to_date
        '
        Me.to_date.CanGrow = False
        Me.to_date.Dpi = 254.0!
        Me.to_date.Font = New System.Drawing.Font("justagain DIN", 11.0!)
        Me.to_date.LocationFloat = New DevExpress.Utils.PointFloat(6.583262!, 444.1923!)
        Me.to_date.Name = "to_date"
        Me.to_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.to_date.SizeF = New System.Drawing.SizeF(294.1655!, 69.0033!)
        Me.to_date.StylePriority.UseFont = False
        Me.to_date.StylePriority.UsePadding = False
        Me.to_date.StylePriority.UseTextAlignment = False
        Me.to_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'report_mandob
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1, Me.PageHeader, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2100
        Me.PageWidth = 2970
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Private WithEvents m As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Private WithEvents xrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents fs_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_code As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Public WithEvents user As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents fs_baki As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_madfo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_safi_a As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_khasm_c As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_total As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t_fs_total As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t_fs_khasm_c As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t_fs_safi_a As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t_fs_madfo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t_fs_baki As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents f_tax As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_safi As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t_f_tax As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t_fs_safi As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Xrl9 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_ref As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_memo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents tax_nom As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents copmpany As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents et1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Pic As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents copmpany_e As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ete As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents man_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents from_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents man_code As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents to_date As DevExpress.XtraReports.UI.XRLabel
End Class
