' Stand-in for DevExpress: XtraReportPreviewExtensions.ShowPreview (the print preview window).
' For now it raises BeforePrint and shows a plain window with the report's bands and controls listed;
' the page drawing comes later.
Imports System.Runtime.CompilerServices

Namespace DevExpress.XtraReports.UI

    Public Module XtraReportPreviewExtensions

        <Extension>
        Public Sub ShowPreview(report As XtraReport)
            report.RaiseBeforePrint(New System.Drawing.Printing.PrintEventArgs())
            Dim f As New Form With {.Text = report.GetType().Name, .Width = 700, .Height = 600,
                .RightToLeft = System.Windows.Forms.RightToLeft.Yes, .StartPosition = FormStartPosition.CenterScreen}
            Dim list As New ListBox With {.Dock = DockStyle.Fill}
            For Each b In report.Bands
                list.Items.Add(b.GetType().Name & " " & b.Name)
                For Each c In b.Controls
                    If c.Visible Then list.Items.Add("    " & c.Name & ": " & c.Text)
                Next
            Next
            f.Controls.Add(list)
            f.Show()
        End Sub

    End Module

End Namespace
