' Declares the class XtraMPSFinDetail in namespace PA, with an empty body.
Imports DevExpress.XtraReports.UI
Namespace PA
Public Class XtraMPSFinDetail

End Class
End Namespace
