' Builds the daily run grid. It reads bookings of the selected animal species whose stays overlap
' a window of iRunViewDays days, starting at the date in dtpDailyView. It turns them into one
' DailyView row per booking, with a text cell and a key set for each day, and binds that list to
' viewDaily. fn_get_keys later reads the key set of a cell back out of arDailyViewRecs by row and
' column, so it relies on the list keeping the order built here. The date buttons only move
' dtpDailyView; its change event, like the species and checked-out options, repopulates through
' pr_populate_daily_view.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports Interop
Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Declarations "

#End Region

#Region " DailyView Procedures "

    ''' <summary>
    ''' Fills arDailyViewRecs from one query, optionally merges equal neighbouring day cells,
    ''' restores the scroll position to iTopRow and writes each day's run total into the column
    ''' caption.
    ''' </summary>
    Private Sub pr_populate_runcount(ByVal iTopRow As Integer)

        ' Cleared first so the rebind further down shows only the rows of this query.
        arDailyViewRecs.Clear()
        Dim row As Integer
        Dim sText As String
        Dim iDays As Integer
        Dim iBkNo As Integer = 0
        Dim iPetNo As Integer = 0

        ' Starts a century back so the first reader row can never match a previous run date.
        Dim dtpD As Date = DateAdd(DateInterval.Year, -100, Today)  'helps when first run for date
        Dim sPrevText As String = ""
        Dim dv As frmXMainFiling.DailyView
        Dim keys As DailyView._keys
        keys.pet_name_list = ""
        keys.pet_no_list = ""

        Dim sWhereCheckout As String
        ' Unless the menu option is ticked, booking items with a non-empty checkout time are left
        ' out.
        If Me.mnuDailyOptionsShowCheckedOut.Checked = True Then sWhereCheckout = "" Else sWhereCheckout = " and bi_checkout_time = '' "

        ' The selected combo item carries the species number, which filters both the pet and the
        ' run rows below.
        Dim iSpecNo As Integer = CInt(DirectCast(cmbDailyViewAnimal.SelectedItem, common.comboPair).Value)

        ' Items are kept when their stay overlaps the window (check-in on or before the last day,
        ' checkout on or after the first) and the run date falls inside it. The order by br_bk_no
        ' first is what lets the loop treat a change of booking number as a new grid row.
        Dim rdr = common.fn_select _
          ("select distinct bk_start_date, cust_surname, pet_name, br_count, br_date, br_bk_no, cust_no, pet_no, pet_sex, pet_neutered, bi_in_season," + _
           " pet_warning, pet_isolate, bi_checkin_date, bi_checkout_date, bi_est_checkin_time, bi_est_checkout_time, bk_status" + _
           " from tblbooking, tblcustomer, tblpet, tblbkrun, tblbookingitem" + _
           " where bk_alloc <> 'Y' and pet_spec_no=" + CStr(iSpecNo) + " and br_spec_no=" + CStr(iSpecNo) + "and pet_cust_no=cust_no and bk_type='B' and br_ignore='' and bi_checkin_date <= " _
           + common.fn_SQLdate(DateAdd(DateInterval.Day, iRunViewDays - 1, dtpDailyView.EditValue)) + " and bi_checkout_date >= " + common.fn_SQLdate(dtpDailyView.EditValue) + " and bk_no=bi_bk_no and bk_status in ('','V','O') and bi_bk_no=br_bk_no and bi_pet_no=pet_no and br_date between " _
           + " " + common.fn_SQLdate(dtpDailyView.EditValue) + " " _
           + " and " + common.fn_SQLdate(DateAdd(DateInterval.Day, iRunViewDays - 1, dtpDailyView.EditValue)) + " " _
           + " " + sWhereCheckout + "order by br_bk_no, bk_start_date, cust_surname, br_date, pet_name, pet_no")

        Do While rdr.Read()
            ' Day offset of this run from the first visible day. For example, a start of the 10th
            ' and a br_date of the 12th give 2, so the text goes to cell i2 and the run count to
            ' column 3.
            iDays = DateDiff("d", dtpDailyView.EditValue.ToShortDateString, rdr("br_date"))

            sText = "(" & rdr("br_count") & ") " & rdr("cust_surname") & " - "

            ' A new booking number adds a fresh row. Because of the sort order, all rows of one
            ' booking arrive together, so a booking gets exactly one row.
            If iBkNo <> rdr("br_bk_no") Then
                arDailyViewRecs.Add(New DailyView(0, ""))
            Else
                ' A second pet for the same booking and day continues the text already built for
                ' that cell instead of starting over.
                If dtpD = rdr("br_date") Then 'first run is new row
                    If sPrevText <> "" Then sText = sPrevText
                End If
            End If

            ' A text still ending in " - " means this is the first pet of the booking on this day.
            ' The br_count is added to the day total only then, so it counts once per booking per
            ' day. For example, count 1 for Smith with Rex then Tess gives "(1) Smith - Rex" and
            ' then "(1) Smith - Rex, Tess", adding 1 run in total.
            If Mid(sText, Len(sText) - 3 + 1) = " - " Then
                sText &= rdr("pet_name")
                viewDaily.Columns(iDays + 1).Tag = viewDaily.Columns(iDays + 1).Tag + rdr("br_count")
                keys.pet_no_list = rdr("pet_no").ToString
                keys.pet_name_list = rdr("pet_name")
            Else
                ' Later pets of the same day extend both the text and the comma-separated pet
                ' number and name lists.
                sText = sText & ", " & rdr("pet_name")
                keys.pet_no_list += "," + rdr("pet_no").ToString
                keys.pet_name_list = keys.pet_name_list & "," & rdr("pet_name")
            End If

            iPetNo = rdr("pet_no")
            iBkNo = rdr("br_bk_no")
            dtpD = rdr("br_date")
            sPrevText = sText

            ' The last row in the list is always the row of the booking now being read.
            dv = DirectCast(arDailyViewRecs(arDailyViewRecs.Count - 1), DailyView)

            keys.bk_no = rdr("br_bk_no")
            keys.cust_no = rdr("cust_no")
            keys.pet_no = rdr("pet_no")
            keys.status = rdr("bk_status")

            ' The offset picks the cell and its key set. Offsets outside 0 to 30 match no case and
            ' are dropped.
            Select Case iDays
                Case 0
                    pr_set_cell(dv.i0, sText, dv._keys0, keys)
                Case 1
                    pr_set_cell(dv.i1, sText, dv._keys1, keys)
                Case 2
                    pr_set_cell(dv.i2, sText, dv._keys2, keys)
                Case 3
                    pr_set_cell(dv.i3, sText, dv._keys3, keys)
                Case 4
                    pr_set_cell(dv.i4, sText, dv._keys4, keys)
                Case 5
                    pr_set_cell(dv.i5, sText, dv._keys5, keys)
                Case 6
                    pr_set_cell(dv.i6, sText, dv._keys6, keys)
                Case 7
                    pr_set_cell(dv.i7, sText, dv._keys7, keys)
                Case 8
                    pr_set_cell(dv.i8, sText, dv._keys8, keys)
                Case 9
                    pr_set_cell(dv.i9, sText, dv._keys9, keys)
                Case 10
                    pr_set_cell(dv.i10, sText, dv._keys10, keys)
                Case 11
                    pr_set_cell(dv.i11, sText, dv._keys11, keys)
                Case 12
                    pr_set_cell(dv.i12, sText, dv._keys12, keys)
                Case 13
                    pr_set_cell(dv.i13, sText, dv._keys13, keys)
                Case 14
                    pr_set_cell(dv.i14, sText, dv._keys14, keys)
                Case 15
                    pr_set_cell(dv.i15, sText, dv._keys15, keys)
                Case 16
                    pr_set_cell(dv.i16, sText, dv._keys16, keys)
                Case 17
                    pr_set_cell(dv.i17, sText, dv._keys17, keys)
                Case 18
                    pr_set_cell(dv.i18, sText, dv._keys18, keys)
                Case 19
                    pr_set_cell(dv.i19, sText, dv._keys19, keys)
                Case 20
                    pr_set_cell(dv.i20, sText, dv._keys20, keys)
                Case 21
                    pr_set_cell(dv.i21, sText, dv._keys21, keys)
                Case 22
                    pr_set_cell(dv.i22, sText, dv._keys22, keys)
                Case 23
                    pr_set_cell(dv.i23, sText, dv._keys23, keys)
                Case 24
                    pr_set_cell(dv.i24, sText, dv._keys24, keys)
                Case 25
                    pr_set_cell(dv.i25, sText, dv._keys25, keys)
                Case 26
                    pr_set_cell(dv.i26, sText, dv._keys26, keys)
                Case 27
                    pr_set_cell(dv.i27, sText, dv._keys27, keys)
                Case 28
                    pr_set_cell(dv.i28, sText, dv._keys28, keys)
                Case 29
                    pr_set_cell(dv.i29, sText, dv._keys29, keys)
                Case 30
                    pr_set_cell(dv.i30, sText, dv._keys30, keys)

            End Select
        Loop
        rdr.Close()

        ' Clearing the source first makes the grid bind again, even though the same list object is
        ' assigned.
        gcDaily.DataSource = Nothing
        gcDaily.DataSource = arDailyViewRecs

        ' The merge helper is made once per form and its merges are emptied on each populate, so
        ' old merges never outlive the data.
        If _Helper Is Nothing Then _Helper = New MyCellMergeHelper(viewDaily)
        _Helper.MergedCells.Clear()

        If mnuDailyOptionsMergeCells.Checked = True Then
            Dim col, wks As Integer
            Dim sB4 As String = ""
            ' Compares each day cell with the one to its left. sB4 is not changed on a match, so a
            ' run of equal texts merges pairwise along its length; equal texts in columns 1 to 3
            ' give merges (1,2) and (2,3).
            For row = 0 To viewDaily.RowCount - 1
                wks = iRunViewDays
                For col = 1 To wks
                    If col = 1 Then
                        sB4 = viewDaily.GetRowCellValue(row, viewDaily.Columns(col))
                    ElseIf sB4 = viewDaily.GetRowCellValue(row, viewDaily.Columns(col)) Then
                        _Helper.AddMergedCell(row, col - 1, col, sB4)
                    Else
                        sB4 = viewDaily.GetRowCellValue(row, viewDaily.Columns(col))
                    End If
                Next
                viewDaily.RefreshRow(row)
            Next
        End If

        ' The old top row is restored only when it still exists in the new row set.
        If viewDaily.RowCount > 0 And iTopRow < viewDaily.RowCount Then
            viewDaily.TopRowIndex = iTopRow
        End If

        ' Each day column's caption gets the run total gathered in its Tag during the loop.
        For row = 1 To iRunViewDays
            viewDaily.Columns(row).Caption = viewDaily.Columns(row).Caption + vbNewLine + "Runs: " & viewDaily.Columns(row).Tag
        Next

        viewDaily.Appearance.HorzLine.BackColor = colGridLines
        viewDaily.Appearance.VertLine.BackColor = colGridLines
    End Sub
    ''' <summary>
    ''' Writes the cell text and copies every key field into the ByRef targets. This is why callers
    ''' pass the DailyView row's own fields, so the row itself is updated.
    ''' </summary>
    Private Sub pr_set_cell(ByRef cell As String, ByVal cellvalue As String, ByRef struct As DailyView._keys, ByVal structvalue As DailyView._keys)
        cell = cellvalue
        struct.bk_no = structvalue.bk_no
        struct.cust_no = structvalue.cust_no
        struct.pet_no = structvalue.pet_no
        struct.pet_no_list = structvalue.pet_no_list
        struct.pet_name_list = structvalue.pet_name_list
        struct.status = structvalue.status
        struct.pet_isolate = structvalue.pet_isolate
        struct.pet_neutered = structvalue.pet_neutered
        struct.pet_sex = structvalue.pet_sex
        struct.bi_in_season = structvalue.bi_in_season
        struct.run_lock = structvalue.run_lock
    End Sub
    ''' <summary>
    ''' Keys of the focused grid cell.
    ''' </summary>
    Private Function fn_get_keys() As frmXMainFiling.DailyView._keys
        Return fn_get_keys(Me.viewDaily.FocusedRowHandle, viewDaily.FocusedColumn.Name)
    End Function

    ''' <summary>
    ''' The row value is used directly as an index into arDailyViewRecs, so it must match the list
    ''' position. A column named "iN" returns key set N, and any other name returns Nothing, an
    ''' empty key set.
    ''' </summary>
    Private Function fn_get_keys(ByVal iRow As Integer, ByVal sColName As String) As frmXMainFiling.DailyView._keys
        Select Case sColName
            Case "i0"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys0
            Case "i1"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys1
            Case "i2"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys2
            Case "i3"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys3
            Case "i4"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys4
            Case "i5"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys5
            Case "i6"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys6
            Case "i7"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys7
            Case "i8"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys8
            Case "i9"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys9
            Case "i10"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys10
            Case "i11"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys11
            Case "i12"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys12
            Case "i13"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys13
            Case "i14"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys14
            Case "i15"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys15
            Case "i16"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys16
            Case "i17"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys17
            Case "i18"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys18
            Case "i19"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys19
            Case "i20"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys20
            Case "i21"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys21
            Case "i22"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys22
            Case "i23"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys23
            Case "i24"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys24
            Case "i25"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys25
            Case "i26"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys26
            Case "i27"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys27
            Case "i28"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys28
            Case "i29"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys29
            Case "i30"
                Return DirectCast(arDailyViewRecs(iRow), DailyView)._keys30
            Case Else
                Return Nothing
        End Select


    End Function

    ''' <summary>
    ''' Moving the date raises EditValueChanged, and that handler rebuilds the grid.
    ''' </summary>
    Private Sub btnRightD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRightD.Click
        dtpDailyView.DateTime = DateAdd(DateInterval.Day, 1, dtpDailyView.DateTime)
    End Sub

    Private Sub btnRightW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRightW.Click
        dtpDailyView.DateTime = DateAdd(DateInterval.Day, 7, dtpDailyView.DateTime)
    End Sub
    Private Sub btnRightM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dtpDailyView.DateTime = DateAdd(DateInterval.Month, 1, dtpDailyView.DateTime)
    End Sub

    Private Sub btnLeftD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeftD.Click
        dtpDailyView.DateTime = DateAdd(DateInterval.Day, -1, dtpDailyView.DateTime)
    End Sub
    Private Sub btnLeftW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeftW.Click
        dtpDailyView.DateTime = DateAdd(DateInterval.Day, -7, dtpDailyView.DateTime)
    End Sub
    Private Sub btnLeftM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeftM.Click
        ' DateAdd by month keeps the day where possible and otherwise uses the month's last day,
        ' so 31 March minus a month gives 28 or 29 February.
        dtpDailyView.DateTime = DateAdd(DateInterval.Month, -1, dtpDailyView.DateTime)
    End Sub

    Private Sub dtpDailyView_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDailyView.EditValueChanged
        ' Passes the current top row so the scroll position survives a date move.
        pr_populate_daily_view(Me.viewDaily.TopRowIndex)
    End Sub
    Private Sub dtpDailyView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDailyView.KeyUp
    End Sub
    Private Sub cmbDailyViewAnimal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDailyViewAnimal.SelectedIndexChanged
        ' A different species gives a different row set, so the grid starts again at the top.
        pr_populate_daily_view(0)
    End Sub
    Private Sub chkCheckedOut_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDailyOptionsShowCheckedOut.CheckedChanged
        ' Showing or hiding checked-out items changes the rows, so the grid starts again at the
        ' top.
        pr_populate_daily_view(0)
    End Sub

#End Region

End Class
End Namespace
