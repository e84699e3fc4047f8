' Lets the user assign services, units, pickup and dropoff choices to each day of a booking, pet
' by pet, through the day grid viewService, and keeps the results in gBk. The grid shows one pet
' at a time: pr_reload copies the selected pet's stored day entries into the grid, clicks and menu
' items change grid cells, and pr_store copies the grid back into that pet's aServices array. When
' chkAllPets is checked, the handlers select each pet in lstPet in turn, apply the same change and
' store that pet. Pickup and dropoff are shown in the grid as description text but stored as
' numbers, converted by the two repository lookup functions. Notes are held per pet and service
' code in memory, and the service display order can be saved to tblservice.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Namespace PA
Partial Public Class frmXService
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows the note for the selected service, then marks each grid row by whether the selected
    ''' service already appears in that row's services string.
    ''' </summary>
    Private Sub pr_reset()

        ' reset values when moving to a new pet

        Dim i, iPos As Integer
        Dim s As String

        ' With no pet selected SelectedIndex is -1, which would index aPets out of range, so the
        ' note lookup is skipped.
        If lstPet.SelectedIndex >= 0 Then
            ' display note (if one exists)
            For i = 0 To UBound(gBk.aPets(lstPet.SelectedIndex).aNotes)
                ' The first note with a matching code wins; if none matches, txxtNotes keeps
                ' whatever text it already had.
                If gBk.aPets(lstPet.SelectedIndex).aNotes(i).sSrvCode = lstService.SelectedItem Then
                    txxtNotes.Text = gBk.aPets(lstPet.SelectedIndex).aNotes(i).sNotes
                    Exit For
                End If
            Next i
        End If

        ' set up new service values
        For i = 0 To viewService.RowCount - 1
            s = viewService.GetRowCellValue(i, "services")

            ' see if selected service has already been selected for this day
            iPos = fn_InStrService(1, s, lstService.SelectedItem)
            ' A result of 0 means the service code is not in the row's string; any other value is
            ' a position, which fn_service_units uses to read that service's units.
            If iPos = 0 Then
                ' not previously selected, so reset
                viewService.SetRowCellValue(i, "srv_code", "")
                viewService.SetRowCellValue(i, "units", "0")
            Else
                ' this service already exists, so show it's units
                viewService.SetRowCellValue(i, "srv_code", lstService.SelectedItem)
                viewService.SetRowCellValue(i, "units", CStr(fn_service_units(iPos, s)))
            End If

        Next i


    End Sub

    ''' <summary>
    ''' Rebuilds the given pet's aServices as a new array in avarDates order, taking each day's
    ''' services, pickup and dropoff from the grid row with the same date.
    ''' </summary>
    Private Sub pr_store(iPetIndex As Integer)

        ' store details on services selected

        Dim i, j As Integer
        Dim n As tService()
        Dim dDateStart As DateTime
        Dim s As String

        ReDim n(UBound(avarDates))

        For i = 0 To UBound(avarDates) - 1

            n(i).dDate = avarDates(i)
            n(i).sPeak = avarPeak(i)
            n(i).sSrvCodes = ""
            ' -1 is the unknown value used by both repository lookups, so a day with no grid row
            ' reloads with empty pickup and dropoff cells.
            n(i).iPickupNo = -1
            n(i).iDropoffNo = -1

            ' find this date in grid
            For j = 0 To viewService.RowCount - 1
                s = viewService.GetRowCellValue(j, "srv_date")
                dDateStart = CDate(s)
                ' Stops at the first row dated later than the target, which relies on grid rows
                ' being in ascending date order; for example, with rows 1, 2 and 3 and target 2,
                ' row 1 is passed over and row 2 matches.
                If dDateStart > avarDates(i) Then
                    Exit For
                ElseIf dDateStart = avarDates(i) Then
                    ' found this date in grid
                    n(i).sSrvCodes = viewService.GetRowCellValue(j, "services")
                    ' The grid holds the description text, so it is turned back into the numeric
                    ' value; an empty cell gives -1.
                    n(i).iPickupNo = fn_get_repository_value(pickup, viewService.GetRowCellValue(j, "pickup"))
                    n(i).iDropoffNo = fn_get_repository_value(dropoff, viewService.GetRowCellValue(j, "dropoff"))
                    Exit For
                End If
            Next j

        Next i

        ' The whole array is replaced, so earlier entries for this pet are dropped rather than
        ' merged.
        gBk.aPets(iPetIndex).aServices = n

    End Sub

    ''' <summary>
    ''' Searches the items one by one, so if two items share a description the earlier one's value
    ''' is returned; each item must be a comboPair or the cast fails.
    ''' </summary>
    Private Function fn_get_repository_value(ByVal r As RepositoryItemComboBox, ByVal s As String) As Integer

        ' find description in repository and return associated value
        ' return -1 (unknown) if not found

        If s = "" Then Return -1
        For i As Integer = 0 To r.Items.Count - 1
            If CType(r.Items(i), comboPair).Description = s Then
                Return CType(r.Items(i), comboPair).Value
            End If
        Next
        Return -1

    End Function

    ''' <summary>
    ''' The reverse of fn_get_repository_value; -1 returns "" at once, so a stored unknown shows as
    ''' an empty grid cell.
    ''' </summary>
    Private Function fn_get_repository_description(ByVal r As RepositoryItemComboBox, ByVal val As Integer) As String

        ' find value in repository and return associated description
        ' return "" (unknown) if not found

        If val = -1 Then Return ""
        For i As Integer = 0 To r.Items.Count - 1
            If CType(r.Items(i), comboPair).Value = val Then
                Return CType(r.Items(i), comboPair).Description
            End If
        Next
        Return ""

    End Function

    ''' <summary>
    ''' Fills the grid from the selected pet's stored aServices, then loads that pet's pickup and
    ''' dropoff notes into the menu editors.
    ''' </summary>
    Private Sub pr_reload()

        ' reload all values when moving to a new pet

        Dim i, j, iPetIndex As Integer
        Dim dDateStart As DateTime
        Dim s As String

        ' set up new service values for this pet for all days
        iPetIndex = lstPet.SelectedIndex

        ' set up new service values for this pet
        If gBk.sBookingType = "Boarding" And gBk.sDay <> "Y" Then
            For i = 0 To viewService.RowCount - 1
                viewService.SetRowCellValue(i, "services", gBk.aPets(iPetIndex).aServices(i).sSrvCodes)
                viewService.SetRowCellValue(i, "pickup", fn_get_repository_description(pickup, gBk.aPets(iPetIndex).aServices(i).iPickupNo))
                viewService.SetRowCellValue(i, "dropoff", fn_get_repository_description(dropoff, gBk.aPets(iPetIndex).aServices(i).iDropoffNo))
            Next i
        Else
            For i = 0 To viewService.RowCount - 1
                s = viewService.GetRowCellValue(i, "srv_date")
                dDateStart = CDate(s)
                ' The first entry with the row's date wins; a row with no matching date keeps the
                ' cell values it already had.
                For j = 0 To UBound(gBk.aPets(iPetIndex).aServices) - 1
                    If gBk.aPets(iPetIndex).aServices(j).dDate = dDateStart Then
                        viewService.SetRowCellValue(i, "services", gBk.aPets(iPetIndex).aServices(j).sSrvCodes)
                        viewService.SetRowCellValue(i, "pickup", fn_get_repository_description(pickup, gBk.aPets(iPetIndex).aServices(j).iPickupNo))
                        viewService.SetRowCellValue(i, "dropoff", fn_get_repository_description(dropoff, gBk.aPets(iPetIndex).aServices(j).iDropoffNo))
                        Exit For
                    End If
                Next j
            Next i

        End If

        ' display pickup and dropoff notes (if any)
        For i = 0 To UBound(gBk.aPets(iPetIndex).aNotes) - 1
            ' "PICKUP" and "DROPOFF" are note codes that hold the pickup and dropoff notes rather
            ' than a service's notes; if neither is found, the menu editors keep their previous
            ' values.
            If gBk.aPets(iPetIndex).aNotes(i).sSrvCode = "PICKUP" Then
                mnuPickupNotes.EditValue = gBk.aPets(iPetIndex).aNotes(i).sNotes
            ElseIf gBk.aPets(iPetIndex).aNotes(i).sSrvCode = "DROPOFF" Then
                mnuDropoffNotes.EditValue = gBk.aPets(iPetIndex).aNotes(i).sNotes
            End If
        Next

        ' refresh combo
        pr_refresh_combo()

    End Sub

    ''' <summary>
    ''' Records the service whose note is being edited, so LostFocus saves the text under that
    ''' service.
    ''' </summary>
    Private Sub txxtNotes_GotFocus(sender As Object, e As EventArgs) Handles txxtNotes.GotFocus

        ' remember which service is in text now
        sNotesService = lstService.SelectedItem

    End Sub

    ''' <summary>
    ''' Only updates a note entry that already exists for the remembered service; no new entry is
    ''' added if none matches.
    ''' </summary>
    Private Sub txxtNotes_LostFocus(sender As Object, e As EventArgs) Handles txxtNotes.LostFocus

        ' when focus lost, save note (will not be written to database until save of all details)
        Dim i As Integer

        For i = 0 To UBound(gBk.aPets(lstPet.SelectedIndex).aNotes) - 1
            If sNotesService = gBk.aPets(lstPet.SelectedIndex).aNotes(i).sSrvCode Then
                gBk.aPets(lstPet.SelectedIndex).aNotes(i).sNotes = txxtNotes.Text
                Exit For
            End If
        Next i

    End Sub

    Private Sub lstFrequency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstFrequency.SelectedIndexChanged

        ' show selected frequency on apply menu

        mnuApply.Caption = "Apply to " & lstFrequency.SelectedItem

    End Sub

    ''' <summary>
    ''' The run size goes straight into the selected pet's record; fn_check_runsize treats -1 there
    ''' as no run chosen.
    ''' </summary>
    Private Sub cmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb.SelectedIndexChanged

        ' remember run size when selected

        If cmb.SelectedItem IsNot Nothing Then
            gBk.aPets(lstPet.SelectedIndex).iRunSize = CType(cmb.SelectedItem, comboPair).Value
        End If

    End Sub

    ''' <summary>
    ''' Offers the newest earlier note for this pet and the selected service, taken from the first
    ''' row of a query sorted by check-in date, newest first.
    ''' </summary>
    Private Sub btnPrevNotes_Click(sender As Object, e As EventArgs) Handles btnPrevNotes.Click

        ' pick up previous notes for selected service of selected pet

        Dim s As String
        Dim rdr As OleDbDataReader
        Dim ans As DialogResult

        ' Single quotes in the service code are doubled so the code stays inside its SQL string
        ' literal.
        s = "select bi_checkin_date, sn_notes from tblservicenote, tblbookingitem, tblservice " & _
            "where sn_bk_no=bi_bk_no and sn_pet_no=bi_pet_no and sn_pet_no=" & gBk.aPets(lstPet.SelectedIndex).iPetno & _
            " and sn_srv_no=srv_no " & _
            "and srv_code='" & Replace(CStr(lstService.SelectedItem), "'", "''") & _
            "' order by 1 desc"

        rdr = fn_select(s)
        ' With no rows the reader is closed before leaving, as it is on the normal path further
        ' down.
        If rdr.Read() = False Then
            MsgBox("Sorry, no previous details found for this service.", MsgBoxStyle.Information)
            rdr.Close()
            Exit Sub
        End If

        ans = MsgBox("Do you want to use the " & lstService.SelectedItem & " notes from the previous booking?", _
                     MsgBoxStyle.Question + MsgBoxStyle.YesNo)

        If ans = DialogResult.Yes Then
            ' Focus() raises GotFocus, which records the current service, so the later LostFocus
            ' saves the copied text as this pet's note.
            txxtNotes.Text = rdr!sn_notes
            txxtNotes.Focus()
        End If

        rdr.Close()

    End Sub

