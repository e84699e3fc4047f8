' Check-in and check-out, run through the forms the Check In
' and Check Out screens open: the arrival time recorded, and check-out offering the next invoice
' number after those already given.
Public Class CheckInAndCheckOutTests

    'the form with the keys its ShowDialog(booking, customer, pet) would set, shown
    Private Shared Sub pr_show(ByVal f As Form, ByVal iBkNo As Integer, ByVal iCust As Integer)
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        f.GetType().GetField("iBkNo", flags).SetValue(f, iBkNo)
        f.GetType().GetField("iCustNo", flags).SetValue(f, iCust)
        f.GetType().GetField("iPetno", flags).SetValue(f, CInt(fn_scalar("select max(pet_no) from tblpet")))
        f.Show()
    End Sub

    <Fact>
    Public Sub Check_in_records_the_arrival_time_on_the_booked_pet()
        pr_run_sta(Sub()
                                    Dim iCust As Integer = BookingTests.fn_customer_with_dog()
                                    Dim iBkNo As Integer = BookingTests.fn_booking(iCust)
                                    Dim f As New frmXCheckIn
                                    pr_show(f, iBkNo, iCust)
                                    CType(BookingTests.fn_member(f, "btnCheckIn"), Button).PerformClick()
                                    Dim sTime As String = fn_scalar("select bi_checkin_time from tblbookingitem where bi_bk_no=" & iBkNo)
                                    Assert.NotEqual("", sTime)
                                    Assert.Equal(Today, CDate(fn_scalar("select bi_checkin_date from tblbookingitem where bi_bk_no=" & iBkNo)))
                                    f.Dispose()
                                End Sub)
    End Sub

    'the weight box cleared before Check In: the arrival is still recorded, the weight stored as 0
    <Fact>
    Public Sub Check_in_with_the_weight_box_cleared_records_the_arrival()
        pr_run_sta(Sub()
                                    Dim iCust As Integer = BookingTests.fn_customer_with_dog()
                                    Dim iBkNo As Integer = BookingTests.fn_booking(iCust)
                                    Dim f As New frmXCheckIn
                                    pr_show(f, iBkNo, iCust)
                                    CType(BookingTests.fn_member(f, "txtWeight"), Control).Text = ""
                                    CType(BookingTests.fn_member(f, "btnCheckIn"), Button).PerformClick()
                                    Assert.NotEqual("", fn_scalar("select bi_checkin_time from tblbookingitem where bi_bk_no=" & iBkNo))
                                    Assert.Equal(0D, CDec(fn_scalar("select max(pet_weight) from tblpet")))
                                    f.Dispose()
                                End Sub)
    End Sub

    'two dogs due in today; Cancel on "check them all in now?" leaves no transaction open
    <Fact>
    Public Sub Check_in_cancelled_at_the_other_pets_prompt_leaves_no_transaction_open()
        pr_run_sta(Sub()
                                    Dim iCust As Integer = BookingTests.fn_customer_with_dog()
                                    Dim iBkNo As Integer = BookingTests.fn_booking(iCust)
                                    common.fn_sql_write("insert into tblpet (pet_cust_no, pet_name, pet_spec_no, pet_breed_no, pet_sex, pet_dob, pet_inventory, pet_microchip, pet_warning, pet_medic_notes, pet_vet_no, pet_pins_no, pet_weight) select pet_cust_no, 'Max', pet_spec_no, pet_breed_no, 'M', pet_dob, '', '', '', '', 0, 0, 0 from tblpet where pet_cust_no=" & iCust)
                                    common.fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_est_checkin_time, bi_checkin_time, bi_checkout_date, bi_est_checkout_time, bi_checkout_time) values (" & iBkNo & ", " & fn_scalar("select max(pet_no) from tblpet") & ", " & common.fn_SQLdate(Today) & ", '08:00', '', " & common.fn_SQLdate(Today.AddDays(3)) & ", '18:00', '')")
                                    Dim f As New frmXCheckIn
                                    pr_show(f, iBkNo, iCust)
                                    Dim lMessages As New List(Of String)
                                    Dim oTimer As Timer = BookingTests.fn_answering("Cancel", lMessages)
                                    CType(BookingTests.fn_member(f, "btnCheckIn"), Button).PerformClick()
                                    oTimer.Stop()
                                    Dim bOpen As Boolean = common.gInsideTrans
                                    If bOpen Then common.pr_rollback_transaction()
                                    Assert.Contains(lMessages, Function(m) m.Contains("check them all in now"))
                                    Assert.False(bOpen)
                                    f.Dispose()
                                End Sub)
    End Sub

    <Fact>
    Public Sub Check_out_offers_the_invoice_number_after_the_highest_given()
        pr_run_sta(Sub()
                                    Dim iCust As Integer = BookingTests.fn_customer_with_dog()
                                    Dim iBkNo As Integer = BookingTests.fn_booking(iCust)
                                    Dim iOther As Integer = BookingTests.fn_booking(iCust)
                                    Dim iMax As Integer = CInt(fn_scalar("select max(bk_inv_no) from tblbooking"))
                                    common.fn_sql_write("update tblbooking set bk_inv_no=" & (iMax + 40) & " where bk_no=" & iOther)
                                    Dim f As New frmXCheckOut
                                    pr_show(f, iBkNo, iCust)
                                    Dim oInvNo As Control = BookingTests.fn_member(f, "txtInvNo")
                                    If oInvNo.Text = "" Or oInvNo.Text = "0" Then
                                        f.GetType().GetMethod("btnNextInvNo_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, Nothing)
                                    End If
                                    Assert.Equal(CStr(iMax + 41), oInvNo.Text)
                                    f.Dispose()
                                End Sub)
    End Sub

    ' a search of the check-in list's "Out Day" column keeps only the rows leaving on that weekday
    <Fact>
    Public Sub Out_day_search_keeps_the_rows_leaving_that_weekday()
        Dim arData As New ArrayList, arResult As New ArrayList
        For Each dOut As Date In {Today, Today.AddDays(1)}
            Dim r As New search.SearchRecord
            r.bi_checkout_date = dOut
            arData.Add(r)
        Next
        search.pr_search_cols(arData, arResult, "Out Day", "bi_checkout_date", Format(Today, "ddd"), "Search starts")
        Assert.Single(arResult)
    End Sub

End Class
