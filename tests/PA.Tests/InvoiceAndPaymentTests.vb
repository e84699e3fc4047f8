' Invoices and payments, run through frmXInvoice as the Check Out screen and
' the filing cabinet open it: a booking's invoice with a discount and an extra, an adhoc invoice,
' payments with surcharges, paid in full, and the next invoice number.
Public Class InvoiceAndPaymentTests

    'a customer's dog booked for three nights of boarding at 20.00 a night, as the wizard saves it
    Private Shared Function fn_booked() As Integer
        Dim iCust As Integer = BookingTests.fn_customer_with_dog()
        common.fn_sql_write("insert into tblservice (srv_code, srv_desc, srv_bk_type, srv_bill_type, srv_inactive) values ('BOARD', 'Boarding', 'B', 'A', '')")
        common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_start_date, bk_start_time, bk_end_date, bk_end_time, bk_status, bk_type, bk_create_date, bk_inv_date) values (" & iCust & ", " & common.fn_SQLdate(Today) & ", '08:00', " & common.fn_SQLdate(Today.AddDays(3)) & ", '18:00', '', 'B', " & common.fn_SQLdate(Today) & ", " & common.fn_SQLdate(Today) & ")")
        Dim iBkNo As Integer = fn_scalar("select max(bk_no) from tblbooking")
        common.fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkin_time, bi_checkout_date, bi_checkout_time) values (" & iBkNo & ", " & fn_scalar("select max(pet_no) from tblpet") & ", " & common.fn_SQLdate(Today) & ", '', " & common.fn_SQLdate(Today.AddDays(3)) & ", '')")
        common.fn_sql_write("insert into tblinvitem (ii_bk_no, ii_pet_no, ii_srv_no, ii_quantity, ii_rate, ii_net_amt, ii_peak) values (" & iBkNo & ", " & fn_scalar("select max(pet_no) from tblpet") & ", " & fn_scalar("select max(srv_no) from tblservice") & ", 3, 20, 60, '')")
        common.pr_update_booking_totals(iBkNo)
        Return iBkNo
    End Function

    'answers the message boxes the body raises with Yes or OK and keeps their texts; aSteps are
    'pairs of a dialog's name and what to do on it, each done once, in turn
    Private Shared Function fn_answering(ByVal oBody As Action, ParamArray aSteps() As Object) As List(Of String)
        Dim lTexts As New List(Of String)
        Dim iStep As Integer = 0
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Visible AndAlso f.GetType().Name.Contains("MessageBox") Then
                                       Dim fi As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                       If fi IsNot Nothing Then lTexts.Add(CStr(fi.GetValue(f)))
                                       f.DialogResult = If(lTexts.Count > 0 AndAlso lTexts(lTexts.Count - 1).Contains("?"), DialogResult.Yes, DialogResult.OK)
                                       Exit Sub
                                   End If
                               Next
                               For Each f As Form In Application.OpenForms
                                   If iStep < aSteps.Length AndAlso f.Visible AndAlso f.IsHandleCreated AndAlso Not f.InvokeRequired AndAlso f.GetType().Name = CStr(aSteps(iStep)) Then
                                       Dim oAct As [Delegate] = aSteps(iStep + 1)
                                       iStep += 2
                                       f.BeginInvoke(New MethodInvoker(Sub()
                                                                           Try
                                                                               oAct.DynamicInvoke(f)
                                                                           Catch ex As Exception
                                                                               ' a failing step closes its dialog and is told as a message
                                                                               lTexts.Add("error on " & f.Name & ": " & ex.GetBaseException().Message)
                                                                               f.DialogResult = DialogResult.Cancel
                                                                           End Try
                                                                       End Sub))
                                       Exit Sub
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            oBody()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return lTexts
    End Function

    Private Shared Sub pr_call(ByVal f As Form, ByVal sMethod As String, ParamArray aArgs() As Object)
        f.GetType().GetMethod(sMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Invoke(f, aArgs)
    End Sub

    'the invoice of the booking as Check Out's "Invoice" opens it, shown without waiting
    Private Shared Function fn_invoice(ByVal sAction As String, ByVal iBkNo As Integer, ByVal iCust As Integer) As frmXInvoice
        Dim f As New frmXInvoice
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        f.GetType().GetField("pAction", flags).SetValue(f, sAction)
        f.GetType().GetField("iBkNo", flags).SetValue(f, iBkNo)
        f.GetType().GetField("iCustNo", flags).SetValue(f, iCust)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub Invoice_with_a_discount_and_an_extra_saves_its_totals_on_Finish()
        pr_run_sta(Sub()
                                    Dim iBkNo As Integer = fn_booked()
                                    Dim iCust As Integer = fn_scalar("select bk_cust_no from tblbooking where bk_no=" & iBkNo)
                                    Dim f As frmXInvoice = fn_invoice("Invoice", iBkNo, iCust)
                                    Assert.Equal(60D, CDec(BookingTests.fn_member(f, "txtSubTotal").EditValue))
                                    common.gExtra.sDesc = "Shampoo"
                                    common.gExtra.dPrice = 4.5
                                    common.gExtra.iQuantity = 2
                                    Dim arInv As ArrayList = BookingTests.fn_member(f, "arInv")
                                    arInv.Add(New frmXInvoice.InvRecord(0, "", "", "Shampoo", 0, "", 4.5, 2, 9, 0, "E", 0, 0, 0, 0))
                                    BookingTests.fn_member(f, "RadioGroup1").EditValue = "Percent"
                                    BookingTests.fn_member(f, "txtDiscPercent").EditValue = 10.0
                                    fn_answering(Sub() pr_call(f, "btnNext_Click", f, EventArgs.Empty))
                                    Assert.Equal("Shampoo", fn_scalar("select ie_desc from tblinvextra where ie_bk_no=" & iBkNo))
                                    Assert.Equal(10D, CDec(fn_scalar("select bk_disc_value from tblbooking where bk_no=" & iBkNo)))
                                    Assert.Equal(62.1D, CDec(fn_scalar("select bk_gross_amt from tblbooking where bk_no=" & iBkNo)))
                                    f.Dispose()
                                End Sub)
    End Sub

    'the booking's invoice paid in full by a card with a 2.5% surcharge, as "Paid in Full" lists it
    <Fact>
    Public Sub Paid_in_full_by_card_records_the_balance_with_its_surcharge()
        pr_run_sta(Sub()
                                    Dim iBkNo As Integer = fn_booked()
                                    Dim iCust As Integer = fn_scalar("select bk_cust_no from tblbooking where bk_no=" & iBkNo)
                                    Dim f As frmXInvoice = fn_invoice("Invoice", iBkNo, iCust)
                                    Dim lTexts As List(Of String) = fn_answering(Sub() pr_call(f, "pr_paid_in_full", "Card 2.5%"))
                                    Assert.Contains("surcharge", lTexts(0))
                                    Dim rs = common.fn_select("select pay_amount, pay_surcharge, pay_total, pay_type, pay_ref from tblpayment where pay_bk_no=" & iBkNo)
                                    Assert.True(rs.Read())
                                    Assert.Equal(60D, CDec(rs(0)))
                                    Assert.Equal(1.5D, CDec(rs(1)))
                                    Assert.Equal(61.5D, CDec(rs(2)))
                                    Assert.Equal("Card 2.5%", rs(3))
                                    Assert.Equal("Paid in full", rs(4))
                                    rs.Close()
                                    Assert.Equal(0D, CDec(fn_scalar("select bk_amt_outstanding from tblbooking where bk_no=" & iBkNo)))
                                    Assert.Equal(60D, CDec(fn_scalar("select bk_paid_amt from tblbooking where bk_no=" & iBkNo)))
                                    Assert.Equal(1, CInt(fn_scalar("select count(*) from tblaudit where aud_key=" & iBkNo & " and aud_type='P'")))
                                    f.Dispose()
                                End Sub)
    End Sub

    'Payments "Add" on the invoice: 25.00 in cash entered on the payment screen
    <Fact>
    Public Sub Payment_added_from_the_invoice_lands_and_leaves_the_balance_owing()
        pr_run_sta(Sub()
                                    Dim iBkNo As Integer = fn_booked()
                                    Dim iCust As Integer = fn_scalar("select bk_cust_no from tblbooking where bk_no=" & iBkNo)
                                    common.fn_sql_write("insert into tblpaymenttype (pt_desc) values ('Cash')")
                                    Dim f As frmXInvoice = fn_invoice("Invoice", iBkNo, iCust)
                                    fn_answering(Sub() pr_call(f, "mnuPaymentsAdd_ItemClick", f, Nothing), "frmXSystemEdit",
                                                 Sub(fPay)
                                                     BookingTests.fn_member(fPay, "txtPmtAmt").Text = "25"
                                                     BookingTests.fn_member(fPay, "cmbPayType").Text = "Cash"
                                                     CType(BookingTests.fn_member(fPay, "btnOK"), Button).PerformClick()
                                                 End Sub)
                                    Assert.Equal(25D, CDec(fn_scalar("select pay_amount from tblpayment where pay_bk_no=" & iBkNo)))
                                    Assert.Equal("Cash", fn_scalar("select pay_type from tblpayment where pay_bk_no=" & iBkNo))
                                    Assert.Equal(25D, CDec(fn_scalar("select bk_paid_amt from tblbooking where bk_no=" & iBkNo)))
                                    Assert.Equal(25D, CDec(BookingTests.fn_member(f, "txtPaid").EditValue))
                                    f.Dispose()
                                End Sub)
    End Sub

    'Payments "Add" by card with a 2.5% surcharge: the amount box emptied, then 40.00 typed, shows 41.00 with the surcharge
    <Fact>
    Public Sub Payment_amount_emptied_and_retyped_with_a_card_surcharge_shows_the_total()
        pr_run_sta(Sub()
                                    Dim iBkNo As Integer = fn_booked()
                                    Dim iCust As Integer = fn_scalar("select bk_cust_no from tblbooking where bk_no=" & iBkNo)
                                    common.fn_sql_write("insert into tblpaymenttype (pt_desc) values ('Card')")
                                    common.fn_sql_write("insert into tblsurcharge (sur_pay_type, sur_type, sur_percentage, sur_amount, sur_desc) values ('Card', 'P', 2.5, 0, 'Card fee')")
                                    Dim sTotal As String = ""
                                    Dim f As frmXInvoice = fn_invoice("Invoice", iBkNo, iCust)
                                    Dim lTexts As List(Of String) = fn_answering(Sub() pr_call(f, "mnuPaymentsAdd_ItemClick", f, Nothing), "frmXSystemEdit",
                                                 Sub(fPay)
                                                     BookingTests.fn_member(fPay, "cmbPayType").Text = "Card"
                                                     BookingTests.fn_member(fPay, "txtPmtAmt").Text = ""
                                                     BookingTests.fn_member(fPay, "txtPmtAmt").Text = "40"
                                                     sTotal = BookingTests.fn_member(fPay, "lblPlusSurcharge").Text
                                                     CType(BookingTests.fn_member(fPay, "btnCancel"), Button).PerformClick()
                                                 End Sub)
                                    Assert.Equal(String.Format("+ surcharge = {0:c}", 41.0), sTotal)
                                    Assert.DoesNotContain(lTexts, Function(s) s.StartsWith("error on"))
                                    f.Dispose()
                                End Sub)
    End Sub

    'Filing Payments "Modify": the payment changed to 40.00 by cheque; then "Delete" takes it away
    <Fact>
    Public Sub Payment_modified_then_deleted_follows_on_the_booking_and_the_audit()
        pr_run_sta(Sub()
                                    Dim iBkNo As Integer = fn_booked()
                                    Dim iCust As Integer = fn_scalar("select bk_cust_no from tblbooking where bk_no=" & iBkNo)
                                    common.fn_sql_write("insert into tblpaymenttype (pt_desc) values ('Cheque')")
                                    common.fn_sql_write("insert into tblpayment (pay_bk_no, pay_cust_no, pay_date, pay_amount, pay_surcharge, pay_total, pay_type, pay_ref) values (" & iBkNo & ", " & iCust & ", " & common.fn_SQLdate(Today) & ", 25, 0, 25, 'Cash', '')")
                                    common.pr_update_booking_paid_amt(iBkNo)
                                    Dim iPayNo As Integer = fn_scalar("select max(pay_no) from tblpayment")
                                    Dim fPay As New frmXSystemEdit
                                    Dim oResult As DialogResult
                                    fn_answering(Sub() oResult = fPay.ShowDialog("Modify", "tblpayment", iPayNo, iCust), "frmXSystemEdit",
                                                 Sub(f)
                                                     BookingTests.fn_member(f, "txtPmtAmt").Text = "40"
                                                     BookingTests.fn_member(f, "cmbPayType").Text = "Cheque"
                                                     CType(BookingTests.fn_member(f, "btnOK"), Button).PerformClick()
                                                 End Sub)
                                    Assert.Equal(DialogResult.OK, oResult)
                                    Assert.Equal("Cheque", fn_scalar("select pay_type from tblpayment where pay_no=" & iPayNo))
                                    Assert.Equal(40D, CDec(fn_scalar("select bk_paid_amt from tblbooking where bk_no=" & iBkNo)))
                                    Assert.Equal(20D, CDec(fn_scalar("select bk_amt_outstanding from tblbooking where bk_no=" & iBkNo)))
                                    Assert.Equal(1, CInt(fn_scalar("select count(*) from tblaudit where aud_key=" & iBkNo & " and aud_type='P' and aud_action='M'")))
                                    Dim oDeleted As DialogResult
                                    fn_answering(Sub() oDeleted = common.fn_delete("tblpayment", "pay_no", iPayNo))
                                    Assert.Equal(DialogResult.OK, oDeleted)
                                    Assert.Equal(0, CInt(fn_scalar("select count(*) from tblpayment where pay_bk_no=" & iBkNo)))
                                    Assert.Equal(60D, CDec(fn_scalar("select bk_amt_outstanding from tblbooking where bk_no=" & iBkNo)))
                                End Sub)
    End Sub

    'Bookings "Adhoc Invoice": a bag of food at 12.00 for the chosen customer, Finish; then deleted
    <Fact>
    Public Sub Adhoc_invoice_is_saved_as_its_own_booking_and_deleted_with_its_extras()
        pr_run_sta(Sub()
                                    Dim iCust As Integer = BookingTests.fn_customer_with_dog()
                                    Dim fInv As New frmXInvoice
                                    Dim oResult As DialogResult
                                    fn_answering(Sub() oResult = fInv.ShowDialog("Adhoc", 0, iCust), "frmXInvoice",
                                                 Sub(f)
                                                     CType(BookingTests.fn_member(f, "arInv"), ArrayList).Add(New frmXInvoice.InvRecord(0, "", "", "Food bag", 0, "", 12, 1, 12, 0, "E", 0, 0, 0, 0))
                                                     CType(BookingTests.fn_member(f, "btnNext"), Control).Select()
                                                     f.GetType().GetMethod("btnNext_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {f, EventArgs.Empty})
                                                 End Sub)
                                    Assert.Equal(DialogResult.OK, oResult)
                                    Dim iBkNo As Integer = common.gParamKey
                                    Assert.Equal("A", fn_scalar("select bk_status from tblbooking where bk_no=" & iBkNo))
                                    Assert.Equal(iCust, CInt(fn_scalar("select bk_cust_no from tblbooking where bk_no=" & iBkNo)))
                                    Assert.Equal(12D, CDec(fn_scalar("select bk_gross_amt from tblbooking where bk_no=" & iBkNo)))
                                    Assert.Equal("Food bag", fn_scalar("select ie_desc from tblinvextra where ie_bk_no=" & iBkNo))
                                    Dim oDeleted As DialogResult
                                    fn_answering(Sub() oDeleted = common.fn_delete("tblbooking", "bk_no", iBkNo))
                                    Assert.Equal(DialogResult.OK, oDeleted)
                                    Assert.Equal(0, CInt(fn_scalar("select count(*) from tblbooking where bk_no=" & iBkNo)))
                                    Assert.Equal(0, CInt(fn_scalar("select count(*) from tblinvextra where ie_bk_no=" & iBkNo)))
                                End Sub)
    End Sub

    'the invoice's "Next Inv. No." fills an empty number, and asks before it replaces one
    <Fact>
    Public Sub Next_invoice_number_fills_an_empty_number_and_asks_before_replacing_one()
        pr_run_sta(Sub()
                                    Dim iBkNo As Integer = fn_booked()
                                    Dim iCust As Integer = fn_scalar("select bk_cust_no from tblbooking where bk_no=" & iBkNo)
                                    common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_inv_no, bk_status) values (" & iCust & ", 207, 'A')")
                                    Dim f As frmXInvoice = fn_invoice("Invoice", iBkNo, iCust)
                                    Dim oInvNo As Control = BookingTests.fn_member(f, "txtInvNo")
                                    oInvNo.Text = ""
                                    pr_call(f, "btnNextInvNo_Click", f, EventArgs.Empty)
                                    Assert.Equal("208", oInvNo.Text)
                                    oInvNo.Text = "5"
                                    Dim lTexts As List(Of String) = fn_answering(Sub() pr_call(f, "btnNextInvNo_Click", f, EventArgs.Empty))
                                    Assert.Contains("overwrite", lTexts(0))
                                    Assert.Equal("208", oInvNo.Text)
                                    f.Dispose()
                                End Sub)
    End Sub

    'the cash drawer is left alone while data\pa_cashdrawer.txt is missing
    <Fact>
    Public Sub Cash_drawer_is_not_driven_without_its_marker_file()
        pr_run_sta(Sub()
                                    IO.File.Delete(common.fn_folder("data") & "\pa_cashdrawer.txt")
                                    Dim lTexts As List(Of String) = fn_answering(Sub() common.pr_opencashdrawer())
                                    Assert.Empty(lTexts)
                                End Sub)
    End Sub

    'a boarding booking of the customer's dog from today for three nights at 15.00 a night, made
    'through the booking wizard as Bookings "Add" runs it
    Private Shared Function fn_wizard_booking(ByVal iCust As Integer) As Integer
        common.fn_sql_write("insert into tblservice (srv_code, srv_desc, srv_bk_type, srv_bill_type, srv_inactive) values ('BOARD', 'Boarding', 'B', 'A', '')")
        common.fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, r_billtype) values (" & fn_scalar("select max(spec_no) from tblspecies") & ", " & fn_scalar("select max(srv_no) from tblservice") & ", 15, '', 'A')")
        common.pr_set_rate_globals()
        ' the preferences and system values as the program reads them at start-up
        fn_answering(Sub() common.main_post())
        fn_answering(Sub() common.pr_booking("Add", "Boarding", -1, iCust, Today, Today.AddDays(3), ""),
                     "frmXBooking", Sub(f) CType(BookingTests.fn_member(f, "btnNext"), Button).PerformClick(),
                     "frmXPet", Sub(f)
                                    Dim oView As Object = BookingTests.fn_member(f, "viewPets")
                                    oView.FocusedRowHandle = 0
                                    oView.SetRowCellValue(0, "book_in", "Y")
                                    oView.SetRowCellValue(0, "bi_checkin_date", Today)
                                    oView.SetRowCellValue(0, "bi_checkout_date", Today.AddDays(3))
                                    CType(BookingTests.fn_member(f, "btnNext"), Button).PerformClick()
                                End Sub,
                     "frmXService", Sub(f) CType(BookingTests.fn_member(f, "btnNext"), Button).PerformClick(),
                     "frmXRun", Sub(f) CType(BookingTests.fn_member(f, "btnNext"), Button).PerformClick(),
                     "frmXInvoice", Sub(f) CType(BookingTests.fn_member(f, "btnNext"), Button).PerformClick())
        Return fn_scalar("select max(bk_no) from tblbooking where bk_cust_no=" & iCust)
    End Function

    'Check In a day late: frmXAdjust "Auto" moves the booking's start and frees the run for the missed night
    <Fact>
    Public Sub Check_in_a_day_late_adjusted_automatically_frees_the_missed_night()
        pr_run_sta(Sub()
                                    Dim iCust As Integer = BookingTests.fn_customer_with_dog()
                                    Dim iBkNo As Integer = fn_wizard_booking(iCust)
                                    Dim iPet As Integer = fn_scalar("select max(pet_no) from tblpet")
                                    Dim f As New frmXCheckIn
                                    Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
                                    f.GetType().GetField("iBkNo", flags).SetValue(f, iBkNo)
                                    f.GetType().GetField("iCustNo", flags).SetValue(f, iCust)
                                    f.GetType().GetField("iPetno", flags).SetValue(f, iPet)
                                    f.Show()
                                    Application.DoEvents()
                                    BookingTests.fn_member(f, "dtpCheckIn").DateTime = Today.AddDays(1)
                                    Dim lTexts As List(Of String) = fn_answering(Sub() CType(BookingTests.fn_member(f, "btnCheckIn"), Button).PerformClick(),
                                                                                 "frmXAdjust", Sub(fAdj) CType(BookingTests.fn_member(fAdj, "btnAuto"), Control).GetType().GetMethod("PerformClick").Invoke(BookingTests.fn_member(fAdj, "btnAuto"), Nothing))
                                    Assert.Empty(lTexts)
                                    Assert.Equal(Today.AddDays(1), CDate(fn_scalar("select bi_checkin_date from tblbookingitem where bi_bk_no=" & iBkNo)))
                                    Assert.Equal(0, CInt(fn_scalar("select count(*) from tblrunoccupancy where ro_bk_no=" & iBkNo & " and ro_date=" & common.fn_SQLdate(Today))))
                                    Assert.Equal(Today.AddDays(1), CDate(fn_scalar("select bk_start_date from tblbooking where bk_no=" & iBkNo)))
                                    Assert.Equal(3, CInt(fn_scalar("select count(*) from tblrunoccupancy where ro_bk_no=" & iBkNo)))
                                    f.Dispose()
                                End Sub)
    End Sub

    'a day care booking's pet checked in at 08:30 and out at 17:15 on the day, then the out time cleared
    <Fact>
    Public Sub Day_care_in_and_out_times_are_kept_per_day_and_00_00_clears_them()
        pr_run_sta(Sub()
                                    Dim iCust As Integer = BookingTests.fn_customer_with_dog()
                                    Dim iPet As Integer = fn_scalar("select max(pet_no) from tblpet")
                                    common.fn_sql_write("insert into tblbooking (bk_cust_no, bk_start_date, bk_start_time, bk_end_date, bk_end_time, bk_status, bk_type, bk_create_date) values (" & iCust & ", " & common.fn_SQLdate(Today) & ", '08:00', " & common.fn_SQLdate(Today) & ", '18:00', '', 'D', " & common.fn_SQLdate(Today) & ")")
                                    Dim iBkNo As Integer = fn_scalar("select max(bk_no) from tblbooking")
                                    common.fn_sql_write("insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkin_time, bi_checkout_date, bi_checkout_time) values (" & iBkNo & ", " & iPet & ", " & common.fn_SQLdate(Today) & ", '', " & common.fn_SQLdate(Today) & ", '')")
                                    For Each sParent As String In New String() {"frmXMainCheckIn", "frmXMainCheckOut", "frmXMainCheckOut"}
                                        Dim sTime As String = If(sParent = "frmXMainCheckIn", "08:30", If(fn_scalar("select count(*) from tblcheckout where co_bk_no=" & iBkNo) = 0, "17:15", "00:00"))
                                        fn_answering(Sub() Call New frmXCheckIn2().ShowDialog(iBkNo, iCust, iPet, Today, sParent), "frmXCheckIn2",
                                                     Sub(f)
                                                         BookingTests.fn_member(f, "dteCheckIn").EditValue = CDate(Today.ToString("yyyy-MM-dd") & " " & sTime)
                                                         CType(BookingTests.fn_member(f, "btnCheckIn"), Control).GetType().GetMethod("PerformClick").Invoke(BookingTests.fn_member(f, "btnCheckIn"), Nothing)
                                                     End Sub)
                                        If sTime = "17:15" Then Assert.Equal("17:15", fn_scalar("select co_time from tblcheckout where co_bk_no=" & iBkNo & " and co_date=" & common.fn_SQLdate(Today)))
                                    Next
                                    Assert.Equal("08:30", fn_scalar("select ci_time from tblcheckin where ci_bk_no=" & iBkNo & " and ci_pet_no=" & iPet & " and ci_date=" & common.fn_SQLdate(Today)))
                                    Assert.Equal(0, CInt(fn_scalar("select count(*) from tblcheckout where co_bk_no=" & iBkNo)))
                                End Sub)
    End Sub

    'Check In's "Online updates ... click to refresh": the check-in form the owner filled in on the
    'site (services stand-in) brings the dog's new microchip and medication in
    <Fact>
    Public Sub Online_check_in_form_pulled_from_the_check_in_screen_updates_the_pet()
        pr_run_sta(Sub()
                                    Dim iBkNo As Integer = fn_booked()
                                    Dim iPet As Integer = fn_scalar("select max(pet_no) from tblpet")
                                    Dim sRoot As String = "", aPorts As Integer() = Nothing
                                    Dim p As Process = TestDb.fn_start_services(sRoot, aPorts)
                                    Dim sUrl As String = "http://127.0.0.1:" & aPorts(0)
                                    Try
                                        Dim wc As New Net.WebClient
                                        wc.UploadString(sUrl & "/checkin/export_checkin.php", "exp|9002|" & iBkNo & "|XYZ|pet||" & iPet & "||0|0||Bess|Y|Dry||Half a cup_twice|Y|Y|N|N||Y|900164000123456|Shy with cats|")
                                        inifile.pr_ini_write("Global", "OnlineURL", sUrl)
                                        preferences.gPrefs(49) = "Y"
                                        online.gOnlineError = ""
                                        Dim f As New frmXMainCheckIn
                                        f.Show()
                                        Application.DoEvents()
                                        pr_call(f, "btnCheckInRefresh_Click", f, EventArgs.Empty)
                                        Assert.Equal("", online.gOnlineError)
                                        Assert.Equal("900164000123456", fn_scalar("select pet_microchip from tblpet where pet_no=" & iPet))
                                        Assert.Equal("Y", fn_scalar("select bi_medication from tblbookingitem where bi_bk_no=" & iBkNo & " and bi_pet_no=" & iPet))
                                        f.Dispose()
                                    Finally
                                        inifile.pr_ini_write("Global", "OnlineURL", "")
                                        preferences.gPrefs(49) = "N"
                                        p.Kill()
                                        p.WaitForExit()
                                    End Try
                                End Sub)
    End Sub

End Class
