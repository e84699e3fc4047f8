Namespace PA
Partial Class XtraCustomBriratix
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
End Namespace
