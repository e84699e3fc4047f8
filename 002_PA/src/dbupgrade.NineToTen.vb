' Upgrades an existing database schema in steps: each private function adds the columns and tables
' its step needs and returns True only when every checked statement ran. Every function branches
' on gSQLServer. An empty value selects statements using 'add column', varchar and memo types, and
' any other value selects SQL Server statements using nvarchar, nvarchar(max) and not null
' defaults. Each DDL statement runs under ErrHandler, which resumes at the next line, so a column
' or table that is already there does not stop the run. The statement after it runs under
' MsgError, so a failure there rolls back an open transaction, shows the current msg text and
' makes the function return False. Statements run through fn_upgradeSQL, existence checks run
' through fn_select, and the functions share the globals gPrefs, gSQLServer, gInsideTrans and RS.
Imports System.Data.OleDb
Namespace PA
Partial Module dbupgrade

    ''' <summary>
    ''' Adds cust_noaccess, email_html, four bktype columns, nine custom columns on each of tblpet
    ''' and tblbooking, two tblsms columns and the tables tblemailattachment and tblquery, then
    ''' fills the bktype columns from preferences. Each add is followed by an update that names the
    ''' new column. If the add failed for any reason other than the column already existing, that
    ''' update fails and the run ends through MsgError.
    ''' </summary>
    Private Function fn_upgrade_v100000() As Boolean
        ' Holds each SQL statement just before it goes to fn_upgradeSQL, and is reused for every
        ' step.
        Dim WurStr As String

        ' Assigning to the function name sets the return value now, so any path that leaves
        ' through MsgError returns False; only getting past the last step sets True.
        fn_upgrade_v100000 = False

        ' bktype collects one letter per enabled preference. msg holds the text MsgError will
        ' show, so it must be set before each checked statement.
        Dim bktype As String, msg As String
        bktype = ""
        ' Each of the eight preference flags appends its letter, in this fixed order, only when
        ' its value is exactly "Y". For example, with gPrefs(808) and gPrefs(813) set to "Y" and
        ' the rest not, bktype becomes "BC". With all eight set it is "BGHTPCEQ", eight
        ' characters, which fits the 15-character bktype columns added below. If none is "Y",
        ' bktype stays empty.
        If gPrefs(808) = "Y" Then bktype = bktype & "B"
        If gPrefs(809) = "Y" Then bktype = bktype & "G"
        If gPrefs(810) = "Y" Then bktype = bktype & "H"
        If gPrefs(811) = "Y" Then bktype = bktype & "T"
        If gPrefs(833) = "Y" Then bktype = bktype & "P"
        If gPrefs(813) = "Y" Then bktype = bktype & "C"
        If gPrefs(814) = "Y" Then bktype = bktype & "E"
        If gPrefs(815) = "Y" Then bktype = bktype & "Q"
        
        ' An empty gSQLServer selects the first dialect, and any other value selects the SQL
        ' Server statements in the Else branch. Both branches add the same columns and tables in
        ' the same order, with types and defaults written for their dialect.
        If gSQLServer = "" Then
            ' ErrHandler resumes at the statement after the failing one, so an ALTER that fails,
            ' for instance because the column already exists from an earlier partial run, is
            ' ignored and the run carries on.
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add column cust_noaccess varchar(1) default ''"
            fn_upgradeSQL(WurStr)
            ' From here an error goes to MsgError instead. The update fills any existing row whose
            ' new column is null, and it also proves the column now exists. If the ALTER above
            ' failed for another reason, this statement fails and the run stops with this msg.
            On Error GoTo MsgError
            msg = "Failed to add cust_noaccess to tblcustomer"
            WurStr = "update tblcustomer set cust_noaccess = '' where cust_noaccess is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblemail add column email_html varchar(1) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add email_html to tblemail"
            WurStr = "update tblemail set email_html = '' where email_html is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            ' Fifteen characters leaves room for the full eight-letter bktype built above.
            WurStr = "alter table tblreport add column rep_bktype varchar(15) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add rep_bktype to tblreport"
            WurStr = "update tblreport set rep_bktype = '' where rep_bktype is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblrtf add column rtf_bktype varchar(15) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add rtf_bktype to tblrtf"
            WurStr = "update tblrtf set rtf_bktype = '' where rtf_bktype is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblcustom add column custom_bktype varchar(15) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add custom_bktype to tblcustom"
            WurStr = "update tblcustom set custom_bktype = '' where custom_bktype is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblemailtemplate add column et_bktype varchar(15) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add et_bktype to tblemailtemplate"
            WurStr = "update tblemailtemplate set et_bktype = '' where et_bktype is null"
            fn_upgradeSQL(WurStr)

            ' The bktype columns are filled only after all four exist, because each of these
            ' updates names the new column in its WHERE clause.
            On Error GoTo MsgError
            msg = "Failed to update tblreport triggers"
            ' Only rows whose bktype is still empty and whose triggers column is not empty receive
            ' the preference letters, so rows that already have a type are left alone and a rerun
            ' changes nothing further. With bktype "BC", a tblreport row with non-empty
            ' rep_triggers and rep_bktype '' becomes 'BC', while a row with empty rep_triggers
            ' keeps ''. When bktype is empty, the update writes '' over ''.
            WurStr = "update tblreport set rep_bktype = '" & bktype & "' where rep_bktype='' and rep_triggers <> ''"
            fn_upgradeSQL(WurStr)
            msg = "Failed to update tblrtf triggers"
            WurStr = "update tblrtf set rtf_bktype = '" & bktype & "' where rtf_bktype='' and rtf_triggers <> ''"
            fn_upgradeSQL(WurStr)
            msg = "Failed to update tblcustom triggers"
            WurStr = "update tblcustom set custom_bktype = '" & bktype & "' where custom_bktype='' and custom_triggers <> ''"
            fn_upgradeSQL(WurStr)
            msg = "Failed to update tblemailtemplate triggers"
            WurStr = "update tblemailtemplate set et_bktype = '" & bktype & "' where et_bktype='' and et_triggers <> ''"
            fn_upgradeSQL(WurStr)

            ' The nine pet_custom columns use the same add-then-backfill pair, each 30 characters
            ' with an empty default.
            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add column pet_custom1 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom1 to tblpet"
            WurStr = "update tblpet set pet_custom1='' where pet_custom1 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add column pet_custom2 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom2 to tblpet"
            WurStr = "update tblpet set pet_custom2='' where pet_custom2 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add column pet_custom3 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom3 to tblpet"
            WurStr = "update tblpet set pet_custom3='' where pet_custom3 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add column pet_custom4 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom4 to tblpet"
            WurStr = "update tblpet set pet_custom4='' where pet_custom4 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add column pet_custom5 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom5 to tblpet"
            WurStr = "update tblpet set pet_custom5='' where pet_custom5 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add column pet_custom6 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom6 to tblpet"
            WurStr = "update tblpet set pet_custom6='' where pet_custom6 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add column pet_custom7 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom7 to tblpet"
            WurStr = "update tblpet set pet_custom7='' where pet_custom7 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add column pet_custom8 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom8 to tblpet"
            WurStr = "update tblpet set pet_custom8='' where pet_custom8 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add column pet_custom9 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom9 to tblpet"
            WurStr = "update tblpet set pet_custom9='' where pet_custom9 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            ' The nine bk_custom columns on tblbooking repeat that pattern with the same width.
            WurStr = "alter table tblbooking add column bk_custom1 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom1 to tblbooking"
            WurStr = "update tblbooking set bk_custom1='' where bk_custom1 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add column bk_custom2 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom2 to tblbooking"
            WurStr = "update tblbooking set bk_custom2='' where bk_custom2 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add column bk_custom3 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom3 to tblbooking"
            WurStr = "update tblbooking set bk_custom3='' where bk_custom3 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add column bk_custom4 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom4 to tblbooking"
            WurStr = "update tblbooking set bk_custom4='' where bk_custom4 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add column bk_custom5 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom5 to tblbooking"
            WurStr = "update tblbooking set bk_custom5='' where bk_custom5 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add column bk_custom6 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom6 to tblbooking"
            WurStr = "update tblbooking set bk_custom6='' where bk_custom6 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add column bk_custom7 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom7 to tblbooking"
            WurStr = "update tblbooking set bk_custom7='' where bk_custom7 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add column bk_custom8 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom8 to tblbooking"
            WurStr = "update tblbooking set bk_custom8='' where bk_custom8 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add column bk_custom9 varchar(30) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom9 to tblbooking"
            WurStr = "update tblbooking set bk_custom9='' where bk_custom9 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            ' sms_auto_days is numeric, so its default and its backfill use 0 rather than an empty
            ' string.
            WurStr = "alter table tblsms add column sms_auto_days integer default 0"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add sms_auto_days to tblsms"
            WurStr = "update tblsms set sms_auto_days=0 where sms_auto_days is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblsms add column sms_auto_trigger varchar(2) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add sms_auto_trigger to tblsms"
            WurStr = "update tblsms set sms_auto_trigger='' where sms_auto_trigger is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            ' CREATE TABLE also runs under ErrHandler, so an existing tblemailattachment is kept
            ' as it is and raises nothing.
            WurStr = "create table tblemailattachment (att_email_no integer default 0,att_path varchar(255) default '') "
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to create table tblemailattachment"
            ' Counting rows proves the table exists whichever way the CREATE went; if the table is
            ' missing, fn_select fails and MsgError reports the msg above. The shared RS recordset
            ' is opened only for this check, so it is closed straight away.
            RS = fn_select("select count(att_email_no) from tblemailattachment")
            RS.Close()

            On Error GoTo ErrHandler
            ' query_text uses the memo type for long text and has no default; the SQL Server
            ' branch uses nvarchar(max) with an empty default instead.
            WurStr = "create table tblquery (query_name varchar(255) default '',query_text memo) "
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to create table tblquery"
            ' Same existence check as for tblemailattachment, through the shared RS.
            RS = fn_select("select count(query_name) from tblquery")
            RS.Close()
        Else
            ' SQL Server statements: ALTER TABLE ... ADD takes no COLUMN keyword, text columns are
            ' nvarchar, and each added column is not null with a default.
            On Error GoTo ErrHandler
            ' On SQL Server, adding a not null column with a default fills existing rows with that
            ' default, so the following update normally touches no rows. It still checks that the
            ' column exists and sends a failed add to MsgError.
            WurStr = "alter table tblcustomer add cust_noaccess nvarchar(1) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_noaccess to tblcustomer"
            WurStr = "update tblcustomer set cust_noaccess = '' where cust_noaccess is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblemail add email_html nvarchar(1) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add email_html to tblemail"
            WurStr = "update tblemail set email_html = '' where email_html is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblreport add  rep_bktype nvarchar(15) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add rep_bktype to tblreport"
            WurStr = "update tblreport set rep_bktype = '' where rep_bktype is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblrtf add  rtf_bktype nvarchar(15) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add rtf_bktype to tblrtf"
            WurStr = "update tblrtf set rtf_bktype = '' where rtf_bktype is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblcustom add  custom_bktype nvarchar(15) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add custom_bktype to tblcustom"
            WurStr = "update tblcustom set custom_bktype = '' where custom_bktype is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblemailtemplate add  et_bktype nvarchar(15) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add et_bktype to tblemailtemplate"
            WurStr = "update tblemailtemplate set et_bktype = '' where et_bktype is null"
            fn_upgradeSQL(WurStr)

            ' As in the first branch, the letters from bktype are written only where the type is
            ' empty and the triggers column is set.
            On Error GoTo MsgError
            msg = "Failed to update tblreport triggers"
            WurStr = "update tblreport set rep_bktype = '" & bktype & "' where rep_bktype='' and rep_triggers <> ''"
            fn_upgradeSQL(WurStr)
            msg = "Failed to update tblrtf triggers"
            WurStr = "update tblrtf set rtf_bktype = '" & bktype & "' where rtf_bktype='' and rtf_triggers <> ''"
            fn_upgradeSQL(WurStr)
            msg = "Failed to update tblcustom triggers"
            WurStr = "update tblcustom set custom_bktype = '" & bktype & "' where custom_bktype='' and custom_triggers <> ''"
            fn_upgradeSQL(WurStr)
            msg = "Failed to update tblemailtemplate triggers"
            WurStr = "update tblemailtemplate set et_bktype = '" & bktype & "' where et_bktype='' and et_triggers <> ''"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add  pet_custom1 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom1 to tblpet"
            WurStr = "update tblpet set pet_custom1='' where pet_custom1 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add  pet_custom2 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom2 to tblpet"
            WurStr = "update tblpet set pet_custom2='' where pet_custom2 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add  pet_custom3 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom3 to tblpet"
            WurStr = "update tblpet set pet_custom3='' where pet_custom3 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add  pet_custom4 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom4 to tblpet"
            WurStr = "update tblpet set pet_custom4='' where pet_custom4 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add  pet_custom5 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom5 to tblpet"
            WurStr = "update tblpet set pet_custom5='' where pet_custom5 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add  pet_custom6 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom6 to tblpet"
            WurStr = "update tblpet set pet_custom6='' where pet_custom6 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add  pet_custom7 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom7 to tblpet"
            WurStr = "update tblpet set pet_custom7='' where pet_custom7 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add  pet_custom8 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom8 to tblpet"
            WurStr = "update tblpet set pet_custom8='' where pet_custom8 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblpet add  pet_custom9 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add pet_custom9 to tblpet"
            WurStr = "update tblpet set pet_custom9='' where pet_custom9 is null"
            fn_upgradeSQL(WurStr)


            ' bk_custom1 to bk_custom9 follow, matching the first branch column for column.
            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add  bk_custom1 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom1 to tblbooking"
            WurStr = "update tblbooking set bk_custom1='' where bk_custom1 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add  bk_custom2 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom2 to tblbooking"
            WurStr = "update tblbooking set bk_custom2='' where bk_custom2 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add  bk_custom3 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom3 to tblbooking"
            WurStr = "update tblbooking set bk_custom3='' where bk_custom3 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add  bk_custom4 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom4 to tblbooking"
            WurStr = "update tblbooking set bk_custom4='' where bk_custom4 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add  bk_custom5 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom5 to tblbooking"
            WurStr = "update tblbooking set bk_custom5='' where bk_custom5 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add  bk_custom6 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom6 to tblbooking"
            WurStr = "update tblbooking set bk_custom6='' where bk_custom6 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add  bk_custom7 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom7 to tblbooking"
            WurStr = "update tblbooking set bk_custom7='' where bk_custom7 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add  bk_custom8 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom8 to tblbooking"
            WurStr = "update tblbooking set bk_custom8='' where bk_custom8 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add  bk_custom9 nvarchar(30) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_custom9 to tblbooking"
            WurStr = "update tblbooking set bk_custom9='' where bk_custom9 is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            ' int with default 0 matches the integer column of the first branch.
            WurStr = "alter table tblsms add  sms_auto_days int not null default 0"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add sms_auto_days to tblsms"
            WurStr = "update tblsms set sms_auto_days=0 where sms_auto_days is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            WurStr = "alter table tblsms add  sms_auto_trigger nvarchar(2) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add sms_auto_trigger to tblsms"
            WurStr = "update tblsms set sms_auto_trigger='' where sms_auto_trigger is null"
            fn_upgradeSQL(WurStr)

            On Error GoTo ErrHandler
            ' Same create-then-count check as the first branch, with not null defaults on both
            ' columns.
            WurStr = "create table tblemailattachment (att_email_no int not null default 0, att_path nvarchar(255) not null default '') "
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to create table tblemailattachment"
            RS = fn_select("select count(att_email_no) from tblemailattachment")
            RS.Close()

            On Error GoTo ErrHandler
            ' nvarchar(max) holds the query text where the first branch uses memo.
            WurStr = "create table tblquery (query_name nvarchar(255) default '',query_text nvarchar(max) default '') "
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to create table tblquery"
            RS = fn_select("select count(query_name) from tblquery")
            RS.Close()
        End If

        ' Reached only when no checked statement failed; ignored DDL failures do not prevent this.
        fn_upgrade_v100000 = True
        Exit Function

' Target of every unchecked DDL step. Resume Next continues with the statement after the one that
' failed, which is the following On Error line, so the check that follows still runs.
ErrHandler:
        Resume Next
' Target of every checked step. There is no Resume, so after the message control falls through to
' End Function and the False set at the start is returned.
MsgError:
        ' assume an error has already occured so rollback transaction
        If gInsideTrans Then pr_rollback_transaction()

        ' msg names the last checked step set before the failure, so the user sees which column or
        ' table could not be confirmed.
        MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & msg & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Widens tblpet.pet_inventory to 255 characters and adds bk_memo_print to tblbooking, using
    ''' the same dialect split and the same ignore-or-report error pattern as the other upgrade
    ''' steps.
    ''' </summary>
    Private Function fn_upgrade_v90200() As Boolean
        Dim WurStr As String
        Dim msg As String

        ' Stays False unless the bk_memo_print check below succeeds.
        fn_upgrade_v90200 = False

        If gSQLServer = "" Then
            On Error GoTo ErrHandler
            ' No check follows this column change, so if it fails the run continues and the
            ' function can still return True.
            WurStr = "alter table tblpet alter column pet_inventory varchar(255) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add column bk_memo_print varchar(1) default ''"
            fn_upgradeSQL(WurStr)
            ' This update is the only checked statement in this function; it confirms
            ' bk_memo_print exists and fills nulls in older rows.
            On Error GoTo MsgError
            msg = "Failed to add bk_memo_print to tblbooking"
            WurStr = "update tblbooking set bk_memo_print='' where bk_memo_print is null"
            fn_upgradeSQL(WurStr)
        Else
            On Error GoTo ErrHandler
            ' On SQL Server the altered column is declared not null with no default given here; a
            ' failure is ignored like the other DDL steps.
            WurStr = "alter table tblpet alter column pet_inventory nvarchar(255) not null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblbooking add  bk_memo_print nvarchar(1) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add bk_memo_print to tblbooking"
            WurStr = "update tblbooking set bk_memo_print='' where bk_memo_print is null"
            fn_upgradeSQL(WurStr)
        End If

        fn_upgrade_v90200 = True
        Exit Function

