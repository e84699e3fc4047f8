' Lists and edits the scheduled days of one training item, held as rows of tbltrainday. ShowDialog
' stores the item number, the second number and the booking count before the form opens, and Load
' then fills the grid through pr_load_data, flagging rows whose date appears in tblholiday.
' Adding, removing and in-grid edits write straight to the database; add and remove then reload
' the grid. A booking count other than zero blocks adding, removing and date edits. On closing,
' the earliest remaining date becomes the item's start date and the grid layout is saved.
Imports System.ComponentModel
Imports System.Windows.Forms
Namespace PA
Public Class frmXTrainingDays
    Dim iTiNo As Integer
    Dim iTrNo As Integer
    Dim sCourse As String
    Dim lBookings As Integer
    Const C_DATE As Integer = 0
    Const C_TIME As Integer = 1
    Const C_DAY As Integer = 2
    Const C_HOLIDAY As Integer = 3
    Const C_CLOSED As Integer = 4

    ''' <summary>
    ''' Fields are set before the base ShowDialog runs so that the Load handler can query by iTiNo.
    ''' The ipCourse value is only used in the group caption.
    ''' </summary>
    Public Function ShowDialog(ByVal ipTiNo As Integer, ByVal ipTrNo As Integer, ByVal ipCourse As String, ByVal ipBookings As Integer) As DialogResult
        iTiNo = ipTiNo
        iTrNo = ipTrNo
        grpSchedule.Text = "Schedule for " & ipCourse
        lBookings = ipBookings
        Return MyBase.ShowDialog()

    End Function
    Private Sub frmTrainingDays_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inifile.pr_load_form(Me)
        inifile.pr_load_grid(Me, viewTraining, "")
        ' This gives the time editor a two-second EditValueChangedDelay.
        editTime.EditValueChangedDelay = 2000
        Call pr_load_data()
    End Sub

    Private Sub pr_load_data()
        Dim strSQL As String
        Dim OleDbDataReader As System.Data.OleDb.OleDbDataReader
        Dim i As Integer
        Dim datFromDate As Date
        Dim datToDate As Date
        Me.Cursor = Cursors.WaitCursor

        'Load the dates
        strSQL = "select td_no, td_ti_no, td_tr_no, td_day, td_time, td_date, '' as holiday, '' as closed, '' as empty from tbltrainday where td_ti_no=" & iTiNo & " order by td_date"

        ' The data source is cleared first so the grid rebinds fully on each reload after an add
        ' or remove.
        gcTraining.DataSource = Nothing
        gcTraining.DataSource = fn_select_da(strSQL)
        ' Rows come back ordered by td_date, so the first and last rows bound the holiday query.
        ' An empty grid skips the holiday pass entirely.
        If viewTraining.RowCount > 0 Then
            'Find the holidays between the dates loaded
            datFromDate = viewTraining.GetRowCellValue(0, "td_date")
            datToDate = viewTraining.GetRowCellValue(viewTraining.RowCount - 1, "td_date")
            strSQL = "select h_date, h_state from tblholiday where h_date between  " & fn_SQLdate(datFromDate) & "  and  " & fn_SQLdate(datToDate) & "  "

            OleDbDataReader = fn_select(strSQL)
            Do While OleDbDataReader.Read
                For i = 0 To viewTraining.RowCount - 1
                    ' Each holiday row is compared with every grid row. If two schedule rows share
                    ' a date, both are flagged. State H fills the holiday column, C fills closed
                    ' and E fills empty.
                    If OleDbDataReader("h_date") = viewTraining.GetRowCellValue(i, "td_date") Then
                        If OleDbDataReader("h_state") = "H" Then viewTraining.SetRowCellValue(i, "holiday", "Yes")
                        If OleDbDataReader("h_state") = "C" Then viewTraining.SetRowCellValue(i, "closed", "Yes")
                        If OleDbDataReader("h_state") = "E" Then viewTraining.SetRowCellValue(i, "empty", "Yes")
                    End If
                Next
            Loop
            OleDbDataReader.Close()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub mnuAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAdd.ItemClick
        Dim datNewDate As Date
        Dim sDay As String
        Dim sTime As String
        If lBookings > 0 Then
            MsgBox("Dates cannot be added as there are bookings linked to this course.", vbInformation)
            Exit Sub
        End If
        ' With no rows, the new day is today at 09:00. Otherwise it is the day after the last row
        ' and copies that row's time. For example, a last row on day D at 10:30 yields D+1 at
        ' 10:30, and the weekday is recomputed.
        If viewTraining.RowCount = 0 Then
            datNewDate = Today
            sDay = fn_dayofweek(datNewDate)
            sTime = "09:00"
        Else
            datNewDate = DateAdd("d", 1, viewTraining.GetRowCellValue(viewTraining.RowCount - 1, "td_date"))
            sDay = fn_dayofweek(datNewDate)
            sTime = viewTraining.GetRowCellValue(viewTraining.RowCount - 1, "td_time")

        End If


        fn_sql_write("insert into tbltrainday (td_ti_no, td_tr_no, td_day, td_time, td_date) values (" & iTiNo & "," & iTrNo & ",'" & sDay & "','" & sTime & "', " & fn_SQLdate(datNewDate) & " )")
        Call pr_load_data()
    End Sub

    Private Sub mnuRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemove.ItemClick
        ' The selection count only guards against an empty selection. The row deleted is the
        ' focused one.
        If viewTraining.SelectedRowsCount = 0 Then Exit Sub
        If lBookings > 0 Then
            MsgBox("Dates cannot be removed as there are bookings linked to this course.", vbInformation)
            Exit Sub

        End If
        Dim iResult As DialogResult
        iResult = fn_delete("tbltrainday", "td_no", CInt(viewTraining.GetFocusedRowCellValue("td_no")))
        ' The grid is reloaded only when fn_delete reports OK.
        If iResult = Windows.Forms.DialogResult.OK Then
            Call pr_load_data()
        End If
    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub frmTrainingDays_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim datNewDate As Date
        Dim OleDbDataReader As System.Data.OleDb.OleDbDataReader
        Dim strSQL As String
        'update tblTrainItem with start date if appropriate
        strSQL = "select min(td_date) as tddate from tbltrainday where td_ti_no=" & iTiNo
        OleDbDataReader = fn_select(strSQL)
        ' MIN over no rows returns NULL, so removing every day leaves ti_startdate unchanged.
        If OleDbDataReader.Read Then
            If Not IsDBNull(OleDbDataReader("tddate")) Then
                datNewDate = OleDbDataReader("tddate")
                fn_sql_write("update tbltrainitem set ti_startdate= " & fn_SQLdate(datNewDate) & "  where ti_no=" & iTiNo)
            End If
        End If
        OleDbDataReader.Close()

        inifile.pr_save_form(Me)
        inifile.pr_save_grid(Me, viewTraining, "")
        ' The form disposes itself here, so each ShowDialog call needs a new instance.
        Me.Dispose()

    End Sub

    Private Sub viewTraining_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewTraining.CellValueChanged
        If e.Column.FieldName = "td_time" Then
            If IsDBNull(e.Value) Then
                viewTraining.SetRowCellValue(e.RowHandle, e.Column, "")
            Else
                ' Only values longer than five characters that parse as a date are reformatted.
                ' For example, "9:30:00" becomes "09:30". Setting the cell raises this event
                ' again, but "09:30" has length five, so it stops there. A null value becomes an
                ' empty string.
                If IsDate(e.Value) And Len(e.Value) > 5 Then
                    viewTraining.SetRowCellValue(e.RowHandle, e.Column, String.Format("{0:HH:mm}", CDate(e.Value)))
                End If
            End If
        End If
    End Sub

    Private Sub viewTraining_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles viewTraining.ShowingEditor
        ' Only the date column is locked when bookings exist; times stay editable.
        If lBookings <> 0 And viewTraining.FocusedColumn.FieldName = "td_date" Then
            MsgBox("The dates cannot be changed as there are bookings linked to this course.", vbInformation)
            e.Cancel = True
        End If
    End Sub

    Private Sub viewTraining_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewTraining.ValidatingEditor
        Dim sDay As String
        Dim sTime As String
        ' Each validated edit is saved at once. A date change also rewrites td_day from the new
        ' date.
        If viewTraining.FocusedColumn.FieldName = "td_date" Then
            sDay = fn_dayofweek(CDate(e.Value))
            fn_sql_write("update tbltrainday set td_date= " & fn_SQLdate(CDate(e.Value)) & " ,  td_day='" & sDay & "' where td_no=" & CStr(viewTraining.GetFocusedRowCellValue("td_no")))
            Exit Sub
        End If
        If viewTraining.FocusedColumn.FieldName = "td_time" Then
            sTime = String.Format("{0:HH:mm}", e.Value)
            fn_sql_write("update tbltrainday set td_time='" & sTime & "' where td_no=" & CStr(viewTraining.GetFocusedRowCellValue("td_no")))
        End If
    End Sub

    Private Sub gcTraining_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcTraining.MouseDown
        ' A right-click passes the grid hit information, the bar manager and the menu name to
        ' DoShowMenu.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Call DoShowMenu(viewTraining.CalcHitInfo(New Point(e.X, e.Y)), viewTraining, BarManager1, "barMenu")
        End If
    End Sub


End Class
End Namespace
