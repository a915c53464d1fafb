' Stand-in for DevExpress: the print preview. XtraReportPreviewExtensions.ShowPreview raises BeforePrint, lays the
' report out into pages (PageBuilder: bands in order, the detail band once per data row, summaries, page numbers)
' and shows them, drawn, in a plain window (ReportPreviewForm) whose Print button prints the same pages.
' No designer, export or zoom. The built pages stay on the report (XtraReport.Pages) so they can be read without a window.
Imports System.Drawing.Printing
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Module XtraReportPreviewExtensions

        ''' <summary>Raises BeforePrint, builds the pages and opens the preview window (not modal).</summary>
        <Extension>
        Public Sub ShowPreview(report As XtraReport)
            report.RaiseBeforePrint(New PrintEventArgs())
            report.CreatePages()
            Dim f As New ReportPreviewForm(report)
            f.Show()
        End Sub

    End Module

    ''' <summary>One control as printed: its place on the page (report units, from the page's corner) and its text or image.</summary>
    Public Class PreviewItem
        Public Property Control As XRControl
        Public Property Band As Band
        Public Property Bounds As RectangleF
        Public Property Text As String = ""
        Public Property Image As Image
    End Class

    Public Class PreviewPage
        Public Property Report As XtraReport
        Public ReadOnly Property Items As New List(Of PreviewItem)

        Private ReadOnly Property UnitsPerInch As Single
            Get
                Select Case Report.ReportUnit
                    Case ReportUnit.TenthsOfAMillimeter : Return 254
                    Case ReportUnit.Pixels : Return 96
                    Case Else : Return 100
                End Select
            End Get
        End Property

        ''' <summary>The page as an image, dpi pixels to the inch.</summary>
        Public Function ToBitmap(Optional dpi As Single = 100) As Bitmap
            Dim bmp As New Bitmap(CInt(Report.PageWidth * dpi / UnitsPerInch), CInt(Report.PageHeight * dpi / UnitsPerInch))
            bmp.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                Draw(g, dpi)
            End Using
            Return bmp
        End Function

        ''' <summary>Draws the page on g at dpi pixels to the inch (the Graphics' own DpiX when 0).</summary>
        Public Sub Draw(g As Graphics, Optional dpi As Single = 0)
            ' Pixel page unit and a scale transform: libgdiplus draws no text under other page units or a PageScale.
            g.PageUnit = GraphicsUnit.Pixel
            g.ResetTransform()
            g.ScaleTransform(If(dpi > 0, dpi, g.DpiX) / UnitsPerInch, If(dpi > 0, dpi, g.DpiY) / UnitsPerInch)
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            For Each it In Items
                Dim c = it.Control, rc = it.Bounds
                Dim back = If(c.BackColor.IsEmpty, it.Band.BackColor, c.BackColor)
                If Not back.IsEmpty AndAlso back.A > 0 Then
                    Using b As New SolidBrush(back)
                        g.FillRectangle(b, rc)
                    End Using
                End If
                Dim p = c.Padding, k = UnitsPerInch / If(p.Dpi > 0, p.Dpi, 100)
                Dim inner As New RectangleF(rc.X + p.Left * k, rc.Y + p.Top * k, rc.Width - (p.Left + p.Right) * k, rc.Height - (p.Top + p.Bottom) * k)
                If it.Image IsNot Nothing Then
                    g.SetClip(rc)
                    DrawImage(g, it.Image, inner, CType(c, XRPictureBox).Sizing)
                    g.ResetClip()
                ElseIf it.Text <> "" Then
                    Dim a = CInt(c.TextAlignment)
                    Dim rtl = If(c.RightToLeft = RightToLeft.Inherit, it.Band.RightToLeft, c.RightToLeft) = RightToLeft.Yes
                    ' RightToLeft mirrors the alignment; the text's own direction comes from its letters (libgdiplus
                    ' misplaces text drawn with DirectionRightToLeft).
                    Using sf As New StringFormat,
                          fore As New SolidBrush(If(c.ForeColor.IsEmpty, If(it.Band.ForeColor.IsEmpty, Color.Black, it.Band.ForeColor), c.ForeColor))
                        Dim left = (a And (1 Or 16 Or 256)) <> 0, right = (a And (4 Or 64 Or 1024)) <> 0
                        sf.Alignment = If(Not (left Or right), StringAlignment.Center, If(left Xor rtl, StringAlignment.Near, StringAlignment.Far))
                        sf.LineAlignment = If(a < 16, StringAlignment.Near, If(a < 256, StringAlignment.Center, StringAlignment.Far))
                        ' The font in report units (as pixels, so the transform scales it with the page).
                        Dim f = If(c.Font, If(it.Band.Font, New Font("Times New Roman", 9.75!)))
                        Using font As New Font(f.FontFamily, f.SizeInPoints * UnitsPerInch / 72, f.Style, GraphicsUnit.Pixel)
                            ' Wrapped lines that would not fit the height (fonts here are wider than Windows' ones): one line.
                            If g.MeasureString(it.Text, font, CInt(inner.Width), sf).Height > inner.Height + 1 Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
                            g.SetClip(RectangleF.Inflate(rc, UnitsPerInch / 50, 0))  ' libgdiplus sets right-aligned text ~2px past the edge
                            g.DrawString(it.Text, font, fore, inner, sf)
                            g.ResetClip()
                        End Using
                    End Using
                End If
                If c.Borders <> BorderSide.None Then
                    Using pen As New Pen(If(c.BorderColor.IsEmpty, Color.Black, c.BorderColor), c.BorderWidth * UnitsPerInch / 96)
                        If (c.Borders And BorderSide.Left) <> 0 Then g.DrawLine(pen, rc.Left, rc.Top, rc.Left, rc.Bottom)
                        If (c.Borders And BorderSide.Top) <> 0 Then g.DrawLine(pen, rc.Left, rc.Top, rc.Right, rc.Top)
                        If (c.Borders And BorderSide.Right) <> 0 Then g.DrawLine(pen, rc.Right, rc.Top, rc.Right, rc.Bottom)
                        If (c.Borders And BorderSide.Bottom) <> 0 Then g.DrawLine(pen, rc.Left, rc.Bottom, rc.Right, rc.Bottom)
                    End Using
                End If
            Next
        End Sub

        Private Sub DrawImage(g As Graphics, img As Image, rc As RectangleF, sizing As ImageSizeMode)
            ' The image's natural size in report units, from its own resolution (Mono gives 0 for a new Bitmap: 96 then).
            Dim w = img.Width * UnitsPerInch / If(img.HorizontalResolution > 0, img.HorizontalResolution, 96)
            Dim h = img.Height * UnitsPerInch / If(img.VerticalResolution > 0, img.VerticalResolution, 96)
            Select Case sizing
                Case ImageSizeMode.StretchImage
                    g.DrawImage(img, rc)
                    Return
                Case ImageSizeMode.ZoomImage, ImageSizeMode.Squeeze
                    Dim z = Math.Min(rc.Width / w, rc.Height / h)
                    If sizing = ImageSizeMode.ZoomImage OrElse z < 1 Then w *= z : h *= z
                    g.DrawImage(img, rc.X + (rc.Width - w) / 2, rc.Y + (rc.Height - h) / 2, w, h)
                    Return
                Case ImageSizeMode.CenterImage
                    rc = New RectangleF(rc.X + (rc.Width - w) / 2, rc.Y + (rc.Height - h) / 2, w, h)
                Case Else
                    rc = New RectangleF(rc.X, rc.Y, If(sizing = ImageSizeMode.AutoSize, w, Math.Min(w, rc.Width)), If(sizing = ImageSizeMode.AutoSize, h, Math.Min(h, rc.Height)))
            End Select
            g.DrawImage(img, rc, New RectangleF(0, 0, rc.Width * img.Width / w, rc.Height * img.Height / h), GraphicsUnit.Pixel)
        End Sub
    End Class

    ''' <summary>Lays a report out into pages. Groups have no group fields in these reports: a group is the whole report.</summary>
    Friend Class PageBuilder
        Private ReadOnly r As XtraReport
        Private ReadOnly pages As New List(Of PreviewPage)
        Private ReadOnly rows As New List(Of DataRow)
        Private page As PreviewPage
        Private y, bottom, bodyTop As Single
        Private cur As Integer

        Public Sub New(report As XtraReport)
            r = report
        End Sub

        Private Function Bands(Of T As Band)() As List(Of Band)
            Return r.Bands.Where(Function(b) TypeOf b Is T AndAlso b.Visible).ToList()
        End Function

        Public Function Build() As List(Of PreviewPage)
            Dim view = SortedView()
            If view Is Nothing Then
                rows.Add(Nothing)
            Else
                For Each v As DataRowView In view
                    rows.Add(v.Row)
                Next
            End If
            NewPage()
            For Each b In Bands(Of GroupHeaderBand)()
                Put(b)
            Next
            For i = 0 To rows.Count - 1
                cur = i
                For Each b In Bands(Of DetailBand)()
                    Put(b)
                Next
            Next
            For Each b In Bands(Of GroupFooterBand)().Concat(Bands(Of ReportFooterBand)())
                Put(b)
            Next
            ClosePage()
            For n = 0 To pages.Count - 1
                For Each it In pages(n).Items.Where(Function(x) TypeOf x.Control Is XRPageInfo)
                    Dim pi = CType(it.Control, XRPageInfo)
                    Dim fmt = If(pi.TextFormatString, pi.Format)
                    If pi.PageInfo = PageInfo.DateTime Then
                        it.Text = If(String.IsNullOrEmpty(fmt), Now.ToString(), String.Format(fmt, Now))
                    ElseIf pi.PageInfo <> PageInfo.None Then
                        it.Text = String.Format(If(String.IsNullOrEmpty(fmt), If(pi.PageInfo = PageInfo.Number, "{0}", "{0} / {1}"), fmt), n + 1, pages.Count)
                    End If
                Next
            Next
            Return pages
        End Function

        ''' <summary>The rows of DataSource/DataMember (a DataSet's table, a DataTable or a DataView) in the detail's sort order.</summary>
        Private Function SortedView() As DataView
            Dim view As DataView = Nothing
            If TypeOf r.DataSource Is DataSet Then
                Dim ds = CType(r.DataSource, DataSet)
                Dim t = If(String.IsNullOrEmpty(r.DataMember) OrElse Not ds.Tables.Contains(r.DataMember), If(ds.Tables.Count > 0, ds.Tables(0), Nothing), ds.Tables(r.DataMember))
                If t IsNot Nothing Then view = New DataView(t)
            ElseIf TypeOf r.DataSource Is DataTable Then
                view = New DataView(CType(r.DataSource, DataTable))
            ElseIf TypeOf r.DataSource Is DataView Then
                Dim v = CType(r.DataSource, DataView)
                view = New DataView(v.Table, v.RowFilter, v.Sort, v.RowStateFilter)
            End If
            If view Is Nothing Then Return Nothing
            Dim sorts = From d In Bands(Of DetailBand)() From f In CType(d, DetailBand).SortFields
                        Where f.SortOrder <> XRColumnSortOrder.None AndAlso view.Table.Columns.Contains(f.FieldName)
                        Select "[" & f.FieldName & "]" & If(f.SortOrder = XRColumnSortOrder.Descending, " DESC", " ASC")
            If sorts.Any() Then view.Sort = String.Join(", ", sorts.Distinct())
            Return view
        End Function

        Private Sub NewPage()
            page = New PreviewPage With {.Report = r}
            pages.Add(page)
            For Each b In Bands(Of TopMarginBand)()
                Place(b, 0)
            Next
            y = r.Margins.Top
            If pages.Count = 1 Then
                For Each b In Bands(Of ReportHeaderBand)()
                    Place(b, y)
                    y += b.HeightF
                Next
            End If
            For Each b In Bands(Of PageHeaderBand)()
                Place(b, y)
                y += b.HeightF
            Next
            bodyTop = y
            bottom = r.PageHeight - r.Margins.Bottom - Bands(Of PageFooterBand)().Sum(Function(b) b.HeightF)
        End Sub

        Private Sub ClosePage()
            Dim fy = bottom
            For Each b In Bands(Of PageFooterBand)()
                Place(b, fy)
                fy += b.HeightF
            Next
            For Each b In Bands(Of BottomMarginBand)()
                Place(b, r.PageHeight - r.Margins.Bottom)
            Next
        End Sub

        ''' <summary>Puts a band below the last one, on a new page when it does not fit.</summary>
        Private Sub Put(b As Band)
            If y + b.HeightF > bottom AndAlso y > bodyTop Then
                ClosePage()
                NewPage()
            End If
            Place(b, y)
            y += b.HeightF
        End Sub

        Private Sub Place(b As Band, top As Single)
            For Each c In b.Controls.Where(Function(x) x.Visible)
                Dim it As New PreviewItem With {.Control = c, .Band = b,
                    .Bounds = New RectangleF(r.Margins.Left + c.LocationFloat.X, top + c.LocationFloat.Y, c.SizeF.Width, c.SizeF.Height)}
                If TypeOf c Is XRPictureBox Then
                    it.Image = CType(c, XRPictureBox).Image
                ElseIf TypeOf c Is XRPageInfo Then
                    it.Text = c.Text
                Else
                    it.Text = TextOf(c, TypeOf b Is DetailBand)
                End If
                page.Items.Add(it)
            Next
        End Sub

        Private Function TextOf(c As XRControl, inDetail As Boolean) As String
            Dim bind = c.DataBindings.FirstOrDefault(Function(x) x.PropertyName = "Text")
            Dim lbl = TryCast(c, XRLabel)
            If lbl IsNot Nothing AndAlso lbl.Summary IsNot Nothing AndAlso lbl.Summary.Running <> SummaryRunning.None Then
                Dim s = lbl.Summary
                If bind Is Nothing AndAlso s.Func <> SummaryFunc.RecordNumber Then Return c.Text
                ' Sum is the group's total; RecordNumber and RunningSum go up to the current row.
                Dim last = If(inDetail AndAlso s.Func <> SummaryFunc.Sum, cur, rows.Count - 1)
                Dim values = rows.Take(last + 1).Select(Function(row) If(bind Is Nothing, 1, Value(bind, row)))
                If s.IgnoreNullValues Then values = values.Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v))
                Dim result As Object
                If s.Func = SummaryFunc.RecordNumber Then
                    result = values.Count()
                Else
                    result = values.Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso IsNumeric(v)).Sum(Function(v) CDec(v))
                End If
                Return Formatted(result, If(lbl.TextFormatString, s.FormatString))
            End If
            If bind Is Nothing Then Return c.Text
            Return Formatted(Value(bind, If(cur < rows.Count, rows(cur), Nothing)), If(bind.FormatString, lbl?.TextFormatString))
        End Function

        ''' <summary>The binding's column ("table.column" or "column") in the current row, or else in the first row of its own source.</summary>
        Private Function Value(b As XRBinding, row As DataRow) As Object
            Dim m = If(b.DataMember, ""), dot = m.LastIndexOf("."c)
            Dim table = If(dot < 0, "", m.Substring(0, dot)), col = m.Substring(dot + 1)
            If row IsNot Nothing AndAlso row.Table.Columns.Contains(col) AndAlso (table = "" OrElse String.Equals(table, row.Table.TableName, StringComparison.OrdinalIgnoreCase)) Then Return row(col)
            Dim t As DataTable = Nothing
            If TypeOf b.DataSource Is DataSet AndAlso CType(b.DataSource, DataSet).Tables.Contains(table) Then t = CType(b.DataSource, DataSet).Tables(table)
            If TypeOf b.DataSource Is DataTable Then t = CType(b.DataSource, DataTable)
            If TypeOf b.DataSource Is DataView Then t = CType(b.DataSource, DataView).ToTable()
            If t IsNot Nothing AndAlso t.Rows.Count > 0 AndAlso t.Columns.Contains(col) Then Return t.Rows(0)(col)
            Return Nothing
        End Function

        Private Shared Function Formatted(v As Object, fmt As String) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Return If(String.IsNullOrEmpty(fmt), v.ToString(), String.Format(fmt, v))
        End Function
    End Class

    ''' <summary>The preview window: the pages one under another, and a Print button.</summary>
    Public Class ReportPreviewForm
        Inherits Form

        Public ReadOnly Property Report As XtraReport
        ''' <summary>Shows why printing failed, if it did.</summary>
        Public ReadOnly Property Status As New ToolStripLabel With {.Name = "status"}

        Public Sub New(report As XtraReport)
            Me.Report = report
            Text = "معاينة الطباعة"
            Width = 900
            Height = 700
            StartPosition = FormStartPosition.CenterScreen
            Dim bar As New ToolStrip
            bar.Items.Add(New ToolStripButton("طباعة", Nothing, Sub() PrintReport()) With {.Name = "print"})
            bar.Items.Add(Status)
            Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.DimGray,
                .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
            For Each p In report.Pages
                panel.Controls.Add(New PictureBox With {.Image = p.ToBitmap(), .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(10)})
            Next
            Controls.Add(panel)
            Controls.Add(bar)
        End Sub

        ''' <summary>Raises PrintingSystem.StartPrint, then prints the pages to the report's printer; a failure shows in Status.</summary>
        Public Sub PrintReport()
            Dim doc As New PrintDocument
            Try
                ' Mono without a printing system throws here, after it has kept the name.
                If Report.PrinterName <> "" Then doc.PrinterSettings.PrinterName = Report.PrinterName
            Catch ex As Exception
            End Try
            Try
                Report.PrintingSystem.OnStartPrint(New PrintDocumentEventArgs(doc))
                doc.DefaultPageSettings.Landscape = Report.Landscape
                Dim n = 0
                AddHandler doc.PrintPage, Sub(s, e)
                                              Report.Pages(n).Draw(e.Graphics)
                                              n += 1
                                              e.HasMorePages = n < Report.Pages.Count
                                          End Sub
                doc.Print()
                Status.Text = ""
            Catch ex As Exception
                Status.Text = "تعذرت الطباعة: " & ex.Message
            End Try
        End Sub
    End Class

End Namespace
