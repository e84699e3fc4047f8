' Runs the main window's once-per-tick housekeeping and connects its navigation-bar links to the
' main work screens. Each timer tick first refreshes the clock caption. On the first tick it runs
' either the first-run setup dialogs or the startup checks and overdue alert. Every tick then
' updates the flashing status items for backup, automatic SMS and online bookings, starts
' background online sync on a minute schedule, and watches for grid-style changes, day rollover
' and idle logoff. State carried between ticks lives in Static locals and in counters and flags
' that this code reads, advances and clears. Each link handler calls the matching *_ItemChanged
' routine first and then selects a tab on the target form, with two helpers that find a tab page
' by its name.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraScheduler
Imports System.Data.OleDb

Namespace PA
Partial Public Class frmXMainMDI

    '------------------------------------------------------------------------
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' check for any timed events
        mnuDateTime.Caption = String.Format("{0:ddd} {0:dd} {0:MMM} {0:yyyy} {0:T}", Now)

        ' Static locals keep their values between ticks: iFirst gates the one-time startup block,
        ' dStartDate holds the day seen on the previous tick for rollover detection, and sScheme
        ' holds the grid style last applied. Each is initialised only on the first tick, so
        ' sScheme starts as whatever gGridStyle was at that moment.
        Static iFirst As Integer = 0
        Static dStartDate As Date = Today
        Static sScheme As String = gGridStyle
        ' Counts ticks since the form started and is only incremented here.
        iSecsFromStart += 1
        ' Runs once after startup and again on the tick after an automatic day rollover, because
        ' the rollover below resets iFirst to 0.
        If iFirst = 0 Then
            iFirst = 1
            ' On first run this shows the welcome and setup dialogs instead of the normal startup
            ' checks, so those checks first run on a later start or after a rollover. Clearing
            ' sFirstTime in memory and FIRST_TIME in storage stops this path from repeating.
            If sFirstTime = "Y" Then
                ' first time - let's do some setup first
                sFirstTime = "N"
                lblLoading.Visible = False
                ' Stores the backup folder in preference slot 106 and persists it under the key
                ' "gPref106", so the in-memory array and the stored setting agree.
                gPrefs(106) = fn_folder("backup")
                fn_SetSystemValue("gPref" & 106, gPrefs(106))
                MsgBox("Welcome to PetAdmin!" & vbNewLine & vbNewLine & "Please take a moment to select the kinds of bookings used by your business." & vbNewLine & _
                       "In the following screen, tick the relevant boxes and click ""Save""." & vbNewLine & _
                       "These can be changed at any time in the ""Preferences"" screen." & _
                       vbNewLine & vbNewLine & "NOTE: This message will not appear again.", vbInformation, "Getting started in PetAdmin")
                ' Both dialogs are modal, so the second message appears only after the preferences
                ' dialog closes, and the setup screen follows it.
                frmXPreferences.ShowDialog(1)
                MsgBox("OK, the next thing to do is to change PetAdmin to reflect your business set up." & vbNewLine & vbNewLine & _
                       "Click ""OK"" to start the ""System Setup"" screen (you normally start it from the ""File"" menu)." & _
                       vbNewLine & vbNewLine & "NOTE: This message will not appear again.", vbInformation, _
                       "Getting started in PetAdmin")
                frmXSystemSetup.ShowDialog()
                fn_SetSystemValue("FIRST_TIME", "N")
                ' Rebuilds the navigation bar after setup so it reflects the choices just saved.
                pr_refresh_navbar()
            Else
                ' The wait cursor covers the whole chain of startup checks and is restored at the
                ' end of that chain below.
                Cursor = Cursors.WaitCursor
                '        - automatic daily backup
                pr_auto_backup()
                '        - threshold change
                pr_thresholdchange()
                '        - set rate globals for this time
                pr_set_rate_globals()
                ' check appropriate alerts on startup:
                '        - future rate changes
                pr_check_alerts()
                ' The no-show checks must run before the message below is built, because that
                ' message reads the gInNoShows and gOutNoShows counters.
                pr_checkin_noshows()
                pr_checkout_noshows()
                pr_check_future_rates()

                '        - standby requests
                Dim sdrChk As OleDbDataReader
                ' Only the existence of at least one standby row ending after today matters, so
                ' the first Read decides it and the reader is closed straight after. bOldStandBy
                ' is set to True here but is never cleared in this routine.
                sdrChk = fn_select("select * from tblstandby where sb_enddate > " & fn_SQLdate(Today))
                If sdrChk.Read Then
                    bOldStandBy = True
                End If
                sdrChk.Close()
                Cursor = Cursors.Default
                lblLoading.Visible = False
                ' Builds one line per booking type and direction, adding a line only when that
                ' type's preference flag is "Y" and its count is non-zero. For example, 2 overdue
                ' boarding check-ins and 1 overdue grooming check-out give a two-line message,
                ' while all-zero counts leave sMsg empty and no alert is shown.
                Dim sMsg As String = ""
                ' stuff that wasn't done last time
                If gPrefs(816) = "Y" And gInNoShowsB <> 0 Then
                    sMsg = sMsg & gInNoShowsB & " overdue checking in for Boarding" & vbCrLf
                End If
                If gPrefs(817) = "Y" And gInNoShowsG <> 0 Then
                    sMsg = sMsg & gInNoShowsG & " overdue checking in for Grooming" & vbCrLf
                End If
                If gPrefs(818) = "Y" And gInNoShowsH <> 0 Then
                    sMsg = sMsg & gInNoShowsH & " overdue checking in for Hydrotherapy" & vbCrLf
                End If
                If gPrefs(838) = "Y" And gInNoShowsW <> 0 Then
                    sMsg = sMsg & gInNoShowsW & " overdue checking in for Walking" & vbCrLf
                End If
                If gPrefs(819) = "Y" And gInNoShowsT <> 0 Then
                    sMsg = sMsg & gInNoShowsT & " overdue checking in for Training" & vbCrLf
                End If
                If gPrefs(834) = "Y" And gInNoShowsP <> 0 Then
                    sMsg = sMsg & gInNoShowsP & " overdue checking in for Day Camp" & vbCrLf
                End If
                If gPrefs(821) = "Y" And gInNoShowsC <> 0 Then
                    sMsg = sMsg & gInNoShowsC & " overdue checking in for Clubs" & vbCrLf
                End If
                If gPrefs(822) = "Y" And gInNoShowsE <> 0 Then
                    sMsg = sMsg & gInNoShowsE & " overdue checking in for Events" & vbCrLf
                End If
                If gPrefs(824) = "Y" And gOutNoShowsB <> 0 Then
                    sMsg = sMsg & gOutNoShowsB & " overdue checking out for Boarding" & vbCrLf
                End If
                If gPrefs(825) = "Y" And gOutNoShowsG <> 0 Then
                    sMsg = sMsg & gOutNoShowsG & " overdue checking out for Grooming" & vbCrLf
                End If
                If gPrefs(826) = "Y" And gOutNoShowsH <> 0 Then
                    sMsg = sMsg & gOutNoShowsH & " overdue checking out for Hydrotherapy" & vbCrLf
                End If
                If gPrefs(839) = "Y" And gOutNoShowsW <> 0 Then
                    sMsg = sMsg & gOutNoShowsW & " overdue checking out for Walking" & vbCrLf
                End If
                If gPrefs(827) = "Y" And gOutNoShowsT <> 0 Then
                    sMsg = sMsg & gOutNoShowsT & " overdue checking out for Training" & vbCrLf
                End If
                If gPrefs(835) = "Y" And gOutNoShowsP <> 0 Then
                    sMsg = sMsg & gOutNoShowsP & " overdue checking out for Day Camp" & vbCrLf
                End If
                If gPrefs(829) = "Y" And gOutNoShowsC <> 0 Then
                    sMsg = sMsg & gOutNoShowsC & " overdue checking out for Clubs" & vbCrLf
                End If
                If gPrefs(830) = "Y" And gOutNoShowsE <> 0 Then
                    sMsg = sMsg & gOutNoShowsE & " overdue checking out for Events" & vbCrLf
                End If
                If sMsg <> "" Then
                    AlertOverdue.Show(Me, "PetAdmin Alert: Overdue Pets", vbCrLf & "For the last 48 hours there are " & vbCrLf & vbCrLf & sMsg & vbCrLf & _
                                      "You can see these details in the Filing Cabinet.")
                End If
                ' Screen startup runs last, after any overdue alert has been raised.
                pr_screen_startup()
            End If
        End If

        ' A gBackupHours of 0 turns the reminder off. Otherwise a missing or unparseable
        ' last-backup value counts as overdue.
        If gBackupHours <> 0 Then
            If gLastBackup = "" OrElse Not IsDate(gLastBackup) Then
                pr_flash_backup()
            Else
                ' Gives the seconds from the due time (last backup plus gBackupHours) to now, and
                ' a positive value means the due time has passed. For a last backup at 09:00 with
                ' gBackupHours 24, the value at 09:00:30 the next day is 30, so the item flashes,
                ' while at 08:59 it is negative and the item is hidden.
                Dim sdiff As Long = DateDiff(DateInterval.Second, DateAdd(DateInterval.Hour, gBackupHours, CDate(gLastBackup)), Now)
                If sdiff > 0 Then
                    ' backup is overdue
                    pr_flash_backup()
                Else
                    mnuBackupFlash.Visibility = BarItemVisibility.Never
                End If
            End If
        Else
            mnuBackupFlash.Visibility = BarItemVisibility.Never
        End If

        ' AutoSMS
        If gPrefs(753) = "Y" And gPrefs(756) = My.Computer.Name Then
            ' automatic AutoSMS send is on for this computer
            ' send Auto SMS every 3600 seconds
            If iAutoSMSSecs > 3600 Then
                ' iAutoSMSSecs only advances while automatic sending is enabled for this computer,
                ' so a send happens once the counter passes 3600 ticks in that state, and then the
                ' count restarts.
                pr_autosms()
                iAutoSMSSecs = 0
            End If
            ' flash AutoSMS every second
            If arSendBkNo.Count = 0 Then
                ' The caption follows arSendBkNo's count. With nothing pending the item is reset
                ' to black on transparent; otherwise the count is shown and the colours alternate
                ' on every tick.
                mnuAutoSMS.Caption = "Auto SMS     "
                mnuAutoSMS.Appearance.ForeColor = Color.Black
                mnuAutoSMS.Appearance.BackColor = Color.Transparent
            Else
                mnuAutoSMS.Caption = "Auto SMS (" & arSendBkNo.Count & ")  "
                pr_flash_autosms()
            End If
            mnuAutoSMS.Visibility = BarItemVisibility.Always
            ' Kept below the send check so the counter restarts from 0 and then counts this tick.
            iAutoSMSSecs += 1
        Else
            mnuAutoSMS.Visibility = BarItemVisibility.Never
        End If

        ' Online Bookings
        If gNewOnlineBooking Then
            ' While gNewOnlineBooking is set, the item's colour and icon swap on each tick, and
            ' the current foreground colour decides which pair comes next.
            mnuOnlineBookings.Visibility = BarItemVisibility.Always
            If mnuOnlineBookings.Appearance.ForeColor = Color.Red Then
                mnuOnlineBookings.Appearance.ForeColor = Color.Black
                mnuOnlineBookings.Glyph = My.Resources.earth16
            Else
                mnuOnlineBookings.Appearance.ForeColor = Color.Red
                mnuOnlineBookings.Glyph = My.Resources.earth2_16
            End If
        End If
        ' new Checkin records from online
        Try
            ' The flag is consumed once: the check-in refresh button turns red and the flag is
            ' cleared. Any exception here is swallowed, and if it happens before the flag is
            ' cleared, the flag stays set and the step runs again on the next tick.
            If gNewCheckInUpdates Then
                frmXMainCheckIn.btnCheckInRefresh.ForeColor = Color.Red
                gNewCheckInUpdates = False
            End If
        Catch ex As Exception

        End Try

        ' Online
        If mnuOnlineStatus.Appearance.ForeColor = Color.Red And gOnline = False Then
            ' an online function has completed
            mnuOnlineStatus.Appearance.ForeColor = Color.Black
            ' check for error from online batch stuff
            If gOnlineError <> "" Then
                ' Each online error message is shown once and then cleared so it is not raised
                ' again.
                AlertOverdue.Show(Me, "PetAdmin Alert: Online Error", vbCrLf & gOnlineError)
                gOnlineError = ""
            End If
            ' show all new customers
            For Each s As String In gNewCustomers
                ' Raises one alert per name collected in gNewCustomers, then empties the list so
                ' no customer is announced twice.
                AlertUrgent.Show(Me, "PetAdmin: NEW CUSTOMER", vbCrLf & "New customer (" & s & ") registered online.")
            Next
            gNewCustomers.Clear()
        End If

        ' Runs once per counted minute, when the seconds counter has just wrapped to 0, starting
        ' from minute 1. Sync only runs on the computer named in preference slot 35, and only when
        ' slots 30, 31 and 32 are filled.
        If iOnlineSecs = 0 And iOnlineMins > 0 Then
            If gPrefs(30) <> "" And gPrefs(31) <> "" And gPrefs(32) <> "" And gPrefs(35) = My.Computer.Name Then
                ' Slot 34 gives the get interval and slot 33 the put interval, in minutes, and
                ' both slots must hold whole numbers because they are converted implicitly.
                Dim iGetMins As Integer = gPrefs(34)
                Dim iPutMins As Integer = gPrefs(33)
                If iGetMins > 0 Or iPutMins > 0 Then
                    mnuOnlineStatus.Visibility = BarItemVisibility.Always
                    mnuOnlineStatus.Appearance.ForeColor = Color.Black
                    ' A zero interval is replaced by 999999, so that direction's Mod test is not
                    ' zero for any realistic minute count while the other direction still runs.
                    If iGetMins = 0 Then iGetMins = 999999
                    If iPutMins = 0 Then iPutMins = 999999
                    Dim iMinutes As Integer
                    ' A direction is due when the minute count is a multiple of its interval. With
                    ' get 5 and put 15: minute 10 is a multiple of 5 only, so a "get" thread
                    ' starts; minute 15 is a multiple of both, so an empty argument is passed;
                    ' minute 7 gives Math.Min(5-2, 15-7) = 3 and nothing starts.
                    If iOnlineMins Mod iGetMins = 0 OrElse iOnlineMins Mod iPutMins = 0 Then
                        iMinutes = 0
                    Else
                        iMinutes = Math.Min(iGetMins - (iOnlineMins Mod iGetMins), iPutMins - (iOnlineMins Mod iPutMins))
                    End If

                    If iMinutes = 0 Then
                        ' Red marks a run in progress, and the completion block above looks for
                        ' red together with gOnline being False.
                        mnuOnlineStatus.Appearance.ForeColor = Color.Red
                        Dim t1 As New System.Threading.Thread(AddressOf online.pr_online)
                        ' As a background thread it does not keep the process alive when the
                        ' application exits.
                        t1.IsBackground = True
                        ' The argument passed to pr_online selects the work: empty when both
                        ' directions fall due together, or "put" or "get" when only one does.
                        If iOnlineMins Mod iGetMins = 0 And iOnlineMins Mod iPutMins = 0 Then
                            t1.Start("")
                        ElseIf iOnlineMins Mod iPutMins = 0 Then
                            t1.Start("put")
                        Else
                            t1.Start("get")
                        End If
                    End If
                Else
                    mnuOnlineStatus.Visibility = BarItemVisibility.Never
                End If
            Else
                mnuOnlineStatus.Visibility = BarItemVisibility.Never
            End If
        End If
        iOnlineSecs += 1
        ' The counter resets on reaching 60, so each counted minute spans 60 ticks.
        If iOnlineSecs >= 60 Then
            ' The minute counter is never reset here, so the interval tests above measure minutes
            ' since the form started.
            iOnlineSecs = 0
            iOnlineMins += 1
        End If

        ' change color scheme
        If sScheme <> gGridStyle Then
            ' A style change made since the last tick is applied once and remembered, so the
            ' refresh does not repeat on later ticks.
            pr_refresh_gridstyle()
            sScheme = gGridStyle
        End If

        ' automatic day rollover
        If gPrefs(145) = "Automatic" Then
            ' Rollover is attempted on the first tick after the date changes. If any modal window
            ' is open, the whole tick ends early, before dStartDate is updated, so the change is
            ' still seen on the next tick and rollover waits until the modal window closes. That
            ' early exit also skips the idle-logoff check for that tick.
            If dStartDate <> Today Then
                'check to make sure no windows are open
                Dim iForm As Integer
                For iForm = 0 To Application.OpenForms.Count - 1
                    If Application.OpenForms.Item(iForm).Modal Then
                        '     at least one window is open so don't start the rollover
                        Exit Sub
                    End If
                Next
                'no windows open - proceed
                pr_rollover()
                ' Resetting iFirst makes the next tick repeat the startup checks and overdue alert
                ' for the new day.
                iFirst = 0
            End If
        End If
        ' Reached only when no rollover was pending or after it has run, so the next tick compares
        ' against today.
        dStartDate = Today

        'check for timeout
        Static iSecs As Integer = gTimeout
        ' The idle countdown only runs while the main form is enabled and visible and a timeout is
        ' set; otherwise the countdown is refilled to the full gTimeout.
        If Me.Enabled And Me.Visible And gTimeout <> 0 Then
            Dim iForm As Integer
            ' An open modal window ends the tick without touching iSecs, so the countdown pauses
            ' instead of resetting.
            For iForm = Application.OpenForms.Count - 1 To 0 Step -1
                If Application.OpenForms.Item(iForm).Modal Then
                    '     at least one window is open so don't check the timeout
                    Exit Sub
                End If
            Next
            'check if mouse has moved
            If gUser <> "" Then
                ' Mouse movement refills the countdown. Otherwise it drops by one per tick, the
                ' remaining count shows in the logoff group caption, and reaching 0 logs the user
                ' off. With gTimeout 300 and no movement, the caption counts from 300 down to 1,
                ' and logoff fires on the tick that brings iSecs to 0.
                If fn_mouse_moved() Then
                    iSecs = gTimeout
                End If
                NavBarControl1.Groups("logoff").Caption = "Logoff " & gUser & " (" & iSecs & ")"
                iSecs -= 1
                If iSecs <= 0 Then
                    logoffuser_LinkClicked(sender, Nothing)
                End If
            End If
        Else
            iSecs = gTimeout
        End If

    End Sub
    '------------------------------------------------------------------------
    Private Sub pr_flash_backup()
        ' Each call shows the item and swaps between white-on-black and black-on-white, using the
        ' current foreground colour to pick the next pair, so calling it once per tick makes it
        ' flash.
        mnuBackupFlash.Visibility = BarItemVisibility.Always
        If mnuBackupFlash.Appearance.ForeColor = Color.White Then
            mnuBackupFlash.Appearance.ForeColor = Color.Black
            mnuBackupFlash.Appearance.BackColor = Color.White
        Else
            mnuBackupFlash.Appearance.ForeColor = Color.White
            mnuBackupFlash.Appearance.BackColor = Color.Black
        End If
    End Sub
    '------------------------------------------------------------------------
    Private Sub pr_flash_autosms()
        ' Uses the same alternation as the backup flash, applied to the automatic SMS item.
        mnuAutoSMS.Visibility = BarItemVisibility.Always
        If mnuAutoSMS.Appearance.ForeColor = Color.White Then
            mnuAutoSMS.Appearance.ForeColor = Color.Black
            mnuAutoSMS.Appearance.BackColor = Color.White
        Else
            mnuAutoSMS.Appearance.ForeColor = Color.White
            mnuAutoSMS.Appearance.BackColor = Color.Black
        End If
    End Sub
    '------------------------------------------------------------------------
