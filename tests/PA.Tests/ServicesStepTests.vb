' The booking wizard's Services step ticks the days that have the selected service, as its CustomRowCellEdit
' gives each day's editor (editServiceOn, checked by the selected code).
Public Class ServicesStepTests

    ' a boarding booking of Rex for three nights; on the Services step KENNEL is applied to every day
    <Fact>
    Public Sub ServicesStepTicksTheDaysTheServiceIsAppliedTo()
        UiDriver.pr_fresh()
        UiDriver.pr_dog_and_vet()
        common.fn_sql_write("insert into tblservice (srv_code, srv_desc, srv_bk_type, srv_bill_type, srv_inactive) values ('KENNEL', 'Kennel', 'B', 'A', '')")
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype) select 1, srv_no, 15, '', 'A' from tblservice where srv_code='KENNEL'")
        common.fn_sql_write("insert into tblrun (run_code, run_spec_no, run_max_no, run_rs_no, run_rt_no, run_inactive) values ('K1', 1, 2, -1, -1, '')")
        common.fn_sql_write("insert into tblrunspec (rsp_run_no, rsp_spec_no) values (1, 1)")
        common.fn_sql_write("insert into tblcustomer (cust_surname, cust_create_date) values ('Smith', " & common.fn_SQLdate(Today) & ")")
        common.fn_sql_write("insert into tblpet (pet_cust_no, pet_name, pet_spec_no, pet_breed_no, pet_sex, pet_dob) values (1, 'Rex', 1, 1, 'M', " & common.fn_SQLdate(Today.AddYears(-3)) & ")")
        common.pr_set_rate_globals()
        Dim aTicks As New List(Of Object)
        Dim fnNext As Action(Of Form) = Sub(f) UiDriver.fn_ctl(f, "btnNext").PerformClick()
        Dim aMsgs = UiDriver.fn_run(Sub() common.pr_booking("Add", "Boarding", -1, 1, Today.AddDays(7), Today.AddDays(10), ""),
                                "frmXBooking", fnNext,
                                "frmXPet", Sub(f)
                                               GridCellClickTests.pr_click(f, "gcPets", "GridColumn3", 0)
                                               fnNext(f)
                                           End Sub,
                                "frmXService", Sub(f)
                                                   UiDriver.fn_ctl(f, "mnuApply").PerformClick()
                                                   Dim dgv As DataGridView = CType(UiDriver.fn_ctl(f, "gcService"), Control).Controls.OfType(Of DataGridView)().First()
                                                   For i As Integer = 0 To dgv.RowCount - 1
                                                       aTicks.Add(dgv("GridColumn1", i).FormattedValue)
                                                   Next
                                                   fnNext(f)
                                               End Sub,
                                "frmXRun", fnNext, "frmXInvoice", fnNext)
        Assert.Empty(aMsgs)
        Assert.Equal({True, True, True, True}, aTicks.ToArray())
        Assert.Equal(4, CInt(fn_scalar("select count(*) from tblserviceitem, tblservice where si_srv_no=srv_no and srv_code='KENNEL'")))
    End Sub

End Class
