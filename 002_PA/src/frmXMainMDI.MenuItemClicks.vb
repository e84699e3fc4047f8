' Menu handlers and screen switching for the main MDI window. Most commands call fn_access_allowed
' and stop if it returns False. Setup, preferences and reports also need a password dialog to
' return OK when preference 108 is not empty. The command then shows a modal form and calls
' pr_refresh_all or pr_refresh_data afterwards. The ItemChanged methods dock one child form and
' write a bracketed screen name into the caption. The booking-add handlers read that caption back
' to find out which screen, and which tab on it, the new booking starts from.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors

Namespace PA
Partial Public Class frmXMainMDI
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Applies the preferences to the menu and navbar. Each module's visibility follows a single
    ''' "Y" flag, and any other value hides it. Three booking menu icons are set from preferences 40
    ''' to 42, and the two rate globals are copied from 181 and 182. Call it again whenever
    ''' preferences may have changed so the menu does not show stale settings.
    ''' </summary>
    Private Sub pr_refresh_navbar()

        ' IIf returns Object here, and the result is converted back to BarItemVisibility on
        ' assignment.
        mnuTraining.Visibility = IIf(preferences.gPrefs(803) = "Y", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        mnuEvents.Visibility = IIf(preferences.gPrefs(806) = "Y", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

        boarding.Visible = (preferences.gPrefs(808) = "Y")
        grooming.Visible = (preferences.gPrefs(809) = "Y")
        hydrotherapy.Visible = (preferences.gPrefs(810) = "Y")
        walking.Visible = (preferences.gPrefs(837) = "Y")
        daycamp.Visible = (preferences.gPrefs(833) = "Y")
        training.Visible = (preferences.gPrefs(811) = "Y")
        clubs.Visible = (preferences.gPrefs(813) = "Y")
        _events.Visible = (preferences.gPrefs(814) = "Y")

        ' The third argument pairs each booking type with its own colour. pr_set_icon_menubar
        ' receives the preference value and decides the icon from it.
        Call common.pr_set_icon_menubar(preferences.gPrefs(40), mnuBookingsAdd, "green")
        Call common.pr_set_icon_menubar(preferences.gPrefs(41), mnuProvisional, "yellow")
        Call common.pr_set_icon_menubar(preferences.gPrefs(42), mnuStandBy, "red")

        gRate1 = preferences.gPrefs(181)
        gRate2 = preferences.gPrefs(182)


    End Sub

    Public Sub mnuExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuExit.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' The order is fixed: access check, then the optional password, then the dialog.
    ''' pr_refresh_all runs afterwards because setup changes can affect every screen, not just the
    ''' data.
    ''' </summary>
    Private Sub mnuSystemSetup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSystemSetup.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_SYSTEMSETUP, True) Then
            Exit Sub
        End If

        ' The password step only happens when preference 108 holds a value. Cancelling the
        ' password dialog leaves without opening setup and without refreshing.
        If gPrefs(108) <> "" Then
            If frmXPassword.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If
        End If

        frmXSystemSetup.ShowDialog()
        pr_refresh_all()

    End Sub

    ''' <summary>
    ''' Follows the same gate sequence as system setup. The full refresh afterwards re-applies any
    ''' changed module flags and icons through the preference-driven code.
    ''' </summary>
    Private Sub mnuPreferences_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreferences.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_PREFERENCES, True) Then
            Exit Sub
        End If

        If gPrefs(108) <> "" Then
            If frmXPassword.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If
        End If

        frmXPreferences.ShowDialog()
        pr_refresh_all()
    End Sub

    ''' <summary>
    ''' Training and Events refresh only the data after their dialogs close. Unlike setup, they skip
    ''' the password step.
    ''' </summary>
    Private Sub mnuTraining_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuTraining.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_TRAINING, True) Then
            Exit Sub
        End If

        frmXTraining.ShowDialog()
        pr_refresh_data()
    End Sub

    Private Sub mnuEvents_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuEvents.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_EVENTS, True) Then
            Exit Sub
        End If

        frmXEvents.ShowDialog()
        pr_refresh_data()
    End Sub

    ''' <summary>
    ''' Reports goes through both the access check and the password step, just like setup, and also
    ''' ends with a full refresh.
    ''' </summary>
    Private Sub mnuReports_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuReports.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_REPORTS, True) Then
            Exit Sub
        End If

        If gPrefs(108) <> "" Then
            If frmXPassword.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If
        End If

        frmXReports.ShowDialog()
        pr_refresh_all()

    End Sub

    Private Sub mnuDateRanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDateRanges.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_DATE_RANGE, True) Then
            Exit Sub
        End If

        frmXPeakDateRange.ShowDialog()
        pr_refresh_data()
    End Sub

    ''' <summary>
    ''' Outlook, Audit, Query and Connections only show their dialog. Nothing is refreshed
    ''' afterwards, so the screens behind keep their current data.
    ''' </summary>
    Private Sub mnuOutlook_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuOutlook.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_OUTLOOK, True) Then
            Exit Sub
        End If

        frmXOutlook.ShowDialog()
    End Sub

    ''' <summary>
    ''' Backup is gated by the database-utility access right and refreshes everything afterwards.
    ''' The utility may have changed the underlying data.
    ''' </summary>
    Private Sub mnuBackup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBackup.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_DATABASEUTILITY, True) Then
            Exit Sub
        End If

        frmXBackup.ShowDialog()
        pr_refresh_all()

    End Sub

    Private Sub mnuAudit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAudit.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_AUDIT, True) Then
            Exit Sub
        End If

        frmXAudit.ShowDialog()
    End Sub

    Private Sub mnuQuery_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuQuery.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_QUERY, True) Then
            Exit Sub
        End If

        frmXQuery.ShowDialog()

    End Sub

    Private Sub mnuConnections_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuConnections.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_CONNECTIONS, True) Then
            Exit Sub
        End If

        frmXConnections.ShowDialog()

    End Sub

    ''' <summary>
    ''' Starts a new booking with an empty type code. The provisional and stand-by handlers below
    ''' repeat this code and differ only in that last argument ("P" or "S").
    ''' </summary>
    Private Sub mnuBookingsAdd_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsAdd.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then
            Exit Sub
        End If

        Dim sScreenName As String = ""

        ' The active screen is worked out from the caption that the ItemChanged methods wrote. For
        ' example, "PetAdmin - [Check In]" has "[Check In]" at position 12, so the check-in form's
        ' selected tab text is used. On Reports or To Do no marker matches, and sScreenName stays
        ' empty.
        If InStr(Me.Text, "[Availability]") > 0 Then
            sScreenName = frmXMainAvailability.tabAvail.SelectedTabPage.Text
        ElseIf InStr(Me.Text, "[Check In]") > 0 Then
            sScreenName = frmXMainCheckIn.tabCheckIn.SelectedTabPage.Text
        ElseIf InStr(Me.Text, "[Check Out]") > 0 Then
            ' The check-out form's tab control is also named tabCheckIn.
            sScreenName = frmXMainCheckOut.tabCheckIn.SelectedTabPage.Text
        ElseIf InStr(Me.Text, "[Filing Cabinet]") > 0 Then
            sScreenName = frmXMainFiling.tabFiling.SelectedTabPage.Text
        End If

        ' The data is refreshed only when the booking dialog returns OK. A cancelled booking
        ' leaves the screens untouched.
        If common.pr_booking("Add", sScreenName, -1, 0, #1/1/1970#, #1/1/1970#, "") = Windows.Forms.DialogResult.OK Then
            pr_refresh_data()
        End If

    End Sub
    Private Sub mnuQuickQuote_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuQuickQuote.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_QUOTE, True) Then
            Exit Sub
        End If

        frmXQuote.ShowDialog()

    End Sub


    Private Sub mnuProvisional_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuProvisional.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then
            Exit Sub
        End If

        Dim sScreenName As String = ""

        If InStr(Me.Text, "[Availability]") > 0 Then
            sScreenName = frmXMainAvailability.tabAvail.SelectedTabPage.Text
        ElseIf InStr(Me.Text, "[Check In]") > 0 Then
            sScreenName = frmXMainCheckIn.tabCheckIn.SelectedTabPage.Text
        ElseIf InStr(Me.Text, "[Check Out]") > 0 Then
            sScreenName = frmXMainCheckOut.tabCheckIn.SelectedTabPage.Text
        ElseIf InStr(Me.Text, "[Filing Cabinet]") > 0 Then
            sScreenName = frmXMainFiling.tabFiling.SelectedTabPage.Text
        End If

        If common.pr_booking("Add", sScreenName, -1, 0, #1/1/1970#, #1/1/1970#, "P") = Windows.Forms.DialogResult.OK Then
            pr_refresh_data()
        End If

    End Sub

    ''' <summary>
    ''' The invoice dialog opens only when the customer list closes with OK. gParamKey is read at
    ''' that moment and passed to the invoice.
    ''' </summary>
    Private Sub mnuAdhoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAdhoc.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_ADHOC_EDIT, True) Then
            Exit Sub
        End If

        If frmXCustList.ShowDialog() = Windows.Forms.DialogResult.OK Then
            frmXInvoice.ShowDialog("Adhoc", 0, gParamKey)
        End If

    End Sub

    ''' <summary>
    ''' Adds a booking with type "S" after an optional notice about older stand-by data.
    ''' </summary>
    Private Sub mnuStandBy_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuStandBy.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) Then
            Exit Sub
        End If

        ' When bOldStandBy is set, the user is offered a preview report for a window two years
        ' wide. For example, today 10 May gives 10 May last year to 10 May next year. The add step
        ' below runs whatever the user answers.
        If bOldStandBy Then
            If MsgBox("The way this feature works has changed." + Chr(13) + Chr(10) + "Existing 'Stand-by' data could not be converted but is available." + Chr(13) + Chr(10) + "Would you like to view a report ?", vbYesNo) = vbYes Then
                Global.PA.reports.pr_runreport_standby(DateAdd(DateInterval.Year, -1, Today), DateAdd(DateInterval.Year, 1, Today), "Preview")
            End If
        End If

        Dim sScreenName As String = ""

        If InStr(Me.Text, "[Availability]") > 0 Then
            sScreenName = frmXMainAvailability.tabAvail.SelectedTabPage.Text
        ElseIf InStr(Me.Text, "[Check In]") > 0 Then
            sScreenName = frmXMainCheckIn.tabCheckIn.SelectedTabPage.Text
        ElseIf InStr(Me.Text, "[Check Out]") > 0 Then
            sScreenName = frmXMainCheckOut.tabCheckIn.SelectedTabPage.Text
        ElseIf InStr(Me.Text, "[Filing Cabinet]") > 0 Then
            sScreenName = frmXMainFiling.tabFiling.SelectedTabPage.Text
        End If

        If common.pr_booking("Add", sScreenName, -1, 0, #1/1/1970#, #1/1/1970#, "S") = Windows.Forms.DialogResult.OK Then
            pr_refresh_data()
        End If

    End Sub
    ''' <summary>
    ''' Every ItemChanged method does nothing while the main form is hidden. Otherwise it sets the
    ''' caption, makes its child form an MDI child, fills the client area, shows the child and
    ''' brings it to the front, then records gScreen. Reports is the only screen that shows
    ''' panelReports.
    ''' </summary>
    Private Sub reports_ItemChanged()
        If Me.Visible Then
            Me.Text = "PetAdmin - [Reports]"
            inifile.pr_version(Me)
            panelReports.Visible = True
            frmXMainReports.MdiParent = Me
            frmXMainReports.Dock = DockStyle.Fill
            frmXMainReports.Show()
            frmXMainReports.BringToFront()
            gScreen = "Reports"
        End If
    End Sub

    Private Sub mnuDailyNotes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyNotes.ItemClick

        If Not fn_access_allowed(access_index.C_ACCESS_DAILY_NOTES, True) Then
            Exit Sub
        End If

        frmXDailyNotes.ShowDialog()

    End Sub

    Private Sub mnuHelpAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuHelpAbout.ItemClick
        frmXAbout.ShowDialog()
    End Sub

    Private Sub availability_ItemChanged()
        If Me.Visible Then
            ' The bracketed caption text must match the InStr markers in the booking handlers. If
            ' it is renamed, the booking dialog receives an empty screen name.
            Me.Text = "PetAdmin - [Availability]"
            inifile.pr_version(Me)
            panelReports.Visible = False
            frmXMainAvailability.MdiParent = Me
            frmXMainAvailability.Dock = DockStyle.Fill
            frmXMainAvailability.Show()
            frmXMainAvailability.BringToFront()
            gScreen = "Availability"
        End If
    End Sub

    ''' <summary>
    ''' checkin_ItemChanged and checkout_ItemChanged are Public, unlike the other screen switchers,
    ''' so code outside this class can switch to them.
    ''' </summary>
    Public Sub checkin_ItemChanged()
        If Me.Visible Then
            Me.Text = "PetAdmin - [Check In]"
            inifile.pr_version(Me)
            panelReports.Visible = False
            frmXMainCheckIn.MdiParent = Me
            frmXMainCheckIn.Dock = DockStyle.Fill
            frmXMainCheckIn.Show()
            frmXMainCheckIn.BringToFront()
            gScreen = "Check In"
        End If
    End Sub

    Public Sub checkout_ItemChanged()
        If Me.Visible Then
            Me.Text = "PetAdmin - [Check Out]"
            inifile.pr_version(Me)
            panelReports.Visible = False
            frmXMainCheckOut.MdiParent = Me
            frmXMainCheckOut.Dock = DockStyle.Fill
            frmXMainCheckOut.Show()
            frmXMainCheckOut.BringToFront()
            gScreen = "Check Out"
        End If
    End Sub

    Private Sub filing_ItemChanged()
        If Me.Visible Then
            Me.Text = "PetAdmin - [Filing Cabinet]"
            inifile.pr_version(Me)
            panelReports.Visible = False
            frmXMainFiling.MdiParent = Me
            frmXMainFiling.Dock = DockStyle.Fill
            frmXMainFiling.Show()
            frmXMainFiling.BringToFront()
            gScreen = "Filing Cabinet"
        End If
    End Sub
    ''' <summary>
    ''' To Do has no marker in the booking handlers, so bookings added from here get an empty screen
    ''' name.
    ''' </summary>
    Private Sub todo_ItemChanged()
        If Me.Visible Then
            Me.Text = "PetAdmin - [To Do]"
            inifile.pr_version(Me)
            panelReports.Visible = False
            frmXMainToDo.MdiParent = Me
            frmXMainToDo.Dock = DockStyle.Fill
            frmXMainToDo.Show()
            frmXMainToDo.BringToFront()
            gScreen = "To Do"
        End If
    End Sub
End Class
End Namespace
