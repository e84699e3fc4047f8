' Builds and edits a per-day service grid for each pet in a booking. pr_reset_table turns the
' selected pet's days into grid rows. The pet list picks whose rows are shown, and the service
' list picks which service code the Apply and Clear menu items write, with units, into chosen
' rows. pr_refresh then copies each row's code into a running services text, so one day can
' collect several services as the user switches between them. Changing pet passes the outgoing
' pet's index to pr_store before rebuilding the grid, and the all-pets options repeat an action by
' selecting each pet in turn.
Imports DevExpress.XtraEditors.Repository

Namespace PA
Partial Public Class frmXService
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Declarations "

#End Region

#Region " Events "

    Private Sub pr_reset_table()
        Dim ii As Integer
        Dim dteDate As Date
        Dim sDay As String
        Dim sPeak As String
        Dim iPickup, iDropoff As Integer
        Dim bOK As Boolean

        ' Each grid row is a day of the selected pet. avarDates and avarPeak keep every day by
        ' service index, even days that get no row, so a grid row index need not equal idx.
        Dim iKey As Integer = lstPet.SelectedIndex
        ReDim avarDates(gBk.aPets(iKey).idays)
        ReDim avarPeak(gBk.aPets(iKey).idays)
        aServ.Clear()
        ' The loop runs from 0 to idays - 1, while the ReDim above gives the arrays an upper bound
        ' of idays, which leaves one extra slot.
        For idx As Integer = 0 To gBk.aPets(iKey).idays - 1
            dteDate = gBk.aPets(iKey).aServices(idx).dDate
            sPeak = gBk.aPets(iKey).aServices(idx).sPeak
            iPickup = gBk.aPets(iKey).aServices(idx).iPickupNo
            iDropoff = gBk.aPets(iKey).aServices(idx).iDropoffNo

            avarDates(idx) = dteDate
            avarPeak(idx) = sPeak
            sDay = fn_dayofweek(dteDate)

            ' bOK decides whether the day gets a row. Day boarding needs a run on that date with
            ' an empty sGap. Training, clubs and resource-based types need a matching date in
            ' their own list. Any other type, including overnight boarding, keeps every day.
            If gBk.sBookingType = "Boarding" And gBk.sDay = "Y" Then
                bOK = False
                For ii = 0 To UBound(gBk.aPets(iKey).aRuns) - 1
                    If gBk.aPets(iKey).aRuns(ii).dDate = dteDate And gBk.aPets(iKey).aRuns(ii).sGap = "" Then
                        bOK = True
                        Exit For
                    End If
                Next

            ElseIf gBk.sBookingType = "Training" Then
                bOK = False
                For ii = 0 To aTraining.Count - 1
                    If aTraining.Item(ii) = dteDate Then
                        bOK = True
                        Exit For
                    End If
                Next

            ElseIf gBk.sBookingType = "Clubs" Then
                bOK = False
                For ii = 0 To gBk.iClubCount - 1
                    If gBk.aClubs(ii).dDate = dteDate Then
                        bOK = True
                        Exit For
                    End If
                Next

            ElseIf gBk.sBookingType = "Grooming" Or gBk.sBookingType = "Hydrotherapy" Or
                        gBk.sBookingType = "Walking" Or gBk.sBookingType = "Day Camp" Then
                bOK = False
                ' Unlike the runs loop above, this loop includes the upper bound of aResources.
                For ii = 0 To UBound(gBk.aPets(iKey).aResources)
                    If gBk.aPets(iKey).aResources(ii).dDate = dteDate Then
                        bOK = True
                        Exit For
                    End If
                Next

            Else
                bOK = True
            End If

            ' A peak flag of "P" adds " (gRate1)" to the day label, "L" adds " (gRate2)", and
            ' anything else adds nothing. Pickup and dropoff numbers are shown as their repository
            ' descriptions.
            If bOK Then aServ.Add(New Record("", 0, dteDate, sDay,
                    IIf(sPeak = "P", " (" & gRate1 & ")", IIf(sPeak = "L", " (" & gRate2 & ")", "")), "", fn_get_repository_description(pickup, iPickup), fn_get_repository_description(dropoff, iDropoff)))

        Next
        ' Clearing DataSource before reassigning the same aServ list makes the grid rebind to the
        ' rebuilt contents.
        gcService.DataSource = Nothing
        gcService.DataSource = aServ

    End Sub

    Private Sub pr_load_pet()
        Dim i As Integer
        Dim rdo As OleDb.OleDbDataReader

        lstPet.Items.Clear()
        For i = 0 To UBound(gBk.aPets) - 1
            ' The pet number is concatenated into the SQL. The query runs once per pet only to get
            ' the breed for the list caption.
            rdo = fn_select("select breed_desc, pet_pins_no from tblbreed, tblpet " &
                            "where pet_breed_no=breed_no and pet_no=" & gBk.aPets(i).iPetno)
            rdo.Read()
            lstPet.Items.Add(gBk.aPets(i).sPetName & "   (" & rdo.Item("breed_desc") & ")")
            rdo.Close()

            ' Every pet is compared with the first pet, so one mismatch in start or end date or
            ' time hides the all-pets box. This routine only ever hides the box and never shows
            ' it.
            If i > 0 Then
                ' only show "all pets" if every pet has same START & END times
                If gBk.aPets(i).dStartDate <> gBk.aPets(0).dStartDate Then chkAllPets.Visible = False
                If gBk.aPets(i).dEndDate <> gBk.aPets(0).dEndDate Then chkAllPets.Visible = False
                If fn_timeD(gBk.aPets(i).dStartTime) <> fn_timeD(gBk.aPets(0).dStartTime) Then chkAllPets.Visible = False
                If fn_timeD(gBk.aPets(i).dEndTime) <> fn_timeD(gBk.aPets(0).dEndTime) Then chkAllPets.Visible = False
            End If
        Next
        ' Pet loops here stop at UBound - 1, so an upper bound of 1 means a single pet, and
        ' all-pets is pointless.
        If UBound(gBk.aPets) = 1 Then chkAllPets.Visible = False

    End Sub

    Private Sub pr_load_service()
        Dim i As Integer
        Dim bGroom As Boolean = False

        ' Overnight or day boarding may include grooming. If any pet is flagged for grooming,
        ' grooming services are listed alongside boarding ones.
        If gBk.sBookingType = "Boarding" Then
            For i = 0 To UBound(gBk.aPets) - 1
                If gBk.aPets(i).bGroom Then bGroom = True
            Next
        End If

        lstService.Items.Clear()
            For i = 0 To UBound(gBk.avServices)
                ' Both sides go through fn_dbbktype, so the booking type text is compared in its
                ' stored form. Inactive services ("Y") are left out.
                If gBk.avServices(i).srv_bk_type = fn_dbbktype(gBk.sBookingType) Or (gBk.avServices(i).srv_bk_type = fn_dbbktype("Grooming") And bGroom) Then
                    If gBk.avServices(i).srv_inactive <> "Y" Then
                        lstService.Items.Add(gBk.avServices(i).srv_code)
                    End If
                End If
            Next
    End Sub

    Private Sub pr_load_insurer()
        Dim rdo As OleDb.OleDbDataReader

        ssInsurer.Caption = ""
        ' The insurer is only looked up when the trading name contains this text, compared
        ' case-insensitively. Otherwise the caption stays empty.
        If InStr(gTradingName, "mink farm", CompareMethod.Text) = 0 Then Exit Sub
        rdo = fn_select("select pins_name from tblpetinsurer, tblpet where pins_no=pet_pins_no and pet_no=" & gBk.aPets(lstPet.SelectedIndex).iPetno)
        If rdo.Read Then ssInsurer.Caption = rdo.Item("pins_name")
        rdo.Close()

    End Sub

    Private Sub lstPet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPet.SelectedIndexChanged
        Dim iKey As Integer

        ' The handler does nothing until the form has finished loading, so list setup does not
        ' trigger storing or rebuilding.
        If Not bLoaded Then Exit Sub

        ' The previous pet's grid must be stored before iLastPet moves on and pr_reset_table
        ' replaces aServ. Otherwise edits to that pet would be lost. A value below 0 means no pet
        ' was shown yet.
        If iLastPet >= 0 Then pr_store(iLastPet)
        iLastPet = lstPet.SelectedIndex

        pr_load_insurer()
        pr_reset_table()
        pr_reload()
        pr_reset()

        iKey = lstPet.SelectedIndex
        With gBk.aPets(iKey)
            ' The caption is also read by pr_apply as the flag to skip the last day, so it is only
            ' set for multi-day overnight boarding, and cleared for other overnight boarding.
            If gBk.sBookingType = "Boarding" And gBk.sDay <> "Y" Then
                If .idays > 1 Then
                    If gPrefs(138) = "Y" Then
                        ' Example: with a threshold of 10:00 and an end time of 09:30 on a
                        ' three-day stay, with preference 138 set to "Y", the caption is set and
                        ' Apply leaves the last row alone.
                        If fn_timeD(.dEndTime) < CDate(gTimeThreshold) Then
                            ssLastDay.Caption = "This pet leaves before " & gTimeThreshold & " on its last day. Clicking 'Apply' will not set the last day."
                        Else
                            ssLastDay.Caption = ""
                        End If
                    Else
                        ssLastDay.Caption = ""
                    End If
                Else
                    ssLastDay.Caption = ""
                End If
            End If
        End With

        ' Selecting the first service fires lstService_SelectedIndexChanged, which sets the grid
        ' captions and units for it.
        If lstService.SelectedIndex = -1 And lstService.Items.Count > 0 Then
            lstService.SelectedIndex = 0
        End If

    End Sub

    Private Sub lstService_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstService.SelectedIndexChanged
        If lstService.SelectedItem Is Nothing Then Exit Sub

        viewService.Columns("srv_code").Caption = lstService.SelectedItem
        ' The check editor shows a row as checked when its code cell equals the selected service
        ' code, so it follows the current service.
        editServiceOn.ValueChecked = lstService.SelectedItem
        editServiceOn.Caption = lstService.SelectedItem
        grpNotes.Text = lstService.SelectedItem & " Notes"

        pr_reset()
        ' Units go back to the first entry each time the service changes.
        lstUnits.SelectedIndex = 0

        pr_refresh_combo()
    End Sub

    Private Sub pr_refresh_combo()
        Dim rdo As OleDb.OleDbDataReader
        Dim sBillType As String = ""

        ' Single quotes in the code are doubled so the SQL literal stays valid.
        rdo = fn_select("select * from tblservice where srv_code='" & Replace(CStr(lstService.SelectedItem), "'", "''") & "'")
        If rdo.Read Then sBillType = rdo.Item("srv_bill_type")
        rdo.Close()

        cmb.Visible = False
        lblCombo.Visible = False

        ' Only bill type "R" (billed by run size) shows the run-size combo, preselected with the
        ' pet's current run size.
        If sBillType = "R" Then
            cmb.Visible = True
            lblCombo.Visible = True
            lblCombo.Text = "Run Size for " & gBk.aPets(lstPet.SelectedIndex).sPetName
            pr_runsize_combo(gBk.aPets(lstPet.SelectedIndex).iRunSize)
        End If

        ' The label is right-aligned against the combo with a 5-pixel gap, whatever its text
        ' width.
        lblCombo.Left = cmb.Left - lblCombo.Width - 5

    End Sub

    Private Sub pr_runsize_combo(ByVal iKey As Integer)
        Dim i As Integer
        Dim rdo As OleDb.OleDbDataReader

        cmb.Properties.Items.Clear()
        rdo = fn_select("select rs_no, rs_desc from tblrunsize order by rs_desc")

        ' Each entry pairs rs_no as the value with rs_desc as the text, sorted by description.
        While rdo.Read
            cmb.Properties.Items.Add(New comboPair(rdo.Item(0), rdo.Item(1)))
        End While
        rdo.Close()

        ' A run size of 0 or less counts as not chosen, so nothing is selected.
        If iKey > 0 Then
            For i = 0 To cmb.Properties.Items.Count - 1
                If iKey = CInt(CType(cmb.Properties.Items(i), comboPair).Value) Then
                    cmb.SelectedIndex = i
                    Exit For
                End If
            Next
        Else
            cmb.SelectedIndex = -1
        End If

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        ' The current pet's grid is stored and the service list saved before leaving, so going
        ' back keeps the edits.
        pr_store(lstPet.SelectedIndex)
        pr_save_service_list()
        If fn_remember("Back") Then Me.DialogResult = DialogResult.No
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        Dim iPickup As Integer
        Dim iDropoff As Integer
        Dim iLocation As Integer

        pr_store(lstPet.SelectedIndex)
        pr_save_service_list()

        ' check pickups and drop off - only one of each can be selected for the booking
        gBk.iPickupNo = -1
        gBk.iDropOffNo = -1
        iPickup = -1
        iDropoff = -1
        For i As Integer = 0 To UBound(gBk.aPets) - 1
            For ii As Integer = 0 To UBound(gBk.aPets(i).aServices) - 1
                For iii As Integer = 0 To UBound(gBk.aPets(i).aRuns) - 1
                    ' Only service days that have a run on the same date count. Each such run gets
                    ' that day's pickup and dropoff copied to it, including 0 or negative values
                    ' for none.
                    If gBk.aPets(i).aServices(ii).dDate = gBk.aPets(i).aRuns(iii).dDate Then
                        ' pick up
                        iLocation = gBk.aPets(i).aServices(ii).iPickupNo
                        If iLocation > 0 Then
                            ' Every positive location must match the first one found across all
                            ' pets. For example, pickup 3 on one day and 5 on another shows the
                            ' message and leaves the dialog open.
                            If iPickup > 0 And iPickup <> iLocation Then
                                MsgBox("You have selected different pickup locations" & vbNewLine & "Please make sure they are all the same for the booking.", vbInformation)
                                Exit Sub
                            End If
                            iPickup = iLocation
                            gBk.iPickupNo = iLocation
                        End If
                        gBk.aPets(i).aRuns(iii).iPickupNo = iLocation

                        ' drop-off 
                        iLocation = gBk.aPets(i).aServices(ii).iDropoffNo
                        If iLocation > 0 Then
                            If iDropoff > 0 And iDropoff <> iLocation Then
                                MsgBox("You have selected different dropoff locations" & vbNewLine & "Please make sure they are all the same for the booking.", vbInformation)
                                Exit Sub
                            End If
                            iDropoff = iLocation
                            gBk.iDropOffNo = iLocation
                        End If
                        gBk.aPets(i).aRuns(iii).iDropoffNo = iLocation

                    End If
                Next

            Next
        Next

        ' fn_check_runsize returns a pet name when a run-size-billed service lacks a run size.
        ' Selecting that pet fires the pet-change handler, so the combo shown and focused belongs
        ' to it.
        Dim sRunPet As String = fn_check_runsize()
        If sRunPet <> "" Then
            MsgBox("You have selected a service that Is 'billed by run size'." & vbNewLine & "Please choose a run size for '" & sRunPet & "'.", vbInformation)
            For i As Integer = 0 To UBound(gBk.aPets) - 1
                If gBk.aPets(i).sPetName = sRunPet Then
                    lstPet.SelectedIndex = i
                    Exit For
                End If
            Next
            cmb.Focus()
        Else
            If fn_remember("Next") Then Me.DialogResult = DialogResult.Yes
        End If
    End Sub

    Private Function fn_remember(ByVal sDirection As String) As Boolean
        ' This always allows leaving, so Back and Next are never blocked here.
        Return True
    End Function
    Private Sub mnuApply_Click(sender As Object, e As EventArgs) Handles mnuApply.ItemClick
        Dim iStart As Integer = 0
        Dim iStep As Integer = 1
        Dim sDay As String = ""
        Dim iOneDay As Integer = -1
        Dim iFirstX As Integer = -1
        Dim iLastX As Integer = -1
        Dim sX As String = ""

        ' Pickup and dropoff are always applied with the first units entry.
        If lstService.SelectedItem = "PICKUP" Or lstService.SelectedItem = "DROPOFF" Then lstUnits.SelectedIndex = 0

        ' The frequency index maps to a start row and step (every day, every 2nd or 3rd with
        ' offsets), a single row (first, second-last, last), a weekday name, or a first-X or
        ' last-X day count. Example: case 2 starts at row 1 with step 2, which gives rows 1, 3 and
        ' 5.
        Select Case lstFrequency.SelectedIndex
            Case 0
                iStep = 1
            Case 1
                iStep = 2
            Case 2
                iStep = 2
                iStart = 1
            Case 3
                iStep = 3
            Case 4
                iStep = 3
                iStart = 1
            Case 5
                iStep = 3
                iStart = 2
            Case 6
                iOneDay = 0
            Case 7
                ' Second-last needs at least three rows. With 5 rows it targets row 3.
                If viewService.RowCount > 2 Then
                    iOneDay = viewService.RowCount - 2
                Else
                    Exit Sub
                End If

            Case 8
                iOneDay = viewService.RowCount - 1
            Case 9
                sDay = fn_monday()
            Case 10
                sDay = fn_tuesday()
            Case 11
                sDay = fn_wednesday()
            Case 12
                sDay = fn_thursday()
            Case 13
                sDay = fn_friday()
            Case 14
                sDay = fn_saturday()
            Case 15
                sDay = fn_sunday()
            Case 16
                ' Cancelled or non-numeric input stops the action without changing any rows.
                sX = InputBox("Please enter (first) number of days:", , , -1, -1)
                If sX = "" Then Exit Sub
                If Not IsNumeric(sX) Then Exit Sub
                iFirstX = CInt(sX)
                ' A non-empty sDay turns off the empty-means-every-row test. Because iLastX or
                ' iFirstX keeps its default of -1, only the row-position test for the entered
                ' count can select rows.
                sDay = "xxx"
            Case 17
                sX = InputBox("Please enter (last) number of days:", , , -1, -1)
                If sX = "" Then Exit Sub
                If Not IsNumeric(sX) Then Exit Sub
                iLastX = CInt(sX)
                sDay = "xxx"

        End Select

        If chkAllPets.Checked Then
            Dim iStore As Integer = lstPet.SelectedIndex
            ' Setting SelectedIndex fires the pet-change handler, which stores the previous pet
            ' and rebuilds the grid for pet i before the change is applied and stored. Restoring
            ' iStore afterwards reloads the original pet.
            For i = 0 To lstPet.ItemCount - 1
                lstPet.SelectedIndex = i
                pr_apply(iOneDay, iStart, iStep, sDay, iFirstX, iLastX)
                pr_store(i)
            Next
            lstPet.SelectedIndex = iStore
        Else
            pr_apply(iOneDay, iStart, iStep, sDay, iFirstX, iLastX)
        End If

    End Sub
    Private Sub pr_apply(ByVal iOneDay As Integer, ByVal iStart As Integer, ByVal iStep As Integer, ByVal sDay As String, iFirstX As Integer, iLastX As Integer)
        Dim i As Integer

        ' A non-negative iOneDay writes just that row and ignores the step and day filters.
        If iOneDay >= 0 Then
            viewService.SetRowCellValue(iOneDay, "srv_code", lstService.SelectedItem)
            viewService.SetRowCellValue(iOneDay, "units", lstUnits.SelectedItem)
        Else
            ' A non-empty last-day caption, set only by the pet-change handler, makes the loop
            ' stop one row early so the last day is untouched. Last-X is then counted from the
            ' second-last row. Example: with 7 rows and X = 2, rows 4 and 5 are set.
            If ssLastDay.Caption <> "" Then
                For i = iStart To viewService.RowCount - 2 Step iStep
                    If sDay = "" Or sDay = viewService.GetRowCellValue(i, "srv_day") Or
                      i < iFirstX Or viewService.RowCount - 2 - i < iLastX Then
                        viewService.SetRowCellValue(i, "srv_code", lstService.SelectedItem)
                        viewService.SetRowCellValue(i, "units", lstUnits.SelectedItem)
                    End If
                Next i
            Else
                ' Example: with 7 rows and last X = 2, 6 - i < 2 selects rows 5 and 6. First X = 3
                ' selects rows 0 to 2.
                For i = iStart To viewService.RowCount - 1 Step iStep
                    If sDay = "" Or sDay = viewService.GetRowCellValue(i, "srv_day") Or
                    i < iFirstX Or viewService.RowCount - 1 - i < iLastX Then
                        viewService.SetRowCellValue(i, "srv_code", lstService.SelectedItem)
                        viewService.SetRowCellValue(i, "units", lstUnits.SelectedItem)
                    End If
                Next i
            End If
        End If

        ' The services text is updated only after the code cells are written, because pr_refresh
        ' reads them.
        pr_refresh()

    End Sub
    Private Sub mnuClear_Click(sender As Object, e As EventArgs) Handles mnuClear.ItemClick
        If chkAllPets.Checked Then
            Dim iStore As Integer = lstPet.SelectedIndex
            For i = 0 To lstPet.ItemCount - 1
                lstPet.SelectedIndex = i
                pr_clear()
                pr_store(i)
            Next
            lstPet.SelectedIndex = iStore
        Else
            pr_clear()
        End If
    End Sub
    ''' <summary>
    ''' Every row is blanked and its units set to 0. pr_refresh then removes the selected service
    ''' from each row's services text.
    ''' </summary>
    Private Sub pr_clear()
        For i As Integer = 0 To viewService.RowCount - 1
            viewService.SetRowCellValue(i, "srv_code", "")
            viewService.SetRowCellValue(i, "units", 0)
        Next i
        pr_refresh()
    End Sub

    Private Sub pr_refresh()
        Dim i As Integer
        Dim sServices As String
        Dim iFound As Integer
        Dim iFoundEnd As Integer
        Dim sUnits As String

        For i = 0 To viewService.RowCount - 1
            ' The services text holds entries such as "BATH  " or "NAIL(2)  ", each ending in two
            ' spaces. A unit count is shown only above 1.
            sServices = viewService.GetRowCellValue(i, "services")
            iFound = fn_InStrService(1, sServices, lstService.SelectedItem)
            If viewService.GetRowCellValue(i, "srv_code") = "" Then
                If iFound > 0 Then
                    ' The entry is cut from its start to the first space, plus both trailing
                    ' spaces. Example: in "BATH  NAIL(2)  ", removing NAIL gives iFound 7 and
                    ' iFoundEnd 14, and the result is "BATH  ".
                    iFoundEnd = InStr(iFound, sServices, " ")
                    viewService.SetRowCellValue(i, "services", Mid(sServices, 1, iFound - 1) & Mid(sServices, iFoundEnd + 2))
                End If
                viewService.SetRowCellValue(i, "units", 0)
            Else
                sUnits = viewService.GetRowCellValue(i, "units")
                If iFound = 0 Then
                    If sUnits = "0" Or sUnits = "1" Then
                        viewService.SetRowCellValue(i, "services", sServices & lstService.SelectedItem & "  ")
                    Else
                        viewService.SetRowCellValue(i, "services", sServices & lstService.SelectedItem & "(" & sUnits & ")  ")
                    End If
                Else
                    ' An existing entry is rewritten up to its first space while the spaces after
                    ' it are kept, so its position in the text stays the same.
                    iFoundEnd = InStr(iFound, sServices, " ")
                    If sUnits = "0" Or sUnits = "1" Then
                        viewService.SetRowCellValue(i, "services", Mid(sServices, 1, iFound - 1) & lstService.SelectedItem & Mid(sServices, iFoundEnd))
                    Else
                        viewService.SetRowCellValue(i, "services", Mid(sServices, 1, iFound - 1) & lstService.SelectedItem & "(" & sUnits & ")" & Mid(sServices, iFoundEnd))
                    End If
                End If

                ' Units of 0 are raised to 1 after the text is built, so a newly applied service
                ' counts as one unit without showing a count.
                If sUnits = "0" Then viewService.SetRowCellValue(i, "units", "1")

            End If

        Next

    End Sub

#End Region

#Region " Print "

#End Region


End Class
End Namespace
