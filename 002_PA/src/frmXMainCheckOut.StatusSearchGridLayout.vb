' Handles the check-in grid's events on the checkout form: status edits, search field choice,
' search mode toggling and saving the grid layout. A status edit passes the focused row's bk_no,
' old and new bk_status and the selected tab's text to fn_set_status. The data is reloaded on OK;
' otherwise the old status is put back. Layout is saved only while bLoaded is True, per booking
' type derived from the tab text.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.XtraGrid.Views.Base


Namespace PA
Partial Public Class frmXMainCheckOut
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub editStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editStatus.SelectedIndexChanged
        Dim bkno As Integer = viewCheckIn.GetFocusedRowCellValue("bk_no")
        Dim editBox As ImageComboBoxEdit = CType(sender, ImageComboBoxEdit)
        Dim sFromStatus As String = viewCheckIn.GetFocusedRowCellValue("bk_status")
        Dim sToStatus As String = editBox.EditValue.ToString
        Dim sTab As String = tabCheckIn.SelectedTabPage.Text

        If fn_set_status(bkno, sFromStatus, sToStatus, sTab) = DialogResult.OK Then
            pr_load_data_with_focus()
        Else
            ' Restoring sFromStatus keeps the cell from showing a status that fn_set_status did
            ' not confirm.
            viewCheckIn.SetFocusedRowCellValue("bk_status", sFromStatus)
        End If
    End Sub

    Private Sub cmbSearch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSearch.SelectedIndexChanged
        sSearch = cmbSearch.SelectedItem
        ' arFields is indexed by the combo position, so its order must match cmbSearch's items.
        sFieldName = arFields(cmbSearch.SelectedIndex)
        pr_load_data()
        mnuSearch.Focus()

        ' The search option button is enabled only when a specific field, not "All", is selected.
        If sSearch = "All" Then
            btnSearchOptions.Enabled = False
        Else
            btnSearchOptions.Enabled = True
        End If
    End Sub

    Private Sub btnSearchOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchOptions.Click
        ' The button's caption itself holds the current search mode, flipped on each click.
        If btnSearchOptions.Text = "Search contains" Then
            btnSearchOptions.Text = "Search starts"
        Else
            btnSearchOptions.Text = "Search contains"
        End If
        pr_display_msfg()
    End Sub

    Private Sub viewCheckIn_ColumnPositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewCheckIn.ColumnPositionChanged
        ' Layout changes made while bLoaded is False are not saved.
        If bLoaded = True Then
            pr_save_grid(Me, viewCheckIn, fn_dbbktype(tabCheckIn.SelectedTabPage.Text))
        End If
    End Sub

    Private Sub viewCheckIn_ColumnWidthChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ColumnEventArgs) Handles viewCheckIn.ColumnWidthChanged
        If bLoaded = True Then
            pr_save_grid(Me, viewCheckIn, fn_dbbktype(tabCheckIn.SelectedTabPage.Text))
        End If
    End Sub

    Private Sub viewCheckIn_EndSorting(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewCheckIn.EndSorting
        If bLoaded = True Then
            pr_save_grid(Me, viewCheckIn, fn_dbbktype(tabCheckIn.SelectedTabPage.Text))
        End If
    End Sub

End Class
End Namespace
