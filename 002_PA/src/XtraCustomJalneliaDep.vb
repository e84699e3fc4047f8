' Declares the class XtraCustomJalneliaDep in namespace PA; its body defines no members.
Imports DevExpress.XtraReports.UI
Namespace PA
Public Class XtraCustomJalneliaDep


End Class
End Namespace
