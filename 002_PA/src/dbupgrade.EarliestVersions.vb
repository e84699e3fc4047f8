' Applies the earliest schema upgrades to the database, one function per release step, and each
' function returns True only when every checked step succeeds. Each change follows the same
' two-phase pattern. The DDL statement runs under Err_Trap, whose Resume Next skips any failure,
' such as a column or table that already exists. The follow-up update or count query runs under
' Err_Step, where a failure rolls back an open transaction (tracked by gInsideTrans), shows v_msg
' to the user and leaves the result False. Because the follow-up statement touches the new column
' or table, it both fills rows left null and proves the DDL took effect, so a column or table left
' by an earlier run does not stop the function.
Namespace PA
Partial Module dbupgrade

    ''' <summary>
    ''' Upgrade step for v160. It adds the second VAT amounts and percentages, the customer
    ''' reference, and the title and translation lookup tables, and returns False as soon as any
    ''' checking statement fails.
    ''' </summary>
    Private Function fn_upgrade_v160() As Boolean
        Dim v_msg As String

        ' Starts False so that every exit through Err_Step, which only calls Exit Function,
        ' reports failure; the result becomes True only after all checks have passed.
        fn_upgrade_v160 = False

        On Error GoTo Err_Trap

        ' Under Err_Trap a failing ALTER is skipped, for example when the column already exists
        ' from an earlier run; the update below is what decides success.
        fn_upgradeSQL("alter table tblbooking add column bk_vat2_amt currency default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add bk_vat2_amt to tblbooking"
        ' Runs under Err_Step, so if the column is missing this fails and the function stops.
        ' Otherwise it also gives rows left null the value 0, and rows that already hold a value
        ' are untouched.
        fn_upgradeSQL("update tblbooking set bk_vat2_amt=0 where bk_vat2_amt is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblbooking add column bk_extra_vat2_amt currency default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add bk_extra_vat2_amt to tblbooking"
        fn_upgradeSQL("update tblbooking set bk_extra_vat2_amt=0 where bk_extra_vat2_amt is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblbooking add column bk_disc_vat2 currency default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add bk_disc_vat2 to tblbooking"
        fn_upgradeSQL("update tblbooking set bk_disc_vat2=0 where bk_disc_vat2 is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblcustomer add column cust_ref varchar(20) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add cust_ref to tblcustomer"
        fn_upgradeSQL("update tblcustomer set cust_ref='' where cust_ref is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblinvextra add column ie_vat2_percentage decimal(18,2) default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add ie_vat2_percentage to tblinvextra"
        fn_upgradeSQL("update tblinvextra set ie_vat2_percentage=0 where ie_vat2_percentage is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblinvitem add column ii_vat2_percentage decimal(18,2) default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add ii_vat2_percentage to tblinvitem"
        fn_upgradeSQL("update tblinvitem set ii_vat2_percentage=0 where ii_vat2_percentage is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblservice add column srv_vat2_percentage decimal(18,2) default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add srv_vat2_percentage to tblservice"
        fn_upgradeSQL("update tblservice set srv_vat2_percentage=0 where srv_vat2_percentage is null")

        On Error GoTo Err_Trap
        ' ex_vat_percentage is added here together with ex_vat2_percentage, while the first VAT
        ' percentage for invoice extras, invoice items and services was added in v120.
        fn_upgradeSQL("alter table tblextra add column ex_vat_percentage decimal(18,2) default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add ex_vat_percentage to tblextra"
        fn_upgradeSQL("update tblextra set ex_vat_percentage=0 where ex_vat_percentage is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblextra add column ex_vat2_percentage decimal(18,2) default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add ex_vat2_percentage to tblextra"
        fn_upgradeSQL("update tblextra set ex_vat2_percentage=0 where ex_vat2_percentage is null")

        On Error GoTo Err_Trap
        ' The UNIQUE constraint myTitle on title makes every insert that repeats a value fail, and
        ' Err_Trap skips that failure, so duplicates are dropped instead of stopping the upgrade.
        fn_upgradeSQL("create table tbltitle (title_no counter, title varchar(10) with compression default ''  CONSTRAINT myTitle UNIQUE)")
        ' Existing customer titles are copied first. A fixed title such as 'Mr' that a customer
        ' already uses then fails the unique check and is skipped, so each title appears once.
        fn_upgradeSQL("insert into tbltitle (title) select distinct cust_title from tblcustomer ")
        fn_upgradeSQL("insert into tbltitle (title) values ('Mr')")
        fn_upgradeSQL("insert into tbltitle (title) values ('Miss')")
        fn_upgradeSQL("insert into tbltitle (title) values ('Mrs')")
        fn_upgradeSQL("insert into tbltitle (title) values ('Mr & Mrs')")
        fn_upgradeSQL("insert into tbltitle (title) values ('Ms')")
        fn_upgradeSQL("insert into tbltitle (title) values ('Sir')")
        fn_upgradeSQL("insert into tbltitle (title) values ('Lord')")
        fn_upgradeSQL("insert into tbltitle (title) values ('Lady')")
        fn_upgradeSQL("insert into tbltitle (title) values ('Rev')")
        fn_upgradeSQL("insert into tbltitle (title) values ('Dr')")
        On Error GoTo Err_Step
        v_msg = "Failed to create table tbltitle"
        ' The count only proves that tbltitle exists; its value is never read. If the table is
        ' missing, Err_Step reports the failure.
        RS = fn_select("select count(title) from tbltitle")
        ' RS is closed straight away because the query serves only as an existence check.
        RS.Close()

        On Error GoTo Err_Trap
        ' Rows are keyed by trans_id and trans_lang together, so one trans_id can hold one text
        ' per language.
        fn_upgradeSQL("create table tbltranslate (trans_id integer default 0,trans_lang varchar(15) with compression default '',trans_text varchar(100) with compression default '',trans_origtrans varchar(100) with compression default '',trans_trans varchar(100) with compression default '', CONSTRAINT myTrans PRIMARY KEY (trans_id, trans_lang) )")
        On Error GoTo Err_Step
        v_msg = "Failed to create table tbltranslate"
        RS = fn_select("select count(trans_id) from tbltranslate")
        RS.Close()

        On Error GoTo Err_Trap
        fn_upgrade_v160 = True
        Exit Function

' Err_Trap resumes at the statement after the one that failed, which is how skipped DDL keeps the
' function running.
Err_Trap:
        Resume Next
' Err_Step is the only failure path: it undoes an open transaction, names the failed step from
' v_msg and exits with the result still False.
Err_Step:
        ' Rollback is attempted only while gInsideTrans shows a transaction is open; in this file
        ' only the cust_title rebuild in v120 opens one.
        If gInsideTrans = True Then
            Call pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & v_msg & " ***", vbCritical)
        Exit Function

    End Function

    ''' <summary>
    ''' Upgrade step for v150. It adds the booking discount VAT and invoice number columns and
    ''' returns False if either check fails.
    ''' </summary>
    Private Function fn_upgrade_v150() As Boolean
        Dim v_msg As String

        fn_upgrade_v150 = False

        On Error GoTo Err_Trap

        fn_upgradeSQL("alter table tblbooking add column bk_disc_vat decimal(18,2) default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add bk_disc_vat to tblbooking"
        fn_upgradeSQL("update tblbooking set bk_disc_vat=0 where bk_disc_vat is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblbooking add column bk_inv_no long default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add bk_inv_no to tblbooking"
        ' Existing bookings get their booking number as invoice number, so a booking with bk_no 42
        ' gets bk_inv_no 42. Rows already set are skipped by the null test.
        fn_upgradeSQL("update tblbooking set bk_inv_no=bk_no where bk_inv_no is null")

        fn_upgrade_v150 = True
        Exit Function

Err_Trap:
        Resume Next
Err_Step:
        If gInsideTrans = True Then
            Call pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & v_msg & " ***", vbCritical)
        Exit Function

    End Function

    ''' <summary>
    ''' Upgrade step for v120. It adds the run report and feed tables, the first VAT percentages,
    ''' the pet feeding and medication columns and the invoice date. It also widens cust_title and
    ''' adds a system setting.
    ''' </summary>
    Private Function fn_upgrade_v120() As Boolean
        Dim v_msg As String

        fn_upgrade_v120 = False

        On Error GoTo Err_Trap
        fn_upgradeSQL("create table tblrunreport (rr_run_code varchar(10) with compression default '',rr_run_no integer default 0,rr_date datetime,rr_value varchar(10) with compression default '')")
        On Error GoTo Err_Step
        v_msg = "Failed to create table tblrunreport"
        ' A missing tblrunreport makes this select fail, which sends control to Err_Step.
        RS = fn_select("select count(rr_run_code) from tblrunreport")
        RS.Close()

        On Error GoTo Err_Trap
        fn_upgradeSQL("create table tblfeed (fd_no counter,fd_feedtype varchar(50) with compression default '',fd_spec_no integer default 0)")
        On Error GoTo Err_Step
        v_msg = "Failed to create table tblfeed"
        RS = fn_select("select count(fd_no) from tblfeed")
        RS.Close()

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblinvextra add column ie_vat_percentage decimal(18,2) default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add ie_vat_percentage to tblinvextra"
        fn_upgradeSQL("update tblinvextra set ie_vat_percentage=0 where ie_vat_percentage is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblbooking add column bk_extra_vat_amt decimal(18,2) default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add bk_extra_vat_amt to tblbooking"
        fn_upgradeSQL("update tblbooking set bk_extra_vat_amt=0 where bk_extra_vat_amt is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblbookingitem add column bi_medication varchar(1) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add bi_medication to tblbookingitem"
        ' Existing booking items get 'N', while rows added later take the column default of ''.
        fn_upgradeSQL("update tblbookingitem set bi_medication='N' where bi_medication is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblinvitem add column ii_vat_percentage decimal(18,2) default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add ii_vat_percentage to tblinvitem"
        fn_upgradeSQL("update tblinvitem set ii_vat_percentage=0 where ii_vat_percentage is null")


        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblservice add column srv_vat_percentage decimal(18,2) default 0")
        On Error GoTo Err_Step
        v_msg = "Failed to add srv_vat_percentage to tblservice"
        fn_upgradeSQL("update tblservice set srv_vat_percentage=0 where srv_vat_percentage is null")


        On Error GoTo Err_Trap
        ' Each pet feeding and medication flag column below follows the same pattern, with
        ' existing nulls set to ''.
        fn_upgradeSQL("alter table tblpet add column pet_feedtype varchar(50) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_feedtype to tblpet"
        fn_upgradeSQL("update tblpet set pet_feedtype='' where pet_feedtype is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblpet add column pet_feed_am varchar(1) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_feed_am to tblpet"
        fn_upgradeSQL("update tblpet set pet_feed_am='' where pet_feed_am is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblpet add column pet_feed_pm varchar(1) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_feed_pm to tblpet"
        fn_upgradeSQL("update tblpet set pet_feed_pm='' where pet_feed_pm is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblpet add column pet_feed_noon varchar(1) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_feed_noon to tblpet"
        fn_upgradeSQL("update tblpet set pet_feed_noon='' where pet_feed_noon is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblpet add column pet_feed_night varchar(1) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_feed_night to tblpet"
        fn_upgradeSQL("update tblpet set pet_feed_night='' where pet_feed_night is null")

        On Error GoTo Err_Trap
        ' The memo column holds free-text notes and uses the same empty-string backfill as the
        ' flag columns.
        fn_upgradeSQL("alter table tblpet add column pet_feed_notes memo with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_feed_notes to tblpet"
        fn_upgradeSQL("update tblpet set pet_feed_notes='' where pet_feed_notes is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblpet add column pet_medic_am varchar(1) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_medic_am to tblpet"
        fn_upgradeSQL("update tblpet set pet_medic_am='' where pet_medic_am is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblpet add column pet_medic_pm varchar(1) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_medic_pm to tblpet"
        fn_upgradeSQL("update tblpet set pet_medic_pm='' where pet_medic_pm is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblpet add column pet_medic_noon varchar(1) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_medic_noon to tblpet"
        fn_upgradeSQL("update tblpet set pet_medic_noon='' where pet_medic_noon is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblpet add column pet_medic_night varchar(1) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_medic_night to tblpet"
        fn_upgradeSQL("update tblpet set pet_medic_night='' where pet_medic_night is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblpet add column pet_medic_notes memo with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to add pet_medic_notes to tblpet"
        fn_upgradeSQL("update tblpet set pet_medic_notes='' where pet_medic_notes is null")

        On Error GoTo Err_Trap
        fn_upgradeSQL("alter table tblbooking add column bk_inv_date datetime")
        On Error GoTo Err_Step
        v_msg = "Failed to add bk_inv_date to tblbooking"
        ' Existing bookings take their end date as invoice date. The column has no default, so
        ' rows inserted without it stay null.
        fn_upgradeSQL("update tblbooking set bk_inv_date=bk_end_date where bk_inv_date is null")

        On Error GoTo Err_Trap
        ' cust_title is widened by copying it through temp_title. First any temp_title left by an
        ' earlier attempt is dropped (skipped if absent) and then added fresh as varchar(10). The
        ' titles are copied into it, cust_title is rebuilt, and the titles are copied back.
        fn_upgradeSQL("alter table tblcustomer drop column temp_title")
        fn_upgradeSQL("alter table tblcustomer add column temp_title varchar(10) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to extend cust_title(1) on tblcustomer"
        ' A failure here stops the function before cust_title is touched, so no title data is
        ' lost.
        fn_upgradeSQL("update tblcustomer set temp_title=cust_title")
        ' The cust_title rebuild runs inside a transaction so that a failed copy-back reaching
        ' Err_Step triggers pr_rollback_transaction through gInsideTrans.
        pr_begin_transaction()
        On Error GoTo Err_Trap
        ' If this drop fails, the add below also fails because the column still exists, and both
        ' are skipped; the copy-back then still finds a cust_title column.
        fn_upgradeSQL("alter table tblcustomer drop column cust_title")
        fn_upgradeSQL("alter table tblcustomer add column cust_title varchar(10) with compression default ''")
        On Error GoTo Err_Step
        v_msg = "Failed to extend cust_title(2) on tblcustomer"
        ' Restores every title from temp_title into the rebuilt cust_title; if this fails,
        ' Err_Step rolls back the open transaction.
        fn_upgradeSQL("update tblcustomer set cust_title=temp_title")
        pr_commit_transaction()
        On Error GoTo Err_Step
        v_msg = "Failed to extend cust_title(2) on tblcustomer"
        ' temp_title is dropped only after the commit, so the copied titles stay available until
        ' they are back in cust_title; a failure here is reported as an upgrade failure.
        fn_upgradeSQL("alter table tblcustomer drop column temp_title")

        On Error GoTo Err_Trap
        ' Runs under Err_Trap, so any failure here, such as the BOOKING_TEXT row already being
        ' present, is skipped and never decides the result.
        fn_upgradeSQL("insert into tblsystem (sys_id,sys_type,sys_description,sys_value) values ('BOOKING_TEXT','S','Booking confirmation text','')")

        ' Reached only when every Err_Step check above has passed.
        fn_upgrade_v120 = True
        Exit Function

Err_Trap:
        Resume Next
Err_Step:
        If gInsideTrans = True Then
            Call pr_rollback_transaction()
        End If
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & v_msg & " ***", vbCritical)
        Exit Function

    End Function

End Module
End Namespace
