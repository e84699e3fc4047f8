' Builds a DevExpress report listing pets on medication for one date, grouped either by species or
' by run group. ParametersRequestBeforeShow fills the parameter editors and restores earlier
' choices from the ini file. ParametersRequestSubmit turns the status checkboxes and the animal
' choice into extra SQL conditions, loads the query as the data source and saves the choices. At
' print time, BeforePrint sets the title and grouping field, and Detail_BeforePrint hides rows
' whose schedule does not fall on the chosen date. The dose cells then show an empty white box or
' a grey "---". The two fields carry sorting and first-print state between these events.
Imports DevExpress.XtraEditors.Repository
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace PA
Public Class XtraMedicList
    ''' <summary>
    ''' Column currently used for sorting. fn_before_print_sort sets it on the first print, and each
    ''' header click replaces it, so pr_column_sort always receives the previously sorted column.
    ''' </summary>
    Dim currentSortCell As XRTableCell
    ''' <summary>
    ''' Stays False until the first BeforePrint. It makes the sort set-up run only once, and on
    ''' submit it lets report defaults be saved only after a print has happened.
    ''' </summary>
    Dim bLoaded As Boolean = False

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Name = "XtraMedicList"

        ' The date drives the title, the ro_date filter and every schedule check in
        ' Detail_BeforePrint.
        param_date.Value = Today

        ' for each cell, add a DataBindings object to it
        cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "spec_desc")
        cellRunCode.DataBindings.Add("Text", Me.DataSource, "run_code")
        cellCustSurname.DataBindings.Add("Text", Me.DataSource, "cust_surname")
        cellPetName.DataBindings.Add("Text", Me.DataSource, "pet_name")
        cellBreedDesc.DataBindings.Add("Text", Me.DataSource, "breed_desc")
        cellAM.DataBindings.Add("Text", Me.DataSource, "pet_medic_am")
        cellNoon.DataBindings.Add("Text", Me.DataSource, "pet_medic_noon")
        cellPM.DataBindings.Add("Text", Me.DataSource, "pet_medic_pm")
        cellNight.DataBindings.Add("Text", Me.DataSource, "pet_medic_night")
        cellMedicNotes.DataBindings.Add("Text", Me.DataSource, "pm_medic_notes")
        ' Defaults grouping to species so it agrees with the cellSpecDesc binding above.
        GroupHeader1.GroupFields(0).FieldName = "spec_desc"
        AddHandler PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

    End Sub
    Private Sub XtraMedicList_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        ' Reloads the stored report defaults and makes the Parameters command available again
        ' after submit turned it off.
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)
        Me.PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Parameters, CommandVisibility.All)

    End Sub
    Private Sub XtraMedicList_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' {0:ddd} gives the abbreviated weekday and {0:d} the short date, both in the current
        ' culture.
        lblTitle.Text = String.Format("Medication List for ({0:ddd} {0:d})", param_date.Value)

        ' Sort set-up runs on the first print only; later prints keep the column chosen by header
        ' clicks.
        If Not (bLoaded) Then
            currentSortCell = reports.fn_before_print_sort(Me, Detail)
        End If

        bLoaded = True

        ' Cleared so the cell holds a single Text binding, which must name the same field the
        ' group header groups by. Otherwise each header would show a value other than the one it
        ' groups on.
        cellSpecDesc.DataBindings.Clear()
        ' Any value other than exactly "Animal" groups by run_group.
        If param_groupby.Value = "Animal" Then
            GroupHeader1.GroupFields(0).FieldName = "spec_desc"
            cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "spec_desc")
        Else
            GroupHeader1.GroupFields(0).FieldName = "run_group"
            cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "run_group")
        End If

    End Sub
    Private Sub XtraMedicList_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        For Each pi As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation
            If pi.Parameter.Name = "param_due" Then

                Dim editor As New DevExpress.XtraEditors.CheckEdit
                editor.Text = "pets due in"
                pi.Editor = editor
                ' The box is ticked only when the stored value is exactly "Y", which is what
                ' submit writes for True; an empty or missing entry leaves it unticked.
                pi.Parameter.Value = (inifile.fn_ini_read("Reports_" & Me.Name, "param_due") = "Y")

            ElseIf pi.Parameter.Name = "param_here" Then

                Dim editor As New DevExpress.XtraEditors.CheckEdit
                editor.Text = "pet here"
                pi.Editor = editor
                pi.Parameter.Value = (inifile.fn_ini_read("Reports_" & Me.Name, "param_here") = "Y")

            ElseIf pi.Parameter.Name = "param_left" Then

                Dim editor As New DevExpress.XtraEditors.CheckEdit
                editor.Text = "pets left"
                pi.Editor = editor
                pi.Parameter.Value = (inifile.fn_ini_read("Reports_" & Me.Name, "param_left") = "Y")

            ElseIf pi.Parameter.Name = "param_animal" Then

                ' fill the list control
                Dim editor As New DevExpress.XtraEditors.ComboBoxEdit
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                ' Species are read in description order so the combo lists them alphabetically.
                Dim rd As OleDbDataReader = common.fn_select("select * from tblspecies order by spec_desc")
                editor.Properties.Items.Clear()

                While rd.Read()
                    ' Each item pairs spec_no with its description; submit reads the number back
                    ' through the pair's Value.
                    editor.Properties.Items.Add(New common.comboPair(rd("spec_no"), rd("spec_desc")))
                End While
                rd.Close()

                ' The "All" entry, with the value -99, is added only when there are at least two
                ' species; with exactly one species, that species is itself the first item.
                If editor.Properties.Items.Count > 1 Then
                    editor.Properties.Items.Insert(0, New common.comboPair(-99, "All"))
                End If

                ' bind the combo box
                pi.Editor = editor
                ' Always defaults to the first item, so unlike the other parameters the animal
                ' choice is not restored from the ini file.
                pi.Parameter.Value = editor.Properties.Items.Item(0)

            ElseIf pi.Parameter.Name = "param_groupby" Then
                Dim editor As New DevExpress.XtraEditors.ComboBoxEdit
                editor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                editor.Properties.Items.Add("Animal")
                editor.Properties.Items.Add("Run Group")

                ' bind the combo box
                pi.Editor = editor
                Dim lastValue As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_groupby")
                ' Only a stored "Run Group" restores run grouping; an empty or any other value
                ' falls back to "Animal".
                If lastValue = editor.Properties.Items.Item(1) Then
                    pi.Parameter.Value = editor.Properties.Items.Item(1)
                Else
                    pi.Parameter.Value = editor.Properties.Items.Item(0)
                End If

            End If
        Next
    End Sub

    Private Sub XtraMedicList_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit
        ' pr_set_report_defaults is called only after a print has run, that is, once bLoaded is
        ' True.
        If bLoaded Then
            reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)
        End If

        ' now determine status
        Dim strWhere As String = ""
        ' The three boxes keep the union of the chosen states. Each fragment begins with " and "
        ' because it is spliced into the WHERE clause after the ro_date test. For example, due
        ' plus here gives bi_checkout_time = '', which covers pets not yet in as well as pets in
        ' but not out. With no box or with all three boxes ticked, nothing is added.
        If Not param_due.Value Then
            If Not param_here.Value Then
                If param_left.Value Then
                    ' checked out pets
                    strWhere = strWhere & " and bi_checkout_time <> '' "
                End If
            Else
                If Not param_left.Value Then
                    ' here pets
                    strWhere = strWhere & " and bi_checkin_time <> '' and bi_checkout_time = '' "

                Else
                    ' pets not checked out
                    strWhere = strWhere & " and bi_checkin_time <> '' "
                End If
            End If
        Else
            If Not param_here.Value Then
                If Not param_left.Value Then
                    ' due pets
                    strWhere = strWhere & " and bi_checkin_time = '' "
                Else
                    'pets who have left or are checked in tomorrow / next day, etc
                    strWhere = strWhere & " and (bi_checkin_time = '' or bi_checkout_time <> '') "

                End If
            Else
                If Not param_left.Value Then
                    ' pets which haven't showed
                    strWhere = strWhere & " and bi_checkout_time = '' "
                Else
                    ' all pets
                End If

            End If

        End If

        ' now filter on animal
        Dim iSpec_No As Integer
        ' The value is the comboPair built above; -99 is the "All" entry, which adds no species
        ' filter.
        iSpec_No = CType(param_animal.Value, common.comboPair).Value
        If iSpec_No <> -99 Then
            strWhere = strWhere & " and spec_no = " & iSpec_No & " "
        End If

        ' Joins are made in the WHERE clause. Rows are limited to bookings of type 'B' with status
        ' '', 'V' or 'O', to run occupancy on the chosen date excluding gap rows, and to booking
        ' items flagged for medication. Joining tblpetmedic on pet_no gives one row per medication
        ' record, so a pet with two records appears twice. breed_desc has the pet colour appended
        ' in brackets.
        Me.DataSource = common.fn_select_da("select " &
                "  spec_no, spec_desc, cust_surname, pet_name, breed_desc + ' (' + pet_petcolour + ')' as breed_desc, " &
                "run_code, run_group, pet_no, " &
                "  pm_medic_am, pm_medic_noon, pm_medic_pm, pm_medic_night, pm_medic_notes, " &
                "  pm_frequency, pm_dates, pm_start_date, pm_end_date, " &
                "bi_checkin_date, bi_checkout_date " &
                "from " &
                "  tblbooking, tblpet, tblbookingitem, tblrunoccupancy, tblspecies, tblcustomer, tblbreed, tblrun, tblpetmedic " &
                "where " &
                "  bk_cust_no = cust_no " &
                "  and pet_no=bi_pet_no and bi_bk_no=bk_no and bk_status in ('','V','O') and bk_type='B' " &
                "  and pet_spec_no=spec_no and pet_breed_no=breed_no " &
                "  and ro_bk_no=bk_no and ro_pet_no=pet_no and ro_run_no=run_no and ro_gap <> 'Y' " &
                "  and ro_date=" & common.fn_SQLdate(param_date.Value) & " " &
                strWhere &
                "  and bi_medication='Y' and pm_pet_no=pet_no order by run_code, pet_no")

        ' The loaded data is selected by the table name "DataTable", so DataMember must use that
        ' same name.
        Me.DataMember = "DataTable"

        ' Runs the Parameters command with False; AfterPrint later makes the command visible
        ' again.
        Me.PrintingSystem.ExecCommand(PrintingSystemCommand.Parameters, New Object() {False})

        ' Checkbox values are stored as "Y" or an empty string, the form that
        ' ParametersRequestBeforeShow tests for.
        inifile.pr_ini_write("Reports_" & Me.Name, "param_groupby", param_groupby.Value)
        inifile.pr_ini_write("Reports_" & Me.Name, "param_due", IIf(param_due.Value, "Y", ""))
        inifile.pr_ini_write("Reports_" & Me.Name, "param_here", IIf(param_here.Value, "Y", ""))
        inifile.pr_ini_write("Reports_" & Me.Name, "param_left", IIf(param_left.Value, "Y", ""))

    End Sub

    ''' <summary>
    ''' Shared handler for the clickable header cells in preview. It sorts Detail by the clicked
    ''' column and then stores that cell so the next click knows the previous sort column.
    ''' </summary>
    Private Sub XrTableCell1_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles XrTableCell1.PreviewClick, XrTableCell2.PreviewClick, XrTableCell5.PreviewClick, XrTableCell4.PreviewClick, XrTableCell10.PreviewClick, XrTableCell3.PreviewClick, XrTableCell7.PreviewClick, XrTableCell6.PreviewClick, XrTableCell8.PreviewClick
        reports.pr_column_sort(Me, Detail, currentSortCell, sender)
        currentSortCell = sender
    End Sub

    ''' <summary>
    ''' A column value of "Y" means a dose is due at that time, so the cell is left white and empty
    ''' for ticking. Any other value greys it out and shows "---".
    ''' </summary>
    Private Sub pr_set_text(sender As Object, sField As String)
        If Me.GetCurrentColumnValue(sField) <> "Y" Then
            sender.BackColor = Drawing.Color.LightGray
            sender.Text = "---"
        Else
            sender.BackColor = Drawing.Color.White
            sender.Text = ""
        End If
    End Sub

    Private Sub cellAM_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellAM.BeforePrint
        pr_set_text(sender, "pm_medic_am")
    End Sub

    Private Sub cellNoon_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellNoon.BeforePrint
        pr_set_text(sender, "pm_medic_noon")
    End Sub

    Private Sub cellPM_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellPM.BeforePrint
        pr_set_text(sender, "pm_medic_pm")
    End Sub

    Private Sub cellNight_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellNight.BeforePrint
        pr_set_text(sender, "pm_medic_night")
    End Sub

    ''' <summary>
    ''' Setting e.Cancel hides the current medication row. The date-range check and the frequency
    ''' check each can cancel, and a row hidden by one stays hidden.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim sPM_Frequency As String = Me.GetCurrentColumnValue("pm_frequency")
        Dim sPM_Dates As String = Me.GetCurrentColumnValue("pm_dates")

        ' Days since check-in: 0 on the check-in day, 1 the next day, and so on. Every "Every Nth
        ' Day" case below counts from this number.
        Dim iDayNo As Integer = DateDiff(DateInterval.Day, Me.GetCurrentColumnValue("bi_checkin_date"), param_date.Value)
        Dim dStartMed As Date
        Dim dEndMed As Date

        ' if an end date has been entered
        If sPM_Dates = "Y" Then
            ' Applied only when pm_dates is "Y". Rows outside the start–end range, inclusive at
            ' both ends, are hidden whatever their frequency.
            dStartMed = Me.GetCurrentColumnValue("pm_start_date")
            dEndMed = Me.GetCurrentColumnValue("pm_end_date")
            If dStartMed > param_date.Value OrElse dEndMed < param_date.Value Then
                e.Cancel = True
            End If
        End If

        ' Frequency text must match exactly. "Every Day" and any value not listed here never
        ' cancel the row.
        Select Case sPM_Frequency
            Case "Every Day"
            ' Variant (1) prints on days 0, 2, 4…; variant (2) uses (iDayNo + 1) Mod 2, so it
            ' prints on days 1, 3, 5….
            Case "Every 2nd Day(1)"
                If iDayNo Mod 2 <> 0 Then
                    e.Cancel = True
                End If
            Case "Every 2nd Day(2)"
                If (iDayNo + 1) Mod 2 <> 0 Then
                    e.Cancel = True
                End If
            ' Variant (1) prints on days 0, 3, 6…; variant (2) uses +2 and prints on days 1, 4…;
            ' variant (3) uses +1 and prints on days 2, 5….
            Case "Every 3rd Day(1)"
                If iDayNo Mod 3 <> 0 Then
                    e.Cancel = True
                End If
            Case "Every 3rd Day(2)"
                If (iDayNo + 2) Mod 3 <> 0 Then
                    e.Cancel = True
                End If
            Case "Every 3rd Day(3)"
                If (iDayNo + 1) Mod 3 <> 0 Then
                    e.Cancel = True
                End If
            ' Same pattern with period 4: variants (1)–(4) print on days 0, 1, 2 and 3
            ' respectively, then every fourth day after that.
            Case "Every 4th Day(1)"
                If iDayNo Mod 4 <> 0 Then
                    e.Cancel = True
                End If
            Case "Every 4th Day(2)"
                If (iDayNo + 3) Mod 4 <> 0 Then
                    e.Cancel = True
                End If
            Case "Every 4th Day(3)"
                If (iDayNo + 2) Mod 4 <> 0 Then
                    e.Cancel = True
                End If
            Case "Every 4th Day(4)"
                If (iDayNo + 1) Mod 4 <> 0 Then
                    e.Cancel = True
                End If
            ' Prints only when the check-in date equals the report date, and "Last Day" below only
            ' when the check-out date does.
            Case "1st Day"
                If Me.GetCurrentColumnValue("bi_checkin_date") <> param_date.Value Then
                    e.Cancel = True
                End If
            Case "Last Day"
                If Me.GetCurrentColumnValue("bi_checkout_date") <> param_date.Value Then
                    e.Cancel = True
                End If
            ' The weekday cases look only at the report date's day of week, not at the booking's
            ' own dates.
            Case "Mondays"
                If CDate(param_date.Value).DayOfWeek <> DayOfWeek.Monday Then
                    e.Cancel = True
                End If
            Case "Tuesdays"
                If CDate(param_date.Value).DayOfWeek <> DayOfWeek.Tuesday Then
                    e.Cancel = True
                End If
            Case "Wednesdays"
                If CDate(param_date.Value).DayOfWeek <> DayOfWeek.Wednesday Then
                    e.Cancel = True
                End If
            Case "Thursdays"
                If CDate(param_date.Value).DayOfWeek <> DayOfWeek.Thursday Then
                    e.Cancel = True
                End If
            Case "Fridays"
                If CDate(param_date.Value).DayOfWeek <> DayOfWeek.Friday Then
                    e.Cancel = True
                End If
            Case "Saturdays"
                If CDate(param_date.Value).DayOfWeek <> DayOfWeek.Saturday Then
                    e.Cancel = True
                End If
            Case "Sundays"
                If CDate(param_date.Value).DayOfWeek <> DayOfWeek.Sunday Then
                    e.Cancel = True
                End If

        End Select
    End Sub

End Class
End Namespace
