' Keeps service rates and several setup lists on the system setup form in step with the database.
' Each rate grid (animal, breed, category, run size, weight) writes an edited cell straight to
' tblrate through pr_update_rate. Each grid passes its own bill type letter and takes the service
' number from the focused column's Tag. Current rates have a null r_date, while future rates carry
' the date in dtpFuture; chkFuture and the shared flag bFutureRates decide when that dated copy is
' created or dropped. The setup grid turns stored codes into readable text, and the remove-all
' menu deletes a species' breeds or runs only when nothing still uses them.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Serialization
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraLayout.Customization

Namespace PA
Partial Public Class frmXSystemSetup
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Replaces one rate by deleting and then inserting inside a transaction, so that at most one
    ''' row per key, service, peak option and bill type exists in each of the current and future
    ''' sets. For example, key 5, service 2, bill type "A" and text "12.50" delete the matching row
    ''' and insert rate 12.50 (after fn_SQLNum) with RadioGroup1's value in r_peak.
    ''' </summary>
    Private Sub pr_update_rate(ByVal iKey As Integer, ByVal iSrvNo As Integer, ByVal t As String, ByVal d As String)

        ' The radio group's value is part of the row identity, so the same cell edited under
        ' another radio choice writes a separate row.
        Dim op As String = RadioGroup1.EditValue
        common.pr_begin_transaction()

        ' Only the current-rates selection touches undated rows; every other selection of lstSetup
        ' is handled as future rates.
        If lstSetup.SelectedItem = C_SETUP_RATES Then

            common.fn_sql_write("delete from tblrate where r_key=" & iKey & " and r_srv_no=" & iSrvNo & " and r_peak='" & op & "'  and r_billtype='" & t & "' and r_date is null")

            'insert
            common.fn_sql_write("insert into tblrate(r_key,r_srv_no,r_srv_rate,r_peak,r_billtype,r_date) values(" & iKey & "," & iSrvNo & "," & common.fn_SQLNum(d) & ",'" & op & "','" & t & "',null)")

        Else ' future rates

            ' Any dated row for this combination is removed whatever its date, and the new row
            ' takes dtpFuture's current date.
            common.fn_sql_write("delete from tblrate where r_key=" & iKey & " and r_srv_no=" & iSrvNo & " and r_peak='" & op & "'  and r_billtype='" & t & "' and r_date is not null")

            common.fn_sql_write("insert into tblrate(r_key,r_srv_no,r_srv_rate,r_peak,r_billtype,r_date) values(" & iKey & "," & iSrvNo & "," & common.fn_SQLNum(d) & ",'" & op & "','" & t & "'," & common.fn_SQLdate(dtpFuture.DateTime) & ")")

        End If

        ' Committing here makes the delete and insert one unit.
        common.pr_commit_transaction()

    End Sub

    ''' <summary>
    ''' Turns stored codes and raw values into display text for whichever setup list the grid is
    ''' showing, using the column's field name to pick the rule.
    ''' </summary>
    Private Sub viewSetup_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles viewSetup.CustomColumnDisplayText
        If e.Column.FieldName = "sur_type" Then
            ' Any value other than "P", blank included, is shown as Amount.
            If e.DisplayText = "P" Then
                e.DisplayText = "Percentage"
            Else
                e.DisplayText = "Amount"
            End If
        ElseIf e.Column.FieldName = "sur_amount" Then
            ' The cell's meaning depends on sur_type in the same row, found by turning the
            ' list-source index into a row handle. For example, type "P" with sur_percentage 12.5
            ' shows "12.5%"; otherwise sur_amount 10 is shown in the current culture's currency
            ' format.
            If viewSetup.GetRowCellValue(viewSetup.GetRowHandle(e.ListSourceRowIndex), viewSetup.Columns("sur_type")) = "P" Then
                e.DisplayText = String.Format("{0:0.###}%", viewSetup.GetRowCellValue(viewSetup.GetRowHandle(e.ListSourceRowIndex), viewSetup.Columns("sur_percentage")))
            Else
                e.DisplayText = String.Format("{0:c}", viewSetup.GetRowCellValue(viewSetup.GetRowHandle(e.ListSourceRowIndex), viewSetup.Columns("sur_amount")))
            End If
        ElseIf e.Column.FieldName = "rm_landscape" Then
            If e.DisplayText = "Y" Then
                e.DisplayText = "Landscape"
            Else
                e.DisplayText = "Portrait"
            End If
        ElseIf e.Column.FieldName = "rm_A4" Then
            If e.DisplayText = "Y" Then
                e.DisplayText = "A4"
            Else
                e.DisplayText = "Letter"
            End If
        ElseIf e.Column.FieldName = "sms_auto_trigger" Then
            ' The day count is read as text and concatenated. For example, trigger "bs" with 3
            ' days reads "Auto send 3 days before start date"; unknown codes stay blank.
            Dim iDays As String = viewSetup.GetRowCellValue(viewSetup.GetRowHandle(e.ListSourceRowIndex), viewSetup.Columns("sms_auto_days"))
            e.DisplayText = ""
            Select Case viewSetup.GetRowCellValue(viewSetup.GetRowHandle(e.ListSourceRowIndex), viewSetup.Columns("sms_auto_trigger"))
                Case "bs" : e.DisplayText = ("Auto send " & iDays & " days before start date")
                Case "be" : e.DisplayText = ("Auto send " & iDays & " days before end date")
                Case "as" : e.DisplayText = ("Auto send " & iDays & " days after start date")
                Case "ae" : e.DisplayText = ("Auto send " & iDays & " days after end date")
                Case "ac" : e.DisplayText = ("Auto send " & iDays & " days after create date")
                Case Else ' no action
            End Select
        ElseIf e.Column.FieldName = "spec_alert" Or e.Column.FieldName = "spec_alert_low" Or e.Column.FieldName = "spec_alert_peak" Then
            ' A zero threshold shows as an empty cell.
            If e.DisplayText = "0" Then e.DisplayText = ""
        ElseIf e.Column.FieldName = "rc_start_date" Then
            ' Shown with the short date pattern of the current culture.
            e.DisplayText = String.Format("{0:d}", CDate(e.Value))
        ElseIf e.Column.FieldName = "rc_end_date" Then
            e.DisplayText = String.Format("{0:d}", CDate(e.Value))
        End If
    End Sub

    Private Sub viewSetup_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewSetup.RowClick
        ' RowClick arguments are read as mouse arguments to get the click count. A double-click
        ' runs the modify menu handler with empty EventArgs.
        If CType(e, System.Windows.Forms.MouseEventArgs).Clicks = 2 Then
            Dim _e As EventArgs = New System.EventArgs
            mnuModify_Click(sender, _e)
        End If
    End Sub

    Private Sub viewAnimal_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles viewAnimal.CustomColumnDisplayText
        ' Numeric zero cells are blanked so that unset rates look empty. The same rule is used by
        ' the breed, category, run size and weight grids.
        If IsNumeric(e.DisplayText) Then
            If e.Value = 0 Then e.DisplayText = ""
        End If
    End Sub

    Private Sub viewAnimal_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewAnimal.ValidatingEditor
        ' Fires when an edited cell is committed. The row's _key_rate becomes r_key, the column
        ' Tag the service number, and "A" the bill type. The value goes through editRate's display
        ' text before fn_SQLNum turns it into a SQL number. The edit is never rejected here.
        pr_update_rate(viewAnimal.GetFocusedRowCellValue("_key_rate"), CInt(viewAnimal.FocusedColumn.Tag), "A", editRate.GetDisplayText(e.Value))
    End Sub

    Private Sub viewBreed_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles viewBreed.CustomColumnDisplayText
        If IsNumeric(e.DisplayText) Then
            If e.Value = 0 Then e.DisplayText = ""
        End If
    End Sub

    Private Sub viewBreed_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewBreed.ValidatingEditor
        ' Same write as the animal grid, with bill type "B".
        pr_update_rate(viewBreed.GetFocusedRowCellValue("_key_rate"), CInt(viewBreed.FocusedColumn.Tag), "B", editRate.GetDisplayText(e.Value))
    End Sub

    Private Sub viewCategory_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles viewCategory.CustomColumnDisplayText
        If IsNumeric(e.DisplayText) Then
            If e.Value = 0 Then e.DisplayText = ""
        End If
    End Sub

    Private Sub viewCategory_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewCategory.ValidatingEditor
        ' Same write, with bill type "C".
        pr_update_rate(viewCategory.GetFocusedRowCellValue("_key_rate"), CInt(viewCategory.FocusedColumn.Tag), "C", editRate.GetDisplayText(e.Value))
    End Sub

    Private Sub viewRunSize_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles viewRunSize.CustomColumnDisplayText
        If IsNumeric(e.DisplayText) Then
            If e.Value = 0 Then e.DisplayText = ""
        End If
    End Sub

    Private Sub viewRunSize_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewRunSize.ValidatingEditor
        ' Same write, with bill type "R".
        pr_update_rate(viewRunSize.GetFocusedRowCellValue("_key_rate"), CInt(viewRunSize.FocusedColumn.Tag), "R", editRate.GetDisplayText(e.Value))
    End Sub

    Private Sub viewWeight_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles viewWeight.CustomColumnDisplayText
        If IsNumeric(e.DisplayText) Then
            If e.Value = 0 Then e.DisplayText = ""
        End If
    End Sub

    Private Sub viewWeight_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewWeight.ValidatingEditor
        ' Same write, with bill type "W".
        pr_update_rate(viewWeight.GetFocusedRowCellValue("_key_rate"), CInt(viewWeight.FocusedColumn.Tag), "W", editRate.GetDisplayText(e.Value))

    End Sub

    Private Sub ssUpdate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ssUpdate.ItemClick
        ' Opened modally, so this form waits until the rate change dialog closes.
        frmXRateChange.ShowDialog()
    End Sub

    ''' <summary>
    ''' Removes every breed, or every run link, for the species picked from the menu. Nothing is
    ''' deleted if any pet or live booking still uses that species.
    ''' </summary>
    Private Sub mnuRemoveBreedAll_ListItemClick(sender As Object, e As DevExpress.XtraBars.ListItemClickEventArgs) Handles mnuRemoveBreedAll.ListItemClick

        Dim iCount, iSpec As Integer
        Dim dr5 As OleDb.OleDbDataReader

        ' The species is found by its description at the clicked index, which matches the list
        ' built in mnuRemoveBreed_Popup; fn_Quotes is applied because the text goes inside a SQL
        ' string literal.
        dr5 = fn_select("select spec_no from tblspecies where spec_desc='" & fn_Quotes(mnuRemoveBreedAll.Strings(e.Index)) & "'")
        dr5.Read()
        iSpec = dr5("spec_no")
        dr5.Close()

        ' The breeds list takes this branch; any other selection is handled as runs.
        If lstSetup.SelectedItem = C_SETUP_BREEDS Then

            ' A single pet of the species blocks the delete, even if that pet's breed belongs to
            ' no other species.
            dr5 = fn_select("select count(pet_spec_no) as x from tblpet where pet_spec_no=" & iSpec)
            dr5.Read()
            iCount = dr5("x")
            dr5.Close()

            If iCount > 0 Then
                MsgBox("These cannot all be deleted as at least one is linked to one or more pets.")
            Else
                If MsgBox("Do you want to remove all breeds for '" & mnuRemoveBreedAll.Strings(e.Index) & "' ?", vbQuestion + vbYesNo) = vbNo Then
                    Exit Sub
                Else

                    common.fn_sql_write("delete from tblbreed where breed_spec_no=" & iSpec)

                    ' Reloads the current list through the selection handler so that the grid
                    ' shows the removal.
                    lstSetup_SelectedIndexChanged(sender, e)

                End If
            End If
        Else

            ' Counts occupancy rows on runs linked to the species, leaving out gap rows and run
            ' -1.
            dr5 = fn_select("select count(ro_run_no) as x from tblrunoccupancy, tblrunspec where ro_run_no=rsp_run_no and rsp_spec_no=" & iSpec & " and ro_gap <> 'Y' and ro_run_no <> -1 ")
            dr5.Read()
            iCount = dr5("x")
            dr5.Close()

            If iCount > 0 Then
                MsgBox("These cannot all be deleted as at least one is linked to one or more bookings.")
            Else
                If MsgBox("Do you want to remove all runs for '" & mnuRemoveBreedAll.Strings(e.Index) & "' ?", vbQuestion + vbYesNo) = vbNo Then
                    Exit Sub
                Else

                    ' Species links go first, so the next statement can find runs that no species
                    ' uses any more; run -1 is always kept.
                    common.fn_sql_write("delete from tblrunspec where rsp_spec_no=" & iSpec)

                    'remove runs if it is not required for any specie
                    common.fn_sql_write("delete from tblrun where run_no <> -1 and run_no not in (select distinct rsp_run_no from tblrunspec )")

                    ' Refreshes the grid after the deletes.
                    lstSetup_SelectedIndexChanged(sender, e)

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the species list each time the menu opens, ordered by description, so a clicked
    ''' index maps to current data.
    ''' </summary>
    Private Sub mnuRemoveBreed_Popup(sender As Object, e As EventArgs) Handles mnuRemoveBreed.Popup

        Dim dr0 As OleDb.OleDbDataReader

        ' Clearing first stops entries from repeating across openings.
        mnuRemoveBreedAll.Strings.Clear()

        dr0 = fn_select("select spec_desc from tblspecies order by 1")
        Do While dr0.Read
            mnuRemoveBreedAll.Strings.Add(dr0("spec_desc"))
        Loop
        dr0.Close()

    End Sub

    ''' <summary>
    ''' Holds one run row in typed fields but exposes every value as Object. Setters convert with
    ''' CInt or CStr, so a value that cannot convert raises an exception when it is assigned.
    ''' </summary>
    Private Class Runs

        Private _run_no As Integer
        Private _run_code As String
        Private _spec_desc As String
        Private _run_max_no As Integer
        Private _rt_desc As String
        Private _rs_desc As String
        Private _run_group As String
        Private _run_inactive As String
        Private _run_online As String

        ''' <summary>
        ''' Takes the values in column order and stores them without conversion.
        ''' </summary>
        Public Sub New(ByVal run_no As Integer, ByVal run_code As String, ByVal spec_desc As String, ByVal run_max_no As Integer, ByVal rt_desc As String, ByVal rs_desc As String, ByVal run_group As String, ByVal run_inactive As String, ByVal run_online As String)

            ' Update the values of passed parameter
            _run_no = run_no
            _run_code = run_code
            _spec_desc = spec_desc
            _run_max_no = run_max_no
            _rt_desc = rt_desc
            _rs_desc = rs_desc
            _run_group = run_group
            _run_inactive = run_inactive
            _run_online = run_online

        End Sub

        Public Property run_no As Object
            Get
                Return _run_no
            End Get
            Set(ByVal value As Object)
                _run_no = CInt(value)
            End Set
        End Property
        Public Property run_code As Object
            Get
                Return _run_code
            End Get
            Set(ByVal value As Object)
                _run_code = CStr(value)
            End Set
        End Property
        Public Property spec_desc As Object
            Get
                Return _spec_desc
            End Get
            Set(ByVal value As Object)
                _spec_desc = CStr(value)
            End Set
        End Property
        Public Property run_max_no As Object
            Get
                Return _run_max_no
            End Get
            Set(ByVal value As Object)
                _run_max_no = CInt(value)
            End Set
        End Property
        Public Property rt_desc As Object
            Get
                Return _rt_desc
            End Get
            Set(ByVal value As Object)
                _rt_desc = CStr(value)
            End Set
        End Property
        Public Property rs_desc As Object
            Get
                Return _rs_desc
            End Get
            Set(ByVal value As Object)
                _rs_desc = CStr(value)
            End Set
        End Property
        Public Property run_group As Object
            Get
                Return _run_group
            End Get
            Set(ByVal value As Object)
                _run_group = CStr(value)
            End Set
        End Property
        Public Property run_inactive As Object
            Get
                Return _run_inactive
            End Get
            Set(ByVal value As Object)
                _run_inactive = CStr(value)
            End Set
        End Property
        Public Property run_online As Object
            Get
                Return _run_online
            End Get
            Set(ByVal value As Object)
                _run_online = CStr(value)
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Forwards to the shared remove handler so that removing one breed works like the standard
    ''' remove command.
    ''' </summary>
    Private Sub mnuRemoveBreedSingle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRemoveBreedSingle.ItemClick
        mnuRemove_Click(sender, e)
    End Sub

    ''' <summary>
    ''' A right-click passes the hit location and view to common.DoShowMenu; the breed, category,
    ''' weight and setup grids do the same.
    ''' </summary>
    Private Sub gcAnimal_MouseDown(sender As Object, e As MouseEventArgs) Handles gcAnimal.MouseDown
        If e.Button = MouseButtons.Right Then
            common.DoShowMenu(Me.viewAnimal.CalcHitInfo(New Point(e.X, e.Y)), Me.viewAnimal, Nothing, "")
        End If
    End Sub
    Private Sub gcbreed_MouseDown(sender As Object, e As MouseEventArgs) Handles gcBreed.MouseDown
        If e.Button = MouseButtons.Right Then
            common.DoShowMenu(Me.viewBreed.CalcHitInfo(New Point(e.X, e.Y)), Me.viewBreed, Nothing, "")
        End If
    End Sub
    Private Sub gccategory_MouseDown(sender As Object, e As MouseEventArgs) Handles gcCategory.MouseDown
        If e.Button = MouseButtons.Right Then
            common.DoShowMenu(Me.viewCategory.CalcHitInfo(New Point(e.X, e.Y)), Me.viewCategory, Nothing, "")
        End If
    End Sub
    Private Sub gcweight_MouseDown(sender As Object, e As MouseEventArgs) Handles gcWeight.MouseDown
        If e.Button = MouseButtons.Right Then
            common.DoShowMenu(Me.viewWeight.CalcHitInfo(New Point(e.X, e.Y)), Me.viewWeight, Nothing, "")
        End If
    End Sub
    Private Sub gcsetup_MouseDown(sender As Object, e As MouseEventArgs) Handles gcSetup.MouseDown
        If e.Button = MouseButtons.Right Then
            common.DoShowMenu(Me.viewSetup.CalcHitInfo(New Point(e.X, e.Y)), Me.viewSetup, Nothing, "")
        End If
    End Sub

    ''' <summary>
    ''' Turns future-rate editing on or off, and creates or removes the dated copy of rates.
    ''' </summary>
    Private Sub chkFuture_CheckStateChanged(sender As Object, e As EventArgs) Handles chkFuture.CheckStateChanged
        If chkFuture.Checked Then
            'always apply CHANGES to all future rates if records already exists for that day - don't want to stop subsequent update of rates if 
            'an error is generated due to duplicate record  - ie. attempt to create same record with a different value larger than	one time
            lblFutureRates.ForeColor = Color.Red
            lblFutureRates.Appearance.Font = New Font(lblFutureRates.Appearance.Font, FontStyle.Bold)
            ' The rate grids can be edited only while future rates are switched on.
            dtpFuture.Enabled = True
            gcAnimal.Enabled = True
            gcBreed.Enabled = True
            gcCategory.Enabled = True
            gcRunSize.Enabled = True
            gcWeight.Enabled = True

            ' Done only when no future set exists yet. The dated rows are deleted first, so the
            ' insert copies only undated rows, each stamped with dtpFuture's date; for example, 40
            ' current rows give 40 future rows.
            If bFutureRates = False Then
                MsgBox("Creating future rates using current rate values ...")
                fn_sql_write("delete from tblrate where r_date is not null")
                ' copy current rates
                fn_sql_write("insert into tblrate(r_key, r_srv_no, r_srv_rate, r_peak, r_billtype, r_date) select r_key, r_srv_no, r_srv_rate, r_peak, r_billtype, " & common.fn_SQLdate(dtpFuture.DateTime) & " from tblrate")
                ' The flag stops a second copy when the box is checked again while future rates
                ' already exist.
                bFutureRates = True
                ' Reloads the future-rates grid so that it shows the new copy.
                pr_populate_rates(C_SETUP_RATES_FUTURE)

            End If

        Else

            ' Asks only when a future set exists. Answering No checks the box again, which raises
            ' this event again; because bFutureRates is still True, no copy is made and the
            ' controls are enabled again.
            If bFutureRates = True Then
                If MsgBox("OK to remove future rates ?", vbQuestion + vbYesNo) = vbNo Then
                    chkFuture.Checked = True
                    Exit Sub
                Else
                    ' Drops every dated row and clears the flag so that a later check copies
                    ' afresh.
                    fn_sql_write("delete from tblrate where r_date is not null")
                    bFutureRates = False
                    pr_populate_rates(C_SETUP_RATES_FUTURE)
                End If
            End If

            ' Normal styling comes back and editing is disabled whether or not future rows
            ' existed.
            lblFutureRates.ForeColor = Color.Black
            lblFutureRates.Appearance.Font = New Font(lblFutureRates.Appearance.Font, FontStyle.Regular)
            dtpFuture.Enabled = False
            gcAnimal.Enabled = False
            gcBreed.Enabled = False
            gcCategory.Enabled = False
            gcRunSize.Enabled = False
            gcWeight.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' bLoaded stops database writes while the form is loading and the picker is being set up.
    ''' </summary>
    Private Sub dtpFuture_EditValueChanged(sender As Object, e As EventArgs) Handles dtpFuture.EditValueChanged
        If bLoaded = False Then Exit Sub

        ' Moves every dated row to the new date, which keeps the whole future set on one shared
        ' date.
        common.fn_sql_write("update tblrate set r_date=" & common.fn_SQLdate(dtpFuture.DateTime) & " where r_date is not null")

    End Sub

    ''' <summary>
    ''' When focus leaves the checkbox while future rates are flagged but the box is unchecked, the
    ''' user is asked again. Answering No cancels the focus change. Answering Yes deletes the dated
    ''' rows and clears the flag, but does not reload any grid.
    ''' </summary>
    Private Sub chkFuture_Validating(sender As Object, e As CancelEventArgs) Handles chkFuture.Validating
        If bFutureRates And Not chkFuture.Checked Then
            If MsgBox("Future rates are set up but no longer required, OK to remove them?", vbQuestion + vbYesNo) = vbNo Then
                e.Cancel = True
            Else
                fn_sql_write("delete from tblrate where r_date is not null")
                bFutureRates = False
            End If
        End If

    End Sub
End Class

End Namespace
