Namespace PA
    Partial Class XtraCustomVC
        Inherits DevExpress.XtraReports.UI.XtraReport

        Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell71 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents znotes18 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableRow47 As DevExpress.XtraReports.UI.XRTableRow
        Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents zname19 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell80 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell81 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell82 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents znotes19 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableRow23 As DevExpress.XtraReports.UI.XRTableRow
        Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents zname20 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell65 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell67 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell79 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents znotes20 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableRow26 As DevExpress.XtraReports.UI.XRTableRow
        Friend WithEvents XrTableCell84 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents zname21 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell86 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell87 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents XrTableCell88 As DevExpress.XtraReports.UI.XRTableCell
        Friend WithEvents znotes21 As DevExpress.XtraReports.UI.XRTableCell
    End Class
End Namespace
