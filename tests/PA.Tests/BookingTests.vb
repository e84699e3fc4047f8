' Bookings, run through the wizard's forms as the program shows them: the pet
' step lists the customer's pets and books one in with the booking's dates; the run step lists the
' booked pets and allocates a run over the stay.
Public Class BookingTests

    'runs a test body on a single-threaded apartment, as WinForms needs, and passes its failure on
    'a member of a form by its name (controls, grid views and bar items alike)
    Friend Shared Function fn_member(ByVal f As Form, ByVal sName As String) As Object
        Dim p As Reflection.PropertyInfo = f.GetType().GetProperty(sName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        If p IsNot Nothing Then Return p.GetValue(f, Nothing)
        Return f.GetType().GetField(sName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.IgnoreCase).GetValue(f)
    End Function

    'a fresh database with a dog of one customer and a run for dogs, as System Setup and the
    'customer screen write them; the connect's grid style as the Connect screen sets it
    Friend Shared Function fn_customer_with_dog() As Integer
        TestDb.pr_connect_fresh()
        ' the system values the program's start reads
        common.gTimeThreshold = common.fn_GetSystemValue("TIME_THRESHOLD")
        If common.gScheme Is Nothing Then
            common.gScheme = New DevExpress.XtraGrid.Design.XAppearances(common.fn_folder("system") & "\DevExpress.XtraGrid.Appearances.xml")
            common.gGridStyle = "Pastel#1"
        End If
        common.fn_sql_write("insert into tblspecies (spec_desc) values ('Dog')")
        Dim iSpec As Integer = fn_scalar("select max(spec_no) from tblspecies")
        common.fn_sql_write("insert into tblbreed (breed_desc, breed_spec_no) values ('Labrador', " & iSpec & ")")
        Dim iBreed As Integer = fn_scalar("select max(breed_no) from tblbreed")
        common.fn_sql_write("insert into tblrun (run_code, run_spec_no, run_max_no, run_rs_no, run_rt_no, run_inactive) values ('K1', " & iSpec & ", 2, -1, -1, '')")
        common.fn_sql_write("insert into tblrunspec (rsp_run_no, rsp_spec_no) values (" & fn_scalar("select max(run_no) from tblrun") & ", " & iSpec & ")")
        common.fn_sql_write("insert into tblcustomer (cust_title, cust_forename, cust_surname, cust_create_date) values ('Mrs', 'Ann', 'Rowntree', " & common.fn_SQLdate(Today) & ")")
        Dim iCust As Integer = fn_scalar("select max(cust_no) from tblcustomer")
        common.fn_sql_write("insert into tblpet (pet_cust_no, pet_name, pet_spec_no, pet_breed_no, pet_sex, pet_dob, pet_inventory, pet_microchip, pet_warning, pet_medic_notes, pet_vet_no, pet_pins_no, pet_weight) values (" & iCust & ", 'Bess', " & iSpec & ", " & iBreed & ", 'F', " & common.fn_SQLdate(Today.AddYears(-3)) & ", '', '', '', '', 0, 0, 0)")
        Return iCust
    End Function

    'answers every message box the program shows with the named button, keeping their texts
    Friend Shared Function fn_answering(ByVal sButton As String, ByVal lMessages As List(Of String)) As Timer
        Dim oTimer As New Timer With {.Interval = 200}
        AddHandler oTimer.Tick, Sub()
                                    For Each fm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If Not fm.GetType().Name.Contains("MessageBox") Then Continue For
                                        ' Mono's message box keeps its text in a field rather than a label
                                        Dim fi As Reflection.FieldInfo = fm.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                        If fi IsNot Nothing Then lMessages.Add(CStr(fi.GetValue(fm)))
                                        For Each c As Control In fm.Controls
                                            If TypeOf c Is Button AndAlso Replace(c.Text, "&", "") = sButton Then
                                                CType(c, Button).PerformClick()
                                                Exit For
                                            End If
                                        Next
                                    Next
                                End Sub
        oTimer.Start()
        Return oTimer
    End Function

    'a boarding booking of the customer's dog from today for three nights in run K1, as the wizard saves it
    Friend Shared Function fn_booking(ByVal iCust As Integer) As Integer
        common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_start_date, bk_start_time, bk_end_date, bk_end_time, bk_status, bk_type, bk_create_date, bk_inv_date) values (" & iCust & ", " & common.fn_SQLdate(Today) & ", '08:00', " & common.fn_SQLdate(Today.AddDays(3)) & ", '18:00', '', 'B', " & common.fn_SQLdate(Today) & ", " & common.fn_SQLdate(Today.AddDays(3)) & ")")
        Dim iBkNo As Integer = fn_scalar("select max(bk_no) from tblbooking")
        Dim iPet As Integer = fn_scalar("select max(pet_no) from tblpet")
        common.fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_est_checkin_time, bi_checkin_time, bi_checkout_date, bi_est_checkout_time, bi_checkout_time) values (" & iBkNo & ", " & iPet & ", " & common.fn_SQLdate(Today) & ", '08:00', '', " & common.fn_SQLdate(Today.AddDays(3)) & ", '18:00', '')")
        common.fn_sql_write("insert into tblrunoccupancy (ro_bk_no, ro_pet_no, ro_date, ro_run_no) values (" & iBkNo & ", " & iPet & ", " & common.fn_SQLdate(Today) & ", " & fn_scalar("select max(run_no) from tblrun") & ")")
        Return iBkNo
    End Function

    'gBk as the wizard's first page leaves it: a boarding stay from today for three nights
    Private Shared Sub pr_stay(ByVal iCust As Integer)
        common.gBk = New common.tBooking
        common.gBk.iBkNo = -1
        common.gBk.iCustNo = iCust
        common.gBk.sBookingType = "Boarding"
        common.gBk.dStartDate = Today
        common.gBk.dEndDate = Today.AddDays(3)
        common.gBk.dStartTime = CDate("08:00")
        common.gBk.dEndTime = CDate("18:00")
        ReDim common.gBk.aPets(0)
    End Sub

    <Fact>
    Public Sub Pet_step_lists_the_customers_pets_and_books_one_in_for_the_stay()
        pr_run_sta(Sub()
                       Dim iCust As Integer = fn_customer_with_dog()
                       pr_stay(iCust)
                       Dim f As New frmXPet
                       f.Show()
                       Dim oView As Object = fn_member(f, "viewPets")
                       Assert.Equal(1, CInt(oView.RowCount))
                       Assert.Equal("Bess", CStr(oView.GetRowCellValue(0, "pet_name")))
                       oView.FocusedRowHandle = 0
                       oView.SetRowCellValue(0, "book_in", "Y")
                       oView.SetRowCellValue(0, "bi_checkin_date", Today)
                       oView.SetRowCellValue(0, "bi_checkout_date", Today.AddDays(3))
                       CType(fn_member(f, "btnNext"), Button).PerformClick()
                       Assert.Equal(DialogResult.Yes, f.DialogResult)
                       Assert.Equal("Bess", common.gBk.aPets(0).sPetName)
                       Assert.Equal(4, common.gBk.aPets(0).idays)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub Run_step_lists_the_booked_pet_and_allocates_its_run_for_every_day()
        pr_run_sta(Sub()
                       Dim iCust As Integer = fn_customer_with_dog()
                       pr_stay(iCust)
                       ReDim common.gBk.aPets(1)
                       common.gBk.aPets(0).iPetno = fn_scalar("select max(pet_no) from tblpet")
                       common.gBk.aPets(0).sPetName = "Bess"
                       common.gBk.aPets(0).sBreedDesc = "Labrador"
                       common.gBk.aPets(0).iSpecNo = fn_scalar("select max(spec_no) from tblspecies")
                       common.gBk.aPets(0).dStartDate = Today
                       common.gBk.aPets(0).dEndDate = Today.AddDays(3)
                       common.gBk.aPets(0).idays = 4
                       common.fn_load_runs()
                       common.pr_initialise_run_dates("")

                       Dim f As New frmXRun
                       f.Show()
                       Assert.Equal("Bess", CStr(fn_member(f, "lstPet").Items(0)))
                       Assert.Equal("Labrador", CStr(fn_member(f, "lstBreed").Items(0)))
                       Dim oView As Object = fn_member(f, "viewRun")
                       ' the runs for dogs, one row each, K1 among them
                       Dim iRow As Integer = -1
                       For r As Integer = 0 To oView.RowCount - 1
                           If CStr(oView.GetRowCellValue(r, "run_code")) = "K1" Then iRow = r
                       Next
                       Assert.True(iRow >= 0)

                       ' Set All, then Next: every day of the stay has the run and the booking is allocated
                       oView.FocusedRowHandle = iRow
                       f.GetType().GetMethod("mnuSetAll_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {Nothing, EventArgs.Empty})
                       CType(fn_member(f, "btnNext"), Button).PerformClick()
                       Assert.Equal(DialogResult.Yes, f.DialogResult)
                       Assert.Equal("Y", common.gBk.sAlloc)
                       Dim iRun As Integer = fn_scalar("select run_no from tblrun where run_code='K1'")
                       For i As Integer = 0 To 3
                           Assert.Equal(iRun, common.gBk.aPets(0).aRuns(i).iRun)
                       Next
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub Run_step_without_runs_for_the_animal_leaves_the_booking_unallocated()
        pr_run_sta(Sub()
                       Dim iCust As Integer = fn_customer_with_dog()
                       common.fn_sql_write("delete from tblrunspec where rsp_run_no>0")
                       pr_stay(iCust)
                       ReDim common.gBk.aPets(1)
                       common.gBk.aPets(0).sPetName = "Bess"
                       common.gBk.aPets(0).iSpecNo = fn_scalar("select max(spec_no) from tblspecies")
                       common.gBk.aPets(0).dStartDate = Today
                       common.gBk.aPets(0).idays = 4
                       common.fn_load_runs()
                       common.pr_initialise_run_dates("")
                       ' the "no runs set up" message is answered by the timer below
                       Dim oTimer As New Timer With {.Interval = 300}
                       AddHandler oTimer.Tick, Sub()
                                                   For Each fm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                       If fm.GetType().Name.Contains("MessageBox") Then fm.DialogResult = DialogResult.OK
                                                   Next
                                               End Sub
                       oTimer.Start()
                       Dim f As New frmXRun
                       f.Show()
                       oTimer.Stop()
                       Assert.Equal(0, CInt(fn_member(f, "viewRun").RowCount))
                       CType(fn_member(f, "btnNext"), Button).PerformClick()
                       Assert.Equal("N", common.gBk.sAlloc)
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub Cancelling_a_booking_sets_its_status_and_frees_its_run()
        pr_run_sta(Sub()
                       Dim iBkNo As Integer = fn_booking(fn_customer_with_dog())
                       Dim lMessages As New List(Of String)
                       Dim oTimer As Timer = fn_answering("Yes", lMessages)
                       Dim oResult As DialogResult = common.fn_set_status(iBkNo, "", "C", "Boarding")
                       oTimer.Stop()
                       Assert.Equal(DialogResult.OK, oResult)
                       Assert.Equal("C", CStr(fn_scalar("select bk_status from tblbooking where bk_no=" & iBkNo)))
                       Assert.Equal(-1, CInt(fn_scalar("select ro_run_no from tblrunoccupancy where ro_bk_no=" & iBkNo)))
                       Assert.Equal(1, CInt(fn_scalar("select count(*) from tblaudit where aud_key=" & iBkNo & " and aud_action='C'")))
                       ' the same status again changes nothing
                       Assert.Equal(DialogResult.Abort, common.fn_set_status(iBkNo, "C", "C", "Boarding"))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Deleting_a_booking_removes_its_rows_unless_it_has_payments()
        pr_run_sta(Sub()
                       Dim iBkNo As Integer = fn_booking(fn_customer_with_dog())
                       common.fn_sql_write("insert into tblpayment (pay_bk_no, pay_cust_no, pay_date, pay_amount, pay_type, pay_ref, pay_surcharge, pay_total) values (" & iBkNo & ", 0, " & common.fn_SQLdate(Today) & ", 5, 'Cash', '', 0, 5)")
                       Dim lMessages As New List(Of String)
                       Dim oTimer As Timer = fn_answering("OK", lMessages)
                       Assert.False(common.fn_check_and_delete_booking(iBkNo, "Boarding"))
                       Assert.Equal(1, CInt(fn_scalar("select count(*) from tblbooking where bk_no=" & iBkNo)))

                       common.fn_sql_write("delete from tblpayment where pay_bk_no=" & iBkNo)
                       Assert.True(common.fn_check_and_delete_booking(iBkNo, "Boarding"))
                       oTimer.Stop()
                       Assert.Contains(lMessages, Function(m) m.Contains("delete all of its payments"))
                       Assert.Equal(0, CInt(fn_scalar("select count(*) from tblbooking where bk_no=" & iBkNo)))
                       Assert.Equal(0, CInt(fn_scalar("select count(*) from tblbookingitem where bi_bk_no=" & iBkNo)))
                       Assert.Equal(0, CInt(fn_scalar("select count(*) from tblrunoccupancy where ro_bk_no=" & iBkNo)))
                       Assert.Equal(1, CInt(fn_scalar("select count(*) from tblaudit where aud_key=" & iBkNo & " and aud_action='D'")))
                   End Sub)
    End Sub

    'a booking repeated every 2 days up to an end date 6 days on falls on every other day: 4 dates, not 7
    <Fact>
    Public Sub Recurring_every_two_days_up_to_an_end_date_lists_every_other_day()
        pr_run_sta(Sub()
                       Dim f As New frmXRecurring
                       fn_member(f, "rgWhen").EditValue = "by"
                       fn_member(f, "txtDailyDays").Value = 2
                       fn_member(f, "dtpNewStartDate").DateTime = #3/2/2026#
                       fn_member(f, "dtpEnd").DateTime = #3/8/2026#
                       Assert.Equal(4, CInt(fn_member(f, "txtOccurrences").Value))
                       f.Dispose()
                   End Sub)
    End Sub

    'a weekday or weekend-day pattern counted up to an end date counts each month's match once: the
    'first weekday of May and June 2026 (Friday the 1st, Monday the 1st) gives 2 dates, and the
    'second weekend day of August 2026 (Sunday the 2nd) gives 1
    <Fact>
    Public Sub Recurring_weekday_patterns_up_to_an_end_date_count_each_match_once()
        pr_run_sta(Sub()
                       Dim f As New frmXRecurring
                       fn_member(f, "rgWhen").EditValue = "by"
                       fn_member(f, "dtpNewStartDate").DateTime = #5/1/2026#
                       fn_member(f, "dtpEnd").DateTime = #6/30/2026#
                       fn_member(f, "tab").SelectedTabPageIndex = 2
                       fn_member(f, "cmbMonthlyFreq").SelectedItem = "first"
                       fn_member(f, "cmbMonthlyDay").SelectedItem = "weekday"
                       Assert.Equal(2, CInt(fn_member(f, "txtOccurrences").Value))

                       fn_member(f, "dtpNewStartDate").DateTime = #8/1/2026#
                       fn_member(f, "dtpEnd").DateTime = #8/31/2026#
                       fn_member(f, "tab").SelectedTabPageIndex = 3
                       fn_member(f, "cmbYearlyFreq").SelectedItem = "second"
                       fn_member(f, "cmbYearlyDay").SelectedItem = "weekend day"
                       fn_member(f, "cmbYearlyMonth2").SelectedItem = "August"
                       Assert.Equal(1, CInt(fn_member(f, "txtOccurrences").Value))
                       f.Dispose()
                   End Sub)
    End Sub

    'a recurring copy that fails part way is rolled back and shown, and the dialog stays open: with
    'only the starter database's PICKUP and DROPOFF services no rate type is billed, so the copy's
    'invoice-item query fails
    <Fact>
    Public Sub Recurring_create_that_fails_rolls_back_and_keeps_the_dialog_open()
        pr_run_sta(Sub()
                       Dim iBkNo As Integer = fn_booking(fn_customer_with_dog())
                       common.pr_set_rate_globals()
                       Dim f As New frmXRecurring
                       f.GetType().GetField("iBkNo", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, iBkNo)
                       f.Show()
                       fn_member(f, "rgWhen").EditValue = "after"
                       fn_member(f, "txtDailyDays").Value = 7
                       fn_member(f, "txtOccurrences").Value = 2
                       fn_member(f, "dtpNewStartDate").DateTime = Today.AddDays(14)
                       Dim lMessages As New List(Of String)
                       Dim oYes As Timer = fn_answering("Yes", lMessages)
                       Dim oOK As Timer = fn_answering("OK", lMessages)
                       CType(fn_member(f, "btnCreate"), Button).PerformClick()
                       oYes.Stop()
                       oOK.Stop()
                       Assert.False(common.gInsideTrans)
                       Assert.Contains(lMessages, Function(m) m.Contains("An error occurred creating the recurring bookings"))
                       Assert.Equal(1, CInt(fn_scalar("select count(*) from tblbooking")))
                       Assert.NotEqual(DialogResult.OK, f.DialogResult)
                       f.Dispose()
                   End Sub)
    End Sub

End Class
