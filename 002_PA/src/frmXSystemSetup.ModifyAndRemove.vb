' Handles the setup screen's Modify and Remove menu commands. Both read the category selected in
' lstSetup and the id in the focused grid row's first column. Both refuse certain built-in rows,
' then branch on the category: Modify opens an editor and Remove calls common.fn_delete with a
' table and key column. A DialogResult.OK result counts as success. It reloads the grid through
' lstSetup_SelectedIndexChanged and puts back the user's scroll position and focused row. A
' category missing from either Select Case gets a "Missing option." warning, so new categories
' need a branch in both handlers.
Namespace PA
Partial Public Class frmXSystemSetup
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' The id handed to every editor is the grid's first-column value, so each category's grid must
    ''' list its key column first for the right record to open.
    ''' </summary>
    Private Sub mnuModify_Click(sender As Object, e As EventArgs) Handles mnuModify.ItemClick

        'allow a user to modify a particular setup table

        Dim intid As Integer = 0
        Dim result As DialogResult

        ' With no row selected there is no focused record to read, so the handler stops before
        ' reading any cell.
        If viewSetup.SelectedRowsCount = 0 Then Exit Sub

        intid = viewSetup.GetFocusedRowCellValue(viewSetup.Columns(0))

        'built-in rows cannot be modified
        If lstSetup.SelectedItem = C_SETUP_CATEGORIES And viewSetup.GetFocusedRowCellValue("billcat_desc") = "<Miscellaneous>" Then Exit Sub
        ' The guards match marker values in the row's own text rather than ids. A weight row whose
        ' weight_max is "9999" counts as built-in and is left alone.
        If lstSetup.SelectedItem = C_SETUP_RUN_SIZE And viewSetup.GetFocusedRowCellValue("rs_desc") = "<Unknown>" Then Exit Sub
        If lstSetup.SelectedItem = C_SETUP_WEIGHTS And viewSetup.GetFocusedRowCellValue("weight_max") = "9999" Then Exit Sub

        ' Most categories reuse frmXSystemEdit in "Modify" mode with a table name. Collars and
        ' labels share frmXCollar, told apart by "C" or "L". The run map has its own dialog, and
        ' label sheets go through the report module's label sheet routine.
        Select Case lstSetup.SelectedItem
            Case C_SETUP_ANIMALS
                result = frmXSystemEdit.ShowDialog("Modify", "tblspecies", intid)
            Case C_SETUP_BREEDS
                result = frmXSystemEdit.ShowDialog("Modify", "tblbreed", intid)
            Case C_SETUP_CATEGORIES
                result = frmXSystemEdit.ShowDialog("Modify", "tblbillcategory", intid)
            Case C_SETUP_COLLARS
                result = frmXCollar.ShowDialog("Modify", "C", intid)
            Case C_SETUP_COLOURS
                result = frmXSystemEdit.ShowDialog("Modify", "tblcolour", intid)
            Case C_SETUP_EXTRAS
                result = frmXSystemEdit.ShowDialog("Modify", "tblextra", intid)
            Case C_SETUP_FEEDS
                result = frmXSystemEdit.ShowDialog("Modify", "tblfeed", intid)
            Case C_SETUP_GROOMERS
                ' Groomers, hydro, walking and day camp all pass tblresource, so these categories
                ' edit the same table.
                result = frmXSystemEdit.ShowDialog("Modify", "tblresource", intid)
            Case C_SETUP_INOCULATIONS
                result = frmXSystemEdit.ShowDialog("Modify", "tblinnoculation", intid)
            Case C_SETUP_LABELS
                result = frmXCollar.ShowDialog("Modify", "L", intid)
            Case C_SETUP_LABELS_SHEET
                ' This routine returns a DialogResult like the dialogs, which lets the shared
                ' refresh below treat label sheets the same way.
                result = reports.fn_runreport_label_sheet("Modify", intid, Nothing)
            Case C_SETUP_PAYMENT_REFS
                result = frmXSystemEdit.ShowDialog("Modify", "tblpaymentref", intid)
            Case C_SETUP_PAYMENT_TYPES
                result = frmXSystemEdit.ShowDialog("Modify", "tblpaymenttype", intid)
            Case C_SETUP_RUN_TYPE
                result = frmXSystemEdit.ShowDialog("Modify", "tblruntype", intid)
            Case C_SETUP_RUN_MAP
                result = frmXRunMap.ShowDialog("Modify", intid)
            Case C_SETUP_RUNS
                result = frmXSystemEdit.ShowDialog("Modify", "tblrun", intid)
            Case C_SETUP_RUN_CLOSED_DATES
                result = frmXSystemEdit.ShowDialog("Modify", "tblrunclosed", intid)
            Case C_SETUP_USERS
                result = frmXSystemEdit.ShowDialog("Modify", "tbluser", intid)
            Case C_SETUP_SERVICES
                result = frmXSystemEdit.ShowDialog("Modify", "tblservice", intid)

            Case C_SETUP_SALES_TAX
                result = frmXSystemEdit.ShowDialog("Modify", "tblvatrate", intid)

            Case C_SETUP_SOURCE
                result = frmXSystemEdit.ShowDialog("Modify", "tblsource", intid)

            Case C_SETUP_TITLES
                result = frmXSystemEdit.ShowDialog("Modify", "tbltitle", intid)

            Case C_SETUP_WEIGHTS
                result = frmXSystemEdit.ShowDialog("Modify", "tblweight", intid)

            Case C_SETUP_RUN_SIZE
                result = frmXSystemEdit.ShowDialog("Modify", "tblrunsize", intid)


            Case C_SETUP_PICKUP
                result = frmXSystemEdit.ShowDialog("Modify", "tblpickup", intid)

            Case C_SETUP_PICKUP_STATUS
                result = frmXSystemEdit.ShowDialog("Modify", "tblpickupstatus", intid)


            Case C_SETUP_TRAINING
                result = frmXSystemEdit.ShowDialog("Modify", "tbltraining", intid)

            Case C_SETUP_EVENT_LOCATIONS
                result = frmXSystemEdit.ShowDialog("Modify", "tbllocation", intid)

            Case C_SETUP_CLUBS
                result = frmXSystemEdit.ShowDialog("Modify", "tblclub", intid)

            Case C_SETUP_HYDRO, C_SETUP_WALKING
                result = frmXSystemEdit.ShowDialog("Modify", "tblresource", intid)


            Case C_SETUP_DAY_CAMP
                result = frmXSystemEdit.ShowDialog("Modify", "tblresource", intid)

            Case C_SETUP_SMS
                result = frmXSystemEdit.ShowDialog("Modify", "tblsms", intid)

            Case C_SETUP_DAILYNOTES
                result = frmXSystemEdit.ShowDialog("Modify", "tblcomments", intid)

            Case C_SETUP_SURCHARGES
                result = frmXSystemEdit.ShowDialog("Modify", "tblsurcharge", intid)

            Case C_SETUP_PET_SCORE_TYPES
                result = frmXSystemEdit.ShowDialog("Modify", "tblscoretype", intid)

            Case C_SETUP_PET_SCORE_VALUES
                result = frmXSystemEdit.ShowDialog("Modify", "tblscorevalue", intid)

            Case C_SETUP_PET_SCORE_RESULTS
                result = frmXSystemEdit.ShowDialog("Modify", "tblscoreresult", intid)

            ' An unhandled category warns and exits before the refresh, so result is never tested
            ' for it.
            Case Else
                MsgBox("Missing option.", MsgBoxStyle.Exclamation)
                Exit Sub
        End Select


        ' Only OK reloads the grid; a cancelled dialog leaves the grid exactly as it was. For
        ' example, with row 40 at the top and row handle 45 focused, both values are saved here
        ' and put back after the reload. If the edit changes the sort order, the focus lands on
        ' whatever row now holds handle 45.
        If result = DialogResult.OK Then
            'REFRESH the ROW after an edit or delete ...
            Dim row As Integer = viewSetup.TopRowIndex
            Dim focus As Integer = viewSetup.FocusedRowHandle

            ' Re-running the category selection handler reloads the current category's rows.
            ' Scroll and focus were read just before, so they can be reapplied after it.
            Call lstSetup_SelectedIndexChanged(sender, e)

            ' Focus is set before TopRowIndex because focusing a row can scroll it into view.
            ' Setting TopRowIndex last keeps the saved scroll position.
            viewSetup.FocusedRowHandle = focus
            viewSetup.TopRowIndex = row

        End If

    End Sub

    ''' <summary>
    ''' Follows the same guard, dispatch and refresh steps as Modify. Here each branch passes
    ''' common.fn_delete the table, its key column and the id, and the returned DialogResult decides
    ''' whether the grid reloads.
    ''' </summary>
    Private Sub mnuRemove_Click(sender As Object, e As EventArgs) Handles mnuRemove.ItemClick

        'allow a selected setup record to be removed

        Dim intid As Integer = 0
        Dim result As DialogResult

        If viewSetup.SelectedRowsCount = 0 Then Exit Sub

        intid = viewSetup.GetFocusedRowCellValue(viewSetup.Columns(0))

        If lstSetup.SelectedItem = C_SETUP_CATEGORIES And viewSetup.GetFocusedRowCellValue("billcat_desc") = "<Miscellaneous>" Then Exit Sub
        If lstSetup.SelectedItem = C_SETUP_RUN_SIZE And viewSetup.GetFocusedRowCellValue("rs_desc") = "<Unknown>" Then Exit Sub
        ' This guard has no counterpart in Modify, so the run type "<Unknown>" row can be edited
        ' but not removed.
        If lstSetup.SelectedItem = C_SETUP_RUN_TYPE And viewSetup.GetFocusedRowCellValue("rt_desc") = "<Unknown>" Then Exit Sub
        If lstSetup.SelectedItem = C_SETUP_WEIGHTS And viewSetup.GetFocusedRowCellValue("weight_max") = "9999" Then Exit Sub

        Select Case lstSetup.SelectedItem
            Case C_SETUP_ANIMALS
                result = common.fn_delete("tblspecies", "spec_no", intid)
            Case C_SETUP_BREEDS
                result = common.fn_delete("tblbreed", "breed_no", intid)
            Case C_SETUP_CATEGORIES
                result = common.fn_delete("tblbillcategory", "billcat_no", intid)
            Case C_SETUP_COLLARS
                ' Collars and labels both delete from tblcollar by collar_no, so the same delete
                ' runs for either category.
                result = common.fn_delete("tblcollar", "collar_no", intid)
            Case C_SETUP_COLOURS
                result = common.fn_delete("tblcolour", "col_no", intid)
            Case C_SETUP_EXTRAS
                result = common.fn_delete("tblextra", "ex_no", intid)
            Case C_SETUP_FEEDS
                result = common.fn_delete("tblfeed", "fd_no", intid)
            Case C_SETUP_GROOMERS
                result = common.fn_delete("tblresource", "res_no", intid)
            Case C_SETUP_INOCULATIONS
                result = common.fn_delete("tblinnoculation", "inn_no", intid)
            Case C_SETUP_LABELS
                result = common.fn_delete("tblcollar", "collar_no", intid)
            Case C_SETUP_LABELS_SHEET
                result = common.fn_delete("tbllabelsheet", "ls_no", intid)
            Case C_SETUP_PAYMENT_REFS
                result = common.fn_delete("tblpaymentref", "pr_no", intid)

            ' The default is matched by text: the row's pt_desc is compared with
            ' preferences.gPrefs(119). Any row whose description equals that preference value is
            ' refused, and the user is sent to Preferences first.
            Case C_SETUP_PAYMENT_TYPES

                'stop the user from shooting themselves in the foot
                If viewSetup.GetFocusedRowCellValue("pt_desc") = preferences.gPrefs(119) Then
                    MsgBox("This is the default payment type, please remove this from Preferences first.", MsgBoxStyle.Information)
                    Exit Sub
                End If

                result = common.fn_delete("tblpaymenttype", "pt_no", intid)

            Case C_SETUP_RUN_TYPE
                result = common.fn_delete("tblruntype", "rt_no", intid)

            Case C_SETUP_RUN_MAP
                result = common.fn_delete("tblrunmap", "rm_no", intid)

            Case C_SETUP_RUNS
                result = common.fn_delete("tblrun", "run_no", intid)
            Case C_SETUP_RUN_CLOSED_DATES
                result = common.fn_delete("tblrunclosed", "rc_no", intid)

            Case C_SETUP_USERS
                result = common.fn_delete("tbluser", "u_no", intid)

            Case C_SETUP_SERVICES

                ' srv_system can be DBNull, so it is tested first and never compared with "Y"
                ' while null. Only rows flagged exactly "Y" are protected; null or any other value
                ' allows the delete.
                If IsDBNull(viewSetup.GetFocusedRowCellValue("srv_system")) = False Then
                    If viewSetup.GetFocusedRowCellValue("srv_system") = "Y" Then
                        MsgBox("System services cannot be deleted.", MsgBoxStyle.Information)
                        Exit Sub
                    End If
                End If

                result = common.fn_delete("tblservice", "srv_no", intid)

            Case C_SETUP_SALES_TAX
                result = common.fn_delete("tblvatrate", "vat_no", intid)

            Case C_SETUP_SOURCE
                result = common.fn_delete("tblsource", "src_no", intid)

            Case C_SETUP_TITLES
                result = common.fn_delete("tbltitle", "title_no", intid)

            Case C_SETUP_WEIGHTS
                result = common.fn_delete("tblweight", "weight_no", intid)

            Case C_SETUP_RUN_SIZE
                result = common.fn_delete("tblrunsize", "rs_no", intid)

            Case C_SETUP_PICKUP
                result = common.fn_delete("tblpickup", "pickup_no", intid)

            Case C_SETUP_PICKUP_STATUS
                result = common.fn_delete("tblpickupstatus", "ps_no", intid)

            Case C_SETUP_TRAINING
                result = common.fn_delete("tbltraining", "tr_no", intid)

            Case C_SETUP_EVENT_LOCATIONS
                result = common.fn_delete("tbllocation", "loc_no", intid)

            Case C_SETUP_CLUBS
                result = common.fn_delete("tblclub", "club_no", intid)

            ' Hydro, walking and day camp have separate branches, but each deletes from
            ' tblresource by res_no, the same call as groomers.
            Case C_SETUP_HYDRO
                result = common.fn_delete("tblresource", "res_no", intid)

            Case C_SETUP_WALKING
                result = common.fn_delete("tblresource", "res_no", intid)

            Case C_SETUP_DAY_CAMP
                result = common.fn_delete("tblresource", "res_no", intid)

            Case C_SETUP_SMS
                result = common.fn_delete("tblsms", "sms_no", intid)

            Case C_SETUP_DAILYNOTES
                result = common.fn_delete("tblcomments", "comm_no", intid)

            Case C_SETUP_SURCHARGES
                result = common.fn_delete("tblsurcharge", "sur_no", intid)

            Case C_SETUP_PET_SCORE_TYPES
                result = common.fn_delete("tblscoretype", "st_no", intid)

            Case C_SETUP_PET_SCORE_VALUES
                result = common.fn_delete("tblscorevalue", "sv_no", intid)

            Case C_SETUP_PET_SCORE_RESULTS
                result = common.fn_delete("tblscoreresult", "sr_no", intid)

            ' As in Modify, a category without a branch warns and exits with nothing deleted.
            Case Else
                MsgBox("Missing option.", MsgBoxStyle.Exclamation)
                Exit Sub
        End Select

        ' After a delete, the saved focus handle points at whichever row takes that handle in the
        ' reloaded grid, not at the removed record.
        If result = DialogResult.OK Then

            'REFRESH the ROW after an edit or delete ...

            Dim row As Integer = viewSetup.TopRowIndex
            Dim focus As Integer = viewSetup.FocusedRowHandle

            Call lstSetup_SelectedIndexChanged(sender, e)

            viewSetup.FocusedRowHandle = focus
            viewSetup.TopRowIndex = row

        End If

    End Sub


End Class
End Namespace
