' Lets the user choose the individual days of a booking on a calendar, either one pet at a time or
' for all pets together. Six parallel list boxes show the booking's pets and are kept on the same
' row. Switching rows saves the working day set aiSet into the previous pet's aRuns in gBk and
' then loads the newly selected pet's days. A click on the calendar adds the selected days to lst
' and clears their gap flag, a double click removes them and marks them as gaps, and the calendar
' highlights whatever lst holds. Next writes aiSet back to the current pet, or to every pet when
' chkAllPets is checked; Back writes the current pet only; Cancel writes nothing.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Calendar
Imports DevExpress.XtraEditors.Controls

Namespace PA
Public Class frmXDays

    ''' <summary>
    ''' Index of the pet whose runs are currently held in aiSet; -1 means none yet, and
    ''' pr_store_dates and pr_load_dates then do nothing.
    ''' </summary>
    Private iLastPet As Integer = -1
    ''' <summary>
    ''' One-shot flag set by a mouse-down outside a day cell, so the following click leaves the day
    ''' list untouched; only pr_click clears it.
    ''' </summary>
    Private bIgnore As Boolean = False
    ''' <summary>
    ''' Stays False until pr_load_data has filled the lists, so selection events raised while
    ''' filling them cannot switch pets.
    ''' </summary>
    Private bLoaded As Boolean = False

    Private aPets() As common.tPet
    ''' <summary>
    ''' Working copy of the selected pet's runs; the calendar clicks edit it, and it is copied back
    ''' into gBk on a pet switch, Back or Next.
    ''' </summary>
    Private aiSet() As common.tRun
    Private pAction As String

    ''' <summary>
    ''' Because this shadows rather than overrides, only calls made through a frmXDays reference
    ''' store the action; a Form-typed reference reaches the base ShowDialog instead.
    ''' </summary>
    Public Shadows Function ShowDialog(ByVal ipAction As String) As DialogResult
        pAction = ipAction
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmXDays_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub


    Private Sub frmXDays_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        pr_load_form(Me)
        cal.SelectedRanges.Clear()
        Me.Text = "Booking Days  (" & gBk.sCustTitle & " " & gBk.sCustSurname & ")"

        ReDim aPets(UBound(gBk.aPets))
        gBk.aPets.CopyTo(aPets, 0)
        ' aiSet starts as pet 0's runs, matching lstPet's first row, so the first pet switch has a
        ' valid set to work from.
        pr_initialise_run_dates("Y")
        pr_reload_run_dates(aPets)
        ReDim aiSet(UBound(gBk.aPets(0).aRuns))
        gBk.aPets(0).aRuns.CopyTo(aiSet, 0)

        cal.DateTime = gBk.dStartDate
        pr_load_data()
        pr_pet_selection_changed()

    End Sub

    Private Sub pr_load_data()

        lstPet.Items.Clear()
        lstBreed.Items.Clear()
        lstAnimal.Items.Clear()
        lstArriving.Items.Clear()
        lstLeaving.Items.Clear()
        lstWarning.Items.Clear()

        ' Stops one short of UBound, so the last element of gBk.aPets is never listed.
        For i As Integer = 0 To UBound(gBk.aPets) - 1
            lstPet.Items.Add(gBk.aPets(i).sPetName)
            lstBreed.Items.Add(gBk.aPets(i).sBreedDesc)
            lstAnimal.Items.Add(gBk.aPets(i).sSpecDesc)
            lstArriving.Items.Add(String.Format("{0:d}", gBk.aPets(i).dStartDate))
            lstLeaving.Items.Add(String.Format("{0:d}", gBk.aPets(i).dEndDate))
            lstWarning.Items.Add(gBk.aPets(i).sPetWarning)

            ' A shared date range is only offered when every listed pet arrives on the same day as
            ' the first one.
            If gBk.aPets(i).dStartDate <> gBk.aPets(0).dStartDate Then
                chkAllPets.Enabled = False
            End If
        Next
        ' the suite's list box holds its first item selected once filled; Load then shows that pet
        If lstPet.ItemCount > 0 Then lstPet.SelectedIndex = 0
        ' Set after the selection above, so that selection's event is ignored and Load performs
        ' the first pet switch itself.
        bLoaded = True

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        ' Back keeps the current pet's edits but, unlike Next, never copies them to the other
        ' pets.
        pr_store_dates(iLastPet)
        Me.DialogResult = System.Windows.Forms.DialogResult.No

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        If chkAllPets.Checked Then
            ' With all pets chosen, the one edited day set replaces the runs of every listed pet.
            For ix As Integer = 0 To UBound(gBk.aPets) - 1
                pr_store_dates(ix)
            Next
        Else
            pr_store_dates(iLastPet)
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes

    End Sub

    Private Sub pr_store_dates(ByVal ix As Integer)

        If ix < 0 Then
            Exit Sub
        End If
        ' The pet's run array is resized to match aiSet before the copy, so it ends up with
        ' exactly aiSet's length.
        ReDim gBk.aPets(ix).aRuns(UBound(aiSet))
        aiSet.CopyTo(gBk.aPets(ix).aRuns, 0)

    End Sub

    Private Sub pr_load_dates(ByVal ix As Integer)

        If ix < 0 Then
            Exit Sub
        End If
        ReDim aiSet(UBound(gBk.aPets(ix).aRuns))
        gBk.aPets(ix).aRuns.CopyTo(aiSet, 0)

    End Sub

    Private Sub pr_click()

        Dim dTodayDate As Date
        Dim dStart As Date
        Dim dFinish As Date

        Dim i As Integer
        Dim bFound As Boolean

        If bIgnore Then
            bIgnore = False
            Exit Sub
        End If

        lblPleaseSelect.Visible = False
        ' The allowed range is the whole booking when all pets share dates, otherwise the selected
        ' pet's own stay.
        If chkAllPets.Checked Then
            dStart = gBk.dStartDate
            dFinish = gBk.dEndDate
        Else
            dStart = gBk.aPets(iLastPet).dStartDate
            dFinish = gBk.aPets(iLastPet).dEndDate
        End If
        dTodayDate = cal.SelectionStart

        Dim dLast As Date
        ' SelectionEnd is treated as the day after the last selected one; selecting the 3rd to the
        ' 5th gives SelectionEnd on the 6th and dLast on the 5th.
        dLast = DateAdd(DateInterval.Day, -1, cal.SelectionEnd)

        ' If either end of the selection falls outside the range, nothing is added and a hint is
        ' shown instead.
        If dTodayDate < dStart Or dTodayDate > dFinish Or dLast < dStart Or dLast > dFinish Then
            lblPleaseSelect.Text = "Please select dates between " & dStart & " and " & dFinish
            lblPleaseSelect.Visible = True
            Exit Sub
        End If

        ' Each selected day not already listed is added, so repeating a selection adds no
        ' duplicates; for the 3rd to the 5th this visits the 3rd, 4th and 5th.
        Do While dTodayDate <= dLast
            bFound = False
            For i = 0 To lst.Items.Count - 1
                If dTodayDate = lst.Items(i) Then
                    bFound = True
                    Exit For
                End If
            Next i
            If bFound = False Then
                pr_add_item_to_list(dTodayDate)
            End If
            dTodayDate = DateAdd(DateInterval.Day, 1, dTodayDate)
        Loop

        cal.DateTime = cal.SelectionStart

    End Sub

    Private Sub pr_add_item_to_list(ByVal dDate As String)

        Dim bFlg As Boolean

        bFlg = False
        ' Inserts before the first later date, which keeps lst in ascending date order; a date
        ' later than all of them is appended.
        For i As Integer = 0 To lst.Items.Count - 1
            If CDate(dDate) < CDate(lst.Items(i)) Then
                lst.Items.Insert(i, String.Format("{0:d}", dDate))
                bFlg = True
                Exit For
            End If
        Next i

        If bFlg = False Then
            lst.Items.Add(String.Format("{0:d}", dDate))
        End If
        ' An empty gap flag marks the day as booked for aiSet, matching the filter in pr_this_pet.
        pr_set_gap("", dDate)

    End Sub

    Private Sub pr_set_gap(ByVal sGap As String, ByVal dDate As Date)

        ' Every matching entry is updated, except the last element of aiSet, which is skipped.
        For i As Integer = 0 To UBound(aiSet) - 1
            If aiSet(i).dDate = dDate Then
                aiSet(i).sGap = sGap
            End If
        Next i

    End Sub

    Private Sub pr_double_click()

        Dim dTodayDate As Date
        Dim dLast As Date

        Dim i As Integer

        dTodayDate = cal.SelectionStart
        dLast = DateAdd(DateInterval.Day, -1, cal.SelectionEnd)

        Dim dList As New ArrayList
        dList.Clear()
        ' Matches are gathered first and removed afterwards, so removing items never shifts the
        ' indexes of the scan.
        For i = 0 To lst.Items.Count - 1
            If dTodayDate <= lst.Items(i) And dLast >= lst.Items(i) Then
                dList.Add(lst.Items(i))
            End If
        Next i

        For i = 0 To dList.Count - 1
            lst.Items.Remove(dList(i))
            ' Y marks the day as a gap, so pr_this_pet leaves it out when the pet is shown again.
            pr_set_gap("Y", dList(i))
        Next

    End Sub

    Private Sub cal_SpecialCalendarDate(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Calendar.SpecialCalendarDateEventArgs) Handles cal.SpecialCalendarDate

        Dim bFound As Boolean
        bFound = e.IsSpecial
        e.IsSpecial = False
        ' A day is highlighted exactly when it appears in lst, whatever state the calendar gave
        ' it.
        For i As Integer = 0 To lst.Items.Count - 1
            If e.Date = lst.Items(i) Then
                e.IsSpecial = True
                Exit For
            End If
        Next i

    End Sub

    Private Sub cal_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cal.MouseClick
        pr_click()
    End Sub

    Private Sub cal_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cal.MouseDoubleClick
        pr_double_click()
    End Sub

    Private Sub cal_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cal.MouseUp
    End Sub

    Private Sub cal_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cal.MouseDown

        Dim indices As CalendarHitInfo
        indices = cal.GetHitInfo(e.Location)

        ' Clicks on headers or navigation arrows select no day, so the next click handler is told
        ' to skip.
        If indices.IsInCell = False Then
            bIgnore = True
        End If

    End Sub

    Private Sub lstArriving_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstPet.MouseDown, lstBreed.MouseDown, lstAnimal.MouseDown, lstArriving.MouseDown, lstLeaving.MouseDown, lstWarning.MouseDown

        ' The six lists share this handler, so clicking a row in any of them selects that pet in
        ' all of them.
        Dim index As Integer = sender.IndexFromPoint(New System.Drawing.Point(e.X, e.Y))
        If index >= 0 Then
            pr_list_index_changed(index)
        End If

    End Sub

    Private Sub lstArriving_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstPet.MouseMove, lstBreed.MouseMove, lstAnimal.MouseMove, lstArriving.MouseMove, lstLeaving.MouseMove, lstWarning.MouseMove

        Dim index As Integer
        index = sender.IndexFromPoint(New System.Drawing.Point(e.X, e.Y))
        If index = -1 Then
            sender.ToolTip = ""
        Else
            ' The tooltip shows the text of the hovered row, which helps when the text is too wide
            ' for its column.
            sender.ToolTip = sender.GetItem(index)
        End If

    End Sub

    Private Sub lstPet_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPet.SelectedIndexChanged, lstBreed.SelectedIndexChanged, lstAnimal.SelectedIndexChanged, lstArriving.SelectedIndexChanged, lstLeaving.SelectedIndexChanged, lstWarning.SelectedIndexChanged
        pr_list_index_changed(sender.SelectedIndex)
    End Sub

    Private Sub pr_list_index_changed(ByVal i As Integer)

        lstPet.SelectedIndex = i
        lstBreed.SelectedIndex = i
        lstAnimal.SelectedIndex = i
        lstArriving.SelectedIndex = i
        lstLeaving.SelectedIndex = i
        lstWarning.SelectedIndex = i

        ' Setting the six indexes can raise this handler again; this comparison means the pet
        ' switch only runs while the row differs from the pet whose dates are loaded.
        If iLastPet <> lstPet.SelectedIndex Then
            pr_pet_selection_changed()
        End If
    End Sub

    Private Sub chkAllPets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllPets.CheckedChanged

        ' With all pets checked the lists are locked, because one day set will be applied to every
        ' pet on Next.
        lstPet.Enabled = IIf(chkAllPets.Checked, False, True)
        lstBreed.Enabled = lstPet.Enabled
        lstAnimal.Enabled = lstPet.Enabled
        lstArriving.Enabled = lstPet.Enabled
        lstLeaving.Enabled = lstPet.Enabled
        lstWarning.Enabled = lstPet.Enabled

        pr_pet_selection_changed()

    End Sub

    Private Sub pr_pet_selection_changed()

        Dim i As Integer
        If Not bLoaded Then
            Exit Sub
        End If

        ' The previous pet's edits are saved before iLastPet moves, otherwise they would be lost
        ' on the switch.
        pr_store_dates(iLastPet)
        iLastPet = lstPet.SelectedIndex
        i = iLastPet

        ReDim aiSet(gBk.aPets(i).idays)
        Me.Cursor = Cursors.WaitCursor
        pr_load_dates(iLastPet)
        pr_this_pet()
        Me.Cursor = Cursors.Default
        ' The refresh redraws the calendar so the day highlights follow the newly loaded lst.
        cal.Refresh()

    End Sub

    Private Sub pr_this_pet()

        lst.Items.Clear()

        ' Lists only the days not marked as gaps, in aiSet order, and leaves out aiSet's last
        ' element.
        For j As Integer = 0 To UBound(aiSet) - 1
            If aiSet(j).sGap <> "Y" Then
                lst.Items.Add(String.Format("{0:d}", aiSet(j).dDate))
            End If
        Next

    End Sub

End Class
End Namespace
