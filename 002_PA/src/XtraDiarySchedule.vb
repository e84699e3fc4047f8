' Lists one day's diary bookings for a chosen booking type, grouped by resource, as a DevExpress
' report. The constructor binds the detail cells to query columns and sets the date default. The
' parameter panel offers only the booking types enabled in preferences, and submitting it rebuilds
' the SQL data source and hides the panel. Before-print handlers format the title and each row's
' time, customer and description cells. Header clicks re-sort the detail band through the shared
' reports module, which tracks the current sort cell.
Namespace PA
Public Class XtraDiarySchedule
    Private currentSortCell As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Stays False until the first BeforePrint. It limits sort-cell detection to that first print
    ''' and stops ParametersRequestSubmit from saving defaults before any print has run.
    ''' </summary>
    Private bLoaded As Boolean = False

    Sub New()
        ' This call is required by the designer.

        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.Name = "XtraDiarySchedule"

        ' set param defaults
        param_date.Value = Today

        ' add data bindings
        cellResDesc.DataBindings.Add("Text", Me.DataSource, "res_desc")
        ' These field names must match the columns selected by the SQL in ParametersRequestSubmit,
        ' or the cells print empty.
        cellPetName.DataBindings.Add("Text", Me.DataSource, "pet_name")
        cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "spec_desc")
        cellBreedDesc.DataBindings.Add("Text", Me.DataSource, "breed_desc")
        cellDesc.DataBindings.Add("Text", Me.DataSource, "d_desc")

        ' group fields
        GroupHeader1.GroupFields(0).FieldName = "res_desc"

        ' add registry print margin capture
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

    End Sub

    Private Sub XtraDiarySchedule_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterPrint
        ' After every print, the defaults stored under "PetAdmin" and this report's name are
        ' applied again. The Parameters command is then made visible, because submitting the
        ' parameters hid it.
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraDiarySchedule_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' set title
        lblTitle.Text = String.Format(param_bk_type.Value & " ({0:d})", param_date.Value)

        ' identify sort cell
        If Not bLoaded Then currentSortCell = reports.fn_before_print_sort(Me, Detail)

        bLoaded = True
    End Sub

    Private Sub XtraDiarySchedule_ParametersRequestBeforeShow(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow

        For Each item As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation
            If item.Parameter.Name = "param_bk_type" Then
                Dim cboBKType As New DevExpress.XtraEditors.ComboBoxEdit
                cboBKType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                ' A booking type is offered only when its preference flag is "Y". The first
                ' offered item becomes the parameter value; if none are enabled, the parameter
                ' keeps its current value.
                If preferences.gPrefs(801) = "Y" Then cboBKType.Properties.Items.Add("Grooming")
                If preferences.gPrefs(802) = "Y" Then cboBKType.Properties.Items.Add("Hydrotherapy")
                If preferences.gPrefs(836) = "Y" Then cboBKType.Properties.Items.Add("Walking")
                If preferences.gPrefs(832) = "Y" Then cboBKType.Properties.Items.Add("Day Camp")
                item.Editor = cboBKType
                If cboBKType.Properties.Items.Count > 0 Then item.Parameter.Value = cboBKType.Properties.Items(0)
            End If
        Next item

    End Sub

    Private Sub XtraDiarySchedule_ParametersRequestSubmit(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        ' save report defaults
        If bLoaded Then reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)

        ' reset datasource
        Dim SQL As String
        ' Joins booking, pet, customer, breed, species, diary and resource rows. It filters on the
        ' chosen date, on a booking status of empty, V or O, and on resources of the selected
        ' booking type.
        SQL = "select res_desc, cust_title, cust_surname, pet_name, spec_desc, breed_desc," _
            & "d_start_time, d_end_time, d_desc " _
            & "from tblbooking, tblpet, tblcustomer, tblbreed, tblspecies, tbldiary, tblresource " _
            & "where d_resource_no = res_no and d_date=" & common.fn_SQLdate(param_date.Value) _
            & " and bk_status in ('','V','O') and pet_spec_no=spec_no" _
            & " and pet_cust_no=cust_no and pet_breed_no=breed_no and pet_no=d_pet_no and bk_no=d_bk_no" _
            & " and res_bk_type='" & common.fn_dbbktype(param_bk_type.Value) & "'"

        ' The data source is cleared before the new one is assigned, so the report binds to the
        ' newly selected rows.
        Me.DataSource = Nothing
        Me.DataSource = common.fn_select_da(SQL)
        Me.DataMember = Me.DataMember

        ' hide parameters panel
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})

    End Sub

    Private Sub txtDesc_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellDesc.BeforePrint
        ' Wraps non-empty text in brackets, so "Nails" prints as "[Nails]". The leading "[" check
        ' stops the text being wrapped twice if the handler runs again on the same cell.
        If cellDesc.Text <> "" And Mid(cellDesc.Text, 1, 1) <> "[" Then cellDesc.Text = "[" + cellDesc.Text + "]"

    End Sub

    Private Sub XrTableCell1_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles XrTableCell5.PreviewClick, XrTableCell4.PreviewClick, XrTableCell3.PreviewClick, XrTableCell2.PreviewClick, XrTableCell1.PreviewClick
        ' The shared routine receives both the previous and the clicked sort cell. The clicked
        ' cell then becomes current, which the next click needs.
        reports.pr_column_sort(Me, Me.Detail, currentSortCell, sender)
        currentSortCell = sender
    End Sub

    Private Sub cellTime_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellTime.BeforePrint
        Try
            ' A start of 09:00 and an end of 10:00 print as "09:00 - 10:00". Any exception while
            ' reading these values leaves the cell blank.
            cellTime.Text = GetCurrentColumnValue("d_start_time").ToString + " - " + GetCurrentColumnValue("d_end_time").ToString
        Catch ex As Exception
            cellTime.Text = ""
        End Try

    End Sub

    Private Sub cellCustomer_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellCustomer.BeforePrint
        Dim strTitle As String
        Try
            strTitle = GetCurrentColumnValue("cust_title").ToString
            ' A surname of Smith with a title of Mrs prints as "Smith (Mrs)". With an empty title,
            ' only the surname is shown.
            If strTitle <> "" Then strTitle = " (" & strTitle & ")"
            cellCustomer.Text = GetCurrentColumnValue("cust_surname").ToString + strTitle
        Catch ex As Exception
            cellCustomer.Text = ""
        End Try

    End Sub

End Class
End Namespace
