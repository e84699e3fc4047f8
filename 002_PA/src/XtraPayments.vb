' Builds a payments report over a date range, grouped by booking type with optional inner groups
' by payment type or reference, and group, subtotal and report sums. The constructor binds cells
' to data columns and sets up the sums. Before the parameter prompt appears, editors are built for
' the report's parameters and the last saved choices are restored from the ini file. On submit the
' data is reloaded for the chosen date column, gross or net amount cells are picked and the
' choices are saved. At print time the grouping is rebuilt; bLoaded and currentSortCell carry
' state across prints and header clicks.
Namespace PA
Partial Public Class XtraPayments

    ''' <summary>
    ''' Header cell whose sort is active. It is set by fn_before_print_sort on the first print, then
    ''' replaced after each header click so pr_column_sort always receives the previously sorted
    ''' cell.
    ''' </summary>
    Dim currentSortCell As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Stays False until the first BeforePrint. It makes the sort set up only once, so later prints
    ''' keep the user's column sort. It also means the submit handler saves report defaults only
    ''' once the report has printed.
    ''' </summary>
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        Me.Name = "XtraPayments"

        ' Both dates default to today, so the first prompt offers a single-day range.
        param_start_date.Value = Today()
        param_end_date.Value = Today()

        ' Each binding names a column of the result set loaded on submit. The same column is often
        ' bound to detail, group, subtotal and total cells; the Summary settings below decide
        ' which of those cells sum it.
        cellBkType1.DataBindings.Add("Text", Me.DataSource, "bk_type")
        cellCustSurname.DataBindings.Add("Text", Me.DataSource, "cust_surname")
        cellBkInvNo.DataBindings.Add("Text", Me.DataSource, "bk_inv_no")
        cellBkInvDate.DataBindings.Add("Text", Me.DataSource, "bk_inv_date", "{0:d}")
        cellPayDate.DataBindings.Add("Text", Me.DataSource, "pay_date", "{0:d}")
        cellPayType.DataBindings.Add("Text", Me.DataSource, "pay_type")
        cellPayRef.DataBindings.Add("Text", Me.DataSource, "pay_ref")
        cellPayAmount.DataBindings.Add("Text", Me.DataSource, "pay_amount", "{0:c}")
        cellPaySurcharge.DataBindings.Add("Text", Me.DataSource, "pay_surcharge", "{0:c}")
        cellPayTotal.DataBindings.Add("Text", Me.DataSource, "pay_total", "{0:c}")
        cellBkType2.DataBindings.Add("Text", Me.DataSource, "bk_type")
        cellSubTotal.DataBindings.Add("Text", Me.DataSource, "pay_total", "{0:c}")
        cellGroupAmount.DataBindings.Add("Text", Me.DataSource, "pay_amount", "{0:c}")
        cellGroupNetAmount.DataBindings.Add("Text", Me.DataSource, "pay_net_amount", "{0:c}")
        cellGroupSurcharge.DataBindings.Add("Text", Me.DataSource, "pay_surcharge", "{0:c}")
        cellGroupTotal.DataBindings.Add("Text", Me.DataSource, "pay_total", "{0:c}")
        cellSubAmount.DataBindings.Add("Text", Me.DataSource, "pay_amount", "{0:c}")
        cellSubNetAmount.DataBindings.Add("Text", Me.DataSource, "pay_net_amount", "{0:c}")
        cellSubSurcharge.DataBindings.Add("Text", Me.DataSource, "pay_surcharge", "{0:c}")
        cellTotalTotal.DataBindings.Add("Text", Me.DataSource, "pay_total", "{0:c}")
        cellTotalAmount.DataBindings.Add("Text", Me.DataSource, "pay_amount", "{0:c}")
        cellTotalNetAmount.DataBindings.Add("Text", Me.DataSource, "pay_net_amount", "{0:c}")
        cellTotalSurcharge.DataBindings.Add("Text", Me.DataSource, "pay_surcharge", "{0:c}")
        cellVAT.DataBindings.Add("Text", Me.DataSource, "prorata", "{0:c}")

        ' Group running sums restart at every break of the group band the cell sits in, so each
        ' group footer shows only its own rows.
        With cellGroupTotal.Summary
            .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            .Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        End With
        With cellGroupAmount.Summary
            .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            .Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        End With
        With cellGroupSurcharge.Summary
            .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            .Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        End With
        With cellSubTotal.Summary
            .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            .Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        End With
        With cellSubAmount.Summary
            .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            .Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        End With
        With cellSubSurcharge.Summary
            .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            .Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        End With

        ' Report running sums cover every row in the report and give one grand total.
        With cellTotalTotal.Summary
            .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            .Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        End With
        With cellTotalAmount.Summary
            .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            .Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        End With
        With cellTotalSurcharge.Summary
            .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            .Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        End With
        ' The prorata column is summed over the whole report and shown as an estimate.
        With cellVAT.Summary
            .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
            .Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        End With

        ' gPrefs(4) is put in front of the amount. For a prefix P and a prorata sum of 12.5, the
        ' cell reads "P est. " followed by 12.5 in the current culture's currency format.
        cellVAT.TextFormatString = gPrefs(4) + " est. {0:c}"

        ' The VAT estimate and the display parameter are made visible only when gPrefs(1) is "Y";
        ' nothing here hides them otherwise.
        If gPrefs(1) = "Y" Then
            cellVAT.Visible = True
            param_display.Visible = True
        End If

        ' The outer group is keyed on booking type from the start; BeforePrint may clear or
        ' rebuild it.
        GroupHeader1.GroupFields.Item(0).FieldName = "bk_type"
        ' pr_margin_change is called whenever margins change in the print preview.
        AddHandler PrintingSystem.AfterMarginsChange, AddressOf pr_margin_change

    End Sub

    ''' <summary>
    ''' After printing, the stored defaults for this report name are reloaded and the
    ''' margins-warning command is shown again, which the submit handler turns off.
    ''' </summary>
    Private Sub XtraPayments_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterPrint
        Call pr_get_report_defaults("PetAdmin", Me.Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.ShowMarginsWarning, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraPayments_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        ' Both dates appear in the culture's short date form, giving "Payments <start> - <end>".
        lblTitle.Text = String.Format("Payments {0:d} - {1:d}", param_start_date.Value, param_end_date.Value)

        ' The sort is set up only on the first print so a sort chosen by clicking a header
        ' survives later prints.
        If bLoaded = False Then
            currentSortCell = fn_before_print_sort(Me, Detail)
        End If
        bLoaded = True

        ' Old bindings are cleared first so repeated prints never stack a second binding on the
        ' group caption. With "<Nothing>" the caption stays unbound and the visibility of the
        ' inner group is settled below.
        txtGroup.DataBindings.Clear()
        If param_groupby.Value = "Payment Type" Then
            txtGroup.DataBindings.Add("Text", Me.DataSource, "pay_type")
            GroupHeader2.Visible = True
            GroupFooter2.Visible = True
        ElseIf param_groupby.Value = "Reference" Then
            txtGroup.DataBindings.Add("Text", Me.DataSource, "pay_ref")
            GroupHeader2.Visible = True
            GroupFooter2.Visible = True
        End If

        ' Without subtotals, the booking-type group is hidden and its fields are removed so rows
        ' are not split by type, and the inner group keys only on the chosen field.
        If param_subtotal.Value = False Then
            GroupHeader1.Visible = False
            GroupFooter1.Visible = False
            GroupHeader1.GroupFields.Clear()
            GroupHeader2.GroupFields.Clear()
            If param_groupby.Value = "Payment Type" Then
                GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("pay_type"))
            ElseIf param_groupby.Value = "Reference" Then
                GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("pay_ref"))
            Else
                GroupHeader2.Visible = False
                GroupFooter2.Visible = False
            End If
        Else
            GroupHeader1.Visible = True
            GroupFooter1.Visible = True
            ' With subtotals, bk_type leads the inner group's fields as well, so inner groups
            ' break at every booking-type boundary. For rows (A,Card),(A,Card),(B,Card) grouped by
            ' payment type, this gives a Card group of two under A and a Card group of one under
            ' B, instead of one Card group spanning both types.
            GroupHeader1.GroupFields.Clear()
            GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("bk_type"))
            GroupHeader2.GroupFields.Clear()
            If param_groupby.Value = "Payment Type" Then
                GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("bk_type"))
                GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("pay_type"))
            ElseIf param_groupby.Value = "Reference" Then
                GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("bk_type"))
                GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("pay_ref"))
            Else
                GroupHeader2.Visible = False
                GroupFooter2.Visible = False
            End If
        End If


    End Sub

    ''' <summary>
    ''' Each known parameter gets a read-only editor, and its value is preset from the ini section
    ''' "Reports_" plus the report name. A stored value that is missing or matches no item falls
    ''' back to the first item.
    ''' </summary>
    Private Sub XtraPayments_ParametersRequestBeforeShow(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        Dim info As DevExpress.XtraReports.Parameters.ParameterInfo
        Dim sValue, sUsing, sOrderBy, sDisplay As String
        For Each info In e.ParametersInformation
            If info.Parameter.Name = "param_groupby" Then
                Dim combo As DevExpress.XtraEditors.ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
                combo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                combo.Properties.Items.Add("<Nothing>")
                combo.Properties.Items.Add("Payment Type")
                combo.Properties.Items.Add("Reference")
                info.Editor = combo
                sOrderBy = fn_ini_read("Reports_" + Me.Name, "param_groupby")
                ' The stored text is matched against the list items themselves, so renaming an
                ' item drops older saved values to the first item.
                If sOrderBy = combo.Properties.Items.Item(2) Then ' third list item
                    info.Parameter.Value = combo.Properties.Items.Item(2)
                ElseIf sOrderBy = combo.Properties.Items.Item(1) Then ' second list item
                    info.Parameter.Value = combo.Properties.Items.Item(1)
                Else                                            ' first list item
                    info.Parameter.Value = combo.Properties.Items.Item(0)
                End If
            ElseIf info.Parameter.Name = "param_subtotal" Then
                Dim check As DevExpress.XtraEditors.CheckEdit = New DevExpress.XtraEditors.CheckEdit()
                check.Text = "booking type"
                info.Editor = check
                sValue = fn_ini_read("Reports_" + Me.Name, "param_subtotal")
                ' Only a stored "Y" ticks the box; an empty or missing value leaves it unticked.
                info.Parameter.Value = (sValue = "Y")
            ElseIf info.Parameter.Name = "param_using" Then
                Dim combo As DevExpress.XtraEditors.ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
                combo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                combo.Properties.Items.Add("Payment Date")
                combo.Properties.Items.Add("Booking Start Date")
                combo.Properties.Items.Add("Booking End Date")
                combo.Properties.Items.Add("Invoice Date")
                info.Editor = combo
                sUsing = fn_ini_read("Reports_" + Me.Name, "param_using")
                If sUsing = combo.Properties.Items.Item(1) Then ' second list item
                    info.Parameter.Value = combo.Properties.Items.Item(1)
                ElseIf sUsing = combo.Properties.Items.Item(2) Then ' third list item
                    info.Parameter.Value = combo.Properties.Items.Item(2)
                ElseIf sUsing = combo.Properties.Items.Item(3) Then ' fourth list item
                    info.Parameter.Value = combo.Properties.Items.Item(3)
                Else                                            ' first list item
                    info.Parameter.Value = combo.Properties.Items.Item(0)
                End If
            ElseIf info.Parameter.Name = "param_display" Then
                Dim combo As DevExpress.XtraEditors.ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
                combo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                combo.Properties.Items.Add("Gross Amounts")
                combo.Properties.Items.Add("Net Amounts")
                info.Editor = combo
                sDisplay = fn_ini_read("Reports_" + Me.Name, "param_display")
                If sDisplay = combo.Properties.Items.Item(1) Then ' second list item
                    info.Parameter.Value = combo.Properties.Items.Item(1)
                Else                                            ' first list item
                    info.Parameter.Value = combo.Properties.Items.Item(0)
                End If
            End If
        Next info

    End Sub

    ''' <summary>
    ''' Runs when the user submits the parameters, before the report is built from the new data.
    ''' </summary>
    Private Sub XtraPayments_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        ' Report defaults are saved only after a first print has set bLoaded.
        If bLoaded Then
            Call pr_set_report_defaults("PetAdmin", Me.Name, Me)
        End If

        Dim sUsing As String = ""
        ' The chosen date option is mapped to the column that fn_sql_payment_details filters the
        ' date range on. Any other value, "Payment Date" included, uses pay_date.
        Select Case param_using.Value
            Case "Booking Start Date"
                sUsing = "bk_start_date"
            Case "Booking End Date"
                sUsing = "bk_end_date"
            Case "Invoice Date"
                sUsing = "bk_inv_date"
            Case Else
                sUsing = "pay_date"
        End Select

        ' Exactly one cell of each gross/net pair is left visible at the group, subtotal and total
        ' levels.
        If param_display.Value = "Net Amounts" Then
            cellGroupAmount.Visible = False
            cellGroupNetAmount.Visible = True
            cellSubAmount.Visible = False
            cellSubNetAmount.Visible = True
            cellTotalAmount.Visible = False
            cellTotalNetAmount.Visible = True
        Else
            cellGroupAmount.Visible = True
            cellGroupNetAmount.Visible = False
            cellSubAmount.Visible = True
            cellSubNetAmount.Visible = False
            cellTotalAmount.Visible = True
            cellTotalNetAmount.Visible = False
        End If

        ' The source is cleared before the new query result is assigned, and DataMember selects
        ' the "DataTable" table inside that result.
        Me.DataSource = Nothing
        Me.DataSource = fn_select_da(fn_sql_payment_details(CDate(param_start_date.Value), CDate(param_end_date.Value), sUsing))
        Me.DataMember = "DataTable"

        ' Runs the margins-warning command with False before the preview is shown.
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ShowMarginsWarning, New Object() {False})

        ' Save params entered for repeat ...
        Call pr_ini_write("Reports_" + Me.Name, "param_display", CType(param_display.Value, String))
        ' The values are written in the same form the prompt handler reads back: subtotal as "Y"
        ' or an empty string, the others as the selected item text.
        Call pr_ini_write("Reports_" + Me.Name, "param_groupby", CType(param_groupby.Value, String))
        Call pr_ini_write("Reports_" + Me.Name, "param_subtotal", CType(IIf(param_subtotal.Value, "Y", ""), String))
        Call pr_ini_write("Reports_" + Me.Name, "param_using", CType(param_using.Value, String))

    End Sub

    ''' <summary>
    ''' Replaces the bound booking-type value with the text from fn_bktype; an empty result is shown
    ''' as "Adhocs".
    ''' </summary>
    Private Sub lblBkType1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellBkType1.BeforePrint
        Dim sBkType As String

        sBkType = fn_bktype(sender.text, "")

        If sBkType = "" Then
            sender.text = "Adhocs"
        Else
            sender.text = sBkType
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as the detail cell, but worded as a footer caption, e.g. "Total for Adhocs" when
    ''' fn_bktype returns an empty string.
    ''' </summary>
    Private Sub lblBkType2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellBkType2.BeforePrint
        Dim sBkType As String

        sBkType = fn_bktype(sender.text, "")

        If sBkType = "" Then
            sender.text = "Total for Adhocs"
        Else
            sender.text = "Total for " + sBkType
        End If
    End Sub

    ''' <summary>
    ''' Turns the bound group value into a caption, e.g. "Card" becomes "Sub total for Card"; an
    ''' empty value gives just "Sub total".
    ''' </summary>
    Private Sub txtGroup_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles txtGroup.BeforePrint
        If sender.text = "" Then
            sender.text = "Sub total"
        Else
            sender.text = "Sub total for " & sender.text
        End If
    End Sub

    ''' <summary>
    ''' Clicking a header cell passes both the previously sorted cell and the clicked cell to
    ''' pr_column_sort, then remembers the clicked cell for the next click.
    ''' </summary>
    Private Sub XrTableCell1_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles XrTableCell9.PreviewClick, _
        XrTableCell8.PreviewClick, XrTableCell7.PreviewClick, XrTableCell6.PreviewClick, XrTableCell5.PreviewClick, XrTableCell4.PreviewClick, XrTableCell3.PreviewClick, _
        XrTableCell2.PreviewClick, XrTableCell1.PreviewClick
        pr_column_sort(Me, Detail, currentSortCell, sender)
        currentSortCell = sender
    End Sub

    ''' <summary>
    ''' In net mode, each detail amount is shown as pay_amount minus prorata, so 120 with a prorata
    ''' of 20 prints as 100 in currency format. In gross mode the bound pay_amount text is left as
    ''' it is.
    ''' </summary>
    Private Sub cellPayAmount_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellPayAmount.BeforePrint
        If param_display.Value = "Net Amounts" Then
            sender.Text = String.Format("{0:c}", GetCurrentColumnValue("pay_amount") - GetCurrentColumnValue("prorata"))
        End If
    End Sub
End Class
End Namespace
