' Builds a DevExpress report of pets whose booking spans today's date and has a signature record,
' optionally narrowed to one species. The constructor binds table cells to query columns and hooks
' page events. Before the parameter panel opens, the species list is filled from tblspecies and
' its first entry is preselected. On submit, the SQL is built, the data source is replaced and the
' panel is hidden. BeforePrint sets the title and marks the report as printed once, and each
' detail row shows a picture when the socialisation signature is "Y".
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Namespace PA
Public Class XtraJalriNoSoc
    Dim currentSortCell As XRTableCell
    ''' <summary>
    ''' Becomes True in BeforePrint, so the first parameter submit skips saving report defaults.
    ''' </summary>
    Dim bLoaded As Boolean = False
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        Me.Name = "XtraJalriNoSoc"
        param_date.Value = Today

        ' Column names must match the select list built at submit; cust_name there is an alias of
        ' cust_surname.
        cellBkNo.DataBindings.Add("Text", Me.DataSource, "bk_no")
        cellPetName.DataBindings.Add("Text", Me.DataSource, "pet_name")
        cellRunCode.DataBindings.Add("Text", Me.DataSource, "run_code")
        cellCustomer.DataBindings.Add("Text", Me.DataSource, "cust_name")
        cellBreedDesc.DataBindings.Add("Text", Me.DataSource, "breed_desc")
        cellPetWarning.DataBindings.Add("Text", Me.DataSource, "pet_warning")

        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf pr_margin_change
        AddHandler Me.PrintingSystem.PageSettingsChanged, AddressOf pr_page_settings_change

    End Sub


    Private Sub XtraJalriNoSoc_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterPrint
        ' After each print, stored defaults for "PetAdmin" and this report's name are applied, and
        ' the Parameters command is made visible again.
        pr_get_report_defaults("PetAdmin", MyBase.Name, Me)
        MyBase.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraJalriNoSoc_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' {0:ddd} gives the abbreviated day name and {0:d} the short date of today in the current
        ' culture; the second part is the selected species value.
        lblTitle.Text = String.Format("Socialisation ({0:ddd} {0:d}) ({1})", Today, param_animal.Value)
        bLoaded = True
    End Sub

    Private Sub lblTitle_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblTitle.BeforePrint
        ' Ignore
    End Sub


    Private Sub XtraJalriNoSoc_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        Dim param As DevExpress.XtraReports.Parameters.ParameterInfo
        Dim rdr As OleDb.OleDbDataReader

        For Each param In e.ParametersInformation
            If param.Parameter.Name = "param_animal" Then
                Dim animalEdit As New ComboBoxEdit
                animalEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                ' Each species row becomes a comboPair of spec_no and spec_desc, in description
                ' order.
                rdr = fn_select("select * from tblspecies order by spec_desc")
                animalEdit.Properties.Items.Clear()
                While rdr.Read
                    animalEdit.Properties.Items.Add(New comboPair(rdr("spec_no"), CStr(rdr("spec_desc"))))
                End While
                rdr.Close()

                If animalEdit.Properties.Items.Count > 1 Then
                End If
                param.Editor = animalEdit ' Set the cell editor for animals

                ' Preselecting the first item makes the parameter hold a comboPair, which the
                ' submit handler casts and reads.
                param.Parameter.Value = animalEdit.Properties.Items(0)
            End If

        Next param

    End Sub


    Private Sub XtraJalriNoSoc_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit
        Dim iSpecCode As Integer
        Dim sSQL As String
        Dim param As comboPair

        ' Defaults are saved only once the report has printed at least once.
        If bLoaded Then pr_set_report_defaults("PetAdmin", MyBase.Name, Me)

        sSQL = "select distinct cust_surname, pet_name, breed_desc, bi_est_checkin_time, bi_est_checkout_time, bi_checkin_time, bi_checkout_time, pet_warning, pet_inventory, " & _
                            "run_code, run_group, bk_no, pet_no, bk_gross_amt, bk_amt_outstanding, bk_status, cust_surname as cust_name, " & _
                            "bi_checkin_date, bi_checkout_date, sig_socialisation " & _
                            "from tblbreed, tblbooking, tblcustomer, tblpet, tblbookingitem, tblsignature, tblrun, tblrunoccupancy " & _
                            "where run_no=ro_run_no and ro_bk_no=bk_no and ro_pet_no=pet_no and ro_date=bi_checkin_date and cust_no=pet_cust_no and bk_no=bi_bk_no and bk_type='B' and pet_no=bi_pet_no " & _
                            "and bk_status in ('','V','O') and pet_breed_no=breed_no " & _
                            "and bi_checkin_date <= " & fn_SQLdate(Today) & " and bi_checkout_date >= " & fn_SQLdate(Today) & _
                            " and sig_bk_no=bk_no "
        param = param_animal.Value
        iSpecCode = param.Value
        ' A code of -99 skips the species filter; for example, code 3 appends " and pet_spec_no =
        ' 3 ".
        If iSpecCode <> -99 Then sSQL = sSQL & " and pet_spec_no = " & iSpecCode & " "
        ' In descending order a "Y" signature sorts before "N" or empty, so signed pets come
        ' first, then by name.
        sSQL = sSQL & " order by sig_socialisation desc, pet_name"

        Me.DataSource = Nothing
        Me.DataSource = fn_select_da(sSQL)
        Me.DataMember = Me.DataMember
        ' Passing False to the Parameters command hides the parameter panel once data is loaded.
        MyBase.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {False})

    End Sub

    Private Sub lblRunWarning_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles lblRunWarning.BeforePrint
        ' Ignore
    End Sub

    Private Sub XrTableCell1_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles lblCustomer.PreviewClick, XrTableCell9.PreviewClick, XrTableCell16.PreviewClick, XrTableCell18.PreviewClick, XrTableCell1.PreviewClick, XrTableCell2.PreviewClick, lblRunWarning.PreviewClick, XrTableCell5.PreviewClick
        'Do Nothing
    End Sub

    Private Sub XrPictureBox1_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles XrPictureBox1.BeforePrint
        Try
            ' Runs for each detail row; if reading the column throws, the exception is swallowed
            ' and the picture keeps its previous visibility.
            Dim sign As String = GetCurrentColumnValue("sig_socialisation").ToString
            If sign = "Y" Then
                XrPictureBox1.Visible = True
            Else
                XrPictureBox1.Visible = False
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
