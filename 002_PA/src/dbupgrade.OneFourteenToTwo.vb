' Brings an older database schema up to date, one private function per schema version, each made
' of DDL steps that may legitimately fail followed by a statement that must succeed. Each step
' first runs under the upgrade_error handler, which skips a failing statement with Resume Next so
' that re-running an already applied change is harmless. It then switches to upgrade_error2 and
' runs a count or update that only works if the change really exists; a failure there rolls back
' any open transaction, shows err_message and returns False. All functions share the module-level
' RS reader and the gInsideTrans flag. fn_upgrade_v20000 reads tblsmshistory, created by
' fn_upgrade_v1146, so the earlier steps must already have run.
Namespace PA
Partial Module dbupgrade

  ''' <summary>
  ''' Rebuilds or extends the history, report, email, scheduling and occupancy tables, and carries
  ''' over existing SMS history, tasks and email bodies into them; returns True only if every
  ''' checking statement succeeds.
  ''' </summary>
  Private Function fn_upgrade_v20000() As Boolean

    ' The result stays False unless the final assignment is reached, so leaving through
    ' upgrade_error2 reports failure to the caller.
    fn_upgrade_v20000 = False

    ' In this mode any failing statement is skipped and execution continues with the next line,
    ' which lets statements that fail because the change is already in place (existing column or
    ' table, missing table to drop) pass silently.
    On Error GoTo upgrade_error

    ' Holds the label of the step currently being checked, so the message shown by upgrade_error2
    ' names the last armed step.
    Dim err_message As String

    ' Sets the weight_max of the row whose weight_no is -1 to 99999999; no check follows, so a
    ' failure here goes unreported.
    fn_upgradeSQL("update tblweight set weight_max=99999999 where weight_no=-1")

    On Error GoTo upgrade_error

    ' Dropping first means the table is rebuilt with the layout below on every run; when the table
    ' does not exist the drop fails and is skipped.
    fn_upgradeSQL("drop table tblhistory")
    fn_upgradeSQL("create table tblhistory (hist_no counter,hist_cust_no integer default 0, hist_bk_no integer default 0, hist_date datetime, hist_user varchar(4) default '', hist_type varchar(25) default '', hist_report varchar(25) default '', hist_destination varchar(50) default '', hist_subject varchar(100) default '', hist_msg memo, hist_attachments memo)")

    ' From here a failure is treated as fatal: the table the count reads must exist or the query
    ' raises and control jumps to upgrade_error2.
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblhistory"
    RS = fn_select("select count(hist_no) from tblhistory")
    RS.Read()
    Dim hist_count As Integer = RS(0)
    RS.Close()
    ' Copying only into an empty table keeps a rerun from duplicating history; after a successful
    ' drop and create the count is 0, so the SMS rows are copied.
    If hist_count = 0 Then
      ' Each SMS history row becomes a history row of type 'SMS', with the phone number as
      ' destination and the text as message; hist_bk_no, hist_user and the other columns take
      ' their defaults.
      fn_upgradeSQL("insert into tblhistory(hist_cust_no, hist_date, hist_type, hist_destination, hist_msg) select smsh_cust_no, smsh_date, 'SMS', smsh_phone_no, smsh_text from tblsmshistory ")
    End If

    On Error GoTo upgrade_error

    ' The next four statements resize pet_image_file through a temporary petimagefile column: add
    ' it, copy the values in, alter the original column, copy them back, then drop the temporary
    ' column. The order matters, because the values must be copied out before the alter and back
    ' before the drop.
    fn_upgradeSQL("alter table tblpet add column petimagefile varchar(255) with compression default ''")
    On Error GoTo upgrade_error2
    err_message = "Failed to add petimagefile to tblpet"
    ' The update fails if petimagefile was not added, which makes it the check for this step as
    ' well as the copy.
    fn_upgradeSQL("update tblpet set petimagefile=pet_image_file")

    On Error GoTo upgrade_error

    ' A failure of the alter is skipped, so the copy back below still runs against whatever column
    ' exists.
    fn_upgradeSQL("alter table tblpet alter column pet_image_file varchar(255) with compression default ''")
    On Error GoTo upgrade_error2
    err_message = "Failed to modify pet_image_file on tblpet"
    ' Writes the saved values back into the resized column; this fails if either column is
    ' missing.
    fn_upgradeSQL("update tblpet set pet_image_file=petimagefile")

    On Error GoTo upgrade_error

    ' Removes the temporary column only after its values have been copied back.
    fn_upgradeSQL("alter table tblpet drop column petimagefile")

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblrunoccupancy add column ro_ignore varchar(1) default ''")
    On Error GoTo upgrade_error2
    err_message = "Failed to add ro_ignore to tblrunoccupancy"
    ' Only null values are set, so a rerun leaves existing values alone.
    fn_upgradeSQL("update tblrunoccupancy SET ro_ignore = '' where ro_ignore is null")
    ' Adds a placeholder occupancy row with run -1 and ro_ignore 'Y' for each booking item whose
    ' checkout date has no occupancy row for the same booking and pet; the left join with "ro_date
    ' is null" selects only missing pairs, so a rerun adds nothing new. Example: booking 10, pet
    ' 3, checkout on the 5th with no occupancy row on the 5th gives (10, 3, the 5th, -1, '', 'Y').
    fn_upgradeSQL("insert into tblrunoccupancy (ro_bk_no,ro_pet_no,ro_date,ro_run_no,ro_isolated,ro_ignore) select distinct bi_bk_no, bi_pet_no, bi_checkout_date, -1, '', 'Y' from tblbookingitem bi left outer join tblrunoccupancy ro on bi.bi_bk_no = ro.ro_bk_no and bi.bi_pet_no = ro.ro_pet_no and bi.bi_checkout_date=ro.ro_date where ro.ro_date is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("drop table tblrtf")
    fn_upgradeSQL("create table tblrtf (rtf_no counter,rtf_name varchar(50) default '', rtf_desc varchar(255) default '', rtf_path varchar(255) default '', rtf_locations varchar(100) default '', rtf_email_no integer default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblrtf"
    ' The count is never read; opening the query only proves that the table was created.
    RS = fn_select("select count(rtf_no) from tblrtf")
    RS.Close()

    On Error GoTo upgrade_error

    ' msw_locations and msw_email_no give tblmsword the same pair of location and email-number
    ' columns that tblrtf has above.
    fn_upgradeSQL("alter table tblmsword add column msw_locations varchar(100) default ''")
    On Error GoTo upgrade_error2
    err_message = "Failed to add msw_locations to tblmsword"
    fn_upgradeSQL("update tblmsword SET msw_locations = '' where msw_locations is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblmsword add column msw_email_no integer default 0")
    On Error GoTo upgrade_error2
    err_message = "Failed to add msw_email_no to tblmsword"
    ' Existing rows with no value get 0; the update also fails if the column is missing, serving
    ' as the check.
    fn_upgradeSQL("update tblmsword SET msw_email_no = 0 where msw_email_no is null")

    On Error GoTo upgrade_error

    ' tblcustom is dropped and recreated like tblrtf, so any rows it held before are lost on each
    ' run.
    fn_upgradeSQL("drop table tblcustom")
    fn_upgradeSQL("create table tblcustom (custom_no counter,custom_code varchar(20) default '', custom_name varchar(50) default '', custom_locations1 varchar(100) default '', custom_locations2 varchar(100) default '', custom_email_no integer default 0,custom_data memo)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblcustom"
    RS = fn_select("select count(custom_no) from tblcustom")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("drop table tblreport")
    fn_upgradeSQL("create table tblreport(rep_no counter,rep_name varchar(50) default '', rep_active varchar(20) default 'Active',rep_header varchar(20) default '<none>',rep_translate varchar(1) default '',rep_email_no integer default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblreport"
    RS = fn_select("select count(rep_no) from tblreport")
    RS.Close()
    ' Seeds one row per report name; because the table was just rebuilt, these inserts do not
    ' duplicate rows on a rerun. The names 'Acknowledgement', 'Confirmation' and 'Invoices' are
    ' matched exactly by the email updates further down, so renaming them here breaks those links.
    ' A failed insert is reported with the tblreport creation message.
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Address Book')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Acknowledgement')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Confirmation')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Check In')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Check Out')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Contracts')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Customers')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Customer Spend')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Clubs')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Debtors')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Events')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Feeding List')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Feeding Chart')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Feeding Chart (Extended)')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Diary Schedule')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Diary Detail')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Invoices')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Medication List')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Medication Chart')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Movements')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('New Customers')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Bookings (Invalid)')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Payment Details')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Payment Summary')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Quick Quote')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Run Cards')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Run View Summary')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Run View Detail')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Run Overload')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Sales Forecast')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Services')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Tasks')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Training Course Register')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Vets')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Service Summary')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Register (Day Camp)')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Bookings (Unconfirmed)')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Stand By')")
    fn_upgradeSQL("insert into tblreport (rep_name) values ('Statement of Account')")

    On Error GoTo upgrade_error

    fn_upgradeSQL("drop table tbltranslate")
    fn_upgradeSQL("create table tbltranslate(trans_no counter,trans_match varchar(20) default '',trans_from varchar(255) default '', trans_to varchar(255) default '')")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tbltranslate"
    RS = fn_select("select count(trans_no) from tbltranslate")
    RS.Close()

    On Error GoTo upgrade_error

    ' Existing bookings are given 0 in bk_recur by the update that follows.
    fn_upgradeSQL("alter table tblbooking add column bk_recur long default 0")
    On Error GoTo upgrade_error2
    err_message = "Failed to add bk_recur to tblbooking"
    fn_upgradeSQL("update tblbooking SET bk_recur = 0 where bk_recur is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("drop table tblscheduletask")
    ' The table has a named primary key on schtask_no, unlike the other tables created here.
    fn_upgradeSQL("create table tblscheduletask (schtask_no counter,AllDay yesno default false, Description memo, EndTime datetime, Label long default 0, Location varchar(50) default '', RecurrenceInfo memo, ReminderInfo memo, ResourceID long default 0, StartTime datetime, Status long default 0, Subject varchar(100) default '', EventType long default 0, CONSTRAINT mySchedTask PRIMARY KEY (schtask_no) )")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblscheduletask"
    ' As with tblhistory, the count guards the copy so that tasks are only transferred into an
    ' empty table.
    RS = fn_select("select count(schtask_no) from tblscheduletask")
    RS.Read()
    Dim schtask_count As Integer = RS(0)
    RS.Close()
    If schtask_count = 0 Then
      ' Each task becomes an all-day entry starting and ending at tsk_date, whose subject is the
      ' first 25 characters of the notes followed by '...' and whose description is the full
      ' notes. Example: notes "Collect vaccination records from vet" give the subject "Collect
      ' vaccination recor...".
      fn_upgradeSQL("insert into tblscheduletask(StartTime, EndTime, AllDay, Subject, Description) select tsk_date, tsk_date, true, left(tsk_notes,25) + '...', tsk_notes from tbltask ")
    End If

    On Error GoTo upgrade_error

    fn_upgradeSQL("drop table tblresourcetask")
    fn_upgradeSQL("create table tblresourcetask (restask_no counter,ResourceID long default 0, ResourceName varchar(50) default '', Color long default 0, ResourceImage oleobject)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblresourcetask"
    RS = fn_select("select count(restask_no) from tblresourcetask")
    RS.Close()

    On Error GoTo upgrade_error

    ' tblemail is rebuilt each run, and its rows are then filled from the stored system values
    ' below.
    fn_upgradeSQL("drop table tblemail")
    fn_upgradeSQL("create table tblemail (email_no counter,email_subject varchar(255) default '', email_body memo)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblemail"
    RS = fn_select("select count(email_no) from tblemail")
    RS.Close()
    ' An empty system value adds no email row, and the matching report keeps rep_email_no 0.
    Dim acknowledgement As String = fn_GetSystemValue("EMAIL_BODY_ACK")
    Dim email_no As Integer
    If acknowledgement <> "" Then
      ' The body is passed through fn_Quotes before being placed inside the quoted SQL literal.
      fn_upgradeSQL("insert into tblemail(email_subject, email_body) values ('','" & fn_Quotes(acknowledgement) & "')")
      ' The new email number must be read immediately after its own insert, before the next
      ' insert, so that it refers to this row; it then links the Acknowledgement report to the
      ' email.
      email_no = fn_GetIdentity()
      fn_upgradeSQL("update tblreport set rep_email_no=" & email_no & " where rep_name='Acknowledgement'")
    End If
    ' The confirmation and invoice bodies follow the same insert, read-identity, link sequence,
    ' reusing email_no.
    Dim confirmation As String = fn_GetSystemValue("EMAIL_BODY_CONF")
    If confirmation <> "" Then
      fn_upgradeSQL("insert into tblemail(email_subject, email_body) values ('','" & fn_Quotes(confirmation) & "')")
      email_no = fn_GetIdentity()
      fn_upgradeSQL("update tblreport set rep_email_no=" & email_no & " where rep_name='Confirmation'")
    End If
    Dim invoice As String = fn_GetSystemValue("EMAIL_BODY_INVOICE")
    If invoice <> "" Then
      fn_upgradeSQL("insert into tblemail(email_subject, email_body) values ('','" & fn_Quotes(invoice) & "')")
      email_no = fn_GetIdentity()
      fn_upgradeSQL("update tblreport set rep_email_no=" & email_no & " where rep_name='Invoices'")
    End If

    On Error GoTo upgrade_error

    ' Unlike the tables above, tblcheckout is not dropped first, so existing rows survive and the
    ' create simply fails and is skipped if the table exists.
    fn_upgradeSQL("create table tblcheckout (co_bk_no long default 0,co_pet_no long default 0,co_date datetime,co_time varchar(10) default '')")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblcheckout"
    RS = fn_select("select count(co_bk_no) from tblcheckout")
    RS.Close()

    ' Reached only when no checking statement raised an error.
    fn_upgrade_v20000 = True

    Exit Function

' Target of the tolerant mode: Resume Next continues with the statement after the one that failed.
upgrade_error:
    Resume Next

' Target of the strict mode: the step named in err_message did not take effect.
upgrade_error2:

    ' Rolls back only when gInsideTrans says a transaction is open; otherwise changes already made
    ' stay in place.
    If gInsideTrans = True Then pr_rollback_transaction()

    ' The function then exits with the False value set at its start.
    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

  ''' <summary>
  ''' Adds the tour date and tour user number columns to tblcustomer, using the same
  ''' tolerant-then-check pattern.
  ''' </summary>
  Private Function fn_upgrade_v11602() As Boolean

    fn_upgrade_v11602 = False

    On Error GoTo upgrade_error

    Dim err_message As String

    fn_upgradeSQL("alter table tblcustomer add column cust_tour_date datetime")
    On Error GoTo upgrade_error2
    err_message = "Failed to add cust_tour_date to tblcustomer"
    ' Setting nulls to null changes no data; the statement is there because it fails when the
    ' column is missing, which makes it the check for the step.
    fn_upgradeSQL("update tblcustomer SET cust_tour_date = null where cust_tour_date is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblcustomer add column cust_tour_userno long default 0")
    On Error GoTo upgrade_error2
    err_message = "Failed to add cust_tour_userno to tblcustomer"
    ' Existing customers get 0 where the new column is null.
    fn_upgradeSQL("update tblcustomer SET cust_tour_userno = 0 where cust_tour_userno is null")

    fn_upgrade_v11602 = True

    Exit Function

upgrade_error:
    Resume Next

upgrade_error2:

    If gInsideTrans = True Then pr_rollback_transaction()

    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

  ''' <summary>
  ''' Creates the scoring tables, adds score and weight-note columns, and seeds two score types when
  ''' none exist.
  ''' </summary>
  Private Function fn_upgrade_v11600() As Boolean

    fn_upgrade_v11600 = False

    On Error GoTo upgrade_error

    Dim err_message As String

    fn_upgradeSQL("create table tblscoretype (st_no counter,st_desc varchar(50) default '')")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblscoretype"
    RS = fn_select("select count(st_no) from tblscoretype")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("create table tblscorevalue (sv_no counter,sv_st_no long default 0,sv_desc varchar(255) default '',sv_value long default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblscorevalue"
    RS = fn_select("select count(sv_no) from tblscorevalue")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("create table tblscoreresult (sr_no counter,sr_desc varchar(255) default '',sr_min long default 0,sr_max long default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblscoreresult"
    RS = fn_select("select count(sr_no) from tblscoreresult")
    RS.Close()

    On Error GoTo upgrade_error

    ' tblpetscore has no counter column; each row pairs a pet number with a score value number.
    fn_upgradeSQL("create table tblpetscore (ps_pet_no long default 0,ps_sv_no long default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblpetscore"
    RS = fn_select("select count(ps_pet_no) from tblpetscore")
    RS.Close()

    On Error GoTo upgrade_error

    ' The update that follows gives existing pets a score of 0.
    fn_upgradeSQL("alter table tblpet add column pet_score long default 0")
    On Error GoTo upgrade_error2
    err_message = "Failed to add pet_score to tblpet"
    fn_upgradeSQL("update tblpet SET pet_score = 0 where pet_score is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblpet add column pet_score_desc memo default ''")
    On Error GoTo upgrade_error2
    err_message = "Failed to add pet_score_desc to tblpet"
    fn_upgradeSQL("update tblpet SET pet_score_desc = '' where pet_score_desc is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblpetweight add column pw_notes varchar(255) default ''")
    On Error GoTo upgrade_error2
    err_message = "Failed to add pw_notes to tblpetweight"
    fn_upgradeSQL("update tblpetweight SET pw_notes = '' where pw_notes is null")

    ' Seeding happens only when tblscoretype has no rows, so a rerun does not add 'Temperament'
    ' and 'Bite' twice.
    RS = fn_select("select * from tblscoretype")
    Dim add_scores As Boolean
    If RS.Read() = False Then add_scores = True Else add_scores = False
    RS.Close()
    If add_scores = True Then
      fn_upgradeSQL("insert into tblscoretype (st_desc) values ('Temperament')")
      fn_upgradeSQL("insert into tblscoretype (st_desc) values ('Bite')")
    End If

    fn_upgrade_v11600 = True

    Exit Function

upgrade_error:
    Resume Next

upgrade_error2:

    If gInsideTrans = True Then pr_rollback_transaction()

    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

  ''' <summary>
  ''' Adds type, new-booking and inactive flag columns, each one character wide.
  ''' </summary>
  Private Function fn_upgrade_v11503() As Boolean

    fn_upgrade_v11503 = False

    On Error GoTo upgrade_error

    Dim err_message As String

    fn_upgradeSQL("alter table tblcollar add column collar_type varchar(1) default ''")
    On Error GoTo upgrade_error2
    err_message = "Failed to add collar_type to tblcollar"
    ' Existing collars whose collar_type is null are marked 'C', while rows added later default to
    ' ''; only nulls are touched, so a rerun keeps values already set.
    fn_upgradeSQL("update tblcollar SET collar_type = 'C' where collar_type is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblbooking add column bk_new varchar(1) default ''")
    On Error GoTo upgrade_error2
    err_message = "Failed to add bk_new to tblbooking"
    fn_upgradeSQL("update tblbooking SET bk_new = '' where bk_new is null")

    On Error GoTo upgrade_error
    fn_upgradeSQL("alter table tblpickup add column pickup_inactive varchar(1) default ''")
    On Error GoTo upgrade_error2
    err_message = "Failed to add pickup_inactive to tblpickup"
    ' Existing pickups get '' where the new flag is null.
    fn_upgradeSQL("update tblpickup SET pickup_inactive = '' where pickup_inactive is null")

    fn_upgrade_v11503 = True

    Exit Function

