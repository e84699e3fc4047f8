' Shows a date-range report of movements (date, pet, customer surname, description, old and new
' run codes), grouped by to_date. The constructor binds the cells and sets both date parameters to
' today. On submit, the dates are turned into SQL and the resulting table becomes the data source.
' BeforePrint sets the title and grouping. Clicking a header cell re-sorts the detail rows.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraPrinting

Namespace PA
Public Class XtraMovements

    ''' <summary>
    ''' Header cell of the last sort; pr_column_sort gets it alongside the newly clicked cell.
    ''' </summary>
    Dim currentSortCell As XRTableCell
    ''' <summary>
    ''' False until the first BeforePrint, which sets up the initial sort once. It also stops
    ''' defaults being saved on a submit made before any print.
    ''' </summary>
    Dim bLoaded As Boolean = False

    Public Sub New()
        Me.InitializeComponent()

        Me.Name = "XtraMovements"

        ' With both dates on today, an unchanged submit covers a single day.
        param_start_date.Value = Today()
        param_end_date.Value = Today()

        ' "{0:d} ({0:ddd})" shows the short date, then the abbreviated day name in brackets.
        cellDate.DataBindings.Add("Text", MyBase.DataSource, "to_date", "{0:d} ({0:ddd})")
        cellPetName.DataBindings.Add("Text", MyBase.DataSource, "pet_name")
        cellCustSurname.DataBindings.Add("Text", MyBase.DataSource, "cust_surname")
        cellSpecDesc.DataBindings.Add("Text", MyBase.DataSource, "spec_desc")
        cellOldRunCode.DataBindings.Add("Text", MyBase.DataSource, "old_run_code")
        cellNewRunCode.DataBindings.Add("Text", MyBase.DataSource, "new_run_code")

        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraMovements_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        pr_get_report_defaults("PetAdmin", Name, Me)

        PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Parameters, CommandVisibility.All)
    End Sub

    Private Sub XtraMovements_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        lblTitle.Text = String.Format("Movements between {0:d} and {1:d}", param_start_date.Value, param_end_date.Value)

        If Not bLoaded Then
            currentSortCell = fn_before_print_sort(Me, Detail)
        End If

        bLoaded = True

        ' Clearing first leaves exactly one to_date group, however often BeforePrint runs.
        GroupHeader1.GroupFields.Clear()
        GroupHeader1.GroupFields.Add(New GroupField("to_date"))
    End Sub

    Private Sub XtraMovements_ParametersRequestBeforeShow(sender As Object, e As ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow

    End Sub

    Private Sub XtraMovements_ParametersRequestSubmit(sender As Object, e As ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit
        Dim sSQL As String
        Dim dtTable As DataTable

        If bLoaded Then
            pr_set_report_defaults("PetAdmin", Name, Me)
        End If

        sSQL = fn_movements_sql(CDate(param_start_date.Value), CDate(param_end_date.Value))

        DataSource = Nothing
        dtTable = fn_select_da(sSQL)

        DataSource = dtTable
        DataMember = DataMember

        ' False hides the parameters command; AfterPrint makes it visible again.
        Me.PrintingSystem.ExecCommand(PrintingSystemCommand.Parameters, {False})

    End Sub

    Private Sub XrTableCell1_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles XrTableCell2.PreviewClick, XrTableCell7.PreviewClick, _
                                                                                                XrTableCell6.PreviewClick, XrTableCell3.PreviewClick, _
                                                                                                XrTableCell1.PreviewClick

        ' Sorts before currentSortCell is replaced, so the call still receives the previous cell.
        pr_column_sort(Me, Detail, currentSortCell, sender)

        currentSortCell = sender

    End Sub


End Class
End Namespace
