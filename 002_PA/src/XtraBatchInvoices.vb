' Serves as a parameter front end for printing invoices in a batch. Before the parameter panel
' opens, it swaps in custom editors for the date basis and the cancelled option, and restores
' their last values from an ini section named after the report. On submit it collects the entered
' values and builds an SQL filter from status plus either an invoice-number range or a date range.
' After the user confirms, it previews the invoice report and saves both options back to the same
' section.
Imports DevExpress.XtraEditors

Namespace PA
Public Class XtraBatchInvoices
    Public Sub New()
        InitializeComponent()
        Me.Name = "XtraBatchInvoices"
        ' The date range defaults to today each time the report is constructed.
        param_from.Value = Today
        param_to.Value = Today
    End Sub

    Private Sub XtraBatchInvoices_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        For Each info As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation
            If info.Parameter.Name = "param_using" Then
                Dim param_using_edit As New ComboBoxEdit
                param_using_edit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                param_using_edit.Properties.Items.Add("Booking Start Date")
                param_using_edit.Properties.Items.Add("Booking End Date")
                param_using_edit.Properties.Items.Add("Invoice Date")
                info.Editor = param_using_edit
                Dim val As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_using")
                ' A stored value matching the first or third item is restored. Anything else,
                ' including an empty or missing entry, falls to the else branch and selects
                ' "Booking End Date".
                If val = param_using_edit.Properties.Items(0) Then
                    info.Parameter.Value = param_using_edit.Properties.Items(0)
                ElseIf val = param_using_edit.Properties.Items(2) Then
                    info.Parameter.Value = param_using_edit.Properties.Items(2)
                Else
                    info.Parameter.Value = param_using_edit.Properties.Items(1)
                End If
            ElseIf info.Parameter.Name = "param_cancelled" Then
                Dim param_cancelled_edit As New CheckEdit
                param_cancelled_edit.Text = "cancelled / no-shows"
                info.Editor = param_cancelled_edit
                ' True only when the stored text is exactly "Y", which is what the submit handler
                ' writes.
                info.Parameter.Value = (inifile.fn_ini_read("Reports_" & Me.Name, "param_cancelled") = "Y")
            End If
        Next
    End Sub

    Private Sub XtraBatchInvoices_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit
        ' These locals hide the report's parameter fields of the same names, so only
        ' Me.param_using and param_cancelled below read the fields themselves.
        Dim param_from As Date
        Dim param_to As Date
        Dim param_from_no As Integer
        Dim param_to_no As Integer
        Dim param_using As String = ""

        For Each info As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation
            Select Case info.Parameter.Name
                Case "param_using"
                    param_using = info.Parameter.Value
                Case "param_from"
                    param_from = info.Parameter.Value
                Case "param_to"
                    param_to = info.Parameter.Value
                Case "param_from_no"
                    param_from_no = info.Parameter.Value
                Case "param_to_no"
                    param_to_no = info.Parameter.Value
            End Select
        Next

        ''''''''select parameters
        If param_using = "Booking Start Date" Then param_using = "bk_start_date"
        ' Display text is mapped to a column name. An unmatched value stays as it is and goes
        ' straight into the SQL.
        If param_using = "Booking End Date" Then param_using = "bk_end_date"
        If param_using = "Invoice Date" Then param_using = "bk_inv_date"

        Dim where_status As String
        ' Including cancelled bookings adds statuses 'C' and 'N' to the base list.
        If param_cancelled.Value Then
            where_status = " ('A', '', 'V', 'O', 'C', 'N') "
        Else
            where_status = " ('A', '', 'V', 'O') "
        End If
        Dim where As String = " and bk_status in " & where_status

        ' The number range wins only when both ends are positive. For example, from 100 and to 0
        ' falls back to the date range.
        If param_from_no > 0 And param_to_no > 0 Then
            where = where & " and bk_inv_no between " & param_from_no & " and " & param_to_no & " "
            ' Cancel exits before the report runs and before anything is saved, so the ini keeps
            ' its previous values.
            If MsgBox("Using invoice numbers between " & param_from_no & " and " & param_to_no, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
        Else
            where = where & " and " & param_using & " between " & common.fn_SQLdate(param_from) & " and " & common.fn_SQLdate(param_to) & " "
            If MsgBox("Using dates between " & param_from & " and " & param_to, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
        End If

        ' The filter starts with " and ", so it is a fragment to follow other conditions rather
        ' than a full clause.
        reports.pr_runreport_invoice_all(where, "Preview")

        ''''''''save parameters
        inifile.pr_ini_write("Reports_" & Me.Name, "param_using", Me.param_using.Value)
        inifile.pr_ini_write("Reports_" & Me.Name, "param_cancelled", IIf(param_cancelled.Value, "Y", ""))
    End Sub
End Class
End Namespace
