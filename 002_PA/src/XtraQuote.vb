' Tracks the report's current sort cell for preview clicks: the first BeforePrint takes the
' starting cell from reports.fn_before_print_sort, and each click on the five listed cells passes
' that previous cell and the clicked one to reports.pr_column_sort.
Namespace PA
Public Class XtraQuote
    Private currentSortCell As DevExpress.XtraReports.UI.XRTableCell
    Private bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraQuote"
        AddHandler PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraQuote_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' The flag stops later BeforePrint events from resetting currentSortCell.
        If Not bLoaded Then
            currentSortCell = reports.fn_before_print_sort(Me, Detail)
        End If
        bLoaded = True
    End Sub

    Private Sub XrTableCell1_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles XrTableCell7.PreviewClick, XrTableCell6.PreviewClick, XrTableCell4.PreviewClick, XrTableCell3.PreviewClick, XrTableCell2.PreviewClick
        reports.pr_column_sort(Me, Detail, currentSortCell, sender)
        ' This is stored after the call so that pr_column_sort still receives the cell chosen
        ' before.
        currentSortCell = sender
    End Sub
End Class
End Namespace
