' Collects the pets ticked in the viewPets grid into the shared gBk booking record, and runs the
' checks that decide whether the booking wizard may move on. fn_remember does the work. It counts
' the ticked rows, checks club and training capacity, and works out the overall boarding period
' from each pet's dates and tests it for closures. It then rebuilds gBk.aPets with one entry per
' ticked row, filled from the grid and from tblpet. With "Next" it adds blocking checks and Yes/No
' prompts, while "Back" mostly just stores the current state, which the pet add, modify and remove
' menu items rely on before they reload the grid.
Namespace PA
Partial Public Class frmXPet
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False when a check fails or the user answers No, and True once the custom text boxes
    ''' are copied into gBk. A False return after the ReDim of gBk.aPets leaves only the rows
    ''' handled so far filled in.
    ''' </summary>
    Private Function fn_remember(ByVal sDirection As String) As Boolean
        Dim aResult As DialogResult

        Dim dClosedStart, dClosedEnd As DateTime
        Dim dClosedStartTime, dClosedEndTime As DateTime
        ' These start at the value parsed from "00:00", and comparing against that same string
        ' later marks a date or time as not yet set.
        dClosedStart = "00:00"
        dClosedEnd = "00:00"
        dClosedStartTime = "00:00"
        dClosedEndTime = "00:00"

        Dim i As Integer
        Dim iIndex As Integer
        Dim sSQL As String

        Dim j As Integer
        Dim sMedNotes As String
        Dim sLongTermMeds As String

        Dim iRemaining As Integer

        Dim rData As OleDb.OleDbDataReader
        Dim iClubPlaces As Integer
        Dim iClubTaken As Integer

        Dim dArrivalDate, dDepartureDate, dArrivalTime, dDepartureTime As DateTime

        iIndex = 0

        ' iIndex first counts the ticked rows so the capacity checks can use it before the pet
        ' array is rebuilt, where it is reused as the fill position.
        For iRow = 0 To viewPets.RowCount - 1
            If viewPets.GetRowCellValue(iRow, "book_in") = "Y" Then iIndex = iIndex + 1
        Next

        If sDirection = "Next" Then
            If iIndex = 0 Then
                MsgBox("Please select one (or more) pets by ticking a box in the ""Book in"" column", MsgBoxStyle.Exclamation)
                Return False
            End If

            If gBk.sBookingType = "Clubs" Then
                'check sufficient places are available
                '=====================================
                rData = fn_select("select club_places from tblclub where club_no=" & gBk.iClubNo)
                rData.Read()
                iClubPlaces = rData("club_places")           'places available for this club booking
                rData.Close()

                For i = 0 To gBk.iClubCount - 1
                    ' For each club day, counts pets in every other booking of this club on that
                    ' date; excluding gBk.iBkNo keeps a booking being modified from counting its
                    ' own pets.
                    rData = fn_select("select count(bi_pet_no) as taken from tblbooking, tblbookingitem, tblclubday " &
                                      "where bk_no=bi_bk_no and bk_no=cd_bk_no and bk_club_no=" & gBk.iClubNo & " and bk_no <> " & gBk.iBkNo & " and cd_date= " & fn_SQLdate(gBk.aClubs(i).dDate) & " ")
                    rData.Read()
                    iClubTaken = rData("taken")   'places already taken for this club booking = all existing bookings
                    rData.Close()
                    ' Example: 10 places, 8 taken and 3 pets ticked gives 11 > 10, so the user is
                    ' asked. Answering No aborts and Yes stops the loop, so later days are not
                    ' checked.
                    If iClubTaken + iIndex > iClubPlaces Then
                        aResult = MsgBox("Places exceed the number available for " & gBk.aClubs(i).dDate & vbCrLf & vbCrLf & "Do you want to continue anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
                        If aResult = vbNo Then Return False
                        Exit For
                    End If
                Next
            End If
        End If

        iRemaining = 0

        If gBk.sBookingType = "Training" Then
            ' Free training places are ti_places minus ti_taken, and stay 0 if the item row is not
            ' found.
            rData = fn_select("select ti_places - ti_taken as avail from tbltrainitem where ti_no = " & gBk.iTrainItemNo)
            If rData.Read Then iRemaining = rData("avail")
            rData.Close()
            ' ti_taken already counts the pets of this booking when it is being modified.
            rData = fn_select_param("select count(bi_pet_no) as mine from tblbooking, tblbookingitem where bk_no=bi_bk_no and bk_status in ('','V','O') and bk_ti_no=? and bk_no=?", gBk.iTrainItemNo, gBk.iBkNo)
            ' Example: 10 places with 8 taken, 2 of them by this booking, gives 2 + 2 = 4
            ' remaining, so ticking 5 pets triggers the prompt after the rebuild loop.
            If rData.Read Then iRemaining = iRemaining + rData("mine")
            rData.Close()
        End If

        If gBk.sBookingType = "Boarding" Then

            ' Works out the overall boarding span: the earliest arrival date with the earliest
            ' time on that date, and the latest departure date with the latest time on that date.
            For iRow = 0 To viewPets.RowCount - 1

                If viewPets.GetRowCellValue(iRow, "book_in") = "Y" Then

                    dArrivalDate = CDate(viewPets.GetRowCellValue(iRow, "bi_checkin_date"))
                    dDepartureDate = CDate(viewPets.GetRowCellValue(iRow, "bi_checkout_date"))

                    dArrivalTime = CDate(viewPets.GetRowCellValue(iRow, "bi_est_checkin_time"))
                    dDepartureTime = CDate(viewPets.GetRowCellValue(iRow, "bi_est_checkout_time"))

                    If dArrivalDate > dDepartureDate Then
                        MsgBox("Arrivale date must be before leaving date.", MsgBoxStyle.Exclamation)
                        viewPets.FocusedColumn = viewPets.Columns("bi_checkin_date")
                        viewPets.FocusedRowHandle = iRow
                        viewPets.ShowEditor()
                        Return False
                    End If

                    'Overall booking start date (closure check)
                    If dClosedStart = "00:00" Then
                        dClosedStart = dArrivalDate

                    ElseIf DateDiff(DateInterval.Day, dClosedStart, dArrivalDate) < 0 Then
                        dClosedStart = dArrivalDate
                        dClosedStartTime = "00:00"
                    End If

                    'Overall booking start time
                    If fn_timeS(dClosedStartTime) = "00:00" Then

                        dClosedStartTime = dArrivalTime
                    ElseIf dClosedStart = dArrivalDate Then
                        ' On the same start date, only the time of day is compared, in minutes,
                        ' through fn_timeD, and the earlier time is kept.
                        If DateDiff(DateInterval.Minute, fn_timeD(dClosedStartTime), fn_timeD(dArrivalTime)) < 0 Then dClosedStartTime = dArrivalTime
                    End If

                    'Overall booking end date (closure check)
                    If dClosedEnd = "00:00" Then
                        dClosedEnd = dDepartureDate
                    ElseIf DateDiff(DateInterval.Day, dClosedEnd, dDepartureDate) > 0 Then
                        dClosedEnd = dDepartureDate
                        dClosedEndTime = "00:00"
                    End If

                    If fn_timeS(dClosedEndTime) = "00:00" Then
                        dClosedEndTime = dDepartureTime
                    ElseIf dClosedEnd = dDepartureDate Then
                        If DateDiff(DateInterval.Minute, fn_timeD(dClosedEndTime), fn_timeD(dDepartureTime)) > 0 Then dClosedEndTime = dDepartureTime
                    End If

                End If
            Next

            ' The whole span is checked for closures with an empty name, whatever the direction;
            ' each pet is checked again below with its own name on Next.
            If fn_is_closed(dClosedStart, dClosedEnd, "") Then
                Return False
            End If

        End If

        ' The upper bound is the ticked count, so the array has one more slot than the number of
        ' pets, and entries 0 to count-1 are filled.
        ReDim gBk.aPets(iIndex)
        iIndex = 0

        For iRow = 0 To viewPets.RowCount - 1

            If viewPets.GetRowCellValue(iRow, "book_in") = "Y" Then

                'pet_no,pet_name,breed_desc,pet_warning
                ReDim gBk.aPets(iIndex).aNotes(-1)
                ReDim gBk.aPets(iIndex).aResources(-1)
                ReDim gBk.aPets(iIndex).aRuns(-1)
                ReDim gBk.aPets(iIndex).aServices(-1)
                ' Empties each entry's lists and run size, so unticked history does not leak in,
                ' unless a stored entry for the pet replaces it below.
                gBk.aPets(iIndex).iRunSize = -1

                'Check that pet has not already been booked for this date period
                If sDirection = "Next" Then
                    If gBk.sBookingType = "Boarding" Then
                        dArrivalDate = CDate(viewPets.GetRowCellValue(iRow, "bi_checkin_date"))
                        dDepartureDate = CDate(viewPets.GetRowCellValue(iRow, "bi_checkout_date"))

                        ' Checks each pet's own boarding dates for closures, passing the pet name.
                        If fn_is_closed(dArrivalDate, dDepartureDate, viewPets.GetRowCellValue(iRow, "pet_name")) Then
                            Return False
                        End If
                    End If
                End If

                If gBk.sBookingType = "Boarding" Or gBk.sBookingType = "Training" Or gBk.sBookingType = "Clubs" Then

                    If gBk.sBookingType = "Boarding" Then
                        dArrivalDate = CDate(viewPets.GetRowCellValue(iRow, "bi_checkin_date"))
                        dDepartureDate = CDate(viewPets.GetRowCellValue(iRow, "bi_checkout_date"))
                    Else
                        ' Training and club bookings use the booking-level dates for every pet.
                        dArrivalDate = gBk.dStartDate
                        dDepartureDate = gBk.dEndDate
                    End If


                    If sDirection = "Next" Then
                        ' Finds an existing active booking (status '', 'V' or 'O') of the same
                        ' type for this pet whose period overlaps, meaning it starts on or before
                        ' the new departure and ends on or after the new arrival. Example: a new
                        ' 5th–10th booking and an existing 9th–12th one overlap because 9 <= 10
                        ' and 12 >= 5.
                        sSQL = "select bi_checkin_date, bi_checkout_date from tblbookingitem, tblbooking " &
                            "where bk_no=bi_bk_no and bk_status in ('','V','O') and bi_pet_no=" & viewPets.GetRowCellValue(iRow, "pet_no") & " " &
                            "and bk_type='" & fn_dbbktype(gBk.sBookingType) & "' " &
                            "and bi_checkin_date  <=  " & fn_SQLdate(dDepartureDate) & "  " &
                            "and bi_checkout_date >=  " & fn_SQLdate(dArrivalDate) & "  " &
                            "and bi_bk_no<>" & gBk.iBkNo & " "

                        rData = fn_select(sSQL)
                        ' Only the first overlapping row is reported; a Yes answer carries on
                        ' without checking for others.
                        If rData.Read Then
                            aResult = MsgBox("The booking for " & viewPets.GetRowCellValue(iRow, "pet_name") & " overlaps with an existing '" & gBk.sBookingType & "' booking " &
                            "(" & CDate(rData("bi_checkin_date")) & "-" & CDate(rData("bi_checkout_date")) & ")" &
                            vbCrLf & vbCrLf & "Continue anyway?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                            If aResult = vbNo Then
                                rData.Close()
                                Return False
                            End If
                        End If
                        rData.Close()
                    End If

                End If


                ' Brings back the previously remembered entry for this pet number, so pickup,
                ' dropoff and list data set earlier survive the rebuild; the loop covers indexes 0
                ' to UBound(aPets)-1.
                For i = 0 To UBound(aPets) - 1
                    If aPets(i).iPetno = viewPets.GetRowCellValue(iRow, "pet_no") Then
                        gBk.aPets(iIndex) = aPets(i)
                    End If
                Next

                ' The grid is the source for number, name, breed and warning, overriding any
                ' stored entry.
                gBk.aPets(iIndex).iPetno = viewPets.GetRowCellValue(iRow, "pet_no")
                gBk.aPets(iIndex).sPetName = viewPets.GetRowCellValue(iRow, "pet_name")
                gBk.aPets(iIndex).sBreedDesc = viewPets.GetRowCellValue(iRow, "breed_desc")
                gBk.aPets(iIndex).sPetWarning = viewPets.GetRowCellValue(iRow, "pet_warning")

                rData = fn_select("select pet_spec_no, spec_desc, pet_medic_notes, pet_medic_longterm, pet_groom_notes, pet_groomer " &
                                  "from tblpet, tblspecies where pet_spec_no=spec_no and pet_no= " & gBk.aPets(iIndex).iPetno)
                rData.Read()
                gBk.aPets(iIndex).iSpecNo = rData("pet_spec_no")
                gBk.aPets(iIndex).sSpecDesc = rData("spec_desc")
                ' Null medication notes become an empty string, so the medication check below
                ' treats them as missing.
                If IsDBNull(rData("pet_medic_notes")) Then sMedNotes = "" Else sMedNotes = rData("pet_medic_notes")
                sLongTermMeds = rData("pet_medic_longterm")
                gBk.aPets(iIndex).sPetGroomNotes = rData("pet_groom_notes")
                gBk.aPets(iIndex).sPetGroomer = rData("pet_groomer")
                rData.Close()

                'flags (if not already set)
                '==========================

                If gBk.iPickupNo > 0 Then       'pickup service has been selected
                    ' Defaults are set only when the flag is not already set, so dates the user
                    ' changed earlier are kept.
                    If gBk.aPets(iIndex).bPickup = False Then
                        gBk.aPets(iIndex).dPickupDate = CDate(viewPets.GetRowCellValue(iRow, "bi_checkin_date"))    'default pickup date to checkin or start date
                        gBk.aPets(iIndex).dPickupTime = CDate(viewPets.GetRowCellValue(iRow, "bi_est_checkin_time"))
                        gBk.aPets(iIndex).bPickup = True
                    End If
                End If

                If gBk.iDropOffNo > 0 Then       'dropoff service has been selected
                    If gBk.aPets(iIndex).bDropoff = False Then
                        gBk.aPets(iIndex).dDropoffDate = CDate(viewPets.GetRowCellValue(iRow, "bi_checkout_date"))     'default dropoff date to checkout or end date
                        gBk.aPets(iIndex).dDropoffTime = CDate(viewPets.GetRowCellValue(iRow, "bi_est_checkout_time"))
                        gBk.aPets(iIndex).bDropoff = True
                    End If
                End If

                'these are needed to update the database
                '=======================================

                If gBk.sBookingType = "Boarding" Then
                    gBk.aPets(iIndex).dStartDate = CDate(viewPets.GetRowCellValue(iRow, "bi_checkin_date"))   'set date period for each pet (needed for database write)
                    gBk.aPets(iIndex).dEndDate = CDate(viewPets.GetRowCellValue(iRow, "bi_checkout_date"))

                    gBk.aPets(iIndex).dStartTime = CDate(viewPets.GetRowCellValue(iRow, "bi_est_checkin_time"))
                    gBk.aPets(iIndex).dEndTime = CDate(viewPets.GetRowCellValue(iRow, "bi_est_checkout_time"))

                    ' Days count both ends. Example: 1st to 3rd gives 2 + 1 = 3.
                    gBk.aPets(iIndex).idays = DateDiff(DateInterval.Day, gBk.aPets(iIndex).dStartDate, gBk.aPets(iIndex).dEndDate) + 1

                    ' Grid values "Yes" or "Y" become booleans, and any other value, including
                    ' empty, is False.
                    If viewPets.GetRowCellValue(iRow, "medication") = "Yes" Then gBk.aPets(iIndex).bMedication = True Else gBk.aPets(iIndex).bMedication = False
                    If viewPets.GetRowCellValue(iRow, "heating") = "Y" Then gBk.aPets(iIndex).bHeating = True Else gBk.aPets(iIndex).bHeating = False
                    If viewPets.GetRowCellValue(iRow, "pet_isolate") = "Yes" Then gBk.aPets(iIndex).bIsolate = True Else gBk.aPets(iIndex).bIsolate = False
                    gBk.aPets(iIndex).bGroom = IIf((viewPets.GetRowCellValue(iRow, "groom") = "Y"), True, False)

                    'check that medication is set if necessary
                    '==========================================
                    If sDirection = "Next" Then

                        ' On Next, ticking medication without stored notes blocks the step; the
                        ' user must add notes through Modify.
                        If (viewPets.GetRowCellValue(iRow, "medication") = "Yes") And (sMedNotes = "") Then
                            MsgBox("Medication is required for " & viewPets.GetRowCellValue(iRow, "pet_name") & " but there are no medication notes." & vbCrLf &
                                   "Select the pet and click on 'Modify' to enter medication notes.", MsgBoxStyle.Exclamation)
                            Return False
                        End If

                        ' A long-term medication flag of "Y" on the pet without medication on this
                        ' booking only asks, and Yes continues.
                        If viewPets.GetRowCellValue(iRow, "medication") <> "Yes" And sLongTermMeds = "Y" Then
                            aResult = MsgBox("The long-term medication flag is set for " & viewPets.GetRowCellValue(iRow, "pet_name") & " but medication is not set for this booking." & vbCrLf &
                                             "Is it OK to continue?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                            If aResult = vbNo Then Return False
                        End If
                    End If

                ElseIf gBk.sBookingType = "Grooming" Or gBk.sBookingType = "Hydrotherapy" Or gBk.sBookingType = "Walking" Or gBk.sBookingType = "Day Camp" Then
                    'do nothing, times are entered directly in the pet list

                ElseIf gBk.sBookingType = "Training" Then
                    gBk.aPets(iIndex).dStartDate = gBk.dStartDate
                    gBk.aPets(iIndex).dEndDate = gBk.dEndDate

                    ' Training pets get sTrainingTime as both start and end time.
                    gBk.aPets(iIndex).dStartTime = sTrainingTime
                    gBk.aPets(iIndex).dEndTime = sTrainingTime
                    gBk.aPets(iIndex).idays = DateDiff("d", gBk.aPets(iIndex).dStartDate, gBk.aPets(iIndex).dEndDate) + 1

                ElseIf gBk.sBookingType = "Clubs" Then
                    gBk.aPets(iIndex).dStartDate = gBk.dStartDate
                    gBk.aPets(iIndex).dEndDate = gBk.dEndDate

                    gBk.aPets(iIndex).dStartTime = gBk.dStartTime
                    ' Club pets use the booking start time for both start and end, and take the
                    ' booking's day count unchanged.
                    gBk.aPets(iIndex).dEndTime = gBk.dStartTime
                    gBk.aPets(iIndex).idays = gBk.idays
                End If
                iIndex = iIndex + 1
            End If
        Next


        If gBk.sBookingType = "Training" Then
            ' Compares the rebuilt count against the places worked out earlier; going over only
            ' asks.
            If iRemaining - iIndex < 0 Then
                aResult = MsgBox("You are trying to book " & iIndex & " places but there are " & iRemaining & " available." & vbCrLf &
                                 "Is it OK to continue?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If aResult = MsgBoxResult.No Then Return False
            End If
        End If

        ' The booking-level period is overwritten only when moving on or when at least one pet is
        ' ticked.
        If sDirection = "Next" Or iIndex > 0 Then

            'booking start and end date (only for Boarding)
            If gBk.sBookingType = "Boarding" Then
                If dClosedStart <> New Date(1970, 1, 1) Then '1st Jan 1970 means no pets booked yet
                    gBk.dStartDate = dClosedStart   'overwrite initial date ranges created in frmbooking (from diary view) with starting 'in' date
                    gBk.dEndDate = dClosedEnd
                    gBk.dStartTime = dClosedStartTime   'overwrite initial times created in frmbooking (from diary view) with starting 'in' time
                    gBk.dEndTime = dClosedEndTime
                End If
            End If
        End If

        'pets are selected so keep track of variable sales item data

        gBk.sCustom1 = txtCustom1.Text
        ' Saved on every successful return in either direction; an early False return skips this
        ' copy.
        gBk.sCustom2 = txtCustom2.Text
        gBk.sCustom3 = txtCustom3.Text
        gBk.sCustom4 = txtCustom4.Text
        gBk.sCustom5 = txtCustom5.Text
        gBk.sCustom6 = txtCustom6.Text
        gBk.sCustom7 = txtCustom7.Text
        gBk.sCustom8 = txtCustom8.Text
        gBk.sCustom9 = txtCustom9.Text

        Return True
    End Function

    ''' <summary>
    ''' The form closes with No whatever fn_remember returns, after storing the current selections.
    ''' </summary>
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        If fn_remember("Back") Then
            Me.DialogResult = Windows.Forms.DialogResult.No
        Else
            Me.DialogResult = Windows.Forms.DialogResult.No
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' On False the form stays open so the user can fix the flagged row or answer differently.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        If fn_remember("Next") Then Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub mnuAdd_Click(sender As Object, e As EventArgs) Handles mnuAdd.ItemClick
        Dim aResult As DialogResult

        ' The True argument is passed along with the pet-edit permission; an unauthorised user
        ' leaves with nothing changed.
        If Not fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) Then Exit Sub

        aResult = frmXPetDetails.ShowDialog("Add", gBk.iCustNo)
        If aResult = DialogResult.OK Then
            ' Clears the focused row before storing and reloading the grid.
            viewPets.FocusedRowHandle = -1
            ' Stores the current ticks and dates into gBk through the Back path, which skips the
            ' Next-only checks, before pr_load_data rebuilds the grid; its result is not used.
            fn_remember("Back")
            ' bIgnoreChange stays raised while the grid is reloaded and is cleared afterwards,
            ' with BeginSort/EndSort holding back re-sorting until the reload and refresh finish.
            bIgnoreChange = True
            viewPets.BeginSort()
            Call pr_load_data()
            pr_refresh()
            viewPets.EndSort()
            bIgnoreChange = False
        End If
    End Sub

    Private Sub mnuModify_Click(sender As Object, e As EventArgs) Handles mnuModify.ItemClick
        Dim aResult As DialogResult
        Dim iCustNo, iPetNo As Integer

        If viewPets.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) Then Exit Sub

        iCustNo = gBk.iCustNo
        iPetNo = viewPets.GetFocusedRowCellValue("pet_no")

        aResult = frmXPetDetails.ShowDialog("Modify", iCustNo, iPetNo)
        If aResult = DialogResult.OK Then
            viewPets.FocusedRowHandle = -1
            fn_remember("Back")
            bIgnoreChange = True
            viewPets.BeginSort()
            Call pr_load_data()
            pr_refresh()
            viewPets.EndSort()
            bIgnoreChange = False
        End If
    End Sub

    Private Sub mnuRemove_Click(sender As Object, e As EventArgs) Handles mnuRemove.ItemClick
        Dim iPetNo As Integer

        If viewPets.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_access_allowed(access_index.C_ACCESS_PETS_DELETE, True) Then Exit Sub

        iPetNo = viewPets.GetFocusedRowCellValue("pet_no")
        ' Continues only when fn_delete returns vbOK.
        If fn_delete("tblpet", "pet_no", iPetNo) = vbOK Then
            ' Unticks the deleted pet first, so the fn_remember call that follows does not carry
            ' it into gBk.aPets.
            viewPets.SetFocusedRowCellValue("book_in", "")
            fn_remember("Back")
            bIgnoreChange = True
            viewPets.BeginSort()
            Call pr_load_data()
            pr_refresh()
            viewPets.EndSort()
            bIgnoreChange = False
        End If
    End Sub
End Class
End Namespace
