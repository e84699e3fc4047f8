' Prints a report of pets checking out between two dates, with booking number, pet, run code,
' customer, breed, inventory and amounts, grouped on two levels by checkout date and either
' species or run group. When the parameter panel opens, each parameter gets an editor, preset from
' the "Reports_" plus report name ini section. Submitting rebuilds the SQL, reloads the data
' source and writes the choices back to that section. Before each print, the grouping, the page
' breaks and the amount columns follow the current parameter values. Clicking header cells
' re-sorts the detail rows, with currentSortCell tracking the last sort cell.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.XtraReports.Parameters

Namespace PA
Public Class XtraCheckOut

    ''' <summary>
    ''' Header cell last used for sorting. It is set once from fn_before_print_sort and replaced on
    ''' each preview click, so pr_column_sort always gets the previous cell along with the clicked
    ''' one.
    ''' </summary>
    Private currentSortCell As XRTableCell
    ''' <summary>
    ''' Stays False until the first BeforePrint. It limits sort setup to one run and stops the
    ''' submit handler saving report defaults before the report has printed once.
    ''' </summary>
    Private bLoaded As Boolean = False
    ''' <summary>
    ''' Designer texts of the two total labels are kept here. The BeforePrint handlers may overwrite
    ''' the labels with an empty string, and without these copies they could not be restored when
    ''' amounts are switched back on.
    ''' </summary>
    Dim sInvTotalText As String = ""
    Dim sUnpaidText As String = ""

    Public Sub New()

        MyBase.New()

        'This call is required by the Report Designer.
        InitializeComponent()

        'Set name.
        Me.Name = "XtraCheckOut"

        'Defaults
        If check_out_from.Value = "00:00" Then check_out_from.Value = Today()
        ' A date parameter whose value equals "00:00" is replaced with today, so an unset range
        ' defaults to a single day.
        If check_out_to.Value = "00:00" Then check_out_to.Value = Today()

        sInvTotalText = lblInvTotal.Text
        sUnpaidText = lblUnpaid.Text

        'Bind Controls.
        cellBkNo.DataBindings.Add("Text", DataSource, "bk_no")
        cellPetName.DataBindings.Add("Text", DataSource, "pet_name")
        cellRunCode.DataBindings.Add("Text", DataSource, "run_code")
        ' Amount columns use the currency format "{0:c}" and the checkout time uses "{0:HH:mm}".
        ' The bindings are made once here, and the submit handler only swaps DataSource later.
        cellInvTotal.DataBindings.Add("Text", DataSource, "bk_gross_amt", "{0:c}")
        cellOutTime.DataBindings.Add("Text", DataSource, "bi_est_checkout_time", "{0:HH:mm}")

        cellCustomer.DataBindings.Add("Text", DataSource, "cust_name")
        cellBreedDesc.DataBindings.Add("Text", DataSource, "breed_desc")
        cellPetInventory.DataBindings.Add("Text", DataSource, "pet_inventory")
        cellUnpaid.DataBindings.Add("Text", DataSource, "bk_amt_outstanding", "{0:c}")

        ' Margin changes in the print preview are routed to pr_margin_change.
        AddHandler PrintingSystem.AfterMarginsChange, AddressOf pr_margin_change

    End Sub

    ''' <summary>
    ''' After each print, pr_get_report_defaults runs for this report name, and the Parameters
    ''' command is made visible again in the preview.
    ''' </summary>
    Private Sub XtraCheckOut_AfterPrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.AfterPrint
        pr_get_report_defaults("PetAdmin", Me.Name, Me)
        PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    ''' <summary>
    ''' Group fields and page breaks are reset on every print, so a changed parameter takes effect
    ''' after resubmitting. For "Date/Animal", GroupHeader1 groups on spec_desc and GroupHeader2 on
    ''' bi_checkout_date. "Run Group/Date", and any value not matched, falls to the last branch.
    ''' </summary>
    Private Sub XtraCheckOut_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        If bLoaded = False Then
            currentSortCell = fn_before_print_sort(Me, Detail)
        End If
        bLoaded = True

        If param_groupby.Value = "Date/Animal" Then
            GroupHeader1.GroupFields(0).FieldName = "spec_desc"
            GroupHeader2.GroupFields(0).FieldName = "bi_checkout_date"
        ElseIf param_groupby.Value = "Animal/Date" Then
            GroupHeader1.GroupFields(0).FieldName = "bi_checkout_date"
            GroupHeader2.GroupFields(0).FieldName = "spec_desc"
        ElseIf param_groupby.Value = "Date/Run Group" Then
            GroupHeader1.GroupFields(0).FieldName = "run_group"
            GroupHeader2.GroupFields(0).FieldName = "bi_checkout_date"
        Else
            GroupHeader1.GroupFields(0).FieldName = "bi_checkout_date"
            GroupHeader2.GroupFields(0).FieldName = "run_group"
        End If

        ' "None" clears both breaks and "After first group" breaks before GroupHeader2. "After
        ' both groups", or any other value, breaks before GroupHeader1 only.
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

    ''' <summary>
    ''' The grouping choice only decides whether species or run group fills the {2} slot. The
    ''' booking type parameter fills {1}, and the checkout date is shown as day name plus short
    ''' date, giving for example "X Check Out (Mon 01/02/2003) (Dogs)".
    ''' </summary>
    Private Sub lblTitle_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblTitle.BeforePrint

        If param_groupby.Value = "Date/Animal" Then
            lblTitle.Text = String.Format("{1} Check Out ({0:ddd} {0:d}) ({2})", Me.GetCurrentColumnValue("bi_checkout_date"), param_bk_type.Value, Me.GetCurrentColumnValue("spec_desc"))
        ElseIf param_groupby.Value = "Animal/Date" Then
            lblTitle.Text = String.Format("{1} Check Out ({0:ddd} {0:d}) ({2})", Me.GetCurrentColumnValue("bi_checkout_date"), param_bk_type.Value, Me.GetCurrentColumnValue("spec_desc"))
        ElseIf param_groupby.Value = "Date/Run Group" Then
            lblTitle.Text = String.Format("{1} Check Out ({0:ddd} {0:d}) ({2})", Me.GetCurrentColumnValue("bi_checkout_date"), param_bk_type.Value, Me.GetCurrentColumnValue("run_group"))
        Else
            lblTitle.Text = String.Format("{1} Check Out ({0:ddd} {0:d}) ({2})", Me.GetCurrentColumnValue("bi_checkout_date"), param_bk_type.Value, Me.GetCurrentColumnValue("run_group"))
        End If

    End Sub

    ''' <summary>
    ''' Each combo has its text editor disabled, so only listed items can be chosen. A saved ini
    ''' value is compared with the items in turn, and anything unmatched, including an empty read,
    ''' selects item 0. For example, a saved "Surname only" selects item 2.
    ''' </summary>
    Private Sub XtraCheckOut_ParametersRequestBeforeShow(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow

        Dim cbe As ComboBoxEdit
        Dim iTtxt As String

        For Each pi As ParameterInfo In e.ParametersInformation
            If pi.Parameter.Name = "param_bk_type" Then
                'Combo bked_type
                cbe = New ComboBoxEdit
                cbe.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                pr_Xcombo_bk_type(cbe)
                pi.Editor = cbe
                ' When no booking type is set, the first item filled by pr_Xcombo_bk_type is used,
                ' so that combo needs at least one item.
                If param_bk_type.Value = "" Then
                    pi.Parameter.Value = cbe.Properties.Items(0)
                Else
                    pi.Parameter.Value = param_bk_type.Value
                End If
            ElseIf pi.Parameter.Name = "param_format" Then
                cbe = New ComboBoxEdit
                cbe.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                cbe.Properties.Items.Add("Full name with title")
                cbe.Properties.Items.Add("Full name no title")
                cbe.Properties.Items.Add("Surname only")
                pi.Editor = cbe
                iTtxt = fn_ini_read("Reports_" + Me.Name, "param_format")
                If iTtxt = cbe.Properties.Items(1) Then
                    pi.Parameter.Value = cbe.Properties.Items(1)
                ElseIf iTtxt = cbe.Properties.Items(2) Then
                    pi.Parameter.Value = cbe.Properties.Items(2)
                Else
                    pi.Parameter.Value = cbe.Properties.Items(0)
                End If
            ElseIf pi.Parameter.Name = "param_amounts" Then
                'check editor
                pi.Editor = New DevExpress.XtraEditors.CheckEdit()
                CType(pi.Editor, DevExpress.XtraEditors.CheckEdit).Text = "amounts"
                ' Only a stored "Y" ticks the box, and any other value leaves amounts off.
                pi.Parameter.Value = IIf(fn_ini_read("Reports_" + Me.Name, "param_amounts") = "Y", True, False)
            ElseIf pi.Parameter.Name = "param_groupby" Then
                cbe = New ComboBoxEdit
                cbe.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                cbe.Properties.Items.Add("Animal/Date")
                cbe.Properties.Items.Add("Date/Animal")
                cbe.Properties.Items.Add("Run Group/Date")
                cbe.Properties.Items.Add("Date/Run Group")
                pi.Editor = cbe
                iTtxt = fn_ini_read("Reports_" + Me.Name, "param_groupby")
                If iTtxt = cbe.Properties.Items(1) Then
                    pi.Parameter.Value = cbe.Properties.Items(1)
                ElseIf iTtxt = cbe.Properties.Items(2) Then
                    pi.Parameter.Value = cbe.Properties.Items(2)
                ElseIf iTtxt = cbe.Properties.Items(3) Then
                    pi.Parameter.Value = cbe.Properties.Items(3)
                Else
                    pi.Parameter.Value = cbe.Properties.Items(0)
                End If
            ElseIf pi.Parameter.Name = "param_page_breaks" Then
                cbe = New ComboBoxEdit
                cbe.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                cbe.Properties.Items.Add("None")
                cbe.Properties.Items.Add("After first group")
                cbe.Properties.Items.Add("After both groups")
                pi.Editor = cbe
                iTtxt = fn_ini_read("Reports_" + Me.Name, "param_page_breaks")
                If iTtxt = cbe.Properties.Items(1) Then
                    pi.Parameter.Value = cbe.Properties.Items(1)
                ElseIf iTtxt = cbe.Properties.Items(2) Then
                    pi.Parameter.Value = cbe.Properties.Items(2)
                Else
                    pi.Parameter.Value = cbe.Properties.Items(0)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Report defaults are saved only after a first print. The SQL then comes from fn_checkin_sql,
    ''' which is given the booking type, the date range, the date column name and the name format.
    ''' </summary>
    Private Sub XtraCheckOut_ParametersRequestSubmit(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        Dim sFormat As String

        If bLoaded Then
            pr_set_report_defaults("PetAdmin", Me.Name, Me)
        End If

        sFormat = fn_checkin_sql(
            param_bk_type.Value,
            check_out_from.Value, check_out_to.Value,
            "bi_checkout_date",
            param_format.Value
            )

        ' The data source is cleared before the new adapter is assigned, and DataMember is then
        ' reassigned, so the report rebinds to the new query result.
        DataSource = Nothing
        DataSource = fn_select_da(sFormat)
        Me.DataMember = Me.DataMember 'MUST STAY - refreshed the data adapter binding
        PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})

        pr_ini_write("Reports_" + Me.Name, "param_format", param_format.Value)
        pr_ini_write("Reports_" + Me.Name, "param_amounts", IIf(param_amounts.Value = True, "Y", ""))
        pr_ini_write("Reports_" + Me.Name, "param_groupby", param_groupby.Value)
        pr_ini_write("Reports_" + Me.Name, "param_page_breaks", param_page_breaks.Value)

    End Sub

    ''' <summary>
    ''' The header label shows its saved designer text when amounts are on and is blanked otherwise.
    ''' The handler for the unpaid label below works the same way.
    ''' </summary>
    Private Sub lblInvTotal_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles lblInvTotal.BeforePrint
        If param_amounts.Value = True Then
            lblInvTotal.Text = sInvTotalText
        Else
            lblInvTotal.Text = ""
        End If
    End Sub

    Private Sub lblUnpaid_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles lblUnpaid.BeforePrint
        If param_amounts.Value = True Then
            lblUnpaid.Text = sUnpaidText
        Else
            lblUnpaid.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' One handler serves every sortable header cell. pr_column_sort gets the previous sort cell
    ''' and the clicked cell, and the clicked cell then becomes current for the next click.
    ''' </summary>
    Private Sub XrTableCell1_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles lblInvTotal.PreviewClick, lblUnpaid.PreviewClick, XrTableCell11.PreviewClick, XrTableCell16.PreviewClick, lblRunWarning.PreviewClick, XrTableCell18.PreviewClick, XrTableCell19.PreviewClick, XrTableCell20.PreviewClick, XrTableCell21.PreviewClick
        pr_column_sort(Me, Detail, currentSortCell, sender)
        currentSortCell = sender
    End Sub

    Private Sub cellInvTotal_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles cellInvTotal.BeforePrint
        ' The binding has already filled the cell with the row's amount, so clearing it here hides
        ' the value for each detail row when amounts are off.
        If param_amounts.Value = False Then cellInvTotal.Text = ""
    End Sub

    Private Sub cellUnpaid_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles cellUnpaid.BeforePrint
        If param_amounts.Value = False Then cellUnpaid.Text = ""
    End Sub

    ''' <summary>
    ''' Per row, an empty bi_checkout_time shows the line and hides the picture, and any other value
    ''' does the reverse. If the column value is missing, ToString throws, the exception is
    ''' swallowed, and visibility stays as it was for the previous row.
    ''' </summary>
    Private Sub XrLine1_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles XrLine1.BeforePrint
        Try
            Dim sOutTime As String = Me.GetCurrentColumnValue("bi_checkout_time").ToString

            If sOutTime = "" Then
                XrPictureBox1.Visible = False
                XrLine1.Visible = True
            Else
                XrPictureBox1.Visible = True
                XrLine1.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
