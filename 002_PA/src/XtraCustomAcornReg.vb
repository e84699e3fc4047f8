' Declares the empty class PA.XtraCustomAcornReg, importing DevExpress XtraReports UI types.
Imports DevExpress.XtraReports.UI

Namespace PA
Public Class XtraCustomAcornReg

End Class
End Namespace
