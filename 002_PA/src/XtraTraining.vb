Namespace PA
''' <summary>
''' Register of a training course: the course, its days (lblDateList, set by
''' reports.pr_runreport_training) and the pets booked on it.
''' </summary>
Public Class XtraTraining

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraTraining"
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraTraining_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
    End Sub

    Private Sub lblPlaces_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblPlaces.BeforePrint
        lblPlaces.Text = String.Format("Places: {0}   Taken: {1}   Weeks: {2}", GetCurrentColumnValue("ti_places"), GetCurrentColumnValue("ti_taken"), GetCurrentColumnValue("ti_duration"))
    End Sub

    Private Sub cellCustomer_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellCustomer.BeforePrint
        Dim sTitle As String = Convert.ToString(GetCurrentColumnValue("cust_title"))
        cellCustomer.Text = Convert.ToString(GetCurrentColumnValue("cust_surname")) & IIf(sTitle = "", "", " (" & sTitle & ")")
    End Sub
End Class
End Namespace
