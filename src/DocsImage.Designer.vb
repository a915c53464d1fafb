<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocsImage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocsImage))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.msg = New System.Windows.Forms.TextBox()
        Me.folder_p_name = New System.Windows.Forms.TextBox()
        Me.folder_id = New System.Windows.Forms.TextBox()
        Me.txt_autoId = New System.Windows.Forms.TextBox()
        Me.filesave = New System.Windows.Forms.TextBox()
        Me.txt_exctenseions = New System.Windows.Forms.TextBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PdfViewer1 = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.open_out = New System.Windows.Forms.Button()
        Me.LargImag = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.dell = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.autoId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_nom2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col4 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.FileName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FileNameUnique = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.exctenseions = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inout = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.table_name = New System.Windows.Forms.TextBox()
        Me.txt_FileName = New System.Windows.Forms.TextBox()
        Me.txt_FileNameUniques = New DevExpress.XtraEditors.TextEdit()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OldFileName = New System.Windows.Forms.TextBox()
        Me.txt_Descriptions = New System.Windows.Forms.TextBox()
        Me.id_ky = New System.Windows.Forms.TextBox()
        Me.hala = New System.Windows.Forms.TextBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_FileNameUniques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "arrow_turn_right.png")
        Me.ImageList2.Images.SetKeyName(1, "arrow_left.png")
        Me.ImageList2.Images.SetKeyName(2, "bullet_arrow_right.png")
        Me.ImageList2.Images.SetKeyName(3, "add2.png")
        Me.ImageList2.Images.SetKeyName(4, "tick.png")
        Me.ImageList2.Images.SetKeyName(5, "printer.png")
        Me.ImageList2.Images.SetKeyName(6, "delete2.png")
        Me.ImageList2.Images.SetKeyName(7, "barcode.png")
        Me.ImageList2.Images.SetKeyName(8, "tag_blue_edit.png")
        Me.ImageList2.Images.SetKeyName(9, "hand_property.png")
        Me.ImageList2.Images.SetKeyName(10, "Shutdown-48.png")
        Me.ImageList2.Images.SetKeyName(11, "Shutdown-482.png")
        Me.ImageList2.Images.SetKeyName(12, "row_add_before.png")
        Me.ImageList2.Images.SetKeyName(13, "Save as-100.png")
        Me.ImageList2.Images.SetKeyName(14, "skins.png")
        Me.ImageList2.Images.SetKeyName(15, "Refund-48.png")
        Me.ImageList2.Images.SetKeyName(16, "Banknotes-48.png")
        Me.ImageList2.Images.SetKeyName(17, "Extras-1-(52).png")
        Me.ImageList2.Images.SetKeyName(18, "gear.png")
        Me.ImageList2.Images.SetKeyName(19, "icons8-Cash in Hand-50.png")
        Me.ImageList2.Images.SetKeyName(20, "emotion_grin.png")
        Me.ImageList2.Images.SetKeyName(21, "icons8-Receive Cash-64.png")
        Me.ImageList2.Images.SetKeyName(22, "Map Pin-64cc.png")
        Me.ImageList2.Images.SetKeyName(23, "navigate_right.png")
        Me.ImageList2.Images.SetKeyName(24, "ADateOccurring_32x32.png")
        Me.ImageList2.Images.SetKeyName(25, "One Way Transition-32.png")
        Me.ImageList2.Images.SetKeyName(26, "tab_edit.png")
        Me.ImageList2.Images.SetKeyName(27, "tag_blue_edit.png")
        Me.ImageList2.Images.SetKeyName(28, "Convert_32x32.png")
        Me.ImageList2.Images.SetKeyName(29, "Barcode_32x32.png")
        Me.ImageList2.Images.SetKeyName(30, "icons8-health-book-264.png")
        Me.ImageList2.Images.SetKeyName(31, "ColorLegend_32x32.png")
        Me.ImageList2.Images.SetKeyName(32, "TopBottomRules_32x32.png")
        Me.ImageList2.Images.SetKeyName(33, "icons8-Copy-64.png")
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageKey = "Shutdown-482.png"
        Me.Button10.ImageList = Me.ImageList2
        Me.Button10.Location = New System.Drawing.Point(7, 545)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(115, 37)
        Me.Button10.TabIndex = 14
        Me.Button10.TabStop = False
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Pin-50.png")
        Me.ImageList1.Images.SetKeyName(1, "Pin Filled-50.png")
        Me.ImageList1.Images.SetKeyName(2, "row_add_before4.png")
        Me.ImageList1.Images.SetKeyName(3, "DoubleNext_16x16.png")
        Me.ImageList1.Images.SetKeyName(4, "AddNewDataSource_32x32.png")
        Me.ImageList1.Images.SetKeyName(5, "ZoomIn_32x32.png")
        Me.ImageList1.Images.SetKeyName(6, "Inbox_32x32.png")
        Me.ImageList1.Images.SetKeyName(7, "Available Updates-80.png")
        Me.ImageList1.Images.SetKeyName(8, "icons8-sync-64.png")
        Me.ImageList1.Images.SetKeyName(9, "icons8-available-updates-48.png")
        Me.ImageList1.Images.SetKeyName(10, "Article_32x32.png")
        Me.ImageList1.Images.SetKeyName(11, "add2.png")
        Me.ImageList1.Images.SetKeyName(12, "delete2.png")
        Me.ImageList1.Images.SetKeyName(13, "richtext_editor.png")
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.SimpleButton3.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton3.ImageIndex = 8
        Me.SimpleButton3.ImageList = Me.ImageList1
        Me.SimpleButton3.Location = New System.Drawing.Point(769, 128)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(103, 32)
        Me.SimpleButton3.TabIndex = 266
        Me.SimpleButton3.Text = "تحديث"
        '
        'msg
        '
        Me.msg.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.msg.Location = New System.Drawing.Point(990, 117)
        Me.msg.Name = "msg"
        Me.msg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.msg.Size = New System.Drawing.Size(39, 24)
        Me.msg.TabIndex = 265
        Me.msg.Visible = False
        '
        'folder_p_name
        '
        Me.folder_p_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.folder_p_name.Location = New System.Drawing.Point(917, 87)
        Me.folder_p_name.Name = "folder_p_name"
        Me.folder_p_name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.folder_p_name.Size = New System.Drawing.Size(39, 24)
        Me.folder_p_name.TabIndex = 264
        Me.folder_p_name.Visible = False
        '
        'folder_id
        '
        Me.folder_id.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.folder_id.Location = New System.Drawing.Point(962, 87)
        Me.folder_id.Name = "folder_id"
        Me.folder_id.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.folder_id.Size = New System.Drawing.Size(35, 24)
        Me.folder_id.TabIndex = 263
        Me.folder_id.Visible = False
        '
        'txt_autoId
        '
        Me.txt_autoId.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_autoId.Location = New System.Drawing.Point(1125, 98)
        Me.txt_autoId.Name = "txt_autoId"
        Me.txt_autoId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_autoId.Size = New System.Drawing.Size(51, 24)
        Me.txt_autoId.TabIndex = 258
        Me.txt_autoId.Visible = False
        '
        'filesave
        '
        Me.filesave.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.filesave.Location = New System.Drawing.Point(878, 80)
        Me.filesave.Name = "filesave"
        Me.filesave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.filesave.Size = New System.Drawing.Size(35, 24)
        Me.filesave.TabIndex = 257
        Me.filesave.Visible = False
        '
        'txt_exctenseions
        '
        Me.txt_exctenseions.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_exctenseions.Location = New System.Drawing.Point(904, 129)
        Me.txt_exctenseions.Name = "txt_exctenseions"
        Me.txt_exctenseions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_exctenseions.Size = New System.Drawing.Size(19, 24)
        Me.txt_exctenseions.TabIndex = 256
        Me.txt_exctenseions.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.PdfViewer1)
        Me.PanelControl1.Controls.Add(Me.Pic1)
        Me.PanelControl1.Location = New System.Drawing.Point(5, 6)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(758, 525)
        Me.PanelControl1.TabIndex = 255
        '
        'PdfViewer1
        '
        Me.PdfViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PdfViewer1.Location = New System.Drawing.Point(2, 2)
        Me.PdfViewer1.Name = "PdfViewer1"
        Me.PdfViewer1.Size = New System.Drawing.Size(754, 521)
        Me.PdfViewer1.TabIndex = 181
        Me.PdfViewer1.Visible = False
        '
        'Pic1
        '
        Me.Pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pic1.Location = New System.Drawing.Point(2, 2)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(754, 521)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 180
        Me.Pic1.TabStop = False
        '
        'open_out
        '
        Me.open_out.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.open_out.BackColor = System.Drawing.SystemColors.Control
        Me.open_out.Cursor = System.Windows.Forms.Cursors.Hand
        Me.open_out.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.open_out.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.open_out.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.open_out.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.open_out.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.open_out.ImageIndex = 10
        Me.open_out.ImageList = Me.LargImag
        Me.open_out.Location = New System.Drawing.Point(769, 44)
        Me.open_out.Name = "open_out"
        Me.open_out.Size = New System.Drawing.Size(103, 32)
        Me.open_out.TabIndex = 253
        Me.open_out.Text = "فتح خارجي"
        Me.open_out.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.open_out.UseVisualStyleBackColor = False
        '
        'LargImag
        '
        Me.LargImag.ImageStream = CType(resources.GetObject("LargImag.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargImag.TransparentColor = System.Drawing.Color.Transparent
        Me.LargImag.Images.SetKeyName(0, "Search1.ICO")
        Me.LargImag.Images.SetKeyName(1, "Action_Chart_Printing_Preview_32x32.png")
        Me.LargImag.Images.SetKeyName(2, "Action_Clear_Settings_32x32.png")
        Me.LargImag.Images.SetKeyName(3, "Action_FileAttachment_Attach_32x32.png")
        Me.LargImag.Images.SetKeyName(4, "ModelEditor_Hyperlink_32x32.png")
        Me.LargImag.Images.SetKeyName(5, "Action_Reload_32x32.png")
        Me.LargImag.Images.SetKeyName(6, "document_attachment.png")
        Me.LargImag.Images.SetKeyName(7, "scanner.png")
        Me.LargImag.Images.SetKeyName(8, "Radio_32x32.png")
        Me.LargImag.Images.SetKeyName(9, "Zoom100_32x32.png")
        Me.LargImag.Images.SetKeyName(10, "One Way Transition-32.png")
        Me.LargImag.Images.SetKeyName(11, "icons8-send-64.png")
        Me.LargImag.Images.SetKeyName(12, "SaveTo_32x32.png")
        Me.LargImag.Images.SetKeyName(13, "Attach_32x32.png")
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 13
        Me.Button1.ImageList = Me.LargImag
        Me.Button1.Location = New System.Drawing.Point(1050, 128)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 32)
        Me.Button1.TabIndex = 251
        Me.Button1.Text = "إرفاق مستند إضافي"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dell, Me.autoId, Me.id_nom2, Me.col1, Me.col4, Me.FileName, Me.FileNameUnique, Me.exctenseions, Me.inout})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Location = New System.Drawing.Point(769, 163)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowHeadersWidth = 30
        Me.DataGridView1.Size = New System.Drawing.Size(426, 267)
        Me.DataGridView1.TabIndex = 250
        '
        'dell
        '
        Me.dell.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.dell.HeaderText = "حذف"
        Me.dell.Name = "dell"
        Me.dell.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dell.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dell.Width = 35
        '
        'autoId
        '
        Me.autoId.DataPropertyName = "autoId"
        Me.autoId.HeaderText = ""
        Me.autoId.Name = "autoId"
        Me.autoId.Visible = False
        '
        'id_nom2
        '
        Me.id_nom2.DataPropertyName = "doc_Id"
        Me.id_nom2.HeaderText = "id_nom"
        Me.id_nom2.Name = "id_nom2"
        Me.id_nom2.Visible = False
        '
        'col1
        '
        Me.col1.DataPropertyName = "Descriptions"
        Me.col1.HeaderText = "وصف المستند"
        Me.col1.Name = "col1"
        Me.col1.Width = 280
        '
        'col4
        '
        Me.col4.HeaderText = "استعراض"
        Me.col4.Name = "col4"
        Me.col4.Text = "استعراض"
        Me.col4.Width = 60
        '
        'FileName
        '
        Me.FileName.DataPropertyName = "FileName"
        Me.FileName.HeaderText = "Column1"
        Me.FileName.Name = "FileName"
        Me.FileName.Visible = False
        '
        'FileNameUnique
        '
        Me.FileNameUnique.DataPropertyName = "FileNameUnique"
        Me.FileNameUnique.HeaderText = "Column1"
        Me.FileNameUnique.Name = "FileNameUnique"
        Me.FileNameUnique.Visible = False
        '
        'exctenseions
        '
        Me.exctenseions.DataPropertyName = "exctenseions"
        Me.exctenseions.HeaderText = "Column1"
        Me.exctenseions.Name = "exctenseions"
        Me.exctenseions.Visible = False
        '
        'inout
        '
        Me.inout.DataPropertyName = "inout"
        Me.inout.HeaderText = "Column1"
        Me.inout.Name = "inout"
        Me.inout.Visible = False
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.ImageIndex = 12
        Me.Button12.ImageList = Me.LargImag
        Me.Button12.Location = New System.Drawing.Point(769, 6)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(103, 32)
        Me.Button12.TabIndex = 267
        Me.Button12.Text = "تنزيل"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'table_name
        '
        Me.table_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.table_name.Location = New System.Drawing.Point(1006, 33)
        Me.table_name.Name = "table_name"
        Me.table_name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.table_name.Size = New System.Drawing.Size(39, 24)
        Me.table_name.TabIndex = 268
        Me.table_name.Visible = False
        '
        'txt_FileName
        '
        Me.txt_FileName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_FileName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_FileName.Location = New System.Drawing.Point(1051, 52)
        Me.txt_FileName.Name = "txt_FileName"
        Me.txt_FileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_FileName.Size = New System.Drawing.Size(33, 24)
        Me.txt_FileName.TabIndex = 269
        Me.txt_FileName.Visible = False
        '
        'txt_FileNameUniques
        '
        Me.txt_FileNameUniques.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_FileNameUniques.Location = New System.Drawing.Point(1108, 61)
        Me.txt_FileNameUniques.Name = "txt_FileNameUniques"
        Me.txt_FileNameUniques.Properties.MaxLength = 5
        Me.txt_FileNameUniques.Properties.ReadOnly = True
        Me.txt_FileNameUniques.Size = New System.Drawing.Size(24, 20)
        Me.txt_FileNameUniques.TabIndex = 270
        Me.txt_FileNameUniques.Visible = False
        '
        'OldFileName
        '
        Me.OldFileName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OldFileName.Location = New System.Drawing.Point(938, 6)
        Me.OldFileName.Name = "OldFileName"
        Me.OldFileName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OldFileName.Size = New System.Drawing.Size(208, 24)
        Me.OldFileName.TabIndex = 366
        Me.OldFileName.Visible = False
        '
        'txt_Descriptions
        '
        Me.txt_Descriptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Descriptions.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_Descriptions.Location = New System.Drawing.Point(984, 80)
        Me.txt_Descriptions.Name = "txt_Descriptions"
        Me.txt_Descriptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Descriptions.Size = New System.Drawing.Size(39, 24)
        Me.txt_Descriptions.TabIndex = 367
        Me.txt_Descriptions.Visible = False
        '
        'id_ky
        '
        Me.id_ky.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.id_ky.Location = New System.Drawing.Point(1006, 59)
        Me.id_ky.Name = "id_ky"
        Me.id_ky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.id_ky.Size = New System.Drawing.Size(39, 24)
        Me.id_ky.TabIndex = 368
        Me.id_ky.Visible = False
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(1099, 33)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 369
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'DocsImage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1199, 591)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.id_ky)
        Me.Controls.Add(Me.txt_Descriptions)
        Me.Controls.Add(Me.OldFileName)
        Me.Controls.Add(Me.txt_FileNameUniques)
        Me.Controls.Add(Me.txt_FileName)
        Me.Controls.Add(Me.table_name)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.msg)
        Me.Controls.Add(Me.folder_p_name)
        Me.Controls.Add(Me.folder_id)
        Me.Controls.Add(Me.txt_autoId)
        Me.Controls.Add(Me.filesave)
        Me.Controls.Add(Me.txt_exctenseions)
        Me.Controls.Add(Me.open_out)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DocsImage"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "المستندات المرفقة"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_FileNameUniques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents msg As System.Windows.Forms.TextBox
    Friend WithEvents folder_p_name As System.Windows.Forms.TextBox
    Friend WithEvents folder_id As System.Windows.Forms.TextBox
    Friend WithEvents LargImag As System.Windows.Forms.ImageList
    Friend WithEvents txt_autoId As System.Windows.Forms.TextBox
    Friend WithEvents filesave As System.Windows.Forms.TextBox
    Friend WithEvents txt_exctenseions As System.Windows.Forms.TextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PdfViewer1 As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents open_out As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents dell As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents autoId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_nom2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col4 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents FileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileNameUnique As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents exctenseions As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inout As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents table_name As System.Windows.Forms.TextBox
    Friend WithEvents txt_FileName As System.Windows.Forms.TextBox
    Friend WithEvents txt_FileNameUniques As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OldFileName As System.Windows.Forms.TextBox
    Friend WithEvents txt_Descriptions As System.Windows.Forms.TextBox
    Friend WithEvents id_ky As System.Windows.Forms.TextBox
    Friend WithEvents hala As System.Windows.Forms.TextBox
End Class
