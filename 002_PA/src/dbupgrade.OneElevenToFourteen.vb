' Upgrades an Access database reached over OleDb through a series of versioned schema steps, each
' a function that returns True only when it finishes. Each step pairs a DDL statement run under
' uperror_resume, whose Resume Next ignores the error so a rerun over an already changed schema
' carries on, with a follow-up update or count probe run under uperror_rollback. That handler
' rolls back an open transaction when gInsideTrans is set, shows strErr and returns False. The
' functions share the RS reader, the fn_upgradeSQL and fn_select helpers and the bill type held in
' gPrefs(118). Later steps read columns that earlier ones add: v1140 copies rr_current and the
' peak columns from v1126 and v1125, and v1130 copies pet_medic_longterm from v1116, so the steps
' must run in ascending version order.
Imports System.Data.OleDb

Namespace PA
Partial Module dbupgrade

    '** ANY CHANGES TO DB STRUCTURE MUST BE MADE TO: dbupgrade.vb, deploy.vb AND a database connection must be made to PetAdmin.MDB

    Private Function fn_upgrade_v1140() As Boolean
        ' Holds the message for whichever guarded statement runs next; each block sets it before
        ' its backfill, so a failure reports the most recent step.
        Dim strErr As String
        ' Starts False; only the assignment just before Exit Function sets True, so any jump to
        ' uperror_rollback leaves the function returning False after the message.
        fn_upgrade_v1140 = False


        ' Under uperror_resume an error from this ALTER is swallowed by Resume Next, such as the
        ' column already existing on a rerun, and execution moves to the next statement.
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbooking add column bk_type varchar(1) default ''")

        ' The backfill runs under uperror_rollback, so if the column truly failed to appear, this
        ' update errors and the upgrade aborts instead of carrying on.
        On Error GoTo uperror_rollback
        strErr = "Failed to add bk_type to tblbooking"
        ' Rows that existed before the column have null here and become 'B'; the next update then
        ' resets rows with bk_status 'A' to '', so an 'A' booking ends as '' and every other old
        ' booking as 'B'.
        fn_upgradeSQL("update tblbooking SET bk_type = 'B' where bk_type is null")
        fn_upgradeSQL("update tblbooking SET bk_type = '' where bk_status = 'A'")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbooking add column bk_tr_no long default 0")
        On Error GoTo uperror_rollback
        strErr = "Failed to add bk_tr_no to tblbooking"
        fn_upgradeSQL("update tblbooking SET bk_tr_no = 0 where bk_tr_no is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbooking add column bk_ti_no long default 0")
        On Error GoTo uperror_rollback
        strErr = "Failed to add bk_ti_no to tblbooking"
        fn_upgradeSQL("update tblbooking SET bk_ti_no = 0 where bk_ti_no is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblservice add column srv_bk_type varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add srv_bk_type to tblservice"
        fn_upgradeSQL("update tblservice SET srv_bk_type = 'B' where srv_bk_type is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblservice add column srv_bill_type varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add srv_bill_type to tblservice"
        ' Seeds the bill type from gPrefs(118) with 'B' mapped to 'C': a 'W' preference gives 'W',
        ' 'B' gives 'C' and 'R' gives 'R', matching the r_billtype tags written into tblrate
        ' below.
        fn_upgradeSQL("update tblservice SET srv_bill_type = '" & IIf(gPrefs(118) = "B", "C", gPrefs(118)) & "' where srv_bill_type is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblservice add column srv_inactive varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add srv_inactive to tblservice"
        fn_upgradeSQL("update tblservice SET srv_inactive = '' where srv_inactive is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbookingitem add column bi_rs_no long default 0")
        On Error GoTo uperror_rollback
        strErr = "Failed to add bi_rs_no to tblbookingitem"
        ' Existing items get -1 rather than the column default 0; under an 'R' preference the join
        ' below overwrites it where an occupancy matches.
        fn_upgradeSQL("update tblbookingitem SET bi_rs_no = -1 where bi_rs_no is null")

        ' Only run-based billing links items to a run size, so this backfill is skipped for
        ' bill-category and weight preferences.
        If gPrefs(118) = "R" Then

            On Error GoTo uperror_resume
            ' Each item takes run_rs_no of the run its pet occupied on its check-in date, matched
            ' on booking, pet and date; items with no such occupancy keep -1, and any error here
            ' is ignored.
            fn_upgradeSQL("update tblbookingitem inner join (select * from tblrunoccupancy, tblrun where ro_run_no=run_no) x " &
                                   " on tblbookingitem.bi_bk_no=x.ro_bk_no " &
                                   " and tblbookingitem.bi_pet_no=x.ro_pet_no " &
                                   " and x.ro_date= tblbookingitem.bi_checkin_date " &
                                   " set tblbookingitem.bi_rs_no = x.run_rs_no ")

        End If

        On Error GoTo uperror_resume
        fn_upgradeSQL("create table tbltraining (tr_no counter,tr_name varchar(50) default 0,tr_duration long default 0,tr_places long default 0)")
        On Error GoTo uperror_rollback
        strErr = "Failed to create table tbltraining"
        ' The count query is a probe: if the CREATE failed and the table is absent, this select
        ' errors under the rollback handler; if the table already existed, the swallowed CREATE
        ' error leaves the probe succeeding.
        RS = fn_select("select count(tr_no) from tbltraining")
        RS.Close()


        On Error GoTo uperror_resume
        fn_upgradeSQL("create table tbltrainitem (ti_no counter,ti_tr_no long default 0,ti_duration long default 0,ti_startdate datetime,ti_places long default 0,ti_taken long default 0,ti_mon varchar(5) default '',ti_tue varchar(5) default '',ti_wed varchar(5) default '',ti_thu varchar(5) default '',ti_fri varchar(5) default '',ti_sat varchar(5) default '',ti_sun varchar(5) default '')")
        On Error GoTo uperror_rollback
        strErr = "Failed to create table tbltrainitem"
        RS = fn_select("select count(ti_tr_no) from tbltrainitem")
        RS.Close()

        On Error GoTo uperror_resume
        fn_upgradeSQL("create table tbltrainday (td_no counter,td_ti_no long default 0,td_tr_no long default 0,td_day varchar(3) default '',td_time varchar(5) default '',td_date datetime)")
        On Error GoTo uperror_rollback
        strErr = "Failed to create table tbltrainday"
        RS = fn_select("select count(td_no) from tbltrainday")
        RS.Close()

        On Error GoTo uperror_resume
        ' The key spans r_key, r_srv_no, r_peak and r_billtype, so rates from the three older rate
        ' tables can share one table, told apart by r_billtype.
        fn_upgradeSQL("create table tblrate (r_key integer default 0,r_srv_no integer default 0,r_srv_rate currency default 0,r_peak varchar(1) default '',r_billtype varchar(1) default '',CONSTRAINT myRate PRIMARY KEY (r_key, r_srv_no, r_peak, r_billtype) )")
        On Error GoTo uperror_rollback
        strErr = "Failed to create table tblrate"
        RS = fn_select("select count(r_key) from tblrate")
        RS.Close()

        'convert rates into tblrate if needed
        RS = fn_select("select * from tblrate")
        Dim bFill As Boolean
        ' tblrate is filled only while it is empty, so a rerun does not insert the same rates
        ' again and collide with the primary key.
        If Not RS.Read Then bFill = True Else bFill = False
        RS.Close()
        If bFill Then
            ' Only one source table is copied, chosen by gPrefs(118); r_key takes the bill
            ' category, weight or run size number of that source.
            If gPrefs(118) = "B" Then
                ' Bill-category rates are tagged 'C', matching the 'B' to 'C' mapping used for
                ' srv_bill_type; the join to tblservice skips rates whose service no longer
                ' exists.
                fn_upgradeSQL("insert into tblrate (r_key,r_srv_no,r_srv_rate,r_peak,r_billtype) select br_billcat_no,br_srv_no,br_srv_rate,br_peak,'C' from tblbillrate, tblservice where br_srv_no=srv_no")
            ElseIf gPrefs(118) = "W" Then
                fn_upgradeSQL("insert into tblrate (r_key,r_srv_no,r_srv_rate,r_peak,r_billtype) select wr_weight_no,wr_srv_no,wr_srv_rate,wr_peak,'W' from tblweightrate, tblservice where wr_srv_no=srv_no")
            Else
                ' Any preference other than 'B' or 'W' copies run rates, and only rows marked
                ' current; v1126 marks every old run rate 'Y', so a run size 2, service 5 rate
                ' flagged 'Y' is copied while one flagged otherwise is not.
                fn_upgradeSQL("insert into tblrate (r_key,r_srv_no,r_srv_rate,r_peak,r_billtype) select rr_rs_no,rr_srv_no,rr_srv_rate,rr_peak,'R' from tblrunrate, tblservice where rr_srv_no=srv_no and rr_current='Y'")
            End If
        End If

        fn_upgrade_v1140 = True

        Exit Function
' Resume Next continues at the statement after the one that failed, which is the On Error line
' switching back to the rollback handler.
uperror_resume:
        Resume Next
' Reached only from guarded statements; the success path leaves through Exit Function above and
' never falls into these labels.
uperror_rollback:

        ' Rolls back only when gInsideTrans shows a transaction is open, then falls through to End
        ' Function with the result still False.
        If gInsideTrans Then
            pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & strErr & " ***", MsgBoxStyle.Critical)

    End Function

    Private Function fn_upgrade_v1131() As Boolean
        Dim strErr As String
        fn_upgrade_v1131 = False

        'add table for Aus Postcodes
        'add table for pickups

        On Error GoTo uperror_resume
        fn_upgradeSQL("create table tblauspostcode (aus_postcode varchar(4) default '',aus_locality varchar(50) default '',aus_state varchar(10) default '')")
        On Error GoTo uperror_rollback
        strErr = "Failed to create table tblauspostcode"
        ' Probe that raises under the rollback handler when the postcode table is missing after
        ' its CREATE.
        RS = fn_select("select count(aus_postcode) from tblauspostcode")
        RS.Close()


        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tbluser add column u_timeout long default 0")
        On Error GoTo uperror_rollback
        strErr = "Failed to add u_timeout to tbluser"
        ' Existing users get a timeout of 0, the same as the column default for new rows.
        fn_upgradeSQL("update tbluser SET u_timeout = 0 where u_timeout is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("create table tblpickup (pickup_no counter,pickup_zonecode varchar(12) default '',pickup_rate currency default 0,pickup_ratetype varchar(1) default '')")
        On Error GoTo uperror_rollback
        strErr = "Failed to create table tblpickup"
        RS = fn_select("select count(pickup_zonecode) from tblpickup")
        RS.Close()

        'Add a customer default pickup no field
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblcustomer add column cust_pickup_no long default 0")
        On Error GoTo uperror_rollback
        strErr = "Failed to add cust_pickup_no to tblcustomer"
        ' Existing customers get -1 rather than the default 0; bookings get the same -1 for pickup
        ' and drop-off below.
        fn_upgradeSQL("update tblcustomer SET cust_pickup_no = -1 where cust_pickup_no is null")
        'Add booking pickup_no key.
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbooking add column bk_pickup_no long default 0")
        On Error GoTo uperror_rollback
        strErr = "Failed to add bk_pickup_no to tblbooking"
        fn_upgradeSQL("update tblbooking SET bk_pickup_no = -1 where bk_pickup_no is null")
        'Add booking dropoff_no key
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbooking add column bk_dropoff_no long default 0")
        On Error GoTo uperror_rollback
        strErr = "Failed to add bk_dropoff_no to tblbooking"
        fn_upgradeSQL("update tblbooking SET bk_dropoff_no = -1 where bk_dropoff_no is null")

        On Error GoTo uperror_resume
        ' Changes the weight column type with errors ignored; the update below then zeroes any
        ' weights that are null.
        fn_upgradeSQL("alter table tblpet alter column pet_weight decimal(18,3) default 0")
        On Error GoTo uperror_rollback
        strErr = "Failed to alter pet_weight in tblpet"
        fn_upgradeSQL("update tblpet SET pet_weight = 0 where pet_weight is null")

        fn_upgrade_v1131 = True

        Exit Function
uperror_resume:
        Resume Next
uperror_rollback:

        If gInsideTrans Then
            pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & strErr & " ***", MsgBoxStyle.Critical)

    End Function

    Private Function fn_upgrade_v1130() As Boolean
        Dim strErr As String
        fn_upgrade_v1130 = False


        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblservice add column srv_report varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add srv_report to tblservice"
        fn_upgradeSQL("update tblservice set srv_report = '' where srv_report is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblcustomer add column cust_create_date datetime")
        On Error GoTo uperror_rollback
        strErr = "Failed to add cust_create_date to tblcustomer"
        ' Customers with no create date get one fixed date formatted through fn_SQLdate, so the
        ' column holds no nulls after the step.
        fn_upgradeSQL("update tblcustomer set cust_create_date = " & fn_SQLdate(CDate("2000-01-01")) & " where cust_create_date is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("create table tblpetmedic (pm_no counter,pm_pet_no long default 0,pm_medic_am varchar(1) default '',pm_medic_noon varchar(1) default '',pm_medic_pm varchar(1) default '',pm_medic_night varchar(1) default '',pm_medic_longterm varchar(1) default '',pm_medic_notes memo,CONSTRAINT myMedic PRIMARY KEY (pm_no) )")
        On Error GoTo uperror_rollback
        strErr = "Failed to create table tblpetmedic"
        RS = fn_select("select * from tblpetmedic")
        Dim bFill As Boolean
        ' The copy and the note rewrite below run only while tblpetmedic is empty, so a rerun
        ' neither copies pets twice nor prefixes their notes a second time.
        If Not RS.Read Then bFill = True Else bFill = False
        RS.Close()
        If bFill Then
            'populate table.
            fn_upgradeSQL("insert into tblpetmedic (pm_pet_no, pm_medic_am, pm_medic_noon, pm_medic_pm, pm_medic_night, pm_medic_longterm, pm_medic_notes) select pet_no, pet_medic_am, pet_medic_noon, pet_medic_pm, pet_medic_night, pet_medic_longterm, pet_medic_notes from tblpet where pet_medic_notes <> '' ")
            'prepend medicine-time to notes in tblpet
            fn_upgradeSQL("update tblpet set pet_medic_notes = '[' + iif(pet_medic_am='Y',' AM','')" &
                                " + iif(pet_medic_noon='Y', " &
                                " iif(pet_medic_am='Y',' + Noon',' Noon') " &
                                " ,'')" &
                                " + iif(pet_medic_pm='Y', " &
                                " iif(pet_medic_am='Y' or pet_medic_noon='Y',' + PM',' PM') " &
                                " ,'')" &
                                " + iif(pet_medic_night='Y', " &
                                " iif(pet_medic_am='Y' or pet_medic_noon='Y' or pet_medic_pm='Y',' + Night',' Night') " &
                                " ,'')" &
                                " + ' ] : ' + pet_medic_notes" &
                                " where pet_medic_notes <> '' and (pet_medic_am='Y' or pet_medic_pm='Y' or pet_medic_noon='Y' or pet_medic_night='Y') ")
        End If

        On Error GoTo uperror_resume
        fn_upgradeSQL("create table tblsource (src_no counter,src_desc varchar(20) default '',CONSTRAINT mySource PRIMARY KEY (src_no) )")
        On Error GoTo uperror_rollback
        strErr = "Failed to create table tblsource"
        RS = fn_select("select src_no from tblsource where src_desc='Existing customer'")
        ' The 'Existing customer' source is inserted only when absent, so a rerun adds no second
        ' row.
        If Not RS.Read Then bFill = True Else bFill = False
        RS.Close()
        If bFill Then
            'add 'Existing' to tblsource
            fn_upgradeSQL("insert into tblsource (src_desc) values ('Existing customer')")
        End If
        ' Reads back the counter number given to that row; it becomes the source for every
        ' customer that had none.
        RS = fn_select("select src_no from tblsource where src_desc='Existing customer'")
        RS.Read()
        Dim intSrcNo As Integer = RS!src_no
        RS.Close()

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblcustomer add column cust_src_no long default 0")
        On Error GoTo uperror_rollback
        strErr = "Failed to add cust_src_no to tblcustomer"
        ' Existing customers with a null source are pointed at 'Existing customer' by its number,
        ' e.g. src_no 1 gives cust_src_no 1.
        fn_upgradeSQL("update tblcustomer SET cust_src_no = " & intSrcNo & " where cust_src_no is null")

        fn_upgrade_v1130 = True

        Exit Function
uperror_resume:
        Resume Next
uperror_rollback:

        If gInsideTrans Then
            pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & strErr & " ***", MsgBoxStyle.Critical)

    End Function

    Private Function fn_upgrade_v1126() As Boolean
        Dim strErr As String
        fn_upgrade_v1126 = False


        'add seq no. to rates
        On Error GoTo uperror_resume
        ' The old primary key is dropped before the counter column is added, with errors ignored
        ' if it is already gone.
        fn_upgradeSQL("alter table tblrunrate drop constraint PrimaryKey")
        On Error GoTo uperror_resume
        ' Adding a counter column numbers the existing run rates, so the max read below reflects
        ' how many there were.
        fn_upgradeSQL("alter table tblrunrate add column rr_seq counter")
        On Error GoTo uperror_rollback
        strErr = "Failed to add rr_seq to tblrunrate"
        ' The highest sequence is stored into bk_rate_seq below, so existing bookings point at the
        ' newest rate row: three rates numbered 1 to 3 give bookings 3.
        RS = fn_select("select max(rr_seq) as maxseq from tblrunrate ")
        RS.Read()
        ' An empty tblrunrate gives a null max here, which is taken as 0.
        Dim intSeq As Integer = IIf(IsDBNull(RS!maxseq), 0, RS!maxseq)
        RS.Close()
        'add current indicator for run rates 
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblrunrate add column rr_current varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add rr_current to tblrunrate"
        ' Marks every existing run rate as current; v1140 copies only rates flagged 'Y' into
        ' tblrate.
        fn_upgradeSQL("update tblrunrate set rr_current = 'Y' where rr_current is null")

        'add rate seq to booking
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbooking add column bk_rate_seq long default 0")
        On Error GoTo uperror_rollback
        strErr = "Failed to add bk_rate_seq to tblbooking"
        fn_upgradeSQL("update tblbooking set bk_rate_seq = " & intSeq & " where bk_rate_seq is null")

        fn_upgrade_v1126 = True

        Exit Function
uperror_resume:
        Resume Next
uperror_rollback:

        If gInsideTrans Then
            pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & strErr & " ***", MsgBoxStyle.Critical)

    End Function

    Private Function fn_upgrade_v1125() As Boolean
        Dim strErr As String
        fn_upgrade_v1125 = False

        ' The whole function starts under the rollback handler, so the create-date rebuild below
        ' aborts the upgrade if it fails.
        On Error GoTo uperror_rollback

        'update booking/invoices where create date is in the database - use the dates in the audits to start off with.
        'NOTE: this code to only execute once.  It is left in here because some dba's are manually back-porting versions.
        strErr = "Failed to clear out create date on tblbooking"
        ' Clearing all create dates first ensures bookings with no matching audit end up null
        ' rather than keeping an older value.
        fn_upgradeSQL("update tblbooking set bk_create_date = null")
        On Error GoTo uperror_rollback
        strErr = "Failed to initiate create date on bookings"
        ' Each booking takes the date of its audit row with action 'A' and type 'B', matched on
        ' aud_key; a booking with several such rows receives one of their dates.
        fn_upgradeSQL("update tblbooking INNER JOIN tblaudit ON tblbooking.bk_no = tblaudit.aud_key SET tblbooking.bk_create_date = tblaudit.aud_date WHERE aud_action='A' and aud_type='B'")

        'add indicator for promotional unsubscribe to tblcustomer
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblcustomer add column cust_nopromotion varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add cust_nopromotion to tblcustomer"
        fn_upgradeSQL("update tblcustomer set cust_nopromotion = '' where cust_nopromotion is null")

        'update database to make sure there are no constraints when changing field sizes
        '-- ms access has a bug whereby if you try to update your tables with the new unsigned int type, and there is a constraint on that field, your database will become corrupt.
        On Error GoTo uperror_resume
        ' Each DROP runs under the resume handler, so a constraint that is already gone is skipped
        ' without stopping the drops that follow.
        fn_upgradeSQL("alter table tblholiday drop constraint myHoliday")
        fn_upgradeSQL("alter table tblbillrate drop constraint PrimaryKey")
        fn_upgradeSQL("alter table tblweightrate drop constraint myWeightRate")
        fn_upgradeSQL("alter table tblweightrate drop constraint PrimaryKey")
        fn_upgradeSQL("alter table tblrunrate drop constraint myRunRate")
        fn_upgradeSQL("alter table tblrunrate drop constraint PrimaryKey")
        fn_upgradeSQL("alter table tblserviceitem drop constraint PrimaryKey")
        fn_upgradeSQL("alter table tblinvitem drop constraint PrimaryKey")

        'add peak to billrate/weight/runrate etc.
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbillrate add column br_peak varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add br_peak to tblbillrate"
        fn_upgradeSQL("update tblbillrate set br_peak = '' where br_peak is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblweightrate add column wr_peak varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add wr_peak to tblweightrate"
        fn_upgradeSQL("update tblweightrate set wr_peak = '' where wr_peak is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblrunrate add column rr_peak varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add rr_peak to tblrunrate"
        fn_upgradeSQL("update tblrunrate set rr_peak = '' where rr_peak is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblserviceitem add column si_peak varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add si_peak to tblserviceitem"
        fn_upgradeSQL("update tblserviceitem set si_peak = '' where si_peak is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblinvitem add column ii_peak varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add ii_peak to tblinvitem"
        fn_upgradeSQL("update tblinvitem set ii_peak = '' where ii_peak is null")

        On Error GoTo uperror_rollback
        strErr = "Failed to add constraint to tblbillrate"
        ' The keys are rebuilt with the peak column, so one category and service can hold both a
        ' normal row ('') and a peak row ('P'); failure here aborts the step.
        fn_upgradeSQL("alter table tblbillrate add constraint PrimaryKey PRIMARY KEY (br_billcat_no, br_srv_no, br_peak)")
        strErr = "Failed to add constraint to tblweightrate"
        fn_upgradeSQL("alter table tblweightrate add constraint PrimaryKey PRIMARY KEY (wr_weight_no, wr_srv_no, wr_peak)")
        strErr = "Failed to add constraint to tblrunrate"
        fn_upgradeSQL("alter table tblrunrate add constraint PrimaryKey PRIMARY KEY (rr_rs_no, rr_srv_no, rr_peak)")

        'populate some default values for peak
        Dim bFill As Boolean
        RS = fn_select("select * from tblbillrate where br_peak='P'")
        ' Peak rows are seeded only when none exist yet, so a rerun adds no duplicates that the
        ' new key would reject.
        If Not RS.Read Then bFill = True Else bFill = False
        RS.Close()
        If bFill Then
            strErr = "Failed to add peak billrate records"
            ' Cross join inserts one zero-rate peak row per category and service: 3 categories and
            ' 4 services give 12 rows.
            fn_upgradeSQL("insert into tblbillrate (br_billcat_no, br_srv_no, br_srv_rate, br_peak) select billcat_no, srv_no, 0, 'P' from tblbillcategory, tblservice")
        End If

        RS = fn_select("select * from tblweightrate where wr_peak='P'")
        If Not RS.Read Then bFill = True Else bFill = False
        RS.Close()
        If bFill Then
            strErr = "Failed to add peak weightrate records"
            ' Same seeding per weight band and service, e.g. 2 weights and 4 services give 8
            ' zero-rate peak rows.
            fn_upgradeSQL("insert into tblweightrate (wr_weight_no, wr_srv_no, wr_srv_rate, wr_peak) select weight_no, srv_no, 0, 'P' from tblweight, tblservice")
        End If

        RS = fn_select("select * from tblrunrate where rr_peak='P'")
        If Not RS.Read Then bFill = True Else bFill = False
        RS.Close()
        If bFill Then
            strErr = "Failed to add peak runrate records"
            ' Same seeding per run size and service.
            fn_upgradeSQL("insert into tblrunrate (rr_rs_no, rr_srv_no, rr_srv_rate, rr_peak) select rs_no, srv_no, 0, 'P' from tblrunsize, tblservice")
        End If

        fn_upgrade_v1125 = True

        Exit Function
uperror_resume:
        Resume Next
uperror_rollback:

        If gInsideTrans Then
            pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & strErr & " ***", MsgBoxStyle.Critical)

    End Function

    Private Function fn_upgrade_v1121() As Boolean
        Dim strErr As String
        fn_upgrade_v1121 = False

        strErr = ""

        'this version was intended to support tblserviceitem.si_peak but was abandoned.
        fn_upgrade_v1121 = True
        Exit Function
uperror_resume:
        Resume Next
uperror_rollback:

        If gInsideTrans Then
            pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & strErr & " ***", MsgBoxStyle.Critical)


    End Function

    Private Function fn_upgrade_v1116() As Boolean
        Dim strErr As String
        fn_upgrade_v1116 = False

        'fix occupancy keys
        On Error GoTo uperror_rollback
        fn_upgradeSQL("alter table tblrunoccupancy drop constraint PrimaryKey")
        fn_upgradeSQL("alter table tblrunoccupancy add constraint PrimaryKey PRIMARY KEY (ro_run_no,ro_pet_no,ro_date,ro_bk_no)")

        'otherwise, a pet's medications 'terminate' if it is still in the database!
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblpet add column pet_medic_longterm varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add pet_medic_longterm to tblpet"
        fn_upgradeSQL("update tblpet set pet_medic_longterm = '' where pet_medic_longterm is null")

        'Microchip label
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblpet add column pet_microchip varchar(25) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add pet_microchip to tblpet"
        fn_upgradeSQL("update tblpet set pet_microchip = '' where pet_microchip is null")

        'mandatory vaccinations
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblinnoculation add column inn_mandatory varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add inn_mandatory to tblinnoculation"
        ' Existing vaccinations become mandatory 'Y', while new rows default to ''.
        fn_upgradeSQL("update tblinnoculation set inn_mandatory = 'Y' where inn_mandatory is null")

        'new table for payement reference tag
        On Error GoTo uperror_resume
        fn_upgradeSQL("create table tblpaymentref (pr_no counter,pr_desc varchar(25) with compression default '')")
        On Error GoTo uperror_rollback
        strErr = "Failed to create table tblpaymentref"
        ' Probe that fails under the rollback handler if tblpaymentref was not created.
        RS = fn_select("select count(pr_no) from tblpaymentref")
        RS.Close()

        'Email and website.
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblvet add column vet_email varchar(50) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add vet_email to tblvet"
        fn_upgradeSQL("update tblvet set vet_email = '' where vet_email is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblvet add column vet_website varchar(50) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add vet_website to tblvet"
        fn_upgradeSQL("update tblvet set vet_website = '' where vet_website is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tbladdressbook add column abk_website varchar(50) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add abk_website to tbladdressbook"
        fn_upgradeSQL("update tbladdressbook set abk_website = '' where abk_website is null")

        fn_upgrade_v1116 = True
        Exit Function
uperror_resume:
        Resume Next
uperror_rollback:

        If gInsideTrans Then
            pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & strErr & " ***", MsgBoxStyle.Critical)


    End Function

    Private Function fn_upgrade_v1112() As Boolean
        Dim strErr As String
        fn_upgrade_v1112 = False

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblcustomer add column cust_status varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add cust_status to tblcustomer"
        ' Existing customers get an empty status, matching the column default.
        fn_upgradeSQL("update tblcustomer set cust_status = '' where cust_status is null")

        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbooking add column bk_archive varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add bk_archive to tblbooking"
        ' Existing bookings get an empty archive flag, matching the column default.
        fn_upgradeSQL("update tblbooking set bk_archive = '' where bk_archive is null")

        fn_upgrade_v1112 = True
        Exit Function
uperror_resume:
        Resume Next
uperror_rollback:

        If gInsideTrans Then
            pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & strErr & " ***", MsgBoxStyle.Critical)


    End Function

    Private Function fn_upgrade_v1111() As Boolean
        Dim strErr As String
        fn_upgrade_v1111 = False

        'add init_in and init_out to bookingitem - this allows us to track who activates the pet's entering and leaving.
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbookingitem add column bi_init_in varchar(4) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add bi_init_in to tblbookingitem"
        ' Existing items get an empty initial for check-in; the check-out initial below is filled
        ' the same way.
        fn_upgradeSQL("update tblbookingitem set bi_init_in = '' where bi_init_in is null")
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbookingitem add column bi_init_out varchar(4) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add bi_init_out to tblbookingitem"
        fn_upgradeSQL("update tblbookingitem set bi_init_out = '' where bi_init_out is null")

        'add heating to bookingitem - this allows selective heating of runs
        On Error GoTo uperror_resume
        fn_upgradeSQL("alter table tblbookingitem add column bi_heating varchar(1) default ''")
        On Error GoTo uperror_rollback
        strErr = "Failed to add bi_heating to tblbookingitem"
        ' Existing booking items start with heating unset.
        fn_upgradeSQL("update tblbookingitem set bi_heating = '' where bi_heating is null")

        On Error GoTo uperror_rollback
        strErr = "Failed to update payment cust_no keys to match booking/invoice"
        ' Each payment takes its customer from the booking it references; payments whose booking
        ' is missing are untouched here and removed below.
        fn_upgradeSQL("update tblpayment INNER JOIN tblbooking ON tblpayment.pay_bk_no = tblbooking.bk_no SET tblpayment.pay_cust_no = tblbooking.bk_cust_no")

        On Error GoTo uperror_rollback
        strErr = "Failed to delete hanging payments"
        ' The left join gives a null bk_no for each payment whose booking no longer exists.
        RS = fn_select("select distinct pay_no, bk_no from tblpayment left join tblbooking on tblpayment.pay_bk_no=tblbooking.bk_no ")
        While RS.Read
            If IsDBNull(RS!bk_no) Then
                ' Deletes each orphaned payment by number: pay_no 17 referencing missing booking
                ' 99 is removed, while payments with a booking are kept.
                fn_upgradeSQL("delete from tblpayment where pay_no=" & CStr(RS!pay_no))
            End If
        End While
        RS.Close()

        fn_upgrade_v1111 = True
        Exit Function
uperror_resume:
        Resume Next
uperror_rollback:

        If gInsideTrans Then
            pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & strErr & " ***", MsgBoxStyle.Critical)

    End Function

End Module
End Namespace
