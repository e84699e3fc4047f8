' Handles the setup form's OK button, its report-text tabs, the threshold time picker, the rate
' option group and the Add menu. Each report tab index maps to one system value key. Switching
' pages loads that key into its text box, and saving writes the current page's box back under the
' same key, so the load and save Select Case blocks must keep the same index-to-key pairs. Editing
' any report box enables save and cancel, and loading or saving disables them again. Add opens an
' editor chosen by the selected setup list item and, on OK, reloads the grid while keeping its
' scroll and focus positions.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors

Namespace PA
Partial Public Class frmXSystemSetup
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Warns about stale future rates, saves the grid layout, runs the booking check if the
    ''' threshold moved, then closes.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If bFutureRates = True Then
            ' A start date of today or earlier only shows a message. The save and close still go
            ' ahead.
            If dtpFuture.DateTime <= Today Then
                MsgBox("The start date for future rates is no longer in the future." & vbCrLf & _
                       "When you next start PetAdmin these rates will become the current rates.", MsgBoxStyle.Information)

            End If
        End If
        ' The grid layout is written through inifile before the form closes, so the column state
        ' is kept for next time.
        inifile.pr_save_grid(Me, viewSetup, "")

        ' sOrigThresholdTime is not changed by dtpThreshold_ValueChanged, while gTimeThreshold is
        ' updated on every picker change. The booking check therefore runs once at close, and only
        ' if the final value differs from the starting value. Changing 09:00 to 10:00 and back to
        ' 09:00 triggers no check.
        If common.gTimeThreshold <> sOrigThresholdTime Then
            MsgBox("The threshold time has been modified. Checking bookings ...", MsgBoxStyle.Information)
            common.pr_thresholdchange()
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads the stored text for the newly shown page. The args are never read, which lets
    ''' btnCancelReports_Click pass Nothing.
    ''' </summary>
    Private Sub tabReports_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabReports.SelectedPageChanged

        ' An index above 8 loads nothing, but the buttons are still disabled below.
        Select Case tabReports.SelectedTabPageIndex

            Case 0
                txtTrading.Text = common.fn_GetSystemValue("TRADING_NAME")
            Case 1
                txtTerms.Text = common.fn_GetSystemValue("TRADING_TERMS")
            Case 2
                txtReportsAck.Text = common.fn_GetSystemValue("ACKNOWLEDGE_TEXT")
            Case 3
                txtReportConf.Text = common.fn_GetSystemValue("BOOKING_TEXT")
            Case 4
                txtReportInv.Text = common.fn_GetSystemValue("INVOICE_TEXT")
            Case 5
                txtReportProvAck.Text = common.fn_GetSystemValue("PROV_ACK_TEXT")
            Case 6
                txtReportProvConf.Text = common.fn_GetSystemValue("PROV_CONF_TEXT")
            Case 7
                txtReportProvInv.Text = common.fn_GetSystemValue("PROVISIONAL_TEXT")
            Case 8
                txtReportMedication.Text = common.fn_GetSystemValue("MEDICATION_TEXT")
        End Select
        ' Assigning Text above raises TextChanged, which enables both buttons. They must be
        ' disabled after the load, or a plain page switch would look like an unsaved edit.
        btnSaveReports.Enabled = False
        btnCancelReports.Enabled = False

    End Sub

    ''' <summary>
    ''' One handler serves all nine report boxes, so any keystroke or load into one of them enables
    ''' save and cancel.
    ''' </summary>
    Private Sub txtTrading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTrading.TextChanged, txtTerms.TextChanged, _
                    txtReportsAck.TextChanged, txtReportConf.TextChanged, txtReportInv.TextChanged, txtReportProvInv.TextChanged, txtReportProvAck.TextChanged, txtReportProvConf.TextChanged, txtReportMedication.TextChanged

        btnSaveReports.Enabled = True
        btnCancelReports.Enabled = True
    End Sub

    Private Sub btnCancelReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelReports.Click

        If MsgBox("Are you sure to want to cancel your changes?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Discards edits by re-running the page load for the current tab, which also disables
            ' both buttons.
            tabReports_SelectedPageChanged(sender, Nothing)
        End If
    End Sub

    Private Sub btnSaveReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveReports.Click


        ' Uses the same index-to-key pairs as the load. For example, index 3 writes txtReportConf
        ' to BOOKING_TEXT, and index 7 writes txtReportProvInv to PROVISIONAL_TEXT.
        Select Case tabReports.SelectedTabPageIndex
            Case 0
                common.fn_SetSystemValue("TRADING_NAME", txtTrading.Text)
            Case 1
                common.fn_SetSystemValue("TRADING_TERMS", txtTerms.Text)
            Case 2
                common.fn_SetSystemValue("ACKNOWLEDGE_TEXT", txtReportsAck.Text)
            Case 3
                common.fn_SetSystemValue("BOOKING_TEXT", txtReportConf.Text)
            Case 4
                common.fn_SetSystemValue("INVOICE_TEXT", txtReportInv.Text)
            Case 5
                common.fn_SetSystemValue("PROV_ACK_TEXT", txtReportProvAck.Text)
            Case 6
                common.fn_SetSystemValue("PROV_CONF_TEXT", txtReportProvConf.Text)
            Case 7
                common.fn_SetSystemValue("PROVISIONAL_TEXT", txtReportProvInv.Text)
            Case 8
                common.fn_SetSystemValue("MEDICATION_TEXT", txtReportMedication.Text)

        End Select
        ' Saving does not change Text, so no TextChanged fires and the buttons are disabled
        ' directly.
        btnSaveReports.Enabled = False
        btnCancelReports.Enabled = False
    End Sub

    Private Sub dtpThreshold_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpThreshold.EditValueChanged
        ' bLoaded stops values set while the form is being filled from being written back as a
        ' user change.
        If bLoaded = False Then
            Exit Sub
        End If
        Dim sTime As String
        ' Formats as 24-hour hours and minutes, so 2:05 PM becomes "14:05".
        sTime = String.Format("{0:HH:mm}", dtpThreshold.EditValue)
        common.fn_SetSystemValue("TIME_THRESHOLD", sTime)
        ' The global is refreshed from the stored value, so it holds exactly what was saved.
        ' btnOK_Click compares this value with the starting time.
        common.gTimeThreshold = common.fn_GetSystemValue("TIME_THRESHOLD")
    End Sub


    Private Sub RadioGroup1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioGroup1.EditValueChanged
        ' Rebuilds the rates view for the currently selected setup list item whenever the option
        ' group changes.
        pr_populate_rates(CStr(lstSetup.SelectedItem))
    End Sub

    ''' <summary>
    ''' Opens the add editor matching the selected setup category, then refreshes the grid if the
    ''' user confirmed.
    ''' </summary>
    Private Sub mnuAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAdd.ItemClick
        Dim DR As System.Windows.Forms.DialogResult


        ' Most categories use the generic editor with a table name. Groomers, hydro, walking and
        ' day camp share tblresource and differ only by the letters G, H, W and P. Collars and
        ' labels share frmXCollar with "C" or "L".
        Select Case lstSetup.SelectedItem
            Case C_SETUP_ANIMALS
                DR = frmXSystemEdit.ShowDialog("Add", "tblspecies")
            Case C_SETUP_BREEDS
                DR = frmXSystemEdit.ShowDialog("Add", "tblbreed")
            Case C_SETUP_CATEGORIES
                DR = frmXSystemEdit.ShowDialog("Add", "tblbillcategory")
            Case C_SETUP_COLLARS
                DR = frmXCollar.ShowDialog("Add", "C")
            Case C_SETUP_COLOURS
                DR = frmXSystemEdit.ShowDialog("Add", "tblcolour")
            Case C_SETUP_EXTRAS
                DR = frmXSystemEdit.ShowDialog("Add", "tblextra")
            Case C_SETUP_FEEDS
                DR = frmXSystemEdit.ShowDialog("Add", "tblfeed")
            Case C_SETUP_GROOMERS
                DR = frmXSystemEdit.ShowDialog("Add", "tblresource", "G")
            Case C_SETUP_INOCULATIONS
                DR = frmXSystemEdit.ShowDialog("Add", "tblinnoculation")
            Case C_SETUP_LABELS
                DR = frmXCollar.ShowDialog("Add", "L")
            Case C_SETUP_LABELS_SHEET
                ' The label sheet goes through fn_runreport_label_sheet with -1 and Nothing in
                ' place of an existing record.
                DR = fn_runreport_label_sheet("Add", -1, Nothing)
            Case C_SETUP_PAYMENT_REFS
                DR = frmXSystemEdit.ShowDialog("Add", "tblpaymentref")
            Case C_SETUP_PAYMENT_TYPES
                DR = frmXSystemEdit.ShowDialog("Add", "tblpaymenttype")
            Case C_SETUP_RUN_TYPE
                DR = frmXSystemEdit.ShowDialog("Add", "tblruntype")
            Case C_SETUP_RUN_MAP
                DR = frmXRunMap.ShowDialog("Add")
            Case C_SETUP_RUNS
                DR = frmXSystemEdit.ShowDialog("Add", "tblrun")
            Case C_SETUP_RUN_CLOSED_DATES
                DR = frmXSystemEdit.ShowDialog("Add", "tblrunclosed")
            Case C_SETUP_USERS
                DR = frmXSystemEdit.ShowDialog("Add", "tbluser")
            Case C_SETUP_SERVICES
                DR = frmXSystemEdit.ShowDialog("Add", "tblservice")
            Case C_SETUP_SALES_TAX
                DR = frmXSystemEdit.ShowDialog("Add", "tblvatrate")
            Case C_SETUP_SOURCE
                DR = frmXSystemEdit.ShowDialog("Add", "tblsource")
            Case C_SETUP_TITLES
                DR = frmXSystemEdit.ShowDialog("Add", "tbltitle")
            Case C_SETUP_WEIGHTS
                DR = frmXSystemEdit.ShowDialog("Add", "tblweight")
            Case C_SETUP_RUN_SIZE
                DR = frmXSystemEdit.ShowDialog("Add", "tblrunsize")
            Case C_SETUP_PICKUP
                DR = frmXSystemEdit.ShowDialog("Add", "tblpickup")
            Case C_SETUP_PICKUP_STATUS
                DR = frmXSystemEdit.ShowDialog("Add", "tblpickupstatus")
            Case C_SETUP_TRAINING
                DR = frmXSystemEdit.ShowDialog("Add", "tbltraining")
            Case C_SETUP_EVENT_LOCATIONS
                DR = frmXSystemEdit.ShowDialog("Add", "tbllocation")
            Case C_SETUP_CLUBS
                DR = frmXSystemEdit.ShowDialog("Add", "tblclub")
            Case C_SETUP_HYDRO
                DR = frmXSystemEdit.ShowDialog("Add", "tblresource", "H")
            Case C_SETUP_WALKING
                DR = frmXSystemEdit.ShowDialog("Add", "tblresource", "W")
            Case C_SETUP_DAY_CAMP
                DR = frmXSystemEdit.ShowDialog("Add", "tblresource", "P")
            Case C_SETUP_SMS
                DR = frmXSystemEdit.ShowDialog("Add", "tblsms")
            Case C_SETUP_DAILYNOTES
                DR = frmXSystemEdit.ShowDialog("Add", "tblcomments")
            Case C_SETUP_SURCHARGES
                DR = frmXSystemEdit.ShowDialog("Add", "tblsurcharge")
            Case C_SETUP_PET_SCORE_TYPES
                DR = frmXSystemEdit.ShowDialog("Add", "tblscoretype")
            Case C_SETUP_PET_SCORE_VALUES
                DR = frmXSystemEdit.ShowDialog("Add", "tblscorevalue")
            Case C_SETUP_PET_SCORE_RESULTS
                DR = frmXSystemEdit.ShowDialog("Add", "tblscoreresult")
            ' An item with no matching case shows a message and leaves before DR is tested.
            Case Else
                MsgBox("Missing option.", MsgBoxStyle.Exclamation)
                Exit Sub

        End Select

        ' Cancelling the editor leaves the grid as it is.
        If DR = Windows.Forms.DialogResult.OK Then
            Dim iCurrentTopRow As Integer
            Dim iCurrentRow As Integer

            ' The positions are read before the reload, because lstSetup_SelectedIndexChanged
            ' repopulates the grid.
            iCurrentTopRow = viewSetup.TopRowIndex
            iCurrentRow = viewSetup.FocusedRowHandle

            ' Reuses the list selection handler to reload the current category's rows.
            Call Me.lstSetup_SelectedIndexChanged(sender, e)


            ' The focused row is restored before the top row. Focusing can scroll the view, so
            ' setting the top row last keeps the earlier scroll position.
            viewSetup.FocusedRowHandle = iCurrentRow
            viewSetup.TopRowIndex = iCurrentTopRow
        End If
    End Sub


End Class
End Namespace
