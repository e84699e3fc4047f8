' Turns a booking's recorded services into invoice item rows, adds pickup and drop-off charges,
' recounts places taken on training items and events, and checks whether billed rates still match
' the rate table. The pricing queries join service items to tblrate through the rate types that
' the global gRate flags enable. A split on the first dated rate decides whether undated or dated
' rates apply. pr_insert_invitems builds its query with fn_invitems_sql, while
' pr_insert_pickup_dropoff works from the booking held in gBk rather than from the database.
' fn_rates_have_changed compares stored invoice rows with current rates and returns to its caller
' the answer the user gives in fn_rates_message.
Imports System.Data.OleDb
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler

Namespace PA
Partial Public Module common

#Region "Invoices"

    ''' <summary>
    ''' Builds one grouped select per enabled rate type and joins them with union. Each row is a
    ''' service, its rate, both VAT percentages and the peak flag, with quantity as the summed units
    ''' of that pet's service items on the booking. Returns an empty string when no rate flag is
    ''' set. sFutureSQL is spliced into every branch just before the rate-to-service join, so it
    ''' must begin with " and" and end with a space, or be empty.
    ''' </summary>
    Private Function fn_invitems_sql(ByVal iBkNo As Integer, ByVal iPetNo As Integer, ByVal sFutureSQL As String) As String
        'returns sql for the billed service items of a pet, by each rate type in use
        Dim sSQL As String = ""

        ' Category rates reach tblrate through the pet's breed and that breed's billing category
        ' (breed_billcat_no = r_key).
        If gRateCategory Then
            sSQL = "select SUM(si_units) as quantity, srv_no, r_srv_rate, srv_vat_percentage, srv_vat2_percentage, si_peak from tblserviceitem, tblservice, tblpet, tblbreed, tblrate where pet_breed_no=breed_no and breed_billcat_no=r_key " & sFutureSQL & "and r_srv_no=srv_no and si_srv_no=srv_no and si_peak=r_peak and r_billtype='C' and si_bk_no=" & iBkNo & " and si_pet_no=" & iPetNo & " and pet_no=" & iPetNo & " group by srv_no, r_srv_rate, srv_vat_percentage, srv_vat2_percentage, si_peak "
        End If

        If gRateBreed Then
            ' The union keyword is added only after an earlier branch, so the first enabled branch
            ' starts the statement; union also drops rows that are identical across branches.
            If sSQL <> "" Then
                sSQL &= " union "
            End If
            ' Breed rates key directly on the pet's breed number.
            sSQL &= "select SUM(si_units) as quantity, srv_no, r_srv_rate, srv_vat_percentage, srv_vat2_percentage, si_peak from tblserviceitem, tblservice, tblpet, tblrate where pet_breed_no=r_key " & sFutureSQL & "and r_srv_no=srv_no and si_srv_no=srv_no and si_peak=r_peak and r_billtype='B' and si_bk_no=" & iBkNo & " and si_pet_no=" & iPetNo & " and pet_no=" & iPetNo & " group by srv_no, r_srv_rate, srv_vat_percentage, srv_vat2_percentage, si_peak "
        End If

        ' Animal rates key on the pet's species number.
        If gRateAnimal Then
            If sSQL <> "" Then
                sSQL &= " union "
            End If
            sSQL &= "select SUM(si_units) as quantity, srv_no, r_srv_rate, srv_vat_percentage, srv_vat2_percentage, si_peak from tblserviceitem, tblservice, tblpet, tblrate where pet_spec_no=r_key " & sFutureSQL & "and r_srv_no=srv_no and si_srv_no=srv_no and si_peak=r_peak and r_billtype='A' and si_bk_no=" & iBkNo & " and si_pet_no=" & iPetNo & " and pet_no=" & iPetNo & " group by srv_no, r_srv_rate, srv_vat_percentage, srv_vat2_percentage, si_peak "
        End If

        If gRateRunsize Then
            If sSQL <> "" Then
                sSQL &= " union "
            End If
            ' Run size rates key on the run size of this pet's booking items on the same booking,
            ' so tblbookingitem joins in here only.
            sSQL &= "select SUM(si_units) as quantity, srv_no, r_srv_rate, srv_vat_percentage, srv_vat2_percentage, si_peak from tblserviceitem, tblservice, tblpet, tblbookingitem, tblrate where bi_bk_no=" & iBkNo & " and bi_pet_no=pet_no and bi_rs_no=r_key " & sFutureSQL & "and r_srv_no=srv_no and si_srv_no=srv_no and si_peak=r_peak and r_billtype='R' and si_bk_no=" & iBkNo & " and si_pet_no=" & iPetNo & " and pet_no=" & iPetNo & " group by srv_no, r_srv_rate, srv_vat_percentage, srv_vat2_percentage, si_peak "
        End If

        If gRateWeight Then
            If sSQL <> "" Then
                sSQL &= " union "
            End If
            ' Weight rates pick the band whose range holds the pet's weight, with the lower bound
            ' lowered by 0.999: a band from 10 to 20 matches weights from 9.001 up to 20.
            sSQL &= "select SUM(si_units) as quantity, srv_no, r_srv_rate, srv_vat_percentage, srv_vat2_percentage, si_peak from tblserviceitem, tblservice, tblpet, tblweight, tblrate where pet_weight between weight_min - 0.999 and weight_max and weight_no=r_key " & sFutureSQL & "and r_srv_no=srv_no and si_srv_no=srv_no and si_peak=r_peak and r_billtype='W' and si_bk_no=" & iBkNo & " and si_pet_no=" & iPetNo & " and pet_no=" & iPetNo & " group by srv_no, r_srv_rate, srv_vat_percentage, srv_vat2_percentage, si_peak "
        End If

        Return sSQL

    End Function

    ''' <summary>
    ''' Writes one tblinvitem row per priced service group of one pet on one booking. With no dbConn
    ''' it uses the shared fn_select and fn_sql_write helpers. When dbConn is given, every read and
    ''' write goes through the supplied connection, commands and transaction, so the inserts take
    ''' part in the caller's transaction.
    ''' </summary>
    Public Sub pr_insert_invitems(ByVal iBkNo As Integer, ByVal iPetno As Integer, Optional dbConn As OleDbConnection = Nothing, Optional dbCommRead As OleDbCommand = Nothing, Optional dbCommWrite As OleDbCommand = Nothing, Optional oleDBTrans As OleDbTransaction = Nothing)

        Dim sSQL As String
        Dim aCalcs As New ArrayList
        Dim dAmt As Double
        Dim i As Integer
        Dim rs As OleDbDataReader
        Dim dFirstRateDate As DateTime
        Dim dRateDateFrom As DateTime, dRateDateTo As DateTime
        Dim iOldMethodRecords As Integer
        Dim dTotalAmt As Double
        Dim sFutureSQL As String = ""
        Dim sInvItem As sInvItem

        'get date for which new rates were applied
        dRateDateFrom = #1/1/1970#
        ' Both dates stay at 1 Jan 1970 when the min or max below comes back null.
        dRateDateTo = #1/1/1970#
        dFirstRateDate = New Date

        ' Any row means dated rates exist; only the first row the reader returns is used as the
        ' changeover date, since no ordering is applied.
        sSQL = "select r_date from tblrate where r_date is not null"
        If dbConn Is Nothing Then
            rs = fn_select(sSQL)
        Else
            rs = fn_select_thread(dbConn, dbCommRead, oleDBTrans, sSQL)
        End If
        Dim bRateWithDates As Boolean = rs.Read
        If bRateWithDates Then
            dFirstRateDate = rs(0)
        End If
        rs.Close()

        If bRateWithDates Then

            ' The date span covers every service item on the booking, across all pets, not just
            ' iPetno.
            sSQL = "select min(si_date), max(si_date) from tblserviceitem where si_bk_no=" & iBkNo
            If dbConn Is Nothing Then
                rs = fn_select(sSQL)
            Else
                rs = fn_select_thread(dbConn, dbCommRead, oleDBTrans, sSQL)
            End If

            rs.Read()
            If Not IsDBNull(rs(0)) Then
                dRateDateFrom = rs(0)
            End If
            If Not IsDBNull(rs(1)) Then
                dRateDateTo = rs(1)
            End If
            rs.Close()

        End If

        ' Store the past in a string before we store the future
        If Not bRateWithDates Then
            ' Example, with a changeover date on the 5th: items from the 1st to the 4th use
            ' undated rates, and items from the 5th to the 10th use dated rates. Items from the
            ' 3rd to the 10th straddle the date and fall to the undated-rate branch below. With no
            ' dated rates at all, no r_date filter is applied.
            sSQL = fn_invitems_sql(iBkNo, iPetno, "")
        ElseIf dRateDateTo < dFirstRateDate Then
            sSQL = fn_invitems_sql(iBkNo, iPetno, " and r_date is null ")
        ElseIf dRateDateFrom >= dFirstRateDate Then
            sSQL = fn_invitems_sql(iBkNo, iPetno, " and r_date is not null ")
        Else
            ' The past is in a different billing period to the future.  The past will be recorded in a different way (slightly flawed).
            sSQL = fn_invitems_sql(iBkNo, iPetno, " and r_date is null ")
        End If

        ' The order by follows the last union branch, so it sorts the combined result.
        sSQL &= " order by srv_no, si_peak"
        If dbConn Is Nothing Then
            rs = fn_select(sSQL)
        Else
            rs = fn_select_thread(dbConn, dbCommRead, oleDBTrans, sSQL)
        End If

        While rs.Read

            sInvItem = New sInvItem
            sInvItem.srv_no = rs("srv_no")
            sInvItem.srv_rate = rs("r_srv_rate")
            ' Null VAT percentages become 0 so that the numeric inserts below always get a value.
            sInvItem.srv_vat_percentage = IIf(IsDBNull(rs("srv_vat_percentage")), 0, rs("srv_vat_percentage"))
            sInvItem.srv_vat2_percentage = IIf(IsDBNull(rs("srv_vat2_percentage")), 0, rs("srv_vat2_percentage"))
            sInvItem.quantity = rs("quantity")
            sInvItem.peak = rs("si_peak")

            ' All rows are collected and the reader is closed before any insert, so no reader is
            ' still open when the writes run.
            aCalcs.Add(sInvItem)
        End While
        rs.Close()

        iOldMethodRecords = 0
        dTotalAmt = 0.0

        For i = 0 To aCalcs.Count - 1
            ' Net amount is quantity times rate, e.g. 3 units at 12.50 give 37.50; VAT is not
            ' applied here, only its percentages are stored.
            dAmt = aCalcs.Item(i).quantity * aCalcs.Item(i).srv_rate
            ' Quantity passes through fn_SQLInt as a string, the rate, net and VAT values pass
            ' through fn_SQLNum, and the peak flag is quoted as text.
            sSQL = "insert into tblinvitem " _
            & "(ii_bk_no,ii_pet_no,ii_srv_no,ii_quantity,ii_rate,ii_net_amt,ii_vat_percentage,ii_vat2_percentage,ii_peak) " _
            & "values (" & iBkNo & "," & iPetno & "," & aCalcs.Item(i).srv_no _
             & "," & fn_SQLInt(CStr(aCalcs.Item(i).quantity)) _
             & "," & fn_SQLNum(CDbl(aCalcs.Item(i).srv_rate)) _
             & "," & fn_SQLNum(dAmt) _
             & "," & fn_SQLNum(CDbl(aCalcs.Item(i).srv_vat_percentage)) _
             & "," & fn_SQLNum(CDbl(aCalcs.Item(i).srv_vat2_percentage)) _
             & ",'" & aCalcs.Item(i).peak & "')"
            If dbConn Is Nothing Then
                fn_sql_write(sSQL)
            Else
                fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, sSQL)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds pickup and drop-off charges for the booking held in gBk, which must already be loaded
    ''' for iBkNo. Rate type "P" charges each pet per service carrying a pickup or drop-off. Rate
    ''' type "B" charges each distinct date once and spreads that charge across the pets. Any other
    ''' rate type, or a pickup number with no matching row, inserts nothing.
    ''' </summary>
    Public Sub pr_insert_pickup_dropoff(ByVal iBkNo As Integer)

        Dim i, j, k As Integer
        Dim bFound As Boolean
        Dim rs As OleDbDataReader
        Dim sSQL As String
        Dim iPickupSrvNo, iDropoffSrvNo As Integer
        Dim iTotalPickups, iTotalDropoffs As Integer
        Dim dDropoffVatPerc, dDropoffVat2Perc, dPickupVatPerc, dPickupVat2Perc As Decimal
        Dim dPickupRate, dDropoffRate As Decimal
        Dim sPickupRateType, sDropoffRateType As String

        iPickupSrvNo = 0
        dPickupRate = 0.0
        sPickupRateType = ""
        dPickupVatPerc = 0.0
        dPickupVat2Perc = 0.0

        iDropoffSrvNo = 0
        dDropoffRate = 0.0
        sDropoffRateType = ""
        dDropoffVatPerc = 0.0
        dDropoffVat2Perc = 0.0

        If gBk.iPickupNo > 0 Then
            ' The rate, rate type and VAT come from the pickup row chosen on the booking; the
            ' service number comes from the service coded PICKUP.
            rs = fn_select("select * from tblpickup, tblservice where srv_code='PICKUP' and pickup_no=" & gBk.iPickupNo)
            If rs.Read Then
                iPickupSrvNo = rs("srv_no")
                dPickupRate = rs("pickup_rate")
                sPickupRateType = rs("pickup_ratetype")
                dPickupVatPerc = rs("srv_vat_percentage")
                dPickupVat2Perc = rs("srv_vat2_percentage")
            End If
            rs.Close()
        End If

        If gBk.iDropOffNo > 0 Then
            rs = fn_select("select * from tblpickup, tblservice where srv_code='DROPOFF' and pickup_no=" & gBk.iDropOffNo)
            If rs.Read Then
                iDropoffSrvNo = rs("srv_no")
                dDropoffRate = rs("pickup_rate")
                sDropoffRateType = rs("pickup_ratetype")
                dDropoffVatPerc = rs("srv_vat_percentage")
                dDropoffVat2Perc = rs("srv_vat2_percentage")
            End If
            rs.Close()
        End If

        ' The date lists are shared across all pets, so two pets picked up on the same day count
        ' as one date.
        Dim aPickupDates As ArrayList = New ArrayList
        Dim aDropoffDates As ArrayList = New ArrayList
        Dim iPickupsForPet As Integer = 0
        Dim iDropoffsForPet As Integer = 0
        iTotalPickups = 0
        iTotalDropoffs = 0
        ' The loop stops at UBound - 1, so the element at the upper bound of aPets is not visited;
        ' the same holds for each pet's aServices.
        For i = 0 To UBound(gBk.aPets) - 1
            iPickupsForPet = 0
            iDropoffsForPet = 0

            For j = 0 To UBound(gBk.aPets(i).aServices) - 1

                If gBk.aPets(i).aServices(j).iPickupNo > 0 Then
                    bFound = False
                    For k = 0 To aPickupDates.Count - 1
                        ' This linear search keeps aPickupDates free of duplicates, while the
                        ' per-pet counter still counts every pickup service, including repeated
                        ' dates.
                        If aPickupDates.Item(k) = gBk.aPets(i).aServices(j).dDate Then
                            bFound = True
                            Exit For
                        End If
                    Next
                    If Not bFound Then aPickupDates.Add(gBk.aPets(i).aServices(j).dDate)
                    iPickupsForPet += 1
                End If

                If gBk.aPets(i).aServices(j).iDropoffNo > 0 Then
                    bFound = False
                    For k = 0 To aDropoffDates.Count - 1
                        If aDropoffDates.Item(k) = gBk.aPets(i).aServices(j).dDate Then
                            bFound = True
                            Exit For
                        End If
                    Next
                    If Not bFound Then aDropoffDates.Add(gBk.aPets(i).aServices(j).dDate)
                    iDropoffsForPet += 1
                End If

            Next

            ' Per-pet charge, e.g. rate 10 with three pickup services for this pet gives quantity
            ' 3 and net 30. Peak is written as an empty string.
            If iPickupsForPet > 0 And sPickupRateType = "P" Then
                sSQL = "insert into tblinvitem " _
                & "(ii_bk_no,ii_pet_no,ii_srv_no,ii_quantity,ii_rate,ii_net_amt,ii_vat_percentage,ii_vat2_percentage,ii_peak) " _
                & "values (" & iBkNo & "," & gBk.aPets(i).iPetno & "," & iPickupSrvNo _
                 & "," & iPickupsForPet _
                 & "," & fn_SQLNum(Convert.ToDouble(dPickupRate)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dPickupRate * iPickupsForPet)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dPickupVatPerc)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dPickupVat2Perc)) _
                 & ",'')"
                fn_sql_write(sSQL)

            End If

            If iDropoffsForPet > 0 And sDropoffRateType = "P" Then
                sSQL = "insert into tblinvitem " _
                & "(ii_bk_no,ii_pet_no,ii_srv_no,ii_quantity,ii_rate,ii_net_amt,ii_vat_percentage,ii_vat2_percentage,ii_peak) " _
                & "values (" & iBkNo & "," & gBk.aPets(i).iPetno & "," & iDropoffSrvNo _
                 & "," & iDropoffsForPet _
                 & "," & fn_SQLNum(Convert.ToDouble(dDropoffRate)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dDropoffRate * iDropoffsForPet)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dDropoffVatPerc)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dDropoffVat2Perc)) _
                 & ",'')"
                fn_sql_write(sSQL)

            End If

            iTotalPickups = iTotalPickups + iPickupsForPet
            iTotalDropoffs = iTotalDropoffs + iDropoffsForPet

        Next

        ' The booking-level charge runs only after every pet has been scanned, so the distinct
        ' date count is final.
        If aPickupDates.Count > 0 And sPickupRateType = "B" Then
            For i = 0 To UBound(gBk.aPets) - 1
                ' The rate is divided by UBound(gBk.aPets), the number of pets the loop visits.
                ' For example, rate 12 across three pets with two distinct dates gives each pet
                ' rate 4, quantity 2 and net 8, which totals 24 for the booking. The division sits
                ' inside the loop, so it never runs when no pets are visited.
                Dim dNetAmt As Decimal = dPickupRate / UBound(gBk.aPets)

                sSQL = "insert into tblinvitem " _
                & "(ii_bk_no,ii_pet_no,ii_srv_no,ii_quantity,ii_rate,ii_net_amt,ii_vat_percentage,ii_vat2_percentage,ii_peak) " _
                & "values (" & iBkNo & "," & gBk.aPets(i).iPetno & "," & iPickupSrvNo _
                 & "," & aPickupDates.Count _
                 & "," & fn_SQLNum(Convert.ToDouble(dNetAmt)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dNetAmt * aPickupDates.Count)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dPickupVatPerc)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dPickupVat2Perc)) _
                 & ",'')"
                fn_sql_write(sSQL)
            Next
        End If

        If aDropoffDates.Count > 0 And sDropoffRateType = "B" Then
            For i = 0 To UBound(gBk.aPets) - 1

                ' Same split as for pickups, using the drop-off rate and the count of distinct
                ' drop-off dates.
                Dim dNetAmt As Decimal = dDropoffRate / UBound(gBk.aPets)

                sSQL = "insert into tblinvitem " _
                & "(ii_bk_no,ii_pet_no,ii_srv_no,ii_quantity,ii_rate,ii_net_amt,ii_vat_percentage,ii_vat2_percentage,ii_peak) " _
                & "values (" & iBkNo & "," & gBk.aPets(i).iPetno & "," & iDropoffSrvNo _
                 & "," & aDropoffDates.Count _
                 & "," & fn_SQLNum(Convert.ToDouble(dNetAmt)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dNetAmt * aDropoffDates.Count)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dDropoffVatPerc)) _
                 & "," & fn_SQLNum(Convert.ToDouble(dDropoffVat2Perc)) _
                 & ",'')"
                fn_sql_write(sSQL)
            Next
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Recounts places taken on a training item as the number of booking items on live training
    ''' bookings that point at it, and stores that count in ti_taken. When iTiNo is 0 and iBkNo is
    ''' set, the training item is first read from the booking; when it still ends up 0, nothing is
    ''' written.
    ''' </summary>
    Public Sub pr_sync_training(ByVal iTiNo As Integer, ByVal iBkNo As Integer)
        Dim rs As OleDbDataReader
        If iTiNo = 0 And iBkNo <> 0 Then
            rs = fn_select("select bk_ti_no from tblbooking where bk_no = " & iBkNo)
            rs.Read()
            iTiNo = rs("bk_ti_no")
            rs.Close()
        End If
        If iTiNo <> 0 Then
            ' Booking items are counted, not bookings, so a booking with two pets takes two
            ' places. Only bookings of type T with status blank, V or O count.
            rs = fn_select("select count(bi_bk_no) as booked from tblbooking, tblbookingitem where bk_no = bi_bk_no and bk_type='T' and bk_status in ('','V','O') and bk_ti_no=" & iTiNo)
            rs.Read()
            Dim iBooked As Integer = rs("booked")
            rs.Close()
            fn_sql_write("update tbltrainitem set ti_taken=" & iBooked & " where ti_no=" & iTiNo)
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for events, except that places are summed from bk_ev_places on each live event
    ''' booking and stored in ev_taken.
    ''' </summary>
    Public Sub pr_sync_events(ByVal iEvNo As Integer, ByVal iBkNo As Integer)
        Dim rs As OleDbDataReader
        If iEvNo = 0 And iBkNo <> 0 Then
            rs = fn_select("select bk_ev_no from tblbooking where bk_no = " & iBkNo)
            rs.Read()
            iEvNo = rs("bk_ev_no")
            rs.Close()
        End If
        If iEvNo <> 0 Then
            rs = fn_select("select sum(bk_ev_places) as booked from tblbooking where bk_type='E' and bk_status in ('','V','O') and bk_ev_no=" & iEvNo)
            rs.Read()
            Dim iBooked As Integer
            ' The sum over no matching bookings comes back null, which is stored as 0.
            If IsDBNull(rs("booked")) Then
                iBooked = 0
            Else
                iBooked = rs("booked")
            End If
            rs.Close()
            fn_sql_write("update tblevent set ev_taken=" & iBooked & " where ev_no=" & iEvNo)
        End If

    End Sub

    ''' <summary>
    ''' Returns No when no billed rate differs, otherwise whatever fn_rates_message returns: Yes to
    ''' keep original rates, No to use current rates, Cancel to abort. Both sides are reduced to
    ''' distinct pet, service, rate and peak tuples and then compared pairwise.
    ''' </summary>
    Public Function fn_rates_have_changed(ByVal iBkNo As Integer) As DialogResult

        Dim rs As OleDbDataReader
        Dim sSQL As String
        Dim sFutureSQL As String = ""
        Dim dFirstRateDate As DateTime
        Dim sc As tRates()
        Dim r As tRates()
        Dim i, j As Integer
        Dim dBookingInvoiceDate As DateTime
        Dim iPickupSrvNo, iDropoffSrvNo As Integer
        Dim iTotalCount As Integer

        fn_rates_have_changed = DialogResult.No

        'First check whether rates have changed and whether any new records inserted.
        rs = fn_select("select r_date from tblrate where r_date is not null")
        Dim bRateWithDates As Boolean = rs.Read
        If bRateWithDates Then
            dFirstRateDate = rs(0)
        End If
        rs.Close()

        ' The rate period is judged from the booking's start date alone, not from service item
        ' dates as in pr_insert_invitems, so a booking that straddles the changeover is compared
        ' against dated rates.
        If bRateWithDates Then
            rs = fn_select("select bk_start_date from tblbooking where bk_no=" & iBkNo)
            rs.Read()
            dBookingInvoiceDate = rs(0)
            rs.Close()

            If dBookingInvoiceDate < dFirstRateDate Then
                sFutureSQL = " and r_date is null "
            Else
                sFutureSQL = " and r_date is not null "
            End If

        End If

        ' These service numbers exclude pickup and drop-off rows, whose rates come from tblpickup
        ' and have no tblrate counterpart.
        rs = fn_select("select srv_no from tblservice where srv_code='PICKUP'")
        rs.Read()
        iPickupSrvNo = rs("srv_no")
        rs.Close()

        rs = fn_select("select srv_no from tblservice where srv_code='DROPOFF'")
        rs.Read()
        iDropoffSrvNo = rs("srv_no")
        rs.Close()

        ' Get all billed items (excluding pickup / dropoff)
        sSQL = "select distinct ii_pet_no, ii_srv_no, ii_rate, ii_peak from tblinvitem" _
        & " where ii_bk_no=" & iBkNo _
        & " and ii_srv_no <> " & iPickupSrvNo _
        & " and ii_srv_no <> " & iDropoffSrvNo

        ' The query runs twice, once to count rows and again to fill an array of that size. ReDim
        ' to the count leaves one empty slot at the upper bound, which the comparison loops skip
        ' by stopping at UBound - 1.
        rs = fn_select(sSQL)
        iTotalCount = 0
        While rs.Read
            iTotalCount = iTotalCount + 1
        End While
        rs.Close()

        ReDim sc(iTotalCount)

        rs = fn_select(sSQL)
        iTotalCount = 0
        While rs.Read
            sc(iTotalCount).ii_pet_no = rs("ii_pet_no")
            sc(iTotalCount).ii_srv_no = rs("ii_srv_no")
            sc(iTotalCount).ii_rate = rs("ii_rate")
            sc(iTotalCount).ii_peak = rs("ii_peak")

            iTotalCount = iTotalCount + 1
        End While
        rs.Close()

        ' Get all billed items which should be charged at current rates
        sSQL = "select distinct pet_no, r_srv_no, r_srv_rate, r_peak"
        ' Current rates cover all five rate types regardless of the gRate flags, using the same
        ' joins as fn_invitems_sql; union removes duplicate tuples across them.
        sSQL &= " from tblbookingitem, tblpet, tblbreed, tblrate"
        sSQL &= " where pet_breed_no=breed_no and breed_billcat_no=r_key and r_billtype='C' " & sFutureSQL _
            & "and pet_no=bi_pet_no and bi_bk_no=" & iBkNo

        sSQL &= " union"
        sSQL &= " select distinct pet_no, r_srv_no, r_srv_rate, r_peak"
        sSQL &= " from tblbookingitem, tblpet, tblrate"
        sSQL &= " where pet_breed_no=r_key and r_billtype='B' " & sFutureSQL _
            & "and pet_no=bi_pet_no and bi_bk_no=" & iBkNo

        sSQL &= " union"
        sSQL &= " select distinct pet_no, r_srv_no, r_srv_rate, r_peak"
        sSQL &= " from tblbookingitem, tblpet, tblrate"
        sSQL &= " where pet_spec_no=r_key and r_billtype='A' " & sFutureSQL _
            & "and pet_no=bi_pet_no and bi_bk_no=" & iBkNo

        sSQL &= " union"
        sSQL &= " select distinct pet_no, r_srv_no, r_srv_rate, r_peak"
        sSQL &= " from tblbookingitem, tblpet, tblweight, tblrate"
        sSQL &= " where pet_weight between weight_min - 0.999 and weight_max " & sFutureSQL _
            & "and weight_no=r_key and r_billtype='W' and pet_no=bi_pet_no and bi_bk_no=" & iBkNo

        sSQL &= " union"
        sSQL &= " select distinct pet_no, r_srv_no, r_srv_rate, r_peak"
        sSQL &= " from tblbookingitem, tblpet, tblrate"
        sSQL &= " where bi_rs_no=r_key and r_billtype='R' " & sFutureSQL _
            & "and pet_no=bi_pet_no and bi_bk_no=" & iBkNo

        rs = fn_select(sSQL)
        iTotalCount = 0
        While rs.Read
            iTotalCount = iTotalCount + 1
        End While
        rs.Close()

        ReDim r(iTotalCount)

        rs = fn_select(sSQL)
        iTotalCount = 0
        While rs.Read
            r(iTotalCount).ii_pet_no = rs("pet_no")
            r(iTotalCount).ii_srv_no = rs("r_srv_no")
            r(iTotalCount).ii_rate = rs("r_srv_rate")
            r(iTotalCount).ii_peak = rs("r_peak")

            iTotalCount = iTotalCount + 1
        End While
        rs.Close()

        'check array contents against each other for differences.

        For i = 0 To UBound(sc) - 1
            ' A change is any pair with the same pet, service and peak but a different rate. A
            ' service present on only one side is not flagged, and the first matching pair ends
            ' the search.
            For j = 0 To UBound(r) - 1
                If sc(i).ii_pet_no = r(j).ii_pet_no _
                AndAlso sc(i).ii_srv_no = r(j).ii_srv_no _
                AndAlso sc(i).ii_rate <> r(j).ii_rate _
                AndAlso sc(i).ii_peak = r(j).ii_peak Then
                    ' The dialog's answer is returned at once, so the user is asked at most once
                    ' per call.
                    fn_rates_have_changed = fn_rates_message()
                    Exit Function
                End If
            Next
        Next

    End Function

    ''' <summary>
    ''' Asks whether to keep original rates. The MsgBox result is held as a DialogResult, which
    ''' relies on the two enumerations sharing numeric values.
    ''' </summary>
    Private Function fn_rates_message() As DialogResult

        ' Cancel is the default button, so pressing Enter aborts.
        fn_rates_message = MsgBox("Rates have changed since this booking was entered." _
        & ControlChars.NewLine & "Do you want to use the original rates in calculating the invoice?" _
        & ControlChars.NewLine & ControlChars.NewLine _
        & "Click ""Yes"" to use the original rates." _
        & ControlChars.NewLine _
        & "Click ""No"" to use the newer current rates." _
        & ControlChars.NewLine _
        & "Click ""Cancel"" to abort this action.", vbYesNoCancel + vbQuestion + vbDefaultButton3)

        ' Yes only shows a notice and is returned unchanged.
        If fn_rates_message = DialogResult.Yes Then
            MsgBox("Original rates will be used for services in this booking." _
            & ControlChars.NewLine _
            & "PLEASE NOTE: services that you add to this booking will use the newer current rates.", vbInformation)

        ElseIf fn_rates_message = DialogResult.No Then

            ' Choosing current rates needs a second confirmation with Cancel as the default. OK is
            ' turned into No, while Cancel is returned as Cancel and so aborts just like Cancel in
            ' the first dialog.
            fn_rates_message = MsgBox("The invoice totals will be re-calculated using current rates." _
            & ControlChars.NewLine _
            & "If you save these changes you cannot then revert back to the original rates." _
            & ControlChars.NewLine _
            & "Click ""OK"" to continue or cancel to go back.", vbCritical + vbOKCancel + vbDefaultButton2)
            If fn_rates_message = DialogResult.OK Then
                fn_rates_message = DialogResult.No
            End If
        End If

    End Function
End Module
End Namespace
