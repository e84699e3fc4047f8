Namespace PA
Partial Public Class frmXRun
    Inherits DevExpress.XtraEditors.XtraForm

    'allocate runs for the pets of gBk, e.g. "Runs"
    Public Overloads Function ShowDialog(ByVal sAction As String) As DialogResult
        pAction = sAction
        Return MyBase.ShowDialog()
    End Function

    'look at the runs of one kind of animal over a period, without a booking
    Public Overloads Function ShowDialog(ByVal iSpecNo As Integer, ByVal dStart As Date, ByVal dEnd As Date) As DialogResult
        pAction = "View"
        iViewSpecNo = iSpecNo
        dViewStart = dStart
        dViewEnd = dEnd
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Saves the outgoing pet's days in gBk and rebuilds the grid for the pet selected in lstPet.
    ''' </summary>
    Private Sub pr_pet_selection_changed()

        If bLoaded = False Then Exit Sub
        If lstPet.SelectedIndex < 0 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        pr_store_dates(iLastPet)
        iLastPet = lstPet.SelectedIndex
        pr_load_dates(iLastPet)
        pr_load_table(iLastPet)
        pr_load_rundetails()
        pr_fill()
        pr_options()

        Me.Cursor = Cursors.Default

        viewRun.RefreshData()

    End Sub

    ''' <summary>
    ''' Counts the stay days of all pets with a run (iSet) and without one (iUnset); gap days need
    ''' no run and are not counted.
    ''' </summary>
    Private Sub pr_count_alloc_unalloc(ByRef iSet As Integer, ByRef iUnset As Integer)
        Dim i As Integer, j As Integer

        iSet = 0
        iUnset = 0
        For i = 0 To UBound(common.gBk.aPets) - 1
            For j = 0 To UBound(common.gBk.aPets(i).aRuns) - 1
                If common.gBk.aPets(i).aRuns(j).iRun >= 0 Then
                    iSet += 1
                ElseIf common.gBk.aPets(i).aRuns(j).sGap <> "Y" Then
                    iUnset += 1
                End If
            Next
        Next
    End Sub

End Class
End Namespace
