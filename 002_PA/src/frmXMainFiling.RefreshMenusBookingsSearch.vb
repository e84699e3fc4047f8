Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Refresh"

    Public Sub pr_refresh_all()
        bLoaded = False
        pr_load_custom_reports()
        pr_load_email_templates()
        pr_load_RTF_reports()
        pr_load_builtin_reports()
        ' Runs after the loaders, so that the items added from the database get the output menu too.
        For Each mnuBar As DevExpress.XtraBars.BarSubItem In New DevExpress.XtraBars.BarSubItem() {mnuBookingsReport, mnuCustomersReport, mnuPetsReport, mnuInvoicesReport, mnuAdhocsReport, mnuPmtsReport, mnuDailyReport, mnuVetsReport, mnuAddrReport}
            pr_load_print_popup(mnuBar)
        Next
        bLoaded = True
        pr_refresh_gridstyle()
        pr_refresh_data()
    End Sub

    Public Sub pr_refresh_gridstyle()
        ' viewDaily keeps its own appearance and does not take the shared scheme.
        gScheme.LoadScheme(gGridStyle, viewBookings)
        gScheme.LoadScheme(gGridStyle, viewCustomers)
        gScheme.LoadScheme(gGridStyle, viewPets)
        gScheme.LoadScheme(gGridStyle, viewInvoices)
        gScheme.LoadScheme(gGridStyle, viewAdhocs)
        gScheme.LoadScheme(gGridStyle, viewPayments)
        gScheme.LoadScheme(gGridStyle, viewVets)
        gScheme.LoadScheme(gGridStyle, viewAddress)
        gScheme.LoadScheme(gGridStyle, viewInsurers)
    End Sub

    'reloads the selected tab, keeping its search
    Public Sub pr_refresh_data()
        Select Case Me.tabFiling.SelectedTabPage.Name
            Case "tabbookings" : pr_populate_bookings(False)
            Case "tabcustomers" : pr_populate_customers(False)
            Case "tabpets" : pr_populate_pets(False)
            Case "tabinvoices" : pr_populate_invoices(False)
            Case "tabadhocs" : pr_populate_adhocs(False)
            Case "tabpayments" : pr_populate_payments(False)
            Case "tabrunview" : pr_populate_daily_view(viewDaily.TopRowIndex)
            Case "tabvets" : pr_populate_vets(False)
            Case "tabaddressbook" : pr_populate_address_book(False)
            Case "tabinsurers" : pr_populate_insurers(False)
        End Select
    End Sub

#End Region

