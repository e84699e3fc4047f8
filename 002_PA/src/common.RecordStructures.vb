Namespace PA
Partial Public Module common

#Region "booking record"

    '-------------------------------------------------------------------------------------------
    'gBk holds the booking the wizard and the booking screens work on.  The arrays are ReDimmed
    'in place (count + 1 slots) and read to UBound - 1.
    '-------------------------------------------------------------------------------------------
    Public gBk As tBooking

    Public Structure tBooking
        Dim iBkNo As Integer, iCustNo As Integer
        Dim sBookingType As String, sStatus As String, sNew As String
        Dim dStartDate As Date, dEndDate As Date, dStartTime As Date, dEndTime As Date
        Dim idays As Integer
        Dim iPickupNo As Integer, iDropOffNo As Integer, iPickupSrvNo As Integer, iDropoffSrvNo As Integer
        Dim sPickupStatus As String, sDropoffStatus As String
        Dim sCustom1 As String, sCustom2 As String, sCustom3 As String, sCustom4 As String, sCustom5 As String, sCustom6 As String, sCustom7 As String, sCustom8 As String, sCustom9 As String
        Dim iTrainingNo As Integer, iTrainItemNo As Integer
        Dim iClubNo As Integer, iClubCount As Integer, sClubName As String
        Dim iEventNo As Integer, iEventPlaces As Integer, sEventName As String, sEventLocation As String, dEventRate As Double, dEventVatPercentage As Double
        Dim dCustDiscount As Double
        Dim sCustTitle As String, sCustSurname As String, sCustAddr2 As String
        Dim dInvDate As Date, iInvNo As Integer
        Dim sNotes As String, sRunLock As String, sAlloc As String, sDay As String
        Dim bOriginalRates As Boolean
        Dim aPets() As tPet
        Dim aExtras() As tExtra
        Dim aDiscount() As tDiscount
        Dim aClubs() As tClubDay
        Dim aRunCount() As tRunCount
        Dim avRuns() As tvRun
        Dim avServices() As tvService
    End Structure

    Public Structure tPet
        Dim iPetno As Integer, iSpecNo As Integer
        Dim sPetName As String, sSpecDesc As String, sBreedDesc As String, sPetWarning As String, sPetGroomer As String, sPetGroomNotes As String
        Dim dStartDate As Date, dEndDate As Date, dStartTime As Date, dEndTime As Date, dCheckInTime As Date, dCheckOutTime As Date
        Dim idays As Integer, iRunSize As Integer
        Dim bGroom As Boolean, bHeating As Boolean, bIsolate As Boolean, bMedication As Boolean
        Dim bNotes As Boolean, bRuns As Boolean, bServices As Boolean
        Dim bPickup As Boolean, dPickupDate As Date, dPickupTime As Date
        Dim bDropoff As Boolean, dDropoffDate As Date, dDropoffTime As Date
        Dim sInitIn As String, sInitOut As String
        Dim aRuns() As tRun
        Dim aServices() As tService
        Dim aNotes() As tNote
        Dim aResources() As tResource
    End Structure

    'one per day of the stay: the run, and the pickup / dropoff location of that day
    Public Structure tRun
        Dim dDate As Date, iRun As Integer, iPickupNo As Integer, iDropoffNo As Integer, sGap As String
    End Structure

    'one per day of the stay: the service codes of the day, e.g. "BATH  WALK(2)  "
    Public Structure tService
        Dim dDate As Date, sSrvCodes As String, sPeak As String, iPickupNo As Integer, iDropoffNo As Integer
    End Structure

    Public Structure tNote
        Dim sSrvCode As String, sNotes As String
    End Structure

    'diary appointment of a pet (a 00:00 start time marks a free slot)
    Public Structure tResource
        Dim iResourceNo As Integer, sDesc As String, dDate As Date, dStartTime As Date, dEndTime As Date
    End Structure

    Public Structure tDiscount
        Dim iPetNo As Integer, iSrvNo As Integer, sSrvCode As String, sPeak As String, dValue As Double, dVAT As Double, dVAT2 As Double
    End Structure

    Public Structure tClubDay
        Dim dDate As Date
    End Structure

    Public Structure tRunCount
        Dim iSpecNo As Integer, sSpecDesc As String, iRunType As Integer, iRunSize As Integer, iRunCount As Integer
    End Structure

    Public Structure tvRun
        Dim run_no As Integer, run_code As String, run_max_no As Integer, run_rs_no As Integer, run_rt_no As Integer, run_spec_no As Integer
    End Structure

    Public Structure tvService
        Dim srv_no As Integer, srv_code As String, srv_desc As String, srv_bk_type As String, srv_bill_type As String, srv_inactive As String, srv_vat_percentage As Double, srv_vat2_percentage As Double
    End Structure

    'an extra charge line of a booking (gExtra, gBk.aExtras)
    Partial Public Structure tExtra
        Dim iIeNo As Integer, iBkNo As Integer, sDesc As String, dPrice As Double, iQuantity As Integer, dTotal As Double, dVatPercent As Double, dVat2Percent As Double
    End Structure

