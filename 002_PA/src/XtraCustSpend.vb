Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters

Namespace PA
Public Class XtraCustSpend
    Private currentSortCell As XRTableCell

    Private bLoaded As Boolean = False
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.Name = "XtraCustSpend"

        'set default parameter values
        Me.param_start_date.Value = DateAndTime.Today
        Me.param_end_date.Value = DateAndTime.Today
        'Bind controls for Print All
        cellBkType.DataBindings.Add("Text", DataSource, "bk_type")
        cellCustNo.DataBindings.Add("Text", DataSource, "cust_no")
        cellCustSurname.DataBindings.Add("Text", DataSource, "cust_surname")
        cellBookings.DataBindings.Add("Text", DataSource, "bookings")
        cellBkGrossAmt.DataBindings.Add("Text", DataSource, "bkgrossamt", "{0:c}")
        cellAvgSpend.DataBindings.Add("Text", DataSource, "bkavgamt", "{0:c}")

        'sort groups 
        GroupHeader1.GroupFields(0).FieldName = "bk_type"

        'create event handlers for setting/saving default parameter values

        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub
    Private Sub XtraCustSpend_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        ' Called after end of printing (after pages are exported to a target file)
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)

        Me.PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Parameters, CommandVisibility.All)

    End Sub
    Private Sub XtraCustSpend_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Called before the document is printed (before pages are initially processed/formatted)
        ' If subreports are present, this event occurs after the BeforePrint event for the
        ' parent document, and before the BeforePrint event for subreports.
        Me.lblTitle.Text = String.Format("Customer Spend ({0:d} - {1:d})", Me.param_start_date.Value, Me.param_end_date.Value)
        '*** Set up single click sort -change cursor to hand when over Table Cell Header --
        If bLoaded = False Then
            currentSortCell = reports.fn_before_print_sort(Me, Me.Detail)
        End If
        bLoaded = True

    End Sub
    Private Sub XtraCustSpend_ParametersRequestBeforeShow(sender As System.Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        ' Called before the dialog is shown
    End Sub

    Private Sub XtraCustSpend_ParametersRequestSubmit(sender As System.Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit
        'on OK or Print
        Dim strSQL As String
        ' bLoaded is set only in BeforePrint, so the first submit never stores defaults; later
        ' submits do.
        If bLoaded Then
            reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)
        End If

        ' Each row is one customer within one booking type, so a customer with two types appears
        ' in both groups. bkavgamt is worked out here: 3 bookings totalling 90.00 give 30.00. The
        ' average column shows this value, not the avgSpend calculated field.
        strSQL = "select bk_type, COUNT(bk_no) as bookings, SUM(bk_gross_amt) as bkgrossamt,SUM(bk_gross_amt) / COUNT(bk_no) as bkavgamt,cust_no, cust_surname from " &
                 "tblbooking, tblcustomer " &
                 "where bk_cust_no = cust_no " &
                 "and bk_inv_date between " & common.fn_SQLdate(CDate(Me.param_start_date.Value)) & " and " & common.fn_SQLdate(CDate(Me.param_end_date.Value)) & " " &
                 "group by bk_type, cust_no, cust_surname"

        Me.DataSource = Nothing
        Me.DataSource = common.fn_select_da(strSQL)

        Me.DataMember = Me.DataMember

        ' Hides the parameters panel once the query has run. AfterPrint makes the command visible
        ' again.
        Me.PrintingSystem.ExecCommand(PrintingSystemCommand.Parameters, New Object() {False})
    End Sub
    Private Sub XrTableCell1_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles XrTableCell1.PreviewClick, XrTableCell2.PreviewClick,
       XrTableCell3.PreviewClick, XrTableCell4.PreviewClick, XrTableCell5.PreviewClick
        ' Header cells carry a field name in Tag, and the previous header is passed in before it
        ' is replaced.
        reports.pr_column_sort(Me, Me.Detail, currentSortCell, sender)
        currentSortCell = CType(sender, XRTableCell)
    End Sub

    Private Sub cellAvgSpend_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellAvgSpend.BeforePrint

    End Sub

    Private Sub cellBkType_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellBkType.BeforePrint
        Try
            ' An empty mapping shows "???". If reading the column fails, the label keeps its
            ' current text.
            Dim strBkType As String = common.fn_bktype(Me.GetCurrentColumnValue("bk_type").ToString(), "")
            If strBkType = "" Then strBkType = "???"

            cellBkType.Text = strBkType
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
