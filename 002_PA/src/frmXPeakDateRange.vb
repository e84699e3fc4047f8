' Marks or unmarks a range of dates, optionally limited to one weekday, with a single-letter day
' state stored as rows in tblholiday. The Set and Clear buttons both route into btnOK_Click with a
' mode string. That method validates the range, warns about past dates and asks for confirmation.
' It then runs its deletes and, for Set, one insert per qualifying day inside one transaction. The
' two date editors keep From no later than To by adjusting each other, and Load relabels the two
' rate options from gRate1 and gRate2.
Imports DevExpress.XtraEditors
Namespace PA
Public Class frmXPeakDateRange

    ''' <summary>
    ''' pParam is "Set" or "Clear" as passed by btnSet_Click and btnClear_Click; the message text
    ''' tests for "Set" while the SQL branch tests for "Clear".
    ''' </summary>
    Private Sub btnOK_Click(ByVal pParam As String)
        Dim cnt As Integer
        Dim pDate As Date
        Dim ans As String = ""

        If dtpFrom.DateTime > dtpTo.DateTime Then
            MsgBox("The From Date is after the To Date.", MsgBoxStyle.Critical)
            dtpFrom.Focus()
            Exit Sub

        End If

        ' States C, H, E and O get a plain past-date warning, while the rate states P and L also
        ' warn that invoices are only recalculated from today onward.
        If rgSet.EditValue = "C" Or rgSet.EditValue = "H" Or rgSet.EditValue = "E" Or rgSet.EditValue = "O" Then
            If dtpFrom.DateTime < Today Then
                If MsgBox("The From Date is prior to today's (system) date. Are you sure you want to do this. ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    dtpFrom.Focus()
                    Exit Sub
                End If
            End If
        Else
            If dtpFrom.DateTime < Today Then
                If MsgBox("The From Date is prior to today's (system) date. " & _
                                  "Recalculation of invoices only occurs from the current (system) date. " & _
                                  "Are you sure you want to do this. ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    dtpFrom.Focus()
                    Exit Sub
                End If
            End If
        End If

        If pParam = "Set" Then
            If rgSet.EditValue = "C" Then ans = "Are you sure you want to set the following " & vbCrLf & _
        "days as Closed ?"
            If rgSet.EditValue = "O" Then ans = "Are you sure you want to set the following " & vbCrLf & _
        "days as closed to online bookings ?"
            If rgSet.EditValue = "H" Then ans = "Are you sure you want to set the following " & vbCrLf & _
        "days as Holiday ?"
            If rgSet.EditValue = "E" Then ans = "Are you sure you want to set the following " & vbCrLf & _
        "days as Empty ?"
            If rgSet.EditValue = "P" Then ans = "Are you sure you want to set the following " & vbCrLf & _
        "days as " & gRate1 & " chargable days ?"
            If rgSet.EditValue = "L" Then ans = "Are you sure you want to set the following " & vbCrLf & _
        "days as " & gRate2 & " chargable days ?"
        Else
            If rgSet.EditValue = "C" Then ans = "Are you sure you want to remove the following " & vbCrLf & _
            "days as being Closed ?"
            If rgSet.EditValue = "O" Then ans = "Are you sure you want to remove the following " & vbCrLf & _
            "days as being closed to online bookings ?"
            If rgSet.EditValue = "H" Then ans = "Are you sure you want to remove the following " & vbCrLf & _
            "days as being Holiday ?"
            If rgSet.EditValue = "E" Then ans = "Are you sure you want to remove the following " & vbCrLf & _
            "days as being Empty ?"
            If rgSet.EditValue = "P" Then ans = "Are you sure you want to remove " & gRate1 & " charging " & vbCrLf & _
            "for the following days ?"
            If rgSet.EditValue = "L" Then ans = "Are you sure you want to remove " & gRate2 & " charging " & vbCrLf & _
            "for the following days ?"

        End If

        ' The chosen weekday text (or the combo's first entry) and both dates, each shown with its
        ' short day name, are appended below the question so the user confirms exactly what will
        ' change.
        ans = ans & vbCrLf & vbCrLf & cmbDays.SelectedItem & " from " & _
                String.Format("{0:ddd} {0:d}", dtpFrom.DateTime) & " to " & _
                String.Format("{0:ddd} {0:d}", dtpTo.DateTime)

        If MsgBox(ans, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub

        End If

        ' The deletes and inserts below all run between this begin and the commit after the loop,
        ' so a Set replaces old rows and writes new ones as one unit.
        pr_begin_transaction()
        Me.Cursor = Cursors.WaitCursor

        Dim sSQL As String = ""
        ' Index 0 means every day, and indexes 1 to 7 run Sunday to Saturday; sSQL stays empty for
        ' index 0, so no weekday filter is appended.
        If cmbDays.SelectedIndex > 0 Then
            If gSQLServer = "" Then
                ' An empty gSQLServer selects the weekday() syntax, where Sunday is 1, so the
                ' combo index can be compared directly.
                sSQL = sSQL & " and weekday(h_date)= " & cmbDays.SelectedIndex & " "

            Else
                ' The SQL Server branch matches English day names from datename, using the same
                ' Sunday-first order as the combo.
                Select Case cmbDays.SelectedIndex
                    Case 1
                        sSQL = sSQL & " and datename(weekday, h_date)= 'Sunday' "
                    Case 2
                        sSQL = sSQL & " and datename(weekday, h_date)= 'Monday' "
                    Case 3
                        sSQL = sSQL & " and datename(weekday, h_date)= 'Tuesday' "
                    Case 4
                        sSQL = sSQL & " and datename(weekday, h_date)= 'Wednesday' "
                    Case 5
                        sSQL = sSQL & " and datename(weekday, h_date)= 'Thursday' "
                    Case 6
                        sSQL = sSQL & " and datename(weekday, h_date)= 'Friday' "
                    Case 7
                        sSQL = sSQL & " and datename(weekday, h_date)= 'Saturday' "
                End Select

            End If

        End If

        ' Clear removes only rows carrying the selected state within the range and weekday filter,
        ' leaving other states on those days untouched.
        If pParam = "Clear" Then
            Call fn_sql_write("delete from tblholiday where h_state = '" & rgSet.EditValue & "' " & _
                        "and h_date between  " & fn_SQLdate(dtpFrom.DateTime) & "  and  " & _
                        fn_SQLdate(dtpTo.DateTime) & sSQL)

        Else
            ' Before inserting, Set clears every state in the same group: P and L replace each
            ' other, O stands alone, and C, H and E replace each other, so re-setting a day swaps
            ' its state rather than adding a second row from that group.
            If rgSet.EditValue = "P" Or rgSet.EditValue = "L" Then
                Call fn_sql_write("delete from tblholiday where h_state in ('L','P') " & _
                        "and h_date between  " & fn_SQLdate(dtpFrom.DateTime) & "  and  " & _
                        fn_SQLdate(dtpTo.DateTime) & sSQL)

            ElseIf rgSet.EditValue = "O" Then
                Call fn_sql_write("delete from tblholiday where h_state = 'O' " & _
                        "and h_date between  " & fn_SQLdate(dtpFrom.DateTime) & "  and  " & _
                        fn_SQLdate(dtpTo.DateTime) & sSQL)

            Else
                Call fn_sql_write("delete from tblholiday where h_state in ('C','H','E') " & _
                        "and h_date between  " & fn_SQLdate(dtpFrom.DateTime) & "  and  " & _
                        fn_SQLdate(dtpTo.DateTime) & sSQL)

            End If

            pDate = dtpFrom.DateTime
            ' The count is inclusive: From equal to To gives DateDiff 0 and one pass, and a Monday
            ' to the following Sunday gives seven passes.
            For cnt = 1 To DateDiff(DateInterval.Day, dtpFrom.DateTime, dtpTo.DateTime) + 1
                    ' Weekday uses Sunday as 1 by default, matching the combo index and the delete
                    ' filter, so only the days that were just deleted get rows inserted.
                    If cmbDays.SelectedIndex <= 0 OrElse cmbDays.SelectedIndex = Weekday(pDate) Then
                        Call fn_sql_write("insert into tblholiday (h_date, h_state) values ( " & fn_SQLdate(pDate) & " ,'" & rgSet.EditValue & "')")
                    End If
                ' pDate advances on every pass, including days skipped by the weekday filter.
                pDate = DateAdd(DateInterval.Day, 1, pDate)

            Next

        End If
        pr_commit_transaction()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' The form's saved state is written before the form is disposed.
    ''' </summary>
    Private Sub frmXPeakDateRange_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call pr_save_form(Me)
        Me.Dispose()

    End Sub

    Private Sub frmXPeakDateRange_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call pr_load_form(Me)

        ' Delaying EditValueChanged by 1000 ms keeps the From/To cross-adjustment from firing on
        ' each keystroke while a date is being typed.
        dtpFrom.Properties.EditValueChangedDelay = 1000
        dtpTo.Properties.EditValueChangedDelay = 1000

        ' The P and L options take their captions from gRate1 and gRate2, the same names used in
        ' the confirmation messages.
        rgSet.Properties.Items.GetItemByValue("P").Description = gRate1
        rgSet.Properties.Items.GetItemByValue("L").Description = gRate2

        dtpFrom.DateTime = Today
        dtpTo.DateTime = Today

        cmbDays.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Pushes To forward when From passes it, so the range never inverts; dtpTo_EditValueChanged
    ''' does the mirror image.
    ''' </summary>
    Private Sub dtpFrom_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.EditValueChanged
        If dtpFrom.EditValue > dtpTo.DateTime Then
            dtpTo.DateTime = CDate(dtpFrom.EditValue)

        End If

    End Sub

    Private Sub dtpFrom_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpFrom.KeyUp

    End Sub

    Private Sub dtpTo_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.EditValueChanged
        If dtpTo.EditValue < dtpFrom.DateTime Then
            dtpFrom.DateTime = CDate(dtpTo.EditValue)

        End If

    End Sub

    Private Sub dtpTo_KeyUp(sender As Object, e As KeyEventArgs) Handles dtpTo.KeyUp

    End Sub

    ''' <summary>
    ''' Set and Clear share one routine, so validation and confirmation run the same way for both.
    ''' </summary>
    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        Call btnOK_Click("Set")
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Call btnOK_Click("Clear")
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the rate change form modally; this form waits until it is closed.
    ''' </summary>
    Private Sub ssUpdate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ssUpdate.ItemClick
        frmXRateChange.ShowDialog()
    End Sub

End Class
End Namespace
