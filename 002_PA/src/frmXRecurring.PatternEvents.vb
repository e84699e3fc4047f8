' Keeps the recurrence form's calculation current. Every handler here ends by calling
' pr_calc_end_date, whether it belongs to the daily, weekly, monthly or yearly pattern controls,
' the start date, or the range controls. Handlers for editors that belong to one option of the
' monthly or yearly radio group first select that option, so editing a field also picks the
' pattern it belongs to. This part of the class declares no fields of its own.
Namespace PA
Partial Public Class frmXRecurring
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The daily mode switch and the interval edit only trigger a recalculation. Nothing is
    ''' validated here, so pr_calc_end_date gets whatever the editor currently holds.
    ''' </summary>
    Private Sub rgDaily_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgDaily.SelectedIndexChanged
        pr_calc_end_date()
    End Sub

    Private Sub txtDailyDays_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtDailyDays.EditValueChanged
        pr_calc_end_date()
    End Sub

    Private Sub txtWeeklyWeek_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtWeeklyWeek.EditValueChanged
        pr_calc_end_date()
    End Sub

    ''' <summary>
    ''' Each of the seven weekday check boxes has its own handler with the same body, so checking or
    ''' clearing any single day triggers a full recalculation.
    ''' </summary>
    Private Sub chkSaturday_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkSaturday.CheckedChanged
        pr_calc_end_date()
    End Sub

    Private Sub chkSunday_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkSunday.CheckedChanged
        pr_calc_end_date()
    End Sub

    Private Sub chkMonday_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkMonday.CheckedChanged
        pr_calc_end_date()
    End Sub

    Private Sub chkTuesday_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkTuesday.CheckedChanged
        pr_calc_end_date()
    End Sub

    Private Sub chkWednesday_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkWednesday.CheckedChanged
        pr_calc_end_date()
    End Sub

    Private Sub chkThursday_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkThursday.CheckedChanged
        pr_calc_end_date()
    End Sub

    Private Sub chkFriday_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkFriday.CheckedChanged
        pr_calc_end_date()
    End Sub

    Private Sub rgMonthly_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgMonthly.SelectedIndexChanged
        pr_calc_end_date()
    End Sub

    Private Sub txtMonthlyDay_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtMonthlyDay.EditValueChanged
        ' Typing a day number selects the "day" option before recalculating, so the group matches
        ' the field just edited. Assigning EditValue can itself raise
        ' rgMonthly_SelectedIndexChanged, so the recalculation may run twice.
        rgMonthly.EditValue = "day"
        pr_calc_end_date()
    End Sub

    Private Sub cmbMonthlyFreq_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbMonthlyFreq.SelectedIndexChanged
        ' This combo and cmbMonthlyDay both map to the "frequency" option. The assignment comes
        ' first so the recalculation runs with that option already chosen.
        rgMonthly.EditValue = "frequency"
        pr_calc_end_date()
    End Sub

    Private Sub cmbMonthlyDay_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbMonthlyDay.SelectedIndexChanged
        rgMonthly.EditValue = "frequency"
        pr_calc_end_date()
    End Sub

    Private Sub txtMonthlyMonth_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtMonthlyMonth.EditValueChanged
        pr_calc_end_date()
    End Sub

    Private Sub rgYearly_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgYearly.SelectedIndexChanged
        pr_calc_end_date()
    End Sub

    Private Sub cmbYearlyMonth1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbYearlyMonth1.SelectedIndexChanged
        ' cmbYearlyMonth1 and txtYearlyDay together form the "month" option, while cmbYearlyFreq,
        ' cmbYearlyDay and cmbYearlyMonth2 form "frequency". Keep that pairing when adding or
        ' moving a yearly control.
        rgYearly.EditValue = "month"
        pr_calc_end_date()
    End Sub

    Private Sub cmbYearlyFreq_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbYearlyFreq.SelectedIndexChanged
        rgYearly.EditValue = "frequency"
        pr_calc_end_date()
    End Sub

    Private Sub txtYearlyDay_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtYearlyDay.EditValueChanged
        rgYearly.EditValue = "month"
        pr_calc_end_date()
    End Sub

    Private Sub cmbYearlyDay_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbYearlyDay.SelectedIndexChanged
        rgYearly.EditValue = "frequency"
        pr_calc_end_date()
    End Sub

    Private Sub cmbYearlyMonth2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbYearlyMonth2.SelectedIndexChanged
        rgYearly.EditValue = "frequency"
        pr_calc_end_date()
    End Sub

    ''' <summary>
    ''' The start date feeds the same recalculation as the pattern controls, so moving it changes
    ''' the result even when no pattern field was touched.
    ''' </summary>
    Private Sub dtpNewStartDate_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpNewStartDate.EditValueChanged
        pr_calc_end_date()
    End Sub

    Private Sub rgWhen_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgWhen.SelectedIndexChanged
        pr_calc_end_date()
    End Sub

    Private Sub txtOccurrences_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtOccurrences.EditValueChanged
        pr_calc_end_date()
    End Sub

    ''' <summary>
    ''' Because dtpEnd is watched as well, any code that assigns dtpEnd.EditValue raises this
    ''' handler and calls pr_calc_end_date again.
    ''' </summary>
    Private Sub dtpEnd_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpEnd.EditValueChanged
        pr_calc_end_date()
    End Sub
End Class
End Namespace