' Same two handlers as the step above: ignore and continue, or roll back, report and return False.
ErrHandler:
        Resume Next
MsgError:
        ' assume an error has already occured so rollback transaction
        If gInsideTrans Then pr_rollback_transaction()

        MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & msg & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Adds eight cust_contact and cust_contact2 text columns to tblcustomer, each with an empty
    ''' default, using the same add-then-check pairs as the other steps.
    ''' </summary>
    Private Function fn_upgrade_v90000() As Boolean
        Dim WurStr As String
        Dim msg As String

        fn_upgrade_v90000 = False

        ' Column widths match across the two dialects: 255 for the addr columns, 50 for the email
        ' columns and 20 for the telno2 columns.
        If gSQLServer = "" Then
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add column cust_contact_addr varchar(255) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact_addr to tblcustomer"
            WurStr = "update tblcustomer set cust_contact_addr='' where cust_contact_addr is null"
            fn_upgradeSQL(WurStr)
            ' Switching back to ErrHandler before each add matters. Without it, an existing column
            ' would make the ALTER jump to MsgError and end the run with a misleading message.
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add column cust_contact_email varchar(50) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact_email to tblcustomer"
            WurStr = "update tblcustomer set cust_contact_email='' where cust_contact_email is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add column cust_contact_email2 varchar(50) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact_email2 to tblcustomer"
            WurStr = "update tblcustomer set cust_contact_email2='' where cust_contact_email2 is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add column cust_contact_telno2 varchar(20) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact_telno2 to tblcustomer"
            WurStr = "update tblcustomer set cust_contact_telno2='' where cust_contact_telno2 is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add column cust_contact2_addr varchar(255) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact2_addr to tblcustomer"
            WurStr = "update tblcustomer set cust_contact2_addr='' where cust_contact2_addr is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add column cust_contact2_email varchar(50) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact2_email to tblcustomer"
            WurStr = "update tblcustomer set cust_contact2_email='' where cust_contact2_email is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add column cust_contact2_email2 varchar(50) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact2_email2 to tblcustomer"
            WurStr = "update tblcustomer set cust_contact2_email2='' where cust_contact2_email2 is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add column cust_contact2_telno2 varchar(20) default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact2_telno2 to tblcustomer"
            WurStr = "update tblcustomer set cust_contact2_telno2='' where cust_contact2_telno2 is null"
            fn_upgradeSQL(WurStr)
        Else
            ' SQL Server versions of the same eight columns. Existing rows receive the '' default,
            ' so each update mainly serves as the existence check.
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add  cust_contact_addr nvarchar(255) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact_addr to tblcustomer"
            WurStr = "update tblcustomer set cust_contact_addr='' where cust_contact_addr is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add  cust_contact_email nvarchar(50) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact_email to tblcustomer"
            WurStr = "update tblcustomer set cust_contact_email='' where cust_contact_email is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add  cust_contact_email2 nvarchar(50) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact_email2 to tblcustomer"
            WurStr = "update tblcustomer set cust_contact_email2='' where cust_contact_email2 is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add  cust_contact_telno2 nvarchar(20) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact_telno2 to tblcustomer"
            WurStr = "update tblcustomer set cust_contact_telno2='' where cust_contact_telno2 is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add  cust_contact2_addr nvarchar(255) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact2_addr to tblcustomer"
            WurStr = "update tblcustomer set cust_contact2_addr='' where cust_contact2_addr is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add  cust_contact2_email nvarchar(50) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact2_email to tblcustomer"
            WurStr = "update tblcustomer set cust_contact2_email='' where cust_contact2_email is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add  cust_contact2_email2 nvarchar(50) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact2_email2 to tblcustomer"
            WurStr = "update tblcustomer set cust_contact2_email2='' where cust_contact2_email2 is null"
            fn_upgradeSQL(WurStr)
            On Error GoTo ErrHandler
            WurStr = "alter table tblcustomer add  cust_contact2_telno2 nvarchar(20) not null default ''"
            fn_upgradeSQL(WurStr)
            On Error GoTo MsgError
            msg = "Failed to add cust_contact2_telno2 to tblcustomer"
            WurStr = "update tblcustomer set cust_contact2_telno2='' where cust_contact2_telno2 is null"
            fn_upgradeSQL(WurStr)
        End If

        ' Set only after all eight checks have passed.
        fn_upgrade_v90000 = True
        Exit Function

ErrHandler:
        Resume Next
MsgError:
        ' assume an error has already occured so rollback transaction
        If gInsideTrans Then pr_rollback_transaction()

        ' The function then ends returning False, and the remaining columns in this step are not
        ' attempted.
        MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & msg & " ***", MsgBoxStyle.Critical)

    End Function

End Module
End Namespace
