Imports System.Data.OleDb
Imports System.Math
Imports DevExpress.XtraReports.UI
Namespace PA
Partial Public Class XtraCustomVacCatRes
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer Generated Code "

#End Region

End Class
End Namespace
