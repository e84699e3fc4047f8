' Builds a sales totals report as a pivot grid, with the user choosing which date field drives the
' totals, the starting month and whether tax is included. Before the prompt shows, each parameter
' gets a drop-down whose starting value comes from the ini file. On submit, the choices become a
' column name, a month number and a tax flag, which go to reports.fn_report_sales_totals for the
' SQL. The result is bound to the pivot grid, and the choices are written back to the ini file.
' iMonth is set on submit and read again while the grid relabels its numeric column headers as
' month names.
Imports DevExpress.XtraReports.UI
Namespace PA
Public Class XtraSalesTotals

    Dim rep As XtraSalesTotals = Nothing
    ''' <summary>
    ''' False until the first BeforePrint, so a submit before the report has printed skips
    ''' pr_set_report_defaults.
    ''' </summary>
    Dim bLoaded As Boolean = False
    ''' <summary>
    ''' Starts at 1 (January). Each submit that matches a month name overwrites it, and the
    ''' column-header handler reads it.
    ''' </summary>
    Dim iMonth As Integer = 1

    Sub New()
        InitializeComponent()
        Me.Name = "XtraSalesTotals"

        ' If the first preference is not "Y", the tax prompt is hidden. Submit then always treats
        ' tax as included.
        If gPrefs(1) <> "Y" Then param_tax.Visible = False

        ' Set Margin Events
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraSalesTotals_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)
    End Sub

    Private Sub XtraSalesTotals_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        ' The title echoes the date field chosen in the prompt.
        lblTitle.Text = String.Format("Sales Totals (using {0})", param_using.Value)
        bLoaded = True
    End Sub

    Private Sub XtraSalesTotals_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestBeforeShow
        ' Comparison Period
        For Each pi As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation
            If pi.Parameter.Name = "param_using" Then
                Dim editor As New DevExpress.XtraEditors.ComboBoxEdit()
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                editor.Properties.Items.Add("Booking Create Date")
                editor.Properties.Items.Add("Booking Start Date")
                editor.Properties.Items.Add("Booking End Date")
                editor.Properties.Items.Add("Invoice Date")
                editor.Properties.Items.Add("Payment Date")
                pi.Editor = editor

                ' Default
                Dim sValue As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_using")
                ' The saved value is matched against items 0, 2, 3 and 4 only. Anything else,
                ' including an empty or unknown value, falls back to item 1, "Booking Start Date".
                If sValue = editor.Properties.Items.Item(0) Then
                    pi.Parameter.Value = editor.Properties.Items.Item(0)
                ElseIf sValue = editor.Properties.Items.Item(2) Then
                    pi.Parameter.Value = editor.Properties.Items.Item(2)
                ElseIf sValue = editor.Properties.Items.Item(3) Then
                    pi.Parameter.Value = editor.Properties.Items.Item(3)
                ElseIf sValue = editor.Properties.Items.Item(4) Then
                    pi.Parameter.Value = editor.Properties.Items.Item(4)
                Else
                    pi.Parameter.Value = editor.Properties.Items.Item(1)
                End If
            ElseIf pi.Parameter.Name = "param_month" Then
                Dim editor As New DevExpress.XtraEditors.ComboBoxEdit()
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                editor.Properties.Items.Add("Jan")
                editor.Properties.Items.Add("Feb")
                editor.Properties.Items.Add("Mar")
                editor.Properties.Items.Add("Apr")
                editor.Properties.Items.Add("May")
                editor.Properties.Items.Add("Jun")
                editor.Properties.Items.Add("Jul")
                editor.Properties.Items.Add("Aug")
                editor.Properties.Items.Add("Sep")
                editor.Properties.Items.Add("Oct")
                editor.Properties.Items.Add("Nov")
                editor.Properties.Items.Add("Dec")
                pi.Editor = editor
                ' January is set first, so an empty ini value leaves Jan. A non-empty value is
                ' assigned as read, without checking it against the list, and any error on
                ' assignment is swallowed so the earlier value stays.
                pi.Parameter.Value = editor.Properties.Items.Item(0)

                ' Default
                Dim sValue As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_month")
                Try
                    If sValue <> "" Then pi.Parameter.Value = sValue
                Catch ex As Exception
                End Try
            ElseIf pi.Parameter.Name = "param_tax" Then
                Dim editor As New DevExpress.XtraEditors.ComboBoxEdit()
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                editor.Properties.Items.Add("Included")
                editor.Properties.Items.Add("Excluded")
                pi.Editor = editor
                ' "Included" is preset, and a non-empty saved value replaces it the same way as
                ' for the month.
                pi.Parameter.Value = editor.Properties.Items.Item(0)

                ' Default
                Dim sValue As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_tax")
                Try
                    If sValue <> "" Then pi.Parameter.Value = sValue
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    Private Sub XtraSalesTotals_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit

        ' Store user defaults
        If bLoaded = True Then reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)

        ' This is only a notice, and the report still runs with payment figures that include tax.
        If param_using.Value = "Payment Date" And param_tax.Visible And param_tax.Value = "Excluded" Then
            MsgBox("The payment figures are inclusive of sales tax.", MsgBoxStyle.Information)
        End If

        ' If the chosen text matches none of the five labels, the column name passed to the SQL
        ' builder stays empty.
        Dim sUsing As String = ""
        If param_using.Value = "Booking Create Date" Then sUsing = "bk_create_date"
        If param_using.Value = "Booking Start Date" Then sUsing = "bk_start_date"
        If param_using.Value = "Booking End Date" Then sUsing = "bk_end_date"
        If param_using.Value = "Invoice Date" Then sUsing = "bk_inv_date"
        If param_using.Value = "Payment Date" Then sUsing = "pay_date"

        ' An unmatched month leaves iMonth at its previous value rather than resetting it.
        Select Case param_month.Value
            Case "Jan"
                iMonth = 1
            Case "Feb"
                iMonth = 2
            Case "Mar"
                iMonth = 3
            Case "Apr"
                iMonth = 4
            Case "May"
                iMonth = 5
            Case "Jun"
                iMonth = 6
            Case "Jul"
                iMonth = 7
            Case "Aug"
                iMonth = 8
            Case "Sep"
                iMonth = 9
            Case "Oct"
                iMonth = 10
            Case "Nov"
                iMonth = 11
            Case "Dec"
                iMonth = 12
        End Select

        ' The flag is True when tax is "Included" or when the tax prompt is hidden.
        Dim bTax As Boolean = (param_tax.Value = "Included" Or param_tax.Visible = False)
        Dim sSQL As String = reports.fn_report_sales_totals(sUsing, iMonth, bTax)
        ' Only the pivot grid is bound to the query result, and the report's own data source is
        ' cleared.
        XrPivotGrid1.DataSource = common.fn_select_da(sSQL)
        MyBase.DataSource = Nothing
        ' Runs the printing system's Parameters command with False.
        MyBase.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})

        'store user defaults *after* report is created
        inifile.pr_ini_write("Reports_" & Me.Name, "param_using", param_using.Value)
        inifile.pr_ini_write("Reports_" & Me.Name, "param_month", param_month.Value)
        inifile.pr_ini_write("Reports_" & Me.Name, "param_tax", param_tax.Value)
    End Sub

    Private Sub XrPivotGrid1_FieldValueDisplayText(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotFieldDisplayTextEventArgs) Handles XrPivotGrid1.FieldValueDisplayText
        ' Only column headers are relabelled, and row header text is left as it is.
        If e.IsColumn = True Then
            If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
                e.DisplayText = "Total"
            Else
                Try
                    ' The column value is added to the starting month and wrapped past 12. For
                    ' example, with iMonth 4 (Apr), a value of 0 gives 4, "Apr", and a value of 10
                    ' gives 14, then 14 Mod 12 = 2, "Feb". If the text is not numeric, the Catch
                    ' leaves the original header.
                    Dim iNum As Integer = CDbl(e.DisplayText) + iMonth
                    If iNum > 12 Then iNum = iNum Mod 12
                    ' True asks for the abbreviated month name, such as "Feb".
                    e.DisplayText = MonthName(iNum, True)
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub
End Class
End Namespace
