' Stand-in for DevExpress: DevExpress.XtraPdfViewer.PdfViewer. No renderer: it shows the path of the loaded document.
Namespace DevExpress.XtraPdfViewer
    Public Class PdfViewer
        Inherits Label
        Public Sub New()
            TextAlign = ContentAlignment.MiddleCenter
            BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        End Sub
        Public Sub LoadDocument(path As String)
            Text = "PDF: " & path
        End Sub
    End Class
End Namespace
