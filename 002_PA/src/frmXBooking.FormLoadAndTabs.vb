' Sets up and drives the booking form: on load it restores saved settings, shows the service tabs
' allowed by preferences and fills the pickup and dropoff lists. It then either gives a new
' booking default dates, or restores the customer, dates, times, zones and tab-specific choices
' from common.gBk. Choosing a tab, whether in code during load or by the user, fills the training,
' club or event lists through tab_SelectedPageChanged, and the restore loops later in the load
' rely on those lists. The search box switches between a grey placeholder and real input, and only
' real input runs a search. The toolbar edits customers and then reloads the grid, and the two
' check boxes turn the zone lists on and off.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils

Namespace PA
Partial Public Class frmXBooking
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmXBooking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call inifile.pr_load_form(Me)
        Call inifile.pr_load_grid(Me, viewCustomers, "")
        ' Gives the two time editors a 2000 ms EditValueChangedDelay, so their value-change
        ' handling can wait until typing has paused.
        dteArriving.Properties.EditValueChangedDelay = 2000
        dteLeaving.Properties.EditValueChangedDelay = 2000
        '
        sSearch = inifile.fn_ini_read(Name, "Search")
        sFieldName = inifile.fn_ini_read(Name, "SearchField")
        sSearchOption = inifile.fn_ini_read(Name, "SearchOption")
        '
        Call pr_refresh_tabs()
        '
        Dim i As Integer
        '
        Call common.pr_PopulateXCombo(cmbPickup, "tblpickup", "")
        Call common.pr_PopulateXCombo(cmbDropoff, "tblpickup", "")
        '
        Call cmbPickup.Properties.Items.Insert(0, New common.comboPair(0, ""))
        Call cmbDropoff.Properties.Items.Insert(0, New common.comboPair(0, ""))
        '
        lblWarning.Text = ""
        '
        If pAction = "Add" Then
            If common.gBk.sStatus = "P" Then
                Me.Text = "Add Provisional Booking ..."
            ElseIf common.gBk.sStatus = "S" Then
                Me.Text = "Add Stand-By Booking ..."
            Else
                Me.Text = "Add Booking ..."
            End If
        End If
        If pAction = "Modify" Then Me.Text = "Modify Booking ..."
        ' insert the version into the title
        Call inifile.pr_version(Me)
        '
        Call pr_load_recent(common.gLastCustNo1)
        Call pr_load_recent(common.gLastCustNo2)
        Call pr_load_recent(common.gLastCustNo3)
        cmbRecent.SelectedIndex = 0
        '
        rfDayAndNight.EditValue = IIf(common.gBk.sDay = "Y", "Day", "Night")
        '
        Call pr_load_data()
        '
        Select Case common.gBk.sBookingType
            ' Tab indices follow the page order in pr_refresh_tabs, so Walking is page 7 and Day
            ' Camp is page 3. Any unknown booking type falls back to the Boarding page. Setting
            ' the index raises SelectedPageChanged, which fills the course, club or event list for
            ' pages 4, 5 and 6.
            Case "Boarding"
                tab.SelectedTabPageIndex = 0
            Case "Grooming"
                tab.SelectedTabPageIndex = 1
            Case "Hydrotherapy"
                tab.SelectedTabPageIndex = 2
            Case "Walking"
                tab.SelectedTabPageIndex = 7
            Case "Day Camp"
                tab.SelectedTabPageIndex = 3
            Case "Training"
                tab.SelectedTabPageIndex = 4
            Case "Clubs"
                tab.SelectedTabPageIndex = 5
            Case "Events"
                tab.SelectedTabPageIndex = 6
            Case Else
                tab.SelectedTabPageIndex = 0
        End Select
        '
        iSavedTabIndex = tab.SelectedTabPageIndex
        '
        If (common.gBk.iCustNo < 0) And (common.gBk.iBkNo = -1) Then
            '
            If common.gBk.dStartDate = #1/1/1970# Then
                ' A new booking with no customer and no booking number: a stored date of 1/1/1970
                ' counts as unset and becomes today.
                dtpArriving.DateTime = Today
            Else
                dtpArriving.DateTime = common.gBk.dStartDate
            End If
            '
            If common.gBk.dEndDate = #1/1/1970# Then
                dtpLeaving.DateTime = Today
            Else
                dtpLeaving.DateTime = common.gBk.dEndDate
            End If
            ' If the default opening or closing time cannot be found, the exception is swallowed
            ' and the time editors keep their current values.
            Try
                dteArriving.Time = common.fn_default_opening_time(dtpArriving.DateTime)
                dteLeaving.Time = common.fn_default_closing_time(dtpLeaving.DateTime)
            Catch ex As Exception

            End Try
            ' A new booking counts as one day. A stored booking counts days inclusively further
            ' down: arriving on the 3rd and leaving on the 5th gives a difference of 2, plus 1, so
            ' 3 days.
            iDays = 1
        Else
            '
            For i = 0 To viewCustomers.RowCount - 1
                ' Linear scan for the booking's customer. If that customer is not in the grid, the
                ' focused row is left unchanged.
                If viewCustomers.GetRowCellValue(i, "cust_no") = common.gBk.iCustNo Then
                    viewCustomers.FocusedRowHandle = i
                    ' move to customer being taken
                    viewCustomers.TopRowIndex = i
                    Exit For
                End If
            Next
            '
            If common.gBk.dStartDate = #1/1/1970# Then
                dtpArriving.DateTime = Today
            Else
                dtpArriving.DateTime = common.gBk.dStartDate
            End If
            If common.gBk.dEndDate = #1/1/1970# Then
                dtpLeaving.DateTime = Today
            Else
                dtpLeaving.DateTime = common.gBk.dEndDate
            End If
            '
            If common.gBk.dStartTime = #1/1/1970# Then
                ' Only the start time is tested for the 1/1/1970 marker. If it is set, both stored
                ' times are used as they are.
                Try
                    dteArriving.Time = common.fn_default_opening_time(dtpArriving.DateTime)
                    dteLeaving.Time = common.fn_default_closing_time(dtpLeaving.DateTime)
                Catch ex As Exception

                End Try
            Else
                dteArriving.Time = common.gBk.dStartTime
                dteLeaving.Time = common.gBk.dEndTime
            End If
            '
            If common.gBk.iPickupNo > 0 Then
                ' Checking the box raises chkPickup_CheckedChanged, which enables the list and
                ' preselects the lPickupNo zone. The loop that follows then replaces that choice
                ' with the booking's own zone.
                chkPickup.Checked = True
                For i = 0 To cmbPickup.Properties.Items.Count - 1
                    ' Index 0 is the blank item with value 0, and iPickupNo is above 0 here, so
                    ' only real zones can match.
                    If common.gBk.iPickupNo = CInt(CType(cmbPickup.Properties.Items(i), common.comboPair).Value) Then
                        cmbPickup.SelectedIndex = i
                        Exit For
                    End If
                Next
                '
                ' no pickup no. in the list - when entering a booking with a new format set
                If cmbPickup.SelectedIndex <= 0 Then
                    Dim rd As OleDb.OleDbDataReader
                    Dim pickup_code As String
                    '
                    rd = common.fn_select("select * from tblpickup where pickup_no = " & common.gBk.iPickupNo)
                    If rd.Read Then
                        pickup_code = rd("pickup_zonecode")
                        cmbPickup.Properties.Items.Add(New common.comboPair(common.gBk.iPickupNo, pickup_code))
                        cmbPickup.SelectedIndex = cmbPickup.Properties.Items.Count - 1
                    End If
                    rd.Close()
                End If
            End If
            '
            If common.gBk.iDropOffNo > 0 Then
                chkDropoff.Checked = True
                For i = 0 To cmbDropoff.Properties.Items.Count - 1
                    ' Same matching as for pickup, this time using the dropoff number.
                    If common.gBk.iDropOffNo = CInt(CType(cmbDropoff.Properties.Items(i), common.comboPair).Value) Then
                        cmbDropoff.SelectedIndex = i
                        Exit For
                    End If
                Next
                If cmbDropoff.SelectedIndex <= 0 Then
                    Dim rd As OleDb.OleDbDataReader
                    Dim pickup_code As String
                    '
                    rd = common.fn_select("select * from tblpickup where pickup_no = " & common.gBk.iDropOffNo)
                    If rd.Read Then
                        pickup_code = rd("pickup_zonecode")
                        cmbDropoff.Properties.Items.Add(New common.comboPair(common.gBk.iDropOffNo, pickup_code))
                        cmbDropoff.SelectedIndex = cmbDropoff.Properties.Items.Count - 1
                    End If
                    rd.Close()
                End If
            End If
            '
            iDays = DateDiff(DateInterval.Day, dtpArriving.DateTime, dtpLeaving.DateTime) + 1
            '
            If (tab.SelectedTabPageIndex = 4) And (common.gBk.iTrainingNo > 0) Then
                'cmbCourse
                For i = 0 To cmbCourse.Properties.Items.Count - 1
                    ' Matches the stored course only when the Training page is selected, against
                    ' the list filled when that page was selected above.
                    If common.gBk.iTrainingNo = CInt(CType(cmbCourse.Properties.Items(i), common.comboPair).Value) Then
                        cmbCourse.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
            If (tab.SelectedTabPageIndex = 4) And (common.gBk.iTrainItemNo > 0) Then
                'cmbDates
                For i = 0 To cmbDates.Properties.Items.Count - 1
                    ' Selects the stored training date entry by its item number.
                    If common.gBk.iTrainItemNo = CInt(CType(cmbDates.Properties.Items(i), common.comboPair).Value) Then
                        cmbDates.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
            If (tab.SelectedTabPageIndex = 6) And (common.gBk.iEventNo > 0) Then
                'cmbEvents
                For i = 0 To cmbEvents.Properties.Items.Count - 1
                    ' In Modify mode the tab handler loaded only this booking's event, so this
                    ' match finds it at index 0.
                    If common.gBk.iEventNo = CType(cmbEvents.Properties.Items(i), sEvent).ev_no Then
                        cmbEvents.SelectedIndex = i
                        Exit For
                    End If
                Next
                ' Runs after the tab handler has reset the place count to 1, so the stored count
                ' wins.
                txtEventPlaces.Text = common.gBk.iEventPlaces
            End If
            If (tab.SelectedTabPageIndex = 5) And (common.gBk.iClubNo > 0) Then
                'cmbClubs
                For i = 0 To cmbClubs.Properties.Items.Count - 1
                    ' Matches the stored club against the list the tab handler just reloaded from
                    ' tblclub.
                    If common.gBk.iClubNo = CType(cmbClubs.Properties.Items(i), sClub).club_no Then
                        cmbClubs.SelectedIndex = i
                        Exit For
                    End If
                Next
                'lstClub
                For i = 0 To common.gBk.iClubCount - 1
                    ' For each stored club date, ticks the first lstClub item whose Value equals
                    ' it. Stored dates with no matching item are ignored.
                    For j As Integer = 0 To lstClub.Items.Count - 1
                        If common.gBk.aClubs(i).dDate = lstClub.Items(j).Value Then
                            lstClub.SetItemChecked(j, True)
                            Exit For
                        End If
                    Next
                Next
            End If
        End If
        '
        If (pAction = "Modify" And common.gBk.sBookingType = "Events") Then
            ' Editing an event booking leaves only the place count to change: the customer grid,
            ' its buttons and the event choice are locked and pages 0 to 5 are hidden.
            Me.mnuAdd.Enabled = False
            Me.mnuModify.Enabled = False
            Me.mnuRemove.Enabled = False
            gcCustomers.Enabled = False
            Me.cmbEvents.Properties.ReadOnly = True
            ' Page 7 is not touched, so it keeps the visibility set by the preferences.
            For i = 0 To 5
                tab.TabPages(i).PageVisible = False
            Next
            txtEventPlaces.Focus()
        End If
    End Sub

    Private Sub frmXBooking_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Moving focus here raises mnuSearch_GotFocus, which clears the placeholder text, so the
        ' form opens ready for typing.
        mnuSearch.Focus()
    End Sub

    ''' <summary>
    ''' Each page is shown only when its preference is exactly "Y". Pages 3 and 7 read preferences
    ''' 832 and 836, and the others read 800 to 806.
    ''' </summary>
    Private Sub pr_refresh_tabs()
        tab.TabPages(0).PageVisible = gPrefs(800) = "Y"
        tab.TabPages(1).PageVisible = gPrefs(801) = "Y"
        tab.TabPages(2).PageVisible = gPrefs(802) = "Y"
        tab.TabPages(3).PageVisible = gPrefs(832) = "Y"
        tab.TabPages(4).PageVisible = gPrefs(803) = "Y"
        tab.TabPages(5).PageVisible = gPrefs(805) = "Y"
        tab.TabPages(6).PageVisible = gPrefs(806) = "Y"
        tab.TabPages(7).PageVisible = gPrefs(836) = "Y"
    End Sub

    ''' <summary>
    ''' Pages 0 to 3 and 7 need no loading. The course list is filled once, while it is still empty.
    ''' The club and event lists are cleared and reloaded on every visit, which resets their
    ''' selection to the first item.
    ''' </summary>
    Private Sub tab_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tab.SelectedPageChanged
        Select Case tab.SelectedTabPageIndex
            Case 0
            Case 1
            Case 2
            Case 7
            Case 4
                If cmbCourse.Properties.Items.Count = 0 Then
                    Call common.pr_PopulateXCombo(cmbCourse, "tbltraining", "")
                    If cmbCourse.Properties.Items.Count > 0 Then
                        cmbCourse.SelectedIndex = 0
                    End If
                End If
            Case 5
                Dim RdrClub As OleDb.OleDbDataReader
                Dim club As sClub
                '
                cmbClubs.Properties.Items.Clear()
                ' Each club row becomes an sClub object, so the load and save code can read
                ' club_no straight from the selected item.
                RdrClub = common.fn_select("select club_no, club_name, club_day, club_time from tblclub order by club_name")
                Do While RdrClub.Read
                    club = New sClub()
                    club.club_no = RdrClub("club_no")
                    club.club_name = RdrClub("club_name")
                    club.club_day = RdrClub("club_day")
                    club.club_time = RdrClub("club_time")
                    'rem - add to list
                    cmbClubs.Properties.Items.Add(club)
                Loop
                RdrClub.Close()
                If cmbClubs.Properties.Items.Count > 0 Then
                    cmbClubs.SelectedIndex = 0
                End If
                '
            Case 6
                Dim RdrEvent As OleDb.OleDbDataReader
                Dim event_ As sEvent
                '
                cmbEvents.Properties.Items.Clear()
                If (pAction = "Modify") Then
                    ' Modify loads only the booking's own event, even if it is already in the
                    ' past. Add lists events dated today or later, earliest first. ev_avail is the
                    ' number of places minus the places taken, e.g. 20 - 15 = 5.
                    RdrEvent = common.fn_select("select ev_no, ev_name, ev_date, ev_places - ev_taken as ev_avail from tblevent where ev_no= " & common.gBk.iEventNo)
                Else
                    RdrEvent = common.fn_select("select ev_no, ev_name, ev_date, ev_places - ev_taken as ev_avail from tblevent where ev_date >=  " & common.fn_SQLdate(Today) & "  order by ev_date")
                End If
                '
                Do While RdrEvent.Read
                    event_ = New sEvent()
                    event_.ev_no = RdrEvent("ev_no")
                    event_.ev_name = RdrEvent("ev_name")
                    event_.ev_date = RdrEvent("ev_date")
                    event_.ev_avail = RdrEvent("ev_avail")
                    'rem - add to list
                    cmbEvents.Properties.Items.Add(event_)
                Loop
                RdrEvent.Close()
                If cmbEvents.Properties.Items.Count > 0 Then
                    cmbEvents.SelectedIndex = 0
                End If
                ' Every visit to the Events page resets the place count to 1.
                txtEventPlaces.Text = "1"
            Case 3
        End Select
    End Sub

#Region " Search box code "

    Private Sub mnuSearch_GotFocus(sender As Object, e As EventArgs) Handles mnuSearch.GotFocus
        lblSearch.Text = "Search " & sSearch
        lblSearch.Visible = True
        ' Change search box default text
        If Mid(mnuSearch.Text, 1, 6) = "Search" Then
            mnuSearch.Text = ""
        End If
        mnuSearch.ForeColor = Color.Black
    End Sub

    Private Sub mnuSearch_LostFocus(sender As Object, e As EventArgs) Handles mnuSearch.LostFocus
        If mnuSearch.Text = "" Then
            ' The colour turns grey before the placeholder is written, so the TextChanged handler
            ' sees grey and does not search for the placeholder text.
            mnuSearch.ForeColor = Color.Gray
            ' Change search box default text
            mnuSearch.Text = "Search " & sSearch
            lblSearch.Visible = False
        End If
    End Sub

    Private Sub mnuSearch_TextChanged(sender As Object, e As EventArgs) Handles mnuSearch.TextChanged
        Call common.pr_resize_search(mnuSearch, cmbRecent)
        ' Black text marks real input. The placeholder is always grey, so writing or clearing it
        ' never starts a search.
        If mnuSearch.ForeColor = Color.Black Then
            pr_display_msfg()
        End If
    End Sub

#End Region

#Region " Customer toolbar buttons and events "

    Private Sub mnuAdd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAdd.ItemClick
        ' Stops with no dialog when the user lacks customer edit rights.
        If Not common.fn_access_allowed(common.access_index.C_ACCESS_CUSTOMERS_EDIT, True) Then Exit Sub
        '
        If frmXCustomer.ShowDialog("Add") = DialogResult.OK Then
            '
            ' remember current configuration
            Dim lastTopIndex As Integer = Me.viewCustomers.TopRowIndex
            Dim lastRow As Integer = viewCustomers.FocusedRowHandle
            '
            Call pr_load_data()
            ' Tries to focus the customer whose key is in common.gParamKey after the reload. If
            ' that row is not found, the previous focus and scroll position come back instead.
            If Not common.fn_find_row(viewCustomers, "cust_no", common.gParamKey) Then
                Me.viewCustomers.FocusedRowHandle = lastRow
                viewCustomers.TopRowIndex = lastTopIndex
            End If

        End If
    End Sub

    Private Sub mnuModify_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuModify.ItemClick
        If viewCustomers.SelectedRowsCount = 0 Then Exit Sub
        If Not common.fn_access_allowed(common.access_index.C_ACCESS_CUSTOMERS_EDIT, True) Then Exit Sub
        '
        If frmXCustomer.ShowDialog("Modify", viewCustomers.GetFocusedRowCellDisplayText("cust_no")) = DialogResult.OK Then
            ' remember current configuration
            Dim lastTopIndex As Integer = Me.viewCustomers.TopRowIndex
            Dim lastRow As Integer = viewCustomers.FocusedRowHandle
            '
            Call pr_load_data()
            ' Restores focus by row position, not by customer number, so a reload that reorders
            ' rows can leave a different customer focused.
            Me.viewCustomers.FocusedRowHandle = lastRow
            viewCustomers.TopRowIndex = lastTopIndex
        End If
    End Sub

    Private Sub mnuRemove_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRemove.ItemClick
        If viewCustomers.SelectedRowsCount = 0 Then Exit Sub
        If Not common.fn_access_allowed(common.access_index.C_ACCESS_CUSTOMERS_DELETE, True) Then Exit Sub
        '
        If common.fn_delete("tblcustomer", "cust_no", viewCustomers.GetFocusedRowCellDisplayText("cust_no")) = DialogResult.OK Then
            ' remember current configuration
            Dim lastTopIndex As Integer = Me.viewCustomers.TopRowIndex
            Dim lastRow As Integer = viewCustomers.FocusedRowHandle
            '
            Call pr_load_data()
            ' After a delete, the same row position usually holds the next customer.
            Me.viewCustomers.FocusedRowHandle = lastRow
            viewCustomers.TopRowIndex = lastTopIndex
        End If
    End Sub

#End Region

#Region " Comboboxes and Check Boxes "

    Private Sub chkPickup_CheckedChanged(sender As Object, e As EventArgs) Handles chkPickup.CheckedChanged
        ' Unchecking disables the list and resets it to the blank "no zone" item.
        If Not chkPickup.Checked Then
            cmbPickup.Enabled = False
            cmbPickup.SelectedIndex = 0
        Else
            ' A count of 1 means only the blank item exists. Unchecking here runs this handler
            ' again, which takes the disabled branch.
            If cmbPickup.Properties.Items.Count = 1 Then
                MsgBox("There are no pickup/dropoff zones defined." & vbCrLf & vbCrLf & "Please define your zones and rates in System Setup first." & vbCrLf & "You can then edit your customer records to link to a zone.", MsgBoxStyle.Information)
                chkPickup.Checked = False
            Else
                cmbPickup.Enabled = True
                cmbPickup.SelectedIndex = 0
                '
                Dim i As Integer
                ' Starts at 1 to skip the blank item and preselects the zone in lPickupNo. If
                ' nothing matches, the list stays blank.
                For i = 1 To cmbPickup.Properties.Items.Count - 1
                    If lPickupNo = CInt(CType(cmbPickup.Properties.Items(i), common.comboPair).Value) Then
                        cmbPickup.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub chkDropoff_CheckedChanged(sender As Object, e As EventArgs) Handles chkDropoff.CheckedChanged
        If Not chkDropoff.Checked Then
            cmbDropoff.Enabled = False
            cmbDropoff.SelectedIndex = 0
        Else
            If cmbDropoff.Properties.Items.Count = 1 Then
                MsgBox("There are no pickup/dropoff zones defined." & vbCrLf & vbCrLf & "Please define your zones and rates in System Setup first." & vbCrLf & "You can then edit your customer records to link to a zone.", MsgBoxStyle.Information)
                chkDropoff.Checked = False
            Else
                cmbDropoff.Enabled = True
                cmbDropoff.SelectedIndex = 0
                '
                Dim i As Integer
                For i = 1 To cmbDropoff.Properties.Items.Count - 1
                    ' The dropoff list is also preselected from lPickupNo, so it starts on the
                    ' same zone as pickup.
                    If lPickupNo = CInt(CType(cmbDropoff.Properties.Items(i), common.comboPair).Value) Then
                        cmbDropoff.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

#End Region

End Class
End Namespace
