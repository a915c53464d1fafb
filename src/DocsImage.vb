' Lists the stored document records in a grid and lets the user attach, preview, download, open
' and delete files. Attaching copies each chosen file into GlobalVariables.Branche_doc_path under
' a new GUID name and inserts a Tb_Files row linked to the form's table_name and id_ky values.
' Handlers pass the selected record to each other through the text boxes, above all txt_autoId and
' txt_FileNameUniques. GetRow must run before picedit, because it turns txt_FileNameUniques into
' the full disk path that the preview loads. All database work shares the connection Conn, and
' each operation opens and closes it.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataGridView
Imports System.IO
Imports DevExpress.XtraWizard


Public Class DocsImage
    Dim DSet1 As New DataSet
    Dim DSet2 As New DataSet
    ''' <summary>
    ''' Holds the "docs" table bound to the grid; it is cleared before each fill, so the grid shows
    ''' only the latest query result.
    ''' </summary>
    Dim DataSet1doc As New DataSet
    ''' <summary>
    ''' Unbinds the grid first so that the rebind after Fill shows fresh data. With
    ''' AutoGenerateColumns off, only the columns defined on the grid are displayed.
    ''' </summary>
    Public Sub t_open_docs()
        DataGridView1.DataSource = Nothing
        DataGridView1.DataMember = Nothing
        Try
            ' Create and declare Sqldataadapter.
            Dim sql_dataAdp As New SqlDataAdapter(GlobalVariables.SQLstr_docs_for_all, Conn)
            Conn.Open()
            DataSet1doc.Clear()
            sql_dataAdp.Fill(DataSet1doc, "docs")
            ' Conn was opened before Fill, so Fill leaves it open and it has to be closed here.
            Conn.Close()
            DataGridView1.AutoGenerateColumns = False
            DataGridView1.DataSource = DataSet1doc
            DataGridView1.DataMember = "docs"
            ' Numbers the row headers from 1; three rows get "1", "2" and "3".
            For i = 0 To DataGridView1.RowCount - 1
                DataGridView1.Rows(i).HeaderCell.Value = CStr(i + 1)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub

    Private Sub DocsImage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sets OK however the form was closed, so the caller always sees OK.
    ''' </summary>
    Private Sub sak_halat_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        t_open_docs()
    End Sub

    ''' <summary>
    ''' Column 0 gets the delete icon 9 pixels from its left edge and column 4 gets the view icon 22
    ''' pixels in, both 3 pixels down. Header cells (RowIndex -1) are skipped.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        ' Delete
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            ' Paints the normal cell first so the icon sits on top of it; Handled then stops the
            ' default paint from drawing over the icon.
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)
            Dim image As Bitmap = My.Resources.delete
            e.Graphics.DrawImage(image, e.CellBounds.Left + 9, e.CellBounds.Top + 3)
            image.Dispose()
            e.Handled = True
        End If

        'click view it
        If e.ColumnIndex = 4 AndAlso e.RowIndex >= 0 Then
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)
            Dim image As Bitmap = My.Resources.view
            e.Graphics.DrawImage(image, e.CellBounds.Left + 22, e.CellBounds.Top + 3)
            image.Dispose()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Renumbers a row's header whenever one of its cells formats, so numbering stays correct after
    ''' rebinding or sorting.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        'row number
        DataGridView1.Rows(e.RowIndex).HeaderCell.Value = CStr(e.RowIndex + 1)
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Ignores clicks on header cells and on the row header column.
        If e.ColumnIndex < 0 OrElse e.RowIndex < 0 Then Return
        ' View path: copies the row's values into the text boxes, then GetRow reloads the record
        ' from the database and picedit previews the file.
        If DataGridView1.Columns(e.ColumnIndex).Name = "col4" Then
            txt_FileName.Text = DataGridView1.Rows(e.RowIndex).Cells("FileName").Value.ToString
            txt_FileNameUniques.Text = DataGridView1.Rows(e.RowIndex).Cells("FileNameUnique").Value.ToString
            txt_exctenseions.Text = DataGridView1.Rows(e.RowIndex).Cells("exctenseions").Value.ToString

            txt_autoId.Text = DataGridView1.Rows(e.RowIndex).Cells("autoId").Value.ToString

            GetRow()
            picedit()
        End If

        ' Delete path: removes only the Tb_Files row after confirmation. The file copied into the
        ' document folder is left on disk.
        If DataGridView1.Columns(e.ColumnIndex).Name = "dell" Then

            txt_autoId.Text = DataGridView1.Rows(e.RowIndex).Cells("autoId").Value.ToString
            txt_FileName.Text = DataGridView1.Rows(e.RowIndex).Cells("FileName").Value.ToString
            txt_FileNameUniques.Text = DataGridView1.Rows(e.RowIndex).Cells("FileNameUnique").Value.ToString
            txt_exctenseions.Text = DataGridView1.Rows(e.RowIndex).Cells("exctenseions").Value.ToString
            ' Delete
            Dim sql As String
            msgbox_30("هل أنت متأكد من هذا الإجراء")
            ' The answer is read from msgbox_3 after msgbox_30 has shown the question.
            If msgbox_3.DialogResult = DialogResult.Yes Then
                Try
                    ' Create and declare Sqldataadapter.
                    Dim sql_dataAdp As New SqlDataAdapter(sql, Conn)
                    Dim Sql_Cmd As New SqlCommand()
                    Sql_Cmd.Connection = Conn
                    Sql_Cmd.CommandType = CommandType.Text
                    Sql_Cmd.CommandText = "DELETE FROM Tb_Files WHERE autoId=@autoId"
                    Sql_Cmd.Parameters.AddWithValue("@autoId", txt_autoId.Text)
                    Conn.Open()
                    ' ExecuteNonQuery returns the number of affected rows, which is converted to
                    ' Boolean here; nothing depends on the result.
                    If Sql_Cmd.ExecuteNonQuery() Then
                    End If
                    Conn.Close()
                    t_open_docs()
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى An unknown error occurred while storing the data. Please check and try again ")
                    Conn.Close()
                End Try
            End If

        End If

    End Sub
    ''' <summary>
    ''' Builds the full path of the stored file. For example, with FileNameUnique "abc",
    ''' exctenseions ".pdf" and a document path "D:\docs", it gives "D:\docs\abc.pdf", the same name
    ''' Button1 copied to.
    ''' </summary>
    Public Sub GetRow()
        Dim _Row As Integer
        ' Converts the text to Integer; non-numeric text throws here, and with no handler in this
        ' method the error reaches the caller.
        _Row = txt_autoId.Text
        Dim Sql As String = " select * from Tb_Files where autoId=" & _Row
        Dim oCommand As New SqlCommand(Sql, Conn)
        Conn.Open()
        Dim oDR As SqlDataReader
        oDR = oCommand.ExecuteReader

        ' When no row matches, the values copied from the grid stay in the text boxes.
        If Not oDR.Read() Then
            Conn.Close()
            Exit Sub
        End If

        txt_autoId.Text = oDR("autoId").ToString
        txt_FileName.Text = oDR("FileName").ToString
        txt_exctenseions.Text = oDR("exctenseions").ToString
        txt_FileNameUniques.Text = oDR("FileNameUnique").ToString
        Dim fullPath0 As String = GlobalVariables.Branche_doc_path + "\" + oDR("FileNameUnique").ToString + oDR("exctenseions").ToString
        txt_FileNameUniques.Text = fullPath0
        ' Errors after this point are ignored, so a missing column leaves OldFileName unchanged.
        On Error Resume Next
        ' OldFileName keeps the original file name; Button12 uses it as the default save name.
        OldFileName.Text = oDR("FileName").ToString
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Creates or overwrites the file and writes the whole array to it; any error is silently
    ''' ignored.
    ''' </summary>
    Public Sub ReadData(ByVal fileName As String, ByVal datat As Byte())
        On Error Resume Next
        Dim stream As New FileStream(fileName, FileMode.Create)
        stream.Write(datat, 0, datat.Length)
        stream.Close()
        stream.Dispose()
    End Sub
    Public Sub picedit()
        ' Because errors are ignored, a missing or unreadable file just leaves the preview blank.
        On Error Resume Next
        Dim oldImage As Image = Pic1.Image
        Pic1.Image = Nothing
        ' Disposes the previous image, which releases the lock that Image.FromFile keeps on its
        ' source file.
        If oldImage IsNot Nothing Then oldImage.Dispose()

        If String.IsNullOrEmpty(txt_FileNameUniques.Text) Then
        Else
            ' Lowercases the extension, so ".JPG" and ".jpg" follow the same branch.
            Dim Extension As String = System.IO.Path.GetExtension(txt_FileNameUniques.Text).ToLower

            If Extension = ".bmp" Or Extension = ".tif" Or Extension = ".jpeg" Or Extension = ".jpg" Or Extension = ".tiff" Or Extension = ".gif" Or Extension = ".png" Then
                Pic1.Refresh()
                Pic1.Visible = True
                Pic1.Image = Image.FromFile(txt_FileNameUniques.Text)
                PdfViewer1.Visible = False
                open_out.Enabled = True
            ElseIf Extension = ".pdf" Then
                PdfViewer1.Visible = True
                Pic1.Visible = False
                Pic1.Image = Nothing
                open_out.Enabled = True
                Me.PdfViewer1.LoadDocument(txt_FileNameUniques.Text)
            Else
                Pic1.Visible = True
                PdfViewer1.Visible = False
                Pic1.Image = Image.FromFile(Application.StartupPath & "\" & "morf.jpg")
                open_out.Enabled = True

            End If
        End If


    End Sub

    ''' <summary>
    ''' Clears the read-only flag on each file directly in MyDocuments\WorkTemp and deletes it,
    ''' skipping files that fail. If the folder is missing, GetFiles throws outside the loop's
    ''' handler.
    ''' </summary>
    Public Sub DeleteFiles()
        Dim getFiles As String = ""
        getFiles = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\WorkTemp"
        Dim Chaine_Files() As String = Directory.GetFiles(getFiles)
        For Each f As String In Chaine_Files
            Try
                Dim fi As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(f)
                '' enlever l'attribut lecture seule 
                fi.IsReadOnly = False
                IO.File.Delete(f)
            Catch iox As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Copies the selected stored file to the place the user picks, overwriting an existing file.
    ''' txt_FileNameUniques must already hold the full path set by GetRow.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        If Trim(txt_FileNameUniques.Text) = "" Then
            msgbox_f0("يجب اختيار ملف للتنزيل")
        Else

            Dim MyData As Byte()
            Dim FilePath As String
            Dim ext As String
            Dim FileName As String
            On Error Resume Next

            MyData = IO.File.ReadAllBytes(txt_FileNameUniques.Text)
            ext = System.IO.Path.GetExtension(txt_FileNameUniques.Text)
            FileName = System.Guid.NewGuid.ToString()
            FileName = System.IO.Path.GetFileNameWithoutExtension(txt_FileNameUniques.Text)

            ' Offers the original file name rather than the GUID name.
            SaveFileDialog1.FileName = System.IO.Path.GetFileName(OldFileName.Text)


            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                IO.File.Copy(txt_FileNameUniques.Text, SaveFileDialog1.FileName, True)
            End If

        End If


    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Attaching is refused when the form is in "view" mode.
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Return
        End If
        Dim OFD As New OpenFileDialog
        OFD.Filter = "All files (*.*)|*.*|All Pdffiles (*.pdf)|*.pdf|Image Files(*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF)|*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF"
        OFD.Multiselect = True
        txt_Descriptions.Text = ""
        txt_FileNameUniques.Text = ""
        txt_FileName.Text = ""

        Dim fn As String
        Dim destfold As String = GlobalVariables.Branche_doc_path
        If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim file As String
            For Each file In OFD.FileNames
                Dim ext As String
                fn = System.Guid.NewGuid.ToString
                ext = System.IO.Path.GetExtension(file)

                fn = destfold & "\" & fn & ext
                txt_Descriptions.Text = System.IO.Path.GetFileName(file)




                ' Copies without overwrite; a copy failure is not caught and ends the loop,
                ' leaving earlier files saved.
                System.IO.File.Copy(file, fn)
                txt_FileNameUniques.Text = fn
                txt_FileName.Text = System.IO.Path.GetFileName(file)
                save()
            Next

        End If
        ' Reloads the grid once after the loop, including when the dialog was cancelled.
        t_open_docs()
    End Sub
    ''' <summary>
    ''' Inserts a Tb_Files row for the file in txt_FileNameUniques and links it through table_name
    ''' and id_ky. Returns quietly when no path is set.
    ''' </summary>
    Public Sub save()
        Dim MyData As Byte()
        Dim FilePath As String
        Dim ext As String
        Dim FileName As String

        If Trim(txt_FileNameUniques.Text) = "" Then
            Exit Sub
        End If

        ' The read sits outside the Try, so an unreadable file throws to the caller.
        MyData = IO.File.ReadAllBytes(txt_FileNameUniques.Text)
        ext = System.IO.Path.GetExtension(txt_FileNameUniques.Text)
        FileName = System.Guid.NewGuid.ToString()
        ' Stores the GUID name without its extension, and the extension separately; GetRow joins
        ' them back into the disk path.
        FileName = System.IO.Path.GetFileNameWithoutExtension(txt_FileNameUniques.Text)

        Try
            Dim sSQL As String = ""
            sSQL += " "
            sSQL += " INSERT INTO [Tb_Files]"
            sSQL += " ([table_name],exctenseions"
            sSQL += " ,[FileName]"
            sSQL += " ,[id_ky]"
            sSQL += " ,[FileNameUnique]"
            sSQL += " ,[Descriptions]"
            sSQL += "   )"
            sSQL += "  VALUES "
            sSQL += " (@table_name,@exctenseions "
            sSQL += " ,@FileName"
            sSQL += " ,@id_ky"
            sSQL += " ,@FileNameUnique"
            sSQL += " ,@Descriptions"
            sSQL += " )"


            Dim cmd As SqlCommand = New SqlCommand(sSQL, Conn)
            ' Closes a connection left open so that the Open call below does not fail.
            If Conn.State = ConnectionState.Open Then Conn.Close()
            cmd.Parameters.Clear()
            cmd.CommandText = sSQL

            cmd.Parameters.Add("@table_name", SqlDbType.NVarChar).Value = table_name.Text

            cmd.Parameters.Add("@exctenseions", SqlDbType.NVarChar).Value = ext
            cmd.Parameters.Add("@FileName", SqlDbType.NVarChar).Value = txt_FileName.Text
            cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
            cmd.Parameters.Add("@FileNameUnique", SqlDbType.NVarChar).Value = FileName
            cmd.Parameters.Add("@Descriptions", SqlDbType.NVarChar).Value = txt_Descriptions.Text

            Conn.Open()
            Dim Bool As Boolean = cmd.ExecuteNonQuery()

            ' On success, clears the text boxes so the next file in Button1's loop starts empty;
            ' the message is shown once per file.
            If (Bool) Then
                msgbox_save2n("تم حفظ المستند بنجاح")
                Conn.Close()
                txt_Descriptions.Text = ""
                txt_FileNameUniques.Text = ""
                txt_FileName.Text = ""
            End If
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the file in its associated program through the shell; errors such as a missing file
    ''' are ignored.
    ''' </summary>
    Private Sub open_out_Click(sender As Object, e As EventArgs) Handles open_out.Click
        On Error Resume Next
        If Trim(txt_FileNameUniques.Text) = "" Then
            Exit Sub
        End If

        Dim Extension As String
        Extension = System.IO.Path.GetExtension(txt_FileNameUniques.Text)
        Process.Start(txt_FileNameUniques.Text)

    End Sub

End Class
