' Database upgrade steps for the 11.x schema, each a private function in the dbupgrade module that
' returns True when it reaches its end. Every step branches on gSQLServer. When it is empty, one
' SQL dialect is used (add column, varchar, counter, currency). Otherwise SQL Server syntax is
' used (nvarchar, int identity, money, not null defaults). Each schema change runs under On Error
' GoTo a resume label so a change already applied is skipped, then a follow-up statement runs
' under the error label so a change that really failed is reported with errstring. The functions
' share the module's RS reader and the global transaction flag gInsideTrans.
Namespace PA
Partial Module dbupgrade

    ''' <summary>
    ''' Adds gap, pickup and dropoff columns to tblrunoccupancy. It then writes one row per pet per
    ''' day for bookings whose type is neither 'B' nor 'E', copies pickup and dropoff numbers onto
    ''' matching rows for type 'B' bookings, and creates three 'P' resources if none exist yet.
    ''' </summary>
    Private Function fn_upgrade_v110204() As Boolean
        Dim errstring As String
        ' Parallel lists filled together from one reader row, so the same index in each refers to
        ' one booking item; they are read in full so RS can be closed before the inserts begin.
        Dim cust_nos As New ArrayList
        Dim pet_nos As New ArrayList
        Dim checkin_dates As New ArrayList
        Dim checkout_dates As New ArrayList
        Dim pickups As New ArrayList
        Dim dropoffs As New ArrayList
        Dim dropoff_dates As New ArrayList
        Dim pickup_dates As New ArrayList

        ' Stays False unless the end is reached; the error handler leaves the function with this
        ' value.
        fn_upgrade_v110204 = False

        If gSQLServer = "" Then

            ' A failing alter, such as when the column already exists from an earlier run, is
            ' skipped by the resume label.
            On Error GoTo resume_v110204

            fn_upgradeSQL("alter table tblrunoccupancy add column ro_gap varchar(1) default ''")

            On Error GoTo error_v110204

            errstring = "Failed to add ro_gap to tblrunoccupancy"

            ' Runs under the error label, so if the column still does not exist this statement
            ' fails and errstring names the step that is reported; otherwise it fills nulls left
            ' in rows that existed before the column.
            fn_upgradeSQL("update tblrunoccupancy set ro_gap='' where ro_gap is null")

            On Error GoTo resume_v110204

            fn_upgradeSQL("alter table tblrunoccupancy add column ro_pickup_no integer default -1")

            On Error GoTo error_v110204

            errstring = "Failed to add ro_pickup_no to tblrunoccupancy"

            ' Same add-then-verify pattern as ro_gap, with -1 as the default number.
            fn_upgradeSQL("update tblrunoccupancy set ro_pickup_no=-1 where ro_pickup_no is null")

            On Error GoTo resume_v110204

            fn_upgradeSQL("alter table tblrunoccupancy add column ro_dropoff_no integer default -1")

            On Error GoTo error_v110204

            errstring = "Failed to add ro_dropoff_no to tblrunoccupancy"

            fn_upgradeSQL("update tblrunoccupancy set ro_dropoff_no=-1 where ro_dropoff_no is null")

        Else

            On Error GoTo resume_v110204

            fn_upgradeSQL("alter table tblrunoccupancy add ro_gap nvarchar(1) not null default ''")

            On Error GoTo error_v110204

            errstring = "Failed to add ro_gap to tblrunoccupancy"

            fn_upgradeSQL("update tblrunoccupancy set ro_gap='Y' where ro_gap is null")

            On Error GoTo resume_v110204

            fn_upgradeSQL("alter table tblrunoccupancy add ro_pickup_no int not null default -1")

            On Error GoTo error_v110204

            errstring = "Failed to add ro_pickup_no to tblrunoccupancy"

            fn_upgradeSQL("update tblrunoccupancy set ro_pickup_no=-1 where ro_pickup_no is null")

            On Error GoTo resume_v110204

            fn_upgradeSQL("alter table tblrunoccupancy add ro_dropoff_no int not null default -1")

            On Error GoTo error_v110204

            errstring = "Failed to add ro_pickup_no to tblrunoccupancy"

            fn_upgradeSQL("update tblrunoccupancy set ro_dropoff_no=-1 where ro_dropoff_no is null")

        End If


        errstring = "Select bookings to add run occupancy"

        ' Booking items are joined to their booking by bk_no=bi_bk_no. A failure here goes to the
        ' error label because that handler is still the active one.
        RS = fn_select("select bk_pickup_no, bk_dropoff_no, bi_pickup_date, bi_dropoff_date, bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkout_date from tblbooking, tblbookingitem where bk_type<>'B' and bk_type<>'E' and bk_no=bi_bk_no ")

        Do While RS.Read
            cust_nos.Add(RS("bi_bk_no"))
            pet_nos.Add(RS("bi_pet_no"))
            checkin_dates.Add(RS("bi_checkin_date"))
            checkout_dates.Add(RS("bi_checkout_date"))
            pickups.Add(RS("bk_pickup_no"))
            pickup_dates.Add(RS("bi_pickup_date"))
            dropoffs.Add(RS("bk_dropoff_no"))
            dropoff_dates.Add(RS("bi_dropoff_date"))
        Loop

        RS.Close()

        ' From here on every failure, including a single insert or the joined updates below, is
        ' skipped and the function still returns True.
        On Error GoTo resume_v110204
        Dim checkin_date, checkout_date As Date
        Dim pickup, dropoff As Integer
        ' cust_nos holds bi_bk_no, the booking number, which is written to ro_bk_no.
        For i As Integer = 0 To cust_nos.Count - 1
            checkin_date = checkin_dates(i)
            checkout_date = checkout_dates(i)

            ' One row per calendar day with both ends included: checkin 1 March and checkout 3
            ' March give rows for 1, 2 and 3 March, while a checkout before the checkin gives
            ' none.
            Do While checkin_date <= checkout_date

                ' The pickup number is kept only on the day equal to the item's pickup date; a
                ' null pickup date or any other day stores -1. With a pickup date of 1 March, the
                ' 1 March row gets bk_pickup_no and the 2 and 3 March rows get -1. Dropoff follows
                ' the same rule.
                If IsDBNull(pickup_dates(i)) OrElse checkin_date <> pickup_dates(i) Then pickup = -1 Else pickup = pickups(i)
                If IsDBNull(dropoff_dates(i)) OrElse checkin_date <> dropoff_dates(i) Then dropoff = -1 Else dropoff = dropoffs(i)


                ' ro_run_no is written as -1 and ro_isolated as 'N'; values are concatenated into
                ' the SQL text, with the date formatted by fn_SQLdate.
                fn_sql_write("insert into tblrunoccupancy (ro_run_no, ro_pet_no, ro_date, ro_bk_no, ro_isolated, ro_ignore, ro_gap, ro_pickup_no, ro_dropoff_no) values (" & -1 & "," & pet_nos(i) & ", " & fn_SQLdate(checkin_date) & " ," & cust_nos(i) & ",'N','',''," & pickup & "," & dropoff & ")")

                checkin_date = DateAdd(DateInterval.Day, 1, checkin_date)   '  date arithmetic

            Loop

        Next

        errstring = "Update tblrunoccupancy with pickup/dropoff info"

        ' For type 'B' bookings, copies the booking's pickup or dropoff number onto the existing
        ' occupancy row with the same booking and pet whose date equals the item's pickup or
        ' dropoff date. Bookings holding -1 leave the row unchanged. Both branches express the
        ' same join update in their own dialect.
        If gSQLServer = "" Then

            fn_upgradeSQL("update tblrunoccupancy inner join (select bk_pickup_no, bk_dropoff_no, bi_bk_no, bi_pet_no, bi_pickup_date, bi_dropoff_date From tblbooking, tblbookingitem Where bk_no = bi_bk_no And bk_type='B') x On x.bi_bk_no = tblrunoccupancy.ro_bk_no And x.bi_pet_no = tblrunoccupancy.ro_pet_no And x.bi_pickup_date = tblrunoccupancy.ro_date set tblrunoccupancy.ro_pickup_no = x.bk_pickup_no where x.bk_pickup_no <> -1 ")

            fn_upgradeSQL("update tblrunoccupancy inner join (select bk_pickup_no, bk_dropoff_no, bi_bk_no, bi_pet_no, bi_pickup_date, bi_dropoff_date From tblbooking, tblbookingitem Where bk_no = bi_bk_no And bk_type='B') x On x.bi_bk_no = tblrunoccupancy.ro_bk_no And x.bi_pet_no = tblrunoccupancy.ro_pet_no And x.bi_dropoff_date = tblrunoccupancy.ro_date set tblrunoccupancy.ro_dropoff_no = x.bk_dropoff_no where x.bk_dropoff_no <> -1 ")

        Else

            fn_upgradeSQL("update tblrunoccupancy set ro_pickup_no = x.bk_pickup_no from tblrunoccupancy inner join (select bk_pickup_no, bk_dropoff_no, bi_bk_no, bi_pet_no, bi_pickup_date, bi_dropoff_date From tblbooking, tblbookingitem Where bk_no = bi_bk_no And bk_type='B') x On x.bi_bk_no = tblrunoccupancy.ro_bk_no And x.bi_pet_no = tblrunoccupancy.ro_pet_no And x.bi_pickup_date = tblrunoccupancy.ro_date where x.bk_pickup_no <> -1 ")

            fn_upgradeSQL("update tblrunoccupancy set ro_dropoff_no = x.bk_dropoff_no from tblrunoccupancy inner join (select bk_pickup_no, bk_dropoff_no, bi_bk_no, bi_pet_no, bi_pickup_date, bi_dropoff_date From tblbooking, tblbookingitem Where bk_no = bi_bk_no And bk_type='B') x On x.bi_bk_no = tblrunoccupancy.ro_bk_no And x.bi_pet_no = tblrunoccupancy.ro_pet_no And x.bi_dropoff_date = tblrunoccupancy.ro_date where x.bk_dropoff_no <> -1 ")

        End If

        ' Resources of type 'P' are created only when none exist, so running this step again adds
        ' no duplicates.
        Dim cont As Boolean = False
        RS = fn_select("select res_bk_type from tblresource where res_bk_type='P'")
        If RS.Read Then cont = True
        RS.Close()

        If Not cont Then

            fn_sql_write("insert into tblresource (res_desc, res_bk_type, res_start_time, res_end_time, res_max, res_day, res_inactive) values ('Half Day AM','P','09:00','12:00',0,'','')")
            ' The identity read straight after each insert is used as that resource's number, so
            ' each insert must be followed by its own read before the next insert.
            Dim new_no As Integer = fn_GetIdentity()
            ' Diary rows whose d_resource_no is -2 are repointed to the new Half Day AM resource;
            ' -3 and -4 follow below for Half Day PM and Full Day.
            fn_sql_write("update tbldiary set d_resource_no=" & new_no & " where d_resource_no=-2")

            fn_sql_write("insert into tblresource (res_desc, res_bk_type, res_start_time, res_end_time, res_max, res_day, res_inactive) values ('Half Day PM','P','13:00','17:00',0,'','')")
            new_no = fn_GetIdentity()
            fn_sql_write("update tbldiary set d_resource_no=" & new_no & " where d_resource_no=-3")

            fn_sql_write("insert into tblresource (res_desc, res_bk_type, res_start_time, res_end_time, res_max, res_day, res_inactive) values ('Full Day','P','09:00','17:00',0,'','')")
            new_no = fn_GetIdentity()
            fn_sql_write("update tbldiary set d_resource_no=" & new_no & " where d_resource_no=-4")

        End If

        fn_upgrade_v110204 = True

        Exit Function

' Resume Next continues at the statement after the one that raised, so the failed statement has no
' effect and the step carries on.
resume_v110204:
        Resume Next

' Rolls back any open transaction, shows errstring to the user and falls through to End Function,
' returning the False set at the start.
error_v110204:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & errstring & " ***", MsgBoxStyle.Critical)

    End Function
    

    ''' <summary>
    ''' Adds run_online to tblrun with a default of 'Y'.
    ''' </summary>
    Private Function fn_upgrade_v110200() As Boolean
        Dim errstring As String

        fn_upgrade_v110200 = False

        If gSQLServer = "" Then

            On Error GoTo resume_v110200

            fn_upgradeSQL("alter table tblrun add column run_online varchar(1) Default 'Y'")

            On Error GoTo error_v110200

            errstring = "Failed to add run_online to tblrun"

            ' Fills rows whose run_online is null, and fails if the column was never added, which
            ' sends control to the error label.
            fn_upgradeSQL("update tblrun set run_online='Y' where run_online is null")

        Else

            On Error GoTo resume_v110200

            fn_upgradeSQL("alter table tblrun add run_online nvarchar(1) not null default 'Y'")

            On Error GoTo error_v110200

            errstring = "Failed to add run_online to tblrun"

            fn_upgradeSQL("update tblrun set run_online='Y' where run_online is null")

        End If


        fn_upgrade_v110200 = True

        Exit Function