upgrade_error:
    Resume Next

upgrade_error2:

    If gInsideTrans = True Then pr_rollback_transaction()

    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

  ''' <summary>
  ''' Creates the comment tables and a comments column on booking items.
  ''' </summary>
  Private Function fn_upgrade_v11502() As Boolean

    fn_upgrade_v11502 = False

    On Error GoTo upgrade_error

    Dim err_message As String

    fn_upgradeSQL("create table tblcomments (comm_no counter,comm_code varchar(15) default '',comm_text varchar(255) default '')")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblcomments"
    ' The count here is over comm_code rather than the counter column, but it serves the same
    ' purpose: it fails only if the table is missing.
    RS = fn_select("select count(comm_code) from tblcomments")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("create table tblbookingcomments (bkcomm_bk_no long default 0,bkcomm_pet_no long default 0,bkcomm_flagin varchar(1) default '',bkcomm_flagout varchar(1) default '',bkcomm_date datetime,bkcomm_text memo)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblbookingcomments"
    RS = fn_select("select count(bkcomm_bk_no) from tblbookingcomments")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblbookingitem add column bi_comments memo")
    On Error GoTo upgrade_error2
    err_message = "Failed to add bi_comments to tblbookingitem"
    ' Fills existing booking items with an empty comment so the new memo column is not null.
    fn_upgradeSQL("update tblbookingitem SET bi_comments = '' where bi_comments is null")

    fn_upgrade_v11502 = True

    Exit Function

upgrade_error:
    Resume Next

upgrade_error2:

    If gInsideTrans = True Then pr_rollback_transaction()

    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

  ''' <summary>
  ''' Creates the collar, collar-field and discount tables and adds a collar size to pets.
  ''' </summary>
  Private Function fn_upgrade_v11501() As Boolean

    fn_upgrade_v11501 = False

    On Error GoTo upgrade_error

    Dim err_message As String

    fn_upgradeSQL("create table tblcollar (collar_no counter,collar_desc varchar(50) default '',collar_default varchar(1) default '')")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblcollar"
    RS = fn_select("select count(collar_no) from tblcollar")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("create table tblcollarfields (cf_no counter,cf_collar_no long default 0,cf_desc varchar(100) default '',cf_position long default 0,cf_fontsize long default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblcollarfields"
    RS = fn_select("select count(cf_no) from tblcollarfields")
    RS.Close()

    On Error GoTo upgrade_error

    ' The discount value and both VAT percentages are stored as decimal(18,2), that is, with two
    ' decimal places.
    fn_upgradeSQL("create table tbldiscount (disc_bk_no long default 0,disc_srv_no long default 0,disc_peak varchar(1) default '',disc_pet_no long default 0,disc_value decimal(18,2) default 0,disc_vat_percentage decimal(18,2) default 0,disc_vat2_percentage decimal(18,2) default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tbldiscount"
    RS = fn_select("select count(disc_bk_no) from tbldiscount")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblpet add column pet_collar_size long default 0")
    On Error GoTo upgrade_error2
    err_message = "Failed to add pet_collar_size to tblpet"
    ' Existing pets get 0 where the new collar size is null.
    fn_upgradeSQL("update tblpet SET pet_collar_size = 0 where pet_collar_size is null")

    fn_upgrade_v11501 = True

    Exit Function

upgrade_error:
    Resume Next

upgrade_error2:

    If gInsideTrans = True Then pr_rollback_transaction()

    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

  ''' <summary>
  ''' Adds a VAT percentage column to events, filling existing rows with 0.
  ''' </summary>
  Private Function fn_upgrade_v11413() As Boolean

    fn_upgrade_v11413 = False

    On Error GoTo upgrade_error

    Dim err_message As String

    fn_upgradeSQL("alter table tblevent add column ev_vat_percentage decimal(18,2) default 0")
    On Error GoTo upgrade_error2
    err_message = "Failed to add ev_vat_percentage to tblevent"
    fn_upgradeSQL("update tblevent SET ev_vat_percentage = 0 where ev_vat_percentage is null")

    fn_upgrade_v11413 = True

    Exit Function

upgrade_error:
    Resume Next

upgrade_error2:

    If gInsideTrans = True Then pr_rollback_transaction()

    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

  ''' <summary>
  ''' Creates the check-in and pet-weight tables; neither is dropped first, so existing data is
  ''' kept.
  ''' </summary>
  Private Function fn_upgrade_v1148() As Boolean

    fn_upgrade_v1148 = False

    On Error GoTo upgrade_error

    Dim err_message As String

    fn_upgradeSQL("create table tblcheckin (ci_bk_no long default 0,ci_pet_no long default 0,ci_date datetime,ci_time varchar(10) default '')")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblcheckin"
    RS = fn_select("select count(ci_bk_no) from tblcheckin")
    RS.Close()

    On Error GoTo upgrade_error

    ' pw_weight keeps three decimal places, for example 12.345.
    fn_upgradeSQL("create table tblpetweight (pw_pet_no long default 0,pw_date datetime,pw_weight decimal(18,3) default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblpetweight"
    RS = fn_select("select count(pw_pet_no) from tblpetweight")
    RS.Close()

    fn_upgrade_v1148 = True

    Exit Function

upgrade_error:
    Resume Next

upgrade_error2:

    If gInsideTrans = True Then pr_rollback_transaction()

    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

  ''' <summary>
  ''' Creates the SMS template and SMS history tables; the history table is later copied into
  ''' tblhistory by fn_upgrade_v20000.
  ''' </summary>
  Private Function fn_upgrade_v1146() As Boolean

    fn_upgrade_v1146 = False

    On Error GoTo upgrade_error

    Dim err_message As String

    fn_upgradeSQL("create table tblsms (sms_no counter,sms_code varchar(15) default '',sms_text memo)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblsms"
    RS = fn_select("select count(sms_no) from tblsms")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("create table tblsmshistory (smsh_no counter,smsh_date datetime,smsh_cust_no long default 0,smsh_phone_no varchar(30) default '',smsh_code varchar(15) default '',smsh_text memo)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblsmshistory"
    RS = fn_select("select count(smsh_no) from tblsmshistory")
    RS.Close()

    fn_upgrade_v1146 = True

    Exit Function

upgrade_error:
    Resume Next

upgrade_error2:

    If gInsideTrans = True Then pr_rollback_transaction()

    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

  ''' <summary>
  ''' Adds capacity and day columns to resources, creates club days and widens the microchip column.
  ''' </summary>
  Private Function fn_upgrade_v1145() As Boolean

    fn_upgrade_v1145 = False

    On Error GoTo upgrade_error

    Dim err_message As String

    fn_upgradeSQL("alter table tblresource add column res_max long default 0")
    On Error GoTo upgrade_error2
    err_message = "Failed to add res_max to tblresource"
    ' Existing resources get a res_max of 0 where the new column is null.
    fn_upgradeSQL("update tblresource SET res_max = 0 where res_max is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblresource add column res_day varchar(10) default ''")
    On Error GoTo upgrade_error2
    err_message = "Failed to add res_day to tblresource"
    fn_upgradeSQL("update tblresource SET res_day = '' where res_day is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("create table tblclubday (cd_no counter,cd_bk_no long default 0,cd_date datetime)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblclubday"
    RS = fn_select("select count(cd_no) from tblclubday")
    RS.Close()

    On Error GoTo upgrade_error

    ' The alter runs in tolerant mode, so a failure is skipped like the other schema changes.
    fn_upgradeSQL("alter table tblpet alter column pet_microchip varchar(50)")
    On Error GoTo upgrade_error2
    err_message = "Failed to alter pet_microchip in tblpet"

    fn_upgrade_v1145 = True

    Exit Function

upgrade_error:
    Resume Next

upgrade_error2:

    If gInsideTrans = True Then pr_rollback_transaction()

    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

  ''' <summary>
  ''' Creates the location, event, club, diary, resource and exclusion tables, then links bookings
  ''' to clubs and events through three new columns.
  ''' </summary>
  Private Function fn_upgrade_v1144() As Boolean

    fn_upgrade_v1144 = False

    On Error GoTo upgrade_error

    Dim err_message As String

    fn_upgradeSQL("create table tbllocation (loc_no counter,loc_name varchar(50) default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tbllocation"
    RS = fn_select("select count(loc_no) from tbllocation")
    RS.Close()

    On Error GoTo upgrade_error

    ' ev_places and ev_taken start at 0 and ev_rate uses the currency type.
    fn_upgradeSQL("create table tblevent (ev_no counter,ev_name varchar(50) default '',ev_date datetime,ev_time varchar(5) default '',ev_places long default 0,ev_taken long default 0,ev_rate currency default 0,ev_loc_no long default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblevent"
    RS = fn_select("select count(ev_no) from tblevent")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("create table tblclub (club_no counter,club_name varchar(50) default '',club_places long default 0,club_day varchar(10) default '',club_time varchar(5) default '')")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblclub"
    RS = fn_select("select count(club_no) from tblclub")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("create table tbldiary (d_no counter,d_bk_no long default 0,d_pet_no long default 0,d_start_time varchar(5) default '',d_end_time varchar(5) default '',d_date datetime,d_resource_no long default 0)")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tbldiary"
    RS = fn_select("select count(d_no) from tbldiary")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("create table tblresource (res_no counter,res_bk_type varchar(1) default '',res_desc varchar(50) default '',res_start_time varchar(5) default '',res_end_time varchar(5) default '')")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblresource"
    RS = fn_select("select count(res_no) from tblresource")
    RS.Close()

    On Error GoTo upgrade_error

    fn_upgradeSQL("create table tblexclusion (exc_no counter,exc_res_no long default 0,exc_desc varchar(50) default '',exc_start_time varchar(5) default '',exc_end_time varchar(5) default '')")
    On Error GoTo upgrade_error2
    err_message = "Failed to create table tblexclusion"
    RS = fn_select("select count(exc_no) from tblexclusion")
    RS.Close()

    On Error GoTo upgrade_error

    ' Each new booking column is added and then backfilled with 0, and the backfill update doubles
    ' as the check that the column exists.
    fn_upgradeSQL("alter table tblbooking add column bk_club_no long default 0")
    On Error GoTo upgrade_error2
    err_message = "Failed to add bk_club_no to tblbooking"
    fn_upgradeSQL("update tblbooking SET bk_club_no = 0 where bk_club_no is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblbooking add column bk_ev_no long default 0")
    On Error GoTo upgrade_error2
    err_message = "Failed to add bk_ev_no to tblbooking"
    fn_upgradeSQL("update tblbooking SET bk_ev_no = 0 where bk_ev_no is null")

    On Error GoTo upgrade_error

    fn_upgradeSQL("alter table tblbooking add column bk_ev_places long default 0")
    On Error GoTo upgrade_error2
    err_message = "Failed to add bk_ev_places to tblbooking"
    fn_upgradeSQL("update tblbooking SET bk_ev_places = 0 where bk_ev_places is null")

    fn_upgrade_v1144 = True

    Exit Function

upgrade_error:
    Resume Next

upgrade_error2:

    If gInsideTrans = True Then pr_rollback_transaction()

    MsgBox("There has been a problem upgrading your database." + vbCrLf + vbCrLf + "*** " & err_message & " ***", MsgBoxStyle.Critical)

    Exit Function

  End Function

End Module
End Namespace
