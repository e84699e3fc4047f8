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
