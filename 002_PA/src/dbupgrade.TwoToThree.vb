' Brings an existing database schema forward through a series of upgrade steps. Each step is a
' private function that returns True only when it reaches its end, and False when a checked step
' fails. Every function switches between two error modes. Statements run under the bypass handler
' have any error skipped through Resume Next, so re-running a step whose table or column already
' exists does not stop it. The statement after each one runs under err_trap and fails if the
' change never took effect; err_trap then rolls back any open transaction reported by the shared
' flag gInsideTrans, shows err_msg and returns False.
Namespace PA
Partial Module dbupgrade

#Region "Upgrade Versions"

    ''' <summary>
    ''' Creates the label sheet and run-to-spec tables and seeds the run-to-spec table from tblrun,
    ''' in Access or SQL Server dialect depending on gSQLServer.
    ''' </summary>
    Private Function fn_upgrade_v30009() As Boolean

        fn_upgrade_v30009 = False

        Dim err_msg As String

        ' An empty gSQLServer selects the Jet/Access DDL (counter, varchar, add column). Any other
        ' value selects the SQL Server DDL, with identity and not null columns.
        If gSQLServer = "" Then

            ' Under bypass, an error from create table is skipped and execution resumes at the
            ' next statement. For example, this happens when the table already exists from an
            ' earlier run.
            On Error GoTo bypass

            fn_upgradeSQL("create table tbllabelsheet (" & _
            "ls_no counter," & _
            "ls_name varchar(50) default '', " & _
            "ls_height integer default 0, " & _
            "ls_width integer default 0, " & _
            "ls_vertical integer default 0, " & _
            "ls_horizontal integer default 0, " & _
            "ls_top_margin integer default 0, " & _
            "ls_left_margin integer default 0, " & _
            "ls_top_indent integer default 0, " & _
            "ls_left_indent integer default 0, " & _
            "ls_paper_kind varchar(10) default '', " & _
            "ls_orientation varchar(10) default '')")

            ' The count query proves the table now exists. If creation failed for any reason other
            ' than the table already existing, this select raises the error and err_trap reports
            ' err_msg.
            On Error GoTo err_trap
            err_msg = "Failed to create table tbllabelsheet"
            RS = fn_select("select count(ls_no) from tbllabelsheet")
            RS.Close()

            On Error GoTo bypass

            fn_upgradeSQL("create table tblrunspec (" & _
            "rsp_run_no integer default 0," & _
            "rsp_spec_no integer default 0)")

            On Error GoTo err_trap
            err_msg = "Failed to create table tblrunspec"
            RS = fn_select("select * from tblrunspec")
            ' RS.Read is True when tblrunspec already holds at least one row. Seeding happens only
            ' when the table is empty, so a re-run does not copy the tblrun pairs a second time.
            Dim found As Boolean = RS.Read
            RS.Close()
            If Not found Then
                ' Copies each run's run_no and run_spec_no into a row of tblrunspec. For example,
                ' a tblrun row with run_no 5 and run_spec_no 2 becomes rsp_run_no 5, rsp_spec_no
                ' 2.
                fn_upgradeSQL("insert into tblrunspec (rsp_run_no, rsp_spec_no) select run_no, run_spec_no from tblrun")
            End If

        Else

            On Error GoTo bypass

            ' Same columns as the Access branch, but every column is not null with a default, and
            ' ls_no is an identity starting at 1 and stepping by 1.
            fn_upgradeSQL("create table tbllabelsheet (" & _
            "ls_no int identity(1,1) not null," & _
            "ls_name nvarchar(50) not null default '', " & _
            "ls_height int not null default 0, " & _
            "ls_width int not null default 0, " & _
            "ls_vertical int not null default 0, " & _
            "ls_horizontal int not null default 0, " & _
            "ls_top_margin int not null default 0, " & _
            "ls_left_margin int not null default 0, " & _
            "ls_top_indent int not null default 0, " & _
            "ls_left_indent int not null default 0, " & _
            "ls_paper_kind nvarchar(10) not null default '', " & _
            "ls_orientation nvarchar(10) not null default '')")

            On Error GoTo err_trap
            err_msg = "Failed to create table tbllabelsheet"
            RS = fn_select("select count(ls_no) from tbllabelsheet")
            RS.Close()

            On Error GoTo bypass

            fn_upgradeSQL("create table tblrunspec (" & _
            "rsp_run_no int not null default 0," & _
            "rsp_spec_no int not null default 0)")

            On Error GoTo err_trap
            err_msg = "Failed to create table tblrunspec"
            RS = fn_select("select * from tblrunspec")
            Dim found As Boolean = RS.Read
            RS.Close()
            If Not found Then
                fn_upgradeSQL("insert into tblrunspec (rsp_run_no, rsp_spec_no) select run_no, run_spec_no from tblrun")
            End If

        End If

        ' Reached only when no checked step failed. The return value was preset to False, so any
        ' exit through err_trap reports failure.
        fn_upgrade_v30009 = True
        Exit Function

