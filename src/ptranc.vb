' Declares a class with no members, so it holds no state or behavior.
Imports DevExpress.XtraPrinting
Public Class ptranc

End Class
