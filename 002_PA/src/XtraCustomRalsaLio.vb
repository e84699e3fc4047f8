' Declares the class XtraCustomRalsaLio in namespace PA, with no members of its own.
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Namespace PA
Public Class XtraCustomRalsaLio

End Class
End Namespace
