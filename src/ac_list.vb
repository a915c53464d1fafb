' Declares the public class ac_list, which has no members or behavior.
Imports DevExpress.XtraReports.UI
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils.Extensions
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils
Public Class ac_list

End Class
