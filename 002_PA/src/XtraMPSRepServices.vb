' Declares the class XtraMPSRepServices in namespace PA, which has no members.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters

Namespace PA
Public Class XtraMPSRepServices

End Class

End Namespace
