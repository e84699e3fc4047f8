' Controls the pet grid of one booking: which cells may open an editor, how time cells are checked
' and shown, the popup editors for time slots and medication, the right-click menu, and a panel of
' nine custom fields. ShowingEditor decides whether an edit may start, using the actual check-in
' and check-out times that pr_actual_times gives for the focused row. ValidatingEditor and the
' popup result handlers then write values back into the focused row. The medication popup reads
' notes from tblpet, and if the notes were changed through the details dialog it reloads the whole
' grid when it closes. The custom field handlers act only once bLoaded is True.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports System.data.OleDb

Namespace PA
Partial Public Class frmXPet
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds one pet's values under the grid's column names; every member is a String except
    ''' pet_no.
    ''' </summary>
    Private Structure sPet
        Dim pet_no As Integer
        Dim pet_name As String
        Dim spec_desc As String
        Dim pet_warning As String
        Dim pet_notes As String
        Dim pet_isolate As String
        Dim inoc1 As String
        Dim inoc2 As String
        Dim pet_deceased As String
        Dim breed_desc As String
    End Structure
    ''' <summary>
    ''' Runs before any cell editor opens, and setting e.Cancel stops the edit. The book_in toggle
    ''' stays editable unless the row is booked and already has an actual check-in or check-out
    ''' time. Every other column needs book_in = "Y", and each date or time column locks once its
    ''' matching actual time exists.
    ''' </summary>
    Private Sub viewPets_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles viewPets.ShowingEditor
        Dim dtcheckin As Date
        Dim dtcheckout As Date

        pr_actual_times(viewPets.FocusedRowHandle, dtcheckin, dtcheckout)

        If viewPets.FocusedColumn.FieldName = "book_in" Then
            If viewPets.GetFocusedRowCellValue("book_in") = "Y" Then
                ' A Date equal to "00:00" means midnight on the default date, which is also an
                ' unset Date, so any other value means the time was recorded. Check-out is tested
                ' first, so a pet that is both checked in and out gets the checked-out message.
                If dtcheckout <> "00:00" Then
                    MsgBox("You cannot remove this pet from the booking as it is already checked out.")
                    e.Cancel = True
                ElseIf dtcheckin <> "00:00" Then
                    MsgBox("You cannot remove this pet from the booking as it is already checked in.")
                    e.Cancel = True
                End If
            End If
            Exit Sub
        End If

        ' Rows that are not booked in cannot be edited beyond book_in, and they are refused with
        ' no message.
        If (viewPets.GetFocusedRowCellValue("book_in") <> "Y") Then
            e.Cancel = True
            Exit Sub
        End If

        If viewPets.FocusedColumn.FieldName = "bi_checkin_date" Then
            If dtcheckin <> "00:00" Then
                MsgBox("You cannot change the arrival date as the pet is already checked in.")
                e.Cancel = True
            End If
            Exit Sub
        End If

        If viewPets.FocusedColumn.FieldName = "bi_checkout_date" Then
            If dtcheckout <> "00:00" Then
                MsgBox("You cannot change the leaving date as the pet is already checked out.")
                e.Cancel = True
            End If
            Exit Sub
        End If

        If viewPets.FocusedColumn.FieldName = "bi_est_checkin_time" Then
            If dtcheckin <> "00:00" Then
                MsgBox("You cannot change the arrival time as the pet is already checked in.")
                e.Cancel = True
            End If
            Exit Sub
        End If

        If viewPets.FocusedColumn.FieldName = "bi_est_checkout_time" Then
            If dtcheckout <> "00:00" Then
                MsgBox("You cannot change the leaving time as the pet is already checked out.")
                e.Cancel = True
            End If
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' For the two estimated time columns on booked rows, an empty value is rejected with error
    ''' text, and any other value is written back with the short time pattern "t". For example,
    ''' 14:30 becomes "14:30" or "2:30 PM", depending on the culture. bIgnoreChange stays True for
    ''' the whole handler, covering that write.
    ''' </summary>
    Private Sub viewPets_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewPets.ValidatingEditor
        bIgnoreChange = True
        Dim S As Object
        S = viewPets.FocusedColumn.FieldName
        If S = "bi_est_checkin_time" Or S = "bi_est_checkout_time" Then
            If viewPets.GetFocusedRowCellValue("book_in") = "Y" Then
                If e.Value Is Nothing OrElse e.Value.ToString() = "" Then
                    e.ErrorText = "Please enter a time."
                    e.Valid = False
                Else
                    viewPets.SetFocusedRowCellValue(S, String.Format("{0:t}", e.Value))
                End If
            End If
        End If
        bIgnoreChange = False
    End Sub

    ''' <summary>
    ''' Only the displayed text changes; the cell value stays the same. The placeholder "1970-01-01"
    ''' is blanked in the four time columns and in pet_dob, and "00:00" is blanked in the time
    ''' columns.
    ''' </summary>
    Private Sub viewPets_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewPets.CustomDrawCell
        If (e.Column.FieldName = "bi_est_checkin_time") Or (e.Column.FieldName = "bi_est_checkout_time") Or (e.Column.FieldName = "ti_time") Or (e.Column.FieldName = "cd_time") Then
            If e.CellValue = "1970-01-01" Then
                e.DisplayText = ""
            Else
                If e.CellValue = "00:00" Then
                    e.DisplayText = ""
                End If
            End If
            Exit Sub
        End If

        If e.Column.FieldName = "pet_dob" Then
            If e.CellValue = "1970-01-01" Then
                e.DisplayText = ""
            End If
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Only a right click opens the menu; the hit info for the click point tells common.DoShowMenu
    ''' which part of the grid was clicked.
    ''' </summary>
    Private Sub gcPets_MouseDown(sender As Object, e As MouseEventArgs) Handles gcPets.MouseDown
        If e.Button <> MouseButtons.Right Then Exit Sub
        common.DoShowMenu(viewPets.CalcHitInfo(New Point(e.X, e.Y)), viewPets, BarManager1, "barMenu")
    End Sub


    Private Sub mnuNotes_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuNotes.ItemClick
        frmXBookingNotes.ShowDialog()
    End Sub

    ''' <summary>
    ''' The slot popup serves whichever time column is focused, so it starts from that cell's
    ''' current value.
    ''' </summary>
    Private Sub editSlot_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles editSlot.QueryPopUp
        dteTime.Time = viewPets.GetFocusedRowCellValue(viewPets.FocusedColumn.FieldName)
    End Sub

    ''' <summary>
    ''' The value is replaced only when the compared times differ, so opening and closing the popup
    ''' with no change leaves the cell's stored text and format as they were.
    ''' </summary>
    Private Sub editSlot_QueryResultValue(sender As Object, e As DevExpress.XtraEditors.Controls.QueryResultValueEventArgs) Handles editSlot.QueryResultValue
        If common.fn_timeD(dteTime.Text) <> common.fn_timeD(viewPets.GetFocusedRowCellValue(viewPets.FocusedColumn.FieldName)) Then e.Value = dteTime.Text
    End Sub

    ''' <summary>
    ''' Any focused column other than bi_est_checkin_time is treated as the checkout time, and the
    ''' slot dialog gets the date from the matching date column. On OK the chosen slot is read from
    ''' common.gSlot.
    ''' </summary>
    Private Sub btnSlot_Click(sender As Object, e As EventArgs) Handles btnSlot.Click
        If viewPets.FocusedColumn.FieldName() = "bi_est_checkin_time" Then
            If frmXSlot.ShowDialog(common.gBk.iBkNo, viewPets.GetFocusedRowCellValue("bi_checkin_date"), dteTime.Time) = DialogResult.OK Then
                viewPets.SetFocusedRowCellValue("bi_est_checkin_time", common.gSlot)
            End If
        Else
            If frmXSlot.ShowDialog(common.gBk.iBkNo, viewPets.GetFocusedRowCellValue("bi_checkout_date"), dteTime.Time) = DialogResult.OK Then
                viewPets.SetFocusedRowCellValue("bi_est_checkout_time", common.gSlot)
            End If
        End If
        ' Setting TopMost on and then off brings this form back to the front after the dialog,
        ' without leaving it pinned above other windows.
        TopMost = True
        TopMost = False
    End Sub

    ''' <summary>
    ''' bModified is cleared after the notes load, so only a notes edit made during this popup can
    ''' trigger the grid reload in QueryResultValue.
    ''' </summary>
    Private Sub editMedic_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles editMedic.QueryPopUp
        chkMedic.Checked = viewPets.GetFocusedRowCellValue("medication") = "Yes"
        pr_get_medic_notes()
        bModified = False
    End Sub

    ''' <summary>
    ''' Adds the focused row's pet_no to the SQL text and reads at most the first row. If there is
    ''' no row, a DBNull value or an empty value, the box shows "(No medication notes)".
    ''' </summary>
    Private Sub pr_get_medic_notes()
        Dim read As OleDbDataReader
        read = common.fn_select("select pet_medic_notes from tblpet where pet_no= " & viewPets.GetFocusedRowCellValue("pet_no"))
        txtMedicNotes.Text = ""
        If read.Read() AndAlso Not IsDBNull(read.Item(0)) Then txtMedicNotes.Text = read.Item(0)
        read.Close()
        If txtMedicNotes.Text = "" Then txtMedicNotes.Text = "(No medication notes)"
    End Sub

    ''' <summary>
    ''' The cell becomes "Yes" when the box is checked and an empty string otherwise. When notes
    ''' were edited, the grid is reloaded: focus is cleared to -1 first, the position is passed to
    ''' fn_remember("Back"), and BeginSort/EndSort wrap the load so the view sorts once at the end,
    ''' all with bIgnoreChange set.
    ''' </summary>
    Private Sub editMedic_QueryResultValue(sender As Object, e As DevExpress.XtraEditors.Controls.QueryResultValueEventArgs) Handles editMedic.QueryResultValue
        e.Value = IIf(chkMedic.Checked, "Yes", "")

        If bModified = True Then
            viewPets.FocusedRowHandle = -1

            fn_remember("Back")
            bIgnoreChange = True
            viewPets.BeginSort()
            pr_load_data()
            pr_refresh()
            viewPets.EndSort()
            bIgnoreChange = False
        End If
    End Sub

    ''' <summary>
    ''' Works only for users with the pets-edit access right, checked with True as the second
    ''' argument. It opens the pet details in "Medic" mode for the booking's customer and the
    ''' focused pet. On OK it reloads the notes and sets bModified, so closing the popup reloads the
    ''' grid.
    ''' </summary>
    Private Sub txtMedicNotes_DoubleClick(sender As Object, e As EventArgs) Handles txtMedicNotes.DoubleClick
        If common.fn_access_allowed(common.access_index.C_ACCESS_PETS_EDIT, True) = False Then Exit Sub

        Dim iCust As Integer
        iCust = common.gBk.iCustNo
        Dim iPet As Integer
        iPet = viewPets.GetFocusedRowCellValue("pet_no")

        If frmXPetDetails.ShowDialog("Medic", iCust, iPet) = DialogResult.OK Then
            pr_get_medic_notes()
            bModified = True
        End If
        TopMost = True
        TopMost = False
    End Sub

    ''' <summary>
    ''' The medication column uses the editMedic popup only while being edited, not for display.
    ''' </summary>
    Private Sub viewPets_CustomRowCellEditForEditing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles viewPets.CustomRowCellEditForEditing
        If e.Column.FieldName = "medication" Then
            e.RepositoryItem = editMedic
        End If
    End Sub

    Private Sub viewPets_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles viewPets.CustomRowCellEdit

    End Sub

    ''' <summary>
    ''' The menu caption always offers the opposite of the panel's new state.
    ''' </summary>
    Private Sub mnuCustom_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuCustom.ItemClick
        If splitPanel.IsPanelCollapsed Then
            splitPanel.Collapsed = False
            mnuCustom.Caption = "Hide Custom Fields"
        Else
            splitPanel.Collapsed = True
            mnuCustom.Caption = "Show Custom Fields"
        End If
    End Sub

    ''' <summary>
    ''' The nine checkbox handlers pass the ids 286 to 294, matching custom fields 1 to 9, each with
    ''' its own text, check and date controls. Events raised while bLoaded is False are ignored.
    ''' </summary>
    Private Sub chkCustom1_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom1.CheckedChanged
        If bLoaded Then common.pr_custom_check_changed(286, txtCustom1, chkCustom1, dtpCustom1)
    End Sub
    Private Sub chkCustom2_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom2.CheckedChanged
        If bLoaded Then common.pr_custom_check_changed(287, txtCustom2, chkCustom2, dtpCustom2)
    End Sub
    Private Sub chkCustom3_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom3.CheckedChanged
        If bLoaded Then common.pr_custom_check_changed(288, txtCustom3, chkCustom3, dtpCustom3)
    End Sub
    Private Sub chkCustom4_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom4.CheckedChanged
        If bLoaded Then common.pr_custom_check_changed(289, txtCustom4, chkCustom4, dtpCustom4)
    End Sub
    Private Sub chkCustom5_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom5.CheckedChanged
        If bLoaded Then common.pr_custom_check_changed(290, txtCustom5, chkCustom5, dtpCustom5)
    End Sub
    Private Sub chkCustom6_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom6.CheckedChanged
        If bLoaded Then common.pr_custom_check_changed(291, txtCustom6, chkCustom6, dtpCustom6)
    End Sub

    Private Sub chkCustom7_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom7.CheckedChanged
        If bLoaded Then common.pr_custom_check_changed(292, txtCustom7, chkCustom7, dtpCustom7)
    End Sub
    Private Sub chkCustom8_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom8.CheckedChanged
        If bLoaded Then common.pr_custom_check_changed(293, txtCustom8, chkCustom8, dtpCustom8)
    End Sub

    Private Sub chkCustom9_CheckedChanged(sender As Object, e As EventArgs) Handles chkCustom9.CheckedChanged
        If bLoaded Then common.pr_custom_check_changed(294, txtCustom9, chkCustom9, dtpCustom9)
    End Sub

    ''' <summary>
    ''' Each date handler copies its date into the matching text box, relying on the implicit
    ''' conversion of the Date to culture-formatted text. Changes made while bLoaded is False are
    ''' skipped.
    ''' </summary>
    Private Sub dtpCustom1_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom1.EditValueChanged
        If bLoaded Then txtCustom1.Text = dtpCustom1.DateTime
    End Sub

    Private Sub dtpCustom2_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom2.EditValueChanged
        If bLoaded Then txtCustom2.Text = dtpCustom2.DateTime
    End Sub

    Private Sub dtpCustom3_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom3.EditValueChanged
        If bLoaded Then txtCustom3.Text = dtpCustom3.DateTime
    End Sub

    Private Sub dtpCustom4_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom4.EditValueChanged
        If bLoaded Then txtCustom4.Text = dtpCustom4.DateTime
    End Sub

    Private Sub dtpCustom5_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom5.EditValueChanged
        If bLoaded Then txtCustom5.Text = dtpCustom5.DateTime
    End Sub

    Private Sub dtpCustom6_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom6.EditValueChanged
        If bLoaded Then txtCustom6.Text = dtpCustom6.DateTime
    End Sub

    Private Sub dtpCustom7_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom7.EditValueChanged
        If bLoaded Then txtCustom7.Text = dtpCustom7.DateTime
    End Sub

    Private Sub dtpCustom8_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom8.EditValueChanged
        If bLoaded Then txtCustom8.Text = dtpCustom8.DateTime
    End Sub

    Private Sub dtpCustom9_EditValueChanged(sender As Object, e As EventArgs) Handles dtpCustom9.EditValueChanged
        If bLoaded Then txtCustom9.Text = dtpCustom9.DateTime
    End Sub

End Class
End Namespace
