' Recalculates and stores the money totals of a booking, and fills DevExpress combo boxes with key
' and description pairs read from lookup tables. pr_update_booking_totals first writes discounted
' net amounts onto the booking's item lines. It then reads them back with the extras and the
' booking discount, and writes the summed, VAT-split totals to tblbooking. fn_isnull and fn_iszero
' return SQL text in the dialect chosen by gSQLServer. pr_calculate_vat and fn_roundVAT supply the
' per-line VAT and its rounding, both driven by the shared preferences.gPrefs settings.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Namespace PA
Partial Public Module common

#Region "Bookings"


    ''' <summary>
    ''' All reads and writes go through the global helpers when dbConn is Nothing, otherwise through
    ''' the supplied connection, commands and transaction. A caller inside a transaction must
    ''' therefore pass all four so that the reads see its uncommitted rows.
    ''' </summary>
    Public Sub pr_update_booking_totals(ByVal iBkNo As Integer, Optional ByVal dbConn As OleDbConnection = Nothing, Optional ByVal dbCommRead As OleDbCommand = Nothing, _
        Optional ByVal dbCommWrite As OleDbCommand = Nothing, Optional ByVal oleDBTrans As OleDbTransaction = Nothing)
        Dim rst As OleDbDataReader
        Dim dItemTotal As Double
        Dim dItemVAT As Double
        Dim dItemNET As Double
        Dim dItemVAT2 As Double
        Dim dItemVATAmt1 As Double
        Dim dItemVATAmt2 As Double
        Dim dItemVAT_byItem As Double
        Dim dItemVAT2_byItem As Double
        Dim dExtraTotal As Double
        Dim dExtraVAT As Double
        Dim dExtraNET As Double
        Dim dExtraVAT2 As Double
        Dim dDiscTotBk As Double
        Dim dDiscVAT As Double
        Dim dDiscVAT2 As Double

        ' These receive pr_calculate_vat's ByRef results. When gPrefs(5) is empty the second
        ' output is never assigned, so it stays at its initial 0 and adds nothing to the VAT2
        ' totals.
        Dim dItem_VAT_and_NET_After_Discount As Double
        Dim dItem_VAT2_and_NET_After_Discount As Double

        Dim dBK_Gross_Amt As Double
        Dim iDiaryCount As Integer
        Dim sSQL As String
        Dim dDiscPerc As Double

        '*** Get discount to apply to each item line in booking
        If gSQLServer = "" Then
            ' Each item line's net becomes quantity times rate less its own tbldiscount
            ' percentage, matched on service, pet, peak flag and booking. The left join with a
            ' null replaced by 0 leaves lines without a discount row undiscounted. For example,
            ' quantity 2, rate 10 and disc_value 15 give 20 - 3 = 17 and ii_disc 15.
            sSQL = "update tblinvitem left join tbldiscount on tblinvitem.ii_srv_no = tbldiscount.disc_srv_no and tblinvitem.ii_pet_no = tbldiscount.disc_pet_no and tblinvitem.ii_peak = tbldiscount.disc_peak and tblinvitem.ii_bk_no = tbldiscount.disc_bk_no " & _
                "set ii_net_amt = ii_quantity * ii_rate - (ii_quantity * ii_rate * " & fn_isnull("disc_value", "0") & " / 100), " & _
                "ii_disc = " & fn_isnull("disc_value", "0") & " where ii_bk_no=" & iBkNo
        Else
            ' Same update for the non-empty gSQLServer dialect, which takes the join in an UPDATE
            ' ... FROM clause instead of before SET.
            sSQL = "update tblinvitem set ii_net_amt = ii_quantity * ii_rate - (ii_quantity * ii_rate * " & fn_isnull("disc_value", "0") & " / 100), " & _
                "ii_disc = " & fn_isnull("disc_value", "0") & " from tblinvitem " & _
                "left join tbldiscount on tblinvitem.ii_srv_no = tbldiscount.disc_srv_no and tblinvitem.ii_pet_no = tbldiscount.disc_pet_no and tblinvitem.ii_peak = tbldiscount.disc_peak and tblinvitem.ii_bk_no = tbldiscount.disc_bk_no " & _
                "where ii_bk_no=" & iBkNo
        End If

        ' This write must finish before the select below, because the item totals are summed from
        ' the ii_net_amt values it has just set.
        If dbConn Is Nothing Then
            fn_sql_write(sSQL)
        Else
            fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, sSQL)
        End If

        ' ------- Calculate total cost of services at booking level
        dItemTotal = 0
        dItemVAT = 0
        dItemVAT2 = 0
        sSQL = "select ii_net_amt as net, ii_vat_percentage as vatp, ii_vat2_percentage as vatp2 from tblinvitem where ii_bk_no=" & iBkNo
        If dbConn Is Nothing Then
            rst = fn_select(sSQL)
        Else
            rst = fn_select_thread(dbConn, dbCommRead, oleDBTrans, sSQL)
        End If
        ' VAT is worked out line by line at each line's own rates and summed unrounded. The sum is
        ' then rounded once, so rounding errors do not pile up per line.
        Do While rst.Read
            If preferences.gPrefs(1) = "Y" Then
                pr_calculate_vat(rst("vatp"), rst("vatp2"), rst("net"), dItem_VAT_and_NET_After_Discount, dItem_VAT2_and_NET_After_Discount)
                dItemVAT = dItemVAT + dItem_VAT_and_NET_After_Discount
                dItemVAT2 = dItemVAT2 + dItem_VAT2_and_NET_After_Discount
            End If
            ' The net total is always summed, whatever the VAT setting, since the no-VAT branch of
            ' the final update still needs it.
            dItemTotal = dItemTotal + CDbl(rst("net"))
        Loop
        rst.Close()
        dItemVAT = fn_roundVAT(dItemVAT)
        dItemVAT2 = fn_roundVAT(dItemVAT2)

        ' ------- Calculate total cost of extras at booking level
        dExtraTotal = 0
        dExtraVAT = 0
        ' Extras use the same per-line VAT summing as items, but ie_total is taken as stored; the
        ' per-line discount update above touches item lines only.
        sSQL = "select ie_total as net, ie_vat_percentage as vatp, ie_vat2_percentage as vatp2 from tblinvextra where ie_bk_no=" & iBkNo
        If dbConn Is Nothing Then
            rst = fn_select(sSQL)
        Else
            rst = fn_select_thread(dbConn, dbCommRead, oleDBTrans, sSQL)
        End If
        Do While rst.Read
            If preferences.gPrefs(1) = "Y" Then
                pr_calculate_vat(rst("vatp"), rst("vatp2"), rst("net"), dItem_VAT_and_NET_After_Discount, dItem_VAT2_and_NET_After_Discount)
                dExtraVAT = dExtraVAT + dItem_VAT_and_NET_After_Discount
                dExtraVAT2 = dExtraVAT2 + dItem_VAT2_and_NET_After_Discount
            End If
            dExtraTotal = dExtraTotal + CDbl(rst("net"))
        Loop
        rst.Close()
        dExtraVAT = fn_roundVAT(dExtraVAT)
        dExtraVAT2 = fn_roundVAT(dExtraVAT2)

        dDiscTotBk = 0
        dDiscVAT = 0
        dDiscVAT2 = 0

        ' ------- Calculate amount of discount at booking level
        sSQL = "select bk_disc_value, bk_disc_type from tblbooking where bk_no=" & iBkNo
        If dbConn Is Nothing Then
            rst = fn_select(sSQL)
        Else
            rst = fn_select_thread(dbConn, dbCommRead, oleDBTrans, sSQL)
        End If
        ' If the booking row is missing or its discount value is 0, all three discount figures
        ' stay 0.
        If rst.Read Then
            If rst("bk_disc_value") <> 0 Then
                If preferences.gPrefs(1) = "Y" Then
                    If preferences.gPrefs(3) = "net" Then
                        ' VAT ON NET METHOD
                        If rst("bk_disc_type") = "A" Then
                            ' An amount discount is turned into a percentage of the combined item
                            ' and extra net, so it can be spread over the VAT figures too. For
                            ' example, 10 off a net of 80 + 20 gives 10%, and with VAT of 20 the
                            ' discount VAT is 2. A zero net total is replaced by 1 to avoid
                            ' dividing by zero.
                            dDiscPerc = CDbl(rst("bk_disc_value") * 100) / IIf((dItemTotal + dExtraTotal) = 0, 1, (dItemTotal + dExtraTotal))
                        Else
                            ' Percentage
                            dDiscPerc = rst("bk_disc_value")
                        End If
                        ' The same percentage is taken from the net and from each VAT total, so
                        ' the discount keeps the booking's net to VAT ratio.
                        dDiscTotBk = ((dItemTotal + dExtraTotal) * dDiscPerc / 100)
                        dDiscVAT = ((dItemVAT + dExtraVAT) * dDiscPerc / 100)
                        dDiscVAT2 = ((dItemVAT2 + dExtraVAT2) * dDiscPerc / 100)
                    Else
                        ' VAT ON GROSS METHOD
                        If rst("bk_disc_type") = "A" Then
                            ' Same calculation as the VAT-on-net branch; the two VAT methods
                            ' differ only in how the gross amount is assembled further down.
                            dDiscPerc = CDbl(rst("bk_disc_value") * 100) / IIf((dItemTotal + dExtraTotal) = 0, 1, (dItemTotal + dExtraTotal))
                        Else
                            ' Percentage
                            dDiscPerc = rst("bk_disc_value")
                        End If
                        dDiscTotBk = ((dItemTotal + dExtraTotal) * dDiscPerc / 100)
                        dDiscVAT = ((dItemVAT + dExtraVAT) * dDiscPerc / 100)
                        dDiscVAT2 = ((dItemVAT2 + dExtraVAT2) * dDiscPerc / 100)
                    End If
                Else
                    ' No VAT - don't alter VAT's only Disc Total
                    If rst("bk_disc_type") = "A" Then
                        ' Without VAT, an amount discount is stored as given, with no conversion
                        ' to a percentage.
                        dDiscTotBk = rst("bk_disc_value")
                    Else
                        ' Percentage
                        dDiscTotBk = (dItemTotal + dExtraTotal) * CDbl(rst("bk_disc_value")) / 100
                    End If
                End If
            End If
        End If
        rst.Close()
        ' Discount VAT figures are rounded like the other VAT totals. When VAT is off they are
        ' still 0 here.
        dDiscVAT = fn_roundVAT(dDiscVAT)
        dDiscVAT2 = fn_roundVAT(dDiscVAT2)

        ' ========== update bktot
        sSQL = "select count(d_no) from tbldiary where d_bk_no=" & iBkNo
        If dbConn Is Nothing Then
            rst = fn_select(sSQL)
        Else
            rst = fn_select_thread(dbConn, dbCommRead, oleDBTrans, sSQL)
        End If
        ' A count query always returns one row, so Read is called without testing its result.
        rst.Read()
        iDiaryCount = rst.Item(0)
        rst.Close()

        ' FormatCurrency yields text rounded to the regional currency's decimal places, which the
        ' implicit conversion turns back into a Double. The net and discount totals are therefore
        ' stored rounded in the same way as the VAT totals.
        dItemTotal = FormatCurrency(dItemTotal)
        dExtraTotal = FormatCurrency(dExtraTotal)
        dDiscTotBk = FormatCurrency(dDiscTotBk)

        If preferences.gPrefs(1) = "Y" Then
            If preferences.gPrefs(3) = "net" Then
                ' With VAT added on top of net amounts, gross is net plus every VAT total, less
                ' the discount and its VAT share.
                dBK_Gross_Amt = dItemTotal + dExtraTotal + dItemVAT + dItemVAT2 + dExtraVAT + dExtraVAT2 - dDiscTotBk - dDiscVAT - dDiscVAT2
                ' bk_amt_outstanding is worked out by the database against the bk_paid_amt already
                ' stored in the row, so payments are not read into this method.
                sSQL = "update tblbooking set " & _
                    "bk_net_amt=" & fn_SQLNum(dItemTotal) & "," & _
                    "bk_extra_net_amt=" & fn_SQLNum(dExtraTotal) & "," & _
                    "bk_vat_amt=" & fn_SQLNum(dItemVAT) & "," & _
                    "bk_vat2_amt=" & fn_SQLNum(dItemVAT2) & "," & _
                    "bk_extra_vat_amt=" & fn_SQLNum(dExtraVAT) & "," & _
                    "bk_extra_vat2_amt=" & fn_SQLNum(dExtraVAT2) & "," & _
                    "bk_disc_vat=" & fn_SQLNum(dDiscVAT) & "," & _
                    "bk_disc_vat2=" & fn_SQLNum(dDiscVAT2) & "," & _
                    "bk_disc_total=" & fn_SQLNum(dDiscTotBk) & "," & _
                    "bk_gross_amt=" & fn_SQLNum(dBK_Gross_Amt) & ", " & _
                    "bk_amt_outstanding=" & fn_SQLNum(dBK_Gross_Amt) & " - bk_paid_amt, " & _
                    "bk_diary_count=" & iDiaryCount & " " & _
                    "where bk_no=" & iBkNo
            Else
                ' With VAT-inclusive (gross) amounts the VAT is already inside the net totals, so
                ' only the discount is taken off. The VAT columns are still stored for reporting
                ' the split.
                dBK_Gross_Amt = dItemTotal + dExtraTotal - dDiscTotBk
                sSQL = "update tblbooking set " & _
                    "bk_net_amt=" & fn_SQLNum(dItemTotal) & "," & _
                    "bk_extra_net_amt=" & fn_SQLNum(dExtraTotal) & "," & _
                    "bk_vat_amt=" & fn_SQLNum(dItemVAT) & "," & _
                    "bk_vat2_amt=" & fn_SQLNum(dItemVAT2) & "," & _
                    "bk_extra_vat_amt=" & fn_SQLNum(dExtraVAT) & "," & _
                    "bk_extra_vat2_amt=" & fn_SQLNum(dExtraVAT2) & "," & _
                    "bk_disc_vat=" & fn_SQLNum(dDiscVAT) & "," & _
                    "bk_disc_vat2=" & fn_SQLNum(dDiscVAT2) & "," & _
                    "bk_disc_total=" & fn_SQLNum(dDiscTotBk) & "," & _
                    "bk_gross_amt=" & fn_SQLNum(dBK_Gross_Amt) & ", " & _
                    "bk_amt_outstanding=" & fn_SQLNum(dBK_Gross_Amt) & " - bk_paid_amt, " & _
                    "bk_diary_count=" & iDiaryCount & " " & _
                    "where bk_no=" & iBkNo
            End If
        Else
            ' With VAT switched off, every VAT column is forced to 0 rather than left at earlier
            ' values, and gross is net less the discount.
            sSQL = "update tblbooking set " & _
                "bk_net_amt=" & fn_SQLNum(dItemTotal) & "," & _
                "bk_extra_net_amt=" & fn_SQLNum(dExtraTotal) & "," & _
                "bk_vat_amt=0" & "," & _
                "bk_vat2_amt=0" & "," & _
                "bk_extra_vat_amt=0" & "," & _
                "bk_extra_vat2_amt=0" & "," & _
                "bk_disc_vat=0" & "," & _
                "bk_disc_vat2=0" & "," & _
                "bk_disc_total=" & fn_SQLNum(dDiscTotBk) & "," & _
                "bk_gross_amt=" & fn_SQLNum(dItemTotal + dExtraTotal - dDiscTotBk) & ", " & _
                "bk_amt_outstanding=" & fn_SQLNum(dItemTotal + dExtraTotal - dDiscTotBk) & " - bk_paid_amt, " & _
                "bk_diary_count=" & iDiaryCount & " " & _
                "where bk_no=" & iBkNo
        End If

        ' The totals update is sent last, after every figure it needs has been read and
        ' calculated.
        If dbConn Is Nothing Then
            fn_sql_write(sSQL)
        Else
            fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, sSQL)
        End If

    End Sub

    ''' <summary>
    ''' Returns SQL text, not a value. For example, fn_isnull("disc_value", "0") gives
    ''' "iif(isnull(disc_value),0,disc_value)" when gSQLServer is empty, and " isnull(disc_value, 0)
    ''' " otherwise.
    ''' </summary>
    Public Function fn_isnull(sParam As String, sValue As String) As String
        If gSQLServer = "" Then
            Return "iif(isnull(" & sParam & ")," & sValue & "," & sParam & ")"
        Else
            Return " isnull(" & sParam & ", " & sValue & ") "
        End If
    End Function

    ''' <summary>
    ''' Returns SQL text that yields 0 when sParam is 0, and the sValue expression otherwise.
    ''' Callers can use it to guard an expression that divides by sParam.
    ''' </summary>
    Public Function fn_iszero(sParam As String, sValue As String) As String
        If gSQLServer = "" Then
            Return " iif(" & sParam & "=0,0," & sValue & ")"
        Else
            Return " case when " & sParam & " = 0 then 0 else " & sValue & " end "
        End If
    End Function

    ''' <summary>
    ''' Math.Round with no mode uses round-half-to-even, so an exact 0.125 becomes 0.12, not 0.13.
    ''' </summary>
    Public Function fn_roundVAT(dAmt As Double) As Double
        Return Math.Round(dAmt, 2)
    End Function

    ''' <summary>
    ''' Works out the VAT on one amount through the ByRef outputs. When gPrefs(1) is not "Y",
    ''' neither output is touched and callers keep whatever they passed in. A non-empty gPrefs(5)
    ''' switches on the second rate. In "gross" mode dNet is treated as already containing VAT, so
    ''' the VAT is extracted rather than added.
    ''' </summary>
    Public Sub pr_calculate_vat(ByVal vVatPercent1 As Double, ByVal vVatPercent2 As Double, ByVal dNet As Double, ByRef dVat1 As Double, ByRef dVAT2 As Double)
        Dim dGross As Double
        'Uses the VAT of individual items if it's not a split VAT application
        If preferences.gPrefs(1) = "Y" Then
            Dim dVATPerc = 0.0
            Dim dVATPerc2 = 0.0
            If IsNumeric(vVatPercent1) Then
                dVATPerc = vVatPercent1
            End If

            ' The second rate is read only in split mode; otherwise dVATPerc2 stays 0 and dVAT2 is
            ' never assigned.
            If preferences.gPrefs(5) <> "" Then
                If IsNumeric(vVatPercent2) Then
                    dVATPerc2 = vVatPercent2
                End If
            End If

            If preferences.gPrefs(5) = "" Then
                If preferences.gPrefs(3) = "gross" Then
                    ' Extracts the VAT held inside a VAT-inclusive amount. For example, 20% on 120
                    ' gives 20 * 120 / 120 = 20.
                    dVat1 = dVATPerc * dNet / (100.0# + dVATPerc)
                Else
                    dVat1 = dVATPerc * dNet / 100.0
                End If
            Else
                If preferences.gPrefs(3) = "gross" Then
                    ' The VAT held in the amount is first extracted at the combined rate, then
                    ' shared between the two rates in proportion. For example, 15% and 5% on 120
                    ' give 20, split as 15 and 5. The zero check below guards that proportional
                    ' split; the denominator here is at least 100.
                    dGross = ((dVATPerc + dVATPerc2) * dNet) / (100.0# + dVATPerc + dVATPerc2)

                    ' Avoid divide by zero if VATs = 0
                    If ((dVATPerc + dVATPerc2) = 0.0) Then
                        dVat1 = 0.0
                        dVAT2 = 0.0
                    Else
                        dVat1 = (dGross * dVATPerc) / (dVATPerc + dVATPerc2)
                        dVAT2 = (dGross * dVATPerc2) / (dVATPerc + dVATPerc2)
                    End If
                Else
                    ' In net mode each rate is applied straight to the amount, so the two VATs are
                    ' independent.
                    dVat1 = ((dVATPerc * dNet) / 100.0)
                    dVAT2 = ((dVATPerc2 * dNet) / 100.0)
                End If
            End If
        End If
    End Sub

#End Region

#Region "Common Functions"

    ''' <summary>
    ''' Clears the combo and refills it with comboPair items keyed on the row's first column. The
    ''' table name is matched case-insensitively. For tblbreed and tblrun, strWhere is pasted in as
    ''' a complete clause that must carry its own "where".
    ''' </summary>
    Public Sub pr_PopulateXCombo(ByRef cmbCombo As ComboBoxEdit, ByVal strTable As String, Optional ByVal strWhere As String = "")
        'populates a specific Combo box with these parameters
        Dim strQuery As String = ""
        Dim rstTemp As OleDbDataReader

        cmbCombo.Properties.Items.Clear()

        ' Each case must select the key first and the display text second, because the loop below
        ' reads the columns by position. tblweight reads a third column as well.
        Select Case LCase(strTable)

            Case "tblspecies"
                strQuery = "select spec_no, spec_desc from tblspecies order by spec_desc"
            Case "tblbreed"
                strQuery = "select breed_no, breed_desc from tblbreed " & strWhere & " order by breed_desc"
            Case "tblbillcategory"
                strQuery = "select billcat_no, billcat_desc from tblbillcategory order by billcat_desc"
            Case "tblrunsize"
                strQuery = "select rs_no, rs_desc from tblrunsize order by rs_desc"
            Case "tblrun"
                strQuery = "select run_no, run_code from tblrun " & strWhere & " order by run_code"
            Case "tblweight"
                strQuery = "select weight_no, weight_min, weight_max from tblweight order by weight_min"
            Case "tblinnoculation"
                strQuery = "select inn_no, inn_desc from tblinnoculation order by inn_desc"
            Case "tblcolour"
                strQuery = "select col_no, col_desc from tblcolour order by col_desc"
            Case "tbltitle"
                strQuery = "select title_no, title from tbltitle order by title"
            Case "tblservice"
                strQuery = "select srv_no, srv_code from tblservice order by srv_code"
            Case "tblvatrate"
                strQuery = "select vat_no, vat_percentage from tblvatrate order by vat_percentage"
            Case "tblextra"
                strQuery = "select ex_no, ex_desc from tblextra order by ex_desc"
            Case "tblruntype"
                strQuery = "select rt_no, rt_desc from tblruntype order by rt_desc"
            Case "tbluser"
                ' Only users whose u_state is empty are listed.
                strQuery = "select u_no, u_init from tbluser where u_state='' order by u_init"
            Case "tblpaymentref"
                strQuery = "select pr_no, pr_desc from tblpaymentref order by pr_desc"
            Case "tblpaymenttype"
                strQuery = "select pt_no, pt_desc from tblpaymenttype order by pt_desc"
            Case "tblsource"
                strQuery = "select src_no, src_desc from tblsource order by src_desc"
            Case "tblpickup"
                strQuery = "select pickup_no, pickup_zonecode from tblpickup where pickup_inactive <> 'Y' order by pickup_zonecode"
            Case "tblpickupstatus"
                strQuery = "select ps_no, ps_status from tblpickupstatus order by ps_status"
            Case "tbltraining"
                strQuery = "select tr_no, tr_name from tbltraining order by tr_name"
            Case "tbllocation"
                strQuery = "select loc_no, loc_name from tbllocation order by loc_name"
            Case "tblclub"
                strQuery = "select club_no, club_name from tblclub order by club_name"
            Case "tblevent"
                strQuery = "select ev_no, ev_name from tblevent order by ev_name"

                ' sms message template
            Case "tblsms"
                ' order by 1 sorts templates by number, not by the combined code and text.
                strQuery = "select sms_no, sms_code + ' - ' + " & fn_SQLmemo("sms_text") & " from tblsms order by 1"

            Case "tbladdressbook"
                ' Each distinct category gets the constant key 0, so the key cannot tell the
                ' entries apart; only the text can.
                strQuery = "select distinct 0, abk_category from tbladdressbook order by 1"
            Case "tblscoretype"
                strQuery = "select st_no, st_desc from tblscoretype order by 2"

            Case "tblpetinsurer"
                strQuery = "select pins_no, pins_name + ' (' + pins_postcode + ')  ' + pins_telno_1 from tblpetinsurer order by 2"
            Case "tblvet"
                ' The address parts are joined with comma separators chosen by the fn_iif
                ' conditions on which earlier parts are empty. order by 3 sorts on the plain
                ' practice name, not on the combined address text.
                strQuery = "select vet_no, vet_practice_name + ', ' + vet_addr1 + " & _
                    fn_iif("vet_addr2 =''", "''", fn_iif("vet_addr1=''", "vet_addr2", "', ' + vet_addr2")) & " + " & _
                    fn_iif("vet_addr2a=''", "''", fn_iif("vet_addr1='' and vet_addr2=''", "vet_addr2a", "', ' + vet_addr2a")) & " + " & _
                    fn_iif("vet_addr2b=''", "''", fn_iif("vet_addr1='' and vet_addr2='' and vet_addr2a=''", "vet_addr2b", "', ' + vet_addr2b")) & " + " & _
                    fn_iif("vet_addr3=''", "''", fn_iif("vet_addr1='' and vet_addr2='' and vet_addr2a='' and vet_addr2b=''", "vet_addr3", "', ' + vet_addr3")) & " + " & _
                    fn_iif("vet_postcode=''", "''", fn_iif("vet_addr1='' and vet_addr2='' and vet_addr2a='' and vet_addr2b='' and vet_addr3=''", "vet_postcode", "', ' + vet_postcode")) & " + " & _
                    "' (' + vet_telno_1 + ')' as vet_addr, vet_practice_name from tblvet order by 3 "
            Case "tblcustomer"
                ' Built like the vet list, sorted on the plain surname, and customers with status
                ' 'H' are left out.
                strQuery = "select cust_no, cust_surname + ', ' + cust_addr1 + " & _
                    fn_iif("cust_addr2 =''", "''", fn_iif("cust_addr1=''", "cust_addr2", "', ' + cust_addr2")) & " + " & _
                    fn_iif("cust_addr2a=''", "''", fn_iif("cust_addr1='' and cust_addr2=''", "cust_addr2a", "', ' + cust_addr2a")) & " + " & _
                    fn_iif("cust_addr2b=''", "''", fn_iif("cust_addr1='' and cust_addr2='' and cust_addr2a=''", "cust_addr2b", "', ' + cust_addr2b")) & " + " & _
                    fn_iif("cust_addr3=''", "''", fn_iif("cust_addr1='' and cust_addr2='' and cust_addr2a='' and cust_addr2b=''", "cust_addr3", "', ' + cust_addr3")) & " + " & _
                    fn_iif("cust_postcode=''", "''", fn_iif("cust_addr1='' and cust_addr2='' and cust_addr2a='' and cust_addr2b='' and cust_addr3=''", "cust_postcode", "', ' + cust_postcode")) & " + " & _
                    "' (' + cust_telno_home + ')' as cust_addr, cust_surname from tblcustomer where cust_status <> 'H' order by 3 "
            Case "tblresource"
                ' A missing strWhere shows a message and leaves strQuery empty. The "Invalid table
                ' name" message below is then shown as well, and the combo stays empty.
                If strWhere = "" Then
                    MsgBox("Internal error - No strWhere param passed to pr_PopulateCombo for tblwhere", MsgBoxStyle.Critical)
                Else
                    ' strWhere is matched as a quoted text value, with apostrophes doubled so a
                    ' value containing one does not end the string early.
                    strQuery = "select res_no, res_desc from tblresource where res_bk_type = '" & Replace(strWhere, "'", "''") & "' and res_inactive <> 'Y' order by res_desc"
                End If
            Case "tblfeed"
                If strWhere = "" Then
                    MsgBox("Internal error - No strWhere param passed to pr_PopulateCombo for tblfeed", MsgBoxStyle.Critical)
                Else
                    ' strWhere is inserted unquoted, so it must be a numeric species number.
                    strQuery = "select fd_no, fd_feedtype from tblfeed where fd_spec_no = " & strWhere & " order by fd_feedtype"
                End If
        End Select

        ' The combo was cleared at the start, so an unknown table name leaves it empty after the
        ' message.
        If strQuery <> "" Then
            rstTemp = fn_select(strQuery)
            While rstTemp.Read
                If LCase(strTable) = "tblvatrate" Then
                    ' VAT rates are shown with three decimal places, for example 17.5 as "17.500".
                    cmbCombo.Properties.Items.Add(New comboPair(rstTemp(0), String.Format("{0:n3}", rstTemp(1))))
                ElseIf LCase(strTable) = "tblweight" Then
                    ' Weight bands are shown as "min - max", built from the second and third
                    ' columns.
                    cmbCombo.Properties.Items.Add(New comboPair(rstTemp(0), rstTemp(1) & " - " & rstTemp(2)))
                Else
                    cmbCombo.Properties.Items.Add(New comboPair(rstTemp(0), rstTemp(1)))
                End If
            End While
            rstTemp.Close()
        Else
            MsgBox("Invalid table name passed to pr_PopulateCombo <" & strTable & ">", MsgBoxStyle.Critical)
        End If
    End Sub

#End Region


End Module
End Namespace
