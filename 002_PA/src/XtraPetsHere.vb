' Lists the pets occupying runs on a chosen date, grouped by species or by run group. When the
' parameter panel opens, editors for species, checked-out and grouping are built and seeded from
' the species table and the ini file. On submit, those choices become extra SQL conditions, the
' query result becomes the report's data source and the grouping choice is saved. Before each
' print the title is set and the group field and header cell are rebound to the chosen grouping.
' The bLoaded flag makes sort setup happen once, and header clicks re-sort through
' currentSortCell.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Namespace PA
Public Class XtraPetsHere

    ''' <summary>
    ''' Cell of the last column sort; set first by fn_before_print_sort, then handed to
    ''' pr_column_sort as the previous sort before being replaced by the clicked cell.
    ''' </summary>
    Private currentSortCell As XRTableCell
    ''' <summary>
    ''' Stays False until the first BeforePrint; it limits sort setup to one run and stops submit
    ''' from saving defaults before the report has printed.
    ''' </summary>
    Dim bLoaded As Boolean = False

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.  
        Name = "XtraPetsHere"
        param_date.Value = Today()

        cellSpecDesc.DataBindings.Add("Text", DataSource, "spec_desc")
        cellRunCode.DataBindings.Add("Text", DataSource, "run_code")
        cellCustSurname.DataBindings.Add("Text", DataSource, "cust_surname")
        cellPetName.DataBindings.Add("Text", DataSource, "pet_name")
        cellBreedDesc.DataBindings.Add("Text", DataSource, "breed_desc")
        ' Species is the default grouping, matching the header cell's spec_desc binding;
        ' BeforePrint changes both according to param_groupby.
        GroupHeader1.GroupFields(0).FieldName = "spec_desc"
        AddHandler PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub
    Private Sub XtraFeedList_AfterPrint(ByVal sender As Object, ByVal e As EventArgs) Handles Me.AfterPrint
        ' Report defaults are read under "PetAdmin" and this report's Name, and the Parameters
        ' command is made visible again after printing.
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)

    End Sub
    Private Sub XtraFeedList_BeforePrint(ByVal sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        ' {0:ddd} gives the abbreviated day name and {0:d} the short date of the chosen date.
        lblTitle.Text = String.Format("Pets Here for ({0:ddd} {0:d})", param_date.Value)

        If Not bLoaded Then
            currentSortCell = reports.fn_before_print_sort(Me, Detail)
        End If

        bLoaded = True

        ' Clearing first leaves the header cell with a single Text binding, whichever grouping is
        ' chosen.
        cellSpecDesc.DataBindings.Clear()
        ' Group field and header cell use the same column, so each header shows the value being
        ' grouped on; any value but "Animal" groups by run_group.
        If param_groupby.Value = "Animal" Then
            GroupHeader1.GroupFields(0).FieldName = "spec_desc"
            cellSpecDesc.DataBindings.Add("Text", DataSource, "spec_desc")
        Else
            GroupHeader1.GroupFields(0).FieldName = "run_group"
            cellSpecDesc.DataBindings.Add("Text", DataSource, "run_group")
        End If

    End Sub
    Private Sub XtraFeedList_ParametersRequestBeforeShow(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow

        For Each parameter As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation

            If parameter.Parameter.Name = "param_animal" Then
                Dim edit As New ComboBoxEdit
                edit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                Dim reader As OleDb.OleDbDataReader = common.fn_select("select * from tblspecies order by spec_desc")
                edit.Properties.Items.Clear()
                While reader.Read()
                    edit.Properties.Items.Add(New common.comboPair(reader.Item("spec_no"), reader.Item("spec_desc")))
                End While
                reader.Close()
                ' "All" (value -99) is offered only when there is more than one species; with
                ' exactly one, that species is the default.
                If edit.Properties.Items.Count > 1 Then
                    edit.Properties.Items.Insert(0, (New common.comboPair(-99, "All")))
                End If
                parameter.Editor = edit
                parameter.Parameter.Value = edit.Properties.Items(0)

            ElseIf parameter.Parameter.Name = "param_checked_out" Then

                Dim edit As New CheckEdit
                edit.Text = "checked out"
                parameter.Editor = edit
                ' Checked only when the stored ini value is exactly "Y".
                parameter.Parameter.Value = inifile.fn_ini_read("Reports_" & Name, "param_checked_out") = "Y"

            ElseIf parameter.Parameter.Name = "param_groupby" Then

                Dim edit As New ComboBoxEdit
                edit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                edit.Properties.Items.Add("Animal")
                edit.Properties.Items.Add("Run Group")
                parameter.Editor = edit
                Dim val As String = inifile.fn_ini_read("Reports_" & Name, "param_groupby")
                ' Only an exact "Run Group" restores that choice; any other stored text, including
                ' none, falls back to "Animal".
                If val = edit.Properties.Items(1) Then
                    parameter.Parameter.Value = edit.Properties.Items(1)
                Else
                    parameter.Parameter.Value = edit.Properties.Items(0)
                End If

            End If

        Next

    End Sub
    Private Sub XtraFeedList_ParametersRequestSubmit(ByVal sender As Object, ByVal e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        If bLoaded Then
            reports.pr_set_report_defaults("PetAdmin", Name, Me)
        End If

        Dim sql As String = ""

        ' -99 is the "All" item added in ParametersRequestBeforeShow, so it adds no species
        ' condition.
        Dim animal As Integer = CType(param_animal.Value, common.comboPair).Value
        If animal <> -99 Then
            sql = sql & " and spec_no = " & animal & " "
        End If

        ' When unchecked, only booking items whose checkout time is empty are listed.
        If param_checked_out.Value = False Then
            sql = sql & " and bi_checkout_time='' "
        End If


        ' The extra conditions begin with " and", so they follow the date test directly; rows with
        ' ro_gap 'Y' are left out, and breed_desc becomes the breed followed by the pet colour in
        ' brackets.
        DataSource = common.fn_select_da("select spec_no, spec_desc, cust_surname, pet_name, pet_no, bi_checkin_date, bi_checkout_date, bi_est_checkin_time, bi_est_checkout_time, breed_desc + ' (' + pet_petcolour + ')' as breed_desc, run_code, run_group " &
                  "from tblbooking, tblpet, tblbookingitem, tblrunoccupancy, tblspecies, tblcustomer, tblbreed, tblrun " &
                  "where bk_cust_no = cust_no and pet_no=bi_pet_no and bi_bk_no=bk_no and bk_status in ('','V','O') " &
                      "and bk_type='B' and pet_spec_no=spec_no and pet_breed_no=breed_no " &
                      "and ro_bk_no=bk_no and ro_pet_no=pet_no and ro_run_no=run_no and ro_gap <> 'Y' " &
                      "and ro_date=" & common.fn_SQLdate(param_date.Value) & " " & sql &
                      "order by run_code")

        DataMember = "DataTable"

        ' Suppress the request.
        PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})
        ' Saved so ParametersRequestBeforeShow can restore the grouping next time.
        inifile.pr_ini_write("Reports_" & Name, "param_groupby", param_groupby.Value)

    End Sub
    Private Sub XrTableCell1_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles XrTableCell1.PreviewClick, XrTableCell2.PreviewClick, XrTableCell3.PreviewClick, XrTableCell4.PreviewClick
        ' Handles clicks on four header cells; pr_column_sort receives the previous sort cell and
        ' the clicked one.
        reports.pr_column_sort(Me, Detail, currentSortCell, sender)
        currentSortCell = sender
    End Sub

End Class
End Namespace
