' Documents, e-mail, SMS and letters, through the report builders and forms the program's menus call.
' ReportData: a fresh database with one customer, her dog and a booking from today, and the text of a previewed report.
Module ReportData
    Public iCust, iPet, iBk As Integer

    Sub pr_seed()
        ' the merge library beside the program, as the build puts it in 002_PA/bin
        Dim sLib As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "libPA_RTF.so")
        If Not IO.File.Exists(sLib) Then IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(TestDb.StarterDb), "..", "bin", "libPA_RTF.so"), sLib)
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblcustomer (cust_surname, cust_forename, cust_addr1, cust_postcode, cust_email, cust_telno_mobile) values ('Smith', 'Jane', '1 High Street', 'AB1 2CD', 'jane@cust.test', '07700900123')")
        iCust = fn_scalar("select max(cust_no) from tblcustomer")
        common.fn_sql_write("insert into tblpet (pet_cust_no, pet_name, pet_spec_no, pet_breed_no, pet_vet_no, pet_feed_am, pet_dob) values (" & iCust & ", 'Rex', 1, 1, 1, 'Biscuits', " & common.fn_SQLdate(#1/1/2020#) & ")")
        iPet = fn_scalar("select max(pet_no) from tblpet")
        UiDriver.pr_booking(iCust, iPet)
        iBk = fn_scalar("select max(bk_no) from tblbooking")
        ' the contract's terms (System Setup "Text - Letters" only updates this row, which the starter database lacks)
        common.fn_sql_write("insert into tblsystem (sys_id, sys_value) values ('TRADING_TERMS', 'Terms and conditions')")
        common.fn_sql_write("update tblbooking set bk_gross_amt=60, bk_amt_outstanding=60, bk_inv_date=" & common.fn_SQLdate(Date.Today) & " where bk_no=" & iBk)
    End Sub

    Function fn_text(ByVal ps As DevExpress.XtraPrinting.PrintingSystemBase) As String
        Dim sb As New Text.StringBuilder
        For Each p In ps.Pages
            For Each r In DevExpress.XtraPrinting.PrintingSystemBase.Rows(p)
                sb.AppendLine(String.Join(" ", r.Select(Function(i) i.Text)))
            Next
        Next
        Return sb.ToString()
    End Function

    ''' <summary>Runs oBody (a builder with action "Preview"); the preview window's text is returned, oInPreview runs on its print control before it closes.</summary>
    Function fn_preview(ByVal oBody As Action, Optional ByVal oInPreview As Action(Of DevExpress.XtraPrinting.Control.PrintControl) = Nothing, Optional ByVal aMore() As Object = Nothing, Optional ByVal bParameters As Boolean = False) As String
        Dim sText As String = ""
        Dim aSteps As New List(Of Object)
        ' a report asking for its parameters first: its window is submitted as it stands
        If bParameters Then aSteps.AddRange({"Form", CType(Sub(f As Form) fn_find_button(f, "Submit").PerformClick(), Action(Of Form))})
        aSteps.AddRange({"Form", CType(Sub(f As Form)
                                                                  Dim pc = f.Controls.OfType(Of DevExpress.XtraPrinting.Control.PrintControl)().First()
                                                                  sText = fn_text(pc.PrintingSystem)
                                                                  If oInPreview IsNot Nothing Then oInPreview(pc)
                                                                  f.Close()
                                                              End Sub, Action(Of Form))})
        If aMore IsNot Nothing Then aSteps.AddRange(aMore)
        UiDriver.fn_run(oBody, aSteps.ToArray())
        Return sText
    End Function

    Function fn_find_button(ByVal c As Control, ByVal sText As String) As Button
        For Each o As Control In c.Controls
            If TypeOf o Is Button AndAlso o.Text = sText Then Return o
            Dim b = fn_find_button(o, sText)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function
End Module

Public Class DocumentAndMessageTests
    <Fact>
    Public Sub BookingDocumentsPreviewTheCustomerAndBooking()
        ReportData.pr_seed()
        Dim s = ReportData.fn_preview(Sub() reports.pr_runreport_invoice(ReportData.iBk, ReportData.iCust, "Preview"))
        Assert.Contains("Invoice", s) : Assert.Contains("Jane Smith", s) : Assert.Contains("60.00", s)
        s = ReportData.fn_preview(Sub() reports.pr_runreport_statement(ReportData.iCust, Date.Today, Date.Today, "Preview"), bParameters:=True)
        Assert.Contains("Statement of Account", s) : Assert.Contains("Jane Smith", s)
        For Each oRun As Action In {Sub() reports.pr_runreport_contract(ReportData.iBk, ReportData.iCust, "Preview"), Sub() reports.pr_runreport_ack(ReportData.iBk, ReportData.iCust, "Preview"), Sub() reports.pr_runreport_conf(ReportData.iBk, ReportData.iCust, "Preview")}
            Assert.Contains("Smith", ReportData.fn_preview(oRun))
        Next
        ' the invoice of all the day's bookings
        Assert.Contains("Jane Smith", ReportData.fn_preview(Sub() reports.pr_runreport_invoice_all(" and bk_no=" & ReportData.iBk, "Preview")))
    End Sub

    <Fact>
    Public Sub AStatementWhoseEndDateIsBeforeItsStartListsThePeriodsInvoice()
        ReportData.pr_seed()
        Dim s = ReportData.fn_preview(Sub() reports.pr_runreport_statement(ReportData.iCust, Date.Today.AddDays(7), Date.Today.AddDays(-7), "Preview"), bParameters:=True)
        Assert.Contains("Invoice (", s)
    End Sub

    <Fact>
    Public Sub DayListsAndCareSheetsListTheDaysPet()
        ReportData.pr_seed()
        Assert.Contains("Rex", ReportData.fn_preview(Sub() reports.pr_runreport_checkin(Date.Today, "Boarding", "Preview")))
        Assert.Contains("Rex", ReportData.fn_preview(Sub() reports.pr_runreport_feed_chart(ReportData.iBk, ReportData.iCust, ReportData.iPet, "Rex", "Preview")))
        Assert.Contains("Rex", ReportData.fn_preview(Sub() reports.pr_runreport_medic_chart(ReportData.iBk, ReportData.iCust, ReportData.iPet, "Rex", "Preview")))
        Assert.Contains("Rex", ReportData.fn_preview(Sub() reports.pr_runreport_runcard(ReportData.iBk, ReportData.iCust, ReportData.iPet, Date.Today, "Preview")))
        ' checking out in three days
        common.fn_sql_write("update tblbookingitem set bi_checkout_date=" & common.fn_SQLdate(Date.Today.AddDays(3)))
        Assert.Contains("Rex", ReportData.fn_preview(Sub() reports.pr_runreport_checkout(Date.Today.AddDays(3), "Boarding", "Preview")))
    End Sub

    <Fact>
    Public Sub PrintingFromThePreviewIsLoggedAndEmailingAttachesTheExport()
        ReportData.pr_seed()
        preferences.gPrefs(661) = "D"
        Dim sAttached As String = ""
        ReportData.fn_preview(Sub() reports.pr_runreport_statement(ReportData.iCust, Date.Today, Date.Today, "Preview"),
                         Sub(pc)
                             pc.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect)
                             pc.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.SendCsv)
                         End Sub,
                         {"frmXEmail", CType(Sub(f As Form)
                                                 sAttached = String.Join("|", CType(UiDriver.fn_ctl(f, "lstAttachments"), DevExpress.XtraEditors.ListBoxControl).Items.Cast(Of Object)().Select(Function(o) o.ToString()))
                                                 Assert.Equal("jane@cust.test", UiDriver.fn_ctl(f, "txtTo").Text)
                                                 f.Close()
                                             End Sub, Action(Of Form))}, True)
        Assert.Equal("Statement", fn_scalar("select hist_report from tblhistory where hist_type='Print'"))
        Assert.EndsWith(".csv", sAttached)
        Assert.Contains("Jane Smith", IO.File.ReadAllText(sAttached.Replace("\", "/")))
    End Sub

    <Fact>
    Public Sub AFailedSmsIsLoggedWithItsMergedText()
        ReportData.pr_seed()
        inifile.pr_ini_write("Global", "SMSGatewayURL", "http://127.0.0.1:9")
        Dim aMsgs = UiDriver.fn_run(Sub() Call New frmXSMS().ShowDialog(ReportData.iBk, ReportData.iCust, ReportData.iPet), "frmXSMS",
                                Sub(f As Form)
                                    UiDriver.fn_ctl(f, "memoText").Text = "Hello <cust_forename>, Rex is ready."
                                    UiDriver.fn_ctl(f, "btnOK").PerformClick()
                                    ' a failed send leaves the window open
                                    f.Close()
                                End Sub)
        inifile.pr_ini_write("Global", "SMSGatewayURL", "")
        Assert.Equal("Hello Jane, Rex is ready.", fn_scalar("select hist_msg from tblhistory where hist_type='SMS'"))
        Assert.Equal("[Failed to send]", fn_scalar("select hist_subject from tblhistory where hist_type='SMS'"))
    End Sub

    <Fact>
    Public Sub RtfLettersAreMergedForThePetAndPreviewed()
        ReportData.pr_seed()
        Dim sTemplate As String = IO.Path.Combine(IO.Path.GetTempPath(), "pa_test_letter.rtf")
        IO.File.WriteAllText(sTemplate, "{\rtf1\ansi {\fonttbl{\f0 Arial;}}\f0 Dear <cust_forename> <cust_surname>,\par <petlist><pet_name> \par </petlist>}")
        common.fn_sql_write("insert into tblrtf (rtf_name, rtf_path, rtf_locations, rtf_email_no, rtf_advanced) values ('Welcome', '" & sTemplate & "', 'A', 0, '')")
        Dim s = ReportData.fn_preview(Sub() msword.pr_create_RTF_report("Welcome", ReportData.iBk, ReportData.iCust, ReportData.iPet, "Preview"))
        Assert.Contains("Dear Jane Smith", s)
        Assert.Contains("Rex", s)
    End Sub

    <Fact>
    Public Sub CustomReportsRunFromTheirStoredLayout()
        ReportData.pr_seed()
        Dim rpt As New DevExpress.XtraReports.UI.XtraReport With {.Name = "OwnList"}
        Dim band As New DevExpress.XtraReports.UI.DetailBand()
        band.Controls.Add(New DevExpress.XtraReports.UI.XRLabel With {.Text = "Our own list", .WidthF = 300, .HeightF = 25})
        rpt.Bands.Add(band)
        Dim ms As New IO.MemoryStream
        rpt.SaveLayout(ms)
        common.fn_sql_write("insert into tblcustom (custom_name, custom_locations1, custom_locations2, custom_email_no, custom_data) values ('Own list', 'O', 'D', 0, '" & Text.Encoding.UTF8.GetString(ms.ToArray()).Replace("'", "''") & "')")
        Assert.Contains("Our own list", ReportData.fn_preview(Sub() reports.pr_run_custom_report("Own list", Date.Today, Date.Today, Date.Today, 0, ReportData.iCust, 0, "", 0, "Preview")))
    End Sub

    <Fact>
    Public Sub EmailTemplatesGoByTheMailRoutePreference()
        ReportData.pr_seed()
        common.fn_sql_write("insert into tblemail (email_subject, email_body, email_html) values ('Booking for <pet_name>', 'Dear <cust_forename>', 'N')")
        common.fn_sql_write("insert into tblemailtemplate (et_name, et_email_no, et_locations) values ('Reminder', " & fn_scalar("select max(email_no) from tblemail") & ", 'D')")
        Dim oRun As Action = Sub() reports.pr_run_email_template("Reminder", Date.Today, Date.Today, Date.Today, ReportData.iBk, ReportData.iCust, ReportData.iPet, "B", 0, "")
        ' D: the program's own e-mail window, filled from the template
        preferences.gPrefs(661) = "D"
        Dim sSubject As String = ""
        UiDriver.fn_run(oRun, "frmXEmail", Sub(f As Form)
                                           sSubject = UiDriver.fn_ctl(f, "txtSubject").Text
                                           f.Close()
                                       End Sub)
        Assert.Equal("Booking for Rex", sSubject)
        ' T: Thunderbird is looked for where Windows installs it
        preferences.gPrefs(661) = "T"
        Assert.Contains("Cannot find Thunderbird installation.", UiDriver.fn_run(oRun))
        ' any other: Outlook, whose mail lands in the e-mail folder
        preferences.gPrefs(661) = "U"
        Dim sFolder As String = common.fn_folder("email").Replace("\", "/")
        Dim aBefore = IO.Directory.GetFiles(sFolder, "*.eml")
        UiDriver.fn_run(oRun)
        Dim sMail As String = IO.File.ReadAllText(IO.Directory.GetFiles(sFolder, "*.eml").Except(aBefore).Single())
        Assert.Contains("jane@cust.test", sMail) : Assert.Contains("Booking for Rex", sMail)
    End Sub

    <Fact>
    Public Sub AddressLabelsAreLaidOutInThePreviewAndPrintTheChosenCustomers()
        ReportData.pr_seed()
        common.fn_sql_write("update tblcustomer set cust_nopromotion=''")
        ' Add: the layout is entered in the preview's parameters and kept when the preview closes
        ReportData.fn_preview(Sub() reports.fn_runreport_label_sheet("Add", -1),
                         Sub(pc)
                             Dim p As Control = pc.Controls.OfType(Of Panel)().First(Function(c) c.Controls.Count > 0)
                             Dim aBoxes = p.Controls(0).Controls.OfType(Of TextBox)().ToList()
                             aBoxes(0).Text = "L7163" : aBoxes(2).Text = "991"
                             ReportData.fn_find_button(p, "Submit").PerformClick()
                         End Sub)
        Assert.Equal(991, CInt(fn_scalar("select ls_width from tbllabelsheet where ls_name='L7163'")))
        ' Show: the stored sheet lists the chosen customers only
        common.fn_sql_write("insert into tblcustomer (cust_surname, cust_forename, cust_addr1, cust_nopromotion) values ('Brown', 'Tom', '22 Mill Road', '')")
        Dim s = ReportData.fn_preview(Sub() reports.fn_runreport_label_sheet("Show", fn_scalar("select max(ls_no) from tbllabelsheet"), New ArrayList From {ReportData.iCust}))
        Assert.Contains("1 High Street", s) : Assert.DoesNotContain("Mill Road", s)
    End Sub

    <Fact>
    Public Sub ALabelSheetOnLetterInLandscapeKeepsItsPaperWhenItsLayoutIsSubmitted()
        ReportData.pr_seed()
        common.fn_sql_write("insert into tbllabelsheet (ls_name, ls_height, ls_width, ls_vertical, ls_horizontal, ls_top_margin, ls_left_margin, ls_top_indent, ls_left_indent, ls_paper_kind, ls_orientation) values ('US', 300, 500, 310, 510, 20, 10, 25, 25, 'Letter', 'Landscape')")
        Dim iLs As Integer = fn_scalar("select max(ls_no) from tbllabelsheet")
        ' Modify: the stored sheet's parameters are submitted unchanged; a save, if asked, is answered Yes
        ReportData.fn_preview(Sub() reports.fn_runreport_label_sheet("Modify", iLs), Sub(pc) ReportData.fn_find_button(pc, "Submit").PerformClick())
        Assert.Equal("Letter", fn_scalar("select ls_paper_kind from tbllabelsheet where ls_no=" & iLs))
        Assert.Equal("Landscape", fn_scalar("select ls_orientation from tbllabelsheet where ls_no=" & iLs))
    End Sub

    <Fact>
    Public Sub LogsListTheMessagesOfTheirKind()
        ReportData.pr_seed()
        For Each sType As String In {"SMS", "Print", "Email Direct"}
            common.fn_sql_write("insert into tblhistory (hist_cust_no, hist_bk_no, hist_date, hist_type, hist_report, hist_destination, hist_subject, hist_msg) values (" & ReportData.iCust & ", " & ReportData.iBk & ", " & common.fn_SQLdate(Date.Today) & ", '" & sType & "', 'R " & sType & "', '', '', '')")
        Next
        Dim aSeen As New List(Of String)
        For Each sKind As String In {"S", "P", "E"}
            UiDriver.fn_run(Sub() Call New frmXHistory().ShowDialog(sKind), "frmXHistory",
                        Sub(f As Form)
                            Dim v As DevExpress.XtraGrid.Views.Grid.GridView = UiDriver.fn_ctl(f, "viewHistory")
                            aSeen.Add(v.RowCount & " " & v.GetRowCellValue(0, "hist_report"))
                            f.Close()
                        End Sub)
        Next
        Assert.Equal({"1 R SMS", "1 R Print", "1 R Email Direct"}, aSeen.ToArray())
    End Sub

    <Fact>
    Public Sub MsWordItemsSayTheyAreNoLongerSupported()
        ReportData.pr_seed()
        Dim aMsgs = UiDriver.fn_run(Sub() msword.pr_create_MSW_report("Letter", ReportData.iBk, ReportData.iCust, ReportData.iPet))
        Assert.Contains("no longer supported", String.Join(" ", aMsgs))
    End Sub
End Class
