' Deletes bookings, runs the multi-dialog add/modify booking wizard, and changes a booking's
' status. Status changes come with their database updates, audit entries, reminders and automatic
' emails. The wizard prepares the global gBk record and moves a stage counter through a fixed set
' of dialogs, skipping stages by booking type and status. fn_set_status confirms the change with
' the user, then writes between pr_begin_transaction and pr_commit_transaction, and only
' afterwards raises reminders, stand-by checks and emails. Small helpers detect cursor movement,
' read a web page or text file into a string, and make a random temp table name.
Imports System.Data.OleDb
Imports System.IO

Imports DevExpress.UserSkins
Imports DevExpress.Skins
Imports DevExpress.XtraPrinting

Imports System.Net
Imports System.Drawing.Printing

Namespace PA
Partial Public Module common

    '! MUST BE 1970-01-01

    Public Sub pr_delete_booking_details(iBkNo As Integer)
        ' Removes every child row keyed to the booking across ten tables but keeps the tblbooking
        ' row and its tblinvextra rows, so a booking's details can be cleared while the booking
        ' itself still exists.
        fn_sql_write("delete from tblbookingitem where bi_bk_no=" & iBkNo)
        fn_sql_write("delete from tblserviceitem where si_bk_no=" & iBkNo)
        fn_sql_write("delete from tblservicenote where sn_bk_no=" & iBkNo)
        fn_sql_write("delete from tblrunoccupancy where ro_bk_no=" & iBkNo)
        fn_sql_write("delete from tblinvitem where ii_bk_no=" & iBkNo)
        fn_sql_write("delete from tbldiary where d_bk_no=" & iBkNo)
        fn_sql_write("delete from tblclubday where cd_bk_no=" & iBkNo)
        fn_sql_write("delete from tbldiscount where disc_bk_no=" & iBkNo)
        fn_sql_write("delete from tblbkrun where br_bk_no=" & iBkNo)
        fn_sql_write("delete from tblscheduletask where tsk_bk_no=" & iBkNo)
    End Sub

    Public Sub pr_delete_booking(iBkNo As Integer)
        ' Child rows go first through pr_delete_booking_details, then the booking header and its
        ' invoice extras.
        pr_delete_booking_details(iBkNo)
        fn_sql_write("delete from tblbooking where bk_no=" & iBkNo)
        fn_sql_write("delete from tblinvextra where ie_bk_no=" & iBkNo)
    End Sub

    ' Returns the result of the last dialog in the process
    Public Function pr_booking(sAction As String, Optional sBkType As String = "Boarding", Optional iBkNo As Integer = -1, Optional iCustNo As Integer = 0, Optional dStartDate As Date = #1/1/1970#, Optional dEndDate As Date = #1/1/1970#, Optional sStatus As String = "") As DialogResult

        pr_valid_key()
        ' An iBkNo of -1 means a new booking, and other negatives (the code mentions -2 for a
        ' re-engage) are also treated as new. Zero or more means an existing booking being
        ' modified.
        gBk.iBkNo = iBkNo

        ' Type and status are taken from the parameters only when sAction is exactly "Add". For
        ' "Add Provisional" or a modify, gBk keeps the type it already holds.
        If sAction = "Add" Then
            gBk.sBookingType = sBkType
            gBk.sStatus = sStatus
        End If

        ' Only new bookings are reset here; an existing booking enters the dialogs with gBk as
        ' already loaded.
        If iBkNo < 0 Then
            gBk.bOriginalRates = False

            ' Is a new - a modify
            If iBkNo = -1 Then
                ' Not set from a re-engage (ie.not -2 )
                gBk.idays = 0
                ' Only a plain new booking (-1) clears dates, times, custom fields,
                ' pickup/drop-off and run lock back to the 1970 sentinel or empty. A -2 call keeps
                ' those values but still gets the resets that follow.
                gBk.dStartDate = #1/1/1970#
                gBk.dEndDate = #1/1/1970#
                gBk.dStartTime = #1/1/1970#
                gBk.dEndTime = #1/1/1970#

                gBk.sCustom1 = ""
                gBk.sCustom2 = ""
                gBk.sCustom3 = ""
                gBk.sCustom4 = ""
                gBk.sCustom5 = ""
                gBk.sCustom6 = ""
                gBk.sCustom7 = ""
                gBk.sCustom8 = ""
                gBk.sCustom9 = ""
                gBk.sRunLock = ""
                gBk.iPickupNo = 0
                gBk.sPickupStatus = ""
                gBk.iDropOffNo = 0
                gBk.sDropoffStatus = ""
                ' Allocation default comes from preference 133.
                gBk.sAlloc = gPrefs(133)
                gBk.sDay = ""
            End If

            ' A customer number of 0 is stored as -1.
            If iCustNo <> 0 Then gBk.iCustNo = iCustNo Else gBk.iCustNo = -1
            ' Both dates are copied only when a start date other than the 1970 sentinel is given;
            ' an end date passed on its own is ignored.
            If dStartDate <> #1/1/1970# Then
                gBk.dEndDate = dEndDate
                gBk.dStartDate = dStartDate
            End If
            gBk.sNotes = ""

            ' Default to provisional if required
            If sAction = "Add Provisional" Then gBk.sStatus = "P"

            ' ReDim to (0) leaves a one-element pets array, whereas discounts and extras below are
            ' emptied with ReDim (-1).
            ReDim gBk.aPets(0)

            ' If services or runs fail to load, no dialog is shown, and Return Nothing gives the
            ' caller DialogResult value 0 (None).
            If Not (fn_load_services()) Then Return Nothing
            If Not (fn_load_runs()) Then Return Nothing
            pr_initialise_run_count()

            ReDim gBk.aDiscount(-1)
            ReDim gBk.aExtras(-1)

        End If

        ' iStage picks the dialog: 1 booking, 2 pet, 3 days, 4 diary, 5 service, 6 run, 7 invoice.
        ' A value of 0 ends the loop.
        Dim iStage As Integer = 1
        Dim result As DialogResult

        While iStage <> 0

            ' The first dlg This has been done already so skip it
            If iBkNo >= 0 And iStage = 1 Then

                ' When modifying, Events and Clubs bookings still open on stage 1, and every other
                ' type starts at the pet dialog.
                If gBk.sBookingType = "Events" Then
                ElseIf gBk.sBookingType = "Clubs" Then
                Else
                    iStage = 2
                End If
            End If

            Select Case iStage

                Case 1
                    ' Each dialog answers Yes for next, No for back, OK to finish, or Cancel/Abort
                    ' to quit. Any other result leaves iStage unchanged, so the same dialog shows
                    ' again.
                    result = frmXBooking.ShowDialog(sAction)

                Case 2
                    result = frmXPet.ShowDialog(sAction)

                Case 3
                    result = frmXDays.ShowDialog(sAction)

                Case 4
                    result = frmXDiary.ShowDialog(sAction)

                Case 5
                    result = frmXService.ShowDialog(sAction)

                Case 6
                    result = frmXRun.ShowDialog(sAction)

                Case 7
                    result = frmXInvoice.ShowDialog(sAction)

            End Select


            ' Cancel and Abort both end the wizard. The alert is skipped for P and S bookings and
            ' shown only when preference 103 is "Y".
            If result = DialogResult.Cancel Or result = DialogResult.Abort Then

                If gBk.sStatus = "P" Or gBk.sStatus = "S" Then
                    ' Don't need to say anything
                Else
                    ' 11.8.3 Make optional
                    If gPrefs(103) = "Y" Then
                        If iBkNo < 0 Then
                            frmXMainMDI.AlertMsg.Show(frmXMainMDI, "PetAdmin", "The new booking was cancelled, no booking details were saved.")
                        Else
                            frmXMainMDI.AlertMsg.Show(frmXMainMDI, "PetAdmin", "The booking modification was cancelled, no changes were saved.")
                        End If
                    End If
                End If

                iStage = 0

            ElseIf result = DialogResult.Yes Then

                ' Forward skips are tested in ascending order, so one skip cascades into the next
                ' test. For example, a Boarding booking with sDay not "Y" and no diary goes 2 → 3
                ' (skipped) → 4 (skipped) → 5.
                iStage += 1

                If iStage = 2 Then
                    ' Events go straight from the booking dialog to the invoice.
                    If gBk.sBookingType = "Events" Then iStage = 7
                End If

                If iStage = 3 Then
                    ' The days dialog appears only for Boarding with sDay = "Y".
                    If gBk.sBookingType <> "Boarding" Or gBk.sDay <> "Y" Then iStage += 1
                End If

                If iStage = 4 Then
                    ' Day Camp, Hydrotherapy, Walking and Grooming always get the diary stage.
                    ' Boarding gets it only when fn_use_diary returns True, and every other type
                    ' skips it.
                    If gBk.sBookingType = "Day Camp" Then
                        ' Do Nothing
                    ElseIf gBk.sBookingType <> "Hydrotherapy" And gBk.sBookingType <> "Walking" And gBk.sBookingType <> "Grooming" And gBk.sBookingType <> "Boarding" Then
                        iStage += 1
                    ElseIf gBk.sBookingType = "Boarding" And Not fn_use_diary() Then
                        iStage += 1
                    End If
                End If

                If iStage = 6 Then
                    ' The run dialog is shown only for Boarding bookings that are not P or S;
                    ' otherwise stage 6 passes on to the invoice.
                    If gBk.sBookingType <> "Boarding" Then
                        iStage += 1
                    ElseIf gBk.sStatus = "P" Or gBk.sStatus = "S" Then
                        iStage += 1
                    End If
                End If

            ElseIf result = DialogResult.No Then

                ' Backward moves mirror the forward rules in descending order. For example, a
                ' Clubs booking going back from services goes 5 → 4 (skipped, type not in the
                ' diary list) → 3 (skipped, not Boarding) → 2.
                iStage -= 1

                If iStage = 6 Then
                    ' From the invoice, Events go back to the booking dialog, and bookings that
                    ' skip runs go back to services.
                    If gBk.sBookingType = "Events" Then
                        iStage = 1
                    ElseIf gBk.sBookingType <> "Boarding" Then
                        iStage = 5
                    ElseIf gBk.sStatus = "P" Or gBk.sStatus = "S" Then
                        iStage = 5
                    End If
                End If

                If iStage = 4 Then
                    If gBk.sBookingType = "Day Camp" Then
                        ' Do Nothing
                    ElseIf gBk.sBookingType <> "Hydrotherapy" And gBk.sBookingType <> "Walking" And gBk.sBookingType <> "Grooming" And gBk.sBookingType <> "Boarding" Then
                        iStage -= 1
                    ElseIf gBk.sBookingType = "Boarding" And Not fn_use_diary() Then
                        iStage -= 1
                    End If
                End If

                If iStage = 3 Then
                    If gBk.sBookingType <> "Boarding" Or gBk.sDay <> "Y" Then
                        iStage -= 1
                    End If
                End If

                ' When modifying, stepping back before the first dialog ends the loop and the
                ' function returns No.
                If iBkNo >= 0 And iStage = 1 Then iStage = 0

            ElseIf result = DialogResult.OK Then

                ' Stand-by bookings finish silently, with no alert and no email.
                If gBk.sStatus = "S" Then
                    ' Don't display any msg - waiting..
                Else

                    If gPrefs(103) = "Y" Then
                        If iBkNo < 0 Then
                            frmXMainMDI.AlertMsg.Show(frmXMainMDI, "PetAdmin", "A new booking was successfully added.")
                        Else
                            frmXMainMDI.AlertMsg.Show(frmXMainMDI, "PetAdmin", "The booking changes have been saved.")
                        End If
                    End If

                    If gBk.sStatus = "P" Then
                        If iBkNo < 0 Then
                            ' New bookings pass gParamKey to the automatic email instead of the
                            ' negative iBkNo; P bookings use the "(Provisional)" template names.
                            reports.pr_auto_email("Booking Added (Provisional)", gParamKey, gBk.iCustNo)
                        Else
                            reports.pr_auto_email("Booking Modified (Provisional)", iBkNo, gBk.iCustNo)
                        End If
                    Else
                        If iBkNo < 0 Then
                            reports.pr_auto_email("Booking Added", gParamKey, gBk.iCustNo)
                        Else
                            reports.pr_auto_email("Booking Modified", iBkNo, gBk.iCustNo)
                        End If
                    End If

                End If

                iStage = 0

            End If

        End While

        ' This is the result of the last dialog closed, so callers can see OK, Cancel, Abort or,
        ' after backing out of a modify, No.
        Return result

    End Function


    ''' <summary>
    ''' Cursor position from the previous fn_mouse_moved call; X = 0 is treated as not yet recorded.
    ''' </summary>
    Dim gTempPoint_xx As Point

    Public Function fn_mouse_moved() As Boolean
        ' The first call seeds the stored point with the current position, so it returns False.
        If gTempPoint_xx.X = 0 Then gTempPoint_xx = System.Windows.Forms.Cursor.Position
        Dim tPos As Point = System.Windows.Forms.Cursor.Position
        Dim iXTreshold As Integer = 10  ' Acceptable amount of pix of horiz movement
        Dim iYTreshold As Integer = 10  ' Acceptable amount of pix of vert movement
        Dim Movement_X As Integer = Math.Abs(tPos.X - gTempPoint_xx.X)
        Dim Movement_Y As Integer = Math.Abs(tPos.Y - gTempPoint_xx.Y)
        Dim bMoved As Boolean
        ' Movement is measured only against the previous call. From (100,100) to (105,112) the Y
        ' change of 12 exceeds 10, so the result is True, but a drift of 8 pixels per call never
        ' counts.
        If Movement_X > iXTreshold Or Movement_Y > iYTreshold Then
            bMoved = True
        Else
            bMoved = False
        End If

        ' The stored point is updated on every call, whether or not the cursor moved.
        gTempPoint_xx = tPos

        Return bMoved

    End Function

    ''' <summary>
    ''' Returns the whole response body as text. Request or read exceptions reach the caller, while
    ''' the Finally block still closes the response.
    ''' </summary>
    Public Function GetPageAsString(address As String) As String

        Dim myWebRequest As HttpWebRequest
        Dim myWebResponse As HttpWebResponse = Nothing
        Dim getStream As StreamReader

        Try
            myWebRequest = WebRequest.Create(address)

            myWebResponse = myWebRequest.GetResponse()
            getStream = New StreamReader(myWebResponse.GetResponseStream)
            Return getStream.ReadToEnd()

        Finally
            If myWebResponse IsNot Nothing Then myWebResponse.Close()
        End Try

    End Function

    ''' <summary>
    ''' On any exception this returns "" and puts the message in ErrInfo. An empty file also returns
    ''' "" but leaves ErrInfo as passed, so callers must check ErrInfo to tell the two apart.
    ''' </summary>
    Public Function GetFileContents(ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As String

        Dim strContents As String
        Dim objReader As StreamReader

        Try

            objReader = New StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
            Return strContents
        Catch Ex As Exception
            ErrInfo = Ex.Message
            Return ""
        End Try

    End Function

    Public Function fn_temptable() As String
        ' Rnd() lies in [0,1), so Int(1000*Rnd()+1) is 1 to 1000, giving "temp1" to "temp1000".
        ' Separate calls can repeat a name.
        fn_temptable = "temp" & Int(1000 * Rnd() + 1)
    End Function

    ''' <summary>
    ''' Returns Abort when access is refused or the status is unchanged, Cancel when the user
    ''' declines, and OK once the change is written.
    ''' </summary>
    Public Function fn_set_status(iBkNo As Integer, sOldStatus As String, sNewStatus As String, sBkType As String) As DialogResult
        Dim rdr As OleDbDataReader
        Dim result As DialogResult
        Dim sMsg As String

        If Not fn_access_allowed(access_index.C_ACCESS_BOOKINGS_CANCEL, True) Then Return DialogResult.Abort

        If sOldStatus = sNewStatus Then Return DialogResult.Abort

        sMsg = ""
        ' The prompt texts tie C to cancel, N to no-show, P to provisional and S to stand-by. The
        ' final branch covers "", V and O, which its prompt calls making the booking valid. Every
        ' prompt defaults to No.
        If sNewStatus = "C" Then

            If sBkType = "Boarding" Then

                ' Preference 135 for cancel, or 178 for no-show, controls both this wording and
                ' whether pr_adjust_cancellation runs later, so the message matches the action.
                If gPrefs(135) <> "N" Then sMsg = "adjust the booking total and "
                result = MsgBox("Cancelling a booking will " & sMsg & "remove run allocations (if any exist)." & vbCrLf & _
                                "You will not be able to modify the booking but you can adjust the invoice." & vbCrLf & vbCrLf & _
                                "Are you sure you want to cancel the booking?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)

            Else
                If gPrefs(135) <> "N" Then sMsg = "Cancelling a booking will adjust the booking total." & vbCrLf
                result = MsgBox(sMsg & "If you cancel a booking then you will not be able to modify it but you can adjust the invoice." & vbCrLf & vbCrLf & _
                                "Are you sure you want to cancel the booking?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            End If

        ElseIf sNewStatus = "N" Then

            If sBkType = "Boarding" Then

                If gPrefs(178) <> "N" Then sMsg = "adjust the booking total and "
                result = MsgBox("Marking a booking as 'no-show' will " & sMsg & "remove run allocations (if any exist)." & vbCrLf & _
                    "You will not be able to modify the booking but you can adjust the invoice." & vbCrLf & vbCrLf & _
                    "Are you sure you want to set it to 'no-show'?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)

            Else
                If gPrefs(178) <> "N" Then sMsg = "Marking a booking as 'no-show' will adjust the booking total." & vbCrLf
                result = MsgBox(sMsg & "If you mark a booking as 'no-show' then you will not be able to modify it but you can adjust the invoice." & vbCrLf & vbCrLf & _
                                "Are you sure you want to set it to 'no-show'?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)

            End If

        ElseIf sNewStatus = "P" Then

            If sBkType = "Boarding" Then

                ' Boarding means it'll be a re-engage
                result = MsgBox("Marking a booking as 'Provisional' will remove run allocations (if any exist)." & vbCrLf & vbCrLf & _
                                "Are you sure you want to set it to 'Provisional'?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)

            Else
                result = MsgBox("Are you sure you want to set it to 'Provisional'?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            End If

        ElseIf sNewStatus = "S" Then

            If sBkType = "Boarding" Then

                result = MsgBox("Marking a booking as 'Stand By' will remove run allocations (if any exist)." & vbCrLf & vbCrLf & _
                                "Are you sure you want to set it to 'Stand By'?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)

            Else
                result = MsgBox("Are you sure you want to set it to 'Stand By'?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            End If

        Else

            ' Valid or one of the During Bookings Statuses
            If sOldStatus = "C" Or _
               sOldStatus = "N" Or _
               sOldStatus = "P" Or _
               sOldStatus = "S" Then

                ' When leaving C, N, P or S, this finds another booking of the same type with
                ' status '', V or O that shares a pet and overlaps in dates. Both ends are
                ' inclusive, so 10th–15th against 15th–20th counts as an overlap. It only warns,
                ' and confirming still proceeds.
                rdr = fn_select("select bi1.bi_checkin_date, bi1.bi_checkout_date " & _
                                "from tblbookingitem bi1, tblbooking, tblbookingitem bi2 " & _
                                "where bi1.bi_bk_no<>" & iBkNo & _
                                " and bi2.bi_bk_no=" & iBkNo & _
                                " and bi1.bi_pet_no=bi2.bi_pet_no" & _
                                " and bk_no=bi1.bi_bk_no" & _
                                " and bk_status in ('','V','O')" & _
                                " and bk_type='" & fn_dbbktype(sBkType) & "'" & _
                                " and bi1.bi_checkin_date  <= bi2.bi_checkout_date" & _
                                " and bi1.bi_checkout_date >= bi2.bi_checkin_date")

                If rdr.Read Then
                    MsgBox("WARNING: This booking will now overlap with another booking (" & _
                                rdr("bi_checkin_date") & _
                                "-" & _
                                rdr("bi_checkout_date") & _
                                ")", MsgBoxStyle.Exclamation)
                End If
                rdr.Close()

                If sBkType = "Boarding" Then
                    result = MsgBox("Are you sure you want to make this booking valid?" & vbCrLf & vbCrLf & _
                                        "Please note that there are no run allocations set.",
                                    MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
                Else
                    result = MsgBox("Are you sure you want to make this booking valid?",
                                    MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
                End If

            Else
                ' Moves among "", V and O need no confirmation.
                result = DialogResult.Yes
            End If

        End If

        If result <> DialogResult.Yes Then Return DialogResult.Cancel

        ' The status write, adjustment undo or apply, run release, audit and training/event sync
        ' all happen between begin and commit.
        pr_begin_transaction()

        fn_sql_write("update tblbooking set bk_status='" & sNewStatus & "' where bk_no=" & iBkNo)

        ' Done before status changes from C & N
        If sOldStatus = "C" Or sOldStatus = "N" Then

            ' The undo runs only when leaving C or N for a status outside those two. Going from C
            ' to N or N to C skips the undo, and the new status may add its own adjustment.
            If sNewStatus <> "C" And sNewStatus <> "N" Then
                ' Undo any cancel/no show adjustment
                ' The cancellation has already been adjusted and the msgbox has gone
                pr_adjust_undo(iBkNo)
                pr_audit(iBkNo, "B", "U", 0, C_AUDIT_NULL, C_AUDIT_NULL)

            End If

        End If

        If sNewStatus = "" Then
            pr_audit(iBkNo, "B", "B", 0, C_AUDIT_NULL, C_AUDIT_NULL)
        ElseIf sNewStatus = "V" Then
            pr_audit(iBkNo, "B", "V", 0, C_AUDIT_NULL, C_AUDIT_NULL)
        ElseIf sNewStatus = "O" Then
            pr_audit(iBkNo, "B", "O", 0, C_AUDIT_NULL, C_AUDIT_NULL)
        ElseIf sNewStatus = "C" Or sNewStatus = "N" Then
            If sNewStatus = "C" Then
                ' Repeated code from above
                If gPrefs(135) <> "N" Then pr_adjust_cancellation(iBkNo, sNewStatus)
            End If

            If sNewStatus = "N" Then
                ' Repeated code from above
                If gPrefs(178) <> "N" Then pr_adjust_cancellation(iBkNo, sNewStatus)
            End If

            ' C and N bookings lose run assignments (ro_run_no set to -1, occupancy rows kept) and
            ' all scheduled tasks. P and S bookings lose only run assignments.
            fn_sql_write("update tblrunoccupancy set ro_run_no=-1 where ro_bk_no=" & iBkNo & " and ro_run_no<>-1")
            fn_sql_write("delete from tblscheduletask where tsk_bk_no=" & iBkNo)
            pr_audit(iBkNo, "B", sNewStatus, 0, C_AUDIT_NULL, C_AUDIT_NULL)
        Else
            ' Provisional and Stand By
            fn_sql_write("update tblrunoccupancy set ro_run_no=-1 where ro_bk_no=" & iBkNo & " and ro_run_no<>-1")
            pr_audit(iBkNo, "B", sNewStatus, 0, C_AUDIT_NULL, C_AUDIT_NULL)
        End If

        pr_sync_training(0, iBkNo)
        pr_sync_events(0, iBkNo)

        pr_commit_transaction()

        ' After commit, scheduled tasks for this booking that have no service number are removed,
        ' outside the transaction.
        fn_sql_write("delete from tblscheduletask where tsk_srv_no is null and tsk_bk_no=" & iBkNo)

        ' A to-do reminder is raised when the new status's flag is "Y": 146 for "", 149 for V, 152
        ' for O, 140 for P. The booking's start date and customer are read for it first.
        If (sNewStatus = "" And gPrefs(146) = "Y") Or _
            (sNewStatus = "V" And gPrefs(149) = "Y") Or _
            (sNewStatus = "O" And gPrefs(152) = "Y") Or _
            (sNewStatus = "P" And gPrefs(140) = "Y") Then

            rdr = fn_select("select bk_start_date, cust_no, cust_surname from tblbooking, tblcustomer where bk_cust_no=cust_no and bk_no=" & iBkNo)
            rdr.Read()

            Dim iCustNo As Integer
            Dim sCustSurname As String
            Dim dDate As Date

            iCustNo = rdr("cust_no")
            sCustSurname = rdr("cust_surname")
            dDate = rdr("bk_start_date")

            rdr.Close()

            frmXMainToDo.pr_provisional_reminder(iBkNo, iCustNo, sCustSurname, dDate, sNewStatus)

        End If

        ' After a cancel or no-show, dFirstDate and dLastDate go to fn_test_standbys and, when it
        ' returns True, on to pr_ask_standbys.
        If sNewStatus = "C" Or sNewStatus = "N" Then
            Dim dFirstDate As Date
            Dim dLastDate As Date
            If fn_test_standbys(iBkNo, dFirstDate, dLastDate) Then
                pr_ask_standbys(dFirstDate, dLastDate)
            End If
        End If

        ' Automatic emails are sent only for C and V.
        If sNewStatus = "C" Then
            reports.pr_auto_email("Status Cancelled", iBkNo, 0)
        ElseIf sNewStatus = "V" Then
            reports.pr_auto_email("Status Confirmed", iBkNo, 0)
        End If

        Return DialogResult.OK

    End Function

End Module
End Namespace
