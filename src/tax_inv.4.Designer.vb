Partial Class tax_inv
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents b07 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents to_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel64 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents mr1_1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents mr1_2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents mr1_3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents b01_w As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents b07_w As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t03_w As DevExpress.XtraReports.UI.XRLabel
End Class
