' Shows scheduled runs of training courses in a DevExpress grid and lets the user add, remove,
' schedule, book, edit and print them. pr_load_data joins tbltraining to tbltrainitem using the
' filter picked in cmbShow, fills the shared arRecords list with TrainingRec rows and binds that
' list to gcTraining; most actions call it again afterwards. Grid edits bypass the bound list and
' are written straight to tbltrainitem in ValidatingEditor. Weekday time edits rebuild the weekly
' rows in tbltrainday through pr_set_traindays, which reads the focused grid row. The print popup
' remembers a chosen action per menu item: BeforePopup stores the highlighted link, and a popup
' click saves the choice and re-clicks that link.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.Utils

Namespace PA

Public Class frmXTraining
    ''' <summary>
    ''' One grid row per course run. Every property is typed Object over a typed field, so each
    ''' assignment is converted at run time and must hold a value convertible to the field's type.
    ''' Date.MinValue in a weekday field means no session time is set for that day.
    ''' </summary>
    Private Class TrainingRec
        Private _ti_no As Integer
        Private _tr_name As String
        Private _ti_duration As Integer
        Private _ti_places As Integer
        Private _avail As Integer
        Private _ti_startdate As Date
        Private _ti_mon As Date
        Private _ti_tue As Date
        Private _ti_wed As Date
        Private _ti_thu As Date
        Private _ti_fri As Date
        Private _ti_sat As Date
        Private _ti_sun As Date
        Private _tr_no As Integer

        ''' <summary>
        ''' Defaults match what pr_load_data stores for empty weekday times, so a fresh record shows
        ''' blank day cells.
        ''' </summary>
        Public Sub New()
            _ti_no = 0
            _tr_name = ""
            _ti_duration = 0
            _ti_places = 0
            _avail = 0
            _ti_startdate = Date.MinValue
            _ti_mon = Date.MinValue
            _ti_tue = Date.MinValue
            _ti_wed = Date.MinValue
            _ti_thu = Date.MinValue
            _ti_fri = Date.MinValue
            _ti_sat = Date.MinValue
            _ti_sun = Date.MinValue
            _tr_no = 0
        End Sub

        ''' <summary>
        ''' The Object type lets reader values and grid values be assigned without explicit casts;
        ''' the conversion to Integer happens in the setter.
        ''' </summary>
        Public Property ti_no() As Object
            Get
                Return _ti_no
            End Get
            Set(value As Object)
                _ti_no = value
            End Set
        End Property

        Public Property tr_name() As Object
            Get
                Return _tr_name
            End Get
            Set(value As Object)
                _tr_name = value
            End Set
        End Property

        Public Property ti_duration() As Object
            Get
                Return _ti_duration
            End Get
            Set(value As Object)
                _ti_duration = value
            End Set
        End Property

        Public Property ti_places() As Object
            Get
                Return _ti_places
            End Get
            Set(value As Object)
                _ti_places = value
            End Set
        End Property

        Public Property avail() As Object
            Get
                Return _avail
            End Get
            Set(value As Object)
                _avail = value
            End Set
        End Property

        Public Property ti_startdate() As Object
            Get
                Return _ti_startdate
            End Get
            Set(value As Object)
                _ti_startdate = value
            End Set
        End Property

        Public Property ti_mon() As Object
            Get
                Return _ti_mon
            End Get
            Set(value As Object)
                _ti_mon = value
            End Set
        End Property

        Public Property ti_tue() As Object
            Get
                Return _ti_tue
            End Get
            Set(value As Object)
                _ti_tue = value
            End Set
        End Property

        Public Property ti_wed() As Object
            Get
                Return _ti_wed
            End Get
            Set(value As Object)
                _ti_wed = value
            End Set
        End Property

        Public Property ti_thu() As Object
            Get
                Return _ti_thu
            End Get
            Set(value As Object)
                _ti_thu = value
            End Set
        End Property

        Public Property ti_fri() As Object
            Get
                Return _ti_fri
            End Get
            Set(value As Object)
                _ti_fri = value
            End Set
        End Property

        Public Property ti_sat() As Object
            Get
                Return _ti_sat
            End Get
            Set(value As Object)
                _ti_sat = value
            End Set
        End Property

        Public Property ti_sun() As Object
            Get
                Return _ti_sun
            End Get
            Set(value As Object)
                _ti_sun = value
            End Set
        End Property

        Public Property tr_no() As Object
            Get
                Return _tr_no
            End Get
            Set(value As Object)
                _tr_no = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Closing here runs FormClosing, which saves the layout and disposes the form.
    ''' </summary>
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub


    Private Sub frmXTraining_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        Me.Width = Me.Width
        Me.Height = Me.Height
    End Sub
    ''' <summary>
    ''' Saves with the same form, view and empty key that Load passes to pr_load_form and
    ''' pr_load_grid, so both sides must change together.
    ''' </summary>
    Private Sub frmXTraining_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        pr_save_form(Me)
        pr_save_grid(Me, viewTraining, "")
        Me.Dispose()
    End Sub
    Private Sub frmTraining_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        pr_load_form(Me)
        pr_load_grid(Me, viewTraining, "")
        ' DevExpress waits this many milliseconds after typing stops before raising
        ' EditValueChanged for editTime.
        editTime.EditValueChangedDelay = 2000

        pr_PopulateXCombo(cmbCourse, "tbltraining", "")

        ' Changing the selection raises SelectedIndexChanged, which calls pr_load_data, so this
        ' line also performs the first grid load.
        cmbShow.SelectedItem = "current and future"
        pr_load_builtin_reports()
        pr_load_print_popup(mnuReport)

    End Sub

    Private Sub pr_load_builtin_reports()
        ' Reads every report row but acts only on "Training Course Register": its rep_active value
        ' "Active" shows mnuReport, and any other value hides it. With no such row, the menu keeps
        ' its designer visibility.
        Dim rst As OleDb.OleDbDataReader = fn_select("select rep_no, rep_name, rep_active, rep_header, rep_email_no, rep_translate from tblreport")

        While rst.Read
            Select Case rst("rep_name")
                Case "Training Course Register"
                    mnuReport.Visibility = IIf(rst("rep_active") = "Active", BarItemVisibility.Always, BarItemVisibility.Never)
                Case Else
            End Select
        End While
        rst.Close()
    End Sub
    ''' <summary>
    ''' Walks the menu tree recursively and turns each button into a drop-down that opens
    ''' PopupPrint. This lets the user choose preview, print or email before a report runs.
    ''' </summary>
    Private Sub pr_load_print_popup(ByVal mnuBar As BarSubItem)
        Dim itm As BarItemLink

        For Each itm In mnuBar.ItemLinks
            If TypeOf itm.Item Is BarSubItem Then   'if row is itself a sub-item then recurse into it
                pr_load_print_popup(itm.Item)
            ElseIf TypeOf itm.Item Is BarButtonItem Then
                Dim mnu As BarButtonItem = itm.Item
                mnu.ButtonStyle = BarButtonStyle.DropDown
                mnu.ActAsDropDown = True
                mnu.DropDownControl = PopupPrint

            Else
                Dim mnu As BarListItem = CType(itm.Item, BarListItem)
            End If
        Next itm

    End Sub
    ''' <summary>
    ''' Rebuilds arRecords from the database and rebinds the grid. It shows the wait cursor while
    ''' the query runs.
    ''' </summary>
    Private Sub pr_load_data()
        Dim strSQL As String
        Dim rstTrain As OleDb.OleDbDataReader, rec As TrainingRec = Nothing

        Me.Cursor = Cursors.WaitCursor
        ' avail is computed in SQL as places minus places taken. For example, 12 places with 5
        ' taken gives avail 7; other handlers rely on ti_places - avail being the number taken.
        strSQL = "select ti_no, tr_name, ti_duration, ti_places, " _
                 & "ti_places-ti_taken as avail, ti_startdate, ti_mon, ti_tue, ti_wed, ti_thu, ti_fri, ti_sat, ti_sun, tr_no from tbltraining, tbltrainitem where ti_tr_no=tr_no "
        ' Index 1 keeps runs that started on or before today and whose end (start plus ti_duration
        ' units from fn_datepart_ww) is today or later. Index 2 drops only runs already ended, and
        ' index 3 keeps runs starting after today. Any other index applies no filter. For example,
        ' a 4-unit run that started 2 units ago passes indexes 1 and 2 but not 3.
        If cmbShow.SelectedIndex = 1 Then
            strSQL = strSQL & " and dateadd(" & fn_datepart_ww() & ",ti_duration, ti_startdate) >=  " & fn_SQLdate(Date.Today) _
                     & "   and ti_startdate <=  " & fn_SQLdate(Date.Today) & "  "
        ElseIf cmbShow.SelectedIndex = 2 Then
            strSQL = strSQL & " and dateadd(" & fn_datepart_ww() & ",ti_duration, ti_startdate) >=  " & fn_SQLdate(Date.Today) & "  "
        ElseIf cmbShow.SelectedIndex = 3 Then
            strSQL = strSQL & " and ti_startdate >  " & fn_SQLdate(Date.Today) & "  "
        End If

        ' The same list instance is reused on every load, so old rows must be cleared before new
        ' ones are appended.
        arRecords.Clear()
        rstTrain = fn_select(strSQL)
        While rstTrain.Read
            rec = New TrainingRec
            rec.ti_no = rstTrain("ti_no")
            rec.tr_name = rstTrain("tr_name")
            rec.ti_duration = rstTrain("ti_duration")
            rec.ti_places = rstTrain("ti_places")
            rec.avail = rstTrain("avail")
            rec.ti_startdate = rstTrain("ti_startdate")
            ' An empty stored time becomes Date.MinValue so CustomDrawCell can blank it. Any other
            ' value is converted to Date by the Object setter.
            rec.ti_mon = IIf(rstTrain("ti_mon") = "", Date.MinValue, rstTrain("ti_mon"))
            rec.ti_tue = IIf(rstTrain("ti_tue") = "", Date.MinValue, rstTrain("ti_tue"))
            rec.ti_wed = IIf(rstTrain("ti_wed") = "", Date.MinValue, rstTrain("ti_wed"))
            rec.ti_thu = IIf(rstTrain("ti_thu") = "", Date.MinValue, rstTrain("ti_thu"))
            rec.ti_fri = IIf(rstTrain("ti_fri") = "", Date.MinValue, rstTrain("ti_fri"))
            rec.ti_sat = IIf(rstTrain("ti_sat") = "", Date.MinValue, rstTrain("ti_sat"))
            rec.ti_sun = IIf(rstTrain("ti_sun") = "", Date.MinValue, rstTrain("ti_sun"))
            rec.tr_no = rstTrain("tr_no")
            arRecords.Add(rec)
        End While
        rstTrain.Close()
        ' Clearing DataSource first makes the grid rebind even though the same ArrayList instance
        ' is assigned again.
        gcTraining.DataSource = Nothing
        gcTraining.DataSource = arRecords
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmbShow_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbShow.SelectedIndexChanged
        pr_load_data()
    End Sub

    ''' <summary>
    ''' Shows the course picker panel. The main panel and OK stay disabled until btnAddOK or
    ''' btnAddCancel re-enables them.
    ''' </summary>
    Private Sub mnuAdd_Click(sender As System.Object, e As System.EventArgs) Handles mnuAdd.ItemClick
        sfMain.Enabled = False
        btnOK.Enabled = False
        sfCourse.Left = 200
        sfCourse.Top = 170
        sfCourse.Visible = True
    End Sub

    Private Sub btnAddOK_Click(sender As System.Object, e As System.EventArgs) Handles btnAddOK.Click
        Dim nid As Integer

        ' Reuses the cancel handler to hide the picker and re-enable the form before doing any
        ' work.
        btnAddCancel_Click(sender, e)

        If cmbCourse.SelectedIndex >= 0 Then
            ' Creates a run that copies the chosen course's duration and places and starts today.
            ' Nothing is inserted when no course is selected.
            fn_sql_write("insert into tbltrainitem (ti_tr_no, ti_duration, " _
                     & "ti_startdate, ti_places) select tr_no, tr_duration, " _
                     & " " & fn_SQLdate(Today) & " , tr_places from tbltraining where tr_no=" & DirectCast(cmbCourse.SelectedItem, common.comboPair).Value)

            ' Read right after the insert so the identity belongs to the new tbltrainitem row. The
            ' value is then used to refocus that row after the reload.
            nid = fn_GetIdentity()

            pr_load_data()

            pr_set_row(viewTraining, "ti_no", nid)
        End If
    End Sub

    Private Sub btnAddCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnAddCancel.Click
        sfMain.Enabled = True
        btnOK.Enabled = True
        sfCourse.Visible = False
    End Sub

    ''' <summary>
    ''' Deletes the focused run and reloads only when fn_delete reports OK. Nothing happens when no
    ''' row is selected.
    ''' </summary>
    Private Sub mnuRemove_Click(sender As System.Object, e As System.EventArgs) Handles mnuRemove.ItemClick
        Dim nID As Integer
        If viewTraining.SelectedRowsCount = 0 Then Exit Sub
        nID = viewTraining.GetFocusedRowCellValue("ti_no")
        If fn_delete("tbltrainitem", "ti_no", nID) = DialogResult.OK Then pr_load_data()
    End Sub

    Private Sub mnuSchedule_Click(sender As System.Object, e As System.EventArgs) Handles mnuSchedule.ItemClick
        Dim nID As Integer, nTr_no As Integer, sName As String, nMin_train_days As Integer

        If viewTraining.SelectedRowsCount = 0 Then Exit Sub
        nID = viewTraining.GetFocusedRowCellValue("ti_no")
        nTr_no = viewTraining.GetFocusedRowCellValue("tr_no")
        sName = viewTraining.GetFocusedRowCellValue("tr_name")
        ' Places taken are derived from the row. For example, 10 places with 3 available passes 7.
        nMin_train_days = viewTraining.GetFocusedRowCellValue("ti_places") _
            - viewTraining.GetFocusedRowCellValue("avail")
        frmXTrainingDays.ShowDialog(nID, nTr_no, sName, nMin_train_days)

        ' Reloads after the dialog closes, whatever its result, because the dialog may have
        ' changed day rows and counts.
        pr_load_data()
    End Sub

    ''' <summary>
    ''' Report action name shared by the print popup handlers and passed to the training report run.
    ''' </summary>
    Private sMenuAction As String

    Private Sub mnuPrintTraining_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewTraining.ItemClick
        Dim nID As Integer

        ' Menus are closed before the report starts so the open drop-down does not stay on screen.
        e.Item.Manager.CloseMenus()

        If viewTraining.SelectedRowsCount = 0 Then Exit Sub
        nID = viewTraining.GetFocusedRowCellValue("ti_no")
        reports.pr_runreport_training(nID, sMenuAction)
    End Sub

    Private Sub mnuBooking_Click(sender As System.Object, e As System.EventArgs) Handles mnuBooking.ItemClick
        If Not fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, True) Then Exit Sub
        ' The access check runs first, and the grid reloads only if the booking dialog returns OK.
        If pr_booking("Add", "Training", -1, 0, #1/1/1970#, #1/1/1970#, "") = DialogResult.OK Then pr_load_data()

    End Sub

    ''' <summary>
    ''' pr_load_data stores Date.MinValue for unset weekday times; these cells are drawn blank
    ''' instead of showing that date.
    ''' </summary>
    Private Sub viewTraining_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewTraining.CustomDrawCell
        Select Case e.Column.FieldName
            Case "ti_mon"
                If e.CellValue = Date.MinValue Then e.DisplayText = ""
            Case "ti_tue"
                If e.CellValue = Date.MinValue Then e.DisplayText = ""
            Case "ti_wed"
                If e.CellValue = Date.MinValue Then e.DisplayText = ""
            Case "ti_thu"
                If e.CellValue = Date.MinValue Then e.DisplayText = ""
            Case "ti_fri"
                If e.CellValue = Date.MinValue Then e.DisplayText = ""
            Case "ti_sat"
                If e.CellValue = Date.MinValue Then e.DisplayText = ""
            Case "ti_sun"
                If e.CellValue = Date.MinValue Then e.DisplayText = ""
        End Select
    End Sub

    ''' <summary>
    ''' Once any place is taken (ti_places differs from avail), this blocks editing of columns at or
    ''' right of ti_startdate by visible position. Reordering grid columns changes which ones are
    ''' locked. For example, 10 places with 10 available stays fully editable.
    ''' </summary>
    Private Sub viewTraining_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles viewTraining.ShowingEditor

        If viewTraining.GetFocusedRowCellValue("ti_places") <> viewTraining.GetFocusedRowCellValue("avail") Then
            If viewTraining.FocusedColumn.VisibleIndex >= viewTraining.Columns.Item("ti_startdate").VisibleIndex Then
                MsgBox("The dates and times cannot be changed as there are bookings linked to this course.", MsgBoxStyle.Information)
                e.Cancel = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each accepted edit is written to the database at once. For the places column, avail on the
    ''' bound row is corrected so the grid matches without a reload.
    ''' </summary>
    Private Sub viewTraining_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewTraining.ValidatingEditor
        Dim nID As Integer = viewTraining.GetFocusedRowCellValue("ti_no"), dDate As Date, sTime As String
        Dim sMon As String, sTue As String, sWed As String, sThu As String, sFri As String, sSat As String, sSun As String

        Select Case viewTraining.FocusedColumn.FieldName
            Case "ti_startdate"
                ' The current times are captured as HH:mm before anything changes. A Date.MinValue
                ' time formats as "00:00", which pr_set_traindays treats as no session, so unset
                ' days are only cleared.
                sMon = String.Format("{0:HH:mm}", viewTraining.GetFocusedRowCellValue("ti_mon"))
                sTue = String.Format("{0:HH:mm}", viewTraining.GetFocusedRowCellValue("ti_tue"))
                sWed = String.Format("{0:HH:mm}", viewTraining.GetFocusedRowCellValue("ti_wed"))
                sThu = String.Format("{0:HH:mm}", viewTraining.GetFocusedRowCellValue("ti_thu"))
                sFri = String.Format("{0:HH:mm}", viewTraining.GetFocusedRowCellValue("ti_fri"))
                sSat = String.Format("{0:HH:mm}", viewTraining.GetFocusedRowCellValue("ti_sat"))
                sSun = String.Format("{0:HH:mm}", viewTraining.GetFocusedRowCellValue("ti_sun"))

                ' This start date update is written before the transaction below is opened.
                fn_sql_write("update tbltrainitem set ti_startdate= " & fn_SQLdate(e.Value) & "  where ti_no=" & nID)

                pr_begin_transaction()

                ' Every weekday is rebuilt from the new start date. pr_set_traindays then sets
                ' ti_startdate to the earliest generated session, so the stored start may move
                ' forward to the first scheduled day.
                pr_set_traindays(e.Value, fn_monday(), sMon)
                pr_set_traindays(e.Value, fn_tuesday(), sTue)
                pr_set_traindays(e.Value, fn_wednesday(), sWed)
                pr_set_traindays(e.Value, fn_thursday(), sThu)
                pr_set_traindays(e.Value, fn_friday(), sFri)
                pr_set_traindays(e.Value, fn_saturday(), sSat)
                pr_set_traindays(e.Value, fn_sunday(), sSun)

                pr_commit_transaction()
            Case "ti_places"
                Dim nNewPlaces As Integer, nMinPlaces As Integer, nOrigPlaces As Integer
                nOrigPlaces = viewTraining.GetFocusedRowCellValue("ti_places")
                ' The minimum is the number of places already taken. For example, 12 places with 4
                ' available gives a minimum of 8; entering 10 is saved and avail becomes 2, while
                ' entering 6 is rejected.
                nMinPlaces = nOrigPlaces - viewTraining.GetFocusedRowCellValue("avail")
                If e.Value < nMinPlaces Then
                    MsgBox("Please enter a value greater than (or equal) to " & CStr(nMinPlaces) _
                           & " as this is the number of places already taken.", MsgBoxStyle.Exclamation)
                    e.Valid = False
                Else
                    fn_sql_write("update tbltrainitem set ti_places=" & e.Value & " where ti_no=" & nID)
                    viewTraining.SetFocusedRowCellValue("avail", e.Value - nMinPlaces)
                End If

            Case "ti_mon", "ti_tue", "ti_wed", "ti_thu", "ti_fri", "ti_sat", "ti_sun"
                dDate = viewTraining.GetFocusedRowCellValue("ti_startdate")

                sTime = ""
                ' A cleared cell leaves sTime empty. It is stored as '' and pr_load_data later
                ' reads it back as Date.MinValue.
                If Not e.Value Is Nothing AndAlso e.Value.ToString <> "" Then
                    sTime = String.Format("{0:HH:mm}", CType(e.Value, Date))
                End If

                Dim sSQL As String = "update tbltrainitem set "
                Dim sDay As String = ""
                ' Exactly one of these tests matches, because this branch is entered only for the
                ' seven weekday field names. That match sets both the column to update and the day
                ' passed on.
                If viewTraining.FocusedColumn.FieldName = "ti_mon" Then
                    sSQL = sSQL & " ti_mon='" & sTime & "' "
                    sDay = fn_monday()
                End If
                If viewTraining.FocusedColumn.FieldName = "ti_tue" Then
                    sSQL = sSQL & " ti_tue='" & sTime & "' "
                    sDay = fn_tuesday()
                End If
                If viewTraining.FocusedColumn.FieldName = "ti_wed" Then
                    sSQL = sSQL & " ti_wed='" & sTime & "' "
                    sDay = fn_wednesday()
                End If
                If viewTraining.FocusedColumn.FieldName = "ti_thu" Then
                    sSQL = sSQL & " ti_thu='" & sTime & "' "
                    sDay = fn_thursday()
                End If
                If viewTraining.FocusedColumn.FieldName = "ti_fri" Then
                    sSQL = sSQL & " ti_fri='" & sTime & "' "
                    sDay = fn_friday()
                End If
                If viewTraining.FocusedColumn.FieldName = "ti_sat" Then
                    sSQL = sSQL & " ti_sat='" & sTime & "' "
                    sDay = fn_saturday()
                End If
                If viewTraining.FocusedColumn.FieldName = "ti_sun" Then
                    sSQL = sSQL & " ti_sun='" & sTime & "' "
                    sDay = fn_sunday()
                End If

                sSQL = sSQL & " where ti_no=" & nID

                ' The single-column update and the rebuild of that day's session rows are
                ' committed together.
                pr_begin_transaction()
                fn_sql_write(sSQL)
                pr_set_traindays(dDate, sDay, sTime)
                pr_commit_transaction()
        End Select
    End Sub

    ''' <summary>
    ''' Replaces one weekday's sessions for the focused run. It moves the date to the first matching
    ''' weekday, deletes that day's rows, inserts weekly rows when a time is set, and then resets
    ''' the run's start to its earliest session. It reads ti_duration and ti_no from the focused
    ''' row, so the edited row must stay focused.
    ''' </summary>
    Private Sub pr_set_traindays(ByVal sDate As Date, ByVal sDay As String, ByVal sTime As String)
        Dim strSQL As String, rstTrain As OleDb.OleDbDataReader
        Dim nNumbTrainings As Integer = viewTraining.GetFocusedRowCellValue("ti_duration"), nTr_no As Integer = 0
        Dim nI As Integer = viewTraining.GetFocusedRowCellValue("ti_no")

        ' make sure we start on the correct day
        For i As Integer = 1 To 7
            ' fn_dayofweek must return the same strings as fn_monday through fn_sunday. For
            ' example, a Wednesday start with the Monday value steps forward five days; a date
            ' already on the wanted day is kept.
            If sDay = fn_dayofweek(sDate) Then
                Exit For
            Else
                sDate = DateAdd("d", 1, sDate)
            End If
        Next i

        strSQL = "delete from tbltrainday where td_ti_no=" & nI & "and td_day='" & sDay & "'"
        fn_sql_write(strSQL)

        ' "00:00" counts as no session as well as an empty string, so midnight cannot be stored as
        ' a session time.
        If sTime <> "" And sTime <> "00:00" Then
            ' The course number is taken from the run itself. It stays 0 if the run row is
            ' missing.
            rstTrain = fn_select("select ti_tr_no from tbltrainitem where ti_no=" & nI)
            If rstTrain.Read Then
                nTr_no = rstTrain("ti_tr_no")
            End If
            rstTrain.Close()

            ' One row per unit of ti_duration, each 7 days after the last. For example, duration 3
            ' from a Monday writes three consecutive Mondays; a duration of 0 writes none.
            For i As Integer = 1 To nNumbTrainings
                strSQL = "insert into tbltrainday (td_ti_no, td_tr_no, td_day, td_time, td_date) values (" _
                         & nI & "," & nTr_no & ",'" & sDay & "','" & sTime & "', " & fn_SQLdate(sDate) & " )"
                fn_sql_write(strSQL)

                sDate = DateAdd("d", 7, sDate)
            Next i
        End If

        ' The minimum covers every weekday of the run. If no sessions remain, MIN is NULL and
        ' ti_startdate keeps its current value.
        rstTrain = fn_select("select min(td_date) as tddate from tbltrainday where td_ti_no=" & nI)
        If rstTrain.Read Then
            If Not IsDBNull(rstTrain("tddate")) Then
                fn_sql_write("update tbltrainitem set ti_startdate= " & fn_SQLdate(rstTrain("tddate")) & "  where ti_no=" & nI)
            End If
        End If
        rstTrain.Close()

    End Sub

    Private Sub popupPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popPreview.ItemClick, popEmail.ItemClick, popPrint.ItemClick, popPrint2.ItemClick
        ' Only the clicked item ends up checked, matched by caption.
        popPreview.Checked = e.Item.Caption = popPreview.Caption
        popEmail.Checked = e.Item.Caption = popEmail.Caption
        popPrint.Checked = e.Item.Caption = popPrint.Caption
        popPrint2.Checked = e.Item.Caption = popPrint2.Caption

        sMenuAction = e.Item.Caption
        ' Stored under the caption of the menu item that opened the popup, so each report keeps
        ' its own remembered action.
        pr_ini_write(Me.Name, mnuPressed.Caption & "_report_popup", e.Item.Caption)

        Dim bsi As ViewInfo.BarSelectionInfo = DirectCast(Me.BarManager1.InternalGetService(GetType(ViewInfo.BarSelectionInfo)), ViewInfo.BarSelectionInfo)

        ' Re-clicks the stored menu link so the report runs at once with the newly chosen action.
        ' This depends on mnuPressed having been set in BeforePopup.
        bsi.ClickLink(mnuPressed)

    End Sub

    ''' <summary>
    ''' Menu link that was highlighted when PopupPrint opened; the popup's item click re-clicks it.
    ''' </summary>
    Private mnuPressed As BarItemLink
    Private Sub PopupPrint_BeforePopup(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles PopupPrint.BeforePopup
        mnuPressed = BarManager1.HighlightedLink

        ' Loads the action remembered for this menu item, falling back to preview when nothing is
        ' saved yet.
        sMenuAction = fn_ini_read(Me.Name, mnuPressed.Caption & "_report_popup")

        If sMenuAction = "" Then sMenuAction = popPreview.Caption

        popPreview.Checked = sMenuAction = popPreview.Caption
        popPrint.Checked = sMenuAction = popPrint.Caption
        popPrint2.Checked = sMenuAction = popPrint2.Caption
        popEmail.Checked = sMenuAction = popEmail.Caption
    End Sub

    ''' <summary>
    ''' Backing list for gcTraining, refilled in place by every pr_load_data call.
    ''' </summary>
    Private arRecords As New ArrayList()


    Private Sub gcTraining_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gcTraining.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right-click opens "barMenu" for the grid element under the mouse.
            common.DoShowMenu(viewTraining.CalcHitInfo(New Point(e.X, e.Y)), viewTraining, BarManager1, "barMenu")
        End If
    End Sub

End Class
End Namespace
