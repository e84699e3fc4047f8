Namespace PA
''' <summary>
''' Seven days of runs from a date: one row per run (lblResource) with the pets of each day (lbl1-lbl7),
''' grouped by animal (GroupHeader2) and run (GroupHeader1). reports.pr_runreport_run_detail binds the
''' rows and groups; from the report list the rows are made here from the parameters the same way.
''' </summary>
Public Class XtraRunDetail
    Dim bLoaded As Boolean = False
    Dim bBound As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraRunDetail"
        param_date.Value = Today
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraRunDetail_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraRunDetail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        Dim aDays() As DevExpress.XtraReports.UI.XRLabel = {lblDay1, lblDay2, lblDay3, lblDay4, lblDay5, lblDay6, lblDay7}
        Dim i As Integer
        lblTitle.Text = String.Format("Run View Detail ({0:d} - {1:d})", param_date.Value, DateAdd(DateInterval.Day, 6, CDate(param_date.Value)))
        For i = 0 To 6
            aDays(i).Text = String.Format("{0:ddd dd/MM}", DateAdd(DateInterval.Day, i, CDate(param_date.Value)))
        Next
        bLoaded = True
    End Sub

    Private Sub XtraRunDetail_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestBeforeShow
        For Each pi As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation
            If pi.Parameter.Name = "param_species" Then
                Dim editor As New DevExpress.XtraEditors.ComboBoxEdit()
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                editor.Properties.Items.Add(New common.comboPair(-99, "All"))
                Dim rdr As OleDb.OleDbDataReader = common.fn_select("select spec_no, spec_desc from tblspecies order by spec_desc")
                Do While rdr.Read
                    editor.Properties.Items.Add(New common.comboPair(rdr("spec_no"), rdr("spec_desc")))
                Loop
                rdr.Close()
                pi.Editor = editor
                pi.Parameter.Value = editor.Properties.Items(0)
            End If
        Next
    End Sub

    Private Sub XtraRunDetail_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit
        Dim cp As common.comboPair
        Dim alRows As ArrayList

        If bLoaded = True Then reports.pr_set_report_defaults("PetAdmin", Name, Me)
        If TypeOf param_species.Value Is common.comboPair Then
            cp = param_species.Value
        Else
            cp = New common.comboPair(-99, "All")
        End If
        alRows = reports.fn_run_detail_datasource(param_date.Value, cp, param_unalloc.Value, param_empty.Value)
        Tag = cp
        DataSource = Nothing
        DataSource = alRows
        DataMember = DataMember
        ' The same bindings and groups as pr_runreport_run_detail gives, made once.
        If Not bBound Then
            lblResource.DataBindings.Add("Text", Nothing, "RES")
            lbl1.DataBindings.Add("Text", Nothing, "F1")
            lbl2.DataBindings.Add("Text", Nothing, "F2")
            lbl3.DataBindings.Add("Text", Nothing, "F3")
            lbl4.DataBindings.Add("Text", Nothing, "F4")
            lbl5.DataBindings.Add("Text", Nothing, "F5")
            lbl6.DataBindings.Add("Text", Nothing, "F6")
            lbl7.DataBindings.Add("Text", Nothing, "F7")
            Dim gf1 As New DevExpress.XtraReports.UI.GroupField()
            gf1.FieldName = "RES"
            GroupHeader1.GroupFields.Add(gf1)
            Dim gf As New DevExpress.XtraReports.UI.GroupField()
            gf.FieldName = "SPEC"
            GroupHeader2.GroupFields.Add(gf)
            bBound = True
        End If
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
    End Sub

    Private Sub lblSpecies_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblSpecies.BeforePrint
        lblSpecies.Text = Convert.ToString(GetCurrentColumnValue("SPEC"))
    End Sub
End Class
End Namespace
