' Colours the cells of the daily run grid and opens the customer history dialog from each grid's
' menu. RowCellStyle does the colouring. Outside the Allocations view it shades a cell by whether
' it is empty. In the Allocations view it takes pet keys from arDailyViewRecs for each day column,
' picks a colour from the ss style controls, then marks closed or empty days with colBgClosed and
' colFgClosed. CustomDrawCell reads that colour pair back to write CLOSED, so both handlers must
' use the same two colours. The history handlers take cust_no from the focused row and pass it to
' frmXHistory.ShowDialog.
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Columns
Imports PA.PetAdminGlobals
Imports System.Drawing.Printing

Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub viewDaily_RowCellClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles viewDaily.RowCellClick

        ' The click count is read through the MouseEventArgs base. A double click runs the same
        ' action as the daily runs menu item, which is passed Nothing as its event arguments.
        Dim me_EO As System.Windows.Forms.MouseEventArgs = e
        If me_EO.Clicks = 2 Then mnuDailyRuns_ItemClick(sender, Nothing)

    End Sub

    ''' <summary>
    ''' Gets the grid header skin element for the default look and feel and returns the first image
    ''' in its image collection, so that collection must hold at least one image.
    ''' </summary>
    Private Function GetSkinPattern() As Bitmap

        Dim ss As Skin = GridSkins.GetSkin(UserLookAndFeel.Default)
        Dim selement As SkinElement = ss(GridSkins.SkinHeader)
        Dim simg As Image = selement.Image.Image
        Dim iclrs As DevExpress.Utils.ImageCollection = selement.Image.GetImages
        Return iclrs.Images(0)


    End Function

    ''' <summary>
    ''' Matches on the colour pair rather than on the cell value, so it depends on RowCellStyle
    ''' having already set both closed colours. A blank closed day then shows the text CLOSED.
    ''' </summary>
    Private Sub viewDaily_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewDaily.CustomDrawCell

        If e.Appearance.BackColor = colBgClosed And _
        e.Appearance.ForeColor = colFgClosed Then
            e.DisplayText = "CLOSED"
        End If

    End Sub

    Private Sub viewDaily_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles viewDaily.RowCellStyle
        ' ALSO SEE pr_populate_daily_view
        Static err_cnt As Integer = 0
        Dim ip_rtn As String


        ' Negative handles have no entry in arDailyViewRecs, so they are skipped before any
        ' indexing.
        If e.RowHandle < 0 Then Exit Sub

        Try

            ' Set to "C" for a closed day or "E" for an empty day. Any non-empty value brings in
            ' the closed styling further down.
            ip_rtn = ""


            ' In every view except Allocations, a blank cell gets colEvenRow and any other cell
            ' gets colOddRow.
            If radRunView.EditValue <> "Allocations" Then
                ' For allocations it is the allocation colours that are important, not the Adhoc states
                If e.CellValue = "" Then
                    e.Appearance.BackColor = colEvenRow
                Else
                    e.Appearance.BackColor = colOddRow
                End If

            Else
                ' colour allocations
                If e.Column.Name = "run_code" Then
                    e.Appearance.BackColor = colEvenRow
                    Exit Sub
                End If

                If arDailyViewRecs(e.RowHandle).odd_even = "odd" Then
                    e.Appearance.BackColor = colOddRow
                Else
                    ' Even rows use colEvenRow only when the grid's even and odd appearances share
                    ' a back colour. Otherwise they also get colOddRow, so every row looks the
                    ' same.
                    If viewDaily.Appearance.EvenRow.BackColor = viewDaily.Appearance.OddRow.BackColor Then
                        e.Appearance.BackColor = colEvenRow
                    Else
                        e.Appearance.BackColor = colOddRow
                    End If
                End If

                e.Appearance.BorderColor = Color.Black
                e.Appearance.Options.UseBorderColor = True

                'ALLOCATIONS: Closed runs.
                Dim K As DailyView._keys
                If Me.arDailyClosed.Count > 0 Then
                    With e
                        Dim rw As Integer = .RowHandle
                        Dim col As Integer = .Column.VisibleIndex

                        For iz As Integer = 0 To Me.arDailyClosed.Count - 1
                            If Me.arDailyClosed(iz).run_no = arDailyViewRecs(rw).run_no Then
                                ' Visible index 0 is the run column, so index 1 maps to the date
                                ' in dtpDailyView. For example, index 3 gives that date plus 2
                                ' days. The day counts as closed when it falls within start_date
                                ' to end_date inclusive for a closed entry on the same run_no.
                                Dim dt5 As Date = DateAdd(DateInterval.Day, col - 1, dtpDailyView.DateTime)
                                Dim d6 As Date = Me.arDailyClosed(iz).start_date
                                Dim d7 As Date = Me.arDailyClosed(iz).end_date
                                If dt5 >= d6 And dt5 <= d7 Then
                                    ip_rtn = "C"
                                    Exit For
                                End If
                            End If
                        Next

                    End With
                End If


                'ALLOCATIONS: Empty runs
                If Me.arEmpty.Count > 0 Then
                    With e
                        Dim rw As Integer = .RowHandle
                        Dim col As Integer = .Column.VisibleIndex

                        For iz As Integer = 0 To Me.arEmpty.Count - 1
                            ' Same column-to-date mapping. A date equal to any entry of arEmpty
                            ' marks the cell empty, whatever the row's run.
                            Dim dt As Date = DateAdd(DateInterval.Day, col - 1, dtpDailyView.DateTime)
                            If dt = arEmpty(iz) Then
                                ip_rtn = "E"
                                Exit For
                            End If
                        Next

                    End With
                End If

                Dim clm_name As String = e.Column.Name
                ' Columns i0 to i30 each select the matching _keys field of the row. Any other
                ' column leaves the handler here, before the colour and closed steps below run.
                Select Case clm_name

                    Case "i0"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys0
                    Case "i1"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys1
                    Case "i2"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys2
                    Case "i3"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys3
                    Case "i4"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys4
                    Case "i5"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys5
                    Case "i6"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys6
                    Case "i7"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys7
                    Case "i8"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys8
                    Case "i9"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys9
                    Case "i10"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys10
                    Case "i11"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys11
                    Case "i12"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys12
                    Case "i13"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys13
                    Case "i14"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys14
                    Case "i15"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys15
                    Case "i16"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys16
                    Case "i17"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys17
                    Case "i18"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys18
                    Case "i19"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys19
                    Case "i20"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys20
                    Case "i21"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys21
                    Case "i22"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys22
                    Case "i23"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys23
                    Case "i24"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys24
                    Case "i25"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys25
                    Case "i26"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys26
                    Case "i27"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys27
                    Case "i28"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys28
                    Case "i29"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys29
                    Case "i30"
                        K = Me.arDailyViewRecs(e.RowHandle)._keys30
                    Case Else
                        Exit Sub
                End Select

                Dim fg_clr As Color
                Dim bg_clr As Color

                ' Checked in priority order. Isolation comes first, and only when preference 104
                ' is "Y". Then male neutered or male, then female spayed, in season or female. Any
                ' other sex value gets the unknown colours. The colours come from the ss style
                ' controls' appearances, so changing those controls changes the grid.
                If (K.pet_isolate = "Y" And preferences.gPrefs(104) = "Y") Then
                    fg_clr = ssIsolate.Appearance.ForeColor
                    bg_clr = ssIsolate.Appearance.BackColor
                ElseIf K.pet_sex = "M" Then
                    If K.pet_neutered = "Y" Then
                        fg_clr = ssMaleNeut.Appearance.ForeColor
                        bg_clr = ssMaleNeut.Appearance.BackColor
                    Else
                        fg_clr = ssMale.Appearance.ForeColor
                        bg_clr = ssMale.Appearance.BackColor
                    End If
                ElseIf K.pet_sex = "F" Then
                    If K.pet_neutered = "Y" Then
                        fg_clr = ssFemaleSpey.Appearance.ForeColor
                        bg_clr = ssFemaleSpey.Appearance.BackColor
                    Else
                        If K.bi_in_season = "Y" Then
                            fg_clr = ssFemaleInSeason.Appearance.ForeColor
                            bg_clr = ssFemaleInSeason.Appearance.BackColor
                        Else
                            fg_clr = ssFemale.Appearance.ForeColor
                            bg_clr = ssFemale.Appearance.BackColor
                        End If
                    End If
                Else
                    fg_clr = ssUnknown.Appearance.ForeColor
                    bg_clr = ssUnknown.Appearance.BackColor
                End If

                ' A colour whose ARGB value is 16777215 is not applied, so the odd or even shading
                ' set above stays in place.
                If fg_clr.ToArgb <> 16777215 Then
                    e.Appearance.ForeColor = fg_clr
                End If

                If bg_clr.ToArgb <> 16777215 Then
                    e.Appearance.BackColor = bg_clr
                End If

                ' Closed or empty styling goes only on cells that are blank or already read
                ' CLOSED. A cell with content keeps its pet colours even on a closed day. The font
                ' is made bold through frmXMainCheckIn.fn_cell_style_font.
                If ip_rtn <> "" Then
                    If e.CellValue = "" Or e.CellValue = "CLOSED" Then
                        e.Appearance.BackColor = colBgClosed
                        e.Appearance.ForeColor = colFgClosed
                        e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Bold)
                    End If
                End If
            End If

            Dim viewInfo As GridViewInfo = CType(viewDaily.GetViewInfo, GridViewInfo)
            ' This runs in both views and last, so the focused cell always shows WhiteSmoke over
            ' every colour set above.
            If viewDaily.FocusedRowHandle = e.RowHandle And viewDaily.FocusedColumn.Name = e.Column.Name Then
                e.Appearance.BackColor = Color.WhiteSmoke
            End If

        Catch ex As Exception
            err_cnt += 1
            If err_cnt < 10 Then
                ' Rebuilds the daily view at the current top row. This may raise this event again,
                ' which is why err_cnt caps the retries.
                pr_populate_daily_view(viewDaily.TopRowIndex)
            Else
                Throw
            End If

        End Try



    End Sub

    Private Sub viewDaily_RowStyle(sender As Object, e As RowStyleEventArgs) Handles viewDaily.RowStyle
        ' ALSO SEE pr_populate_daily_view
        Dim I As Integer = 1

    End Sub