resume_v110200:
        Resume Next

error_v110200:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & errstring & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Creates tblsignature and tblonlinecheckinconfirm, checking after each create that the table
    ''' can be queried.
    ''' </summary>
    Private Function fn_upgrade_v110010() As Boolean
        Dim errstring As String

        fn_upgrade_v110010 = False

        If gSQLServer = "" Then

            On Error GoTo resume_v110010

            fn_upgradeSQL("create table tblsignature (sig_no integer default 0,sig_cust_no integer default 0,sig_bk_no integer default 0,sig_checkin_date datetime,sig_socialisation varchar(1) default '',sig_photographed varchar(1) default '',sig_items varchar(255) default '',sig_files varchar(100) default '',sig_signature varchar(100) default '')")

            On Error GoTo error_v110010

            errstring = "Failed to create table tblsignature"

            ' Selecting a count proves the table exists; if the create failed and the table is
            ' absent, this select raises and the error is reported. The reader is closed at once
            ' because only success matters.
            RS = fn_select("select count(sig_no) from tblsignature")
            RS.Close()

            On Error GoTo resume_v110010

            fn_upgradeSQL("create table tblonlinecheckinconfirm (occ_key integer default 0, occ_type varchar(3) default '',occ_send varchar(1) default '') ")

            On Error GoTo error_v110010

            errstring = "Failed to create table tblonlinecheckinconfirm"

            RS = fn_select("select count(occ_key) from tblonlinecheckinconfirm")
            RS.Close()


        Else

            On Error GoTo resume_v110010

            fn_upgradeSQL("create table tblsignature (sig_no int not null default 0,sig_cust_no int not null default 0,sig_bk_no int not null default 0,sig_checkin_date datetime,sig_socialisation nvarchar(1) not null default '',sig_photographed nvarchar(1) not null default '',sig_items nvarchar(255) not null default '',sig_files nvarchar(100) not null default '',sig_signature nvarchar(100) not null default '')")

            On Error GoTo error_v110010

            errstring = "Failed to create table tblsignature"

            RS = fn_select("select count(sig_no) from tblsignature")
            RS.Close()

            On Error GoTo resume_v110010

            fn_upgradeSQL("create table tblonlinecheckinconfirm (occ_key int not null default 0, occ_type nvarchar(3) not null default '', occ_send nvarchar(1) not null default '')")

            On Error GoTo error_v110010

            errstring = "Failed to create table tblonlinecheckinconfirm"

            RS = fn_select("select count(occ_key) from tblonlinecheckinconfirm")
            RS.Close()


        End If

        fn_upgrade_v110010 = True

        Exit Function