#Region "Menus"

    ''' <summary>
    ''' Every report item except the e-mail templates gets the output menu (Preview / Email / Print /
    ''' Print x 2) as its drop-down, as on the Check In screen.
    ''' </summary>
    Private Sub pr_load_print_popup(ByVal mnuBar As DevExpress.XtraBars.BarSubItem)
        For Each lnkBar As DevExpress.XtraBars.BarItemLink In mnuBar.ItemLinks
            If TypeOf lnkBar.Item Is DevExpress.XtraBars.BarSubItem Then
                pr_load_print_popup(lnkBar.Item)
            ElseIf TypeOf lnkBar.Item Is DevExpress.XtraBars.BarButtonItem AndAlso Mid(lnkBar.Item.Tag & "", 1, 8) <> "Template" Then
                Dim mnu As DevExpress.XtraBars.BarButtonItem = lnkBar.Item
                mnu.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
                mnu.ActAsDropDown = True
                mnu.DropDownControl = PopupPrint
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds each RTF letter to the report menus, placed by the letters in rtf_locations as the
    ''' e-mail templates are: C/U split the bookings menu and F/W the invoices menu into
    ''' "RTF_bookings" and "RTF_provisional" items.
    ''' </summary>
    Private Sub pr_load_RTF_reports()
        Dim arMenus() As DevExpress.XtraBars.BarSubItem = {mnuBookingsReport, mnuCustomersReport, mnuPetsReport, mnuInvoicesReport, mnuAdhocsReport, mnuPmtsReport, mnuVetsReport, mnuDailyReport, mnuAddrReport}
        Dim sLetters As String = "CDEFGHIJK"
        Dim sProvisional As String = "U  W     "
        Dim i As Integer
        Dim bAll, bProvisional As Boolean

        For Each mnuBar As DevExpress.XtraBars.BarSubItem In arMenus
            pr_clear_menu_items("RTF", mnuBar) : pr_clear_menu_items("RTF_bookings", mnuBar) : pr_clear_menu_items("RTF_provisional", mnuBar)
        Next

        Dim rdrRTF As OleDb.OleDbDataReader = common.fn_select("select rtf_name, rtf_locations from tblrtf order by 1")
        While rdrRTF.Read
            For i = 0 To arMenus.Length - 1
                bAll = InStr(rdrRTF("rtf_locations"), Mid(sLetters, i + 1, 1)) > 0
                bProvisional = Mid(sProvisional, i + 1, 1) <> " " AndAlso InStr(rdrRTF("rtf_locations"), Mid(sProvisional, i + 1, 1)) > 0
                If bAll And (bProvisional Or Mid(sProvisional, i + 1, 1) = " ") Then
                    pr_add_menu_item(rdrRTF("rtf_name"), "RTF", arMenus(i))
                ElseIf bAll Then
                    pr_add_menu_item(rdrRTF("rtf_name"), "RTF_bookings", arMenus(i))
                ElseIf bProvisional Then
                    pr_add_menu_item(rdrRTF("rtf_name"), "RTF_provisional", arMenus(i))
                End If
            Next
        End While
        rdrRTF.Close()
    End Sub

    ''' <summary>
    ''' The Run View's Run Card, Run View Summary and Run View Detail items show only when their Tag
    ''' holds Active: the report's rep_active, as on the Check In screen.
    ''' </summary>
    Private Sub pr_load_builtin_reports()
        Dim data_load As OleDb.OleDbDataReader = fn_select("select rep_name, rep_active from tblreport")
        Do While data_load.Read
            Select Case data_load("rep_name")
                Case "Run Cards" : mnuDailyPreviewRunCard.Tag = data_load("rep_active")
                Case "Run View Summary" : mnuDailyPreviewSummary.Tag = data_load("rep_active")
                Case "Run View Detail" : mnuDailyPreviewDetail.Tag = data_load("rep_active")
            End Select
        Loop
        data_load.Close()
    End Sub

    Private Sub pr_clear_menu_items(ByVal sTag As String, ByVal mnuBar As DevExpress.XtraBars.BarSubItem)
        ' Items are hidden rather than removed so that pr_add_menu_item can bring them back.
        For Each lnkBar As DevExpress.XtraBars.BarItemLink In mnuBar.ItemLinks
            If lnkBar.Item.Tag = sTag Then
                lnkBar.Item.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
        Next
    End Sub

    Private Sub pr_add_menu_item(ByVal sCaption As String, ByVal sTag As String, ByVal mnuBar As DevExpress.XtraBars.BarSubItem)
        'reuse a hidden item with the same tag, else create a new menu item
        For Each lnkMenu As DevExpress.XtraBars.BarItemLink In mnuBar.ItemLinks
            If lnkMenu.Item.Tag = sTag And lnkMenu.Item.Visibility = DevExpress.XtraBars.BarItemVisibility.Never Then
                lnkMenu.Item.Caption = sCaption
                lnkMenu.Item.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Exit Sub
            End If
        Next

        Dim mnu As New DevExpress.XtraBars.BarButtonItem
        mnu.Caption = sCaption
        mnu.Tag = sTag
        mnuBar.AddItem(mnu)
        AddHandler mnu.ItemClick, AddressOf menu_ItemClick
    End Sub

#End Region

#Region "Bookings"

    Public Function fn_modify_booking(ByVal iBkNo As Integer) As DialogResult

        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Return DialogResult.Cancel

        'allow the user to keep the original rates when the rates have changed since
        Select Case fn_rates_have_changed(iBkNo)
            Case DialogResult.Cancel
                Return DialogResult.Cancel
            Case DialogResult.Yes
                gBk.bOriginalRates = True
            Case Else
                gBk.bOriginalRates = False
        End Select

        pr_get_booking(iBkNo, -1)
        Return pr_booking("Modify", "Boarding", iBkNo, 0, #1/1/1970#, #1/1/1970#, "")

    End Function

    Private Sub pr_populate_bookings(Optional ByVal bReset As Boolean = False)
        Dim oDataRead As OleDb.OleDbDataReader
        Dim sSQL As String
        Dim oSearchRecord As search.SearchRecord = Nothing
        Dim iBkNo As Integer = -999
        Dim bEvents As Boolean

        If bLoaded = False Then Exit Sub
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_VIEW, False) = False Then
            gcBookings.Visible = False
            pr_access_denied(gcBookings)
            Exit Sub
        End If
        gcBookings.Visible = True
        Me.Cursor = Cursors.WaitCursor

        bEvents = (CStr(cmbBookingsType.SelectedItem) = "Events")

        ' one row per pet, so the pets of a booking come together in bk_no order; events have no pets
        sSQL = "select bk_no, cust_no, cust_surname + ' (' + cust_title + ')' as cust_surname, cust_forename, " &
            "bk_start_date, bk_start_time, bk_end_date, bk_end_time, bk_status, bk_diary_count, bk_ev_places, bk_memo, bk_create_date, bk_day, " &
            "bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9, " &
            "cust_telno_home, cust_telno_work, cust_telno_mobile, cust_telno_mobile2, cust_email, cust_email2, " &
            "cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9, " &
            "(select ev_name from tblevent where ev_no=bk_ev_no) as ev_name, " &
            "(select loc_name from tblevent, tbllocation where ev_no=bk_ev_no and loc_no=ev_loc_no) as loc_name, " &
            "(select tr_name from tbltraining where tr_no=bk_tr_no) as tr_name "
        If bEvents Then
            sSQL &= "from tblcustomer, tblbooking where cust_no=bk_cust_no and bk_type=? and bk_status<>'A' "
        Else
            sSQL &= ", pet_no, pet_name, spec_desc, breed_desc, " &
                "pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9 " &
                "from tblcustomer, tblbooking, tblbookingitem, tblpet, tblspecies, tblbreed " &
                "where cust_no=bk_cust_no and bk_no=bi_bk_no and pet_no=bi_pet_no and pet_spec_no=spec_no and pet_breed_no=breed_no " &
                "and bk_type=? and bk_status<>'A' "
        End If
        sSQL &= fn_show(cmbBookingsType, cmbBookingsShow) & " order by bk_no"

        oDataRead = fn_select_param(sSQL, fn_dbbktype(CStr(cmbBookingsType.SelectedItem)))
        arRecords.Clear()
        Do While oDataRead.Read = True
            If CStr(cmbBookingsType.SelectedItem) = "Boarding" Then
                ' a bk_day of "Y" is a day booking, an empty one a night booking
                If chkBookingsDay.Checked = False And oDataRead("bk_day") = "Y" Then Continue Do
                If chkBookingsNight.Checked = False And oDataRead("bk_day") = "" Then Continue Do
            End If

            If oDataRead("bk_no") <> iBkNo Then
                oSearchRecord = New search.SearchRecord
                oSearchRecord.bk_no = CInt(oDataRead("bk_no"))
                oSearchRecord.cust_no = CInt(oDataRead("cust_no"))
                oSearchRecord.cust_surname = oDataRead("cust_surname")
                oSearchRecord.cust_forename = oDataRead("cust_forename")
                oSearchRecord.bk_day = oDataRead("bk_day")
                oSearchRecord.bk_start_date = oDataRead("bk_start_date")
                oSearchRecord.bk_start_time = oDataRead("bk_start_time")
                oSearchRecord.bk_end_date = oDataRead("bk_end_date")
                oSearchRecord.bk_end_time = oDataRead("bk_end_time")
                ' both end days count: the 1st to the 3rd is 3 days
                oSearchRecord.bk_days = DateDiff("d", oDataRead("bk_start_date"), oDataRead("bk_end_date")) + 1
                oSearchRecord.bk_status = oDataRead("bk_status")
                oSearchRecord.bk_diary_count = oDataRead("bk_diary_count")
                oSearchRecord.bk_ev_places = oDataRead("bk_ev_places")
                oSearchRecord.bk_memo = oDataRead("bk_memo")
                If Not IsDBNull(oDataRead("bk_create_date")) Then oSearchRecord.bk_create_date = oDataRead("bk_create_date")
                oSearchRecord.ev_name = IIf(IsDBNull(oDataRead("ev_name")), "", oDataRead("ev_name"))
                oSearchRecord.loc_name = IIf(IsDBNull(oDataRead("loc_name")), "", oDataRead("loc_name"))
                oSearchRecord.tr_name = IIf(IsDBNull(oDataRead("tr_name")), "", oDataRead("tr_name"))
                oSearchRecord.cust_telno_home = oDataRead("cust_telno_home")
                oSearchRecord.cust_telno_work = oDataRead("cust_telno_work")
                oSearchRecord.cust_telno_mobile = oDataRead("cust_telno_mobile")
                oSearchRecord.cust_telno_mobile2 = oDataRead("cust_telno_mobile2")
                oSearchRecord.cust_email = oDataRead("cust_email")
                oSearchRecord.cust_email2 = oDataRead("cust_email2")
                If gPrefs(60) = "Y" Then oSearchRecord.cust_custom1 = oDataRead("cust_custom1")
                If gPrefs(62) = "Y" Then oSearchRecord.cust_custom2 = oDataRead("cust_custom2")
                If gPrefs(64) = "Y" Then oSearchRecord.cust_custom3 = oDataRead("cust_custom3")
                If gPrefs(220) = "Y" Then oSearchRecord.cust_custom4 = oDataRead("cust_custom4")
                If gPrefs(222) = "Y" Then oSearchRecord.cust_custom5 = oDataRead("cust_custom5")
                If gPrefs(224) = "Y" Then oSearchRecord.cust_custom6 = oDataRead("cust_custom6")
                If gPrefs(226) = "Y" Then oSearchRecord.cust_custom7 = oDataRead("cust_custom7")
                If gPrefs(228) = "Y" Then oSearchRecord.cust_custom8 = oDataRead("cust_custom8")
                If gPrefs(230) = "Y" Then oSearchRecord.cust_custom9 = oDataRead("cust_custom9")
                If gPrefs(268) = "Y" Then oSearchRecord.bk_custom1 = oDataRead("bk_custom1")
                If gPrefs(270) = "Y" Then oSearchRecord.bk_custom2 = oDataRead("bk_custom2")
                If gPrefs(272) = "Y" Then oSearchRecord.bk_custom3 = oDataRead("bk_custom3")
                If gPrefs(274) = "Y" Then oSearchRecord.bk_custom4 = oDataRead("bk_custom4")
                If gPrefs(276) = "Y" Then oSearchRecord.bk_custom5 = oDataRead("bk_custom5")
                If gPrefs(278) = "Y" Then oSearchRecord.bk_custom6 = oDataRead("bk_custom6")
                If gPrefs(280) = "Y" Then oSearchRecord.bk_custom7 = oDataRead("bk_custom7")
                If gPrefs(282) = "Y" Then oSearchRecord.bk_custom8 = oDataRead("bk_custom8")
                If gPrefs(284) = "Y" Then oSearchRecord.bk_custom9 = oDataRead("bk_custom9")
                oSearchRecord.pet_count = 0
                arRecords.Add(oSearchRecord)
                iBkNo = oDataRead("bk_no")
            End If

            If Not bEvents Then
                ' each further pet adds a line, e.g. "Rex" & vbNewLine & "Bella"
                If oSearchRecord.pet_count = 0 Then
                    oSearchRecord.pet_no_list = CStr(oDataRead("pet_no"))
                    oSearchRecord.pet_name = oDataRead("pet_name")
                    oSearchRecord.spec_desc = oDataRead("spec_desc")
                    oSearchRecord.breed_desc = oDataRead("breed_desc")
                    If gPrefs(241) = "Y" Then oSearchRecord.pet_custom1 = oDataRead("pet_custom1")
                    If gPrefs(243) = "Y" Then oSearchRecord.pet_custom2 = oDataRead("pet_custom2")
                    If gPrefs(245) = "Y" Then oSearchRecord.pet_custom3 = oDataRead("pet_custom3")
                    If gPrefs(247) = "Y" Then oSearchRecord.pet_custom4 = oDataRead("pet_custom4")
                    If gPrefs(249) = "Y" Then oSearchRecord.pet_custom5 = oDataRead("pet_custom5")
                    If gPrefs(251) = "Y" Then oSearchRecord.pet_custom6 = oDataRead("pet_custom6")
                    If gPrefs(253) = "Y" Then oSearchRecord.pet_custom7 = oDataRead("pet_custom7")
                    If gPrefs(255) = "Y" Then oSearchRecord.pet_custom8 = oDataRead("pet_custom8")
                    If gPrefs(257) = "Y" Then oSearchRecord.pet_custom9 = oDataRead("pet_custom9")
                Else
                    oSearchRecord.pet_no_list = oSearchRecord.pet_no_list & vbNewLine & oDataRead("pet_no")
                    oSearchRecord.pet_name = oSearchRecord.pet_name & vbNewLine & oDataRead("pet_name")
                    oSearchRecord.spec_desc = oSearchRecord.spec_desc & vbNewLine & oDataRead("spec_desc")
                    oSearchRecord.breed_desc = oSearchRecord.breed_desc & vbNewLine & oDataRead("breed_desc")
                    If gPrefs(241) = "Y" Then oSearchRecord.pet_custom1 = oSearchRecord.pet_custom1 & vbNewLine & oDataRead("pet_custom1")
                    If gPrefs(243) = "Y" Then oSearchRecord.pet_custom2 = oSearchRecord.pet_custom2 & vbNewLine & oDataRead("pet_custom2")
                    If gPrefs(245) = "Y" Then oSearchRecord.pet_custom3 = oSearchRecord.pet_custom3 & vbNewLine & oDataRead("pet_custom3")
                    If gPrefs(247) = "Y" Then oSearchRecord.pet_custom4 = oSearchRecord.pet_custom4 & vbNewLine & oDataRead("pet_custom4")
                    If gPrefs(249) = "Y" Then oSearchRecord.pet_custom5 = oSearchRecord.pet_custom5 & vbNewLine & oDataRead("pet_custom5")
                    If gPrefs(251) = "Y" Then oSearchRecord.pet_custom6 = oSearchRecord.pet_custom6 & vbNewLine & oDataRead("pet_custom6")
                    If gPrefs(253) = "Y" Then oSearchRecord.pet_custom7 = oSearchRecord.pet_custom7 & vbNewLine & oDataRead("pet_custom7")
                    If gPrefs(255) = "Y" Then oSearchRecord.pet_custom8 = oSearchRecord.pet_custom8 & vbNewLine & oDataRead("pet_custom8")
                    If gPrefs(257) = "Y" Then oSearchRecord.pet_custom9 = oSearchRecord.pet_custom9 & vbNewLine & oDataRead("pet_custom9")
                End If
                oSearchRecord.pet_count = oSearchRecord.pet_count + 1
            End If
        Loop
        oDataRead.Close()

        pr_cust_custom_columns(viewBookings)
        pr_pet_custom_columns(viewBookings)
        pr_bk_custom_columns(viewBookings)

        ' after the read loop, so each record holds all its pets
        For Each oSearchRecord In arRecords
            oSearchRecord.whole_row()
        Next

        search.pr_search_setup(cmbBookingsSearch, arBookingsFields, viewBookings)
        If sBookingsSearch = "" Then cmbBookingsSearch.SelectedItem = "Surname"
        If sBookingsSearchOption <> "" Then btnSearchBookingsOptions.Text = sBookingsSearchOption
        If sBookingsSearch = "All" Then btnSearchBookingsOptions.Enabled = False
        If bReset = True Then
            mnuBookingsSearch.ForeColor = Color.Gray
            mnuBookingsSearch.Text = "Search " & sBookingsSearch
        End If

        pr_display_dgvbookings()
        Me.Cursor = Cursors.Default
        If viewBookings.RowCount > 10 Then pr_valid_key()
    End Sub

    Private Sub pr_display_dgvbookings()
        pr_search_filing(sBookingsSearch, sBookingsFieldName, mnuBookingsSearch, btnSearchBookingsOptions.Text)
        pr_search_bk_status()
        gcBookings.DataSource = Nothing
        gcBookings.DataSource = arSearch
        ssRows.Caption = "Rows: " & viewBookings.RowCount
    End Sub

#End Region

#Region "Search"

    'fills arSearch with the records of arRecords that match the search box; its gray text is the
    '"Search ..." place holder and matches everything
    Private Sub pr_search_filing(ByVal sSearch As String, ByVal sFieldName As String, ByVal txtSearch As DevExpress.XtraEditors.TextEdit, ByVal sOption As String)
        Dim sText As String = ""

        If txtSearch.ForeColor = Color.Black Then sText = txtSearch.Text
        search.pr_search_cols(arRecords, arSearch, sSearch, sFieldName, sText, sOption)
    End Sub

    'drops from arSearch the bookings whose status button is not pressed
    Private Sub pr_search_bk_status()
        Dim i As Integer = 0
        Dim oRec As search.SearchRecord

        Do While i < arSearch.Count
            oRec = arSearch(i)
            If fn_status_checked(CStr(oRec.bk_status)) Then
                i = i + 1
            Else
                arSearch.RemoveAt(i)
            End If
        Loop
    End Sub

    Private Function fn_status_checked(ByVal sStatus As String) As Boolean
        Select Case sStatus
            Case "" : Return btnBookings.Checked
            Case "V" : Return btnConfirmed.Checked
            Case "C" : Return btnCancelled.Checked
            Case "N" : Return btnNoShow.Checked
            Case "P" : Return btnProvisional.Checked
            Case "S" : Return btnStandBy.Checked
            Case "O" : Return btnOnline.Checked
        End Select
        Return True
    End Function

    'the where clause of the "show" combo (bookings and invoices); with tblbookingitem in the
    'query, check-in and check-out go by the items, events (no items) by the booking dates
    Private Function fn_show(ByVal cmbType As DevExpress.XtraEditors.ComboBoxEdit, ByVal cmbShow As DevExpress.XtraEditors.ComboBoxEdit) As String
        Dim sToday As String = fn_SQLdate(Date.Today)
        Dim bItems As Boolean = (CStr(cmbType.SelectedItem) <> "Events")

        Select Case CStr(cmbShow.SelectedItem)
            Case "current and future", "checked-in or future"
                Return " and bk_end_date >= " & sToday & " "
            Case "checked-in"
                If bItems Then Return " and bi_checkin_time<>'' and bi_checkout_time='' "
                Return " and bk_start_date <= " & sToday & " and bk_end_date >= " & sToday & " "
            Case "in the future"
                Return " and bk_start_date > " & sToday & " "
            Case "overdue checking in"
                If bItems Then Return " and bi_checkin_time='' and bi_checkin_date < " & sToday & " and bk_status in ('','V','O') "
                Return " and bk_start_date < " & sToday & " and bk_end_date >= " & sToday & " and bk_status in ('','V','O') "
            Case "overdue checking out"
                If bItems Then Return " and bi_checkin_time<>'' and bi_checkout_time='' and bi_checkout_date < " & sToday & " "
                Return " and bk_end_date < " & sToday & " and bk_status in ('','V','O') "
            Case "that left in last 30 days"
                Return " and bk_end_date < " & sToday & " and bk_end_date >= " & fn_SQLdate(DateAdd(DateInterval.Day, -30, Date.Today)) & " "
            Case "that left in last 3 months"
                Return " and bk_end_date < " & sToday & " and bk_end_date >= " & fn_SQLdate(DateAdd(DateInterval.Month, -3, Date.Today)) & " "
            Case "that left in last 6 months"
                Return " and bk_end_date < " & sToday & " and bk_end_date >= " & fn_SQLdate(DateAdd(DateInterval.Month, -6, Date.Today)) & " "
            Case "that left in last 12 months"
                Return " and bk_end_date < " & sToday & " and bk_end_date >= " & fn_SQLdate(DateAdd(DateInterval.Month, -12, Date.Today)) & " "
            Case "with outstanding invoices"
                Return " and bk_amt_outstanding <> 0 "
            Case "all that have left"
                Return " and bk_end_date < " & sToday & " "
        End Select
        Return ""
    End Function

#End Region

End Class
End Namespace
