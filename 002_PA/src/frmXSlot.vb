' A dialog that shows the day's opening hours as time slots in two grids, one for the morning and
' one for the afternoon, with one row per interval chosen on a radio group. The caller opens it
' through the ShowDialog overload with a booking number, a date and a time. Other bookings'
' estimated check-in and check-out times for that date are read once into two lists. Each time is
' then counted into the row whose slot it falls in. On load the row for the given time is focused,
' OK hands the chosen slot text back through gSlot, and the interval choice is kept in the ini
' file.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.VisualBasic.DateAndTime
Namespace PA
Public Class frmXSlot
    Dim iColumnsWidth As Integer = 0
    Private iBkNo As Integer
    Private dDate As Date
    Private dTime As Date
    Private dStartTime As Date
    Private dEndTime As Date
    ''' <summary>
    ''' Estimated check-in times of other bookings on dDate, filled by pr_load_slots and counted
    ''' into pets_in by pr_load_table; arEnd holds the matching check-out times for pets_out.
    ''' </summary>
    Private arStart As New ArrayList
    Private arEnd As New ArrayList

    ''' <summary>
    ''' Callers use this instead of the plain ShowDialog, because Load and the slot lookup read
    ''' these fields and they must be set before the form loads.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipBkNo As Integer, ByVal ipDate As Date, ByVal ipTime As Date) As DialogResult
        iBkNo = ipBkNo
        dDate = ipDate
        ' Formatting through {0:t} and converting back keeps only the time of day, so it compares
        ' against slot times, which are built the same way.
        dTime = string.Format("{0:t}", ipTime)
        ' Opening and closing hours for the date; pr_load_table rounds both down to the half hour
        ' in place.
        dStartTime = common.fn_default_opening_time(dDate)
        dEndTime = common.fn_default_closing_time(dDate)

        Return MyBase.ShowDialog()
    End Function
    Private Sub frmXSlot_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The interval is stored before the form is saved and disposed, so the next opening reuses
        ' it.
        inifile.pr_ini_write(Me.Name, "Interval", Me.radioInterval.EditValue)
        inifile.pr_save_form(Me)
        Me.Dispose()
    End Sub

    Private Sub frmXSlot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inifile.pr_load_form(Me)

        Me.Text = "Time Slots"
        sfMain.Text = dDate
        Dim sIni As String = inifile.fn_ini_read(Me.Name, "Interval")
        ' A missing or non-numeric stored interval falls back to 15 minutes.
        If IsNumeric(sIni) Then
            Me.radioInterval.EditValue = CInt(sIni)
        Else
            Me.radioInterval.EditValue = 15
        End If

        ' Order matters: the counts need arStart and arEnd filled, and pr_set_slot needs the grid
        ' rows to exist.
        pr_load_slots()
        pr_load_table()
        pr_set_slot()

    End Sub
    Private Sub pr_load_slots()
        arStart.Clear()
        arEnd.Clear()

        ' Selects items whose stay spans dDate, for bookings whose status is blank, V or O.
        Dim sSQL As String = "select * " &
                "from tblbooking, tblbookingitem " &
                "where bk_no=bi_bk_no and bk_status in ('','V','O') " &
                "and bi_checkin_date <= " & common.fn_SQLdate(dDate) &
                " and bi_checkout_date >= " & common.fn_SQLdate(dDate)
        Dim dr As OleDb.OleDbDataReader = common.fn_select(sSQL)
        While dr.Read
            ' The booking being edited is left out so it does not count against itself. A time is
            ' listed when the item arrives or leaves on dDate, and items of bookings with bk_day Y
            ' list their times on every day they span.
            If dr.Item("bk_no") <> iBkNo Then
                If dr.Item("bi_checkin_date") = dDate Then
                    arStart.Add(dr.Item("bi_est_checkin_time"))
                ElseIf dr.Item("bk_day") = "Y" Then
                    arStart.Add(dr.Item("bi_est_checkin_time"))
                End If
                If dr.Item("bi_checkout_date") = dDate Then
                    arEnd.Add(dr.Item("bi_est_checkout_time"))
                ElseIf dr.Item("bk_day") = "Y" Then
                    arEnd.Add(dr.Item("bi_est_checkout_time"))
                End If
            End If
        End While
        dr.Close()

    End Sub
    Private Sub pr_load_table()
        Dim iCount As Integer = 0

        ' Rounds down to the half hour: 8:45 loses 15 minutes and becomes 8:30, while 8:10 loses
        ' 10 and becomes 8:00. An already rounded time is unchanged, so the interval handler can
        ' run this again.
        If dStartTime.Minute >= 30 Then
            dStartTime = string.Format("{0:t}", DateAdd(DateInterval.Minute, -(dStartTime.Minute - 30), dStartTime))
        Else
            dStartTime = string.Format("{0:t}", DateAdd(DateInterval.Minute, -(dStartTime.Minute), dStartTime))
        End If
        If dEndTime.Minute >= 30 Then
            dEndTime = string.Format("{0:t}", DateAdd(DateInterval.Minute, -(dEndTime.Minute - 30), dEndTime))
        Else
            dEndTime = string.Format("{0:t}", DateAdd(DateInterval.Minute, -(dEndTime.Minute), dEndTime))
        End If

        Dim dNow As Date = dStartTime
        ' The query returns no rows; it only supplies a table with the slot, pets_in and pets_out
        ' columns to add rows to.
        Dim sSQL As String = "select '' as slot, 0 as pets_in, 0 as pets_out from tblsystem where 0=1"
        gcAM.DataSource = Nothing
        gcAM.DataSource = common.fn_select_da(sSQL)
        ' Morning rows run from opening until just before noon, and dNow then carries on into the
        ' afternoon grid. With 8:00 and 15 minutes the AM grid ends at 11:45 and PM starts at
        ' 12:00; with 8:30 and 60 minutes PM starts at 12:30.
        Do While dNow < "11:59"

            iCount = iCount + 1
            Me.viewAM.AddNewRow()
            Me.viewAM.UpdateCurrentRow()

            If dNow.Minute() = 0 Then
                Me.viewAM.SetFocusedRowCellValue("slot", string.Format("{0:t}", dNow))
            End If
            Me.viewAM.SetFocusedRowCellValue("slot", string.Format("{0:t}", dNow))

            ' EditValue is the interval in minutes taken from the radio group.
            dNow = dateadd(DateInterval.Minute, radioInterval.EditValue, dNow)
        Loop
        viewAM.Columns.Item("slot").Fixed = FixedStyle.Left
        viewAM.Columns.Item("slot").Width = 70
        Me.viewAM.LayoutChanged()
        viewAM.RefreshData()

        gcPM.DataSource = Nothing
        gcPM.DataSource = common.fn_select_da(sSQL)
        ' Afternoon rows stop before the rounded closing time.
        Do While dNow < dEndTime

            iCount = iCount + 1
            Me.viewPM.AddNewRow()
            Me.viewPM.UpdateCurrentRow()

            If dNow.Minute() = 0 Then
                Me.viewPM.SetFocusedRowCellValue("slot", string.Format("{0:t}", dNow))
            End If
            Me.viewPM.SetFocusedRowCellValue("slot", string.Format("{0:t}", dNow))

            dNow = dateadd(DateInterval.Minute, radioInterval.EditValue, dNow)
        Loop
        viewPM.Columns.Item("slot").Fixed = FixedStyle.Left
        viewPM.Columns.Item("slot").Width = 70
        Me.viewPM.LayoutChanged()
        viewPM.RefreshData()

        Dim iValue As Integer = 0
        Dim iRowNo As Integer = 0
        Dim bFound As Boolean = False
        ' Each time lands in the last slot starting at or before it. With 15-minute slots, 9:20
        ' first meets 9:30 and is counted in the 9:15 row. A time before the first slot goes to
        ' row 0, and one after the last slot goes to the last row. Times from 11:59 on are placed
        ' in the afternoon grid.
        For i As Integer = 0 To arStart.Count - 1

            If CDate(arStart(i)) < "11:59" Then
                bFound = False
                For j As Integer = 0 To viewAM.RowCount - 1
                    If CDate(arStart(i)) < CDate(viewAM.GetRowCellValue(j, "slot")) Then
                        iRowNo = iif(j = 0, 0, j - 1)
                        ' New cells hold DBNull, which is read as 0 before the increment.
                        iValue = iif(IsDBNull(viewAM.GetRowCellValue(iRowNo, "pets_in")), 0, viewAM.GetRowCellValue(iRowNo, "pets_in"))
                        viewAM.SetRowCellValue(iRowNo, "pets_in", iValue + 1)
                        bFound = True
                        Exit For
                    End If
                Next
                If bFound = False Then
                    iRowNo = viewAM.RowCount - 1
                    iValue = iif(IsDBNull(viewAM.GetRowCellValue(iRowNo, "pets_in")), 0, viewAM.GetRowCellValue(iRowNo, "pets_in"))
                    viewAM.SetRowCellValue(iRowNo, "pets_in", iValue + 1)
                End If
            Else
                bFound = False
                For j As Integer = 0 To viewPM.RowCount - 1
                    If CDate(arStart(i)) < CDate(viewPM.GetRowCellValue(j, "slot")) Then
                        iRowNo = iif(j = 0, 0, j - 1)
                        iValue = iif(IsDBNull(viewPM.GetRowCellValue(iRowNo, "pets_in")), 0, viewPM.GetRowCellValue(iRowNo, "pets_in"))
                        viewPM.SetRowCellValue(iRowNo, "pets_in", iValue + 1)
                        bFound = True
                        Exit For
                    End If
                Next
                If bFound = False Then
                    iRowNo = viewPM.RowCount - 1
                    iValue = iif(IsDBNull(viewPM.GetRowCellValue(iRowNo, "pets_in")), 0, viewPM.GetRowCellValue(iRowNo, "pets_in"))
                    viewPM.SetRowCellValue(iRowNo, "pets_in", iValue + 1)
                End If
            End If

        Next
        ' Check-out times are placed the same way and counted in pets_out.
        For i As Integer = 0 To arEnd.Count - 1

            If CDate(arEnd(i)) < "11:59" Then
                bFound = False
                For j As Integer = 0 To viewAM.RowCount - 1
                    If CDate(arEnd(i)) < CDate(viewAM.GetRowCellValue(j, "slot")) Then
                        iRowNo = iif(j = 0, 0, j - 1)
                        iValue = iif(IsDBNull(viewAM.GetRowCellValue(iRowNo, "pets_out")), 0, viewAM.GetRowCellValue(iRowNo, "pets_out"))
                        viewAM.SetRowCellValue(iRowNo, "pets_out", iValue + 1)
                        bFound = True
                        Exit For
                    End If
                Next
                If bFound = False Then
                    iRowNo = viewAM.RowCount - 1
                    iValue = iif(IsDBNull(viewAM.GetRowCellValue(iRowNo, "pets_out")), 0, viewAM.GetRowCellValue(iRowNo, "pets_out"))
                    viewAM.SetRowCellValue(iRowNo, "pets_out", iValue + 1)
                End If
            Else
                bFound = False
                For j As Integer = 0 To viewPM.RowCount - 1
                    If CDate(arEnd(i)) < CDate(viewPM.GetRowCellValue(j, "slot")) Then
                        iRowNo = iif(j = 0, 0, j - 1)
                        iValue = iif(IsDBNull(viewPM.GetRowCellValue(iRowNo, "pets_out")), 0, viewPM.GetRowCellValue(iRowNo, "pets_out"))
                        viewPM.SetRowCellValue(iRowNo, "pets_out", iValue + 1)
                        bFound = True
                        Exit For
                    End If
                Next
                If bFound = False Then
                    iRowNo = viewPM.RowCount - 1
                    iValue = iif(IsDBNull(viewPM.GetRowCellValue(iRowNo, "pets_out")), 0, viewPM.GetRowCellValue(iRowNo, "pets_out"))
                    viewPM.SetRowCellValue(iRowNo, "pets_out", iValue + 1)
                End If
            End If

        Next
    End Sub
    ''' <summary>
    ''' Focuses and selects the slot cell of the row for the requested time, using the same lookup
    ''' that places the counts.
    ''' </summary>
    Private Sub pr_set_slot()
        Dim iValue As Integer = 0
        Dim iRowNo As Integer = 0
        Dim bFound As Boolean = False
        If dTime < "11:59" Then
            For j As Integer = 0 To viewAM.RowCount - 1
                If dTime < CDate(viewAM.GetRowCellValue(j, "slot")) Then
                    iRowNo = iif(j = 0, 0, j - 1)
                    bFound = True
                    Exit For
                End If
            Next
            If bFound = False Then
                iRowNo = viewAM.RowCount - 1
            End If
            viewAM.Focus()
            viewAM.FocusedRowHandle = iRowNo
            viewAM.SelectCell(iRowNo, viewAM.Columns.Item("slot"))
        Else
            For j As Integer = 0 To viewPM.RowCount - 1
                If dTime < CDate(viewPM.GetRowCellValue(j, "slot")) Then
                    iRowNo = iif(j = 0, 0, j - 1)
                    bFound = True
                    Exit For
                End If
            Next
            If bFound = False Then
                iRowNo = viewPM.RowCount - 1
            End If
            viewPM.Focus()
            viewPM.FocusedRowHandle = iRowNo
            viewPM.SelectCell(iRowNo, viewPM.Columns.Item("slot"))
        End If
    End Sub
    Private Sub radioInterval_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioInterval.SelectedIndexChanged
        ' Rebuilds both grids at the new interval from the lists already loaded, without querying
        ' again.
        pr_load_table()
    End Sub
    ''' <summary>
    ''' Both grids share this handler. The slot column is grey, empty count cells get the free
    ''' colour, and counted cells get a gradient between the two occupied colours. Each colour comes
    ''' from fn_get_local_colour, with a default.
    ''' </summary>
    Private Sub viewAM_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles viewAM.RowCellStyle, viewPM.RowCellStyle
        If e.Column.VisibleIndex = 0 Then
            e.Appearance.BackColor = Color.LightGray
        Else
            If IsDBNull(e.CellValue) = True Then
                e.Appearance.BackColor = fn_get_local_colour("colBgFree", Color.Chartreuse)
            Else
                e.Appearance.BackColor = fn_get_local_colour("colBgOccStart", Color.Salmon)
                e.Appearance.BackColor2 = fn_get_local_colour("colBgOccEnd", Color.Red)
            End If
        End If
    End Sub
    Private Sub viewAM_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles viewAM.SelectionChanged
        ' Keeps txtSlot in step with the focused row, since that text is what OK returns.
        txtSlot.Text = viewAM.GetFocusedRowCellValue("slot")
    End Sub
    Private Sub viewPM_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles viewPM.SelectionChanged
        txtSlot.Text = viewPM.GetFocusedRowCellValue("slot")
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        gSlot = txtSlot.Text
        ' Setting DialogResult closes the modal dialog, and the caller reads the chosen slot from
        ' gSlot.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
End Namespace
