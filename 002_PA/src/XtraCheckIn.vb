' Produces a DevExpress check-in report with one detail row per booking item, showing pet,
' customer, run, amounts and leaving date, grouped two levels deep. The constructor defaults the
' date range, keeps the designer text of three header labels and binds the detail cells. When the
' parameter panel opens, values saved in the ini file are restored into fixed-choice editors. On
' submit, a query is built from the parameters, the data source is replaced and the choices are
' written back. BeforePrint handlers then apply grouping, page breaks, title text and amount
' visibility, and clicks on column headers re-sort the detail band.
Imports DevExpress
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace PA
Public Class XtraCheckIn

    ''' <summary>
    ''' Cell the detail band is currently sorted by. It is set from reports.fn_before_print_sort on
    ''' the first print, then replaced by each clicked header, so pr_column_sort always receives the
    ''' previous sort cell alongside the new one.
    ''' </summary>
    Private currentSortCell As XRTableCell
    ''' <summary>
    ''' Stays False until the first BeforePrint. It stops the sort from being re-initialised on
    ''' later prints, and it stops report defaults being saved on a submit that happens before
    ''' anything has printed.
    ''' </summary>
    Private bLoaded As Boolean = False
    ''' <summary>
    ''' The three label texts below hold the designer captions, captured in the constructor so the
    ''' handlers can restore a caption after an earlier run blanked it.
    ''' </summary>
    Private sInvTotalText As String = ""
    Private sUnpaidText As String = ""
    Private sRunWarningText As String = ""
    ''' <summary>
    ''' Set when the trading name contains "almetra" in any case, e.g. "Almetra Kennels". It
    ''' switches the Run column's source field and the run warning text.
    ''' </summary>
    Private bAlmetra As Boolean = False

    Sub New()


        InitializeComponent()
        Me.Name = "XtraCheckIn"

        ' Set check in dates to be today
        If check_in_from.Value = "00:00" Then
            check_in_from.Value = Today
        End If

        If check_in_to.Value = "00:00" Then
            check_in_to.Value = Today
        End If

        'Save the original text values for the amount lables
        sInvTotalText = lblInvTotal.Text

        sUnpaidText = lblUnpaid.Text

        sRunWarningText = lblRunWarning.Text

        'Is it Almetra?
        Dim strCompany As String = LCase(common.fn_GetSystemValue("TRADING_NAME"))

        ' CompareMethod.Text makes the match case-insensitive.
        bAlmetra = InStr(strCompany, "almetra", CompareMethod.Text) > 0

        'Bind the data
        Me.cellBkNo.DataBindings.Add("Text", Me.DataSource, "bk_no")
        Me.cellPetName.DataBindings.Add("Text", Me.DataSource, "pet_name")
        'For Almetra we display a custom customer field in the Run column
        If bAlmetra Then
            ' The Run column shows cust_custom6 instead of run_code, but the binding choice is
            ' fixed at construction time.
            Me.cellRunCode.DataBindings.Add("Text", Me.DataSource, "cust_custom6")
        Else
            Me.cellRunCode.DataBindings.Add("Text", Me.DataSource, "run_code")
        End If
        ' "{0:c}" formats as currency in the current culture, and "{0:HH:mm}" gives a 24-hour time
        ' such as 14:05.
        Me.cellInvTotal.DataBindings.Add("Text", Me.DataSource, "bk_gross_amt", "{0:c}")
        Me.cellInTime.DataBindings.Add("Text", Me.DataSource, "bi_est_checkin_time", "{0:HH:mm}")

        Me.cellCustomer.DataBindings.Add("Text", Me.DataSource, "cust_name")
        Me.cellBreedDesc.DataBindings.Add("Text", Me.DataSource, "breed_desc")
        Me.cellPetWarning.DataBindings.Add("Text", Me.DataSource, "pet_warning")
        Me.cellUnpaid.DataBindings.Add("Text", Me.DataSource, "bk_amt_outstanding", "{0:c}")
        ' This short-date text is usually overwritten in cellLeaving_BeforePrint, which appends
        ' the estimated checkout time.
        Me.cellLeaving.DataBindings.Add("Text", Me.DataSource, "bi_checkout_date", "{0:d}")

        'Set the behviour of the report 
        AddHandler PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
        AddHandler PrintingSystem.PageSettingsChanged, AddressOf reports.pr_page_settings_change


    End Sub

    Private Sub XtraCheckIn_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.AfterPrint
        'Get default paper, orientation etc
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)

        ' Reloads stored paper defaults after each print and makes the Parameters command visible
        ' again, because the submit handler hides the panel with ExecCommand.
        Me.PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)

    End Sub

    Private Sub XtraCheckIn_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint

        'Initialise the sort the first time thru
        If Not bLoaded Then
            ' fn_before_print_sort runs only on the first generation, so a sort the user picked by
            ' clicking a header survives later re-prints.
            currentSortCell = reports.fn_before_print_sort(Me, Me.Detail)
        End If

        bLoaded = True

        'Set Groups
        If param_groupby.Value = "Date/Animal" Then
            GroupHeader1.GroupFields(0).FieldName = "spec_desc"
            GroupHeader2.GroupFields(0).FieldName = "bi_checkin_date"
        ElseIf param_groupby.Value = "Animal/Date" Then
            GroupHeader1.GroupFields(0).FieldName = "bi_checkin_date"
            GroupHeader2.GroupFields(0).FieldName = "spec_desc"
        ElseIf param_groupby.Value = "Date/Run Group" Then
            GroupHeader1.GroupFields(0).FieldName = "run_group"
            GroupHeader2.GroupFields(0).FieldName = "bi_checkin_date"
        Else
            GroupHeader1.GroupFields(0).FieldName = "bi_checkin_date"
            GroupHeader2.GroupFields(0).FieldName = "run_group"
        End If

        'Set paging
        If param_page_breaks.Value = "None" Then
            GroupHeader1.PageBreak = PageBreak.None
            GroupHeader2.PageBreak = PageBreak.None
        ElseIf param_page_breaks.Value = "After first group" Then
            GroupHeader1.PageBreak = PageBreak.None
            GroupHeader2.PageBreak = PageBreak.BeforeBand
        Else
            GroupHeader1.PageBreak = PageBreak.BeforeBand
            GroupHeader2.PageBreak = PageBreak.None
        End If


    End Sub

    ''' <summary>
    ''' The format gives the booking type, the abbreviated weekday, the short check-in date of the
    ''' current row, and then the species (Animal groupings) or run group in brackets. Both Animal
    ''' branches produce identical text, and so do both Run Group branches.
    ''' </summary>
    Private Sub lblTitle_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblTitle.BeforePrint

        'Need to set this in code so that the values of the parameters can be concatenated as required:
        If param_groupby.Value = "Date/Animal" Then
            'Grouping Date/Animal
            lblTitle.Text = String.Format("{1} Check In ({0:ddd} {0:d}) ({2})", GetCurrentColumnValue("bi_checkin_date"), param_bk_type.Value, GetCurrentColumnValue("spec_desc"))


        ElseIf param_groupby.Value = "Animal/Date" Then
            'Grouping Animal/Date
            lblTitle.Text = String.Format("{1} Check In ({0:ddd} {0:d}) ({2})", GetCurrentColumnValue("bi_checkin_date"), param_bk_type.Value, GetCurrentColumnValue("spec_desc"))

        ElseIf param_groupby.Value = "Date/Run Group" Then
            'Grouping Date/Run Group
            lblTitle.Text = String.Format("{1} Check In ({0:ddd} {0:d}) ({2})", GetCurrentColumnValue("bi_checkin_date"), param_bk_type.Value, GetCurrentColumnValue("run_group"))

        Else

            'Grouping Run Group/Date
            lblTitle.Text = String.Format("{1} Check In ({0:ddd} {0:d}) ({2})", GetCurrentColumnValue("bi_checkin_date"), param_bk_type.Value, GetCurrentColumnValue("run_group"))

        End If

    End Sub

    Private Sub XtraCheckIn_ParametersRequestBeforeShow(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestBeforeShow

        ' For each parameter in the Information
        For Each parameterInfoItem As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation

            ' Each known parameter gets a combo with text editing disabled, so only the listed
            ' values can be chosen and the string comparisons in the BeforePrint handlers can
            ' match them exactly.
            If parameterInfoItem.Parameter.Name = "param_bk_type" Then
                Dim c As New XtraEditors.ComboBoxEdit
                c.Properties.TextEditStyle = XtraEditors.Controls.TextEditStyles.DisableTextEditor

                common.pr_Xcombo_bk_type(c)

                parameterInfoItem.Editor = c
                ' With no booking type chosen yet, the first item filled in by pr_Xcombo_bk_type
                ' becomes the value.
                If param_bk_type.Value = "" Then
                    parameterInfoItem.Parameter.Value = c.Properties.Items(0)
                Else
                    parameterInfoItem.Parameter.Value = param_bk_type.Value
                End If

            ElseIf parameterInfoItem.Parameter.Name = "param_format" Then
                Dim c As New XtraEditors.ComboBoxEdit
                c.Properties.TextEditStyle = XtraEditors.Controls.TextEditStyles.DisableTextEditor
                c.Properties.Items.Add("Full name with title")
                c.Properties.Items.Add("Full name no title")
                c.Properties.Items.Add("Surname only")

                parameterInfoItem.Editor = c
                Dim sVal As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_format")
                ' A saved value matching item 1 or 2 is restored. Anything else, including an
                ' empty or outdated ini value, falls back to item 0, "Full name with title".
                If sVal = c.Properties.Items(1) Then
                    parameterInfoItem.Parameter.Value = c.Properties.Items(1)
                ElseIf sVal = c.Properties.Items(2) Then
                    parameterInfoItem.Parameter.Value = c.Properties.Items(2)
                Else
                    parameterInfoItem.Parameter.Value = c.Properties.Items(0)
                End If

            ElseIf parameterInfoItem.Parameter.Name = "param_amounts" Then

                Dim c As New XtraEditors.CheckEdit
                c.Text = "amounts"
                parameterInfoItem.Editor = c
                ' The checkbox is ticked only when the ini holds "Y", which matches what the
                ' submit handler writes.
                parameterInfoItem.Parameter.Value = (inifile.fn_ini_read("Reports_" & Me.Name, "param_amounts") = "Y")

            ElseIf parameterInfoItem.Parameter.Name = "param_groupby" Then
                Dim c As New XtraEditors.ComboBoxEdit
                c.Properties.TextEditStyle = XtraEditors.Controls.TextEditStyles.DisableTextEditor
                c.Properties.Items.Add("Animal/Date")
                c.Properties.Items.Add("Date/Animal")
                c.Properties.Items.Add("Run Group/Date")
                c.Properties.Items.Add("Date/Run Group")

                parameterInfoItem.Editor = c
                Dim sVal As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_groupby")
                ' Same restore pattern as above, so an unknown saved value defaults to
                ' "Animal/Date".
                If sVal = c.Properties.Items(1) Then
                    parameterInfoItem.Parameter.Value = c.Properties.Items(1)
                ElseIf sVal = c.Properties.Items(2) Then
                    parameterInfoItem.Parameter.Value = c.Properties.Items(2)
                ElseIf sVal = c.Properties.Items(3) Then
                    parameterInfoItem.Parameter.Value = c.Properties.Items(3)
                Else
                    parameterInfoItem.Parameter.Value = c.Properties.Items(0)
                End If

            ElseIf parameterInfoItem.Parameter.Name = "param_page_breaks" Then

                Dim c As New XtraEditors.ComboBoxEdit
                c.Properties.TextEditStyle = XtraEditors.Controls.TextEditStyles.DisableTextEditor
                c.Properties.Items.Add("None")
                c.Properties.Items.Add("After first group")
                c.Properties.Items.Add("After both groups")

                parameterInfoItem.Editor = c
                Dim sVal As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_page_breaks")
                If sVal = c.Properties.Items(1) Then
                    parameterInfoItem.Parameter.Value = c.Properties.Items(1)
                ElseIf sVal = c.Properties.Items(2) Then
                    parameterInfoItem.Parameter.Value = c.Properties.Items(2)
                Else
                    parameterInfoItem.Parameter.Value = c.Properties.Items(0)
                End If

            End If

        Next

    End Sub

    Private Sub XtraCheckIn_ParametersRequestSubmit(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit

        'Save the parameter defaults
        If bLoaded Then
            ' Report defaults are saved only after the report has printed once (bLoaded); the
            ' first submit skips this.
            reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)
        End If

        ' The query is built from the booking type, the date range, the date column to filter on
        ' ("bi_checkin_date"), and the name format chosen for the customer.
        Dim sSQL As String = reports.fn_checkin_sql(param_bk_type.Value, check_in_from.Value, check_in_to.Value, "bi_checkin_date", param_format.Value)

        ' The data source is cleared before the new result is assigned, and DataMember is
        ' reassigned to itself, so the report picks up the replaced data.
        Me.DataSource = Nothing
        Me.DataSource = common.fn_select_da(sSQL)
        Me.DataMember = Me.DataMember

        ' Passing False hides the parameters panel; XtraCheckIn_AfterPrint makes the command
        ' visible again.
        Me.PrintingSystem.ExecCommand(PrintingSystemCommand.Parameters, New Object() {False})

        'Save params
        inifile.pr_ini_write("Reports_" & Me.Name, "param_format", param_format.Value)
        ' Stored as "Y" or an empty string, the only two values that the BeforeShow handler treats
        ' as ticked or not ticked.
        inifile.pr_ini_write("Reports_" & Me.Name, "param_amounts", IIf(param_amounts.Value, "Y", ""))
        inifile.pr_ini_write("Reports_" & Me.Name, "param_groupby", param_groupby.Value)
        inifile.pr_ini_write("Reports_" & Me.Name, "param_page_breaks", param_page_breaks.Value)

    End Sub

    Private Sub lblRunWarning_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblRunWarning.BeforePrint

        ' The warning shows only for "Boarding" bookings. Almetra sites get fixed text, and all
        ' other sites get the designer text saved in the constructor.
        If param_bk_type.Value <> "Boarding" Then
            lblRunWarning.Text = ""
        ElseIf bAlmetra = True Then
            lblRunWarning.Text = "Update Required"
        Else
            lblRunWarning.Text = sRunWarningText
        End If

    End Sub

    Private Sub lblInvTotal_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblInvTotal.BeforePrint
        'This is called twice for each cell and the label in the instance is changed even though the in the next instance it is forgotten.
        'doesn't affect the stuff in the detail band.

        If param_amounts.Value = True Then
            lblInvTotal.Text = sInvTotalText
        Else
            lblInvTotal.Text = ""
        End If

    End Sub

    Private Sub lblUnpaid_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblUnpaid.BeforePrint
        'This is called twice for each cell and the label in the instance is changed even though the in the next instance it is forgotten.
        'doesn't affect the stuff in the detail band.

        If param_amounts.Value = True Then
            lblUnpaid.Text = sUnpaidText
        Else
            lblUnpaid.Text = ""
        End If


    End Sub

    Private Sub XrTableCell1_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles XrTableCell1.PreviewClick, XrTableCell2.PreviewClick, lblRunWarning.PreviewClick, lblInvTotal.PreviewClick, XrTableCell5.PreviewClick, lblCustomer.PreviewClick, XrTableCell9.PreviewClick, XrTableCell16.PreviewClick, lblUnpaid.PreviewClick, XrTableCell18.PreviewClick

        ' The shared handler serves ten header cells; the sender becomes the new sort cell once
        ' pr_column_sort has used the previous one.
        reports.pr_column_sort(Me, Me.Detail, currentSortCell, sender)
        currentSortCell = sender

    End Sub

    Private Sub cellInvTotal_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellInvTotal.BeforePrint

        ' The cell is only blanked when amounts are off; when they are on, the bound currency text
        ' is left as it is.
        If param_amounts.Value = False Then
            cellInvTotal.Text = ""
        End If

    End Sub

    Private Sub cellUnpaid_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellUnpaid.BeforePrint

        If param_amounts.Value = False Then
            cellUnpaid.Text = ""
        End If


    End Sub

    Private Sub XrLine1_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLine1.BeforePrint

        'Display the icon if the pet has arrived
        Try
            ' A DBNull check-in time converts to "" and counts as not yet arrived, which shows the
            ' line. If the lookup throws, the catch leaves both controls as the previous row set
            ' them.
            Dim sIn_Time As String = GetCurrentColumnValue("bi_checkin_time").ToString

            If sIn_Time = "" Then
                XrPictureBox1.Visible = False
                XrLine1.Visible = True
            Else
                XrPictureBox1.Visible = True
                XrLine1.Visible = False
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub cellLeaving_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellLeaving.BeforePrint

        'Add the est checkout time as well
        Try
            ' The date is converted back from its string form. If that fails, for example on an
            ' empty checkout date, the catch leaves the bound short-date text in the cell.
            Dim bi_checkout_date As Date = GetCurrentColumnValue("bi_checkout_date").ToString
            Dim bi_est_checkout_time As String = GetCurrentColumnValue("bi_est_checkout_time").ToString

            ' Shows the short checkout date followed by the estimated time string exactly as
            ' stored.
            cellLeaving.Text = String.Format("{0:d} {1}", bi_checkout_date, bi_est_checkout_time)

        Catch ex As Exception

        End Try

    End Sub
End Class
End Namespace
