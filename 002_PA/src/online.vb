Imports System.IO.Compression
Imports System.Net
Imports System.Web


Namespace PA
Module online
    ''' <summary>
    ''' Set while a sync run is in progress. pr_online returns at once while it is True, so two runs
    ''' never share the module's connection, command and transaction fields at the same time.
    ''' </summary>
    Public gOnline As Boolean = False
    ''' <summary>
    ''' Holds the message of the last exception the sync code caught, including FTP retry messages.
    ''' Nothing here clears it, so it still shows the latest failure after a later run succeeds.
    ''' </summary>
    Public gOnlineError As String = ""
    ''' <summary>
    ''' pr_add_booking raises this after each booking it inserts. Nothing in this module lowers it
    ''' again.
    ''' </summary>
    Public gNewOnlineBooking As Boolean = False
    ''' <summary>
    ''' pr_process_checkin raises this after each check-in line it applies. Like gNewOnlineBooking,
    ''' it is never lowered here.
    ''' </summary>
    Public gNewCheckInUpdates As Boolean = False
    ''' <summary>
    ''' Receives one display name for each customer created from a new-info line. The name is made
    ''' of title, forename and surname in the order they arrived. Entries are only ever appended
    ''' here.
    ''' </summary>
    Public gNewCustomers As New ArrayList
    ''' <summary>
    ''' Per-day availability boards for pr_put_availability. The list is filled once with 552
    ''' entries (day offsets 0 to 551) and the same entries are reused by every later export in the
    ''' process.
    ''' </summary>
    Private arAvail As New ArrayList
    ''' <summary>
    ''' Per-species counts for the HTML calendar writer. run_count is the capacity, and thecount(ix)
    ''' is the number booked on the day ix days after today. fn_calendar_color compares the two.
    ''' </summary>
    Private Class c_avail
        Public Property spec_desc() As Object
            Get
                Return _spec_desc
            End Get
            Set(ByVal value As Object)
                ' Setting a species description starts a fresh set of counts, so entries 0 through
                ' 399 of the day array are zeroed here. spec_desc has to be assigned before
                ' thecount is filled.
                _spec_desc = value
                For ix As Integer = 0 To 399
                    _thecount(ix) = 0
                Next
            End Set
        End Property
        Public Property thedate() As Object
            Get
                Return _thedate
            End Get
            Set(ByVal value As Object)
                _thedate = value
            End Set
        End Property
        Public Property run_code() As Object
            Get
                Return _run_code
            End Get
            Set(ByVal value As Object)
                _run_code = value
            End Set
        End Property
        Public Property run_no() As Object
            Get
                Return _run_no
            End Get
            Set(ByVal value As Object)
                _run_no = value
            End Set
        End Property
        Public Property run_count() As Object
            Get
                Return _run_count
            End Get
            Set(ByVal value As Object)
                _run_count = value
            End Set
        End Property
        ''' <summary>
        ''' Default indexed property, so an instance can be read as a(ix). The index is a day offset
        ''' into _thecount and must lie between 0 and 400.
        ''' </summary>
        Default Public Property thecount(ByVal ix As Integer) As Object
            Get
                Return _thecount(ix)
            End Get
            Set(ByVal value As Object)
                _thecount(ix) = value
            End Set
        End Property
        Private _spec_desc As String
        Private _thedate As Date
        Private _run_code As String
        Private _run_no As Integer
        Private _run_count As Integer
        ''' <summary>
        ''' An upper bound of 400 gives 401 elements, indexes 0 through 400.
        ''' </summary>
        Private _thecount(400) As Short
    End Class
    ''' <summary>
    ''' Transaction shared by every helper call in this module. Each download routine begins it on
    ''' dbConn, the per-line routines pass it to every read and write, and it is committed or rolled
    ''' back once per batch.
    ''' </summary>
    Private oleDBTrans As OleDb.OleDbTransaction

    ''' <summary>
    ''' Module-level connection kept across runs. pr_online reconnects it only when it is not open,
    ''' and closes it at the end of a run that raised no exception.
    ''' </summary>
    Private dbConn As New OleDb.OleDbConnection
    ''' <summary>
    ''' Reads and writes go through two separate command objects, and every helper call in the
    ''' module reuses them together with dbConn.
    ''' </summary>
    Private dbCommRead As New OleDb.OleDbCommand
    Private dbCommWrite As New OleDb.OleDbCommand

    ''' <summary>
    ''' Entry point for one sync run; ipParam chooses the work. "" runs all four steps. "get" and
    ''' "put" run the booking download or upload plus the matching check-in step. "force_get" and
    ''' "force_put" run only the check-in step. Check-in steps run only when gPrefs(49) is "Y". An
    ''' exception stops the remaining steps and is stored in gOnlineError and logged. The run still
    ''' clears gOnline and restores the protocol setting afterwards.
    ''' </summary>
    Public Sub pr_online(ByVal ipParam As Object)
        Dim Current_Protocols As Integer

        If gOnline Then Exit Sub
        gOnline = True

        ' ServicePointManager.SecurityProtocol applies to the whole process. The value in force
        ' before the run is saved here and put back at the end, including after a failure.
        Current_Protocols = ServicePointManager.SecurityProtocol

        Try
            ' An already open connection is reused as it is. Otherwise the connection string is
            ' blanked before pr_connect is asked to connect it again.
            If dbConn.State <> ConnectionState.Open Then
                dbConn.ConnectionString = ""
                Call pr_connect(dbConn, False)
            End If
            ' TLS 1.0, 1.1 and 1.2 are enabled only for the web and FTP requests made during this
            ' run.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls Or SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12
            ' Downloads run before uploads. Bookings, customers and check-in edits received in
            ' this run are therefore already stored, with their confirmation flags raised, when
            ' the upload files are generated. Their keys go back in the same run.
            If ipParam = "" Or ipParam = "get" Then Call pr_online_get()
            If ipParam = "" Or ipParam = "put" Then Call pr_online_put()
            If gPrefs(49) = "Y" Then
                If ipParam = "" Or ipParam = "get" Or ipParam = "force_get" Then Call pr_online_get_checkin()
                If ipParam = "" Or ipParam = "put" Or ipParam = "force_put" Then Call pr_online_put_checkin()
            End If
            ' Reached only when every step succeeded. After an exception the connection stays
            ' open, and the next run reuses it.
            dbConn.Close()
        Catch exc As Exception
            gOnlineError = exc.Message
            pr_debug(gOnlineError)
        End Try

        ' Cleared outside the Try so that a failed run does not block every later run.
        gOnline = False
        ServicePointManager.SecurityProtocol = Current_Protocols
    End Sub

    ''' <summary>
    ''' Downloads check-in edits made online and applies them in one transaction. Each response line
    ''' is handed to pr_process_checkin. A line containing &lt;&lt;&lt;ERROR&gt;&gt;&gt; stops the
    ''' read but keeps the lines already applied. An exception on any line rolls back the whole
    ''' batch and leaves gOnlineError set. The request times out after 5000 ms, and gPrefs(31) is
    ''' sent as the user query value.
    ''' </summary>
    Private Sub pr_online_get_checkin()
        Dim sUrl As String

        sUrl = inifile.fn_service_url("OnlineURL", "https://lanrelix.example") & "/checkin/export_checkin.php?source=lanrelix&user=" & gPrefs(31)
        Dim req As System.Net.WebRequest = System.Net.WebRequest.Create(sUrl)
        req.Timeout = 5000
        Dim res As System.Net.WebResponse
        ' GetResponse throws on a timeout or an HTTP error status. The exception reaches pr_online
        ' before any transaction is opened, so nothing is written.
        res = req.GetResponse


        Dim responseStream As IO.Stream = res.GetResponseStream()
        Dim responseReader As New IO.StreamReader(responseStream)
        Dim str As String

        str = responseReader.ReadLine

        ' The transaction opens only after the response has arrived, so a failed request never
        ' leaves a transaction open.
        oleDBTrans = dbConn.BeginTransaction()
        Try
            ' VB string comparison treats Nothing and "" as equal. Both the end of the stream and
            ' a blank line therefore end the batch.
            While str <> vbNullString
                If InStr(str, "<<<ERROR>>>") > 0 Then
                    Exit While
                End If
                Call pr_process_checkin(str)
                str = responseReader.ReadLine
            End While
        Catch exc As Exception
            gOnlineError = exc.Message
            oleDBTrans.Rollback()
            responseReader.Close()
            Exit Sub
        End Try
        ' The commit happens only after the whole response has been read. A download lands
        ' completely, up to any error marker, or not at all.
        oleDBTrans.Commit()
        oleDBTrans.Dispose()
        responseReader.Close()
        res.Close()

        res = Nothing
        req = Nothing

    End Sub


    ''' <summary>
    ''' Applies one pipe-separated check-in line. Lines tagged "exp" carry an edit: arr(1) is the
    ''' confirmation key, arr(2) the booking number and arr(4) the kind of record, with record
    ''' fields from arr(5) on. Any other line is a signed check-in form. Every line that gets
    ''' through its writes adds a tblonlinecheckinconfirm row with occ_send 'Y'.
    ''' pr_put_checkin_confirms later uploads those keys.
    ''' </summary>
    Private Sub pr_process_checkin(ByVal str As String)
        ' Split keeps empty fields, so positions stay fixed. A line with too few fields throws on
        ' the first missing index, and the whole batch rolls back.
        Dim arr() As String = Split(str, "|")
        Dim Qry As String

        Dim dr As OleDb.OleDbDataReader

        If arr(0) = "exp" Then
            Dim ckkey As Integer = CInt(arr(1))
            Dim bk_no As Integer = CInt(arr(2))
            Dim code As String = arr(3)
            Select Case arr(4)
                Case "customer"
                    ' Customer edits overwrite the name, address, phone and contact columns from
                    ' arr(6) to arr(22) for customer arr(5). Each text value goes through
                    ' fn_Quotes before it is placed inside its quoted literal. CInt on the key
                    ' throws for non-numeric text, which rolls back the batch.
                    Qry = "update tblcustomer set cust_title = '" & fn_Quotes(arr(6)) _
                                                & "',cust_forename = '" & fn_Quotes(arr(7)) _
                                                & "',cust_surname = '" & fn_Quotes(arr(8)) _
                                                & "',cust_addr1 = '" & fn_Quotes(arr(9)) _
                                                & "',cust_addr2 = '" & fn_Quotes(arr(10)) _
                                                & "',cust_addr2a = '" & fn_Quotes(arr(11)) _
                                                & "',cust_addr2b = '" & fn_Quotes(arr(12)) _
                                                & "',cust_addr3 = '" & fn_Quotes(arr(13)) _
                                                & "',cust_postcode = '" & fn_Quotes(arr(14)) _
                                                & "',cust_telno_home = '" & fn_Quotes(arr(15)) _
                                                & "',cust_telno_work = '" & fn_Quotes(arr(16)) _
                                                & "',cust_telno_mobile = '" & fn_Quotes(arr(17)) _
                                                & "',cust_telno_mobile2 = '" & fn_Quotes(arr(18)) _
                                                & "',cust_contact_name = '" & fn_Quotes(arr(19)) _
                                                & "',cust_contact_telno = '" & fn_Quotes(arr(20)) _
                                                & "',cust_contact2_name = '" & fn_Quotes(arr(21)) _
                                                & "',cust_contact2_telno = '" & fn_Quotes(arr(22)) _
                                                & "' where cust_no=" & CInt(arr(5))
                    ' Every write passes oleDBTrans, so this change stays invisible until the
                    ' batch commits and is undone if a later line fails.
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                Case "pet"
                    ' Pet edits: arr(6) is the pet number, and arr(8) and arr(9) are the vet and
                    ' insurer numbers. Underscores in the feed notes (arr(15)) and general notes
                    ' (arr(23)) are turned back into CRLF line breaks before storing.
                    Qry = "update tblpet set pet_vet_no = " & CInt(arr(8)) _
                                                & ",pet_pins_no = " & CInt(arr(9)) _
                                                & ",pet_name = '" & fn_Quotes(arr(11)) _
                                                & "',pet_neutered = '" & fn_Quotes(arr(12)) _
                                                & "',pet_feedtype = '" & fn_Quotes(arr(13)) _
                                                & "',pet_feedtype2 = '" & fn_Quotes(arr(14)) _
                                                & "',pet_feed_notes = '" & fn_Quotes(arr(15).Replace("_", vbCrLf)) _
                                                & "',pet_feed_am = '" & fn_Quotes(arr(16)) _
                                                & "',pet_feed_pm = '" & fn_Quotes(arr(17)) _
                                                & "',pet_feed_noon = '" & fn_Quotes(arr(18)) _
                                                & "',pet_feed_night = '" & fn_Quotes(arr(19)) _
                                                & "', pet_microchip = '" & fn_Quotes(arr(22)) _
                                                & "', pet_notes = '" & fn_Quotes(arr(23).Replace("_", vbCrLf)) _
                                                & "' where pet_no=" & CInt(arr(6))
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                    ' The medication flag arr(21) is stored on the booking item for this pet and
                    ' booking, not on the pet.
                    Qry = "update tblbookingitem set bi_medication='" & fn_Quotes(arr(21)) _
                                                   & "' where bi_pet_no=" & CInt(arr(6)) & " and bi_bk_no=" & bk_no
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                Case "vet"
                    ' A vet added online arrives with a temporary number in arr(5). The new row is
                    ' inserted, @@identity gives its local vet_no, and every pet still holding the
                    ' temporary number is moved to it. The > 1000000 condition limits that update
                    ' to pets whose vet number lies above the threshold. The last four columns are
                    ' stored empty.
                    Qry = "insert into tblvet (vet_practice_name, vet_addr1, vet_addr2, vet_addr2a,vet_addr2b, vet_addr3, vet_postcode,vet_telno_1,vet_telno_2,vet_faxno,vet_notes,vet_email,vet_website) values ('" _
                                                & fn_Quotes(arr(6)) & "','" _
                                                & fn_Quotes(arr(7)) & "','" _
                                                & fn_Quotes(arr(8)) & "','" _
                                                & fn_Quotes(arr(9)) & "','" _
                                                & fn_Quotes(arr(10)) & "','" _
                                                & fn_Quotes(arr(11)) & "','" _
                                                & fn_Quotes(arr(12)) & "','" _
                                                & fn_Quotes(arr(13)) & "','" _
                                                & fn_Quotes(arr(14)) & "','','','','')"
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                    ' @@identity is read on the same connection and transaction straight after the
                    ' insert, so it returns the key just generated. Any insert placed between the
                    ' two calls would change the value read.
                    dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select @@identity")
                    dr.Read()
                    Dim vetno As Integer = dr.Item(0)
                    dr.Close()
                    Qry = "update tblpet set pet_vet_no=" & vetno & " where pet_vet_no=" & CInt(arr(5)) & " and pet_vet_no > 1000000"
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                Case "insurer"
                    ' Insurers follow the vet pattern: insert the row, read the new key, then
                    ' repoint pets that hold the temporary number from arr(5) and lie above the
                    ' threshold. The last two columns are stored empty.
                    Qry = "insert into tblpetinsurer (pins_name, pins_addr1, pins_addr2, pins_addr2a,pins_addr2b, pins_addr3, pins_postcode,pins_telno_1,pins_telno_2,pins_faxno,pins_notes) values ('" _
                                                & fn_Quotes(arr(6)) & "','" _
                                                & fn_Quotes(arr(7)) & "','" _
                                                & fn_Quotes(arr(8)) & "','" _
                                                & fn_Quotes(arr(9)) & "','" _
                                                & fn_Quotes(arr(10)) & "','" _
                                                & fn_Quotes(arr(11)) & "','" _
                                                & fn_Quotes(arr(12)) & "','" _
                                                & fn_Quotes(arr(13)) & "','" _
                                                & fn_Quotes(arr(14)) & "','','')"
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                    dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select @@identity")
                    dr.Read()
                    Dim pinsno As Integer = dr.Item(0)
                    dr.Close()
                    Qry = "update tblpet set pet_pins_no=" & pinsno & " where pet_pins_no=" & CInt(arr(5)) & " and pet_pins_no > 1000000"
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                Case "vaccine"
                    ' Vaccination lines use four fields: arr(5) is the existing record number (0
                    ' for a new record), arr(7) the pet (-1 means delete), arr(6) the vaccination
                    ' type and arr(9) the date. Example: pet -1 with record 12 deletes record 12.
                    ' Pet 40 with record 0 inserts a new row. Pet 40 with record 12 changes only
                    ' record 12's date. Pet -1 with record 0 does nothing.
                    Dim pivaccno As Integer = arr(5)
                    Dim piinocno As Integer = arr(6)
                    Dim pipetno As Integer = arr(7)
                    Dim date1 As Date
                    ' A date that cannot be converted falls back to a fixed default instead of
                    ' failing the whole batch.
                    Try
                        date1 = arr(9)
                    Catch ex As Exception
                        date1 = "2000-01-01"
                    End Try
                    If pipetno = -1 Then
                        If pivaccno > 0 Then
                            Qry = "delete from tblpetinnoculation where pi_no=" & pivaccno
                            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                        End If
                    ElseIf pivaccno = 0 Then
                        Qry = "insert into tblpetinnoculation(pi_pet_no, pi_inn_no, pi_innoculation_date, pi_cert_ref) values (" _
                                                    & piinocno & "," _
                                                    & pipetno & "," _
                                                    & fn_SQLdate(date1) & ",'')"
                        Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                    Else
                        Qry = "update tblpetinnoculation set pi_innoculation_date=" _
                                                    & fn_SQLdate(date1) _
                                                    & " where pi_no=" & pivaccno
                        Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                    End If

                Case "medic"
                    ' When arr(5) is 0, all of the pet's medication rows are deleted first, so
                    ' that line replaces the list with one row. Any other value only appends a
                    ' row.
                    If arr(5) = 0 Then
                        Qry = "delete from tblpetmedic where pm_pet_no=" & CInt(arr(7))
                        Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                    End If
                    ' The value positions are not in column order. arr(14) fills the AM flag,
                    ' arr(16) noon, arr(15) PM and arr(17) night. arr(9) holds the notes, with
                    ' underscores as line breaks, and arr(10) the frequency. Long-term and
                    ' pm_dates are stored as 'N', and both dates as null.
                    Qry = "insert into tblpetmedic (pm_pet_no,pm_medic_am,pm_medic_noon,pm_medic_pm,pm_medic_night,pm_medic_longterm,pm_medic_notes,pm_frequency,pm_dates,pm_start_date,pm_end_date) values (" _
                                                & CInt(arr(7)) & ",'" _
                                                & fn_Quotes(arr(14)) & "','" _
                                                & fn_Quotes(arr(16)) & "','" _
                                                & fn_Quotes(arr(15)) & "','" _
                                                & fn_Quotes(arr(17)) & "','" _
                                                & "N" & "','" _
                                                & fn_Quotes(arr(9).Replace("_", vbCrLf)) & "','" _
                                                & fn_Quotes(arr(10)) & "','" _
                                                & "N" & "',null,null)"
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                    Dim s As String = ""
                    Dim lterm As String = ""
                    Dim sw As String
                    ' Rebuilds the pet's one-text medication summary from all of its rows,
                    ' including the row just inserted, since the read runs inside the same
                    ' transaction. Each row becomes one line, and the lines are joined by CRLF.
                    dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select * from tblpetmedic where pm_pet_no=" & CInt(arr(7)))
                    While dr.Read
                        sw = "["
                        ' The chosen times form a bracket. Example: AM and PM set to Y give "[ AM
                        ' + PM ]", and a row with only Night gives "[ Night ]".
                        If dr.Item("pm_medic_am") = "Y" Then sw = "[ AM"
                        If dr.Item("pm_medic_noon") = "Y" Then sw = sw & IIf(sw = "[", " Noon", " + Noon")
                        If dr.Item("pm_medic_pm") = "Y" Then sw = sw & IIf(sw = "[", " PM", " + PM")
                        If dr.Item("pm_medic_night") = "Y" Then sw = sw & IIf(sw = "[", " Night", " + Night")
                        sw = sw & " ]"
                        If s <> "" Then
                            s = s + vbCrLf
                        End If
                        ' With no time selected the bracket is exactly "[ ]". Only the notes are
                        ' used then; otherwise the line reads bracket, " : ", notes.
                        If sw <> "[ ]" Then
                            s = s + sw + " : " & dr.Item("pm_medic_notes")
                        Else
                            s = s & dr.Item("pm_medic_notes")
                        End If
                        ' A frequency of "Every Day" is left out. Any other frequency is appended
                        ' after " : ".
                        sw = dr.Item("pm_frequency")
                        If sw <> "Every Day" Then
                            s = s + " : " + sw
                        End If
                        ' A date range is added only when a start date is stored. The end date is
                        ' appended as read, even when it is null.
                        If Not IsDBNull(dr.Item("pm_start_date")) Then
                            s = s + " : between " & dr.Item("pm_start_date") & " and " & dr.Item("pm_end_date")
                        End If
                        ' The pet counts as long-term if any one of its rows is long-term. lterm
                        ' stays "" when none is.
                        If dr.Item("pm_medic_longterm") = "Y" Then lterm = "Y"
                    End While
                    dr.Close()
                    ' The rebuilt summary and the long-term flag overwrite the pet's columns, so
                    ' they always reflect the full set of rows after this line.
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "update tblpet set pet_medic_notes='" _
                                                 & fn_Quotes(s) _
                                                 & "', pet_medic_longterm='" & lterm _
                                                 & "' where pet_no=" & CInt(arr(7)))
            End Select
            ' Written for every "exp" line, including a kind that matched no case. The server
            ' therefore sees every received key acknowledged.
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "insert into tblonlinecheckinconfirm (occ_key, occ_type, occ_send) values (" & ckkey & ",'exp','Y')")

        Else
            ' Signature lines: arr(1) is the signature number, arr(2) the customer, arr(3) the
            ' booking and arr(4) the check-in date. arr(5) to arr(9) are the form fields.
            Dim signo As Integer = CInt(arr(1))
            Dim bk_no As Integer = CInt(arr(3))
            ' Any earlier signature for the booking is deleted first. A re-signed form therefore
            ' replaces the old row rather than adding a second one.
            Qry = "delete from tblsignature where sig_bk_no=" & bk_no
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
            Qry = "insert into tblsignature(sig_no,sig_cust_no,sig_bk_no,sig_checkin_date,sig_socialisation,sig_photographed,sig_items,sig_files,sig_signature) values (" _
                                                & signo & "," _
                                                & CInt(arr(2)) & "," _
                                                & bk_no & "," _
                                                & fn_SQLdate(CDate(arr(4))) & ",'" _
                                                & fn_Quotes(arr(5)) & "','" _
                                                & fn_Quotes(arr(6)) & "','" _
                                                & fn_Quotes(arr(7).Replace("_", vbCrLf)) & "','" _
                                                & fn_Quotes(arr(8)) & "','" _
                                                & fn_Quotes(arr(9)) & "')"
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
            ' The item list (arr(7), with underscores turned into line breaks) is copied into
            ' pet_inventory for every pet of customer arr(2), not only the pets on this booking.
            Qry = "update tblpet set pet_inventory='" _
                                                & fn_Quotes(arr(7).Replace("_", vbCrLf)) & "' where pet_cust_no=" & CInt(arr(2))
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "insert into tblonlinecheckinconfirm (occ_key, occ_type, occ_send) values (" & signo & ",'sig','Y')")
        End If
        ' Raised once per applied line, after all of its writes were issued.
        gNewCheckInUpdates = True
    End Sub

    ''' <summary>
    ''' New customers and pets are imported before bookings. pr_add_booking translates web-side
    ''' customer and pet keys through the tblnewinfoconfirm rows that pr_add_newinfo writes, so the
    ''' order lets a booking and its registration arrive in the same run.
    ''' </summary>
    Private Sub pr_online_get()
        pr_get_newinfo()
        pr_get_bookings()
    End Sub

    ''' <summary>
    ''' Downloads new online bookings and inserts each one through pr_add_booking in one
    ''' transaction. The error-marker, blank-line and rollback rules are the same as for the
    ''' check-in download.
    ''' </summary>
    Private Sub pr_get_bookings()
        Dim sUrl As String

        sUrl = inifile.fn_service_url("OnlineURL", "https://lanrelix.example") & "/online/export.php?source=lanrelix&user=" & gPrefs(31)
        Dim req As System.Net.WebRequest = System.Net.WebRequest.Create(sUrl)
        req.Timeout = 5000
        Dim res As System.Net.WebResponse
        res = req.GetResponse

        Dim responseStream As IO.Stream = res.GetResponseStream()
        Dim responseReader As New IO.StreamReader(responseStream)
        Dim str As String

        Dim Qry As String
        str = responseReader.ReadLine

        ' Once per process, the helper table tblonline_10 is created and filled with the digits 0
        ' to 9. The date-expansion queries in pr_add_booking join it three times. If the create
        ' fails, for example because the table exists, the empty Catch skips the inserts, so the
        ' digits are not added twice.
        Static bFirstRun As Boolean = True
        If bFirstRun Then
            Try
                ' The two create statements differ only in the column type syntax for the two
                ' database kinds selected by gSQLServer.
                If gSQLServer = "" Then
                    Qry = "create table tblonline_10 (o_value integer default 0) "
                Else
                    Qry = "create table tblonline_10 (o_value int not null default 0) "
                End If
                Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                For key As Integer = 0 To 9
                    Qry = "insert into tblonline_10 (o_value) values (" & key & ")"
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                Next
            Catch exc As Exception
            End Try
        End If
        ' Cleared even when creation failed, so the attempt is made only once per process.
        bFirstRun = False

        oleDBTrans = dbConn.BeginTransaction()
        Try
            While str <> vbNullString
                If InStr(str, "<<<ERROR>>>") > 0 Then
                    Exit While
                End If
                Call pr_add_booking(str)
                str = responseReader.ReadLine
            End While
        Catch exc As Exception
            gOnlineError = exc.Message
            oleDBTrans.Rollback()
            responseReader.Close()
            Exit Sub
        End Try
        oleDBTrans.Commit()
        oleDBTrans.Dispose()
        responseReader.Close()
        res.Close()

        res = Nothing
        req = Nothing

    End Sub

    ''' <summary>
    ''' Turns one booking line into a booking, payment, items, run occupancy, services, invoice
    ''' lines, audit rows and a confirmation. Fields: arr(0) is the payment reference (also the
    ''' duplicate key), arr(1) the customer, arr(2) and arr(3) the start and end dates, and arr(4)
    ''' the amount paid. arr(5) is the billing text, arr(6) the space-separated pet numbers, arr(7)
    ''' the booking type, arr(8) the memo, and arr(9) and arr(10) the times. A failed conversion
    ''' throws and rolls back the batch.
    ''' </summary>
    Private Sub pr_add_booking(ByVal str As String)
        Dim dr As OleDb.OleDbDataReader

        Dim arr() As String = Split(str, "|")

        Dim bk_pay_ref As Integer = CInt(arr(0))
        Dim bk_cust_no As Integer = CInt(arr(1))
        Dim bk_start_date As Date = CDate(arr(2))
        Dim bk_end_date As Date = CDate(arr(3))
        Dim bk_paid_amt As Double = CDbl(arr(4))
        Dim bk_billing_addr As String = arr(5)
        ' Pet numbers are separated by single spaces. Two spaces in a row would give an empty
        ' entry, and CInt on it would throw.
        Dim bk_pets() As String = Split(arr(6), " ")
        Dim bk_type As String = arr(7)
        Dim bk_memo As String = arr(8)
        Dim bk_start_time As String = arr(9)
        Dim bk_end_time As String = arr(10)


        ' A payment reference already in tblonlineconfirm means this booking was imported earlier.
        ' It is not inserted again; its oc_send flag is raised so pr_put_confirms lists the key in
        ' the next upload.
        dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select oc_key from tblonlineconfirm where oc_key=" & bk_pay_ref)
        Dim ok As Boolean = dr.Read()
        dr.Close()
        If ok Then
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "update tblonlineconfirm set oc_send='Y' where oc_key=" & bk_pay_ref)
            Exit Sub
        End If

        Dim qry As String
        Dim bk_no As Integer
        Dim sdate As String
        Dim bk_inv_date As Date
        ' Customer numbers above 1000000 are keys of a new-info line rather than local customers.
        ' In that case the customer and each pet number are translated through tblnewinfoconfirm.
        ' If any key has no row yet, or maps to a pet number below zero, the booking is skipped
        ' without a confirmation row, so a later copy of the line is processed again. Pet numbers
        ' are translated only in this case.
        If bk_cust_no > 1000000 Then
            dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select nic_cust_no from tblnewinfoconfirm where nic_key=" & bk_cust_no)
            ok = dr.Read()
            If ok Then
                bk_cust_no = dr.Item("nic_cust_no")
            End If
            dr.Close()
            If ok = False Then
                Exit Sub
            End If
            For ix As Integer = 0 To bk_pets.Count() - 1
                dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select nic_pet_no from tblnewinfoconfirm where nic_key=" & CInt(bk_pets(ix)))
                ok = dr.Read()
                If ok Then
                    bk_pets(ix) = dr.Item("nic_pet_no")
                End If
                dr.Close()
                If ok = False Then
                    Exit Sub
                End If
                ' A customer-only new-info line records nic_pet_no as -1. A booking that names
                ' such a key as a pet is dropped here.
                If bk_pets(ix) < 0 Then
                    Exit Sub
                End If
            Next
        End If

        ' Invoice date: the start date for "S" or "SA", today for "C", and the end date for any
        ' other value.
        If gPrefs(128) = "S" Or gPrefs(128) = "SA" Then
            bk_inv_date = bk_start_date
        ElseIf gPrefs(128) = "C" Then
            bk_inv_date = Today
        Else
            bk_inv_date = bk_end_date
        End If

        ' Underscores in the memo become CRLF line breaks, and the text gets a prefix. fn_Quotes
        ' is applied here because the memo goes into the insert below without further processing.
        ' A blank memo is inserted as it arrived.
        If Trim(bk_memo) <> "" Then
            bk_memo = System.Text.RegularExpressions.Regex.Replace(bk_memo, "[_]", vbCrLf)
            bk_memo = "From Customer: " & fn_Quotes(Trim(bk_memo))
        End If

        ' Missing times are filled from the opening time of the start date and the closing time of
        ' the end date. Both remain Strings, so the {0:HH:mm} formats below pass them through
        ' unchanged.
        If bk_start_time = "" Then bk_start_time = fn_timeS(fn_default_opening_time(bk_start_date))
        If bk_end_time = "" Then bk_end_time = fn_timeS(fn_default_closing_time(bk_end_date))
        ' The online booking is stored with bk_type 'B', status 'O', discount type 'P', allocation
        ' 'Y' and pickup and drop-off numbers of -1. pr_put_summary selects that type and status
        ' for start dates from today on. The booking type text from arr(7) is kept in bk_notes.
        qry = "insert into tblbooking (bk_payref, bk_memo, bk_notes, bk_cust_no, bk_start_date, bk_end_date, bk_paid_amt, bk_start_time, bk_end_time, bk_disc_type, bk_inv_date, bk_create_date, bk_pickup_no, bk_dropoff_no, bk_type, bk_status, bk_alloc, bk_day) values (" _
                                    & bk_pay_ref & ", '" _
                                    & bk_memo & "', '" _
                                    & fn_Quotes(bk_type) & "', " _
                                    & bk_cust_no & ", " _
                                    & fn_SQLdate(bk_start_date) & ", " _
                                    & fn_SQLdate(bk_end_date) & ", " _
                                    & fn_SQLNum(bk_paid_amt) & ", '" _
                                    & String.Format("{0:HH:mm}", bk_start_time) & "', '" _
                                    & String.Format("{0:HH:mm}", bk_end_time) & "', " _
                                    & "'P', " _
                                    & fn_SQLdate(bk_inv_date) & ", " _
                                    & fn_SQLdate(Today) & ", " _
                                    & "-1, -1, " _
                                    & "'B', " _
                                    & "'O', " _
                                    & "'Y', " _
                                    & "'')"
        Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, qry)
        ' The new bk_no read back here keys every row written below: invoice number, payment,
        ' items, occupancy, services and audit.
        dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select @@identity")
        dr.Read()
        bk_no = dr.Item(0)
        dr.Close()
        ' With gPrefs(109) set to "A", the invoice number is simply the new booking number.
        If gPrefs(109) = "A" Then
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "update tblbooking set bk_inv_no=bk_no where bk_no=" & bk_no)
        End If
        ' A payment row is written only for a non-zero amount. Surcharge is 0, the total equals
        ' the amount, and the reference is the first 25 characters of the billing text.
        If bk_paid_amt <> 0 Then
            qry = "insert into tblpayment (pay_bk_no,pay_cust_no,pay_date,pay_amount,pay_surcharge,pay_total,pay_type,pay_ref) values (" _
                                                            & bk_no & "," _
                                                            & bk_cust_no & ", " _
                                                            & fn_SQLdate(Today) & " ," _
                                                            & fn_SQLNum(bk_paid_amt) & " ," _
                                                            & fn_SQLNum(0) & " ," _
                                                            & fn_SQLNum(bk_paid_amt) & ",'" _
                                                            & fn_Quotes("Online") & "','" _
                                                            & fn_Quotes(Left(bk_billing_addr, 25)) & "')"
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, qry)
        End If

        ' sdate lists every date of the stay. tblonline_10 joined three times yields offsets 0 to
        ' 999 (units plus tens times 10 plus hundreds times 100). Each offset is added to the
        ' start date and kept while the result is not after the end date. Example: a stay from day
        ' D to day D+3 gives offsets 0 to 3, so four dates. A stay over 1000 days is cut off at
        ' 1000 dates. The branches differ only in DateAdd's interval syntax, quoted when
        ' gSQLServer is empty and bare otherwise.
        If gSQLServer = "" Then
            sdate = "select DateAdd('d', o_1.o_value + o_10.o_value*10 + o_100.o_value*100, " & fn_SQLdate(bk_start_date) & ") as x from tblonline_10 AS o_1, tblonline_10 AS o_10, " _
                                                           & "tblonline_10 AS o_100 where DateAdd('d', o_1.o_value + o_10.o_value*10 + o_100.o_value*100, " & fn_SQLdate(bk_start_date) & ") <= " & fn_SQLdate(bk_end_date)
        Else
            sdate = "select DateAdd(d, o_1.o_value + o_10.o_value*10 + o_100.o_value*100, " & fn_SQLdate(bk_start_date) & ") as x from tblonline_10 AS o_1, tblonline_10 AS o_10, " _
                                                           & "tblonline_10 AS o_100 where DateAdd(d, o_1.o_value + o_10.o_value*10 + o_100.o_value*100, " & fn_SQLdate(bk_start_date) & ") <= " & fn_SQLdate(bk_end_date)
        End If


        ' Each pet gets one booking item spanning the whole stay, with heating and medication 'N'
        ' and run -1.
        For ix As Integer = 0 To bk_pets.Count() - 1
            qry = "insert into tblbookingitem (bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkout_date, bi_est_checkin_time, bi_est_checkout_time, bi_heating, bi_medication, bi_rs_no) values (" _
                                        & bk_no & ", " _
                                        & CInt(bk_pets(ix)) & ", " _
                                        & fn_SQLdate(bk_start_date) & ", " _
                                        & fn_SQLdate(bk_end_date) & ", '" _
                                        & String.Format("{0:HH:mm}", bk_start_time) & "', '" _
                                        & String.Format("{0:HH:mm}", bk_end_time) & "', '" _
                                        & "N" & "', '" _
                                        & "N" & "', " _
                                        & "-1)"
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, qry)

            ' One run-occupancy row is added per stay date for the pet, with run -1 and
            ' ro_isolated 'N'. "select distinct" keeps each date once.
            qry = "insert into tblrunoccupancy (ro_run_no, ro_pet_no, ro_date, ro_bk_no, ro_isolated, ro_ignore, ro_gap) " _
                        & "select distinct " _
                        & -1 & ", " _
                        & CInt(bk_pets(ix)) & ", " _
                        & "x, " _
                        & bk_no & ", " _
                        & "'" & "N" & "', " _
                        & "'" & "', '" & "' from (" _
                        & sdate & ") tbl"
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, qry)
        Next

        ' Service selection: a(0) is the default service number, and a(1) to a(4) are used for two
        ' to five pets sharing. sh2 to sh5 say whether each sharing service is switched on. When
        ' a(0) is 0, no services, invoice lines or totals are produced for the booking.
        Dim a() As Object = {gPrefs(81), gPrefs(82), gPrefs(83), gPrefs(84), gPrefs(85)}
        Dim sh2 As Boolean = gPrefs(86) = "Y"
        Dim sh3 As Boolean = gPrefs(87) = "Y"
        Dim sh4 As Boolean = gPrefs(88) = "Y"
        Dim sh5 As Boolean = gPrefs(89) = "Y"

        Dim serv As Integer
        ' Pets are collected species by species, starting with the species that has most pets on
        ' the booking (ties by species number). A pet's position spec in petArray therefore
        ' depends on its species group size, and the booking-type rules below choose a service by
        ' that position.
        If a(0) <> 0 Then
            'loop over all pet_spec_no
            'get pet_no for each pet_spec_no
            Qry = "select count(pet_spec_no) as x, pet_spec_no " _
                              & " from tblpet, tblbookingitem " _
                              & " where pet_no = bi_pet_no " _
                              & " and bi_bk_no = " & bk_no _
                              & " group by pet_spec_no order by 1 desc, 2"
            Dim specArray As New ArrayList
            dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, Qry)
            While dr.Read
                specArray.Add(dr.Item("pet_spec_no"))
            End While
            dr.Close()

            Dim petArray As New ArrayList
            For spec As Integer = 0 To specArray.Count - 1
                Qry = "select pet_no " _
                                  & " from tblpet, tblbookingitem " _
                                  & " where pet_no = bi_pet_no" _
                                  & " and pet_spec_no = " & specArray.Item(spec) _
                                  & " and bi_bk_no = " & bk_no
                dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, Qry)
                While dr.Read
                    petArray.Add(dr.Item("pet_no"))
                End While
                dr.Close()
            Next

            ' Each booking type string decides, by the pet's position spec, which entry of a
            ' applies. Positions that no branch matches keep a(0). A service number of 0 means the
            ' pet gets no service rows or invoice lines.
            For spec As Integer = 0 To petArray.Count() - 1
                serv = a(0)
                Select Case bk_type
                    Case "share"
                        If petArray.Count = 2 And sh2 Then '1
                            serv = a(1)
                        ElseIf petArray.Count = 3 And sh3 Then '2
                            serv = a(2)
                        ElseIf petArray.Count = 4 And sh4 Then '3
                            serv = a(3)
                        ElseIf petArray.Count = 5 And sh5 Then '4
                            serv = a(4)
                        Else
                            ' Example for "share": three pets with sh3 on all get a(2). With sh3
                            ' off they fall through to here and get a(0), a(1) and a(2) by
                            ' position. Positions past 4 stay on a(4).
                            serv = a(Math.Min(spec, a.Length - 1))
                        End If
                    Case "2s1o"
                        If sh2 And spec = 0 Or spec = 1 Then
                            serv = a(1)
                        End If
                    Case "2s2s"
                        If sh2 And (spec = 0 Or spec = 2) Or (spec = 1 Or spec = 3) Then
                            serv = a(1)
                        End If
                    Case "2s2o"
                        If sh2 And spec = 0 Or spec = 1 Then
                            serv = a(1)
                        End If
                    Case "3s1o"
                        If sh3 And (spec = 0 Or spec = 1) Or spec = 2 Then
                            serv = a(2)
                        ElseIf spec = 1 Then
                            serv = a(1)
                        End If
                    Case "2o2s"
                        If sh2 And spec = 2 Or spec = 3 Then
                            serv = a(1)
                        End If
                    Case "2s1o1o"
                        If sh2 And spec = 0 Or spec = 1 Then
                            serv = a(1)
                        End If
                    Case "2s2s1o"
                        If sh2 And (spec = 0 Or spec = 2) Or (spec = 1 Or spec = 3) Then
                            serv = a(1)
                        End If
                    Case "2s3o"
                        If sh2 And spec = 0 Or spec = 1 Then
                            serv = a(1)
                        End If
                    Case "3s2s"
                        If sh3 And (spec = 0 Or spec = 1) Or spec = 2 Then
                            serv = a(2)
                        ElseIf sh2 And spec = 3 Or (spec = 1 Or spec = 4) Then
                            serv = a(1)
                        End If
                    Case "3s2o"
                        If sh3 And (spec = 0 Or spec = 1) Or spec = 2 Then
                            serv = a(2)
                        ElseIf spec = 1 Then
                            serv = a(1)
                        End If
                    Case "4s1o"
                        If sh4 And (spec = 0 Or spec = 1 Or spec = 2) Or spec = 3 Then
                            serv = a(3)
                        ElseIf (spec = 1 Or spec = 2) Then
                            serv = a(spec)
                        End If
                    Case "3s1o1o"
                        If sh3 And (spec = 0 Or spec = 1) Or spec = 2 Then
                            serv = a(2)
                        ElseIf spec = 1 Then
                            serv = a(1)
                        End If
                    Case "2s2o1o"
                        If sh2 And spec = 0 Or spec = 1 Then
                            serv = a(1)
                        End If
                    Case "2s1o2s"
                        If sh2 And (spec = 0 Or spec = 3) Or (spec = 1 Or spec = 4) Then
                            serv = a(1)
                        End If
                    Case "2s1o2o"
                        If sh2 And spec = 0 Or spec = 1 Then
                            serv = a(1)
                        End If
                    Case "2s1o1o1o"
                        If sh2 And spec = 0 Or spec = 1 Then
                            serv = a(1)
                        End If
                    Case "3o2s"
                        If sh2 And spec = 3 Or spec = 4 Then
                            serv = a(1)
                        End If
                    Case "2o2s1o"
                        If sh2 And spec = 2 Or spec = 3 Then
                            serv = a(1)
                        End If
                End Select
                ' One service item is written per pet per stay date, with one unit and an empty
                ' peak flag. Dates found in tblholiday with state 'P' or 'L' then get that state
                ' copied into si_peak.
                If serv <> 0 Then
                    Qry = "insert into tblserviceitem (si_bk_no, si_srv_no, si_pet_no, si_date, si_units, si_peak)" _
                                                & " select distinct " & bk_no & ", " & serv & ", " & petArray.Item(spec) & ", x, 1, ''" _
                                                & " from (" & sdate & ") tbl"
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                    ' The two statements differ only in the UPDATE-with-join syntax of the two
                    ' database kinds selected by gSQLServer.
                    If gSQLServer = "" Then
                        Qry = "update tblserviceitem inner join tblholiday " _
                                                 & " on tblserviceitem.si_date = tblholiday.h_date " _
                                                 & " set tblserviceitem.si_peak = tblholiday.h_state " _
                                                 & " where tblserviceitem.si_bk_no = " & bk_no _
                                                 & " and tblserviceitem.si_pet_no = " & petArray(spec) _
                                                 & " and tblholiday.h_state in ('P','L')"
                    Else
                        Qry = "update tblserviceitem " _
                                                 & " set tblserviceitem.si_peak = tblholiday.h_state " _
                                                 & " from tblserviceitem inner join tblholiday " _
                                                 & " on tblserviceitem.si_date = tblholiday.h_date " _
                                                 & " where tblserviceitem.si_bk_no = " & bk_no _
                                                 & " and tblserviceitem.si_pet_no = " & petArray(spec) _
                                                 & " and tblholiday.h_state in ('P','L')"
                    End If
                    Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)
                    ' Invoice lines are generated for each pet as soon as its service items and
                    ' peak flags are in place.
                    Call pr_insert_invitems(bk_no, petArray(spec), dbConn, dbCommRead, dbCommWrite, oleDBTrans)
                End If
            Next
            ' Booking totals are recalculated once, after every pet's services and invoice lines
            ' exist.
            Call pr_update_booking_totals(bk_no, dbConn, dbCommRead, dbCommWrite, oleDBTrans)
        End If

        ' The customer's activity date follows the invoice date chosen above, not the download
        ' date.
        Qry = "update tblcustomer set cust_activity=" & fn_SQLdate(bk_inv_date) & " where cust_no=" & bk_cust_no
        Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, Qry)

        ' Unless gPrefs(124) is "Y", an audit row is added for the booking, plus one for the
        ' payment when money was paid. Initials are written as '----'. The payment row uses a
        ' fixed date for both booking date columns. The surname is copied from the customer by the
        ' insert-select, so no audit row appears if the customer number matches nothing.
        If gPrefs(124) <> "Y" Then
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "insert into tblaudit (aud_init, aud_key, aud_type, aud_action, aud_date, aud_time, aud_amount, aud_cust_no, aud_cust_surname, aud_bk_start_date, aud_bk_end_date) " _
                            & "select '----'," & bk_no & ",'B','A', " & fn_SQLdate(Now) & " ,'" & String.Format("{0:HH:mm}", Now) & "'," & fn_SQLNum(0) & "," & bk_cust_no & ", cust_surname, " _
                            & " " & fn_SQLdate(bk_start_date) & " , " & fn_SQLdate(bk_end_date) _
                            & " from tblcustomer where cust_no=" & bk_cust_no)
            If bk_paid_amt <> 0 Then
                Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "insert into tblaudit (aud_init, aud_key, aud_type, aud_action, aud_date, aud_time, aud_amount, aud_cust_no, aud_cust_surname, aud_bk_start_date, aud_bk_end_date) " _
                                        & "select '----'," & bk_no & ",'P','A', " & fn_SQLdate(Now) & " ,'" & String.Format("{0:HH:mm}", Now) & "'," & fn_SQLNum(bk_paid_amt) & "," & bk_cust_no & ", cust_surname, " _
                                        & " " & fn_SQLdate(CDate("1970-01-01")) & " , " & fn_SQLdate(CDate("1970-01-01")) _
                                        & " from tblcustomer where cust_no=" & bk_cust_no)
            End If
        End If
        ' Storing the payment reference blocks a second import of this booking. With oc_send 'Y'
        ' it also queues the key for the confirms upload.
        Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "insert into tblonlineconfirm (oc_key, oc_send) values (" & bk_pay_ref & ",'Y')")
        gNewOnlineBooking = True
    End Sub

    ''' <summary>
    ''' Downloads new customer and pet registrations and applies each through pr_add_newinfo in one
    ''' transaction. The stop and rollback rules are the same as for the other downloads.
    ''' </summary>
    Private Sub pr_get_newinfo()
        Dim sUrl As String

        sUrl = inifile.fn_service_url("OnlineURL", "https://lanrelix.example") & "/online/export_newinfo.php?source=lanrelix&user=" & gPrefs(31)
        Dim req As System.Net.WebRequest = System.Net.WebRequest.Create(sUrl)
        req.Timeout = 5000
        Dim res As System.Net.WebResponse
        res = req.GetResponse

        Dim responseStream As IO.Stream = res.GetResponseStream()
        Dim responseReader As New IO.StreamReader(responseStream)
        Dim str As String

        Dim Qry As String
        str = responseReader.ReadLine

        oleDBTrans = dbConn.BeginTransaction()
        Try
            While str <> vbNullString
                If InStr(str, "<<<ERROR>>>") > 0 Then
                    Exit While
                End If
                Call pr_add_newinfo(str)
                str = responseReader.ReadLine
            End While
        Catch exc As Exception
            gOnlineError = exc.Message
            oleDBTrans.Rollback()
            responseReader.Close()
            Exit Sub
        End Try
        oleDBTrans.Commit()
        oleDBTrans.Dispose()
        responseReader.Close()
        res.Close()

        res = Nothing
        req = Nothing

    End Sub

    ''' <summary>
    ''' Creates a customer (syncType 1) or a pet (syncType 2) from one line. After the three fixed
    ''' fields the line holds name and value entries. The loop body adds one to ix and Next adds
    ''' two, so names are read at 3, 6, 9 and values at 4, 7, 10. Every line ends with a
    ''' tblnewinfoconfirm row mapping its key to the customer and pet numbers it produced.
    ''' </summary>
    Private Sub pr_add_newinfo(ByVal str As String)
        Dim dr As OleDb.OleDbDataReader

        Dim arr() As String = Split(str, "|")

        ' Static, so the value survives between lines and between runs. A pet line is attached to
        ' the customer created by the most recent customer line in this process, so a customer's
        ' line has to arrive before its pets. It stays -1 until the first customer is created.
        Static lastNewCustomer As Integer = -1
        Dim nickey As Integer = arr(0)
        Dim syncType As Integer = arr(1)
        Dim newType As Integer = arr(2)
        Dim ifield As String = ""
        Dim ivalue As String = ""
        Dim iquery As String = ""
        Dim ifieldlist As String = ""
        Dim ivaluelist As String = ""
        Dim isep As String = ""

        Dim newVetNo As Integer = -1
        Dim newPetNo As Integer = -1
        Dim newMedNotes As String = ""

        Dim newPetVetNo As Integer = 0
        Dim newCustomer As String = ""

        ' A key already confirmed is not applied again. Its nic_send flag is raised so
        ' pr_put_newinfo_confirms reports the key once more.
        dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select nic_key from tblnewinfoconfirm where nic_key=" & nickey)
        Dim ok As Boolean = dr.Read()
        dr.Close()
        If ok Then
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "update tblnewinfoconfirm set nic_send='Y' where nic_key=" & nickey)
            Exit Sub
        End If

        If syncType = 1 Then
            ifieldlist = "cust_create_date"
            ivaluelist = fn_SQLdate(Today)
            isep = ","
            ' Empty values are skipped, so those columns keep their database defaults. Field names
            ' come from the download and become column names directly, so they pass through
            ' fn_column_name. A bad name throws and rolls back the batch.
            For ix As Integer = 3 To arr.Count() - 1 Step 2
                ifield = arr(ix)
                ix = ix + 1
                ivalue = fn_Quotes(arr(ix))
                If ivalue = "" Then
                    Continue For
                End If
                ifieldlist += isep + fn_column_name(ifield)
                ivaluelist += isep + "'" + ivalue + "'"
                ' Example: title "Dr", forename "A" and surname "B", in that order, give the
                ' display name "Dr A B".
                If ifield = "cust_title" Or ifield = "cust_forename" Or ifield = "cust_surname" Then
                    newCustomer = IIf(newCustomer = "", ivalue, newCustomer + " " + ivalue)
                End If
            Next
            iquery = "insert into tblcustomer (" & ifieldlist & ") values (" & ivaluelist & ")"
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, iquery)
            dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select @@identity")
            dr.Read()
            ' The new customer number is kept in the static lastNewCustomer for the pet lines that
            ' follow and for the confirmation row below.
            lastNewCustomer = dr.Item(0)
            dr.Close()
            gNewCustomers.Add(newCustomer)

        ElseIf syncType = 2 Then
            ' The first pass gathers only the new-vet details. A "vet" value of -99 asks for the
            ' vet to be created; without it, the gathered fields are discarded.
            ifieldlist = ""
            ivaluelist = ""
            Dim dovet As Boolean = False
            For ix As Integer = 3 To arr.Count() - 1 Step 2
                ifield = arr(ix)
                ix = ix + 1
                ivalue = fn_Quotes(arr(ix))
                If ivalue = "" Then
                    Continue For
                End If
                isep = IIf(ifieldlist = "", "", ", ")
                Select Case ifield
                    Case "vet"
                        '-99 = add new vet
                        If ivalue = "-99" Then
                            dovet = True
                        End If
                    Case "new_vet_name"
                        ifieldlist += isep + "vet_practice_name"
                        ivaluelist += isep + "'" + ivalue + "'"
                    Case "new_vet_addr1"
                        ifieldlist += isep + "vet_addr1"
                        ivaluelist += isep + "'" + ivalue + "'"
                    Case "new_vet_addr2"
                        ifieldlist += isep + "vet_addr2"
                        ivaluelist += isep + "'" + ivalue + "'"
                    Case "new_vet_addr3"
                        ifieldlist += isep + "vet_addr2a"
                        ivaluelist += isep + "'" + ivalue + "'"
                    Case "new_vet_addr4"
                        ifieldlist += isep + "vet_addr2b"
                        ivaluelist += isep + "'" + ivalue + "'"
                    Case "new_vet_addr5"
                        ifieldlist += isep + "vet_addr3"
                        ivaluelist += isep + "'" + ivalue + "'"
                    Case "new_vet_postcode"
                        ifieldlist += isep + "vet_postcode"
                        ivaluelist += isep + "'" + ivalue + "'"
                    Case "new_vet_phone"
                        ifieldlist += isep + "vet_telno_1"
                        ivaluelist += isep + "'" + ivalue + "'"
                End Select
            Next

            ' The vet is inserted before the pet so that its new number can be set as the pet's
            ' vet in the second pass.
            If dovet Then
                'add vet if required & get the vet no
                iquery = "insert into tblvet (" & ifieldlist & ") values (" & ivaluelist & ")"
                Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, iquery)
                dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select @@identity")
                dr.Read()
                newVetNo = dr.Item(0)
                dr.Close()
            End If

            ' The second pass builds the pet insert, always starting with the owner from
            ' lastNewCustomer. Names not listed in the Select are ignored. Gender and neutered
            ' keep only their first letter, in upper case.
            ifieldlist = "pet_cust_no"
            ivaluelist = lastNewCustomer
            isep = ","
            For ix As Integer = 3 To arr.Count() - 1 Step 2
                ifield = arr(ix)
                ix = ix + 1
                ivalue = fn_Quotes(arr(ix))
                ' An empty date of birth is replaced by a fixed default date, so pet_dob is always
                ' written. Every other empty value is skipped.
                If ifield = "pet_dob" And ivalue = "" Then
                    ivalue = #1/1/1970#
                End If
                If ivalue = "" And ifield <> "pet_dob" Then
                    Continue For
                End If
                Select Case ifield
                Case "spec_no"
                    ifieldlist += isep + "pet_spec_no"
                    ivaluelist += isep & CInt(ivalue)
                Case "pet_name"
                    ifieldlist += isep + "pet_name"
                    ivaluelist += isep + "'" + ivalue + "'"
                Case "breed"
                    ifieldlist += isep + "pet_breed_no"
                    ivaluelist += isep & CInt(ivalue)
                Case "gender"
                    ifieldlist += isep + "pet_sex"
                    ivaluelist += isep + "'" + UCase(Left(ivalue, 1)) + "'"
                Case "neutered"
                    ifieldlist += isep + "pet_neutered"
                    ivaluelist += isep + "'" + UCase(Left(ivalue, 1)) + "'"
                Case "pet_dob"
                    ifieldlist += isep + "pet_dob"
                    ivaluelist += isep + fn_SQLdate(CDate(ivalue))
                Case "pet_microchip"
                    ifieldlist += isep + "pet_microchip"
                    ivaluelist += isep + "'" + ivalue + "'"
                Case "pet_feed"
                    ifieldlist += isep + "pet_feedtype"
                    ivaluelist += isep + "'" + ivalue + "'"
                ' Each feed flag becomes 'Y' only for its exact label: feed_am must be "AM",
                ' feed_pm "PM", feed_noon "Noon" and feed_night "Night". Anything else non-empty
                ' gives 'N'.
                Case "feed_am"
                    ifieldlist += isep + "pet_feed_am"
                    ivaluelist += isep + IIf(ivalue = "AM", "'Y'", "'N'")
                Case "feed_pm"
                    ifieldlist += isep + "pet_feed_pm"
                    ivaluelist += isep + IIf(ivalue = "PM", "'Y'", "'N'")
                Case "feed_noon"
                    ifieldlist += isep + "pet_feed_noon"
                    ivaluelist += isep + IIf(ivalue = "Noon", "'Y'", "'N'")
                Case "feed_night"
                    ifieldlist += isep + "pet_feed_night"
                    ivaluelist += isep + IIf(ivalue = "Night", "'Y'", "'N'")
                Case "colour"
                    ' Colour values -9 and -99 are left out, so no pet_petcolour is written for
                    ' them.
                    If ivalue <> "-9" And ivalue <> "-99" Then
                        ifieldlist += isep + "pet_petcolour"
                        ivaluelist += isep + "'" + ivalue + "'"
                    End If
                ' Medication text, with underscores as line breaks, is stored on the pet and kept
                ' in newMedNotes. A matching tblpetmedic row is added once the pet number is
                ' known.
                Case "medication"
                    If Trim(ivalue) <> "" Then
                        newMedNotes = System.Text.RegularExpressions.Regex.Replace(ivalue, "[_]", vbCrLf)
                        newMedNotes = fn_Quotes(Trim(newMedNotes))
                        ifieldlist += isep + "pet_medic_notes"
                        ivaluelist += isep + "'" + newMedNotes + "'"
                    End If
                Case "pet_addcolour"
                    ifieldlist += isep + "pet_petcolour"
                    ivaluelist += isep + "'" + ivalue + "'"
                ' A positive vet number is used as it is. Otherwise the vet created in the first
                ' pass is used if there is one; with neither, the column is left out. CDbl throws
                ' on non-numeric text and rolls back the batch.
                Case "vet"
                    If CDbl(ivalue) > 0 Then
                        ifieldlist += isep + "pet_vet_no"
                        ivaluelist += isep & CInt(ivalue)
                    Else
                        If newVetNo > 0 Then
                            ifieldlist += isep + "pet_vet_no"
                            ivaluelist += isep & newVetNo
                        End If
                    End If
                End Select
            Next

            ' @@identity after the insert gives the new pet number. The medication row, the
            ' vaccination rows and the confirmation row all use it.
            iquery = "insert into tblpet (" & ifieldlist & ") values (" & ivaluelist & ")"
            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, iquery)
            dr = fn_select_thread(dbConn, dbCommRead, oleDBTrans, "select @@identity")
            dr.Read()
            newPetNo = dr.Item(0)
            dr.Close()

            If newMedNotes <> "" Then
                iquery = "insert into tblpetmedic(pm_pet_no, pm_medic_notes) values (" & newPetNo & ", '" & newMedNotes & "') "
                Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, iquery)
            End If

            ifieldlist = ""
            ivaluelist = ""
            ' The third pass reads vaccinations. A field "vacc_checkedN" with value "Checked"
            ' selects vaccination type N, and a later "vacc_dateN" with the same N and a non-empty
            ' date inserts it. Example: vacc_checked3 = Checked followed by vacc_date3 = a date
            ' adds one row with pi_inn_no 3. A date whose N is not the last checked one is
            ' ignored.
            For ix As Integer = 3 To arr.Count() - 1 Step 2
                ifield = arr(ix)
                ix = ix + 1
                ivalue = fn_Quotes(arr(ix))
                ifieldlist = ""
                ivaluelist = ""
                isep = IIf(ifieldlist = "", "", ", ")
                If Left(ifield, 12) = "vacc_checked" And ivalue = "Checked" Then
                    newPetVetNo = Mid(ifield, 13)
                End If
                If Left(ifield, 9) = "vacc_date" Then
                    If newPetVetNo = Mid(ifield, 10) Then
                        If ivalue <> "" Then
                            iquery = "insert into tblpetinnoculation (pi_pet_no, pi_inn_no, pi_innoculation_date) values (" & newPetNo & "," & newPetVetNo & "," & fn_SQLdate(CDate(ivalue)) & ")"
                            Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, iquery)
                        End If
                    End If
                End If
            Next
        End If

        ' For customer lines newPetNo stays -1; for pet lines lastNewCustomer is the owner. A
        ' syncType other than 1 or 2 still writes this row, so its key is not applied twice.
        Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "insert into tblnewinfoconfirm (nic_key, nic_cust_no, nic_pet_no, nic_send) values (" & nickey & "," & lastNewCustomer & "," & newPetNo & ",'Y')")
    End Sub

    ''' <summary>
    ''' Builds online.zip from the export files that changed and uploads it. once is True on the
    ''' first run in the process, which forces every file into the zip. After fn_import reports
    ''' success it becomes False, and later zips hold only files that differ from the previous
    ''' export. A failed FTP upload sets it back to True, so the next run sends everything. An
    ''' exception from the import request leaves it unchanged.
    ''' </summary>
    Private Sub pr_online_put()
        Static once As Boolean = True
        Dim fname As String = fn_folder("temp") & "\online.zip"
        ' The previous zip is deleted because each export opens the zip in update mode and would
        ' otherwise add to the old archive.
        If IO.File.Exists(fname) Then IO.File.Delete(fname)

        'call procs to export data to zipfile
        Call pr_put_settings(fname, once)
        Call pr_put_customers(fname, once)
        Call pr_put_pets(fname, once)
        Call pr_put_holidays(fname, once)
        Call pr_put_confirms(fname, once)
        Call pr_put_newinfo_confirms(fname, once)
        Call pr_put_availability(fname, once)
        Call pr_put_summary(fname, once)
        Call pr_put_register(fname, once)

        ' When no export changed, no zip exists, and fn_import returns True without uploading
        ' anything.
        once = Not fn_import(fname)
    End Sub

    ''' <summary>
    ''' Same scheme as pr_online_put for checkin.zip, with its own once flag. A first or failed run
    ''' forces every check-in file into the zip.
    ''' </summary>
    Private Sub pr_online_put_checkin()
        Static once As Boolean = True
        Dim fname As String = fn_folder("temp") & "\checkin.zip"
        If IO.File.Exists(fname) Then IO.File.Delete(fname)

        'call procs to export data to zipfile
        Call pr_put_checkin_customer(fname, once)
        Call pr_put_checkin_pet(fname, once)
        Call pr_put_checkin_vet(fname, once)
        Call pr_put_checkin_insurer(fname, once)
        Call pr_put_checkin_medication(fname, once)
        Call pr_put_checkin_vaccination(fname, once)
        Call pr_put_checkin_vaccination_definition(fname, once)
        Call pr_put_checkin_confirms(fname, once)

        once = Not fn_import_checkin(fname)
    End Sub
    Private Sub pr_put_settings(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\settings.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_settings.txt"

        'save old settings file under another name
        Call fn_move_file(filePath, fileCopy)

        'write settings to new settings file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)
        objWriter.WriteLine("0" & vbTab & inifile.fn_version)
        objWriter.WriteLine(45 & vbTab & gPrefs(45))
        objWriter.WriteLine(46 & vbTab & gPrefs(46))
        objWriter.WriteLine(47 & vbTab & gPrefs(47))
        objWriter.WriteLine(48 & vbTab & gPrefs(48))
        objWriter.WriteLine(36 & vbTab & gPrefs(36))
        objWriter.WriteLine(37 & vbTab & gPrefs(37))
        objWriter.WriteLine(38 & vbTab & gPrefs(38))
        objWriter.WriteLine(39 & vbTab & gPrefs(39))
        objWriter.WriteLine(70 & vbTab & gPrefs(70))
        objWriter.WriteLine(71 & vbTab & gPrefs(71))
        objWriter.WriteLine(72 & vbTab & gPrefs(72))
        objWriter.WriteLine(73 & vbTab & gPrefs(73))
        objWriter.WriteLine(74 & vbTab & gPrefs(74))
        objWriter.WriteLine(75 & vbTab & gPrefs(75))
        objWriter.WriteLine(76 & vbTab & gPrefs(76))
        objWriter.WriteLine(77 & vbTab & gPrefs(77))
        objWriter.WriteLine(78 & vbTab & gPrefs(78))
        objWriter.WriteLine(79 & vbTab & gPrefs(79))
        objWriter.WriteLine(80 & vbTab & gPrefs(80))
        objWriter.WriteLine(91 & vbTab & gPrefs(91))
        objWriter.WriteLine(92 & vbTab & gPrefs(92))
        objWriter.WriteLine(93 & vbTab & gPrefs(93))
        objWriter.WriteLine(94 & vbTab & gPrefs(94))
        ' Preference 90 may hold CRLF line breaks. They are removed so the value stays on one line
        ' of the tab-separated file.
        Dim week As String = gPrefs(90).Replace(vbCrLf, "")
        objWriter.WriteLine(90 & vbTab & week)
        objWriter.Close()

        ' The comparison needs the file closed first, so it runs after objWriter.Close.
        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            ' ZipArchiveMode.Update creates the zip when it does not exist yet and adds to it
            ' otherwise. Disposing the archive writes the change to disk.
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "settings.txt")
            za.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Writes availability for today and the next 551 days: one block of 552 lines per species that
    ''' has an active online run. When gPrefs(91) is "Displayed" and gPrefs(92) is "Run Type", one
    ''' more block is written per run type and species, with the run type description in the last
    ''' column. Each line holds today, the day, the species, imin, allocated runs, unallocated pets,
    ''' free runs and the code.
    ''' </summary>
    Private Sub pr_put_availability(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\availability.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_availability.txt"

        'save old availability file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new availability file
        'first generate spec/type/code/availability (how many are booked+paid for the run in questiona nd how many are booked but not allocated)
        'even if we aren doing the RunType -Run Code combinations, we need this info
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        Dim myspecs As New ArrayList
        Dim dr As OleDb.OleDbDataReader
        ' Only runs marked online and not inactive count. "distinct" gives each species once,
        ' however many runs serve it.
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select distinct rsp_spec_no from tblrunspec, tblrun where run_online='Y' and run_inactive<>'Y' and rsp_run_no=run_no")
        While dr.Read
            myspecs.Add(dr.Item(0))
        End While
        dr.Close()

        'get list of specialisations with runcode  = 'Y'
        Dim NumDays As Integer = 551
        Dim imin As Integer

        'for each of the specialisations, pass in run_online
        Dim specCount As Integer

        ' The boards are created once, with the date of the first export, and reused by every
        ' later export. pr_calc_availability_NEW receives them for each species, and the loop
        ' below reads alloc_runs, unalloc_pets and free_runs back from the entry at each day
        ' offset.
        If arAvail.Count = 0 Then
            For dd As Integer = 0 To NumDays
                arAvail.Add(New frmXMainAvailability.AvailBoard(Today))
            Next
        End If

        For ii As Integer = 0 To myspecs.Count - 1
            Call pr_calc_availability_NEW(Today, NumDays, "(" & myspecs.Item(ii) & ")", arAvail, imin, "", "", True, dbConn, dbCommRead)
            For iii As Integer = 0 To NumDays
                ' imin is written to every line of the block exactly as the calculation call left
                ' it.
                objWriter.WriteLine(String.Format("{0:yyyy-MM-dd}", Today) & vbTab & String.Format("{0:yyyy-MM-dd}", DateAdd(DateInterval.Day, iii, Today)) & vbTab & myspecs.Item(ii) & vbTab & imin & vbTab & arAvail.Item(iii).alloc_runs & vbTab & arAvail.Item(iii).unalloc_pets & vbTab & arAvail.Item(iii).free_runs & vbTab & "")
            Next
        Next

        'generate spec/type/code/availability if prefs wants only availability per runtype
        Dim myTypes As New ArrayList
        Dim myCode As New ArrayList
        Dim mySpec As New ArrayList

        ' Run type blocks reuse the same boards and are written after all species blocks, so the
        ' species lines always come first in the file.
        If gPrefs(91) = "Displayed" And gPrefs(92) = "Run Type" Then
            dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select distinct rt_no, rt_desc, rsp_spec_no from tblruntype, tblrun, tblrunspec where run_online='Y' and rt_no=run_rt_no and run_no=rsp_run_no and run_inactive<>'Y'")
            While dr.Read
                myTypes.Add(dr.Item("rt_no"))
                myCode.Add(dr.Item("rt_desc"))
                mySpec.Add(dr.Item("rsp_spec_no"))
            End While
            dr.Close()

            For ii As Integer = 0 To myTypes.Count - 1
                Call pr_calc_availability_NEW(Today, NumDays, "(" & mySpec.Item(ii) & ")", arAvail, imin, "(" & myTypes.Item(ii) & ")", "", True, dbConn, dbCommRead)
                For iii As Integer = 0 To NumDays
                    objWriter.WriteLine(String.Format("{0:yyyy-MM-dd}", Today) & vbTab & String.Format("{0:yyyy-MM-dd}", DateAdd(DateInterval.Day, iii, Today)) & vbTab & mySpec.Item(ii) & vbTab & imin & vbTab & arAvail.Item(iii).alloc_runs & vbTab & arAvail.Item(iii).unalloc_pets & vbTab & arAvail.Item(iii).free_runs & vbTab & myCode.Item(ii))
                Next
            Next
        End If

        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "availability.txt")
            za.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Exports every customer whose status is not 'H'. Each line has thirteen tab-separated columns
    ''' in the order of the select.
    ''' </summary>
    Private Sub pr_put_customers(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\customers.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_customers.txt"

        'save old customers file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new customers file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        'write names to new customers file
        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select cust_no, cust_surname, cust_postcode, cust_addr1, cust_addr2, cust_addr2a, cust_addr2b, cust_addr3, cust_email, cust_nodeposit, cust_noaccess, cust_forename, cust_title from tblcustomer where cust_status <> 'H'")
        While dr.Read
            objWriter.WriteLine(dr.Item(0) & vbTab & dr.Item(1) & vbTab & dr.Item(2) & vbTab & dr.Item(3) & vbTab & dr.Item(4) & vbTab & dr.Item(5) & vbTab & dr.Item(6) & vbTab & dr.Item(7) & vbTab & dr.Item(8) & vbTab & dr.Item(9) & vbTab & dr.Item(10) & vbTab & dr.Item(11) & vbTab & dr.Item(12))
        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "customers.txt")
            za.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Exports pets not marked deceased, with their breed and species descriptions. The inner join
    ''' leaves out pets whose breed or species row is missing.
    ''' </summary>
    Private Sub pr_put_pets(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\pets.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_pets.txt"

        'save old pets file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new pets file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        'write names to new pets file
        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select pet_no, pet_cust_no, pet_name, breed_desc, spec_no, spec_desc from tblpet, tblbreed, tblspecies " _
                              & "where pet_deceased<>'Y' and pet_spec_no = spec_no and pet_breed_no = breed_no")
        While dr.Read
            objWriter.WriteLine(dr.Item(0) & vbTab & dr.Item(1) & vbTab & dr.Item(2) & vbTab & dr.Item(3) & vbTab & dr.Item(4) & vbTab & dr.Item(5))
        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "pets.txt")
            za.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Lists the payment references whose oc_send flag is raised: bookings imported, or seen again,
    ''' since the last export. The flags are then cleared, so each key appears in one export only.
    ''' </summary>
    Private Sub pr_put_confirms(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\confirms.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_confirms.txt"

        'save old confirms file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new confirms file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        ' write unconfirmed booking records to 
        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select oc_key from tblonlineconfirm where oc_send='Y'")
        While dr.Read
            objWriter.WriteLine(dr.Item(0))
        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "confirms.txt")
            za.Dispose()
        End If

        ' Runs after the file is closed, so exactly the keys just written are cleared. The write
        ' passes oleDBTrans, the transaction last used by the download steps.
        Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "update tblonlineconfirm set oc_send='' where oc_send = 'Y'")

    End Sub

    ''' <summary>
    ''' Same scheme as pr_put_confirms for new-info keys. The nic_send flags are cleared after the
    ''' file is written.
    ''' </summary>
    Private Sub pr_put_newinfo_confirms(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\newinfoconfirms.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_newinfoconfirms.txt"

        'save old confirms file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new confirms file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        ' write unconfirmed new info records
        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select nic_key from tblnewinfoconfirm where nic_send='Y'")
        While dr.Read
            objWriter.WriteLine(dr.Item(0))
        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "newinfoconfirms.txt")
            za.Dispose()
        End If

        Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "update tblnewinfoconfirm set nic_send='' where nic_send = 'Y'")

    End Sub

    ''' <summary>
    ''' Exports holiday dates from today onwards, each as a yyyy-MM-dd date and its state.
    ''' </summary>
    Private Sub pr_put_holidays(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\holidays.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_holidays.txt"

        'save old holidays file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new holidays file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        ' write holidays from today onwards
        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select h_date, h_state from tblholiday where h_date >= " & fn_SQLdate(Today))
        While dr.Read
            objWriter.WriteLine(String.Format("{0:yyyy-MM-dd}", dr.Item(0)) & vbTab & dr.Item(1))
        End While
        dr.Close()
        objWriter.Close()


        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "holidays.txt")
            za.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Writes one line per upcoming booking: status '', 'V' or 'O', type 'B', starting today or
    ''' later. Rows arrive one per pet, ordered by booking and pet name, and are folded into one
    ''' line per booking. Example: booking 12 with pets 7 "Rex" and 5 "Bo" yields pet numbers "5 7"
    ''' and names "Bo Rex". Two columns always hold 0, and an empty column sits before the times.
    ''' </summary>
    Private Sub pr_put_summary(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\summary.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_summary.txt"
        'bk_no, bk_cust_no, cust_surname, pet_no, pet_name, bk_create_date, bk_start_date, bk_end_date, bk_paid_amt, bk_notes, bk_start_time, bk_end_time

        Call fn_move_file(filePath, fileCopy)

        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        Dim dr As OleDb.OleDbDataReader

        Dim bk_no_old As Integer = 0
        Dim bk_cust_no_old As Integer = 0
        Dim bk_cust_sname_old As String = ""
        Dim bk_pet_nos_old As String = ""
        Dim bk_pet_nnames_old As String = ""
        Dim bk_create_date_old As Date = Today
        Dim bk_start_date_old As Date = Today
        Dim bk_end_date_old As Date = Today
        Dim bk_paid_amt_old As Double = 0
        Dim bk_notes_old As String = ""
        Dim bk_start_time As String = ""
        Dim bk_end_time As String = ""

        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select bk_no, bk_cust_no, cust_surname, pet_no, pet_name, bk_create_date, bk_start_date, bk_end_date, bk_paid_amt, bk_notes, bk_start_time, bk_end_time " _
                              & " from tblbooking, tblcustomer, tblbookingitem, tblpet" _
                              & " where bk_status in ('','V','O') and bk_type = 'B' and bk_no=bi_bk_no and bi_pet_no=pet_no and bk_cust_no=cust_no" _
                              & " and bk_start_date >= " & fn_SQLdate(Today) _
                              & " order by bk_no, pet_name")

        While dr.Read
            ' A change of bk_no writes the finished booking and restarts the pet lists. On the
            ' first row bk_no_old is still 0, so nothing is written; a real booking number of 0
            ' would never be written out.
            If bk_no_old <> dr.Item("bk_no") Then
                If bk_no_old <> 0 Then
                    objWriter.WriteLine(bk_no_old & vbTab & bk_cust_no_old & vbTab & bk_cust_sname_old & vbTab & bk_pet_nos_old & vbTab & bk_pet_nnames_old & vbTab & 0 & vbTab & String.Format("{0:yyyy-MM-dd}", bk_create_date_old) & vbTab & String.Format("{0:yyyy-MM-dd}", bk_start_date_old) & vbTab & String.Format("{0:yyyy-MM-dd}", bk_end_date_old) & vbTab & bk_paid_amt_old & vbTab & 0 & vbTab & bk_notes_old & vbTab & vbTab & bk_start_time & vbTab & bk_end_time)
                End If
                bk_pet_nos_old = ""
                bk_pet_nnames_old = ""
            End If
            bk_no_old = dr.Item("bk_no")
            bk_cust_no_old = dr.Item("bk_cust_no")
            bk_cust_sname_old = dr.Item("cust_surname")
            bk_create_date_old = dr.Item("bk_create_date")
            bk_start_date_old = dr.Item("bk_start_date")
            bk_end_date_old = dr.Item("bk_end_date")
            bk_paid_amt_old = dr.Item("bk_paid_amt")
            ' Notes pass through fn_mysql_newline before going into the tab-separated line. The
            ' other booking fields are simply overwritten by each row of the same booking.
            bk_notes_old = fn_mysql_newline(dr.Item("bk_notes").ToString())
            bk_start_time = dr.Item("bk_start_time")
            bk_end_time = dr.Item("bk_end_time")
            bk_pet_nos_old &= IIf(bk_pet_nos_old = "", dr.Item("pet_no"), " " & dr.Item("pet_no"))
            bk_pet_nnames_old &= IIf(bk_pet_nnames_old = "", dr.Item("pet_name"), " " & dr.Item("pet_name"))
        End While
        dr.Close()

        ' The last booking is not followed by a change of bk_no, so it is written here after the
        ' loop.
        If bk_no_old <> 0 Then
            objWriter.WriteLine(bk_no_old & vbTab & bk_cust_no_old & vbTab & bk_cust_sname_old & vbTab & bk_pet_nos_old & vbTab & bk_pet_nnames_old & vbTab & 0 & vbTab & String.Format("{0:yyyy-MM-dd}", bk_create_date_old) & vbTab & String.Format("{0:yyyy-MM-dd}", bk_start_date_old) & vbTab & String.Format("{0:yyyy-MM-dd}", bk_end_date_old) & vbTab & bk_paid_amt_old & vbTab & 0 & vbTab & bk_notes_old & vbTab & vbTab & bk_start_time & vbTab & bk_end_time)
        End If

        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "summary.txt")
            za.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Writes the reference lists into one file, each line tagged by its first column: 1 species, 2
    ''' breeds (with their species), 3 colours, 4 vets and 5 vaccination types (with species and
    ''' duration in months). Each list is sorted by its description.
    ''' </summary>
    Private Sub pr_put_register(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\register.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_register.txt"

        'save old register file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new register file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        ' write species, breeds, colours, vets and vaccinations
        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select spec_no, spec_desc from tblspecies order by spec_desc")
        While dr.Read
            objWriter.WriteLine("1" & vbTab & dr.Item(0) & vbTab & dr.Item(1))
        End While
        dr.Close()

        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select breed_no, breed_spec_no, breed_desc from tblbreed order by breed_desc")
        While dr.Read
            objWriter.WriteLine("2" & vbTab & dr.Item(0) & vbTab & dr.Item(1) & vbTab & dr.Item(2))
        End While
        dr.Close()

        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select col_no, col_desc from tblcolour order by col_desc")
        While dr.Read
            objWriter.WriteLine("3" & vbTab & dr.Item(0) & vbTab & dr.Item(1))
        End While
        dr.Close()

        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select vet_no, vet_practice_name, vet_addr1, vet_addr2, vet_addr2a, vet_addr2b, vet_addr3, vet_postcode, vet_telno_1 from tblvet order by vet_practice_name")
        While dr.Read
            objWriter.WriteLine("4" & vbTab & dr.Item(0) & vbTab & dr.Item(1) & vbTab & dr.Item(2) & vbTab & dr.Item(3) & vbTab & dr.Item(4) & vbTab & dr.Item(5) & vbTab & dr.Item(6) & vbTab & dr.Item(7) & vbTab & dr.Item(8))
        End While
        dr.Close()

        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select inn_no, inn_spec_no, inn_desc, inn_duration_months from tblinnoculation order by inn_desc")
        While dr.Read
            objWriter.WriteLine("5" & vbTab & dr.Item(0) & vbTab & dr.Item(1) & vbTab & dr.Item(2) & vbTab & dr.Item(3))
        End While
        dr.Close()

        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "register.txt")
            za.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Exports customers who have a booking item checking in between six months ago and 14 days
    ''' ahead, on a booking with status '', 'V' or 'O'. "distinct a.*" keeps one line per customer
    ''' however many bookings match.
    ''' </summary>
    Private Sub pr_put_checkin_customer(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\checkincust.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_checkincust.txt"

        'save old file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select distinct a.* from tblcustomer a, tblbooking, tblbookingitem where cust_no=bk_cust_no and bk_no=bi_bk_no and bk_status in ('','V','O') and bi_checkin_date between " & fn_SQLdate(DateAdd(DateInterval.Month, -6, Today)) & " and " & fn_SQLdate(DateAdd(DateInterval.Day, 14, Today)))
        While dr.Read
            objWriter.WriteLine(dr.Item("cust_no") & vbTab _
                                & dr.Item("cust_title") & vbTab _
                                & dr.Item("cust_forename") & vbTab _
                                & dr.Item("cust_surname") & vbTab _
                                & dr.Item("cust_addr1") & vbTab _
                                & dr.Item("cust_addr2") & vbTab _
                                & dr.Item("cust_addr2a") & vbTab _
                                & dr.Item("cust_addr2b") & vbTab _
                                & dr.Item("cust_addr3") & vbTab _
                                & dr.Item("cust_postcode") & vbTab _
                                & dr.Item("cust_telno_home") & vbTab _
                                & dr.Item("cust_telno_work") & vbTab _
                                & dr.Item("cust_telno_mobile") & vbTab _
                                & dr.Item("cust_telno_mobile2") & vbTab _
                                & dr.Item("cust_contact_name") & vbTab _
                                & dr.Item("cust_contact_telno") & vbTab _
                                & dr.Item("cust_contact2_name") & vbTab _
                                & dr.Item("cust_contact2_telno") & vbTab _
                                & dr.Item("cust_email") & vbTab _
                                & dr.Item("cust_email2"))

        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "checkincust.txt")
            za.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Writes one line per pet and booking item in the same six-month-back, 14-day-ahead window,
    ''' for bookings of type 'B'. The line also carries the booking's amounts and estimated times.
    ''' Missing check-in or check-out dates are written as the text "null".
    ''' </summary>
    Private Sub pr_put_checkin_pet(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\checkinpet.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_checkinpet.txt"

        'save old file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select distinct bi_bk_no, bi_checkin_date, bi_medication, a.*, spec_desc, breed_desc, bk_gross_amt, bk_paid_amt, bk_amt_outstanding, bi_checkout_date, bi_est_checkin_time, bi_est_checkout_time " _
                              & "from tblpet a, tblbooking, tblbookingitem, tblbreed, tblspecies where pet_no = bi_pet_no And bk_no = bi_bk_no And bk_status in ('','V','O') and bk_type = 'B' " _
                              & " and pet_spec_no=spec_no and pet_breed_no=breed_no" _
                              & " and bi_checkin_date between " & fn_SQLdate(DateAdd(DateInterval.Month, -6, Today)) & " and " & fn_SQLdate(DateAdd(DateInterval.Day, 14, Today)))
        Dim dt1, dt2 As String
        While dr.Read
            ' IIf evaluates both branches, but String.Format accepts a DBNull argument, so the
            ' unused branch does not throw.
            dt1 = IIf(IsDBNull(dr.Item("bi_checkin_date")), "null", String.Format("{0:yyyy-MM-dd}", dr.Item("bi_checkin_date")))
            dt2 = IIf(IsDBNull(dr.Item("bi_checkout_date")), "null", String.Format("{0:yyyy-MM-dd}", dr.Item("bi_checkout_date")))
            objWriter.WriteLine(dt1 & vbTab _
                                & dr.Item("pet_no") & vbTab _
                                & dr.Item("pet_cust_no") & vbTab _
                                & dr.Item("pet_vet_no") & vbTab _
                                & dr.Item("pet_pins_no") & vbTab _
                                & dr.Item("pet_spec_no") & vbTab _
                                & dr.Item("pet_name") & vbTab _
                                & dr.Item("pet_neutered") & vbTab _
                                & dr.Item("pet_feedtype") & vbTab _
                                & dr.Item("pet_feedtype2") & vbTab _
                                & fn_mysql_newline(dr.Item("pet_feed_notes")) & vbTab _
                                & dr.Item("pet_feed_am") & vbTab _
                                & dr.Item("pet_feed_pm") & vbTab _
                                & dr.Item("pet_feed_noon") & vbTab _
                                & dr.Item("pet_feed_night") & vbTab _
                                & dr.Item("bi_bk_no") & vbTab _
                                & dr.Item("bi_medication") & vbTab _
                                & dr.Item("spec_desc") & vbTab _
                                & dr.Item("breed_desc") & vbTab _
                                & dr.Item("bk_gross_amt") & vbTab _
                                & dr.Item("bk_paid_amt") & vbTab _
                                & dr.Item("bk_amt_outstanding") & vbTab _
                                & dt2 & vbTab _
                                & dr.Item("bi_est_checkin_time") & vbTab _
                                & dr.Item("bi_est_checkout_time") & vbTab _
                                & dr.Item("pet_microchip") & vbTab _
                                & fn_mysql_newline(dr.Item("pet_notes")))
        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "checkinpet.txt")
            za.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Exports every vet, ten columns starting with vet_no.
    ''' </summary>
    Private Sub pr_put_checkin_vet(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\checkinvet.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_checkinvet.txt"

        'save old file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select * from tblvet ")
        While dr.Read
            objWriter.WriteLine(dr.Item("vet_no") & vbTab _
                                & dr.Item("vet_practice_name") & vbTab _
                                & dr.Item("vet_addr1") & vbTab _
                                & dr.Item("vet_addr2") & vbTab _
                                & dr.Item("vet_addr2a") & vbTab _
                                & dr.Item("vet_addr2b") & vbTab _
                                & dr.Item("vet_addr3") & vbTab _
                                & dr.Item("vet_postcode") & vbTab _
                                & dr.Item("vet_telno_1") & vbTab _
                                & dr.Item("vet_telno_2"))

        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "checkinvet.txt")
            za.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Exports every pet insurer, ten columns starting with pins_no.
    ''' </summary>
    Private Sub pr_put_checkin_insurer(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\checkinpetinsurer.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_checkinpetinsurer.txt"

        'save old file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select * from tblpetinsurer ")
        While dr.Read
            objWriter.WriteLine(dr.Item("pins_no") & vbTab _
                                & dr.Item("pins_name") & vbTab _
                                & dr.Item("pins_addr1") & vbTab _
                                & dr.Item("pins_addr2") & vbTab _
                                & dr.Item("pins_addr2a") & vbTab _
                                & dr.Item("pins_addr2b") & vbTab _
                                & dr.Item("pins_addr3") & vbTab _
                                & dr.Item("pins_postcode") & vbTab _
                                & dr.Item("pins_telno_1") & vbTab _
                                & dr.Item("pins_telno_2"))

        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "checkinpetinsurer.txt")
            za.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Exports the medication rows of pets with any booking item checking in inside the window,
    ''' whatever the booking's status. Missing start or end dates are written as "null".
    ''' </summary>
    Private Sub pr_put_checkin_medication(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\checkinpetmedic.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_checkinpetmedic.txt"

        'save old file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select distinct a.* from tblpetmedic a, tblbookingitem where pm_pet_no=bi_pet_no " _
                              & " and bi_checkin_date between " & fn_SQLdate(DateAdd(DateInterval.Month, -6, Today)) & " and " & fn_SQLdate(DateAdd(DateInterval.Day, 14, Today)))
        Dim dt1, dt2 As String
        While dr.Read
            dt1 = IIf(IsDBNull(dr.Item("pm_start_date")), "null", String.Format("{0:yyyy-MM-dd}", dr.Item("pm_start_date")))
            dt2 = IIf(IsDBNull(dr.Item("pm_end_date")), "null", String.Format("{0:yyyy-MM-dd}", dr.Item("pm_end_date")))
            objWriter.WriteLine(dr.Item("pm_no") & vbTab _
                                & dr.Item("pm_pet_no") & vbTab _
                                & dr.Item("pm_medic_longterm") & vbTab _
                                & fn_mysql_newline(dr.Item("pm_medic_notes")) & vbTab _
                                & dr.Item("pm_frequency") & vbTab _
                                & dr.Item("pm_dates") & vbTab _
                                & dt1 & vbTab _
                                & dt2 & vbTab _
                                & dr.Item("pm_medic_am") & vbTab _
                                & dr.Item("pm_medic_pm") & vbTab _
                                & dr.Item("pm_medic_noon") & vbTab _
                                & dr.Item("pm_medic_night"))
        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "checkinpetmedic.txt")
            za.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Exports every vaccination type with its duration in months and species.
    ''' </summary>
    Private Sub pr_put_checkin_vaccination_definition(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\checkininoc.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_checkininoc.txt"

        'save old file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select * from tblinnoculation")
        While dr.Read
            objWriter.WriteLine(dr.Item("inn_no") & vbTab _
                                & dr.Item("inn_desc") & vbTab _
                                & dr.Item("inn_duration_months") & vbTab _
                                & dr.Item("inn_spec_no"))
        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "checkininoc.txt")
            za.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Exports the vaccination records of pets in the check-in window, each joined with its type's
    ''' description, duration and species.
    ''' </summary>
    Private Sub pr_put_checkin_vaccination(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\checkinpetinoc.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_checkinpetinoc.txt"

        'save old file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select distinct a.*, b.* from tblpetinnoculation a, tblinnoculation b, tblbookingitem where pi_pet_no=bi_pet_no " _
                              & "and pi_inn_no=inn_no and bi_checkin_date between " & fn_SQLdate(DateAdd(DateInterval.Month, -6, Today)) & " and " & fn_SQLdate(DateAdd(DateInterval.Day, 14, Today)))
        While dr.Read
            objWriter.WriteLine(dr.Item("pi_no") & vbTab _
                                & dr.Item("pi_pet_no") & vbTab _
                                & dr.Item("pi_inn_no") & vbTab _
                                & String.Format("{0:yyyy-MM-dd}", dr.Item("pi_innoculation_date")) & vbTab _
                                & dr.Item("inn_desc") & vbTab _
                                & dr.Item("inn_duration_months") & vbTab _
                                & dr.Item("inn_spec_no"))
        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "checkinpetinoc.txt")
            za.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Lists pending check-in confirmations as key and type. The file is added whenever at least
    ''' one is pending, even when it matches the previous export, so a repeated key list still
    ''' reaches the zip. The flags are cleared afterwards.
    ''' </summary>
    Private Sub pr_put_checkin_confirms(ByVal sZipFile As String, ByVal bForceCreate As Boolean)
        Dim filePath As String = fn_folder("temp") & "\checkinconfirms.txt"
        Dim fileCopy As String = fn_folder("temp") & "\_checkinconfirms.txt"

        'save old confirms file under another name
        Call fn_move_file(filePath, fileCopy)

        'generate new confirms file
        Dim objWriter As IO.StreamWriter
        objWriter = New IO.StreamWriter(filePath)

        ' write unconfirmed check-in records
        Dim bAtLeastOneConfirm As Boolean = False
        Dim dr As OleDb.OleDbDataReader
        dr = fn_select_thread(dbConn, dbCommRead, Nothing, "select occ_key, occ_type from tblonlinecheckinconfirm where occ_send='Y'")
        While dr.Read
            bAtLeastOneConfirm = True
            objWriter.WriteLine(dr.Item(0) & vbTab & dr.Item(1))
        End While
        dr.Close()
        objWriter.Close()

        If bForceCreate Or bAtLeastOneConfirm Or Not fn_same_files(filePath, fileCopy) Then
            Dim za As ZipArchive = ZipFile.Open(sZipFile, ZipArchiveMode.Update)
            ZipFileExtensions.CreateEntryFromFile(za, filePath, "checkinconfirms.txt")
            za.Dispose()
        End If

        Call fn_sql_write_thread(dbConn, dbCommWrite, oleDBTrans, "update tblonlinecheckinconfirm set occ_send='' where occ_send = 'Y'")

    End Sub
    ''' <summary>
    ''' Uploads checkin.zip and then requests the check-in import page. Returns True when there was
    ''' nothing to send or the request completed, and False only when the FTP upload failed after
    ''' its retries. An HTTP error throws to pr_online.
    ''' </summary>
    Private Function fn_import_checkin(ByVal sZipFile As String) As Boolean
        If IO.File.Exists(sZipFile) = False Then
            Return True
        End If

        If fn_ftp_send(sZipFile, "checkin.zip", True) = False Then
            Return False
        End If

        Dim sUrl As String
        sUrl = String.Format(inifile.fn_service_url("OnlineURL", "https://lanrelix.example") & "/checkin/import_checkin.php?source=lanrelix&user=" & gPrefs(31))
        Dim req As System.Net.WebRequest = System.Net.WebRequest.Create(sUrl)
        req.Timeout = 5000
        Dim res As System.Net.WebResponse
        res = req.GetResponse

        ' The response body is not read. Only the request having completed matters.
        res.Close()

        res = Nothing
        req = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Same flow as fn_import_checkin for online.zip and the booking import page.
    ''' </summary>
    Private Function fn_import(ByVal sZipFile As String) As Boolean
        If IO.File.Exists(sZipFile) = False Then
            Return True
        End If

        If fn_ftp_send(sZipFile, "online.zip", True) = False Then
            Return False
        End If

        Dim sUrl As String
        sUrl = String.Format(inifile.fn_service_url("OnlineURL", "https://lanrelix.example") & "/online/import.php?source=lanrelix&user=" & gPrefs(31))
        Dim req As System.Net.WebRequest = System.Net.WebRequest.Create(sUrl)
        req.Timeout = 5000
        Dim res As System.Net.WebResponse
        res = req.GetResponse

        res.Close()

        res = Nothing
        req = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Tries the upload up to five times. Each attempt builds a fresh FTP request to host
    ''' gPrefs(30), logs in with gPrefs(31) and gPrefs(32), uses passive mode when gPrefs(95) is
    ''' "Y", and sends the whole file in one write. The first success returns True. Every failure is
    ''' logged with its attempt number, and after the fifth the function returns False.
    ''' </summary>
    Private Function fn_ftp_send(ByVal sFromFile As String, ByVal sToFile As String, ByVal bRemoveFileOnError As Boolean) As Boolean
        Dim i As Integer
        For i = 1 To 5
            Try
                'define FTP request by specifying a tarrget file on the FTP site
                Dim request As System.Net.FtpWebRequest = CType(System.Net.WebRequest.Create("ftp://" & gPrefs(30) & "/" & sToFile), System.Net.FtpWebRequest)

                'supply the users credentials to login 
                request.Credentials = New System.Net.NetworkCredential(gPrefs(31), gPrefs(32))

                'upload the file
                request.Method = System.Net.WebRequestMethods.Ftp.UploadFile

                'load local file into a bye array
                Dim fileContents As Byte() = IO.File.ReadAllBytes(sFromFile)

                'set the protocol to passive or not 
                request.UsePassive = gPrefs(95) = "Y"

                'keep connection alive
                request.KeepAlive = True

                'write the contents to the data stream, flush the stream, and close
                Dim requestStream As IO.Stream = request.GetRequestStream()
                ' The file is read fully into memory and written in one call, so the target file
                ' on the server receives the whole content in a single transfer.
                requestStream.Write(fileContents, 0, fileContents.Length)
                requestStream.Flush()
                requestStream.Close()
                requestStream.Dispose()
                request = Nothing
                Return True
            Catch exc As Exception
                gOnlineError = "FTP send failed: retry: " & i & ": " & exc.Message
                pr_debug(gOnlineError)
                ' Leaving the Try on the fifth failure ends that pass, and the loop then finishes
                ' and returns False.
                If i > 4 Then Exit Try
            End Try
        Next
        Return False
    End Function

    ''' <summary>
    ''' Writes one month as an HTML table cell: the species name, the month title, a header of
    ''' weekday names, then rows of day cells classed by fn_calendar_color. date1 must be the first
    ''' of the month, because day numbering starts at 1 whatever date is passed.
    ''' </summary>
    Private Sub pr_calendar(ByVal objWriter As IO.StreamWriter, ByVal date1 As Date, ByVal a As c_avail)
        objWriter.WriteLine("<TD style=""vertical-align:top"">")
        objWriter.WriteLine("<TABLE>")
        objWriter.WriteLine("<TR><TD COLSPAN=""7"" ALIGN=center><B>" & a.spec_desc & "</B></TD></TR>")
        objWriter.WriteLine("<TR><TD COLSPAN=""7"" ALIGN=center><B>" & String.Format("{0:MMMM} {0:yyyy}", date1) & "</B></TD></TR>")
        objWriter.WriteLine("<TR>")
        objWriter.WriteLine("<TD ALIGN=center>Sun</TD>")
        objWriter.WriteLine("<TD ALIGN=center>Mon</TD>")
        objWriter.WriteLine("<TD ALIGN=center>Tue</TD>")
        objWriter.WriteLine("<TD ALIGN=center>Wed</TD>")
        objWriter.WriteLine("<TD ALIGN=center>Thu</TD>")
        objWriter.WriteLine("<TD ALIGN=center>Fri</TD>")
        objWriter.WriteLine("<TD ALIGN=center>Sat</TD>")
        objWriter.WriteLine("</TR>")

        objWriter.WriteLine("<TR>")

        Dim ix As Integer
        Dim mday As Integer = 1
        ' tdate holds the month number. The loops below stop once date1 rolls into the next month.
        Dim tdate As Integer = DatePart(DateInterval.Month, date1)
        Dim mweekday As String = DatePart(DateInterval.Weekday, date1)

        ' DatePart's Weekday counts Sunday as 1, matching the header order. Example: a month
        ' starting on a Wednesday (4) gets three empty cells, then days 1 to 4 fill the first row.
        For ix = 1 To (7)
            If (ix < mweekday) Then
                objWriter.WriteLine("<TD ALIGN=center></TD>")
            Else
                objWriter.WriteLine("<TD class=""" & fn_calendar_color(date1, a) & """ ALIGN=center>" & mday & "</TD>")
                date1 = DateAdd(DateInterval.Day, 1, date1)
                mday = mday + 1
            End If
        Next
        objWriter.WriteLine("</TR>")

        ' Further rows are written while date1 is still in the month. Once it crosses over, the
        ' rest of that row gets empty cells and the loop stops.
        While tdate = DatePart(DateInterval.Month, date1)
            objWriter.WriteLine("<TR>")
            For ix = 1 To (7)
                If (tdate <> DatePart(DateInterval.Month, date1)) Then
                    objWriter.WriteLine("<TD ALIGN=center></TD>")
                Else
                    objWriter.WriteLine("<TD class=""" & fn_calendar_color(date1, a) & """ ALIGN=center>" & mday & "</TD>")
                    date1 = DateAdd(DateInterval.Day, 1, date1)
                    mday = mday + 1
                End If
            Next
            objWriter.WriteLine("</TR>")
        End While

        objWriter.WriteLine("</TABLE><BR><BR>")
        objWriter.WriteLine("</TD>")
    End Sub

    ''' <summary>
    ''' Days today or earlier are always busy. Later days are busy once their booked count reaches
    ''' the capacity. Example: run_count 5 with thecount(3) = 5 makes the day three days ahead
    ''' "busycell". An offset above 400 falls outside the count array and throws.
    ''' </summary>
    Private Function fn_calendar_color(ByVal date1 As Date, ByVal a As c_avail) As String
        Dim ix As Integer = CInt(DateDiff(DateInterval.Day, Today, date1))
        If ix <= 0 Then Return "busycell"
        If a.thecount(ix) >= a.run_count Then Return "busycell"
        Return "freecell"
    End Function

    ''' <summary>
    ''' Accepts only names made of letters, digits and underscores that do not start with a digit,
    ''' because these names are placed straight into an insert's column list. Anything else throws,
    ''' and the whole new-info batch rolls back.
    ''' </summary>
    Private Function fn_column_name(ByVal sName As String) As String
        If Not System.Text.RegularExpressions.Regex.IsMatch(sName, "^[A-Za-z_][A-Za-z0-9_]*$") Then
            Throw New ArgumentException("Invalid field name: " & sName)
        End If
        Return sName
    End Function

    ''' <summary>
    ''' Renames the previous export to its comparison copy, replacing any older copy. When there was
    ''' no previous export nothing moves, and the older copy stays for comparison.
    ''' </summary>
    Private Function fn_move_file(ByVal filePathOne As String, ByVal filePathTwo As String) As Boolean
        If IO.File.Exists(filePathOne) Then
            If IO.File.Exists(filePathTwo) Then
                IO.File.Delete(filePathTwo)
            End If
            IO.File.Move(filePathOne, filePathTwo)
        End If
    End Function

    ''' <summary>
    ''' Returns True only when both files have the same length and identical bytes. A missing copy
    ''' counts as different, so a file's first export always goes into the zip. Identical paths are
    ''' reported equal without opening either file.
    ''' </summary>
    Private Function fn_same_files(ByVal filePathOne As String, ByVal filePathTwo As String) As Boolean
        Dim file1byte As Integer
        Dim file2byte As Integer

        If IO.File.Exists(filePathTwo) = False Then
            Return False
        End If

        If filePathOne = filePathTwo Then
            Return True
        End If

        Dim fs1stream As IO.FileStream = New IO.FileStream(filePathOne, IO.FileMode.Open)
        Dim fs2Stream As IO.FileStream = New IO.FileStream(filePathTwo, IO.FileMode.Open)

        ' Verify if the file sizes are same or not
        If fs1stream.Length <> fs2Stream.Length Then
            fs1stream.Close()
            fs2Stream.Close()
            ' Return False to indicate files are different
            Return False
        End If

        ' Read and compare a byte from each file until EOF is reached
        Dim blnEqual As Boolean = True
        ' The lengths already matched, so both streams reach the end together. -1 from ReadByte on
        ' the first file marks the end for both.
        Do
            file1byte = fs1stream.ReadByte
            file2byte = fs2Stream.ReadByte
            If file1byte <> file2byte Then
                blnEqual = False
                Exit Do
            End If
        Loop While (file1byte <> -1)

        fs1stream.Close()
        fs2Stream.Close()
        ' Return the success of the comparison. "file1byte" is 
        ' equal to "file2byte" at this point only if the files are 
        ' the same.
        Return blnEqual

    End Function

End Module
End Namespace
