' Shows a grid of the pets in runs on a chosen date, joined with any booking comment stored for
' that date, and writes edits back to tblbookingcomments. Changing the date reloads the grid.
' Editing a flag column updates the stored row, editing the text column rewrites it through
' pr_set_comment, and picking an entry in the comment list appends it to the text. Report menu
' items get a drop-down popup that records which item opened it and which output mode was chosen,
' then clicks that item again so the report runs in that mode. Form and grid layout are restored
' on load and saved on close.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports
Imports DevExpress.XtraEditors.Repository

Namespace PA
Public Class frmXDailyNotes
    ''' <summary>
    ''' The menu link that was highlighted when the print popup opened. PopupPrint_BeforePopup must
    ''' set it before popupPrint_ItemClick clicks it again.
    ''' </summary>
    Dim mnuPressed As BarItemLink
    ''' <summary>
    ''' Output mode caption handed to the report. It is set from the saved setting when the popup
    ''' opens and replaced when a popup item is chosen.
    ''' </summary>
    Dim sMenuAction As String

    ''' <summary>
    ''' Layout is saved before Dispose so the stored settings match what the user left on screen.
    ''' </summary>
    Private Sub frmXDailyNotes_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        pr_save_form(Me)
        pr_save_grid(Me, viewNotes, "")
        Me.Dispose()
    End Sub


    Private Sub frmXDailyNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call pr_load_form(Me)
        Call pr_load_grid(Me, viewNotes, "")

        ' Runs before the popup walk, so the preview item's Tag already holds rep_active when
        ' pr_load_print_popup compares Tags.
        Call pr_load_builtin_reports()
        Call pr_load_print_popup(mnuReport)

        ' Sets a 1000 ms delay on the date editor's change notification, which is what triggers
        ' pr_load_data.
        dtpDate.Properties.EditValueChangedDelay = 1000
        ' The union adds a single blank code/text row because of distinct, so the lookup has an
        ' empty choice. If tblcomments has no rows, the lookup has no blank row either.
        editList.DataSource = fn_select_da("select comm_code, comm_text from tblcomments union all select distinct '', '' from tblcomments order by 1")

        ' Runs last so the comment lookup and grid layout are ready before the date change loads
        ' the grid.
        dtpDate.DateTime = Today
    End Sub

    ''' <summary>
    ''' Reads every report row but acts only on "Daily Notes", copying its rep_active value into the
    ''' preview menu item's Tag.
    ''' </summary>
    Private Sub pr_load_builtin_reports()
        Dim sdrData As OleDb.OleDbDataReader
        sdrData = fn_select("select rep_no, rep_name, rep_active, rep_header, rep_email_no, rep_translate from tblreport")
        Do While sdrData.Read = True
            Select Case sdrData("rep_name")
                Case "Daily Notes"
                    mnuPreviewDailyNotes.Tag = sdrData("rep_active")

            End Select
        Loop
        sdrData.Close()

    End Sub


''' <summary>
''' Walks a menu recursively. Sub-menus are descended into, and button items not tagged "Template"
''' become drop-downs that open PopupPrint. Other link kinds keep their setup.
''' </summary>
Private Sub pr_load_print_popup(ByVal mnuBar As BarSubItem)
        Dim lnkitem As BarItemLink
        Dim mnuItem As BarButtonItem

        For Each lnkitem In mnuBar.ItemLinks
            If TypeOf lnkitem.Item Is BarSubItem Then
                Call pr_load_print_popup(lnkitem.Item)
            ElseIf TypeOf lnkitem.Item Is BarButtonItem Then
                mnuItem = lnkitem.Item
                If mnuItem.Tag <> "Template" Then

                    mnuItem.ButtonStyle = BarButtonStyle.DropDown
                    mnuItem.ActAsDropDown = True
                    mnuItem.DropDownControl = PopupPrint

                End If
            Else
                Dim mnuList As BarListItem = lnkitem.Item
            End If
        Next lnkitem
        

    End Sub

    ''' <summary>
    ''' Part x gives one row per pet in a run on the date, skipping ignored and gap occupancy, for
    ''' type B bookings with status '', V or O. The left join to y keeps pets with no comment row,
    ''' leaving their bkcomm columns DBNull, which is why the edit handlers test IsDBNull. The extra
    ''' addToNotes column starts empty for each row.
    ''' </summary>
    Private Sub pr_load_data()
        Dim sql As String
        Me.Cursor = Cursors.WaitCursor

        sql = "select *, '' as addToNotes from (select bi_bk_no, pet_no, run_code, pet_name, bk_cust_no" _
                & " from tblpet, tblrunoccupancy, tblrun, tblbooking, tblbookingitem" _
                & " where pet_no = ro_pet_no and ro_run_no=run_no" _
                & " and ro_ignore <> 'Y' and ro_gap <> 'Y'" _
                & " and ro_date=" & fn_sqldate(dtpDate.DateTime) _
                & " and bk_status in ('','V','O')" _
                & " and bk_type='B' and bk_no=bi_bk_no and bk_no=ro_bk_no and bi_pet_no=pet_no" _
                & " ) x" _
                & " left outer join (" _
                & " select *" _
                & " from tblbookingcomments, tblrunoccupancy" _
                & " where ro_date = bkcomm_date and ro_date=" & fn_sqldate(dtpDate.DateTime) _
                & " and ro_bk_no = bkcomm_bk_no and ro_pet_no = bkcomm_pet_no" _
                & " ) y" _
                & " on x.bi_bk_no = y.bkcomm_bk_no and x.pet_no = y.bkcomm_pet_no" _
                & " order by run_code, pet_name "

        gcDailyNotes.DataSource = fn_select_da(sql)

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Setting DialogResult closes the form when it is shown modally.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
    End Sub
    Private Sub dtpDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDate.EditValueChanged
        Call pr_load_data()
    End Sub

    Private Sub dtpDate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDate.KeyUp
    End Sub

    ''' <summary>
    ''' Flag edits only update an existing comment row, so for a pet with no comment on the date
    ''' they change nothing. Text edits go through pr_set_comment, which recreates the row with the
    ''' flags read here.
    ''' </summary>
    Private Sub viewNotes_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewNotes.CellValueChanged
        Dim iBkNo As Integer
        Dim iPetNo As Integer
        Dim sFlagIn As String
        Dim sFlagOut As String

        ' Key values and current flags come from the edited row, so the write targets that booking
        ' and pet on the date shown.
        iBkNo = viewNotes.GetRowCellValue(e.RowHandle, "bi_bk_no")
        iPetNo = viewNotes.GetRowCellValue(e.RowHandle, "pet_no")
        sFlagIn = IIf(IsDBNull(viewNotes.GetRowCellValue(e.RowHandle, "bkcomm_flagin")), "", viewNotes.GetRowCellValue(e.RowHandle, "bkcomm_flagin"))
        sFlagOut = IIf(IsDBNull(viewNotes.GetRowCellValue(e.RowHandle, "bkcomm_flagout")), "", viewNotes.GetRowCellValue(e.RowHandle, "bkcomm_flagout"))

        If e.Column.FieldName = "bkcomm_flagin" Then
            ' e.Value & "" turns a cleared (Nothing) cell into an empty string before quoting.
            Call fn_sql_write("update tblbookingcomments " _
                                & " set bkcomm_flagin='" & fn_Quotes(e.Value & "") & "' " _
                                & " where bkcomm_bk_no=" & iBkNo _
                                & " and bkcomm_pet_no=" & iPetNo _
                                & " and bkcomm_date=" & fn_sqldate(dtpDate.DateTime))
        ElseIf e.Column.FieldName = "bkcomm_flagout" Then
            Call fn_sql_write("update tblbookingcomments " _
                                & " set bkcomm_flagout='" & fn_Quotes(e.Value & "") & "' " _
                                & " where bkcomm_bk_no=" & iBkNo _
                                & " and bkcomm_pet_no=" & iPetNo _
                                & " and bkcomm_date=" & fn_sqldate(dtpDate.DateTime))


        ElseIf e.Column.FieldName = "bkcomm_text" Then
            ' Clearing the text deletes the whole row, so any flags for that pet and date are lost
            ' with it.
            Call pr_set_comment(iBkNo, iPetNo, dtpDate.DateTime, sFlagIn, sFlagOut, e.Value)

        End If

    End Sub

    ''' <summary>
    ''' Reacts while the comment list editor is still changing, so a pick is applied at once. The
    ''' column is matched by Name, not FieldName.
    ''' </summary>
    Private Sub viewNotes_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewNotes.CellValueChanging
        Dim iBkNo As Integer
        Dim iPetNo As Integer
        Dim sFlagIn As String
        Dim sFlagOut As String
        Dim sText As String

        If e.Column.Name = "commentList" Then
            iBkNo = viewNotes.GetRowCellValue(e.RowHandle, "bi_bk_no")
            iPetNo = viewNotes.GetRowCellValue(e.RowHandle, "pet_no")
            sFlagIn = IIf(IsDBNull(viewNotes.GetRowCellValue(e.RowHandle, "bkcomm_flagin")), "", viewNotes.GetRowCellValue(e.RowHandle, "bkcomm_flagin"))
            sFlagOut = IIf(IsDBNull(viewNotes.GetRowCellValue(e.RowHandle, "bkcomm_flagout")), "", viewNotes.GetRowCellValue(e.RowHandle, "bkcomm_flagout"))
            sText = IIf(IsDBNull(viewNotes.GetRowCellValue(e.RowHandle, "bkcomm_text")), "", viewNotes.GetRowCellValue(e.RowHandle, "bkcomm_text"))

            ' Appends the picked comment on a new line. For example, existing text "Fed" plus a
            ' pick of "Walked" gives "Fed" CRLF "Walked".
            If sText = "" Then
                sText = e.Value
            Else
                sText = sText & vbCrLf & e.Value
            End If
            Call pr_set_comment(iBkNo, iPetNo, dtpDate.DateTime, sFlagIn, sFlagOut, sText)
            ' Puts the new text in the grid so the row shows what was written without reloading.
            viewNotes.SetRowCellValue(e.RowHandle, "bkcomm_text", sText)

            ' Clears the list cell after each pick, so it is empty for the next selection.
            viewNotes.SetRowCellValue(e.RowHandle, e.Column.FieldName, "")

        End If
    End Sub

    ''' <summary>
    ''' Delete then insert keeps at most one row from this method per booking, pet and date. Empty
    ''' notes leave no row at all.
    ''' </summary>
    Private Sub pr_set_comment(ByVal iBkNo As Integer, ByVal iPetNo As Integer, ByVal dDate As Date _
                                , ByVal flagIn As String, ByVal flagOut As String _
                                , ByVal sNotes As String)
        Call fn_sql_write("delete from tblbookingcomments" _
                            & " where bkcomm_bk_no= " & iBkNo _
                            & " and bkcomm_pet_no= " & iPetNo _
                            & " and bkcomm_date= " & fn_sqldate(dDate))
        If sNotes <> "" Then
            Call fn_sql_write("insert into tblbookingcomments" _
                            & " ( bkcomm_bk_no, bkcomm_pet_no, bkcomm_date, bkcomm_text, bkcomm_flagin, bkcomm_flagout)" _
                            & " values (" _
                            & iBkNo _
                            & "," & iPetNo _
                            & "," & fn_sqldate(dDate) _
                            & ",'" & fn_Quotes(sNotes) _
                            & "','" & fn_Quotes(flagIn) _
                            & "','" & fn_Quotes(flagOut) & "')")
        End If
    End Sub
    ''' <summary>
    ''' Needs a selected row and customer-edit access, and opens the focused row's customer. The
    ''' dialog result is not used.
    ''' </summary>
    Private Sub mnuCustomer_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomer.ItemClick
        Dim iCustNo As Integer

        If viewNotes.SelectedRowsCount = 0 Then Exit Sub

        If Not fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) Then Exit Sub

        iCustNo = viewNotes.GetFocusedRowCellValue("bk_cust_no")
        If frmXCustomer.ShowDialog("Modify", iCustNo) = System.Windows.Forms.DialogResult.OK Then
        End If

    End Sub

    ''' <summary>
    ''' Needs a selected row and pet-edit access, and opens the focused row's pet for its customer.
    ''' </summary>
    Private Sub mnuPet_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPet.ItemClick
        Dim iPetNo As Integer
        Dim iCustNo As Integer

        If viewNotes.SelectedRowsCount = 0 Then Exit Sub

        If Not fn_access_allowed(access_index.C_ACCESS_PETS_EDIT, True) Then Exit Sub

        iCustNo = viewNotes.GetFocusedRowCellValue("bk_cust_no")
        iPetNo = viewNotes.GetFocusedRowCellValue("pet_no")
        If frmXPetDetails.ShowDialog("Modify", iCustNo, iPetNo) = System.Windows.Forms.DialogResult.OK Then
        End If

    End Sub


    Private Sub mnuProperties_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuProperties.ItemClick
        Dim iBkNo As Integer
        If viewNotes.SelectedRowsCount = 0 Then Exit Sub

        iBkNo = viewNotes.GetFocusedRowCellValue("bi_bk_no")
        frmXBkProp.ShowDialog(iBkNo)
    End Sub

    ''' <summary>
    ''' Uses the first selected row rather than the focused row to pick the booking and pet.
    ''' </summary>
    Private Sub mnuSummary_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSummary.ItemClick
        If viewNotes.SelectedRowsCount = 0 Then Exit Sub

        Dim iPetNo As Integer
        Dim iBkNo As Integer
        Dim iRow As Integer

        iRow = viewNotes.GetSelectedRows()(0)
        iBkNo = viewNotes.GetRowCellValue(iRow, "bi_bk_no")
        iPetNo = viewNotes.GetRowCellValue(iRow, "pet_no")

        frmXBkProp.ShowDialog("DailyNotes", iBkNo, iPetNo)

    End Sub

    ''' <summary>
    ''' Access is checked and menus are closed before the selection test. The report runs in the
    ''' mode held in sMenuAction.
    ''' </summary>
    Private Sub mnuPreviewDailyNotes_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPreviewDailyNotes.ItemClick
        Dim iBkNo As Integer
        Dim iPetNo As Integer

        If Not fn_access_allowed(access_index.C_ACCESS_RPT_DAILY_NOTES, True) Then Exit Sub

        e.Item.Manager.CloseMenus()

        If viewNotes.SelectedRowsCount = 0 Then Exit Sub

        iBkNo = viewNotes.GetFocusedRowCellValue("bi_bk_no")
        iPetNo = viewNotes.GetFocusedRowCellValue("pet_no")

        Call pr_runreport_daily_notes(iBkNo, iPetNo, sMenuAction)

    End Sub

    ''' <summary>
    ''' Handles all four popup items: it checks only the clicked one by caption and saves the choice
    ''' per menu item under the key "&lt;item caption&gt;_report_popup". It then clicks mnuPressed
    ''' through the bar manager's selection service, so that item's handler runs with the new mode.
    ''' </summary>
    Private Sub popupPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles popPreview.ItemClick, popPrint.ItemClick, popPrint2.ItemClick, popEmail.ItemClick
        popPreview.Checked = (e.Item.Caption = popPreview.Caption)
        popEmail.Checked = (e.Item.Caption = popEmail.Caption)
        popPrint.Checked = (e.Item.Caption = popPrint.Caption)
        popPrint2.Checked = (e.Item.Caption = popPrint2.Caption)

        sMenuAction = e.Item.Caption
        pr_ini_write(Me.Name, mnuPressed.Caption & "_report_popup", e.Item.Caption)

        Dim mlpSel As ViewInfo.BarSelectionInfo
        mlpSel = CType(Me.BarManager1.InternalGetService(GetType(ViewInfo.BarSelectionInfo)), ViewInfo.BarSelectionInfo)
        mlpSel.ClickLink(mnuPressed)
    End Sub

    ''' <summary>
    ''' Records the report item whose drop-down is opening and restores its last saved mode, falling
    ''' back to preview when none is stored.
    ''' </summary>
    Private Sub PopupPrint_BeforePopup(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PopupPrint.BeforePopup
        mnuPressed = BarManager1.HighlightedLink
        sMenuAction = fn_ini_read(Me.Name, mnuPressed.Caption & "_report_popup")
        If sMenuAction = "" Then
            sMenuAction = popPreview.Caption
        End If

        popPreview.Checked = (sMenuAction = popPreview.Caption)
        popPrint.Checked = (sMenuAction = popPrint.Caption)
        popPrint2.Checked = (sMenuAction = popPrint2.Caption)
        popEmail.Checked = (sMenuAction = popEmail.Caption)


    End Sub

    ''' <summary>
    ''' Right-click opens the "barDailyNotes" menu, passing the grid hit info for the clicked point.
    ''' </summary>
    Private Sub gcDailyNotes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcDailyNotes.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            DoShowMenu(viewNotes.CalcHitInfo(New Point(e.X, e.Y)), viewNotes, BarManager1, "barDailyNotes")
        End If
    End Sub
End Class
End Namespace
