Namespace PA
''' <summary>
''' Units and amounts invoiced per animal and service for bookings starting in a date range (from the
''' report list).
''' </summary>
Public Class XtraServiceSummary
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraServiceSummary"
        param_start_date.Value = Today
        param_end_date.Value = Today
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraServiceSummary_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraServiceSummary_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        lblTitle.Text = String.Format("Service Summary ({0:d} - {1:d})", param_start_date.Value, param_end_date.Value)
        bLoaded = True
    End Sub

    Private Sub XtraServiceSummary_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit
        If bLoaded = True Then reports.pr_set_report_defaults("PetAdmin", Name, Me)
        DataSource = Nothing
        DataSource = fn_select_da_param("select spec_desc, srv_desc, sum(ii_quantity) as sum_units, sum(ii_net_amt) as sum_amount " &
                                     "from tblinvitem, tblservice, tblpet, tblspecies, tblbooking " &
                                     "where ii_srv_no=srv_no and ii_pet_no=pet_no and pet_spec_no=spec_no and ii_bk_no=bk_no " &
                                     "and bk_status in ('','V','O') and bk_start_date between ? and ? " &
                                     "group by spec_desc, srv_desc order by spec_desc, srv_desc",
                                     CDate(param_start_date.Value), CDate(param_end_date.Value))
        DataMember = DataMember
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub

    Private Sub lblTotal_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblTotal.BeforePrint
        If TypeOf DataSource Is DataTable Then
            lblTotal.Text = String.Format("Total: {0:c}", CType(DataSource, DataTable).Compute("sum(sum_amount)", ""))
        Else
            lblTotal.Text = ""
        End If
    End Sub
End Class
End Namespace