#Region "Links"
    '------------------------------------------------------------------------
    Private Sub boarding_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles boarding.LinkClicked
        ' Each booking-type link calls availability_ItemChanged first and then asks the
        ' availability form to show the tab for that booking type.
        availability_ItemChanged()
        frmXMainAvailability.pr_set_tab_page("Boarding")
    End Sub
    '------------------------------------------------------------------------
    Private Sub grooming_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles grooming.LinkClicked
        availability_ItemChanged()
        frmXMainAvailability.pr_set_tab_page("Grooming")
    End Sub
    '------------------------------------------------------------------------
    Private Sub hydrotherapy_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles hydrotherapy.LinkClicked
        availability_ItemChanged()
        frmXMainAvailability.pr_set_tab_page("Hydrotherapy")
    End Sub
    '------------------------------------------------------------------------
    Private Sub walking_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles walking.LinkClicked
        availability_ItemChanged()
        frmXMainAvailability.pr_set_tab_page("Walking")
    End Sub
    '------------------------------------------------------------------------
    Private Sub daycamp_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles daycamp.LinkClicked
        availability_ItemChanged()
        frmXMainAvailability.pr_set_tab_page("Day Camp")
    End Sub
    '------------------------------------------------------------------------
    Private Sub training_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles training.LinkClicked
        availability_ItemChanged()
        frmXMainAvailability.pr_set_tab_page("Training")
    End Sub
    '------------------------------------------------------------------------
    Private Sub clubs_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles clubs.LinkClicked
        availability_ItemChanged()
        frmXMainAvailability.pr_set_tab_page("Clubs")
    End Sub
    '------------------------------------------------------------------------
    Private Sub events_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles _events.LinkClicked
        availability_ItemChanged()
        frmXMainAvailability.pr_set_tab_page("Events")
    End Sub
    '------ check-in ------------------------------------------------------
    Private Sub checkinpets_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles checkinpets.LinkClicked
        ' The item change comes first, and then the check-in data is reloaded on every click.
        checkin_ItemChanged()
        frmXMainCheckIn.pr_refresh_data()
    End Sub
    '------ check-out -----------------------------------------------------
    Private Sub checkoutpets_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles checkoutpets.LinkClicked
        checkout_ItemChanged()
        frmXMainCheckOut.pr_refresh_data()
    End Sub
    '------------------------------------------------------------------------
    Private Sub pr_set_filing_tabpage(ByVal sName As String)
        ' Finds the page by its Name and stops at the first match, so an unknown name changes
        ' nothing. If the page is already selected, assigning it again would not change the
        ' selection, so the filing tab-changed routine is called directly to refresh it.
        For Each tp As DevExpress.XtraTab.XtraTabPage In frmXMainFiling.tabFiling.TabPages
            If tp.Name = sName Then
                If frmXMainFiling.tabFiling.SelectedTabPage.Equals(tp) Then
                    frmXMainFiling.pr_filing_tabchanged()
                Else
                    frmXMainFiling.tabFiling.SelectedTabPage = tp
                End If
                Exit For
            End If
        Next
    End Sub
    '------ filing --------------------------------------------------------
    Public Sub bookings_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles bookings.LinkClicked
        ' Every filing link follows one pattern: item change, select the tab by name, then put
        ' focus on that tab's search control.
        filing_ItemChanged()
        pr_set_filing_tabpage("tabbookings")
        frmXMainFiling.mnuBookingsSearch.Focus()
    End Sub
    '------------------------------------------------------------------------
    Private Sub customers_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles customers.LinkClicked
        filing_ItemChanged()
        pr_set_filing_tabpage("tabcustomers")
        frmXMainFiling.mnuCustomersSearch.Focus()
    End Sub
    '------------------------------------------------------------------------
    Private Sub pets_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles pets.LinkClicked
        filing_ItemChanged()
        pr_set_filing_tabpage("tabpets")
        frmXMainFiling.mnuPetsSearch.Focus()
    End Sub
    '------------------------------------------------------------------------
    Private Sub invoices_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles invoices.LinkClicked
        filing_ItemChanged()
        pr_set_filing_tabpage("tabinvoices")
        frmXMainFiling.mnuInvoicesSearch.Focus()
    End Sub
    '------------------------------------------------------------------------
    Private Sub adhocs_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles adhocs.LinkClicked
        filing_ItemChanged()
        pr_set_filing_tabpage("tabadhocs")
        frmXMainFiling.mnuAdhocsSearch.Focus()
    End Sub
    '------------------------------------------------------------------------
    Private Sub payments_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles payments.LinkClicked
        filing_ItemChanged()
        pr_set_filing_tabpage("tabpayments")
        frmXMainFiling.mnuPmtsSearch.Focus()
    End Sub
    '------------------------------------------------------------------------
    Private Sub vets_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles vets.LinkClicked
        filing_ItemChanged()
        pr_set_filing_tabpage("tabvets")
        frmXMainFiling.mnuVetsSearch.Focus()
    End Sub
    '------------------------------------------------------------------------
    Public Sub runview_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles runview.LinkClicked
        filing_ItemChanged()
        ' The run view has no search control to focus, so only the tab is selected.
        pr_set_filing_tabpage("tabrunview")
    End Sub
    Public Sub goto_runview()
        ' Lets other code open the run view; the handler ignores its sender and event arguments,
        ' so passing Nothing for both has no effect on it.
        runview_LinkClicked(Nothing, Nothing)
    End Sub
    '------------------------------------------------------------------------
    Private Sub addressbook_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles addressbook.LinkClicked
        filing_ItemChanged()
        pr_set_filing_tabpage("tabaddressbook")
        frmXMainFiling.mnuAddrSearch.Focus()
    End Sub
    '------------------------------------------------------------------------
    Private Sub insurers_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles insurers.LinkClicked
        filing_ItemChanged()
        pr_set_filing_tabpage("tabinsurers")
        frmXMainFiling.mnuInsurerSearch.Focus()
    End Sub
    '------------------------------------------------------------------------
    Private Sub pr_set_todo_tabpage(ByVal sName As String)
        ' Unlike the filing helper, this only assigns the selected page, so re-selecting the
        ' current page does nothing extra.
        For Each tp As DevExpress.XtraTab.XtraTabPage In frmXMainToDo.tabToDo.TabPages
            If tp.Name = sName Then
                frmXMainToDo.tabToDo.SelectedTabPage = tp
                Exit For
            End If
        Next
    End Sub
    '------------------------------------------------------------------------
    Private Sub tasks_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles tasks.LinkClicked
        todo_ItemChanged()
        pr_set_todo_tabpage("tabtasks")
        ' Reloads the task list on each click, because selecting an already-selected page does not
        ' refresh it.
        frmXMainToDo.pr_refresh()
    End Sub
    '------------------------------------------------------------------------
    Private Sub transport_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles transport.LinkClicked
        todo_ItemChanged()
        pr_set_todo_tabpage("tabtransport")
    End Sub
    '------------------------------------------------------------------------
    Private Sub services_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles services.LinkClicked
        todo_ItemChanged()
        pr_set_todo_tabpage("tabservices")
    End Sub
    '------------------------------------------------------------------------
    Private Sub movements_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles movements.LinkClicked
        todo_ItemChanged()
        pr_set_todo_tabpage("tabmovements")
    End Sub
    '------------------------------------------------------------------------
    Private Sub petadminreports_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles petadminreports.LinkClicked
        reports_ItemChanged()
        ' Selects the first page of this form's own report tabs by index instead of finding a page
        ' by name.
        tabReports.SelectedTabPageIndex = 0
    End Sub
#End Region
    '------------------------------------------------------------------------

End Class
End Namespace