#Region "gridService"

    ''' <summary>
    ''' Picks the cell editor from the row's srv_code: an empty code gets editServiceOff and any
    ''' other value gets editServiceOn, so the tick reflects whether the day has a service.
    ''' </summary>
    Private Sub viewService_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles viewService.CustomRowCellEdit

        ' paint tick if service code selected for this day
        ' set editor depending on contents

        If e.Column.FieldName = "srv_code" Then
            If viewService.GetRowCellValue(e.RowHandle, "srv_code") = "" Then
                e.RepositoryItem = editServiceOff
            Else
                e.RepositoryItem = editServiceOn
            End If
        End If

    End Sub

    ''' <summary>
    ''' Routes clicks on the srv_code, pickup and dropoff cells to the matching toggle, either for
    ''' the current pet only or for every pet in the booking.
    ''' </summary>
    Private Sub viewService_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles viewService.RowCellClick

        ' control apply of service code

        Dim iPetNo, iRowNo, iTopRowIndex, i As Integer

        If e.Column.FieldName = "srv_code" Then
            ' The same row index is toggled for each pet, so a pet that already has the service on
            ' that row has it cleared while the others have it set; each pet is stored right after
            ' its toggle.
            If chkAllPets.Checked Then
                iPetNo = lstPet.SelectedIndex
                iRowNo = e.RowHandle
                iTopRowIndex = viewService.TopRowIndex
                For i = 0 To lstPet.ItemCount - 1
                    lstPet.SelectedIndex = i
                    pr_apply_row(iRowNo)
                    pr_store(i)
                Next i
                ' Restores the original pet, the scroll position and the focused row, all of which
                ' changed while the pets were cycled.
                lstPet.SelectedIndex = iPetNo
                viewService.TopRowIndex = iTopRowIndex
                viewService.FocusedRowHandle = iRowNo
            Else
                pr_apply_row(e.RowHandle)
            End If
        ElseIf e.Column.FieldName = "pickup" Then
            ' In overnight boarding bookings, clicks on the pickup and dropoff cells do nothing.
            If gBk.sBookingType = "Boarding" And gBk.sDay <> "Y" Then
                ' can't select multiple in boarding booking
            Else
                If chkAllPets.Checked Then
                    iPetNo = lstPet.SelectedIndex
                    iRowNo = e.RowHandle
                    iTopRowIndex = viewService.TopRowIndex
                    For i = 0 To lstPet.ItemCount - 1
                        lstPet.SelectedIndex = i
                        pr_apply_row_pickup(iRowNo)
                        pr_store(i)
                    Next i
                    lstPet.SelectedIndex = iPetNo
                    viewService.TopRowIndex = iTopRowIndex
                    viewService.FocusedRowHandle = iRowNo
                Else
                    pr_apply_row_pickup(e.RowHandle)
                End If
            End If
        ElseIf e.Column.FieldName = "dropoff" Then
            If gBk.sBookingType = "Boarding" And gBk.sDay <> "Y" Then
                ' can't select multiple in boarding booking
            Else
                If chkAllPets.Checked Then
                    iPetNo = lstPet.SelectedIndex
                    iRowNo = e.RowHandle
                    iTopRowIndex = viewService.TopRowIndex
                    For i = 0 To lstPet.ItemCount - 1
                        lstPet.SelectedIndex = i
                        pr_apply_row_dropoff(iRowNo)
                        pr_store(i)
                    Next i
                    lstPet.SelectedIndex = iPetNo
                    viewService.TopRowIndex = iTopRowIndex
                    viewService.FocusedRowHandle = iRowNo
                Else
                    pr_apply_row_dropoff(e.RowHandle)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Toggles the row: an empty code takes the selected service and the units chosen in lstUnits,
    ''' while a filled code is cleared and its units are left as they were; pr_refresh runs in both
    ''' cases.
    ''' </summary>
    Private Sub pr_apply_row(r As Integer)

        'set service choice for date - if blank
        If viewService.GetRowCellValue(r, "srv_code") = "" Then
            viewService.SetRowCellValue(r, "srv_code", lstService.SelectedItem)
            viewService.SetRowCellValue(r, "units", lstUnits.SelectedItem)
        Else
            'unset service choice for date
            viewService.SetRowCellValue(r, "srv_code", "")
        End If

        pr_refresh()

    End Sub

    ''' <summary>
    ''' Sets the pickup from cmbPickup when the cell is empty; if the cell has a value, or no pickup
    ''' is chosen, the cell is set to "".
    ''' </summary>
    Private Sub pr_apply_row_pickup(r As Integer)

        ' pickup
        If viewService.GetRowCellValue(r, "pickup") = "" And Not IsNothing(cmbPickup.EditValue) Then
            viewService.SetRowCellValue(r, "pickup", CType(cmbPickup.EditValue, comboPair).Description)
        Else
            viewService.SetRowCellValue(r, "pickup", "")
        End If

    End Sub

    ''' <summary>
    ''' Works like the pickup toggle, using cmbDropoff and the dropoff column.
    ''' </summary>
    Private Sub pr_apply_row_dropoff(r As Integer)

        ' dropoff
        If viewService.GetRowCellValue(r, "dropoff") = "" And Not IsNothing(cmbDropoff.EditValue) Then
            viewService.SetRowCellValue(r, "dropoff", CType(cmbDropoff.EditValue, comboPair).Description)
        Else
            viewService.SetRowCellValue(r, "dropoff", "")
        End If

    End Sub

    ''' <summary>
    ''' Returns the name of a pet with no run size (-1) whose stored services include a service
    ''' billed as 'R', or "" if there is none. It reads aServices rather than the grid, so the
    ''' current pet must have been stored first. With several such pets, the name kept is the last
    ''' one found.
    ''' </summary>
    Private Function fn_check_runsize() As String

        'check that no pet requires a run (either direct or indirect) but doesn't have a run initialised

        Dim s As String
        Dim i, j As Integer
        Dim rdr As OleDbDataReader

        s = ""
        rdr = fn_select("select srv_code from tblservice where srv_bill_type='R'")
        Do While rdr.Read()
            For i = 0 To UBound(gBk.aPets) - 1
                If gBk.aPets(i).iRunSize = -1 Then
                    For j = 0 To UBound(gBk.aPets(i).aServices) - 1
                        ' Exit For leaves only the day loop, so the search goes on with the next
                        ' pet and the next 'R' service.
                        If fn_InStrService(1, gBk.aPets(i).aServices(j).sSrvCodes, rdr("srv_code")) > 0 Then
                            s = gBk.aPets(i).sPetName
                            Exit For
                        End If
                    Next j
                End If
            Next i
        Loop

        rdr.Close()

        Return s

    End Function

    Private Sub viewService_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles viewService.ShowingEditor

    End Sub

    ''' <summary>
    ''' Keeps units in line with the row's code: a negative value becomes 0, 0 on a row with a code
    ''' becomes 1, and any positive value on a row without a code becomes 0. For example, entering 3
    ''' on a blank row stores 0.
    ''' </summary>
    Private Sub viewService_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewService.ValidatingEditor

        ' update list of services selected if units altered

        If e.Value <= 0 Then e.Value = 0
        If e.Value = 0 And viewService.GetFocusedRowCellValue("srv_code") <> "" Then e.Value = 1
        If e.Value > 0 And viewService.GetFocusedRowCellValue("srv_code") = "" Then e.Value = 0
        viewService.SetFocusedRowCellValue("units", e.Value)

        pr_refresh()

    End Sub

#End Region

#Region "btnSort"

    ''' <summary>
    ''' Moves the selected service up one place by inserting a copy above it and then removing the
    ''' original, which the insert has pushed to iPos+1. For example, with A,B,C and C selected, the
    ''' list becomes A,C,B,C and then A,C,B.
    ''' </summary>
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click

        ' sort service of lstService

        If lstService.ItemCount = 0 Then Exit Sub

        Dim iPos As Integer

        iPos = lstService.SelectedIndex
        If iPos = 0 Then Exit Sub

        lstService.Items.Insert(iPos - 1, lstService.SelectedItem)
        lstService.Items.RemoveAt(iPos + 1)
        lstService.SelectedIndex = iPos - 1
        ' Read by pr_save_service_list to decide whether to offer saving the new order.
        bServiceSortChanged = True

    End Sub

    ''' <summary>
    ''' Moves the selected service down one place by inserting a copy two places ahead and then
    ''' removing the original. For example, with A,B,C and A selected, the list becomes A,B,A,C and
    ''' then B,A,C.
    ''' </summary>
    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click

        ' sort service of lstService

        If lstService.ItemCount = 0 Then Exit Sub

        Dim iPos As Integer

        iPos = lstService.SelectedIndex
        If iPos = lstService.Items.Count - 1 Then Exit Sub

        lstService.Items.Insert(iPos + 2, lstService.SelectedItem)
        lstService.Items.RemoveAt(iPos)
        lstService.SelectedIndex = iPos + 1
        bServiceSortChanged = True

    End Sub

    ''' <summary>
    ''' If the order was changed and the user agrees, writes each service's list index to
    ''' srv_position and then reloads the service details.
    ''' </summary>
    Private Sub pr_save_service_list()

        If bServiceSortChanged = False Then Exit Sub

        If MsgBox("You have changed the display order of the services." & vbNewLine & _
                  "Do you want to save this change?", vbQuestion + vbYesNo) = MsgBoxResult.No Then Exit Sub

        Dim i As Integer

        For i = 0 To lstService.ItemCount - 1
            fn_sql_write("update tblservice set srv_position= " & i & _
                         " where srv_code='" & Replace(CStr(lstService.Items(i)), "'", "''") & "'")
        Next i

        ' reload service details
        Call fn_load_services()

    End Sub

#End Region

#Region "Menu"

    ''' <summary>
    ''' On a right click, finds what lies under the mouse in the grid and passes it to DoShowMenu to
    ''' show the "barMenu" menu.
    ''' </summary>
    Private Sub gcService_MouseDown(sender As Object, e As MouseEventArgs) Handles gcService.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            hi = viewService.CalcHitInfo(New Point(e.X, e.Y))
            DoShowMenu(hi, viewService, BarManager1, "barMenu")
        End If

    End Sub

    Private Sub mnuNotes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuNotes.ItemClick

        Call frmXBookingNotes.ShowDialog()

    End Sub


    ''' <summary>
    ''' While all-pets mode is on, the pet list is disabled because the handlers change its
    ''' selection in code.
    ''' </summary>
    Private Sub chkAllPets_CheckedChanged(sender As Object, e As EventArgs) Handles chkAllPets.CheckedChanged

        ' allow user to swap pets if just selecting for currently selected pet

        lstPet.Enabled = IIf(chkAllPets.Checked, False, True)

    End Sub

    ''' <summary>
    ''' Sets one cell; in all-pets mode the same row and column are set for each pet and each pet is
    ''' stored straight away.
    ''' </summary>
    Private Sub pr_mnu_single(iRow As Integer, sCol As String, sVal As String)

        ' do single row setting for current pet only

        If chkAllPets.Checked = False Then
            ' current pet only
            viewService.SetRowCellValue(iRow, sCol, sVal)
        Else
            ' all pets in booking
            For i As Integer = 0 To lstPet.ItemCount - 1
                lstPet.SelectedIndex = i
                viewService.SetRowCellValue(iRow, sCol, sVal)
                pr_store(i)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Sets the given column on every grid row, either for the current pet only or for each pet in
    ''' turn, storing each pet.
    ''' </summary>
    Private Sub pr_mnu_all(sCol As String, sVal As String)

        ' do all rows setting

        If chkAllPets.Checked = False Then
            ' current pet only
            For i As Integer = 0 To viewService.RowCount - 1
                viewService.SetRowCellValue(i, sCol, sVal)
            Next
        Else
            ' all pets in booking
            For j As Integer = 0 To lstPet.ItemCount - 1
                lstPet.SelectedIndex = j
                For i As Integer = 0 To viewService.RowCount - 1
                    viewService.SetRowCellValue(i, sCol, sVal)
                Next
                pr_store(j)
            Next
        End If

    End Sub

    Private Sub mnuPickupClearAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupClearAll.ItemClick

        pr_mnu_all("pickup", "")

    End Sub

    ''' <summary>
    ''' Pickup menu items act on the first grid row and dropoff menu items on the last, since the
    ''' first row is the first day and the last row the last day.
    ''' </summary>
    Private Sub mnuPickupClearFirst_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupClearFirst.ItemClick

        If viewService.RowCount > 0 Then pr_mnu_single(0, "pickup", "")

    End Sub

    ''' <summary>
    ''' An empty description is ignored here, so this item cannot blank the column; Clear All does
    ''' that.
    ''' </summary>
    Private Sub mnuPickupSetAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupSetAll.ItemClick

        If IsNothing(cmbPickup.EditValue) = False Then
            If CType(cmbPickup.EditValue, comboPair).Description <> "" Then
                pr_mnu_all("pickup", CType(cmbPickup.EditValue, comboPair).Description)
            End If
        End If

    End Sub

    Private Sub mnuPickupSetFirst_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPickupSetFirst.ItemClick

        If IsNothing(cmbPickup.EditValue) = False Then
            If CType(cmbPickup.EditValue, comboPair).Description <> "" Then
                pr_mnu_single(0, "pickup", CType(cmbPickup.EditValue, comboPair).Description)
            End If
        End If

    End Sub

    Private Sub mnuDropoffClearAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDropoffClearAll.ItemClick

        pr_mnu_all("dropoff", "")

    End Sub

    Private Sub mnuDropoffClearLast_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDropoffClearLast.ItemClick

        If viewService.RowCount > 0 Then pr_mnu_single(viewService.RowCount - 1, "dropoff", "")

    End Sub

    Private Sub mnuDropoffSetAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDropoffSetAll.ItemClick

        If IsNothing(cmbDropoff.EditValue) = False Then
            If CType(cmbDropoff.EditValue, comboPair).Description <> "" Then
                pr_mnu_all("dropoff", CType(cmbDropoff.EditValue, comboPair).Description)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the chosen dropoff on the last day only, and needs at least one grid row.
    ''' </summary>
    Private Sub mnuDropoffSetLast_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDropoffSetLast.ItemClick

        If IsNothing(cmbDropoff.EditValue) = False Then
            If viewService.RowCount > 0 Then pr_mnu_single(viewService.RowCount - 1, "dropoff", CType(cmbDropoff.EditValue, comboPair).Description)
        End If

    End Sub

    ''' <summary>
    ''' Shows the chosen pickup in the menu caption, falling back to plain "Pickup" when nothing
    ''' with a description is chosen.
    ''' </summary>
    Private Sub cmbPickup_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPickup.EditValueChanged

        Dim s As String

        s = ""
        If IsNothing(cmbPickup.EditValue) = False Then s = CType(cmbPickup.EditValue, comboPair).Description
        If s <> "" Then
            mnuPickupMain.Caption = "Pickup (" & s & ")"
        Else
            mnuPickupMain.Caption = "Pickup"
        End If

    End Sub

#End Region


End Class
End Namespace