resume_v110010:
        Resume Next

error_v110010:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & errstring & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Adds ie_be_no to tblinvextra and creates tblbatchextra with an auto-numbered be_no, declared
    ''' as counter in one dialect and identity(1,1) in the other.
    ''' </summary>
    Private Function fn_upgrade_v110000() As Boolean
        Dim errstring As String

        fn_upgrade_v110000 = False

        If gSQLServer = "" Then

            On Error GoTo resume_v110000

            fn_upgradeSQL("alter table tblinvextra add column ie_be_no integer default 0")

            On Error GoTo error_v110000

            errstring = "Failed to add ie_be_no to tblinvextra"

            ' Fails, and so reports errstring, when ie_be_no is still missing after the alter.
            fn_upgradeSQL("update tblinvextra set ie_be_no=0 where ie_be_no is null")

            On Error GoTo resume_v110000

            fn_upgradeSQL("create table tblbatchextra (be_no counter,be_date datetime,be_spec_no integer default 0,be_start_date datetime,be_end_date datetime,be_desc varchar(50) default '',be_price currency default 0,be_quantity integer default 0) ")

            On Error GoTo error_v110000

            errstring = "Failed to create table tblbatchextra"

            RS = fn_select("select count(be_no) from tblbatchextra")
            RS.Close()

        Else

            On Error GoTo resume_v110000

            fn_upgradeSQL("alter table tblinvextra add ie_be_no int not null default 0")

            On Error GoTo error_v110000

            errstring = "Failed to add ie_be_no to tblinvextra"

            fn_upgradeSQL("update tblinvextra set ie_be_no=0 where ie_be_no is null")

            On Error GoTo resume_v110000

            fn_upgradeSQL("create table tblbatchextra (be_no int identity(1,1) not null, be_date datetime,be_spec_no int not null default 0,be_start_date datetime,be_end_date datetime,be_desc nvarchar(50) not null default '',be_price money not null default 0,be_quantity int not null default 0) ")

            On Error GoTo error_v110000

            errstring = "Failed to create table tblbatchextra"

            ' Confirms tblbatchextra exists before the step reports success.
            RS = fn_select("select count(be_no) from tblbatchextra")
            RS.Close()

        End If

        fn_upgrade_v110000 = True

        Exit Function

