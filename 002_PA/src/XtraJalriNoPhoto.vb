' Builds a printable list of pets currently staying, filtered by the species chosen in a parameter
' prompt. When parameters are requested, the species editor is filled from tblspecies. On submit,
' the saved report defaults are updated, and a query for bookings spanning today is run and bound
' to the table cells. BeforePrint sets the title and marks the report loaded, and each row's
' picture box shows only for photographed signatures.
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters

Namespace PA
Public Class XtraJalriNoPhoto

    Dim currentSortCell As XRTableCell
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.new()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Name = "XtraJalriNoPhoto"

        param_date.Value = Today

        'bind controls to fields
        cellBkNo.DataBindings.Add("Text", Me.DataSource, "bk_no")
        cellPetName.DataBindings.Add("Text", Me.DataSource, "pet_name")
        cellRunCode.DataBindings.Add("Text", Me.DataSource, "run_code")
        cellCustomer.DataBindings.Add("Text", Me.DataSource, "cust_name")
        cellBreedDesc.DataBindings.Add("Text", Me.DataSource, "breed_desc")
        cellPetWarning.DataBindings.Add("Text", Me.DataSource, "pet_warning")

        ' Margin and page setting changes are passed to shared handlers in the reports module.
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
        AddHandler Me.PrintingSystem.PageSettingsChanged, AddressOf reports.pr_page_settings_change


    End Sub
    Private Sub XtraJalriNoPhoto_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        ' Saved layout defaults for this report name are applied after printing, and the export
        ' command is made visible.
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)
        Me.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.ExportFile, DevExpress.XtraPrinting.CommandVisibility.All)

    End Sub

    Private Sub XtraJalriNoPhoto_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        ' The title shows today's abbreviated weekday and short date, followed by the chosen
        ' species parameter. bLoaded becomes True only here, so parameter submits before the first
        ' print do not save defaults.
        lblTitle.Text = String.Format("Facebook ({0:ddd} {0:d}) ({1})", Today, param_animal.Value)
        bLoaded = True
    End Sub

    Private Sub lblTitle_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblTitle.BeforePrint

    End Sub

    Private Sub XtraJalriNoPhoto_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow

        For Each pi As ParameterInfo In e.ParametersInformation
            If pi.Parameter.Name = "param_animal" Then
                Dim c As New DevExpress.XtraEditors.ComboBoxEdit
                CType(c.Properties, DevExpress.XtraEditors.Repository.RepositoryItemComboBox).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                ' Species are listed by description, and each item pairs spec_no with spec_desc.
                ' The first item becomes the parameter's default value.
                Dim dr As OleDbDataReader = common.fn_select("select * from tblspecies order by spec_desc")
                c.Properties.Items.Clear()
                Do While dr.Read
                    c.Properties.Items.Add(New common.comboPair(dr("spec_no"), CStr(dr("spec_desc"))))
                Loop
                dr.Close()

                pi.Editor = c
                pi.Parameter.Value = c.Properties.Items(0)
            End If
        Next
    End Sub

    Private Sub XtraJalriNoPhoto_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        'only update defaults after report has initialised
        If bLoaded Then reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)

        ' Rows are type 'B' bookings with status blank, V or O whose stay spans today, for example
        ' check-in yesterday and check-out tomorrow. The run shown is the one occupied on the
        ' check-in date, and a matching signature row is required.
        Dim sql As String = "select distinct cust_surname, pet_name, breed_desc, bi_est_checkin_time, bi_est_checkout_time, bi_checkin_time, bi_checkout_time, pet_warning, pet_inventory, run_code, run_group, bk_no, pet_no, bk_gross_amt, bk_amt_outstanding, bk_status, cust_surname as cust_name, bi_checkin_date, bi_checkout_date, sig_photographed from tblbreed, tblbooking, tblcustomer, tblpet, tblbookingitem, tblsignature, tblrun, tblrunoccupancy where run_no=ro_run_no and ro_bk_no=bk_no and ro_pet_no=pet_no and ro_date=bi_checkin_date and cust_no=pet_cust_no and bk_no=bi_bk_no and bk_type='B' and pet_no=bi_pet_no and bk_status in ('','V','O') and pet_breed_no=breed_no and bi_checkin_date <= " + common.fn_SQLdate(Today) + " and bi_checkout_date >= " + common.fn_SQLdate(Today) + " and sig_bk_no=bk_no "

        Dim kennel As Integer = CInt(CType(param_animal.Value, common.comboPair).Value)
        ' A value of -99 adds no species filter; any other spec_no restricts pets to that species.
        If kennel <> -99 Then
            sql += " and pet_spec_no = " & kennel & " "
        End If

        ' Rows are grouped by descending sig_photographed, then ordered by pet name within each
        ' group.
        sql += " order by sig_photographed desc, pet_name"

        Me.DataSource = Nothing

        Me.DataSource = common.fn_select_da(sql)
        Me.DataMember = Me.DataMember
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportFile, New Object() {False})


    End Sub

    Private Sub lblRunWarning_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblRunWarning.BeforePrint

    End Sub

    Private Sub XrTableCell1_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles XrTableCell1.PreviewClick, XrTableCell2.PreviewClick, lblRunWarning.PreviewClick, XrTableCell5.PreviewClick, lblCustomer.PreviewClick, XrTableCell9.PreviewClick, XrTableCell16.PreviewClick, XrTableCell18.PreviewClick

    End Sub

    Private Sub XrPictureBox1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrPictureBox1.BeforePrint
        Try
            ' Only the exact value "Y" shows the picture; if reading the column throws, the
            ' picture keeps its current visibility.
            Dim sig_photographed As String = Me.GetCurrentColumnValue("sig_photographed").ToString
            If sig_photographed = "Y" Then XrPictureBox1.Visible = True Else XrPictureBox1.Visible = False
        Catch ex As Exception

        End Try

    End Sub

End Class
End Namespace
