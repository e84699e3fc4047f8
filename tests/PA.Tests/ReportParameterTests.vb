' The report list: reports picked in the Reports list, their parameters typed
' into the preview's panel and submitted, and the rows they show.
Public Class ReportParameterTests

    'the program's default instance of a form (My.Forms), as the program's own code reaches it
    Friend Shared Function fn_default_form(ByVal sName As String) As Object
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic
        Dim oForms As Object = GetType(common).Assembly.GetType("My.MyProject").GetProperty("Forms", flags).GetValue(Nothing, Nothing)
        Return oForms.GetType().GetProperty(sName, flags).GetValue(oForms, Nothing)
    End Function

    'the report picked in the Reports list as a click picks it, each "label=value" entered in the
    'editor under that label, then Submit; the rows on its pages
    Friend Shared Function fn_run_report(ByVal sName As String, ByVal ParamArray sValues() As String) As String
        Dim fMain As Form = fn_default_form("frmXMainMDI")
        GetType(frmXMainMDI).GetField("bLoading", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(fMain, False)
        Dim oList = BookingTests.fn_member(fMain, "lstReports")
        If Not oList.Items.Contains(sName) Then oList.Items.Add(sName)
        oList.SelectedItem = Nothing
        oList.SelectedItem = sName
        Dim oPc As DevExpress.XtraPrinting.Control.PrintControl = BookingTests.fn_member(fn_default_form("frmXMainReports"), "PrintControl1")
        Dim oSubmit As Button = ReportData.fn_find_button(oPc, "Submit")
        For Each sPair As String In sValues
            Dim sLabel As String = Split(sPair, "=")(0), sValue As String = Split(sPair, "=")(1)
            Dim oPanel As Control = oSubmit.Parent
            For i As Integer = 0 To oPanel.Controls.Count - 2
                If TypeOf oPanel.Controls(i) Is Label AndAlso oPanel.Controls(i).Text = sLabel Then
                    Dim oEd As Object = oPanel.Controls(i + 1)
                    If sValue = "True" Or sValue = "False" Then
                        oEd.Checked = CBool(sValue)
                    Else
                        oEd.EditValue = sValue
                    End If
                End If
            Next
        Next
        'the button is not on screen here, so its click is raised as a click on it raises it
        If oSubmit IsNot Nothing Then GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(oSubmit, New Object() {EventArgs.Empty})
        Return ReportData.fn_text(oPc.PrintingSystem)
    End Function

    <Fact>
    Public Sub New_customers_counts_those_created_in_the_period_with_their_first_bookings_spend()
        Dim sText As String = ""
        pr_run_sta(Sub()
                                    ReportData.pr_seed()
                                    preferences.pr_read_prefs()
                                    common.fn_sql_write("update tblcustomer set cust_create_date=" & common.fn_SQLdate(Today) & " where cust_no=" & ReportData.iCust)
                                    sText = fn_run_report("New Customers", "Start Date=" & Format(Today.AddDays(-1), "yyyy-MM-dd"), "End Date=" & Format(Today.AddDays(1), "yyyy-MM-dd"))
                                End Sub)
        Assert.Contains(" 1 1 " & Format(60, "c"), sText)
    End Sub

    <Fact>
    Public Sub A_custom_report_added_in_Report_setup_and_given_location_O_is_listed_and_previews_its_rows()
        Dim sText As String = ""
        Dim sFile As String = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pa_j8_" & Guid.NewGuid.ToString("N"))).FullName, "custom.repx") ' a folder of its own, as in GridCellClickTests
        UiDriver.pr_fresh()
        preferences.pr_read_prefs()
        common.fn_sql_write("insert into tblsystem (sys_id, sys_value) values ('ZZ_NOTE', 'Custom layout row')")
        'a layout file: its "//" header line, then a detail row showing the data's sys_value
        Dim rpt As New DevExpress.XtraReports.UI.XtraReport With {.Name = "SystemList"}
        Dim oDetail As New DevExpress.XtraReports.UI.DetailBand
        Dim lbl As New DevExpress.XtraReports.UI.XRLabel With {.WidthF = 300}
        lbl.DataBindings.Add("Text", Nothing, "sys_value")
        oDetail.Controls.Add(lbl) : rpt.Bands.Add(oDetail)
        Dim ms As New IO.MemoryStream : rpt.SaveLayout(ms)
        IO.File.WriteAllText(sFile, "// custom report" & vbLf & Text.Encoding.UTF8.GetString(ms.ToArray()))
        'Report setup: Custom > Add, the file picked in the open dialog as its Open button picks it
        Dim oDlg As OpenFileDialog = Nothing
        UiDriver.fn_run(Sub()
                        Dim f As New frmXReports
                        oDlg = BookingTests.fn_member(f, "dlgFind")
                        oDlg.FileName = sFile
                        f.GetType().GetMethod("pr_load_custom_report", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {"Add", 0})
                        f.Dispose()
                    End Sub, "DialogForm", CType(Sub(fd As Form)
                                                     GetType(FileDialog).GetMethod("CleanupOnClose", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(oDlg, Nothing)
                                                     fd.DialogResult = DialogResult.OK
                                                 End Sub, Action(Of Form)))
        Assert.Equal("SystemList", fn_scalar("select custom_name from tblcustom"))
        'its locations (Report setup's Modify) with O: the Reports screen lists it; picked, it previews
        common.fn_sql_write("update tblcustom set custom_locations2='O'")
        pr_run_sta(Sub()
                                    Dim fMain As Form = fn_default_form("frmXMainMDI")
                                    GetType(frmXMainMDI).GetField("bLoading", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(fMain, False)
                                    GetType(frmXMainMDI).GetMethod("pr_load_custom", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(fMain, Nothing)
                                    Dim oList = BookingTests.fn_member(fMain, "lstCustom")
                                    oList.SelectedItem = "SystemList"
                                    sText = ReportData.fn_text(BookingTests.fn_member(fn_default_form("frmXMainReports"), "PrintControl1").PrintingSystem)
                                End Sub)
        Assert.Contains("Custom layout row", sText)
    End Sub

    <Fact>
    Public Sub Unconfirmed_bookings_need_an_include_ticked_and_then_list_the_unconfirmed_booking()
        Dim sNone As String = "", sTicked As String = ""
        ReportData.pr_seed()
        preferences.pr_read_prefs()
        Dim aMsgs As List(Of String) = UiDriver.fn_run(Sub()
                                                       sNone = fn_run_report("Bookings (Unconfirmed)", "Include =False", "Include=False")
                                                       sTicked = fn_run_report("Bookings (Unconfirmed)", "Include =True", "Include=False")
                                                   End Sub)
        'neither box ticked: the message, and no booking row
        Assert.Contains("Please tick at least one of the include options.", aMsgs)
        Assert.DoesNotContain("Smith", sNone)
        'unconfirmed ticked: the booking (status '') with its customer and amount
        Assert.Contains(ReportData.iBk & " " & ReportData.iCust & " Smith", sTicked)
    End Sub

    <Fact>
    Public Sub Debtors_lists_the_booking_ending_in_the_period_with_its_outstanding_amount()
        Dim sText As String = ""
        ReportData.pr_seed()
        preferences.pr_read_prefs()
        common.fn_sql_write("update tblbooking set bk_paid_amt=20, bk_amt_outstanding=40 where bk_no=" & ReportData.iBk)
        UiDriver.fn_run(Sub() sText = fn_run_report("Debtors", "Start Date=" & Format(Today.AddDays(-7), "yyyy-MM-dd"), "End Date=" & Format(Today.AddDays(7), "yyyy-MM-dd")))
        Assert.Contains("Smith", sText)
        Assert.Contains(Format(40, "c"), sText)
    End Sub

    <Fact>
    Public Sub A_listed_report_is_sent_by_e_mail_from_the_Reports_screen_with_its_export_attached()
        Dim sAttached As String = "", bSendShown As Boolean, bExitShown As Boolean = True
        ReportData.pr_seed()
        preferences.pr_read_prefs()
        preferences.gPrefs(661) = "D"
        UiDriver.fn_run(Sub()
                        fn_run_report("Vets")
                        Dim fRep As Form = fn_default_form("frmXMainReports")
                        For Each oItem As DevExpress.XtraBars.BarItem In CType(BookingTests.fn_member(fRep, "PrintBarManager1"), DevExpress.XtraBars.BarManager).Items
                            If oItem.Caption = "Send via E-Mail..." Then bSendShown = oItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                            If oItem.Caption = "E&xit" Then bExitShown = oItem.Visibility <> DevExpress.XtraBars.BarItemVisibility.Never
                        Next
                        CType(BookingTests.fn_member(fRep, "PrintControl1"), DevExpress.XtraPrinting.Control.PrintControl).PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.SendPdf)
                    End Sub, "frmXEmail", CType(Sub(f As Form)
                                                    sAttached = String.Join("|", CType(UiDriver.fn_ctl(f, "lstAttachments"), DevExpress.XtraEditors.ListBoxControl).Items.Cast(Of Object)().Select(Function(o) o.ToString()))
                                                    f.Close()
                                                End Sub, Action(Of Form)))
        Assert.True(bSendShown)
        Assert.False(bExitShown)
        Assert.EndsWith(".pdf", sAttached)
        Assert.Contains("Vets", sAttached)
    End Sub

    <Fact>
    Public Sub Invoices_from_the_list_preview_the_invoices_of_the_bookings_invoiced_in_the_period()
        ReportData.pr_seed()
        preferences.pr_read_prefs()
        Dim sText As String = ReportData.fn_preview(Sub() fn_run_report("Invoices", "Using=Invoice Date", "Start Date=" & Format(Today.AddDays(-1), "yyyy-MM-dd"), "End Date=" & Format(Today, "yyyy-MM-dd")))
        'the choice the submit remembers, put back for the tests after this one
        inifile.pr_ini_write("Reports_XtraBatchInvoices", "param_using", "")
        Assert.Contains("Jane Smith", sText)
        Assert.Contains(Format(60, "c"), sText)
    End Sub

    <Fact>
    Public Sub Run_view_summary_counts_pets_per_run_and_night_and_run_overload_lists_two_customers_bookings_in_a_one_place_run()
        Dim sSummary As String = "", sOverload As String = ""
        ReportData.pr_seed()
        preferences.pr_read_prefs()
        'the run for dogs, as System Setup's Runs saves it
        common.fn_sql_write("insert into tblrunspec (rsp_run_no, rsp_spec_no) values (1, 1)")
        'another customer's dog booked into the same one-place run for the same nights
        common.fn_sql_write("insert into tblcustomer (cust_surname, cust_forename) values ('Brown', 'Tom')")
        Dim iCust2 As Integer = fn_scalar("select max(cust_no) from tblcustomer")
        common.fn_sql_write("insert into tblpet (pet_cust_no, pet_name, pet_spec_no, pet_breed_no, pet_vet_no) values (" & iCust2 & ", 'Fido', 1, 1, 1)")
        UiDriver.pr_booking(iCust2, fn_scalar("select max(pet_no) from tblpet"))
        common.fn_sql_write("update tblrunoccupancy set ro_run_no=1")
        Dim sFrom As String = "Start Date=" & Format(Today, "yyyy-MM-dd"), sTo As String = "End Date=" & Format(Today.AddDays(6), "yyyy-MM-dd")
        UiDriver.fn_run(Sub()
                        sSummary = fn_run_report("Run View Summary", sFrom, sTo)
                        sOverload = fn_run_report("Run Overload", sFrom, sTo)
                    End Sub)
        'two dogs in R1 on each of the four nights: 8 pet-nights
        Assert.Contains("R1 2 2 2 2    8", sSummary)
        'each night the two bookings side by side
        Assert.Contains("Smith Rex " & (ReportData.iBk + 1) & " Brown Fido", sOverload)
    End Sub

    <Fact>
    Public Sub Movements_list_a_pet_moved_to_another_run_overnight_and_inoculation_expiry_a_pet_whose_inoculation_lapses_during_its_stay()
        Dim sMoves As String = "", sInocs As String = ""
        ReportData.pr_seed()
        preferences.pr_read_prefs()
        'the last two nights in a second run
        common.fn_sql_write("insert into tblrun (run_code, run_spec_no, run_max_no, run_inactive) values ('R2', 1, 1, '')")
        common.fn_sql_write("update tblrunoccupancy set ro_run_no=(select max(run_no) from tblrun) where ro_date>=" & common.fn_SQLdate(Today.AddDays(2)))
        'a 12-month inoculation given so that it lapses the day before the pet leaves
        common.fn_sql_write("insert into tblinnoculation (inn_desc, inn_duration_months, inn_spec_no) values ('Kennel Cough', 12, 1)")
        common.fn_sql_write("insert into tblpetinnoculation (pi_pet_no, pi_inn_no, pi_innoculation_date) values (" & ReportData.iPet & ", (select max(inn_no) from tblinnoculation), " & common.fn_SQLdate(Today.AddDays(2).AddMonths(-12)) & ")")
        UiDriver.fn_run(Sub()
                        sMoves = fn_run_report("Movements", "Start Date=" & Format(Today, "yyyy-MM-dd"), "End Date=" & Format(Today.AddDays(3), "yyyy-MM-dd"))
                        sInocs = fn_run_report("Inoculation Expiry", "Kennel Cough=True")
                    End Sub)
        Assert.Contains("Rex Smith Dog R1 R2", sMoves)
        Assert.Contains("Kennel Cough " & Format(Today.AddDays(2), "d"), sInocs)
    End Sub

End Class
