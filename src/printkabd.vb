' Declares the printkabd class, with no members in this declaration.
Imports DevExpress.XtraReports.UI
Public Class printkabd

End Class
