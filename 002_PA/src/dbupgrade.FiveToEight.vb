' Schema upgrade steps that add columns, tables, report rows and derived values to an existing
' database, each written twice: in Access SQL when gSQLServer is empty and in SQL Server T-SQL
' otherwise. Each step pairs a DDL statement run under upd_error, whose Resume Next skips the
' statement if it fails (for example because the column already exists), with a follow-up
' statement run under udp_error2, which fails if the object is still absent. That second handler
' rolls back an open transaction when gInsideTrans is set, shows msg in a critical message box,
' and leaves the function returning False. Statements go through fn_upgradeSQL and reads go
' through fn_select into the shared RS reader, which is closed before the next statement runs.
' Steps that derive data build temp tables first and read them in later updates, so those updates
' depend on the earlier creation in the same function.
Imports System.Data.OleDb
Namespace PA
Partial Module dbupgrade

    ''' <summary>
    ''' Adds several customer columns and one booking column, and fills cust_activity with each
    ''' customer's latest booking invoice date. Returns True only when every statement either
    ''' succeeded or was skipped under upd_error.
    ''' </summary>
    Private Function fn_upgrade_v80100() As Boolean

        Dim msg As String
        ' False is the result on every path that leaves through udp_error2, since that handler
        ' never assigns the function name.
        fn_upgrade_v80100 = False

        On Error GoTo upd_error
        ' The temp table from an earlier run is dropped first because SELECT ... INTO fails when
        ' the target already exists; on a fresh database the drop fails and upd_error skips it.
        fn_upgradeSQL("drop table temp_v8_activity")

        On Error GoTo udp_error2
        msg = "Failed to create temp table for customer update"
        ' Builds one row per bk_cust_no holding the greatest bk_inv_date among that customer's
        ' bookings; for example, bookings invoiced in March and June give the June date. The table
        ' is left in place afterwards and is removed by the drop above on the next run.
        fn_upgradeSQL("select max(bk_inv_date) as max_date, bk_cust_no into temp_v8_activity from tblbooking group by bk_cust_no")

        ' An empty gSQLServer selects the Access dialect (ADD COLUMN, varchar, counter); the Else
        ' branch uses T-SQL (ADD, nvarchar, NOT NULL DEFAULT, identity).
        If gSQLServer = "" Then ' Access

            On Error GoTo upd_error
            ' If the column already exists, the ALTER fails and upd_error resumes at the next
            ' statement, so the step can be run again without harm.
            fn_upgradeSQL("alter table tblcustomer add column cust_anonymous_date datetime")

            On Error GoTo udp_error2
            msg = "Failed to add cust_anonymous_date to tblcustomer"
            ' Setting null to null changes no data. The statement matters because it fails when
            ' cust_anonymous_date does not exist, which sends control to udp_error2 with the
            ' message just set.
            fn_upgradeSQL("update tblcustomer set cust_anonymous_date = null where cust_anonymous_date is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add column cust_custom4 varchar(30) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom4 to tblcustomer"
            ' Replaces any null in the new column with '' and also serves as the existence check
            ' for cust_custom4.
            fn_upgradeSQL("update tblcustomer set cust_custom4='' where cust_custom4 is null")

            On Error GoTo upd_error
            ' The same pair of statements repeats for cust_custom5 through cust_custom9, each a
            ' 30-character text column.
            fn_upgradeSQL("alter table tblcustomer add column cust_custom5 varchar(30) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom5 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom5='' where cust_custom5 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add column cust_custom6 varchar(30) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom6 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom6='' where cust_custom6 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add column cust_custom7 varchar(30) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom7 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom7='' where cust_custom7 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add column cust_custom8 varchar(30) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom8 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom8='' where cust_custom8 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add column cust_custom9 varchar(30) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom9 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom9='' where cust_custom9 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add column cust_activity datetime")

            On Error GoTo udp_error2
            msg = "Failed to add cust_activity to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_activity = null where cust_activity is null")

            On Error GoTo udp_error2
            msg = "Failed to update cust_activity on tblcustomer"
            ' The left join updates every customer row: customers with a matching temp row get
            ' max_date, and those with no bookings get null. This has to come after both the temp
            ' table creation and the cust_activity check, because it reads one and writes the
            ' other.
            fn_upgradeSQL("update tblcustomer left join temp_v8_activity on tblcustomer.cust_no = temp_v8_activity.bk_cust_no set cust_activity = temp_v8_activity.max_date")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add column cust_email2 varchar(255) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_email2 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_email2='' where cust_email2 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblbooking add column bk_day varchar(1) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add bk_day to tblbooking"
            fn_upgradeSQL("update tblbooking set bk_day='' where bk_day is null")

        Else 'SQL

            On Error GoTo upd_error
            ' T-SQL ADD takes no COLUMN keyword; cust_anonymous_date is left nullable, unlike the
            ' text columns below.
            fn_upgradeSQL("alter table tblcustomer add cust_anonymous_date datetime")

            On Error GoTo udp_error2
            msg = "Failed to add cust_anonymous_date to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_anonymous_date = null where cust_anonymous_date is null")

            On Error GoTo upd_error
            ' NOT NULL with a default makes SQL Server fill existing rows with '', so the update
            ' below finds no nulls and serves only to confirm the column exists.
            fn_upgradeSQL("alter table tblcustomer add cust_custom4 nvarchar(30) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom4 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom4='' where cust_custom4 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add cust_custom5 nvarchar(30) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom5 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom5='' where cust_custom5 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add cust_custom6 nvarchar(30) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom6 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom6='' where cust_custom6 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add cust_custom7 nvarchar(30) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom7 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom7='' where cust_custom7 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add cust_custom8 nvarchar(30) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom8 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom8='' where cust_custom8 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add cust_custom9 nvarchar(30) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_custom9 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_custom9='' where cust_custom9 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add cust_activity datetime")

            On Error GoTo udp_error2
            msg = "Failed to add cust_activity to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_activity = null where cust_activity is null")

            On Error GoTo udp_error2
            msg = "Failed to update cust_activity on tblcustomer"
            ' T-SQL UPDATE ... FROM form of the Access join update, giving the same per-customer
            ' latest date, or null when a customer has no bookings.
            fn_upgradeSQL("update tblcustomer set cust_activity = temp_v8_activity.max_date from tblcustomer left join temp_v8_activity on tblcustomer.cust_no = temp_v8_activity.bk_cust_no")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add cust_email2 nvarchar(255) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_email2 to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_email2='' where cust_email2 is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblbooking add bk_day nvarchar(1) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add bk_day to tblbooking"
            fn_upgradeSQL("update tblbooking set bk_day='' where bk_day is null")

        End If

        ' Reached only when no statement failed under udp_error2; Exit Function keeps control from
        ' falling into the handler labels below.
        fn_upgrade_v80100 = True
        Exit Function

' Non-fatal handler: Resume Next continues at the statement after the one that failed and leaves
' the function's result untouched.
upd_error:
        Resume Next

' Fatal handler: there is no Resume, so after the message box the function ends with the False set
' at the top.
udp_error2:
        ' Only an open transaction is rolled back; without one, statements that ran before the
        ' failure stay applied.
        If gInsideTrans Then
            pr_rollback_transaction()
        End If

        ' msg holds the text set just before the failing statement, so the user sees which step
        ' stopped the upgrade.
        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", vbCritical)

    End Function

    ''' <summary>
    ''' Adds two single-character customer flags and makes sure a 'Pets Here' report row exists.
    ''' </summary>
    Private Function fn_upgrade_v70003() As Boolean

        Dim msg As String
        fn_upgrade_v70003 = False

        If gSQLServer = "" Then ' Access

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add column cust_nodeposit varchar(1) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_nodeposit to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_nodeposit = '' where cust_nodeposit is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add column cust_ref_on_inv varchar(1) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_ref_on_inv to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_ref_on_inv = '' where cust_ref_on_inv is null")

        Else 'SQL

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add cust_nodeposit nvarchar(1) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_nodeposit to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_nodeposit = '' where cust_nodeposit is null")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustomer add cust_ref_on_inv nvarchar(1) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add cust_ref_on_inv to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_ref_on_inv = '' where cust_ref_on_inv is null")

        End If

        ' This lookup runs under udp_error2, the handler set last in either branch, so a failure
        ' here reports the cust_ref_on_inv message.
        RS = fn_select("select * from tblreport where rep_name='Pets Here'")
        ' Read returns True when at least one row matches, so the insert below runs only when the
        ' report name is absent, and a rerun adds no duplicate.
        Dim bfound As Boolean = RS.Read
        RS.Close()
        If Not bfound Then
            fn_upgradeSQL("insert into tblreport (rep_name, rep_active, rep_header) values ('Pets Here','Active','<none>')")
        End If

        fn_upgrade_v70003 = True
        Exit Function

