' Builds the check-in list shown in viewCheckIn for the selected service tab and the date in
' dtpCheckIn. It first sets menu items and grid columns for the tab, then loads each customer's
' unpaid total and the vet practice names into dictionaries. It then runs one query for the kind
' of service and turns each row into a search.SearchRecord in arCheckIn. Later passes over
' arCheckIn fill in balance, signature flags, inoculation status, pickup and check-in time, then
' call whole_row on each record and set up the search controls. fn_later_bookings supplies the
' booking numbers the balance pass must not subtract. gPrefs switches are read throughout, so the
' same date can give different columns and values depending on preferences.
Imports DevExpress.XtraBars
Imports System.Collections.Generic
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.Utils
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.Repository
Imports System.Net.Mail
Imports System.Drawing
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports System.Security.Cryptography
Imports PA.DataManagement.REST
Imports System.Web
Imports DevExpress.OfficeImaging.Internal

Namespace PA
Partial Public Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Form Control Procedures"
    ''' <summary>
    ''' Rebuilds arCheckIn from scratch on each call. The later passes depend on arCheckIn being
    ''' complete, and pr_display_msfg runs only after every pass and the search setup have finished.
    ''' </summary>
    Private Sub pr_load_data()

        ' Until bLoaded is set, or while the tab control is hidden, nothing is loaded and
        ' arCheckIn keeps whatever it held before.
        If bLoaded = False Then Exit Sub
        If tabCheckIn.Visible = False Then Exit Sub
        ' One shared date picker, show-all checkbox, search label, picture and panel are moved
        ' onto whichever tab page is selected, so the same controls serve every tab.
        dtpCheckIn.Parent = tabCheckIn.SelectedTabPage
        chkShow.Parent = tabCheckIn.SelectedTabPage
        lblSearch.Parent = tabCheckIn.SelectedTabPage
        PictureEdit1.Parent = tabCheckIn.SelectedTabPage
        PanelControl1.Parent = tabCheckIn.SelectedTabPage

        ' The saved grid layout is loaded for the booking type code that fn_dbbktype gives for the
        ' tab caption. The column visibility calls below come after it, so they win over the saved
        ' layout.
        inifile.pr_load_grid(Me, viewCheckIn, common.fn_dbbktype(tabCheckIn.SelectedTabPage.Text))

        If tabCheckIn.SelectedTabPage.Text = "Boarding" Then

            ' On Boarding, each print-preview item is shown only when its Tag is "Active"; the Tag
            ' set elsewhere is the switch. Other tabs hide all of these items unconditionally.
            mnuPreviewRunCardThis.Visibility = IIf(mnuPreviewRunCardThis.Tag = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
            mnuPreviewRunCardAll.Visibility = IIf(mnuPreviewRunCardAll.Tag = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
            mnuPreviewContractThis.Visibility = IIf(mnuPreviewContractThis.Tag = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
            mnuPreviewContractAll.Visibility = IIf(mnuPreviewContractAll.Tag = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
            mnuPreviewFeedChartThis.Visibility = IIf(mnuPreviewFeedChartThis.Tag = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
            mnuPreviewFeedChartAll.Visibility = IIf(mnuPreviewFeedChartAll.Tag = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
            mnuPreviewFeedChartExtThis.Visibility = IIf(mnuPreviewFeedChartExtThis.Tag = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
            mnuPreviewFeedChartExtAll.Visibility = IIf(mnuPreviewFeedChartExtAll.Tag = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
            mnuPreviewMedicChartThis.Visibility = IIf(mnuPreviewMedicChartThis.Tag = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
            mnuPreviewMedicChartAll.Visibility = IIf(mnuPreviewMedicChartAll.Tag = "Active", BarItemVisibility.Always, BarItemVisibility.Never)

            ' Boarding shows the run, checkout date, pickup, medication, medical notes, isolation,
            ' days and inventory columns, whose values come from the Boarding branch of the read
            ' loop.
            common.pr_column_visible(viewCheckIn, "run_code", True)
            common.pr_column_visible(viewCheckIn, "bi_checkout_date", True)
            common.pr_column_visible(viewCheckIn, "pickup", True)
            common.pr_column_visible(viewCheckIn, "bi_medication", True)
            common.pr_column_visible(viewCheckIn, "pet_medic_notes", True)
            common.pr_column_visible(viewCheckIn, "pet_isolate", True)
            common.pr_column_visible(viewCheckIn, "bi_days", True)
            common.pr_column_visible(viewCheckIn, "pet_inventory", True)

            ' gPrefs(49) = "Y" turns on the socialisation and photographed menu items and columns.
            ' The same switch later decides whether tblsignature is read and whether the refresh
            ' button shows.
            If gPrefs(49) = "Y" Then
                mnuPreviewSoc.Visibility = BarItemVisibility.Always
                mnuPreviewFacebook.Visibility = BarItemVisibility.Always
                common.pr_column_visible(viewCheckIn, "bk_socialisation", True)
                common.pr_column_visible(viewCheckIn, "bk_facebook", True)
            Else
                mnuPreviewSoc.Visibility = BarItemVisibility.Never
                mnuPreviewFacebook.Visibility = BarItemVisibility.Never
                common.pr_column_visible(viewCheckIn, "bk_socialisation", False)
                common.pr_column_visible(viewCheckIn, "bk_facebook", False)
            End If
        Else

            mnuPreviewContractThis.Visibility = BarItemVisibility.Never
            mnuPreviewContractAll.Visibility = BarItemVisibility.Never
            mnuPreviewRunCardThis.Visibility = BarItemVisibility.Never
            mnuPreviewRunCardAll.Visibility = BarItemVisibility.Never
            mnuPreviewFeedChartThis.Visibility = BarItemVisibility.Never
            mnuPreviewFeedChartAll.Visibility = BarItemVisibility.Never
            mnuPreviewFeedChartExtThis.Visibility = BarItemVisibility.Never
            mnuPreviewFeedChartExtAll.Visibility = BarItemVisibility.Never
            mnuPreviewMedicChartThis.Visibility = BarItemVisibility.Never
            mnuPreviewMedicChartAll.Visibility = BarItemVisibility.Never

            common.pr_column_visible(viewCheckIn, "run_code", False)
            common.pr_column_visible(viewCheckIn, "bi_checkout_date", False)
            common.pr_column_visible(viewCheckIn, "bi_medication", False)
            common.pr_column_visible(viewCheckIn, "pet_medic_notes", False)
            common.pr_column_visible(viewCheckIn, "pet_isolate", False)
            common.pr_column_visible(viewCheckIn, "bi_days", False)
            common.pr_column_visible(viewCheckIn, "pet_inventory", False)
            common.pr_column_visible(viewCheckIn, "bk_socialisation", False)
            common.pr_column_visible(viewCheckIn, "bk_facebook", False)

            mnuPreviewSoc.Visibility = BarItemVisibility.Never
            mnuPreviewFacebook.Visibility = BarItemVisibility.Never
        End If

        ' The inoculation column shows on every tab. Events hides the pet columns because the
        ' Events query returns one row per booking with empty pet fields.
        common.pr_column_visible(viewCheckIn, "inoculation", True)
        If tabCheckIn.SelectedTabPage.Text = "Events" Then
            common.pr_column_visible(viewCheckIn, "pet_name", False)
            common.pr_column_visible(viewCheckIn, "spec_desc", False)
            common.pr_column_visible(viewCheckIn, "breed_desc", False)
            common.pr_column_visible(viewCheckIn, "pet_age", False)
        Else
            common.pr_column_visible(viewCheckIn, "pet_name", True)
            common.pr_column_visible(viewCheckIn, "spec_desc", True)
            common.pr_column_visible(viewCheckIn, "breed_desc", True)
            common.pr_column_visible(viewCheckIn, "pet_age", True)
        End If

        ' The current tab caption is stored in common.gBkType before pr_checkin_noshows is called.
        common.gBkType = tabCheckIn.SelectedTabPage.Text

        ' The Select picks the overdue counter in common whose letter suffix matches the tab. A
        ' caption not listed leaves the status caption as it was.
        common.pr_checkin_noshows()

        Select Case tabCheckIn.SelectedTabPage.Text
            Case "Boarding"
                ssOverdue.Caption = "Overdue: " & common.gInNoShowsB
            Case "Grooming"
                ssOverdue.Caption = "Overdue: " & common.gInNoShowsG
            Case "Training"
                ssOverdue.Caption = "Overdue: " & common.gInNoShowsT
            Case "Hydrotherapy"
                ssOverdue.Caption = "Overdue: " & common.gInNoShowsH
            Case "Walking"
                ssOverdue.Caption = "Overdue: " & common.gInNoShowsW
            Case "Day Camp"
                ssOverdue.Caption = "Overdue: " & common.gInNoShowsP
            Case "Clubs"
                ssOverdue.Caption = "Overdue: " & common.gInNoShowsC
            Case "Events"
                ssOverdue.Caption = "Overdue: " & common.gInNoShowsE
            Case "Quarantine"
                ssOverdue.Caption = "Overdue: " & common.gInNoShowsQ
        End Select

        ' sCheckedIn is used only by the first half of the Boarding query (non-day bookings). When
        ' chkShow is unchecked it keeps rows whose bi_checkin_time is empty. The other queries and
        ' the Boarding day-booking half use a tblcheckin subquery instead.
        Dim sCheckedIn As String = ""
        If chkShow.Checked = True Then
            sCheckedIn = ""
        Else
            sCheckedIn = "and bi_checkin_time = '' "
        End If


        Dim sSQLCond As String
        ' Unless gPrefs(123) is "Y", only bookings with status empty, V or O are listed. With it
        ' set, every status except A is listed, because each query excludes A itself.
        If gPrefs(123) <> "Y" Then
            sSQLCond = " and bk_status in ('','V','O') "
        Else
            sSQLCond = " "
        End If

        Dim dbsC As OleDb.OleDbDataReader
        Dim dhBal As New Dictionary(Of Integer, Double)()
        ' Unpaid totals per customer come from bookings starting on or before today, not P or S,
        ' with a non-zero outstanding amount.
        Dim s As String = "select bk_cust_no, sum(bk_amt_outstanding) as unpaid_total from tblbooking " & _
                          " where bk_start_date <= " & fn_SQLdate(Today.Date) & _
                          " and bk_status<>'P' and bk_status<>'S' " & _
                          " and bk_amt_outstanding <> 0 "
        ' Without gPrefs(120), C and N bookings are left out entirely. With it, past C and N
        ' bookings stay in the first part, and a second part adds future C and N bookings. This
        ' can give two rows per customer; for example, past 30 and future cancelled 20 give rows
        ' 30 and 20.
        If gPrefs(120) <> "Y" Then
            s += " and bk_status<>'C' and bk_status<>'N' " & _
                    " group by bk_cust_no"
        Else
            s += " group by bk_cust_no" & _
                " union all select bk_cust_no, sum(bk_amt_outstanding) " & _
                          " from tblbooking " & _
                          " where bk_start_date > " & fn_SQLdate(Today.Date) & _
                          " and bk_status in ('C','N') " & _
                          " and bk_amt_outstanding <> 0 " & _
                          " group by bk_cust_no"
        End If
        ' The order by is appended after the union, so it sorts the combined result.
        s += " order by bk_cust_no"

        ' Rows with a null total are skipped. A second row for the same customer, which the union
        ' can produce, is added to the first, so 30 and 20 become 50 in dhBal.
        dbsC = common.fn_select(s)
        Do While dbsC.Read = True
            If Not IsDBNull(dbsC("unpaid_total")) Then
                If dhBal.ContainsKey(dbsC("bk_cust_no")) = True Then
                    dhBal(dbsC("bk_cust_no")) += dbsC("unpaid_total")
                Else
                    dhBal.Add(dbsC("bk_cust_no"), dbsC("unpaid_total"))
                End If
            End If
        Loop
        dbsC.Close()

        ' Vet numbers are mapped to practice names once here, so each list row can look up its
        ' pet_vet_no without another query.
        Dim dhVets As New Dictionary(Of Integer, String)()
        Dim dbsV As OleDb.OleDbDataReader
        s = "select * from tblvet order by vet_no"
        dbsV = common.fn_select(s)
        Do While dbsV.Read = True
            dhVets.Add(dbsV("vet_no"), dbsV("vet_practice_name"))
        Loop

        dbsV.Close()

        ' arCheckIn is cleared only now, after the two lookups. sOrder "1" sorts by the first
        ' selected column, bk_no.
        arCheckIn.Clear()
        Dim sOrder As String = "1"
        Dim sUnioN As String = " union "
        ' With gSQLServer set, the Boarding halves are joined with union all, which keeps
        ' identical rows. Otherwise plain union drops them.
        If gSQLServer <> "" Then
            sUnioN = " union all "
        End If

        ' The Boarding query has two halves with identical column lists so the union lines up. The
        ' first half lists non-day bookings (bk_day '') whose item checks in on the date, joined
        ' to their run occupancy for that date. The second half lists day bookings (bk_day 'Y')
        ' that have run occupancy on the date that is not a gap, whatever their check-in date.
        If tabCheckIn.SelectedTabPage.Text = "Boarding" Then

            s = "select bk_no, cust_no, pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, cust_forename, pet_name, pet_dob, pet_sex, spec_desc, breed_desc, pet_isolate, run_code, " & _
                "bi_est_checkin_time, bi_est_checkout_time, bi_checkin_time,'' as pickup, " & _
                common.fn_iif("bi_medication='Y'", "'Yes'", "''") & " as bi_medication, " & _
                "pet_medic_notes, bi_checkout_date, bk_status, pet_inventory, pet_neutered, " & _
                "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno, " & _
                "bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_gross_amt, bk_amt_outstanding, bk_day, bi_checkin_date, " & _
                "bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9, " & _
                "pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9, " & _
                "pet_vet_no, cust_email, cust_email2, " & _
                "cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9, " & _
                "pet_microchip, pet_notes " & _
                "from tblbooking, tblbookingitem, tblcustomer, tblpet, tblspecies, tblbreed, tblrun, tblrunoccupancy " & _
                "where bi_checkin_date= " & fn_SQLdate(dtpCheckIn.EditValue) & _
                     " and bk_day='' and bi_pet_no=pet_no and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' " & _
                     "and ro_pet_no=pet_no and cust_no=pet_cust_no and run_no=ro_run_no and ro_bk_no=bi_bk_no and bk_no=bi_bk_no and bk_status <> 'A' and ro_date= " & fn_SQLdate(dtpCheckIn.EditValue) & _
                     " and pet_spec_no=spec_no and pet_breed_no=breed_no " & sCheckedIn & sSQLCond & sUnioN

            s = s & " select bk_no, cust_no, pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, cust_forename, pet_name, pet_dob, pet_sex, spec_desc, breed_desc, pet_isolate, run_code, " & _
                 "bi_est_checkin_time, bi_est_checkout_time, bi_checkin_time,'' as pickup, " & _
                 common.fn_iif("bi_medication='Y'", "'Yes'", "''") & " as bi_medication, " & _
                 "pet_medic_notes, bi_checkout_date, bk_status, pet_inventory, pet_neutered, " & _
                 "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno, " & _
                 "bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_gross_amt, bk_amt_outstanding, bk_day, bi_checkin_date, " & _
                 "bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9, " & _
                 "pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9, " & _
                 "pet_vet_no, cust_email, cust_email2, " & _
                 "cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9, " & _
                 "pet_microchip, pet_notes " & _
                 "from tblbooking, tblbookingitem, tblcustomer, tblpet, tblspecies, tblbreed, tblrun, tblrunoccupancy " & _
                 "where bk_day ='Y' and bi_pet_no=pet_no and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' " & _
                      "and ro_pet_no=pet_no and cust_no=pet_cust_no and run_no=ro_run_no and ro_bk_no=bi_bk_no and bk_no=bi_bk_no and bk_status <> 'A' and ro_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " and ro_gap <> 'Y' " & _
                     "and pet_spec_no=spec_no and pet_breed_no=breed_no " & sSQLCond
            ' In the Boarding query this filter follows the second select's where clause, so it
            ' limits only the day-booking half. It drops pets that already have a tblcheckin row
            ' for the date.
            If chkShow.Checked = False Then
                s += " and pet_no not in (select ci_pet_no from tblcheckin where ci_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " )"
            End If
            s += "order by " & sOrder
        ElseIf tabCheckIn.SelectedTabPage.Text = "Grooming" Or tabCheckIn.SelectedTabPage.Text = "Hydrotherapy" Or tabCheckIn.SelectedTabPage.Text = "Walking" Or tabCheckIn.SelectedTabPage.Text = "Day Camp" Then

            s = "select bk_no, cust_no, pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, cust_forename, pet_name, pet_dob, pet_sex, spec_desc, breed_desc, " & _
                "d_start_time as bi_est_checkin_time, " & _
                "d_end_time as bi_est_checkout_time, " & _
                "'' as bi_checkin_time, '' as pickup, '', '', d_date, bk_status, pet_inventory, pet_neutered, " & _
                "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno, " & _
                "bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_gross_amt, bk_amt_outstanding, bk_day, '' as bi_checkin_date, " & _
                "bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9, " & _
                "pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9, " & _
                "pet_vet_no, cust_email, cust_email2, " & _
                "cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9, " & _
                "pet_microchip, pet_notes " & _
                "from tblbooking, tbldiary, tblcustomer, tblpet, tblspecies, tblbreed " & _
                "where d_date= " & fn_SQLdate(dtpCheckIn.EditValue) & _
                     "  and d_pet_no=pet_no and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' " & _
                     "and cust_no=pet_cust_no and bk_no=d_bk_no and bk_status <> 'A' and pet_spec_no=spec_no and pet_breed_no=breed_no " & sSQLCond
            If chkShow.Checked = False Then
                s += " and pet_no not in (select ci_pet_no from tblcheckin where ci_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " )"
            End If
            s += "order by " & sOrder
        ElseIf tabCheckIn.SelectedTabPage.Text = "Training" Then

            s = "select bk_no, cust_no, pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, cust_forename, pet_name, pet_dob, pet_sex, spec_desc, breed_desc, " & _
                "td_time as bi_est_checkin_time,  '' as bi_est_checkout_time, " & _
                "'' as bi_checkin_time, '' as pickup, '', '', td_date, bk_status, pet_inventory, pet_neutered, " & _
                "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno, " & _
                "bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_gross_amt, bk_amt_outstanding, bk_day, '' as bi_checkin_date, " & _
                "bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9, " & _
                "pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9, " & _
                "pet_vet_no, cust_email, cust_email2, " & _
                "cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9, " & _
                "pet_microchip, pet_notes " & _
                "from tblbooking, tblbookingitem, tbltrainday, tblcustomer, tblpet, tblspecies, tblbreed " & _
                "where bk_tr_no=td_tr_no and bk_ti_no=td_ti_no and td_date=" & fn_SQLdate(dtpCheckIn.EditValue) & _
                     "  and bi_pet_no=pet_no and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' " & _
                     "and cust_no=pet_cust_no and bk_no=bi_bk_no and bk_status <> 'A' and pet_spec_no=spec_no and pet_breed_no=breed_no " & sSQLCond
            If chkShow.Checked = False Then
                s += " and pet_no not in (select ci_pet_no from tblcheckin where ci_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " )"
            End If
            s += "order by " & sOrder
        ElseIf tabCheckIn.SelectedTabPage.Text = "Clubs" Then

            s = "select bk_no, cust_no, pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, cust_forename, pet_name, pet_dob, pet_sex, spec_desc, breed_desc, " & _
                "club_time as bi_est_checkin_time,  '' as bi_est_checkout_time, " & _
                "'' as bi_checkin_time, '' as pickup, '', '', cd_date, bk_status, pet_inventory, pet_neutered, " & _
                "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno, " & _
                "bk_new, "
            ' When gSQLServer is set, bk_memo is wrapped in convert(nvarchar, ...). It is given
            ' the alias bk_memo so the read loop still finds it by that name.
            If gSQLServer = "" Then
                s &= "bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_gross_amt, bk_amt_outstanding, bk_day, '' as bi_checkin_date, "
            Else
                s &= "convert(nvarchar,bk_memo) as bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_gross_amt, bk_amt_outstanding, bk_day, '' as bi_checkin_date, "
            End If
            s &= "bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9, " & _
                "pet_custom1, pet_custom2, pet_custom3, pet_custom4, pet_custom5, pet_custom6, pet_custom7, pet_custom8, pet_custom9, " & _
                "pet_vet_no, cust_email, cust_email2, " & _
                "cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9, " & _
                "pet_microchip, pet_notes " & _
                "from tblbooking, tblbookingitem, tblclubday, tblclub, tblcustomer, tblpet, tblspecies, tblbreed " & _
                "where bk_club_no=club_no and cd_bk_no=bk_no and cd_date= " & fn_SQLdate(dtpCheckIn.EditValue) & _
                     "  and bi_pet_no=pet_no and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' " & _
                     "and cust_no=pet_cust_no and bk_no=bi_bk_no and bk_status <> 'A' and pet_spec_no=spec_no and pet_breed_no=breed_no " & sSQLCond
            If chkShow.Checked = False Then
                s += " and pet_no not in (select ci_pet_no from tblcheckin where ci_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " )"
            End If
            s += "order by " & sOrder
        Else
            s = "select bk_no, cust_no, -99 as pet_no, cust_surname + ' (' + cust_title + ')' as cust_surname, cust_forename, '' as pet_name, " & _
                fn_SQLdate(dtpCheckIn.EditValue) & " as pet_dob, '' as pet_sex, '' as spec_desc, '' as breed_desc, " & _
                "ev_time as bi_est_checkin_time,  '' as bi_est_checkout_time, " & _
                "'' as bi_checkin_time,'' as pickup, '', '', ev_date, bk_status,  '' as pet_inventory, '' as pet_neutered, " & _
                "cust_telno_home,cust_telno_work,cust_telno_mobile,cust_telno_mobile2,cust_contact_name,cust_contact_telno,cust_contact2_name,cust_contact2_telno, " & _
                "bk_new, bk_memo, bk_memo_flag_in, bk_memo_flag_out, bk_gross_amt, bk_amt_outstanding, bk_day, '' as bi_checkin_date, " & _
                "bk_custom1, bk_custom2, bk_custom3, bk_custom4, bk_custom5, bk_custom6, bk_custom7, bk_custom8, bk_custom9, " & _
                "'' as pet_custom1, '' as pet_custom2, '' as pet_custom3, '' as pet_custom4, '' as pet_custom5, '' as pet_custom6, '' as pet_custom7, '' as pet_custom8, '' as pet_custom9, " & _
                "0 as pet_vet_no, cust_email, cust_email2, " & _
                "cust_custom1, cust_custom2, cust_custom3, cust_custom4, cust_custom5, cust_custom6, cust_custom7, cust_custom8, cust_custom9, " & _
                "'' as pet_microchip, '' as pet_notes " & _
                "from tblbooking, tblcustomer, tblevent " & _
                "where ev_date= " & fn_SQLdate(dtpCheckIn.EditValue) & _
                    "  and bk_type='" & fn_dbbktype(tabCheckIn.SelectedTabPage.Text) & "' " & _
                     "and cust_no=bk_cust_no and bk_ev_no=ev_no and bk_status <> 'A' " & sSQLCond
            ' Events bookings already checked in are recognised by a tblcheckin row with ci_pet_no
            ' -99 and the same bk_no.
            If chkShow.Checked = False Then
                s += " and bk_no not in (select ci_bk_no from tblcheckin where ci_pet_no = -99 and ci_date= " & fn_SQLdate(dtpCheckIn.EditValue) & " )"
            End If
            s += "order by " & sOrder
        End If

        ' The wait cursor stays until the final step puts the default cursor back.
        Me.Cursor = Cursors.WaitCursor

        Dim dbs As OleDb.OleDbDataReader

        dbs = common.fn_select(s)

        Dim sPetName As String
        Do While dbs.Read = True
            ' The pet is shown as name and sex, for example "Rex" and "M" give "Rex (M)". An empty
            ' pet name, as on Events rows, gives an empty string.
            sPetName = IIf(dbs("pet_name") = "", "", dbs("pet_name") & " (" & dbs("pet_sex") & ")")

            Dim sRec As New search.SearchRecord
            sRec.cust_surname = dbs("cust_surname")
            sRec.cust_forename = dbs("cust_forename")
            sRec.pet_name = sPetName
            sRec.pet_microchip = dbs("pet_microchip")
            sRec.pet_notes = dbs("pet_notes")
            sRec.spec_desc = dbs("spec_desc")
            sRec.breed_desc = dbs("breed_desc")
            ' Every record starts as "None". The inoculation pass later replaces this only for
            ' pets that have mandatory inoculation rows.
            sRec.inoculation = "None"
            sRec.pet_inventory = dbs("pet_inventory")
            ' Neutered "Y" gives "Neutered" for sex M, "Spayed" for F and "Neut/Spayed" for any
            ' other sex. Neutered other than "Y" gives an empty string.
            sRec.pet_neutered = IIf((dbs("pet_sex") = "M") And (dbs("pet_neutered") = "Y"), "Neutered", IIf((dbs("pet_sex") = "F") And (dbs("pet_neutered") = "Y"), "Spayed", IIf(dbs("pet_neutered") = "Y", "Neut/Spayed", "")))
            sRec.bi_est_checkin_time = dbs("bi_est_checkin_time")
            sRec.bi_est_checkout_time = dbs("bi_est_checkout_time")
            sRec.bi_checkin_time = dbs("bi_checkin_time")
            sRec.cust_telno_home = dbs("cust_telno_home")
            sRec.cust_telno_work = dbs("cust_telno_work")
            sRec.cust_telno_mobile = dbs("cust_telno_mobile")
            sRec.cust_telno_mobile2 = dbs("cust_telno_mobile2")
            sRec.cust_contact_name = dbs("cust_contact_name")
            sRec.cust_contact_telno = dbs("cust_contact_telno")
            sRec.cust_contact2_name = dbs("cust_contact2_name")
            sRec.cust_contact2_telno = dbs("cust_contact2_telno")
            sRec.cust_email = dbs("cust_email")
            sRec.cust_email2 = dbs("cust_email2")

            sRec.bk_no = dbs("bk_no")
            sRec.pet_no = dbs("pet_no")
            sRec.cust_no = dbs("cust_no")
            sRec.bk_new = dbs("bk_new")
            sRec.bk_status = dbs("bk_status")
            sRec.bk_memo = dbs("bk_memo")
            sRec.bk_memo_flag_in = dbs("bk_memo_flag_in")
            sRec.bk_memo_flag_out = dbs("bk_memo_flag_out")
            sRec.pet_age = fn_pet_age(dbs("pet_dob"))
            sRec.bk_gross_amt = dbs("bk_gross_amt")
            sRec.bk_amt_outstanding = dbs("bk_amt_outstanding")
            sRec.bk_day = dbs("bk_day")
            ' Events rows skip the vet and pet custom fields. A vet number of 0, or one not in
            ' tblvet, leaves vet_practice_name unset.
            If tabCheckIn.SelectedTabPage.Text <> "Events" Then
                Dim petVetNo As Object = dbs("pet_vet_no")
                If petVetNo <> 0 Then
                    If dhVets.ContainsKey(petVetNo) Then
                        sRec.vet_practice_name = dhVets(petVetNo)
                    End If
                End If
                ' Each pet custom field is copied only when its own gPrefs switch is "Y";
                ' otherwise the record keeps its default.
                If gPrefs(241) = "Y" Then sRec.pet_custom1 = dbs("pet_custom1")
                If gPrefs(243) = "Y" Then sRec.pet_custom2 = dbs("pet_custom2")
                If gPrefs(245) = "Y" Then sRec.pet_custom3 = dbs("pet_custom3")
                If gPrefs(247) = "Y" Then sRec.pet_custom4 = dbs("pet_custom4")
                If gPrefs(249) = "Y" Then sRec.pet_custom5 = dbs("pet_custom5")
                If gPrefs(251) = "Y" Then sRec.pet_custom6 = dbs("pet_custom6")
                If gPrefs(253) = "Y" Then sRec.pet_custom7 = dbs("pet_custom7")
                If gPrefs(255) = "Y" Then sRec.pet_custom8 = dbs("pet_custom8")
                If gPrefs(257) = "Y" Then sRec.pet_custom9 = dbs("pet_custom9")
            End If

            ' Customer and booking custom fields are gated the same way, but on every tab.
            If gPrefs(60) = "Y" Then sRec.cust_custom1 = dbs("cust_custom1")
            If gPrefs(62) = "Y" Then sRec.cust_custom2 = dbs("cust_custom2")
            If gPrefs(64) = "Y" Then sRec.cust_custom3 = dbs("cust_custom3")
            If gPrefs(220) = "Y" Then sRec.cust_custom4 = dbs("cust_custom4")
            If gPrefs(222) = "Y" Then sRec.cust_custom5 = dbs("cust_custom5")
            If gPrefs(224) = "Y" Then sRec.cust_custom6 = dbs("cust_custom6")
            If gPrefs(226) = "Y" Then sRec.cust_custom7 = dbs("cust_custom7")
            If gPrefs(228) = "Y" Then sRec.cust_custom8 = dbs("cust_custom8")
            If gPrefs(230) = "Y" Then sRec.cust_custom9 = dbs("cust_custom9")

            If gPrefs(268) = "Y" Then sRec.bk_custom1 = dbs("bk_custom1")
            If gPrefs(270) = "Y" Then sRec.bk_custom2 = dbs("bk_custom2")
            If gPrefs(272) = "Y" Then sRec.bk_custom3 = dbs("bk_custom3")
            If gPrefs(274) = "Y" Then sRec.bk_custom4 = dbs("bk_custom4")
            If gPrefs(276) = "Y" Then sRec.bk_custom5 = dbs("bk_custom5")
            If gPrefs(278) = "Y" Then sRec.bk_custom6 = dbs("bk_custom6")
            If gPrefs(280) = "Y" Then sRec.bk_custom7 = dbs("bk_custom7")
            If gPrefs(282) = "Y" Then sRec.bk_custom8 = dbs("bk_custom8")
            If gPrefs(284) = "Y" Then sRec.bk_custom9 = dbs("bk_custom9")

            ' bi_days counts both the selected date and the checkout date. Selected 10th and
            ' checkout 13th give 3 + 1 = 4.
            If tabCheckIn.SelectedTabPage.Text = "Boarding" Then
                sRec.bi_days = DateDiff(DateInterval.Day, dtpCheckIn.EditValue, dbs("bi_checkout_date")) + 1
                ' For non-day bookings with gPrefs(138) set, an estimated checkout time below
                ' gTimeThreshold, compared through fn_timeD, takes one day off, so 4 becomes 3.
                If sRec.bk_day <> "Y" Then
                    If gPrefs(138) = "Y" Then
                        If fn_timeD(dbs("bi_est_checkout_time")) < gTimeThreshold Then
                            sRec.bi_days -= 1
                        End If
                    End If
                End If
                sRec.pet_isolate = dbs("pet_isolate")
                sRec.run_code = dbs("run_code")
                sRec.bi_checkin_date = dbs("bi_checkin_date")
                sRec.bi_checkout_date = dbs("bi_checkout_date")
                sRec.pickup = dbs("pickup")
                sRec.bi_medication = dbs("bi_medication")
                sRec.pet_medic_notes = dbs("pet_medic_notes")
            Else
                ' Non-Boarding rows always count as one day and use the selected date as their
                ' checkout date.
                sRec.bi_days = 1
                sRec.bi_checkout_date = dtpCheckIn.EditValue
            End If

            arCheckIn.Add(sRec)
        Loop

        dbs.Close()

        ' Custom column setup runs after the records are built. Pet custom columns are skipped on
        ' Events, matching the read loop.
        If tabCheckIn.SelectedTabPage.Text <> "Events" Then
            common.pr_pet_custom_columns(viewCheckIn)
        End If
        common.pr_cust_custom_columns(viewCheckIn)
        common.pr_bk_custom_columns(viewCheckIn)


        'update balances
        Dim n As Integer
        ' Balance is the customer's total unpaid amount minus this booking's own outstanding
        ' amount when the booking is part of that total, so it shows what else is owed. For
        ' example, a total of 120 with 50 outstanding
        ' on this booking shows 70. Customers with no entry in dhBal keep the record's default
        ' balance.
        If arCheckIn.Count > 0 Then
            ' dhLater is fetched once for all records. A booking listed in it keeps the full
            ' customer total; for example, a total of 120 with this booking starting next week
            ' shows 120, not 70.
            Dim dhLater As Dictionary(Of Integer, Boolean) = fn_later_bookings()
            For n = 0 To arCheckIn.Count - 1
                Dim s1 As search.SearchRecord = arCheckIn.Item(n)

                If dhBal.ContainsKey(s1.cust_no) Then
                    s1.balance = dhBal(s1.cust_no)
                    If Not dhLater.ContainsKey(s1.bk_no) Then s1.balance -= s1.bk_amt_outstanding
                End If


            Next
        End If

        ' With gPrefs(49) set, the refresh button shows in black. Every booking with a
        ' tblsignature row for the date gets bk_new "O" plus its socialisation and photographed
        ' flags. If a booking has several distinct signature rows, the last one read sets the
        ' flags.
        If gPrefs(49) = "Y" Then


            btnCheckInRefresh.Visible = True
            btnCheckInRefresh.ForeColor = Color.Black

            dbs = common.fn_select("select distinct sig_bk_no,sig_socialisation,sig_photographed from tblsignature where sig_checkin_date=" & fn_SQLdate(dtpCheckIn.EditValue))
            Do While dbs.Read = True
                ' Each signature row scans all of arCheckIn, so the work grows with signatures
                ' times records.
                For n = 0 To arCheckIn.Count - 1
                    Dim s1 As search.SearchRecord = arCheckIn.Item(n)
                    If s1.bk_no = dbs("sig_bk_no") Then
                        s1.bk_new = "O"
                        s1.bk_socialisation = dbs("sig_socialisation")
                        s1.bk_facebook = dbs("sig_photographed")
                    End If
                Next
            Loop
            dbs.Close()

        Else
            btnCheckInRefresh.Visible = False
        End If
        'check innoculations
        If arCheckIn.Count > 0 Then
            ' Reads mandatory inoculations for every pet with a booking item spanning the selected
            ' date. Expiry is the inoculation date plus inn_duration_months. It is "Expired" if
            ' expiry is before the selected date, and "Will expire" if expiry is before that
            ' booking item's checkout date.
            dbs = common.fn_select("select pi_pet_no, pi_innoculation_date, inn_duration_months, bi_checkout_date from tblpetinnoculation, tblbookingitem, tblinnoculation where pi_pet_no=bi_pet_no and inn_mandatory='Y' and inn_no=pi_inn_no and bi_checkin_date<= " & fn_SQLdate(dtpCheckIn.EditValue) & " and bi_checkout_date>= " & fn_SQLdate(dtpCheckIn.EditValue) & " ")
            Do While dbs.Read = True
                For n = 0 To arCheckIn.Count - 1
                    Dim s1 As search.SearchRecord = arCheckIn.Item(n)
                    If s1.pet_no = dbs("pi_pet_no") Then
                        ' For example, an inoculation expiring three days after the selected date,
                        ' with a checkout five days after it, gives "Will expire".
                        If DateDiff("d", dtpCheckIn.EditValue, DateAdd("m", dbs("inn_duration_months"), dbs("pi_innoculation_date"))) < 0 Then
                            s1.inoculation = "Expired"
                        ElseIf DateDiff("d", dbs("bi_checkout_date"), DateAdd("m", dbs("inn_duration_months"), dbs("pi_innoculation_date"))) < 0 Then
                            s1.inoculation = "Will expire"
                        Else
                            ' "OK" is written only over "None", so a pet already marked by another
                            ' inoculation row keeps that mark. A later row can still set "Expired"
                            ' or "Will expire" over any earlier value.
                            If s1.inoculation = "None" Then
                                s1.inoculation = "OK"
                            End If
                        End If
                    End If
                Next
            Loop
            dbs.Close()
        End If

        'check pickups
        If arCheckIn.Count > 0 Then
            ' Pickup status is checked by one query per record against tblrunoccupancy for its
            ' booking, pet and the selected date. Only the first row returned is read.
            Dim n_service_no As Integer, n_pet_no, n_bk_no As Integer
            n_service_no = common.fn_get_service_no("PICKUP")
            For n = 0 To arCheckIn.Count - 1
                Dim s1 As search.SearchRecord = arCheckIn.Item(n)
                n_pet_no = s1.pet_no
                n_bk_no = s1.bk_no
                dbs = common.fn_select("select ro_pickup_no from tblrunoccupancy where ro_bk_no = " & n_bk_no & " and ro_pet_no = " & n_pet_no & " and ro_date = " & fn_SQLdate(dtpCheckIn.EditValue))
                If dbs.Read = True Then
                    ' A positive ro_pickup_no sets "Yes". Records with no occupancy row keep the
                    ' pickup value they were given when read.
                    If dbs("ro_pickup_no") > 0 Then
                        s1.pickup = "Yes"
                    End If
                End If
                dbs.Close()
            Next
        End If

        If arCheckIn.Count > 0 Then
            ' Each tblcheckin row for the date overwrites bi_checkin_time on records with the same
            ' pet and booking. Events records match through ci_pet_no -99. This mostly matters
            ' when chkShow is checked and checked-in rows are listed.
            dbs = common.fn_select("select ci_bk_no, ci_pet_no, ci_time from tblcheckin where ci_date= " & fn_SQLdate(dtpCheckIn.EditValue) & "  ")
            Do While dbs.Read = True
                For n = 0 To arCheckIn.Count - 1
                    Dim s1 As search.SearchRecord = arCheckIn.Item(n)
                    If s1.pet_no = dbs("ci_pet_no") And s1.bk_no = dbs("ci_bk_no") Then
                        s1.bi_checkin_time = dbs("ci_time")
                    End If
                Next
            Loop
            dbs.Close()
        End If

        ' whole_row is called only after every pass above, so it sees the final field values of
        ' each record.
        For n = 0 To arCheckIn.Count - 1
            Dim s1 As search.SearchRecord = arCheckIn.Item(n)
            s1.whole_row()
        Next

        ' The search combo is rebuilt from arFields for this grid. It defaults to "Surname" when
        ' no search field is stored, and the options button is disabled when sSearch is "All".
        search.pr_search_setup(cmbSearch, arFields, viewCheckIn)
        If sSearch = "" Then
            cmbSearch.SelectedItem = "Surname"
        End If
        If sSearchOption <> "" Then
            btnSearchOptions.Text = sSearchOption
        End If
        If sSearch = "All" Then btnSearchOptions.Enabled = False

        mnuSearch.ForeColor = Color.Gray
        mnuSearch.Text = "Search " & sSearch

        ' Called last, once arCheckIn and the search controls are complete.
        pr_display_msfg()

        Me.Cursor = Cursors.Default

    End Sub

    ' Bookings starting after today with an amount outstanding that the customer's unpaid total leaves out
    ' (with gPrefs(120) set, cancelled and no-show bookings after today are in that total).
    Friend Shared Function fn_later_bookings() As Dictionary(Of Integer, Boolean)
        ' Keys are bk_no; the value is always True and only membership is used. The date is passed
        ' as a parameter to fn_select_param rather than formatted into the SQL.
        Dim dhLater As New Dictionary(Of Integer, Boolean)()
        Dim s As String = "select bk_no from tblbooking where bk_start_date > ? and bk_amt_outstanding <> 0 "
        ' With gPrefs(120) set, future C and N bookings are left out here because the unpaid total
        ' already includes them. Their own outstanding amount is therefore subtracted in the
        ' balance pass.
        If gPrefs(120) = "Y" Then s += " and bk_status not in ('C','N') "
        Dim dbs As OleDb.OleDbDataReader = common.fn_select_param(s, Today.Date)
        Do While dbs.Read = True
            dhLater.Add(dbs("bk_no"), True)
        Loop
        dbs.Close()
        Return dhLater
    End Function


#End Region

End Class
End Namespace
