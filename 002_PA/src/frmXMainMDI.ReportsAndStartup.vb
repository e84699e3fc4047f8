' Handles the main window's navigation bar, the reports side panel, logging off and restoring the
' last-used screen at startup. The report lists are filled from tblreport and tblcustom, and a
' selection in either list is handed to frmXMainReports unless bLoading is set. Logging off writes
' gScreen and gScreenSection to the "Global" section of the ini file. pr_screen_startup reads
' those two values back and reopens the same screen by calling the link handler a user click would
' fire. Several handlers rely on shared globals such as gConn, gPrefs and bLoading, and on the
' child forms being reachable through their default instances.
#Region "Form Declarations"
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.UI
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
#End Region
Namespace PA
Partial Public Class frmXMainMDI
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Refreshes the reports panel and then moves to the second tab page. If the page actually
    ''' changes, tabReports_SelectedPageChanged clears the current report and both list selections.
    ''' </summary>
    Private Sub customreports_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles customreports.LinkClicked
        reports_ItemChanged()
        tabReports.SelectedTabPageIndex = 1
    End Sub

    Private Sub designer_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles designer.LinkClicked
        ' Returns before any designer window is created when fn_access_allowed refuses the
        ' designer access index.
        If fn_access_allowed(access_index.C_ACCESS_DESIGNER, True) = False Then
            Exit Sub
        End If
        ' The form field is replaced on every click and loaded with a new blank XtraReport. Show
        ' is non-modal, so the main window stays usable while the designer is open.
        form = New XRDesignForm()
        Dim report As XtraReport = New XtraReport()
        form.OpenReport(report)
        form.Show()
    End Sub

    Private Sub logoffuser_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles logoffuser.LinkClicked

        gTimeout = 0

        'check if allow restart
        Dim rdr_user As OleDbDataReader = fn_select("select u_no from tbluser where u_state<>'I'")
        If rdr_user.Read Then
            rdr_user.Close()
            ' Saves the current screen and section so that pr_screen_startup can reopen them on
            ' the next start.
            pr_ini_write("Global", "Screen", gScreen)
            pr_ini_write("Global", "ScreenSection", gScreenSection)


            ' References are collected in the loop and closed only afterwards. Closing a form
            ' inside the For Each would change Application.OpenForms during enumeration, which
            ' throws an InvalidOperationException.
            Dim frmAvailability As Form = Nothing
            Dim frmCheckIn As Form = Nothing
            Dim frmCheckOut As Form = Nothing
            Dim frmFiling As Form = Nothing
            Dim frmReports As Form = Nothing
            Dim frmToDo As Form = Nothing
            For Each tmpFrm As Form In Application.OpenForms
                If tmpFrm.Name = "frmXMainAvailability" Then frmAvailability = tmpFrm
                If tmpFrm.Name = "frmXMainCheckIn" Then frmCheckIn = tmpFrm
                If tmpFrm.Name = "frmXMainCheckOut" Then frmCheckOut = tmpFrm
                If tmpFrm.Name = "frmXMainFiling" Then frmFiling = tmpFrm
                If tmpFrm.Name = "frmXMainReports" Then frmReports = tmpFrm
                If tmpFrm.Name = "frmXMainToDo" Then frmToDo = tmpFrm
            Next
            If Not frmAvailability Is Nothing Then frmAvailability.Close()
            If Not frmCheckIn Is Nothing Then frmCheckIn.Close()
            If Not frmCheckOut Is Nothing Then frmCheckOut.Close()
            If Not frmFiling Is Nothing Then frmFiling.Close()
            If Not frmReports Is Nothing Then frmReports.Close()
            If Not frmToDo Is Nothing Then frmToDo.Close()

            ' When preference 130 is "Y", the shared connection is closed and the application
            ' restarts. Otherwise the reports panel and this form are hidden, not closed, and the
            ' logon form is shown.
            If gPrefs(130) = "Y" Then

                gConn.Close()
                pr_restart_now()

            Else

                panelReports.Visible = False
                Me.Hide()
                frmXLogon.Show()

            End If


        Else
            rdr_user.Close()
            MsgBox("To use this feature, you must first define at least one active user in 'System Setup'", MsgBoxStyle.Information)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the standard report list. The Select Case acts as a fixed allow-list: an active row
    ''' is added only when rep_name exactly matches one of the listed names, and any other active
    ''' row is skipped.
    ''' </summary>
    Private Sub pr_reports_initialise()

        lstReports.Items.Clear()

        ' Only rows whose rep_active is 'Active' are read, ordered by the first selected column,
        ' rep_name.
        Dim rdr As OleDbDataReader = fn_select("select rep_name from tblreport where rep_active='Active' order by 1")
        While rdr.Read
            Select Case rdr(0)
                Case "Address Book"
                    lstReports.Items.Add(rdr(0))
                Case "Bookings (Invalid)"
                    lstReports.Items.Add(rdr(0))
                Case "Bookings (Unconfirmed)"
                    lstReports.Items.Add(rdr(0))
                Case "Check In"
                    lstReports.Items.Add(rdr(0))
                Case "Check Out"
                    lstReports.Items.Add(rdr(0))
                Case "Customer Spend"
                    lstReports.Items.Add(rdr(0))
                Case "Clubs"
                    lstReports.Items.Add(rdr(0))
                Case "Debtors"
                    lstReports.Items.Add(rdr(0))
                Case "Diary Schedule"
                    lstReports.Items.Add(rdr(0))
                Case "Diary Detail"
                    lstReports.Items.Add(rdr(0))
                Case "Events"
                    lstReports.Items.Add(rdr(0))
                Case "Feeding List"
                    lstReports.Items.Add(rdr(0))
                Case "Inoculation Expiry"
                    lstReports.Items.Add(rdr(0))
                Case "Invoices"
                    lstReports.Items.Add(rdr(0))
                Case "Medication List"
                    lstReports.Items.Add(rdr(0))
                Case "Movements"
                    lstReports.Items.Add(rdr(0))
                Case "New Customers"
                    lstReports.Items.Add(rdr(0))
                Case "Payment Details"
                    lstReports.Items.Add(rdr(0))
                Case "Payment Summary"
                    lstReports.Items.Add(rdr(0))
                Case "Pets Here"
                    lstReports.Items.Add(rdr(0))
                Case "Run View Summary"
                    lstReports.Items.Add(rdr(0))
                Case "Run View Detail"
                    lstReports.Items.Add(rdr(0))
                Case "Run Overload"
                    lstReports.Items.Add(rdr(0))
                Case "Sales Forecast"
                    lstReports.Items.Add(rdr(0))
                Case "Sales Totals"
                    lstReports.Items.Add(rdr(0))
                Case "Service Summary"
                    lstReports.Items.Add(rdr(0))
                Case "Vets"
                    lstReports.Items.Add(rdr(0))
            End Select
        End While
        rdr.Close()

        ' The list control sorts the items itself, so the displayed order does not depend on the
        ' query's ordering.
        lstReports.SortOrder = SortOrder.Ascending

        pr_load_custom()

        ' Leaves both lists with no selection. If an index actually changes, the
        ' SelectedIndexChanged handlers run and call frmXMainReports unless bLoading is set.
        lstReports.SelectedIndex = -1
        lstCustom.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Rebuilds the custom report list from tblcustom, keeping only the rows whose
    ''' custom_locations2 contains an "O". InStr gives a 1-based position, or 0 when the letter is
    ''' absent. For example, "CO" gives 2 and the row is added, while "C" gives 0 and the row is
    ''' skipped.
    ''' </summary>
    Private Sub pr_load_custom()

        lstCustom.Items.Clear()
        Dim rdr As OleDbDataReader = fn_select("select custom_name, custom_locations2 from tblcustom order by 1")
        While rdr.Read
            If InStr(rdr("custom_locations2"), "O") > 0 Then
                lstCustom.Items.Add(rdr("custom_name"))
            End If
        End While
        rdr.Close()

    End Sub

    Private Sub lstReports_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstReports.SelectedIndexChanged
        ' Suppresses the handoff to the reports form while lists are being filled
        ' programmatically.
        If bLoading Then Exit Sub
        frmXMainReports.pr_select_report()
    End Sub
    Private Sub lstCustom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstCustom.SelectedIndexChanged
        If bLoading Then Exit Sub
        frmXMainReports.pr_select_custom()
    End Sub
    Private Sub mnuBackupFlash_ItemDoubleClick(sender As Object, e As ItemClickEventArgs) Handles mnuBackupFlash.ItemDoubleClick
        ' A double-click on the flash item runs exactly the same backup code as the backup menu
        ' item, passing along its own arguments.
        mnuBackup_ItemClick(sender, e)
    End Sub

    Private Sub NavBarControl1_Click(sender As Object, e As EventArgs) Handles NavBarControl1.Click
        ' PressedGroup is Nothing when the click did not land on a group, so the click is ignored.
        If NavBarControl1.PressedGroup Is Nothing Then
            Exit Sub
        End If

        ' This stays Nothing. logoffuser_LinkClicked never reads its event argument, so passing
        ' Nothing is harmless.
        Dim lne As DevExpress.XtraNavBar.NavBarLinkEventArgs = Nothing

        ' Each group first switches the visible panel through its ItemChanged routine and then
        ' refreshes that child form. Check in and check out also put focus on their search box,
        ' and reports only switches the panel.
        Select Case NavBarControl1.PressedGroup.Name
            Case "availability"
                availability_ItemChanged()
                frmXMainAvailability.pr_refresh_data()
            Case "checkin"
                checkin_ItemChanged()
                frmXMainCheckIn.pr_refresh_data()
                frmXMainCheckIn.mnuSearch.Focus()
            Case "checkout"
                checkout_ItemChanged()
                frmXMainCheckOut.pr_refresh_data()
                frmXMainCheckOut.mnuSearch.Focus()
            Case "filing"
                filing_ItemChanged()
                frmXMainFiling.pr_refresh_data()
            Case "todo"
                todo_ItemChanged()
                frmXMainToDo.pr_refresh()
            Case "reports"
                reports_ItemChanged()
            Case "logoff"
                logoffuser_LinkClicked(sender, lne)

        End Select

    End Sub

    ''' <summary>
    ''' Switching between the standard and custom tabs clears the displayed report and both
    ''' selections, so no selection from the hidden tab stays active.
    ''' </summary>
    Private Sub tabReports_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabReports.SelectedPageChanged
        frmXMainReports.pr_clear_report()
        lstReports.SelectedIndex = -1
        lstCustom.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Restores the screen saved at log-off. The values are copied into locals, and every branch
    ''' below reads only those copies.
    ''' </summary>
    Public Sub pr_screen_startup()

        'auto load screen or check in
        gScreen = fn_ini_read("Global", "Screen")
        gScreenSection = fn_ini_read("Global", "ScreenSection")

        Dim strScreen As String = gScreen
        Dim strScreenSection As String = gScreenSection

        ' Because of the Or, the To Do form is created and hidden for every saved pair except
        ' exactly "To Do"/"Tasks". For example, "To Do"/"Transport" still pre-loads it hidden, and
        ' so does an empty pair.
        If gScreen <> "To Do" Or gScreenSection <> "Tasks" Then
            frmXMainToDo.Show()
            frmXMainToDo.Visible = False
        End If

        ' Dispatches to the same link handler a user click would fire, passing Nothing for both
        ' arguments. An unknown or empty screen or section matches no case, so no screen is opened
        ' here. "Check In", "Check Out" and "Reports" ignore the section.
        Select Case strScreen
            Case "Availability"
                Select Case strScreenSection
                    Case "Boarding"
                        boarding_LinkClicked(Nothing, Nothing)
                    Case "Grooming"
                        grooming_LinkClicked(Nothing, Nothing)
                    Case "Hydrotherapy"
                        hydrotherapy_LinkClicked(Nothing, Nothing)
                    Case "Walking"
                        walking_LinkClicked(Nothing, Nothing)
                    Case "Training"
                        training_LinkClicked(Nothing, Nothing)
                    Case "Events"
                        events_LinkClicked(Nothing, Nothing)
                    Case "Clubs"
                        clubs_LinkClicked(Nothing, Nothing)
                    Case "Day Camp"
                        daycamp_LinkClicked(Nothing, Nothing)
                End Select
            Case "Check In"
                checkinpets_LinkClicked(Nothing, Nothing)
            Case "Check Out"
                checkoutpets_LinkClicked(Nothing, Nothing)
            Case "Filing Cabinet"
                Select Case strScreenSection
                    Case "Bookings"
                        bookings_LinkClicked(Nothing, Nothing)
                    Case "Customers"
                        customers_LinkClicked(Nothing, Nothing)
                    Case "Pets"
                        pets_LinkClicked(Nothing, Nothing)
                    Case "Invoices"
                        invoices_LinkClicked(Nothing, Nothing)
                    Case "Adhocs"
                        adhocs_LinkClicked(Nothing, Nothing)
                    Case "Payments"
                        payments_LinkClicked(Nothing, Nothing)
                    Case "Run View"
                        runview_LinkClicked(Nothing, Nothing)
                    Case "Vets"
                        vets_LinkClicked(Nothing, Nothing)
                    Case "Address Book"
                        addressbook_LinkClicked(Nothing, Nothing)
                    Case "Insurers"
                        insurers_LinkClicked(Nothing, Nothing)
                End Select
            Case "To Do"
                Select Case strScreenSection
                    Case "Tasks"
                        tasks_LinkClicked(Nothing, Nothing)
                    Case "Transport"
                        transport_LinkClicked(Nothing, Nothing)
                    Case "Services"
                        services_LinkClicked(Nothing, Nothing)
                    Case "Movements"
                        movements_LinkClicked(Nothing, Nothing)
                End Select
            Case "Reports"
                petadminreports_LinkClicked(Nothing, Nothing)
        End Select


    End Sub

    Private Sub mnuHelpTopics_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuHelpTopics.ItemClick
        ' Opens the contents page of the help file, which is named without a folder.
        Help.ShowHelp(Me, "petadminplusmanual.chm", HelpNavigator.TableOfContents)
    End Sub

    Private Sub mnuHelpRemoteSupport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuHelpRemoteSupport.ItemClick
        pr_remote_support()

    End Sub

    Private Sub mnuSaveReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuSaveReport.ItemClick
        ' Saves the layout of a new XtraCustomPetsHere report as a .repx file in a fixed folder,
        ' which must already exist. The data source and member are cleared first so that only the
        ' layout is written.
        Dim tmpFile As String = "C:\temp\"
        Dim rep As New XtraCustomPetsHere
        rep.DataSource = Nothing
        rep.DataMember = Nothing
        rep.SaveLayout(tmpFile & "XtraCustomPetsHere.repx")
        MsgBox("Saved to " & tmpFile)
    End Sub

    Private Sub lblIncoming_Click(sender As Object, e As EventArgs) Handles lblIncoming.Click, lblIncoming.DoubleClick, memoCaller.Click, memoCaller.DoubleClick
    End Sub

    ''' <summary>
    ''' Converts a three-letter English month abbreviation into a two-digit month string. For
    ''' example, "Mar" gives "03" and "Dec" gives "12". Any other input, such as "March" or an empty
    ''' string, falls through and returns "13", which is outside the range of real months.
    ''' </summary>
    Private Function fnMonth(s As String) As String
        Select Case s
            Case "Jan"
                Return "01"
            Case "Feb"
                Return "02"
            Case "Mar"
                Return "03"
            Case "Apr"
                Return "04"
            Case "May"
                Return "05"
            Case "Jun"
                Return "06"
            Case "Jul"
                Return "07"
            Case "Aug"
                Return "08"
            Case "Sep"
                Return "09"
            Case "Oct"
                Return "10"
            Case "Nov"
                Return "11"
            Case "Dec"
                Return "12"
        End Select
        Return "13"
    End Function

    Private Sub mnuLoadReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuLoadReport.ItemClick
        ' Opens frmXDays as a modal dialog, so this handler waits until that form is closed.
        frmXDays.ShowDialog()
    End Sub

    Private Sub mnuOnlineBookings_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuOnlineBookings.ItemClick
        ' Clears the new online booking flag and refreshes the data, then hides this menu item.
        gNewOnlineBooking = False
        pr_refresh_data()
        mnuOnlineBookings.Visibility = BarItemVisibility.Never
    End Sub

End Class
End Namespace