#End Region

#Region "rates and invoice items"

    'rate charged on an invoice line, kept while the lines are rebuilt
    Public Structure tRates
        Dim ii_pet_no As Integer, ii_srv_no As Integer, ii_rate As Decimal, ii_peak As String
    End Structure

    'a service line to be written to tblinvitem
    Public Structure sInvItem
        Dim srv_no As Integer, srv_rate As Double, srv_vat_percentage As Double, srv_vat2_percentage As Double, quantity As Integer, peak As String
    End Structure

#End Region

#Region "clubs and events (combo items)"

    Public Class sClub
        Public club_no As Integer
        Public club_name As String
        Public club_day As String
        Public club_time As String

        Public Overrides Function ToString() As String
            Return club_name & "  (" & Trim(club_day & " " & club_time) & ")"
        End Function
    End Class

    Public Class sEvent
        Public ev_no As Integer
        Public ev_name As String
        Public ev_date As Date
        Public ev_avail As Integer

        Public Overrides Function ToString() As String
            Return String.Format("{0:d}", ev_date) & "  " & ev_name & "  (" & ev_avail & " available)"
        End Function
    End Class

#End Region

#Region "parameterised select"

    'a command on gConn with the values of the ? place holders of sSQL passed in order
    Public Function fn_command(ByVal sSQL As String, ByVal ParamArray aValues() As Object) As OleDb.OleDbCommand
        Dim oCmd As New OleDb.OleDbCommand
        Dim i As Integer

        pr_dump_sql(sSQL)
        If gConn.State <> ConnectionState.Open Then gConn.Open()
        oCmd.Connection = gConn
        oCmd.CommandType = CommandType.Text
        oCmd.CommandText = sSQL
        For i = 0 To UBound(aValues)
            oCmd.Parameters.AddWithValue("p" & i, aValues(i))
        Next
        If gInsideTrans Then oCmd.Transaction = oleDBTrans
        Return oCmd
    End Function

    'like fn_select, with the values of the ? place holders of sSQL passed in order
    Public Function fn_select_param(ByVal sSQL As String, ByVal ParamArray aValues() As Object) As OleDb.OleDbDataReader
        Return fn_command(sSQL, aValues).ExecuteReader
    End Function

    'like fn_select_da, with the values of the ? place holders of sSQL passed in order
    Public Function fn_select_da_param(ByVal sSQL As String, ByVal ParamArray aValues() As Object) As DataTable
        Dim dt As New DataTable
        Dim da As New OleDb.OleDbDataAdapter(fn_command(sSQL, aValues))
        da.Fill(dt)
        Return dt
    End Function

#End Region

End Module
End Namespace
