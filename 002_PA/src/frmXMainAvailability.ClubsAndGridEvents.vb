' Loads the availability tab page that is currently selected and handles the grid, date-picker and
' scheduler events around it. Every date picker, checkbox, combo and tab change reloads through
' pr_load_data, which dispatches on the selected tab's caption. For the Clubs tab, pr_load_clubs
' builds arOthers as one row per day for 51 days from dtpDateOthers, with an extra row for each
' extra club on a day, and then fills in booking counts from a second query. The draw and edit
' events format dates, occupancy bars and peak/low labels. The mouse-wheel handlers turn extra
' scrolling into date changes.
Imports System.Data.OleDb
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting

Namespace PA
Partial Public Class frmXMainAvailability
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Codes compared against the "peak" column when drawing the colPeakLow cells.
    ''' </summary>
    Const C_GRAPH_PEAK = "P"
    Const C_GRAPH_LOW = "L"

    ''' <summary>
    ''' Top row index of viewAvail seen at the previous wheel event; at does the same for
    ''' viewOthers.
    ''' </summary>
    Dim ar As Integer
    Dim at As Integer

    Private Sub pr_load_clubs()
        ' Moves the shared picture, date picker and sfOthers onto the selected page, which is the
        ' Clubs page when reached through pr_load_data.
        PictureEdit2.Parent = tabAvail.SelectedTabPage
        dtpDateOthers.Parent = tabAvail.SelectedTabPage
        sfOthers.Parent = tabAvail.SelectedTabPage

        ' Resets rows 0 to 50, one per day from the chosen date. arOthers must already hold at
        ' least 51 rows, which the trim at the end of this method keeps true for the next call.
        For f As Integer = 0 To 50
            arOthers(f).avail_date = DateAdd(DateInterval.Day, f, dtpDateOthers.EditValue)
            arOthers(f).name = ""
            arOthers(f).progress = 0
            arOthers(f).places = 0
            arOthers(f).taken = 0
            arOthers(f).free = 0
            arOthers(f).key = 0

        Next

        ' Every club is read once, whatever the date range, and placed on each day matching its
        ' club_day.
        Dim sSQL = "select club_no, club_name, club_time, club_places, club_day " &
                    "from tblclub "
        Dim objData As OleDbDataReader = fn_select(sSQL)
        Do While objData.Read
            For f = 0 To 50
                ' Club days are matched to rows by weekday, through the value fn_day returns for
                ' club_day.
                If CDate(arOthers(f).avail_date).DayOfWeek = fn_day(objData("club_day")) Then
                    If arOthers(f).name = "" Then
                    Else
                        ' A day already used by another club gets a new row with the same date
                        ' right after it, and f moves onto that row so the club is written there.
                        arOthers.Insert(f + 1, New AvailOthers(arOthers(f).avail_date))
                        f += 1
                    End If
                    arOthers(f).name = objData("club_name")
                    arOthers(f).key = objData("club_no")
                    arOthers(f).places = objData("club_places")
                    ' Together with the loop's own step this advances 7 rows, to the same weekday
                    ' next week. For example, starting on a Monday, a Wednesday club fills row 2,
                    ' then row 9, then row 16.
                    f += 6
                End If
            Next
        Loop
        objData.Close()

        ' The end date is 50 days on, so the inclusive range covers the same 51 days as the rows.
        Dim dtToDate As Date = DateAdd(DateInterval.Day, 50, dtpDateOthers.EditValue)

        ' The left outer join returns every club. Pets are counted per club and date only for
        ' bookings whose status is blank, V or O. A club with no such bookings in range comes back
        ' once, with a null cd_date.
        sSQL = "select cd_date, club_no, club_name, club_places, count(bi_pet_no) as taken " &
                    "from tblclub left outer join (select cd_date, bi_pet_no, bk_club_no from tblbooking, tblbookingitem, tblclubday " &
                        "where bk_no=bi_bk_no and cd_bk_no=bk_no " &
                        "and bk_status in ('','V','O') " &
                        "and cd_date between  " & fn_SQLdate(dtpDateOthers.EditValue) & "  and  " & fn_SQLdate(dtToDate) & " ) x " &
                    "on tblclub.club_no = x.bk_club_no " &
                    "group by cd_date, club_no, club_name, club_places"
        objData = fn_select(sSQL)
        Do While objData.Read
            For f As Integer = 0 To 50
                ' A row with a null cd_date has no bookings to place, so the scan stops at once
                ' and the row leaves the club's defaults at zero.
                If IsDBNull(objData("cd_date")) Then
                    Exit For
                End If
                ' A row must match both the date and the club number. Only the first match is
                ' updated.
                If arOthers(f).avail_date = objData("cd_date") And arOthers(f).key = objData("club_no") Then
                    arOthers(f).taken = objData("taken")
                    arOthers(f).free = arOthers(f).places - objData("taken")
                    Dim iPlaces As Integer = arOthers(f).places
                    ' Zero places would divide by zero, so progress stays 0 for those rows.
                    ' Example: 12 places with 9 taken gives 3 free and a progress of 75.
                    If iPlaces <> 0 Then
                        arOthers(f).progress = (objData("taken") * 100) / iPlaces
                    End If
                    Exit For

                End If
            Next
        Loop
        objData.Close()

        ' Inserted rows can push the list past 51. Trailing rows are dropped, so dates pushed
        ' beyond the window are not shown.
        Do While arOthers.Count > 50 + 1
            arOthers.RemoveAt(arOthers.Count - 1)
        Loop
        ' Clearing the data source first makes the grid rebind to the same list object and show
        ' its new contents.
        gcOthers.DataSource = Nothing
        gcOthers.DataSource = arOthers

        ' Colours come from local settings, with the named defaults when none are set.
        viewOthers.Columns("progress").AppearanceCell.BackColor = fn_get_local_colour("colBgFree", Color.Chartreuse)
        viewOthers.OptionsView.ShowHorizontalLines = IIf(gPrefs(338) = "Y", DevExpress.Utils.DefaultBoolean.True, DevExpress.Utils.DefaultBoolean.False)
        editOthers.StartColor = fn_get_local_colour("colBgOccStart", Color.Salmon)
        editOthers.EndColor = fn_get_local_colour("colBgOccEnd", Color.Red)

    End Sub

    Private Sub pr_load_data()

        ' Nothing loads until the form is flagged loaded or while the tab control is hidden.
        If bLoaded = False Then
            Exit Sub
        End If

        If tabAvail.Visible = False Then
            Exit Sub
        End If

        gScreenSection = tabAvail.SelectedTabPage.Text

        ' Dispatch is on the page caption text, so a page whose caption matches no case loads
        ' nothing.
        Select Case tabAvail.SelectedTabPage.Text
            Case "Boarding" : pr_load_boarding()
            Case "Grooming" : pr_load_grooming()
            Case "Hydrotherapy" : pr_load_hydrotherapy()
            Case "Walking" : pr_load_walking()
            Case "Training" : pr_load_training()
            Case "Events" : pr_load_events()
            Case "Clubs" : pr_load_clubs()
            Case "Day Camp" : pr_load_day_camp()
        End Select
    End Sub


    '---  "Clubs" grid day events
    Private Sub viewOthers_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewOthers.CustomDrawCell
        ' A day with several clubs shows its date only on its first row. Later rows with the same
        ' date are drawn blank.
        If e.Column.FieldName = "avail_date" Then
            If e.RowHandle > 0 Then
                If viewOthers.GetRowCellValue(e.RowHandle - 1, "avail_date") = e.CellValue Then
                    e.DisplayText = ""
                End If
            End If
        End If
    End Sub

    Private Sub viewOthers_CustomRowCellEdit(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles viewOthers.CustomRowCellEdit
        ' The row's places value decides which progress-bar editor the row uses.
        Dim iHours As Integer = viewOthers.GetRowCellValue(e.RowHandle, "places")
        Dim ritem As DevExpress.XtraEditors.Repository.RepositoryItem
        Dim rProgError As RepositoryItemProgressBar = Nothing
        If e.Column.FieldName = "progress" Then
            ' Rows with zero places take the first progress-bar item. Other rows reuse an item
            ' whose Maximum equals their places, so each distinct capacity gets one item.
            For Each ritem In gcOthers.RepositoryItems
                If ritem.EditorTypeName = "ProgressBarControl" Then
                    If iHours = 0 Then
                        e.RepositoryItem = ritem
                        Exit Sub
                    Else
                        rProgError = ritem
                        If rProgError.Maximum = iHours Then
                            e.RepositoryItem = ritem
                            Exit Sub
                        End If
                    End If
                End If
            Next
            ' If no item matches, the last progress bar seen is cloned with the row's places as
            ' Maximum and added, so later rows with that capacity reuse it. With no progress-bar
            ' items at all, the editor is left unchanged.
            If rProgError IsNot Nothing Then
                rProgError = rProgError.Clone
                rProgError.Maximum = iHours
                gcOthers.RepositoryItems.Add(rProgError)
                e.RepositoryItem = rProgError
            End If
        End If
    End Sub

    Private Sub cmbFor_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbFor.SelectedIndexChanged
        pr_load_data()
        ' The choice is saved under this form's name.
        pr_ini_write(Me.Name, "cmbFor", cmbFor.SelectedItem)
    End Sub

    Private Sub tabAvail_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabAvail.SelectedPageChanged
        pr_load_data()
    End Sub

    Private Sub boardNav_EditDateModified(sender As Object, e As System.EventArgs)
        ' The picker is set to the earlier end of the navigator selection, whichever way it was
        ' dragged.
        If boardNav.SelectionStart < boardNav.SelectionEnd Then
            dtpDate.DateTime = boardNav.SelectionStart
        Else
            dtpDate.DateTime = boardNav.SelectionEnd
        End If
    End Sub

    Private Sub dtpDate_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpDate.EditValueChanged

        Dim dtPickFrom As Date = boardNav.SelectionStart
        Dim dtPickTo As Date = boardNav.SelectionEnd
        Dim dtPickedDate As Date = dtpDate.DateTime

        ' The selection may run in either direction. Only a date outside it moves the navigator,
        ' so a date picked from within the selection does not reset the selection.
        If dtPickedDate >= dtPickFrom And dtPickedDate <= dtPickTo Then
            'do nothing
        ElseIf dtPickedDate >= dtPickTo And dtPickedDate <= dtPickFrom Then
            'do nothing
        Else
            boardNav.DateTime = dtpDate.DateTime
        End If
        pr_load_data()
    End Sub

    Private Sub dtpDate_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dtpDate.KeyUp

    End Sub


    Private Sub dtpDateOthers_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpDateOthers.EditValueChanged
        pr_load_data()
    End Sub

    Private Sub dtpDateOthers_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dtpDateOthers.KeyUp
    End Sub
    Private Sub chkGraph_CheckStateChanged(sender As Object, e As System.EventArgs) Handles chkGraph.CheckedChanged
        pr_load_data()
    End Sub
    Private Sub chkPets_CheckStateChanged(sender As Object, e As System.EventArgs) Handles chkPets.CheckedChanged

        pr_load_data()
    End Sub
    Private Sub viewAvail_and_Others_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewAvail.CustomDrawCell, viewOthers.CustomDrawCell
        ' colDate belongs to viewAvail and colDateOthers to viewOthers. Day-first formats align
        ' left and month-first formats align right.
        If e.Column.Name = "colDate" Or e.Column.Name = "colDateOthers" Then
            Select Case gAvailDateFormat
                Case "MonthDay1"
                    e.Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                    e.DisplayText = String.Format("{0:dd MMM}", e.CellValue)
                Case "MonthDay2"
                    e.Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                    ' This format names the month only on the 1st. For example, 1 Mar shows "01
                    ' Mar" and 2 Mar shows "02".
                    If DatePart(DateInterval.Day, e.CellValue) = 1 Then
                        e.DisplayText = String.Format("{0:dd MMM}", e.CellValue)
                    Else
                        e.DisplayText = String.Format("{0:dd}", e.CellValue)
                    End If
                Case "MonthDay3"
                    e.Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    e.DisplayText = String.Format("{0:MMM dd}", e.CellValue)
                Case "MonthDay4"
                    e.Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    If DatePart(DateInterval.Day, e.CellValue) = 1 Then
                        e.DisplayText = String.Format("{0:MMM dd}", e.CellValue)
                    Else
                        e.DisplayText = String.Format("{0:dd}", e.CellValue)
                    End If
                Case Else
                    e.Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            End Select
            ' A repeated club date stays blank whichever CustomDrawCell handler runs last.
            If e.Column.Name = "colDateOthers" AndAlso e.RowHandle > 0 Then
                If viewOthers.GetRowCellValue(e.RowHandle - 1, "avail_date") = e.CellValue Then
                    e.DisplayText = ""
                End If
            End If
        ElseIf e.Column.FieldName = "unalloc_pets" AndAlso e.CellValue <> 0 Then
            ' Rows with unallocated pets get the occupied-colour gradient.
            e.Appearance.BackColor = fn_get_local_colour("colBgOccStart", Color.Salmon)
            e.Appearance.BackColor2 = fn_get_local_colour("colBgOccEnd", Color.Red)
        ElseIf e.Column.Name = "colPeakLow" Then
            Dim sPeak As String = viewAvail.GetRowCellValue(e.RowHandle, "peak")
            ' A code that is neither peak nor low keeps its default text.
            If sPeak = C_GRAPH_PEAK Then
                e.DisplayText = gRate1
            End If
            If sPeak = C_GRAPH_LOW Then
                e.DisplayText = gRate2
            End If
        End If
    End Sub
    Private Sub viewAvail_CustomDrawFooterCell(sender As Object, e As DevExpress.XtraGrid.Views.Grid.FooterCellCustomDrawEventArgs) Handles viewAvail.CustomDrawFooterCell
        ' Footer cells copy the column's cell appearance, so totals share its alignment and
        ' colours.
        e.Appearance.Assign(e.Column.AppearanceCell)
    End Sub
    Private Sub viewAvail_CustomRowCellEdit(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles viewAvail.CustomRowCellEdit
        If e.Column.FieldName = "progress" Then
            Dim sHoliday As String = viewAvail.GetRowCellValue(e.RowHandle, "holiday")
            If sHoliday = "C" Or sHoliday = "H" Or sHoliday = "E" Then
                ' Each row gets its own clone of editAllocs, so changing the colours for holiday
                ' codes C, H and E leaves the shared editor and other rows untouched.
                e.RepositoryItem = editAllocs.Clone
                CType(e.RepositoryItem, RepositoryItemProgressBar).StartColor = colBgHCEOccStart
                CType(e.RepositoryItem, RepositoryItemProgressBar).EndColor = colBgHCEOccEnd
            Else
                e.RepositoryItem = editAllocs.Clone
            End If
        End If
    End Sub
    Private Sub viewAvail_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles viewAvail.RowCellStyle
        If e.Column.FieldName = "progress" Then
            Dim sHoliday As String = viewAvail.GetRowCellValue(e.RowHandle, "holiday")
            If sHoliday = "C" Or sHoliday = "H" Or sHoliday = "E" Then
                ' Holiday rows also get their own free-space background behind the bar.
                e.Appearance.BackColor = colBgHCEFree
            End If
        End If

    End Sub

    Private Sub viewAvail_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles viewAvail.MouseWheel
        ' One wheel notch is 120, and scrolling down gives a positive count. For example, a Delta
        ' of -240 gives 2 days forward.
        Dim iCount As Integer = CInt(-e.Delta / 120)
        ' If the top row has not moved since the last wheel event, the wheel changes the date
        ' instead.
        If viewAvail.TopRowIndex = ar Then
            If ar = 0 Then
                dtpDate.EditValue = DateAdd(DateInterval.Day, iCount, dtpDate.EditValue)
            Else
                dtpDate.EditValue = DateAdd(DateInterval.Day, iCount, dtpDate.EditValue)
                ' Pins the grid back to the remembered top row after the date change reloads it.
                viewAvail.TopRowIndex = ar
            End If
        End If
        ar = viewAvail.TopRowIndex
    End Sub
    Private Sub viewOthers_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles viewOthers.MouseWheel
        Dim iCount As Integer = CInt(-e.Delta / 120)
        ' Works the same way as the viewAvail wheel handler, but for the club grid and its own
        ' date picker.
        If viewOthers.TopRowIndex = at Then
            If at = 0 Then
                dtpDateOthers.EditValue = DateAdd(DateInterval.Day, iCount, dtpDateOthers.EditValue)
            Else
                dtpDateOthers.EditValue = DateAdd(DateInterval.Day, iCount, dtpDateOthers.EditValue)
                viewOthers.TopRowIndex = at
            End If
        End If
        at = viewOthers.TopRowIndex
    End Sub

    Sub pr_set_tab_page(ByVal sPage As String)
        For f As Integer = 0 To tabAvail.TabPages.Count - 1
            If tabAvail.TabPages(f).Text = sPage Then
                ' Selecting a different index raises SelectedPageChanged, whose handler reloads.
                ' For the page already selected, the loader is called directly.
                If tabAvail.SelectedTabPageIndex = f Then
                    pr_load_data()
                Else
                    tabAvail.SelectedTabPageIndex = f
                End If
                Exit For
            End If
        Next
    End Sub

    Private Sub SchedulerControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles SchedulerControl1.DoubleClick

    End Sub

    Private Sub SchedulerStorage1_AppointmentChanging(sender As System.Object, e As DevExpress.XtraScheduler.PersistentObjectCancelEventArgs) Handles SchedulerStorage1.AppointmentChanging
        ' Changes are cancelled for users without booking-edit access.
        If fn_access_allowed(access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then
            e.Cancel = True
            Exit Sub
        End If
        Dim apt As DevExpress.XtraScheduler.Appointment = e.Object

        ' The appointment carries its booking, pet and diary numbers as custom fields.
        Dim iBookingNo As Integer = apt.GetValue(SchedulerStorage1, "bk_no")
        Dim iPetNo As Integer = apt.GetValue(SchedulerStorage1, "pet_no")
        Dim iDiaryNo As Integer = apt.GetValue(SchedulerStorage1, "d_no")

        ' Looks for other diary entries of the same booking and pet on the appointment's start
        ' date, excluding this entry. The reader is closed whether or not a row is found.
        Dim tblData As OleDbDataReader = fn_select("select d_date, d_start_time, d_end_time, d_bk_no, d_pet_no from tbldiary " &
                                                   "where d_bk_no=" & iBookingNo & " " &
                                                   "and d_pet_no=" & iPetNo & " " &
                                                   "and d_date=" & fn_SQLdate(apt.Start) & " " &
                                                   "and d_no <> " & iDiaryNo)
        If tblData.Read Then
            tblData.Close()
        Else
            tblData.Close()

        End If

    End Sub
End Class
End Namespace
