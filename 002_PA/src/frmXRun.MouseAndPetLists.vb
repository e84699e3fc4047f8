' Handles mouse and selection events for the run allocation form. Hovering over a day cell of the
' run grid fills the status bar with that cell's counts and date and shows its names as a tooltip.
' Leaving the grid clears those captions. Five pet detail lists and lstLastRun are kept on one
' shared index, and a change of index reruns the pet selection handling when it differs from
' iLastPet. The allocation option combo stores a letter in a global and then refreshes the view or
' the pet selection, depending on pAction.
Imports DevExpress.XtraEditors

Namespace PA
Partial Public Class frmXRun
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Hit-tests the cursor. Only data rows and columns whose visible index is above 0 produce
    ''' info, so the first visible column never shows counts; anything else hides the tooltip.
    ''' </summary>
    Private Sub viewRun_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        Dim ghi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        ghi = viewRun.CalcHitInfo(e.Location)

        If ghi.InRowCell = False Then
            Me.tt.Hide(gcRun)
        Else
            If ghi.RowHandle >= 0 AndAlso ghi.Column IsNot Nothing AndAlso ghi.Column.VisibleIndex > 0 Then

                Dim iItem As Integer
                ' fn_petInfo_index maps the row handle and visible column to a slot in aPetInfo.
                iItem = fn_petInfo_index(ghi.RowHandle, ghi.Column.VisibleIndex)

                ssMale.Caption = "Male (" & aPetInfo(iItem).male & ")"
                ssFemale.Caption = "Female (" & aPetInfo(iItem).female & ")"
                ssNeut.Caption = "Neut/Spay (" & aPetInfo(iItem).neutered & ")"
                ssInSeason.Caption = "In Season (" & aPetInfo(iItem).inseason & ")"
                Dim ddate As Date
                ' The day offset is VisibleIndex - C_MARGIN - 1 from the start date of the pet at
                ' iLastPet. For example, with C_MARGIN = 3, column 5 gives +1 day and column 1
                ' gives -3 days, so C_MARGIN columns precede the start date.
                ddate = DateAdd(DateInterval.Day, ghi.Column.VisibleIndex - C_MARGIN - 1, gBk.aPets(iLastPet).dStartDate)
                ' Shows the date followed by its abbreviated weekday name in the current culture.
                ssDate.Caption = ddate & " " & String.Format("{0:ddd}", ddate)

                ' A cell with no names hides any tooltip, even when chkNames is ticked.
                If aPetInfo(iItem).names = "" Then
                    Me.tt.Hide(gcRun)
                Else
                    If chkNames.Checked Then

                        Dim sTag As String
                        ' The tag encodes the tooltip position, for example "115 40" for a cursor
                        ' at (100, 40). Any one-pixel move yields a new tag and shows the tooltip
                        ' again.
                        sTag = e.Location.X + 15 & " " & e.Location.Y

                        'to disable ugly repeated tooltips at mouseevent - _mouseMove not working (ends up as one large tooltip)
                        If sTag <> Me.tt.Tag Then
                            Me.tt.Show(aPetInfo(iItem).names, gcRun, e.Location.X + 15, e.Location.Y + 0)
                            Me.tt.Tag = e.Location.X + 15 & " " & e.Location.Y
                        End If
                    End If
                End If
            Else
                Me.tt.Hide(gcRun)
            End If
        End If

    End Sub
    Private Sub frmRun_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        sfMain_MouseMove(sender, e)
    End Sub
    ''' <summary>
    ''' Resets the status captions to empty counts and hides the grid tooltip. frmRun_MouseMove also
    ''' routes here.
    ''' </summary>
    Private Sub sfMain_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles sfMain.MouseMove

        ssMale.Caption = "Male ()"
        ssFemale.Caption = "Female ()"
        ssNeut.Caption = "Neut/Spay ()"
        ssInSeason.Caption = "In Season ()"
        ssDate.Caption = ""

        Me.tt.Hide(gcRun)
    End Sub
    ''' <summary>
    ''' Index 0 stores "A" and index 1 stores "E". Every other index, including -1 when nothing is
    ''' selected, stores "P".
    ''' </summary>
    Private Sub cmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb.SelectedIndexChanged
        'save default option to globals
        If Me.cmb.SelectedIndex = 0 Then
            gRunAllocOption = "A"
        ElseIf Me.cmb.SelectedIndex = 1 Then
            gRunAllocOption = "E"
        Else
            gRunAllocOption = "P"
        End If

        If pAction = "View" Then
            pr_view_selection_changed()
        Else
            pr_pet_selection_changed()
        End If
    End Sub

    ''' <summary>
    ''' Limits the selection to the focused row. It keeps the range from the first to the last
    ''' selected column of that row. If that row had no selected cells, everything stays cleared.
    ''' </summary>
    Private Sub viewRun_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        Dim iCurrentRow As Integer
        iCurrentRow = viewRun.FocusedRowHandle

        'store existing focused cell
        Dim aColumn() As DevExpress.XtraGrid.Columns.GridColumn
        aColumn = viewRun.GetSelectedCells(iCurrentRow)

        viewRun.ClearSelection()
        If aColumn.Length() > 0 Then

            viewRun.SelectCells(iCurrentRow, aColumn(0), iCurrentRow, aColumn(aColumn.Length() - 1))

        End If

        viewRun.FocusedRowHandle = iCurrentRow

    End Sub

    ''' <summary>
    ''' One-shot timer: it forces the grid to recalculate its layout, then disables itself, so it
    ''' fires again only when re-enabled.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.viewRun.LayoutChanged()
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Shows the lock message only when the box is ticked, and returns whether it is ticked, so
    ''' callers can stop before allocating.
    ''' </summary>
    Private Function fn_is_locked() As Boolean
        If chkRunLock.CheckState = CheckState.Checked Then
            MsgBox("Run allocations are currently locked. " & vbNewLine & "Please untick the 'Lock Allocations' box if you wish to allocate/reallocate.", MsgBoxStyle.Information)
        End If

        Return chkRunLock.Checked

    End Function
    Private Sub mnuNotes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuNotes.ItemClick
        My.Forms.frmXBookingNotes.ShowDialog()
    End Sub
    ''' <summary>
    ''' Holds one pet's display values. The properties have no declared type, so they read and write
    ''' Object even though most backing fields are typed.
    ''' </summary>
    Private Class Record

        Sub New(ByVal pet_name As String, ByVal breed_desc As String, ByVal last_run_used As String, _
                ByVal arriving As DateTime, ByVal leaving As DateTime, ByVal pet_warning As String)

            Me._pet_name = pet_name
            Me._breed_desc = breed_desc
            Me._last_run_used = last_run_used
            Me._arriving = arriving
            Me._leaving = leaving
            Me._pet_warning = pet_warning

        End Sub

        Private _pet_name As String
        Private _breed_desc As String
        Private _last_run_used As String
        Private _arriving As DateTime
        Private _leaving As DateTime

        ''' <summary>
        ''' Declared without a type, so it is Object.
        ''' </summary>
        Private _pet_warning

        Public Property pet_name
            Get
                Return Me._pet_name
            End Get
            Set(ByVal Value)
                Me._pet_name = Value
            End Set
        End Property
        Public Property breed_desc
            Get
                Return Me._breed_desc
            End Get
            Set(ByVal Value)
                Me._breed_desc = Value
            End Set
        End Property
        Public Property last_run_used
            Get
                Return Me._last_run_used
            End Get
            Set(ByVal Value)
                Me._last_run_used = Value
            End Set
        End Property

        Public Property arriving
            Get
                Return Me._arriving
            End Get
            Set(ByVal Value)
                Me._arriving = Value
            End Set
        End Property
        Public Property leaving
            Get
                Return Me._leaving
            End Get
            Set(ByVal Value)
                Me._leaving = Value
            End Set
        End Property

        Public Property pet_warning
            Get
                Return Me._pet_warning
            End Get
            Set(ByVal Value)
                Me._pet_warning = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Per-cell data for the run grid. viewRun_MouseMove reads the four counts into the status bar
    ''' and uses names as the tooltip text, where an empty string means no tooltip.
    ''' </summary>
    Private Structure sPetInfo
        Dim runno As Integer
        Dim ddate As Date
        Dim sgap As String
        Dim male As Integer
        Dim female As Integer
        Dim neutered As Integer
        Dim inseason As Integer

        Dim names As String
        Dim sText As String

        Dim bThisPet As Boolean
        Dim bThisBooking As Boolean
        Dim bClosed As Boolean
    End Structure

    ''' <summary>
    ''' IndexFromPoint returns -1 when the click misses every item, so only a click on an item syncs
    ''' the lists. Members are called late-bound on sender.
    ''' </summary>
    Private Sub lstArriving_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lstPet.MouseDown, lstArriving.MouseDown, lstWarning.MouseDown, lstLeaving.MouseDown, lstBreed.MouseDown

        Dim iIndex As Integer
        iIndex = sender.IndexFromPoint(New Point(e.X, e.Y))

        If Not iIndex < 0 Then
            Call pr_list_index_changed(iIndex)
        End If

    End Sub
    ''' <summary>
    ''' Sets the list's tooltip to the text of the item under the cursor, and clears it over empty
    ''' space.
    ''' </summary>
    Private Sub lstArriving_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lstPet.MouseMove, lstArriving.MouseMove, lstWarning.MouseMove, lstLeaving.MouseMove, lstBreed.MouseMove

        Dim iIndex As Integer
        iIndex = sender.IndexFromPoint(New Point(e.X, e.Y))

        If iIndex = -1 Then
            sender.ToolTip = ""
        Else
            sender.ToolTip = sender.GetItem(iIndex)
        End If
    End Sub
    Private Sub lstPet_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstPet.SelectedIndexChanged, lstArriving.SelectedIndexChanged, lstWarning.SelectedIndexChanged, lstLeaving.SelectedIndexChanged, lstBreed.SelectedIndexChanged
        Call pr_list_index_changed(sender.SelectedIndex)
    End Sub
    ''' <summary>
    ''' Every assignment here can re-enter this method through the SelectedIndexChanged handlers.
    ''' The check against iLastPet ensures pr_pet_selection_changed runs only when the pet index
    ''' actually changes.
    ''' </summary>
    Private Sub pr_list_index_changed(i As Integer)

        lstPet.SelectedIndex = i
        lstBreed.SelectedIndex = i
        lstLastRun.SelectedIndex = i
        lstArriving.SelectedIndex = i
        lstLeaving.SelectedIndex = i
        lstWarning.SelectedIndex = i

        If iLastPet <> lstPet.SelectedIndex Then Call pr_pet_selection_changed()

    End Sub
    ''' <summary>
    ''' Lists are disabled while chkAllPets is ticked and enabled otherwise. They all follow
    ''' lstPet's state.
    ''' </summary>
    Private Sub chkAllPets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'just disable but allow current info to remain in gridview (do not grey out)
        Me.lstPet.Enabled = IIf(chkAllPets.Checked = True, False, True)
        Me.lstBreed.Enabled = Me.lstPet.Enabled
        Me.lstLastRun.Enabled = Me.lstPet.Enabled
        Me.lstArriving.Enabled = Me.lstPet.Enabled
        Me.lstLeaving.Enabled = Me.lstPet.Enabled
        Me.lstWarning.Enabled = Me.lstPet.Enabled

        ' Forces the grid to recalculate its layout after the mode switch.
        viewRun.LayoutChanged()

    End Sub
    Private Sub tabRun_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs)
        ' The status items are visible only on the first tab page and hidden on every other page.
        If tabRun.SelectedTabPageIndex = 0 Then
            ssLastDay.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ssMale.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ssFemale.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ssNeut.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ssInSeason.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ssDate.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ssSelectedDate.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            ssLastDay.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ssMale.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ssFemale.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ssNeut.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ssInSeason.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ssDate.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ssSelectedDate.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub

    Private Sub spinDays_EditValueChanged(sender As Object, e As EventArgs)
        ' The spin value becomes C_MARGIN. This shifts how grid columns map to dates in
        ' viewRun_MouseMove, so the selection is rebuilt right after.
        C_MARGIN = Convert.ToInt32(spinDays.Value)
        Call pr_pet_selection_changed()
    End Sub
End Class
End Namespace
