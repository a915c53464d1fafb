' Declares box_report, a class with no members or base type shown here.
Imports DevExpress.XtraReports.UI

Public Class box_report

End Class
