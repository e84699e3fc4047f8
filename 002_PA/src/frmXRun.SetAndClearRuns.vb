' Paints and edits a grid of runs by date, where each row is a run and each date column holds an
' occupancy count, for placing the pets of a booking into runs. Per-cell state lives in the flat
' aPetInfo array, reached through fn_petInfo_Index(row, visible column), while aiSet holds, per
' booking date, the run number chosen for the pet selected in lstPet, or -1. The set and clear
' handlers keep both in step: pr_increment or pr_decrement changes a cell's count text,
' pr_set_current or pr_reset_cell toggles its current-pet flag, aiSet records the run, and
' LayoutChanged then makes viewRun_RowCellStyle repaint. Date index d maps to visible column d +
' C_MARGIN + 1, with gray margin columns before and after the date range.
Namespace PA
Partial Public Class frmXRun
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Chooses colours per cell: gray for margin columns, run-status marks on run_code, and for
    ''' date cells a colour taken from the legend labels (lblThis, lblCurrent, lblIsolated, lblFull,
    ''' lblOccupied).
    ''' </summary>
    Private Sub viewRun_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs)

        ' A selected date cell leaves the handler early so it keeps the grid's selection look,
        ' unless its value is "C", which breaks out and is styled by the rules below.
        If viewRun.GetSelectedCells(e.RowHandle).Length > 0 Then

            If e.Column.VisibleIndex >= C_MARGIN + 1 And e.Column.VisibleIndex < (viewRun.VisibleColumns.Count - C_MARGIN) Then
                For Each c As DevExpress.XtraGrid.Columns.GridColumn In viewRun.GetSelectedCells(e.RowHandle)

                    If c.ColumnHandle = e.Column.ColumnHandle Then
                        'selected column
                        If e.CellValue = "C" Then
                            Exit For
                        Else
                            Exit Sub
                        End If
                    End If

                Next
            End If
        End If

        ' The left margin covers visible indexes 0 through C_MARGIN and the right margin the last
        ' C_MARGIN columns. In run_code, an occupied flag of 1 shows red on white, and a run whose
        ' fn_find_max result is 0 is struck out.
        If e.Column.VisibleIndex < (C_MARGIN + 1) Then
            e.Appearance.BackColor = Color.LightGray

            If e.Column.FieldName = "run_code" Then
                If IsDBNull(viewRun.GetRowCellValue(e.RowHandle, "occupied")) = False Then
                    If viewRun.GetRowCellValue(e.RowHandle, "occupied") = 1 Then
                        e.Appearance.BackColor = Color.White
                        e.Appearance.ForeColor = Color.Red
                    End If
                End If

                If IsDBNull(viewRun.GetRowCellValue(e.RowHandle, "run_no")) = False Then
                    If fn_find_max(viewRun.GetRowCellValue(e.RowHandle, "run_no")) = 0 Then
                        e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Strikeout)
                    End If
                End If
            End If

        ElseIf e.Column.VisibleIndex >= viewRun.VisibleColumns.Count - C_MARGIN Then
            e.Appearance.BackColor = Color.LightGray

        Else

            ' Gap dates are gray whatever they hold; an empty date cell keeps the default look.
            If fn_is_gap(e.RowHandle, e.Column.VisibleIndex) Then
                e.Appearance.BackColor = Color.LightGray
            Else
                If e.CellValue = "" Then
                    Exit Sub
                End If

                Try

                    ' Branches are tried in priority order: current pet, isolation marker "X",
                    ' this booking, closed date, count at or above the run's maximum (for example
                    ' "3" with a maximum of 3 is full), then plain occupied. An exception during
                    ' lookup or conversion leaves whatever appearance was set before it.
                    Dim iInfoRow As Integer = fn_petInfo_Index(e.RowHandle, e.Column.VisibleIndex)
                    Dim bBooking As Boolean = aPetInfo(iInfoRow).bThisBooking
                    Dim bPet As Boolean = aPetInfo(iInfoRow).bThisPet
                    Dim iMax As Integer = fn_find_max(viewRun.GetRowCellValue(e.RowHandle, "run_no"))

                    If bPet = True Then
                        If chkAllPets.Checked = True Then
                            e.Appearance.BackColor = lblThis.BackColor
                        Else
                            e.Appearance.BackColor = lblCurrent.BackColor
                        End If

                    ElseIf e.CellValue = "X" Then

                        e.Appearance.BackColor = lblIsolated.BackColor
                        e.Appearance.ForeColor = lblIsolated.ForeColor

                    ElseIf bBooking = True Then

                        e.Appearance.BackColor = lblThis.BackColor

                    ElseIf aPetInfo(iInfoRow).bClosed = True Then

                        e.Appearance.BackColor = Color.LightGray

                    ElseIf CInt(e.CellValue) >= iMax Then

                        e.Appearance.BackColor = lblFull.BackColor
                        e.Appearance.ForeColor = lblFull.ForeColor

                    Else

                        e.Appearance.BackColor = lblOccupied.BackColor

                    End If

                Catch ex As Exception 'column changing

                End Try

            End If

        End If


    End Sub

    ''' <summary>
    ''' Reports a gap only when the booking has an sDay value and the cell's sgap is "Y"; any
    ''' exception yields False.
    ''' </summary>
    Private Function fn_is_gap(ByVal iRow As Integer, ByVal iCol As Integer) As Boolean

        Try
            If common.gBk.sDay = "" Then Return False

            Dim iindex As Integer = fn_petInfo_Index(iRow, iCol)
            If aPetInfo(iindex).sgap = "Y" Then Return True

            Return False
        Catch ex As Exception

        End Try

        Return False

    End Function

    ''' <summary>
    ''' Flags the cell as holding the pet now being allocated, which the style handler paints with
    ''' lblCurrent or lblThis.
    ''' </summary>
    Private Sub pr_set_current(ByVal r As Integer, ByVal c As Integer)

        Dim iindex As Integer = fn_petInfo_Index(r, c)
        aPetInfo(iindex).bThisPet = True

    End Sub

    ''' <summary>
    ''' Rebuilds the current pet's marks from aiSet: each date with a run gets its count raised and
    ''' its flag set in that run's row. Dates whose run has no row in the view (fn_find_row below
    ''' zero) are skipped.
    ''' </summary>
    Private Sub pr_this_pet()

        Dim iRow As Integer, iCol As Integer, iDate As Integer

        ' The loop ends one entry earlier when ssLastDay has a caption, so the last date in aiSet
        ' is then never allocated.
        For iDate = 0 To UBound(aiSet) - 1 - IIf(ssLastDay.Caption = "", 0, 1)
            If aiSet(iDate).iRun >= 0 Then
                iRow = fn_find_row(aiSet(iDate).iRun)
                If iRow >= 0 Then
                    iCol = iDate + C_MARGIN + 1
                    Call pr_increment(iRow, iCol)
                    Call pr_set_current(iRow, iCol)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Counts one more pet in a cell: "" or "0" becomes "1", "2" becomes "3", "X" becomes "*"; gap
    ''' cells and other text stay as they are.
    ''' </summary>
    Private Sub pr_increment(ByVal r As Integer, ByVal c As Integer)

        Dim iindex As Integer = fn_petInfo_Index(r, c)
        Dim sText As String = aPetInfo(iindex).sText

        If aPetInfo(iindex).sgap = "Y" Then

        ElseIf sText = "" Or sText = "0" Then
            aPetInfo(iindex).sText = "1"
        ElseIf sText = "X" Then
            aPetInfo(iindex).sText = "*"
        ElseIf IsNumeric(sText) Then
            aPetInfo(iindex).sText = CStr(CInt(sText) + 1)
        End If

        ' Runs on every call, gap cells included; the clear handlers enable the page again once
        ' pr_count_alloc_unalloc reports zero in iRet.
        tabRun.TabPages(1).PageEnabled = False

    End Sub

    ''' <summary>
    ''' Reverses pr_increment: "1" becomes "" rather than "0", "3" becomes "2", "*" becomes "X"; an
    ''' empty or "0" cell is left unchanged.
    ''' </summary>
    Private Sub pr_decrement(ByVal r As Integer, ByVal c As Integer)

        Dim iindex As Integer = fn_petInfo_Index(r, c)
        Dim sText As String = aPetInfo(iindex).sText

        If aPetInfo(iindex).sgap = "Y" Then

        ElseIf sText = "" Or sText = "0" Then
            Exit Sub
        ElseIf sText = "1" Then
            aPetInfo(iindex).sText = ""
        ElseIf sText = "*" Then
            aPetInfo(iindex).sText = "X"
        ElseIf IsNumeric(sText) Then
            aPetInfo(iindex).sText = CStr(CInt(sText) - 1)
        End If

    End Sub

    ''' <summary>
    ''' Filters the run list by cmb: index 0 shows all runs, index 1 hides runs with pets on any
    ''' date, other indexes hide runs with pets on every date.
    ''' </summary>
    Private Sub pr_options()

        Dim iBase As Integer, iCol As Integer
        Dim sNames As String
        Dim sFilter As String = ""

        If cmb.SelectedIndex = 0 Then
            viewRun.ActiveFilterString = ""
        Else

            ' aPetInfo is stepped one grid row at a time, one entry per visible column; with 10
            ' visible columns, iBase 20 is row 2.
            For iBase = 0 To UBound(aPetInfo) - 1 Step viewRun.VisibleColumns.Count

                Dim bEmpty As Boolean = True

                For iCol = C_MARGIN + 1 To viewRun.VisibleColumns.Count - 1 - C_MARGIN

                    ' A row holding the current pet or this booking is never excluded, since the
                    ' scan stops before reaching the last date column.
                    If aPetInfo(iBase + iCol).bThisPet = True Then Exit For
                    If aPetInfo(iBase + iCol).bThisBooking = True Then Exit For

                    sNames = aPetInfo(iBase + iCol).names
                    If sNames <> "" Then bEmpty = False

                    ' In this mode a name on any date marks the row non-empty, and on reaching the
                    ' last date column it is added to the exclusion filter.
                    If cmb.SelectedIndex = 1 Then
                        If iCol = viewRun.VisibleColumns.Count - 1 - C_MARGIN And Not bEmpty Then
                            If sFilter <> "" Then sFilter &= " AND "
                            sFilter = sFilter & "[run_code] <> '" & viewRun.GetRowCellValue(CInt(Int(iBase / viewRun.VisibleColumns.Count)), "run_code") & "'"
                            Exit For
                        End If
                    Else
                        ' In this mode the first date without names ends the scan and keeps the
                        ' row; only rows named on every date get excluded.
                        If sNames = "" Then Exit For
                        If iCol = viewRun.VisibleColumns.Count - 1 - C_MARGIN Then
                            If sFilter <> "" Then sFilter &= " AND "
                            sFilter = sFilter & "[run_code] <> '" & viewRun.GetRowCellValue(CInt(Int(iBase / viewRun.VisibleColumns.Count)), "run_code") & "'"
                        End If
                    End If

                Next
            Next

            viewRun.ActiveFilterString = sFilter
            bIgnore = False

            ' If the filter hides every row, the user is warned and the option falls back to all
            ' runs.
            If viewRun.RowCount = 0 Then
                If cmb.SelectedIndex = 1 Then
                    MsgBox("There are no runs that are empty." & vbCrLf & "Resetting to 'All runs'.", MsgBoxStyle.Exclamation)
                Else
                    MsgBox("There are no runs that are part empty." & vbCrLf & "Resetting to 'All runs'.", MsgBoxStyle.Exclamation)
                End If
                common.gRunAllocOption = "A"
                cmb.SelectedIndex = 0
            End If

        End If

    End Sub

    ''' <summary>
    ''' Takes a date index, not a grid column, and undoes one allocation there: the count drops by
    ''' one and the current-pet flag is cleared.
    ''' </summary>
    Private Sub pr_reset_cell(ByVal irow As Integer, ByVal iCol As Integer)

        ' fn_find_row can return a negative row when the run is not in the view; nothing is
        ' changed then.
        If irow < 0 Then Exit Sub

        Dim r As Integer = irow
        Dim c As Integer = iCol + C_MARGIN + 1

        Call pr_decrement(r, c)

        Dim sValue As String = viewRun.GetRowCellValue(r, viewRun.VisibleColumns(c))
        Dim iindex As Integer = fn_petInfo_Index(r, c)
        aPetInfo(iindex).bThisPet = False

        viewRun.LayoutChanged()

    End Sub

    ''' <summary>
    ''' Allocates the focused run on all booking dates, refusing if any date column of that run is
    ''' closed.
    ''' </summary>
    Private Sub mnuSetAll_Click(sender As Object, e As System.EventArgs) Handles mnuSetAll.ItemClick

        If fn_is_locked() = True Then Exit Sub
        If viewRun.FocusedRowHandle < 0 Then Exit Sub

        Dim iCol As Integer, iRow As Integer, iindex As Integer

        For iCol = (C_MARGIN + 1) To viewRun.VisibleColumns.Count - 1 - C_MARGIN
            iindex = fn_petInfo_Index(viewRun.FocusedRowHandle, iCol)
            If aPetInfo(iindex).bClosed = True Then
                MsgBox("One or more of these dates are maked 'Closed' for this run.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Next

        If chkAllPets.Checked = True Then

            ' With all pets checked, the last pet's dates are saved, then each pet in lstPet is
            ' selected in turn, the original run row refocused, allocated and its dates saved
            ' under its own index.
            pr_store_dates(iLastPet)
            iLastPet = -1
            iRow = viewRun.FocusedRowHandle

            For iindex = 0 To lstPet.ItemCount - 1
                lstPet.SelectedIndex = iindex
                viewRun.FocusedRowHandle = iRow
                pr_mnusetall()
                pr_store_dates(iindex)
            Next
        Else
            pr_mnusetall()
        End If

        viewRun.ClearSelection()
        cmbRun.Enabled = False
        viewRun.LayoutChanged()

    End Sub

    ''' <summary>
    ''' Clears the current pet's existing allocations first, so every non-gap date ends up on the
    ''' focused run with no count left on other runs.
    ''' </summary>
    Private Sub pr_mnusetall()

        Dim iDate As Integer

        pr_mnuclearall()

        Dim iRow As Integer = viewRun.FocusedRowHandle
        Dim iCol As Integer

        For iDate = 0 To UBound(aiSet) - 1 - IIf(ssLastDay.Caption = "", 0, 1)

            iCol = iDate + C_MARGIN + 1

            If aiSet(iDate).iRun < 0 And aiSet(iDate).sGap <> "Y" Then
                Call pr_increment(iRow, iCol)
                Call pr_set_current(iRow, iCol)
                aiSet(iDate).iRun = viewRun.GetRowCellValue(iRow, "run_no")
            End If

        Next

    End Sub

    ''' <summary>
    ''' Removes the current pet's allocations, or every pet's when all pets is checked, then saves
    ''' dates and re-enables tab page 1 if the count in iRet is zero.
    ''' </summary>
    Private Sub mnuClearAll_Click(sender As Object, e As System.EventArgs) Handles mnuClearAll.ItemClick

        If fn_is_locked() = True Then Exit Sub

        Dim iRet As Integer
        Dim iUnset As Integer

        If chkAllPets.Checked = True Then

            pr_store_dates(iLastPet)
            iLastPet = -1
            Dim iRow As Integer = viewRun.FocusedRowHandle


            For iindex = 0 To lstPet.ItemCount - 1

                lstPet.SelectedIndex = iindex
                viewRun.FocusedRowHandle = iRow

                pr_mnuclearall()
                pr_store_dates(iindex)

            Next

        Else
            pr_mnuclearall()
        End If

        viewRun.ClearSelection()
        cmbRun.Enabled = False
        viewRun.LayoutChanged()

        pr_store_dates(iLastPet)
        pr_count_alloc_unalloc(iRet, iUnset)

        If iRet = 0 Then tabRun.TabPages(1).PageEnabled = True

    End Sub

    ''' <summary>
    ''' Releases every allocated date from its run's row and sets aiSet back to -1.
    ''' </summary>
    Private Sub pr_mnuclearall()

        Dim iDate As Integer

        For iDate = 0 To UBound(aiSet) - 1 - IIf(ssLastDay.Caption = "", 0, 1)

            If aiSet(iDate).iRun >= 0 Then
                Call pr_reset_cell(fn_find_row(aiSet(iDate).iRun), iDate)
                aiSet(iDate).iRun = -1
            End If

        Next

    End Sub

    ''' <summary>
    ''' Allocates the focused run on the selected columns only; the first and last selected cells
    ''' give the range, clamped to date columns.
    ''' </summary>
    Private Sub mnuSetSel_Click(sender As Object, e As System.EventArgs) Handles mnuSetSel.ItemClick

        If fn_is_locked() = True Then Exit Sub
        If viewRun.FocusedRowHandle < 0 Then Exit Sub

        Dim iStart As Integer = -1
        Dim iEnd As Integer = -1
        Dim iCol As Integer, iindex As Integer

        Dim iRow As Integer = viewRun.FocusedRowHandle
        Dim C() As DevExpress.XtraGrid.Columns.GridColumn = viewRun.GetSelectedCells(iRow)

        If C.Length = 0 Then Exit Sub

        iStart = C(0).VisibleIndex
        iEnd = C(C.Length - 1).VisibleIndex

        If iStart < C_MARGIN + 1 Then iStart = C_MARGIN + 1
        ' For example, with C_MARGIN 2 and 10 visible columns, date columns are 3 to 7, so a
        ' selection from 1 to 9 becomes 3 to 7.
        If iEnd > viewRun.VisibleColumns.Count - 1 - C_MARGIN Then iEnd = viewRun.VisibleColumns.Count - 1 - C_MARGIN

        For iCol = iStart To iEnd
            iindex = fn_petInfo_Index(viewRun.FocusedRowHandle, iCol)
            If aPetInfo(iindex).bClosed = True Then
                MsgBox("One or more of these dates are maked 'Closed' for this run.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Next

        If chkAllPets.Checked = True Then

            pr_store_dates(iLastPet)
            iLastPet = -1


            For iindex = 0 To lstPet.ItemCount - 1
                lstPet.SelectedIndex = iindex
                viewRun.FocusedRowHandle = iRow
                pr_mnusetsel(iRow, iStart, iEnd)
                pr_store_dates(iindex)
            Next

        Else
            pr_mnusetsel(iRow, iStart, iEnd)
        End If

        viewRun.ClearSelection()
        cmbRun.Enabled = False
        viewRun.LayoutChanged()

    End Sub

    ''' <summary>
    ''' Takes grid columns and works on date indexes; column iStart becomes date iStart - 1 -
    ''' C_MARGIN.
    ''' </summary>
    Private Sub pr_mnusetsel(ByVal r As Integer, ByVal iStart As Integer, ByVal iEnd As Integer)

        Dim iRun As Integer = viewRun.GetRowCellValue(r, "run_no")
        Dim iDate As Integer
        Dim iCol As Integer

        ' First pass moves dates off any other run, undoing that run's count, so a pet is never
        ' counted in two runs on one date.
        For iDate = iStart - 1 - C_MARGIN To iEnd - 1 - C_MARGIN
            If aiSet(iDate).iRun >= 0 And aiSet(iDate).iRun <> iRun Then
                Call pr_reset_cell(fn_find_row(aiSet(iDate).iRun), iDate)
                aiSet(iDate).iRun = -1
            End If
        Next

        ' Second pass allocates free non-gap dates; dates already on this run are skipped, so
        ' their counts are not raised twice.
        For iDate = iStart - 1 - C_MARGIN To iEnd - 1 - C_MARGIN

            iCol = iDate + C_MARGIN + 1

            If aiSet(iDate).iRun < 0 And aiSet(iDate).sGap <> "Y" Then
                Call pr_increment(r, iCol)
                Call pr_set_current(r, iCol)
                aiSet(iDate).iRun = iRun
            End If

        Next

    End Sub

    ''' <summary>
    ''' Clears the focused run from the selected columns; unlike setting, it does not check for
    ''' closed dates.
    ''' </summary>
    Private Sub mnuClearSel_Click(sender As Object, e As System.EventArgs) Handles mnuClearSel.ItemClick

        If fn_is_locked() = True Then Exit Sub
        If viewRun.FocusedRowHandle < 0 Then Exit Sub

        Dim iStart As Integer = -1
        Dim iEnd As Integer = -1
        Dim iCol As Integer

        Dim iRow As Integer = viewRun.FocusedRowHandle

        Dim C() As DevExpress.XtraGrid.Columns.GridColumn = viewRun.GetSelectedCells(iRow)

        If C.Length = 0 Then Exit Sub

        iStart = C(0).VisibleIndex
        iEnd = C(C.Length - 1).VisibleIndex

        If iStart < C_MARGIN + 1 Then iStart = C_MARGIN + 1
        If iEnd > viewRun.VisibleColumns.Count - 1 - C_MARGIN Then iEnd = viewRun.VisibleColumns.Count - 1 - C_MARGIN

        If chkAllPets.Checked = True Then

            pr_store_dates(iLastPet)
            iLastPet = -1


            ' iCol here is the pet index in lstPet, not a grid column.
            For iCol = 0 To lstPet.ItemCount - 1

                lstPet.SelectedIndex = iCol
                viewRun.FocusedRowHandle = iRow
                pr_mnuclrsel(iRow, iStart, iEnd)
                pr_store_dates(iCol)

            Next
        Else
            pr_mnuclrsel(iRow, iStart, iEnd)
        End If

        viewRun.ClearSelection()
        cmbRun.Enabled = False
        viewRun.LayoutChanged()

        Dim iRet As Integer
        Dim iUnset As Integer
        pr_store_dates(iLastPet)
        pr_count_alloc_unalloc(iRet, iUnset)

        ' all dates deselected; allow new runs to be allocated again
        If iRet = 0 Then tabRun.TabPages(1).PageEnabled = True

    End Sub

    ''' <summary>
    ''' Dates in the range allocated to other runs are left untouched.
    ''' </summary>
    Private Sub pr_mnuclrsel(ByVal r As Integer, ByVal iStart As Integer, ByVal iEnd As Integer)

        Dim iRun As Integer = viewRun.GetRowCellValue(r, "run_no")
        Dim iDate As Integer
        Dim iCol As Integer

        ' all days in the selected range with run_no =iRun are reset

        For iDate = iStart - 1 - C_MARGIN To iEnd - 1 - C_MARGIN
            If aiSet(iDate).iRun >= 0 And aiSet(iDate).iRun = iRun Then
                Call pr_reset_cell(fn_find_row(aiSet(iDate).iRun), iDate)
                aiSet(iDate).iRun = -1
            End If
        Next

    End Sub


    ''' <summary>
    ''' Moves the pets of the cell remembered by viewRun_RowCellClick (iMoveRow, iMoveCol,
    ''' iMoveNames) to the chosen run, then reloads through pr_pet_selection_changed.
    ''' </summary>
    Private Sub cmbRun_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbRun.SelectedIndexChanged

        ' Index 0 does nothing; viewRun_RowCellClick resets to it on every click.
        If cmbRun.SelectedIndex = 0 Then Exit Sub
        Dim iRun As Integer = CType(cmbRun.SelectedItem, common.comboPair).Value

        ' Column C_MARGIN + 1 is the pet's start date, and each column after adds one day.
        Dim dt As Date = DateAdd(DateInterval.Day, iMoveCol - C_MARGIN - 1, common.gBk.aPets(iLastPet).dStartDate)
        Dim sMsg As String = "Pets moved to " & cmbRun.SelectedItem.ToString & " for " & dt & ":" & vbCrLf & vbCrLf & iMoveNames

        frmXMainMDI.AlertMsg.Show(frmXMainMDI, "PetAdmin", sMsg)

        ' Rewrites the stored occupancy for that date from the clicked row's run number to the
        ' chosen one.
        common.fn_sql_write("update tblrunoccupancy set ro_run_no=" & iRun & " where ro_date= " & common.fn_SQLdate(dt) & "  and ro_run_no=" & CInt(viewRun.GetRowCellValue(iMoveRow, "run_no")))
        pr_pet_selection_changed()

    End Sub

    ''' <summary>
    ''' Double clicks drive the set and clear handlers; single clicks show tooltips, arm the move
    ''' combo and show the clicked date.
    ''' </summary>
    Private Sub viewRun_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs)

        cmbRun.SelectedIndex = 0
        cmbRun.Enabled = False

        Dim iindex As Integer = fn_petInfo_Index(e.RowHandle, e.Column.VisibleIndex)
        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = viewRun.CalcHitInfo(e.Location)

        ' Not in "View" mode: column 0 sets the whole run, a current-pet cell clears the
        ' selection, any other cell sets it.
        If e.Clicks = 2 And pAction <> "View" Then
            ' double click for selection
            Dim e2 As EventArgs = New EventArgs
            If e.Column.VisibleIndex = 0 Then
                Call mnuSetAll_Click(sender, e2)
            Else
                If aPetInfo(iindex).bThisPet = True Then
                    Call mnuClearSel_Click(sender, e2)
                Else
                    Call mnuSetSel_Click(sender, e2)
                End If
            End If
        End If

        If e.Column.VisibleIndex = 0 Then
            If IsDBNull(viewRun.GetRowCellValue(e.RowHandle, "occupied")) = False Then
                If viewRun.GetRowCellValue(e.RowHandle, "occupied") = 1 Then
                    tt.Show("Pet(s) still not checked out of this run yet.", gcRun, e.Location.X + 15, e.Location.Y + 0)
                End If
            End If
        Else
            ' A cell with names becomes the source for moving pets with cmbRun.
            If aPetInfo(iindex).names <> "" Then
                tt.Show(aPetInfo(iindex).names, gcRun, e.Location.X + 15, e.Location.Y + 0)
                cmbRun.Enabled = True
                ' allow ability to move pets to another run
                iMoveRow = e.RowHandle
                iMoveCol = e.Column.VisibleIndex
                iMoveNames = aPetInfo(iindex).names
            End If

        End If

        ' The date follows the same column-to-day offset as cmbRun_SelectedIndexChanged, plus the
        ' short day name.
        If e.Column.VisibleIndex > 0 Then
            Dim dt As Date = DateAdd(DateInterval.Day, hitInfo.Column.VisibleIndex - C_MARGIN - 1, common.gBk.aPets(iLastPet).dStartDate)
            ssSelectedDate.Caption = dt & " " & String.Format("{0:ddd}", dt)
        End If
    End Sub

End Class
End Namespace
