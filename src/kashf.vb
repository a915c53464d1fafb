' Declares the public class kashf, which has no members or behavior of its own.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Public Class kashf

End Class
