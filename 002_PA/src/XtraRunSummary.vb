Namespace PA
''' <summary>
''' Pets per run and day for one animal (reports.fn_run_summary_sql) in a pivot grid. The report itself
''' has no rows: the grid holds the data. From the report list the animal and dates are asked for.
''' </summary>
Public Class XtraRunSummary
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraRunSummary"
        param_start_date.Value = Today
        param_end_date.Value = DateAdd(DateInterval.Month, 1, Today)
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraRunSummary_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraRunSummary_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        Dim sSpecies As String = ""
        If TypeOf Tag Is common.comboPair Then sSpecies = CType(Tag, common.comboPair).Description & " "
        lblTitle.Text = String.Format("Run View Summary {0}({1:d} - {2:d})", sSpecies, param_start_date.Value, param_end_date.Value)
        bLoaded = True
    End Sub

    Private Sub XtraRunSummary_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestBeforeShow
        For Each pi As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation
            If pi.Parameter.Name = "param_species" Then
                Dim editor As New DevExpress.XtraEditors.ComboBoxEdit()
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                Dim rdr As OleDb.OleDbDataReader = common.fn_select("select spec_no, spec_desc from tblspecies order by spec_desc")
                Do While rdr.Read
                    editor.Properties.Items.Add(New common.comboPair(rdr("spec_no"), rdr("spec_desc")))
                Loop
                rdr.Close()
                pi.Editor = editor
                If editor.Properties.Items.Count > 0 Then pi.Parameter.Value = editor.Properties.Items(0)
            End If
        Next
    End Sub

    Private Sub XtraRunSummary_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit
        If bLoaded = True Then reports.pr_set_report_defaults("PetAdmin", Name, Me)
        If TypeOf param_species.Value Is common.comboPair Then
            Tag = param_species.Value
            XrPivotGrid1.DataSource = common.fn_select_da(reports.fn_run_summary_sql(param_start_date.Value, param_end_date.Value, Tag))
        End If
        DataSource = Nothing
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub
End Class
End Namespace
