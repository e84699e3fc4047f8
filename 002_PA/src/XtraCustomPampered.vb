' Declares a public class in the PA namespace with no members.
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils

Namespace PA
Public Class XtraCustomPampered
End Class
End Namespace
