' Keeps the check-in form's first tab page sized to the tab control and carries user settings
' between sessions. On load it measures the width and height margins between the tab control and
' its page. It then restores the checkbox, search settings and grid layout from the ini store and
' refreshes. Closing writes them back. Resizing depends on load having measured the margins first.
Imports DevExpress.XtraEditors

Namespace PA
Partial Public Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmXMainCheckIn_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' iWidth stays zero until load measures it, so any resize before then is skipped.
        If iWidth = 0 Then Exit Sub
        tabCheckIn.TabPages(0).Width = tabCheckIn.Width - iWidth
        tabCheckIn.TabPages(0).Height = tabCheckIn.Height - iHeight
    End Sub


    Private Sub frmMainCheckIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        iHeight = tabCheckIn.Height - tabCheckIn.TabPages(0).Height
        iWidth = tabCheckIn.Width - tabCheckIn.TabPages(0).Width
        dtpCheckIn.Properties.EditValueChangedDelay = 1000
        editTime.EditValueChangedDelay = 2000
        ' Only a stored "Y" checks the box; an empty or other value leaves it unchecked.
        chkShow.Checked = fn_ini_read(Me.Name, "chkShow") = "Y"

        sSearch = fn_ini_read(Me.Name, "Search")
        sFieldName = fn_ini_read(Me.Name, "SearchField")
        sSearchOption = fn_ini_read(Me.Name, "SearchOption")
        pr_load_grid(Me, Me.viewCheckIn, "")
        pr_refresh_all()
        pr_dump_form_controls(Me)

    End Sub
    Private Sub tabCheckIn_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabCheckIn.SelectedPageChanged

        pr_load_data()
        mnuSearch.Focus()
    End Sub

    Private Sub frmXMainCheckIn_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_ini_write(Me.Name, "chkShow", IIf(chkShow.Checked, "Y", ""))
        pr_ini_write(Me.Name, "Search", sSearch)
        pr_ini_write(Me.Name, "SearchField", sFieldName)
        ' The option is saved from the button's text, not from sSearchOption, and is read back on
        ' the next load.
        pr_ini_write(Me.Name, "SearchOption", btnSearchOptions.Text)
        pr_save_grid(Me, Me.viewCheckIn, "")

        ' The layout is saved a second time, this time under a key derived from the selected tab's
        ' caption.
        pr_save_grid(Me, Me.viewCheckIn, fn_dbbktype(tabCheckIn.SelectedTabPage.Text))
    End Sub
End Class
End Namespace
