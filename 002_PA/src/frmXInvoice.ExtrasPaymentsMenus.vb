' Saves the invoice screen's discount, paid amount, invoice number, status and invoice date into
' the booking row, and writes club days, per-line discounts and extra-charge lines to their own
' tables. It also runs the extras, payments and report menus. Invoice lines are kept in arInv as
' InvRecord objects: line_type "S" marks service lines and "E" marks extras, and saved extras
' removed in the grid are queued in arDeletedExtras until the next save. Each payment and report
' action first goes through fn_convert_to_invoice, which proceeds only once the booking is stored.
' Discount and grid edits recompute a total, call pr_totals, and set bChanged only after bLoaded
' is true.
Imports System.Data.OleDb

Namespace PA
Partial Public Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pr_update_from_screen()
        Dim iInvNo As String = txtInvNo.Text
        ' The discount is stored as a type flag plus one value: "A" takes the amount box and "P"
        ' takes the percent box, chosen by the same radio setting.
        Dim sDiscType As String = IIf(RadioGroup1.EditValue = "Amount", "A", "P")
        Dim dDiscValue As Decimal = IIf(RadioGroup1.EditValue = "Amount", txtDiscAmount.EditValue, txtDiscPercent.EditValue)
        Dim sStatus As String = fn_booking_status()

        ' A blank or non-numeric invoice number is written as 0, so the SQL always gets a number
        ' in bk_inv_no.
        If IsNumeric(iInvNo) = False Then iInvNo = "0"

        ' The status string comes from fn_booking_status at save time, so it reflects the screen
        ' state when the save runs.
        fn_sql_write("update tblbooking set bk_paid_amt=" & fn_SQLNum(txtPaid.EditValue) & ",bk_disc_value=" & fn_SQLNum(dDiscValue) & ",bk_disc_type='" & sDiscType & "',bk_inv_no=" & iInvNo &
                     ", bk_status='" & sStatus & "', bk_inv_date= " & fn_SQLdate(Me.dtpInvDate.DateTime) & "  where bk_no=" & iBkNo)

    End Sub

    Sub pr_insert_clubdays()

        ' Writes one tblclubday row per entry in gBk.aClubs, up to gBk.iClubCount. It only inserts
        ' and removes no existing rows for the booking.
        For i = 0 To gBk.iClubCount - 1
            fn_sql_write("insert into tblclubday (cd_bk_no, cd_date) values (" & iBkNo & ", " & fn_SQLdate(gBk.aClubs(i).dDate) & " )")
        Next

    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Only the box that matches the selected discount type is enabled, and focus moves to it.
        ' Its mask is set to currency ("c") for amounts or two decimals ("f2") for percentages.
        If RadioGroup1.EditValue = "Amount" Then
            txtDiscAmount.Enabled = True
            txtDiscPercent.Enabled = False
            txtDiscAmount.Focus()
            txtDiscAmount.Properties.Mask.EditMask = "c"
            txtDiscountTotal.EditValue = txtDiscAmount.EditValue
        Else
            txtDiscAmount.Enabled = False
            txtDiscPercent.Enabled = True
            txtDiscPercent.Focus()
            txtDiscPercent.Properties.Mask.EditMask = "f2"
            ' A percentage becomes a money total from the subtotal. For example, a subtotal of 200
            ' with 10 percent gives 200 × 10 / 100 = 20.
            txtDiscountTotal.EditValue = (txtSubTotal.EditValue * txtDiscPercent.EditValue) / 100
        End If
        pr_totals()
        ' The bLoaded guard keeps changes made while the form is still filling from being counted
        ' as user edits.
        If bLoaded = True Then bChanged = True

    End Sub

    Private Sub txtDiscAmount_EditValueChanged(sender As Object, e As EventArgs) Handles txtDiscAmount.EditValueChanged
        txtDiscountTotal.EditValue = txtDiscAmount.EditValue
        pr_totals()
        If bLoaded = True Then bChanged = True
    End Sub

    Private Sub txtDiscPercent_EditValueChanged(sender As Object, e As EventArgs) Handles txtDiscPercent.EditValueChanged
        ' Recomputes on each percent edit, so 150 at 5 percent shows 7.50 before pr_totals runs.
        txtDiscountTotal.EditValue = (txtSubTotal.EditValue * txtDiscPercent.EditValue) / 100
        pr_totals()
        If bLoaded = True Then bChanged = True
    End Sub
    Private Sub pr_insert_discounts()
        Dim sPeakIndicator As String
        Dim i As Integer
        Dim myInv As InvRecord

        ' All discount rows for the booking are deleted first and then rebuilt from the current
        ' lines, so after each save the table matches the grid.
        fn_sql_write("delete from tbldiscount where disc_bk_no=" & iBkNo)

        For i = 0 To arInv.Count - 1
            myInv = CType(arInv(i), InvRecord)

            ' Only service lines with a non-zero discount produce a discount row. Extras and
            ' undiscounted lines are skipped.
            If myInv.line_type = "S" Then
                If myInv.ii_discount <> 0 Then  'record discount if not zero
                    ' Only the first character of ii_peak is stored. A single space becomes an
                    ' empty string.
                    sPeakIndicator = Mid(myInv.ii_peak, 1, 1)
                    If sPeakIndicator = " " Then sPeakIndicator = ""
                    ' The insert-select copies srv_no and both VAT percentages from the tblservice
                    ' row matching srv_code. If no service matches, no discount row is written.
                    fn_sql_write("insert into tbldiscount (disc_bk_no,disc_srv_no,disc_peak,disc_pet_no,disc_value,disc_vat_percentage,disc_vat2_percentage) select " & iBkNo & ",srv_no,'" & sPeakIndicator &
                                    "'," & myInv.pet_no & "," & fn_SQLNum(myInv.ii_discount) & ",srv_vat_percentage, srv_vat2_percentage from tblservice where srv_code='" & fn_Quotes(myInv.srv_code) & "'")
                End If
            End If

        Next

    End Sub
    Private Sub pr_insert_extras()
        Dim i As Integer
        Dim myInv As InvRecord

        ' Extras removed in the grid are deleted from the database before the remaining lines are
        ' written.
        For i = 0 To arDeletedExtras.Count - 1
            fn_sql_write("delete from tblinvextra where ie_no=" & arDeletedExtras(i))
        Next

        For i = 0 To arInv.Count - 1
            myInv = CType(arInv(i), InvRecord)

            If myInv.line_type = "E" Then
                ' A positive ie_no means the extra already has a database row, so it is updated.
                ' Zero means it is new and is inserted.
                If myInv.ie_no > 0 Then
                    fn_sql_write("update tblinvextra set ie_desc='" & fn_Quotes(myInv.srv_code) & "', ie_unit_price=" & fn_SQLNum(myInv.ii_rate) & ", ie_quantity=" & fn_SQLInt(myInv.ii_units) & ", ie_total=" & fn_SQLNum(myInv.ii_cost) & ", ie_vat_percentage=" & fn_SQLNum(myInv.vat_percentage) & ", ie_vat2_percentage=" & fn_SQLNum(myInv.vat2_percentage) &
                                 " where ie_no=" & myInv.ie_no)
                Else
                    fn_sql_write("insert into tblinvextra (ie_bk_no,ie_desc,ie_unit_price,ie_quantity,ie_total,ie_vat_percentage,ie_vat2_percentage) values (" & iBkNo & ", '" & fn_Quotes(myInv.srv_code) & "'," &
                                fn_SQLNum(myInv.ii_rate) & ", " & fn_SQLInt(myInv.ii_units) & ", " & fn_SQLNum(myInv.ii_cost) & ", " & fn_SQLNum(myInv.vat_percentage) & ", " & fn_SQLNum(myInv.vat2_percentage) & ")")
                    ' The new row's identity is read right after the insert and stored on the
                    ' line, so a later save updates this row instead of inserting it again.
                    arInv(i).ie_no = fn_GetIdentity() 'get ie_no of just added line
                End If

            End If

        Next

    End Sub
    Private Sub txtInvNo_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtInvNo.Validating
        Dim mbRes As MsgBoxResult
        Dim dReader As OleDbDataReader

        ' A non-numeric entry is cleared rather than rejected. A numeric one is checked against
        ' every other booking, excluding this one.
        If IsNumeric(txtInvNo.Text) = False Then
            txtInvNo.Text = ""
        Else
            dReader = fn_select("select count(bk_no) as countno from tblbooking where bk_no<>" & iBkNo & " and bk_inv_no=" & txtInvNo.Text)
            If dReader.Read Then
                If CInt(dReader("countno")) > 0 Then
                    mbRes = MsgBox("WARNING: there is another invoice with this invoice number." & vbCrLf & vbCrLf & "Do you still want to use it?", vbQuestion + vbYesNo + vbDefaultButton2)
                    ' Cancelling validation keeps focus in the box. No is the default button, so
                    ' pressing Enter rejects a duplicate number.
                    If mbRes = vbNo Then e.Cancel = True
                End If
            End If
            dReader.Close()
        End If

    End Sub
    Private Sub btnNextInvNo_Click(sender As Object, e As EventArgs) Handles btnNextInvNo.Click
        Dim iNextInvNo As Integer
        Dim mbRes As MsgBoxResult
        Dim dReader As OleDbDataReader

        ' The suggestion is one more than the highest invoice number on any other booking, e.g. a
        ' max of 57 gives 58. A NULL max, when no invoices exist yet, gives 1.
        dReader = fn_select("select max(bk_inv_no) as maxno from tblbooking where bk_no<>" & iBkNo)
        If dReader.Read Then
            If IsDBNull(dReader("maxno")) Then
                iNextInvNo = 1
            Else
                iNextInvNo = dReader("maxno") + 1
            End If
        Else
            iNextInvNo = 1
        End If
        dReader.Close()

        ' An empty or zero box is filled in without asking. A different existing number is
        ' replaced only if the user confirms, and a matching one is left alone.
        If txtInvNo.Text = "" OrElse txtInvNo.Text = "0" Then
            txtInvNo.Text = iNextInvNo
        ElseIf CStr(iNextInvNo) <> txtInvNo.Text Then
            mbRes = MsgBox("Do you want to overwrite this invoice number with " & iNextInvNo & "?", vbQuestion + vbYesNo + vbDefaultButton2)
            If mbRes = vbYes Then txtInvNo.Text = iNextInvNo
        End If

    End Sub

    '*** EXTRAS ******************************************

    Private Sub mnuExtrasAdd_Click(sender As Object, e As EventArgs) Handles mnuExtrasAdd.ItemClick
        If frmXExtra.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            ' The new extra gets ie_no 0, so pr_insert_extras inserts it on save. Its cost is
            ' price × quantity, e.g. 2.50 × 4 = 10.00.
            arInv.Add(New InvRecord(0, "", "", gExtra.sDesc, 0, "", gExtra.dPrice, gExtra.iQuantity, gExtra.dPrice * gExtra.iQuantity, 0, "E", gExtra.dVatPercent, 0, gExtra.dVat2Percent, 0))
            ' Clearing and re-setting DataSource makes the grid rebind to arInv so the added line
            ' appears.
            gcInvoice.DataSource = Nothing
            gcInvoice.DataSource = arInv
            pr_totals()
            bChanged = True
        End If
    End Sub

    Private Sub mnuExtrasModify_Click(sender As Object, e As EventArgs) Handles mnuExtrasModify.ItemClick

        ' Only extra lines can be edited here. Service lines and an empty selection are ignored.
        If viewInvoice.SelectedRowsCount = 0 Then Exit Sub
        If viewInvoice.GetFocusedRowCellValue("line_type") <> "E" Then Exit Sub
        ' The focused row is copied into gExtra for the dialog, and the edited values are read
        ' back from gExtra after OK.
        gExtra.iIeNo = viewInvoice.GetFocusedRowCellValue("ie_no")
        gExtra.iBkNo = iBkNo
        gExtra.sDesc = viewInvoice.GetFocusedRowCellValue("srv_code")
        gExtra.dPrice = viewInvoice.GetFocusedRowCellValue("ii_rate")
        gExtra.iQuantity = viewInvoice.GetFocusedRowCellValue("ii_units")
        gExtra.dTotal = viewInvoice.GetFocusedRowCellValue("ii_cost")
        gExtra.dVatPercent = viewInvoice.GetFocusedRowCellValue("vat_percentage")
        gExtra.dVat2Percent = viewInvoice.GetFocusedRowCellValue("vat2_percentage")

        If frmXExtra.ShowDialog("Modify") = Windows.Forms.DialogResult.OK Then
            ' FocusedRowHandle is used directly as the index into arInv, so this relies on grid
            ' row order matching list order.
            With CType(arInv.Item(viewInvoice.FocusedRowHandle), InvRecord)
                .srv_code = gExtra.sDesc
                .ii_rate = gExtra.dPrice
                .ii_units = gExtra.iQuantity
                .ii_cost = gExtra.dTotal
                .vat_percentage = gExtra.dVatPercent
                .vat2_percentage = gExtra.dVat2Percent
            End With
            viewInvoice.RefreshData()
            pr_totals()
            bChanged = True
        End If

    End Sub

    Private Sub mnuExtrasRemove_Click(sender As Object, e As EventArgs) Handles mnuExtrasRemove.ItemClick

        If viewInvoice.SelectedRowsCount = 0 Then Exit Sub
        If viewInvoice.GetFocusedRowCellValue("line_type") <> "E" Then Exit Sub
        Dim iIeNo As Integer = viewInvoice.GetFocusedRowCellValue("ie_no")
        If MsgBox("Do you really want to delete this?", vbYesNo + vbQuestion) = vbNo Then Exit Sub
        ' An ie_no of 0 means the extra was never saved, so there is no database row to queue for
        ' deletion.
        If iIeNo <> 0 Then arDeletedExtras.Add(iIeNo)
        arInv.RemoveAt(viewInvoice.FocusedRowHandle)
        viewInvoice.RefreshData()
        pr_totals()
        bChanged = True

    End Sub

    '*** PAYMENTS *******************************************

    Private Sub mnuPaymentsList_Click(sender As Object, e As EventArgs) Handles mnuPaymentsList.ItemClick

        ' Payments can only be listed once the booking is saved. Totals are reloaded afterwards
        ' because the dialog can change what has been paid.
        If fn_convert_to_invoice() = Windows.Forms.DialogResult.OK Then
            frmXPayments.ShowDialog(iBkNo, iCustNo)
            pr_load_totals()
            pr_totals()
        End If

    End Sub
    Private Sub mnuPaymentsAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPaymentsAdd.ItemClick
        Dim iBkNos As New ArrayList
        Dim arOwing As New ArrayList
        Dim dAmountOwing As Decimal

        If fn_access_allowed(access_index.C_ACCESS_PAYMENTS_EDIT, True) = False Then Exit Sub
        If fn_convert_to_invoice() = Windows.Forms.DialogResult.OK Then
            ' Owing is total minus paid. It is passed both as the payment amount and as the single
            ' entry of arOwing, which pairs by position with iBkNos.
            dAmountOwing = txtTotal.EditValue - txtPaid.EditValue
            iBkNos.Add(iBkNo)
            arOwing.Add(dAmountOwing)
            If frmXSystemEdit.ShowDialog("Add", "tblpayment", iBkNos, iCustNo, dAmountOwing, arOwing) = Windows.Forms.DialogResult.OK Then
                pr_load_totals()
                pr_totals()
            End If
        End If

    End Sub
    Private Sub mnuPaymentsPaidInFull_ListItemClick(sender As Object, e As DevExpress.XtraBars.ListItemClickEventArgs) Handles mnuPaymentsPaidInFull.ListItemClick
        pr_paid_in_full(mnuPaymentsPaidInFull.Strings(e.Index))
    End Sub
    Private Sub mnuPaidInFull_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPaidInFullQuick.ItemClick
        pr_paid_in_full(mnuPaidInFullQuick.Caption)
    End Sub
    Private Sub pr_paid_in_full(sPayType As String)
        Dim dOwing As Decimal
        Dim dSurcharge As Double = 0
        Dim sSurchargeText As String = ""
        Dim iPos As Integer
        Dim myA() As String
        Dim dTemp As Double
        Dim s As String

        If fn_access_allowed(access_index.C_ACCESS_PAYMENTS_EDIT, True) = False Then Exit Sub

        dOwing = txtTotal.EditValue - txtPaid.EditValue
        ' With nothing owing, no payment is created and no save prompt is shown.
        If dOwing = 0 Then Exit Sub

        If fn_convert_to_invoice() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' The last space-separated word of the caption sets the surcharge. "Card 2.5%" on 80.00
        ' owing gives round(80 × 2.5 / 100, 2) = 2.00. A plain number such as "Card 1.50" is a
        ' fixed 1.50.
        myA = Split(sPayType, " ")
        iPos = myA.Count - 1 'last element
        If InStr(myA(iPos), "%") > 0 Then 'a surcharge percentage is on the end
            dTemp = Mid(myA(iPos), 1, Len(myA(iPos)) - 1)
            dSurcharge = Math.Round(dOwing * dTemp / 100, 2)
            sSurchargeText = myA(iPos)
        ElseIf IsNumeric(myA(iPos)) Then 'surcharge is amount
            dTemp = myA(iPos)
            dSurcharge = Math.Round(dTemp, 2)
            sSurchargeText = myA(iPos)
        Else
            'no surcharge specified
        End If

        ' The payment type name is the trimmed text after the first colon. For example, "Refund
        ' :Cheque" gives "Cheque". Without a colon, the whole caption is used.
        myA = Split(sPayType, ":")
        If UBound(myA) = 0 Then 'pay type not in the form "---- :Cheque Refund"
            s = Trim(myA(0))
        Else
            s = Trim(myA(1))
        End If

        If dSurcharge = 0 Then
            If MsgBox("Press OK to confirm you want to add a '" & s & "' payment for " & String.Format("{0:c}", dOwing), vbOKCancel + vbQuestion) = vbCancel Then Exit Sub
        Else
            If MsgBox("Press OK to confirm you want to add a '" & s & "' payment for " & String.Format("{0:c} + {1} surcharge = {2:c}", dOwing, sSurchargeText, dOwing + dSurcharge), vbOKCancel + vbQuestion) = vbCancel Then Exit Sub
        End If

        ' The payment insert, the booking update and the audit entry are committed together as one
        ' transaction.
        pr_begin_transaction()

        fn_sql_write("insert into tblpayment (pay_bk_no,pay_cust_no,pay_date,pay_amount,pay_surcharge,pay_total,pay_type,pay_ref) values (" & iBkNo.ToString & "," & iCustNo.ToString & ", " & fn_SQLdate(Today) & " ," &
                     fn_SQLNum(dOwing) & "," & fn_SQLNum(dSurcharge) & "," & fn_SQLNum(dOwing + dSurcharge) & ",'" & fn_Quotes(s) & "','" & "Paid in full" & "')")

        ' The booking is marked fully paid by copying bk_gross_amt into bk_paid_amt. The surcharge
        ' has no effect on this.
        fn_sql_write("update tblbooking set bk_paid_amt=bk_gross_amt,bk_amt_outstanding=0 where bk_no=" & iBkNo.ToString)

        pr_audit(iBkNo, "P", "A", dOwing, CDate("1970-01-01"), CDate("1970-01-01"))
        pr_commit_transaction()
        ' The cash drawer and auto-email run only after the commit and the totals reload.
        pr_set_last_customer(iCustNo)
        pr_load_totals()
        pr_totals()
        pr_opencashdrawer()
        pr_auto_email("Paid in Full", iBkNo, iCustNo)

    End Sub

    '*** REPORTS *******************************************

    Private Sub mnuPrintInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewInvoice.ItemClick

        If fn_access_allowed(access_index.C_ACCESS_RPT_INVOICES, True) = False Then Exit Sub
        ' Menus are closed before any save prompt, so the message box is not hidden behind an open
        ' menu.
        e.Item.Manager.CloseMenus()
        If fn_convert_to_invoice() = Windows.Forms.DialogResult.OK Then
            pr_runreport_invoice(iBkNo, iCustNo, sMenuAction)
        End If

    End Sub
    Private Sub mnuPrintConf_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewConf.ItemClick

        If fn_access_allowed(access_index.C_ACCESS_RPT_BOOKINGS, True) = False Then Exit Sub
        e.Item.Manager.CloseMenus()
        If fn_convert_to_invoice() = Windows.Forms.DialogResult.OK Then
            pr_runreport_conf(iBkNo, iCustNo, sMenuAction)
        End If

    End Sub
    Private Sub mnuPrintAck_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewAck.ItemClick

        If fn_access_allowed(access_index.C_ACCESS_RPT_ACK, True) = False Then Exit Sub
        e.Item.Manager.CloseMenus()
        If fn_convert_to_invoice() = Windows.Forms.DialogResult.OK Then
            pr_runreport_ack(iBkNo, iCustNo, sMenuAction)
        End If

    End Sub
    Private Sub mnuPreviewContract_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewContract.ItemClick

        If fn_access_allowed(access_index.C_ACCESS_RPT_CONTRACTS, True) = False Then Exit Sub
        e.Item.Manager.CloseMenus()
        If fn_convert_to_invoice() = Windows.Forms.DialogResult.OK Then
            pr_runreport_contract(iBkNo, iCustNo, sMenuAction)
        End If

    End Sub
    Private Sub mnuPrintStatement_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewStatement.ItemClick

        If fn_access_allowed(access_index.C_ACCESS_RPT_STATEMENT, True) = False Then Exit Sub
        e.Item.Manager.CloseMenus()
        If fn_convert_to_invoice() = Windows.Forms.DialogResult.OK Then
            ' The statement covers one year back from today, up to today.
            pr_runreport_statement(iCustNo, DateAdd(DateInterval.Year, -1, Today), Today, sMenuAction)
        End If

    End Sub
    ''' <summary>
    ''' Returns Cancel only when the user declines to save. Every other path saves if needed and
    ''' returns OK, so callers can rely on iBkNo being stored.
    ''' </summary>
    Private Function fn_convert_to_invoice() As DialogResult

        ' Ad-hoc bookings are saved without asking each time this runs.
        If pAction = "Adhoc" Then
            ssSaveBooking.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ssSaveBooking.Refresh()
            pr_save_adhoc()
            ssSaveBooking.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else
            ' A changed invoice number counts as an unsaved change, even if nothing else was
            ' edited.
            If sOrigInvNo <> txtInvNo.Text Then bChanged = True
            'prompt for save of booking, as it has to be saved to complete this action
            If btnBack.Visible = True Or bChanged = True Then
                ' The wording names provisional ("P") or stand-by ("S") bookings. Answering No
                ' stops the calling action.
                If MsgBox("This " & IIf(gBk.sStatus = "P", "provisional ", IIf(gBk.sStatus = "S", "stand-by ", "")) & "booking needs to be saved before continuing with this action." & vbCrLf & "Do you want to save now ?", vbYesNo) = vbNo Then
                    Return Windows.Forms.DialogResult.Cancel
                Else
                    ssSaveBooking.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    ssSaveBooking.Refresh()
                    ' In invoice mode the invoice save is used. Otherwise the booking save runs.
                    If pAction = "Invoice" Then
                        pr_save_invoice()
                    Else
                        pr_save_booking()
                    End If
                    ssSaveBooking.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    ' After saving, the form switches into invoice mode: Back is hidden, Next
                    ' becomes Save, and pAction becomes "Invoice", so later calls use
                    ' pr_save_invoice. sOrigInvNo is reset so the same number does not trigger
                    ' another prompt.
                    btnBack.Visible = False
                    Me.CancelButton = btnCancel
                    btnNext.Text = "Save"
                    pAction = "Invoice"
                    txtBkNo.Text = iBkNo
                    sOrigInvNo = txtInvNo.Text
                End If
            End If
        End If

        ' Every OK path ends here, clearing bChanged and setting bSaved.
        bChanged = False
        bSaved = True
        Return Windows.Forms.DialogResult.OK

    End Function

    Private Sub viewInvoice_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewInvoice.CellValueChanged
        ' Edits are ignored until the form has loaded, so values set while it fills do not
        ' recalculate costs.
        If bLoaded = False Then Exit Sub
        If e.Column.FieldName = "ii_discount" Then
            Dim dRate As Double = viewInvoice.GetFocusedRowCellValue("ii_rate")
            Dim iUnits As Integer = viewInvoice.GetFocusedRowCellValue("ii_units")
            ' ii_cost is set to rate × units × the new discount value / 100. For example, rate 20,
            ' 3 units and 10 give 20 × 3 × 10 / 100 = 6.
            viewInvoice.SetFocusedRowCellValue("ii_cost", ((dRate * iUnits) * e.Value) / 100)
            pr_totals()
            bChanged = True
        End If
    End Sub

End Class
End Namespace
