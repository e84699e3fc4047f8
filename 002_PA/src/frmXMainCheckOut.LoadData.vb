' Builds the checkout list for the selected service tab and the date in dtpCheckIn, then fills the
' grid behind viewCheckIn from arCheckIn. First it sets up the grid and the overdue caption for
' the tab. Next it totals each customer's unpaid bookings into a dictionary. It then runs a
' tab-specific query whose columns are all aliased to one shared set of names, so a single reader
' loop can turn every row into a search.SearchRecord. After that, later passes over arCheckIn add
' the balance, dropoff flag and actual checkout time, and only then is whole_row called and the
' search controls set up.
Namespace PA
Partial Public Class frmXMainCheckOut
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pr_load_data()

        ' Returns without doing anything until the form has finished loading or while the tab
        ' control is hidden, so calls made during form setup do no work.
        If bLoaded = False Then Exit Sub
        If tabCheckIn.Visible = False Then Exit Sub
        ' The date picker, filter checkbox, search label, picture and panel are single controls
        ' shared by every tab page, so they are moved onto whichever page is now selected.
        dtpCheckIn.Parent = tabCheckIn.SelectedTabPage
        chkShow.Parent = tabCheckIn.SelectedTabPage
        lblSearch.Parent = tabCheckIn.SelectedTabPage
        PictureEdit1.Parent = tabCheckIn.SelectedTabPage
        PanelControl1.Parent = tabCheckIn.SelectedTabPage
        ' Loads the saved grid layout for the booking type code of this tab before visibility is
        ' adjusted, so the settings below override the stored layout.
        inifile.pr_load_grid(Me, viewCheckIn, fn_dbbktype(tabCheckIn.SelectedTabPage.Text))
        ' Run, check-in date, dropoff and day-count columns only have values for boarding rows.
        ' Every other query fills those columns with blanks or sets bi_days to 1.
        If tabCheckIn.SelectedTabPage.Text = "Boarding" Then
            pr_column_visible(viewCheckIn, "run_code", True)
            pr_column_visible(viewCheckIn, "bi_checkin_date", True)
            pr_column_visible(viewCheckIn, "dropoff", True)
            pr_column_visible(viewCheckIn, "bi_days", True)
        Else
            pr_column_visible(viewCheckIn, "run_code", False)
            pr_column_visible(viewCheckIn, "bi_checkin_date", False)
            pr_column_visible(viewCheckIn, "bi_days", False)
        End If
        ' Event rows have no pet, so the event query returns blanks for the pet columns and they
        ' are hidden here.
        If tabCheckIn.SelectedTabPage.Text = "Events" Then
            pr_column_visible(viewCheckIn, "pet_name", False)
            pr_column_visible(viewCheckIn, "spec_desc", False)
            pr_column_visible(viewCheckIn, "breed_desc", False)
        Else
            pr_column_visible(viewCheckIn, "pet_name", True)
            pr_column_visible(viewCheckIn, "spec_desc", True)
            pr_column_visible(viewCheckIn, "breed_desc", True)
        End If
        ' Training, club and event queries return '' for the estimated checkout time, so that
        ' column is hidden on those tabs.
        If tabCheckIn.SelectedTabPage.Text = "Training" Or tabCheckIn.SelectedTabPage.Text = "Clubs" Or tabCheckIn.SelectedTabPage.Text = "Events" Then
            pr_column_visible(viewCheckIn, "bi_est_checkout_time", False)
        Else
            pr_column_visible(viewCheckIn, "bi_est_checkout_time", True)
        End If

        ' The tab caption is stored as the current booking type before pr_checkout_noshows runs.
        gBkType = tabCheckIn.SelectedTabPage.Text

        ' pr_checkout_noshows must run first: the overdue counts read below are taken right after
        ' it, one global per service. A tab caption matching no case leaves the caption unchanged.
        pr_checkout_noshows()
        Select Case tabCheckIn.SelectedTabPage.Text
            Case "Boarding"
                ssOverdue.Caption = "Overdue: " & gOutNoShowsB
            Case "Grooming"
                ssOverdue.Caption = "Overdue: " & gOutNoShowsG
            Case "Training"
                ssOverdue.Caption = "Overdue: " & gOutNoShowsT
            Case "Hydrotherapy"
                ssOverdue.Caption = "Overdue: " & gOutNoShowsH
            Case "Walking"
                ssOverdue.Caption = "Overdue: " & gOutNoShowsW
            Case "Day Camp"
                ssOverdue.Caption = "Overdue: " & gOutNoShowsP
            Case "Clubs"
                ssOverdue.Caption = "Overdue: " & gOutNoShowsC
            Case "Events"
                ssOverdue.Caption = "Overdue: " & gOutNoShowsE
            Case "Quarantine"
                ssOverdue.Caption = "Overdue: " & gOutNoShowsQ

        End Select

        Dim strSQL, strSelect As String
        Dim result As OleDb.OleDbDataReader
        Dim ctr As Integer
        Dim sDropoffNo As Integer

        Dim ctrDroffOuterStart As Integer
        Dim ctrDroffOuterFinish As Integer
        Dim ctrDropOffLoop As Integer
        Dim sDropOffUpdateSQL As String
        Dim dsSearch As Integer
        Dim dsDroffOuterStart As Integer

        Dim strAllow, strBooking As String

        ' When "show all" is unchecked, bookings that already have a checkout time are filtered
        ' out.
        If chkShow.Checked = True Then
            strBooking = ""
        Else
            strBooking = "and bi_checkout_time = '' "
        End If

        ' Unless preference 123 is "Y", only bookings whose status is blank, V or O are listed.
        ' With "Y", no status filter beyond each query's own is added.
        If gPrefs(123) <> "Y" Then
            strAllow = " and bk_status in ('','V','O') "
        Else
            strAllow = " "
        End If

        ' Maps customer number to the total unpaid amount. It is filled before the list is built
        ' and read later to work out each record's balance.
        Dim dictBalance As New Dictionary(Of Integer, Double)

        ' Sums the outstanding amounts of bookings that have started on or before today, skipping
        ' statuses P and S and zero amounts.
        strSQL = "select bk_cust_no, sum(bk_amt_outstanding) as unpaid_total from tblbooking " _
            & " where bk_start_date <= " & fn_SQLdate(Today.Date) _
            & " and bk_status<>'P' and bk_status<>'S' " _
            & " and bk_amt_outstanding <> 0 "
        ' Without preference 120, statuses C and N are left out altogether. With it, a second
        ' query adds C and N bookings that start after today. Because of union all, a customer can
        ' come back on two rows.
        If gPrefs(120) <> "Y" Then
            strSQL = strSQL _
                & " and bk_status<>'C' and bk_status<>'N' " _
                & " group by bk_cust_no"
        Else
            strSQL = strSQL _
                & " group by bk_cust_no union all select bk_cust_no, sum(bk_amt_outstanding) from tblbooking " _
                & " where bk_start_date > " & fn_SQLdate(Today.Date) _
                & " and bk_status in ('C','N') " _
                & " and bk_amt_outstanding <> 0 " _
                & " group by bk_cust_no"

        End If
        strSQL = strSQL _
            & " order by bk_cust_no"
        result = fn_select(strSQL)
        ' Adds to an existing key rather than overwriting it, so the two rows of one customer are
        ' summed: 40.00 from the first half plus 25.00 from the second gives 65.00. Rows with a
        ' null total are skipped.
        Do While result.Read
            If Not IsDBNull(result("unpaid_total")) Then
                If dictBalance.ContainsKey(result("bk_cust_no")) Then
                    dictBalance.Item(result("bk_cust_no")) += result("unpaid_total")
                Else
                    dictBalance.Add(result("bk_cust_no"), result("unpaid_total"))
                End If
            End If
        Loop
        result.Close()

        ' Clears records left over from the previous tab or date before the new rows are added.
        arCheckIn.Clear()
        ' The queries end with "order by 1", which sorts by their first column, bk_no.
        strSelect = "1"
        Dim strUnion As String
        strUnion = " union "
        ' Plain union drops duplicate rows between the two boarding selects. When gSQLServer is
        ' set, union all keeps every row.
        If gSQLServer <> "" Then strUnion = " union all "
        ' The boarding list unions two selects. The first takes ordinary bookings (bk_day blank)
        ' whose item checks out on the chosen date and have occupancy on it. The second takes day
        ' bookings (bk_day 'Y') with a non-gap occupancy row on that date. strBooking is added to
        ' the first select only.
        If tabCheckIn.SelectedTabPage.Text = "Boarding" Then
            strSQL = "select bk_no, cust_no, pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, " _
                & "cust_forename, pet_name, pet_sex, spec_desc, breed_desc, run_code, " _
                & "bi_est_checkout_time, bi_checkout_time, bi_est_checkin_time,'' as dropoff, " _
                & fn_iif("bk_inv_no=0", "''", "bk_inv_no") & " as bk_inv_no, bk_inv_date, bk_gross_amt, bk_amt_outstanding, " _
                & "bi_checkin_date, bk_status, bk_day, bi_checkout_date, " _
                & "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno," _
                & " bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9," _
                & " pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9," _
                & " cust_email, cust_email2, cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9," _
                & " pet_notes " _
                & "from tblbooking, tblbookingitem, tblcustomer, tblpet, tblspecies, tblbreed, tblrun, tblrunoccupancy " _
                & "where bi_checkout_date= " & fn_SQLdate(CDate(dtpCheckIn.EditValue)) _
                & " and bk_day='' " _
                & "and bk_no=bi_bk_no and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' and bk_status <> 'A' " _
                & "and pet_spec_no=spec_no and pet_breed_no=breed_no " _
                & "and ro_bk_no=bi_bk_no and cust_no=pet_cust_no and bi_pet_no=pet_no and ro_pet_no=pet_no " _
                & "and run_no=ro_run_no and ro_date= " & fn_SQLdate(CDate(dtpCheckIn.EditValue)) & " " _
                & strBooking & strAllow _
                & strUnion _
                & " select bk_no, cust_no, pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, " _
                & "cust_forename, pet_name, pet_sex, spec_desc, breed_desc, run_code, " _
                & "bi_est_checkout_time, bi_checkout_time, bi_est_checkin_time,'' as dropoff, " _
                & fn_iif("bk_inv_no=0", "''", "bk_inv_no") & " as bk_inv_no, bk_inv_date, bk_gross_amt, bk_amt_outstanding, " _
                & "bi_checkin_date, bk_status, bk_day, bi_checkout_date, " _
                & "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno," _
                & " bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9," _
                & " pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9," _
                & " cust_email, cust_email2, cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9," _
                & " pet_notes " _
                & "from tblbooking, tblbookingitem, tblcustomer, tblpet, tblspecies, tblbreed, tblrun, tblrunoccupancy " _
                & "where bk_day = 'Y' " _
                & "and bk_no=bi_bk_no and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' and bk_status <> 'A' " _
                & "and pet_spec_no=spec_no and pet_breed_no=breed_no " _
                & "and ro_bk_no=bi_bk_no and cust_no=pet_cust_no and bi_pet_no=pet_no and ro_pet_no=pet_no " _
                & "and run_no=ro_run_no and ro_date= " & fn_SQLdate(dtpCheckIn.EditValue) _
                & " and ro_gap <> 'Y' " & strAllow
            ' This exclusion is added after the second select, so it removes day-booking pets that
            ' already have a tblcheckout row for the chosen date.
            If chkShow.Checked = False Then
                strSQL = strSQL _
                    & " and pet_no not in (select co_pet_no from tblcheckout where co_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " )"
            End If
            strSQL = strSQL & "order by " & strSelect
        ElseIf tabCheckIn.SelectedTabPage.Text = "Grooming" Or tabCheckIn.SelectedTabPage.Text = "Hydrotherapy" Or tabCheckIn.SelectedTabPage.Text = "Walking" Or tabCheckIn.SelectedTabPage.Text = "Day Camp" Then
            strSQL = "select bk_no, cust_no, pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, " _
                & "cust_forename, pet_name, pet_sex, spec_desc, breed_desc, d_end_time as bi_est_checkout_time, '' as bi_checkout_time, " _
                & "d_start_time as bi_est_checkin_time, '' as dropoff, " _
                & fn_iif("bk_inv_no=0", "''", "bk_inv_no") & " as bk_inv_no, bk_inv_date, bk_gross_amt, bk_amt_outstanding, " _
                & "d_date as bi_checkin_date, bk_status, bk_day, '' as bi_checkout_date, " _
                & "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno," _
                & " bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9," _
                & " pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9," _
                & " cust_email, cust_email2, cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9," _
                & " pet_notes " _
                & "from tblbooking, tbldiary, tblcustomer, tblpet, tblspecies, tblbreed " _
                & "where d_date= " & fn_SQLdate(dtpCheckIn.EditValue) _
                & "  and d_pet_no=pet_no and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' and bk_no=d_bk_no and bk_status <> 'A' " _
                & "and pet_spec_no=spec_no and pet_breed_no=breed_no " _
                & "and cust_no=pet_cust_no " & strAllow
            ' Pets with a tblcheckout row for the chosen date are dropped unless "show all" is
            ' checked.
            If chkShow.Checked = False Then
                strSQL = strSQL _
                    & " and pet_no not in (select co_pet_no from tblcheckout where co_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " )"
            End If
            strSQL = strSQL & "order by " & strSelect

        ElseIf tabCheckIn.SelectedTabPage.Text = "Training" Then
            ' Training bookings are matched to tbltrainday through the training and item numbers.
            ' The session date takes the check-in date column, and the time columns are blank.
            strSQL = "select bk_no, cust_no, pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, " _
                & "cust_forename, pet_name, pet_sex, spec_desc, breed_desc, '' as bi_est_checkout_time, " _
                & "'' as bi_checkout_time, '' as bi_est_checkin_time, '' as dropoff, " _
                & fn_iif("bk_inv_no=0", "''", "bk_inv_no") & " as bk_inv_no, bk_inv_date, bk_gross_amt, bk_amt_outstanding, " _
                & "td_date as bi_checkin_date, bk_status, bk_day, '' as bi_checkout_date, " _
                & "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno," _
                & " bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9," _
                & " pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9," _
                & " cust_email, cust_email2, cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9," _
                & " pet_notes " _
                & "from tblbooking, tblbookingitem, tbltrainday, tblcustomer, tblpet, tblspecies, tblbreed " _
                & "where bk_tr_no=td_tr_no and bk_ti_no=td_ti_no " _
                & "and td_date= " & fn_SQLdate(dtpCheckIn.EditValue) _
                & "  and bi_pet_no=pet_no and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' and cust_no=pet_cust_no and bk_no=bi_bk_no and bk_status <> 'A' " _
                & "and pet_spec_no=spec_no and pet_breed_no=breed_no " & strAllow
            ' The same already-checked-out exclusion by pet number as the other service queries.
            If chkShow.Checked = False Then
                strSQL = strSQL _
                    & " and pet_no not in (select co_pet_no from tblcheckout where co_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " )"
            End If
            strSQL = strSQL & "order by " & strSelect

        ElseIf tabCheckIn.SelectedTabPage.Text = "Clubs" Then
            ' Club bookings are joined to their club and to tblclubday on booking number. The club
            ' day date takes the check-in date column.
            strSQL = "select bk_no, cust_no, pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, " _
                & "cust_forename, pet_name, pet_sex, spec_desc, breed_desc, '' as bi_est_checkout_time, " _
                & "'' as bi_checkout_time, '' as bi_est_checkin_time, '' as dropoff, " _
                & fn_iif("bk_inv_no=0", "''", "bk_inv_no") & " as bk_inv_no, bk_inv_date, bk_gross_amt, bk_amt_outstanding, " _
                & "cd_date as bi_checkin_date, bk_status, bk_day, '' as bi_checkout_date, " _
                & "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno," _
                & " bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9," _
                & " pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9," _
                & " cust_email, cust_email2, cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9," _
                & " pet_notes " _
                & "from tblbooking, tblbookingitem, tblclubday, tblclub, tblcustomer, tblpet, tblspecies, tblbreed " _
                & "where bk_club_no=club_no and cd_bk_no=bk_no " _
                & "and cd_date= " & fn_SQLdate(dtpCheckIn.EditValue) _
                & "  and bi_pet_no=pet_no and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' and cust_no=pet_cust_no and bk_no=bi_bk_no and bk_status <> 'A' " _
                & "and pet_spec_no=spec_no and pet_breed_no=breed_no " & strAllow
            If chkShow.Checked = False Then
                strSQL = strSQL _
                    & " and pet_no not in (select co_pet_no from tblcheckout where co_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " )"
            End If
            strSQL = strSQL & "order by " & strSelect

        Else
            ' Every tab not matched above uses this event query. It is per booking, not per pet,
            ' so pet_no is the constant -99 and all pet columns are blank.
            strSQL = "select bk_no, cust_no, -99 as pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, " _
                & "cust_forename, '' as pet_name, '' as pet_sex, '' as spec_desc, '' as breed_desc, " _
                & "'' as bi_est_checkout_time, '' as bi_checkout_time, '' as bi_est_checkin_time, '' as dropoff, " _
                & fn_iif("bk_inv_no=0", "''", "bk_inv_no") & " as bk_inv_no, bk_inv_date, bk_gross_amt, bk_amt_outstanding, " _
                & "ev_date as bi_checkin_date, bk_status, bk_day, '' as bi_checkout_date, " _
                & "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno," _
                & " bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9," _
                & " '' as pet_custom1, '' as pet_custom2, '' as pet_custom3, '' as pet_custom4, '' as pet_custom5, '' as pet_custom6, '' as pet_custom7," _
                & " '' as pet_custom8, '' as pet_custom9," _
                & " cust_email, cust_email2, cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9," _
                & " '' as pet_notes " _
                & "from tblbooking, tblcustomer, tblevent " _
                & "where ev_date= " & fn_SQLdate(dtpCheckIn.EditValue) _
                & "  and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' and cust_no=bk_cust_no and bk_ev_no=ev_no and bk_status <> 'A' " & strAllow
            ' With no pet, checked-out events are found by booking number among tblcheckout rows
            ' whose pet number is -99.
            If chkShow.Checked = False Then
                strSQL = strSQL _
                    & " and bk_no not in (select co_bk_no from tblcheckout where co_pet_no = -99 and co_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " )"
            End If
            strSQL = strSQL & "order by " & strSelect
        End If
        Me.Cursor = Cursors.WaitCursor
        result = fn_select(strSQL)
        Dim sDisplay As String
        Do While result.Read
            ' Shows the pet as name plus sex in brackets. For example, "Rex" and "M" become "Rex
            ' (M)", while a blank name, as on event rows, stays blank.
            sDisplay = IIf(result("pet_name") = "", "", result("pet_name") & " (" & result("pet_sex") & ")")
            Dim gRecord As New search.SearchRecord
            gRecord.cust_surname = result("cust_surname")
            gRecord.cust_forename = result("cust_forename")
            gRecord.pet_name = sDisplay
            gRecord.spec_desc = result("spec_desc")
            gRecord.breed_desc = result("breed_desc")
            gRecord.pet_notes = result("pet_notes")
            gRecord.inoculation = "None"
            gRecord.bi_est_checkin_time = result("bi_est_checkin_time")
            gRecord.bi_est_checkout_time = result("bi_est_checkout_time")
            gRecord.bi_checkout_time = result("bi_checkout_time")
            gRecord.cust_telno_home = result("cust_telno_home")
            gRecord.cust_telno_work = result("cust_telno_work")
            gRecord.cust_telno_mobile = result("cust_telno_mobile")
            gRecord.cust_telno_mobile2 = result("cust_telno_mobile2")
            gRecord.cust_contact_name = result("cust_contact_name")
            gRecord.cust_contact_telno = result("cust_contact_telno")
            gRecord.cust_contact2_name = result("cust_contact2_name")
            gRecord.cust_contact2_telno = result("cust_contact2_telno")
            gRecord.cust_email = result("cust_email")
            gRecord.cust_email2 = result("cust_email2")
            gRecord.bk_no = result("bk_no")
            gRecord.pet_no = result("pet_no")
            gRecord.cust_no = result("cust_no")
            gRecord.bk_new = result("bk_new")
            gRecord.bk_status = result("bk_status")
            gRecord.bk_memo = result("bk_memo")
            gRecord.bk_memo_flag_in = result("bk_memo_flag_in")
            gRecord.bk_memo_flag_out = result("bk_memo_flag_out")
            gRecord.bk_gross_amt = result("bk_gross_amt")
            gRecord.bk_amt_outstanding = result("bk_amt_outstanding")
            gRecord.bk_inv_no = result("bk_inv_no")
            gRecord.bk_inv_date = result("bk_inv_date")
            gRecord.bk_day = result("bk_day")
            ' Pet custom fields are copied only for non-event rows, and each custom field only
            ' when its own preference is "Y". Fields whose preference is not "Y" keep the record's
            ' default.
            If tabCheckIn.SelectedTabPage.Text <> "Events" Then
                If gPrefs(241) = "Y" Then gRecord.pet_custom1 = result("pet_custom1")
                If gPrefs(243) = "Y" Then gRecord.pet_custom2 = result("pet_custom2")
                If gPrefs(245) = "Y" Then gRecord.pet_custom3 = result("pet_custom3")
                If gPrefs(247) = "Y" Then gRecord.pet_custom4 = result("pet_custom4")
                If gPrefs(249) = "Y" Then gRecord.pet_custom5 = result("pet_custom5")
                If gPrefs(251) = "Y" Then gRecord.pet_custom6 = result("pet_custom6")
                If gPrefs(253) = "Y" Then gRecord.pet_custom7 = result("pet_custom7")
                If gPrefs(255) = "Y" Then gRecord.pet_custom8 = result("pet_custom8")
                If gPrefs(257) = "Y" Then gRecord.pet_custom9 = result("pet_custom9")
            End If
            ' Customer and booking custom fields follow the same rule as the pet custom fields,
            ' each enabled by its own preference entry.
            If gPrefs(60) = "Y" Then gRecord.cust_custom1 = result("cust_custom1")
            If gPrefs(62) = "Y" Then gRecord.cust_custom2 = result("cust_custom2")
            If gPrefs(64) = "Y" Then gRecord.cust_custom3 = result("cust_custom3")
            If gPrefs(220) = "Y" Then gRecord.cust_custom4 = result("cust_custom4")
            If gPrefs(222) = "Y" Then gRecord.cust_custom5 = result("cust_custom5")
            If gPrefs(224) = "Y" Then gRecord.cust_custom6 = result("cust_custom6")
            If gPrefs(226) = "Y" Then gRecord.cust_custom7 = result("cust_custom7")
            If gPrefs(228) = "Y" Then gRecord.cust_custom8 = result("cust_custom8")
            If gPrefs(230) = "Y" Then gRecord.cust_custom9 = result("cust_custom9")
            If gPrefs(268) = "Y" Then gRecord.bk_custom1 = result("bk_custom1")
            If gPrefs(270) = "Y" Then gRecord.bk_custom2 = result("bk_custom2")
            If gPrefs(272) = "Y" Then gRecord.bk_custom3 = result("bk_custom3")
            If gPrefs(274) = "Y" Then gRecord.bk_custom4 = result("bk_custom4")
            If gPrefs(276) = "Y" Then gRecord.bk_custom5 = result("bk_custom5")
            If gPrefs(278) = "Y" Then gRecord.bk_custom6 = result("bk_custom6")
            If gPrefs(280) = "Y" Then gRecord.bk_custom7 = result("bk_custom7")
            If gPrefs(282) = "Y" Then gRecord.bk_custom8 = result("bk_custom8")
            If gPrefs(284) = "Y" Then gRecord.bk_custom9 = result("bk_custom9")

            If tabCheckIn.SelectedTabPage.Text = "Boarding" Then

                ' Counts the days from check-in to the chosen date, both days included. A check-in
                ' on the 1st viewed on the 3rd gives 3.
                gRecord.bi_days = DateDiff(DateInterval.Day, CDate(result("bi_checkin_date")), CDate(dtpCheckIn.EditValue)) + 1
                ' For ordinary bookings with preference 138 on, one day is taken off when the
                ' estimated checkout time, as converted by fn_timeD, falls before gTimeThreshold.
                ' The example above then gives 2.
                If gRecord.bk_day <> "Y" Then
                    If gPrefs(138) = "Y" Then
                        If fn_timeD(CDate(result("bi_est_checkout_time"))) < CDate(gTimeThreshold) Then
                            gRecord.bi_days = gRecord.bi_days - 1
                        End If
                    End If
                End If
                gRecord.run_code = result("run_code")
                gRecord.bi_checkin_date = result("bi_checkin_date")
                gRecord.bi_checkout_date = result("bi_checkout_date")
                gRecord.dropoff = result("dropoff")
            Else
                ' Non-boarding rows always count as one day, and their check-in date is the chosen
                ' date, which each of those queries already filters on.
                gRecord.bi_days = 1
                gRecord.bi_checkin_date = dtpCheckIn.EditValue
            End If

            arCheckIn.Add(gRecord)

        Loop
        result.Close()


        ' Custom columns are set up after the records exist. Pet custom columns are skipped on the
        ' event tab, which has no pet data.
        If tabCheckIn.SelectedTabPage.Text <> "Events" Then pr_pet_custom_columns(viewCheckIn)
        pr_cust_custom_columns(viewCheckIn)
        pr_bk_custom_columns(viewCheckIn)

        ' Balance is what the customer owes apart from this booking. Example: total unpaid 80.00
        ' and this booking 30.00 gives 50.00. Customers with no unpaid total keep the record's
        ' default balance. A booking starting after today is outside the total and takes nothing off.
        If arCheckIn.Count > 0 Then
            ' Only whether a booking number is a key in this dictionary matters here; its Boolean
            ' value is never read.
            Dim dictLater As Dictionary(Of Integer, Boolean) = frmXMainCheckIn.fn_later_bookings()
            dsSearch = arCheckIn.Count - 1
            For ctr = 0 To dsSearch
                Dim editSearch As search.SearchRecord
                editSearch = arCheckIn(ctr)
                ' Records are changed in place through the reference taken from arCheckIn.
                If dictBalance.ContainsKey(editSearch.cust_no) Then editSearch.balance = dictBalance(editSearch.cust_no) - IIf(dictLater.ContainsKey(editSearch.bk_no), 0, editSearch.bk_amt_outstanding)
            Next
        End If

        If arCheckIn.Count > 0 Then

            'Fill in dropoff status on search record.
            sDropoffNo = fn_get_service_no("DROPOFF")
            ' Runs one query per record, looking up the run occupancy row for that booking, pet
            ' and the chosen date.
            dsDroffOuterStart = arCheckIn.Count - 1

            For ctrDroffOuterStart = 0 To dsDroffOuterStart


                Dim editSearch As search.SearchRecord
                editSearch = arCheckIn(ctrDroffOuterStart)


                ctrDropOffLoop = editSearch.pet_no
                ctrDroffOuterFinish = editSearch.bk_no

                sDropOffUpdateSQL = "select ro_dropoff_no from tblrunoccupancy where ro_bk_no = " & ctrDroffOuterFinish & " and ro_pet_no = " & ctrDropOffLoop & " and ro_date = " & fn_SQLdate(CDate(dtpCheckIn.EditValue))


                result = fn_select(sDropOffUpdateSQL)
                If result.Read Then
                    ' A positive dropoff number marks the record "Yes". With no row or a zero
                    ' number, the record keeps the value it already had: '' from the boarding
                    ' query, or the record's default on other tabs.
                    If result("ro_dropoff_no") > 0 Then
                        editSearch.dropoff = "Yes"
                    End If
                End If

                result.Close()

            Next ctrDroffOuterStart

        End If

        ' Loads every checkout recorded on the chosen date and copies its time onto each record
        ' with the same pet and booking numbers. For event rows this works through the shared -99
        ' pet number.
        If arCheckIn.Count > 0 Then

            strSQL = "select co_bk_no, co_pet_no, co_time from tblcheckout where co_date= " & fn_SQLdate(dtpCheckIn.EditValue) & "  "

            result = fn_select(strSQL)
            Do While result.Read
                ' Each checkout row scans the whole list, so the cost grows as checkout rows times
                ' records. A later matching row overwrites an earlier one.
                dsSearch = arCheckIn.Count - 1
                For ctr = 0 To dsSearch
                    Dim gRecord As search.SearchRecord
                    gRecord = arCheckIn(ctr)
                    If gRecord.pet_no = result("co_pet_no") And gRecord.bk_no = result("co_bk_no") Then
                        gRecord.bi_checkout_time = result("co_time")
                    End If
                Next
            Loop
            result.Close()
        End If

        ' whole_row is called only after balance, dropoff and checkout time are filled in, so it
        ' works on each record's final values.
        dsSearch = arCheckIn.Count - 1
        For ctr = 0 To dsSearch
            Dim editSearch As search.SearchRecord
            editSearch = arCheckIn(ctr)
            editSearch.whole_row()
        Next

        ' Search controls are set up after the list is complete, using viewCheckIn and the field
        ' list in arFields.
        search.pr_search_setup(cmbSearch, arFields, viewCheckIn)

        ' With no saved search field, the search combo defaults to "Surname". A saved option
        ' caption is put back on the button, and the "All" search disables that button.
        If sSearch = "" Then cmbSearch.SelectedItem = "Surname"
        If sSearchOption <> "" Then btnSearchOptions.Text = sSearchOption
        If sSearch = "All" Then
            btnSearchOptions.Enabled = False
        End If
        mnuSearch.ForeColor = Color.Gray
        mnuSearch.Text = "Search " & sSearch

        ' The wait cursor set before the main query is restored only after the display call, so it
        ' stays for the whole load and display.
        pr_display_msfg()
        Me.Cursor = Cursors.Default

    End Sub
End Class
End Namespace
