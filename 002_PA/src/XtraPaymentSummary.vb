' Builds a payment summary report whose rows are grouped by payment type or reference, optionally
' split by booking type, with group, subtotal and report totals. When the parameters are
' submitted, the handler reads them, switches gross or net amount cells, reloads the data through
' fn_select_da with a column name chosen from param_using, and writes the choices back to the ini
' file under "Reports_" plus the report name. Before the prompt is shown, those stored values are
' read back into custom editors. BeforePrint then rebuilds the grouping from the same parameters,
' so the submit handler must run before printing.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI

Namespace PA
Public Class XtraPaymentSummary

    ''' <summary>
    ''' Starts False and is set True in the first BeforePrint, so the first parameter submit skips
    ''' pr_set_report_defaults and every later submit calls it.
    ''' </summary>
    Dim bLoaded As Boolean = False
    Public Sub New()

        Call InitializeComponent()

        Me.Name = "XtraPaymentSummary"
        ' Fills in today's date only when a date parameter still holds the "00:00" value; any
        ' other value is kept.
        If param_start_date.Value = "00:00" Then param_start_date.Value = Today
        If param_end_date.Value = "00:00" Then param_end_date.Value = Today

        cellBkType1.DataBindings.Add("Text", Me.DataSource, "bk_type")
        cellBkType2.DataBindings.Add("Text", Me.DataSource, "bk_type")

        grpPayType.DataBindings.Add("Text", Me.DataSource, "pay_type")
        ' Bound to pay_type only so that its Count summary below has a field to count, giving the
        ' number of rows in each group.
        grpCount.DataBindings.Add("Text", Me.DataSource, "pay_type")
        grpSurcharge.DataBindings.Add("Text", Me.DataSource, "pay_surcharge", "{0:c}")
        grpAmount.DataBindings.Add("Text", Me.DataSource, "pay_amount", "{0:c}")
        grpNetAmount.DataBindings.Add("Text", Me.DataSource, "pay_net_amount", "{0:c}")
        grpTotal.DataBindings.Add("Text", Me.DataSource, "pay_total", "{0:c}")

        cellSubTotal.DataBindings.Add("Text", Me.DataSource, "pay_total", "{0:c}")
        cellSubAmount.DataBindings.Add("Text", Me.DataSource, "pay_amount", "{0:c}")
        cellSubNetAmount.DataBindings.Add("Text", Me.DataSource, "pay_net_amount", "{0:c}")
        cellSubSurcharge.DataBindings.Add("Text", Me.DataSource, "pay_surcharge", "{0:c}")

        cellTotalTotal.DataBindings.Add("Text", Me.DataSource, "pay_total", "{0:c}")
        cellTotalAmount.DataBindings.Add("Text", Me.DataSource, "pay_amount", "{0:c}")
        cellTotalNetAmount.DataBindings.Add("Text", Me.DataSource, "pay_net_amount", "{0:c}")
        cellTotalSurcharge.DataBindings.Add("Text", Me.DataSource, "pay_surcharge", "{0:c}")

        ' Holds prorata summed over the whole report. It stays hidden unless gPrefs(1) is "Y",
        ' which also reveals the param_display prompt.
        cellVAT.DataBindings.Add("Text", Me.DataSource, "prorata", "{0:c}")

        ' Group cells and subtotal cells reset per group, and total cells run over the report. The
        ' net amount cells get no summary settings here.
        grpCount.Summary.Func = SummaryFunc.Count
        grpCount.Summary.Running = SummaryRunning.Group
        grpSurcharge.Summary.Func = SummaryFunc.Sum
        grpSurcharge.Summary.Running = SummaryRunning.Group
        grpAmount.Summary.Func = SummaryFunc.Sum
        grpAmount.Summary.Running = SummaryRunning.Group
        grpTotal.Summary.Func = SummaryFunc.Sum
        grpTotal.Summary.Running = SummaryRunning.Group

        cellSubTotal.Summary.Func = SummaryFunc.Sum
        cellSubTotal.Summary.Running = SummaryRunning.Group
        cellSubAmount.Summary.Func = SummaryFunc.Sum
        cellSubAmount.Summary.Running = SummaryRunning.Group
        cellSubSurcharge.Summary.Func = SummaryFunc.Sum
        cellSubSurcharge.Summary.Running = SummaryRunning.Group

        cellTotalTotal.Summary.Func = SummaryFunc.Sum
        cellTotalTotal.Summary.Running = SummaryRunning.Report
        cellTotalAmount.Summary.Func = SummaryFunc.Sum
        cellTotalAmount.Summary.Running = SummaryRunning.Report
        cellTotalSurcharge.Summary.Func = SummaryFunc.Sum
        cellTotalSurcharge.Summary.Running = SummaryRunning.Report

        cellVAT.Summary.Func = SummaryFunc.Sum
        cellVAT.Summary.Running = SummaryRunning.Report
        cellVAT.TextFormatString = gPrefs(4) & " est. {0:c}"
        If gPrefs(1) = "Y" Then
            cellVAT.Visible = True
            param_display.Visible = True
        End If

        ' Default grouping field. BeforePrint replaces this list on every print.
        GroupHeader1.GroupFields(0).FieldName = "bk_type"

        ' Margin changes in the printing system are routed to pr_margin_change.
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf pr_margin_change

    End Sub

    Private Sub XtraPaymentSummary_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        ' Runs after each print with the application name, this report's name and the report
        ' itself.
        pr_get_report_defaults("PetAdmin", Me.Name, Me)
    End Sub

    Private Sub XtraPaymentSummary_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        ' Both dates are shown in short date format, for example "Payment Summary 01/03/2024 -
        ' 31/03/2024".
        lblTitle.Text = String.Format("Payment Summary {0:d} - {1:d}", param_start_date.Value, param_end_date.Value)

        bLoaded = True

        ' Clears the binding before adding the one for the chosen field, so the cell never holds
        ' two Text bindings.
        grpPayType.DataBindings.Clear()
        If param_groupby.Value = "Payment Type" Then
            hdrPayType.Text = "Payment Type"
            grpPayType.DataBindings.Add("Text", Me.DataSource, "pay_type")
        Else
            hdrPayType.Text = "Reference"
            grpPayType.DataBindings.Add("Text", Me.DataSource, "pay_ref")
        End If

        ' Without subtotals the second group band is hidden and GroupHeader1 groups on the chosen
        ' field alone.
        If param_subtotal.Value = False Then
            GroupHeader2.Visible = False
            GroupFooter2.Visible = False
            GroupHeader2.GroupFields.Clear()
            GroupHeader1.GroupFields.Clear()
            If param_groupby.Value = "Payment Type" Then
                GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("pay_type"))
            Else
                GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("pay_ref"))
            End If
        Else
            ' With subtotals GroupHeader2 groups on bk_type and GroupHeader1 on bk_type then the
            ' chosen field. For "Reference" that gives one band per booking type, with one row per
            ' pay_ref inside it.
            GroupHeader2.Visible = True
            GroupFooter2.Visible = True
            GroupHeader2.GroupFields.Clear()
            GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("bk_type"))
            GroupHeader1.GroupFields.Clear()
            If param_groupby.Value = "Payment Type" Then
                GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("bk_type"))
                GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("pay_type"))
            Else
                GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("bk_type"))
                GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("pay_ref"))
            End If

        End If

    End Sub

    ''' <summary>
    ''' Swaps in editors for the four custom parameters and preselects each one's last saved value.
    ''' An unknown or blank stored value falls back to the first item.
    ''' </summary>
    Private Sub XtraPaymentSummary_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow

        For Each pi As ParameterInfo In e.ParametersInformation

            If pi.Parameter.Name = "param_groupby" Then

                Dim editor As ComboBoxEdit = New ComboBoxEdit()
                ' Disabling the text editor limits input to the listed items, so the string
                ' comparisons in the other handlers only ever see these values.
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                editor.Properties.Items.Add("Payment Type")
                editor.Properties.Items.Add("Reference")

                pi.Editor = editor

                ' Restores the stored choice. For example, a stored "Reference" matches Items(1),
                ' while an empty entry selects "Payment Type".
                Select Case inifile.fn_ini_read("Reports_" & Me.Name, "param_groupby")
                    Case editor.Properties.Items(1)
                        pi.Parameter.Value = editor.Properties.Items(1)
                    Case Else
                        pi.Parameter.Value = editor.Properties.Items(0)
                End Select

            ElseIf pi.Parameter.Name = "param_subtotal" Then

                Dim editor As DevExpress.XtraEditors.CheckEdit = New DevExpress.XtraEditors.CheckEdit()
                editor.Text = "booking type"
                pi.Editor = editor

                ' True only when the stored text is exactly "Y", matching what the submit handler
                ' writes.
                pi.Parameter.Value = (inifile.fn_ini_read("Reports_" & Me.Name, "param_subtotal") = "Y")

            ElseIf pi.Parameter.Name = "param_using" Then

                Dim editor As ComboBoxEdit = New ComboBoxEdit()
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                editor.Properties.Items.Add("Payment Date")
                editor.Properties.Items.Add("Booking Start Date")
                editor.Properties.Items.Add("Booking End Date")
                editor.Properties.Items.Add("Invoice Date")

                pi.Editor = editor

                ' Each of the last three items is matched explicitly. Anything else, including a
                ' blank entry, selects "Payment Date".
                Select Case inifile.fn_ini_read("Reports_" & Me.Name, "param_using")
                    Case editor.Properties.Items(1)
                        pi.Parameter.Value = editor.Properties.Items(1)
                    Case editor.Properties.Items(2)
                        pi.Parameter.Value = editor.Properties.Items(2)
                    Case editor.Properties.Items(3)
                        pi.Parameter.Value = editor.Properties.Items(3)
                    Case Else
                        pi.Parameter.Value = editor.Properties.Items(0)
                End Select

            ElseIf pi.Parameter.Name = "param_display" Then

                Dim editor As ComboBoxEdit = New ComboBoxEdit()
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                editor.Properties.Items.Add("Gross Amounts")
                editor.Properties.Items.Add("Net Amounts")

                pi.Editor = editor

                Select Case inifile.fn_ini_read("Reports_" & Me.Name, "param_display")
                    Case editor.Properties.Items(1)
                        pi.Parameter.Value = editor.Properties.Items(1)
                    Case Else
                        pi.Parameter.Value = editor.Properties.Items(0)
                End Select
            End If
        Next

    End Sub


    ''' <summary>
    ''' Runs when the user submits the parameter prompt. It reloads the data and persists the
    ''' selected options.
    ''' </summary>
    Private Sub XtraPaymentSummary_ParametersRequestSubmit(sender As Object, e As ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        If bLoaded Then
            pr_set_report_defaults("PetAdmin", Me.Name, Me)
        End If

        Dim sSort As String = ""

        ' Maps the chosen date basis to a column name that is passed to fn_sql_payment_summary.
        ' Any other value uses pay_date.
        Select Case param_using.Value
            Case "Booking Start Date"
                sSort = "bk_start_date"
            Case "Booking End Date"
                sSort = "bk_end_date"
            Case "Invoice Date"
                sSort = "bk_inv_date"
            Case Else
                sSort = "pay_date"
        End Select

        ' Shows either the gross amount cells or the net amount cells at group, subtotal and total
        ' level. Exactly one of each pair is visible.
        If param_display.Value = "Net Amounts" Then

            grpAmount.Visible = False
            grpNetAmount.Visible = True

            cellSubAmount.Visible = False
            cellSubNetAmount.Visible = True

            cellTotalAmount.Visible = False
            cellTotalNetAmount.Visible = True


        Else

            grpAmount.Visible = True
            grpNetAmount.Visible = False

            cellSubAmount.Visible = True
            cellSubNetAmount.Visible = False

            cellTotalAmount.Visible = True
            cellTotalNetAmount.Visible = False

        End If

        ' The source is cleared before the freshly queried one is assigned. DataMember is then set
        ' to its own value against the new source.
        Me.DataSource = Nothing
        Me.DataSource = fn_select_da(fn_sql_payment_summary(param_start_date.Value, param_end_date.Value, sSort))
        Me.DataMember = Me.DataMember

        ' Sends the Parameters command to the printing system with the argument False once the new
        ' data is in place.
        Call PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})

        inifile.pr_ini_write("Reports_" & Me.Name, "param_display", param_display.Value)
        inifile.pr_ini_write("Reports_" & Me.Name, "param_groupby", param_groupby.Value)
        ' IIf stores "Y" for True and an empty string otherwise, the only form the prompt handler
        ' reads back as checked.
        inifile.pr_ini_write("Reports_" & Me.Name, "param_subtotal", IIf(param_subtotal.Value, "Y", ""))
        inifile.pr_ini_write("Reports_" & Me.Name, "param_using", param_using.Value)

    End Sub

    ''' <summary>
    ''' Replaces the raw bk_type with the text returned by fn_bktype. An empty result is shown as
    ''' "Adhocs".
    ''' </summary>
    Private Sub lblBkType1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellBkType1.BeforePrint
        Dim sBkType As String = fn_bktype(sender.text, "")
        If sBkType = "" Then
            sender.text = "Adhocs"
        Else
            sender.text = sBkType
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as the group header cell, with "Total for " added in front for the footer.
    ''' </summary>
    Private Sub lblBkType2_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellBkType2.BeforePrint
        Dim sBkType As String = fn_bktype(sender.text, "")

        If sBkType = "" Then
            sender.text = "Total for Adhocs"
        Else
            sender.text = "Total for " & sBkType
        End If
    End Sub


    ''' <summary>
    ''' Only in Net Amounts mode, this overwrites the cell text with a value worked out from the
    ''' current row's pay_amount less its prorata.
    ''' </summary>
    Private Sub cellSubAmount_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellSubAmount.BeforePrint
        If param_display.Value = "Net Amounts" Then
            cellSubAmount.Text = Format("{0:c}", Me.GetCurrentColumnValue("pay_amount") - Me.GetCurrentColumnValue("prorata"))
        End If
    End Sub

End Class
End Namespace
