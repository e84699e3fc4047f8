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
    ''' Lists the booking's pets (name, breed, last run used, arriving, leaving, warning), then shows the
    ''' first pet's days against the runs of its kind. "View" shows the runs of one kind of animal over a
    ''' period; "Runs" saves with Save in place of Back and Next.
    ''' </summary>
    Private Sub frmXRun_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim dtr As OleDb.OleDbDataReader
        Dim sLastRun As String

        pr_load_form(Me)
        barStatus.Visible = True
        If pAction = "Runs" Then
            btnSave.Visible = True
            btnBack.Visible = False
            btnNext.Visible = False
        End If
        Me.Text = "Runs (" & gBk.sCustTitle & " " & gBk.sCustSurname & ")"
        pr_version(Me)
        C_MARGIN = Convert.ToInt32(spinDays.Value)
        chkRunLock.Checked = (gBk.sRunLock = "Y")
        ' the runs shown (all, empty, part empty) as last chosen
        cmb.SelectedIndex = IIf(gRunAllocOption = "E", 1, IIf(gRunAllocOption = "P", 2, 0))
        ' as frmXRunCount: pets leaving before the threshold are not charged, nor given a run, for the last day
        If gPrefs(137) = "Y" AndAlso fn_timeD(gBk.dEndTime) < gTimeThreshold AndAlso gBk.dStartDate <> gBk.dEndDate Then
            ssLastDay.Caption = "Pets leave before " & gTimeThreshold
        Else
            ssLastDay.Caption = ""
        End If

        If pAction = "View" Then
            ReDim gBk.aPets(1)
            gBk.aPets(0).iSpecNo = iViewSpecNo
            gBk.aPets(0).dStartDate = dViewStart
            gBk.aPets(0).dEndDate = dViewEnd
            gBk.aPets(0).idays = DateDiff(DateInterval.Day, dViewStart, dViewEnd) + 1
            fn_load_runs()
            pr_initialise_run_dates("")
            pr_load_dates(0)
            Me.Text = "Runs"
        End If

        For i As Integer = 0 To UBound(gBk.aPets) - 1
            If pAction = "View" Then Exit For
            sLastRun = ""
            dtr = common.fn_select_param("select run_code from tblrunoccupancy, tblrun where ro_run_no=run_no and run_no>0 and ro_pet_no=? and ro_bk_no<>? order by ro_date desc", gBk.aPets(i).iPetno, gBk.iBkNo)
            If dtr.Read Then sLastRun = dtr("run_code")
            dtr.Close()
            lstPet.Items.Add(gBk.aPets(i).sPetName)
            lstBreed.Items.Add("" & gBk.aPets(i).sBreedDesc)
            lstLastRun.Items.Add(sLastRun)
            lstArriving.Items.Add(Format(gBk.aPets(i).dStartDate, "d") & " " & Format(gBk.aPets(i).dStartTime, "t"))
            lstLeaving.Items.Add(Format(gBk.aPets(i).dEndDate, "d") & " " & Format(gBk.aPets(i).dEndTime, "t"))
            lstWarning.Items.Add("" & gBk.aPets(i).sPetWarning)
        Next

        AddHandler viewRun.CustomUnboundColumnData, AddressOf viewRun_CustomUnboundColumnData
        AddHandler viewRun.RowCellStyle, AddressOf viewRun_RowCellStyle
        AddHandler viewRun.RowCellClick, AddressOf viewRun_RowCellClick
        AddHandler viewRun.MouseMove, AddressOf viewRun_MouseMove
        AddHandler viewRun.MouseUp, AddressOf viewRun_MouseUp
        AddHandler Me.MouseMove, AddressOf frmRun_MouseMove
        AddHandler chkAllPets.CheckedChanged, AddressOf chkAllPets_CheckedChanged
        AddHandler tabRun.SelectedPageChanged, AddressOf tabRun_SelectedPageChanged
        AddHandler spinDays.EditValueChanged, AddressOf spinDays_EditValueChanged

        iLastPet = -1
        bLoaded = True
        If pAction = "View" Then
            pr_view_selection_changed()
        ElseIf lstPet.ItemCount > 0 Then
            pr_list_index_changed(0)
        End If
    End Sub

    ''' <summary>
    ''' The form is disposed on closing, so the next ShowDialog loads it afresh.
    ''' </summary>
    Private Sub frmXRun_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub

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
