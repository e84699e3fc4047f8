' Builds a report of pets whose run occupancy falls on a chosen date, with their feeding times,
' feed types and notes, grouped by species or by run group. ParametersRequestBeforeShow fills the
' parameter panel with check boxes and combos and restores earlier choices from the ini file.
' ParametersRequestSubmit turns those choices into extra SQL conditions, loads the data source and
' saves the choices back. BeforePrint sets the title and the grouping, and the per-cell
' BeforePrint handlers reformat each detail row. bLoaded and currentSortCell carry state between
' the print, submit and header-click handlers.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting

Namespace PA
Public Class XtraFeedList
    ''' <summary>
    ''' Header cell the rows are currently sorted by. fn_before_print_sort sets it on the first
    ''' print, and each header click replaces it so pr_column_sort always receives the previous sort
    ''' cell.
    ''' </summary>
    Private currentSortCell As XRTableCell

    ''' <summary>
    ''' Stays False until the first BeforePrint. It makes sort setup run once and stops submit from
    ''' saving report defaults before the report has printed.
    ''' </summary>
    Private bLoaded As Boolean = False

    Public Sub New()
        Me.InitializeComponent()
        Me.Name = "XtraFeedList"
        ' The title and the arrival and leaving notes are both compared against this date, so it
        ' must hold a date before the first print.
        param_date.Value = Today

        ' Initial bindings. Grouping on spec_desc matches the "Animal" choice; BeforePrint rebinds
        ' cellSpecDesc whenever the grouping changes.
        cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "spec_desc")
        cellRunCode.DataBindings.Add("Text", Me.DataSource, "run_code")
        cellCustSurname.DataBindings.Add("Text", Me.DataSource, "cust_surname")
        cellPetName.DataBindings.Add("Text", Me.DataSource, "pet_name")
        cellBreedDesc.DataBindings.Add("Text", Me.DataSource, "breed_desc")
        cellAM.DataBindings.Add("Text", Me.DataSource, "pet_feed_am")
        cellNoon.DataBindings.Add("Text", Me.DataSource, "pet_feed_noon")
        cellPM.DataBindings.Add("Text", Me.DataSource, "pet_feed_pm")
        cellNight.DataBindings.Add("Text", Me.DataSource, "pet_feed_night")
        cellPetFeedtype.DataBindings.Add("Text", Me.DataSource, "pet_feedtype")
        cellPetFeedNotes.DataBindings.Add("Text", Me.DataSource, "pet_feed_notes")
        cellEndDate.DataBindings.Add("Text", Me.DataSource, "bi_checkout_date")
        GroupHeader1.GroupFields(0).FieldName = "spec_desc"

        AddHandler PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraFeedList_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        ' Runs after every print. The Parameters command is made visible again because submit
        ' passes False to that command.
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)
        PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraFeedList_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint

        ' ddd gives the abbreviated day name and d the short date, both taken from the current
        ' culture.
        lblTitle.Text = String.Format("Feeding List for ({0:ddd} {0:d})", param_date.Value)
        If Not bLoaded Then
            ' Sorting is set up only on the first print, so later prints keep the column the user
            ' chose.
            currentSortCell = reports.fn_before_print_sort(Me, Detail)
        End If
        bLoaded = True

        ' The old binding is cleared first so a new Text binding is not stacked on top of it each
        ' print. Field and binding change together so the header shows the value being grouped on.
        ' Any choice other than "Animal" groups by run_group.
        cellSpecDesc.DataBindings.Clear()
        If param_groupby.Value = "Animal" Then
            GroupHeader1.GroupFields(0).FieldName = "spec_desc"
            cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "spec_desc")
        Else
            GroupHeader1.GroupFields(0).FieldName = "run_group"
            cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "run_group")
        End If

    End Sub

    Private Sub XtraFeedList_ParametersRequestBeforeShow(sender As Object, e As ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        Dim editor As CheckEdit
        Dim combo As ComboBoxEdit

        ' Only the five named parameters get custom editors; any other parameter keeps its default
        ' editor.
        For Each info As ParameterInfo In e.ParametersInformation
            If info.Parameter.Name = "param_due" Then
                editor = New CheckEdit
                editor.Text = "pets due in"
                info.Editor = editor
                ' The checkbox is ticked only when the stored value is "Y"; any other stored text
                ' leaves it unticked.
                info.Parameter.Value = inifile.fn_ini_read("Reports_" & Me.Name, "param_due") = "Y"

            ElseIf info.Parameter.Name = "param_here" Then
                editor = New CheckEdit
                editor.Text = "pet here"
                info.Editor = editor
                info.Parameter.Value = inifile.fn_ini_read("Reports_" & Me.Name, "param_here") = "Y"

            ElseIf info.Parameter.Name = "param_left" Then
                editor = New CheckEdit
                editor.Text = "pets left"
                info.Editor = editor
                info.Parameter.Value = inifile.fn_ini_read("Reports_" & Me.Name, "param_left") = "Y"

            ElseIf info.Parameter.Name = "param_animal" Then
                combo = New ComboBoxEdit
                combo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor

                ' Each species becomes a comboPair of spec_no and description, listed in
                ' description order.
                Dim reader As OleDb.OleDbDataReader = common.fn_select("select * from tblspecies order by spec_desc")
                combo.Properties.Items.Clear()
                While reader.Read()
                    combo.Properties.Items.Add(New common.comboPair(reader("spec_no"), reader("spec_desc")))
                End While

                reader.Close()
                ' "All" is added unless there is exactly one species. With no species the list
                ' holds only "All", and with one species it holds only that species. Item 0 is
                ' then the default, and the species choice is not restored from the ini file.
                If combo.Properties.Items.Count <> 1 Then combo.Properties.Items.Insert(0, New common.comboPair(-99, "All"))
                info.Editor = combo
                info.Parameter.Value = combo.Properties.Items.Item(0)

            ElseIf info.Parameter.Name = "param_groupby" Then
                combo = New ComboBoxEdit
                combo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                combo.Properties.Items.Add("Animal")
                combo.Properties.Items.Add("Run Group")
                info.Editor = combo
                Dim s As String = inifile.fn_ini_read("Reports_" & Me.Name, "param_groupby")
                ' Only a stored "Run Group" selects run grouping; anything else falls back to
                ' "Animal".
                If s = combo.Properties.Items.Item(1) Then
                    info.Parameter.Value = combo.Properties.Items.Item(1)
                Else
                    info.Parameter.Value = combo.Properties.Items.Item(0)
                End If
            End If

        Next
    End Sub

    Private Sub XtraFeedList_ParametersRequestSubmit(sender As Object, e As ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        Dim wheresql As String
        Dim nSpecies As Integer

        ' Saving defaults is skipped until the report has printed once.
        If bLoaded Then reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)

        wheresql = ""

        ' Each combination of the three flags adds at most one condition, and every condition
        ' starts with " and". For example, due only gives bi_checkin_time = '', here only gives
        ' checked in but not out, and due with left gives not checked in or already checked out.
        ' Ticking none or all three adds no condition.
        If param_due.Value = False Then
            If param_here.Value = False Then
                If param_left.Value = True Then
                    wheresql = wheresql & " and bi_checkout_time <> '' "
                End If
            Else
                If param_left.Value = False Then
                    wheresql = wheresql & " and bi_checkin_time <> '' and bi_checkout_time = '' "
                Else
                    wheresql = wheresql & " and bi_checkin_time <> '' "
                End If
            End If
        Else
            If param_here.Value = False Then
                If param_left.Value = False Then
                    wheresql = wheresql & " and bi_checkin_time = '' "
                Else
                    wheresql = wheresql & " and (bi_checkin_time = '' or bi_checkout_time <> '') "
                End If
            Else
                If param_left.Value = False Then
                    wheresql = wheresql & " and bi_checkout_time = '' "
                End If
            End If
        End If

        ' -99 is the value of the "All" entry. That entry is left out only when there is exactly one
        ' species, so a single species always filters by its own spec_no.
        nSpecies = CType(param_animal.Value, common.comboPair).Value
        If nSpecies <> -99 Then
            wheresql = wheresql & " and spec_no = " & nSpecies & " "
        End If

        ' Joins eight tables and keeps run occupancy rows on param_date that are not gaps, for
        ' type 'B' bookings with status '', 'V' or 'O'. breed_desc is returned with the pet colour
        ' in brackets. wheresql goes in just before the order by, which is why each piece is
        ' padded with spaces.
        Me.DataSource = common.fn_select_da("select spec_no, spec_desc, cust_surname, pet_name, pet_no, bi_checkin_date, bi_checkout_date, " &
            "bi_est_checkin_time, bi_est_checkout_time, breed_desc + ' (' + pet_petcolour + ')' as breed_desc, " &
            "run_code, run_group, pet_feedtype, pet_feedtype2, pet_feed_am, pet_feed_noon, " &
            "pet_feed_pm, pet_feed_night, pet_feed_notes, bi_medication " &
            "from tblbooking, tblpet, tblbookingitem, tblrunoccupancy, tblspecies, tblcustomer, tblbreed, tblrun " &
            "where bk_cust_no = cust_no and pet_no=bi_pet_no and bi_bk_no=bk_no and " &
            "bk_status in ('','V','O') and bk_type='B' and pet_spec_no=spec_no and pet_breed_no=breed_no and " &
            "ro_bk_no=bk_no and ro_pet_no=pet_no and ro_run_no=run_no and ro_gap <> 'Y'and ro_date=" & common.fn_SQLdate(param_date.Value) & " " &
            wheresql &
            "order by run_code")
        ' Binds to the table named DataTable inside the returned source.
        Me.DataMember = "DataTable"
        PrintingSystem.ExecCommand(PrintingSystemCommand.Parameters, New Object() {False})

        ' Flags are saved as "Y" or an empty string, which matches the = "Y" test in
        ' ParametersRequestBeforeShow. The species choice is not saved.
        inifile.pr_ini_write("Reports_" & Me.Name, "param_groupby", param_groupby.Value)
        inifile.pr_ini_write("Reports_" & Me.Name, "param_due", IIf(param_due.Value, "Y", ""))
        inifile.pr_ini_write("Reports_" & Me.Name, "param_here", IIf(param_here.Value, "Y", ""))
        inifile.pr_ini_write("Reports_" & Me.Name, "param_left", IIf(param_left.Value, "Y", ""))

    End Sub


    ''' <summary>
    ''' Any feed value other than "Y", including blank, prints as a dash. The noon, PM and night
    ''' cells follow the same rule.
    ''' </summary>
    Private Sub cellAM_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellAM.BeforePrint
        If cellAM.Text <> "Y" Then
            cellAM.Text = "-"
        End If
    End Sub

    Private Sub cellNight_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellNight.BeforePrint
        If cellNight.Text <> "Y" Then
            cellNight.Text = "-"
        End If
    End Sub

    Private Sub cellNoon_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellNoon.BeforePrint
        If cellNoon.Text <> "Y" Then
            cellNoon.Text = "-"
        End If
    End Sub

    Private Sub cellPM_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellPM.BeforePrint
        If cellPM.Text <> "Y" Then
            cellPM.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all eleven header cells. It passes the previous sort cell before
    ''' recording the clicked one.
    ''' </summary>
    Private Sub XrTableCell1_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles XrTableCell2.PreviewClick, XrTableCell3.PreviewClick, XrTableCell4.PreviewClick, XrTableCell5.PreviewClick, XrTableCell6.PreviewClick, XrTableCell7.PreviewClick, XrTableCell8.PreviewClick, XrTableCell9.PreviewClick, XrTableCell10.PreviewClick, XrTableCell1.PreviewClick, XrTableCell11.PreviewClick
        reports.pr_column_sort(Me, Detail, currentSortCell, sender)
        currentSortCell = sender
    End Sub


    ''' <summary>
    ''' Appends an arrival line and/or a leaving line when the booking starts or ends on the report
    ''' date. For example, notes "Dry only" with arrival on that date and an estimated time of 10:00
    ''' print as "Dry only", a new line, then "Arriving (10:00)".
    ''' </summary>
    Private Sub cellPetFeedNotes_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellPetFeedNotes.BeforePrint
        Dim notes As String
        notes = GetCurrentColumnValue("pet_feed_notes")
        If GetCurrentColumnValue("bi_checkin_date") = param_date.Value Then
            If notes <> "" Then notes = notes & vbNewLine
            notes = notes & "Arriving (" & GetCurrentColumnValue("bi_est_checkin_time") & ")"
        End If
        If GetCurrentColumnValue("bi_checkout_date") = param_date.Value Then
            If notes <> "" Then notes = notes & vbNewLine
            notes = notes & "Leaving (" & GetCurrentColumnValue("bi_est_checkout_time") & ")"
        End If
        cellPetFeedNotes.Text = notes
    End Sub

    Private Sub cellPetFeedtype_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellPetFeedtype.BeforePrint
        ' Convert.ToString turns DBNull into an empty string, so missing feed types fall through
        ' to the checks below.
        Dim sType As String = Convert.ToString(GetCurrentColumnValue("pet_feedtype"))
        Dim sType2 As String = Convert.ToString(GetCurrentColumnValue("pet_feedtype2"))
        ' Both present prints "A / B"; otherwise the non-empty one prints, or empty when both are
        ' blank.
        If sType <> "" And sType2 <> "" Then
            sender.text = sType & " / " & sType2
        ElseIf sType <> "" Then
            sender.text = sType
        Else
            sender.text = sType2
        End If
    End Sub

    Private Sub cellPetName_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellPetName.BeforePrint
        Dim medication As String = GetCurrentColumnValue("bi_medication")
        ' The font is set for every row, not only for medicated ones, because the same control
        ' prints each row and bold would otherwise carry over to the next row.
        If medication = "Y" Then
            DirectCast(sender, XRLabel).Font = New System.Drawing.Font(DirectCast(sender, XRLabel).Font, FontStyle.Bold)
        Else
            DirectCast(sender, XRLabel).Font = New System.Drawing.Font(DirectCast(sender, XRLabel).Font, FontStyle.Regular)
        End If
    End Sub

    Private Sub cellEndDate_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellEndDate.BeforePrint
        ' Replaces the bound checkout value with the culture's short date format.
        sender.text = String.Format("{0:d}", GetCurrentColumnValue("bi_checkout_date"))
    End Sub
End Class
End Namespace
