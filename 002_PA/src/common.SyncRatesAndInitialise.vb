' Keeps the rate table in step with services and their lookup tables, writes audit and history
' rows, recalculates a booking's paid and outstanding totals, pulses a cash drawer over serial
' ports, moves collar label text to and from panels, and builds the per-pet daily arrays of the
' global booking gBk. gSQLServer picks the SQL dialect throughout: empty means Access-style
' syntax, anything else SQL Server syntax. The initialise routines size gBk's arrays with ReDim,
' so they must run before pr_reload_run_dates or any lookups that read those arrays. Most loops
' stop at UBound-1, leaving the last ReDim slot unused.
Option Explicit On

Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Imports System.Windows
Imports DevExpress.XtraEditors.Controls
Imports System.Math
Imports DevExpress.XtraGrid
Imports DevExpress.XtraScheduler
Imports System.Threading
Imports System.Security.Cryptography
Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid

Namespace PA
Partial Public Module common
    '-------------------------------------------------------------------------------------------
    'variables
    '-------------------------------------------------------------------------------------------
    Public Const C_DATEEDIT_DELAY As Integer = 1000


    '-------------------------------------------------------------------------------------------
    'Synch all rates with tblBillCategory, tblWeight, tblRunSize, tblService
    '-------------------------------------------------------------------------------------------
    Public Sub pr_synch_rates()
        Dim rsTemp As OleDb.OleDbDataReader
        Dim sSQL As String
        Dim lPrevKey As Integer
        Dim lPrevSrvNo As Integer
        Dim sPrevBillType As String
        Dim sPrevPeak As String

        '-------------------------------------------------------------------------------------------
        'remove rates for deleted services
        '-------------------------------------------------------------------------------------------
        If gSQLServer = "" Then
            ' Access joins the number and bill type with &. SQL Server needs the number cast to
            ' text before using +. Either way, a rate survives only if its service number and bill
            ' type pair still exists in tblservice.
            Call fn_sql_write("delete from tblrate where r_srv_no & r_billtype not in (select srv_no & srv_bill_type from tblservice)")
        Else
            Call fn_sql_write("delete from tblrate where cast(r_srv_no as nvarchar) + r_billtype not in (select cast(srv_no as nvarchar) + srv_bill_type from tblservice)")
        End If

        '-------------------------------------------------------------------------------------------
        'if there are standard rates then add in those withdates
        '-------------------------------------------------------------------------------------------
        rsTemp = fn_select("select r_date from tblrate where r_date is not null")
        ' Any single dated rate counts. Its date is taken as the standard-rate date, which every
        ' newly created rate is also copied to below.
        Dim bStdRates As Boolean = rsTemp.Read
        Dim dStdDate As Date
        If bStdRates Then
            dStdDate = rsTemp(0)
        End If
        rsTemp.Close()

        '-------------------------------------------------------------------------------------------
        'for every key in tblrate with a null date
        'loop through all possible Keys - BillCategories, Weights, RunSizes and match with service
        'Where an entry does not already exist, create it filling in blanks
        '-------------------------------------------------------------------------------------------
        sSQL = "select 1 as r_ix, r_key, r_srv_no, r_billtype, r_peak from tblrate where r_date is null union all "
        ' Each union branch below pairs every key of one lookup table with every service of the
        ' matching bill type (C, W, R, B, A), once for each peak value '', 'P' and 'L'. It tags
        ' each candidate with r_ix 2, while existing undated rates carry r_ix 1.
        sSQL = sSQL & "select 2, billcat_no, srv_no, srv_bill_type, '' from tblbillcategory, tblservice where srv_bill_type='C' union all "
        sSQL = sSQL & "select 2, billcat_no, srv_no, srv_bill_type, 'P' from tblbillcategory, tblservice where srv_bill_type='C' union all "
        sSQL = sSQL & "select 2, billcat_no, srv_no, srv_bill_type, 'L' from tblbillcategory, tblservice where srv_bill_type='C' union all "
        sSQL = sSQL & "select 2, weight_no, srv_no, srv_bill_type, '' from tblweight, tblservice where srv_bill_type='W' union all "
        sSQL = sSQL & "select 2, weight_no, srv_no, srv_bill_type, 'P' from tblweight, tblservice where srv_bill_type='W' union all "
        sSQL = sSQL & "select 2, weight_no, srv_no, srv_bill_type, 'L' from tblweight, tblservice where srv_bill_type='W' union all "
        sSQL = sSQL & "select 2, rs_no, srv_no, srv_bill_type, '' from tblrunsize, tblservice where srv_bill_type='R' union all "
        sSQL = sSQL & "select 2, rs_no, srv_no, srv_bill_type, 'P' from tblrunsize, tblservice where srv_bill_type='R' union all "
        sSQL = sSQL & "select 2, rs_no, srv_no, srv_bill_type, 'L' from tblrunsize, tblservice where srv_bill_type='R' union all "
        sSQL = sSQL & "select 2, breed_no, srv_no, srv_bill_type, '' from tblbreed, tblservice where srv_bill_type='B' union all "
        sSQL = sSQL & "select 2, breed_no, srv_no, srv_bill_type, 'P' from tblbreed, tblservice where srv_bill_type='B' union all "
        sSQL = sSQL & "select 2, breed_no, srv_no, srv_bill_type, 'L' from tblbreed, tblservice where srv_bill_type='B' union all "
        sSQL = sSQL & "select 2, spec_no, srv_no, srv_bill_type, '' from tblspecies, tblservice where srv_bill_type='A' union all "
        sSQL = sSQL & "select 2, spec_no, srv_no, srv_bill_type, 'P' from tblspecies, tblservice where srv_bill_type='A' union all "
        sSQL = sSQL & "select 2, spec_no, srv_no, srv_bill_type, 'L' from tblspecies, tblservice where srv_bill_type='A' "
        ' Sorting on key, service, bill type and peak, then r_ix, puts an existing rate (1)
        ' directly before its matching candidate (2). For example, existing (3,5,'C','P') followed
        ' by candidate (3,5,'C','P') means the candidate is skipped.
        sSQL = sSQL & "order by 2, 3, 4, 5, 1"
        rsTemp = fn_select(sSQL)
        Dim lstRates As New ArrayList
        Do While rsTemp.Read
            ' All rows are buffered before any insert so the reader is closed before fn_sql_write
            ' runs.
            lstRates.Add(New c_rates(rsTemp("r_ix"), rsTemp("r_key"), rsTemp("r_srv_no"), rsTemp("r_billtype"), rsTemp("r_peak")))
        Loop
        rsTemp.Close()
        For Each r As c_rates In lstRates
            If r.r_ix = 1 Then 'valid row - set stored variables
                lPrevKey = r.r_key
                lPrevSrvNo = r.r_srv_no
                sPrevBillType = r.r_billtype
                sPrevPeak = r.r_peak
            Else
                ' The stored values are only updated by r_ix 1 rows. A candidate that differs from
                ' the last existing rate therefore has no rate yet, and gets a zero-rate undated
                ' row.
                If lPrevKey <> r.r_key Or lPrevSrvNo <> r.r_srv_no Or sPrevBillType <> r.r_billtype Or sPrevPeak <> r.r_peak Then
                    'missing row - add it
                    Call fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, " _
                                    & "r_billtype, r_date) " _
                                    & "values (" & r.r_key & "," & r.r_srv_no & ",0,'" _
                                    & r.r_peak & "','" & r.r_billtype & "', null)")
                    ' When a standard-rate date exists, a second zero-rate row dated dStdDate is
                    ' also added, so the new key has a rate in both sets.
                    If bStdRates Then
                        Call fn_sql_write("insert into tblrate (r_key, r_srv_no, r_srv_rate, r_peak, " _
                                        & "r_billtype, r_date) " _
                                        & "values (" & r.r_key & "," & r.r_srv_no & ",0,'" _
                                        & r.r_peak & "','" & r.r_billtype & "', " & fn_SQLdate(dStdDate) & ")")
                    End If
                End If
            End If
        Next
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------------
    'write to audit log table unless the audit preference is set to "Y"
    '
    '   aud_init = gUser
    '   aud_key = lKey                      ie BookingNo
    '   aud_type = sType                    ie Customer or Pet
    '   aud_action = sAction                ie eg New, Modify , Delete
    '   aud_date = today
    '   aud_time = now
    '   aud_amount = cAmount                amount paid to PA i.e. created or adjusted
    '   aud_cust_no = derived from lKey
    '   aud_cust_surname = derived from lKey
    '   aud_bk_start_date = dStart
    '   aud_bk_end_date = dEnd
    '---------------------------------------------------------------------------------------------------------------------------------
    Public Sub pr_audit(ByVal lKey As Integer, ByVal sType As String, ByVal sAction As String, ByVal cAmount As Decimal, ByVal dStart As Date, ByVal dEnd As Date)
        Dim rsTemp As OleDbDataReader
        Dim lCustNo As Integer
        Dim sCustSurname As String

        If gPrefs(124) = "Y" Then
            ' The flag is set even though nothing is written, so callers checking gAuditWritten
            ' behave the same either way.
            gAuditWritten = True
        Else
            If lKey <= 0 Then
                ' Only a warning is shown; the entry is still written with the given key.
                MsgBox("Audit entry failure for lKey", vbExclamation)
            End If

            rsTemp = fn_select("select cust_no, cust_surname from tblcustomer, tblbooking where bk_cust_no=cust_no and bk_no=" & lKey)
            ' When no booking or customer matches the key, the row is stored with customer 0 and
            ' an empty surname.
            If Not rsTemp.Read Then
                lCustNo = 0
                sCustSurname = ""
            Else
                lCustNo = rsTemp("cust_no")
                sCustSurname = rsTemp("cust_surname")
            End If
            rsTemp.Close()

            ' The date and the time go in separate columns; the time is stored as HH:mm text taken
            ' from Now.
            Call fn_sql_write("insert into tblaudit (aud_init, aud_key, aud_type, " _
                                & "aud_action, aud_date, aud_time, aud_amount, aud_cust_no, aud_cust_surname, " _
                                & "aud_bk_start_date, aud_bk_end_date ) " _
                                & "values ('" & fn_Quotes(gUser) & "'," & lKey & ",'" & fn_Quotes(sType) & "','" _
                                & fn_Quotes(sAction) & "', " & fn_SQLdate(Now) & " ,'" & String.Format("{0:HH:mm}", Now) & "'," _
                                & fn_SQLNum(cAmount) & "," & lCustNo & ",'" & fn_Quotes(sCustSurname) & "',  " _
                                & fn_SQLdate(dStart) & " , " & fn_SQLdate(dEnd) & " )")
            gAuditWritten = True
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------
    'Write to history after a report has been emailed, printed or sent as SMS
    '------------------------------------------------------------------------------------------------------------------------------------
    Public Sub pr_history(ByVal sType As String, ByVal sReport As String, ByVal sDestination As String, ByVal sSubject As String, ByVal sMsg As String, ByVal sAttachments As String)
        Dim dDateTime As Date
        Dim lBkNo As Integer, lCustNo As Integer, lPetNo As Integer
        Dim i As Integer

        ' Only these four types are accepted. That is why sType goes into the SQL below without
        ' fn_Quotes.
        If sType <> "SMS" And sType <> "Print" And sType <> "Email Client" And sType <> "Email Direct" Then
            MsgBox("Unknown history type: " & sType, vbCritical)
        Else
            ' Report, destination and subject are cut to 25, 50 and 100 characters before insert;
            ' the message and attachments are not cut.
            sReport = Left(sReport, 25)
            sDestination = Left(sDestination, 50)
            sSubject = Left(sSubject, 100)
            ' One timestamp is taken for the whole call, so every row written for a multi-booking
            ' send shares it.
            dDateTime = Now
            lBkNo = gEmailBkNo
            lCustNo = gEmailCustNo
            lPetNo = gEmailPetNo
            ' With both lists empty, one row is written from the single gEmail pet, customer and
            ' booking numbers.
            If gBkNoList.Count = 0 And gPetNoList.Count = 0 Then
                Call fn_sql_write("insert into tblhistory (hist_pet_no, hist_cust_no, hist_bk_no, hist_date, " _
                                & "hist_user, hist_type, hist_report, hist_destination, hist_subject, hist_msg, hist_attachments ) values (" _
                                & lPetNo.ToString & "," _
                                & lCustNo.ToString & "," _
                                & lBkNo.ToString & "," _
                                & fn_SQLdateTime(dDateTime) & ",'" _
                                & fn_Quotes(gUser) & "','" _
                                & sType & "','" _
                                & fn_Quotes(sReport) & "','" _
                                & fn_Quotes(sDestination) & "','" _
                                & fn_Quotes(sSubject) & "','" _
                                & fn_Quotes(sMsg) & "','" _
                                & fn_Quotes(sAttachments) & "')")
            ElseIf gPetNoList.Count = 0 Then
                ' For a booking-only list, gCustNoList is read at the same index as gBkNoList, so
                ' both lists must be at least as long as gBkNoList, and the pet number is 0.
                For i = 0 To gBkNoList.Count - 1
                    lBkNo = gBkNoList(i)
                    lCustNo = gCustNoList(i)
                    Call fn_sql_write("insert into tblhistory (hist_pet_no, hist_cust_no, hist_bk_no, hist_date, " _
                                    & "hist_user, hist_type, hist_report, hist_destination, hist_subject, hist_msg, hist_attachments ) values (" _
                                    & "0, " _
                                    & lCustNo.ToString & "," _
                                    & lBkNo.ToString & "," _
                                    & fn_SQLdateTime(dDateTime) & ",'" _
                                    & fn_Quotes(gUser) & "','" _
                                    & sType & "','" _
                                    & fn_Quotes(sReport) & "','" _
                                    & fn_Quotes(sDestination) & "','" _
                                    & fn_Quotes(sSubject) & "','" _
                                    & fn_Quotes(sMsg) & "','" _
                                    & fn_Quotes(sAttachments) & "')")
                Next
            Else
                ' The loop count comes from gBkNoList while gPetNoList and gCustNoList are indexed
                ' in parallel, so all three lists must line up entry for entry.
                For i = 0 To gBkNoList.Count - 1
                    lBkNo = gBkNoList(i)
                    lCustNo = gCustNoList(i)
                    lPetNo = gPetNoList(i)
                    Call fn_sql_write("insert into tblhistory (hist_pet_no, hist_cust_no, hist_bk_no, hist_date, " _
                                    & "hist_user, hist_type, hist_report, hist_destination, hist_subject, hist_msg, hist_attachments ) values (" _
                                    & lPetNo.ToString & "," _
                                    & lCustNo.ToString & "," _
                                    & lBkNo.ToString & "," _
                                    & fn_SQLdateTime(dDateTime) & ",'" _
                                    & fn_Quotes(gUser) & "','" _
                                    & sType & "','" _
                                    & fn_Quotes(sReport) & "','" _
                                    & fn_Quotes(sDestination) & "','" _
                                    & fn_Quotes(sSubject) & "','" _
                                    & fn_Quotes(sMsg) & "','" _
                                    & fn_Quotes(sAttachments) & "')")
                Next
            End If
        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------------------------------
    'update paid amount and amount outstanding values for a given booking
    '--------------------------------------------------------------------------------------------------------------------------------
    Public Sub pr_update_booking_paid_amt(ByVal bk_no As Integer)
        Dim rsTemp As OleDbDataReader
        Dim cpay_amount As Double

        'Get amount paid currently
        rsTemp = fn_select("select sum(pay_amount) as pay_amount from tblpayment where pay_bk_no=" & bk_no)
        ' SUM always returns one row, but its value is NULL when the booking has no payments,
        ' hence the zero default.
        rsTemp.Read()
        If IsDBNull(rsTemp("pay_amount")) Then
            cpay_amount = 0
        Else
            cpay_amount = rsTemp("pay_amount")
        End If
        rsTemp.Close()

        'bk_paid_amt is the total money the customer has paid
        'bk_amt_outstanding is the money he owes and is derived from bk_gross_amt (total amount owing excluding refundable deposit (i.e. bk_deposit field)
        Call fn_sql_write("update tblbooking set bk_paid_amt=" & fn_SQLNum(cpay_amount) & ",bk_amt_outstanding=bk_gross_amt-" & fn_SQLNum(cpay_amount) & " where bk_no=" & bk_no)

    End Sub
    ''' <summary>
    ''' Does nothing unless the marker file pa_cashdrawer.txt exists in the data folder. Otherwise
    ''' it writes the text petadmin to every serial port at 9600 baud, 8 data bits, no parity, one
    ''' stop bit.
    ''' </summary>
    Public Sub pr_opencashdrawer()
        Dim ports As String()
        Dim port As String
        Dim mSerialPort As IO.Ports.SerialPort
        Dim sFile As String

        sFile = fn_folder("data") & "\pa_cashdrawer.txt"
        If Not IO.File.Exists(sFile) Then
            Exit Sub
        End If

        Try
            ports = IO.Ports.SerialPort.GetPortNames
            For Each port In ports

                'setup new instance of serial port class
                mSerialPort = New IO.Ports.SerialPort
                mSerialPort.PortName = port
                mSerialPort.BaudRate = 9600
                mSerialPort.Parity = IO.Ports.Parity.None
                mSerialPort.StopBits = IO.Ports.StopBits.One
                mSerialPort.DataBits = 8
                mSerialPort.Handshake = IO.Ports.Handshake.None
                mSerialPort.ReadTimeout = 1000
                mSerialPort.WriteTimeout = 1000

                mSerialPort.Open()          'open ports
                mSerialPort.Write("petadmin")
                mSerialPort.Close()
                mSerialPort.Dispose()
                ' Clearing the variable after each successful port means the Catch only disposes
                ' the port that failed.
                mSerialPort = Nothing

            Next

        Catch ex As Exception
            If mSerialPort IsNot Nothing Then mSerialPort.Dispose()
            MsgBox("Error writing to serial ports.")
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------
    'Define wording and text size for custom fields
    '------------------------------------------------------------------------------------------------
    Public Sub pr_build_collarfields_list(ByVal pPanel As PanelControl, ByVal pFields() As String, ByVal pSizes() As Integer)
        Dim sField As LabelControl
        Dim iPosition As Integer

        ' Every control in the panel is treated as a LabelControl named lbl followed by its
        ' position. The text after the first three characters gives the array index, so lbl4 fills
        ' pFields(4) and pSizes(4).
        For Each sField In pPanel.Controls
            iPosition = Mid(sField.Name, 4)
            If sField.Text <> "" Then
                pFields(iPosition) = sField.Text
                ' The point size is converted to Integer on assignment, so fractional sizes are
                ' rounded.
                pSizes(iPosition) = sField.Font.SizeInPoints
            End If
        Next sField
    End Sub
    '------------------------------------------------------------------------------------------------
    'load custom field wording and text size into the panel's labels
    '------------------------------------------------------------------------------------------------
    Public Sub pr_load_collar_fields(ByVal lCollarNo As Integer, ByVal pPanel As PanelControl)
        Dim rsTemp As OleDbDataReader
        Dim sField As LabelControl

        ' This is the reverse of pr_build_collarfields_list. Each stored row is matched to the
        ' label named lbl plus cf_position, which gets the stored text and font size.
        rsTemp = fn_select("select * from tblcollarfields where cf_collar_no=" & lCollarNo)
        Do While rsTemp.Read
            For Each sField In pPanel.Controls
                If sField.Name = "lbl" & CStr(rsTemp("cf_position")) Then
                    sField.Text = rsTemp("cf_desc")
                    ' A new Font is built because a font's size cannot be changed in place; the
                    ' family and style are kept.
                    sField.Font = New Font(sField.Font.FontFamily, rsTemp("cf_fontsize"), sField.Font.Style)
                End If
            Next
        Loop
        rsTemp.Close()
    End Sub
    ''' <summary>
    ''' These four functions give the interval argument for DATEPART/DATEADD-style calls. Access
    ''' takes it as a quoted string such as 'ww', while SQL Server takes a bare keyword such as ww.
    ''' </summary>
    Public Function fn_datepart_ww() As String
        fn_datepart_ww = IIf(gSQLServer = "", "'ww'", "ww")
    End Function
    Public Function fn_datepart_n() As String
        fn_datepart_n = IIf(gSQLServer = "", "'n'", "n")
    End Function
    Public Function fn_datepart_d() As String
        fn_datepart_d = IIf(gSQLServer = "", "'d'", "d")
    End Function
    Public Function fn_datepart_yyyy() As String
        fn_datepart_yyyy = IIf(gSQLServer = "", "'yyyy'", "yyyy")
    End Function
    ''' <summary>
    ''' Focuses the first grid row whose field equals iVal. If none matches, the focused row is left
    ''' unchanged.
    ''' </summary>
    Public Sub pr_set_row(ByVal view As GridView, ByVal fieldname As String, ByVal iVal As Integer)
        Dim i As Integer
        For i = 0 To view.RowCount - 1
            If view.GetRowCellValue(i, fieldname) = iVal Then
                view.FocusedRowHandle = i
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns the abbreviated day name of the current culture, for example Mon.
    ''' </summary>
    Public Function fn_dayofweek(ByVal sDate As Date) As String
        Return String.Format("{0:ddd}", sDate)
    End Function

