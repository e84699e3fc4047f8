' Fills the daily grid for the chosen animal and date span, captions the day columns with dates,
' and switches the screen between an allocations layout and a count layout. pr_populate_daily_view
' saves the chosen animal to the ini file and sets the day columns from the span. It then sets
' menus, status items and cell merging from the radio choice, and passes the requested top row to
' pr_populate_runs or pr_populate_runcount. pr_populate_runs wraps the allocation fill so that an
' exception closes this form and calls the MDI parent's run-view handler.
Option Explicit On

Imports System.ComponentModel
Imports System.Resources

Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports
Imports DevExpress.XtraScheduler
Imports DevExpress.Data
Imports DevExpress.Printing.Links
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports DevExpress.XtraGrid.Views.Grid.Handler
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraScheduler.UI

Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds the number of day columns to show. It takes both the string counts and the DateDiff
    ''' result, and is converted when it is used as the loop bound.
    ''' </summary>
    Dim iRunViewDays As Object

    ''' <summary>
    ''' iTopRow is passed unchanged to whichever fill routine runs.
    ''' </summary>
    Public Sub pr_populate_daily_view(Optional ByVal iTopRow As Integer = 0)
        Dim iDay As Integer
        Dim dDate As Date

        ' Nothing happens until loading has finished and an animal is chosen, so neither the ini
        ' file nor the grid is touched during setup.
        If Not bLoaded Then Exit Sub
        If cmbDailyViewAnimal.SelectedIndex = -1 Then Exit Sub

        inifile.pr_ini_write(Me.Name, "cmbDailyViewAnimal", CType(cmbDailyViewAnimal.SelectedItem, common.comboPair).Description)

        ' If the span text matches no case, iRunViewDays keeps its value from the previous call.
        Select Case cmbDailySpan.SelectedItem
            Case "1 day" : iRunViewDays = "1"
            Case "2 days" : iRunViewDays = "2"
            Case "3 days" : iRunViewDays = "3"
            Case "4 days" : iRunViewDays = "4"
            Case "5 days" : iRunViewDays = "5"
            Case "6 days" : iRunViewDays = "6"
            Case "1 week" : iRunViewDays = "7"
            Case "2 weeks" : iRunViewDays = "14"
            Case "3 weeks" : iRunViewDays = "21"
            Case "4 weeks" : iRunViewDays = "28"
            ' Counts the real days to the same date next month, so a 15 January start gives 31 and
            ' a 15 February start in a non-leap year gives 28.
            Case "1 month" : iRunViewDays = DateDiff(DateInterval.Day, CDate(dtpDailyView.EditValue), DateAdd(DateInterval.Month, 1, CDate(dtpDailyView.EditValue)))
        End Select

        ' Grid columns 1 to 31 are day slots, and column N is captioned with the start date plus
        ' N-1 days. With a 3-day span starting on a Monday, columns 1 to 3 read Mon, Tue and Wed.
        ' Each shown column's Tag is reset to 0.
        For iDay = 1 To iRunViewDays
            dDate = DateAdd(DateInterval.Day, iDay - 1, CDate(dtpDailyView.EditValue))
            viewDaily.Columns(iDay).Caption = dDate.ToShortDateString + " (" + WeekdayName(Weekday(dDate), True) + ")"
            viewDaily.Columns(iDay).VisibleIndex = iDay
            viewDaily.Columns(iDay).Tag = 0
        Next
        ' After the loop iDay is one past the span, so every remaining day slot is hidden; a 7-day
        ' span hides columns 8 to 31.
        For iDay = iDay To 31
            viewDaily.Columns(iDay).VisibleIndex = -1
        Next

        If Not _Helper Is Nothing Then
            _Helper.MergedCells.Clear()
        End If
        Me.Cursor = Cursors.WaitCursor

        ' The allocations layout shows column 0, the pet and run-map menus, the status items and
        ' the drag hints, and it merges cells. The other layout hides these.
        If radRunView.EditValue = "Allocations" Then

            viewDaily.Columns(0).VisibleIndex = 0
            mnuDailyShowPet.Visibility = BarItemVisibility.Always
            mnuDailyShowPetList.Visibility = BarItemVisibility.Never
            mnuRunMap.Visibility = BarItemVisibility.Always
            mnuDailyPreviewRunCard.Visibility = IIf(mnuDailyPreviewRunCard.Tag = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            mnuDailyPreviewSummary.Visibility = IIf(mnuDailyPreviewSummary.Tag = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            mnuDailyPreviewDetail.Visibility = IIf(mnuDailyPreviewDetail.Tag = "Active", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            ssFemale.Visible = True
            ssFemaleInSeason.Visible = True
            ssFemaleSpey.Visible = True
            ssIsolate.Visible = True
            ssMale.Visible = True
            ssMaleNeut.Visible = True
            ssUnknown.Visible = True

            ssRows.Caption = "Drag && drop to move pet. (Mouse = 1 day)  (Ctrl+mouse = " + CStr(Today) + " onwards)  (Shift+mouse = all days)  (Ctrl+shift+mouse = date onwards)"

            mnuDailyOptionsCustomerNameFirst.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            mnuDailyOptionsInOutTimes.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            mnuDailyOptionsMergeCells.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            viewDaily.OptionsView.AllowCellMerge = True

            ' A value of -1 lets the grid size the header row itself; the count layout fixes it at
            ' 35.
            viewDaily.ColumnPanelRowHeight = -1

            pr_populate_runs(iTopRow)

            ' Row height is stored per animal under a key ending in the animal's value. An empty
            ' entry falls back to -1, and the result is copied to the field sRunViewRowHeight.
            Dim sRunViewRowKey As String = "runViewRowHeight_" & CType(cmbDailyViewAnimal.SelectedItem, common.comboPair).Value
            Dim sRunViewRowHeight As String = inifile.fn_ini_read(Me.Name, sRunViewRowKey)
            If sRunViewRowHeight <> "" Then
                viewDaily.RowHeight = CInt(sRunViewRowHeight)
            Else
                viewDaily.RowHeight = -1
            End If
            Me.sRunViewRowHeight = CStr(viewDaily.RowHeight)

        Else
            viewDaily.Columns(0).VisibleIndex = -1
            mnuDailyShowPet.Visibility = BarItemVisibility.Never
            mnuDailyShowPetList.Visibility = BarItemVisibility.Always
            mnuRunMap.Visibility = BarItemVisibility.Never
            mnuDailyPreviewRunCard.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            mnuDailyPreviewSummary.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            mnuDailyPreviewDetail.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            ssFemale.Visible = False
            ssFemaleInSeason.Visible = False
            ssFemaleSpey.Visible = False
            ssIsolate.Visible = False
            ssMale.Visible = False
            ssMaleNeut.Visible = False
            ssUnknown.Visible = False

            ssRows.Caption = ""

            mnuDailyOptionsCustomerNameFirst.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            mnuDailyOptionsInOutTimes.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            mnuDailyOptionsMergeCells.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

            viewDaily.OptionsView.AllowCellMerge = False

            viewDaily.ColumnPanelRowHeight = 35

            pr_populate_runcount(iTopRow)

        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs the allocation fill. On any exception it shows an alert, closes this form and calls the
    ''' MDI parent's run-view link handler with Nothing for both arguments.
    ''' </summary>
    Private Sub pr_populate_runs(ByVal iTopRow As Integer)
        Try
            pr_populate_runs2(iTopRow)
        Catch ex As Exception
            frmXMainMDI.AlertUrgent.Show(frmXMainMDI, "PetAdmin", "Oops, something went wrong in Run View ... screen was refreshed.")
            Me.Close()
            frmXMainMDI.runview_LinkClicked(Nothing, Nothing)
        End Try
    End Sub

End Class
End Namespace
