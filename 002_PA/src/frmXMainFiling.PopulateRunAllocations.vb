' Rebuilds the daily run allocation grid for the selected species over a window that starts at
' dtpDailyView.EditValue and lasts iRunViewDays days. pr_populate_runs2 first loads one row per
' active run of that species into arDailyViewRecs, and loads closed-run periods and holidays for
' the same window into form lists. It then reads the allocated boarding occupancy days in the
' window. Each day's label goes into that day's column on the run's first row with the column
' still free, and an extra row is inserted for the run when none is free. Finally it bands the
' rows by run, rebinds the grid and scrolls back to the run that was on top before.
Imports System.Data.OleDb

Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' iTopRow is the grid row whose run should stay at the top after the refresh. It is usually
    ''' the view's current TopRowIndex, but any index is tolerated because out-of-range values are
    ''' ignored.
    ''' </summary>
    Private Sub pr_populate_runs2(ByVal iTopRow As Integer)
        Dim i As Integer
        Dim run_code As String = ""

        ' The run code is captured before arDailyViewRecs is cleared and rebound, because the row
        ' indexes change once extra rows are inserted. An index at or past RowCount leaves
        ' run_code empty, and the scroll position is then not restored.
        If viewDaily.RowCount > 0 And iTopRow < viewDaily.RowCount Then
            run_code = viewDaily.GetRowCellValue(iTopRow, "run_code")
        End If

        ' The base rows are the species' runs plus run number -1 whatever species is chosen, with
        ' inactive runs left out. The order by run_code matters: later steps assume rows of one
        ' run sit next to each other.
        Dim sql As String = "select run_no, run_code " & _
        "from tblrun, tblrunspec " & _
        "where (rsp_spec_no=" & CType(cmbDailyViewAnimal.SelectedItem, common.comboPair).Value & " " & _
          "or run_no=-1) " & _
        "and run_no=rsp_run_no " & _
        "and run_inactive <> 'Y' " & _
        "order by run_code"
        Dim oReader As OleDbDataReader = common.fn_select(sql)

        ' The list is rebuilt from scratch on every call, so it starts with exactly one row per
        ' run before occupancy rows are added.
        arDailyViewRecs.Clear()
        While oReader.Read
            arDailyViewRecs.Add(New DailyView(oReader("run_no"), oReader("run_code")))
        End While
        oReader.Close()


        ' The two date tests select closed periods that overlap the window. For example, a 14-day
        ' window from the 10th ends on the 23rd, so a closure from the 20th to the 30th matches
        ' but one ending on the 9th does not.
        oReader = common.fn_select("select * from tblrunclosed " & _
        "where rc_start_date <= " & common.fn_SQLdate(DateAdd(DateInterval.Day, CDbl(iRunViewDays - 1), dtpDailyView.EditValue)) & " and " & _
        "rc_end_date >= " & common.fn_SQLdate(dtpDailyView.EditValue))
        ' This method only fills arDailyClosed and arEmpty for the current window and does not
        ' read them again.
        arDailyClosed.Clear()
        While oReader.Read
            arDailyClosed.Add(New DailyClosed(oReader("rc_run_no"), oReader("rc_start_date"), oReader("rc_end_date")))
        End While
        oReader.Close()

        ' Unlike the closed-run test, this one is a plain range test: holiday dates must fall
        ' between the first and last day of the window inclusive.
        oReader = common.fn_select("select h_date from tblholiday " & _
        "where h_state = 'E' " & _
        "and h_date between " & common.fn_SQLdate(dtpDailyView.EditValue) & " and " & common.fn_SQLdate(DateAdd(DateInterval.Day, CDbl(iRunViewDays - 1), dtpDailyView.EditValue)))
        arEmpty.Clear()
        While oReader.Read
            arEmpty.Add(oReader("h_date"))
        End While
        oReader.Close()


        Dim sNoCheckout As String
        Dim diff As Integer
        Dim cell_text As String
        Dim rec_run_code As String
        Dim n As DailyView
        Dim rk As DailyView._keys
        rk = New DailyView._keys

        ' When the checked-out option is off, only booking items with an empty checkout time are
        ' read, so those pets vanish from the grid.
        If mnuDailyOptionsShowCheckedOut.Checked() Then
            sNoCheckout = ""
        Else
            sNoCheckout = " and bi_checkout_time = '' "
        End If

        Dim current_run_code As String
        Dim run_no As Integer
        Dim iPetSpec As Integer = CType(cmbDailyViewAnimal.SelectedItem, common.comboPair).Value
        ' Runs with spec -1 accept a pet only if the pet's own species matches, while runs of the
        ' chosen species accept any pet. Sorting by run_code, surname, pet name and date gives
        ' each run's entries in a stable order. Within a run, the pet read first therefore claims
        ' the run's top row on each of its days, and later pets go lower.
        oReader = common.fn_select("select distinct cust_surname, pet_name, run_code, ro_run_no, ro_date, ro_bk_no, cust_no, ro_pet_no, pet_sex, pet_neutered, bi_in_season, pet_warning, pet_isolate, bi_checkin_date, bi_checkout_date, bi_est_checkin_time, bi_est_checkout_time, bk_status, bk_run_lock, bk_day " & _
        "from tblbooking, tblcustomer, tblpet, tblrunoccupancy, tblrun, tblrunspec, tblbookingitem " & _
        "where bk_alloc = 'Y' " & _
        "and ((rsp_spec_no=-1 and pet_spec_no=" & iPetSpec & ") or rsp_spec_no=" & iPetSpec & ") " & _
        "and pet_cust_no=cust_no " & _
        "and bk_type='B' " & _
        "and ro_ignore='' " & _
        "and run_no=ro_run_no " & _
        "and run_no=rsp_run_no " & _
        "and bi_checkin_date <= " & common.fn_SQLdate(DateAdd(DateInterval.Day, CDbl(iRunViewDays - 1), dtpDailyView.EditValue)) & " " & _
        "and bi_checkout_date >= " & common.fn_SQLdate(dtpDailyView.EditValue) & " " & _
        "and bk_no=bi_bk_no " & _
        "and bk_status in ('','V','O') " & _
        "and bi_bk_no=ro_bk_no " & _
        "and bi_pet_no=ro_pet_no " & _
        "and ro_pet_no=pet_no " & _
        "and ro_gap <> 'Y' " & _
        "and ro_date between  " & common.fn_SQLdate(dtpDailyView.EditValue) & "  and  " & common.fn_SQLdate(DateAdd(DateInterval.Day, CDbl(iRunViewDays - 1), dtpDailyView.EditValue)) & "  " & _
        sNoCheckout & _
        "order by run_code, cust_surname, pet_name, ro_date")


        ' The Finally block closes the reader even if a field conversion or the fallback lookup
        ' throws partway through the rows.
        Try
        While oReader.Read
            ' ToShortDateString drops the time part, so diff counts calendar days from the window
            ' start. For example, a start on the 10th and an ro_date on the 12th give diff 2,
            ' which selects column i2 and _keys2.
            diff = DateDiff("d", dtpDailyView.EditValue.ToShortDateString, oReader("ro_date"))
            If mnuDailyOptionsCustomerNameFirst.Checked Then
                cell_text = oReader("cust_surname") & ", " & oReader("pet_name")
            Else
                cell_text = oReader("pet_name") & ", " & oReader("cust_surname")
            End If

            ' Prefixes are added outermost last. For a stay that checks in and out on the same
            ' day, the out prefix is applied first, so the cell reads "[in 09:00] [out 17:00]
            ' name". Day bookings get only "[day]".
            If mnuDailyOptionsInOutTimes.Checked Then
                If oReader("bk_day") = "Y" Then
                    cell_text = String.Format("[day] {0}", cell_text)

                Else
                    If oReader("bi_checkout_date") = oReader("ro_date") Then
                        cell_text = String.Format("[out {0:t}] {1}", CDate(oReader("bi_est_checkout_time")), cell_text)
                    End If

                    ' This case applies on the last night before a next-day checkout. When
                    ' preference 137 is "Y" and the estimated checkout time is earlier than
                    ' common.gTimeThreshold, the cell shows the weekday it ends. For example, with
                    ' an ro_date of Monday, diff+1 days after the window start is Tuesday, giving
                    ' "[out Tue]".
                    If DateDiff(DateInterval.Day, CDate(oReader("ro_date")), CDate(oReader("bi_checkout_date"))) = 1 Then
                        If preferences.gPrefs(137) = "Y" AndAlso DateDiff(DateInterval.Second, CDate(oReader("bi_est_checkout_time")), CDate(common.gTimeThreshold)) > 0 Then
                            cell_text = "[out " & WeekdayName(Weekday(DateAdd(DateInterval.Day, CDbl(diff + 1), CDate(dtpDailyView.EditValue))), True, FirstDayOfWeek.Sunday) & "] " & cell_text
                        End If
                    End If

                    If oReader("bi_checkin_date") = oReader("ro_date") Then
                        cell_text = String.Format("[in {0:t}] {1}", CDate(oReader("bi_est_checkin_time")), cell_text)
                    End If
                End If
            End If


            run_no = oReader("ro_run_no")
            current_run_code = oReader("run_code")

            ' This is a linear search for the first row with this run code. If nothing matches,
            ' the For loop leaves i equal to Count.
            For i = 0 To arDailyViewRecs.Count - 1
                rec_run_code = CType(arDailyViewRecs(i), DailyView).run_code

                If current_run_code = rec_run_code Then
                    Exit For
                End If
            Next

            ' An occupancy whose run code has no row in the list is placed under the first row's
            ' run, and it takes that row's run number and code. This relies on arDailyViewRecs
            ' holding at least one row.
            If i = arDailyViewRecs.Count Then
                i = 0
                run_no = CType(arDailyViewRecs(0), DailyView).run_no
                current_run_code = CType(arDailyViewRecs(0), DailyView).run_code
            End If

            ' The same rk instance is refilled for every occupancy row before being handed to
            ' pr_set_cell, along with the chosen column's key slot.
            rk.bk_no = oReader("ro_bk_no")
            rk.cust_no = oReader("cust_no")
            rk.pet_no = oReader("ro_pet_no")
            rk.status = oReader("bk_status")
            rk.pet_sex = oReader("pet_sex")
            rk.pet_neutered = oReader("pet_neutered")
            rk.bi_in_season = oReader("bi_in_season")
            rk.pet_isolate = oReader("pet_isolate")
            rk.run_lock = oReader("bk_run_lock")

            ' This walks down the consecutive rows of the current run and stops at the first whose
            ' day column is empty. If every row of the run already has that day filled, i ends on
            ' the first row of the next run or at Count.
            Do While i < arDailyViewRecs.Count AndAlso current_run_code = CType(arDailyViewRecs(i), DailyView).run_code
                n = CType(arDailyViewRecs(i), DailyView)
                Select Case diff
                    Case 0
                        If n.i0 = "" Then
                            pr_set_cell(n.i0, cell_text, n._keys0, rk) : Exit Do
                        End If
                    Case 1
                        If n.i1 = "" Then
                            pr_set_cell(n.i1, cell_text, n._keys1, rk) : Exit Do
                        End If
                    Case 2
                        If n.i2 = "" Then
                            pr_set_cell(n.i2, cell_text, n._keys2, rk) : Exit Do
                        End If
                    Case 3
                        If n.i3 = "" Then
                            pr_set_cell(n.i3, cell_text, n._keys3, rk) : Exit Do
                        End If
                    Case 4
                        If n.i4 = "" Then
                            pr_set_cell(n.i4, cell_text, n._keys4, rk) : Exit Do
                        End If
                    Case 5
                        If n.i5 = "" Then
                            pr_set_cell(n.i5, cell_text, n._keys5, rk) : Exit Do
                        End If
                    Case 6
                        If n.i6 = "" Then
                            pr_set_cell(n.i6, cell_text, n._keys6, rk) : Exit Do
                        End If
                    Case 7
                        If n.i7 = "" Then
                            pr_set_cell(n.i7, cell_text, n._keys7, rk) : Exit Do
                        End If
                    Case 8
                        If n.i8 = "" Then
                            pr_set_cell(n.i8, cell_text, n._keys8, rk) : Exit Do
                        End If
                    Case 9
                        If n.i9 = "" Then
                            pr_set_cell(n.i9, cell_text, n._keys9, rk) : Exit Do
                        End If
                    Case 10
                        If n.i10 = "" Then
                            pr_set_cell(n.i10, cell_text, n._keys10, rk) : Exit Do
                        End If
                    Case 11
                        If n.i11 = "" Then
                            pr_set_cell(n.i11, cell_text, n._keys11, rk) : Exit Do
                        End If
                    Case 12
                        If n.i12 = "" Then
                            pr_set_cell(n.i12, cell_text, n._keys12, rk) : Exit Do
                        End If
                    Case 13
                        If n.i13 = "" Then
                            pr_set_cell(n.i13, cell_text, n._keys13, rk) : Exit Do
                        End If
                    Case 14
                        If n.i14 = "" Then
                            pr_set_cell(n.i14, cell_text, n._keys14, rk) : Exit Do
                        End If
                    Case 15
                        If n.i15 = "" Then
                            pr_set_cell(n.i15, cell_text, n._keys15, rk) : Exit Do
                        End If
                    Case 16
                        If n.i16 = "" Then
                            pr_set_cell(n.i16, cell_text, n._keys16, rk) : Exit Do
                        End If
                    Case 17
                        If n.i17 = "" Then
                            pr_set_cell(n.i17, cell_text, n._keys17, rk) : Exit Do
                        End If
                    Case 18
                        If n.i18 = "" Then
                            pr_set_cell(n.i18, cell_text, n._keys18, rk) : Exit Do
                        End If
                    Case 19
                        If n.i19 = "" Then
                            pr_set_cell(n.i19, cell_text, n._keys19, rk) : Exit Do
                        End If
                    Case 20
                        If n.i20 = "" Then
                            pr_set_cell(n.i20, cell_text, n._keys20, rk) : Exit Do
                        End If
                    Case 21
                        If n.i21 = "" Then
                            pr_set_cell(n.i21, cell_text, n._keys21, rk) : Exit Do
                        End If
                    Case 22
                        If n.i22 = "" Then
                            pr_set_cell(n.i22, cell_text, n._keys22, rk) : Exit Do
                        End If
                    Case 23
                        If n.i23 = "" Then
                            pr_set_cell(n.i23, cell_text, n._keys23, rk) : Exit Do
                        End If
                    Case 24
                        If n.i24 = "" Then
                            pr_set_cell(n.i24, cell_text, n._keys24, rk) : Exit Do
                        End If
                    Case 25
                        If n.i25 = "" Then
                            pr_set_cell(n.i25, cell_text, n._keys25, rk) : Exit Do
                        End If
                    Case 26
                        If n.i26 = "" Then
                            pr_set_cell(n.i26, cell_text, n._keys26, rk) : Exit Do
                        End If
                    Case 27
                        If n.i27 = "" Then
                            pr_set_cell(n.i27, cell_text, n._keys27, rk) : Exit Do
                        End If
                    Case 28
                        If n.i28 = "" Then
                            pr_set_cell(n.i28, cell_text, n._keys28, rk) : Exit Do
                        End If
                    Case 29
                        If n.i29 = "" Then
                            pr_set_cell(n.i29, cell_text, n._keys29, rk) : Exit Do
                        End If
                    Case 30
                        If n.i30 = "" Then
                            pr_set_cell(n.i30, cell_text, n._keys30, rk) : Exit Do
                        End If
                End Select
                i = i + 1
            Loop

            ' The loop above stops at a different run or the end of the list without placing the
            ' entry, which means every existing row of this run was taken for that day. The new
            ' row is inserted at i, directly after the run's last row, so rows stay grouped by run
            ' code. It holds only this one cell, and later entries of the run can fill its other
            ' days.
            If i = arDailyViewRecs.Count OrElse current_run_code <> CType(arDailyViewRecs(i), DailyView).run_code Then
                n = New DailyView(run_no, current_run_code)
                Select Case diff
                    Case 0
                        pr_set_cell(n.i0, cell_text, n._keys0, rk)
                    Case 1
                        pr_set_cell(n.i1, cell_text, n._keys1, rk)
                    Case 2
                        pr_set_cell(n.i2, cell_text, n._keys2, rk)
                    Case 3
                        pr_set_cell(n.i3, cell_text, n._keys3, rk)
                    Case 4
                        pr_set_cell(n.i4, cell_text, n._keys4, rk)
                    Case 5
                        pr_set_cell(n.i5, cell_text, n._keys5, rk)
                    Case 6
                        pr_set_cell(n.i6, cell_text, n._keys6, rk)
                    Case 7
                        pr_set_cell(n.i7, cell_text, n._keys7, rk)
                    Case 8
                        pr_set_cell(n.i8, cell_text, n._keys8, rk)
                    Case 9
                        pr_set_cell(n.i9, cell_text, n._keys9, rk)
                    Case 10
                        pr_set_cell(n.i10, cell_text, n._keys10, rk)
                    Case 11
                        pr_set_cell(n.i11, cell_text, n._keys11, rk)
                    Case 12
                        pr_set_cell(n.i12, cell_text, n._keys12, rk)
                    Case 13
                        pr_set_cell(n.i13, cell_text, n._keys13, rk)
                    Case 14
                        pr_set_cell(n.i14, cell_text, n._keys14, rk)
                    Case 15
                        pr_set_cell(n.i15, cell_text, n._keys15, rk)
                    Case 16
                        pr_set_cell(n.i16, cell_text, n._keys16, rk)
                    Case 17
                        pr_set_cell(n.i17, cell_text, n._keys17, rk)
                    Case 18
                        pr_set_cell(n.i18, cell_text, n._keys18, rk)
                    Case 19
                        pr_set_cell(n.i19, cell_text, n._keys19, rk)
                    Case 20
                        pr_set_cell(n.i20, cell_text, n._keys20, rk)
                    Case 21
                        pr_set_cell(n.i21, cell_text, n._keys21, rk)
                    Case 22
                        pr_set_cell(n.i22, cell_text, n._keys22, rk)
                    Case 23
                        pr_set_cell(n.i23, cell_text, n._keys23, rk)
                    Case 24
                        pr_set_cell(n.i24, cell_text, n._keys24, rk)
                    Case 25
                        pr_set_cell(n.i25, cell_text, n._keys25, rk)
                    Case 26
                        pr_set_cell(n.i26, cell_text, n._keys26, rk)
                    Case 27
                        pr_set_cell(n.i27, cell_text, n._keys27, rk)
                    Case 28
                        pr_set_cell(n.i28, cell_text, n._keys28, rk)
                    Case 29
                        pr_set_cell(n.i29, cell_text, n._keys29, rk)
                    Case 30
                        pr_set_cell(n.i30, cell_text, n._keys30, rk)
                End Select
                arDailyViewRecs.Insert(i, n)
            End If

        End While 'While oReader.Read()

        Finally
        oReader.Close()
        End Try

        ' Each row gets an odd_even value for grid banding. A row with the same run number as the
        ' one before copies that row's value. At a change of run number, a previous value of "odd"
        ' makes this row "even"; otherwise the row keeps the value it was built with. The first
        ' row is never changed.
        Dim lastrec As Integer = -999
        For i = 0 To arDailyViewRecs.Count - 1
            If i = 0 Then
                lastrec = CType(arDailyViewRecs(i), DailyView).run_no
                Continue For
            Else
                If lastrec = CType(arDailyViewRecs(i), DailyView).run_no Then
                    'run no is the same put in the same grid position
                    CType(arDailyViewRecs(i), DailyView).odd_even = CType(arDailyViewRecs(i - 1), DailyView).odd_even
                Else
                    lastrec = CType(arDailyViewRecs(i), DailyView).run_no
                    If CType(arDailyViewRecs(i - 1), DailyView).odd_even = "odd" Then
                        'run no has changed . Change odd/even setting
                        CType(arDailyViewRecs(i), DailyView).odd_even = "even"
                    End If
                End If
            End If
        Next i

        ' Clearing DataSource before reassigning the same list makes the grid drop its old binding
        ' and re-read the rows, including the ones inserted above.
        gcDaily.DataSource = Nothing
        gcDaily.DataSource = arDailyViewRecs

        ' This scrolls back to the first row of the run that was on top before the refresh, even
        ' if that run's row index has shifted after rows were inserted above it.
        If run_code <> "" Then
            For i = 0 To viewDaily.RowCount - 1
                If viewDaily.GetRowCellValue(i, "run_code") = run_code Then
                    viewDaily.TopRowIndex = i
                    Exit For
                End If
            Next
        End If

        ' The grid line colours are applied after rebinding, using the form's colGridLines value
        ' for both horizontal and vertical lines.
        viewDaily.Appearance.HorzLine.BackColor = colGridLines
        viewDaily.Appearance.VertLine.BackColor = colGridLines

    End Sub

End Class
End Namespace
