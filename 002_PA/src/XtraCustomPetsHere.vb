Namespace PA
''' <summary>
''' The pets here on a day, grouped by animal: a plain layout that the developer item "Save Report"
''' writes out as XtraCustomPetsHere.repx, as a start for custom reports (its date parameter is named
''' start_date, which pr_run_custom_report fills).
''' </summary>
Public Class XtraCustomPetsHere

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraCustomPetsHere"
        start_date.Value = Today
    End Sub

    Private Sub XtraCustomPetsHere_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        lblTitle.Text = String.Format("Pets Here for ({0:ddd} {0:d})", start_date.Value)
    End Sub

    Private Sub XtraCustomPetsHere_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit
        DataSource = fn_select_da_param("select spec_desc, run_code, cust_surname, pet_name, breed_desc, bi_checkout_date " &
                                     "from tblbooking, tblpet, tblbookingitem, tblrunoccupancy, tblspecies, tblcustomer, tblbreed, tblrun " &
                                     "where bk_cust_no=cust_no and pet_no=bi_pet_no and bi_bk_no=bk_no and bk_status in ('','V','O') " &
                                     "and bk_type='B' and pet_spec_no=spec_no and pet_breed_no=breed_no " &
                                     "and ro_bk_no=bk_no and ro_pet_no=pet_no and ro_run_no=run_no and ro_gap <> 'Y' " &
                                     "and ro_date=? order by spec_desc, run_code", CDate(start_date.Value))
        DataMember = DataMember
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub
End Class
End Namespace
