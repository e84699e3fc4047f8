' Holds shared report state: report name constants, description texts, screen labels and codes,
' and public globals that pass the chosen report, email recipients and record-number lists between
' callers. pr_set_email_recipient fills the email globals from the customer table. Column sorting
' works in pairs. Before printing, fn_before_print_sort or fn_before_print_sort_custom reads the
' saved sort field, order and column name from an ini section named "Reports_" plus the report's
' name, applies them to the detail band and adds a "+" or "-" to the heading. When a heading cell
' is clicked, pr_column_sort or pr_column_sort_custom strips that marker, works out the new order,
' saves it and rebuilds the document.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace PA
Partial Public Module reports

    Public gReportSQL As String

    ''' <summary>
    ''' String values for how a report run ends: preview, print, cancel, email, or asking the user.
    ''' </summary>
    Public Const C_RPT_PREVIEW = "preview"
    Public Const C_RPT_PRINT = "print"
    Public Const C_RPT_CANCEL = "cancel"
    Public Const C_RPT_EMAIL = "email"
    Public Const C_RPT_ASK = "ask me"

    ''' <summary>
    ''' Display names of reports. gReport holds one of these texts, so callers match reports by
    ''' string equality.
    ''' </summary>
    Public Const C_REPORT_BLANK_FORMS = "Blank Forms"
    Public Const C_REPORT_CHECK_IN = "Check In"
    Public Const C_REPORT_CHECK_OUT = "Check Out"
    Public Const C_REPORT_CUSTOMERS = "Customers"
    Public Const C_REPORT_CUSTSPEND = "Customer Spend"
    Public Const C_REPORT_CUSTRETENTION = "Customer Retention"
    Public Const C_REPORT_DEBTORS = "Debtors"
    Public Const C_REPORT_FEEDING = "Feeding List"
    Public Const C_REPORT_DIARY = "Diary Schedule"
    Public Const C_REPORT_DIARY_DETAIL = "Diary Detail"
    Public Const C_REPORT_GROOMING_REMINDERS = "Grooming Reminders"
    Public Const C_REPORT_DAILY_LOG = "Daily Log"
    Public Const C_REPORT_DEFERRED_INCOME_DETAIL = "Deferred Income Detail"
    Public Const C_REPORT_DEFERRED_INCOME_SUMMARY = "Deferred Income Summary"
    Public Const C_REPORT_DEFERRED_REVENUE_DETAIL = "Deferred Revenue Detail"
    Public Const C_REPORT_DEFERRED_REVENUE_SUMMARY = "Deferred Revenue Summary"
    Public Const C_REPORT_DEFERRED_DISCOUNT = "Deferred Discount"
    Public Const C_REPORT_LABOUR_FORECAST = "Labour Forecast"
    Public Const C_REPORT_MEDICATION = "Medication List"
    Public Const C_REPORT_NEWCUST = "New Customers"
    Public Const C_REPORT_NOSHOWS = "Bookings (Invalid)"
    Public Const C_REPORT_PET_DETAILS = "Pet Details"
    Public Const C_REPORT_PICKUP = "Pickup/Dropoff"
    Public Const C_REPORT_QUOTE = "Quick Quote"
    Public Const C_REPORT_SALES = "Sales Forecast"
    Public Const C_REPORT_SALES_TOTALS = "Sales Totals"
    Public Const C_REPORT_TASKS = "Tasks"
    Public Const C_REPORT_SERVICE_SUMMARY = "Service Summary"
    Public Const C_REPORT_REGISTER = "Register (Day Camp)"
    Public Const C_REPORT_REPORT_SERVICES = "Report Services"
    Public Const C_REPORT_UNCONFIRMED = "Bookings (Unconfirmed)"
    ''' <summary>
    ''' Holds the same text as C_REPORT_PICKUP, so a comparison on gReport cannot tell these two
    ''' constants apart.
    ''' </summary>
    Public Const C_REPORT_TRANSPORT = "Pickup/Dropoff"
    Public Const C_REPORT_INOC_EXPIRY = "Inoculation Expiry"
    Public Const C_REPORT_PETS_HERE = "Pets Here"

    ''' <summary>
    ''' One-sentence descriptions shown for reports, keyed by the same suffixes as the name
    ''' constants where both exist.
    ''' </summary>
    Public Const C_REPORT_TEXT_ADDRESS_BOOK = "Prints all details of your address book entries"
    Public Const C_REPORT_TEXT_BLANK_FORMS = "Prints blank forms that allow you to take booking details if you are away from your PC"
    Public Const C_REPORT_TEXT_BOOKINGS = "Prints a booking confirmation (or acknowledgement)"
    Public Const C_REPORT_TEXT_CHECK_IN = "Prints a check in list for the selected day with customer, pet and expected arrival time"
    Public Const C_REPORT_TEXT_CHECK_OUT = "Prints a check out list for the selected day with customer, pet and expected leaving time"
    Public Const C_REPORT_TEXT_CONTRACTS = "Prints a contract between you and the customer"
    Public Const C_REPORT_TEXT_CUSTOMERS = "Prints customer details where the surname starts with the selected letters"
    Public Const C_REPORT_TEXT_CUSTSPEND = "Prints number of bookings, total spend and average spend for customers"
    Public Const C_REPORT_TEXT_CUSTRETENTION = "Prints customer retention/loyalty figures between selected dates"
    Public Const C_REPORT_TEXT_CLUBS = "Prints the register of pets for a selected club and date"
    Public Const C_REPORT_TEXT_DEBTORS = "Prints details of completed bookings where the invoice is not fully paid"
    Public Const C_REPORT_TEXT_EVENTS = "Prints a list of customers for a selected event and date"
    Public Const C_REPORT_TEXT_FEEDING = "Prints a feeding schedule for the selected day"
    Public Const C_REPORT_TEXT_FEED_CHART = "Prints a detailed feeding chart for the selected animal"
    Public Const C_REPORT_TEXT_FEED_CHART_EXT = "Prints an extended detailed feeding chart for the selected animal"
    Public Const C_REPORT_TEXT_DIARY = "Prints a daily schedule for each groomer (or hydro pool/user or walker)"
    Public Const C_REPORT_TEXT_DIARY_DETAIL = "Prints a grid showing customer and pet details for each groomer (or hydro pool/user or walker) over a 7 day period"
    Public Const C_REPORT_TEXT_GROOMING_REMINDERS = "Prints a list of pets that are overdue for making a grooming booking"
    Public Const C_REPORT_TEXT_INVOICES = "Prints an invoice including itemised service details"
    Public Const C_REPORT_TEXT_DEFERRED_INCOME_DETAIL = "Prints a report of payments received for bookings between selected dates. The report is subtotalled by animal type. Bookings that overlap are apportioned"
    Public Const C_REPORT_TEXT_DEFERRED_INCOME_SUMMARY = "Prints a report of payments received for bookings between selected dates. The report only shows summarised totals by animal type"
    Public Const C_REPORT_TEXT_DEFERRED_REVENUE_DETAIL = "Prints a report of payments received for bookings beyond a selected date. The report is subtotalled by animal type. Bookings that overlap are apportioned"
    Public Const C_REPORT_TEXT_DEFERRED_REVENUE_SUMMARY = "Prints a report of payments received for bookings beyond a selected date. The report only shows summarised totals by animal type"
    Public Const C_REPORT_TEXT_LABOUR_FORECAST = "Populates the Labour Forecast spreadsheet with PetAdmin data"
    Public Const C_REPORT_TEXT_DISCOUNT = "Prints a report of discounts given for bookings between selected dates"
    Public Const C_REPORT_TEXT_MEDICATION = "Prints a medication schedule for the selected day"
    Public Const C_REPORT_TEXT_MEDIC_CHART = "Prints a detailed medication chart for the selected animal"
    Public Const C_REPORT_TEXT_MOVEMENTS = "Prints a list of animals that need to move to another run on the selected day"
    Public Const C_REPORT_TEXT_NEWCUST = "Prints counts of the different ways that customers found us"
    Public Const C_REPORT_TEXT_NOSHOWS = "Prints bookings that have been marked as cancelled or as no-shows"
    Public Const C_REPORT_TEXT_PAYMENTS = "Print details of payments received between selected dates"
    Public Const C_REPORT_TEXT_PAYMENT_SUMMARY = "Prints totals of payments received between selected dates"
    Public Const C_REPORT_TEXT_PET_DETAILS = "Print all details relating to a selected pet including customer, vet, inoculations etc."
    Public Const C_REPORT_TEXT_REPORT_SERVICES = "Prints a list of those services configured for reporting per day for the selected animal"
    Public Const C_REPORT_TEXT_REGISTER = "Print a daily register for day camp"
    Public Const C_REPORT_TEXT_RUN_CARDS = "Print a pets run card to attach to a run"
    Public Const C_REPORT_TEXT_RUNVIEW_SUMMARY = "Prints a grid showing run occupancy over a 30 day period for an animal type"
    Public Const C_REPORT_TEXT_DAILY_LOG = "Prints a daily log of animals with tickboxes within a grid for an animal type"
    Public Const C_REPORT_TEXT_RUNVIEW_DETAIL = "Prints a grid showing run occupancy details over a 7 day period for an animal type"
    Public Const C_REPORT_TEXT_RUN_OVERLOAD = "Prints a list of runs where pets from different families are allocated together"
    Public Const C_REPORT_TEXT_SALES = "Print a sales report listing booking amounts over a selected period"
    Public Const C_REPORT_TEXT_SERVICES = "Print a list of pets for the selected day that have the selected services applied to them"
    Public Const C_REPORT_TEXT_TASKS = "Print a list of outstanding tasks between the selected dates i.e. things to do and where they are not marked as completed. If you click on the Print button from To-Do/Tasks all outstanding tasaks (regardless of date) will be printed."
    Public Const C_REPORT_TEXT_TRAINING = "Print a list of customers and traiing dates for a selected training course."
    Public Const C_REPORT_TEXT_VETS = "Print all details of the vet records"
    Public Const C_REPORT_TEXT_SERVICE_SUMMARY = "Prints totals of services and extras between selected dates for each animal type"
    Public Const C_REPORT_TEXT_UNCONFIRMED = "Prints a list of bookings between selected dates that have yet to be confirmed"
    Public Const C_REPORT_TEXT_STANDBY = "Print a list of standby customers with requested booking dates between selected dates."
    Public Const C_REPORT_TEXT_STATEMENT = "Print a customer statement of account detailing invoices and payments between selected dates."

    Public gReport As String 'name of the report (refer to above constants
    Public gToEmail, gToEmail2 As String
    ''' <summary>
    ''' All four are Integer. pr_set_email_recipient sets the first three on every call, even when
    ''' no customer is given.
    ''' </summary>
    Public gEmailCustNo, gEmailBkNo, gEmailPetNo, gEmailNo As Integer 'currently for provisional reports only
    ''' <summary>
    ''' Screen labels in the form "Area-&gt;Screen".
    ''' </summary>
    Public Const SCREEN_CHECK_IN = "Check In"
    Public Const SCREEN_CHECK_IN_ALL_PETS = "Check In->All Pets"
    Public Const SCREEN_CHECK_IN_ALL_BOOKINGS = "Check In->All Bookings"
    Public Const SCREEN_CHECK_OUT = "Check Out"
    Public Const SCREEN_CHECK_OUT_ALL_PETS = "Check Out->All Pets"
    Public Const SCREEN_CHECK_OUT_ALL_BOOKINGS = "Check Out->All Bookings"
    Public Const SCREEN_FILING_BOOKINGS_MSW = "Filing->Bookings"
    Public Const SCREEN_FILING_BOOKINGS = "Filing->Bookings (except Provisional)"
    Public Const SCREEN_FILING_BOOKINGS_P = "Filing->Bookings (only Provisional)"
    Public Const SCREEN_FILING_CUSTOMERS = "Filing->Customers"
    Public Const SCREEN_FILING_PETS = "Filing->Pets"
    Public Const SCREEN_FILING_INVOICES_MSW = "Filing->Invoices"
    Public Const SCREEN_FILING_INVOICES = "Filing->Invoices (except Provisional)"
    Public Const SCREEN_FILING_INVOICES_P = "Filing->Invoices (only Provisional)"
    Public Const SCREEN_FILING_ADHOCS = "Filing->Adhocs"
    Public Const SCREEN_FILING_PAYMENTS = "Filing->Payments"
    Public Const SCREEN_FILING_VETS = "Filing->Vets"
    Public Const SCREEN_FILING_DAILY_VIEW = "Filing->Daily View"
    Public Const SCREEN_FILING_ADDRESS = "Filing->Address Book"
    Public Const SCREEN_TODO_TASKS = "To Do->Tasks"
    Public Const SCREEN_TODO_SERVICES = "To Do->Services"
    Public Const SCREEN_TODO_MOVEMENTS = "To Do->Movements"
    Public Const SCREEN_REPORTS_CUSTOM = "Reports->Custom"
    Public Const SCREEN_INVOICE_DETAILS_MSW = "Invoice Details"
    Public Const SCREEN_INVOICE_DETAILS = "Invoice Details (except Provisional)"
    Public Const SCREEN_INVOICE_DETAILS_P = "Invoice Details (only Provisional)"
    Public Const SCREEN_PAYMENT_LIST = "Payment List"

    ''' <summary>
    ''' Single-character codes for screens. Every value in this group is distinct, and the payment
    ''' list uses the digit "1" rather than a letter.
    ''' </summary>
    Public Const SCREENLOC_CHECK_IN = "A"
    Public Const SCREENLOC_CHECK_OUT = "B"
    Public Const SCREENLOC_FILING_BOOKINGS = "C"
    Public Const SCREENLOC_FILING_BOOKINGS_P = "U"
    Public Const SCREENLOC_FILING_CUSTOMERS = "D"
    Public Const SCREENLOC_FILING_PETS = "E"
    Public Const SCREENLOC_FILING_INVOICES = "F"
    Public Const SCREENLOC_FILING_INVOICES_P = "W"
    Public Const SCREENLOC_FILING_ADHOCS = "G"
    Public Const SCREENLOC_FILING_PAYMENTS = "H"
    Public Const SCREENLOC_FILING_VETS = "I"
    Public Const SCREENLOC_FILING_DAILY_VIEW = "J"
    Public Const SCREENLOC_FILING_ADDRESS = "K"
    Public Const SCREENLOC_TODO_TASKS = "L"
    Public Const SCREENLOC_TODO_SERVICES = "M"
    Public Const SCREENLOC_TODO_MOVEMENTS = "N"
    Public Const SCREENLOC_REPORTS_CUSTOM = "O"
    Public Const SCREENLOC_INVOICE_DETAILS = "P"
    Public Const SCREENLOC_INVOICE_DETAILS_P = "X"
    Public Const SCREENLOC_PAYMENT_LIST = "1"
    Public Const SCREENLOC_CHECK_IN_ALL_PETS = "R"
    Public Const SCREENLOC_CHECK_OUT_ALL_PETS = "S"
    Public Const SCREENLOC_CHECK_IN_ALL_BOOKINGS = "Q"
    Public Const SCREENLOC_CHECK_OUT_ALL_BOOKINGS = "T"
    Public Const SCREENLOC_PICKUP = "V"

    Public gHeader As String
    Public gTranslate As Boolean
    Public gTimestamp As Boolean
    Public gPrinter As String

    ''' <summary>
    ''' These three lists are created when the module loads, so they are never Nothing unless
    ''' reassigned. Being ArrayLists, they take entries of any type, and callers must agree on what
    ''' they put in.
    ''' </summary>
    Public gBkNoList As New ArrayList 'array List of booking nos used to identify to reports which records to print
    Public gCustNoList As New ArrayList 'arraylist of customer number, used to identify reports which records to print
    Public gPetNoList As New ArrayList 'arraylist of pet number, used to identify reports which records to print

    ''' <summary>
    ''' Resets both recipient addresses before any lookup. If iCustNo is zero or negative, or no
    ''' customer row matches, both stay empty while the three numbers are still recorded.
    ''' </summary>
    Public Sub pr_set_email_recipient(ByVal iBkNo As Integer, ByVal iCustNo As Integer, ByVal iPetNo As Integer)
        Dim data As OleDb.OleDbDataReader
        gToEmail = ""
        gToEmail2 = ""
        gEmailCustNo = iCustNo
        gEmailBkNo = iBkNo
        gEmailPetNo = iPetNo
        ' Only positive customer numbers hit the database. The number is concatenated into the SQL
        ' text as its ToString form.
        If iCustNo > 0 Then
            data = fn_select("select cust_email, cust_email2 from tblcustomer where cust_no=" & iCustNo.ToString)
            If data.Read Then
                ' When the main address is blank, the secondary address is promoted to the main
                ' slot and the second slot is left empty. A customer with only cust_email2
                ' therefore still gets a primary recipient.
                If data("cust_email") <> "" Then
                    gToEmail = data("cust_email")
                    gToEmail2 = data("cust_email2")
                Else
                    gToEmail = data("cust_email2")
                    gToEmail2 = ""
                End If
            End If
            ' The reader is closed whether or not a row was read. This happens inside the iCustNo
            ' check because no reader exists otherwise.
            data.Close()
        End If
    End Sub

    ''' <summary>
    ''' Depth-first search below c. Only controls without children are compared by name, so a
    ''' container such as a table or row is never itself returned, only a leaf cell inside it. The
    ''' first match in child order wins.
    ''' </summary>
    Private Function fn_find_recur(ByVal c As XRControl, ByVal sName As String) As XRControl
        Dim ctrlX As XRControl
        Dim ctrlFound As XRControl = Nothing
        If c.HasChildren Then
            For Each ctrlX In c.Controls
                ctrlFound = fn_find_recur(ctrlX, sName)
                ' Stops at the first match so later siblings cannot overwrite it with Nothing.
                If Not ctrlFound Is Nothing Then Exit For
            Next
        Else
            If c.Name = sName Then ctrlFound = c
        End If
        Return ctrlFound
    End Function
    ''' <summary>
    ''' Walks every band in report order and each band's top-level controls, delegating to
    ''' fn_find_recur. Returns the first leaf control whose Name equals sName, or Nothing when none
    ''' does.
    ''' </summary>
    Public Function fn_find_control(ByVal xrep As XtraReport, ByVal sName As String) As XRControl
        Dim bandX As Band
        Dim ctrlX As XRControl
        Dim ctrlFound As XRControl = Nothing
        For Each bandX In xrep.Bands
            For Each ctrlX In bandX.Controls
                ctrlFound = fn_find_recur(ctrlX, sName)
                If Not ctrlFound Is Nothing Then Return ctrlFound
            Next
        Next
        Return ctrlFound
    End Function
    ''' <summary>
    ''' Reapplies a saved sort to the detail band and returns the heading control's name, or "" when
    ''' nothing was applied. That return value is what pr_column_sort_custom takes as xctrl.
    ''' </summary>
    Public Function fn_before_print_sort_custom(ByVal xrep As XtraReport, ByVal bandDetail As DetailBand) As String
        Dim ctrl As XRControl
        Dim sSortCol, sSortOrder, sCtrlName As String

        ' The three ini keys are written by pr_column_sort_custom: "sort" is the data field name
        ' taken from the clicked cell's Tag, "order" is the numeric sort order, and "column" is
        ' the heading cell's Name.
        sSortCol = inifile.fn_ini_read("Reports_" & xrep.Name, "sort")
        sSortOrder = inifile.fn_ini_read("Reports_" & xrep.Name, "order")
        sCtrlName = inifile.fn_ini_read("Reports_" & xrep.Name, "column")

        ctrl = reports.fn_find_control(xrep, sCtrlName)
        ' With no saved column, or an empty heading, nothing is touched. The Text index below
        ' needs at least one character.
        If ctrl Is Nothing OrElse ctrl.Text = "" Then
            Return ""
        Else
            ' Drops any "+" or "-" left from an earlier build, so repeated builds do not stack
            ' markers. For example, "Surname+" becomes "Surname" before a fresh marker is added.
            If ctrl.Text(Len(ctrl.Text) - 1) = "+" Or ctrl.Text(Len(ctrl.Text) - 1) = "-" Then
                ctrl.Text = Microsoft.VisualBasic.Left(ctrl.Text, Len(ctrl.Text) - 1)
            End If
            ' All three settings must be present. A half-written section leaves the heading
            ' unmarked and the band unsorted.
            If sSortCol <> "" And sSortOrder <> "" And sCtrlName <> "" Then
                bandDetail.SortFields.Add(New GroupField(sSortCol, CInt(sSortOrder)))
                ' Order 1, which pr_column_sort_custom writes for Ascending, gives "+". Any other
                ' value gives "-". For example, order "2" on heading "Town" shows "Town-".
                ctrl.Text &= IIf(CInt(sSortOrder) = 1, "+", "-")
                Return sCtrlName
            Else
                Return ""
            End If
        End If
    End Function
    ''' <summary>
    ''' Variant that returns the heading control rather than its name, for use by pr_column_sort.
    ''' Unlike the custom version, it does not strip an existing marker before adding one, and it
    ''' requires the control to exist.
    ''' </summary>
    Public Function fn_before_print_sort(ByVal xrep As XtraReport, ByVal bandDetail As DetailBand) As XRControl
        Dim ctrl As XRControl
        Dim sSortCol, sSortOrder, sCtrlName As String

        sSortCol = inifile.fn_ini_read("Reports_" & xrep.Name, "sort")
        sSortOrder = inifile.fn_ini_read("Reports_" & xrep.Name, "order")
        sCtrlName = inifile.fn_ini_read("Reports_" & xrep.Name, "column")

        ctrl = reports.fn_find_control(xrep, sCtrlName)
        If sSortCol <> "" And sSortOrder <> "" And sCtrlName <> "" And Not ctrl Is Nothing Then
            bandDetail.SortFields.Add(New GroupField(sSortCol, CInt(sSortOrder)))
            ctrl.Text &= IIf(CInt(sSortOrder) = 1, "+", "-")
            Return ctrl
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Handles a click on a heading cell (sender) when sorting is driven by the ini file. xctrl is
    ''' the name of the currently marked heading, as returned by fn_before_print_sort_custom, or ""
    ''' when none is marked.
    ''' </summary>
    Public Sub pr_column_sort_custom(ByVal xrep As DevExpress.XtraReports.UI.XtraReport,
                              ByVal bandDetail As DevExpress.XtraReports.UI.DetailBand,
                              ByVal xctrl As String,
                              ByVal sender As Object)
        Dim iOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending
        Dim ctrlX As XRControl

        If xctrl <> "" Then
            ctrlX = reports.fn_find_control(xrep, xctrl)
            If Not ctrlX Is Nothing Then
                ' Clicking the already-sorted heading while it shows "+" switches to Descending.
                ' Every other click, including on a heading marked "-" or on a different column,
                ' gives Ascending. For example, "Surname+" clicked gives Descending, and clicking
                ' "Town" after that gives Ascending.
                If CType(sender, XRTableCell).Name = xctrl Then
                    If ctrlX.Text(Len(ctrlX.Text) - 1) = "+" Then
                        iOrder = XRColumnSortOrder.Descending
                    End If
                End If

                ' Removes the last character of the previously marked heading. This assumes it
                ' carries a marker. The Text index above also needs the text to be non-empty.
                ctrlX.Text = ctrlX.Text.Remove(ctrlX.Text.Length - 1, 1)
            End If
        End If

        ' The sort field comes from the clicked cell's Tag, so every sortable heading needs a Tag
        ' holding its data field name. The order is saved as the enum's number, which
        ' fn_before_print_sort_custom reads back with CInt.
        inifile.pr_ini_write("Reports_" & xrep.Name, "sort", CType(sender, XRControl).Tag.ToString)
        inifile.pr_ini_write("Reports_" & xrep.Name, "order", CStr(iOrder))
        inifile.pr_ini_write("Reports_" & xrep.Name, "column", CType(sender, XRTableCell).Name)

        ' No sort field is set here. The new order exists only in the ini keys just written, and
        ' fn_before_print_sort_custom turns those back into a sort field and heading marker.
        bandDetail.SortFields.Clear()
        ' Rebuilds the document without asking for report parameters again, and keeps the document
        ' map hidden in the refreshed preview.
        xrep.RequestParameters = False
        xrep.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap, DevExpress.XtraPrinting.CommandVisibility.None)
        xrep.CreateDocument()
        xrep.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap, New Object() {False})

    End Sub

    ''' <summary>
    ''' Handles a heading click when sorting is held on the detail band itself. xctrl is the marked
    ''' heading returned by fn_before_print_sort, or Nothing when no sort was applied.
    ''' </summary>
    Public Sub pr_column_sort(ByVal xrep As DevExpress.XtraReports.UI.XtraReport,
                              ByVal bandDetail As DevExpress.XtraReports.UI.DetailBand,
                              ByVal xctrl As XRControl,
                              ByVal sender As Object)
        Dim sSort As String = ""
        Dim grp As New GroupField
        Dim iNum As Integer

        If Not xctrl Is Nothing Then
            sSort = xctrl.Name
            ' Strips one trailing character, the marker added by fn_before_print_sort or by an
            ' earlier call. The length check keeps Remove from failing on an empty heading.
            If xctrl.Text.Length > 0 Then
                xctrl.Text = xctrl.Text.Remove(xctrl.Text.Length - 1, 1)
            End If
        End If

        ' Index of the last current sort field. When the same column is clicked again, at least
        ' one sort field must exist, or the lookup below uses index -1.
        iNum = bandDetail.SortFields.Count - 1
        grp.FieldName = CType(sender, XRControl).Tag.ToString
        If CType(sender, XRTableCell).Name = sSort Then
            ' Re-clicking the sorted column flips its order: value 2 goes to Ascending, and any
            ' other value goes to Descending.
            If bandDetail.SortFields(iNum).SortOrder = 2 Then
                grp.SortOrder = XRColumnSortOrder.Ascending
            Else
                grp.SortOrder = XRColumnSortOrder.Descending
            End If
        Else
            ' A newly chosen column sorts Ascending, except headings whose text begins with "Age",
            ' which start Descending.
            If Mid(CType(sender, XRTableCell).Text, 1, 3) = "Age" Then
                grp.SortOrder = XRColumnSortOrder.Descending
            Else
                grp.SortOrder = XRColumnSortOrder.Ascending
            End If
        End If

        ' Replaces all existing sort fields, so only one column ever drives the order after a
        ' click.
        bandDetail.SortFields.Clear()
        bandDetail.SortFields.Add(grp)

        ' For "Age" headings the marker is inverted: Ascending shows "-" and Descending shows "+".
        ' A first click on "Age" therefore sorts Descending and displays "Age+".
        If Mid(CType(sender, XRTableCell).Text, 1, 3) = "Age" Then
            CType(sender, XRLabel).Text &= IIf(grp.SortOrder = XRColumnSortOrder.Ascending, "-", "+")
        Else
            CType(sender, XRLabel).Text &= IIf(grp.SortOrder = XRColumnSortOrder.Ascending, "+", "-")
        End If

        ' Reapplies report defaults before rebuilding, then rebuilds without a parameter prompt
        ' and with the document map hidden.
        reports.pr_set_report_defaults("PetAdmin", xrep.Name, xrep)
        xrep.RequestParameters = False
        xrep.PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap, DevExpress.XtraPrinting.CommandVisibility.None)
        xrep.CreateDocument()
        xrep.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap, New Object() {False})

        ' Saves the new sort after the rebuild. SortFields(0) is the single field added above, and
        ' its order is written as a number that fn_before_print_sort reads back with CInt.
        inifile.pr_ini_write("Reports_" & xrep.Name, "sort", bandDetail.SortFields(0).FieldName)
        inifile.pr_ini_write("Reports_" & xrep.Name, "order", CStr(bandDetail.SortFields(0).SortOrder))
        inifile.pr_ini_write("Reports_" & xrep.Name, "column", CType(sender, XRTableCell).Name)

    End Sub

    ''' <summary>
    ''' Private to this module, so only code inside reports can read or change these. Each starts
    ''' empty or Nothing.
    ''' </summary>
    Private alTrans As New ArrayList
    Private sLastReportType As String = ""
    Private sLastReportName As String = ""
    Private xLastReport As DevExpress.XtraReports.UI.XtraReport = Nothing

    Public sLSName As String
    Public iLSHeight, iLSVertical, iLSWidth, iLSHorizontal, iLSTopMargin, iLSLeftMargin, iLSTopIndent, iLSLeftIndent As Integer
    Public sLSPaperKind, sLSLandscape As String

    Private arAutoEmailType As New ArrayList
    Private arAutoEmailName As New ArrayList

End Module
End Namespace
