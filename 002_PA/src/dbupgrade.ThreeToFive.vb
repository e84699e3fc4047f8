' Schema upgrade steps for the database, one private function per release, each returning True
' once its changes are in place and False after showing an error. Every function branches on
' gSQLServer: an empty value selects Jet-style SQL (add column, counter, null back-fills), and any
' other value selects SQL Server syntax (identity, not null default ''). Within a function, DDL
' runs under ErrorHandler, whose Resume Next skips whatever error it raises. The statement after
' it runs under Err_Msg with msg set, so that statement is the check that the change took effect.
' A failed check rolls back the transaction flagged by gInsideTrans, shows msg and returns False.
' Each statement shown goes through fn_upgradeSQL or fn_select, and the probes share the RS
' reader.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports ADOX
Imports System.Reflection
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls

Namespace PA
Partial Module dbupgrade

    ' v5.0.0.0
    Private Function fn_upgrade_v50000() As Boolean
        ' Holds the text Err_Msg displays; each check step assigns it just before the statement it
        ' guards, so the message names the last step that set it.
        Dim msg As String
        ' Starts False so that every exit through Err_Msg reports failure; only the end of the
        ' main path sets True.
        fn_upgrade_v50000 = False

        ' An empty gSQLServer means the Jet dialect, where added columns leave existing rows null
        ' and autonumbers are counter; otherwise SQL Server syntax with not null defaults and
        ' identity columns is used.
        If gSQLServer = "" Then
            ' ErrorHandler resumes at the statement after the one that raised, so a failing DDL
            ' statement is passed over and the check that follows decides whether the upgrade
            ' stops.
            On Error GoTo ErrorHandler
            ' 5.0.0
            Call fn_upgradeSQL("alter table tblpayment add column pay_type_big varchar(30) with compression default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add pay_type_big to tblpayment"
            ' This copy doubles as the check: it raises if pay_type_big is not there, and Err_Msg
            ' then aborts the whole upgrade.
            Call fn_upgradeSQL("update tblpayment set pay_type_big=pay_type")
            On Error GoTo ErrorHandler
            ' If this alter raises, it is skipped and the copy back below rewrites the values
            ' pay_type already holds.
            Call fn_upgradeSQL("alter table tblpayment alter column pay_type varchar(30) with compression default ''")
            On Error GoTo Err_Msg
            msg = "Failed to modify pay_type on tblpayment"
            ' Restores each row's value from the temporary column; an error here aborts, because
            ' the data would otherwise be left only in pay_type_big.
            Call fn_upgradeSQL("update tblpayment set pay_type=pay_type_big")
            On Error GoTo ErrorHandler
            ' A failed drop is ignored, which leaves pay_type_big in the table without stopping
            ' the upgrade.
            Call fn_upgradeSQL("alter table tblpayment drop column pay_type_big")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblpetmedic add column pm_frequency varchar(20) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add pm_frequency to tblpetmedic"
            ' Rows still null after the add are set to 'Every Day', so existing medication rows
            ' get that frequency rather than null; the server branch tests for '' instead.
            Call fn_upgradeSQL("update tblpetmedic set pm_frequency='Every Day' where pm_frequency is null")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblpetmedic add column pm_dates varchar(1) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add pm_dates to tblpetmedic"
            ' Existing rows left null after the add get 'N'.
            Call fn_upgradeSQL("update tblpetmedic set pm_dates='N' where pm_dates is null")
            On Error GoTo ErrorHandler
            ' The date columns have no default and no check step, so existing rows hold null and a
            ' failed add goes unnoticed.
            Call fn_upgradeSQL("alter table tblpetmedic add column pm_start_date datetime")
            Call fn_upgradeSQL("alter table tblpetmedic add column pm_end_date datetime")
            On Error GoTo ErrorHandler
            ' counter makes rc_no an autonumber; the server branch uses identity(1,1) for the same
            ' column.
            Call fn_upgradeSQL("create table tblrunclosed (rc_no counter, rc_run_no integer default 0, rc_start_date datetime, rc_end_date datetime)")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblrunclosed"
            ' The count is only a probe: it raises if tblrunclosed does not exist, and its result
            ' is never read. Closing RS straight away leaves the shared reader free for the next
            ' query.
            RS = fn_select("select count(rc_run_no) from tblrunclosed")
            RS.Close()
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblbooking add column bk_alloc varchar(1) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add bk_alloc to tblbooking"
            ' Existing bookings take gPrefs(133) as bk_alloc. Doubling single quotes keeps the
            ' literal intact: a value A'B is sent as 'A''B'.
            Call fn_upgradeSQL("update tblbooking set bk_alloc='" & Replace(gPrefs(133), "'", "''") & "' where bk_alloc is null")
        Else
            On Error GoTo ErrorHandler
            ' The server widens pay_type with a single alter and no temporary column; an error is
            ' skipped and no check follows it.
            Call fn_upgradeSQL("alter table tblpayment alter column pay_type nvarchar(30) not null")
            On Error GoTo ErrorHandler
            ' On the server, not null default '' fills existing rows with '' when the column is
            ' added, so the update below fills the rows that hold ''.
            Call fn_upgradeSQL("alter table tblpetmedic add pm_frequency nvarchar(20) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add pm_frequency to tblpetmedic"
            Call fn_upgradeSQL("update tblpetmedic set pm_frequency='Every Day' where pm_frequency=''")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblpetmedic add pm_dates nvarchar(1) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add pm_dates to tblpetmedic"
            Call fn_upgradeSQL("update tblpetmedic set pm_dates='N' where pm_dates=''")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblpetmedic add pm_start_date datetime")
            Call fn_upgradeSQL("alter table tblpetmedic add pm_end_date datetime")
            On Error GoTo ErrorHandler
            ' identity(1,1) numbers rc_no from 1, matching the counter column on the other branch;
            ' rc_run_no is not null with default 0.
            Call fn_upgradeSQL("create table tblrunclosed (rc_no int identity(1,1) not null,rc_run_no int not null default 0, rc_start_date datetime, rc_end_date datetime)")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblrunclosed"
            RS = fn_select("select count(rc_run_no) from tblrunclosed")
            RS.Close()
            On Error GoTo ErrorHandler
            ' As with pm_frequency, not null default '' gives existing bookings '', which is what
            ' the update below looks for.
            Call fn_upgradeSQL("alter table tblbooking add bk_alloc nvarchar(1) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add bk_alloc to tblbooking"
            ' Same quote doubling as on the other branch, so the preference value is stored
            ' exactly as held.
            Call fn_upgradeSQL("update tblbooking set bk_alloc='" & Replace(gPrefs(133), "'", "''") & "' where bk_alloc=''")
        End If

        ' Reached only when no check step raised; errors passed over by ErrorHandler do not
        ' prevent it.
        fn_upgrade_v50000 = True
        Exit Function

' Target for DDL whose failure is tolerated.
ErrorHandler:
        ' Resume Next continues with the statement after the one that raised, leaving the current
        ' On Error setting in force.
        Resume Next

Err_Msg:
        ' The rollback happens only when gInsideTrans says a transaction is open; otherwise
        ' changes already made stay in place.
        If gInsideTrans Then Call pr_rollback_transaction()
        ' The message shows msg as it stood at the failing check, framed by asterisks.
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", MsgBoxStyle.Critical)
        ' Leaves with the False assigned on entry.
        Exit Function

    End Function
    ' v4.5.2
    Private Function fn_upgrade_v40502() As Boolean
        Dim msg As String
        fn_upgrade_v40502 = False

        If gSQLServer = "" Then
            On Error GoTo ErrorHandler
            ' Any error from the add is skipped; the update below decides whether to continue.
            Call fn_upgradeSQL("alter table tblrun add column run_group varchar(20) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add run_group to tblrun"
            ' Turns rows left null by the add into '', and fails if run_group was not added.
            Call fn_upgradeSQL("update tblrun set run_group='' where run_group is null")
        Else
            On Error GoTo ErrorHandler
            ' not null default '' fills existing rows with '', so no null remains.
            Call fn_upgradeSQL("alter table tblrun add run_group nvarchar(20) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add run_group to tblrun"
            ' With the column not null this update matches no rows; it still raises if run_group
            ' is missing, which makes it the presence check.
            Call fn_upgradeSQL("update tblrun set run_group='' where run_group is null")
        End If

        ' Add new reports
        Dim dupe As Boolean = False
        ' Only 'Provisional Invoice' is checked. If it exists, none of the three reports is
        ' inserted, so a database holding the invoice report but not the confirmation one does not
        ' gain the latter.
        RS = fn_select("select * from tblreport where rep_name='Provisional Invoice'")
        ' The loop only records that at least one row came back.
        Do While RS.Read
            dupe = True
        Loop
        RS.Close()
        ' Errors from these inserts still go to Err_Msg, carrying the msg last set for run_group.
        If Not dupe Then
            Call fn_upgradeSQL("insert into tblreport (rep_name,rep_active,rep_header) values ('Provisional Invoice','Active','<none>')")
            Call fn_upgradeSQL("insert into tblreport (rep_name,rep_active,rep_header) values ('Provisional Acknowledgment','Active','<none>')")
            Call fn_upgradeSQL("insert into tblreport (rep_name,rep_active,rep_header) values ('Provisional Confirmation','Active','<none>')")
        End If

        fn_upgrade_v40502 = True
        Exit Function

ErrorHandler:
        Resume Next

Err_Msg:
        If gInsideTrans Then Call pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", MsgBoxStyle.Critical)
        Exit Function

    End Function
    ' v4.4.1
    Private Function fn_upgrade_v40401() As Boolean
        Dim msg As String
        fn_upgrade_v40401 = False

        If gSQLServer = "" Then
            On Error GoTo ErrorHandler
            ' A failed add is skipped; the update below is the check.
            Call fn_upgradeSQL("alter table tblrtf add column rtf_advanced varchar(1) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add rtf_advanced to tblrtf"
            ' Turns rows left null by the add into '' and raises if rtf_advanced was not added.
            Call fn_upgradeSQL("update tblrtf set rtf_advanced='' where rtf_advanced is null")
        Else
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblrtf add rtf_advanced nvarchar(1) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add rtf_advanced to tblrtf"
            ' Matches no rows once the not null column exists, but raises if it is missing, which
            ' is the check here.
            Call fn_upgradeSQL("update tblrtf set rtf_advanced='' where rtf_advanced is null")
        End If

        fn_upgrade_v40401 = True
        Exit Function

ErrorHandler:
        Resume Next

Err_Msg:
        If gInsideTrans Then Call pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", MsgBoxStyle.Critical)
        Exit Function

    End Function
    ' v4.4.0
    Private Function fn_upgrade_v40001() As Boolean
        Dim msg As String
        fn_upgrade_v40001 = False

        ' This runs before any On Error statement, so an error here propagates to the caller
        ' rather than reaching Err_Msg. It recomputes transfer totals: amount 100 with surcharge
        ' 2.50 and total 100 becomes 102.50, while rows already at 102.50 are left alone.
        Call fn_upgradeSQL("update tblpayment set pay_total = pay_amount + pay_surcharge where pay_type='Transfer' and pay_total <> pay_amount + pay_surcharge")

        If gSQLServer = "" Then
            ' 4.0.0
            On Error GoTo ErrorHandler
            ' Each create table is followed by a count over one of its columns, which raises if
            ' the table was not created.
            Call fn_upgradeSQL("create table tblonline (ol_file varchar(30) default '', ol_node varchar(30) default '', ol_value varchar(100) default '')")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblonline"
            ' The count result is discarded; RS is closed straight away.
            RS = fn_select("select count(ol_file) from tblonline")
            RS.Close()

            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("create table tblpetdocument (pd_pet_no integer default 0, pd_desc varchar(100) default '', pd_path varchar(255) default '')")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblpetdocument"
            RS = fn_select("select count(pd_pet_no) from tblpetdocument")
            RS.Close()

            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("create table tblcustdocument (cd_cust_no integer default 0, cd_desc varchar(100) default '', cd_path varchar(255) default '')")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblcustdocument"
            RS = fn_select("select count(cd_cust_no) from tblcustdocument")
            RS.Close()

            On Error GoTo ErrorHandler
            ' A failed add is skipped; the update below both back-fills nulls with '' and checks
            ' that the column exists.
            Call fn_upgradeSQL("alter table tblcustomer add column cust_telno_mobile2 varchar(20) with compression default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add cust_telno_mobile2 to tblcustomer"
            Call fn_upgradeSQL("update tblcustomer set cust_telno_mobile2='' where cust_telno_mobile2 is null")

            On Error GoTo ErrorHandler
            ' A failed create is passed over; the select below raises if tblbkrun is still
            ' missing.
            Call fn_upgradeSQL("create table tblbkrun (br_bk_no integer default 0, br_spec_no integer default 0, br_count integer default 0, br_ignore varchar(1) default '', br_date datetime)")

            On Error GoTo Err_Msg
            msg = "Failed to create table tblbkrun"
            ' RS.Read returns True when at least one row exists, so line_count means the table
            ' already holds data and must not be filled again.
            RS = fn_select("select * from tblbkrun")
            Dim line_count As Boolean = RS.Read
            RS.Close()
            If Not line_count Then
                ' Fills the new table from run occupancy. The inner distinct reduces rows to one
                ' per booking, species, run, date and ignore flag; grouping then counts runs. Two
                ' dogs of one booking sharing run 3 on a date count 1; in runs 3 and 4 they count
                ' 2, and a cat of that booking is counted in its own row.
                Call fn_upgradeSQL("insert into tblbkrun (br_bk_no, br_spec_no, br_count, br_date, br_ignore) select ro_bk_no, pet_spec_no, count(ro_run_no), ro_date, ro_ignore from ( select distinct ro_bk_no, pet_spec_no, ro_run_no, ro_date, ro_ignore from tblrunoccupancy, tblpet where ro_pet_no=pet_no ) x group by ro_bk_no, ro_date, pet_spec_no, ro_ignore")
            End If

            On Error GoTo ErrorHandler
            ' The three species alert columns follow the same add-then-back-fill pattern, each
            ' update replacing nulls with 0 and serving as the check.
            Call fn_upgradeSQL("alter table tblspecies add column spec_alert_peak integer default 0")
            On Error GoTo Err_Msg
            msg = "Failed to add spec_alert_peak to tblspecies"
            Call fn_upgradeSQL("update tblspecies set spec_alert_peak=0 where spec_alert_peak is null")

            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblspecies add column spec_alert_low integer default 0")
            On Error GoTo Err_Msg
            msg = "Failed to add spec_alert_low to tblspecies"
            Call fn_upgradeSQL("update tblspecies set spec_alert_low=0 where spec_alert_low is null")

            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblspecies add column spec_alert integer default 0")
            On Error GoTo Err_Msg
            msg = "Failed to add spec_alert to tblspecies"
            Call fn_upgradeSQL("update tblspecies set spec_alert=0 where spec_alert is null")

            On Error GoTo ErrorHandler
            ' rep_timestamp follows the same pattern with '' as its back-fill value.
            Call fn_upgradeSQL("alter table tblreport add column rep_timestamp varchar(1) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add rep_timestamp to tblreport"
            Call fn_upgradeSQL("update tblreport set rep_timestamp='' where rep_timestamp is null")

            On Error GoTo ErrorHandler
            ' These four columns have no default and no check, so existing tasks hold null and a
            ' failed add is silent.
            Call fn_upgradeSQL("alter table tblscheduletask add column tsk_bk_no integer")
            Call fn_upgradeSQL("alter table tblscheduletask add column tsk_cust_no integer")
            Call fn_upgradeSQL("alter table tblscheduletask add column tsk_pet_no integer")
            Call fn_upgradeSQL("alter table tblscheduletask add column tsk_srv_no integer")

            On Error GoTo ErrorHandler
            ' The date columns stay null for existing rows; only the two time columns get a
            ' back-fill and a check below.
            Call fn_upgradeSQL("alter table tblbookingitem add column bi_pickup_date datetime")
            Call fn_upgradeSQL("alter table tblbookingitem add column bi_pickup_time varchar(10) default ''")
            Call fn_upgradeSQL("alter table tblbookingitem add column bi_dropoff_date datetime")
            Call fn_upgradeSQL("alter table tblbookingitem add column bi_dropoff_time varchar(10) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add bi_pickup_time/bi_dropoff_time to tblbookingitem"
            Call fn_upgradeSQL("update tblbookingitem set bi_pickup_time='' where bi_pickup_time is null")
            Call fn_upgradeSQL("update tblbookingitem set bi_dropoff_time='' where bi_dropoff_time is null")
            On Error GoTo ErrorHandler
            ' tempx is dropped first so that select into can create it afresh; an error when it
            ' does not exist is skipped.
            Call fn_upgradeSQL("drop table tempx")
            ' tempx receives one row per booking and pet that has a PICKUP service item.
            Call fn_upgradeSQL("select distinct si_bk_no, si_pet_no into tempx from tblservice, tblserviceitem where si_srv_no=srv_no and srv_code='PICKUP' ")
            ' Jet update-join syntax: each booking item found in tempx takes its check-in date and
            ' estimated check-in time as the pickup values. These statements run under
            ' ErrorHandler, so a failure here is silent.
            Call fn_upgradeSQL("update tblbookingitem inner join tempx x on tblbookingitem.bi_bk_no=x.si_bk_no " & _
                                " and tblbookingitem.bi_pet_no=x.si_pet_no " & _
                                " set tblbookingitem.bi_pickup_date = tblbookingitem.bi_checkin_date, " & _
                                " tblbookingitem.bi_pickup_time = tblbookingitem.bi_est_checkin_time ")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("drop table tempx")
            ' Rebuilds tempx for DROPOFF service items after dropping the pickup copy.
            Call fn_upgradeSQL("select distinct si_bk_no, si_pet_no into tempx from tblservice, tblserviceitem where si_srv_no=srv_no and srv_code='DROPOFF' ")
            ' Booking items with a drop-off service take their check-out date and estimated
            ' check-out time as the drop-off values.
            Call fn_upgradeSQL("update tblbookingitem inner join tempx x " & _
                               " on tblbookingitem.bi_bk_no=x.si_bk_no " & _
                               " and tblbookingitem.bi_pet_no=x.si_pet_no " & _
                                " set tblbookingitem.bi_dropoff_date = tblbookingitem.bi_checkout_date, " & _
                                " tblbookingitem.bi_dropoff_time = tblbookingitem.bi_est_checkout_time ")
            ' Blanks the booking and billing type of the PICKUP and DROPOFF services; an error is
            ' skipped.
            Call fn_upgradeSQL("update tblservice set srv_bk_type='', srv_bill_type='' where srv_code in ('PICKUP','DROPOFF')")

            On Error GoTo ErrorHandler
            ' ps_no is an autonumber; the select below raises if the table is missing.
            Call fn_upgradeSQL("create table tblpickupstatus (ps_no counter,ps_status varchar(50) default '')")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblpickupstatus"
            ' Reuses line_count: True means the status list already has entries.
            RS = fn_select("select * from tblpickupstatus")
            line_count = RS.Read
            RS.Close()
            ' The two default statuses are seeded only into an empty table, so a repeat run adds
            ' no duplicates.
            If Not line_count Then
                Call fn_upgradeSQL("insert into tblpickupstatus (ps_status) values ('Confirmed')")
                Call fn_upgradeSQL("insert into tblpickupstatus (ps_status) values ('TBC')")
            End If

            On Error GoTo ErrorHandler
            ' Both booking status columns back-fill nulls with '' and use that update as the
            ' check.
            Call fn_upgradeSQL("alter table tblbooking add column bk_pickup_status varchar(50) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add bk_pickup_status to tblbooking"
            Call fn_upgradeSQL("update tblbooking set bk_pickup_status='' where bk_pickup_status is null")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblbooking add column bk_dropoff_status varchar(50) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add bk_dropoff_status to tblbooking"
            Call fn_upgradeSQL("update tblbooking set bk_dropoff_status='' where bk_dropoff_status is null")

            On Error GoTo ErrorHandler
            ' The three custom customer fields follow the same add, back-fill and check pattern.
            Call fn_upgradeSQL("alter table tblcustomer add column cust_custom1 varchar(30) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add cust_custom1 to tblcustomer"
            Call fn_upgradeSQL("update tblcustomer set cust_custom1='' where cust_custom1 is null")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblcustomer add column cust_custom2 varchar(30) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add cust_custom2 to tblcustomer"
            Call fn_upgradeSQL("update tblcustomer set cust_custom2='' where cust_custom2 is null")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblcustomer add column cust_custom3 varchar(30) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add cust_custom3 to tblcustomer"
            Call fn_upgradeSQL("update tblcustomer set cust_custom3='' where cust_custom3 is null")

            On Error GoTo ErrorHandler
            ' The last column on this branch, again followed by a back-fill that doubles as the
            ' check.
            Call fn_upgradeSQL("alter table tblpet add column pet_feedtype2 varchar(50) with compression default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add pet_feedtype2 to tblpet"
            Call fn_upgradeSQL("update tblpet set pet_feedtype2='' where pet_feedtype2 is null")
        Else
            ' 4.0.0
            On Error GoTo ErrorHandler
            ' Server versions of the same tables use nvarchar columns that are not null with
            ' default ''.
            Call fn_upgradeSQL("create table tblonline (ol_file nvarchar(30) not null default '', ol_node nvarchar(30) not null default '', ol_value nvarchar(100) not null default '')")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblonline"
            RS = fn_select("select count(ol_file) from tblonline")
            RS.Close()

            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("create table tblpetdocument (pd_pet_no int not null default 0,pd_desc nvarchar(100) not null default '', pd_path nvarchar(255) not null default '')")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblpetdocument"
            RS = fn_select("select count(pd_pet_no) from tblpetdocument")
            RS.Close()

            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("create table tblcustdocument (cd_cust_no int not null default 0,cd_desc nvarchar(100) not null default '', cd_path nvarchar(255) not null default '')")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblcustdocument"
            RS = fn_select("select count(cd_cust_no) from tblcustdocument")
            RS.Close()

            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblcustomer add cust_telno_mobile2 nvarchar(20) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add cust_telno_mobile2 to tblcustomer"
            Call fn_upgradeSQL("update tblcustomer set cust_telno_mobile2='' where cust_telno_mobile2 is null")

            On Error GoTo ErrorHandler
            ' not null with default 0 or '' on every column except br_date, which existing rows
            ' leave null.
            Call fn_upgradeSQL("create table tblbkrun (br_bk_no int not null default 0, br_spec_no int not null default 0, br_count int not null default 0, br_ignore nvarchar(1) not null default '', br_date datetime)")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblbkrun"
            ' As on the other branch, a row read means the table is already filled.
            RS = fn_select("select * from tblbkrun")
            Dim line_count As Boolean = RS.Read
            RS.Close()
            If Not line_count Then
                ' The same distinct-then-group fill as on the Jet branch, so br_count counts
                ' distinct runs per booking, species, date and ignore flag.
                Call fn_upgradeSQL("insert into tblbkrun (br_bk_no, br_spec_no, br_count, br_date, br_ignore) select ro_bk_no, pet_spec_no, count(ro_run_no), ro_date, ro_ignore from ( select distinct ro_bk_no, pet_spec_no, ro_run_no, ro_date, ro_ignore from tblrunoccupancy, tblpet where ro_pet_no=pet_no ) x group by ro_bk_no, ro_date, pet_spec_no, ro_ignore")
            End If

            On Error GoTo ErrorHandler
            ' With not null default 0 these updates match no rows and act only as presence checks.
            Call fn_upgradeSQL("alter table tblspecies add spec_alert_peak int not null default 0")
            On Error GoTo Err_Msg
            msg = "Failed to add spec_alert_peak to tblspecies"
            Call fn_upgradeSQL("update tblspecies set spec_alert_peak=0 where spec_alert_peak is null")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblspecies add spec_alert_low int not null default 0")
            On Error GoTo Err_Msg
            msg = "Failed to add spec_alert_low to tblspecies"
            Call fn_upgradeSQL("update tblspecies set spec_alert_low=0 where spec_alert_low is null")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblspecies add spec_alert int not null default 0")
            On Error GoTo Err_Msg
            msg = "Failed to add spec_alert to tblspecies"
            Call fn_upgradeSQL("update tblspecies set spec_alert=0 where spec_alert is null")

            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblreport add rep_timestamp nvarchar(1) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add rep_timestamp to tblreport"
            Call fn_upgradeSQL("update tblreport set rep_timestamp='' where rep_timestamp is null")

            On Error GoTo ErrorHandler
            ' Nullable int columns with no default and no check.
            Call fn_upgradeSQL("alter table tblscheduletask add tsk_bk_no int")
            Call fn_upgradeSQL("alter table tblscheduletask add tsk_cust_no int")
            Call fn_upgradeSQL("alter table tblscheduletask add tsk_pet_no int")
            Call fn_upgradeSQL("alter table tblscheduletask add tsk_srv_no int")

            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblbookingitem add bi_pickup_date datetime")
            ' The time columns are not null default '', so the updates below find no nulls and
            ' only confirm the columns exist.
            Call fn_upgradeSQL("alter table tblbookingitem add bi_pickup_time nvarchar(10) not null default ''")
            Call fn_upgradeSQL("alter table tblbookingitem add bi_dropoff_date datetime")
            Call fn_upgradeSQL("alter table tblbookingitem add bi_dropoff_time nvarchar(10) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add bi_pickup_time/bi_dropoff_time to tblbookingitem"
            Call fn_upgradeSQL("update tblbookingitem set bi_pickup_time='' where bi_pickup_time is null")
            Call fn_upgradeSQL("update tblbookingitem set bi_dropoff_time='' where bi_dropoff_time is null")

            On Error GoTo ErrorHandler
            ' Dropped first so that select into can create tempx; a missing table's error is
            ' skipped.
            Call fn_upgradeSQL("drop table tempx")
            Call fn_upgradeSQL("select distinct si_bk_no, si_pet_no into tempx from tblservice, tblserviceitem where si_srv_no=srv_no and srv_code='PICKUP' ")
            ' SQL Server form of the join update: the set clause comes before from ... inner join.
            ' Booking items with a PICKUP service get their check-in date and estimated time as
            ' the pickup values.
            Call fn_upgradeSQL("update tblbookingitem " & _
                                " set bi_pickup_date = tblbookingitem.bi_checkin_date, " & _
                                " bi_pickup_time = tblbookingitem.bi_est_checkin_time " & _
                                " from tblbookingitem inner join tempx x on tblbookingitem.bi_bk_no=x.si_bk_no " & _
                                " and tblbookingitem.bi_pet_no=x.si_pet_no ")
            On Error GoTo ErrorHandler
            ' tempx is rebuilt for DROPOFF service items.
            Call fn_upgradeSQL("drop table tempx")
            Call fn_upgradeSQL("select distinct si_bk_no, si_pet_no into tempx from tblservice, tblserviceitem where si_srv_no=srv_no and srv_code='DROPOFF' ")
            ' Booking items with a DROPOFF service get their check-out date and estimated
            ' check-out time.
            Call fn_upgradeSQL("update tblbookingitem " & _
                                " set bi_dropoff_date = tblbookingitem.bi_checkout_date, " & _
                                " bi_dropoff_time = tblbookingitem.bi_est_checkout_time " & _
                                " from tblbookingitem inner join tempx x " & _
                               " on tblbookingitem.bi_bk_no=x.si_bk_no " & _
                               " and tblbookingitem.bi_pet_no=x.si_pet_no ")
            ' Runs under ErrorHandler, so a failure leaves the two services unchanged without
            ' stopping the upgrade.
            Call fn_upgradeSQL("update tblservice set srv_bk_type='', srv_bill_type='' where srv_code in ('PICKUP','DROPOFF')")

            On Error GoTo ErrorHandler
            ' identity(1,1) numbers ps_no from 1; the select below is the check.
            Call fn_upgradeSQL("create table tblpickupstatus (ps_no int identity(1,1) not null,ps_status nvarchar(50) not null default '')")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblpickupstatus"
            RS = fn_select("select * from tblpickupstatus")
            line_count = RS.Read
            RS.Close()
            ' Seeding only into an empty table keeps the two statuses from being added twice.
            If Not line_count Then
                Call fn_upgradeSQL("insert into tblpickupstatus (ps_status) values ('Confirmed')")
                Call fn_upgradeSQL("insert into tblpickupstatus (ps_status) values ('TBC')")
            End If

            On Error GoTo ErrorHandler
            ' Each status column is not null default '', so its update only confirms that the
            ' column exists.
            Call fn_upgradeSQL("alter table tblbooking add bk_pickup_status nvarchar(50) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add bk_pickup_status to tblbooking"
            Call fn_upgradeSQL("update tblbooking set bk_pickup_status='' where bk_pickup_status is null")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblbooking add bk_dropoff_status nvarchar(50) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add bk_dropoff_status to tblbooking"
            Call fn_upgradeSQL("update tblbooking set bk_dropoff_status='' where bk_dropoff_status is null")

            On Error GoTo ErrorHandler
            ' The custom fields repeat the pattern: the add is tolerated, the update checks.
            Call fn_upgradeSQL("alter table tblcustomer add cust_custom1 nvarchar(30) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add cust_custom1 to tblcustomer"
            Call fn_upgradeSQL("update tblcustomer set cust_custom1='' where cust_custom1 is null")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblcustomer add cust_custom2 nvarchar(30) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add cust_custom2 to tblcustomer"
            Call fn_upgradeSQL("update tblcustomer set cust_custom2='' where cust_custom2 is null")
            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblcustomer add cust_custom3 nvarchar(30) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add cust_custom3 to tblcustomer"
            Call fn_upgradeSQL("update tblcustomer set cust_custom3='' where cust_custom3 is null")

            On Error GoTo ErrorHandler
            ' The server add uses no compression clause; the column is not null default ''.
            Call fn_upgradeSQL("alter table tblpet add pet_feedtype2 nvarchar(50) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add pet_feedtype2 to tblpet"
            Call fn_upgradeSQL("update tblpet set pet_feedtype2='' where pet_feedtype2 is null")
        End If

        ' Shared by both dialects: r_date is added with no default, so existing rates hold null,
        ' and a failed add is skipped.
        On Error GoTo ErrorHandler
        If gSQLServer = "" Then
            Call fn_upgradeSQL("alter table tblrate add column r_date datetime")
        Else
            Call fn_upgradeSQL("alter table tblrate add r_date datetime")
        End If

        On Error GoTo Err_Msg
        msg = "Failed to sync rates"
        ' Runs last, after every schema change above; any error it raises aborts with "Failed to
        ' sync rates".
        Call pr_synch_rates()

        fn_upgrade_v40001 = True
        Exit Function

ErrorHandler:
        Resume Next

Err_Msg:
        If gInsideTrans Then Call pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", MsgBoxStyle.Critical)
        Exit Function

    End Function
    ' v3.0.2
    Private Function fn_upgrade_v30202() As Boolean
        Dim msg As String
        fn_upgrade_v30202 = False

        If gSQLServer = "" Then
            On Error GoTo ErrorHandler
            ' The add is tolerated; the update back-fills nulls with '' and is the check.
            Call fn_upgradeSQL("alter table tblresource add column res_inactive varchar(1) default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add res_inactive to tblresource"
            Call fn_upgradeSQL("update tblresource SET res_inactive = '' where res_inactive is null")

            On Error GoTo ErrorHandler
            ' pet_groomer follows the same pattern with compression on this branch.
            Call fn_upgradeSQL("alter table tblpet add column pet_groomer varchar(50) with compression default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add pet_groomer to tblpet"
            Call fn_upgradeSQL("update tblpet SET pet_groomer = '' where pet_groomer is null")
        Else
            On Error GoTo ErrorHandler
            ' not null default '' leaves no nulls, so the update matches no rows and only confirms
            ' the column.
            Call fn_upgradeSQL("alter table tblresource add res_inactive nvarchar(1) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add res_inactive to tblresource"
            Call fn_upgradeSQL("update tblresource set res_inactive = '' where res_inactive is null")

            On Error GoTo ErrorHandler
            Call fn_upgradeSQL("alter table tblpet add pet_groomer nvarchar(50) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add pet_groomer to tblpet"
            Call fn_upgradeSQL("update tblpet set pet_groomer = '' where pet_groomer is null")
        End If

        fn_upgrade_v30202 = True
        Exit Function

ErrorHandler:
        Resume Next

Err_Msg:
        If gInsideTrans Then Call pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", MsgBoxStyle.Critical)
        Exit Function

    End Function
    ' v3.0.1
    Private Function fn_upgrade_v30201() As Boolean
        Dim msg As String
        fn_upgrade_v30201 = False

        If gSQLServer = "" Then
            On Error GoTo ErrorHandler
            ' Failure of the add is skipped; the update below both back-fills and checks.
            Call fn_upgradeSQL("alter table tblbooking add column bk_run_lock varchar(1) with compression default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add bk_run_lock to tblbooking"
            Call fn_upgradeSQL("update tblbooking set bk_run_lock='' where bk_run_lock is null")
        Else
            On Error GoTo ErrorHandler
            ' The update after this add finds no nulls; it serves only to confirm the column
            ' exists.
            Call fn_upgradeSQL("alter table tblbooking add bk_run_lock nvarchar(1) not null default ''")
            On Error GoTo Err_Msg
            msg = "Failed to add bk_run_lock to tblbooking"
            Call fn_upgradeSQL("update tblbooking set bk_run_lock='' where bk_run_lock is null")
        End If

        fn_upgrade_v30201 = True
        Exit Function

ErrorHandler:
        Resume Next

Err_Msg:
        If gInsideTrans Then Call pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", MsgBoxStyle.Critical)
        Exit Function

    End Function
    ''' <summary>
    ''' Creates the run map tables: one holding a stored image with print settings, the other
    ''' holding an x and y position for each run on a map. Each create is tolerated and then probed
    ''' with a count.
    ''' </summary>
    Private Function fn_upgrade_v30200() As Boolean
        Dim msg As String
        fn_upgrade_v30200 = False

        If gSQLServer = "" Then
            On Error GoTo ErrorHandler
            ' rm_map is an oleobject column for the map image; the rest default to 0 or ''.
            Call fn_upgradeSQL("create table tblrunmap (rm_no counter,rm_name varchar(15) default '', rm_map oleobject, rm_font_size integer default 0,rm_landscape varchar(1) default '', rm_A4 varchar(1) default '')")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblrunmap"
            ' The count raises if tblrunmap is missing and is discarded after RS is closed.
            RS = fn_select("select count(rm_no) from tblrunmap")
            RS.Close()

            On Error GoTo ErrorHandler
            ' rmc_rm_no and rmc_run_no tie each coordinate row to a map and a run; rmc_x and rmc_y
            ' are doubles.
            Call fn_upgradeSQL("create table tblrunmapcode (rmc_no counter,rmc_rm_no integer default 0,rmc_run_no integer default 0,rmc_x double default 0,rmc_y double default 0)")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblrunmapcode"
            RS = fn_select("select count(rmc_no) from tblrunmapcode")
            RS.Close()
        Else
            On Error GoTo ErrorHandler
            ' Server form: identity key, image column for the map, not null defaults elsewhere.
            Call fn_upgradeSQL("create table tblrunmap (rm_no int identity(1,1) not null,rm_name nvarchar(15) not null default '', rm_map image, rm_font_size int not null default 0,rm_landscape nvarchar(1) not null default '', rm_A4 nvarchar(1) not null default '')")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblrunmap"
            RS = fn_select("select count(rm_no) from tblrunmap")
            RS.Close()

            On Error GoTo ErrorHandler
            ' float is the server type used here for the coordinates, in place of double.
            Call fn_upgradeSQL("create table tblrunmapcode (rmc_no int identity(1,1) not null,rmc_rm_no int not null default 0,rmc_run_no int not null default 0,rmc_x float not null default 0,rmc_y float not null default 0)")
            On Error GoTo Err_Msg
            msg = "Failed to create table tblrunmapcode"
            RS = fn_select("select count(rmc_no) from tblrunmapcode")
            RS.Close()
        End If

        fn_upgrade_v30200 = True
        Exit Function

ErrorHandler:
        Resume Next

Err_Msg:
        If gInsideTrans Then Call pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", MsgBoxStyle.Critical)
        Exit Function

    End Function
    ' v3.0.0
    Private Function fn_upgrade_v30010() As Boolean
        ' There is nothing to change at this step, so it reports success at once.
        fn_upgrade_v30010 = True
        Exit Function

ErrorHandler:
        Resume Next
        If gInsideTrans Then Call pr_rollback_transaction()
        Exit Function

    End Function

End Module
End Namespace
