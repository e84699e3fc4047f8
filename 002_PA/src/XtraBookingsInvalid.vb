' Builds a preview report of bookings with status 'N' whose start, end or invoice date falls in a
' chosen range. The user picks the date column and range on the parameter form, and the submit
' handler turns those choices into a SQL query and a new data source. The first BeforePrint sets
' the title, runs the one-time sort setup and sets bLoaded. From then on, each submit saves the
' current parameter values as defaults, and AfterPrint reloads them. Clicking a header cell
' re-sorts the detail rows and records that cell as the current sort cell.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Namespace PA
Public Class XtraBookingsInvalid
    Private currentSortCell As XRTableCell
    ''' <summary>
    ''' Becomes True after the first BeforePrint. Until then the sort setup still runs and the
    ''' submit handler does not save defaults.
    ''' </summary>
    Private bLoaded As Boolean = False

    Public Sub New()

        InitializeComponent()
        Name = "XtraBookingsInvalid"
        ' With both dates set to today, an unchanged form gives a one-day range.
        param_from.Value = Today
        param_to.Value = Today
        ' The field names bound here must match the column names and aliases returned by the
        ' select in the submit handler, because that handler replaces the data source.
        Me.cellBkNo.DataBindings.Add("Text", Me.DataSource, "bk_no")
        Me.cellCustNo.DataBindings.Add("Text", Me.DataSource, "cust_no")
        Me.cellCustSurname.DataBindings.Add("Text", Me.DataSource, "cust_surname")
        Me.cellBkStatus.DataBindings.Add("Text", Me.DataSource, "bk_status")
        Me.cellBkStartDate.DataBindings.Add("Text", Me.DataSource, "bk_start_date", "{0:d}")
        Me.cellBkEndDate.DataBindings.Add("Text", Me.DataSource, "bk_end_date", "{0:d}")
        Me.cellBkGrossAmt.DataBindings.Add("Text", Me.DataSource, "bk_gross_amt", "{0:c}")

        AddHandler PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

    End Sub

    Private Sub XtraBookingsInvalid_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterPrint

        ' Reloads the stored defaults for this report, keyed by its Name, after every print.
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)

    End Sub

    Private Sub XtraBookingsInvalid_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        ' A range from 1 to 5 March gives a title showing both dates in short date format.
        lblTitle.Text = String.Format("Bookings - Invalid ({0:d} - {1:d})", param_from.Value, param_to.Value)

        ' The sort setup runs only once, so later prints keep whichever sort cell the header
        ' clicks last chose.
        If Not bLoaded Then
            currentSortCell = reports.fn_before_print_sort(Me, Detail)
        End If
        bLoaded = True

    End Sub

    Private Sub XtraBookingsInvalid_ParametersRequestBeforeShow(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow

        For Each info As ParameterInfo In e.ParametersInformation

            If info.Parameter.Name = "param_using" Then
                Dim ddl As New DevExpress.XtraEditors.ComboBoxEdit()
                ddl.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                ddl.Properties.Items.Add("Booking Start Date")
                ddl.Properties.Items.Add("Booking End Date")
                ddl.Properties.Items.Add("Invoice Date")

                info.Editor = ddl
                ' Resets the choice to "Booking Start Date" each time the form opens.
                info.Parameter.Value = ddl.Properties.Items.Item(0)
            End If

        Next

    End Sub

    Private Sub XtraBookingsInvalid_ParametersRequestSubmit(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        ' save the previous parameter values
        If bLoaded Then
            reports.pr_set_report_defaults("PetAdmin", Name, Me)
        End If


        ' get the new parameter values
        Dim using_selection As String = ""
        Dim DtFromDate As Date
        Dim DtToDate As Date
        For Each info As ParameterInfo In e.ParametersInformation
            Select Case info.Parameter.Name
                Case "param_using"
                    using_selection = info.Parameter.Value
                Case "param_from"
                    DtFromDate = info.Parameter.Value
                Case "param_to"
                    DtToDate = info.Parameter.Value
            End Select
        Next
        ' Turns the display label into a column name, so "Invoice Date" becomes bk_inv_date.
        If using_selection = "Booking Start Date" Then using_selection = "bk_start_date"
        If using_selection = "Booking End Date" Then using_selection = "bk_end_date"
        If using_selection = "Invoice Date" Then using_selection = "bk_inv_date"
        ' Only one of the three column names can reach the SQL text. Any other value, including an
        ' empty one, falls back to bk_start_date.
        If using_selection <> "bk_start_date" AndAlso using_selection <> "bk_end_date" AndAlso using_selection <> "bk_inv_date" Then using_selection = "bk_start_date"

        ' sql statement
        Dim strSQL As String
        ' Both ends of the range are inclusive, and the surname column comes back as the surname
        ' followed by the title in brackets.
        strSQL = "select cust_no, cust_surname + ' (' + cust_title + ')' as cust_surname, bk_no, bk_status, bk_start_date, bk_end_date, bk_gross_amt " & _
                 "from tblcustomer, tblbooking " & _
                 "where cust_no = bk_cust_no " & _
                 "and bk_status='N' " & _
                 "and " & using_selection & " >= " & common.fn_SQLdate(DtFromDate) & " " & _
                 "and " & using_selection & " <= " & common.fn_SQLdate(DtToDate) & " "

        ' create the new datasource
        Me.DataSource = Nothing
        ' The data source is set to Nothing before the new query result is assigned.
        Me.DataSource = common.fn_select_da(strSQL)
        Me.DataMember = Me.DataMember

        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})

    End Sub

    Private Sub XrTableCell1_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles XrTableCell5.PreviewClick, XrTableCell4.PreviewClick, XrTableCell3.PreviewClick, XrTableCell2.PreviewClick, XrTableCell1.PreviewClick, XrTableCell7.PreviewClick, XrTableCell6.PreviewClick

        ' The sort routine gets the previous sort cell along with the clicked one. The clicked
        ' cell then becomes the current sort cell for the next click.
        reports.pr_column_sort(Me, Detail, currentSortCell, sender)
        currentSortCell = DirectCast(sender, XRTableCell)

    End Sub

End Class
End Namespace