#Region "History"
    Private Sub mnuBookingsShowLog_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBookingsShowLog.ItemClick
        ' Each history handler does nothing when its grid has no selection. It converts the
        ' focused row's cust_no with CInt, so the history shown is always per customer, even from
        ' the pets, invoices, adhocs and payments grids.
        If viewBookings.SelectedRowsCount = 0 Then Exit Sub

        My.Forms.frmXHistory.ShowDialog(CInt(viewBookings.GetFocusedRowCellValue("cust_no")))


    End Sub

    Private Sub mnuCustomersShowLog_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCustomersShowLog.ItemClick

        If viewCustomers.SelectedRowsCount = 0 Then Exit Sub

        My.Forms.frmXHistory.ShowDialog(CInt(viewCustomers.GetFocusedRowCellValue("cust_no")))

    End Sub

    Private Sub mnuPetsShowLog_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPetsShowLog.ItemClick

        If viewPets.SelectedRowsCount = 0 Then Exit Sub

        My.Forms.frmXHistory.ShowDialog(CInt(viewPets.GetFocusedRowCellValue("cust_no")))

    End Sub

    Private Sub mnuInvoicesShowLog_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInvoicesShowLog.ItemClick

        If viewInvoices.SelectedRowsCount = 0 Then Exit Sub

        My.Forms.frmXHistory.ShowDialog(CInt(viewInvoices.GetFocusedRowCellValue("cust_no")))

    End Sub

    Private Sub mnuAdhocsShowLog_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAdhocsShowLog.ItemClick

        If viewAdhocs.SelectedRowsCount = 0 Then Exit Sub

        My.Forms.frmXHistory.ShowDialog(CInt(viewAdhocs.GetFocusedRowCellValue("cust_no")))

    End Sub

    Private Sub mnuPmtsShowLog_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPmtsShowLog.ItemClick

        If viewPayments.SelectedRowsCount = 0 Then Exit Sub

        My.Forms.frmXHistory.ShowDialog(CInt(viewPayments.GetFocusedRowCellValue("cust_no")))


    End Sub

    Private Sub mnuDailyShowLog_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyShowLog.ItemClick

        ' 1/7/2020 enabled this menu when at Dogs column when in allocations view. Code has to just handle the click for showing the history
        If viewDaily.SelectedRowsCount = 0 Then Exit Sub
        ' In the Allocations view, visible index 0 is the run column, which holds no booking, so
        ' no history is opened from it.
        If radRunView.EditValue = "Allocations" And viewDaily.FocusedColumn.VisibleIndex = 0 Then Exit Sub


        Dim K As DailyView._keys = fn_get_keys()
        ' A bk_no of 0 from fn_get_keys means the focused cell has no booking, so no dialog is
        ' shown.
        If K.bk_no = 0 Then Exit Sub

        My.Forms.frmXHistory.ShowDialog(K.cust_no)

    End Sub
#End Region

End Class
End Namespace
