Namespace PA
Partial Public Class frmXRun
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Keeps the days of the pet shown, the lock and whether any run is allocated in gBk. The
    ''' caller gets No for Back, Yes for Next, OK for Save and Cancel for Cancel.
    ''' </summary>
    Private Sub pr_remember()
        Dim iSet As Integer
        Dim iUnset As Integer

        pr_store_dates(iLastPet)
        common.gBk.sRunLock = IIf(chkRunLock.Checked, "Y", "")
        pr_count_alloc_unalloc(iSet, iUnset)
        common.gBk.sAlloc = IIf(iSet > 0, "Y", "N")
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        pr_remember()
        Me.DialogResult = DialogResult.No
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        pr_remember()
        Me.DialogResult = DialogResult.Yes
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        pr_remember()
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
End Namespace
