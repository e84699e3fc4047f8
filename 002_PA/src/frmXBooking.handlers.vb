Namespace PA
Partial Public Class frmXBooking
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Wizard buttons "

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        ' The first page has nothing to go back to, so Back leaves the wizard as Cancel does.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        ' The dialog stays open when a check fails, so the details can be corrected.
        If fn_remember() Then Me.DialogResult = DialogResult.Yes
    End Sub

    ''' <summary>
    ''' Copies the customer, the booking type, the dates and times, the transport and the course,
    ''' club or event of this page into gBk. Returns False, after a message, when the page is not
    ''' complete.
    ''' </summary>
    Private Function fn_remember() As Boolean
        Dim rdr As OleDb.OleDbDataReader
        Dim iCustNo As Integer
        Dim i As Integer
        Dim iCount As Integer

        If viewCustomers.FocusedRowHandle < 0 Or viewCustomers.RowCount = 0 Then
            MsgBox("Please select a customer.", MsgBoxStyle.Information)
            Return False
        End If
        iCustNo = viewCustomers.GetFocusedRowCellValue("cust_no")

        Select Case tab.SelectedTabPageIndex
            Case 0
                common.gBk.sBookingType = "Boarding"
            Case 1
                common.gBk.sBookingType = "Grooming"
            Case 2
                common.gBk.sBookingType = "Hydrotherapy"
            Case 3
                common.gBk.sBookingType = "Day Camp"
            Case 4
                common.gBk.sBookingType = "Training"
            Case 5
                common.gBk.sBookingType = "Clubs"
            Case 6
                common.gBk.sBookingType = "Events"
            Case 7
                common.gBk.sBookingType = "Walking"
        End Select

        If dtpLeaving.DateTime.Date < dtpArriving.DateTime.Date Then
            MsgBox("The leaving date is before the arriving date." & vbCrLf & "Please correct the dates.", MsgBoxStyle.Information)
            dtpLeaving.Focus()
            Return False
        End If
        If dtpLeaving.DateTime.Date = dtpArriving.DateTime.Date And common.fn_timeD(dteLeaving.Time) < common.fn_timeD(dteArriving.Time) Then
            MsgBox("The leaving time is before the arriving time." & vbCrLf & "Please correct the times.", MsgBoxStyle.Information)
            dteLeaving.Focus()
            Return False
        End If

        common.gBk.dStartDate = dtpArriving.DateTime.Date
        common.gBk.dEndDate = dtpLeaving.DateTime.Date
        common.gBk.dStartTime = dteArriving.Time
        common.gBk.dEndTime = dteLeaving.Time

        Select Case common.gBk.sBookingType
            Case "Training"
                If cmbCourse.SelectedIndex < 0 Or cmbDates.SelectedIndex < 0 Then
                    MsgBox("Please select a course and its start date.", MsgBoxStyle.Information)
                    Return False
                End If
                common.gBk.iTrainingNo = CType(cmbCourse.SelectedItem, common.comboPair).Value
                common.gBk.iTrainItemNo = CType(cmbDates.SelectedItem, common.comboPair).Value
                rdr = common.fn_select_param("select ti_startdate from tbltrainitem where ti_no=?", common.gBk.iTrainItemNo)
                If rdr.Read Then
                    common.gBk.dStartDate = rdr("ti_startdate")
                    common.gBk.dEndDate = rdr("ti_startdate")
                End If
                rdr.Close()
                rdr = common.fn_select_param("select td_date from tbltrainday where td_ti_no=? order by td_date", common.gBk.iTrainItemNo)
                Do While rdr.Read
                    If Not IsDBNull(rdr("td_date")) Then
                        If rdr("td_date") < common.gBk.dStartDate Then common.gBk.dStartDate = rdr("td_date")
                        If rdr("td_date") > common.gBk.dEndDate Then common.gBk.dEndDate = rdr("td_date")
                    End If
                Loop
                rdr.Close()

            Case "Clubs"
                If cmbClubs.SelectedIndex < 0 Then
                    MsgBox("Please select a club.", MsgBoxStyle.Information)
                    Return False
                End If
                iCount = 0
                For i = 0 To lstClub.ItemCount - 1
                    If lstClub.GetItemChecked(i) Then iCount += 1
                Next
                If iCount = 0 Then
                    MsgBox("Please tick the club days to book.", MsgBoxStyle.Information)
                    Return False
                End If
                common.gBk.iClubNo = CType(cmbClubs.SelectedItem, sClub).club_no
                common.gBk.sClubName = CType(cmbClubs.SelectedItem, sClub).club_name
                ' One slot more than the days, as pr_get_booking sizes it.
                common.gBk.iClubCount = iCount
                ReDim common.gBk.aClubs(iCount)
                iCount = 0
                For i = 0 To lstClub.ItemCount - 1
                    If lstClub.GetItemChecked(i) Then
                        common.gBk.aClubs(iCount).dDate = lstClub.GetItemValue(i)
                        iCount += 1
                    End If
                Next
                common.gBk.dStartDate = common.gBk.aClubs(0).dDate
                common.gBk.dEndDate = common.gBk.aClubs(iCount - 1).dDate

            Case "Events"
                If cmbEvents.SelectedIndex < 0 Then
                    MsgBox("Please select an event.", MsgBoxStyle.Information)
                    Return False
                End If
                If Val(txtEventPlaces.Text) < 1 Then
                    MsgBox("Please enter the number of places.", MsgBoxStyle.Information)
                    txtEventPlaces.Focus()
                    Return False
                End If
                ' A modified booking already holds its own places within the taken count.
                If Val(txtEventPlaces.Text) - IIf(pAction = "Modify", common.gBk.iEventPlaces, 0) > CType(cmbEvents.SelectedItem, sEvent).ev_avail Then
                    MsgBox("There are not enough places available for this event.", MsgBoxStyle.Information)
                    txtEventPlaces.Focus()
                    Return False
                End If
                common.gBk.iEventNo = CType(cmbEvents.SelectedItem, sEvent).ev_no
                common.gBk.iEventPlaces = Val(txtEventPlaces.Text)
                rdr = common.fn_select_param("select ev_name, ev_date, ev_rate, ev_vat_percentage, " & common.fn_isnull("loc_name", "''") & " as loc_name from tblevent left outer join tbllocation on ev_loc_no=loc_no where ev_no=?", common.gBk.iEventNo)
                If rdr.Read Then
                    common.gBk.sEventName = rdr("ev_name")
                    common.gBk.sEventLocation = rdr("loc_name")
                    common.gBk.dEventRate = rdr("ev_rate")
                    common.gBk.dEventVatPercentage = IIf(IsDBNull(rdr("ev_vat_percentage")), 0, rdr("ev_vat_percentage"))
                    common.gBk.dStartDate = rdr("ev_date")
                    common.gBk.dEndDate = rdr("ev_date")
                End If
                rdr.Close()
        End Select

        common.gBk.sDay = IIf(common.gBk.sBookingType = "Boarding" And rfDayAndNight.EditValue = "Day", "Y", "")
        common.gBk.idays = DateDiff(DateInterval.Day, common.gBk.dStartDate, common.gBk.dEndDate) + 1

        common.gBk.iPickupNo = 0
        common.gBk.iDropOffNo = 0
        If chkPickup.Checked And cmbPickup.SelectedIndex > 0 Then common.gBk.iPickupNo = CType(cmbPickup.SelectedItem, common.comboPair).Value
        If chkDropoff.Checked And cmbDropoff.SelectedIndex > 0 Then common.gBk.iDropOffNo = CType(cmbDropoff.SelectedItem, common.comboPair).Value

        ' A different customer starts with an empty pet list.
        If common.gBk.iCustNo <> iCustNo Then ReDim common.gBk.aPets(0)
        common.gBk.iCustNo = iCustNo
        rdr = common.fn_select_param("select cust_title, cust_surname, cust_addr2, cust_discount from tblcustomer where cust_no=?", iCustNo)
        If rdr.Read Then
            common.gBk.sCustTitle = rdr("cust_title")
            common.gBk.sCustSurname = rdr("cust_surname")
            common.gBk.sCustAddr2 = rdr("cust_addr2")
            common.gBk.dCustDiscount = IIf(IsDBNull(rdr("cust_discount")), 0, rdr("cust_discount"))
        End If
        rdr.Close()

        common.pr_set_last_customer(iCustNo)

        Return True
    End Function

#End Region

#Region " Customer grid "

    Private Sub pr_warning()
        sWarning = viewCustomers.GetFocusedRowCellValue("cust_warning")
        If sWarning = "" Then
            lblWarning.Text = ""
        Else
            lblWarning.Text = "Warning: " & Replace(sWarning, vbCrLf, " ")
        End If
        ' The customer's zone is the one the pickup and drop-off boxes offer first.
        If viewCustomers.FocusedRowHandle >= 0 Then lPickupNo = viewCustomers.GetFocusedRowCellValue("cust_pickup_no")
    End Sub

    Private Sub viewCustomers_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles viewCustomers.FocusedRowChanged
        Call pr_warning()
    End Sub

    Private Sub viewCustomers_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles viewCustomers.RowCellClick
        Call pr_warning()
    End Sub

    Private Sub viewCustomers_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewCustomers.RowClick
        ' A double-click takes the customer and moves on, as Next does.
        If CType(e, System.Windows.Forms.MouseEventArgs).Clicks = 2 Then
            Call btnNext_Click(sender, Nothing)
        End If
    End Sub

    Private Sub gcCustomers_MouseDown(sender As Object, e As MouseEventArgs) Handles gcCustomers.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            DoShowMenu(viewCustomers.CalcHitInfo(New Point(e.X, e.Y)), viewCustomers, BarManager1, "barMenu")
        End If
    End Sub

    Private Sub lblWarning_DoubleClick(sender As Object, e As EventArgs) Handles lblWarning.DoubleClick
        If sWarning <> "" Then MsgBox("Warning: " & sWarning, vbInformation)
    End Sub

    Private Sub cmbRecent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRecent.SelectedIndexChanged
        ' Index 0 is the "Recent ..." caption.
        If cmbRecent.SelectedIndex <= 0 Then Exit Sub
        If Not common.fn_find_row(viewCustomers, "cust_no", CType(cmbRecent.SelectedItem, common.comboPair).Value) Then
            MsgBox("The customer is not in the list; please clear the search.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub cmbSearch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSearch.SelectedIndexChanged
        If cmbSearch.SelectedIndex < 0 Then Exit Sub
        sSearch = cmbSearch.SelectedItem
        sFieldName = arFields.Item(cmbSearch.SelectedIndex)
        Call pr_load_data() 'loads combo-box AND re-loads grid
        mnuSearch.Focus()
        If sSearch = "All" Then
            btnSearchOptions.Enabled = False
        Else
            btnSearchOptions.Enabled = True
        End If
    End Sub

    Private Sub btnSearchOptions_Click(sender As Object, e As EventArgs) Handles btnSearchOptions.Click
        If btnSearchOptions.Text = "Search contains" Then
            btnSearchOptions.Text = "Search starts"
        Else
            btnSearchOptions.Text = "Search contains"
        End If
        pr_display_msfg()
    End Sub

#End Region

#Region " Dates and times "

    Private Sub dtpArriving_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpArriving.KeyDown
        If dtpArriving.SelectionLength = dtpArriving.Text.Length Then
            dtpArriving.SelectionLength = 0
        End If
    End Sub

    Private Sub dtpLeaving_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpLeaving.KeyDown
        If dtpLeaving.SelectionLength = dtpLeaving.Text.Length Then
            dtpLeaving.SelectionLength = 0
        End If
    End Sub

    Private Sub dtpArriving_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles dtpArriving.Validating
        ' Moving the arriving date past the leaving date takes the leaving date with it.
        If dtpArriving.DateTime > dtpLeaving.DateTime Then
            dtpLeaving.DateTime = dtpArriving.DateTime
        End If
        iDays = DateDiff(DateInterval.Day, dtpArriving.DateTime, dtpLeaving.DateTime) + 1
    End Sub

    Private Sub dtpLeaving_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles dtpLeaving.Validating
        If dtpArriving.DateTime > dtpLeaving.DateTime Then
            dtpArriving.DateTime = dtpLeaving.DateTime
        End If
        iDays = DateDiff(DateInterval.Day, dtpArriving.DateTime, dtpLeaving.DateTime) + 1
    End Sub

    Private Sub dteArriving_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles dteArriving.Validating
        ' On a same-day stay the leaving time follows an arriving time set after it.
        If dtpArriving.DateTime.Date = dtpLeaving.DateTime.Date And common.fn_timeD(dteArriving.Time) > common.fn_timeD(dteLeaving.Time) Then
            dteLeaving.Time = dteArriving.Time
        End If
    End Sub

    Private Sub dteLeaving_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles dteLeaving.Validating
        If dtpArriving.DateTime.Date = dtpLeaving.DateTime.Date And common.fn_timeD(dteArriving.Time) > common.fn_timeD(dteLeaving.Time) Then
            dteArriving.Time = dteLeaving.Time
        End If
    End Sub

    Private Sub btnStartSlot_Click(sender As Object, e As EventArgs) Handles btnStartSlot.Click
        If frmXSlot.ShowDialog(common.gBk.iBkNo, dtpArriving.DateTime.Date, dteArriving.Time) = DialogResult.OK Then
            dteArriving.Time = common.gSlot
        End If
        TopMost = True
        TopMost = False
    End Sub

    Private Sub btnEndSlot_Click(sender As Object, e As EventArgs) Handles btnEndSlot.Click
        If frmXSlot.ShowDialog(common.gBk.iBkNo, dtpLeaving.DateTime.Date, dteLeaving.Time) = DialogResult.OK Then
            dteLeaving.Time = common.gSlot
        End If
        TopMost = True
        TopMost = False
    End Sub

#End Region

#Region " Training, clubs and events "

    Private Sub cmbCourse_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCourse.SelectedIndexChanged
        Dim rdr As OleDb.OleDbDataReader

        cmbDates.Properties.Items.Clear()
        cmbDates.Text = ""
        If cmbCourse.SelectedIndex < 0 Then Exit Sub
        ' Courses from today on, and the one already booked.
        rdr = common.fn_select_param("select ti_no, ti_startdate, ti_places - ti_taken as ti_avail from tbltrainitem where ti_tr_no=? and (ti_startdate>=? or ti_no=?) order by ti_startdate", CType(cmbCourse.SelectedItem, common.comboPair).Value, Today, common.gBk.iTrainItemNo)
        Do While rdr.Read
            cmbDates.Properties.Items.Add(New common.comboPair(rdr("ti_no"), String.Format("{0:d}", rdr("ti_startdate")) & "  (" & rdr("ti_avail") & " available)"))
        Loop
        rdr.Close()
        If cmbDates.Properties.Items.Count > 0 Then cmbDates.SelectedIndex = 0
    End Sub

    Private Sub cmbClubs_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbClubs.SelectedIndexChanged
        Dim dDate As Date
        Dim sDay As String

        lstClub.Items.Clear()
        If cmbClubs.SelectedIndex < 0 Then Exit Sub
        sDay = CType(cmbClubs.SelectedItem, sClub).club_day
        ' The club's weekday over the next half year, from the booked start when modifying.
        dDate = Today
        If common.gBk.iBkNo >= 0 And common.gBk.dStartDate <> #1/1/1970# And common.gBk.dStartDate < dDate Then dDate = common.gBk.dStartDate
        For i As Integer = 0 To 182
            If Mid(dDate.AddDays(i).DayOfWeek.ToString, 1, 3) = sDay Then
                lstClub.Items.Add(New DevExpress.XtraEditors.Controls.CheckedListBoxItem(dDate.AddDays(i), String.Format("{0:D}", dDate.AddDays(i))))
            End If
        Next
    End Sub

    Private Sub cmbEvents_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbEvents.SelectedIndexChanged
        If cmbEvents.SelectedIndex < 0 Then
            txtEventDate.Text = ""
            txtEventAvailable.Text = ""
            Exit Sub
        End If
        txtEventDate.Text = String.Format("{0:d}", CType(cmbEvents.SelectedItem, sEvent).ev_date)
        txtEventAvailable.Text = CType(cmbEvents.SelectedItem, sEvent).ev_avail
        Call txtEventPlaces_TextChanged(sender, e)
    End Sub

    Private Sub txtEventPlaces_TextChanged(sender As Object, e As EventArgs) Handles txtEventPlaces.TextChanged
        ' Places beyond those available show in red.
        If cmbEvents.SelectedIndex >= 0 AndAlso Val(txtEventPlaces.Text) - IIf(pAction = "Modify", common.gBk.iEventPlaces, 0) > CType(cmbEvents.SelectedItem, sEvent).ev_avail Then
            txtEventPlaces.ForeColor = Color.Red
        Else
            txtEventPlaces.ForeColor = Color.Black
        End If
    End Sub

#End Region

End Class
End Namespace
