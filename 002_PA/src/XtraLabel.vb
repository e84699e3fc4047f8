' Defines a report class that adds nothing to DevExpress XtraReport's inherited behavior.
Namespace PA
Public Class XtraLabel
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
End Namespace
