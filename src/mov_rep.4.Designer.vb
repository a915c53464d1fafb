Partial Class mov_rep
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents safi4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents safi3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents safi2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents safi1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents tax_safi As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents r02 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents rep_sale As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents rep_re_sale As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents r03 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents r04 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents mas As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents r05 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents rep_safi As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents r01 As DevExpress.XtraReports.UI.XRLabel
End Class
