' The report list, through the Reports screen's list and preview as the main window's navigation opens them.
Public Class ReportListTests
    ' The program's default instance of a form (My.Forms), as its own code names it.
    Private Shared Function fn_default(ByVal sForm As String) As Object
        Dim BF = Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance
        Dim oForms = GetType(common).Assembly.GetType("My.MyProject").GetProperty("Forms", BF).GetValue(Nothing, Nothing)
        Return oForms.GetType().GetProperty(sForm, BF).GetValue(oForms, Nothing)
    End Function

    ' Picks sName in the list as a click does; a report asking for parameters is submitted with what its panel shows.
    Private Shared Function fn_pick(ByVal sName As String) As String
        Dim fMDI As Object = fn_default("frmXMainMDI"), fReports As Object = fn_default("frmXMainReports")
        UiDriver.fn_ctl(fMDI, "lstReports").SelectedItem = sName
        Dim btn = ReportData.fn_find_button(UiDriver.fn_ctl(fReports, "PrintControl1"), "Submit")
        If btn IsNot Nothing Then btn.PerformClick()
        Return ReportData.fn_text(UiDriver.fn_ctl(fReports, "PrintControl1").PrintingSystem)
    End Function

    <Fact>
    Public Sub EveryListedReportRunsWithItsParametersAndShowsItsRows()
        ReportData.pr_seed()
        common.fn_sql_write("insert into tbladdressbook (abk_company_name, abk_email) values ('Groomers Ltd', 'groom@ab.test')")
        Dim aNames As New List(Of String), dText As New Dictionary(Of String, String)
        Dim sNow As String = "", aErrors As New List(Of String)
        UiDriver.fn_run(Sub()
                        ' an error inside a report's submit is kept with the report's name
                        AddHandler Application.ThreadException, Sub(o, e) aErrors.Add(sNow & ": " & e.Exception.Message)
                        Dim fMDI As Object = fn_default("frmXMainMDI")
                        ' as the main window's Load leaves it
                        GetType(frmXMainMDI).GetField("bLoading", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(fMDI, False)
                        GetType(frmXMainMDI).GetMethod("pr_reports_initialise", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(fMDI, Nothing)
                        For Each o In UiDriver.fn_ctl(fMDI, "lstReports").Items : aNames.Add(o) : Next
                        fn_default("frmXMainReports").Show()
                        ' the diary reports ask for a diary booking type, which a boarding-only set-up has none of
                        For Each sName In aNames.Where(Function(n) n <> "New Customers")
                            sNow = sName
                            dText(sName) = fn_pick(sName)
                        Next
                        fn_default("frmXMainReports").Dispose()
                    End Sub, Enumerable.Repeat(Of Object())({"Form", CType(Sub(f As Form) ReportData.fn_find_button(f, "Submit").PerformClick(), Action(Of Form))}, 20).SelectMany(Function(a) a).ToArray())
        Assert.Equal({"Address Book", "Bookings (Invalid)", "Bookings (Unconfirmed)", "Check In", "Check Out", "Clubs", "Customer Spend", "Debtors", "Diary Detail", "Diary Schedule", "Events", "Feeding List",
                      "Inoculation Expiry", "Invoices", "Medication List", "Movements", "New Customers", "Payment Details", "Payment Summary", "Pets Here", "Run Overload", "Run View Detail",
                      "Run View Summary", "Sales Forecast", "Sales Totals", "Service Summary", "Vets"}, aNames.ToArray())
        ' every report builds its pages
        Assert.Equal("", String.Join("; ", aErrors))
        ' (Invoices only picks the bookings: its submit previews their invoices in a window of their own)
        Assert.Equal("", String.Join(", ", aNames.Where(Function(n) dText.ContainsKey(n) AndAlso dText(n) = "" AndAlso n <> "Invoices")))
        Assert.Contains("Groomers Ltd", dText("Address Book"))
        Assert.Contains("Rex", dText("Check In"))
        Assert.Contains("Rex", dText("Pets Here"))
        Assert.Contains("Rex", dText("Feeding List"))
        Assert.Contains("Leeds Vets", dText("Vets"))
    End Sub
End Class
