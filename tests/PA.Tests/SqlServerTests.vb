' The SQL Server path (a SQLOLEDB or .udl connection), run through the program's own code.
Public Class SqlServerTests

    Private Shared ReadOnly lstMessages As New List(Of String)

    ' runs a body on an STA thread whose timer answers the program's message boxes with OK/Yes and keeps their texts
    Private Shared Sub pr_run_answering(ByVal oBody As Action)
        Dim oError As Exception = Nothing
        lstMessages.Clear()
        Dim t As New Threading.Thread(Sub()
                                          Dim oTimer As New Timer With {.Interval = 200}
                                          AddHandler oTimer.Tick, Sub()
                                                                      For Each f As Form In Application.OpenForms
                                                                          If f.Visible AndAlso f.GetType().Name.Contains("MessageBox") Then
                                                                              Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                                                              lstMessages.Add(If(fi Is Nothing, f.Text, CStr(fi.GetValue(f))))
                                                                              f.DialogResult = DialogResult.OK
                                                                              Exit For
                                                                          End If
                                                                      Next
                                                                  End Sub
                                          oTimer.Start()
                                          Try
                                              oBody()
                                          Catch ex As Exception
                                              oError = ex
                                          Finally
                                              oTimer.Dispose()
                                          End Try
                                      End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(2)) Then
            t.Abort()
            Throw New TimeoutException("a dialog stayed open")
        End If
        If oError IsNot Nothing Then Throw New Exception(oError.Message, oError)
    End Sub

    ' New on frmXDatabase's SQL Server tab (btnNewSQL_Click): pr_create_database restores system\blank.bak under the new name
    Private Shared Sub pr_new_database(ByVal sDb As String, Optional ByVal sServer As String = ".\SQLEXPRESS")
        IO.Directory.CreateDirectory(common.fn_folder("system").Replace("\", "/"))
        IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(TestDb.StarterDb), "..", "system", "blank.bak"), common.fn_folder("system").Replace("\", "/") & "/blank.bak", True)
        pr_run_answering(Sub()
                             Dim f As New frmXDatabase
                             f.txtSQLServer.Text = sServer
                             f.txtSQLDatabase.Text = sDb
                             f.txtSQLUser.Text = "sa"
                             ' the button's handler, as a click runs it (the form's Load, with its licence prompt, is not needed)
                             f.GetType().GetMethod("btnNewSQL_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f.btnNewSQL, EventArgs.Empty})
                             f.Dispose()
                         End Sub)
    End Sub

    ' Connect on the SQL Server tab, then the upgrade as at the program's first connect
    Private Shared Sub pr_connect_server(ByVal sDb As String, Optional ByVal bUpgrade As Boolean = True)
        pr_new_database(sDb)
        common.gConn.ConnectionString = ""
        common.pr_connect(Nothing, False)
        common.fn_sql_write("ALTER DATABASE SCOPED CONFIGURATION SET IDENTITY_CACHE = OFF")
        If bUpgrade Then Assert.True(fn_upgrade())
    End Sub

    ' the upgrade as at the program's first connect; on a local instance (gServer) it reloads the stored procedures first, with a message
    Private Shared Function fn_upgrade() As Boolean
        Dim bOK As Boolean
        pr_run_answering(Sub() bOK = dbupgrade.fn_dbupgrade(True))
        Return bOK
    End Function

    Private Shared Function fn_db_name() As String
        Return "pa_" & Guid.NewGuid.ToString("N").Substring(0, 8)
    End Function

    <Fact>
    Public Sub NewDatabaseIsRestoredFromBlankBak()
        Dim sDb As String = fn_db_name()
        pr_new_database(sDb)
        Assert.Contains("Database " & sDb & " successfully created.", lstMessages)
        pr_new_database(sDb)
        Assert.Contains("Error creating database: Database '" & sDb & "' already exists. Choose a different database name.", lstMessages)
        ' only on a local instance
        pr_new_database(fn_db_name(), "kennelserver")
        Assert.StartsWith("You can only create a database if you are connected to a local instance", lstMessages(0))
        Assert.Equal(1, lstMessages.Count)
    End Sub

    <Fact>
    Public Sub ConnectUpgradesTheNewDatabase()
        Dim sDb As String = fn_db_name()
        pr_connect_server(sDb, False)
        Assert.Equal("100", fn_scalar("select sys_value from tblsystem where sys_id='DB_VERSION'"))
        Assert.True(fn_upgrade())
        Assert.Equal({"Reloading stored procedures ..."}, lstMessages)
        Assert.Equal("110800", common.fn_GetSystemValue("DB_VERSION"))
        Assert.True(fn_upgrade())
    End Sub

    <Fact>
    Public Sub ConnectThroughAUdlFileAsWindowsWritesIt()
        Dim sDb As String = fn_db_name()
        pr_new_database(sDb)
        Dim sUdl As String = IO.Path.Combine(IO.Path.GetTempPath(), sDb & ".udl")
        IO.File.WriteAllText(sUdl, "[oledb]" & vbCrLf & "; Everything after this line is an OLE DB initstring" & vbCrLf & "Provider=SQLOLEDB.1;Integrated Security=SSPI;Persist Security Info=False;Initial Catalog=" & sDb & ";Data Source=.\SQLEXPRESS" & vbCrLf, Text.Encoding.Unicode)
        common.gSQLUDL = sUdl
        common.gSQLServer = sUdl
        common.gConn.ConnectionString = ""
        common.pr_connect(Nothing, False)
        ' frmXDatabase's UDL branch asks the server who it is
        Dim rs = common.fn_select("select @@servername, db_name(), system_user")
        Assert.True(rs.Read())
        Assert.Equal(".\SQLEXPRESS", CStr(rs(0)))
        Assert.Equal(sDb, CStr(rs(1)))
        rs.Close()
        Assert.True(fn_upgrade())
        Assert.Equal("110800", common.fn_GetSystemValue("DB_VERSION"))
    End Sub

    ' Connect through a .udl file whose database is not there: the error is shown and the screen stays, with nothing thrown
    <Fact>
    Public Sub ConnectThroughAUdlFileThatFailsShowsTheError()
        Dim sDb As String = fn_db_name()
        Dim sUdl As String = IO.Path.Combine(IO.Path.GetTempPath(), sDb & ".udl")
        IO.File.WriteAllText(sUdl, "[oledb]" & vbCrLf & "Provider=SQLOLEDB.1;Initial Catalog=" & sDb & ";Data Source=.\SQLEXPRESS" & vbCrLf, Text.Encoding.Unicode)
        common.gConn.Close()
        Try
            pr_run_answering(Sub()
                                 Dim f As New frmXDatabase
                                 f.cmbSQL.SelectedItem = "UDL"
                                 f.txtUDL.Text = sUdl
                                 f.GetType().GetMethod("btnConnectSQL_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f.btnConnectSQL, EventArgs.Empty})
                                 f.Dispose()
                             End Sub)
        Finally
            common.gSQLUDL = ""
            common.gSQLServer = ""
        End Try
        Assert.Equal({"Error connecting to database: Cannot open database """ & sDb & """ requested by the login. The login failed."}, lstMessages)
    End Sub

    ' UPDATE ... SET ... FROM t LEFT JOIN, isnull(a, b) and T-SQL's division of money (common.BookingTotals.vb pr_update_booking_totals)
    <Fact>
    Public Sub UpdateFromLeftJoinWithIsnull()
        pr_connect_server(fn_db_name())
        common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_disc_value, bk_disc_type) values (1, 0, 'P')")
        Dim iBkNo As Integer = common.fn_GetIdentity()
        common.fn_sql_write("insert into tblinvitem (ii_bk_no, ii_srv_no, ii_pet_no, ii_peak, ii_quantity, ii_rate, ii_vat_percentage, ii_vat2_percentage) values (" & iBkNo & ", 1, 1, 'N', 3, 10, 0, 0)")
        common.fn_sql_write("insert into tblinvitem (ii_bk_no, ii_srv_no, ii_pet_no, ii_peak, ii_quantity, ii_rate, ii_vat_percentage, ii_vat2_percentage) values (" & iBkNo & ", 2, 1, 'N', 2, 5, 0, 0)")
        common.fn_sql_write("insert into tbldiscount (disc_bk_no, disc_srv_no, disc_peak, disc_pet_no, disc_value) values (" & iBkNo & ", 1, 'N', 1, 15)")
        common.pr_update_booking_totals(iBkNo)
        Assert.Equal(25.5, CDbl(fn_scalar("select ii_net_amt from tblinvitem where ii_srv_no=1 and ii_bk_no=" & iBkNo)))
        Assert.Equal(10.0, CDbl(fn_scalar("select ii_net_amt from tblinvitem where ii_srv_no=2 and ii_bk_no=" & iBkNo)))
        Assert.Equal(35.5, CDbl(fn_scalar("select bk_gross_amt from tblbooking where bk_no=" & iBkNo)))
    End Sub

    ' convert(datetime, '...') dates (fn_SQLdate) in UPDATE ... FROM t INNER JOIN (subquery) (common.ThresholdAndAlerts.vb pr_thresholdchange)
    <Fact>
    Public Sub ConvertDatetimeInUpdateFromInnerJoin()
        pr_connect_server(fn_db_name())
        common.fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkout_date, bi_est_checkout_time) values (7, 3, " & common.fn_SQLdate(Today) & ", " & common.fn_SQLdate(Today.AddDays(2)) & ", '10:00')")
        common.fn_sql_write("insert into tblrunoccupancy (ro_bk_no, ro_pet_no, ro_run_no, ro_date, ro_ignore) values (7, 3, 1, " & common.fn_SQLdate(Today.AddDays(2)) & ", '')")
        common.fn_sql_write("update tblrunoccupancy " + _
                             " set tblrunoccupancy.ro_ignore = 'Y' " + _
                             "from tblrunoccupancy " + _
                             "inner join (select * from tblbookingitem where bi_checkin_date <> bi_checkout_date and bi_checkout_date >= " + common.fn_SQLdate(Today.Date) + ") x " + _
                             " on x.bi_bk_no=tblrunoccupancy.ro_bk_no " + _
                             " and x.bi_pet_no=tblrunoccupancy.ro_pet_no " + _
                             " and tblrunoccupancy.ro_date= x.bi_checkout_date " + _
                             " where tblrunoccupancy.ro_ignore = '' " + _
                             " and x.bi_est_checkout_time <= '11:00' ")
        Assert.Equal("Y", fn_scalar("select ro_ignore from tblrunoccupancy where ro_bk_no=7"))
        Assert.Equal(Today.AddDays(2), CDate(fn_scalar("select ro_date from tblrunoccupancy where ro_date > getdate()")))
    End Sub

    ' + joins text, cast(... as nvarchar) and convert(varchar, ...) (common.SyncRatesAndInitialise.vb, common.GridAndCustomColumns.vb pr_adjust_cancellation)
    <Fact>
    Public Sub PlusJoinsTextAfterCastAndConvert()
        pr_connect_server(fn_db_name())
        common.fn_sql_write("insert into tblservice (srv_desc, srv_bill_type) values ('Boarding', 'D')")
        Dim iSrv As Integer = common.fn_GetIdentity()
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype) values (1, " & iSrv & ", 12, 'N', 'D')")
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype) values (1, " & iSrv & ", 12, 'N', 'S')")
        common.fn_sql_write("delete from tblrate where cast(r_srv_no as nvarchar) + r_billtype not in (select cast(srv_no as nvarchar) + srv_bill_type from tblservice)")
        Assert.Equal("D", fn_scalar("select r_billtype from tblrate"))
        Assert.Equal(1, CInt(fn_scalar("select count(*) from tblrate")))
        ' a cancelled booking's service lines are reversed by extra lines named after the pet (common.GridAndCustomColumns.vb pr_adjust_cancellation)
        common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_disc_value, bk_disc_type) values (1, 0, 'P')")
        Dim iBkNo As Integer = common.fn_GetIdentity()
        common.fn_sql_write("insert into tblinvitem (ii_bk_no, ii_pet_no, ii_srv_no, ii_quantity, ii_rate, ii_net_amt, ii_vat_percentage, ii_vat2_percentage) values (" & iBkNo & ", 42, " & iSrv & ", 1, 20, 20, 0, 0)")
        common.pr_adjust_cancellation(iBkNo, "C")
        Assert.Equal("<<<Generated>>> (Pet ID:42)", fn_scalar("select ie_desc from tblinvextra where ie_bk_no=" & iBkNo))
        Assert.Equal(-20D, fn_scalar("select ie_total from tblinvextra where ie_bk_no=" & iBkNo))
    End Sub

    ' dateadd / datepart / datename with bare intervals, % and cast as money (XtraVaccine.vb, common.SyncRatesAndInitialise.vb fn_datepart_d, reports.RunSummaryAndLabels.vb)
    <Fact>
    Public Sub DateFunctionsTakeBareIntervals()
        pr_connect_server(fn_db_name())
        common.fn_sql_write("insert into tblinnoculation (inn_desc, inn_duration_months) values ('Kennel cough', 12)")
        common.fn_sql_write("insert into tblpetinnoculation (pi_pet_no, pi_inn_no, pi_innoculation_date) values (1, " & common.fn_GetIdentity() & ", " & common.fn_SQLdate(New Date(2026, 1, 31)) & ")")
        Assert.Equal(New Date(2027, 1, 31), CDate(fn_scalar("select dateadd(m, inn_duration_months, pi_innoculation_date) as expire, * from tblpetinnoculation, tblinnoculation where pi_inn_no=inn_no and pi_pet_no=1 order by 1 desc")))
        Assert.Equal(New Date(2026, 2, 3), CDate(fn_scalar("select dateadd(" & common.fn_datepart_d & ",3, pi_innoculation_date) from tblpetinnoculation")))
        ' reports.RunSummaryAndLabels.vb fn_report_sales_totals: cast(... as money), datename, datepart and % (financial year from April)
        common.fn_sql_write("insert into tblpayment (pay_bk_no, pay_cust_no, pay_date, pay_amount, pay_type, pay_total) values (1, 1, " & common.fn_SQLdate(New Date(2026, 1, 31)) & ", 12.5, 'Cash', 12.5)")
        Dim dt As DataTable = common.fn_select_da(reports.fn_report_sales_totals("pay_date", 4, True))
        Assert.Equal(12.5D, dt.Rows(0)("the_total"))
        Assert.Equal("Jan", dt.Rows(0)("the_month"))
        Assert.Equal(9, dt.Rows(0)("the_sort"))
        Assert.Equal(2025, dt.Rows(0)("the_year"))
    End Sub

    ' T-SQL DDL: int identity(1,1), nvarchar(max), defaults; top n (dbupgrade.TenToEleven.vb tblbatchextra, msword.vb, frmXRecurring.CreateBooking.vb)
    <Fact>
    Public Sub IdentityColumnsAndTop()
        pr_connect_server(fn_db_name())
        common.fn_sql_write("insert into tblbatchextra (be_desc) values ('Bath')")
        common.fn_sql_write("insert into tblbatchextra (be_desc) values ('Nails')")
        Assert.Equal(2, common.fn_GetIdentity())
        Assert.Equal("Bath", fn_scalar("select top 1 be_desc from tblbatchextra order by be_no"))
        common.fn_sql_write("create table temp24 (t_pet_no int default 0,t_inocs_status nvarchar(15) default '',t_inocs_expire datetime, t_inocs_n nvarchar(max) default '',t_inocs_ns nvarchar(max) default '',t_inocs_nse nvarchar(max) default '')")
        common.fn_sql_write("insert into temp24 (t_pet_no) values (4)")
        common.fn_sql_write("update temp24 set t_inocs_n=t_inocs_n + '(Rabies)' where t_pet_no=4")
        Assert.Equal("(Rabies)", fn_scalar("select cast(t_inocs_n as nvarchar(max)) from temp24"))
    End Sub

    ' CASE ... END as an operand of + (fn_iif), as common.BookingTotals.vb pr_PopulateXCombo lists the vets
    <Fact>
    Public Sub CaseExpressionJoinsTextWithPlus()
        pr_connect_server(fn_db_name())
        common.fn_sql_write("insert into tblvet (vet_practice_name, vet_addr1, vet_addr2, vet_addr2a, vet_addr2b, vet_addr3, vet_postcode, vet_telno_1) values ('Pawcare', '', 'Mill Lane', '', '', 'Leeds', 'LS1 1AA', '0113 000')")
        Dim cmb As New DevExpress.XtraEditors.ComboBoxEdit
        common.pr_PopulateXCombo(cmb, "tblvet")
        Assert.Equal("Pawcare, Mill Lane, Leeds, LS1 1AA (0113 000)", cmb.Properties.Items(0).ToString)
    End Sub

    ' backup database (common.AutoBackup.vb pr_auto_backup) writes a copy; restore database (common.vb pr_create_database) brings it back under a new name
    <Fact>
    Public Sub BackupAndRestoreDatabaseCopyTheFile()
        pr_connect_server(fn_db_name())
        common.fn_sql_write("insert into tblsource (src_desc) values ('Radio')")
        IO.Directory.CreateDirectory(common.fn_folder("temp").Replace("\", "/"))
        Dim sBak As String = common.fn_folder("temp") & "\pa_sql_auto_backup.bak"
        common.fn_sql_write("backup database " & common.gDBName & " to disk='" & sBak & "'")
        Dim sCopy As String = fn_db_name()
        common.fn_sql_write("restore database [" & sCopy & "] from disk='" & Replace(sBak, "'", "''") & "' with replace,move 'blank' to 'x.mdf',move 'blank_log' to 'x.ldf'")
        common.gDBName = sCopy
        common.gConn.ConnectionString = ""
        common.gConn.Close()
        common.pr_connect(Nothing, False)
        Assert.Equal("Radio", fn_scalar("select src_desc from tblsource where src_desc='Radio'"))
        Assert.Equal("110800", common.fn_GetSystemValue("DB_VERSION"))
    End Sub

End Class
