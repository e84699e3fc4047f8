' Drives the services dialog of a booking. The caller passes an action through ShowDialog, and the
' Load handler then restores the saved layout and fills the pet, service and pickup/drop-off
' lists. Load also merges per-date services, transport points and notes from a working copy of the
' pets back into the shared booking gBk. For a new booking it spreads the booking-level pickup and
' drop-off onto the service dates, and for a modified boarding booking pr_extended_booking offers
' to copy daily services onto dates added by lengthening the stay. Closing saves the layout and
' splitter position and disposes the form.
Namespace PA
Partial Class frmXService
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Stores the action before the modal show because the Load handler runs inside
    ''' MyBase.ShowDialog and tests pAction for "Add" and "Modify".
    ''' </summary>
    Public Overloads Function ShowDialog(ipAction As String) As DialogResult
        pAction = ipAction
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmService_Activated(sender As Object, e As EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' Layout is saved before Dispose, so the grid and splitter state are read while the controls
    ''' still exist.
    ''' </summary>
    Private Sub frmXService_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        pr_save_grid(Me, viewService, "")
        pr_ini_write(Name, "splitter", CStr(splitter.SplitterPosition))
        Dispose()
    End Sub

    Private Sub frmService_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim X, Y As Integer
        pr_load_form(Me)
        pr_load_grid(Me, viewService, "")
        barStatus.Visible = True

        ' An empty value means no position was saved yet, so the designer's splitter position
        ' stays.
        Dim sVal As String = fn_ini_read(Name, "splitter")
        If sVal <> "" Then splitter.SplitterPosition = CInt(sVal)
        ssLastDay.Caption = ""
        grpMain.Text = gBk.sBookingType
        ssInsurer.Caption = ""
        Text = "Services (" & gBk.sCustTitle & " " & gBk.sCustSurname & ")"

        pr_version(Me)

        Dim dr As OleDb.OleDbDataReader
        ' Only training bookings fill aTraining, with each day recorded for the booked training
        ' item.
        If gBk.sBookingType = "Training" Then
            dr = fn_select("select td_date from tbltrainday where td_ti_no=" & gBk.iTrainItemNo)
            Do While dr.Read
                aTraining.Add(dr!td_date)
            Loop
            dr.Close()
        End If

        lstUnits.SelectedIndex = 0
        lstFrequency.SelectedIndex = 0

        ' aPets is sized to the same upper bound as gBk.aPets and filled from it, so the dialog
        ' edits this working array and the results are copied back into gBk further down.
        ReDim aPets(UBound(gBk.aPets))
        gBk.aPets.CopyTo(aPets, 0)
        pr_allocate_space()
        pr_load_pet()
        pr_load_service()

        dr = fn_select("select pickup_no, pickup_zonecode from tblpickup where pickup_inactive <> 'Y' order by pickup_zonecode")
        Do While dr.Read
            pickup.Items.Add(New comboPair(dr(0), CStr(dr(1))))
            dropoff.Items.Add(New comboPair(dr(0), CStr(dr(1))))
        Loop
        dr.Close()

        ' A blank entry with value 0 goes first in both lists, matching the 0 that gBk uses for no
        ' pickup or drop-off.
        pickup.Items.Insert(0, New comboPair(0, ""))
        dropoff.Items.Insert(0, New comboPair(0, ""))

        ' Selects the entry whose value equals the booking's pickup number; if none matches, the
        ' editor is left unset.
        If gBk.iPickupNo > 0 Then
            For X = 0 To pickup.Items.Count - 1
                If gBk.iPickupNo = CInt(CType(pickup.Items(X), comboPair).Value) Then
                    cmbPickup.EditValue = CType(pickup.Items(X), comboPair)
                    Exit For
                End If
            Next X
        End If
        If gBk.iDropOffNo > 0 Then
            For X = 0 To dropoff.Items.Count - 1
                If gBk.iDropOffNo = CInt(CType(dropoff.Items(X), comboPair).Value) Then
                    cmbDropoff.EditValue = CType(dropoff.Items(X), comboPair)
                    Exit For
                End If
            Next X
        End If

        If gBk.sBookingType = "Boarding" Then
            pr_initialise_run_dates("")
        Else
            pr_initialise_run_dates("Y")
        End If
        pr_reload_run_dates(aPets)

        ' Copies per-date service codes, pickup and drop-off back from working pets whose
        ' bServices flag is set, matching pets by number and services by date. bPicked and
        ' bDroppedOff record whether any matched date already had a transport point. Like every
        ' loop here, the bounds stop at UBound - 1, so the top array slot is not visited.
        Dim bPicked, bDroppedOff As Boolean
        bPicked = False
        bDroppedOff = False
        For X = 0 To UBound(gBk.aPets) - 1
            For Y = 0 To UBound(aPets) - 1
                If gBk.aPets(X).iPetno = aPets(Y).iPetno And aPets(Y).bServices Then
                    For i = 0 To UBound(gBk.aPets(X).aServices) - 1
                        For z = 0 To UBound(aPets(Y).aServices) - 1
                            If gBk.aPets(X).aServices(i).dDate = aPets(Y).aServices(z).dDate Then
                                gBk.aPets(X).aServices(i).sSrvCodes = aPets(Y).aServices(z).sSrvCodes
                                gBk.aPets(X).aServices(i).iPickupNo = aPets(Y).aServices(z).iPickupNo
                                gBk.aPets(X).aServices(i).iDropoffNo = aPets(Y).aServices(z).iDropoffNo
                                If Not bPicked Then bPicked = aPets(Y).aServices(z).iPickupNo > 0
                                If Not bDroppedOff Then bDroppedOff = aPets(Y).aServices(z).iDropoffNo > 0
                            End If
                        Next z
                    Next i
                End If
                ' Notes are replaced as a whole array, and only for pets flagged bNotes.
                If gBk.aPets(X).iPetno = aPets(Y).iPetno And aPets(Y).bNotes Then
                    gBk.aPets(X).aNotes = aPets(Y).aNotes
                End If
            Next Y
        Next X

        If gBk.sBookingType = "Boarding" And gBk.sDay <> "Y" Then
            mnuPickupSetAll.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            mnuDropoffSetAll.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
        ' For a new booking with no per-date transport yet, the booking-level pickup and drop-off
        ' are applied. A day booking (sDay = "Y") gets them on every date. Otherwise pickup goes
        ' on the first date and drop-off on the last used slot, UBound - 1.
        If pAction = "Add" Then
            If Not bPicked And gBk.iPickupNo > 0 Then
                For X = 0 To UBound(gBk.aPets) - 1
                    If gBk.sDay <> "Y" Then
                        gBk.aPets(X).aServices(0).iPickupNo = gBk.iPickupNo
                    Else
                        For i = 0 To UBound(gBk.aPets(X).aServices) - 1
                            gBk.aPets(X).aServices(i).iPickupNo = gBk.iPickupNo
                        Next i
                    End If
                Next X
            End If
            If Not bDroppedOff And gBk.iDropOffNo > 0 Then
                For X = 0 To UBound(gBk.aPets) - 1
                    If gBk.sDay <> "Y" Then
                        gBk.aPets(X).aServices(UBound(gBk.aPets(X).aServices) - 1).iDropoffNo = gBk.iDropOffNo
                    Else
                        For i = 0 To UBound(gBk.aPets(X).aServices) - 1
                            gBk.aPets(X).aServices(i).iDropoffNo = gBk.iDropOffNo
                        Next i
                    End If
                Next X
            End If
        End If


        If pAction = "Modify" And gBk.sBookingType = "Boarding" Then pr_extended_booking()

        ' Setting -1 first makes the switch to 0 a real index change even if 0 was already
        ' selected, so the selection handler runs with bLoaded already True.
        lstPet.SelectedIndex = -1
        bLoaded = True
        lstPet.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Reads the stored dates of the booking and compares them with the edited dates held in gBk to
    ''' decide whether the stay was lengthened.
    ''' </summary>
    Private Sub pr_extended_booking()
        Dim dr As OleDb.OleDbDataReader = fn_select("select bk_start_date, bk_end_date, bk_end_time from tblbooking where bk_no=" & gBk.iBkNo)
        dr.Read()
        Dim dNewStartD As Date = dr!bk_start_date
        Dim dNewEndD As Date = dr!bk_end_date
        Dim dNewEndT As Date = dr!bk_end_time
        dr.Close()

        ' Continues only when the edited range covers the stored one and extends it: same start
        ' with a later end, an earlier start with the same end, or both widened. For a stored
        ' range of 1st–5th, an edited 1st–8th continues, while 2nd–8th exits.
        If gBk.dStartDate = dNewStartD And gBk.dEndDate > dNewEndD Then
        ElseIf gBk.dStartDate < dNewStartD And gBk.dEndDate = dNewEndD Then
        ElseIf gBk.dStartDate < dNewStartD And gBk.dEndDate > dNewEndD Then
        Else
            Exit Sub
        End If

        If MsgBox("It looks like you are extending this booking." & vbCrLf &
                  "Would you like any daily services to be automatically added ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Dim bAdded As Boolean = False

        ' For each service and pet, the first pass checks the dates inside the stored range, and
        ' the service qualifies (bAllSvDays) only if every such date carries it with the same unit
        ' count. When preference 138 is set, a missing service on the stored end date stops the
        ' scan without clearing the flag, so earlier matches still count.
        For srv As Integer = 0 To UBound(gBk.avServices) - 1
            For pet As Integer = 0 To UBound(gBk.aPets) - 1
                Dim bAllSvDays As Boolean = False
                Dim iUnits As Integer = -1
                For sv As Integer = 0 To UBound(gBk.aPets(pet).aServices) - 1
                    If gBk.aPets(pet).aServices(sv).dDate < dNewStartD Then Continue For
                    If gBk.aPets(pet).aServices(sv).dDate > dNewEndD Then
                        Continue For
                    Else
                        ' A position of 0 means the code is absent; otherwise the position is
                        ' passed to fn_service_units to read that service's unit count.
                        Dim iPos As Integer = fn_InStrService(1, gBk.aPets(pet).aServices(sv).sSrvCodes, gBk.avServices(srv).srv_code)
                        If iPos = 0 Then
                            If gBk.aPets(pet).aServices(sv).dDate = dNewEndD And gPrefs(138) = "Y" Then
                            Else
                                bAllSvDays = False
                            End If
                            Exit For
                        Else
                            bAllSvDays = True
                            Dim iNewU As Integer = fn_service_units(iPos, gBk.aPets(pet).aServices(sv).sSrvCodes)
                            If iUnits = -1 Then
                                iUnits = iNewU
                            ElseIf iNewU <> iUnits Then
                                bAllSvDays = False
                                Exit For
                            End If
                        End If
                    End If
                Next sv
                ' With preference 138 set, a pet leaving before gTimeThreshold gets no service
                ' added on its last used date; day boarding bookings are exempt.
                Dim bMorningOnlyEnd As Boolean = gPrefs(138) = "Y" AndAlso fn_timeD(gBk.aPets(pet).dEndTime) < CDate(gTimeThreshold)
                If gBk.sBookingType = "Boarding" And gBk.sDay = "Y" Then bMorningOnlyEnd = False

                If bAllSvDays Then
                    For sv As Integer = 0 To UBound(gBk.aPets(pet).aServices) - 1
                        ' The second pass adds the service to dates before the stored start or on
                        ' or after the stored end, skipping dates that already have it. With
                        ' iUnits of 1 only the code and two spaces are appended; with 2, the code
                        ' is followed by "(2)" and two spaces.
                        If gBk.aPets(pet).aServices(sv).dDate < dNewStartD _
                           OrElse gBk.aPets(pet).aServices(sv).dDate >= dNewEndD Then

                            Dim iPos As Integer = fn_InStrService(1, gBk.aPets(pet).aServices(sv).sSrvCodes, gBk.avServices(srv).srv_code)
                            If iPos = 0 Then
                                If bMorningOnlyEnd AndAlso sv = UBound(gBk.aPets(pet).aServices) - 1 Then
                                ElseIf iUnits = 1 Then
                                    gBk.aPets(pet).aServices(sv).sSrvCodes &= gBk.avServices(srv).srv_code & "  "
                                    bAdded = True
                                Else
                                    gBk.aPets(pet).aServices(sv).sSrvCodes &= gBk.avServices(srv).srv_code & "(" & iUnits & ")  "
                                    bAdded = True
                                End If
                            End If
                        End If
                    Next sv
                End If
            Next pet
        Next srv

        ' The prompt appears only if at least one date actually received a service.
        If bAdded Then
            MsgBox("Services added, please check they are correct for all pets in the booking.")
        End If
    End Sub

    ''' <summary>
    ''' Runs in the Load handler before pr_load_pet and pr_load_service, setting up service dates
    ''' first and then service notes.
    ''' </summary>
    Private Sub pr_allocate_space()
        pr_initialise_service_dates()
        pr_initialise_service_notes()
    End Sub

End Class
End Namespace
