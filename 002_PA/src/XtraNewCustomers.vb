' Builds a DevExpress report of customers created within a date range, grouped by source, with how
' many of them booked and the gross amount of each one's first qualifying booking, plus a
' subreport totalling those first bookings by booking type. The constructor defaults both dates to
' today and binds the detail cells to the query's column aliases. Submitting the parameters builds
' and runs both queries, then hides the parameter panel. BeforePrint sets the title and installs
' sorting once, AfterPrint reloads stored defaults, and header clicks re-sort. The shared bLoaded
' flag orders these steps.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters
Imports code_core.common
Imports code_reports.reports
Namespace PA
Public Class XtraNewCustomers
    ''' <summary>
    ''' Last cell sorted on, handed to pr_column_sort so it knows the previous sort column; first
    ''' set by fn_before_print_sort.
    ''' </summary>
    Private currentSortCell As XRTableCell
    ''' <summary>
    ''' False until the first BeforePrint; it limits sort setup to one run and blocks saving
    ''' defaults before that first print.
    ''' </summary>
    Dim bLoaded As Boolean = False
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Name = "XtraNewCustomers"
        ' Both bounds feed SQL BETWEEN, so the default range is today inclusive.
        param_start_date.Value = Today
        param_end_date.Value = Today

        ' The field names must match the aliases in the queries built in ParametersRequestSubmit;
        ' renaming an alias leaves its cell blank.
        Me.cellSrcDesc.DataBindings.Add("Text", Me.DataSource, "src_desc")
        Me.cellCountCustSrc.DataBindings.Add("Text", Me.DataSource, "count_cust_src")
        Me.cellBooked.DataBindings.Add("Text", Me.DataSource, "booked")
        Me.cellTotalSpend.DataBindings.Add("Text", Me.DataSource, "totalspend", "{0:c}")

        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

    End Sub

    Private Sub XtraNewCustomers_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        ' Stored defaults are keyed by Me.Name, set in the constructor.
        reports.pr_get_report_defaults("LanreLix", Me.Name, Me)
        ' Re-shows the Parameters command, which ParametersRequestSubmit hides.
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraNewCustomers_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        Me.lblTitle.Text = String.Format("New Customers {0:d} - {1:d}", Me.param_start_date.Value, Me.param_end_date.Value)

        ' Runs only on the first print, so later prints keep the sort chosen by clicking headers.
        If Not bLoaded Then currentSortCell = reports.fn_before_print_sort(Me, Detail)
        bLoaded = True

    End Sub

    Private Sub XtraNewCustomers_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow

    End Sub

    Private Sub XtraNewCustomers_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit
        Dim sSQL As String

        ' Saves the current values as defaults only after one print, so the constructor's values
        ' never overwrite stored ones.
        If bLoaded Then reports.pr_set_report_defaults("LanreLix", Me.Name, Me)

        ' An empty gSQLServer selects the iif/isnull form; otherwise isnull(x,0) is used. The two
        ' queries differ only there.
        If gSQLServer = "" Then
            ' xx takes, per customer created in range, the lowest bk_no among bookings with status
            ' '', V or O starting in range; x holds that booking's gross amount. The left join
            ' keeps non-booking customers, so booked counts only matches. Example: 3 new customers
            ' from one source, 2 with first bookings of 100 and 50, give 3, 2, 150.
            sSQL = "select src_desc, COUNT(xxx.cust_no) as count_cust_src, " & _
        "iif(isnull(count(bk_cust_no)),0,count(bk_cust_no)) as booked, " & _
        "iif(isnull(sum(bkgrossamt)), 0, sum(bkgrossamt)) as totalspend " & _
        "from (select * from tblcustomer left join (select tblbooking.bk_cust_no, sum(bk_gross_amt) as bkgrossamt " & _
                                                   "from tblbooking right join (select cust_no, min(bk_no) as minbkno " & _
                                                    "from tblbooking, tblcustomer where cust_no=bk_cust_no and " & _
                                                    "bk_status in ('','V','O') and bk_start_date between " & fn_SQLdate(Me.param_start_date.Value) & " and " & fn_SQLdate(Me.param_end_date.Value) & " and cust_create_date between " & fn_SQLdate(Me.param_start_date.Value) & " and " & fn_SQLdate(Me.param_end_date.Value) & " group by cust_no) xx " & _
                                                    "on tblbooking.bk_no=xx.minbkno group by tblbooking.bk_cust_no) x " & _
                                                    "on tblcustomer.cust_no=x.bk_cust_no where cust_create_date between " & fn_SQLdate(Me.param_start_date.Value) & " and " & fn_SQLdate(Me.param_end_date.Value) & " ) " & _
             "xxx left join tblsource on tblsource.src_no = xxx.cust_src_no group by src_desc order by 1"
        Else
            sSQL = "select src_desc, COUNT(xxx.cust_no) as count_cust_src, " & _
        "isnull(count(bk_cust_no),0) as booked, " & _
        "isnull(sum(bkgrossamt), 0) as totalspend " & _
        "from (select * from tblcustomer left join (select tblbooking.bk_cust_no, sum(bk_gross_amt) as bkgrossamt " & _
                                                   "from tblbooking right join (select cust_no, min(bk_no) as minbkno " & _
                                                    "from tblbooking, tblcustomer where cust_no=bk_cust_no and " & _
                                                    "bk_status in ('','V','O') and bk_start_date between " & fn_SQLdate(Me.param_start_date.Value) & " and " & fn_SQLdate(Me.param_end_date.Value) & " and cust_create_date between " & fn_SQLdate(Me.param_start_date.Value) & " and " & fn_SQLdate(Me.param_end_date.Value) & " group by cust_no) xx " & _
                                                    "on tblbooking.bk_no=xx.minbkno group by tblbooking.bk_cust_no) x " & _
                                                    "on tblcustomer.cust_no=x.bk_cust_no where cust_create_date between " & fn_SQLdate(Me.param_start_date.Value) & " and " & fn_SQLdate(Me.param_end_date.Value) & " ) " & _
             "xxx left join tblsource on tblsource.src_no = xxx.cust_src_no group by src_desc order by 1"
        End If
        ' Clearing the source first makes the report rebind to the new result.
        Me.DataSource = Nothing
        Me.DataSource = fn_select_da(sSQL)
        Me.DataMember = Me.DataMember
        ' Reuses xx and groups those first bookings by bk_type, counting non-null gross amounts.
        sSQL = "select count(bk_gross_amt) as booked, tblbooking.bk_type, sum(bk_gross_amt) as bkgrossamt " & _
               "from tblbooking right join  " & _
               "(select cust_no, min(bk_no) as minbkno  " & _
                "from tblbooking, tblcustomer where cust_no=bk_cust_no and " & _
               "bk_status in ('','V','O') and bk_start_date between " & fn_SQLdate(Me.param_start_date.Value) & " and " & fn_SQLdate(Me.param_end_date.Value) & " and " & _
               "cust_create_date between " & fn_SQLdate(Me.param_start_date.Value) & " and " & fn_SQLdate(Me.param_end_date.Value) & " group by cust_no) xx " & _
               " on tblbooking.bk_no=xx.minbkno group by tblbooking.bk_type order by 2"

        Me.XtraNewCustTotals1.ReportSource.DataSource = Nothing
        Me.XtraNewCustTotals1.ReportSource.DataSource = fn_select_da(sSQL)
        Me.XtraNewCustTotals1.ReportSource.DataMember = Me.DataMember

        ' Passing False hides the parameter panel after submit.
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub

    ''' <summary>
    ''' One handler serves all four header cells; the previous sort cell is passed before the
    ''' clicked one replaces it.
    ''' </summary>
    Private Sub XrTableCell1_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles XrTableCell4.PreviewClick, XrTableCell7.PreviewClick, XrTableCell6.PreviewClick, XrTableCell3.PreviewClick
        reports.pr_column_sort(Me, Detail, currentSortCell, sender)
        currentSortCell = DirectCast(sender, XRTableCell)

    End Sub
End Class
End Namespace
