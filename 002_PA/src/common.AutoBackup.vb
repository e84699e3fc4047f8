' Provides helpers shared across the application. They set up nine user-definable booking grid
' columns, check a booking's dates against the holiday table, run a once-a-day automatic backup of
' either a SQL Server database or an Access file, promote future rates to current ones, format
' customer addresses, and fill status icon collections. Most routines read settings from
' preferences.gPrefs by numeric index and reach the database through fn_select and fn_sql_write. A
' successful backup writes the LAST_BACKUP row in tblsystem and the gLastBackup global, so later
' calls on the same day return early. fn_is_closed keeps the user's "continue anyway" answer in
' the module field ac between calls.
Imports PA.ClassLib.ttable
Imports PA.ClassLib.tcustomer
Imports PA.ClassLib.tholBooking
Imports PA.ClassLib.tutils
Imports PA.ClassLib.tSession
Imports System.Environment
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports PA.ClassLib.tjob
Imports PA.ClassLib.tCustomerRequest
Imports DevExpress.XtraScheduler

Namespace PA
Partial Public Module common

#Region ":: public vars"

#End Region 'public vars

#Region " :: common functions"

    ''' <summary>
    ''' Each custom column n uses two preference entries: a flag at 266+2n, where "Y" enables it,
    ''' and a caption at 267+2n. So bk_custom1 uses 268/269 and bk_custom9 uses 284/285.
    ''' </summary>
    Public Sub pr_bk_custom_columns(ByVal v As GridView)
        ' A caption is set only for an enabled column; a disabled column keeps its current caption
        ' but is hidden further down.
        If preferences.gPrefs(268) = "Y" Then v.Columns("bk_custom1").Caption = preferences.gPrefs(269)
        If preferences.gPrefs(270) = "Y" Then v.Columns("bk_custom2").Caption = preferences.gPrefs(271)
        If preferences.gPrefs(272) = "Y" Then v.Columns("bk_custom3").Caption = preferences.gPrefs(273)
        If preferences.gPrefs(274) = "Y" Then v.Columns("bk_custom4").Caption = preferences.gPrefs(275)
        If preferences.gPrefs(276) = "Y" Then v.Columns("bk_custom5").Caption = preferences.gPrefs(277)
        If preferences.gPrefs(278) = "Y" Then v.Columns("bk_custom6").Caption = preferences.gPrefs(279)
        If preferences.gPrefs(280) = "Y" Then v.Columns("bk_custom7").Caption = preferences.gPrefs(281)
        If preferences.gPrefs(282) = "Y" Then v.Columns("bk_custom8").Caption = preferences.gPrefs(283)
        If preferences.gPrefs(284) = "Y" Then v.Columns("bk_custom9").Caption = preferences.gPrefs(285)

        ' Disabled columns are also left out of the column chooser, so the user cannot bring them
        ' back by customising the grid.
        v.Columns("bk_custom1").OptionsColumn.ShowInCustomizationForm = preferences.gPrefs(268) = "Y"
        v.Columns("bk_custom2").OptionsColumn.ShowInCustomizationForm = preferences.gPrefs(270) = "Y"
        v.Columns("bk_custom3").OptionsColumn.ShowInCustomizationForm = preferences.gPrefs(272) = "Y"
        v.Columns("bk_custom4").OptionsColumn.ShowInCustomizationForm = preferences.gPrefs(274) = "Y"
        v.Columns("bk_custom5").OptionsColumn.ShowInCustomizationForm = preferences.gPrefs(276) = "Y"
        v.Columns("bk_custom6").OptionsColumn.ShowInCustomizationForm = preferences.gPrefs(278) = "Y"
        v.Columns("bk_custom7").OptionsColumn.ShowInCustomizationForm = preferences.gPrefs(280) = "Y"
        v.Columns("bk_custom8").OptionsColumn.ShowInCustomizationForm = preferences.gPrefs(282) = "Y"
        v.Columns("bk_custom9").OptionsColumn.ShowInCustomizationForm = preferences.gPrefs(284) = "Y"

        pr_column_visible(v, "bk_custom1", preferences.gPrefs(268) = "Y")
        pr_column_visible(v, "bk_custom2", preferences.gPrefs(270) = "Y")
        pr_column_visible(v, "bk_custom3", preferences.gPrefs(272) = "Y")
        pr_column_visible(v, "bk_custom4", preferences.gPrefs(274) = "Y")
        pr_column_visible(v, "bk_custom5", preferences.gPrefs(276) = "Y")
        pr_column_visible(v, "bk_custom6", preferences.gPrefs(278) = "Y")
        pr_column_visible(v, "bk_custom7", preferences.gPrefs(280) = "Y")
        pr_column_visible(v, "bk_custom8", preferences.gPrefs(282) = "Y")
        pr_column_visible(v, "bk_custom9", preferences.gPrefs(284) = "Y")
    End Sub

    ''' <summary>
    ''' Holds "Continue" once the user answers Yes to a holiday prompt. It persists between calls
    ''' and is cleared only when fn_is_closed receives an empty pet name, so a run of per-pet checks
    ''' prompts once.
    ''' </summary>
    Dim ac As String
    ''' <summary>
    ''' Returns True when the booking must be stopped, having already shown the reason. Example: a C
    ''' row on the arrival date blocks the booking, while an H row dated between arrival and leaving
    ''' is ignored.
    ''' </summary>
    Public Function fn_is_closed(ByVal dStart As Date, ByVal dEnd As Date, ByVal sPetName As String) As Boolean

        fn_is_closed = False
        ' The string "00:00" converts to midnight on the default date, so a Date parameter left
        ' unset matches here and the check returns False without querying.
        If dStart = "00:00" Then Exit Function
        If dEnd = "00:00" Then Exit Function

        If sPetName = "" Then ac = ""

        Dim HolidayArrival As Boolean = False
        Dim HolidayLeaving As Boolean = False
        Dim ArrivalHoliday As Boolean = False
        Dim LeavingHoliday As Boolean = False
        Dim EmptyPeriod As Boolean = False

        Dim sPetPhrase As String = IIf(sPetName = "", " ", " for " & sPetName & " ")
        ' Only rows dated inside the booking range with state C, H or E are fetched. C and H rows
        ' count only when they fall exactly on the arrival or leaving date, but any E row in the
        ' range counts.
        Dim RS As OleDb.OleDbDataReader = fn_select("select h_date, h_state from tblholiday where h_state in ('C','H','E') and h_date between " & fn_SQLdate(dStart) & "  and " & fn_SQLdate(dEnd))
        While RS.Read
            If RS("h_state") = "C" And RS("h_date") = dStart Then HolidayArrival = True
            If RS("h_state") = "C" And RS("h_date") = dEnd Then HolidayLeaving = True
            If RS("h_state") = "H" And RS("h_date") = dStart Then ArrivalHoliday = True
            If RS("h_state") = "H" And RS("h_date") = dEnd Then LeavingHoliday = True
            If RS("h_state") = "E" Then EmptyPeriod = True
        End While
        RS.Close()

        ' The checks run in a fixed priority: empty period, closed arrival, closed leaving, then
        ' the two holiday prompts. Each hard block returns True immediately, so only one message
        ' is shown.
        If EmptyPeriod Then
            MsgBox("The selected dates" & sPetPhrase & "overlap a period marked as EMPTY!", MsgBoxStyle.Exclamation)
            Return True
        End If
        If HolidayArrival Then
            MsgBox("The arrival date" & sPetPhrase & "is closed!", MsgBoxStyle.Exclamation)
            Return True
        End If
        If HolidayLeaving Then
            MsgBox("The leaving date" & sPetPhrase & "is closed!", MsgBoxStyle.Exclamation)
            Return True
        End If

        ' A Yes answer sets ac, which skips the leaving-date prompt in this call and in later
        ' calls made with a pet name. No is the default button, so pressing Enter blocks the
        ' booking.
        If ArrivalHoliday And ac <> "Continue" Then
            If MsgBox("The arrival date" & sPetPhrase & "is a holiday, continue anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then Return True Else ac = "Continue"
        End If
        If LeavingHoliday And ac <> "Continue" Then
            If MsgBox("The leaving date" & sPetPhrase & "is a holiday, continue anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then Return True Else ac = "Continue"
        End If
    End Function

    ''' <summary>
    ''' Deleting and then inserting means the LAST_BACKUP row is created on first use and replaced
    ''' afterwards. The value is Now in the current culture's text form, and any database error is
    ''' ignored.
    ''' </summary>
    Public Sub pr_log_last_backup()
        Try
            fn_sql_write("delete from tblsystem where sys_id = 'LAST_BACKUP'")
            fn_sql_write("insert into tblsystem (sys_id, sys_type, sys_description, sys_value) values ('LAST_BACKUP','S','LAST_BACKUP', '" & Now().ToString & "' )")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs only on the PC whose name is stored in preference 139, and at most once per day. It
    ''' exits early without logging when the backup cannot be placed, so a later call tries again.
    ''' </summary>
    Public Sub pr_auto_backup()
        Try
            If preferences.gPrefs(139) = My.Computer.Name Then
                If IsDate(gLastBackup) Then
                    ' Only the day-of-year numbers (1 to 366) are compared, not the years.
                    If DatePart(DateInterval.DayOfYear, CDate(gLastBackup), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) = _
                     DatePart(DateInterval.DayOfYear, Today(), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) Then Exit Sub
                End If

                Dim sDBname As String
                Dim sFileName As String = fn_encode_backupname(Date.Now(), True)
                If gSQLServer <> "" Then
                    ' gLastBackup is left unchanged here, so every later call repeats this
                    ' warning.
                    If Not gServer Then
                        'if sql server on network PC then defer backup & don't log
                        frmXMainMDI.AlertUrgent.Show(frmXMainMDI, "PetAdmin - Database", "WARNING: Automatic SQL backup does not work from network PC !!")
                        Exit Sub
                    Else
                        sDBname = fn_folder("temp") & "\pa_sql_auto_backup.bak"
                        ' The old .bak is deleted first because SQL Server's BACKUP appends a new
                        ' backup set to an existing file rather than replacing it.
                        If File.Exists(sDBname) Then File.Delete(sDBname)
                        ' SQL Server writes this file on the server machine's disk, so the local
                        ' File.Copy below finds it only when this PC is the server.
                        Dim sBakStr As String = "backup database " & gDBName & " to disk='" & sDBname & "'"
                        fn_sql_write(sBakStr)

                        'If backup path is not set in Database Prefs then backup to standard backup folder.
                        'else if backup path is set then check if it is a valid path on local PC for the backup
                        If preferences.gPrefs(106) = "" Then 'use default
                            sFileName = fn_folder("backup") & "\" & sFileName
                        ElseIf Directory.Exists(preferences.gPrefs(106)) Then  'use prefs
                            sFileName = preferences.gPrefs(106) & "\" & sFileName
                        Else
                            frmXMainMDI.AlertUrgent.Show(frmXMainMDI, "PetAdmin - Database", "WARNING: Automatic backup FAILED because of bad backup path !!")
                            Exit Sub
                        End If

                        ' File.Copy without overwrite throws if a file with the encoded name
                        ' already exists. The catch below reports that as a failed backup, and
                        ' nothing is logged.
                        File.Copy(sDBname, sFileName)
                        frmXMainMDI.AlertUrgent.Show(frmXMainMDI, "PetAdmin - Database", "Database was automatically backed up.")
                    End If
                Else
                    ' When gDBName is not an existing file, nothing is copied, yet control still
                    ' reaches the logging step after this block.
                    If File.Exists(gDBName) Then

                        'If backup path is not set in Database Prefs then backup to standard backup folder.
                        'else if backup path is set then check if it is a valid path on local PC for the backup
                        If preferences.gPrefs(106) = "" Then 'use default
                            sFileName = fn_folder("backup") & "\" & sFileName
                        ElseIf Directory.Exists(preferences.gPrefs(106)) Then  'use prefs
                            sFileName = preferences.gPrefs(106) & "\" & sFileName
                        Else
                            frmXMainMDI.AlertUrgent.Show(frmXMainMDI, "PetAdmin - Database", "WARNING: Automatic backup FAILED because of bad backup path !!")
                            Exit Sub
                        End If

                        ' Compaction reads a temp copy rather than the live file, because Jet
                        ' compaction needs exclusive use of its source and the running application
                        ' may hold the database open.
                        sDBname = fn_folder("temp") & "\pa_backup_auto.mdb"
                        If File.Exists(sDBname) Then File.Delete(sDBname)
                        File.Copy(gDBName, sDBname)
                        ' The compacted result is written straight to the backup destination and
                        ' keeps the same password.
                        pr_compact_database(sDBname, gDBPassword, sFileName, gDBPassword)

                        frmXMainMDI.AlertUrgent.Show(frmXMainMDI, "PetAdmin - Database", "Database was automatically backed up successfully.")
                    End If
                End If
                ' Recording the time both in the database and in gLastBackup makes the day-of-year
                ' check skip any further runs today.
                pr_log_last_backup()
                gLastBackup = Now().ToString
            End If

        Catch ex As Exception
            ' Any exception ends the run here without logging, so the next call attempts the
            ' backup again.
            frmXMainMDI.AlertUrgent.Show(frmXMainMDI, "PetAdmin - Database", "WARNING: Automatic backup FAILED: " & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Compacts a Jet 4.0 database into a new file through JRO. Because the source and destination
    ''' passwords are passed separately, the copy can carry a different password. CompactDatabase
    ''' fails if the destination file already exists.
    ''' </summary>
    Public Sub pr_compact_database(ByVal sFromDB As String, ByVal sFromPW As String, _
                                    ByVal sToDB As String, ByVal sToPW As String)

        Dim jro As New JRO.JetEngine
        jro.CompactDatabase( _
                   "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
                                    & sFromDB & "; Jet OLEDB:Database Password=" & sFromPW, _
                   "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
                                    & sToDB & "; Jet OLEDB:Database Password=" & sToPW)

    End Sub

    Public Sub pr_check_future_rates()
        'change future rate to current rate if the future date has arrived.
        Dim RS As OleDb.OleDbDataReader = fn_select("select r_date from tblrate where r_date is not null")
        ' Only the first non-null date returned is examined, and the query does not order the
        ' rows.
        Dim bFound As Boolean = RS.Read()
        Dim rDate As Date
        If bFound Then rDate = RS(0)
        RS.Close()
        If bFound Then
            If rDate <= Today() Then
                ' The order matters: current rates, which have a null date, are deleted before the
                ' future rates lose their dates. Reversing the two statements would delete the
                ' newly promoted rates as well.
                fn_sql_write("delete from tblrate where r_date is null")
                fn_sql_write("update tblrate set r_date = null")
                frmXMainMDI.AlertUrgent.Show(frmXMainMDI, "PetAdmin - Future Rates", _
                        "Your future rates have been converted to your current rates. These can be viewed in System Setup.")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds a CR-separated address for reports, skipping empty fields, with the company name
    ''' first. The Australian layout puts cust_addr2, cust_addr2a and the postcode on one line and
    ''' ignores cust_addr3.
    ''' </summary>
    Public Function fn_address_report(ByVal RS As OleDb.OleDbDataReader) As String
        Dim sAddress As String = ""

        If RS("cust_company_name") <> "" Then sAddress = RS("cust_company_name") & vbCr

        If fn_country_code() = "AUS" Then
            If RS("cust_addr1") <> "" Then sAddress = sAddress & RS("cust_addr1") & vbCr
            If RS("cust_addr2") <> "" Then sAddress = sAddress & RS("cust_addr2")
            ' Example: "Springfield", "NSW" and "2000" produce the line "Springfield NSW 2000". If
            ' cust_addr2 is empty, the line starts with a space.
            If RS("cust_addr2a") <> "" Then sAddress = sAddress & " " & RS("cust_addr2a")
            If RS("cust_postcode") <> "" Then sAddress = sAddress & " " & RS("cust_postcode")
            ' This break is added even when all three fields are empty, which leaves a blank line.
            sAddress = sAddress & vbCr
            If RS("cust_addr2b") <> "" Then sAddress = sAddress & RS("cust_addr2b") & vbCr
        Else
            If RS("cust_addr1") <> "" Then sAddress = sAddress & RS("cust_addr1") & vbCr
            If RS("cust_addr2") <> "" Then sAddress = sAddress & RS("cust_addr2") & vbCr
            If RS("cust_addr2a") <> "" Then sAddress = sAddress & RS("cust_addr2a") & vbCr
            If RS("cust_addr2b") <> "" Then sAddress = sAddress & RS("cust_addr2b") & vbCr
            If RS("cust_addr3") <> "" Then sAddress = sAddress & RS("cust_addr3") & vbCr
            ' The postcode ends the text with no trailing CR. When the postcode is empty, the
            ' result ends with the previous field's CR.
            If RS("cust_postcode") <> "" Then sAddress = sAddress & RS("cust_postcode")
        End If

        Return (sAddress)
    End Function

    ''' <summary>
    ''' Uses the same layout as fn_address_report but with CR+LF breaks for screen controls. In the
    ''' Australian form, cust_addr2b has no trailing break.
    ''' </summary>
    Public Function fn_address_screen(ByVal RS As OleDb.OleDbDataReader) As String
        Dim sAddress As String = ""
        If RS("cust_company_name") <> "" Then sAddress = RS("cust_company_name") & vbCrLf

        If fn_country_code() = "AUS" Then
            If RS("cust_addr1") <> "" Then sAddress = sAddress & RS("cust_addr1") & vbCrLf
            If RS("cust_addr2") <> "" Then sAddress = sAddress & RS("cust_addr2")
            If RS("cust_addr2a") <> "" Then sAddress = sAddress & " " & RS("cust_addr2a")
            If RS("cust_postcode") <> "" Then sAddress = sAddress & " " & RS("cust_postcode")
            sAddress = sAddress & vbCrLf
            If RS("cust_addr2b") <> "" Then sAddress = sAddress & RS("cust_addr2b")
        Else
            If RS("cust_addr1") <> "" Then sAddress = sAddress & RS("cust_addr1") & vbCrLf
            If RS("cust_addr2") <> "" Then sAddress = sAddress & RS("cust_addr2") & vbCrLf
            If RS("cust_addr2a") <> "" Then sAddress = sAddress & RS("cust_addr2a") & vbCrLf
            If RS("cust_addr2b") <> "" Then sAddress = sAddress & RS("cust_addr2b") & vbCrLf
            If RS("cust_addr3") <> "" Then sAddress = sAddress & RS("cust_addr3") & vbCrLf
            If RS("cust_postcode") <> "" Then sAddress = sAddress & RS("cust_postcode")
        End If

        Return (sAddress)
    End Function

#End Region 'common functions

#Region " :: png image"

    ''' <summary>
    ''' The collection is cleared and rebuilt so the add order fixes each image's index: 0 cage, 1
    ''' confirmed, 2 cancelled, 3 no show, 4 walking, 5 holiday, 6 all pets.
    ''' </summary>
    Public Sub pr_set_icons_16(ByVal images As DevExpress.Utils.ImageCollection)
        images.Clear()
        'get image
        pr_set_icon_16(preferences.gPrefs(40), images)   'with cage
        images.AddImage(My.Resources.confirmed16)       'confirmed
        images.AddImage(My.Resources.cancelled16)       'cancelled
        images.AddImage(My.Resources.noshowl16)         'no show
        pr_set_icon_16(preferences.gPrefs(41), images)   'walking
        pr_set_icon_16(preferences.gPrefs(42), images)   'holiday
        images.AddImage(My.Resources.earth16)           'all pets
    End Sub

    ''' <summary>
    ''' Exactly one image is added for any value, with unknown or empty values falling back to
    ''' green, so the later indices never shift.
    ''' </summary>
    Private Sub pr_set_icon_16(ByVal pref As String, ByVal images As DevExpress.Utils.ImageCollection)
        Select Case pref
            Case "blue"
                images.AddImage(My.Resources.led_blue16)
            Case "green"
                images.AddImage(My.Resources.led_green16)
            Case "red"
                images.AddImage(My.Resources.led_red16)
            Case "white"
                images.AddImage(My.Resources.led_white16)
            Case "yellow"
                images.AddImage(My.Resources.led_yellow16)
            Case Else
                images.AddImage(My.Resources.led_green16)
        End Select
    End Sub

#End Region 'png image


End Module
End Namespace
