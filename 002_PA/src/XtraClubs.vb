Namespace PA
''' <summary>
''' The pets booked into each club on a day (club bookings and their club days, tblclubday), from the
''' report list.
''' </summary>
Public Class XtraClubs
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraClubs"
        param_date.Value = Today
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraClubs_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraClubs_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        lblTitle.Text = String.Format("Clubs ({0:ddd} {0:d})", param_date.Value)
        bLoaded = True
    End Sub

    Private Sub XtraClubs_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit
        If bLoaded = True Then reports.pr_set_report_defaults("PetAdmin", Name, Me)
        DataSource = Nothing
        DataSource = fn_select_da_param("select pet_name, cust_surname, cust_telno_mobile as cust_contact, club_no, club_name " &
                                     "from tblclub, tblbooking, tblclubday, tblbookingitem, tblpet, tblcustomer " &
                                     "where club_no=bk_club_no and cd_bk_no=bk_no and bi_bk_no=bk_no and bi_pet_no=pet_no and bk_cust_no=cust_no " &
                                     "and bk_status in ('','V','O') and cd_date=? order by club_name, cust_surname, pet_name",
                                     CDate(param_date.Value))
        DataMember = DataMember
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub
End Class
End Namespace
