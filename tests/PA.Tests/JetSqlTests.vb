' Jet SQL on the OleDb stand-in: one test per rule group, each with statements taken from the program, through its own helpers.
Public Class JetSqlTests
    Private ReadOnly d1 As Date = #5/1/2024#, d2 As Date = #5/4/2024#

    ' A customer (no title on the second), a pet and two bookings, written as the program writes them.
    Private Sub pr_data()
        TestDb.pr_connect_fresh()
        fn_sql_write("insert into tblspecies (spec_desc, spec_max_places) values ('Dog', 10)")
        fn_sql_write("insert into tblcustomer (cust_title, cust_surname, cust_forename) values ('Mr', 'Smith', 'John')")
        fn_sql_write("insert into tblcustomer (cust_surname, cust_forename) values ('adams', 'Ann')")
        fn_sql_write("update tblcustomer set cust_title=null where cust_no=2")
        fn_sql_write("insert into tblpet (pet_cust_no, pet_name, pet_spec_no, pet_dob) values (1, 'Rex', 1, " & fn_SQLdate(#3/15/2020#) & ")")
        fn_sql_write("insert into tblbooking (bk_cust_no, bk_start_date, bk_end_date, bk_gross_amt, bk_inv_no, bk_inv_date, bk_status, bk_type) values (1, " & fn_SQLdate(d1) & ", " & fn_SQLdate(d2) & ", '10.00', 0, " & fn_SQLdate(d2) & ", '', 'B')")
        fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkout_date, bi_est_checkout_time) values (1, 1, " & fn_SQLdate(d1) & ", " & fn_SQLdate(d2) & ", '10:00')")
        fn_sql_write("insert into tblbooking (bk_cust_no, bk_start_date, bk_end_date, bk_gross_amt, bk_inv_no, bk_inv_date, bk_status, bk_type) values (1, " & fn_SQLdate(d2) & ", " & fn_SQLdate(d2) & ", '5', 7, " & fn_SQLdate(#6/20/2024#) & ", '', 'B')")
        For Each d As Date In {d1, d1.AddDays(1), d1.AddDays(2), d2}
            fn_sql_write("insert into tblrunoccupancy (ro_run_no, ro_pet_no, ro_date, ro_bk_no, ro_isolated, ro_ignore) values (-1, 1, " & fn_SQLdate(d) & ", 1, '', '')")
        Next
    End Sub

    <Fact>
    Public Sub DateLiteralsCompareWithStoredDates()
        pr_data()
        Assert.Equal(1, CInt(fn_scalar("select distinct bk_no from tblbooking,tblcustomer,tblbookingitem where bk_cust_no=cust_no and bk_no=bi_bk_no and bi_checkout_date= " & fn_SQLdate(d2))))
        Assert.Equal(2, CInt(fn_scalar("select count(*) from tblrunoccupancy where ro_date between " & fn_SQLdate(d1) & " and " & fn_SQLdate(d1.AddDays(1)))))
        Assert.Equal(d1, fn_scalar("select bk_start_date from tblbooking where bk_no=1"))
    End Sub

    <Fact>
    Public Sub AmpersandAndPlusConcatenateByJetsRules()
        pr_data()
        Assert.Equal("Payment ()", fn_scalar("select 'Payment (' & cust_title & ')' from tblcustomer where cust_no=2"))
        Assert.Equal("Smith (Mr)", fn_scalar("select cust_surname + ' (' + cust_title + ')' as cust_surname from tblcustomer where cust_no=1"))
        Assert.Equal(DBNull.Value, fn_scalar("select cust_surname + ' (' + cust_title + ')' as cust_surname from tblcustomer where cust_no=2"))
        Assert.Equal(11D, fn_scalar("select bk_gross_amt + 1 from tblbooking where bk_no=1"))
    End Sub

    <Fact>
    Public Sub TopAndIdentity()
        pr_data()
        Assert.Equal(2, fn_GetIdentity())
        Dim rs = common.fn_select("select top 1 ro_date from tblrunoccupancy where ro_pet_no=1 and ro_bk_no=1 order by 1 desc")
        Dim lDates As New List(Of Object)
        While rs.Read : lDates.Add(rs(0)) : End While
        rs.Close()
        Assert.Equal(New Object() {d2}, lDates.ToArray)
    End Sub

    <Fact>
    Public Sub VbaFunctionsAndQuotedIntervals()
        pr_data()
        Assert.Equal(0, CInt(fn_scalar("select iif(isnull(cust_title), 0, 1) from tblcustomer where cust_no=2")))
        Assert.Equal(1, CInt(fn_scalar("select count(*) from tblcustomer where ucase(left(cust_surname,1)) = 'S'")))
        Assert.Equal("2y ", fn_scalar("select int(DateDiff('d', " & fn_SQLdate(#1/1/2020#) & ", " & fn_SQLdate(#1/1/2022#) & ") / 365) & 'y ' from tblsystem where sys_id='DB_VERSION'"))
        Assert.Equal(3, CInt(fn_scalar("select count(*) from tblrunoccupancy oldo, tblrunoccupancy newo where oldo.ro_pet_no=newo.ro_pet_no and newo.ro_date= dateadd('d',1,oldo.ro_date)")))
        Assert.Equal("#2024-5-1 09:00#", fn_scalar("select '#' & datepart('yyyy', bk_start_date) & '-' & datepart('m', bk_start_date) & '-' & datepart('d', bk_start_date) & ' ' & '09:00' & '#' as StartTime from tblbooking where bk_no=1"))
        Assert.Equal(4, CInt(fn_scalar("select weekday(bk_start_date) from tblbooking where bk_no=1")))
    End Sub

    <Fact>
    Public Sub FormatModIntegerAndFloatingDivision()
        pr_data()
        fn_sql_write("insert into tblpayment (pay_bk_no, pay_cust_no, pay_date, pay_amount, pay_type, pay_ref) values (1, 1, " & fn_SQLdate(#3/10/2024#) & ", '10', 'Cash', 'r1')")
        Dim s As String = "pay_date"
        Dim dt As DataTable = fn_select_da("select format(" & s & ", 'mmm') as the_month, (datepart('m', " & s & ") + 12 -4) mod 12 as the_sort, datepart('yyyy', " & s & ") - (((datepart('m', " & s & ") + 12) mod (12+ 4)) \ 12) as the_year from tblpayment")
        Assert.Equal(Globalization.CultureInfo.CurrentCulture.DateTimeFormat.GetAbbreviatedMonthName(3), dt.Rows(0)("the_month"))
        Assert.Equal(11, CInt(dt.Rows(0)("the_sort")))
        Assert.Equal(2023, CInt(dt.Rows(0)("the_year")))
        Assert.Equal(7.5R, CDbl(fn_scalar("select SUM(bk_gross_amt) / COUNT(bk_no) from tblbooking")))
    End Sub

    <Fact>
    Public Sub UpdateJoinSet()
        pr_data()
        fn_sql_write("insert into tblinvitem (ii_bk_no, ii_pet_no, ii_srv_no, ii_peak, ii_quantity, ii_rate) values (1, 1, 1, '', 2, '10')")
        fn_sql_write("insert into tblinvitem (ii_bk_no, ii_pet_no, ii_srv_no, ii_peak, ii_quantity, ii_rate) values (1, 1, 2, '', 3, '10')")
        fn_sql_write("insert into tbldiscount (disc_bk_no, disc_srv_no, disc_peak, disc_pet_no, disc_value) values (1, 1, '', 1, 25)")
        fn_sql_write("update tblinvitem left join tbldiscount on tblinvitem.ii_srv_no = tbldiscount.disc_srv_no and tblinvitem.ii_pet_no = tbldiscount.disc_pet_no and tblinvitem.ii_peak = tbldiscount.disc_peak and tblinvitem.ii_bk_no = tbldiscount.disc_bk_no set ii_net_amt = ii_quantity * ii_rate - (ii_quantity * ii_rate * " & fn_isnull("disc_value", "0") & " / 100), ii_disc = " & fn_isnull("disc_value", "0") & " where ii_bk_no=1")
        Assert.Equal(15D, fn_scalar("select ii_net_amt from tblinvitem where ii_srv_no=1"))
        Assert.Equal(30D, fn_scalar("select ii_net_amt from tblinvitem where ii_srv_no=2"))
    End Sub

    <Fact>
    Public Sub SelectIntoAndReaderTypes()
        pr_data()
        fn_sql_write("select max(bk_inv_date) as max_date, bk_cust_no into temp_activity from tblbooking group by bk_cust_no")
        Assert.Equal(#6/20/2024#, fn_scalar("select max_date from temp_activity"))
        Dim rs = common.fn_select("select sys_value from tblsystem where sys_id='DB_VERSION'")
        rs.Read()
        Assert.Equal("110800", rs("SYS_VALUE"))
        rs.Close()
        Assert.Equal(1, CInt(fn_scalar("select count(*) from tblcustomer where cust_surname = 'SMITH'")))
        Assert.Equal("adams", fn_scalar("select cust_surname from tblcustomer order by cust_surname"))
        Dim dt As DataTable = fn_select_da("select 0 as run_no, '' as run_code, bk_gross_amt from tblsystem, tblbooking where 0=1")
        Assert.Equal({GetType(Integer), GetType(String), GetType(Decimal)}, {dt.Columns(0).DataType, dt.Columns(1).DataType, dt.Columns(2).DataType})
    End Sub

    <Fact>
    Public Sub NestedReadersAndTransactions()
        pr_data()
        Dim r1 = common.fn_select("select bk_no from tblbooking order by bk_no")
        Dim n As Integer = 0
        While r1.Read
            fn_sql_write("update tblbooking set bk_notes='seen' where bk_no=" & r1("bk_no"))
            Dim r2 = common.fn_select_nested("select bk_notes from tblbooking where bk_no=" & r1("bk_no"))
            r2.Read()
            If CStr(r2(0)) = "seen" Then n += 1
            r2.Close()
        End While
        r1.Close()
        Assert.Equal(2, n)
        pr_begin_transaction()
        fn_sql_write("insert into tblcolour (col_desc) values ('Black')")
        Assert.Equal(1, CInt(fn_scalar("select count(*) from tblcolour")))
        pr_rollback_transaction()
        Assert.Equal(0, CInt(fn_scalar("select count(*) from tblcolour")))
    End Sub
End Class