upd_error:
        Resume Next

udp_error2:
        If gInsideTrans Then
            pr_rollback_transaction()
        End If

        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", vbCritical)


    End Function

    ''' <summary>
    ''' Creates tblonlineconfirm; no data is loaded into it.
    ''' </summary>
    Private Function fn_upgrade_v70000() As Boolean

        Dim msg As String
        fn_upgrade_v70000 = False

        If gSQLServer = "" Then ' Access

            'ONLINE CONFIRM
            On Error GoTo upd_error
            fn_upgradeSQL("create table tblonlineconfirm (oc_key integer default 0, oc_send varchar(1) default '') ")

            On Error GoTo udp_error2
            msg = "Failed to create table tblonlineconfirm"
            ' The row count is a probe: it fails only when the table could not be created and did
            ' not already exist. The reader is closed at once because its result is not used.
            RS = fn_select("select count(oc_key) from tblonlineconfirm")
            RS.Close()

        Else 'SQL

            On Error GoTo upd_error
            fn_upgradeSQL("create table tblonlineconfirm (oc_key int not null default 0, oc_send nvarchar(1) not null default '')")

            On Error GoTo udp_error2
            msg = "Failed to create table tblonlineconfirm"
            RS = fn_select("select count(oc_key) from tblonlineconfirm")
            RS.Close()

        End If

        fn_upgrade_v70000 = True
        Exit Function

upd_error:
        Resume Next

udp_error2:
        If gInsideTrans Then
            pr_rollback_transaction()
        End If

        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", vbCritical)


    End Function

    ''' <summary>
    ''' Creates the payment type table, seeds it when it is empty, and widens srv_code on
    ''' tblservice.
    ''' </summary>
    Private Function fn_upgrade_v60200() As Boolean

        Dim msg As String
        Dim bfound As Boolean
        fn_upgrade_v60200 = False

        If gSQLServer = "" Then ' Access

            'PAYMENT TYPE
            On Error GoTo upd_error
            ' counter makes pt_no an Access auto-number, so the inserts below supply only pt_desc.
            fn_upgradeSQL("create table tblpaymenttype (pt_no counter, pt_desc varchar(30) default '')")

            On Error GoTo udp_error2
            msg = "Failed to create table tblpaymenttype"
            RS = fn_select("select pt_no from tblpaymenttype")
            ' Any existing row makes bfound True. The thirteen default descriptions go only into
            ' an empty table, so a rerun, or a table that already has entries, is left alone.
            bfound = RS.Read
            RS.Close()
            If Not bfound Then
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Bank Xfer')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Cash')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Cheque')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Credit Card')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Debit Card')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Direct Debit')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('EFTPOS')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('iCredit')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('iDebit')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Internet')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Other')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Prepaid')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Transfer')")
            End If


            On Error GoTo upd_error
            ' Runs under upd_error, so a failed width change is skipped and the upgrade still
            ' returns True.
            fn_upgradeSQL("alter table tblservice alter column srv_code varchar(15)")

        Else 'SQL

            'PAYMENT TYPE
            On Error GoTo upd_error
            ' identity(1,1) numbers pt_no from 1 upward, playing the part of the Access counter
            ' column.
            fn_upgradeSQL("create table tblpaymenttype (pt_no int identity(1,1) not null, pt_desc nvarchar(30) not null default '')")

            On Error GoTo udp_error2
            msg = "Failed to create table tblpaymenttype"
            RS = fn_select("select pt_no from tblpaymenttype")
            bfound = RS.Read
            RS.Close()
            If Not bfound Then
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Bank Xfer')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Cash')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Cheque')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Credit Card')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Debit Card')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Direct Debit')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('EFTPOS')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('iCredit')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('iDebit')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Internet')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Other')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Prepaid')")
                fn_upgradeSQL("insert into tblpaymenttype (pt_desc) values ('Transfer')")
            End If

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblservice alter column srv_code nvarchar(15)")


        End If

        fn_upgrade_v60200 = True
        Exit Function

upd_error:
        Resume Next

udp_error2:
        If gInsideTrans Then
            pr_rollback_transaction()
        End If

        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", vbCritical)


    End Function

    ''' <summary>
    ''' Adds ii_disc to invoice items and recomputes each item's net amount from its matching
    ''' discount row.
    ''' </summary>
    Private Function fn_upgrade_v60100() As Boolean

        Dim msg As String
        fn_upgrade_v60100 = False

        If gSQLServer = "" Then ' Access

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblinvitem add column ii_disc decimal(18,3) default 0")

            On Error GoTo udp_error2
            msg = "Failed to add ii_disc to tblinvitem"

            ' Both this check and the recalculation below run under udp_error2, so a failure in
            ' either reports the ii_disc message.
            fn_upgradeSQL("update tblinvitem set ii_disc = 0 where ii_disc is null")

            ' Each invoice item is matched to tbldiscount on service, pet, peak and booking
            ' number. ii_net_amt becomes quantity times rate less that percentage, and ii_disc
            ' records the percentage; for example, quantity 2, rate 15 and disc_value 10 give 30 -
            ' 3 = 27, with ii_disc 10.
            fn_upgradeSQL("update tblinvitem left join tbldiscount on tblinvitem.ii_srv_no = tbldiscount.disc_srv_no and tblinvitem.ii_pet_no = tbldiscount.disc_pet_no and tblinvitem.ii_peak = tbldiscount.disc_peak and tblinvitem.ii_bk_no = tbldiscount.disc_bk_no set ii_net_amt = ii_quantity * ii_rate - (ii_quantity * ii_rate * " & fn_isnull("disc_value", "0") & " / 100), ii_disc = " & fn_isnull("disc_value", "0"))


        Else 'SQL

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblinvitem add ii_disc numeric(18,3) not null default 0")

            On Error GoTo udp_error2
            msg = "Failed to add ii_disc to tblinvitem"

            fn_upgradeSQL("update tblinvitem set ii_disc = 0 where ii_disc is null")

            ' Same recalculation in T-SQL UPDATE ... FROM form. The fn_isnull text appears in both
            ' assignments, so the net amount and ii_disc are computed from the same discount
            ' value.
            fn_upgradeSQL("update tblinvitem set ii_net_amt = ii_quantity * ii_rate - (ii_quantity * ii_rate * " & fn_isnull("disc_value", "0") & " / 100), ii_disc = " & fn_isnull("disc_value", "0") & " from tblinvitem left join tbldiscount on tblinvitem.ii_srv_no = tbldiscount.disc_srv_no and tblinvitem.ii_pet_no = tbldiscount.disc_pet_no and tblinvitem.ii_peak = tbldiscount.disc_peak and tblinvitem.ii_bk_no = tbldiscount.disc_bk_no ")

        End If

        fn_upgrade_v60100 = True
        Exit Function

upd_error:
        Resume Next

udp_error2:
        If gInsideTrans Then
            pr_rollback_transaction()
        End If

        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", vbCritical)


    End Function

    ''' <summary>
    ''' Adds r_date to the rate key, creates the email template table, adds trigger columns to three
    ''' tables, resizes run_code, and inserts three report rows if they are missing.
    ''' </summary>
    Private Function fn_upgrade_v60000() As Boolean

        Dim msg As String
        fn_upgrade_v60000 = False

        If gSQLServer = "" Then ' Access

            On Error GoTo upd_error
            ' The primary key must be dropped before it can be redefined with r_date below; if it
            ' is absent, the error is skipped.
            fn_upgradeSQL("alter table tblrate drop constraint myRate")

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblrate add column r_date datetime")

            On Error GoTo udp_error2
            msg = "Failed to add r_date to tblrate"

            fn_upgradeSQL("update tblrate set r_date = null where r_date is null")

            On Error GoTo upd_error
            ' The key is rebuilt only after r_date exists, so rates are now distinguished by date
            ' as well as key, service, peak and bill type. Only the Access branch redefines
            ' myRate.
            fn_upgradeSQL("alter table tblrate add constraint myRate PRIMARY KEY (r_key, r_srv_no, r_peak, r_billtype, r_date)")

            ' Email Templates
            On Error GoTo upd_error
            ' et_no is an auto-number, and every other column has a default, so an insert that
            ' omits a column gets '' or 0 for it.
            fn_upgradeSQL("create table tblemailtemplate (et_no counter, et_name varchar(50) default '', et_desc varchar(255) default '', et_email_no integer default 0, et_locations varchar(100) default '', et_triggers varchar(30) default '')")

            On Error GoTo udp_error2
            msg = "Failed to create table tblemailtemplate"
            RS = fn_select("select count(et_no) from tblemailtemplate")
            RS.Close()

            'report triggers
            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblreport add column rep_triggers varchar(30) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add rep_triggers to tblreport"
            fn_upgradeSQL("update tblreport set rep_triggers = '' where rep_triggers is null")

            'rtf triggers
            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblrtf add column rtf_triggers varchar(30) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add rtf_triggers to tblrtf"
            fn_upgradeSQL("update tblrtf set rtf_triggers = '' where rtf_triggers is null")

            'custom letter triggers
            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustom add column custom_triggers varchar(30) default ''")

            On Error GoTo udp_error2
            msg = "Failed to add custom_triggers to tblcustom"
            fn_upgradeSQL("update tblcustom set custom_triggers = '' where custom_triggers is null")

            On Error GoTo upd_error
            ' The last handler set in this branch is upd_error, so the report lookups after End If
            ' run with failures skipped rather than reported.
            fn_upgradeSQL("alter table tblrun alter column run_code varchar(15) default ''")

        Else 'SQL

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblrate add r_date datetime")

            On Error GoTo udp_error2
            msg = "Failed to add r_date to tblrate"
            fn_upgradeSQL("update tblrate set r_date = null where r_date is null")

            ' Email Templates
            On Error GoTo upd_error
            fn_upgradeSQL("create table tblemailtemplate (et_no int identity(1,1) not null, et_name nvarchar(50) not null default '', et_desc nvarchar(255) not null default '', et_email_no int not null default 0, et_locations nvarchar(100) not null default '', et_triggers nvarchar(30) not null default '')")

            On Error GoTo udp_error2
            msg = "Failed to create table tblemailtemplate"
            RS = fn_select("select count(et_no) from tblemailtemplate")
            RS.Close()

            'report triggers
            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblreport add rep_triggers nvarchar(30) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add rep_triggers to tblreport"
            fn_upgradeSQL("update tblreport set rep_triggers = '' where rep_triggers is null")

            'rtf triggers
            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblrtf add rtf_triggers nvarchar(30) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add rtf_triggers to tblrtf"
            fn_upgradeSQL("update tblrtf set rtf_triggers = '' where rtf_triggers is null")

            'custom letter triggers
            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblcustom add custom_triggers nvarchar(30) not null default ''")

            On Error GoTo udp_error2
            msg = "Failed to add custom_triggers to tblcustom"
            fn_upgradeSQL("update tblcustom set custom_triggers = '' where custom_triggers is null")

            On Error GoTo upd_error
            ' T-SQL ALTER COLUMN takes no DEFAULT clause, so only the type and nullability change.
            ' The change fails, and is skipped, if any run_code is null.
            fn_upgradeSQL("alter table tblrun alter column run_code nvarchar(15) not null")

        End If

        ' add "Sales Totals" report
        RS = fn_select("select * from tblreport where rep_name='Sales Totals'")
        ' Each of the three reports is inserted only when no tblreport row already has that
        ' rep_name, so repeated runs add none twice.
        Dim bfound As Boolean = RS.Read
        RS.Close()
        If Not bfound Then
            fn_upgradeSQL("insert into tblreport (rep_name, rep_active, rep_header) values ('Sales Totals','Active','<none>')")
        End If

        ' add "Daily Notes" report
        RS = fn_select("select * from tblreport where rep_name='Daily Notes'")
        bfound = RS.Read
        RS.Close()
        If Not bfound Then
            fn_upgradeSQL("insert into tblreport (rep_name, rep_active, rep_header) values ('Daily Notes','Active','<none>')")
        End If

        ' add "Inoculation Expiry" report
        RS = fn_select("select * from tblreport where rep_name='Inoculation Expiry'")
        bfound = RS.Read
        RS.Close()
        If Not bfound Then
            fn_upgradeSQL("insert into tblreport (rep_name, rep_active, rep_header) values ('Inoculation Expiry','Active','<none>')")
        End If

        fn_upgrade_v60000 = True
        Exit Function

upd_error:
        Resume Next

udp_error2:
        If gInsideTrans Then
            pr_rollback_transaction()
        End If

        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", vbCritical)


    End Function

    ''' <summary>
    ''' Adds br_rt_no and br_rs_no to tblbkrun and fills them with the run type and run size most
    ''' common among the active runs linked to each row's br_spec_no.
    ''' </summary>
    Private Function fn_upgrade_v50101() As Boolean

        Dim msg As String
        Dim sql As String
        Dim err As Integer = -99
        fn_upgrade_v50101 = False

        'run type
        On Error GoTo upd_error
        ' Clears a temp table left from an earlier run so the SELECT ... INTO below can create it
        ' again; a missing table is skipped.
        fn_upgradeSQL("drop table temp_v5_rt")

        On Error GoTo udp_error2
        msg = "Failed to create temp table for run type update"

        ' The innermost query y counts active runs per (rsp_spec_no, run_rt_no), x takes the
        ' largest of those counts per spec, and the outer query keeps each (spec, run type) whose
        ' count equals that maximum. For example, a spec linked to active runs of types 1, 1 and 2
        ' gives counts 2 and 1, maxc 2, and one row for type 1. A tie keeps a row for every tied
        ' type.
        sql = "select rs.rsp_spec_no, r.run_rt_no, count(r.run_rt_no) as c, x.maxc " & _
            "INTO temp_v5_rt " & _
            "from tblrun r, tblrunspec rs, " & _
            "(select max(c) as maxc, y.rsp_spec_no " & _
            "from (select rsp_spec_no, run_rt_no, count(run_rt_no) as c " & _
            "from tblrun, tblrunspec " & _
            "where run_no=rsp_run_no and run_inactive <> 'Y' " & _
            "group by rsp_spec_no, run_rt_no ) y " & _
            "group by y.rsp_spec_no ) x " & _
            "where r.run_no=rs.rsp_run_no " & _
            "and r.run_inactive <> 'Y' " & _
            "and x.rsp_spec_no = rs.rsp_spec_no  " & _
            "group by  rs.rsp_spec_no, r.run_rt_no, x.maxc " & _
            "having count(r.run_rt_no) = x.maxc "

        fn_upgradeSQL(sql)

        'run size
        On Error GoTo upd_error
        fn_upgradeSQL("drop table temp_v5_rs")

        On Error GoTo udp_error2
        msg = "Failed to create temp table for run size update"

        ' Same three-level query for run sizes: run_rs_no replaces run_rt_no, and the result goes
        ' into temp_v5_rs.
        sql = "select rs.rsp_spec_no, r.run_rs_no, count(r.run_rs_no) as c, x.maxc " & _
            "INTO temp_v5_rs " & _
            "from tblrun r, tblrunspec rs, " & _
            "(select max(c) as maxc, y.rsp_spec_no " & _
            "from (select rsp_spec_no, run_rs_no, count(run_rs_no) as c " & _
            "from tblrun, tblrunspec " & _
            "where run_no=rsp_run_no and run_inactive <> 'Y' " & _
            "group by rsp_spec_no, run_rs_no ) y " & _
            "group by y.rsp_spec_no ) x " & _
            "where r.run_no=rs.rsp_run_no " & _
            "and r.run_inactive <> 'Y' " & _
            "and x.rsp_spec_no = rs.rsp_spec_no  " & _
            "group by  rs.rsp_spec_no, r.run_rs_no, x.maxc " & _
            "having count(r.run_rs_no) = x.maxc "

        fn_upgradeSQL(sql)


        ' The temp-table queries above serve both backends; only the column additions and the join
        ' updates differ between the branches.
        If gSQLServer = "" Then ' Access

            'run type
            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblbkrun add column br_rt_no integer default 0")

            On Error GoTo udp_error2
            msg = "Failed to add br_rt_no to tblbkrun"
            ' The inner join means only rows whose br_spec_no appears in temp_v5_rt change, and
            ' only where br_rt_no is still null; all other rows keep their value.
            fn_upgradeSQL("update tblbkrun inner join temp_v5_rt x on tblbkrun.br_spec_no=x.rsp_spec_no set tblbkrun.br_rt_no = x.run_rt_no where tblbkrun.br_rt_no is null")

            'run size
            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblbkrun add column br_rs_no integer default 0")

            On Error GoTo udp_error2
            msg = "Failed to add br_rs_no to tblbkrun"
            fn_upgradeSQL("update tblbkrun inner join temp_v5_rs x on tblbkrun.br_spec_no=x.rsp_spec_no set tblbkrun.br_rs_no = x.run_rs_no where tblbkrun.br_rs_no is null")

        Else 'SQL

            'run type
            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblbkrun add br_rt_no int not null default 0")

            On Error GoTo udp_error2
            msg = "Failed to add br_rt_no to tblbkrun"
            ' T-SQL update-from form of the Access join update, using the aliases t1 and t2. Here
            ' the column is added with 0 in every row, so rows still at 0 are filled.
            fn_upgradeSQL("update t1 set t1.br_rt_no = t2.run_rt_no from tblbkrun t1 inner join temp_v5_rt t2 on t1.br_spec_no = t2.rsp_spec_no where t1.br_rt_no = 0")

            'run size
            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblbkrun add br_rs_no int not null default 0")

            On Error GoTo udp_error2
            msg = "Failed to add br_rs_no to tblbkrun"
            fn_upgradeSQL("update t1 set t1.br_rs_no = t2.run_rs_no from tblbkrun t1 inner join temp_v5_rs t2 on t1.br_spec_no = t2.rsp_spec_no where t1.br_rs_no = 0")

        End If


        fn_upgrade_v50101 = True
        Exit Function

upd_error:
        Resume Next

udp_error2:
        If gInsideTrans Then
            pr_rollback_transaction()
        End If

        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", vbCritical)


    End Function

    ''' <summary>
    ''' Adds hist_pet_no to tblhistory and puts 0 in place of any null.
    ''' </summary>
    Private Function fn_upgrade_v50003() As Boolean

        Dim msg As String
        fn_upgrade_v50003 = False

        If gSQLServer = "" Then ' Access

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblhistory add column hist_pet_no integer default 0")

            On Error GoTo udp_error2
            msg = "Failed to add hist_pet_no to tblhistory"
            ' Unlike the empty-string checks elsewhere, this one writes 0 into nulls, giving
            ' existing history rows the same value the column default uses.
            fn_upgradeSQL("update tblhistory set hist_pet_no=0 where hist_pet_no is null")

        Else 'SQL

            On Error GoTo upd_error
            fn_upgradeSQL("alter table tblhistory add hist_pet_no int not null default 0")

            On Error GoTo udp_error2
            msg = "Failed to add hist_pet_no to tblhistory"
            ' On SQL Server the NOT NULL default has already filled every row with 0, so this
            ' update changes nothing and only confirms the column exists.
            fn_upgradeSQL("update tblhistory set hist_pet_no=0 where hist_pet_no is null")

        End If

        fn_upgrade_v50003 = True
        Exit Function

upd_error:
        Resume Next

udp_error2:
        If gInsideTrans Then
            pr_rollback_transaction()
        End If

        MsgBox("There has been a problem upgrading your database." & vbCrLf & vbCrLf & "*** " & msg & " ***", vbCritical)


    End Function

End Module
End Namespace
