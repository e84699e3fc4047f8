' Two shared entry points hand column sorting for a DevExpress report's detail band over to the
' reports module's custom routines, passing their arguments through unchanged.
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Namespace PA
Public Class pa_reports
    Public Shared Sub pr_column_sort1(ByVal xrep As DevExpress.XtraReports.UI.XtraReport, ByVal bandDetail As DevExpress.XtraReports.UI.DetailBand, ByVal xctrl As String, ByVal sender As Object)
        ' The event sender and the xctrl string go through untouched, so the custom routine
        ' decides how they are used.
        Call reports.pr_column_sort_custom(xrep, bandDetail, xctrl, sender)
    End Sub
    Public Shared Function fn_before_print_sort1(ByVal xrep As DevExpress.XtraReports.UI.XtraReport, ByVal bandDetail As DevExpress.XtraReports.UI.DetailBand) As String
        ' The string from the custom before-print routine is returned as is.
        fn_before_print_sort1 = reports.fn_before_print_sort_custom(xrep, bandDetail)
    End Function
End Class
End Namespace
