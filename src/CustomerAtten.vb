' Sorts the report's detail rows by fs_code, ascending, when the report's BeforePrint event fires.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Public Class CustomerAtten
    Private Sub report_01_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        Detail.SortFields.Add(New GroupField("fs_code", XRColumnSortOrder.Ascending))
    End Sub
End Class
