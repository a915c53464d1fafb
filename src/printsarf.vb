' Declares the public class printsarf with no members and brings the DevExpress XtraReports UI
' namespace into scope.
Imports DevExpress.XtraReports.UI

Public Class printsarf

End Class
