Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Namespace PA
Public Class XtraEvents

    Private currentSortCell As XRTableCell
    Dim bLoaded As Boolean = False 'prevent postsort from firing the first time when loading the parameters page

    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()
        ' Name is also passed to the report-defaults calls.
        Name = "XtraEvents" 'needed in the postsort
        param_start_date.Value = Today
        param_end_date.Value = Today

        'bind the 'cell' labels to the report's data source
        cellEvName.DataBindings.Add("Text", DataSource, "ev_name")
        cellBkEvPlaces.DataBindings.Add("Text", DataSource, "bk_ev_places")
        cellBkGrossAmt.DataBindings.Add("Text", DataSource, "bk_gross_amt", "{0:c}")
        cellBkPaidAmt.DataBindings.Add("Text", DataSource, "bk_paid_amt", "{0:c}")
        cellBkAmtOutstanding.DataBindings.Add("Text", DataSource, "bk_amt_outstanding", "{0:c}")

        ' Grouping on ev_name, with the page break in the group footer, gives one page per event.
        GroupHeader1.GroupFields.Item(0).FieldName = "ev_name"

        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

    End Sub


    Private Sub XtraEvents_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)

        'now enable the parameter refresh button as after the first execution of the report the paramters are automatically closed
        Me.PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Parameters, CommandVisibility.All)

    End Sub


    Private Sub XtraEvents_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles MyBase.BeforePrint
        lblTitle.Text = String.Format("Events ({0:d} - {1:d})", param_start_date.Value, param_end_date.Value)
        ' add a sort handler if not done already 
        If bLoaded = False Then currentSortCell = reports.fn_before_print_sort(Me, Detail)
        bLoaded = True
        'NB The above lines calls a special function which dynamically assigns PreviewClick column 
        'headers to the column click subroutine. This should not be confused with textcolumnsortchanged
        'which is fired at a different point in the XRTable process. textcolumhsortchanged clashes with
        'previewclick which causes no sort to take place

    End Sub
    Private Sub XtraEvents_ParametersRequestBeforeShow(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
    End Sub

    Private Sub XtraEvents_ParametersRequestSubmit(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit
        ' Defaults are stored only once the report has printed, so the first parameter submit
        ' while loading does not store them.
        If bLoaded = True Then reports.pr_set_report_defaults("PetAdmin", Name, Me)

        'set the datasource to null to force a reload from the database 
        DataSource = Nothing
        DataSource = common.fn_select_da(reports.fn_sql_events(param_start_date.Value, param_end_date.Value, -1))

        ' this code forces a reload of the database. without it the new data will not show up
        DataMember = DataMember

        'hide the parameter panel, and refresh the table
        Me.PrintingSystem.ExecCommand(PrintingSystemCommand.Parameters, New Object() {False})
    End Sub


    Private Sub XrTableCell1_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles XrTableCell7.PreviewClick, XrTableCell6.PreviewClick, XrTableCell4.PreviewClick, XrTableCell3.PreviewClick, XrTableCell2.PreviewClick
        ' 'update the column headers'
        reports.pr_column_sort(Me, Detail, currentSortCell, sender)
        ' Set only after pr_column_sort, so that call still receives the previously sorted header
        ' cell rather than the one just clicked.
        currentSortCell = CType(sender, DevExpress.XtraReports.UI.XRTableCell)

    End Sub


    Private Sub cellCustomer_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellCustomer.BeforePrint
        Try
            ' A missing column value makes ToString throw; the catch then leaves the cell blank
            ' instead of stopping the report.
            Dim title As String = GetCurrentColumnValue("cust_title").ToString
            'get the text of the cell
            If title <> "" Then title = " (" & title & ")"
            cellCustomer.Text = GetCurrentColumnValue("cust_surname").ToString + title

        Catch ex As Exception
            cellCustomer.Text = ""
        End Try

    End Sub
End Class
End Namespace