#Region "License checking"
    Public Sub pr_valid_key()
        ' A failed check shows the message and closes the application.
        If Not fn_valid_key() Then
            MsgBox("Database timeout error - please contact us for instructions on how to fix this.", MsgBoxStyle.Critical)
            Application.Exit()
        End If
    End Sub
    Private Function fn_valid_key() As Boolean
        Dim iKey11th As Integer
        Dim iKey7th As Integer
        Dim iKey4th As Integer
        Dim iKey3rd As Integer
        Dim iKey8th As Integer
        Dim iKey13th As Integer
        Dim iCheckKey1 As Integer
        Dim iCheckKey2 As Integer

        ' An empty unlock code, or fewer than 20 seconds since start, is accepted without
        ' checking.
        If gUnlock = "" Or iSecsFromStart < 20 Then     '20 second trial
            Return True
        End If
        If Len(gUnlock) < 14 Then
            Return False
        End If
        If Not IsNumeric(gUnlock) Then
            Return False
        End If
        ' The variable names do not match the positions read; go by the Mid offsets. Each single
        ' digit becomes an Integer through implicit conversion, which the IsNumeric test above
        ' allows.
        iKey11th = Mid(gUnlock, 1, 1)
        iKey7th = Mid(gUnlock, 6, 1)
        iKey4th = Mid(gUnlock, 7, 1)
        iKey13th = Mid(gUnlock, 12, 1)
        iKey8th = Mid(gUnlock, 11, 1)
        iKey3rd = Mid(gUnlock, 2, 1)

        ' Two check digits are derived from four other digits, each result taken mod 10. The key
        ' is valid only when both match the digits at positions 11 and 2.
        iCheckKey1 = ((iKey11th * iKey7th) + iKey4th + iKey13th) Mod 10
        iCheckKey2 = ((iKey13th + 1) * (iKey4th + 2) + iKey7th + iKey11th) Mod 10

        Return iKey8th = iCheckKey1 And iKey3rd = iCheckKey2
    End Function
