' Declares the public class XtraMPSFeedList in namespace PA, with no members.
Imports DevExpress.XtraReports.UI

Namespace PA
Public Class XtraMPSFeedList

End Class
End Namespace