resume_v110000:
        Resume Next

error_v110000:
        If gInsideTrans Then pr_rollback_transaction()
        MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & errstring & " ***", MsgBoxStyle.Critical)

    End Function

    ''' <summary>
    ''' Creates indexes on hist_bk_no and hist_cust_no of tblhistory; both branches run the same
    ''' statements.
    ''' </summary>
    Private Function fn_upgrade_v100006() As Boolean

        fn_upgrade_v100006 = False

        If gSQLServer = "" Then

            ' Only the resume label is active in this function, so any failure, including an index
            ' that already exists, is skipped and the function returns True.
            On Error GoTo resume_v100006

            fn_upgradeSQL("create index ix_hist_bk_no on tblhistory (hist_bk_no)")
            fn_upgradeSQL("create index ix_hist_cust_no on tblhistory (hist_cust_no)")


        Else

            On Error GoTo resume_v100006

            fn_upgradeSQL("create index ix_hist_bk_no on tblhistory (hist_bk_no)")
            fn_upgradeSQL("create index ix_hist_cust_no on tblhistory (hist_cust_no)")

        End If

        fn_upgrade_v100006 = True

        Exit Function

' Every error in this function lands here and continues with the next statement.
resume_v100006:
        Resume Next
        If gInsideTrans Then pr_rollback_transaction()
        Dim errstring As String
        MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & errstring & " ***", MsgBoxStyle.Critical)

    End Function

End Module
End Namespace
