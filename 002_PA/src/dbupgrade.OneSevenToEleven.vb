' Brings an older database schema forward through a series of historical upgrade steps. Each step
' is a private function that adds, widens or drops columns, creates tables and indexes, and seeds
' or back-fills rows through fn_upgradeSQL and common.fn_select. Every step follows one pattern. A
' schema statement first runs under a handler that resumes at the next statement, so an object
' that already exists, or is already gone, does not stop the upgrade. A follow-up query then runs
' under a second handler that treats any failure as proof the change did not take: it rolls back
' an open transaction, names the step held in tmp_last_step, and leaves the function returning
' False. Steps depend on each other: fn_upgrade_v1110 probes for the tblaudit layout that
' fn_upgrade_v1100 creates.
Imports System.Data.OleDb

Namespace PA
Partial Module dbupgrade

#Region "Historical Structure Changes"

  ''' <summary>
  ''' Widens pi_cert_ref, gives every service a srv_position, adds new flag columns, creates the
  ''' holiday, user and security tables, and replaces the older audit layout. Returns True only if
  ''' every checked step succeeds.
  ''' </summary>
  Private Function fn_upgrade_v1110() As Boolean
    'Reset results to failure
    fn_upgrade_v1110 = False

    ' Under L2 an error resumes at the next statement, so dropping a temp_cert_ref left over from
    ' an interrupted run does not fail when there is none.
    On Error GoTo L2

    'Lose the old column
    fn_upgradeSQL("alter table tblpetinnoculation drop column temp_cert_ref")

    'Create the new column
    fn_upgradeSQL("alter table tblpetinnoculation add column temp_cert_ref varchar(30) with compression default ''")

    ' From here on a failure is reported, because the copy into temp_cert_ref errors if the temp
    ' column was not created.
    On Error GoTo L3

    Dim tmp_last_step As String = "Failed to extend pi_cert_ref(1) on tblpetinnoculation"

    'populate the new column
    fn_upgradeSQL("update tblpetinnoculation set temp_cert_ref=pi_cert_ref")

    ' The drop, re-add and copy back of pi_cert_ref run inside a transaction, so that if the copy
    ' back fails, L3 sees gInsideTrans and calls pr_rollback_transaction.
    common.pr_begin_transaction

    ' Errors on the drop and add are skipped here; the copy back below is what detects a missing
    ' pi_cert_ref.
    On Error GoTo L2

    'Lose the old column
    fn_upgradeSQL("alter table tblpetinnoculation drop column pi_cert_ref")

    'Create the new column
    fn_upgradeSQL("alter table tblpetinnoculation add column pi_cert_ref varchar(30) with compression default ''")

    On Error GoTo L3

    tmp_last_step = "Failed to extend pi_cert_ref(2) on tblpetinnoculation"

    'populate the new column
    fn_upgradeSQL("update tblpetinnoculation set pi_cert_ref=temp_cert_ref")

    common.pr_commit_transaction

    ' The temp column is dropped only after the commit, so pi_cert_ref already holds the copied
    ' values when their source goes.
    On Error GoTo L3

    tmp_last_step = "Failed to extend pi_cert_ref(3) on tblpetinnoculation"

    'Lose the temp. column
    fn_upgradeSQL("alter table tblpetinnoculation drop column temp_cert_ref")

    On Error GoTo L2

    ' srv_position is later used to order services; an error adding it, such as the column already
    ' existing, is skipped under L2.
    fn_upgradeSQL("alter table tblservice add column srv_position integer default 0")

    On Error GoTo L3

    tmp_last_step = "Failed to add srv_position to tblservice"

    Dim tmp_max As Integer = 0
    ' tmp_srv_no has indices 0 to 1000, but the read loop stops after 1000 rows, so services
    ' beyond the first 1000 get no position.
    Dim tmp_srv_no(1000) As Integer

    'locate the highest srv_code/srv_no
    RS = common.fn_select("select srv_no, srv_code from tblservice order by srv_code desc")
    ' Rows arrive highest srv_code first, so index 0 holds the service with the highest code.
    Do While RS.Read = True
      tmp_srv_no(tmp_max) = RS("srv_no")
      tmp_max = tmp_max + 1
      If tmp_max = 1000 Then
        Exit Do
      End If
    Loop
    RS.Close()

    'work through the array from the highest to the lowest, setting their position to the max srv_code value
    '(values won't start on 1 necessarily, but that doesn't matter)
    Do While tmp_max > 0
      tmp_max = tmp_max - 1
      ' The null filter touches only rows that do not yet have a position, so values set by an
      ' earlier run are kept.
      fn_upgradeSQL("update tblservice set srv_position = " & (tmp_max + 1) & " where srv_position is null and srv_no=" & tmp_srv_no(tmp_max))
    Loop

    On Error GoTo L2

    fn_upgradeSQL("alter table tblinnoculation add column inn_spec_no long default 0")

    On Error GoTo L3

    tmp_last_step = "Failed to add inn_spec_no to tblinnoculation"

    ' Existing rows get -1. The update also errors, and so reports through L3, if inn_spec_no was
    ' not added.
    fn_upgradeSQL("update tblinnoculation set inn_spec_no = -1 where inn_spec_no is null")

    On Error GoTo L2

    fn_upgradeSQL("alter table tblbookingitem add column bi_in_season char(1) default ''")

    On Error GoTo L3

    tmp_last_step = "Failed to add bi_in_season to tblbookingitem"

    fn_upgradeSQL("update tblbookingitem set bi_in_season = '' where bi_in_season is null")

    On Error GoTo L2

    '-- TABLES --

    fn_upgradeSQL("create table tblholiday (h_date datetime,h_state char(1) default '', CONSTRAINT myHoliday PRIMARY KEY (h_date) )")

    On Error GoTo L3

    tmp_last_step = "Failed to create table tblholiday"

    ' The count is only a probe: it raises an error, which L3 reports, if the create table did not
    ' leave a readable table.
    RS = common.fn_select("select count(h_date) from tblholiday")
    RS.Close()

    On Error GoTo L2

    fn_upgradeSQL("create table tbluser (u_no counter,u_init varchar(4) with compression default '',u_name varchar(30) with compression default '',u_password varchar(40) with compression default '',u_state varchar(1) with compression default '', CONSTRAINT myUser PRIMARY KEY (u_init) )")

    On Error GoTo L3

    tmp_last_step = "Failed to create table tbluser"

    RS = common.fn_select("select count(u_init) from tbluser")
    RS.Close()

    On Error GoTo L2

    fn_upgradeSQL("create table tblsecurity (sec_u_no long default 0,sec_code long default 0)")

    On Error GoTo L3

    tmp_last_step = "Failed to create table tblsecurity"

    RS = common.fn_select("select count(sec_u_no) from tblsecurity")
    RS.Close()

    ' A failure here goes to L1, which resumes at L0 without reporting. The probe succeeds only
    ' while tblaudit still has aud_reason from the older layout, so only that old table is
    ' dropped.
    On Error GoTo L1

    'Check whether we need to upgrade the old one
    RS = common.fn_select("select count(aud_reason) from tblaudit")
    RS.Close()

    ' Dropping the table discards the old audit rows; none are carried into the new layout.
    On Error GoTo L2

    'No need to save the old one...lose it
    fn_upgradeSQL("drop table tblaudit")

' Reached either by falling through after the drop, or through L1 when there was no old layout. If
' the newer tblaudit already exists, the create below fails and L2 skips it.
L0:

    On Error GoTo L2

    fn_upgradeSQL("create table tblaudit (aud_no counter,aud_init varchar(4) with compression default '',aud_key long default 0,aud_type varchar(1) with compression default '',aud_action varchar(1) with compression default '',aud_date datetime,aud_time varchar(6) with compression default '',aud_cust_no long default 0,aud_cust_surname varchar(30) with compression default '',aud_bk_start_date datetime,aud_bk_end_date datetime,aud_amount currency default 0)")

    On Error GoTo L3

    tmp_last_step = "Failed to create table tblaudit"

    RS = common.fn_select("select count(aud_no) from tblaudit")
    RS.Close()

    On Error GoTo L2

    fn_upgradeSQL("alter table tblbooking add column bk_memo_flag_in varchar(1) default ''")

    On Error GoTo L3

    tmp_last_step = "Failed to add bk_memo_flag_in to tblbooking"

    fn_upgradeSQL("update tblbooking set bk_memo_flag_in = '' where bk_memo_flag_in is null")

    On Error GoTo L2

    fn_upgradeSQL("alter table tblbooking add column bk_memo_flag_out varchar(1) default ''")

    On Error GoTo L3

    tmp_last_step = "Failed to add bk_memo_flag_out to tblbooking"

    fn_upgradeSQL("update tblbooking set bk_memo_flag_out = '' where bk_memo_flag_out is null")


    'Reset results to success
    fn_upgrade_v1110 = True
    Exit Function

' Only the aud_reason probe routes here, turning its failure into a skip of the drop rather than
' an error.
L1:

  Resume L0

' Resume Next continues after the failing statement, so schema changes that fail are passed over
' silently.
L2:

  Resume Next

' The failure exit reports tmp_last_step and falls out of the function with the False set at its
' start.
L3:

    If gInsideTrans Then
      common.pr_rollback_transaction
    End If
    MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & tmp_last_step & " ***", MsgBoxStyle.Critical)

  End Function

  ''' <summary>
  ''' Adds four print-status flags to tblbooking and back-fills them. Bookings that are already
  ''' under way or over are marked 'X'; the rest are left blank.
  ''' </summary>
  Private Function fn_upgrade_v1107() As Boolean
    'Reset results to failure
    fn_upgrade_v1107 = False

    Dim tmp_last_step As String

    ' Errors from adding a column resume at the next statement, so a column that already exists
    ' does not stop the upgrade.
    On Error GoTo L0

    fn_upgradeSQL("alter table tblbooking add column bk_print_ack varchar(1) default ''")

    On Error GoTo L1

    ' The 'X' update must run before the blank one, because the second fills every remaining null;
    ' reversed, nothing would be left for the date test. With today as the cutoff, a booking
    ' starting yesterday or today gets 'X', and one starting tomorrow gets ''.
    tmp_last_step = "Failed to add bk_print_ack to tblbooking"

    'If the start date for this booking is before today
    'then default to Printed. otherwise, set to blank
    fn_upgradeSQL("update tblbooking set bk_print_ack = 'X' where bk_print_ack is null and bk_start_date <=  " & fn_SQLdate(Today) & " ")
    'If we haven't already done it in the update above, set the value to blank
    fn_upgradeSQL("update tblbooking set bk_print_ack = '' where bk_print_ack is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblbooking add column bk_print_conf varchar(1) default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add bk_print_conf to tblbooking"

    'If the start date for this booking is before today
    'then default to Printed. otherwise, set to blank
    fn_upgradeSQL("update tblbooking set bk_print_conf = 'X' where bk_print_conf is null and bk_start_date <=  " & fn_SQLdate(Today) & " ")
    'If we haven't already done it in the update above, set the value to blank
    fn_upgradeSQL("update tblbooking set bk_print_conf = '' where bk_print_conf is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblbooking add column bk_print_contract varchar(1) default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add bk_print_contract to tblbooking"

    'If the start date for this booking is before today
    'then default to Printed. otherwise, set to blank
    fn_upgradeSQL("update tblbooking set bk_print_contract = 'X' where bk_print_contract is null and bk_start_date <=  " & fn_SQLdate(Today) & " ")
    'If we haven't already done it in the update above, set the value to blank
    fn_upgradeSQL("update tblbooking set bk_print_contract = '' where bk_print_contract is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblbooking add column bk_print_inv varchar(1) default ''")

    On Error GoTo L1

    ' The invoice flag tests bk_end_date rather than the start date. A booking that started
    ' yesterday and ends tomorrow stays blank; one that ended today gets 'X'.
    tmp_last_step = "Failed to add bk_print_inv to tblbooking"

    'If the end date for this booking is before today
    'then default to Printed. otherwise, set to blank
    fn_upgradeSQL("update tblbooking set bk_print_inv = 'X' where bk_print_inv is null and bk_end_date <=  " & fn_SQLdate(Today) & " ")
    'If we haven't already done it in the update above, set the value to blank
    fn_upgradeSQL("update tblbooking set bk_print_inv = '' where bk_print_inv is null")

    'Reset results to success
    fn_upgrade_v1107 = True
    Exit Function

L0:

  Resume Next

' The failure exit rolls back an open transaction, reports tmp_last_step, and returns the initial
' False.
L1:

    If gInsideTrans Then
      common.pr_rollback_transaction
    End If
    MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & tmp_last_step & " ***", MsgBoxStyle.Critical)

  End Function

  ''' <summary>
  ''' Creates the run type, MS Word, older audit and standby tables, adds columns to tblrun and
  ''' tblbooking, and removes payments that no longer have a booking.
  ''' </summary>
  Private Function fn_upgrade_v1100() As Boolean
    'Reset results to failure
    fn_upgrade_v1100 = False

    On Error GoTo L0

    '-- TABLES --

    fn_upgradeSQL("create table tblruntype (rt_no counter,rt_desc varchar(12) with compression default '',CONSTRAINT myRunType PRIMARY KEY (rt_no) )")

    ' The two run types are seeded only when the table reads empty, so a rerun against a populated
    ' tblruntype adds no rows. rt_no values -2 and -1 are written explicitly into the counter
    ' column.
    RS = common.fn_select("select * from tblruntype")
    If RS.Read = False Then
      fn_upgradeSQL("insert into tblruntype (rt_no, rt_desc) values (-2,'Luxury')")
      fn_upgradeSQL("insert into tblruntype (rt_no, rt_desc) values (-1,'Standard')")
    End If
    RS.Close()

    On Error GoTo L1

    Dim tmp_last_step As String = "Failed to create table tblruntype"

    RS = common.fn_select("select count(rt_no) from tblruntype")
    RS.Close()

    On Error GoTo L0

    fn_upgradeSQL("alter table tblrun add column run_rt_no integer default 0")

    On Error GoTo L1

    tmp_last_step = "Failed to add run_rt_no to tblrun"

    ' -1 matches the rt_no given to 'Standard' above, so existing runs default to that type.
    fn_upgradeSQL("update tblrun set run_rt_no = -1 where run_rt_no is null")

    On Error GoTo L0

    '-- TABLES --

    fn_upgradeSQL("create table tblmsword (msw_no counter,msw_name varchar(20) with compression default '',msw_desc varchar(50) with compression default '',msw_query varchar(12) with compression default '',msw_copies integer default 0,msw_action varchar(10) with compression default '',msw_path memo,CONSTRAINT myMSWord PRIMARY KEY (msw_no) )")

    On Error GoTo L1

    tmp_last_step = "Failed to create table tblmsword"

    RS = common.fn_select("select count(msw_no) from tblmsword")
    RS.Close()

    On Error GoTo L0

    ' This older audit layout is identified by aud_reason, the column fn_upgrade_v1110 probes
    ' before dropping and rebuilding tblaudit.
    fn_upgradeSQL("create table tblaudit (aud_bk_no long default 0,aud_date datetime,aud_reason varchar(4) with compression default '',aud_start_date datetime,aud_end_date datetime,aud_gross_amt currency default 0)")

    On Error GoTo L1

    tmp_last_step = "Failed to create table tblaudit"

    RS = common.fn_select("select count(aud_bk_no) from tblaudit")
    RS.Close()

    On Error GoTo L0

    ' Index creation runs under L0 with no follow-up probe, so a failure here is never reported.
    fn_upgradeSQL("create index ix_audit1 on tblaudit (aud_bk_no)")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblbooking add column bk_create_date datetime")

    On Error GoTo L1

    ' Bookings starting on or before today take their own start date as bk_create_date; the rest
    ' take today. The first update must come first, since the second fills every remaining null.
    tmp_last_step = "Failed to add bk_create_date to tblbooking"

    'If the start date for this booking is before today
    'then default to the start date value. otherwise, default to today's date
    fn_upgradeSQL("update tblbooking set bk_create_date=bk_start_date where bk_create_date is null and bk_start_date <=  " & fn_SQLdate(Today) & " ")
    'If we haven't already done it in the update above, sets the existing records to today's date
    fn_upgradeSQL("update tblbooking set bk_create_date= " & fn_SQLdate(Today) & "  where bk_create_date is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblbooking add column bk_memo memo default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add bk_memo to tblbooking"

    ' The count probe errors, and L1 reports, if bk_memo was not added.
    RS = common.fn_select("select count(bk_memo) from tblbooking")
    RS.Close()

    On Error GoTo L0

    fn_upgradeSQL("create table tblstandby (sb_no counter,sb_cust_no long default 0,sb_spec_no long default 0,sb_startdate datetime,sb_enddate datetime,sb_number integer default 0,sb_requestdate datetime)")

    On Error GoTo L1

    tmp_last_step = "Failed to create table tblstandby"

    RS = common.fn_select("select count(sb_no) from tblstandby")
    RS.Close()

    On Error GoTo L0

    ' Removes payments whose pay_bk_no matches no booking. It runs under L0, so a failure is
    ' skipped and the function still returns True.
    fn_upgradeSQL("delete from tblpayment where pay_bk_no not in (select bk_no from tblbooking)")

    'Reset results to success
    fn_upgrade_v1100 = True
    Exit Function

L0:

  Resume Next

L1:

    If gInsideTrans Then
      common.pr_rollback_transaction
    End If
    MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & tmp_last_step & " ***", MsgBoxStyle.Critical)

  End Function

  ''' <summary>
  ''' Creates tblpayment and, when it is empty, fills it from the payment fields already held on
  ''' each booking.
  ''' </summary>
  Private Function fn_upgrade_v190() As Boolean
    'Reset results to failure
    fn_upgrade_v190 = False

    On Error GoTo L0

    '-- TABLES --

    fn_upgradeSQL("create table tblpayment (pay_no counter,pay_bk_no integer default 0,pay_cust_no integer default 0,pay_date datetime,pay_amount currency default 0,pay_type varchar(12) with compression default '',pay_ref varchar(25) with compression default '',CONSTRAINT myPay PRIMARY KEY (pay_no) )")

    On Error GoTo L1

    Dim tmp_last_step As String = "Failed to create table tblpayment"

    ' The row count decides whether to back-fill. A non-zero count means payments are already
    ' present, so a rerun does not duplicate them.
    RS = common.fn_select("select count(pay_no) as payno from tblpayment")
    RS.Read()
    ' RS is closed on both branches before the inserts run.
    If RS("payno") <> 0 Then
      RS.Close()
    Else
      RS.Close()
      'First populate the tblPayment table from the existing banking details
      fn_upgradeSQL("insert into tblpayment (pay_bk_no, pay_cust_no, pay_date,pay_amount, pay_type, pay_ref) select bk_no, bk_cust_no, bk_end_date, bk_paid_amt, iif(bk_paytype='D','Credit Card',iif(bk_paytype='H','Cash',iif(bk_paytype='E','Cheque','Other'))), bk_payref from tblbooking where bk_paid_amt<>0 and bk_amt_outstanding=0")
      ' The two inserts split bookings with a paid amount by bk_amt_outstanding. Fully paid ones
      ' are dated at bk_end_date by the first insert; part-paid ones are dated at bk_start_date
      ' here. bk_paytype D, H and E map to Credit Card, Cash and Cheque, and any other code
      ' becomes Other.
      fn_upgradeSQL("insert into tblpayment (pay_bk_no, pay_cust_no, pay_date,pay_amount, pay_type, pay_ref) select bk_no, bk_cust_no, bk_start_date, bk_paid_amt, iif(bk_paytype='D','Credit Card',iif(bk_paytype='H','Cash',iif(bk_paytype='E','Cheque','Other'))), bk_payref from tblbooking where bk_paid_amt<>0 and bk_amt_outstanding<>0")
    End If

    On Error GoTo L0

    ' The index is created under L0, so a failure such as an index that already exists is skipped.
    fn_upgradeSQL("create index ix_payment1 on tblpayment (pay_cust_no)")

    'Reset results to success
    fn_upgrade_v190 = True
    Exit Function

L0:

  Resume Next

L1:

    If gInsideTrans Then
      common.pr_rollback_transaction
    End If
    MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & tmp_last_step & " ***", MsgBoxStyle.Critical)

  End Function

  ''' <summary>
  ''' Adds status, weight and run-size columns, creates the weight, run size and rate tables, and
  ''' seeds catch-all -1 entries with zero rates for every service.
  ''' </summary>
  Private Function fn_upgrade_v180() As Boolean
    'Reset results to failure
    fn_upgrade_v180 = False

    On Error GoTo L0

    fn_upgradeSQL("alter table tblbooking add column bk_status varchar(1) with compression default ''")

    On Error GoTo L1

    Dim tmp_last_step As String = "Failed to add bk_status to tblbooking"

    ' The update sets blanks in existing rows and also errors, which L1 reports, if bk_status is
    ' absent.
    fn_upgradeSQL("update tblbooking set bk_status='' where bk_status is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblpet add column pet_weight integer default 0")

    On Error GoTo L1

    tmp_last_step = "Failed to add pet_weight to tblpet"

    fn_upgradeSQL("update tblpet set pet_weight=0 where pet_weight is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblrun add column run_rs_no integer default 0")

    On Error GoTo L1

    tmp_last_step = "Failed to add run_rs_no to tblrun"

    ' -1 matches the '<Unknown>' run size that is inserted below with rs_no -1.
    fn_upgradeSQL("update tblrun set run_rs_no=-1 where run_rs_no is null")

    On Error GoTo L0

    '-- TABLES --

    fn_upgradeSQL("create table tblweight (weight_no counter,weight_min integer default 0,weight_max integer default 0,CONSTRAINT myWeight PRIMARY KEY (weight_no) )")

    On Error GoTo L1

    tmp_last_step = "Failed to create table tblweight"

    RS = common.fn_select("select count(weight_no) from tblweight")
    RS.Close()

    On Error GoTo L0

    fn_upgradeSQL("create table tblrunsize (rs_no counter,rs_desc varchar(12) with compression default '',CONSTRAINT myRunsize PRIMARY KEY (rs_no) )")

    On Error GoTo L1

    tmp_last_step = "Failed to create table tblrunsize"

    RS = common.fn_select("select count(rs_no) from tblrunsize")
    RS.Close()

    On Error GoTo L0

    fn_upgradeSQL("create table tblweightrate (wr_weight_no integer default 0,wr_srv_no integer default 0,wr_srv_rate currency default 0,CONSTRAINT myWeightRate PRIMARY KEY (wr_weight_no, wr_srv_no) )")

    On Error GoTo L1

    tmp_last_step = "Failed to create table tblweightrate"

    RS = common.fn_select("select count(wr_weight_no) from tblweightrate")
    RS.Close()

    On Error GoTo L0

    fn_upgradeSQL("create table tblrunrate (rr_rs_no integer default 0,rr_srv_no integer default 0,rr_srv_rate currency default 0,CONSTRAINT myRunRate PRIMARY KEY (rr_rs_no, rr_srv_no) )")

    On Error GoTo L1

    tmp_last_step = "Failed to create table tblrunrate"

    RS = common.fn_select("select count(rr_rs_no) from tblrunrate")
    RS.Close()

    On Error GoTo L0

    ' These rows seed a -1 catch-all in each lookup: a miscellaneous bill category, an unknown run
    ' size, and a weight band from 0 to 9999. A zero rate is then added for every service under
    ' each of them. They run under L0, so an insert that fails, such as one repeating an existing
    ' primary key on a rerun, is skipped.
    fn_upgradeSQL("insert into tblbillcategory (billcat_no, billcat_desc) values (-1, '<Miscellaneous>')")
    fn_upgradeSQL("insert into tblrunsize (rs_no, rs_desc) values (-1, '<Unknown>')")
    fn_upgradeSQL("insert into tblweight (weight_no, weight_min, weight_max) values (-1, 0,9999)")
    fn_upgradeSQL("insert into tblbillrate (br_billcat_no, br_srv_no, br_srv_rate) select -1, srv_no, 0 from tblservice")
    fn_upgradeSQL("insert into tblweightrate (wr_weight_no, wr_srv_no, wr_srv_rate) select -1, srv_no, 0 from tblservice")
    fn_upgradeSQL("insert into tblrunrate (rr_rs_no, rr_srv_no, rr_srv_rate) select -1, srv_no, 0 from tblservice")

    On Error GoTo L1

    'Reset results to success
    fn_upgrade_v180 = True
    Exit Function

L0:

  Resume Next

L1:

    If gInsideTrans Then
      common.pr_rollback_transaction
    End If
    MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & tmp_last_step & " ***", MsgBoxStyle.Critical)

  End Function

  ''' <summary>
  ''' Replaces the addr4 column with addr2a and addr2b on the customer, vet, address book and pet
  ''' insurer tables.
  ''' </summary>
  Private Function fn_upgrade_v174() As Boolean
    'Reset results to failure
    fn_upgrade_v174 = False

    On Error GoTo L0

    ' The addr4 column and its data are dropped without being copied anywhere. The same
    ' drop-then-add sequence repeats for tblvet, tbladdressbook and tblpetinsurer.
    fn_upgradeSQL("alter table tblcustomer drop column cust_addr4")

    fn_upgradeSQL("alter table tblcustomer add column cust_addr2a varchar(50) with compression default ''")

    On Error GoTo L1

    Dim tmp_last_step As String = "Failed to add cust_addr2a to tblcustomer"

    ' The update blanks existing rows and also errors, which L1 reports, if cust_addr2a was not
    ' added.
    fn_upgradeSQL("update tblcustomer set cust_addr2a='' where cust_addr2a is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblcustomer add column cust_addr2b varchar(50) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add cust_addr2b to tblcustomer"

    fn_upgradeSQL("update tblcustomer set cust_addr2b='' where cust_addr2b is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblvet drop column vet_addr4")


    fn_upgradeSQL("alter table tblvet add column vet_addr2a varchar(50) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add vet_addr2a to tblvet"

    fn_upgradeSQL("update tblvet set vet_addr2a='' where vet_addr2a is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblvet add column vet_addr2b varchar(50) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add vet_addr2b to tblvet"

    fn_upgradeSQL("update tblvet set vet_addr2b='' where vet_addr2b is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tbladdressbook drop column abk_addr4")

    fn_upgradeSQL("alter table tbladdressbook add column abk_addr2a varchar(50) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add abk_addr2a to tbladdressbook"

    fn_upgradeSQL("update tbladdressbook set abk_addr2a='' where abk_addr2a is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tbladdressbook add column abk_addr2b varchar(50) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add abk_addr2b to tbladdressbook"

    fn_upgradeSQL("update tbladdressbook set abk_addr2b='' where abk_addr2b is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblpetinsurer drop column pins_addr4")

    fn_upgradeSQL("alter table tblpetinsurer add column pins_addr2a varchar(50) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add pins_addr2a to tblpetinsurer"

    fn_upgradeSQL("update tblpetinsurer set pins_addr2a='' where pins_addr2a is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblpetinsurer add column pins_addr2b varchar(50) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add pins_addr2b to tblpetinsurer"

    fn_upgradeSQL("update tblpetinsurer set pins_addr2b='' where pins_addr2b is null")

    'Reset results to success
    fn_upgrade_v174 = True
    Exit Function

L0:

  Resume Next

L1:

    If gInsideTrans Then
      common.pr_rollback_transaction
    End If
    MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & tmp_last_step & " ***", MsgBoxStyle.Critical)

  End Function

  ''' <summary>
  ''' Widens abk_title to varchar(10) using the same temp-column copy used for pi_cert_ref.
  ''' </summary>
  Private Function fn_upgrade_v171() As Boolean
    'Reset results to failure
    fn_upgrade_v171 = False

    On Error GoTo L0

    ' Dropping temp_title first clears one left by an interrupted run. The sequence is: copy
    ' abk_title into it, recreate abk_title, copy back, then drop it.
    fn_upgradeSQL("alter table tbladdressbook drop column temp_title")

    fn_upgradeSQL("alter table tbladdressbook add column temp_title varchar(10) with compression default ''")

    On Error GoTo L1

    Dim tmp_last_step As String = "Failed to extend abk_title(1) on tbladdressbook"

    fn_upgradeSQL("update tbladdressbook set temp_title=abk_title")

    ' The recreate and copy back run inside a transaction, so that a failed copy back is rolled
    ' back by L1 through gInsideTrans.
    pr_begin_transaction()

    On Error GoTo L0

    fn_upgradeSQL("alter table tbladdressbook drop column abk_title")

    fn_upgradeSQL("alter table tbladdressbook add column abk_title varchar(10) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to extend abk_title(2) on tbladdressbook"

    fn_upgradeSQL("update tbladdressbook set abk_title=temp_title")

    pr_commit_transaction()

    ' temp_title is dropped only after the commit, so abk_title already holds the copied values.
    On Error GoTo L1

    tmp_last_step = "Failed to extend abk_title(2) on tbladdressbook"

    'Lose the temp. column
    fn_upgradeSQL("alter table tbladdressbook drop column temp_title")

    'Reset results to success
    fn_upgrade_v171 = True
    Exit Function

L0:

  Resume Next

L1:

    If gInsideTrans Then
      common.pr_rollback_transaction
    End If
    MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & tmp_last_step & " ***", MsgBoxStyle.Critical)

  End Function

  ''' <summary>
  ''' Adds grooming support (groomer and groom slot tables, grooming columns on booking items and
  ''' pets), along with extra customer contact fields, a run view table and a system setting.
  ''' </summary>
  Private Function fn_upgrade_v170() As Boolean
    'Reset results to failure
    fn_upgrade_v170 = False

    ' Errors resume at the next statement. The UNIQUE constraint on grm_name keeps groomer names
    ' distinct.
    On Error GoTo L0

    '-- TABLES --

    fn_upgradeSQL("create table tblgroomer (grm_no counter,grm_name varchar(20) with compression default '' CONSTRAINT GroomerName UNIQUE)")

    On Error GoTo L1

    Dim tmp_last_step As String = "Failed to create table tblgroomer"

    RS = common.fn_select("select count(grm_name) from tblgroomer")
    RS.Close()

    On Error GoTo L0

    fn_upgradeSQL("create table tblgroomslot (gs_bk_no integer default 0,gs_pet_no integer default 0,gs_slot integer default 0,gs_groomer varchar(20) with compression default '')")

    On Error GoTo L1

    tmp_last_step = "Failed to create table tblgroomslot"

    RS = common.fn_select("select count(gs_bk_no) from tblgroomslot")
    RS.Close()

    On Error GoTo L0

    ' Both indexes are created under L0 with no probe, so their failure is never reported.
    fn_upgradeSQL("create index ix_groomslot1 on tblgroomslot (gs_bk_no)")
    fn_upgradeSQL("create index ix_groomslot2 on tblgroomslot (gs_pet_no)")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblbookingitem add column bi_groom varchar(1) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add bi_groom to tblbookingitem"

    fn_upgradeSQL("update tblbookingitem set bi_groom='' where bi_groom is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblbookingitem add column bi_groom_date datetime")

    On Error GoTo L1

    tmp_last_step = "Failed to add bi_groom_date to tblbookingitem"

    ' Setting null where the value is already null changes nothing. The statement serves only to
    ' error, and so report through L1, if bi_groom_date is absent.
    fn_upgradeSQL("update tblbookingitem set bi_groom_date=null where bi_groom_date is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblcustomer add column cust_discount decimal(18,2) default 0")

    On Error GoTo L1

    tmp_last_step = "Failed to add cust_discount to tblcustomer"

    fn_upgradeSQL("update tblcustomer set cust_discount=0 where cust_discount is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblcustomer add column cust_telno_mobile varchar(20) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add cust_telno_mobile to tblcustomer"

    fn_upgradeSQL("update tblcustomer set cust_telno_mobile='' where cust_telno_mobile is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblcustomer add column cust_contact2_name varchar(50) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add cust_contact2_name to tblcustomer"

    fn_upgradeSQL("update tblcustomer set cust_contact2_name='' where cust_contact2_name is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblcustomer add column cust_contact2_telno varchar(20) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add cust_contact2_telno to tblcustomer"

    fn_upgradeSQL("update tblcustomer set cust_contact2_telno='' where cust_contact2_telno is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblpet add column pet_groom_notes memo with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add pet_groom_notes to tblpet"

    fn_upgradeSQL("update tblpet set pet_groom_notes='' where pet_groom_notes is null")

    On Error GoTo L0

    fn_upgradeSQL("alter table tblpet add column pet_image_file varchar(100) with compression default ''")

    On Error GoTo L1

    tmp_last_step = "Failed to add pet_image_file to tblpet"

    fn_upgradeSQL("update tblpet set pet_image_file='' where pet_image_file is null")

    On Error GoTo L0

    ' The system setting insert runs under L0, so a failing insert, for example on a rerun, is
    ' skipped.
    fn_upgradeSQL("insert into tblsystem (sys_id,sys_type,sys_description,sys_value) values ('RUNVIEW_CUST_FIRST','S','Display runview customer first','1')")

    On Error GoTo L0

    fn_upgradeSQL("create table tblrunview (rv_run_code varchar(20) with compression default '',rv_run_no integer default 0,rv_date datetime,rv_value varchar(255) with compression default '')")

    On Error GoTo L1

    tmp_last_step = "Failed to create table tblrunview"

    RS = common.fn_select("select count(rv_run_code) from tblrunview")
    RS.Close()

    On Error GoTo L0

    fn_upgradeSQL("alter table tblbooking add column bk_exported datetime")

    On Error GoTo L1

    tmp_last_step = "Failed to add bk_exported to tblbooking"

    ' This update changes nothing and exists only to fail, and be reported, if bk_exported was not
    ' added.
    fn_upgradeSQL("update tblbooking set bk_exported=null where bk_exported is null")

    On Error GoTo L0

    ' The column is added without a default; the update below sets existing nulls to 0.
    fn_upgradeSQL("alter table tblpet add column pet_groom_frequency integer")

    On Error GoTo L1

    tmp_last_step = "Failed to add pet_groom_frequency to tblpet"

    fn_upgradeSQL("update tblpet set pet_groom_frequency=0 where pet_groom_frequency is null")

    'Reset results to success
    fn_upgrade_v170 = True
    Exit Function

L0:

  Resume Next

' The failure exit rolls back an open transaction, reports tmp_last_step, and returns the initial
' False.
L1:

    If gInsideTrans Then
      common.pr_rollback_transaction
    End If
    MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & tmp_last_step & " ***", MsgBoxStyle.Critical)

  End Function

#End Region

End Module
End Namespace
