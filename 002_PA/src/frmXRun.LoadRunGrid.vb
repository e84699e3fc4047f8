' Builds and fills the run allocation grid for one pet of the booking: one row per run of the
' pet's species and one narrow column per day, covering the stay plus C_MARGIN days on each side.
' The grid itself holds no day values; they live in aPetInfo, a flat row-major array indexed row *
' VisibleColumns.Count + col. pr_load_rundetails fills it from run closures and other bookings'
' occupancy, and viewRun_CustomUnboundColumnData reads it back when the grid paints. pr_load_table
' must run before pr_load_rundetails, because the array's size and every column index come from
' the rows and columns it creates. pr_other_pets adds the booking's other pets to the same array,
' and pr_store_dates and pr_load_dates copy run data between aiSet and common.gBk.
Namespace PA
Partial Public Class frmXRun
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pr_view_selection_changed()

        ' Does nothing until bLoaded is set, so selection changes raised earlier leave the grid
        ' untouched.
        If bLoaded = False Then Exit Sub
        Me.Cursor = Cursors.WaitCursor

        ' The grid is rebuilt around pet 0. The order of the calls matters: pr_load_rundetails
        ' sizes aPetInfo from the rows and columns that pr_load_table has just created.
        iLastPet = 0
        pr_load_table(iLastPet)
        pr_load_rundetails()
        pr_fill()
        pr_options()

        Me.Cursor = Cursors.Default

        viewRun.RefreshData()
        viewRun.TopRowIndex = 0

        ' Only when the view starts today, runs holding a pet that is checked in, not yet checked
        ' out and due out today get occupied = 1 on their grid row.
        If dViewStart = Today Then
            Dim dtrC As OleDb.OleDbDataReader
            Dim sSQL As String

            sSQL = "select distinct ro_run_no " & _
                  "from tblbooking, tblbookingitem, tblrunoccupancy " & _
                  "where bi_checkout_date= " & common.fn_SQLdate(Today) & " " & _
                  " and bk_no=bi_bk_no and ro_bk_no=bi_bk_no and bk_status in ('', 'V', 'O') " & _
                  "and ro_pet_no=bi_pet_no and bi_checkin_time<>'' and bi_checkout_time='' " & _
                  "and ro_date=bi_checkout_date "

            dtrC = common.fn_select(sSQL)
            Do While dtrC.Read
                Dim r As Integer
                For r = 0 To viewRun.RowCount - 1
                    ' Linear search by run number; Exit For stops at the first matching row.
                    If viewRun.GetRowCellValue(r, "run_no") = dtrC("ro_run_no") Then
                        viewRun.SetRowCellValue(r, "occupied", 1)
                        Exit For
                    End If
                Next
            Loop
            dtrC.Close()
        End If
    End Sub

    ''' <summary>
    ''' Copies the working array aiSet into pet ix's aRuns, first resizing aRuns to the same upper
    ''' bound. A negative index is ignored. pr_load_dates does the same copy in the other direction.
    ''' </summary>
    Private Sub pr_store_dates(ix As Integer)
        If ix < 0 Then Exit Sub
        ReDim common.gBk.aPets(ix).aRuns(UBound(aiSet))
        aiSet.CopyTo(common.gBk.aPets(ix).aRuns, 0)
    End Sub

    Private Sub pr_load_dates(ix As Integer)
        If ix < 0 Then Exit Sub
        ' aiSet is resized to match the pet's aRuns before the copy, so CopyTo always has room.
        ReDim aiSet(UBound(common.gBk.aPets(ix).aRuns))
        common.gBk.aPets(ix).aRuns.CopyTo(aiSet, 0)
    End Sub

    Private Sub pr_load_table(ix As Integer)

        Dim r As Integer
        Dim c As Integer
        Dim dCurrDate As Date
        Dim iend As Integer
        ' iend is the day offset of the last day shown for the pet. It is idays - 1 when ssLastDay
        ' has no caption and idays - 2 when it has one, but never below 0. For example, idays 3
        ' gives 2 or 1, and idays 1 gives 0 either way.
        If ssLastDay.Caption = "" Then
            iend = common.gBk.aPets(ix).idays - 1
        Else
            If common.gBk.aPets(ix).idays = 1 Then
                iend = 0
            Else
                iend = common.gBk.aPets(ix).idays - 2
            End If
        End If

        dCurrDate = common.gBk.aPets(ix).dStartDate
        dCurrDate = DateAdd(DateInterval.Day, -C_MARGIN, dCurrDate)

        viewRun.Columns.Clear()

        Dim sSQL As String
        Dim dsTemp As DataSet
        Dim rowX As DataRow

        ' The where 0=1 condition returns no rows, only the schema, so binding it gives the grid
        ' its run_no, run_code, run_max_no and occupied fields with no data. The rows are added
        ' further down.
        sSQL = "select 0 as run_no, '' as run_code, 0 as run_max_no, 0 as occupied from tblsystem where 0=1"

        gcRun.DataSource = Nothing
        gcRun.DataSource = common.fn_select_da(sSQL)

        viewRun.Columns("run_no").Visible = False
        viewRun.Columns("run_max_no").Visible = False
        viewRun.Columns("occupied").Visible = False

        ' Adds iend + 2 * C_MARGIN + 1 unbound day columns, named bbb0 upward. Because run_code is
        ' visible column 0, day column k shows start date + k - C_MARGIN - 1, which is why the
        ' rest of the file uses col = DateDiff(start, date) + C_MARGIN + 1.
        For r = 0 To iend + C_MARGIN * 2
            dCurrDate = DateAdd(DateInterval.Day, 1, dCurrDate)
            viewRun.Columns.AddField("bbb" & r)
            viewRun.Columns(viewRun.Columns.Count - 1).UnboundType = DevExpress.Data.UnboundColumnType.String
            viewRun.Columns(viewRun.Columns.Count - 1).UnboundExpression = ""
            viewRun.Columns(viewRun.Columns.Count - 1).Visible = True
            viewRun.Columns(viewRun.Columns.Count - 1).MinWidth = 15
            viewRun.Columns(viewRun.Columns.Count - 1).Width = 15
        Next
        viewRun.Columns("run_code").Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left

        ' Sums the widths of the visible columns as they stand now: each day column at 15, plus
        ' run_code before BestFit widens it below.
        iColumnsWidth = 0
        For r = 0 To viewRun.VisibleColumns.Count - 1
            iColumnsWidth = iColumnsWidth + viewRun.VisibleColumns(r).Width
        Next

        ' The two fixed entries come first; after them, runs are added in the same order as the
        ' grid rows.
        cmbRun.Properties.Items.Clear()
        cmbRun.Properties.Items.Add(New common.comboPair(0, "Move Pet ..."))
        cmbRun.Properties.Items.Add(New common.comboPair(-1, "UNALLOC"))
        cmbRun.SelectedIndex = 0

        ' Only avRuns entries 0 to UBound - 1 whose run_spec_no equals the pet's iSpecNo become
        ' rows. Each new row has its visible cells blanked, then gets its hidden run fields, and
        ' UpdateCurrentRow commits it.
        For r = 0 To UBound(common.gBk.avRuns) - 1
            If common.gBk.avRuns(r).run_spec_no = common.gBk.aPets(ix).iSpecNo Then
                cmbRun.Properties.Items.Add(New common.comboPair(common.gBk.avRuns(r).run_no, common.gBk.avRuns(r).run_code))

                viewRun.AddNewRow()
                For c = 0 To viewRun.VisibleColumns.Count - 1
                    viewRun.SetFocusedRowCellValue(viewRun.VisibleColumns(c), "")
                Next
                viewRun.SetFocusedRowCellValue("run_no", common.gBk.avRuns(r).run_no)
                viewRun.SetFocusedRowCellValue("run_code", common.gBk.avRuns(r).run_code)
                viewRun.SetFocusedRowCellValue("run_max_no", common.gBk.avRuns(r).run_max_no)
                viewRun.UpdateCurrentRow()
            End If
        Next

        viewRun.Columns("run_code").BestFit()
        viewRun.Columns("run_code").Width = viewRun.Columns("run_code").Width + 30

        ' View mode disables every set and clear menu and hides the run combo. Otherwise the menus
        ' follow whether any run rows exist.
        If pAction = "View" Then
            mnuSetAll.Enabled = False
            mnuClearAll.Enabled = False
            mnuSetSel.Enabled = False
            mnuClearSel.Enabled = False
            cmbRun.Visible = False
        Else
            If viewRun.RowCount = 0 Then
                MsgBox("There are no runs set up for this type of animal." & vbNewLine & "You can continue with the booking but you cannot allocate a run.", MsgBoxStyle.Information)
                mnuSetAll.Enabled = False
                mnuClearAll.Enabled = False
                mnuSetSel.Enabled = False
                mnuClearSel.Enabled = False
            Else
                mnuSetAll.Enabled = True
                mnuClearAll.Enabled = True
                mnuSetSel.Enabled = True
                mnuClearSel.Enabled = True
            End If
        End If
        ' The run combo always starts disabled here, whatever the mode.
        cmbRun.Enabled = False

    End Sub

    Private Sub pr_load_rundetails()

        Dim r As Integer
        Dim row As Integer
        Dim c As Integer
        Dim col As Integer
        Dim ix As Integer
        Dim dCurrDate As Date
        Dim iRunNo As Integer
        Dim iBkNo As Integer
        Dim dFromDate As Date
        Dim dToDate As Date
        Dim dtr As OleDb.OleDbDataReader
        Dim sIsolated As String
        Dim sNewVal As String
        Dim iend As Integer

        ' ReDim takes RowCount * cols as the upper bound, which gives one element more than there
        ' are cells, so the loops stop at UBound - 1. With 4 rows and 10 columns there are 41
        ' elements, and row 2, column 3 sits at index 23.
        ReDim aPetInfo(Me.viewRun.RowCount * viewRun.VisibleColumns.Count)

        ' Each cell starts with its row's run number and sText "0", which the grid shows as blank.
        ' Int(r / cols) recovers the row from the flat index.
        For r = 0 To UBound(aPetInfo) - 1
            aPetInfo(r).runno = viewRun.GetRowCellValue(CInt(Int(r / viewRun.VisibleColumns.Count)), "run_no")
            aPetInfo(r).male = 0
            aPetInfo(r).female = 0
            aPetInfo(r).neutered = 0
            aPetInfo(r).inseason = 0
            aPetInfo(r).names = ""
            aPetInfo(r).sText = "0"
            aPetInfo(r).bClosed = False
            aPetInfo(r).sgap = ""
        Next
        ' For a day booking, each aRuns entry of the current pet that is flagged as a gap marks
        ' sgap "Y" in that date's column on every row.
        If common.gBk.sDay = "Y" Then
            For r = 0 To common.gBk.aPets(iLastPet).aRuns.Count - 1
                If common.gBk.aPets(iLastPet).aRuns(r).sGap = "Y" Then
                    col = DateDiff(DateInterval.Day, common.gBk.aPets(iLastPet).dStartDate, common.gBk.aPets(iLastPet).aRuns(r).dDate) + C_MARGIN + 1
                    For row = 0 To viewRun.RowCount - 1
                        c = row * viewRun.VisibleColumns.Count + col
                        aPetInfo(c).sgap = "Y"
                    Next
                End If
            Next
        End If
        If ssLastDay.Caption = "" Then
            iend = common.gBk.aPets(iLastPet).idays - 1
        Else
            If common.gBk.aPets(iLastPet).idays = 1 Then
                iend = 0
            Else
                iend = common.gBk.aPets(iLastPet).idays - 2
            End If
        End If

        ' dFromDate is the date of column 1 and dToDate the date of the last day column, matching
        ' the layout built by pr_load_table.
        dFromDate = DateAdd(DateInterval.Day, -C_MARGIN, common.gBk.aPets(iLastPet).dStartDate)
        dToDate = DateAdd(DateInterval.Day, iend + C_MARGIN, common.gBk.aPets(iLastPet).dStartDate)


        ' Each closure that overlaps the window is clipped to it, and every day inside is marked
        ' closed with sText "C". A closure from 5 days before dFromDate to 1 day after marks only
        ' dFromDate and dFromDate + 1.
        dtr = common.fn_select("select * from tblrunclosed where rc_start_date <=" & common.fn_SQLdate(dToDate) & " and rc_end_date >=" & common.fn_SQLdate(dFromDate))

        Do While dtr.Read
            For row = 0 To viewRun.RowCount - 1
                If viewRun.GetRowCellValue(row, "run_no") = dtr("rc_run_no") Then
                    Dim dClosedDate As Date = IIf(dtr("rc_start_date") > dFromDate, dtr("rc_start_date"), dFromDate)
                    Dim dClosedEnd As Date = IIf(dtr("rc_end_date") < dToDate, dtr("rc_end_date"), dToDate)
                    Do While dClosedDate <= dClosedEnd
                        col = DateDiff(DateInterval.Day, common.gBk.aPets(iLastPet).dStartDate, dClosedDate) + C_MARGIN + 1
                        c = row * viewRun.VisibleColumns.Count + col
                        aPetInfo(c).runno = dtr("rc_run_no")
                        aPetInfo(c).ddate = dClosedDate
                        aPetInfo(c).bClosed = True
                        aPetInfo(c).sText = "C"
                        dClosedDate = DateAdd(DateInterval.Day, 1, dClosedDate)
                    Loop
                End If
            Next
        Loop
        dtr.Close()
        ' Reads occupancy for other bookings within the window, leaving out ignored and gap rows,
        ' joined to pet, breed, customer and booking details for the names text.
        dtr = common.fn_select("select * from tblrunoccupancy, tblpet, tblbreed, tblbookingitem, tblcustomer, tblbooking " &
                               "where ro_pet_no = pet_no and pet_cust_no=cust_no and bk_no=bi_bk_no " &
                                     "and ro_bk_no <> " & common.gBk.iBkNo &    '09.10.2007
                               " and pet_breed_no = breed_no " &
                               "and ro_bk_no = bi_bk_no and ro_pet_no = bi_pet_no " &        '07.01.2008
                               "and ro_ignore <> 'Y' and ro_gap <> 'Y' " & _
                               "and ro_date between " & common.fn_SQLdate(dFromDate) & " " & _
                               " and  " & common.fn_SQLdate(dToDate))

        Do While dtr.Read
            iRunNo = dtr("ro_run_no")
            dCurrDate = dtr("ro_date")
            iBkNo = CInt(dtr("ro_bk_no"))
            sIsolated = dtr("ro_isolated")

            ' There is no Exit For, so every grid row carrying this run number receives the
            ' record.
            For row = 0 To viewRun.RowCount - 1

                If viewRun.GetRowCellValue(row, "run_no") = iRunNo Then
                    col = DateDiff(DateInterval.Day, common.gBk.aPets(iLastPet).dStartDate, dCurrDate) + C_MARGIN + 1

                    c = row * viewRun.VisibleColumns.Count + col
                    aPetInfo(c).runno = iRunNo
                    aPetInfo(c).ddate = dCurrDate

                    ' These counts of male, female, neutered and in-season pets add up per cell
                    ' across all pets that share the run on that day.
                    If dtr("pet_sex") = "M" Then aPetInfo(c).male += 1
                    If dtr("pet_sex") = "F" Then aPetInfo(c).female += 1
                    If dtr("pet_neutered") = "Y" Then aPetInfo(c).neutered += 1
                    ' pet_in_season can be null, so it is checked before the comparison.
                    If Not IsDBNull(dtr("pet_in_season")) Then
                        If dtr("pet_in_season") = "Y" Then aPetInfo(c).inseason += 1   ' 20.10.2010 
                    End If

                    ' Pet descriptions pile up one per line; a newline goes only between entries.
                    If aPetInfo(c).names <> "" Then aPetInfo(c).names = aPetInfo(c).names & vbNewLine
                    aPetInfo(c).names = aPetInfo(c).names & _
                                        dtr("pet_name") & " (" & _
                                        dtr("cust_title") & " " & _
                                        dtr("cust_surname") & ") (" & _
                                        dtr("breed_desc") & ")"
                    ' The "out next day" note is added only for non-day bookings, with preference
                    ' 137 set, when the estimated checkout time is before gTimeThreshold and
                    ' checkout falls on the day after this cell.
                    If dtr("bk_day") <> "Y" AndAlso _
                       preferences.gPrefs(137) = "Y" AndAlso _
                       common.fn_timeD(dtr("bi_est_checkout_time")) < common.gTimeThreshold AndAlso _
                       DateAdd(DateInterval.Day, 1, dCurrDate) = dtr("bi_checkout_date") Then
                        aPetInfo(c).names = aPetInfo(c).names & ", out next day " & dtr("bi_est_checkout_time")
                    End If

                    ' Day bookings, and stays that begin and end on the same date, are tagged
                    ' [day]. Otherwise the first-day cell gets the estimated check-in time, the
                    ' last-day cell the estimated checkout time, and the days between get neither.
                    If dtr("bk_day") = "Y" Or dtr("bi_checkin_date") = dtr("bi_checkout_date") Then
                        aPetInfo(c).names = aPetInfo(c).names & ", [day]"
                    Else
                        If dCurrDate <= dtr("bi_checkin_date") Then
                            aPetInfo(c).names = aPetInfo(c).names & ", in " & dtr("bi_est_checkin_time")
                        ElseIf dCurrDate >= dtr("bi_checkout_date") Then
                            aPetInfo(c).names = aPetInfo(c).names & ", out " & dtr("bi_est_checkout_time")
                        End If
                    End If
                    ' PRESENT means an actual check-in time is recorded and no checkout time yet.
                    If dtr("bi_checkin_time") <> "" And dtr("bi_checkout_time") = "" Then
                        aPetInfo(c).names = aPetInfo(c).names & " - PRESENT"
                    End If

                    ' A closed cell keeps "C". An isolated pet with preference 104 set turns the
                    ' cell to "X", which then stays. Otherwise "0" or "" becomes "1" and a number
                    ' goes up by one, so two ordinary pets take "0" to "1" to "2".
                    sNewVal = aPetInfo(c).sText
                    If aPetInfo(c).bClosed Then
                        ' do nothing
                    ElseIf sIsolated = "Y" And preferences.gPrefs(104) = "Y" Then
                        If sNewVal <> "X" Then aPetInfo(c).sText = "X"
                    Else
                        If sNewVal = "" Or sNewVal = "0" Then
                            aPetInfo(c).sText = "1"
                        Else
                            If sNewVal <> "X" Then
                                aPetInfo(c).sText = CInt(sNewVal) + 1
                            End If
                        End If
                    End If
                    If common.gBk.iBkNo = iBkNo Then   ' 09.10.2007 && 30.07.2009
                        aPetInfo(c).bThisBooking = True
                    End If

                End If


            Next
        Loop
        dtr.Close()
    End Sub

    ''' <summary>
    ''' Returns the first grid row whose run_no matches, or -1 when the run is not shown.
    ''' </summary>
    Private Function fn_find_row(ByVal iRunNo As Integer) As Integer
        Dim r As Integer
        For r = 0 To viewRun.RowCount - 1
            If viewRun.GetRowCellValue(r, "run_no") = iRunNo Then
                Return r
            End If
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Looks in avRuns entries 0 to UBound - 1, not in the grid, so it also finds runs of other
    ''' species; returns -1 when none match.
    ''' </summary>
    Private Function fn_find_max(ByVal iRunNo As Integer) As Integer
        Dim r As Integer
        For r = 0 To UBound(common.gBk.avRuns) - 1
            If common.gBk.avRuns(r).run_no = iRunNo Then
                Return common.gBk.avRuns(r).run_max_no
            End If
        Next
        Return -1
    End Function

    Private Sub pr_other_pets()
        Dim iOffset As Integer
        Dim iDay As Integer
        Dim c As Integer
        Dim row As Integer
        Dim col As Integer
        Dim sNewVal As String
        Dim myPetNo As Integer

        ' iOffset shifts another pet's day index into this grid's columns. A pet starting 2 days
        ' after the current pet has its day 0 in column C_MARGIN + 3.
        For myPetNo = 0 To UBound(common.gBk.aPets) - 1
            If myPetNo <> iLastPet Then
                iOffset = DateDiff(DateInterval.Day, common.gBk.aPets(iLastPet).dStartDate, common.gBk.aPets(myPetNo).dStartDate) + C_MARGIN + 1
                ' The last day is dropped when ssLastDay has a caption, in line with the iend
                ' rule.
                For iDay = 0 To UBound(common.gBk.aPets(myPetNo).aRuns) - 1 - IIf(ssLastDay.Caption = "", 0, 1)
                    c = fn_find_row(common.gBk.aPets(myPetNo).aRuns(iDay).iRun)
                    ' Skips runs that are not in the grid and days outside columns 1 to cols - 1,
                    ' so the index stays inside that run's block.
                    If c >= 0 And _
                       iDay + iOffset >= 1 And _
                       iDay + iOffset < viewRun.VisibleColumns.Count Then
                        row = c
                        col = iDay + iOffset
                        c = row * viewRun.VisibleColumns.Count + col
                        sNewVal = aPetInfo(c).sText
                        ' Isolation with preference 104 overwrites any text, "C" included, with
                        ' "X". Otherwise the IsNumeric check leaves "C" and "X" as they are. Every
                        ' placed cell is flagged bThisBooking.
                        If common.gBk.aPets(myPetNo).bIsolate And preferences.gPrefs(104) = "Y" Then
                            aPetInfo(c).sText = "X"
                        Else
                            If sNewVal = "" Or sNewVal = "0" Then
                                aPetInfo(c).sText = "1"
                            ElseIf IsNumeric(sNewVal) Then
                                aPetInfo(c).sText = CInt(sNewVal) + 1
                            End If
                        End If
                        aPetInfo(c).bThisBooking = True

                    End If
                Next
            End If
        Next
    End Sub

    Private Sub pr_fill()
        ' Makes the grid redo its layout and repaint after aPetInfo has been filled.
        viewRun.LayoutChanged()
    End Sub

    Private Function fn_petInfo_index(ByVal row As Integer, ByVal col As Integer) As Integer
        ' At combo index 0, the grid row position maps straight to its block. Otherwise it scans
        ' the first cell of each block, stepping by cols, for the row's run number and adds col,
        ' so the result follows the run rather than the row position.
        If cmb.SelectedIndex = 0 Then
            Return CInt(row * viewRun.VisibleColumns.Count + col)
        Else
            Dim i As Integer
            Dim runNo As Integer
            runNo = viewRun.GetRowCellValue(row, "run_no")
            For i = 0 To UBound(aPetInfo) - 1 Step viewRun.VisibleColumns.Count
                If aPetInfo(i).runno = runNo Then
                    Exit For
                End If
            Next
            Return CInt(i + col)
        End If
    End Function

    ''' <summary>
    ''' The grid raises this for the unbound day columns. ListSourceRowIndex is the data-source row,
    ''' so the index matches the order in which pr_load_table added rows, whatever sorting is
    ''' applied. It exits while bIgnore is set, before aPetInfo exists, or when the index runs past
    ''' the array.
    ''' </summary>
    Private Sub viewRun_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        If bIgnore Then Exit Sub

        If aPetInfo Is Nothing Then Exit Sub

        Dim row As Integer, col As Integer, index As Integer

        row = e.ListSourceRowIndex
        col = e.Column.VisibleIndex
        index = row * viewRun.VisibleColumns.Count + col

        If index >= aPetInfo.Length Then Exit Sub

        ' Only supplies values; sets are ignored. "0" shows blank. Any text longer than one
        ' character, such as "12", widens its column to at least 21 so it fits, and single
        ' characters such as "C" show as they are.
        If e.IsGetData Then
            If aPetInfo(index).sText = "0" Then
                e.Value = ""
            ElseIf aPetInfo(index).sText = "X" Then
                e.Value = "X"
            Else
                e.Value = aPetInfo(index).sText
                If Len(e.Value) > 1 Then
                    If e.Column.Width < 21 Then
                        e.Column.Width = 21
                    End If
                End If

            End If
        End If
    End Sub
End Class
End Namespace
