' Loads a booking's saved invoice figures into this form, rebuilds its invoice lines from the
' booking data, and recalculates the displayed totals. pr_load_totals reads the stored booking
' header and sets the status combo through pr_set_status. pr_load_booking fills arInv with per-pet
' service, pickup, dropoff and extra lines from gBk, then prices and discounts them from tblrate
' and the original invoice items. pr_totals then reads arInv to work out line costs, both taxes,
' the discount's share of tax, the total and the amount due. It also resets the shared VAT fields.
Imports DevExpress.Utils

Namespace PA
Partial Public Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pr_load_totals()


        Dim dr As OleDb.OleDbDataReader

        ' Reads the booking together with its customer; the single reader is used for every header
        ' field below, so it must be read before any field is accessed and closed before the next
        ' query reuses dr.
        dr = fn_select("select * from tblbooking, tblcustomer where bk_cust_no=cust_no and bk_no=" & iBkNo)
        dr.Read()
        iCustNo = dr("bk_cust_no")
        pr_set_status(dr("bk_status"))
        If pAction = "Adhoc" Then
            grpMain.Text = "Adhoc"
        Else
            grpMain.Text = fn_bktype(dr("bk_type"), "")
        End If
        Me.Text = "Invoice (" & dr("cust_title") & " " & dr("cust_surname") & ")"

        pr_version(Me)

        ' The stored gross amount and the start and end dates are kept in form fields alongside
        ' the values shown in the controls.
        dOrigTotal = dr("bk_gross_amt")
        sOrigStartDate = dr("bk_start_date")
        sOrigEndDate = dr("bk_end_date")

        txtInvNo.Text = dr("bk_inv_no")
        ' An invoice number of "0" is shown as an empty box.
        If txtInvNo.Text = "0" Then
            txtInvNo.Text = ""
        End If
        dtpInvDate.DateTime = dr("bk_inv_date")

        ' Any discount type other than "A" is treated as a percentage. The one stored value,
        ' bk_disc_value, goes into whichever box matches that type.
        RadioGroup1.EditValue = IIf(dr("bk_disc_type") = "A", "Amount", "Percent")
        If RadioGroup1.EditValue = "Amount" Then
            txtDiscAmount.EditValue = dr("bk_disc_value")
        Else
            txtDiscPercent.EditValue = dr("bk_disc_value")
        End If

        dDiscVat = CDbl(dr("bk_disc_vat"))  ' discount vat amt of entire invoice
        dDiscVat2 = CDbl(dr("bk_disc_vat2"))
        txtDiscountTotal.EditValue = dr("bk_disc_total")
        ' The VAT box shows the two stored tax amounts added together.
        txtVAT.EditValue = dr("bk_vat_amt") + dr("bk_vat2_amt")
        txtTotal.EditValue = dr("bk_gross_amt")
        txtPaid.EditValue = dr("bk_paid_amt")
        txtTotalDue.EditValue = dr("bk_amt_outstanding")

        dr.Close()

        dr = fn_select("select sum(pay_surcharge) from tblpayment where pay_bk_no=" & iBkNo)
        dr.Read()
        ' SUM returns NULL when the booking has no payment rows, so that case is shown as a zero
        ' surcharge.
        ssSurcharges.Caption = String.Format("Surcharges ({0:c})", IIf(IsDBNull(dr.Item(0)), 0, dr.Item(0)))
        dr.Close()

    End Sub

    Private Sub pr_set_status(ByVal sStatus As String)

        ' For statuses "", "V" and "O" the combo stays editable but is trimmed; for any other
        ' status it becomes read-only with its full list.
        If sStatus = "" Or sStatus = "V" Or sStatus = "O" Then

            ' status can change - remove wait list, confirmed, cancelled, completed
            If cmbBkStatusNew.Properties.Items.Count > 3 Then
                ' Items are removed from the highest index down so each RemoveAt leaves the lower
                ' positions unchanged. The Count > 3 guard keeps a second call from removing again
                ' once the list is already short.
                cmbBkStatusNew.Properties.Items.RemoveAt(5)
                cmbBkStatusNew.Properties.Items.RemoveAt(4)
                cmbBkStatusNew.Properties.Items.RemoveAt(3)
                cmbBkStatusNew.Properties.Items.RemoveAt(2)
            End If
        Else

            cmbBkStatusNew.Properties.ReadOnly = True

        End If
        cmbBkStatusNew.EditValue = sStatus

    End Sub

    Private Sub pr_load_booking()

        ' load invoice items from tblbooking, tblpickup, tblpets, tblpetservices, tblinvitem
        Dim r As OleDb.OleDbDataReader
        Dim i, j As Integer
        Dim sPeak As String
        Dim sCodes As String
        Dim p As Integer
        Dim iSrv As Integer
        Dim iPos As Integer
        Dim bFound As Boolean
        Dim inv As InvRecord

        ' The service VAT fields are zeroed here; pr_totals recalculates them from arInv.
        dServiceVat = 0
        dServiceVat2 = 0


        ' arInv is rebuilt from scratch on every call, so items from an earlier load are never
        ' merged into it.
        arInv.Clear()

        'get pickup and dropoff rates
        Dim dblPickupRate As Decimal = 0
        Dim sPickupRateType As String = ""
        Dim dPickupVAT As Decimal = 0
        Dim dPickupVAT2 As Decimal = 0
        Dim dblDropOffRate As Decimal = 0
        Dim sDropoffRateType As String = ""
        Dim dDropoffVAT As Decimal = 0
        Dim dDropoffVAT2 As Decimal = 0

        ' The rate, rate type and both tax percentages stay at zero or empty when the booking has
        ' no pickup or no matching row. With an empty rate type, neither the per-pet nor the
        ' per-booking pickup lines are added.
        If gBk.iPickupNo > 0 Then
            r = fn_select("select * from tblpickup, tblservice where srv_code='PICKUP' and pickup_no=" & gBk.iPickupNo)
            If r.Read() Then
                dblPickupRate = r.Item("pickup_rate")
                sPickupRateType = r.Item("pickup_ratetype")
                dPickupVAT = r.Item("srv_vat_percentage")
                dPickupVAT2 = r.Item("srv_vat2_percentage")
            End If
            r.Close()
        End If
        If gBk.iDropOffNo > 0 Then
            r = fn_select("select * from tblpickup, tblservice where srv_code='DROPOFF' and pickup_no=" & gBk.iDropOffNo)
            If r.Read() Then
                dblDropOffRate = r.Item("pickup_rate")
                sDropoffRateType = r.Item("pickup_ratetype")
                dDropoffVAT = r.Item("srv_vat_percentage")
                dDropoffVAT2 = r.Item("srv_vat2_percentage")
            End If
            r.Close()
        End If


        Dim alPickupPets As New ArrayList
        Dim alDropOffPets As New ArrayList
        Dim iPickupsNo As Integer = 0
        Dim iDropoffsNo As Integer = 0
        Dim iPickupCnt As Integer
        Dim iDropoffCnt As Integer


        ' loop thru pets and services - which services selected for each pet??
        For i = 0 To UBound(gBk.aPets) - 1   ' loop thru pets
            ' The per-pet counters count every selected service that has a pickup or dropoff.
            ' alPickupPets and alDropOffPets instead collect each distinct service date across all
            ' pets.
            iPickupCnt = 0
            iDropoffCnt = 0
            For j = 0 To UBound(gBk.aPets(i).aServices) - 1  ' loop thru each selected service for the pet
                If gBk.aPets(i).aServices(j).iPickupNo > 0 Then
                    bFound = False
                    For p = 0 To alPickupPets.Count - 1
                        If alPickupPets.Item(p) = gBk.aPets(i).aServices(j).dDate Then
                            bFound = True
                            Exit For
                        End If
                    Next
                    If Not bFound Then alPickupPets.Add(gBk.aPets(i).aServices(j).dDate)
                    iPickupCnt += 1
                End If
                If gBk.aPets(i).aServices(j).iDropoffNo > 0 Then
                    bFound = False
                    For p = 0 To alDropOffPets.Count - 1
                        If alDropOffPets.Item(p) = gBk.aPets(i).aServices(j).dDate Then
                            bFound = True
                            Exit For
                        End If
                    Next
                    If Not bFound Then alDropOffPets.Add(gBk.aPets(i).aServices(j).dDate)
                    iDropoffCnt += 1
                End If


                ' The peak flag is stored on invoice items as the words "Peak" or "Low". It is
                ' converted back to the letter when rates are matched below.
                If gBk.aPets(i).aServices(j).sPeak = "P" Then
                    sPeak = "Peak"
                ElseIf gBk.aPets(i).aServices(j).sPeak = "L" Then
                    sPeak = "Low"
                Else
                    sPeak = ""
                End If

                For iSrv = 0 To UBound(gBk.avServices) - 1
                    sCodes = gBk.aPets(i).aServices(j).sSrvCodes
                    ' A non-zero position means the booking service's code appears in this pet's
                    ' code string. The same position is passed to fn_service_units to read that
                    ' service's unit count.
                    iPos = fn_InStrService(1, sCodes, gBk.avServices(iSrv).srv_code)
                    If iPos > 0 Then
                        ' service code found in pets record service codes
                        ' find row from tblinvitem which needs units set.
                        bFound = False

                        ' does inv item already exist?
                        For p = 0 To arInv.Count - 1
                            inv = arInv.Item(p)
                            ' Items are merged by pet, peak and service code, so a service
                            ' repeated on several days adds units to one line instead of creating
                            ' new lines. New lines start with a rate and cost of 0; the rate
                            ' lookup below fills them in.
                            If inv.pet_no = gBk.aPets(i).iPetno And inv.ii_peak = sPeak And inv.srv_code = gBk.avServices(iSrv).srv_code Then
                                inv.ii_units += fn_service_units(iPos, sCodes)
                                bFound = True
                                Exit For
                            End If
                        Next

                        ' add new invoice item to array  - what about vat amount and vat2 amount???
                        If Not bFound Then arInv.Add(New InvRecord(gBk.aPets(i).iPetno,
                                                                   gBk.aPets(i).sPetName,
                                                                   gBk.aPets(i).sSpecDesc,
                                                                   gBk.avServices(iSrv).srv_code,
                                                                   0,
                                                                   sPeak, 0,
                                                                   fn_service_units(iPos, sCodes), 0, 0, "S", gBk.avServices(iSrv).srv_vat_percentage, 0, gBk.avServices(iSrv).srv_vat2_percentage, 0))
                    End If
                Next iSrv

            Next j
            ' With rate type "P", each pet gets its own pickup line. The units are that pet's
            ' pickup count, so 2 pickups at 5.00 give a cost of 10.00.
            If iPickupCnt > 0 And sPickupRateType = "P" Then
                arInv.Add(New InvRecord(gBk.aPets(i).iPetno, gBk.aPets(i).sPetName, gBk.aPets(i).sSpecDesc, "PICKUP", 0, "", dblPickupRate, iPickupCnt, dblPickupRate * iPickupCnt, 0, "S", dPickupVAT, 0, dPickupVAT2, 0))
            End If
            If iDropoffCnt > 0 And sDropoffRateType = "P" Then
                arInv.Add(New InvRecord(gBk.aPets(i).iPetno, gBk.aPets(i).sPetName, gBk.aPets(i).sSpecDesc, "DROPOFF", 0, "", dblDropOffRate, iDropoffCnt, dblDropOffRate * iDropoffCnt, 0, "S", dDropoffVAT, 0, dDropoffVAT2, 0))
            End If

            iPickupsNo += iPickupCnt
            iDropoffsNo += iDropoffCnt
        Next i

        ' for pickup no item per booking - calculate per pet per unit nr - pickups selected
        Dim decUnitPrice As Decimal
        If alPickupPets.Count > 0 And sPickupRateType = "B" Then
            For i = 0 To UBound(gBk.aPets) - 1
                decUnitPrice = dblPickupRate / (UBound(gBk.aPets))
                arInv.Add(New InvRecord(gBk.aPets(i).iPetno, gBk.aPets(i).sPetName, gBk.aPets(i).sSpecDesc, "PICKUP", 0, "", decUnitPrice, alPickupPets.Count, decUnitPrice * (alPickupPets.Count), 0, "S", dPickupVAT, 0, dPickupVAT2, 0))
            Next
        End If

        ' for dropoff no item per booking - calculate per pet per unit nr - dropoff selected
        Dim decDropOffUnitPrice As Decimal
        If alDropOffPets.Count > 0 And sDropoffRateType = "B" Then
            For i = 0 To UBound(gBk.aPets) - 1
                decDropOffUnitPrice = dblDropOffRate / (UBound(gBk.aPets))
                arInv.Add(New InvRecord(gBk.aPets(i).iPetno, gBk.aPets(i).sPetName, gBk.aPets(i).sSpecDesc, "DROPOFF", 0, "", decDropOffUnitPrice, alDropOffPets.Count, decDropOffUnitPrice * (alDropOffPets.Count), 0, "S", dDropoffVAT, 0, dDropoffVAT2, 0))
            Next
        End If


        Dim sSql As String = ""
        Dim sDateSqlCrit As String = ""
        Dim dInvStartDate As Date

        ' need to set srv rate on arInv for each record - so loop thru all the pet types
        r = fn_select("select r_date from tblrate where r_date is not null")
        Dim bRateDateFound As Boolean = r.Read()
        If bRateDateFound Then
            dInvStartDate = r.Item(0)
        End If
        r.Close()

        If bRateDateFound Then
            If gBk.dStartDate < dInvStartDate Then
                sDateSqlCrit = " and r_date is null "
            Else
                sDateSqlCrit = " and r_date is not null "
            End If
        End If


        For i = 0 To UBound(gBk.aPets) - 1
            ' set service cost on arInv for each pet and speciality & breed
            sSql = "select 2 as iOrder, r_srv_rate, srv_code, srv_vat_percentage, srv_vat2_percentage, r_peak from tblpet, tblbreed, tblrate, tblservice where pet_breed_no=breed_no and breed_billcat_no=r_key and r_billtype='C' " & sDateSqlCrit & "and r_srv_no=srv_no and pet_no=" & gBk.aPets(i).iPetno
            sSql &= " union select 2, r_srv_rate, srv_code, srv_vat_percentage, srv_vat2_percentage, r_peak from tblpet, tblrate, tblservice where pet_breed_no=r_key and r_billtype='B' " & sDateSqlCrit & "and r_srv_no=srv_no and pet_no=" & gBk.aPets(i).iPetno
            sSql &= " union select 2, r_srv_rate, srv_code, srv_vat_percentage, srv_vat2_percentage, r_peak from tblpet, tblrate, tblservice where pet_spec_no=r_key and r_billtype='A' " & sDateSqlCrit & "and r_srv_no=srv_no and pet_no=" & gBk.aPets(i).iPetno
            ' Lowering weight_min by 0.999 lets fractional weights just under a band's minimum
            ' fall into that band. For example, 10.5 matches a band with minimum 11 because 11 -
            ' 0.999 = 10.001.
            sSql &= " union select 2, r_srv_rate, srv_code, srv_vat_percentage, srv_vat2_percentage, r_peak from tblpet, tblweight, tblrate, tblservice where pet_weight between weight_min - 0.999 and weight_max and weight_no=r_key and r_billtype='W' " & sDateSqlCrit & "and r_srv_no=srv_no and pet_no=" & gBk.aPets(i).iPetno
            sSql &= " union select 2, r_srv_rate, srv_code, srv_vat_percentage, srv_vat2_percentage, r_peak from tblpet, tblrate, tblservice where " & gBk.aPets(i).iRunSize & "=r_key and r_billtype='R' " & sDateSqlCrit & "and r_srv_no=srv_no and pet_no=" & gBk.aPets(i).iPetno
            ' With bOriginalRates, the booking's existing invoice item rates are added with order
            ' 1. "order by 1" makes them come first.
            If gBk.bOriginalRates Then sSql &= " union select 1, ii_rate, srv_code, srv_vat_percentage, srv_vat2_percentage, ii_peak from tblinvitem, tblservice where ii_srv_no=srv_no and srv_code <> 'PICKUP' and srv_code <> 'DROPOFF' and ii_bk_no=" & gBk.iBkNo & " and ii_pet_no=" & gBk.aPets(i).iPetno
            sSql &= " order by 1 "

            r = fn_select(sSql)
            Do While r.Read
                For j = 0 To arInv.Count - 1
                    inv = arInv.Item(j)
                    sPeak = CStr(inv.ii_peak)
                    If sPeak = "Peak" Then
                        sPeak = "P"
                    ElseIf sPeak = "Low" Then
                        sPeak = "L"
                    Else
                        sPeak = ""
                    End If

                    ' Within each row, the loop stops at the first item that matches on pet, peak
                    ' letter and service code.
                    If inv.pet_no = gBk.aPets(i).iPetno And sPeak = r("r_peak") And inv.srv_code = r("srv_code") Then
                        Dim sRate As String
                        Dim iUnits As Integer


                        sRate = CStr(inv.ii_rate)
                        iUnits = CInt(inv.ii_units)
                        ' A rate is set only while the item's rate is still "0", so the earliest
                        ' matching row in the result wins. This keeps the per-pet pickup and
                        ' dropoff rates already set. Both its rate and cost are filled in.
                        If r("srv_code") <> "PICKUP" And r("srv_code") <> "DROPOFF" And sRate = "0" Then
                            inv.ii_rate = r("r_srv_rate")
                            inv.ii_cost = r("r_srv_rate") * iUnits
                        End If
                        Exit For
                    End If
                Next
            Loop
            r.Close()
        Next i


        ' set discounts on arInv for each pet
        For i = 0 To UBound(gBk.aDiscount) - 1
            ' Discounts are matched on the same pet, peak word and service code as the items. A
            ' later discount entry for the same item replaces an earlier one. pr_totals treats the
            ' value as a percentage.
            If gBk.aDiscount(i).sPeak = "P" Then

                sPeak = "Peak"

            ElseIf gBk.aDiscount(i).sPeak = "L" Then
                sPeak = "Low"
            Else
                sPeak = ""
            End If

            For j = 0 To arInv.Count - 1
                inv = arInv.Item(j)
                If inv.pet_no = gBk.aDiscount(i).iPetNo And inv.ii_peak = sPeak And inv.srv_code = gBk.aDiscount(i).sSrvCode Then
                    inv.ii_discount = gBk.aDiscount(i).dValue
                End If
            Next j

        Next i

        ' extras
        For i = 0 To UBound(gBk.aExtras) - 1
            ' Extras are added as line type "E" with pet number 0, carrying their own price,
            ' quantity, total and tax percentages.
            arInv.Add(New InvRecord(0, "", "", gBk.aExtras(i).sDesc, gBk.aExtras(i).iIeNo, "", gBk.aExtras(i).dPrice, gBk.aExtras(i).iQuantity, gBk.aExtras(i).dTotal, 0, "E", gBk.aExtras(i).dVatPercent, 0, gBk.aExtras(i).dVat2Percent, 0))
        Next i

    End Sub


    Private Sub pr_totals()
        ' calculate invoice totals

        Dim i As Integer
        Dim dSub As Double
        Dim dVAT As Double
        Dim dVAT2 As Double
        Dim dDiscPrc As Double
        Dim inv As InvRecord
        Dim dNetAmount As Decimal
        Dim dLineVat As Decimal
        Dim dLineVat2 As Decimal
        Dim dDiscVatAmt As Double
        Dim dDiscVat2Amt As Double

        ' Every accumulator, including the shared service and extras VAT fields, is reset so that
        ' repeated calls do not add to earlier results.
        dSub = 0
        dVAT = 0
        dVAT2 = 0
        dServiceVat = 0
        dServiceVat2 = 0
        dExtrasVat = 0
        dExtrasVat2 = 0
        ' loop thru inv items and calculate line totals and invoice total
        For i = 0 To arInv.Count - 1
            inv = arInv.Item(i)
            ' Each line's cost is recalculated from rate, units and its percentage discount,
            ' replacing any stored cost. For example, 20.00 × 3 with a 10 discount gives 60.00 −
            ' 6.00 = 54.00.
            dNetAmount = inv.ii_rate * inv.ii_units
            dNetAmount -= (dNetAmount * inv.ii_discount) / 100
            inv.ii_cost = dNetAmount
            dSub += dNetAmount
            ' Line VAT is worked out on the discounted cost. Lines of type "S" add to the service
            ' totals and every other line type adds to the extras totals.
            pr_calculate_vat(inv.vat_percentage, inv.vat2_percentage, inv.ii_cost, dLineVat, dLineVat2)
            If inv.line_type = "S" Then
                dServiceVat += dLineVat
                dServiceVat2 += dLineVat2
            Else
                dExtrasVat += dLineVat
                dExtrasVat2 += dLineVat2
            End If
        Next

        ' An amount discount is copied as entered. A percentage discount is applied to the
        ' subtotal, so 10 percent of 200.00 gives 20.00.
        txtSubTotal.EditValue = dSub
        If RadioGroup1.EditValue = "Amount" Then
            txtDiscountTotal.EditValue = txtDiscAmount.EditValue
        Else
            ' percentage entered
            txtDiscountTotal.EditValue = txtSubTotal.EditValue * txtDiscPercent.EditValue / 100

        End If

        ' Each of the four VAT sums is rounded separately before they are combined into tax 1 and
        ' tax 2.
        dServiceVat = fn_roundVAT(dServiceVat)
        dServiceVat2 = fn_roundVAT(dServiceVat2)
        dExtrasVat = fn_roundVAT(dExtrasVat)
        dExtrasVat2 = fn_roundVAT(dExtrasVat2)

        dVAT = dServiceVat + dExtrasVat  ' tax 1
        dVAT2 = dServiceVat2 + dExtrasVat2  ' tax 2
        ' Tax is calculated only when gPrefs(1) is "Y"; otherwise VAT is zero and the total is
        ' simply subtotal minus discount.
        If preferences.gPrefs(1) = "Y" Then
            If RadioGroup1.EditValue = "Amount" Then
                ' An amount discount is turned into a percentage of the subtotal, with a zero
                ' subtotal replaced by 1 to avoid dividing by zero. For example, 10.00 off 200.00
                ' gives 5 percent.
                dDiscPrc = (txtDiscAmount.EditValue * 100) / IIf(dSub = 0, 1, dSub)
            Else
                dDiscPrc = txtDiscPercent.EditValue
            End If

            ' The discount reduces tax in the same proportion. At 5 percent, VAT of 40.00 is
            ' reduced by 2.00, so the tax caption shows 38.00.
            dDiscVatAmt = fn_roundVAT((dVAT * dDiscPrc) / 100)
            dDiscVat2Amt = fn_roundVAT((dVAT2 * dDiscPrc) / 100)

            ssTax1.Caption = String.Format("{0} ({1:c})", preferences.gPrefs(4), dVAT - dDiscVatAmt)
            ssTax2.Caption = String.Format("{0} ({1:c})", preferences.gPrefs(5), dVAT2 - dDiscVat2Amt)
            txtVAT.EditValue = String.Format("{0:c}", dVAT + dVAT2 - dDiscVatAmt - dDiscVat2Amt)
            ' With "gross" pricing the line amounts already include tax, so VAT is not added to
            ' the total. The Net caption then shows the total minus the VAT share.
            If preferences.gPrefs(3) = "gross" Then
                txtTotal.EditValue = fn_roundVAT(txtSubTotal.EditValue - txtDiscountTotal.EditValue)
            Else
                txtTotal.EditValue = fn_roundVAT(txtSubTotal.EditValue - txtDiscountTotal.EditValue + txtVAT.EditValue)
            End If
            ssNet.Caption = String.Format("Net ({0:c})", txtTotal.EditValue - txtVAT.EditValue)
        Else
            txtVAT.EditValue = 0
            txtTotal.EditValue = fn_roundVAT(txtSubTotal.EditValue - txtDiscountTotal.EditValue)
        End If


        ' The amount due is the rounded total minus the paid amount loaded by pr_load_totals.
        txtTotalDue.EditValue = fn_roundVAT(txtTotal.EditValue - txtPaid.EditValue)


    End Sub

End Class
End Namespace