#End Region

    Public Function fn_use_diary() As Boolean
        Dim bGroom As Boolean
        Dim i As Integer

        bGroom = False
        ' Only boarding bookings can use the diary. For those, the result is True as soon as any
        ' pet in the loop range has grooming set.
        If gBk.sBookingType <> "Boarding" Then
            Return bGroom
        End If
        For i = 0 To UBound(gBk.aPets) - 1
            If Not bGroom Then
                bGroom = gBk.aPets(i).bGroom
            End If
        Next

        Return bGroom
    End Function
    Public Sub pr_initialise_service_dates()
        Dim rsTemp As OleDb.OleDbDataReader
        Dim i As Integer
        Dim j As Integer
        Dim dDate As Date

        '-------------------------------------------------------------------------------------------
        'for every visit for every pet create an array of services for each day of the visit.  This array
        'can then be used to perform fast lookups to see if a pet is having a service on a particular day
        '-------------------------------------------------------------------------------------------
        For i = 0 To UBound(gBk.aPets) - 1
            ' ReDim without Preserve wipes any earlier services. idays days give idays+1 slots,
            ' and only the first idays are filled. For example, idays 3 gives dates start, start+1
            ' and start+2.
            ReDim gBk.aPets(i).aServices(gBk.aPets(i).idays)
            gBk.aPets(i).bServices = True
            For j = 0 To gBk.aPets(i).idays - 1
                dDate = DateAdd(DateInterval.Day, j, gBk.aPets(i).dStartDate)
                gBk.aPets(i).aServices(j).dDate = dDate
                gBk.aPets(i).aServices(j).sSrvCodes = ""
            Next
        Next

        '-------------------------------------------------------------------------------------------
        'load holidays into array.
        'there are two types of holiday - Public and Peak as defined in tblHoliday
        'always take the highest of the 2 values
        '-------------------------------------------------------------------------------------------
        rsTemp = fn_select("select h_date, h_state from tblholiday " _
         & "where h_state in ('P','L') and h_date between " _
         & " " & fn_SQLdate(gBk.dStartDate) & " " _
         & " and " _
         & " " & fn_SQLdate(gBk.dEndDate) & " ")
        ' Each holiday date sets sPeak on the matching day of every pet whose visit covers it.
        ' Days with no holiday keep the default value from ReDim.
        Do While rsTemp.Read
            For i = 0 To UBound(gBk.aPets) - 1
                For j = 0 To UBound(gBk.aPets(i).aServices) - 1
                    If gBk.aPets(i).aServices(j).dDate = CDate(rsTemp("h_date")) Then
                        gBk.aPets(i).aServices(j).sPeak = rsTemp("h_state")
                        Exit For
                    End If
                Next
            Next
        Loop
        rsTemp.Close()

    End Sub
    Public Sub pr_initialise_service_notes()
        Dim i As Integer, j As Integer

        'create service notes array for each pet
        For i = 0 To UBound(gBk.aPets) - 1
            ' One note slot is made per service, and this loop runs to UBound inclusive. Each note
            ' carries its service code so notes can be found by code.
            ReDim gBk.aPets(i).aNotes(UBound(gBk.avServices))
            gBk.aPets(i).bNotes = True
            For j = 0 To UBound(gBk.avServices)
                gBk.aPets(i).aNotes(j).sSrvCode = gBk.avServices(j).srv_code
            Next
        Next
    End Sub
    Public Sub pr_initialise_run_dates(Optional ByVal sGap As String = "")
        Dim i As Integer, j As Integer
        Dim dDate As Date

        'create array of rundate for every pet
        'only for boarders
        For i = 0 To UBound(gBk.aPets) - 1
            ' One run entry per day of the pet's visit. Run, pickup and dropoff start at -1, and
            ' the gap text comes from the caller.
            ReDim gBk.aPets(i).aRuns(gBk.aPets(i).idays)
            gBk.aPets(i).bRuns = True
            For j = 0 To UBound(gBk.aPets(i).aRuns) - 1
                dDate = DateAdd(DateInterval.Day, j, gBk.aPets(i).dStartDate)
                gBk.aPets(i).aRuns(j).dDate = dDate
                gBk.aPets(i).aRuns(j).iRun = -1
                gBk.aPets(i).aRuns(j).sGap = sGap
                gBk.aPets(i).aRuns(j).iPickupNo = -1                'initialise pickups and dropoff location info for each day
                gBk.aPets(i).aRuns(j).iDropoffNo = -1
            Next j
        Next i
    End Sub
    ''' <summary>
    ''' Copies run, gap, pickup and dropoff from a saved pet array into gBk by matching pet number
    ''' and then date. gBk's aRuns must already be built by pr_initialise_run_dates. Saved pets
    ''' without bRuns are skipped, and days missing from the saved array keep their initial values.
    ''' </summary>
    Public Sub pr_reload_run_dates(ByVal aPets() As tPet)
        Dim iPet As Integer, i As Integer, j As Integer, iDate As Integer

        'reload run dates from stored arraay
        For i = 0 To UBound(gBk.aPets) - 1
            For j = 0 To UBound(aPets) - 1
                If gBk.aPets(i).iPetno = aPets(j).iPetno And aPets(j).bRuns Then
                    For iPet = 0 To UBound(gBk.aPets(i).aRuns) - 1
                        For iDate = 0 To UBound(aPets(j).aRuns) - 1
                            If gBk.aPets(i).aRuns(iPet).dDate = aPets(j).aRuns(iDate).dDate Then
                                gBk.aPets(i).aRuns(iPet).iRun = aPets(j).aRuns(iDate).iRun
                                gBk.aPets(i).aRuns(iPet).sGap = aPets(j).aRuns(iDate).sGap
                                gBk.aPets(i).aRuns(iPet).iPickupNo = aPets(j).aRuns(iDate).iPickupNo
                                gBk.aPets(i).aRuns(iPet).iDropoffNo = aPets(j).aRuns(iDate).iDropoffNo
                            End If
                        Next
                    Next
                End If
            Next
        Next

    End Sub
    Public Sub pr_initialise_run_count()
        Dim rsTemp As OleDbDataReader
        Dim i As Integer, j As Integer

        'add a row in aRunCount for each species so that we can use the array to look up the run type and run size used for that species
        rsTemp = fn_select("select count(spec_no) from tblspecies")
        If rsTemp.Read = True Then
            ' The array gets one slot per species plus the spare ReDim slot; species are then
            ' filled in order of description.
            ReDim gBk.aRunCount(rsTemp(0))
        Else
            ReDim gBk.aRunCount(-1)
        End If
        rsTemp.Close()
        i = 0
        rsTemp = fn_select("select spec_no, spec_desc from tblspecies order by spec_desc")
        Do While rsTemp.Read
            gBk.aRunCount(i).iSpecNo = rsTemp("spec_no")
            gBk.aRunCount(i).sSpecDesc = rsTemp("spec_desc")
            gBk.aRunCount(i).iRunCount = 0
            i = i + 1
        Loop
        rsTemp.Close()
        ' Active runs are counted per species and run type, sorted by count ascending. Each later
        ' row for a species overwrites the earlier one, so the most common type wins. For example,
        ' rows (2,1,3) then (2,4,5) leave species 2 with run type 4.
        rsTemp = fn_select("select rsp_spec_no, run_rt_no, count(run_rt_no) " &
                           "from tblrun, tblrunspec " &
                           "where run_no=rsp_run_no and run_inactive <> 'Y' " &
                           "group by rsp_spec_no, run_rt_no " &
                           "order by 3")
        Do While rsTemp.Read
            For i = 0 To gBk.aRunCount.Count - 1
                If rsTemp("rsp_spec_no") = gBk.aRunCount(i).iSpecNo Then
                    gBk.aRunCount(i).iRunType = rsTemp("run_rt_no")
                    Exit For
                End If
            Next
        Loop
        rsTemp.Close()
        ' This uses the same last-row-wins rule as above, applied to run sizes, so each species
        ' ends with the run size found on most of its active runs.
        rsTemp = fn_select("select rsp_spec_no, run_rs_no, count(run_rs_no) " &
                           "from tblrun, tblrunspec " &
                           "where run_no=rsp_run_no and run_inactive <> 'Y' " &
                           "group by rsp_spec_no, run_rs_no " &
                           "order by 3")
        Do While rsTemp.Read
            For i = 0 To gBk.aRunCount.Count - 1
                If rsTemp("rsp_spec_no") = gBk.aRunCount(i).iSpecNo Then
                    gBk.aRunCount(i).iRunSize = rsTemp("run_rs_no")
                    Exit For
                End If
            Next
        Loop
        rsTemp.Close()
    End Sub
    Public Sub pr_initialise_resources()
        Dim rsTemp As OleDb.OleDbDataReader
        Dim i As Integer

        '-------------------------------------------------------------------------------------------
        'for every Pet Create an array of eligible Diary Resources for the Pet Run Type.
        '-------------------------------------------------------------------------------------------
        For i = 0 To UBound(gBk.aPets) - 1
            ' Every pet starts with an empty resource array, which is what pets without diary
            ' entries keep.
            ReDim gBk.aPets(i).aResources(-1)
        Next

        rsTemp = fn_select("select count(d_pet_no) as d_count, d_pet_no from tbldiary where d_bk_no=" & gBk.iBkNo & " group by d_pet_no")
        Do While rsTemp.Read
            For i = 0 To UBound(gBk.aPets) - 1
                If gBk.aPets(i).iPetno = rsTemp("d_pet_no") Then
                    ' Only the array size is set here: one slot per diary entry this booking has
                    ' for the pet, plus the spare slot. The entries themselves are not filled.
                    ReDim gBk.aPets(i).aResources(rsTemp("d_count"))
                    Exit For
                End If
            Next
        Loop
        rsTemp.Close()

    End Sub

End Module
End Namespace