' Resume Next continues with the statement after the one that failed, which makes each
' bypass-guarded statement best effort.
bypass:
        Resume Next

' The success path never falls into this label because of the Exit Function above it. Only errors
' raised while err_trap is the active handler arrive here.
err_trap:
        ' Rolls back only when the shared flag says a transaction is open. Functions that open no
        ' transaction skip the rollback and only show the message.
        If gInsideTrans Then pr_rollback_transaction()
        ' err_msg holds whatever description was last assigned, so the message names the most
        ' recently labelled step.
        MsgBox("There has been a problem upgrading your database." & _
            vbNewLine & vbNewLine & "*** " & err_msg & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Replaces tblsurcharge with a fresh definition and adds surcharge and total amount columns to
    ''' tblpayment, in either dialect.
    ''' </summary>
    Private Function fn_upgrade_v30006() As Boolean

        fn_upgrade_v30006 = False

        Dim err_msg As String

        If gSQLServer = "" Then

            On Error GoTo bypass

            ' The drop runs under bypass, so a missing table is ignored. When the table exists, it
            ' and its rows are removed before the create that follows.
            fn_upgradeSQL("drop table tblsurcharge")

            fn_upgradeSQL("create table tblsurcharge (" & _
            "sur_no counter," & _
            "sur_pay_type varchar(20) default '', " & _
            "sur_type varchar(1) default '', " & _
            "sur_percentage decimal(18,3) default 0, " & _
            "sur_amount decimal(18,3) default 0, " & _
            "sur_desc varchar(50) default '')")

            On Error GoTo err_trap
            err_msg = "Failed to create table tblsurcharge"
            ' Selecting from the new table confirms the create succeeded. err_trap is active here,
            ' so a failure is reported.
            RS = fn_select("select count(sur_no) from tblsurcharge")
            RS.Close()

            On Error GoTo bypass

            ' Adding the column under bypass tolerates the column already existing. The following
            ' update fails under err_trap only if the column is absent.
            fn_upgradeSQL("alter table tblpayment add column pay_surcharge decimal(18,2) default 0 ")

            On Error GoTo err_trap
            err_msg = "Failed to add pay_surcharge to tblpayment"
            ' Rows that existed before the column was added may hold null, so they are set to
            ' zero.
            fn_upgradeSQL("update tblpayment SET pay_surcharge = 0 where pay_surcharge is null")

            On Error GoTo bypass

            fn_upgradeSQL("alter table tblpayment add column pay_total decimal(18,2) default 0 ")

            On Error GoTo err_trap
            err_msg = "Failed to add pay_total to tblpayment"
            ' Existing payments get a total equal to their amount; for example, a row with
            ' pay_amount 40.00 gets pay_total 40.00. Rows that already have a total are left alone
            ' because of the null filter.
            fn_upgradeSQL("update tblpayment SET pay_total = pay_amount where pay_total is null")

        Else

            On Error GoTo bypass

            fn_upgradeSQL("drop table tblsurcharge")

            ' The SQL Server branch stores sur_amount as money and sur_percentage as
            ' numeric(18,3). The Access branch uses decimal(18,3) for both.
            fn_upgradeSQL("create table tblsurcharge (" & _
            "sur_no int identity(1,1) not null," & _
            "sur_pay_type nvarchar(20) not null default '', " & _
            "sur_type nvarchar(1) not null default '', " & _
            "sur_percentage numeric(18,3) not null default 0, " & _
            "sur_amount money not null default 0, " & _
            "sur_desc nvarchar(50) not null default '')")

            On Error GoTo err_trap
            err_msg = "Failed to create table tblsurcharge"
            RS = fn_select("select count(sur_no) from tblsurcharge")
            RS.Close()

            On Error GoTo bypass

            ' SQL Server's alter table syntax takes the column definition without the column
            ' keyword used in the Access branch.
            fn_upgradeSQL("alter table tblpayment add pay_surcharge money default 0")

            On Error GoTo err_trap
            err_msg = "Failed to add pay_surcharge to tblpayment"
            fn_upgradeSQL("update tblpayment set pay_surcharge = 0 where pay_surcharge is null")

            On Error GoTo bypass

            fn_upgradeSQL("alter table tblpayment add pay_total money default 0")

            On Error GoTo err_trap
            err_msg = "Failed to add pay_total to tblpayment"
            fn_upgradeSQL("update tblpayment set pay_total = pay_amount where pay_total is null")

        End If

        fn_upgrade_v30006 = True
        Exit Function

bypass:
        Resume Next

err_trap:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & _
            vbNewLine & vbNewLine & "*** " & err_msg & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Widens the warning text columns on tblpet and tblcustomer to 255 characters, adds an
    ''' inactive flag to runs and adds a recommend number to customers. These steps run only when
    ''' gSQLServer is empty.
    ''' </summary>
    Private Function fn_upgrade_v30000() As Boolean

        fn_upgrade_v30000 = False

        Dim err_msg As String

        If gSQLServer = "" Then

            On Error GoTo bypass

            ' Widening a column follows a fixed order: copy the values into a temporary wider
            ' column, alter the original column, copy the values back, then drop the temporary
            ' column. This keeps the text in two places while the original column is changed.
            fn_upgradeSQL("alter table tblpet add column pet_warn_big varchar(255) with compression default ''")

            On Error GoTo err_trap
            err_msg = "Failed to add pet_warn_big to tblpet"
            ' The copy runs under err_trap, so if the temporary column could not be added, the
            ' update fails and the upgrade stops before the original column is touched.
            fn_upgradeSQL("update tblpet set pet_warn_big=pet_warning")

            On Error GoTo bypass

            ' with compression is Jet SQL for Unicode compression on a text column. The alter is
            ' bypass-guarded, so a failure here still continues to the copy-back.
            fn_upgradeSQL("alter table tblpet alter column pet_warning varchar(255) with compression default ''")

            On Error GoTo err_trap
            err_msg = "Failed to modify pet_warning on tblpet"
            ' Copying back restores each row's warning from the temporary column.
            fn_upgradeSQL("update tblpet set pet_warning=pet_warn_big")

            On Error GoTo bypass

            ' Dropping the temporary column is best effort. If the column remains, the add on a
            ' later run is skipped under bypass and the existing column is reused for the copy.
            fn_upgradeSQL("alter table tblpet drop column pet_warn_big")

            On Error GoTo bypass

            fn_upgradeSQL("alter table tblcustomer add column cust_warn_big varchar(255) with compression default ''")

            On Error GoTo err_trap
            err_msg = "Failed to add cust_warn_big to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_warn_big=cust_warning")

            On Error GoTo bypass

            fn_upgradeSQL("alter table tblcustomer alter column cust_warning varchar(255) with compression default ''")

            On Error GoTo err_trap
            err_msg = "Failed to modify cust_warning on tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_warning=cust_warn_big")

            On Error GoTo bypass

            fn_upgradeSQL("alter table tblcustomer drop column cust_warn_big")

            On Error GoTo bypass

            ' run_inactive is a one-character flag that defaults to empty. The follow-up update
            ' turns existing nulls into empty strings.
            fn_upgradeSQL("alter table tblrun add column run_inactive varchar(1) default ''")

            On Error GoTo err_trap
            err_msg = "Failed to add run_inactive to tblrun"
            fn_upgradeSQL("update tblrun set run_inactive = '' where run_inactive is null")

            On Error GoTo bypass

            ' Existing customers get cust_recommend_no 0 in place of null.
            fn_upgradeSQL("alter table tblcustomer add column cust_recommend_no integer default 0")

            On Error GoTo err_trap
            err_msg = "Failed to add cust_recommend_no to tblcustomer"
            fn_upgradeSQL("update tblcustomer set cust_recommend_no = 0 where cust_recommend_no is null")

        Else

        End If

        ' Also reached directly when gSQLServer is not empty, since that branch has no statements.
        fn_upgrade_v30000 = True
        Exit Function

bypass:
        Resume Next

err_trap:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & _
            vbNewLine & vbNewLine & "*** " & err_msg & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Changes each VAT percentage column on six tables to decimal(18,3), one table per
    ''' transaction, using a temporary column tax1 to hold the values across each alteration.
    ''' </summary>
    Private Function fn_upgrade_v20400() As Boolean

        fn_upgrade_v20400 = False

        Dim err_msg As String

        ' Each table's changes are in their own transaction, committed before the next table
        ' starts. A failure rolls back only the open transaction, and tables committed earlier
        ' stay converted.
        pr_begin_transaction()

        On Error GoTo bypass

        ' Drops any tax1 left by an earlier interrupted run, ignoring the error when none exists,
        ' so the add that follows starts from a fresh column.
        fn_upgradeSQL("alter table tblextra drop column tax1")

        On Error GoTo err_trap
        ' Unlike the adds in the other functions, this one runs under err_trap, because the drop
        ' above has already cleared any old tax1. A failure here stops the upgrade.
        fn_upgradeSQL("alter table tblextra add column tax1 decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to add tax1 to tblextra"
        ' tax1 first holds ex_vat_percentage, for example 17.5, while that column is altered and
        ' then restored from tax1.
        fn_upgradeSQL("update tblextra set tax1=ex_vat_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblextra alter column ex_vat_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to modify ex_vat_percentage on tblextra"
        fn_upgradeSQL("update tblextra set ex_vat_percentage=tax1")

        err_msg = "Failed to update tax1 to vat2_percentage"
        ' tax1 is then reused for the second rate. It takes ex_vat2_percentage before that column
        ' is altered, and the restore below copies the value back.
        fn_upgradeSQL("update tblextra set tax1=ex_vat2_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblextra alter column ex_vat2_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to modify ex_vat2_percentage on tblextra"
        fn_upgradeSQL("update tblextra set ex_vat2_percentage=tax1")

        On Error GoTo bypass
        ' The temporary column is removed as best effort before the commit.
        fn_upgradeSQL("alter table tblextra drop column tax1")

        pr_commit_transaction()

        ' Repeats the same drop, add, copy, alter and restore sequence for tblservice's two
        ' percentage columns.
        pr_begin_transaction()

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblservice drop column tax1")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblservice add column tax1 decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to add tax1 to tblservice"
        fn_upgradeSQL("update tblservice set tax1=srv_vat_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblservice alter column srv_vat_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        '004 helpful error message
        err_msg = "Failed to modify srv_vat_percentage on tblservice"
        fn_upgradeSQL("update tblservice set srv_vat_percentage=tax1")

        err_msg = "Failed to update tax1 to vat2_percentage"
        fn_upgradeSQL("update tblservice set tax1=srv_vat2_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblservice alter column srv_vat2_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to modify srv_vat2_percentage on tblservice"
        fn_upgradeSQL("update tblservice set srv_vat2_percentage=tax1")

        On Error GoTo bypass
        fn_upgradeSQL("alter table tblservice drop column tax1")

        pr_commit_transaction()

        ' Same sequence for tbldiscount, in its own transaction.
        pr_begin_transaction()

        On Error GoTo bypass

        fn_upgradeSQL("alter table tbldiscount drop column tax1")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tbldiscount add column tax1 decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to add tax1 to tbldiscount"
        fn_upgradeSQL("update tbldiscount set tax1=disc_vat_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tbldiscount alter column disc_vat_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to modify disc_vat_percentage on tbldiscount"
        fn_upgradeSQL("update tbldiscount set disc_vat_percentage=tax1")

        err_msg = "Failed to update tax1 to vat2_percentage"
        fn_upgradeSQL("update tbldiscount set tax1=disc_vat2_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tbldiscount alter column disc_vat2_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to modify disc_vat2_percentage on tbldiscount"
        fn_upgradeSQL("update tbldiscount set disc_vat2_percentage=tax1")

        On Error GoTo bypass
        fn_upgradeSQL("alter table tbldiscount drop column tax1")

        pr_commit_transaction()

        ' Same sequence for tblinvextra, in its own transaction.
        pr_begin_transaction()

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblinvextra drop column tax1")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblinvextra add column tax1 decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to add tax1 to tblinvextra"
        fn_upgradeSQL("update tblinvextra set tax1=ie_vat_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblinvextra alter column ie_vat_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to modify ie_vat_percentage on tblinvextra"
        fn_upgradeSQL("update tblinvextra set ie_vat_percentage=tax1")

        err_msg = "Failed to update tax1 to vat2_percentage"
        fn_upgradeSQL("update tblinvextra set tax1=ie_vat2_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblinvextra alter column ie_vat2_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        '004 helpful error message
        err_msg = "Failed to modify ie_vat2_percentage on tblinvextra"
        fn_upgradeSQL("update tblinvextra set ie_vat2_percentage=tax1")

        On Error GoTo bypass
        fn_upgradeSQL("alter table tblinvextra drop column tax1")

        pr_commit_transaction()

        ' Same sequence for tblinvitem, in its own transaction.
        pr_begin_transaction()

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblinvitem drop column tax1")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblinvitem add column tax1 decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to add tax1 to tblinvitem"
        fn_upgradeSQL("update tblinvitem set tax1=ii_vat_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblinvitem alter column ii_vat_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        '004 helpful error message
        err_msg = "Failed to modify ii_vat_percentage on tblinvitem"
        fn_upgradeSQL("update tblinvitem set ii_vat_percentage=tax1")

        err_msg = "Failed to update tax1 to vat2_percentage"
        fn_upgradeSQL("update tblinvitem set tax1=ii_vat2_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblinvitem alter column ii_vat2_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        '004 helpful error message
        err_msg = "Failed to modify ii_vat2_percentage on tblinvitem"
        fn_upgradeSQL("update tblinvitem set ii_vat2_percentage=tax1")

        On Error GoTo bypass
        fn_upgradeSQL("alter table tblinvitem drop column tax1")

        pr_commit_transaction()

        ' tblvatrate has only one percentage column, so tax1 is used once and not reused for a
        ' second rate.
        pr_begin_transaction()

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblvatrate drop column tax1")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblvatrate add column tax1 decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to add tax1 to tblvatrate"
        fn_upgradeSQL("update tblvatrate set tax1=vat_percentage")

        On Error GoTo err_trap
        fn_upgradeSQL("alter table tblvatrate alter column vat_percentage decimal(18,3) default 0")

        On Error GoTo err_trap
        '004 helpful error message
        err_msg = "Failed to modify vat_percentage on tblvatrate"
        fn_upgradeSQL("update tblvatrate set vat_percentage=tax1")

        On Error GoTo bypass
        fn_upgradeSQL("alter table tblvatrate drop column tax1")

        pr_commit_transaction()

        ' Reached only after all six transactions have committed.
        fn_upgrade_v20400 = True
        Exit Function

bypass:
        Resume Next

err_trap:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & _
            vbNewLine & vbNewLine & "*** " & err_msg & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Widens Subject on tblscheduletask to 255 characters by the same copy-out, alter, copy-back
    ''' sequence through the temporary column Subjectbig, outside any transaction.
    ''' </summary>
    Private Function fn_upgrade_v20101() As Boolean

        fn_upgrade_v20101 = False

        Dim err_msg As String

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblscheduletask add column Subjectbig varchar(255) with compression default ''")

        On Error GoTo err_trap
        err_msg = "Failed to add Subjectbig to tblscheduletask"
        fn_upgradeSQL("update tblscheduletask set Subjectbig=Subject")

        On Error GoTo bypass

        ' Because the alter runs under bypass, a failure here still leads to the copy-back, which
        ' writes the values into the column as it then stands.
        fn_upgradeSQL("alter table tblscheduletask alter column Subject varchar(255) with compression default ''")

        On Error GoTo err_trap
        err_msg = "Failed to modify Subject on tblscheduletask"
        fn_upgradeSQL("update tblscheduletask set Subject=Subjectbig")

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblscheduletask drop column Subjectbig")

        fn_upgrade_v20101 = True
        Exit Function

bypass:
        Resume Next

err_trap:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & _
            vbNewLine & vbNewLine & "*** " & err_msg & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Adds ie_status to tblinvextra and ii_disc to tblinvitem, then reruns the cancellation
    ''' adjustment inside one transaction for every booking whose status is C or N.
    ''' </summary>
    Private Function fn_upgrade_v20008() As Boolean

        fn_upgrade_v20008 = False

        Dim err_msg As String

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblinvextra add column ie_status varchar(1) default '' ")

        On Error GoTo err_trap
        err_msg = "Failed to add ie_status to tblinvextra"
        fn_upgradeSQL("update tblinvextra SET ie_status = '' where ie_status is null")

        Dim bk_temp As New ArrayList

        pr_begin_transaction()

        ' The booking numbers are read into bk_temp and the reader is closed before the column is
        ' added and the adjustments run.
        RS = fn_select("select bk_no from tblbooking where bk_status in ('C','N')")

        Do Until RS.Read = False
            bk_temp.Add(RS("bk_no"))
        Loop

        RS.Close()

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblinvitem add column ii_disc decimal(18,3) default 0")

        On Error GoTo err_trap
        err_msg = "Failed to add ii_disc to tblinvitem"
        fn_upgradeSQL("update tblinvitem set ii_disc = 0 where ii_disc is null")

        Dim i As Integer
        ' Each booking, whether its status was C or N, is passed to pr_adjust_cancellation with
        ' "C". These calls come after ii_disc exists and has been zeroed. For Each converts each
        ' stored value to Integer.
        For Each i In bk_temp
            pr_adjust_cancellation(i, "C")
        Next

        ' The commit covers the booking read, the ii_disc update and every adjustment. An error in
        ' any of them goes to err_trap, which rolls the transaction back.
        pr_commit_transaction()

        fn_upgrade_v20008 = True
        Exit Function

bypass:
        Resume Next

err_trap:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & _
            vbNewLine & vbNewLine & "*** " & err_msg & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Adds a memo column d_desc to tbldiary and sets its nulls to an empty string.
    ''' </summary>
    Private Function fn_upgrade_v20004() As Boolean

        fn_upgrade_v20004 = False

        Dim err_msg As String

        On Error GoTo bypass

        ' memo is the Jet long-text type, so this statement uses Access syntax, and there is no
        ' SQL Server branch.
        fn_upgradeSQL("alter table tbldiary add column d_desc memo")

        On Error GoTo err_trap
        err_msg = "Failed to add d_desc to tbldiary"
        fn_upgradeSQL("update tbldiary SET d_desc = '' where d_desc is null")

        fn_upgrade_v20004 = True
        Exit Function

bypass:
        Resume Next

err_trap:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & _
            vbNewLine & vbNewLine & "*** " & err_msg & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Widens cust_email to 255 characters through the temporary column custemailbig. It then adds
    ''' bk_diary_count to tblbooking and fills it with each booking's count of diary rows.
    ''' </summary>
    Private Function fn_upgrade_v20003() As Boolean

        fn_upgrade_v20003 = False

        Dim err_msg As String

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblcustomer add column custemailbig varchar(255) with compression default ''")

        On Error GoTo err_trap
        err_msg = "Failed to add custemailbig to tblcustomer"
        fn_upgradeSQL("update tblcustomer set custemailbig=cust_email")

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblcustomer alter column cust_email varchar(255) with compression default ''")

        On Error GoTo err_trap
        err_msg = "Failed to modify cust_email on tblcustomer"
        fn_upgradeSQL("update tblcustomer set cust_email=custemailbig")

        On Error GoTo bypass

        fn_upgradeSQL("alter table tblcustomer drop column custemailbig")

        On Error GoTo bypass

        ' long is the Jet long-integer type. The next update sets existing nulls to 0, which
        ' leaves bookings without diary rows at 0.
        fn_upgradeSQL("alter table tblbooking add column bk_diary_count long default 0")

        On Error GoTo err_trap
        err_msg = "Failed to add bk_diary_count to tblbooking"
        fn_upgradeSQL("update tblbooking SET bk_diary_count = 0 where bk_diary_count is null")

        ' Groups diary rows by booking. Each result row holds the count in column 0 and the
        ' booking number in d_bk_no.
        RS = fn_select("select count(d_no), d_bk_no from tbldiary group by d_bk_no")
        Do Until RS.Read = False
            ' Writes each count onto its booking. For example, three tbldiary rows with d_bk_no 12
            ' produce "update tblbooking set bk_diary_count=3 where bk_no=12", with both values
            ' concatenated into the SQL text.
            fn_sql_write("update tblbooking set bk_diary_count=" & RS(0) & " " & _
                         "where bk_no=" & RS("d_bk_no"))
        Loop

        RS.Close()

        On Error GoTo err_trap
        err_msg = "Failed to upgrade run allocation table"

        fn_upgrade_v20003 = True
        Exit Function

bypass:
        Resume Next

err_trap:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & _
            vbNewLine & vbNewLine & "*** " & err_msg & " ***", MsgBoxStyle.Critical)

    End Function

#End Region

End Module
End Namespace
