' Builds a printable services report, grouped by service code and service date, with clickable
' column headers that re-sort the detail rows. When the parameters are submitted, the data source
' is replaced with rows from an SQL query built from the from, to and filter parameters, and the
' grouping and page-break choices are saved to an ini file. Those saved values preselect the
' choices the next time the parameter panel opens. Each print rereads the parameters to set group
' fields and page breaks, and reloads stored report defaults after printing.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters

Namespace PA
Public Class XtraServices

    ''' <summary>
    ''' The header cell from fn_before_print_sort or from the last header click, handed back to
    ''' pr_column_sort as the previous sort cell on the next click.
    ''' </summary>
    Dim currentSortCell As XRTableCell
    ''' <summary>
    ''' Set True at the first report BeforePrint and never reset, so the sort setup runs once and
    ''' submits before any print skip saving defaults.
    ''' </summary>
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.Name = "XtraServices"

        ' Each cell shows its raw column text; the check-in and check-out cells are rewritten in
        ' their own BeforePrint handlers.
        cellPetName.DataBindings.Add("Text", Me.DataSource, "pet_name")
        cellBreedDesc.DataBindings.Add("Text", Me.DataSource, "breed_desc")
        cellCustSurname.DataBindings.Add("Text", Me.DataSource, "cust_surname")
        cellCheckInDate.DataBindings.Add("Text", Me.DataSource, "bi_checkin_date")
        cellCheckOutDate.DataBindings.Add("Text", Me.DataSource, "bi_checkout_date")
        cellRunCode.DataBindings.Add("Text", Me.DataSource, "run_code")
        cellPetWarning.DataBindings.Add("Text", Me.DataSource, "pet_warning")
        cellSnNotes.DataBindings.Add("Text", Me.DataSource, "sn_notes")

        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

    End Sub

    Private Sub lblTitle_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblTitle.BeforePrint

        ' Read from the current row at print time, with si_date in the culture's short date
        ' format.
        lblTitle.Text = String.Format("Services ({0} - {1:d})",
                                      Me.GetCurrentColumnValue("srv_code"),
                                      Me.GetCurrentColumnValue("si_date"))
    End Sub

    Private Sub XrTableCell1_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles XrTableCell6.PreviewClick, XrTableCell5.PreviewClick, XrTableCell4.PreviewClick, XrTableCell3.PreviewClick, XrTableCell2.PreviewClick, XrTableCell10.PreviewClick, XrTableCell1.PreviewClick, XrTableCell7.PreviewClick

        ' The old sort cell is passed before the field is updated; only then does the clicked cell
        ' become current.
        reports.pr_column_sort(Me, Detail, currentSortCell, sender)
        currentSortCell = sender

    End Sub

    Private Sub cellCheckInDate_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellCheckInDate.BeforePrint

        Try

            ' DBNull becomes an empty string and CDate throws, so the Catch leaves the bound text
            ' in place; otherwise the short date sits above the short time from the separate
            ' estimate column.
            Dim d As Date = CDate(Me.GetCurrentColumnValue("bi_checkin_date").ToString)
            Dim t As Date = CDate(Me.GetCurrentColumnValue("bi_est_checkin_time").ToString)
            cellCheckInDate.Text = String.Format("{0:d}{1}{2:t}", d, vbCrLf, t)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub cellCheckOutDate_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellCheckOutDate.BeforePrint

        Try

            ' Same conversion as check-in; either value failing to convert keeps the bound text.
            Dim d As Date = CDate(Me.GetCurrentColumnValue("bi_checkout_date").ToString)
            Dim t As Date = CDate(Me.GetCurrentColumnValue("bi_est_checkout_time").ToString)
            cellCheckOutDate.Text = String.Format("{0:d}{1}{2:t}", d, vbCrLf, t)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub XtraServices_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint

        ' After each print, the stored defaults for this report name are read back under the
        ' "PetAdmin" key.
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)

    End Sub

    Private Sub XtraServices_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        If Not bLoaded Then
            currentSortCell = reports.fn_before_print_sort(Me, Detail)
        End If
        bLoaded = True

        ' Any value other than "Service/Date" falls to the Else branch, which swaps the two group
        ' fields.
        If param_groupby.Value = "Service/Date" Then
            GroupHeader1.GroupFields(0).FieldName = "si_date"
            GroupHeader2.GroupFields(0).FieldName = "srv_code"
        Else
            GroupHeader1.GroupFields(0).FieldName = "srv_code"
            GroupHeader2.GroupFields(0).FieldName = "si_date"
        End If

        ' "After first group" breaks before GroupHeader2. Any other unmatched value, including
        ' "After both groups", breaks before GroupHeader1 only.
        If param_page_breaks.Value = "None" Then
            GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
            GroupHeader2.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        ElseIf param_page_breaks.Value = "After first group" Then
            GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
            GroupHeader2.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Else
            GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
            GroupHeader2.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        End If

    End Sub

    Private Sub XtraServices_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow

        ' Both parameters get read-only combo boxes, so only the listed strings can be chosen.
        ' Their starting value comes from the "Reports_" plus report-name ini section.
        For Each info As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation

            If info.Parameter.Name = "param_page_breaks" Then

                Dim comboBox As New DevExpress.XtraEditors.ComboBoxEdit
                comboBox.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                comboBox.Properties.Items.Add("None")
                comboBox.Properties.Items.Add("After first group")
                comboBox.Properties.Items.Add("After both groups")
                info.Editor = comboBox

                Dim x As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_page_breaks")

                ' A stored "After both groups" selects item 2; empty, missing or unknown text
                ' falls back to "None".
                If x = comboBox.Properties.Items(1) Then
                    info.Parameter.Value = comboBox.Properties.Items(1)
                ElseIf x = comboBox.Properties.Items(2) Then
                    info.Parameter.Value = comboBox.Properties.Items(2)
                Else
                    info.Parameter.Value = comboBox.Properties.Items(0)
                End If

            ElseIf info.Parameter.Name = "param_groupby" Then

                Dim comboBox As New DevExpress.XtraEditors.ComboBoxEdit
                comboBox.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                comboBox.Properties.Items.Add("Service/Date")
                comboBox.Properties.Items.Add("Date/Service")
                info.Editor = comboBox

                Dim x As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_groupby")

                ' Only an exact "Date/Service" keeps the second choice; anything else starts as
                ' "Service/Date".
                If x = comboBox.Properties.Items(1) Then
                    info.Parameter.Value = comboBox.Properties.Items(1)
                Else
                    info.Parameter.Value = comboBox.Properties.Items(0)
                End If
            End If

        Next

    End Sub

    Private Sub XtraServices_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        ' Defaults are saved only once a print has set bLoaded.
        If bLoaded Then
            reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)
        End If

        ' The source is cleared before the new query result is assigned.
        Me.DataSource = Nothing
        Me.DataSource = common.fn_select_da(reports.fn_sql_services(param_from.Value, param_to.Value, param_filter.Value))
        Me.DataMember = Me.DataMember
        Me.PrintingSystem.ExecCommand(CType(2, DevExpress.XtraPrinting.PrintingSystemCommand), New Object() {False})

        ' These writes feed the ini reads in ParametersRequestBeforeShow, so the next parameter
        ' prompt starts with the choices just submitted.
        inifile.pr_ini_write("Reports_" & Me.Name, "param_groupby", param_groupby.Value)
        inifile.pr_ini_write("Reports_" & Me.Name, "param_page_breaks", param_page_breaks.Value)

    End Sub

End Class
End Namespace
