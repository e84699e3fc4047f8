' Declares a public class in the PA namespace with no members of its own.
Imports DevExpress.XtraReports.UI
Namespace PA
Public Class XtraCustomK9

End Class
End Namespace
