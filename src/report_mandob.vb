' Orders the report's detail rows by fs_code, ascending, adding that sort just before the report
' prints.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Public Class report_mandob
    Private Sub report_01_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Detail.SortFields.Add(New GroupField("fs_code", XRColumnSortOrder.Ascending))
    End Sub
End Class
